' Imports one day's race results from a text file into a random-access record file, with one
' fixed-length record per venue and race. The button handler reads the source file line by line
' and acts as a small state machine. Marker lines fill the venue controls on the form, and a race
' header line starts a race and resets the line counter. The following finish rows and bet-type
' lines fill the string array a, and when a race's combination block ends, the top of the next
' iteration copies a and the form fields into a BangmiClass2 record and writes it. Form controls
' such as Label42 and sTime carry state from one line to the next, so how each line is handled
' depends on what earlier lines set. After the whole file is read, the data folder is emptied and
' a counter on MainTop is increased.
Option Strict Off
Option Explicit On
Imports System.Math
Imports System.Text
Imports VB = Microsoft.VisualBasic
Partial Public Class Bangmi2
    Inherits System.Windows.Forms.Form
#Region "Variables"
    ''' <summary>
    ''' Runs the whole import in one pass. The source file is Dr\Vote6\data\K plus six date digits
    ''' plus .TXT, and records go to Dr\Vote6\YYYY\MM\DDBangmi3.txt; both names come from
    ''' Label3.Text. If the source file is missing, only the output folders are created.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Any runtime error jumps to ErrHandler, which stops the import, so no race is stored
        ' with a failed statement's old values and the data files are kept; the error is shown.
        On Error GoTo ErrHandler
        Me.TopMost = True
        '=======================================================
        Dim Dr As String
        Dim sHd As String
        Dim KOS As Integer

        Dim sDat As String
        Dim Finfo As String
        ' BangR(0) holds the race number from the current header. BangR(2) = 10 requests a record
        ' write. BangR(3) = 10 means a combination bet line of the race has been seen, so the
        ' race's end can now be recognised.
        Dim BangR(3) As Integer
        Dim BangR1 As Integer
        ' BangR4 has two roles: the position of the ［成績］ marker, and a line counter for the 拡連複
        ' block (1 on the marker line, then 2 and 3 on the two lines after it, then 0).
        Dim BangR4 As Integer
        Dim kfile As Short
        ' ValKOS becomes 10 on the first counted line after any race header and stays 10 for the
        ' rest of the file; every row and bet-type branch requires it.
        Dim ValKOS As Integer

        ' Bstr is the next slot in a(37..42) to receive a digit from an F row; the rank-1 row sets
        ' it to 37.
        Dim Bstr As Integer

        ' a(0..42) holds the current race's parsed fields: 0..2 from the header line, 3..8 the
        ' finish rows, 9..35 bet-type fields, 36 the value after ﾚｰｽﾀｲﾑ, 37..42 the F-row digits.
        ' Numeric assignments such as a(37) = 0 store the string "0" under Option Strict Off.
        Dim a(42) As String
        ' ANo counts lines from the race header while sTime.Text holds "00m", with the header
        ' itself counted as 1.
        Dim ANo As Long
        Dim Bangmi2 As BangmiClass2
        ' One record instance is reused for every race written in this call, so a field that is
        ' not reassigned keeps the previous race's value, unless FileGet loads the stored record
        ' first.
        Bangmi2 = New BangmiClass2

        '--------------------------------------------------------

        Dr = VB.Left(Application.StartupPath, 2)

        ProgressBar1.Minimum = 0
        ' Maximum starts at 1000 but is raised inside the loop, so longer files never push Value
        ' past it.
        ProgressBar1.Maximum = 1000
        ProgressBar1.Value = 0

        ' Dr, set above, is the first two characters of the startup path, such as C:. If
        ' Label3.Text begins "YYYY/MM/DD", Mid from 3 for 8 gives "YY/MM/DD", and removing the
        ' slashes gives "YYMMDD.lzh". Only its first six characters are used, to name the source
        ' file K + YYMMDD + .TXT.
        sDat = Mid(Label3.Text, 3, 8)
        sDat = Replace(sDat, "/", "") & ".lzh"
        sHd = Mid(Label3.Text, 1, 7)
        sDat = Replace(sDat, "/", "")
        sHd = Replace(sHd, "/", "")
        ProgressBar1.Value = 3
        ProgressBar1.Value = 15
        '--------------------------------------------------------
        Dim Newkaisuu As String

        ' Sizes the array fields of the fresh record before any element is assigned. Every index
        ' written below falls within these bounds, e.g. sIchiRan(0..5) within ReDim sIchiRan(6),
        ' and sFrain(0..5) within sFrain(5).
        ReDim Bangmi2.sIchiRan(6)
        ReDim Bangmi2.sTan(4)
        ReDim Bangmi2.sFku1(4)
        ReDim Bangmi2.sFku2(4)
        ReDim Bangmi2.sNiTan(4)
        ReDim Bangmi2.sNifku(4)
        ReDim Bangmi2.sKakuren1(4)
        ReDim Bangmi2.sKakuren2(4)
        ReDim Bangmi2.sKakuren3(4)
        ReDim Bangmi2.sSanTan(4)
        ReDim Bangmi2.sSanfku(4)
        ReDim Bangmi2.sFrain(5)

        Dim KaiSu As Date
        ' Newkaisuu is the first ten characters of Label3.Text without slashes, "YYYYMMDD".
        ' Characters 1-4, 5-6 and 7-8 give the year folder, the month folder and the day prefix of
        ' the output file name.
        Newkaisuu = Mid(Label3.Text, 1, 10)
        Newkaisuu = Replace(Newkaisuu, "/", "")
        ' Creates Dr\Vote6\YYYY\ and then Dr\Vote6\YYYY\MM\ when they are missing, so the record
        ' file can be opened there later.
        If System.IO.Directory.Exists(Dr & "\Vote6\" & Mid(Trim(Newkaisuu), 1, 4) & "\") Then
        Else
            System.IO.Directory.CreateDirectory(Dr & "\Vote6\" & Mid(Trim(Newkaisuu), 1, 4) & "\")
        End If
        If System.IO.Directory.Exists(Dr & "\Vote6\" & Mid(Trim(Newkaisuu), 1, 4) & "\" & Mid(Trim(Newkaisuu), 5, 2) & "\") Then
        Else
            System.IO.Directory.CreateDirectory(Dr & "\Vote6\" & Mid(Trim(Newkaisuu), 1, 4) & "\" & Mid(Trim(Newkaisuu), 5, 2) & "\")
        End If

        ' Nothing is read, written or deleted unless this source file exists.
        If System.IO.File.Exists(Dr & "\Vote6\data\" & "K" & Mid(sDat, 1, 6) & ".TXT") Then
            ' Encoding.Default decodes the file with the system's ANSI code page; the full-width
            ' and half-width markers below are matched against this decoded text.
            Dim txtXreader2 As New System.IO.StreamReader(Dr & "\Vote6\data\" & "K" & Mid(sDat, 1, 6) & ".TXT", System.Text.Encoding.Default)
            Dim K2text As String
            KaiSu = DateTime.Now
            Dim iHour As Integer = KaiSu.Hour
            '---------------------------------------------------------

            ValKOS = 0
            Finfo = ""
            '---------------------------------------------------

            Do Until txtXreader2.Peek < 0

                '----------------------------------------------
                ProgressBar1.Value = ProgressBar1.Value + 1
                ' Relational operators share one precedence level and group left to right, so this
                ' reads (Value < Maximum) = False, which is true once Value has reached Maximum.
                ' Raising Maximum by 40 keeps the next increment from exceeding it, which would
                ' raise an error.
                If ProgressBar1.Value < ProgressBar1.Maximum = False Then
                    ProgressBar1.Maximum = ProgressBar1.Value + 40
                End If
                '----------------------------------------------

                K2text = txtXreader2.ReadLine

                '-------------------------------------------------------------------------------
                If BangR(3) = 10 And InStr(K2text, "KEND", vbTextCompare) > 0 Then BangR(2) = 10

                ' Together with the KEND test above, this marks the race as finished once a
                ' combination line has set BangR(3). After that, either a KEND line or a line
                ' containing both R and 0m triggers the write.
                If BangR(3) = 10 And InStr(K2text, "R", vbTextCompare) > 0 And InStr(K2text, "0m", vbTextCompare) > 0 Then BangR(2) = 10

                ' The write happens before the current line is parsed. So when a header line ends
                ' one race, the finished race is stored before the header code below replaces
                ' Label42 and clears a(3..8). Label42 must be nonzero, and only a recognised race
                ' header sets it.
                If BangR(2) = 10 And Val(Label42.Text) > 0 Then
                    ' Clearing both flags means the next race must again see a combination line
                    ' before its end can be detected.
                    BangR(2) = 0
                    BangR(3) = 0

                    kfile = FreeFile()
                    Dim KNum As String
                    ' One output file per day holds every venue and race, e.g.
                    ' Dr\Vote6\YYYY\MM\DDBangmi3.txt.
                    KNum = Dr & "\Vote6\" & Mid(Trim(Newkaisuu), 1, 4) & "\" & Mid(Trim(Newkaisuu), 5, 2) & "\" & Mid(Trim(Newkaisuu), 7, 2) & "Bangmi3.txt"
                    ' Random mode with the record length of BangmiClass2 lets each race be stored
                    ' at its own record number and rewritten in place.
                    FileOpen(kfile, KNum, OpenMode.Random, , , Len(Bangmi2))
                    '-----------------------------------------------------------
                    '店コード　打ち切りレース　場名、レース
                    '-----------------------------------------------------------
                    '成績データ作成
                    KOS = Val(Label42.Text)
                    ' KOS is the record number. Label42 is the two-character venue code followed
                    ' by a two-digit race number, so venue code 12 and race 5 give "1205" and
                    ' record 1205. The stored record is read first only when the file holds more
                    ' than KOS whole records (file length divided by record length).
                    If System.IO.File.Exists(KNum) Then
                        Dim iCount As Integer = FileLen(KNum) / Len(New BangmiClass2)
                        If iCount > KOS Then
                            FileGet(kfile, Bangmi2, KOS)
                        End If
                    End If

                    ' The venue, title and subtitle fields come from form controls set by marker
                    ' lines. They are still filled on a KEND line, because KEND clears them only
                    ' later in the same iteration.
                    Bangmi2.sCode = Trim(Bcod.Text)
                    Bangmi2.sBaj = Trim(Kbas.Text)
                    Bangmi2.sTitol = Trim(Taitol.Text)
                    Bangmi2.sReceTitol = Trim(SbTitol.Text)
                    ' Takes the race digits of Label42, e.g. "1205" gives "05R".
                    Bangmi2.sRace = Trim(Mid(Trim(Label42.Text), 3, 2)) & "R"
                    Bangmi2.sSinkotei = Trim(Label43.Text)
                    Bangmi2.sDate = Mid(Label3.Text, 1, 10)
                    Bangmi2.sTenki = Trim(a(0))
                    Bangmi2.sKase = Trim(a(1))
                    Bangmi2.sNami = Trim(a(2))
                    Bangmi2.sKimarite = Trim(a(36))

                    ' The six finish rows are stored in row order; a row that failed its rank
                    ' check is stored empty.
                    Bangmi2.sIchiRan(0) = Trim(a(3))
                    Bangmi2.sIchiRan(1) = Trim(a(4))
                    Bangmi2.sIchiRan(2) = Trim(a(5))
                    Bangmi2.sIchiRan(3) = Trim(a(6))
                    Bangmi2.sIchiRan(4) = Trim(a(7))
                    Bangmi2.sIchiRan(5) = Trim(a(8))
                    Bangmi2.sTan(0) = Trim(a(9))
                    Bangmi2.sTan(1) = Trim(a(10))
                    Bangmi2.sFku1(0) = Trim(a(11))
                    Bangmi2.sFku1(1) = Trim(a(12))
                    Bangmi2.sFku1(2) = Trim(a(13))
                    Bangmi2.sFku1(3) = Trim(a(14))
                    Bangmi2.sNiTan(0) = Trim(a(15))
                    Bangmi2.sNiTan(1) = Trim(a(16))
                    Bangmi2.sNiTan(2) = Trim(a(17))

                    Bangmi2.sNifku(0) = Trim(a(18))
                    Bangmi2.sNifku(1) = Trim(a(19))
                    Bangmi2.sNifku(2) = Trim(a(20))
                    Bangmi2.sKakuren1(0) = Trim(a(21))
                    Bangmi2.sKakuren1(1) = Trim(a(22))
                    Bangmi2.sKakuren1(2) = Trim(a(23))
                    Bangmi2.sKakuren2(0) = Trim(a(24))
                    Bangmi2.sKakuren2(1) = Trim(a(25))
                    Bangmi2.sKakuren2(2) = Trim(a(26))
                    Bangmi2.sKakuren3(0) = Trim(a(27))
                    Bangmi2.sKakuren3(1) = Trim(a(28))
                    Bangmi2.sKakuren3(2) = Trim(a(29))
                    Bangmi2.sSanTan(0) = Trim(a(30))
                    Bangmi2.sSanTan(1) = Trim(a(31))
                    Bangmi2.sSanTan(2) = Trim(a(32))
                    Bangmi2.sSanfku(0) = Trim(a(33))
                    Bangmi2.sSanfku(1) = Trim(a(34))
                    Bangmi2.sSanfku(2) = Trim(a(35))

                    ' sFrain receives the F-row digits and the "0" entries from a(37..42).
                    Bangmi2.sFrain(0) = Trim(a(37))
                    Bangmi2.sFrain(1) = Trim(a(38))
                    Bangmi2.sFrain(2) = Trim(a(39))
                    Bangmi2.sFrain(3) = Trim(a(40))
                    Bangmi2.sFrain(4) = Trim(a(41))
                    Bangmi2.sFrain(5) = Trim(a(42))

                    '-----------------------------------------------------------
                    '配列を発端レコードに書く
                    FilePut(kfile, Bangmi2, KOS)
                    ' The file is opened and closed once per race, so the FreeFile number is
                    ' released before the next race asks for one.
                    FileClose(kfile)

                    If ListView6.Items.Count > 0 Then ListView6.Items.Clear()
                    ' Emptying Label42 stops the same race from being written again on later lines
                    ' until the next header sets it.
                    Label42.Text = ""
                    BangR(1) = BangR(0)
                End If

                '----------------------------------------------------------------------
                If InStr(K2text, "KBGN", vbTextCompare) > 0 Then
                    ' A KBGN line gives the venue code as its first two characters; it must come
                    ' before the race headers, because Label42 is built from Bcod.
                    Bcod.Text = Mid(K2text, 1, 2)
                End If
                If InStr(K2text, "［成績］", vbTextCompare) > 0 Then
                    BangR4 = InStr(K2text, "［成績］", vbTextCompare)
                    ' Kbas gets the venue code, a space and the text before the ［成績］ marker;
                    ' Taitol takes 25 characters from position 20.
                    Kbas.Text = Trim(Bcod.Text) & " " & Mid(K2text, 1, BangR4 - 1)
                    Taitol.Text = Trim(Mid(K2text, 20, 25))
                End If

                '----------------------------------------------------------------------

                If InStr(K2text, "00m", vbTextCompare) > 0 And InStr(K2text, "風", vbTextCompare) > 0 Then
                    ' Setting sTime to "00m" turns on line counting for this race. The header is
                    ' counted as 1, because ANo is reset just below and incremented later in this
                    ' iteration.
                    sTime.Text = "00m"
                    BangR1 = InStr(K2text, "00m", vbTextCompare)
                    ' a(0) and a(1) are read at fixed offsets from the start of "00m": 3
                    ' characters from 5 after it, and 6 characters from 12 after it. a(2) is the 6
                    ' characters starting 3 before "cm".
                    a(0) = Trim(Mid(K2text, BangR1 + 5, 3))
                    a(1) = Trim(Mid(K2text, BangR1 + 12, 6))
                    BangR1 = InStr(K2text, "cm", vbTextCompare)
                    a(2) = Trim(Mid(K2text, BangR1 - 3, 6))

                    ANo = 0
                    ' Only a(3..8) are cleared for the new race; the other slots keep the previous
                    ' race's values until this race's lines overwrite them.
                    Array.Clear(a, 3, 6)
                    ' The tests run in ascending order and each one overwrites Label42. A header
                    ' with １１Ｒ first matches １Ｒ, giving the code plus "01", and the １１Ｒ test then
                    ' sets the code plus "11"; １２Ｒ after ２Ｒ works the same way. BangR(2) = 0
                    ' cancels any write flag still pending.
                    If InStr(K2text, "１Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "01"
                        BangR(0) = 1
                        BangR(2) = 0
                    End If
                    If InStr(K2text, "２Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "02"
                        BangR(0) = 2
                        BangR(2) = 0
                    End If
                    If InStr(K2text, "３Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "03"
                        BangR(0) = 3
                        BangR(2) = 0
                    End If
                    If InStr(K2text, "４Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "04"
                        BangR(0) = 4
                        BangR(2) = 0
                    End If
                    If InStr(K2text, "５Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "05"
                        BangR(0) = 5
                        BangR(2) = 0
                    End If
                    If InStr(K2text, "６Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "06"
                        BangR(0) = 6
                        BangR(2) = 0
                    End If
                    If InStr(K2text, "７Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "07"
                        BangR(0) = 7
                        BangR(2) = 0
                    End If
                    If InStr(K2text, "８Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "08"
                        BangR(0) = 8
                        BangR(2) = 0
                    End If
                    If InStr(K2text, "９Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "09"
                        BangR(0) = 9
                        BangR(2) = 0
                    End If
                    If InStr(K2text, "１０Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "10"
                        BangR(0) = 10
                        BangR(2) = 0
                    End If
                    If InStr(K2text, "１１Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "11"
                        BangR(0) = 11
                        BangR(2) = 0
                    End If
                    If InStr(K2text, "１２Ｒ", vbTextCompare) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "12"
                        BangR(0) = 12
                        BangR(2) = 0
                    End If
                End If
                '---------------------------------------------------------------------
                If InStr(K2text, "ﾚｰｽﾀｲﾑ", vbTextCompare) > 0 Then
                    ' The six characters starting seven after the ﾚｰｽﾀｲﾑ marker go to a(36), which
                    ' is later stored as sKimarite.
                    BangR1 = InStr(K2text, "ﾚｰｽﾀｲﾑ", vbTextCompare)
                    a(36) = Trim(Mid(K2text, BangR1 + 7, 6))
                End If

                '---------------------------------------------------------------------
                If InStr(sTime.Text, "00m", vbTextCompare) > 0 Then

                    ' ValKOS becoming 10 here enables all row and bet-type parsing below; it is
                    ' never reset during the file.
                    ANo = ANo + 1
                    ValKOS = 10
                End If

                If ANo = 11 Then ANo = 11

                ' A finish row is taken only if its first three characters read as the expected
                ' rank: 1 on the fourth line, 2 on the fifth, and so on. A row that fails leaves
                ' its slot of a(3..8) empty, as the header clears them. Each accepted row clears one slot of
                ' a(37..42), and the rank-1 row points Bstr at a(37).
                If ValKOS = 10 And ANo = 4 And Val(VB.Left(Trim(K2text), 3)) = 1 Then

                    a(3) = Trim(K2text)
                    BangR(1) = BangR(0)

                    a(37) = 0
                    ' Restarts F-row filling at a(37) for this race.
                    Bstr = 37
                End If

                If ValKOS = 10 And ANo = 5 And Val(VB.Left(Trim(K2text), 3)) = 2 Then

                    a(4) = Trim(K2text)
                    a(38) = 0
                End If
                If ValKOS = 10 And ANo = 6 And Val(VB.Left(Trim(K2text), 3)) = 3 Then

                    a(5) = Trim(K2text)
                    a(39) = 0
                End If

                If ValKOS = 10 And ANo = 7 And Val(VB.Left(Trim(K2text), 3)) = 4 Then

                    a(6) = Trim(K2text)
                    a(40) = 0
                End If

                If ValKOS = 10 And ANo = 8 And Val(VB.Left(Trim(K2text), 3)) = 5 Then

                    a(7) = Trim(K2text)
                    a(41) = 0
                End If
                If ValKOS = 10 And ANo = 9 And Val(VB.Left(Trim(K2text), 3)) = 6 Then

                    a(8) = Trim(K2text)
                    a(42) = 0
                End If

                If ValKOS = 10 And ANo = 4 And Trim(Mid(Trim(K2text), 1, 1)) = "F" Then
                    If Val(Mid(Trim(K2text), 8, 1)) = 1 Then
                        a(Bstr) = 1
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 2 Then
                        a(Bstr) = 2
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 3 Then
                        a(Bstr) = 3
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 4 Then
                        a(Bstr) = 4
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 5 Then
                        a(Bstr) = 5
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 6 Then
                        a(Bstr) = 6
                        Bstr = Bstr + 1
                    End If

                End If
                ' Same handling as the block above, for the fifth counted line; the six blocks
                ' differ only in ANo.
                If ValKOS = 10 And ANo = 5 And Trim(Mid(Trim(K2text), 1, 1)) = "F" Then

                    If Val(Mid(Trim(K2text), 8, 1)) = 1 Then
                        a(Bstr) = 1
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 2 Then
                        a(Bstr) = 2
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 3 Then
                        a(Bstr) = 3
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 4 Then
                        a(Bstr) = 4
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 5 Then
                        a(Bstr) = 5
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 6 Then
                        a(Bstr) = 6
                        Bstr = Bstr + 1
                    End If
                End If
                If ValKOS = 10 And ANo = 6 And Trim(Mid(Trim(K2text), 1, 1)) = "F" Then

                    If Val(Mid(Trim(K2text), 8, 1)) = 1 Then
                        a(Bstr) = 1
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 2 Then
                        a(Bstr) = 2
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 3 Then
                        a(Bstr) = 3
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 4 Then
                        a(Bstr) = 4
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 5 Then
                        a(Bstr) = 5
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 6 Then
                        a(Bstr) = 6
                        Bstr = Bstr + 1
                    End If
                End If

                If ValKOS = 10 And ANo = 7 And Trim(Mid(Trim(K2text), 1, 1)) = "F" Then

                    If Val(Mid(Trim(K2text), 8, 1)) = 1 Then
                        a(Bstr) = 1
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 2 Then
                        a(Bstr) = 2
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 3 Then
                        a(Bstr) = 3
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 4 Then
                        a(Bstr) = 4
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 5 Then
                        a(Bstr) = 5
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 6 Then
                        a(Bstr) = 6
                        Bstr = Bstr + 1
                    End If
                End If
                If ValKOS = 10 And ANo = 8 And Trim(Mid(Trim(K2text), 1, 1)) = "F" Then

                    If Val(Mid(Trim(K2text), 8, 1)) = 1 Then
                        a(Bstr) = 1
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 2 Then
                        a(Bstr) = 2
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 3 Then
                        a(Bstr) = 3
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 4 Then
                        a(Bstr) = 4
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 5 Then
                        a(Bstr) = 5
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 6 Then
                        a(Bstr) = 6
                        Bstr = Bstr + 1
                    End If
                End If
                If ValKOS = 10 And ANo = 9 And Trim(Mid(Trim(K2text), 1, 1)) = "F" Then

                    If Val(Mid(Trim(K2text), 8, 1)) = 1 Then
                        a(Bstr) = 1
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 2 Then
                        a(Bstr) = 2
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 3 Then
                        a(Bstr) = 3
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 4 Then
                        a(Bstr) = 4
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 5 Then
                        a(Bstr) = 5
                        Bstr = Bstr + 1
                    End If
                    If Val(Mid(Trim(K2text), 8, 1)) = 6 Then
                        a(Bstr) = 6
                        Bstr = Bstr + 1
                    End If
                End If
                '----------------------------------------------------------------------

                If ValKOS = 10 And InStr(K2text, "単勝", vbTextCompare) > 0 Then
                    ' a(9) is one character seven after 単勝, and a(10) is ten characters twelve
                    ' after it.
                    BangR1 = InStr(K2text, "単勝", vbTextCompare)
                    a(9) = Trim(Mid(K2text, BangR1 + 7, 1))
                    a(10) = Trim(Mid(K2text, BangR1 + 12, 10))
                End If
                If ValKOS = 10 And InStr(K2text, "複勝", vbTextCompare) > 0 Then
                    BangR1 = InStr(K2text, "複勝", vbTextCompare)
                    a(11) = Trim(Mid(K2text, BangR1 + 7, 1))
                    a(12) = Trim(Mid(K2text, BangR1 + 12, 10))
                    a(13) = Trim(Mid(K2text, BangR1 + 23, 1))
                    a(14) = Trim(Mid(K2text, BangR1 + 33, 10))

                    ' A second entry whose combination is blank or reads as 0 means only one entry
                    ' was listed, so both of its fields are emptied.
                    If Val(a(13)) = 0 Then
                        a(13) = ""
                        a(14) = ""
                    End If
                End If

                ' Each combination line fills three fields at fixed offsets from its marker and
                ' sets BangR(3) = 10, which arms the end-of-race test at the top of the loop.
                If ValKOS = 10 And InStr(K2text, "２連単", vbTextCompare) > 0 Then
                    BangR1 = InStr(K2text, "２連単", vbTextCompare)
                    a(15) = Trim(Mid(K2text, BangR1 + 6, 3))
                    a(16) = Trim(Mid(K2text, BangR1 + 10, 10))
                    a(17) = Trim(Mid(K2text, BangR1 + 25, 10))
                    BangR(3) = 10
                End If
                If ValKOS = 10 And InStr(K2text, "２連複", vbTextCompare) > 0 Then
                    BangR1 = InStr(K2text, "２連複", vbTextCompare)
                    a(18) = Trim(Mid(K2text, BangR1 + 6, 3))
                    a(19) = Trim(Mid(K2text, BangR1 + 10, 10))
                    a(20) = Trim(Mid(K2text, BangR1 + 25, 10))
                    BangR(3) = 10
                End If
                ' The 拡連複 marker line gives the first of three combinations; BangR4 = 1 starts a
                ' counter that the increment below moves to 2 at the end of this iteration.
                If ValKOS = 10 And InStr(K2text, "拡連複", vbTextCompare) > 0 Then
                    BangR1 = InStr(K2text, "拡連複", vbTextCompare)
                    a(21) = Trim(Mid(K2text, BangR1 + 6, 3))
                    a(22) = Trim(Mid(K2text, BangR1 + 10, 10))
                    a(23) = Trim(Mid(K2text, BangR1 + 25, 10))
                    BangR4 = 1
                End If
                ' On the next line, BangR4 = 2 reads the second combination at the fixed positions
                ' 18, 22 and 37 (from BangR1 = 12) rather than relative to a marker. On the line
                ' after that, BangR4 = 3 reads the third combination and resets the counter to 0.
                If ValKOS = 10 And BangR4 = 2 Then

                    BangR1 = 12
                    a(24) = Trim(Mid(K2text, BangR1 + 6, 3))
                    a(25) = Trim(Mid(K2text, BangR1 + 10, 10))
                    a(26) = Trim(Mid(K2text, BangR1 + 25, 10))
                End If
                If ValKOS = 10 And BangR4 = 3 Then

                    BangR1 = 12
                    a(27) = Trim(Mid(K2text, BangR1 + 6, 3))
                    a(28) = Trim(Mid(K2text, BangR1 + 10, 10))
                    a(29) = Trim(Mid(K2text, BangR1 + 25, 10))
                    BangR4 = 0
                End If
                ' Advances any value of 1 or more, including a position stored in BangR4 by the
                ' ［成績］ line, since that line uses the same variable.
                If BangR4 >= 1 Then
                    BangR4 = BangR4 + 1
                End If

                ' The 3連 lines read a five-character combination, then ten characters from 12 and
                ' from 27 after the marker.
                If ValKOS = 10 And InStr(K2text, "３連単", vbTextCompare) > 0 Then
                    BangR1 = InStr(K2text, "３連単", vbTextCompare)
                    a(30) = Trim(Mid(K2text, BangR1 + 6, 5))
                    a(31) = Trim(Mid(K2text, BangR1 + 12, 10))
                    a(32) = Trim(Mid(K2text, BangR1 + 27, 10))
                    BangR(3) = 10
                End If
                If ValKOS = 10 And InStr(K2text, "３連複", vbTextCompare) > 0 Then
                    BangR1 = InStr(K2text, "３連複", vbTextCompare)
                    a(33) = Trim(Mid(K2text, BangR1 + 6, 5))
                    a(34) = Trim(Mid(K2text, BangR1 + 12, 10))
                    a(35) = Trim(Mid(K2text, BangR1 + 27, 10))
                    BangR(3) = 10
                End If

                ' Every line adds one row to ListView4 showing the whole current array a, 43
                ' columns, so the list traces how the fields build up line by line.
                Dim lvData2 As ListViewItem
                lvData2 = New ListViewItem(a)
                ListView4.Items.Add(lvData2)

                ' KEND clears the venue controls only after the top of this iteration has already
                ' written the record. Clearing sTime also stops ANo counting until the next
                ' header.
                If InStr(K2text, "KEND", vbTextCompare) > 0 Then
                    Bcod.Text = ""
                    Taitol.Text = ""
                    Kbas.Text = ""
                    sTime.Text = ""
                    SbTitol.Text = ""
                End If
            Loop
            ' The reader is closed before the folder is emptied, so the file just read can be
            ' deleted.
            txtXreader2.Close()
            '--------------------------------------------------------------------
            For Each DeleteFile1 As String In System.IO.Directory.GetFiles(Dr & "\Vote6\data\")
                ' Every file in the data folder is deleted, including the source file just read.
                System.IO.File.Delete(DeleteFile1)
            Next


            '-----------------------------------------------------------
            MainTop.Label18.Text = Val(MainTop.Label18.Text) + 1
            ' MainTop.Label18, read with Val, goes up by one for each imported file before FanT is
            ' called.
            FanT()
        End If
        ' Keeps a successful run from falling through into the error handler.
        Exit Sub
ErrHandler:
        ' Hides the progress bar before the message box shows the error text.
        ProgressBar1.Visible = False
        MsgBox(Err.Description)
    End Sub

#End Region

End Class
