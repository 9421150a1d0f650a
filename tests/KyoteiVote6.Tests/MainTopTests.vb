
''' <summary>
''' Checks a freshly opened MainTop: the race list it builds from the working day's file, and the
''' values its menus and combo box hand to the forms they open. OpenMainTop replaces the default
''' instance and pumps messages, so MainTop's load code has run before any assert.
''' </summary>
Public Class MainTopTests
    Private Function OpenMainTop() As MainTop
        ' A new MainTop, as the start makes it: other tests may have left the default instance in use.
        KyoteiVote6.My.MyProject.Forms.MainTop = Nothing
        Dim top = KyoteiVote6.My.MyProject.Forms.MainTop
        top.Show()
        Ui.Pump()
        Return top
    End Function

    <Fact>
    Sub RaceListIsTheWorkingDaysBangumiList()
        ' From 21:00 on, the working day is the next one: at 21:30 on the 5th, the file written is
        ' the 6th's.
        Dim d = If(Date.Now.Hour >= 21, Date.Now.AddDays(1), Date.Now)
        Dim fname = Ui.VoteDir() & Format(d, "yyyy") & "/" & Format(d, "MM") & "/" & Format(d, "dd") & "BangmiList.txt"
        Directory.CreateDirectory(Path.GetDirectoryName(fname))
        ' The file is deleted first because a random-access file keeps old records past the two
        ' written here.
        File.Delete(fname)
        Dim rec As BangmiClass
        Dim fn = FreeFile()
        FileOpen(fn, fname, OpenMode.Random, , , Len(rec))
        For r = 1 To 2
            ' Record 1 gets code 0101 and time 11:45, and record 2 gets 0102 and 12:45, the values
            ' the list is expected to show in columns 1 and 5.
            rec.sNo = "00" & r : rec.sCode = "010" & r : rec.sBaj = "KIRYU" : rec.sRace = "0" & r & "R" : rec.sTime = "1" & r & ":45"
            FilePut(fn, rec, r)
        Next
        FileClose(fn)

        Dim top = OpenMainTop()
        Assert.Equal(Format(d, "yyyy/MM/dd"), top.Label2.Text)
        Assert.Equal({"0101 11:45", "0102 12:45"}, top.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text & " " & i.SubItems(5).Text))
        top.Close()
    End Sub

    <Fact>
    Sub MenuHandsEachFormWhatItNeeds()
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Clients\StartMenuInternet\Firefox").Close()
        Dim top = OpenMainTop()
        top.ComboBox5.SelectedIndex = 2
        top.GrTHyjiMenu.PerformClick()
        Assert.Equal("03", Application.OpenForms.OfType(Of GrTHyji).Single().Label1.Text)

        top.FirefoxFormMenu.PerformClick()
        Assert.Equal(If(Environment.Is64BitOperatingSystem, "64", "32"), Application.OpenForms.OfType(Of FirefoxForm).Single().Label1.Text)

        ' The user picks Chrome: Form5 checks for it.
        top.ComboBox62.SelectedIndex = 0
        ' Setting SelectedIndex does not raise SelectionChangeCommitted, so the protected raiser
        ' is invoked to stand for a user's choice.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(top.ComboBox62, {EventArgs.Empty})
        Assert.Equal("2", Application.OpenForms.OfType(Of Form5).Single().Label3.Text)
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub
End Class
