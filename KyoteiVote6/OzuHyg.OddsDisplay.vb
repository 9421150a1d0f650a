' Handles a change of the bet type chosen in ComboBox3 by filling the labels inside GroupBox1 with
' one race's combinations and odds, then marking in red the combinations that equal the stored
' result fields. The race comes from ComboBox1 and ComboBox2, the day from DateTimePicker1, and
' the file from Drv plus Label70. Records are read with FileGet from a random-access file of
' Module1.OzuiClass records, and the first record whose two leading numbers match both combo boxes
' is used. Label22 doubles as a flag: if it is still empty after that read, a second read of
' OdssList.txt refills only the result labels and the highlighting. Both exit paths make GroupBox1
' visible, and the System.IO import serves the File.Exists checks.
Imports System.IO

Partial Public Class OzuHyg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextChanged fires for changes made from code as well as by the user, so setting
    ''' ComboBox3.Text anywhere in the form also redraws the whole panel through this handler.
    ''' </summary>
    Private Sub ComboBox3_TextChanged(sender As Object, e As EventArgs) Handles ComboBox3.TextChanged

        ' Holds the path for the first read, then is reassigned for the second pass so both passes
        ' can share the same open and read steps.
        Dim YosoFilePath As String
        ' bf is one buffer reused for every FileGet in both passes, so each record read overwrites
        ' all values from the record before it.
        Dim bf As Module1.OzuiClass
        ' The arrays are allocated before Len(bf) and FileGet use bf. "New String(6) {}" gives
        ' indices 0 to 6, and the code below reads only from index 1 upward, so slot 0 is never
        ' shown. The upper bounds are 6, 6, 15, 15, 30, 20 and 120 for the seven pairs, and each
        ' equals the number of labels its display block fills.
        bf.sKaime1 = New String(6) {}
        bf.sOdds1 = New Single(6) {}
        bf.sKaime2 = New String(6) {}
        bf.sOdds2 = New Single(6) {}
        bf.sKaime3 = New String(15) {}
        bf.sOdds3 = New Single(15) {}
        bf.sKaime4 = New String(15) {}
        bf.sOdds4 = New Single(15) {}
        bf.sKaime5 = New String(30) {}
        bf.sOdds5 = New Single(30) {}
        bf.sKaime6 = New String(20) {}
        bf.sOdds6 = New Single(20) {}
        ' The 120-slot pair is the largest and backs the 3連単 block, which reads every index from 1
        ' to 120.
        bf.sKaime7 = New String(120) {}
        bf.sOdds7 = New Single(120) {}

        ' From here on any run-time error is ignored and execution carries on with the following
        ' statement. A failed FileOpen or FileGet, or a late-bound property missing on a control,
        ' does not stop the handler. The steps after it run with whatever state exists, which is
        ' why FileClose and the final Visible assignment are still reached.
        On Error Resume Next

        ' Receives the number from FreeFile, and is passed to FileOpen, FileGet and FileClose in
        ' each pass.
        Dim IntFileNo As Short
        ' Record count for the first pass; bf_cnt plays the same role in the second pass.
        Dim CountBf As Integer
        ' Eight-digit date string, built once and reused for both file paths.
        Dim strSdate As String
        ' Record number passed to FileGet. Random-mode records are numbered from 1, so the loops
        ' start at 1.
        Dim LoopCount As Integer
        Dim bf_cnt As Integer

        '実況表示クリア
        For Each c As Object In GroupBox1.Controls
            ' c is typed Object, so Tag, Text and backColor are resolved at run time by late
            ' binding. A control whose Tag is Nothing compares as an empty string and is skipped.
            If c.Tag = "Kaime" Then
                c.Text = ""
            End If

            ' Controls tagged Kaime2 are cleared too, but the highlight loops further down test
            ' only the Kaime tag.
            If c.Tag = "Kaime2" Then
                c.Text = ""
            End If

            ' Any control still red from a previous selection, tagged or not, goes back to silver,
            ' so no old highlight survives into the new view.
            If c.backColor = Color.Red Then
                c.backColor = Color.Silver
            End If
        Next

        ' For "舟券" the panel is shown in its cleared state and the handler returns before any file
        ' is read. The Label22 fallback further down is skipped on this path too.
        If Trim(ComboBox3.Text) = "舟券" Then
            GroupBox1.Visible = True
            Exit Sub
        End If

        ' Trim on the Date value turns it into a string in the current culture. The first 10
        ' characters are kept and slashes are removed. The Mid calls below assume the result is
        ' eight digits in year, month, day order with two-digit month and day; with any other
        ' layout the path comes out different and File.Exists simply fails.
        strSdate = Strings.Left(Trim(DateTimePicker1.Value), 10)
        strSdate = Replace(strSdate, "/", "")

        ' The path is Drv, then \Vote6\, then a four-digit year folder, a two-digit month folder,
        ' and a file name made of the two day digits followed by OdssList.txt. For digits YYYYMMDD
        ' that gives Drv\Vote6\YYYY\MM\DDOdssList.txt.
        YosoFilePath = Drv & "\Vote6\" & Mid(Trim(strSdate), 1, 4) & "\" & Mid(Trim(strSdate), 5, 2) & "\" & Mid(Trim(strSdate), 7, 2) & "OdssList.txt"
        ' 場外の場合
        If Val(Label70.Text) = 2 Then
            ' When Val of Label70's text is 2, the same folder is used with the OdssListBG.txt
            ' name instead. Val of non-numeric or empty text is 0, so any other content keeps the
            ' main file.
            YosoFilePath = Drv & "\Vote6\" & Mid(Trim(strSdate), 1, 4) & "\" & Mid(Trim(strSdate), 5, 2) & "\" & Mid(Trim(strSdate), 7, 2) & "OdssListBG.txt"
        End If

        '読み込んでデーターを取り出す
        If File.Exists(YosoFilePath) Then

            ' FreeFile returns a number not in use. Each FileOpen here is paired with the
            ' FileClose after its loop, and Exit For leads there as well.
            IntFileNo = FreeFile()
            ' Random mode with record length Len(bf) makes FileGet(n, bf, k) read the k-th
            ' fixed-size record, found k−1 record lengths into the file.
            FileOpen(IntFileNo, YosoFilePath, OpenMode.Random, , , Len(bf))
            ' File length divided by record length is a Double, rounded when stored in the
            ' Integer. A file exactly 40 record lengths long gives 40 reads. An empty file gives
            ' 0, so the loop body never runs and every label stays cleared.
            CountBf = FileLen(YosoFilePath) / Len(New Module1.OzuiClass)

            ' Records are scanned in file order until the first match.
            For LoopCount = 1 To CountBf
                ' Lets the form process pending messages between records, so other event handlers
                ' can run before the next record is read.
                System.Windows.Forms.Application.DoEvents()
                ' Overwrites every field and array in bf with record LoopCount.
                FileGet(IntFileNo, bf, LoopCount)

                ' Both sides take two characters and pass them to Val, which reads leading digits
                ' and stops at the first other character. ComboBox2 text "3R" gives Left "3R" and
                ' Val 3, and a stored sRace that trims to "3" also gives 3, so they match. Empty
                ' text on both sides gives 0 = 0. ComboBox1.Text is not trimmed before Left, so
                ' leading spaces there use up part of the two characters. And does not
                ' short-circuit, so both comparisons are always evaluated.
                If Val(Strings.Left(ComboBox1.Text, 2)) = Val(Strings.Left(Trim(bf.sBaj), 2)) And Val(Strings.Left(Trim(ComboBox2.Text), 2)) = Val(Strings.Left(Trim(bf.sRace), 2)) Then

                    '単勝
                    If Trim(ComboBox3.Text) = "単勝" Then
                        ' Each bet-type block copies array slots 1 to N into KaimeLabel1..N and
                        ' OzuLabel1..N. Only the block whose string equals the trimmed ComboBox3
                        ' text runs. Labels numbered above N are not written by that block and
                        ' keep what the clearing loop left; here N is 6.
                        KaimeLabel1.Text = Trim(bf.sKaime1(1))
                        KaimeLabel2.Text = Trim(bf.sKaime1(2))
                        KaimeLabel3.Text = Trim(bf.sKaime1(3))
                        KaimeLabel4.Text = Trim(bf.sKaime1(4))
                        KaimeLabel5.Text = Trim(bf.sKaime1(5))
                        KaimeLabel6.Text = Trim(bf.sKaime1(6))
                        ' Trim on a Single converts it to text, so an odds value of 0 shows as "0"
                        ' rather than a blank, and 12.5 shows as "12.5".
                        OzuLabel1.Text = Trim(bf.sOdds1(1))
                        OzuLabel2.Text = Trim(bf.sOdds1(2))
                        OzuLabel3.Text = Trim(bf.sOdds1(3))
                        OzuLabel4.Text = Trim(bf.sOdds1(4))
                        OzuLabel5.Text = Trim(bf.sOdds1(5))
                        OzuLabel6.Text = Trim(bf.sOdds1(6))
                    End If

                    '複勝
                    If Trim(ComboBox3.Text) = "複勝" Then
                        ' Same six slots as the block above, but read from the second array pair.
                        KaimeLabel1.Text = Trim(bf.sKaime2(1))
                        KaimeLabel2.Text = Trim(bf.sKaime2(2))
                        KaimeLabel3.Text = Trim(bf.sKaime2(3))
                        KaimeLabel4.Text = Trim(bf.sKaime2(4))
                        KaimeLabel5.Text = Trim(bf.sKaime2(5))
                        KaimeLabel6.Text = Trim(bf.sKaime2(6))
                        OzuLabel1.Text = Trim(bf.sOdds2(1))
                        OzuLabel2.Text = Trim(bf.sOdds2(2))
                        OzuLabel3.Text = Trim(bf.sOdds2(3))
                        OzuLabel4.Text = Trim(bf.sOdds2(4))
                        OzuLabel5.Text = Trim(bf.sOdds2(5))
                        OzuLabel6.Text = Trim(bf.sOdds2(6))
                    End If

                    '拡連複
                    If Trim(ComboBox3.Text) = "拡連複" Then

                        ' Fifteen slots from sKaime3 and sOdds3, whose upper bound of 15 is
                        ' exactly the last index read.
                        KaimeLabel1.Text = Trim(bf.sKaime3(1))
                        KaimeLabel2.Text = Trim(bf.sKaime3(2))
                        KaimeLabel3.Text = Trim(bf.sKaime3(3))
                        KaimeLabel4.Text = Trim(bf.sKaime3(4))
                        KaimeLabel5.Text = Trim(bf.sKaime3(5))
                        KaimeLabel6.Text = Trim(bf.sKaime3(6))
                        KaimeLabel7.Text = Trim(bf.sKaime3(7))
                        KaimeLabel8.Text = Trim(bf.sKaime3(8))
                        KaimeLabel9.Text = Trim(bf.sKaime3(9))
                        KaimeLabel10.Text = Trim(bf.sKaime3(10))
                        KaimeLabel11.Text = Trim(bf.sKaime3(11))
                        KaimeLabel12.Text = Trim(bf.sKaime3(12))
                        KaimeLabel13.Text = Trim(bf.sKaime3(13))
                        KaimeLabel14.Text = Trim(bf.sKaime3(14))
                        KaimeLabel15.Text = Trim(bf.sKaime3(15))

                        ' Odds for the same fifteen slots, index for index with the combinations
                        ' above.
                        OzuLabel1.Text = Trim(bf.sOdds3(1))
                        OzuLabel2.Text = Trim(bf.sOdds3(2))
                        OzuLabel3.Text = Trim(bf.sOdds3(3))
                        OzuLabel4.Text = Trim(bf.sOdds3(4))
                        OzuLabel5.Text = Trim(bf.sOdds3(5))
                        OzuLabel6.Text = Trim(bf.sOdds3(6))
                        OzuLabel7.Text = Trim(bf.sOdds3(7))
                        OzuLabel8.Text = Trim(bf.sOdds3(8))
                        OzuLabel9.Text = Trim(bf.sOdds3(9))
                        OzuLabel10.Text = Trim(bf.sOdds3(10))
                        OzuLabel11.Text = Trim(bf.sOdds3(11))
                        OzuLabel12.Text = Trim(bf.sOdds3(12))
                        OzuLabel13.Text = Trim(bf.sOdds3(13))
                        OzuLabel14.Text = Trim(bf.sOdds3(14))
                        OzuLabel15.Text = Trim(bf.sOdds3(15))

                    End If

                    '2連複
                    If Trim(ComboBox3.Text) = "2連複" Then
                        ' Same fifteen-slot shape as the 拡連複 block but read from sKaime4 and
                        ' sOdds4, so an edit to one block does not carry over to the other.
                        KaimeLabel1.Text = Trim(bf.sKaime4(1))
                        KaimeLabel2.Text = Trim(bf.sKaime4(2))
                        KaimeLabel3.Text = Trim(bf.sKaime4(3))
                        KaimeLabel4.Text = Trim(bf.sKaime4(4))
                        KaimeLabel5.Text = Trim(bf.sKaime4(5))
                        KaimeLabel6.Text = Trim(bf.sKaime4(6))
                        KaimeLabel7.Text = Trim(bf.sKaime4(7))
                        KaimeLabel8.Text = Trim(bf.sKaime4(8))
                        KaimeLabel9.Text = Trim(bf.sKaime4(9))
                        KaimeLabel10.Text = Trim(bf.sKaime4(10))
                        KaimeLabel11.Text = Trim(bf.sKaime4(11))
                        KaimeLabel12.Text = Trim(bf.sKaime4(12))
                        KaimeLabel13.Text = Trim(bf.sKaime4(13))
                        KaimeLabel14.Text = Trim(bf.sKaime4(14))
                        KaimeLabel15.Text = Trim(bf.sKaime4(15))

                        OzuLabel1.Text = Trim(bf.sOdds4(1))
                        OzuLabel2.Text = Trim(bf.sOdds4(2))
                        OzuLabel3.Text = Trim(bf.sOdds4(3))
                        OzuLabel4.Text = Trim(bf.sOdds4(4))
                        OzuLabel5.Text = Trim(bf.sOdds4(5))
                        OzuLabel6.Text = Trim(bf.sOdds4(6))
                        OzuLabel7.Text = Trim(bf.sOdds4(7))
                        OzuLabel8.Text = Trim(bf.sOdds4(8))
                        OzuLabel9.Text = Trim(bf.sOdds4(9))
                        OzuLabel10.Text = Trim(bf.sOdds4(10))
                        OzuLabel11.Text = Trim(bf.sOdds4(11))
                        OzuLabel12.Text = Trim(bf.sOdds4(12))
                        OzuLabel13.Text = Trim(bf.sOdds4(13))
                        OzuLabel14.Text = Trim(bf.sOdds4(14))
                        OzuLabel15.Text = Trim(bf.sOdds4(15))
                    End If


                    '2連単
                    If Trim(ComboBox3.Text) = "2連単" Then
                        ' Thirty slots from sKaime5, whose upper bound is 30.
                        KaimeLabel1.Text = Trim(bf.sKaime5(1))
                        KaimeLabel2.Text = Trim(bf.sKaime5(2))
                        KaimeLabel3.Text = Trim(bf.sKaime5(3))
                        KaimeLabel4.Text = Trim(bf.sKaime5(4))
                        KaimeLabel5.Text = Trim(bf.sKaime5(5))
                        KaimeLabel6.Text = Trim(bf.sKaime5(6))
                        KaimeLabel7.Text = Trim(bf.sKaime5(7))
                        KaimeLabel8.Text = Trim(bf.sKaime5(8))
                        KaimeLabel9.Text = Trim(bf.sKaime5(9))
                        KaimeLabel10.Text = Trim(bf.sKaime5(10))
                        KaimeLabel11.Text = Trim(bf.sKaime5(11))
                        KaimeLabel12.Text = Trim(bf.sKaime5(12))
                        KaimeLabel13.Text = Trim(bf.sKaime5(13))
                        KaimeLabel14.Text = Trim(bf.sKaime5(14))
                        KaimeLabel15.Text = Trim(bf.sKaime5(15))
                        KaimeLabel16.Text = Trim(bf.sKaime5(16))
                        KaimeLabel17.Text = Trim(bf.sKaime5(17))
                        KaimeLabel18.Text = Trim(bf.sKaime5(18))
                        KaimeLabel19.Text = Trim(bf.sKaime5(19))
                        KaimeLabel20.Text = Trim(bf.sKaime5(20))
                        KaimeLabel21.Text = Trim(bf.sKaime5(21))
                        KaimeLabel22.Text = Trim(bf.sKaime5(22))
                        KaimeLabel23.Text = Trim(bf.sKaime5(23))
                        KaimeLabel24.Text = Trim(bf.sKaime5(24))
                        KaimeLabel25.Text = Trim(bf.sKaime5(25))
                        KaimeLabel26.Text = Trim(bf.sKaime5(26))
                        KaimeLabel27.Text = Trim(bf.sKaime5(27))
                        KaimeLabel28.Text = Trim(bf.sKaime5(28))
                        KaimeLabel29.Text = Trim(bf.sKaime5(29))
                        KaimeLabel30.Text = Trim(bf.sKaime5(30))

                        ' The odds index matches the combination index, so KaimeLabelK and
                        ' OzuLabelK always describe the same entry.
                        OzuLabel1.Text = Trim(bf.sOdds5(1))
                        OzuLabel2.Text = Trim(bf.sOdds5(2))
                        OzuLabel3.Text = Trim(bf.sOdds5(3))
                        OzuLabel4.Text = Trim(bf.sOdds5(4))
                        OzuLabel5.Text = Trim(bf.sOdds5(5))
                        OzuLabel6.Text = Trim(bf.sOdds5(6))
                        OzuLabel7.Text = Trim(bf.sOdds5(7))
                        OzuLabel8.Text = Trim(bf.sOdds5(8))
                        OzuLabel9.Text = Trim(bf.sOdds5(9))
                        OzuLabel10.Text = Trim(bf.sOdds5(10))
                        OzuLabel11.Text = Trim(bf.sOdds5(11))
                        OzuLabel12.Text = Trim(bf.sOdds5(12))
                        OzuLabel13.Text = Trim(bf.sOdds5(13))
                        OzuLabel14.Text = Trim(bf.sOdds5(14))
                        OzuLabel15.Text = Trim(bf.sOdds5(15))
                        OzuLabel16.Text = Trim(bf.sOdds5(16))
                        OzuLabel17.Text = Trim(bf.sOdds5(17))
                        OzuLabel18.Text = Trim(bf.sOdds5(18))
                        OzuLabel19.Text = Trim(bf.sOdds5(19))
                        OzuLabel20.Text = Trim(bf.sOdds5(20))
                        OzuLabel21.Text = Trim(bf.sOdds5(21))
                        OzuLabel22.Text = Trim(bf.sOdds5(22))
                        OzuLabel23.Text = Trim(bf.sOdds5(23))
                        OzuLabel24.Text = Trim(bf.sOdds5(24))
                        OzuLabel25.Text = Trim(bf.sOdds5(25))
                        OzuLabel26.Text = Trim(bf.sOdds5(26))
                        OzuLabel27.Text = Trim(bf.sOdds5(27))
                        OzuLabel28.Text = Trim(bf.sOdds5(28))
                        OzuLabel29.Text = Trim(bf.sOdds5(29))
                        OzuLabel30.Text = Trim(bf.sOdds5(30))
                    End If

                    '3連複
                    If Trim(ComboBox3.Text) = "3連複" Then
                        ' Twenty slots from sKaime6, whose upper bound is 20.
                        KaimeLabel1.Text = Trim(bf.sKaime6(1))
                        KaimeLabel2.Text = Trim(bf.sKaime6(2))
                        KaimeLabel3.Text = Trim(bf.sKaime6(3))
                        KaimeLabel4.Text = Trim(bf.sKaime6(4))
                        KaimeLabel5.Text = Trim(bf.sKaime6(5))
                        KaimeLabel6.Text = Trim(bf.sKaime6(6))
                        KaimeLabel7.Text = Trim(bf.sKaime6(7))
                        KaimeLabel8.Text = Trim(bf.sKaime6(8))
                        KaimeLabel9.Text = Trim(bf.sKaime6(9))
                        KaimeLabel10.Text = Trim(bf.sKaime6(10))
                        KaimeLabel11.Text = Trim(bf.sKaime6(11))
                        KaimeLabel12.Text = Trim(bf.sKaime6(12))
                        KaimeLabel13.Text = Trim(bf.sKaime6(13))
                        KaimeLabel14.Text = Trim(bf.sKaime6(14))
                        KaimeLabel15.Text = Trim(bf.sKaime6(15))
                        KaimeLabel16.Text = Trim(bf.sKaime6(16))
                        KaimeLabel17.Text = Trim(bf.sKaime6(17))
                        KaimeLabel18.Text = Trim(bf.sKaime6(18))
                        KaimeLabel19.Text = Trim(bf.sKaime6(19))
                        KaimeLabel20.Text = Trim(bf.sKaime6(20))

                        OzuLabel1.Text = Trim(bf.sOdds6(1))
                        OzuLabel2.Text = Trim(bf.sOdds6(2))
                        OzuLabel3.Text = Trim(bf.sOdds6(3))
                        OzuLabel4.Text = Trim(bf.sOdds6(4))
                        OzuLabel5.Text = Trim(bf.sOdds6(5))
                        OzuLabel6.Text = Trim(bf.sOdds6(6))
                        OzuLabel7.Text = Trim(bf.sOdds6(7))
                        OzuLabel8.Text = Trim(bf.sOdds6(8))
                        OzuLabel9.Text = Trim(bf.sOdds6(9))
                        OzuLabel10.Text = Trim(bf.sOdds6(10))
                        OzuLabel11.Text = Trim(bf.sOdds6(11))
                        OzuLabel12.Text = Trim(bf.sOdds6(12))
                        OzuLabel13.Text = Trim(bf.sOdds6(13))
                        OzuLabel14.Text = Trim(bf.sOdds6(14))
                        OzuLabel15.Text = Trim(bf.sOdds6(15))
                        OzuLabel16.Text = Trim(bf.sOdds6(16))
                        OzuLabel17.Text = Trim(bf.sOdds6(17))
                        OzuLabel18.Text = Trim(bf.sOdds6(18))
                        OzuLabel19.Text = Trim(bf.sOdds6(19))
                        OzuLabel20.Text = Trim(bf.sOdds6(20))
                    End If

                    '3連単
                    If Trim(ComboBox3.Text) = "3連単" Then
                        ' All 120 slots of sKaime7 are written, so KaimeLabel1 to KaimeLabel120
                        ' and OzuLabel1 to OzuLabel120 must exist on the form.
                        KaimeLabel1.Text = Trim(bf.sKaime7(1))
                        KaimeLabel2.Text = Trim(bf.sKaime7(2))
                        KaimeLabel3.Text = Trim(bf.sKaime7(3))
                        KaimeLabel4.Text = Trim(bf.sKaime7(4))
                        KaimeLabel5.Text = Trim(bf.sKaime7(5))
                        KaimeLabel6.Text = Trim(bf.sKaime7(6))
                        KaimeLabel7.Text = Trim(bf.sKaime7(7))
                        KaimeLabel8.Text = Trim(bf.sKaime7(8))
                        KaimeLabel9.Text = Trim(bf.sKaime7(9))
                        KaimeLabel10.Text = Trim(bf.sKaime7(10))
                        KaimeLabel11.Text = Trim(bf.sKaime7(11))
                        KaimeLabel12.Text = Trim(bf.sKaime7(12))
                        KaimeLabel13.Text = Trim(bf.sKaime7(13))
                        KaimeLabel14.Text = Trim(bf.sKaime7(14))
                        KaimeLabel15.Text = Trim(bf.sKaime7(15))
                        KaimeLabel16.Text = Trim(bf.sKaime7(16))
                        KaimeLabel17.Text = Trim(bf.sKaime7(17))
                        KaimeLabel18.Text = Trim(bf.sKaime7(18))
                        KaimeLabel19.Text = Trim(bf.sKaime7(19))
                        KaimeLabel20.Text = Trim(bf.sKaime7(20))
                        KaimeLabel21.Text = Trim(bf.sKaime7(21))
                        KaimeLabel22.Text = Trim(bf.sKaime7(22))
                        KaimeLabel23.Text = Trim(bf.sKaime7(23))
                        KaimeLabel24.Text = Trim(bf.sKaime7(24))
                        KaimeLabel25.Text = Trim(bf.sKaime7(25))
                        KaimeLabel26.Text = Trim(bf.sKaime7(26))
                        KaimeLabel27.Text = Trim(bf.sKaime7(27))
                        KaimeLabel28.Text = Trim(bf.sKaime7(28))
                        KaimeLabel29.Text = Trim(bf.sKaime7(29))
                        KaimeLabel30.Text = Trim(bf.sKaime7(30))
                        KaimeLabel31.Text = Trim(bf.sKaime7(31))
                        KaimeLabel32.Text = Trim(bf.sKaime7(32))
                        KaimeLabel33.Text = Trim(bf.sKaime7(33))
                        KaimeLabel34.Text = Trim(bf.sKaime7(34))
                        KaimeLabel35.Text = Trim(bf.sKaime7(35))
                        KaimeLabel36.Text = Trim(bf.sKaime7(36))
                        KaimeLabel37.Text = Trim(bf.sKaime7(37))
                        KaimeLabel38.Text = Trim(bf.sKaime7(38))
                        KaimeLabel39.Text = Trim(bf.sKaime7(39))
                        KaimeLabel40.Text = Trim(bf.sKaime7(40))
                        KaimeLabel41.Text = Trim(bf.sKaime7(41))
                        KaimeLabel42.Text = Trim(bf.sKaime7(42))
                        KaimeLabel43.Text = Trim(bf.sKaime7(43))
                        KaimeLabel44.Text = Trim(bf.sKaime7(44))
                        KaimeLabel45.Text = Trim(bf.sKaime7(45))
                        KaimeLabel46.Text = Trim(bf.sKaime7(46))
                        KaimeLabel47.Text = Trim(bf.sKaime7(47))
                        KaimeLabel48.Text = Trim(bf.sKaime7(48))
                        KaimeLabel49.Text = Trim(bf.sKaime7(49))
                        KaimeLabel50.Text = Trim(bf.sKaime7(50))
                        KaimeLabel51.Text = Trim(bf.sKaime7(51))
                        KaimeLabel52.Text = Trim(bf.sKaime7(52))
                        KaimeLabel53.Text = Trim(bf.sKaime7(53))
                        KaimeLabel54.Text = Trim(bf.sKaime7(54))
                        KaimeLabel55.Text = Trim(bf.sKaime7(55))
                        KaimeLabel56.Text = Trim(bf.sKaime7(56))
                        KaimeLabel57.Text = Trim(bf.sKaime7(57))
                        KaimeLabel58.Text = Trim(bf.sKaime7(58))
                        KaimeLabel59.Text = Trim(bf.sKaime7(59))
                        KaimeLabel60.Text = Trim(bf.sKaime7(60))
                        KaimeLabel61.Text = Trim(bf.sKaime7(61))
                        KaimeLabel62.Text = Trim(bf.sKaime7(62))
                        KaimeLabel63.Text = Trim(bf.sKaime7(63))
                        KaimeLabel64.Text = Trim(bf.sKaime7(64))
                        KaimeLabel65.Text = Trim(bf.sKaime7(65))
                        KaimeLabel66.Text = Trim(bf.sKaime7(66))
                        KaimeLabel67.Text = Trim(bf.sKaime7(67))
                        KaimeLabel68.Text = Trim(bf.sKaime7(68))
                        KaimeLabel69.Text = Trim(bf.sKaime7(69))
                        KaimeLabel70.Text = Trim(bf.sKaime7(70))
                        KaimeLabel71.Text = Trim(bf.sKaime7(71))
                        KaimeLabel72.Text = Trim(bf.sKaime7(72))
                        KaimeLabel73.Text = Trim(bf.sKaime7(73))
                        KaimeLabel74.Text = Trim(bf.sKaime7(74))
                        KaimeLabel75.Text = Trim(bf.sKaime7(75))
                        KaimeLabel76.Text = Trim(bf.sKaime7(76))
                        KaimeLabel77.Text = Trim(bf.sKaime7(77))
                        KaimeLabel78.Text = Trim(bf.sKaime7(78))
                        KaimeLabel79.Text = Trim(bf.sKaime7(79))
                        KaimeLabel80.Text = Trim(bf.sKaime7(80))
                        KaimeLabel81.Text = Trim(bf.sKaime7(81))
                        KaimeLabel82.Text = Trim(bf.sKaime7(82))
                        KaimeLabel83.Text = Trim(bf.sKaime7(83))
                        KaimeLabel84.Text = Trim(bf.sKaime7(84))
                        KaimeLabel85.Text = Trim(bf.sKaime7(85))
                        KaimeLabel86.Text = Trim(bf.sKaime7(86))
                        KaimeLabel87.Text = Trim(bf.sKaime7(87))
                        KaimeLabel88.Text = Trim(bf.sKaime7(88))
                        KaimeLabel89.Text = Trim(bf.sKaime7(89))
                        KaimeLabel90.Text = Trim(bf.sKaime7(90))
                        KaimeLabel91.Text = Trim(bf.sKaime7(91))
                        KaimeLabel92.Text = Trim(bf.sKaime7(92))
                        KaimeLabel93.Text = Trim(bf.sKaime7(93))
                        KaimeLabel94.Text = Trim(bf.sKaime7(94))
                        KaimeLabel95.Text = Trim(bf.sKaime7(95))
                        KaimeLabel96.Text = Trim(bf.sKaime7(96))
                        KaimeLabel97.Text = Trim(bf.sKaime7(97))
                        KaimeLabel98.Text = Trim(bf.sKaime7(98))
                        KaimeLabel99.Text = Trim(bf.sKaime7(99))
                        KaimeLabel100.Text = Trim(bf.sKaime7(100))
                        KaimeLabel101.Text = Trim(bf.sKaime7(101))
                        KaimeLabel102.Text = Trim(bf.sKaime7(102))
                        KaimeLabel103.Text = Trim(bf.sKaime7(103))
                        KaimeLabel104.Text = Trim(bf.sKaime7(104))
                        KaimeLabel105.Text = Trim(bf.sKaime7(105))
                        KaimeLabel106.Text = Trim(bf.sKaime7(106))
                        KaimeLabel107.Text = Trim(bf.sKaime7(107))
                        KaimeLabel108.Text = Trim(bf.sKaime7(108))
                        KaimeLabel109.Text = Trim(bf.sKaime7(109))
                        KaimeLabel110.Text = Trim(bf.sKaime7(110))
                        KaimeLabel111.Text = Trim(bf.sKaime7(111))
                        KaimeLabel112.Text = Trim(bf.sKaime7(112))
                        KaimeLabel113.Text = Trim(bf.sKaime7(113))
                        KaimeLabel114.Text = Trim(bf.sKaime7(114))
                        KaimeLabel115.Text = Trim(bf.sKaime7(115))
                        KaimeLabel116.Text = Trim(bf.sKaime7(116))
                        KaimeLabel117.Text = Trim(bf.sKaime7(117))
                        KaimeLabel118.Text = Trim(bf.sKaime7(118))
                        KaimeLabel119.Text = Trim(bf.sKaime7(119))
                        KaimeLabel120.Text = Trim(bf.sKaime7(120))

                        ' Odds for the 120 slots, index for index with the combinations above.
                        OzuLabel1.Text = Trim(bf.sOdds7(1))
                        OzuLabel2.Text = Trim(bf.sOdds7(2))
                        OzuLabel3.Text = Trim(bf.sOdds7(3))
                        OzuLabel4.Text = Trim(bf.sOdds7(4))
                        OzuLabel5.Text = Trim(bf.sOdds7(5))
                        OzuLabel6.Text = Trim(bf.sOdds7(6))
                        OzuLabel7.Text = Trim(bf.sOdds7(7))
                        OzuLabel8.Text = Trim(bf.sOdds7(8))
                        OzuLabel9.Text = Trim(bf.sOdds7(9))
                        OzuLabel10.Text = Trim(bf.sOdds7(10))
                        OzuLabel11.Text = Trim(bf.sOdds7(11))
                        OzuLabel12.Text = Trim(bf.sOdds7(12))
                        OzuLabel13.Text = Trim(bf.sOdds7(13))
                        OzuLabel14.Text = Trim(bf.sOdds7(14))
                        OzuLabel15.Text = Trim(bf.sOdds7(15))
                        OzuLabel16.Text = Trim(bf.sOdds7(16))
                        OzuLabel17.Text = Trim(bf.sOdds7(17))
                        OzuLabel18.Text = Trim(bf.sOdds7(18))
                        OzuLabel19.Text = Trim(bf.sOdds7(19))
                        OzuLabel20.Text = Trim(bf.sOdds7(20))
                        OzuLabel21.Text = Trim(bf.sOdds7(21))
                        OzuLabel22.Text = Trim(bf.sOdds7(22))
                        OzuLabel23.Text = Trim(bf.sOdds7(23))
                        OzuLabel24.Text = Trim(bf.sOdds7(24))
                        OzuLabel25.Text = Trim(bf.sOdds7(25))
                        OzuLabel26.Text = Trim(bf.sOdds7(26))
                        OzuLabel27.Text = Trim(bf.sOdds7(27))
                        OzuLabel28.Text = Trim(bf.sOdds7(28))
                        OzuLabel29.Text = Trim(bf.sOdds7(29))
                        OzuLabel30.Text = Trim(bf.sOdds7(30))
                        OzuLabel31.Text = Trim(bf.sOdds7(31))
                        OzuLabel32.Text = Trim(bf.sOdds7(32))
                        OzuLabel33.Text = Trim(bf.sOdds7(33))
                        OzuLabel34.Text = Trim(bf.sOdds7(34))
                        OzuLabel35.Text = Trim(bf.sOdds7(35))
                        OzuLabel36.Text = Trim(bf.sOdds7(36))
                        OzuLabel37.Text = Trim(bf.sOdds7(37))
                        OzuLabel38.Text = Trim(bf.sOdds7(38))
                        OzuLabel39.Text = Trim(bf.sOdds7(39))
                        OzuLabel40.Text = Trim(bf.sOdds7(40))
                        OzuLabel41.Text = Trim(bf.sOdds7(41))
                        OzuLabel42.Text = Trim(bf.sOdds7(42))
                        OzuLabel43.Text = Trim(bf.sOdds7(43))
                        OzuLabel44.Text = Trim(bf.sOdds7(44))
                        OzuLabel45.Text = Trim(bf.sOdds7(45))
                        OzuLabel46.Text = Trim(bf.sOdds7(46))
                        OzuLabel47.Text = Trim(bf.sOdds7(47))
                        OzuLabel48.Text = Trim(bf.sOdds7(48))
                        OzuLabel49.Text = Trim(bf.sOdds7(49))
                        OzuLabel50.Text = Trim(bf.sOdds7(50))
                        OzuLabel51.Text = Trim(bf.sOdds7(51))
                        OzuLabel52.Text = Trim(bf.sOdds7(52))
                        OzuLabel53.Text = Trim(bf.sOdds7(53))
                        OzuLabel54.Text = Trim(bf.sOdds7(54))
                        OzuLabel55.Text = Trim(bf.sOdds7(55))
                        OzuLabel56.Text = Trim(bf.sOdds7(56))
                        OzuLabel57.Text = Trim(bf.sOdds7(57))
                        OzuLabel58.Text = Trim(bf.sOdds7(58))
                        OzuLabel59.Text = Trim(bf.sOdds7(59))
                        OzuLabel60.Text = Trim(bf.sOdds7(60))
                        OzuLabel61.Text = Trim(bf.sOdds7(61))
                        OzuLabel62.Text = Trim(bf.sOdds7(62))
                        OzuLabel63.Text = Trim(bf.sOdds7(63))
                        OzuLabel64.Text = Trim(bf.sOdds7(64))
                        OzuLabel65.Text = Trim(bf.sOdds7(65))
                        OzuLabel66.Text = Trim(bf.sOdds7(66))
                        OzuLabel67.Text = Trim(bf.sOdds7(67))
                        OzuLabel68.Text = Trim(bf.sOdds7(68))
                        OzuLabel69.Text = Trim(bf.sOdds7(69))
                        OzuLabel70.Text = Trim(bf.sOdds7(70))
                        OzuLabel71.Text = Trim(bf.sOdds7(71))
                        OzuLabel72.Text = Trim(bf.sOdds7(72))
                        OzuLabel73.Text = Trim(bf.sOdds7(73))
                        OzuLabel74.Text = Trim(bf.sOdds7(74))
                        OzuLabel75.Text = Trim(bf.sOdds7(75))
                        OzuLabel76.Text = Trim(bf.sOdds7(76))
                        OzuLabel77.Text = Trim(bf.sOdds7(77))
                        OzuLabel78.Text = Trim(bf.sOdds7(78))
                        OzuLabel79.Text = Trim(bf.sOdds7(79))
                        OzuLabel80.Text = Trim(bf.sOdds7(80))
                        OzuLabel81.Text = Trim(bf.sOdds7(81))
                        OzuLabel82.Text = Trim(bf.sOdds7(82))
                        OzuLabel83.Text = Trim(bf.sOdds7(83))
                        OzuLabel84.Text = Trim(bf.sOdds7(84))
                        OzuLabel85.Text = Trim(bf.sOdds7(85))
                        OzuLabel86.Text = Trim(bf.sOdds7(86))
                        OzuLabel87.Text = Trim(bf.sOdds7(87))
                        OzuLabel88.Text = Trim(bf.sOdds7(88))
                        OzuLabel89.Text = Trim(bf.sOdds7(89))
                        OzuLabel90.Text = Trim(bf.sOdds7(90))
                        OzuLabel91.Text = Trim(bf.sOdds7(91))
                        OzuLabel92.Text = Trim(bf.sOdds7(92))
                        OzuLabel93.Text = Trim(bf.sOdds7(93))
                        OzuLabel94.Text = Trim(bf.sOdds7(94))
                        OzuLabel95.Text = Trim(bf.sOdds7(95))
                        OzuLabel96.Text = Trim(bf.sOdds7(96))
                        OzuLabel97.Text = Trim(bf.sOdds7(97))
                        OzuLabel98.Text = Trim(bf.sOdds7(98))
                        OzuLabel99.Text = Trim(bf.sOdds7(99))
                        OzuLabel100.Text = Trim(bf.sOdds7(100))
                        OzuLabel101.Text = Trim(bf.sOdds7(101))
                        OzuLabel102.Text = Trim(bf.sOdds7(102))
                        OzuLabel103.Text = Trim(bf.sOdds7(103))
                        OzuLabel104.Text = Trim(bf.sOdds7(104))
                        OzuLabel105.Text = Trim(bf.sOdds7(105))
                        OzuLabel106.Text = Trim(bf.sOdds7(106))
                        OzuLabel107.Text = Trim(bf.sOdds7(107))
                        OzuLabel108.Text = Trim(bf.sOdds7(108))
                        OzuLabel109.Text = Trim(bf.sOdds7(109))
                        OzuLabel110.Text = Trim(bf.sOdds7(110))
                        OzuLabel111.Text = Trim(bf.sOdds7(111))
                        OzuLabel112.Text = Trim(bf.sOdds7(112))
                        OzuLabel113.Text = Trim(bf.sOdds7(113))
                        OzuLabel114.Text = Trim(bf.sOdds7(114))
                        OzuLabel115.Text = Trim(bf.sOdds7(115))
                        OzuLabel116.Text = Trim(bf.sOdds7(116))
                        OzuLabel117.Text = Trim(bf.sOdds7(117))
                        OzuLabel118.Text = Trim(bf.sOdds7(118))
                        OzuLabel119.Text = Trim(bf.sOdds7(119))
                        OzuLabel120.Text = Trim(bf.sOdds7(120))

                    End If


                    ' These result fields are copied whatever bet type is selected. The highlight
                    ' loop below compares against them, and the empty test on Label22 after the
                    ' file loop uses Label22 to decide whether the second pass runs.
                    Label22.Text = Trim(bf.ｓTanSBan1)
                    Label38.Text = Trim(bf.ｓTTanSHari1)

                    ' This group has two result pairs, so two combinations can be marked at once
                    ' in the 複勝 view.
                    Label23.Text = Trim(bf.ｓFukSBan1)
                    Label40.Text = Trim(bf.ｓFukSHari1)
                    Label25.Text = Trim(bf.ｓFukSBan2)
                    Label41.Text = Trim(bf.ｓFukSHari2)

                    ' Three result pairs here, so up to three combinations are marked in the 拡連複
                    ' view.
                    Label26.Text = Trim(bf.sKRenSBan1)
                    Label43.Text = Trim(bf.sKRenSHari1)
                    Label28.Text = Trim(bf.sKRenSBan2)
                    Label44.Text = Trim(bf.sKRenSHari2)
                    Label29.Text = Trim(bf.sKRenSBan3)
                    Label46.Text = Trim(bf.sKRenSHari3)

                    ' The three Ninki values go to their own labels and take no part in the
                    ' highlighting.
                    Label59.Text = Trim(bf.sKRenNinki1)
                    Label61.Text = Trim(bf.sKRenNinki2)
                    Label62.Text = Trim(bf.sKRenNinki3)

                    ' Label31 is the label the 2連複 highlight compares against.
                    Label31.Text = Trim(bf.sNfukuSBanAs1)
                    Label47.Text = Trim(bf.sNfukuSHari1)
                    Label64.Text = Trim(bf.sNfukuNinki1)

                    ' Label32 is the label the 2連単 highlight compares against.
                    Label32.Text = Trim(bf.sNtanSBan1)
                    Label49.Text = Trim(bf.sNtanSHari1)
                    Label65.Text = Trim(bf.sNtanNinki1)

                    ' Label34 is the label the 3連複 highlight compares against.
                    Label34.Text = Trim(bf.sSfukuSBan1)
                    Label50.Text = Trim(bf.sSfukuSHari1)
                    Label67.Text = Trim(bf.sSfukuNinki1)

                    ' Label35 is the label the 3連単 highlight compares against.
                    Label35.Text = Trim(bf.sStanSBan1)
                    Label52.Text = Trim(bf.sStanSHari1)
                    Label68.Text = Trim(bf.sStanNinki1)


                    ' sTenji is copied once per matching record, independent of the bet type.
                    Label56.Text = Trim(bf.sTenji)

                    ' This must run after the result labels above are assigned, because it
                    ' compares against their current text. Placed earlier, it would compare
                    ' against the previous race's values.
                    For Each c As Object In GroupBox1.Controls
                        ' Only Kaime-tagged controls with non-empty text are considered. Blank
                        ' slots therefore never turn red, even when a result label is also blank
                        ' and the two trimmed strings would be equal.
                        If c.Tag = "Kaime" And Trim(c.text) <> "" Then
                            ' Each control is reset first, so it ends red only if one of the tests
                            ' below matches the current result.
                            If c.backColor = Color.Red Then c.backColor = Color.Silver
                            ' 変更2連複
                            If Trim(ComboBox3.Text) = "2連複" And Trim(c.text) = Trim(Label31.Text) Then c.backColor = Color.Red
                            ' 変更2連単
                            If Trim(ComboBox3.Text) = "2連単" And Trim(c.text) = Trim(Label32.Text) Then c.backColor = Color.Red
                            ' 変更3連複
                            If Trim(ComboBox3.Text) = "3連複" And Trim(c.text) = Trim(Label34.Text) Then c.backColor = Color.Red
                            ' 変更3連単
                            If Trim(ComboBox3.Text) = "3連単" And Trim(c.text) = Trim(Label35.Text) Then c.backColor = Color.Red

                            ' The tests are exact string equality after Trim, so the combination
                            ' text stored in the arrays and the result fields must be written in
                            ' the same form. Any difference in spacing or separators leaves
                            ' nothing marked.
                            If Trim(ComboBox3.Text) = "単勝" And Trim(c.text) = Trim(Label22.Text) Then c.backColor = Color.Red
                            ' Both 複勝 result labels are tested, so either combination can turn
                            ' red.
                            If Trim(ComboBox3.Text) = "複勝" And Trim(c.text) = Trim(Label23.Text) Then c.backColor = Color.Red
                            If Trim(ComboBox3.Text) = "複勝" And Trim(c.text) = Trim(Label25.Text) Then c.backColor = Color.Red
                            ' All three 拡連複 result labels are tested against every slot.
                            If Trim(ComboBox3.Text) = "拡連複" And Trim(c.text) = Trim(Label26.Text) Then c.backColor = Color.Red
                            If Trim(ComboBox3.Text) = "拡連複" And Trim(c.text) = Trim(Label28.Text) Then c.backColor = Color.Red
                            If Trim(ComboBox3.Text) = "拡連複" And Trim(c.text) = Trim(Label29.Text) Then c.backColor = Color.Red
                        End If
                    Next

                    ' After the highlighting, only OzuLabel1 to OzuLabel6 get a white background;
                    ' the other odds labels keep their current colour.
                    OzuLabel1.BackColor = Color.White
                    OzuLabel2.BackColor = Color.White
                    OzuLabel3.BackColor = Color.White
                    OzuLabel4.BackColor = Color.White
                    OzuLabel5.BackColor = Color.White
                    OzuLabel6.BackColor = Color.White

                    ' The first matching record wins, and later records for the same race are
                    ' never read. Control goes straight to FileClose.
                    Exit For

                End If

            Next

            ' Reached both after a match and after a full scan with no match, so the file number
            ' is released either way.
            FileClose(IntFileNo)

        End If

        '締め切りしていたら
        If Trim(Label22.Text) = "" Then

            ' Label22 still being empty means no record filled it: the file was missing, no record
            ' matched, or the matching record's ｓTanSBan1 was blank. This pass always reads
            ' OdssList.txt. When Label70 chose the BG file, this falls back to the main file;
            ' otherwise it re-reads the same file.
            YosoFilePath = Drv & "\Vote6\" & Mid(Trim(strSdate), 1, 4) & "\" & Mid(Trim(strSdate), 5, 2) & "\" & Mid(Trim(strSdate), 7, 2) & "OdssList.txt"

            ' If the main file is missing as well, the labels stay as the first pass left them and
            ' only the Visible assignment follows.
            If File.Exists(YosoFilePath) Then

                ' A fresh number is taken because the first pass already closed its file.
                IntFileNo = FreeFile()
                FileOpen(IntFileNo, YosoFilePath, OpenMode.Random, , , Len(bf))
                ' Same rounding rule as CountBf: file length over record length, rounded into the
                ' Integer.
                bf_cnt = FileLen(YosoFilePath) / Len(New Module1.OzuiClass)

                For LoopCount = 1 To bf_cnt

                    ' Same message pumping as the first pass, once per record.
                    System.Windows.Forms.Application.DoEvents()

                    ' The arrays in bf are overwritten here, but this pass does not refresh the
                    ' combination or odds labels, so those keep their first-pass text.
                    FileGet(IntFileNo, bf, LoopCount)

                    ' Same race-matching rule as the first pass, including the
                    ' Val-of-two-characters comparison.
                    If Val(Strings.Left(ComboBox1.Text, 2)) = Val(Strings.Left(Trim(bf.sBaj), 2)) And Val(Strings.Left(Trim(ComboBox2.Text), 2)) = Val(Strings.Left(Trim(bf.sRace), 2)) Then

                        ' Same field-to-label mapping as the first pass; a change to one mapping
                        ' needs the same change here.
                        Label22.Text = Trim(bf.ｓTanSBan1)
                        Label38.Text = Trim(bf.ｓTTanSHari1)

                        Label23.Text = Trim(bf.ｓFukSBan1)
                        Label40.Text = Trim(bf.ｓFukSHari1)
                        Label25.Text = Trim(bf.ｓFukSBan2)
                        Label41.Text = Trim(bf.ｓFukSHari2)

                        Label26.Text = Trim(bf.sKRenSBan1)
                        Label43.Text = Trim(bf.sKRenSHari1)
                        Label28.Text = Trim(bf.sKRenSBan2)
                        Label44.Text = Trim(bf.sKRenSHari2)
                        Label29.Text = Trim(bf.sKRenSBan3)
                        Label46.Text = Trim(bf.sKRenSHari3)

                        Label59.Text = Trim(bf.sKRenNinki1)
                        Label61.Text = Trim(bf.sKRenNinki2)
                        Label62.Text = Trim(bf.sKRenNinki3)

                        ' Label31, Label32, Label34 and Label35 are refreshed again because the
                        ' highlight loop below reads them.
                        Label31.Text = Trim(bf.sNfukuSBanAs1)
                        Label47.Text = Trim(bf.sNfukuSHari1)
                        Label64.Text = Trim(bf.sNfukuNinki1)

                        Label32.Text = Trim(bf.sNtanSBan1)
                        Label49.Text = Trim(bf.sNtanSHari1)
                        Label65.Text = Trim(bf.sNtanNinki1)

                        Label34.Text = Trim(bf.sSfukuSBan1)
                        Label50.Text = Trim(bf.sSfukuSHari1)
                        Label67.Text = Trim(bf.sSfukuNinki1)

                        Label35.Text = Trim(bf.sStanSBan1)
                        Label52.Text = Trim(bf.sStanSHari1)
                        Label68.Text = Trim(bf.sStanNinki1)

                        ' The sTenji copy is repeated so Label56 reflects this file's record.
                        Label56.Text = Trim(bf.sTenji)

                        ' Highlights the combination labels filled in the first pass against the
                        ' result labels just read, using the same non-empty and exact-match rules.
                        For Each c As Object In GroupBox1.Controls
                            If c.Tag = "Kaime" And Trim(c.text) <> "" Then
                                ' Reset to silver before the tests, so red reflects only this
                                ' pass's results.
                                If c.backColor = Color.Red Then c.backColor = Color.Silver
                                ' 変更2連複
                                If Trim(ComboBox3.Text) = "2連複" And Trim(c.text) = Trim(Label31.Text) Then c.backColor = Color.Red
                                ' 変更2連単
                                If Trim(ComboBox3.Text) = "2連単" And Trim(c.text) = Trim(Label32.Text) Then c.backColor = Color.Red
                                ' 変更3連複
                                If Trim(ComboBox3.Text) = "3連複" And Trim(c.text) = Trim(Label34.Text) Then c.backColor = Color.Red
                                ' 変更3連単
                                If Trim(ComboBox3.Text) = "3連単" And Trim(c.text) = Trim(Label35.Text) Then c.backColor = Color.Red

                                ' Exact trimmed-string equality again; 複勝 can mark two slots and
                                ' 拡連複 three.
                                If Trim(ComboBox3.Text) = "単勝" And Trim(c.text) = Trim(Label22.Text) Then c.backColor = Color.Red
                                If Trim(ComboBox3.Text) = "複勝" And Trim(c.text) = Trim(Label23.Text) Then c.backColor = Color.Red
                                If Trim(ComboBox3.Text) = "複勝" And Trim(c.text) = Trim(Label25.Text) Then c.backColor = Color.Red
                                If Trim(ComboBox3.Text) = "拡連複" And Trim(c.text) = Trim(Label26.Text) Then c.backColor = Color.Red
                                If Trim(ComboBox3.Text) = "拡連複" And Trim(c.text) = Trim(Label28.Text) Then c.backColor = Color.Red
                                If Trim(ComboBox3.Text) = "拡連複" And Trim(c.text) = Trim(Label29.Text) Then c.backColor = Color.Red
                            End If
                        Next

                        ' The same first six odds labels are set to white, as in the first pass.
                        OzuLabel1.BackColor = Color.White
                        OzuLabel2.BackColor = Color.White
                        OzuLabel3.BackColor = Color.White
                        OzuLabel4.BackColor = Color.White
                        OzuLabel5.BackColor = Color.White
                        OzuLabel6.BackColor = Color.White

                        ' Stops at the first matching record, as in the first pass.
                        Exit For

                    End If

                Next

                ' Releases the second file number on both the match path and the no-match path.
                FileClose(IntFileNo)

            End If

        End If

        ' Reached on every path except the 舟券 early return, which makes the panel visible itself
        ' before leaving.
        GroupBox1.Visible = True

    End Sub

End Class
