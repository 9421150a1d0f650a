' Serves as a dialog over MainTop for loss values and two numbered grids. On load it centres
' itself on MainTop and restores three checkbox states from an ini file in the Vote6 folder at the
' root of the startup drive. It then copies 24 loss values from MainTop, lists the day's "01R"
' records from a dated record file, and fills DataGridView1 and DataGridView3 from ReiSet.txt,
' falling back to 12 default rows. Combo clicks toggle checked list boxes between an open point
' and a parked point, and a mouse move over GroupBox1 parks them all. Closing writes the checkbox
' states back and calls Saves1, while RadioButton6 copies the loss values back to MainTop only
' while MainTop.ListView6 is empty.
Imports System.IO

Partial Public Class BetToroku3
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Moves all six checked list boxes to low parked points that differ from every open point the
    ''' click handlers test for, so the next combo click opens its list again. The two grids are
    ''' placed at fixed points.
    ''' </summary>
    Private Sub GroupBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        CheckedListBox1.Location = New Point(122, 706)
        CheckedListBox2.Location = New Point(122, 718)
        CheckedListBox3.Location = New Point(26, 726)
        CheckedListBox4.Location = New Point(331, 726)
        CheckedListBox5.Location = New Point(398, 726)
        CheckedListBox6.Location = New Point(398, 726)
        DataGridView1.Location = New Point(891, 37)
        DataGridView3.Location = New Point(1002, 36)
    End Sub

    ''' <summary>
    ''' The combo's own dropdown is cancelled and CheckedListBox1 acts as its list. Only the exact
    ''' point (126,58) counts as open, so any other spot, such as (122,706) after a GroupBox1 mouse
    ''' move, makes this click open the list.
    ''' </summary>
    Private Sub ComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Click
        ComboBox1.DroppedDown = False

        If CheckedListBox1.Location = New Point(126, 58) Then
            CheckedListBox1.Location = New Point(141, 702)
        Else
            CheckedListBox1.Location = New Point(126, 58)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as ComboBox1_Click for Rece1 and CheckedListBox2, with (232,58) as the open
    ''' point.
    ''' </summary>
    Private Sub Rece1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rece1.Click
        Rece1.DroppedDown = False

        If CheckedListBox2.Location = New Point(232, 58) Then
            CheckedListBox2.Location = New Point(251, 702)
        Else
            CheckedListBox2.Location = New Point(232, 58)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for ComboBox2 and CheckedListBox3; its parked point (26,726) is the one
    ''' GroupBox1_MouseMove also uses.
    ''' </summary>
    Private Sub ComboBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.Click
        ComboBox2.DroppedDown = False

        If CheckedListBox3.Location = New Point(77, 279) Then
            CheckedListBox3.Location = New Point(26, 726)
        Else
            CheckedListBox3.Location = New Point(77, 279)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for ComboBox3 and CheckedListBox4, open at (191,279).
    ''' </summary>
    Private Sub ComboBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.Click
        ComboBox3.DroppedDown = False

        If CheckedListBox4.Location = New Point(191, 279) Then
            CheckedListBox4.Location = New Point(331, 726)
        Else
            CheckedListBox4.Location = New Point(191, 279)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for ComboBox4 and CheckedListBox5, open at (306,279).
    ''' </summary>
    Private Sub ComboBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.Click
        ComboBox4.DroppedDown = False

        If CheckedListBox5.Location = New Point(306, 279) Then
            CheckedListBox5.Location = New Point(398, 726)
        Else
            CheckedListBox5.Location = New Point(306, 279)
        End If
    End Sub

    Private Sub BetToroku3_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim rtValue As String, hCafe As Int16, MFile As String, Buf(6) As String
        Dim bidBufer As BangmiClass, Vmai As Integer, iii As Integer, Fln As Integer
        Dim Chek4 As ChecKClass4, cBufer As BanOdssClass

        ' The arrays inside the structure locals must be sized before use; Chek4 gets indexes 0 to
        ' 250 so that index 250, read later as the row count, exists.
        ReDim cBufer.cMaisOdds(50)
        ReDim cBufer.cMaisOdds2(50)
        ReDim Chek4.Checked(250)
        ReDim Chek4.TextBox(250)

        ' From here on, any runtime error skips only the failing statement and the handler carries
        ' on. A missing ini key, a missing file or a bad conversion therefore never stops the form
        ' from loading.
        On Error Resume Next
        ' Centres on MainTop. For example, if MainTop is 1000 wide and this form is 600, Left
        ' becomes MainTop.Left + 200; the Double from / is rounded when assigned.
        Me.Left = MainTop.Left + (MainTop.Width - Me.Width) / 2
        Me.Top = MainTop.Top + (MainTop.Height - Me.Height) / 2

        Label4.Text = Trim(MainTop.Label2.Text)

        ' Drv keeps only the drive part of the startup path, for example "C:" from "C:\Apps", so
        ' Vote6 is looked up at the drive root. Drv and iniFileName are set here and used again in
        ' FormClosing.
        Drv = Microsoft.VisualBasic.Left(Application.StartupPath, 2)
        iniFileName = "KyoteiVote6.ini"
        'フォルダ名の末尾が"\"以外なら
        '"\"をくっつける
        Dim wstrDirectry As String = Drv & "\Vote6"

        ' The folder string always ends in "6", so the backslash is always appended, giving for
        ' example C:\Vote6\KyoteiVote6.ini.
        If Not wstrDirectry.EndsWith("\") Then
            wstrDirectry += "\"
        End If
        iniFileName = wstrDirectry + iniFileName


        Const sApp As String = "BetToroku3"
        Const sKey As String = "CheckBox1"
        Dim sValue As New System.Text.StringBuilder
        Dim nLen As Integer

        sValue.Capacity = 256

        '指定したセクション内で、指定したキーの値を取得する
        nLen = GetPrivateProfileString(sApp, sKey, "", sValue, _
                                       sValue.Capacity, iniFileName)
        ' nLen is the number of characters copied. With the empty default, a missing key returns 0
        ' and leaves the checkbox as it was; the text "True" or "False" written at closing
        ' converts back to a Boolean.
        If nLen > 0 Then
            CheckBox1.Checked = CType(sValue.ToString, Boolean)

        End If

        Const sApp2 As String = "BetToroku3"
        Const sKey2 As String = "CheckBox2"
        Dim sValue2 As New System.Text.StringBuilder

        sValue.Capacity = 256

        '指定したセクション内で、指定したキーの値を取得する
        nLen = GetPrivateProfileString(sApp2, sKey2, "", sValue2, _
                                       sValue2.Capacity, iniFileName)
        If nLen > 0 Then
            CheckBox2.Checked = CType(sValue2.ToString, Boolean)

        End If

        Const sApp3 As String = "BetToroku3"
        Const sKey3 As String = "CheckBox3"
        Dim sValue3 As New System.Text.StringBuilder

        sValue.Capacity = 256

        '指定したセクション内で、指定したキーの値を取得する
        nLen = GetPrivateProfileString(sApp3, sKey3, "", sValue3, _
                                       sValue3.Capacity, iniFileName)
        If nLen > 0 Then
            CheckBox3.Checked = CType(sValue3.ToString, Boolean)

        End If


        ' Val turns each MainTop text into a number: "12abc" gives 12, and an empty or non-numeric
        ' text gives 0.
        TextLoss1.Text = Val(MainTop.Lost1.Text)
        TextLoss2.Text = Val(MainTop.Lost2.Text)
        TextLoss3.Text = Val(MainTop.Lost3.Text)
        TextLoss4.Text = Val(MainTop.Lost4.Text)
        TextLoss5.Text = Val(MainTop.Lost5.Text)
        TextLoss6.Text = Val(MainTop.Lost6.Text)
        TextLoss7.Text = Val(MainTop.Lost7.Text)
        TextLoss8.Text = Val(MainTop.Lost8.Text)
        TextLoss9.Text = Val(MainTop.Lost9.Text)
        TextLoss10.Text = Val(MainTop.Lost10.Text)
        TextLoss11.Text = Val(MainTop.Lost11.Text)
        TextLoss12.Text = Val(MainTop.Lost12.Text)
        TextLoss13.Text = Val(MainTop.Lost13.Text)
        TextLoss14.Text = Val(MainTop.Lost14.Text)
        TextLoss15.Text = Val(MainTop.Lost15.Text)
        TextLoss16.Text = Val(MainTop.Lost16.Text)
        TextLoss17.Text = Val(MainTop.Lost17.Text)
        TextLoss18.Text = Val(MainTop.Lost18.Text)
        TextLoss19.Text = Val(MainTop.Lost19.Text)
        TextLoss20.Text = Val(MainTop.Lost20.Text)
        TextLoss21.Text = Val(MainTop.Lost21.Text)
        TextLoss22.Text = Val(MainTop.Lost22.Text)
        TextLoss23.Text = Val(MainTop.Lost23.Text)
        TextLoss24.Text = Val(MainTop.Lost24.Text)

        BBLabel1.Text = "Gr-1"
        BBLabel2.Text = "Gr-2"
        BBLabel3.Text = "Gr-3"
        BBLabel4.Text = "Gr-4"
        BBLabel5.Text = "Gr-5"
        BBLabel6.Text = "Gr-6"
        BBLabel7.Text = "Gr-7"
        BBLabel8.Text = "Gr-8"
        BBLabel9.Text = "Gr-9"
        BBLabel10.Text = "Gr-10"
        BBLabel11.Text = "Gr-11"
        BBLabel12.Text = "Gr-12"
        BBLabel13.Text = "Gr-13"
        BBLabel14.Text = "Gr-14"
        BBLabel15.Text = "Gr-15"
        BBLabel16.Text = "Gr-16"
        BBLabel17.Text = "Gr-17"
        BBLabel18.Text = "Gr-18"
        BBLabel19.Text = "Gr-19"
        BBLabel20.Text = "Gr-20"
        BBLabel21.Text = "Gr-21"
        BBLabel22.Text = "Gr-22"
        BBLabel23.Text = "Gr-23"
        BBLabel24.Text = "Gr-24"

        ' The date text from MainTop.Label2 names the day's folder. With the slashes removed,
        ' "AAAA/BB/CC" becomes "AAAABBCC", which gives the path
        ' Drv\Vote6\AAAA\BB\CCBangmiList.txt.
        rtValue = Trim(MainTop.Label2.Text)

        rtValue = Replace(rtValue, "/", "")


        MFile = Drv & "\Vote6\" & Mid(Trim(rtValue), 1, 4) & "\" & Mid(Trim(rtValue), 5, 2) & "\" & Mid(Trim(rtValue), 7, 2) & "BangmiList.txt"
        '↑ファイル名

        If File.Exists(MFile) = True Then
            'ファイルがあり
            'ファイルの件数
            Vmai = FileLen(MFile) / Len(bidBufer)
            ' Vmai is the record count: the file length divided by one record's length, so 5000
            ' bytes of 100-byte records gives 50.
            hCafe = FreeFile()

            '入力するファイル名
            MFile = Drv & "\Vote6\" & Mid(Trim(rtValue), 1, 4) & "\" & Mid(Trim(rtValue), 5, 2) & "\" & Mid(Trim(rtValue), 7, 2) & "BangmiList.txt"
            '↑ファイル名

            FileOpen(hCafe, MFile, OpenMode.Random, , , Len(bidBufer))

            ' Every record is read, using 1-based Random-mode record numbers.
            For Fln = 1 To Vmai Step 1
                FileGet(hCafe, bidBufer, Fln)
                ' A record whose date differs from the first 10 characters of Label2 ends the
                ' reading of the list. The grid loading below still runs.
                If Trim(bidBufer.sDate) <> Mid(Trim(MainTop.Label2.Text), 1, 10) Then
                    FileClose(hCafe)
                    Exit For
                End If
                ' Only records for race "01R" are listed, each by its trimmed sBaj text.
                If Trim(bidBufer.sRace) = "01R" Then
                    CheckedListBox1.Items.Add(Trim(bidBufer.sBaj))

                End If
            Next Fln

            FileClose(hCafe)
        End If

        ' ReiSet.txt holds two fixed-length records: record 1 fills DataGridView1 and record 2
        ' fills DataGridView3, each carrying pairs at indexes 0 upward and a count at index 250.
        MFile = Drv & "\Vote6\ReiSet.txt"

        If File.Exists(MFile) Then
            hCafe = FreeFile()
            '入力するファイル名
            FileOpen(hCafe, MFile, OpenMode.Random, , , Len(Chek4))
            FileGet(hCafe, Chek4, 1)
            ' TextBox(250) is the row count Saves1 wrote. A value of "12" reads indexes 0 to 11,
            ' which is at most 12 rows.
            Fln = Val(Chek4.TextBox(250))

            For iii = 0 To Fln - 1
                ' Rows are added in order until the first pair where either value is 0 or
                ' non-numeric; loading stops there, so a zero pair ends the list even when the
                ' count is larger.
                If Val(Chek4.Checked(iii)) > 0 And Val(Chek4.TextBox(iii)) > 0 Then
                    Me.DataGridView1.Rows.Add(Trim(Chek4.Checked(iii)), Trim(Chek4.TextBox(iii)))

                Else
                    ' At the stopping index, a row already at that position whose first cell reads
                    ' 1 is renumbered to its position plus one, so for example a stop at index 3
                    ' turns 1 into 4.
                    If Val(Me.DataGridView1.Rows(iii).Cells(0).Value) = 1 Then
                        Me.DataGridView1.Rows(iii).Cells(0).Value = iii + 1
                    End If

                    Exit For
                End If

            Next iii
            ' The second record is read with the same rules for DataGridView3.
            FileGet(hCafe, Chek4, 2)
            Fln = Val(Chek4.TextBox(250))

            For iii = 0 To Fln - 1
                If Val(Chek4.Checked(iii)) > 0 And Val(Chek4.TextBox(iii)) > 0 Then
                    Me.DataGridView3.Rows.Add(Trim(Chek4.Checked(iii)), Trim(Chek4.TextBox(iii)))
                Else
                    If Val(Me.DataGridView3.Rows(iii).Cells(0).Value) = 1 Then
                        Me.DataGridView3.Rows(iii).Cells(0).Value = iii + 1
                    End If
                    Exit For
                End If
            Next iii
            FileClose(hCafe)
        Else

            ' Without ReiSet.txt both grids start with 12 numbered rows, "01" to "12", each with 0
            ' in the second column.
            Me.DataGridView1.Rows.Clear()
            Me.DataGridView1.Rows.Add("01", 0)
            Me.DataGridView1.Rows.Add("02", 0)
            Me.DataGridView1.Rows.Add("03", 0)
            Me.DataGridView1.Rows.Add("04", 0)
            Me.DataGridView1.Rows.Add("05", 0)
            Me.DataGridView1.Rows.Add("06", 0)
            Me.DataGridView1.Rows.Add("07", 0)
            Me.DataGridView1.Rows.Add("08", 0)
            Me.DataGridView1.Rows.Add("09", 0)
            Me.DataGridView1.Rows.Add("10", 0)
            Me.DataGridView1.Rows.Add("11", 0)
            Me.DataGridView1.Rows.Add("12", 0)

            Me.DataGridView3.Rows.Clear()
            Me.DataGridView3.Rows.Add("01", 0)
            Me.DataGridView3.Rows.Add("02", 0)
            Me.DataGridView3.Rows.Add("03", 0)
            Me.DataGridView3.Rows.Add("04", 0)
            Me.DataGridView3.Rows.Add("05", 0)
            Me.DataGridView3.Rows.Add("06", 0)
            Me.DataGridView3.Rows.Add("07", 0)
            Me.DataGridView3.Rows.Add("08", 0)
            Me.DataGridView3.Rows.Add("09", 0)
            Me.DataGridView3.Rows.Add("10", 0)
            Me.DataGridView3.Rows.Add("11", 0)
            Me.DataGridView3.Rows.Add("12", 0)
        End If
        ' When the file exists but its first pair is zero, or its count is 0, no row is added
        ' above, so the same 12 defaults are filled in here.
        If Val(Me.DataGridView1.RowCount) = 0 Then
            Me.DataGridView1.Rows.Clear()
            Me.DataGridView1.Rows.Add("01", 0)
            Me.DataGridView1.Rows.Add("02", 0)
            Me.DataGridView1.Rows.Add("03", 0)
            Me.DataGridView1.Rows.Add("04", 0)
            Me.DataGridView1.Rows.Add("05", 0)
            Me.DataGridView1.Rows.Add("06", 0)
            Me.DataGridView1.Rows.Add("07", 0)
            Me.DataGridView1.Rows.Add("08", 0)
            Me.DataGridView1.Rows.Add("09", 0)
            Me.DataGridView1.Rows.Add("10", 0)
            Me.DataGridView1.Rows.Add("11", 0)
            Me.DataGridView1.Rows.Add("12", 0)
        End If


        ' Same fallback for DataGridView3 when its record yields no rows.
        If Val(Me.DataGridView3.RowCount) = 0 Then
            Me.DataGridView3.Rows.Clear()
            Me.DataGridView3.Rows.Add("01", 0)
            Me.DataGridView3.Rows.Add("02", 0)
            Me.DataGridView3.Rows.Add("03", 0)
            Me.DataGridView3.Rows.Add("04", 0)
            Me.DataGridView3.Rows.Add("05", 0)
            Me.DataGridView3.Rows.Add("06", 0)
            Me.DataGridView3.Rows.Add("07", 0)
            Me.DataGridView3.Rows.Add("08", 0)
            Me.DataGridView3.Rows.Add("09", 0)
            Me.DataGridView3.Rows.Add("10", 0)
            Me.DataGridView3.Rows.Add("11", 0)
            Me.DataGridView3.Rows.Add("12", 0)
        End If
    End Sub

    ''' <summary>
    ''' Stores each checkbox as "True" or "False", which BetToroku3_Load converts back to a Boolean,
    ''' and then calls Saves1.
    ''' </summary>
    Private Sub BetToroku3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WritePrivateProfileString("BetToroku3", "CheckBox1", CheckBox1.Checked.ToString, iniFileName)
        WritePrivateProfileString("BetToroku3", "CheckBox2", CheckBox2.Checked.ToString, iniFileName)
        WritePrivateProfileString("BetToroku3", "CheckBox3", CheckBox3.Checked.ToString, iniFileName)
        Call Saves1()
    End Sub

    ''' <summary>
    ''' Shows GroupBox6 at an on-screen point and clears the radio button, so clicking it again
    ''' raises Click once more.
    ''' </summary>
    Private Sub RadioButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        GroupBox6.Location = New Point(352, 189)
        RadioButton4.Checked = False
    End Sub

    Private Sub RadioButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        ' Loss values may only be changed while MainTop.ListView6 holds no items; otherwise a
        ' warning is shown and MainTop is left unchanged.
        If MainTop.ListView6.Items.Count > 0 Then
            MessageBox.Show("投票データが登録されていますから更新はできません。" & vbNewLine & _
            "投票データ登録前に変更してください。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf MainTop.ListView6.Items.Count = 0 Then
            ' Val writes each value back as a number, so "" or non-numeric text becomes 0 in
            ' MainTop.
            MainTop.Lost1.Text = Val(TextLoss1.Text)
            MainTop.Lost2.Text = Val(TextLoss2.Text)
            MainTop.Lost3.Text = Val(TextLoss3.Text)
            MainTop.Lost4.Text = Val(TextLoss4.Text)
            MainTop.Lost5.Text = Val(TextLoss5.Text)
            MainTop.Lost6.Text = Val(TextLoss6.Text)
            MainTop.Lost7.Text = Val(TextLoss7.Text)
            MainTop.Lost8.Text = Val(TextLoss8.Text)
            MainTop.Lost9.Text = Val(TextLoss9.Text)
            MainTop.Lost10.Text = Val(TextLoss10.Text)
            MainTop.Lost11.Text = Val(TextLoss11.Text)
            MainTop.Lost12.Text = Val(TextLoss12.Text)
            MainTop.Lost13.Text = Val(TextLoss13.Text)
            MainTop.Lost14.Text = Val(TextLoss14.Text)
            MainTop.Lost15.Text = Val(TextLoss15.Text)
            MainTop.Lost16.Text = Val(TextLoss16.Text)
            MainTop.Lost17.Text = Val(TextLoss17.Text)
            MainTop.Lost18.Text = Val(TextLoss18.Text)
            MainTop.Lost19.Text = Val(TextLoss19.Text)
            MainTop.Lost20.Text = Val(TextLoss20.Text)
            MainTop.Lost21.Text = Val(TextLoss21.Text)
            MainTop.Lost22.Text = Val(TextLoss22.Text)
            MainTop.Lost23.Text = Val(TextLoss23.Text)
            MainTop.Lost24.Text = Val(TextLoss24.Text)

        End If
        ' In both branches GroupBox6 is moved to a far-off point and the radio button is cleared,
        ' matching RadioButton4_Click.
        GroupBox6.Location = New Point(92, 1790)
        RadioButton6.Checked = False
    End Sub

End Class
