' A Windows Forms dialog that edits 24 loss values copied from MainTop and copies them back, and
' keeps a checkbox state in an ini file. When it closes, it saves the first three columns of
' DataGridView1 into one record of a random-access file. Load sets the shared Drv and iniFileName
' values that FormClosing and RadioButton9 use later, so Load must run first. The radio buttons
' act as one-shot buttons: each handler sets its own Checked back to False so the next click fires
' again. DataGridView2 rows are removed through two menu items, and a sample CSV can be written.
Imports System.Text
Partial Public Class BetToroku2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Column75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 利益目標 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 均等金額 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents txtResult As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Gathers the first three cells of each DataGridView1 row, reads record 1 of Inpot.txt,
    ''' overwrites only the first RowCount slots and writes record 1 back. Slots past the current
    ''' row count keep their stored values: with 10 saved rows and 4 now, slots 4 to 9 stay
    ''' unchanged.
    ''' </summary>
    Private Sub BetToroku2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' These arrays, like the record's arrays, run from index 0 to 300, so the copy loops hold
        ' at most 301 grid rows.
        Dim cKAISUU2(300) As String
        Dim cPlayerName2(300) As String
        Dim cHitWeight2(300) As String
        Dim I As Integer
        Dim fileNum As Short
        Dim initFilename As String
        Dim m_ChecKClass4 As ChecKClass4
        ' The record's arrays are sized before the record is measured by Len and filled by
        ' FileGet.
        With m_ChecKClass4
            ReDim .Checked(300)
            ReDim .TextBox(300)
            .Yobi = New String(300) {}
        End With
        ' Boolean.ToString stores "True" or "False", which Load turns back into a Boolean with
        ' CBool.
        WritePrivateProfileString("BetToroku2", "CheckBox3", CheckBox3.Checked.ToString, iniFileName)
        For I = 0 To DataGridView1.RowCount - 1
            ' Empty cells give Nothing here, and the later Trim turns Nothing into an empty
            ' string.
            cKAISUU2(I) = DataGridView1.Rows(I).Cells(0).Value
            cPlayerName2(I) = DataGridView1.Rows(I).Cells(1).Value
            cHitWeight2(I) = DataGridView1.Rows(I).Cells(2).Value
        Next I
        fileNum = FreeFile()
        initFilename = Drv + "\Vote6\Inpot.txt"
        ' Random mode with a record length of Len(m_ChecKClass4); only record 1 is ever read or
        ' written.
        FileOpen(fileNum, initFilename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(m_ChecKClass4))
        If System.IO.File.Exists(Drv + "\Vote6\Inpot.txt") Then
            ' Loads the earlier saved record so that slots beyond this session's rows are kept
            ' when record 1 is written back.
            FileGet(fileNum, m_ChecKClass4, 1)
        End If
        With m_ChecKClass4
            For I = 0 To DataGridView1.RowCount - 1
                .Checked(I) = Trim(cKAISUU2(I))
                .TextBox(I) = Trim(cPlayerName2(I))
                .Yobi(I) = Trim(cHitWeight2(I))
            Next I
        End With
        ' Writes the merged record over record 1 before the file number is released.
        FilePut(fileNum, m_ChecKClass4, 1)
        FileClose(fileNum)
    End Sub

    Private Sub BetToroku2_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' With this handler, a line that raises an error, such as CBool on text that is not a
        ' Boolean, is skipped and loading goes on.
        On Error Resume Next
        Dim m_BanOdssClass As BanOdssClass
        With m_BanOdssClass
            .Online = New String(50) {}
            .Online2 = New String(50) {}
            .cMaisOdds = New String(50) {}
            .cMaisOdds2 = New String(50) {}
            .SKaime = New String(50) {}
            .PlayerName = New String(50) {}
            .PlayerNo = New String(50) {}
            .HitWeight = New String(50) {}
        End With
        ' Centres the form on MainTop: with MainTop at Left 100 and Width 800 and this form 400
        ' wide, Left = 100 + (800 - 400) / 2 = 300.
        Me.Left = MainTop.Left + (MainTop.Width - Me.Width) / 2
        Me.Top = MainTop.Top + (MainTop.Height - Me.Height) / 2
        Label4.Text = Trim$(MainTop.Label2.Text)
        ' Takes the first two characters of the startup path, such as "C:" from "C:\App", as the
        ' drive for every file path in this form.
        Drv = Microsoft.VisualBasic.Left(System.Windows.Forms.Application.StartupPath, 2)
        iniFileName = "KyoteiVote6.ini"
        Dim iniDir As String
        iniDir = Drv + "\Vote6"
        ' Adds the separator when missing, so the final path is Drv\Vote6\KyoteiVote6.ini.
        If Not iniDir.EndsWith("\") Then
            iniDir += "\"
        End If
        iniFileName = iniDir + iniFileName
        Dim sbuf As New StringBuilder
        sbuf.Capacity = 256
        Dim ResultInt As Integer
        ' The return value is the number of characters copied. A missing key yields the empty
        ' default and 0, so CheckBox3 keeps its designer value.
        ResultInt = GetPrivateProfileString("BetToroku2", "CheckBox3", "", sbuf, sbuf.Capacity, iniFileName)
        If ResultInt > 0 Then
            CheckBox3.Checked = CBool((sbuf.ToString))
        End If
        ' Val reads the leading number and ignores the rest, so "1200abc" becomes 1200 and "abc"
        ' becomes 0. The result is shown back as text.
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
        ' Labels the 24 groups Gr-1 to Gr-24, numbered in step with TextLoss1 to TextLoss24.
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
    End Sub
    ''' <summary>
    ''' Clears every control in GroupBox6 whose Tag is "Loss22". The members are reached through
    ''' late binding on Object.
    ''' </summary>
    Private Sub RadioButton4_Click(sender As Object, e As EventArgs) Handles RadioButton4.Click
        For Each ctrl As Object In GroupBox6.Controls
            If ctrl.Tag = "Loss22" Then
                ctrl.Text = ""
            End If
        Next ctrl
        RadioButton4.Checked = False
    End Sub
    ''' <summary>
    ''' Pushes the edited losses back to MainTop only while MainTop.ListView6 has no items;
    ''' otherwise it shows a warning and changes nothing. In both cases GroupBox6 is moved away.
    ''' </summary>
    Private Sub RadioButton3_Click(sender As Object, e As EventArgs) Handles RadioButton3.Click
        If MainTop.ListView6.Items.Count > 0 Then
            MessageBox.Show("投票データが登録されていますから更新はできません。" + vbCrLf +
                            "投票データ登録前に変更してください。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        ElseIf MainTop.ListView6.Items.Count = 0 Then
            ' Val makes a blank or non-numeric box come back as "0" on MainTop.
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
        ' Moves GroupBox6 to (92, 1790). RadioButton1 brings it back to (352, 189).
        GroupBox6.Location = New Point(92, 1790)
        RadioButton3.Checked = False
    End Sub
    ''' <summary>
    ''' Setting Checked to False below raises CheckedChanged again. That second run sets the same
    ''' location, and setting False again causes no further change or event.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        GroupBox6.Location = New Point(352, 189)
        RadioButton1.Checked = False
    End Sub
    Private Sub 削除ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 削除ToolStripMenuItem.Click
        ' The default button is No (Button2), so pressing Enter keeps the row. Nothing is removed
        ' when no cell is current.
        If MessageBox.Show("削除しますか?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            If DataGridView2.CurrentCell IsNot Nothing Then DataGridView2.Rows.RemoveAt(DataGridView2.CurrentCell.RowIndex)
        End If
    End Sub
    Private Sub すべて削除ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles すべて削除ToolStripMenuItem.Click
        If MessageBox.Show("すべて削除しますか?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' Removes every row of DataGridView2 once Yes is chosen.
            DataGridView2.Rows.Clear()
        End If
    End Sub
    Private Sub RadioButton9_Click(sender As Object, e As EventArgs) Handles RadioButton9.Click
        Dim path As String = Drv + "\Vote6\Sample.csv"
        ' A click on a radio button has already set Checked to True, so the confirmation normally
        ' appears.
        If RadioButton9.Checked = True AndAlso MessageBox.Show("サンプルファイルを作成しますか?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' Overwrites any existing Sample.csv with two Shift_JIS lines. Each line has six
            ' comma-separated fields and ends with CRLF.
            System.IO.File.WriteAllText(path, "桐生,1R,3連単,Gr01,123,1-3-2" & vbCrLf & "住之江,12R,2連複,Gr02,12,1-3" & vbCrLf, Encoding.GetEncoding("shift_jis"))
            MessageBox.Show(path & " に作成しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' Unchecks the button so the next click can create the file again.
        RadioButton9.Checked = False
    End Sub
End Class
