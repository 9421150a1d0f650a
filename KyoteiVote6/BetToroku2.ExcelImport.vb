' Imports bet rows into DataGridView2 from a user-picked comma-separated Shift_JIS text file or
' from the first sheet of an .xlsx workbook, making at most one grid row per source line. Each
' line's cells are sorted by content into a venue, a race token with "R", a bet type with "連", a
' group token with "Gr", and up to 40 combinations. The venue number and race number form a key
' that is looked up in column 1 of MainTop.ListView1, whose column 5 gives the race time. Lines
' with no time containing ":" add nothing. Each added row gets a sequence id continuing the grid's
' numbering, plus the time shifted back one minute and forward 18 minutes.
Partial Public Class BetToroku2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs MainTop.ListView1 filled, because each race's time comes from it. Text and Excel
    ''' branches run the same per-line parse. Label1 goes up by one after each import that finishes
    ''' without error, even when no row was added.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim open_file_dialog1 As New OpenFileDialog
        Dim fileName As String
        Dim s As String
        ' DD maps venue number to venue name at indexes 1 to 24, and DD(25) serves the fallback
        ' match. OneBng holds one output row at fixed slots: 0 id, 2 venue, 3 race, 4 time, 5 time
        ' minus one minute, 6 bet type, 11 to 90 combinations alternating with blanks, 95 group,
        ' 99 time plus 18 minutes.
        Dim DD(26), OneBng(149) As String
        Dim FOneBng(149) As String
        Dim ii, Q As Long, kk As Integer
        Dim GD As Integer, sp As Integer, Gp As Integer
        Dim tbc As String
        Dim Gr As Integer
        Dim n As Integer, m As Integer
        Dim cCol(3) As Integer
        Dim oXls As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim oBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        ' For the current line, S1 is the venue as "NN name", S2 the race token, S3 the bet type
        ' and S4(1..40) the combinations. S4(0) is never filled.
        Dim S1, S2, S3 As String
        Dim S4(40) As String

        ' From here on, any statement that raises an error ends the import and the user is told.
        ' This includes a bad CDate, an unreadable cell or a short row.
        On Error GoTo ImportError

        ' The index is written into S1 as the venue number, so entries must stay at these
        ' positions. DD(25) repeats entry 11 for the reverse containment test.
        DD(1) = "桐生"
        DD(2) = "戸田"
        DD(3) = "江戸川"
        DD(4) = "平和島"
        DD(5) = "多摩川"
        DD(6) = "浜名湖"
        DD(7) = "蒲郡"
        DD(8) = "常滑"
        DD(9) = "津"
        DD(10) = "三国"
        DD(11) = "琵琶湖"
        DD(12) = "住之江"
        DD(13) = "尼崎"
        DD(14) = "鳴門"
        DD(15) = "丸亀"
        DD(16) = "児島"
        DD(17) = "宮島"
        DD(18) = "徳山"
        DD(19) = "下関"
        DD(20) = "若松"
        DD(21) = "芦屋"
        DD(22) = "福岡"
        DD(23) = "唐津"
        DD(24) = "大村"
        DD(25) = "琵琶湖"
        s = Trim(Label2.Text)
        tbc = ""
        ' Without the program list no key could match a time, so the import stops before a file is
        ' chosen.
        If MainTop.ListView1.Items.Count = 0 Then
            MessageBox.Show("番組データがありませからデータインポートはできません。" & vbCrLf &
                            "データを取得してください。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        open_file_dialog1.FileName = ""
        open_file_dialog1.InitialDirectory = ""
        open_file_dialog1.Filter =
        "xlsxファイル(*.xlsx)|*.xlsx|CSVファイル(*.CSV)|*.CSV|txtファイル(*.txt)|*.txt"
        ' sFilterIndex keeps the last chosen file type between clicks. It is saved back only after
        ' a file is actually picked.
        open_file_dialog1.FilterIndex = sFilterIndex
        open_file_dialog1.Title = "開くファイルを選択してください"
        open_file_dialog1.RestoreDirectory = True
        open_file_dialog1.CheckFileExists = True
        open_file_dialog1.CheckPathExists = True
        fileName = ""
        If open_file_dialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            fileName = open_file_dialog1.FileName
        End If

        If Trim(fileName) = "" Then Exit Sub 'キャンセルの時
        sFilterIndex = open_file_dialog1.FilterIndex

        Dim TimeBS As String
        ' Cvete holds the group number as text, so this starts as "0".
        Dim Cvete As String = 0

        ' Any path without ".xlsx" anywhere in it, compared case-insensitively, is read as
        ' comma-delimited Shift_JIS text.
        If Val(InStr(fileName, ".xlsx", CompareMethod.Text)) = 0 Then
            Dim tfp As New Microsoft.VisualBasic.FileIO.TextFieldParser(
                fileName,
                System.Text.Encoding.GetEncoding("shift_jis"))
            tfp.TextFieldType = FileIO.FieldType.Delimited
            tfp.SetDelimiters(",")
            Dim linRep As String
            ' With an empty grid, numbering starts after the ListView4 item count, so 4 items make
            ' the first id "005". Otherwise it starts at the grid's RowCount.
            If DataGridView2.RowCount = 0 Then
                linRep = MainTop.ListView4.Items.Count + 1
            End If
            If DataGridView2.RowCount > 0 Then
                linRep = DataGridView2.RowCount
            End If

            While Not tfp.EndOfData
                Dim row As String()
                'フィールドを読み込む
                row = tfp.ReadFields()
                ' ii is this line's field count, and later it is reused as a plain loop counter
                ' once scanning ends.
                ii = row.Length

                ' All per-line state is cleared here so no value leaks from the previous line. Gp
                ' is the next free S4 slot.
                Gp = 1
                Cvete = 0
                S1 = ""
                S2 = ""
                TimeBS = ""
                S3 = ""
                For Q = 0 To 149
                    OneBng(Q) = ""
                Next
                For Q = 0 To 40
                    S4(Q) = ""
                Next

                For kk = 0 To ii - 1
                    GD = 0
                    ' Both ASCII and full-width spaces are removed, so "5 R" reads as "5R" and "戸
                    ' 田" as "戸田".
                    s = Trim(row(kk))
                    s = Replace(s, " ", "")
                    s = Replace(s, "　", "")
                    ' The first match wins and sets GD to 10, which marks the cell as the venue so
                    ' it is not taken as a combination. 津 is also part of 唐津, so sp 9 matches only
                    ' cells with 津 and without 唐津, sp 23 takes 唐津, and the general test rejects
                    ' any cell holding 津. At sp 11, びわこ is rewritten before the general test runs,
                    ' so it maps to venue 11. Example: "戸田" matches at sp 2 and gives "02 戸田".
                    For sp = 1 To 24
                        If sp = 11 And Trim(s) <> "" And Val(InStr(Trim(s), "びわこ")) > 0 Then
                            s = Replace(s, "びわこ", "琵琶湖")
                        End If
                        If sp = 9 And Trim(s) <> "" And Val(InStr(Trim(s), "津")) > 0 And
                            Val(InStr(Trim(s), "唐津")) = 0 Then
                            S1 = sp & " " & Trim(DD(sp))
                            If sp < 10 Then
                                S1 = "0" & sp & " " & Trim(DD(sp))
                            End If
                            GD = 10
                            Exit For
                        End If
                        If sp = 23 And Trim(s) <> "" And Val(InStr(Trim(s), "唐津")) > 0 Then
                            S1 = sp & " " & Trim(DD(sp))
                            If sp < 10 Then
                                S1 = "0" & sp & " " & Trim(DD(sp))
                            End If
                            GD = 10
                            Exit For
                        End If
                        If Trim(s) <> "" And
        Val(InStr(s, DD(sp))) > 0 And Val(InStr(Trim(s), "津")) = 0 And
        Val(InStr(Trim(s), "唐津")) = 0 Then
                            S1 = sp & " " & Trim(DD(sp))
                            If sp < 10 Then
                                S1 = "0" & sp & " " & Trim(DD(sp))
                            End If
                            GD = 10
                            Exit For
                        End If
                    Next
                    ' When no venue matched, a cell that is part of DD(25), such as "琵琶", still
                    ' yields "11 琵琶湖".
                    If GD = 0 And Trim(s) <> "" And Val(InStr(DD(25), s)) > 0 Then
                        S1 = 11 & " " & Trim(DD(25))
                        If sp < 10 Then
                            S1 = "11" & " " & Trim(DD(25))
                        End If
                        GD = 10
                    End If
                    ' A race cell has "R" but not "GR"; "Gr" and "gr" hold no capital R. A
                    ' two-character token such as "5R" becomes "05R" so its first two characters
                    ' give the race number.
                    If Trim(s) <> "" And Val(InStr(s, "R")) > 0 And Val(InStr(s, "GR")) = 0 Then
                        If Len(Trim(s)) = 2 Then s = "0" & s
                        S2 = Trim(s)
                    End If
                    ' A leading full-width digit is turned into ASCII, so "３連単" becomes "3連単". The
                    ' tests at 175 and 179 look for ASCII "2連" and "3連".
                    If Trim(s) <> "" And Val(InStr(s, "連")) > 0 Then
                        S3 = Trim(s)
                        If Val(InStr(Trim(S3), "２")) > 0 Then S3 = "2" & Mid(Trim(S3), 2, 7)
                        If Val(InStr(Trim(S3), "３")) > 0 Then S3 = "3" & Mid(Trim(S3), 2, 7)
                    End If
                    ' The two characters after the prefix are the group, so "Gr5" gives "5" and
                    ' "GR12" gives "12". A later group cell in the line replaces an earlier one.
                    If Trim(s) <> "" Then
                        If Val(InStr(s, "Gr")) > 0 Or Val(InStr(s, "gr")) > 0 Or
        Val(InStr(s, "GR")) > 0 Then Cvete = Mid(Trim(s), 3, 2)
                    End If
                    ' Every other non-empty cell is a combination. Without a "-", the digits are
                    ' split by the 2連 or 3連 bet type unless the type holds 人気, so "12" becomes
                    ' "1-2" and "123" becomes "1-2-3". A 41st combination falls outside S4, and
                    ' the error handler then ends the import.
                    If Trim(s) <> "" And Val(InStr(s, "R")) = 0 And
            Val(InStr(s, "連")) = 0 And
           GD = 0 And Val(InStr(s, "Gr")) = 0 And Val(InStr(s, "gr")) = 0 And
            Val(InStr(s, "GR")) = 0 Then
                        S4(Gp) = Trim(s)
                        If Val(InStr(S4(Gp), "-")) = 0 Then
                            If Trim(s) <> "" And Val(InStr(S3, "人気")) = 0 And
                           Val(InStr(S3, "2連")) > 0 Then
                                S4(Gp) = Strings.Left(Trim(s), 1) & "-" & Strings.Right(Trim(s), 1)
                            End If
                            If Trim(s) <> "" And Val(InStr(S3, "人気")) = 0 And
                           Val(InStr(S3, "3連")) > 0 Then
                                S4(Gp) = Strings.Left(Trim(s), 1) & "-" & Mid(Trim(s), 2, 1) & "-" & Mid(Trim(s), 3, 1)
                            End If
                        End If
                        Gp = Gp + 1
                    End If
                Next

                ' The key is two venue digits plus two race characters, so "02 戸田" and "05R" give
                ' "0205". This must match the format of ListView1 column 1.
                s = Trim(Strings.Left(S1, 2)) & Trim(Strings.Left(S2, 2))

                For Each itmn As ListViewItem In MainTop.ListView1.Items
                    If Trim(s) = Trim(itmn.SubItems(1).Text) Then
                        TimeBS = Trim(itmn.SubItems(5).Text)
                        Exit For
                    End If
                Next

                ' Header lines and lines with no matching race add no row and do not use up a
                ' sequence number.
                If Val(InStr(TimeBS, ":")) = 0 Then
                Else
                    ' The id is padded to three digits through implicit number-to-text conversion,
                    ' so 5 becomes "005", 42 becomes "042" and 123 stays "123".
                    If linRep < 10 Then
                        linRep = "00" & linRep
                    Else
                        If linRep > 9 And linRep <= 99 Then
                            linRep = "0" & linRep
                        Else
                            linRep = linRep
                        End If
                    End If

                    ' A missing or zero group becomes "01", and a single digit is padded, so "5"
                    ' becomes "05" and the id reads like "005-05".
                    If Val(Cvete) = 0 Then Cvete = 1
                    If Len(Trim(Cvete)) = 1 Then Cvete = "0" & Cvete
                    OneBng(0) = Trim(linRep) & "-" & Cvete
                    OneBng(1) = ""
                    OneBng(2) = Trim(S1)
                    OneBng(3) = Trim(S2)
                    OneBng(4) = Trim(TimeBS)
                    ' CDate must parse the list's time text, or the handler ends the import.
                    ' Example: "10:30" gives "10:29" here and "10:48" at slot 99.
                    Dim timenw3 As DateTime = CDate(TimeBS)
                    timenw3 = timenw3.AddMinutes(-1) '1分間を引く
                    OneBng(5) = Format(timenw3, "HH:mm") '変更
                    OneBng(6) = Trim(S3)
                    OneBng(7) = ""
                    OneBng(8) = ""
                    OneBng(9) = ""
                    OneBng(10) = ""
                    ' Combination i goes to slot 9+2i with a blank after it, so 40 combinations
                    ' fill slots 11 to 90.
                    kk = 11
                    Gp = 1
                    For ii = 1 To 40
                        OneBng(kk) = S4(Gp)
                        OneBng(kk + 1) = ""
                        kk = kk + 2
                        Gp = Gp + 1
                    Next
                    For ii = 91 To 94
                        OneBng(ii) = ""
                    Next
                    OneBng(95) = Cvete
                    For ii = 96 To 98
                        OneBng(ii) = ""
                    Next
                    Dim timenw As DateTime = CDate(TimeBS)
                    timenw = timenw.AddMinutes(18) '18分間を足す
                    OneBng(99) = Format(timenw, "HH:mm") '変更
                    For ii = 100 To 111
                        OneBng(ii) = ""
                    Next
                    ' Values go in the grid's column order: id, group, venue, race, time, time
                    ' minus one, bet type, three blanks, 80 combination and blank cells, then time
                    ' plus 18.
                    DataGridView2.Rows.Add(
                        OneBng(0), OneBng(95), OneBng(2), OneBng(3), OneBng(4),
                        OneBng(5), OneBng(6), "", "", "",
                        OneBng(11), OneBng(12), OneBng(13),
                        OneBng(14), OneBng(15), OneBng(16),
                        OneBng(17), OneBng(18), OneBng(19),
                        OneBng(20), OneBng(21), OneBng(22),
                        OneBng(23), OneBng(24), OneBng(25), OneBng(26), OneBng(27),
                        OneBng(28), OneBng(29), OneBng(30), OneBng(31), OneBng(32),
                        OneBng(33), OneBng(34), OneBng(35), OneBng(36), OneBng(37),
                        OneBng(38), OneBng(39), OneBng(40), OneBng(41), OneBng(42),
                        OneBng(43), OneBng(44), OneBng(45), OneBng(46), OneBng(47),
                        OneBng(48), OneBng(49), OneBng(50), OneBng(51), OneBng(52),
                        OneBng(53), OneBng(54), OneBng(55), OneBng(56), OneBng(57),
                        OneBng(58), OneBng(59), OneBng(60), OneBng(61), OneBng(62),
                        OneBng(63), OneBng(64), OneBng(65), OneBng(66), OneBng(67),
                        OneBng(68), OneBng(69), OneBng(70), OneBng(71), OneBng(72),
                        OneBng(73), OneBng(74), OneBng(75), OneBng(76), OneBng(77),
                        OneBng(78), OneBng(79), OneBng(80), OneBng(81), OneBng(82),
                        OneBng(83), OneBng(84), OneBng(85), OneBng(86), OneBng(87),
                        OneBng(88), OneBng(89), OneBng(90), OneBng(99))
                    ' The counter moves on only after a row is actually added, which keeps ids
                    ' consecutive.
                    linRep = Val(linRep) + 1
                End If
                Console.WriteLine("行の終わり")
            End While
            tfp.Close()
        End If

        ' Reading the workbook uses Excel through COM interop, so Excel must be installed.
        If System.IO.File.Exists(fileName) = True And Val(InStr(fileName, ".xlsx", CompareMethod.Text)) > 0 Then
            oXls = New Microsoft.Office.Interop.Excel.Application
            oBook = oXls.Workbooks.Open(fileName)
            Dim oSheets As Microsoft.Office.Interop.Excel.Sheets
            Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet
            Dim Mx As Microsoft.Office.Interop.Excel.Range
            oSheets = oBook.Worksheets
            oSheet = CType(oSheets.Item(1), Microsoft.Office.Interop.Excel.Worksheet)
            ' Rows 1 through the last non-blank cell of column A are read. A header row is read
            ' too and then adds no row, because it finds no time.
            Mx = oSheet.Range("A" & oSheet.Rows.Count).End(Microsoft.Office.Interop.Excel.XlDirection.xlUp)
            ii = Mx.Row '最終行
            ' Gp is set again for each row at the top of the loop below.
            Gp = 0
            Dim linRep As String
            If DataGridView2.RowCount = 0 Then
                linRep = MainTop.ListView4.Items.Count + 1
            End If
            If DataGridView2.RowCount > 0 Then
                linRep = DataGridView2.RowCount
            End If
            For Q = 1 To ii

                Gp = 1
                Cvete = 0
                S1 = ""
                S2 = ""
                TimeBS = ""
                S3 = ""
                For kk = 0 To 149
                    OneBng(kk) = ""
                Next
                For kk = 0 To 40
                    S4(kk) = ""
                Next
                ' Up to 150 columns are read per row. An empty cell gives Nothing, which Trim
                ' turns into "", so it counts as empty. Only ASCII spaces are removed here, not
                ' full-width ones.
                For kk = 0 To 149
                    GD = 0
                    s = oSheet.Cells(Q, kk + 1).Value
                    s = Replace(s, " ", "")
                    ' This is the same venue scan as the text branch, with the same 津 and 唐津
                    ' ordering.
                    For sp = 1 To 24
                        If sp = 11 And Trim(s) <> "" And Val(InStr(Trim(s), "びわこ")) > 0 Then
                            s = Replace(s, "びわこ", "琵琶湖")
                        End If
                        If sp = 9 And Trim(s) <> "" And Val(InStr(Trim(s), "津")) > 0 And
                            Val(InStr(Trim(s), "唐津")) = 0 Then
                            S1 = sp & " " & Trim(DD(sp))
                            If sp < 10 Then
                                S1 = "0" & sp & " " & Trim(DD(sp))
                            End If
                            GD = 10
                            Exit For
                        End If
                        If sp = 23 And Trim(s) <> "" And Val(InStr(Trim(s), "唐津")) > 0 Then
                            S1 = sp & " " & Trim(DD(sp))
                            If sp < 10 Then
                                S1 = "0" & sp & " " & Trim(DD(sp))
                            End If
                            GD = 10
                            Exit For
                        End If
                        If Trim(s) <> "" And
                    Val(InStr(s, DD(sp))) > 0 And Val(InStr(Trim(s), "津")) = 0 And
                        Val(InStr(Trim(s), "唐津")) = 0 Then
                            S1 = sp & " " & Trim(DD(sp))
                            If sp < 10 Then
                                S1 = "0" & sp & " " & Trim(DD(sp))
                            End If
                            GD = 10
                            Exit For
                        End If
                    Next
                    If GD = 0 And Trim(s) <> "" And Val(InStr(DD(25), s)) > 0 Then
                        S1 = 11 & " " & Trim(DD(25))
                        If sp < 10 Then
                            S1 = "11" & " " & Trim(DD(25))
                        End If
                        GD = 10
                    End If
                    ' The race, bet-type and combination rules match the text branch.
                    If Trim(s) <> "" And Val(InStr(s, "R")) > 0 And Val(InStr(s, "GR")) = 0 Then
                        If Len(Trim(s)) = 2 Then s = "0" & s
                        S2 = Trim(s)
                    End If
                    If Trim(s) <> "" And Val(InStr(s, "連")) > 0 Then
                        S3 = Trim(s)
                        If Val(InStr(Trim(S3), "２")) > 0 Then S3 = "2" & Mid(Trim(S3), 2, 7)
                        If Val(InStr(Trim(S3), "３")) > 0 Then S3 = "3" & Mid(Trim(S3), 2, 7)
                    End If
                    If Trim(s) <> "" And Val(InStr(s, "R")) = 0 And
                     Val(InStr(s, "連")) = 0 And
                    GD = 0 And Val(InStr(s, "Gr")) = 0 And Val(InStr(s, "gr")) = 0 And
                     Val(InStr(s, "GR")) = 0 Then
                        ' Only in the Excel branch, a single-character cell is dropped while the
                        ' bet type lacks 人気, including before any bet type has been seen. Continue
                        ' For also skips the group checks for that cell.
                        If Len(Trim(s)) = 1 And Val(InStr(S3, "人気")) = 0 Then Continue For
                        S4(Gp) = Trim(s)
                        If Val(InStr(S4(Gp), "-")) = 0 Then
                            If Trim(s) <> "" And Val(InStr(S3, "人気")) = 0 And
                                    Val(InStr(S3, "2連")) > 0 Then
                                S4(Gp) = Strings.Left(Trim(s), 1) & "-" & Strings.Right(Trim(s), 1)
                            End If
                            If Trim(s) <> "" And Val(InStr(S3, "人気")) = 0 And
                                    Val(InStr(S3, "3連")) > 0 Then
                                S4(Gp) = Strings.Left(Trim(s), 1) & "-" & Mid(Trim(s), 2, 1) & "-" & Mid(Trim(s), 3, 1)
                            End If
                        End If
                        Gp = Gp + 1
                    End If
                    ' The column scan stops once 40 combinations are held, so cells to the right,
                    ' group cells included, are ignored.
                    If Gp > 40 Then Exit For
                    ' A number-led cell gives the group only while the row has none, so a race or
                    ' combination cell after the group cell leaves it.
                    If GD = 0 And Val(s) > 0 And Val(InStr(s, "Gr")) = 0 And Val(InStr(s, "gr")) = 0 And
                    Val(InStr(s, "GR")) = 0 And Val(Cvete) = 0 Then Cvete = Mid(Trim(s), 1, 2)
                    ' An explicit Gr, gr or GR cell overrides any group taken from a number-led
                    ' cell.
                    If Trim(s) <> "" Then
                        If Val(InStr(s, "Gr")) > 0 Or Val(InStr(s, "gr")) > 0 Or
        Val(InStr(s, "GR")) > 0 Then Cvete = Mid(Trim(s), 3, 2)
                    End If
                Next
                ' The key, time lookup and row layout below repeat the text branch. Only variable
                ' names differ.
                s = Trim(Strings.Left(S1, 2)) & Trim(Strings.Left(S2, 2))

                For Each itmn As ListViewItem In MainTop.ListView1.Items
                    If Trim(s) = Trim(itmn.SubItems(1).Text) Then
                        TimeBS = Trim(itmn.SubItems(5).Text)
                        Exit For
                    End If
                Next

                If Val(InStr(TimeBS, ":")) = 0 Then
                Else
                    If linRep < 10 Then
                        linRep = "00" & linRep
                    Else
                        If linRep > 9 And linRep <= 99 Then
                            linRep = "0" & linRep
                        Else
                            linRep = linRep
                        End If
                    End If

                    If Val(Cvete) = 0 Then Cvete = 1
                    If Len(Trim(Cvete)) = 1 Then Cvete = "0" & Cvete
                    OneBng(0) = Trim(linRep) & "-" & Cvete
                    OneBng(1) = ""
                    OneBng(2) = Trim(S1)
                    OneBng(3) = Trim(S2)
                    OneBng(4) = Trim(TimeBS)
                    Dim timenw3 As DateTime = CDate(TimeBS)
                    timenw3 = timenw3.AddMinutes(-1) '1分間を引く
                    OneBng(5) = Format(timenw3, "HH:mm") '変更
                    OneBng(6) = Trim(S3)
                    OneBng(7) = ""
                    OneBng(8) = ""
                    OneBng(9) = ""
                    OneBng(10) = ""
                    kk = 11
                    Gp = 1
                    For ii = 1 To 40
                        OneBng(kk) = S4(Gp)
                        OneBng(kk + 1) = ""
                        kk = kk + 2
                        Gp = Gp + 1
                    Next
                    For ii = 91 To 94
                        OneBng(ii) = ""
                    Next
                    OneBng(95) = Cvete
                    For ii = 96 To 98
                        OneBng(ii) = ""
                    Next
                    Dim timenw2 As DateTime = CDate(TimeBS)
                    timenw2 = timenw2.AddMinutes(18) '18分間を足す
                    OneBng(99) = Format(timenw2, "HH:mm") '変更
                    For ii = 100 To 111
                        OneBng(ii) = ""
                    Next
                    DataGridView2.Rows.Add(
                        OneBng(0), OneBng(95), OneBng(2), OneBng(3), OneBng(4),
                        OneBng(5), OneBng(6), "", "", "",
                        OneBng(11), OneBng(12), OneBng(13),
                        OneBng(14), OneBng(15), OneBng(16),
                        OneBng(17), OneBng(18), OneBng(19),
                        OneBng(20), OneBng(21), OneBng(22),
                        OneBng(23), OneBng(24), OneBng(25), OneBng(26), OneBng(27),
                        OneBng(28), OneBng(29), OneBng(30), OneBng(31), OneBng(32),
                        OneBng(33), OneBng(34), OneBng(35), OneBng(36), OneBng(37),
                        OneBng(38), OneBng(39), OneBng(40), OneBng(41), OneBng(42),
                        OneBng(43), OneBng(44), OneBng(45), OneBng(46), OneBng(47),
                        OneBng(48), OneBng(49), OneBng(50), OneBng(51), OneBng(52),
                        OneBng(53), OneBng(54), OneBng(55), OneBng(56), OneBng(57),
                        OneBng(58), OneBng(59), OneBng(60), OneBng(61), OneBng(62),
                        OneBng(63), OneBng(64), OneBng(65), OneBng(66), OneBng(67),
                        OneBng(68), OneBng(69), OneBng(70), OneBng(71), OneBng(72),
                        OneBng(73), OneBng(74), OneBng(75), OneBng(76), OneBng(77),
                        OneBng(78), OneBng(79), OneBng(80), OneBng(81), OneBng(82),
                        OneBng(83), OneBng(84), OneBng(85), OneBng(86), OneBng(87),
                        OneBng(88), OneBng(89), OneBng(90), OneBng(99))
                    linRep = Val(linRep) + 1
                End If
            Next
            ' Interop references are dropped before Close and Quit, and the collection below then
            ' finalizes them.
            Mx = Nothing
            oSheet = Nothing
            oSheets = Nothing
            oBook.Close()
            oBook = Nothing
            oXls.Quit()
            oXls = Nothing
            ' Collecting now finalizes the dropped Excel references, so Excel can exit.
            GC.Collect()
            GC.WaitForPendingFinalizers()
        End If
        Label1.Text = Val(Label1.Text) + 1
        Exit Sub
' This is reached from any error after On Error. Rows already added stay in the grid, and Label1
' is not incremented.
ImportError:
        MessageBox.Show("データインポート中にエラーが発生しました。" & vbCrLf & Err.Description, "警告",
                        MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ' Resume clears the error state and goes on in cleanup, which closes Excel if this import
        ' opened it.
        Resume ImportCleanup
ImportCleanup:
        ' Errors during cleanup are ignored so that a failed Close still lets Quit and the
        ' collection run.
        On Error Resume Next
        If oBook IsNot Nothing Then oBook.Close()
        If oXls IsNot Nothing Then oXls.Quit()
        oBook = Nothing
        oXls = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

End Class
