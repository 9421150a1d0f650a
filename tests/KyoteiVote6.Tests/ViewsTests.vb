
' GrTHyji, HaibunH, OzuHyg, SyusiH and Lastinfo, fed with records written in Module1's layouts.
Public Class ViewsTests
    ''' <summary>
    ''' The shared default MainTop. The tests set its date, rows and fields directly instead of
    ''' opening it, so every view reads this one instance.
    ''' </summary>
    Private ReadOnly Top As MainTop = KyoteiVote6.My.MyProject.Forms.MainTop
    Private ReadOnly Day As String = VoteDir() & "2031/07/"

    ''' <summary>
    ''' Writes recs as 1-based random-access records of length size, deleting the file first so no
    ''' old records outlast the new ones.
    ''' </summary>
    Private Shared Sub Put(path As String, size As Integer, ParamArray recs As ValueType())
        Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        File.Delete(path)
        Dim n = FreeFile()
        FileOpen(n, path, OpenMode.Random, , , size)
        For i = 0 To recs.Length - 1
            FilePut(n, recs(i), i + 1)
        Next
        FileClose(n)
    End Sub

    ' A ListView4 row as BetToroku2 registers it, with the vote and result columns filled in.
    Private Function Bet(no As Integer, race As String, units As Integer, status As String, payout As Integer, Optional group As String = "3") As ListViewItem
        ' The row has 121 columns, indexes 0 to 120. Column 1 is filled only for a paid bet, and
        ' group defaults to 3.
        Dim d(120) As String
        d(0) = no : d(1) = If(payout > 0, "的中", "") : d(2) = "01 桐生" : d(3) = race : d(5) = "10:30" : d(6) = "3連単"
        d(7) = units : d(8) = status : d(10) = payout : d(94) = "2031/07/23" : d(95) = group
        Return New ListViewItem(d)
    End Function

    ' A record with its fixed-size arrays allocated, as FilePut needs them.
    Private Shared Function Fixed(Of T As Structure)() As T
        ' The value is held as ValueType so that SetValue changes this boxed copy; with a plain T,
        ' each SetValue call would get a fresh box and the arrays would be lost.
        Dim o As ValueType = New T
        For Each fi In GetType(T).GetFields()
            Dim a = fi.GetCustomAttributes(GetType(VBFixedArrayAttribute), False).Cast(Of VBFixedArrayAttribute).FirstOrDefault()
            If a IsNot Nothing Then fi.SetValue(o, Array.CreateInstance(fi.FieldType.GetElementType(), a.Length))
        Next
        Return o
    End Function

    Private Shared Function Odds() As OzuiClass
        Dim o = Fixed(Of OzuiClass)()
        o.sBaj = "01 桐生" : o.sRace = "01R"
        o.sKaime7(1) = "1-2-3" : o.sOdds7(1) = 8.5 : o.sKaime7(2) = "1-2-4" : o.sOdds7(2) = 12.5
        o.ｓTanSBan1 = "1" : o.sStanSBan1 = "1-2-4" : o.sStanSHari1 = "1250" : o.sNfukuSBanAs1 = "1=2" : o.sNfukuSHari1 = "310"
        Return o
    End Function

    <Fact>
    Sub GroupTotalsAndMenus()
        Top.Label2.Text = "2031/07/23"
        Top.ListView4.Items.Clear()
        ' The expected totals count the rows with status 投票成功 in group 3 at 100 per unit: stake
        ' (5+2+3)×100 = 1000, payout 1250 and profit 250. Race 01R gives 700, 1250 and 550, and
        ' race 05R gives 300.
        Top.ListView4.Items.AddRange({Bet(1, "01R", 5, "投票成功", 1250), Bet(2, "01R", 2, "投票成功", 0), Bet(3, "05R", 3, "投票成功", 0),
                                      Bet(4, "05R", 4, "不的中投票成功", 0), Bet(5, "01R", 9, "投票成功", 900, "4")})
        Dim h As HaibunClass
        h.sBaj = "01 桐生" : h.sRace = "01R" : h.sGr = "3" : h.sKaime1 = "1-2-4" : h.sOzu1 = "12.5" : h.sMaisu1 = "4" : h.sFnken1 = "3連単"
        h.sKaime2 = "1-2-3" : h.sOzu2 = "8.5" : h.sMaisu2 = "6" : h.sFnken2 = "3連単" : h.sTotal = "10" : h.sOikin = "300"
        Put(Day & "23DistriList.txt", Len(h), h)
        Put(Day & "23OdssList.txt", Len(New OzuiClass), Odds())
        Dim b = Fixed(Of BangmiClass2)(), b2 = Fixed(Of BangmiClass2)()
        b.sBaj = "01 桐生" : b.sRace = "01R" : b2.sBaj = "01 桐生" : b2.sRace = "02R"
        ' Two races at the same venue, which OzuHyg's venue list is expected to show only once.
        Put(Day & "23Bangmi3.txt", Len(b), b, b2)

        If Not Top.ComboBox5.Items.Contains("03") Then Top.ComboBox5.Items.Add("03")
        Top.ComboBox5.SelectedItem = "03"
        Top.GrTHyjiMenu.PerformClick()
        Pump()
        Dim f = Application.OpenForms.OfType(Of GrTHyji)().Single()
        Assert.Equal(4, f.ListView1.Items.Count)
        Assert.Equal({"1000", "1250", "250"}, {f.THvote1.Text, f.THvote2.Text, f.THvote3.Text})
        Assert.Equal({"700", "1250", "550"}, {f.THK1_1.Text, f.THM1_1.Text, f.THR1_1.Text})
        Assert.Equal("300", f.THK1_5.Text)

        f.ListView1.Items(0).Selected = True
        f.配分表ToolStripMenuItem.PerformClick()
        Pump()
        Dim hb = Application.OpenForms.OfType(Of HaibunH)().Single()
        Assert.Equal({"1-2-4", "12.5", "4"}, {hb.Kaime1.Text, hb.Ozu1.Text, hb.Maisu1.Text})
        ' 12.5 × 4 × 100 = 5000 and 8.5 × 6 × 100 = 5100, each less sTotal 10 × 100 and sOikin
        ' 300, give the expected 3700 and 3800.
        Assert.Equal({"3700", "3800"}, {hb.Label180.Text, hb.Label181.Text})
        ' Kaime1 holds 1-2-4, which matches sStanSBan1 in the odds record, so it is the one
        ' expected in red.
        Assert.Equal(Color.Red, hb.Kaime1.ForeColor)
        Assert.NotEqual(Color.Red, hb.Kaime2.ForeColor)
        hb.Close()

        f.オッズ表示ToolStripMenuItem.PerformClick()
        Pump()
        Dim oz = Application.OpenForms.OfType(Of OzuHyg)().Single()
        Assert.Equal({"1-2-3", "8.5", "1-2-4", "12.5"}, {oz.KaimeLabel1.Text, oz.OzuLabel1.Text, oz.KaimeLabel2.Text, oz.OzuLabel2.Text})
        Assert.Equal({"1-2-4", "1250"}, {oz.Label35.Text, oz.Label52.Text})
        Assert.Equal(Color.Red, oz.KaimeLabel2.BackColor)
        Assert.Equal({"01 桐生"}, oz.ComboBox1.Items.Cast(Of String))
        oz.Close()
        ' ColumnClick has no public trigger, so the protected OnColumnClick is invoked for column
        ' 3, the race; one click is expected to put 05R first.
        Dim click = GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        click.Invoke(f.ListView1, {New ColumnClickEventArgs(3)})
        Assert.Equal({"05R", "05R", "01R", "01R"}, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(x) x.SubItems(3).Text))
        f.Close()
    End Sub

    Private Shared Function Income(day As String, stake As String, payout As String) As ValueType
        Dim r As SyusiClass
        ' Strings are converted to numbers in the subtraction, so 1500 − 1000 gives a profit of
        ' 500.
        r.sDate = day : r.sTHKing = stake : r.sHarai = payout : r.sRieki = payout - stake
        Return r
    End Function

    <Fact>
    Sub IncomeByMonth()
        Top.Label2.Text = "2031/07/23"
        ' Income is stored one file per month: two records go in the 2031/07 file and one in the
        ' 2030/06 file.
        Put(VoteDir() & "2031/07Income.txt", Len(New SyusiClass), Income("2031/07/01", "1000", "1500"), Income("2031/07/02", "2000", "0"))
        Put(VoteDir() & "2030/06Income.txt", Len(New SyusiClass), Income("2030/06/30", "500", "800"))
        Top.SyusiHMenu.PerformClick()
        Pump()
        Dim f = Application.OpenForms.OfType(Of SyusiH)().Single()
        ' SyusiH is expected to open on the year and month of MainTop's Label2, showing that
        ' month's two records.
        Assert.Equal({"2031年", "07月", "2"}, {f.ComboBox2.Text, f.ComboBox1.Text, f.ListView1.Items.Count & ""})
        Assert.Contains("2030年", f.ComboBox2.Items.Cast(Of String))
        Assert.Equal(f.ComboBox2.Items.IndexOf("2031年"), f.ComboBox2.SelectedIndex)
        f.ComboBox2.SelectedItem = "2030年"
        ' Choosing a year is expected to refill the month list with only the months that have a
        ' file, here 06.
        Assert.Equal({"06月"}, f.ComboBox1.Items.Cast(Of String))
        f.ComboBox1.SelectedIndex = 0
        ' The columns are row number, date, stake, payout and profit, where profit is 800 − 500 =
        ' 300.
        Assert.Equal({"1", "2030/06/30", "500", "800", "300"}, f.ListView1.Items.Cast(Of ListViewItem).Single().SubItems.Cast(Of ListViewItem.ListViewSubItem).Take(5).Select(Function(x) x.Text))
        f.Close()
    End Sub

    <Fact>
    Sub PreRaceInfoKeepsSize()
        Dim keep = Application.StartupPath & "/TopLeft2.txt"
        ' The file holds height first, so 400, 500 is expected to open the form at width 500 and
        ' height 400.
        File.WriteAllText(keep, "400, 500")
        Top.txtResult.Text = "about:blank"
        Top.LastinfoMenu.PerformClick()
        Pump()
        Dim f = Application.OpenForms.OfType(Of Lastinfo)().Single()
        Assert.Equal(New Size(500, 400), f.Size)
        f.Size = New Size(640, 480)
        f.Close()
        ' Closing is expected to write the new size back in the same order, height 480 then width
        ' 640.
        Assert.Equal("480, 640", File.ReadAllText(keep))
        File.Delete(keep)
    End Sub
End Class
