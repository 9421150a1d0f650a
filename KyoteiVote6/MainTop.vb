Imports System.IO

''' <summary>
''' The main window: working date, the day's race list, the registered bets and groups, the browser
''' choice, and the menu that opens every other form. KigenLabel holds the licence state the splash
''' screen sets: 20 registered, 10 trial or registration expired, 40 offline.
''' </summary>
Public Class MainTop

    Private Sub MainTop_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Offline: the splash screen has said so, and the program ends.
        If Val(KigenLabel.Text) = 40 Then
            Me.Close()
            Exit Sub
        End If

        ' Today; from 21:00 the next day, as Bangumi counts it.
        Dim dt1 As DateTime = DateTime.Now
        If dt1.Hour >= 21 Then dt1 = dt1.AddDays(1)
        Label2.Text = Format(dt1, "yyyy/MM/dd")

        For Each h In {"No", "コード", "開催場", "タイトル", "レース", "投票時間", "開催日"}
            ListView1.Columns.Add(h, 80)
        Next
        For i = 0 To 120
            ListView4.Columns.Add(If(i = 0, "No", CStr(i)), 60)
        Next
        For i = 0 To 10
            ListView6.Columns.Add(If(i = 0, "グループ", CStr(i)), 60)
        Next
        For i = 1 To 24
            ComboBox5.Items.Add(Format(i, "00"))
        Next
        ComboBox5.SelectedIndex = 0

        If Val(KigenLabel.Text) = 10 Then
            For Each item As ToolStripItem In MenuStrip1.Items
                item.Enabled = item Is UserFormMenu
            Next
            MessageBox.Show("試用期間または登録期間が終了しました。ユーザー登録をしてください。", "期限切れ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        RaceList()
    End Sub

    ''' <summary>
    ''' Fills ListView1 from Drv\Vote6\yyyy\MM\ddBangmiList.txt, the race list Bangumi writes for
    ''' Label2's date.
    ''' </summary>
    Friend Sub RaceList()
        Dim rec As BangmiClass
        Dim d As String = Replace(Label2.Text, "/", "")
        Dim fname As String = Strings.Left(Application.StartupPath, 2) & "\Vote6\" & Mid(d, 1, 4) & "\" & Mid(d, 5, 2) & "\" & Mid(d, 7, 2) & "BangmiList.txt"
        ListView1.Items.Clear()
        If Not File.Exists(fname) Then Exit Sub
        Dim fn As Integer = FreeFile()
        FileOpen(fn, fname, OpenMode.Random, , , Len(rec))
        For r = 1 To LOF(fn) \ Len(rec)
            FileGet(fn, rec, r)
            ListView1.Items.Add(New ListViewItem({Trim(rec.sNo), Trim(rec.sCode), Trim(rec.sBaj), Trim(rec.sTitol), Trim(rec.sRace), Trim(rec.sTime), Trim(rec.sSyori)}))
        Next
        FileClose(fn)
    End Sub

    Private Sub BangumiMenu_Click(sender As Object, e As EventArgs) Handles BangumiMenu.Click
        Dim f As New Bangumi
        ' Bangumi clears the race list when it imports; the list is read again when it closes.
        AddHandler f.FormClosed, Sub() RaceList()
        f.Show()
    End Sub

    Private Sub BetToroku2Menu_Click(sender As Object, e As EventArgs) Handles BetToroku2Menu.Click
        Call New BetToroku2().Show()
    End Sub

    Private Sub BetToroku3Menu_Click(sender As Object, e As EventArgs) Handles BetToroku3Menu.Click
        Call New BetToroku3().Show()
    End Sub

    Private Sub GrTHyjiMenu_Click(sender As Object, e As EventArgs) Handles GrTHyjiMenu.Click
        Dim f As New GrTHyji
        f.Show()
        ' Setting the group starts GrTHyji's load of that group's bets.
        f.Label1.Text = Strings.Left(ComboBox5.Text, 2)
    End Sub

    Private Sub SyusiHMenu_Click(sender As Object, e As EventArgs) Handles SyusiHMenu.Click
        Call New SyusiH().Show()
    End Sub

    Private Sub LastinfoMenu_Click(sender As Object, e As EventArgs) Handles LastinfoMenu.Click
        Call New Lastinfo().Show()
    End Sub

    Private Sub UserFormMenu_Click(sender As Object, e As EventArgs) Handles UserFormMenu.Click
        Call New UserForm().Show()
    End Sub

    Private Sub EGFormMenu_Click(sender As Object, e As EventArgs) Handles EGFormMenu.Click
        Call New EGForm().Show()
    End Sub

    Private Sub FirefoxFormMenu_Click(sender As Object, e As EventArgs) Handles FirefoxFormMenu.Click
        Dim f As New FirefoxForm
        ' The bitness of the driver FirefoxForm downloads.
        f.Label1.Text = If(Environment.Is64BitOperatingSystem, 64, 32)
        f.Show()
    End Sub

    Private Sub WebDRMenu_Click(sender As Object, e As EventArgs) Handles WebDRMenu.Click
        Call New WebDR().Show()
    End Sub

    Private Sub Win7DRMenu_Click(sender As Object, e As EventArgs) Handles Win7DRMenu.Click
        Call New Win7DR().Show()
    End Sub

    ' The user's browser choice; the driver forms write it back when they close.
    Private Sub ComboBox62_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboBox62.SelectionChangeCommitted
        Select Case Strings.Left(ComboBox62.SelectedItem, 1)
            Case "2"
                Dim f As New Form5
                f.Show()
                f.Label3.Text = 2
            Case "3"
                FirefoxFormMenu.PerformClick()
            Case "4"
                Call New EGForm().Show()
        End Select
    End Sub
End Class
