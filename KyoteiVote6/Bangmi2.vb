' Downloads two dated LZH archives, named from the dates in Label2 and Label3, into a data folder
' on the application's drive and passes each one to Unlha with an extraction command. It then
' reads the extracted B text file line by line. The flags it, kiten and Rcnt find each block's
' opening line, its title line, each race header and the six fixed-width boat rows that follow a
' header. Each race that gets all six rows is scored, saved as one random-access record in a
' year/month folder and added to ListView1. ListView1 is then written to a second random-access
' list file, and control passes to Button2_Click.
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Net.WebRequest
Imports System.Text
Imports System.Net

Partial Public Class Bangmi2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole sequence in one pass on the UI thread: clear the data folder, download and
    ''' extract both archives, parse the text file, then write both output files. The progress bar
    ''' is the only feedback while the byte-by-byte downloads and the parse run.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Dim Rno As String
        Dim HRno As String
        Dim FolderPath As String
        Dim i As Integer


        Dim Iti As Integer
        Dim Nofilepath As String

        ' Slots 1 to 6 hold each boat's computed score and slot 7 holds their average. Slot 0 is
        ' never used.
        Dim hinban(7) As Single

        ' Counts how many boats have a zero in the metric being checked. Any count above zero
        ' keeps that metric out of every boat's score.
        Dim Bcnt As Long

        Dim Cfile As String
        Dim [cdate] As String
        Dim pass As String
        Dim Dfile As String

        Dim Bfile As String

        ' These arrays are indexed by the boat digit 1 to 6 and are declared once per click, not
        ' once per race. A boat whose row is skipped in a later race keeps the numbers parsed for
        ' the earlier race.
        Dim KLeg(6) As Single
        Dim Kage(6) As Single
        Dim KWin(6) As Single
        Dim ZenSyo(6) As Single
        Dim ZenFuku(6) As Single
        Dim TZenFuku(6) As Single

        ' A failed download, a missing file or a non-numeric field jumps to ErrHandler, which
        ' stops the handler and shows the error.
        On Error GoTo ErrHandler

        ' Keeps the form above other windows. Nothing in this handler turns it off again.
        TopMost = True

        ' Takes the first two characters of the startup path, which is the drive letter and colon
        ' such as "D:". Every folder and file below lives under \Vote6 on that drive.
        FolderPath = Strings.Left(Application.StartupPath, 2)

        ' 1000 is only a starting ceiling. The parse loop raises Maximum whenever the per-line
        ' steps reach it.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 1000
        ProgressBar1.Value = 0

        ' For a Label2 text of the form yyyy/mm/dd, Rno takes characters 3 to 10 ("yy/mm/dd"),
        ' loses its slashes and becomes "yymmdd.lzh". HRno takes the first seven characters
        ' ("yyyy/mm") and becomes "yyyymm", which names the remote folder.
        Rno = Mid(Label2.Text, 3, 8)
        Rno = Replace(Rno, "/", "") & ".lzh"
        HRno = Mid(Label2.Text, 1, 7)

        Rno = Replace(Rno, "/", "")
        HRno = Replace(HRno, "/", "")

        ProgressBar1.Value = 3

        '【bifiles】---------------------------------------------------------------------------'

        If Directory.Exists(FolderPath & "\Vote6\data\") Then
        Else
            Directory.CreateDirectory(FolderPath & "\Vote6\data\")
        End If


        ' Deletes every file in the data folder before downloading. As a result, the existence
        ' check on the extracted text file further down can only succeed for files extracted in
        ' this run.
        Dim outFolder As String = FolderPath & "\Vote6\data\"
        Dim files As String() = Directory.GetFiles(outFolder)
        For Each dfi As String In files
            File.Delete(dfi)
        Next dfi


        ' The local copy keeps the same "b" + Rno name as the remote file, and the extraction
        ' command below refers to it by that name.
        Bfile = "http://www1.mbrace.or.jp/od2/B/" & HRno & "/b" & Rno
        Nofilepath = FolderPath & "\Vote6\data\b" & Rno

        ProgressBar1.Value = 6


        ' GetResponse throws a WebException on an HTTP error status, so a missing archive ends the
        ' handler through ErrHandler before any file is parsed.
        Dim myReq As System.Net.HttpWebRequest = System.Net.WebRequest.Create(Bfile)
        Dim myRes As System.Net.HttpWebResponse = myReq.GetResponse()
        Dim st As System.IO.Stream = myRes.GetResponseStream()
        Dim wf As New System.IO.FileStream(Nofilepath, System.IO.FileMode.Create, System.IO.FileAccess.Write)

        ProgressBar1.Value = 10


        ' Copies the response body one byte at a time until ReadByte returns -1 at the end of the
        ' stream.
        While True
            Dim c As Integer = -1
            c = st.ReadByte()
            If c = -1 Then Exit While
            wf.WriteByte(Convert.ToByte(c))
        End While
        ProgressBar1.Value = 13
        ' Closing the FileStream flushes it, so the archive on disk is complete before Unlha is
        ' given its path.
        wf.Close()
        st.Close()

        Dim jEXE_Zippath As String
        Dim Gsunfo As String

        ' A 256-character buffer; its size is passed as Unlha's last argument.
        Gsunfo = New String(" "c, 256)
        '解凍に使用するCommandオプション
        jEXE_Zippath = "e -n -jc " & FolderPath & "\Vote6\data\b" & Rno & " " & FolderPath & "\Vote6\data\"
        '解凍実行

        Unlha(Me.Handle, jEXE_Zippath, Gsunfo, 256)


        ProgressBar1.Value = 15


        ' Builds names for the k archive from Label3 by the same rules as Rno and HRno. pass
        ' serves here as the remote folder name and is later reset and reused for the title line's
        ' suffix.
        [cdate] = Mid(Label3.Text, 3, 8)
        [cdate] = Replace([cdate], "/", "") & ".lzh"
        pass = Mid(Label3.Text, 1, 7)

        [cdate] = Replace([cdate], "/", "")
        pass = Replace(pass, "/", "")


        ProgressBar1.Value = 20

        Cfile = "http://www1.mbrace.or.jp/od2/K/" & pass & "/k" & [cdate]
        Nofilepath = FolderPath & "\Vote6\data\k" & [cdate]

        ProgressBar1.Value = 18

        ' Same download and extraction as the b archive, into the same data folder. This handler
        ' reads only the B text file afterwards.
        Dim myReq3 As System.Net.HttpWebRequest = System.Net.WebRequest.Create(Cfile)
        Dim myres3 As System.Net.HttpWebResponse = myReq3.GetResponse()
        Dim ss As System.IO.Stream = myres3.GetResponseStream()
        Dim ws As New System.IO.FileStream(Nofilepath, System.IO.FileMode.Create, System.IO.FileAccess.Write)

        While True
            Dim c As Integer = -1
            c = ss.ReadByte()

            If c = -1 Then Exit While
            ws.WriteByte(Convert.ToByte(c))
        End While
        ProgressBar1.Value = 23
        ws.Close()
        ss.Close()

        Gsunfo = New String(" "c, 256)
        '解凍に使用するCommandオプション
        jEXE_Zippath = "e -n -jc " & FolderPath & "\Vote6\data\k" & [cdate] & " " & FolderPath & "\Vote6\data\"
        '解凍実行

        Unlha(Me.Handle, jEXE_Zippath, Gsunfo, 256)

        ProgressBar1.Value = 25

        ' Ban holds one race's record, Tabangmi is a VB file number and Rcode is the record number
        ' used by FilePut.
        Dim Ban As Module1.BangmiClass2
        Dim Tabangmi As Short
        Dim Rcode As Integer

        ' Holds the 26 columns of one ListView6 row. Only slots 2 to 21 and 24 are filled from a
        ' line; the others keep whatever they held before, which is Nothing at first.
        Dim zenkyu(25) As String

        ' Each array is sized 0 to 6 so boats use slots 1 to 6. Ban is reused for every race in
        ' the file, so any slot not reached by the ListView6 loop keeps the previous race's value.
        ReDim Ban.sSirusi(6)
        ReDim Ban.sTban(6)
        ReDim Ban.sName(6)
        ReDim Ban.sAge(6)
        ReDim Ban.sHome(6)
        ReDim Ban.sWait(6)
        ReDim Ban.sKyu(6)
        ReDim Ban.sZshoritu(6)
        ReDim Ban.sZfukuritu(6)
        ReDim Ban.sTshoritu(6)
        ReDim Ban.sTfukuritu(6)
        ReDim Ban.sMtNo(6)
        ReDim Ban.sMtFkuritu(6)
        ReDim Ban.sBtNo(6)
        ReDim Ban.sBtFkuritu(6)
        ReDim Ban.sNowNo1(6)
        ReDim Ban.sNowNo2(6)
        ReDim Ban.sNowNo3(6)
        ReDim Ban.sNowNo4(6)
        ReDim Ban.sNowNo5(6)
        ReDim Ban.sNowNo6(6)
        ReDim Ban.sTkuten(6)
        ReDim Ban.sHekin(6)
        ReDim Ban.sHayami(6)
        ReDim Ban.sPwer(6)

        ' Now takes all ten characters, so HRno becomes yyyymmdd. Characters 1 to 4 and 5 to 6
        ' name the year and month folders, and characters 7 to 8 prefix both output file names.
        HRno = Mid(Label2.Text, 1, 10)
        HRno = Replace(HRno, "/", "")

        If IO.Directory.Exists(FolderPath & "\Vote6\" & Mid(Trim(HRno), 1, 4) & "\") Then
        Else
            IO.Directory.CreateDirectory(FolderPath & "\Vote6\" & Mid(Trim(HRno), 1, 4) & "\")
        End If

        If IO.Directory.Exists(FolderPath & "\Vote6\" & Mid(Trim(HRno), 1, 4) & "\" & Mid(Trim(HRno), 5, 2) & "\") Then
        Else
            IO.Directory.CreateDirectory(FolderPath & "\Vote6\" & Mid(Trim(HRno), 1, 4) & "\" & Mid(Trim(HRno), 5, 2) & "\")
        End If

        ' The extracted text is expected as "B" + the first six characters of Rno (yymmdd) +
        ' ".TXT". When it is absent, parsing, both file writes and the Button2_Click call are all
        ' skipped, and the handler ends without a message.
        If IO.File.Exists(FolderPath & "\Vote6\data\B" & Mid(Rno, 1, 6) & ".TXT") Then

            ' Read with the system's default ANSI code page, which the Japanese marker strings
            ' matched below depend on.
            Dim sr As New IO.StreamReader(FolderPath & "\Vote6\data\B" & Mid(Rno, 1, 6) & ".TXT", System.Text.Encoding.Default)
            Dim ReadString As String
            Dim NowDate As DateTime = System.DateTime.Now
            Dim NowHour As Integer = NowDate.Hour
            Dim kiten As Integer
            Dim Rcnt As Long
            Dim it As Integer

            ' kiten stays 0 until the first race header is seen; after that it stays 10. pass is
            ' cleared so it can receive the suffix of the next title line.
            kiten = 0
            pass = ""

            Do While sr.Peek() >= 0

                ' Each line read steps the bar by one. Setting Value above Maximum throws, so when
                ' Value reaches Maximum the ceiling is moved 40 higher; at 1000 it becomes 1040.
                ProgressBar1.Value = ProgressBar1.Value + 1
                If ProgressBar1.Value < ProgressBar1.Maximum Then
                Else
                    ProgressBar1.Maximum = ProgressBar1.Value + 40
                End If

                ReadString = sr.ReadLine()

                ' A line containing BBGN opens a block. Its first two characters become Bcod, and
                ' it = 10 arms the title-line check.
                If InStr(ReadString, "BBGN", CompareMethod.Text) > 0 Then

                    Bcod.Text = Mid(ReadString, 1, 2)

                    it = 10

                End If


                ' The title line must contain all three markers while the check is armed. Setting
                ' it back to 0 means only the first such line after BBGN is used.
                If InStr(ReadString, "ボートレース", CompareMethod.Text) > 0 And InStr(ReadString, "月", CompareMethod.Text) > 0 And InStr(ReadString, "日", CompareMethod.Text) > 0 And it = 10 Then

                    ' Taitol gets characters 10 to 49 of the line. Kbas gets Bcod, a space and
                    ' characters 7 to 10.
                    Taitol.Text = Trim(Mid(ReadString, 10, 40))
                    Kbas.Text = Trim(Bcod.Text) & " " & Mid(ReadString, 7, 4)
                    it = 0


                    ' pass keeps the last two characters of the trimmed title line. It is later
                    ' shown in ListView1's seventh column and saved as sSyori in the list file.
                    pass = Strings.Right(Trim(ReadString), 2)

                End If


                ' A race header is any line with the deadline marker and a full-width colon.
                If InStr(ReadString, "締切予定", CompareMethod.Text) > 0 And
                        InStr(ReadString, "：", CompareMethod.Text) > 0 Then
                    i = InStr(ReadString, "：", CompareMethod.Text)
                    ' Takes five characters starting two before the colon and converts them to
                    ' narrow width, so "１５：３０" becomes "15:30".
                    sTime.Text = StrConv(Mid(ReadString, i - 2, 5), VbStrConv.Narrow)


                    ' Resetting Rcnt and clearing ListView6 at every header stops rows from an
                    ' unfinished earlier race from joining this race.
                    Rcnt = 0
                    ListView6.Items.Clear()

                    SbTitol.Text = Trim(Mid(ReadString, 1, 15))

                    ' The fixed-entry flag is set or cleared at every header, so one race's flag
                    ' never sticks to the next.
                    If InStr(ReadString, "進入固定", CompareMethod.Text) > 0 Then
                        Label43.Text = "進入固定"
                    End If
                    If InStr(ReadString, "進入固定", CompareMethod.Text) = 0 Then
                        Label43.Text = ""
                    End If

                    ' These checks run in order and a later match overwrites an earlier one. "１１Ｒ"
                    ' also contains "１Ｒ", so it first gives "01" and then "11". With Bcod "07",
                    ' race 11 yields "0711".
                    If InStr(ReadString, "１Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "01"
                    End If
                    If InStr(ReadString, "２Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "02"
                    End If
                    If InStr(ReadString, "３Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "03"
                    End If
                    If InStr(ReadString, "４Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "04"
                    End If
                    If InStr(ReadString, "５Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "05"
                    End If
                    If InStr(ReadString, "６Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "06"
                    End If
                    If InStr(ReadString, "７Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "07"
                    End If
                    If InStr(ReadString, "８Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "08"
                    End If
                    If InStr(ReadString, "９Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "09"
                    End If
                    If InStr(ReadString, "１０Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "10"
                    End If
                    If InStr(ReadString, "１１Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "11"
                    End If
                    If InStr(ReadString, "１２Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "12"
                    End If

                End If

                ' CompareMethod.Text ignores character width, so the narrowed ":" in sTime still
                ' matches the full-width "：". From the header line on, every line adds one to
                ' Rcnt; the header itself counts as 1. Counting stops once BEND clears sTime.
                If InStr(sTime.Text, "：", CompareMethod.Text) > 0 Then

                    Rcnt = Rcnt + 1
                    kiten = 10

                End If

                ' Rcnt values 6 to 11 are the fifth to tenth lines after the header. Each is
                ' accepted only if its first character is the matching boat digit; for example, at
                ' Rcnt 8 the line must start with "3", or it is skipped.
                If kiten = 10 And Rcnt = 6 Then
                    If Val(Strings.Left(Trim(ReadString), 1)) = 1 Then
                        ' Fixed 1-based column positions for one boat row. Slots 16 to 21 and 24
                        ' are taken untrimmed.
                        zenkyu(2) = Trim(Mid(ReadString, 3, 4))
                        zenkyu(3) = Trim(Mid(ReadString, 7, 4))
                        zenkyu(4) = Trim(Mid(ReadString, 11, 2))
                        zenkyu(5) = Trim(Mid(ReadString, 13, 2))
                        zenkyu(6) = Trim(Mid(ReadString, 15, 2))
                        zenkyu(7) = Trim(Mid(ReadString, 17, 2))
                        zenkyu(8) = Trim(Mid(ReadString, 20, 4))
                        zenkyu(9) = Trim(Mid(ReadString, 25, 5))
                        zenkyu(10) = Trim(Mid(ReadString, 31, 4))
                        zenkyu(11) = Trim(Mid(ReadString, 36, 5))
                        zenkyu(12) = Trim(Mid(ReadString, 42, 2))
                        zenkyu(13) = Trim(Mid(ReadString, 45, 5))
                        zenkyu(14) = Trim(Mid(ReadString, 51, 2))
                        zenkyu(15) = Trim(Mid(ReadString, 54, 5))
                        zenkyu(16) = Mid(ReadString, 60, 2)
                        zenkyu(17) = Mid(ReadString, 62, 2)
                        zenkyu(18) = Mid(ReadString, 64, 2)
                        zenkyu(19) = Mid(ReadString, 66, 2)
                        zenkyu(20) = Mid(ReadString, 68, 2)
                        zenkyu(21) = Mid(ReadString, 70, 2)

                        zenkyu(24) = Mid(ReadString, 72, 2)

                        ' Accepted rows are added in boat order, which the record loop further
                        ' down relies on when it numbers them.
                        Dim lvi As New ListViewItem(zenkyu)
                        ListView6.Items.Add(lvi)

                        ' Numeric copies of the columns used for scoring: characters 20, 25, 31,
                        ' 36, 45 and 54 onward, stored under this row's boat digit.
                        KLeg(1) = CSng(Trim(Mid(ReadString, 20, 4)))
                        Kage(1) = CSng(Trim(Mid(ReadString, 25, 5)))
                        KWin(1) = CSng(Trim(Mid(ReadString, 31, 4)))
                        ZenSyo(1) = CSng(Trim(Mid(ReadString, 36, 5)))
                        TZenFuku(1) = CSng(Trim(Mid(ReadString, 45, 5)))
                        ZenFuku(1) = CSng(Trim(Mid(ReadString, 54, 5)))

                    End If

                End If


                If kiten = 10 And Rcnt = 7 Then
                    ' Same parsing as boat 1, for boat 2 at Rcnt 7.
                    If Val(Strings.Left(Trim(ReadString), 1)) = 2 Then
                        zenkyu(2) = Trim(Mid(ReadString, 3, 4))
                        zenkyu(3) = Trim(Mid(ReadString, 7, 4))
                        zenkyu(4) = Trim(Mid(ReadString, 11, 2))
                        zenkyu(5) = Trim(Mid(ReadString, 13, 2))
                        zenkyu(6) = Trim(Mid(ReadString, 15, 2))
                        zenkyu(7) = Trim(Mid(ReadString, 17, 2))
                        zenkyu(8) = Trim(Mid(ReadString, 20, 4))
                        zenkyu(9) = Trim(Mid(ReadString, 25, 5))
                        zenkyu(10) = Trim(Mid(ReadString, 31, 4))
                        zenkyu(11) = Trim(Mid(ReadString, 36, 5))
                        zenkyu(12) = Trim(Mid(ReadString, 42, 2))
                        zenkyu(13) = Trim(Mid(ReadString, 45, 5))
                        zenkyu(14) = Trim(Mid(ReadString, 51, 2))
                        zenkyu(15) = Trim(Mid(ReadString, 54, 5))
                        zenkyu(16) = Mid(ReadString, 60, 2)
                        zenkyu(17) = Mid(ReadString, 62, 2)
                        zenkyu(18) = Mid(ReadString, 64, 2)
                        zenkyu(19) = Mid(ReadString, 66, 2)
                        zenkyu(20) = Mid(ReadString, 68, 2)
                        zenkyu(21) = Mid(ReadString, 70, 2)

                        zenkyu(24) = Mid(ReadString, 72, 2)

                        Dim lvi As New ListViewItem(zenkyu)
                        ListView6.Items.Add(lvi)

                        KLeg(2) = CSng(Trim(Mid(ReadString, 20, 4)))
                        Kage(2) = CSng(Trim(Mid(ReadString, 25, 5)))
                        KWin(2) = CSng(Trim(Mid(ReadString, 31, 4)))
                        ZenSyo(2) = CSng(Trim(Mid(ReadString, 36, 5)))
                        TZenFuku(2) = CSng(Trim(Mid(ReadString, 45, 5)))
                        ZenFuku(2) = CSng(Trim(Mid(ReadString, 54, 5)))

                    End If

                End If


                If kiten = 10 And Rcnt = 8 Then
                    ' Same parsing for boat 3 at Rcnt 8.
                    If Val(Strings.Left(Trim(ReadString), 1)) = 3 Then
                        zenkyu(2) = Trim(Mid(ReadString, 3, 4))
                        zenkyu(3) = Trim(Mid(ReadString, 7, 4))
                        zenkyu(4) = Trim(Mid(ReadString, 11, 2))
                        zenkyu(5) = Trim(Mid(ReadString, 13, 2))
                        zenkyu(6) = Trim(Mid(ReadString, 15, 2))
                        zenkyu(7) = Trim(Mid(ReadString, 17, 2))
                        zenkyu(8) = Trim(Mid(ReadString, 20, 4))
                        zenkyu(9) = Trim(Mid(ReadString, 25, 5))
                        zenkyu(10) = Trim(Mid(ReadString, 31, 4))
                        zenkyu(11) = Trim(Mid(ReadString, 36, 5))
                        zenkyu(12) = Trim(Mid(ReadString, 42, 2))
                        zenkyu(13) = Trim(Mid(ReadString, 45, 5))
                        zenkyu(14) = Trim(Mid(ReadString, 51, 2))
                        zenkyu(15) = Trim(Mid(ReadString, 54, 5))
                        zenkyu(16) = Mid(ReadString, 60, 2)
                        zenkyu(17) = Mid(ReadString, 62, 2)
                        zenkyu(18) = Mid(ReadString, 64, 2)
                        zenkyu(19) = Mid(ReadString, 66, 2)
                        zenkyu(20) = Mid(ReadString, 68, 2)
                        zenkyu(21) = Mid(ReadString, 70, 2)

                        zenkyu(24) = Mid(ReadString, 72, 2)

                        Dim lvi As New ListViewItem(zenkyu)
                        ListView6.Items.Add(lvi)

                        KLeg(3) = CSng(Trim(Mid(ReadString, 20, 4)))
                        Kage(3) = CSng(Trim(Mid(ReadString, 25, 5)))
                        KWin(3) = CSng(Trim(Mid(ReadString, 31, 4)))
                        ZenSyo(3) = CSng(Trim(Mid(ReadString, 36, 5)))
                        TZenFuku(3) = CSng(Trim(Mid(ReadString, 45, 5)))
                        ZenFuku(3) = CSng(Trim(Mid(ReadString, 54, 5)))

                    End If

                End If

                If kiten = 10 And Rcnt = 9 Then
                    ' Same parsing for boat 4 at Rcnt 9.
                    If Val(Strings.Left(Trim(ReadString), 1)) = 4 Then
                        zenkyu(2) = Trim(Mid(ReadString, 3, 4))
                        zenkyu(3) = Trim(Mid(ReadString, 7, 4))
                        zenkyu(4) = Trim(Mid(ReadString, 11, 2))
                        zenkyu(5) = Trim(Mid(ReadString, 13, 2))
                        zenkyu(6) = Trim(Mid(ReadString, 15, 2))
                        zenkyu(7) = Trim(Mid(ReadString, 17, 2))
                        zenkyu(8) = Trim(Mid(ReadString, 20, 4))
                        zenkyu(9) = Trim(Mid(ReadString, 25, 5))
                        zenkyu(10) = Trim(Mid(ReadString, 31, 4))
                        zenkyu(11) = Trim(Mid(ReadString, 36, 5))
                        zenkyu(12) = Trim(Mid(ReadString, 42, 2))
                        zenkyu(13) = Trim(Mid(ReadString, 45, 5))
                        zenkyu(14) = Trim(Mid(ReadString, 51, 2))
                        zenkyu(15) = Trim(Mid(ReadString, 54, 5))
                        zenkyu(16) = Mid(ReadString, 60, 2)
                        zenkyu(17) = Mid(ReadString, 62, 2)
                        zenkyu(18) = Mid(ReadString, 64, 2)
                        zenkyu(19) = Mid(ReadString, 66, 2)
                        zenkyu(20) = Mid(ReadString, 68, 2)
                        zenkyu(21) = Mid(ReadString, 70, 2)

                        zenkyu(24) = Mid(ReadString, 72, 2)

                        Dim lvi As New ListViewItem(zenkyu)
                        ListView6.Items.Add(lvi)

                        KLeg(4) = CSng(Trim(Mid(ReadString, 20, 4)))
                        Kage(4) = CSng(Trim(Mid(ReadString, 25, 5)))
                        KWin(4) = CSng(Trim(Mid(ReadString, 31, 4)))
                        ZenSyo(4) = CSng(Trim(Mid(ReadString, 36, 5)))
                        TZenFuku(4) = CSng(Trim(Mid(ReadString, 45, 5)))
                        ZenFuku(4) = CSng(Trim(Mid(ReadString, 54, 5)))

                    End If

                End If

                If kiten = 10 And Rcnt = 10 Then
                    ' Same parsing for boat 5 at Rcnt 10.
                    If Val(Strings.Left(Trim(ReadString), 1)) = 5 Then
                        zenkyu(2) = Trim(Mid(ReadString, 3, 4))
                        zenkyu(3) = Trim(Mid(ReadString, 7, 4))
                        zenkyu(4) = Trim(Mid(ReadString, 11, 2))
                        zenkyu(5) = Trim(Mid(ReadString, 13, 2))
                        zenkyu(6) = Trim(Mid(ReadString, 15, 2))
                        zenkyu(7) = Trim(Mid(ReadString, 17, 2))
                        zenkyu(8) = Trim(Mid(ReadString, 20, 4))
                        zenkyu(9) = Trim(Mid(ReadString, 25, 5))
                        zenkyu(10) = Trim(Mid(ReadString, 31, 4))
                        zenkyu(11) = Trim(Mid(ReadString, 36, 5))
                        zenkyu(12) = Trim(Mid(ReadString, 42, 2))
                        zenkyu(13) = Trim(Mid(ReadString, 45, 5))
                        zenkyu(14) = Trim(Mid(ReadString, 51, 2))
                        zenkyu(15) = Trim(Mid(ReadString, 54, 5))
                        zenkyu(16) = Mid(ReadString, 60, 2)
                        zenkyu(17) = Mid(ReadString, 62, 2)
                        zenkyu(18) = Mid(ReadString, 64, 2)
                        zenkyu(19) = Mid(ReadString, 66, 2)
                        zenkyu(20) = Mid(ReadString, 68, 2)
                        zenkyu(21) = Mid(ReadString, 70, 2)

                        zenkyu(24) = Mid(ReadString, 72, 2)

                        Dim lvi As New ListViewItem(zenkyu)
                        ListView6.Items.Add(lvi)

                        KLeg(5) = CSng(Trim(Mid(ReadString, 20, 4)))
                        Kage(5) = CSng(Trim(Mid(ReadString, 25, 5)))
                        KWin(5) = CSng(Trim(Mid(ReadString, 31, 4)))
                        ZenSyo(5) = CSng(Trim(Mid(ReadString, 36, 5)))
                        TZenFuku(5) = CSng(Trim(Mid(ReadString, 45, 5)))
                        ZenFuku(5) = CSng(Trim(Mid(ReadString, 54, 5)))

                    End If

                End If


                ' The boat-6 row completes the race. Scoring, the record write and the ListView1
                ' entry all happen only here, so a race whose sixth row is missing or misnumbered
                ' is never saved.
                If kiten = 10 And Rcnt = 11 Then
                    If Val(Strings.Left(Trim(ReadString), 1)) = 6 Then
                        zenkyu(2) = Trim(Mid(ReadString, 3, 4))
                        zenkyu(3) = Trim(Mid(ReadString, 7, 4))
                        zenkyu(4) = Trim(Mid(ReadString, 11, 2))
                        zenkyu(5) = Trim(Mid(ReadString, 13, 2))
                        zenkyu(6) = Trim(Mid(ReadString, 15, 2))
                        zenkyu(7) = Trim(Mid(ReadString, 17, 2))
                        zenkyu(8) = Trim(Mid(ReadString, 20, 4))
                        zenkyu(9) = Trim(Mid(ReadString, 25, 5))
                        zenkyu(10) = Trim(Mid(ReadString, 31, 4))
                        zenkyu(11) = Trim(Mid(ReadString, 36, 5))
                        zenkyu(12) = Trim(Mid(ReadString, 42, 2))
                        zenkyu(13) = Trim(Mid(ReadString, 45, 5))
                        zenkyu(14) = Trim(Mid(ReadString, 51, 2))
                        zenkyu(15) = Trim(Mid(ReadString, 54, 5))
                        zenkyu(16) = Mid(ReadString, 60, 2)
                        zenkyu(17) = Mid(ReadString, 62, 2)
                        zenkyu(18) = Mid(ReadString, 64, 2)
                        zenkyu(19) = Mid(ReadString, 66, 2)
                        zenkyu(20) = Mid(ReadString, 68, 2)
                        zenkyu(21) = Mid(ReadString, 70, 2)

                        zenkyu(24) = Mid(ReadString, 72, 2)

                        Dim lvi As New ListViewItem(zenkyu)
                        ListView6.Items.Add(lvi)

                        KLeg(6) = CSng(Trim(Mid(ReadString, 20, 4)))
                        Kage(6) = CSng(Trim(Mid(ReadString, 25, 5)))
                        KWin(6) = CSng(Trim(Mid(ReadString, 31, 4)))
                        ZenSyo(6) = CSng(Trim(Mid(ReadString, 36, 5)))
                        TZenFuku(6) = CSng(Trim(Mid(ReadString, 45, 5)))
                        ZenFuku(6) = CSng(Trim(Mid(ReadString, 54, 5)))

                        ' Clears the six scores before this race's metrics are added up.
                        For i = 1 To 6
                            hinban(i) = 0
                        Next

                        Bcnt = 0

                        ' A metric counts only if all six boats have a nonzero value for it. If
                        ' one boat shows 0 for KLeg, KLeg is left out for every boat, so all
                        ' scores are built from the same metrics.
                        For i = 1 To 6
                            If KLeg(i) = 0 Then
                                Bcnt = Val(Bcnt) + 1
                            End If
                        Next i

                        ' The first metric assigns its values outright; each later metric that
                        ' passes its zero check adds to the total.
                        If Bcnt = 0 Then
                            For i = 1 To 6
                                hinban(i) = KLeg(i)
                            Next i
                        End If

                        '-----No2

                        Bcnt = 0

                        For i = 1 To 6
                            If Kage(i) = 0 Then
                                Bcnt = Val(Bcnt) + 1
                            End If
                        Next i

                        If Bcnt = 0 Then
                            For i = 1 To 6
                                hinban(i) = hinban(i) + Kage(i)
                            Next i
                        End If

                        '-----No3

                        Bcnt = 0

                        For i = 1 To 6
                            If KWin(i) = 0 Then
                                Bcnt = Val(Bcnt) + 1
                            End If
                        Next i

                        If Bcnt = 0 Then
                            For i = 1 To 6
                                hinban(i) = hinban(i) + KWin(i)
                            Next i
                        End If

                        '----4

                        Bcnt = 0

                        For i = 1 To 6
                            If ZenSyo(i) = 0 Then
                                Bcnt = Val(Bcnt) + 1
                            End If
                        Next i

                        If Bcnt = 0 Then
                            For i = 1 To 6
                                hinban(i) = hinban(i) + ZenSyo(i)
                            Next i
                        End If

                        '----5

                        Bcnt = 0

                        For i = 1 To 6
                            If TZenFuku(i) = 0 Then
                                Bcnt = Val(Bcnt) + 1
                            End If
                        Next i

                        If Bcnt = 0 Then
                            For i = 1 To 6
                                hinban(i) = hinban(i) + TZenFuku(i)
                            Next i
                        End If
                        '----6
                        Bcnt = 0

                        For i = 1 To 6
                            If ZenFuku(i) = 0 Then
                                Bcnt = Val(Bcnt) + 1
                            End If
                        Next i

                        If Bcnt = 0 Then
                            For i = 1 To 6
                                hinban(i) = hinban(i) + ZenFuku(i)
                            Next i
                        End If

                        ' Each score is rounded to two decimals before the average is taken.
                        For i = 1 To 6
                            hinban(i) = CSng(Math.Round(hinban(i), 2))
                        Next i

                        ' Slot 7 is the mean of the six scores and stays 0 when they sum to 0.
                        hinban(7) = 0
                        For i = 1 To 6
                            hinban(7) = hinban(7) + hinban(i)
                        Next i
                        If hinban(7) > 0 Then
                            hinban(7) = hinban(7) / 6
                        End If

                        ' Scales by the size of the average. For scores 420, 380, 350, 330, 300
                        ' and 320 the average is 350, which is above 300 but not above 400, so
                        ' each is divided by 3: 420 gives 140.0 and 380 gives 126.7. An average of
                        ' 200 or less leaves the scores as they are.
                        If hinban(7) > 400 Then
                            For i = 1 To 6
                                hinban(i) = CSng(Math.Round(Val(hinban(i)) / 3.5, 1))
                            Next
                        Else
                            If hinban(7) > 300 Then
                                For i = 1 To 6
                                    hinban(i) = CSng(Math.Round(Val(hinban(i)) / 3, 1))
                                Next
                            Else
                                If hinban(7) > 200 Then
                                    For i = 1 To 6
                                        hinban(i) = CSng(Math.Round(Val(hinban(i)) / 2.5, 1))
                                    Next
                                End If
                            End If
                        End If

                        ' The final scores have one decimal place.
                        For i = 1 To 6
                            hinban(i) = CSng(Math.Round(hinban(i), 1))
                        Next i

                        ' FreeFile returns the next unused VB file number.
                        Tabangmi = CShort(FreeFile())

                        ' Gives a path such as D:\Vote6\yyyy\mm\ddBangmi3.txt, with one file per
                        ' day.
                        Dfile = FolderPath & "\Vote6\" & Mid(Trim(HRno), 1, 4) & "\" & Mid(Trim(HRno), 5, 2) & "\" & Mid(Trim(HRno), 7, 2) & "Bangmi3.txt"
                        ' Random mode with a record length of Len(Ban). The file is not deleted
                        ' first, so records for races not in this run stay, and a race written
                        ' again overwrites its own slot.
                        FileOpen(Tabangmi, Dfile, OpenMode.Random, , , Len(Ban))

                        ' The record number is Label42 read as a number: "0711" becomes record
                        ' 711, so each code and race pair has its own fixed slot.
                        Rcode = Val(CStr(Label42.Text))

                        Ban.sCode = CInt(Trim(Bcod.Text))
                        Ban.sBaj = Trim(Kbas.Text)
                        Ban.sTitol = Trim(Taitol.Text)
                        Ban.sReceTitol = Trim(SbTitol.Text)
                        ' Characters 3 and 4 of Label42 plus "R", for example "11R".
                        Ban.sRace = Trim(Mid(Trim(Label42.Text), 3, 2)) & "R"
                        Ban.sTime = Trim(sTime.Text)
                        Ban.sSinkotei = Trim(Label43.Text)
                        Ban.sDate = Mid(Label2.Text, 1, 10)

                        Dim stmp As Integer
                        stmp = 1

                        ' stmp follows the order of rows in ListView6, not the boat digit. Rows
                        ' are added in boat order, so stmp equals the boat number only when all
                        ' six rows of this race were accepted. ListView6 is cleared at each race
                        ' header and after a boat-6 row, so only this race's rows are read here.
                        For Each li As System.Windows.Forms.ListViewItem In ListView6.Items

                            Ban.sSirusi(stmp) = Trim(li.SubItems.Item(0).Text)
                            ' This value is replaced by the computed score at the end of the loop
                            ' body.
                            Ban.sPwer(stmp) = CSng(Val(li.SubItems.Item(1).Text))
                            Ban.sTban(stmp) = CInt(Val(li.SubItems.Item(2).Text))
                            Ban.sName(stmp) = Trim(li.SubItems.Item(3).Text)
                            Ban.sAge(stmp) = CInt(Val(li.SubItems.Item(4).Text))
                            Ban.sHome(stmp) = Trim(li.SubItems.Item(5).Text)
                            Ban.sWait(stmp) = CInt(Val(li.SubItems.Item(6).Text))
                            Ban.sKyu(stmp) = Trim(li.SubItems.Item(7).Text)
                            Ban.sZshoritu(stmp) = CSng(Val(li.SubItems.Item(8).Text))
                            Ban.sZfukuritu(stmp) = CSng(Val(li.SubItems.Item(9).Text))
                            Ban.sTshoritu(stmp) = CSng(Val(li.SubItems.Item(10).Text))
                            Ban.sTfukuritu(stmp) = CSng(Val(li.SubItems.Item(11).Text))
                            Ban.sMtNo(stmp) = CInt(Val(li.SubItems.Item(12).Text))
                            Ban.sMtFkuritu(stmp) = CSng(Val(li.SubItems.Item(13).Text))
                            Ban.sBtNo(stmp) = CInt(Val(li.SubItems.Item(14).Text))
                            Ban.sBtFkuritu(stmp) = CSng(Val(li.SubItems.Item(15).Text))
                            Ban.sNowNo1(stmp) = Trim(li.SubItems.Item(16).Text)
                            Ban.sNowNo2(stmp) = Trim(li.SubItems.Item(17).Text)
                            Ban.sNowNo3(stmp) = Trim(li.SubItems.Item(18).Text)
                            Ban.sNowNo4(stmp) = Trim(li.SubItems.Item(19).Text)
                            Ban.sNowNo5(stmp) = Trim(li.SubItems.Item(20).Text)
                            Ban.sNowNo6(stmp) = Trim(li.SubItems.Item(21).Text)
                            Ban.sTkuten(stmp) = CInt(Val(li.SubItems.Item(22).Text))
                            Ban.sHekin(stmp) = CSng(Val(li.SubItems.Item(23).Text))
                            Ban.sHayami(stmp) = CInt(Val(li.SubItems.Item(24).Text))


                            Ban.sPwer(stmp) = hinban(stmp)


                            stmp = stmp + 1

                        Next

                        ' Writes the whole Ban structure as one record at Rcode.
                        FilePut(Tabangmi, Ban, Rcode)

                        FileClose(Tabangmi)

                        Dim sOi As String
                        ' Each comparison turns the string into a number, so 5 gives "005", 42
                        ' gives "042" and 150 stays "150".
                        sOi = CStr(ListView1.Items.Count + 1)
                        If sOi < 10 Then
                            sOi = "00" & sOi
                        Else
                            If sOi > 9 And sOi <= 99 Then
                                sOi = "0" & sOi
                            Else
                                sOi = sOi
                            End If
                        End If

                        ' ListView1 is not cleared in this handler, so numbering continues after
                        ' any items it already holds.
                        ListView1.Items.Add(sOi)
                        Iti = ListView1.Items.Count - 1

                        ' Iti points at the item just added.
                        ListView1.Items(Iti).SubItems.Add(Trim(Bcod.Text) & Trim(Mid(Trim(Label42.Text), 3, 2)))
                        ListView1.Items(Iti).SubItems.Add(Trim(Kbas.Text))
                        ListView1.Items(Iti).SubItems.Add(Trim(SbTitol.Text))
                        ListView1.Items(Iti).SubItems.Add(Trim(Mid(Trim(Label42.Text), 3, 2)) & "R")
                        ListView1.Items(Iti).SubItems.Add(Trim(sTime.Text))
                        ListView1.Items(Iti).SubItems.Add(pass)
                        ListView1.Items(Iti).SubItems.Add(" ")

                        Iti = Iti + 1

                        ' Clearing ListView6 also means any boat-like lines before the next header
                        ' can no longer add rows to this race.
                        If ListView6.Items.Count > 0 Then
                            ListView6.Items.Clear()
                        End If

                        ' Cleared so the next race must set its own code and race number from its
                        ' header.
                        Label42.Text = ""

                    End If
                End If

                ' BEND closes the block. Clearing sTime stops Rcnt from counting, and clearing
                ' Bcod means the next block's BBGN line must set it again.
                If InStr(ReadString, "BEND", CompareMethod.Text) > 0 Then

                    Bcod.Text = ""
                    Taitol.Text = ""
                    Kbas.Text = ""
                    sTime.Text = ""
                    SbTitol.Text = ""

                End If

            Loop

            sr.Close()

            ' The list file is rewritten only when at least one race is listed.
            If ListView1.Items.Count > 0 Then

                Dim Sban As Module1.BangmiClass
                Sban = New Module1.BangmiClass
                ' The old list is deleted first because a random-access file keeps records past
                ' the ones written. Without this, a shorter list would leave stale entries at its
                ' end.
                If IO.File.Exists(FolderPath & "\Vote6\" & Mid(Trim(HRno), 1, 4) & "\" & Mid(Trim(HRno), 5, 2) & "\" & Mid(Trim(HRno), 7, 2) & "BangmiList.txt") Then
                    IO.File.Delete(FolderPath & "\Vote6\" & Mid(Trim(HRno), 1, 4) & "\" & Mid(Trim(HRno), 5, 2) & "\" & Mid(Trim(HRno), 7, 2) & "BangmiList.txt")

                End If

                Tabangmi = CShort(FreeFile())

                Dfile = FolderPath & "\Vote6\" & Mid(Trim(HRno), 1, 4) & "\" & Mid(Trim(HRno), 5, 2) & "\" & Mid(Trim(HRno), 7, 2) & "BangmiList.txt"
                ' Same per-day folder as Bangmi3.txt, with a record length of Len(Sban).
                FileOpen(Tabangmi, Dfile, OpenMode.Random, , , Len(Sban))

                ' Records are numbered from 1 in the order of ListView1.
                Rcode = 1

                For Each li As System.Windows.Forms.ListViewItem In ListView1.Items

                    Sban.sNo = Trim(li.Text)
                    Sban.sCode = Trim(li.SubItems.Item(1).Text)
                    Sban.sBaj = Trim(li.SubItems.Item(2).Text)
                    Sban.sTitol = Trim(li.SubItems.Item(3).Text)
                    Sban.sRace = Trim(li.SubItems.Item(4).Text)
                    Sban.sTime = Trim(li.SubItems.Item(5).Text)
                    Sban.sSyori = Trim(li.SubItems.Item(6).Text)
                    ' Saves the whole trimmed Label2 text, while the race records take only its
                    ' first ten characters.
                    Sban.sDate = Trim(Label2.Text)

                    FilePut(Tabangmi, Sban, Rcode)

                    Rcode = Rcode + 1

                Next

                FileClose(Tabangmi)

            End If

            ' Runs only after both files are written and only when the B text file existed.
            Call Button2_Click(Me, System.EventArgs.Empty)

        End If
        ' Keeps the normal path from falling into ErrHandler.
        Exit Sub
ErrHandler:
        ' Hides the bar and shows the error text. Files already written before the error stay on
        ' disk.
        ProgressBar1.Visible = False
        MsgBox(Err.Description)
    End Sub

End Class
