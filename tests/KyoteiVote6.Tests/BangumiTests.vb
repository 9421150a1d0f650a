' Bangumi (race data) opened from MainTop's menu: racer-period list, programme import and its scores,
' results import, racer-period file; web and unlha32 through the stand-ins, input in the parsers' layouts.
Public Class BangumiTests
    ''' <summary>
    ''' Programme and results archives are served from Mb; the racer-period page and its archives
    ''' are served from Br.
    ''' </summary>
    Const Mb As String = "www1.mbrace.or.jp", Br As String = "www.boatrace.jp"
    ''' <summary>
    ''' The text files are written here before they are packed and served.
    ''' </summary>
    Shared ReadOnly Tmp As String = Path.Combine(Path.GetTempPath(), "bangumi-tests")
    Shared ReadOnly Property Top As KyoteiVote6.MainTop
        Get
            ' The project's default MainTop, the form that both opens Bangumi and reloads its race
            ' list when Bangumi closes.
            Return KyoteiVote6.My.MyProject.Forms.MainTop
        End Get
    End Property

    ' Per race: 全国勝率, 全国2率 (plus the boat number), 当地勝率, 当地2率, モーター2率, ボート2率 of each boat.
    Shared ReadOnly Rates As Single()() = {New Single() {6, 34, 6, 40, 30, 30}, New Single() {7, 50, 7, 60, 58, 58},
        New Single() {8, 71, 8, 80, 77, 77}, New Single() {9.99, 93.99, 9.99, 99.99, 99.99, 99.99}, New Single() {6, 34, 6, 40, 30, 30}}

    Private Shared Function Open() As KyoteiVote6.Bangumi
        Top.BangumiMenu.PerformClick()
        Pump()
        ' The newest open Bangumi is the one this click opened.
        Return Application.OpenForms.OfType(Of KyoteiVote6.Bangumi)().Last()
    End Function

    Private Shared Sub ServeLzh(host As String, url As String, name As String, lines As IEnumerable(Of String))
        Directory.CreateDirectory(Tmp)
        Dim f = Path.Combine(Tmp, name)
        ' Lines are joined with CRLF, and the last line ends with one too; the file keeps the
        ' given name inside the archive.
        File.WriteAllText(f, String.Join(vbCrLf, lines) & vbCrLf)
        Serve(host, url, Lzh(f))
    End Sub

    ' Record n of a Vote6 random-access file, read with FileGet in the layout T as the program writes it.
    Private Shared Function Rec(Of T As Structure)(file As String, n As Integer) As T
        ' T is boxed as ValueType so FileGet's ValueType overload can fill it; Len of the boxed
        ' value gives the record length for Random mode, and records count from 1.
        Dim v As ValueType = New T()
        Dim no = FreeFile()
        FileOpen(no, VoteDir() & file, OpenMode.Random, , , Len(v))
        FileGet(no, v, n)
        FileClose(no)
        Return DirectCast(v, T)
    End Function

    ' Programme (B file) of venue 01 with races 1-5; race 5 has fixed entry and a 0 motor rate for boat 3.
    Private Shared Function Programme() As List(Of String)
        ' 01BBGN opens venue 01's block and 01BEND closes it; the second line carries the venue,
        ' the title and the day.
        Dim l As New List(Of String) From {"01BBGN", "ボートレース桐　生　テスト杯　　　４月１５日　　第　３日", ""}
        For r = 1 To 5
            Dim x = Rates(r - 1)
            ' The race heading is padded to 15 characters, and the deadline is written in
            ' full-width digits (１０：０r); race 5 adds 進入固定.
            l.Add(("　" & StrConv(r & "R", VbStrConv.Wide) & "　予選").PadRight(15) & "Ｈ１８００ｍ　電話投票締切予定" & StrConv("10:0" & r, VbStrConv.Wide) & If(r = 5, "　進入固定", ""))
            l.AddRange({"-----", "艇 選手 選手", "番 登番  名", "-----"})
            For i = 1 To 6
                ' Worked for race 5, boat 6: 6.00, 40.00 (34+6), 6.00, 40.00, motor rate 30.00 and
                ' boat rate 30.00, which is what the test reads back as {6,40,6,40,…,30}; boat 3
                ' of race 5 gets 00.00 for the motor rate.
                l.Add(i & " " & (4320 + i) & "峰　竜太42佐賀52A1 " & x(0).ToString("0.00") & " " & (x(1) + i).ToString("00.00") & " " & x(2).ToString("0.00") & " " & x(3).ToString("00.00") &
                      " 25 " & If(r = 5 And i = 3, 0, x(4)).ToString("00.00") & " 61 " & x(5).ToString("00.00") & " 1 2 3 4 5 6  5")
            Next
            l.Add("")
        Next
        l.Add("01BEND")
        Return l
    End Function

    ' Results (K file) of venue 01 for the given races, each with the same finish and payouts.
    Private Shared Function Results(ParamArray races As Integer()) As List(Of String)
        Dim l As New List(Of String) From {"01KBGN", "桐　生［成績］     4/15      テスト杯", ""}
        ' Each payout line has 11 spaces, the bet name padded to 6 characters, the combination,
        ' then amount and popularity right-aligned in 10 columns; a line with no name continues
        ' the bet above it.
        Dim pay = Function(name As String, combo As String, amount As String, pop As String) Space(11) & name & Space(6 - name.Length) & combo & " " & amount.PadLeft(10) & Space(5) & pop.PadLeft(10)
        For Each r In races
            ' The race line gives the weather 晴 read back as sTenki; the line under it ends with
            ' 逃げ, expected as sKimarite.
            l.Add("   " & r & "R       予選                 H1800m  晴　  風  北西　 2m  波　  2cm")
            l.AddRange({"  着 艇 登番 　選　手　名　　ﾓｰﾀｰ ﾎﾞｰﾄ 展示 進入 ｽﾀｰﾄﾀｲﾐﾝｸﾞ ﾚｰｽﾀｲﾑ 逃げ", "-----"})
            For i = 1 To 6
                ' Finisher i is boat i with number 4320+i, so 4321 finishes first.
                l.Add("  0" & i & "  " & i & " " & (4320 + i) & " 峰　竜太 25 61 6.80 " & i & " 0.1" & i & " 1.49.8")
            Next
            l.AddRange({"", Space(11) & "単勝     1          150", Space(11) & "複勝     1          100  2               110",
                        pay("２連単", "1-2", "340", "1"), pay("２連複", "1-2", "280", "1"), pay("拡連複", "1-2", "150", "1"),
                        pay("", "1-3", "200", "3"), pay("", "2-3", "250", "4"), pay("３連単", "1-2-3", "880", "2"), pay("３連複", "1-2-3", "300", "1"), ""})
        Next
        l.Add("01KEND")
        Return l
    End Function

    <Fact>
    Sub OpenListsRacerPeriodArchives()
        Serve(Br, "owpc/pc/extra/data/download.html", Text.Encoding.UTF8.GetBytes(
            "<p>ダウンロードされるデータのレイアウト</p><ul class=""data_list h-mt15"">" &
            "<li>2024年前期 <a href=""/static_extra/pc_static/download/data/kibetsu/fan2404.lzh"">DL</a></li>" &
            "<!-- <li>2023年後期 <a href=""/static_extra/pc_static/download/data/kibetsu/fan2310old.lzh"">DL</a></li> -->" &
            "<li>2023年後期 <a href=""/static_extra/pc_static/download/data/kibetsu/fan2310.lzh"">DL</a></li></ul>"))
        Dim f = Open()
        ' Only the two live links, in page order, with the first selected.
        Assert.Equal({"fan2404.lzh", "fan2310.lzh"}, f.ComboBox1.Items.Cast(Of String))
        Assert.Equal("fan2404.lzh", f.ComboBox1.Text)
        f.Close()
    End Sub

    ' Imports 2024/04/15's programme; MainTop shows that day's races once Bangumi closes.
    Private Shared Function ImportProgramme() As KyoteiVote6.Bangumi
        ServeLzh(Mb, "od2/B/202404/b240415.lzh", "B240415.TXT", Programme())
        Dim f = Open()
        f.DateTimePicker1.Value = #4/15/2024#
        f.Button1.PerformClick()
        Return f
    End Function

    <Fact>
    Sub ProgrammeImportWritesRecordsAndRaceList()
        ' RaceList reads the list for Label2's date, so this date makes MainTop show the imported
        ' day when Bangumi closes.
        Top.Label2.Text = "2024/04/15"
        Dim f = ImportProgramme()
        ' A second run lists the day once.
        f.Button1.PerformClick()
        Assert.Equal(5, f.ListView1.Items.Count)
        Assert.True(f.Label4.Visible)
        f.Close()
        ' Close runs MainTop's FormClosed handler, which refills ListView1 from the list file.
        Assert.Equal({"001", "0101", "01 桐　生", "１Ｒ　予選", "01R", "10:01", "３日"}, Top.ListView1.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
        ' The date's slashes double as the yyyy/MM/ folders before the dd-prefixed file name that
        ' RaceList builds.
        Dim l = Rec(Of KyoteiVote6.BangmiClass)("2024/04/15BangmiList.txt", 5)
        Assert.Equal({"005", "0105", "05R", "10:05", "2024/04/15"}, {l.sNo, l.sCode, l.sRace, l.sTime, l.sDate}.Select(AddressOf Trim))
        ' For venue 01 the record number is 100 + race, so 105 is 5R.
        Dim r = Rec(Of KyoteiVote6.BangmiClass2)("2024/04/15Bangmi3.txt", 105)
        Assert.Equal({"01 桐　生", "テスト杯　　　４月１５日　　第　３日", "５Ｒ　予選", "05R", "10:05", "進入固定", "2024/04/15"},
                     {r.sBaj, r.sTitol, r.sReceTitol, r.sRace, r.sTime, r.sSinkotei, r.sDate}.Select(AddressOf Trim))
        Assert.Equal(1, r.sCode)
        ' Per-boat arrays are indexed by boat number, so index 6 is boat 6, number 4326.
        Assert.Equal({4326, 42, 52, 25, 61}, {r.sTban(6), r.sAge(6), r.sWait(6), r.sMtNo(6), r.sBtNo(6)})
        Assert.Equal({"峰　竜太", "佐賀", "A1", "5"}, {r.sName(6), r.sHome(6), r.sKyu(6), r.sNowNo5(6)}.Select(AddressOf Trim))
        ' Race 5's boat 3 keeps its 0 motor rate.
        Assert.Equal(New Single() {6, 40, 6, 40, 0, 30}, {r.sZshoritu(6), r.sZfukuritu(6), r.sTshoritu(6), r.sTfukuritu(6), r.sMtFkuritu(3), r.sBtFkuritu(6)})
    End Sub

    ' A day the server lacks: each failed download ends its run, shows the error and not 完了.
    <Fact>
    Sub ImportsOfAMissingDayEndWithTheError()
        Dim f = Open()
        ' Each failed download shows an error; OK dismisses it so the run can end.
        Answer(DialogResult.OK)
        f.DateTimePicker1.Value = #4/17/2024#
        f.Button1.PerformClick()
        ' No programme was served for that day, so nothing is listed.
        Assert.Equal(0, f.ListView1.Items.Count)
        f.DateTimePicker2.Value = #4/17/2024#
        f.Button5.PerformClick()
        Assert.Equal(2, Seen.Count)
        Assert.False(f.Label4.Visible)
        f.Close()
    End Sub

    ' A rate column counts only when no boat has 0 in it; the sum is divided by 2.5, 3 or 3.5 when the
    ' race's average is over 200, 300 or 400.
    <Fact>
    Sub ProgrammeScoresFollowTheRule()
        ImportProgramme().Close()
        ' Worked: race 2's columns sum to 7+50+7+60+58+58 = 240, and each boat adds i through its
        ' 全国2率; that is over 200, so boat 1 scores 241/2.5 = 96.4. Race 5 repeats race 1 without
        ' the motor column (boat 3 has 0), giving 146 − 30 = 116.
        Dim sums = {146, 240, 321, 413.94, 116}, divs = {1, 2.5, 3, 3.5, 1}
        For race = 1 To 5
            Dim r = Rec(Of KyoteiVote6.BangmiClass2)("2024/04/15Bangmi3.txt", 100 + race)
            For i = 1 To 6
                ' The comparison is made to one decimal place.
                Assert.Equal(Math.Round((sums(race - 1) + i) / divs(race - 1), 1), r.sPwer(i), 1)
            Next
        Next
    End Sub

    <Fact>
    Sub ResultsImportFillsTheProgrammeRecords()
        Dim f = ImportProgramme()
        ServeLzh(Mb, "od2/K/202404/k240415.lzh", "K240415.TXT", Results(1, 5))
        ' MainTop's Label18 should go up by exactly one after a results import.
        Dim count = Val(Top.Label18.Text)
        f.DateTimePicker2.Value = #4/15/2024#
        f.Button5.PerformClick()
        f.Close()
        Assert.Equal(count + 1, Val(Top.Label18.Text))
        ' Results were served for races 1 and 5 only; both records are filled over the programme
        ' data.
        For Each n In {101, 105}
            Dim r = Rec(Of KyoteiVote6.BangmiClass2)("2024/04/15Bangmi3.txt", n)
            ' Of the two 拡連複 lines, sKakuren2 holds 1-3 paying 200, and 複勝's second pair supplies
            ' 2 and 110.
            Assert.Equal({"晴", "逃げ", "1", "150", "2", "110", "1-2", "340", "1-3", "200", "1-2-3", "880", "2", "2024/04/15"},
                         {r.sTenki, r.sKimarite, r.sTan(0), r.sTan(1), r.sFku1(2), r.sFku1(3), r.sNiTan(0), r.sNiTan(1), r.sKakuren2(0), r.sKakuren2(1), r.sSanTan(0), r.sSanTan(1), r.sSanTan(2), r.sDate}.Select(AddressOf Trim))
            ' The first finisher line is kept without its two leading spaces.
            Assert.StartsWith("01  1 4321", r.sIchiRan(0))
            ' The record pads with spaces or NULs, so 1R's empty 進入固定 field is trimmed of both; 5R
            ' keeps the mark from the programme.
            Assert.Equal({"0" & n - 100 & "R", If(n = 105, "進入固定", ""), "峰　竜太"}, {Trim(r.sRace), r.sSinkotei.Trim(" "c, ChrW(0)), Trim(r.sName(1))})
            Assert.Equal(4321, r.sTban(1))
            Assert.Equal(StrConv(n - 100 & "R", VbStrConv.Wide) & "　予選", Trim(r.sReceTitol))
        Next
    End Sub

    <Fact>
    Sub ResultsImportOnAFreshDataFolder()
        ' With no data folder and no programme file for the day, the results import has to create
        ' the records itself.
        If Directory.Exists(VoteDir() & "data") Then Directory.Delete(VoteDir() & "data", True)
        File.Delete(VoteDir() & "2024/04/16Bangmi3.txt")
        ServeLzh(Mb, "od2/K/202404/k240416.lzh", "K240416.TXT", Results(1))
        Dim f = Open()
        f.DateTimePicker2.Value = #4/16/2024#
        f.Button5.PerformClick()
        f.Close()
        ' 101 still receives 1R's 単勝 payout of 150.
        Assert.Equal("150", Trim(Rec(Of KyoteiVote6.BangmiClass2)("2024/04/16Bangmi3.txt", 101).sTan(1)))
    End Sub

    <Fact>
    Sub RacerPeriodArchiveBecomesBookFile()
        ' 369 digits, each being p mod 10 for p from 32 up, so each numeric field reads a
        ' different slice, such as 9012 for 勝率 and 345 for course 1.
        Dim digits = String.Concat(Enumerable.Range(32, 369).Select(Function(p) p Mod 10))
        ServeLzh(Br, "static_extra/pc_static/download/data/kibetsu/fan2404.lzh", "fan2404.txt", {"4320峰　竜太　　　　" & "ﾐﾈ ﾘｭｳﾀ".PadRight(15) & "佐賀A1" & digits})
        File.Delete(VoteDir() & "fan/fan2404Book.txt")
        Top.ComboBox14.Items.Clear()
        Dim f = Open()
        f.ComboBox1.Text = "fan2404.lzh"
        f.Button6.PerformClick()
        f.Close()
        ' The racer's number, 4320, is the record number in the book file.
        Dim b = Rec(Of KyoteiVote6.FanB)("fan/fan2404Book.txt", 4320)
        Assert.Equal({"4320", "峰　竜太", "ﾐﾈ ﾘｭｳﾀ", "佐賀", "A1", "9012", "345", "90"}, {b.Number, b.Namekg, b.Namekn, b.Hometown, b.sClass, b.Shoritu, b.Course(1), b.NoCourseK1}.Select(AddressOf Trim))
        ' Cleared before the run, so the book's name is the only entry, without the .lzh.
        Assert.Equal({"fan2404"}, Top.ComboBox14.Items.Cast(Of String))
        ' The downloaded archive is removed after conversion.
        Assert.False(File.Exists(VoteDir() & "fan/fan2404.lzh"))
    End Sub
End Class
