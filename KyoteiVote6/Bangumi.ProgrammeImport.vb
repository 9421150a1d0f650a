' Downloads the compressed programme file for the date chosen in DateTimePicker1, extracts it into
' a data folder on the application's drive, and parses the fixed-width text line by line. The
' parse is a state machine: a block marker, a title line and a race header line fill form labels
' (Bcod, Kbas, Taitol, SbTitol, sTime, Label42, Label43), and a line counter after each header
' picks out six boat rows. When the sixth boat row arrives, a per-boat score is derived from six
' numeric columns, one random-access record keyed by venue code and race number is written to a
' per-day file, and a summary row is added to ListView1. After the whole file is read, every
' ListView1 row is written as a sequential record to a per-day list file. Because the labels carry
' state from one line to the next, the order of the checks inside the loop matters.
Imports System.Net 'HTTPと通信するために必要
Imports System.IO '書き込み・読み込みの時に必要

Partial Public Class Bangumi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole import in one pass on the UI thread. Label4 becomes visible only when the
    ''' import completes; on any error ErrHandler hides the progress bar and shows the error text,
    ''' and Label4 stays hidden.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any runtime error jumps to ErrHandler, so a failed download or conversion stops the
        ' steps below and is shown.
        On Error GoTo ErrHandler

        ' Indexes 1 to 6 hold the per-boat scores and index 7 holds their average; index 0 is not
        ' used.
        Dim fgoukei(7) As Single

        Dim ALig As ListViewItem
        Dim f As Integer
        ' Set to 10 by a BBGN marker line and reset by the title line that follows, so a title
        ' line is only taken right after a marker.
        Dim fBBGN As Integer

        ' Each array holds one numeric column for boats 1 to 6, and index 0 is unused. Text
        ' assigned here is converted to Single, so a field that is not numeric raises an error,
        ' which jumps to ErrHandler.
        Dim S1(6) As Single
        Dim S2(6) As Single
        Dim S3(6) As Single
        Dim S4(6) As Single
        Dim S5(6) As Single
        Dim S6(6) As Single


        '▼窓を最前面に常に表示する
        Me.TopMost = True

        Label4.Visible = False

        '▼日付を変換する（コレを記入しないと、このあとのデータ取得に影響あり）
        Dim sDATE As String = ""
        ' The date is rendered as text in the current culture. For a yyyy/MM/dd rendering, the
        ' first ten characters with every slash removed give yyyyMMdd, because Replace from
        ' position 1 replaces all occurrences.
        sDATE = Mid(DateTimePicker1.Value, 1, 10)
        sDATE = Replace(sDATE, "/", "", 1)


        '▼データ保存用ファルダを作り（すでに作ってある場合、作らない）
        Dim sPASA As String
        ' Takes the drive part of the startup path, such as a drive letter and colon, so all data
        ' lives under that drive's Vote6 folder.
        sPASA = Strings.Left(Application.StartupPath, 2)
        ' Builds Vote6\yyyy\ and then Vote6\yyyy\MM\ one level at a time, which is where the
        ' per-day output files are written.
        If Directory.Exists(sPASA + "\Vote6\" & Mid(Trim(sDATE), 1, 4) & "\") Then
        Else
            Directory.CreateDirectory(sPASA + "\Vote6\" & Mid(Trim(sDATE), 1, 4) & "\")  '//フォルダ作成
        End If

        If Directory.Exists(sPASA + "\Vote6\" & Mid(Trim(sDATE), 1, 4) & "\" & Mid(Trim(sDATE), 5, 2) & "\") Then
        Else
            Directory.CreateDirectory(sPASA + "\Vote6\" & Mid(Trim(sDATE), 1, 4) & "\" & Mid(Trim(sDATE), 5, 2) & "\")  '//フォルダ作成
        End If


        '▼進捗バーを可視状態にする
        ProgressBar1.Visible = True


        '▼出走表リストを初期化する
        If MainTop.ListView1.Items.Count > 0 Then
            ' Empties the list on the MainTop form so it does not show rows from an earlier
            ' import.
            MainTop.ListView1.Items.Clear()
        End If
        ' ListView1 must start empty, because f starts at 0 and is used as the index of each row
        ' just added.
        ListView1.Items.Clear()

        '▼共通/現状.データファイルの検索範囲にプログレスバーを設定する(1)
        ProgressBar1.Minimum = 0
        ' This is only a starting range; the read loop raises Maximum whenever the value reaches
        ' it.
        ProgressBar1.Maximum = 1000
        ProgressBar1.Value = 0

        '▼出走表ファイルの日付部分を設定する
        Dim sHIZUKE As String = ""
        ' For a yyyy/MM/dd rendering, characters 3 to 10 give yy/MM/dd and so the name yyMMdd.lzh,
        ' while the first seven characters give yyyyMM for the month folder in the URL.
        sHIZUKE = Mid(DateTimePicker1.Value, 3, 8)
        sHIZUKE = Replace(sHIZUKE, "/", "", 1)
        sHIZUKE = sHIZUKE & ".lzh"
        Dim sHIZU2 As String
        sHIZU2 = Mid(DateTimePicker1.Value, 1, 7)

        sHIZUKE = Replace(sHIZUKE, "/", "", 1)
        sHIZU2 = Replace(sHIZU2, "/", "", 1)


        '▼進捗バーを３にする
        ProgressBar1.Value = 3

        If Directory.Exists(sPASA + "\Vote6\data\") Then
        Else
            Directory.CreateDirectory(sPASA + "\Vote6\data\")    '//フォルダ作成
        End If

        '▼値を代入する
        Dim url As String
        Dim savePath As String
        Dim strFname As String

        '▼データフォルダ内のファイル一覧
        Dim oldfle() As String
        ' Every file in the data folder is removed before downloading, so an extracted text file
        ' left from another day cannot pass the existence check before parsing.
        oldfle = System.IO.Directory.GetFiles(sPASA + "\Vote6\data\")

        '▼古いファイルは自動的に消去する
        For Each File As String In oldfle
            IO.File.Delete(File)
        Next File

        '▼保存するファイル名
        url = "http://www1.mbrace.or.jp/od2/B/" & sHIZU2 & "/b" & sHIZUKE

        ' The archive is saved under the data folder as b followed by yyMMdd.lzh, matching the
        ' file name in the URL.
        savePath = sPASA + "\Vote6\data\b" & sHIZUKE

        '▼進捗バーを６にする
        ProgressBar1.Value = 6

        ' GetResponse throws on a failed request or an error status, which jumps to ErrHandler
        ' before any file is created.
        Dim req As HttpWebRequest = HttpWebRequest.Create(url)
        Dim res As HttpWebResponse = req.GetResponse
        Dim resStream As Stream = res.GetResponseStream

        Dim fs As New FileStream(savePath, FileMode.Create, FileAccess.Write)
        Dim cntByte As Integer
        ProgressBar1.Value = 10
        ' Copies the response one byte at a time. ReadByte returns -1 only at the end of the
        ' stream, and FileMode.Create overwrites any earlier download.
        While (True)
            ' -1 marks the end of the download; a read that fails jumps to ErrHandler.
            cntByte = -1
            cntByte = resStream.ReadByte()
            If (cntByte = -1) Then
                Exit While
            Else
                ' Any value other than -1 from ReadByte is in the range 0 to 255, so the
                ' conversion to Byte cannot overflow.
                fs.WriteByte(Convert.ToByte(cntByte))
            End If
        End While
        ProgressBar1.Value = 13

        ' The file is closed before extraction so the archive on disk is complete when Unlha reads
        ' it.
        fs.Close()
        resStream.Close()

        Dim Bf As String

        '▼ビッフアとして２５６バイトの空白を用意する
        Bf = New String(" "c, 256)

        '▼lzhファイルを解凍する
        Dim cnv As String
        ' The command string holds the archive path followed by the output folder, and the output
        ' folder keeps its trailing backslash.
        cnv = "e -n -jc " & sPASA + "\Vote6\data\b" & sHIZUKE & " " & sPASA + "\Vote6\data\"
        ' Called with the form's handle, the command and a 256-character output buffer. Its result
        ' is not checked; only the existence test of the extracted text file below decides whether
        ' parsing goes on.
        Unlha(Me.Handle, cnv, Bf, 256)

        '▼番組表ファイルを読み込む
        ProgressBar1.Value = 15

        ProgressBar1.Value = 25

        Dim ZEN As BangmiClass2
        ZEN = New BangmiClass2

        ' Each array is sized 0 to 6 so boats can be stored at indexes 1 to 6.
        ReDim ZEN.sSirusi(6)
        ReDim ZEN.sTban(6)
        ReDim ZEN.sName(6)
        ReDim ZEN.sAge(6)
        ReDim ZEN.sHome(6)
        ReDim ZEN.sWait(6)
        ReDim ZEN.sKyu(6)
        ReDim ZEN.sZshoritu(6)
        ReDim ZEN.sZfukuritu(6)
        ReDim ZEN.sTshoritu(6)
        ReDim ZEN.sTfukuritu(6)
        ReDim ZEN.sMtNo(6)
        ReDim ZEN.sMtFkuritu(6)
        ReDim ZEN.sBtNo(6)
        ReDim ZEN.sBtFkuritu(6)
        ReDim ZEN.sNowNo1(6)
        ReDim ZEN.sNowNo2(6)
        ReDim ZEN.sNowNo3(6)
        ReDim ZEN.sNowNo4(6)
        ReDim ZEN.sNowNo5(6)
        ReDim ZEN.sNowNo6(6)
        ReDim ZEN.sTkuten(6)
        ReDim ZEN.sHekin(6)
        ReDim ZEN.sHayami(6)
        ReDim ZEN.sPwer(6)

        ' Only entries 2 to 21 and 24 are filled from each boat row. The others stay Nothing, and
        ' because the array is reused, each boat's values remain until the next row overwrites
        ' them.
        Dim itmC(25) As String


        ' The extracted file is B followed by yyMMdd and .TXT. If it is missing, the method ends
        ' with the progress bar still shown and Label4 hidden.
        If File.Exists(sPASA + "\Vote6\data\B" & Mid(sHIZUKE, 1, 6) & ".TXT") Then
        Else
            Exit Sub
        End If

        ' Read with the system's default ANSI code page, which the full-width markers matched
        ' below depend on.
        Dim sr1 As New StreamReader(sPASA + "\Vote6\data\B" & Mid(sHIZUKE, 1, 6) & ".TXT", System.Text.Encoding.Default)


        Dim TIMEH As Date = Date.Now
        Dim TH As Integer = TIMEH.Hour
        ' Becomes 10 at the first race header and is never reset, so from then on only pp and the
        ' boat digit control which rows are taken.
        Dim KUBAN As Integer = 0
        ' Counts the lines since the last race header; the header line itself counts as 1.
        Dim pp As Long = 0
        ' The last two characters of the title line, copied into every ListView1 row for that
        ' block.
        Dim sSyori As String = ""

        Do While (sr1.Peek >= 0)
            Dim sLineA As String
            Dim iLenA As Integer

            ProgressBar1.Value = ProgressBar1.Value + 1

            If ProgressBar1.Value < ProgressBar1.Maximum Then
            Else
                ' Keeps the bar from passing its maximum: when the value reaches 1000, Maximum
                ' becomes 1040, and so on in steps of 40.
                ProgressBar1.Maximum = ProgressBar1.Value + 40
            End If

            sLineA = sr1.ReadLine()
            '▼番組表データーとして必要なデータを呼び出す
            If InStr(sLineA, "BBGN", CompareMethod.Text) > 0 Then
                ' The first two characters of the marker line are the venue code, used later in
                ' Label42, in the record number and in the ListView1 code column.
                Bcod.Text = Mid(sLineA, 1, 2)
                fBBGN = 10
            End If
            '▼タイトル名の取得
            If InStr(sLineA, "ボートレース", CompareMethod.Text) > 0 And InStr(sLineA, "月", CompareMethod.Text) > 0 And InStr(sLineA, "日", CompareMethod.Text) > 0 And fBBGN = 10 Then
                ' The title is taken from characters 10 to 49, and Kbas joins the venue code with
                ' characters 7 to 10 of the same line.
                Taitol.Text = Trim(Mid(sLineA, 10, 40))

                Kbas.Text = Trim(Bcod.Text) & " " & Mid(sLineA, 7, 4)
                fBBGN = 0

                sSyori = Strings.Right(Trim(sLineA), 2)

            End If

            '▼各レース名（9R/1R等と締め切り時刻)の取得
            If InStr(sLineA, "締切予定", CompareMethod.Text) > 0 And InStr(sLineA, "：", CompareMethod.Text) > 0 Then
                ' The time is the five characters starting two before the full-width colon, and
                ' StrConv narrows full-width characters to half-width.
                iLenA = InStr(sLineA, "：", CompareMethod.Text)
                sTime.Text = StrConv(Mid(sLineA, iLenA - 2, 5), vbNarrow, 0)
                ' pp goes back to 0, and the same line then raises it to 1, so boat 1's row must
                ' be the fifth line after the header.
                pp = 0
                ' Discards the boat rows of a race whose sixth boat row never matched.
                ListView6.Items.Clear()
                SbTitol.Text = Trim(Mid(sLineA, 1, 15))
                ' The fixed-entry flag is set or cleared on every header so it does not carry over
                ' from the previous race.
                If InStr(sLineA, "進入固定", CompareMethod.Text) > 0 Then
                    Label43.Text = "進入固定"
                End If

                If InStr(sLineA, "進入固定", CompareMethod.Text) = 0 Then
                    Label43.Text = ""
                End If

                ' The order of these tests matters: 「１Ｒ」 also occurs in 「１１Ｒ」 and 「２Ｒ」 in 「１２Ｒ」.
                ' Because the two-digit tests come later, they win; for race 11 Label42 first gets
                ' 01 and then 11. For venue code 03 and race 5, Label42 becomes 0305.
                If InStr(sLineA, "１Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "01"
                End If
                If InStr(sLineA, "２Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "02"
                End If
                If InStr(sLineA, "３Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "03"
                End If
                If InStr(sLineA, "４Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "04"
                End If
                If InStr(sLineA, "５Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "05"
                End If
                If InStr(sLineA, "６Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "06"
                End If
                If InStr(sLineA, "７Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "07"
                End If
                If InStr(sLineA, "８Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "08"
                End If
                If InStr(sLineA, "９Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "09"
                End If
                If InStr(sLineA, "１０Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "10"
                End If
                If InStr(sLineA, "１１Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "11"
                End If
                If InStr(sLineA, "１２Ｒ", CompareMethod.Text) > 0 Then
                    Label42.Text = Trim(Bcod.Text) & "12"
                End If
            End If

            ' Text comparison ignores character width, so the full-width colon still matches the
            ' half-width colon left by StrConv. Once a header has set sTime, every line raises pp
            ' until a BEND line clears sTime.
            If InStr(sTime.Text, "：", CompareMethod.Text) > 0 Then
                pp = pp + 1
                KUBAN = 10
            End If
            '▼本番組表のデーターとして必要なデータを呼び出す
            If KUBAN = 10 And pp = 6 And Val(Strings.Left(Trim(sLineA), 1)) = 1 Then
                ' Fields are cut from fixed 1-based positions; for example, Mid from 20 for 4 is
                ' characters 20 to 23. The last seven fields keep their spaces, and the later
                ' record writing trims them.
                itmC(2) = Trim(Mid(sLineA, 3, 4))
                itmC(3) = Trim(Mid(sLineA, 7, 4))
                itmC(4) = Trim(Mid(sLineA, 11, 2))
                itmC(5) = Trim(Mid(sLineA, 13, 2))
                itmC(6) = Trim(Mid(sLineA, 15, 2))
                itmC(7) = Trim(Mid(sLineA, 17, 2))
                itmC(8) = Trim(Mid(sLineA, 20, 4))
                itmC(9) = Trim(Mid(sLineA, 25, 5))
                itmC(10) = Trim(Mid(sLineA, 31, 4))
                itmC(11) = Trim(Mid(sLineA, 36, 5))
                itmC(12) = Trim(Mid(sLineA, 42, 2))
                itmC(13) = Trim(Mid(sLineA, 45, 5))
                itmC(14) = Trim(Mid(sLineA, 51, 2))
                itmC(15) = Trim(Mid(sLineA, 54, 5))
                itmC(16) = Mid(sLineA, 60, 2)
                itmC(17) = Mid(sLineA, 62, 2)
                itmC(18) = Mid(sLineA, 64, 2)
                itmC(19) = Mid(sLineA, 66, 2)
                itmC(20) = Mid(sLineA, 68, 2)

                itmC(21) = Mid(sLineA, 70, 2)
                itmC(24) = Mid(sLineA, 72, 2)

                ALig = New ListViewItem(itmC)
                ListView6.Items.Add(ALig)

                ' The six score columns are the same fields as itmC entries 8, 9, 10, 11, 13 and
                ' 15.
                S2(1) = Trim(Mid(sLineA, 20, 4))
                S3(1) = Trim(Mid(sLineA, 25, 5))
                S4(1) = Trim(Mid(sLineA, 31, 4))
                S5(1) = Trim(Mid(sLineA, 36, 5))
                S6(1) = Trim(Mid(sLineA, 45, 5))
                S1(1) = Trim(Mid(sLineA, 54, 5))

            End If

            If KUBAN = 10 And pp = 7 And Val(Strings.Left(Trim(sLineA), 1)) = 2 Then
                itmC(2) = Trim(Mid(sLineA, 3, 4))
                itmC(3) = Trim(Mid(sLineA, 7, 4))
                itmC(4) = Trim(Mid(sLineA, 11, 2))
                itmC(5) = Trim(Mid(sLineA, 13, 2))
                itmC(6) = Trim(Mid(sLineA, 15, 2))
                itmC(7) = Trim(Mid(sLineA, 17, 2))
                itmC(8) = Trim(Mid(sLineA, 20, 4))
                itmC(9) = Trim(Mid(sLineA, 25, 5))
                itmC(10) = Trim(Mid(sLineA, 31, 4))
                itmC(11) = Trim(Mid(sLineA, 36, 5))
                itmC(12) = Trim(Mid(sLineA, 42, 2))
                itmC(13) = Trim(Mid(sLineA, 45, 5))
                itmC(14) = Trim(Mid(sLineA, 51, 2))
                itmC(15) = Trim(Mid(sLineA, 54, 5))
                itmC(16) = Mid(sLineA, 60, 2)
                itmC(17) = Mid(sLineA, 62, 2)
                itmC(18) = Mid(sLineA, 64, 2)
                itmC(19) = Mid(sLineA, 66, 2)
                itmC(20) = Mid(sLineA, 68, 2)

                itmC(21) = Mid(sLineA, 70, 2)
                itmC(24) = Mid(sLineA, 72, 2)

                ALig = New ListViewItem(itmC)
                ListView6.Items.Add(ALig)

                S2(2) = Trim(Mid(sLineA, 20, 4))
                S3(2) = Trim(Mid(sLineA, 25, 5))
                S4(2) = Trim(Mid(sLineA, 31, 4))
                S5(2) = Trim(Mid(sLineA, 36, 5))
                S6(2) = Trim(Mid(sLineA, 45, 5))
                S1(2) = Trim(Mid(sLineA, 54, 5))

            End If

            If KUBAN = 10 And pp = 8 And Val(Strings.Left(Trim(sLineA), 1)) = 3 Then
                itmC(2) = Trim(Mid(sLineA, 3, 4))
                itmC(3) = Trim(Mid(sLineA, 7, 4))
                itmC(4) = Trim(Mid(sLineA, 11, 2))
                itmC(5) = Trim(Mid(sLineA, 13, 2))
                itmC(6) = Trim(Mid(sLineA, 15, 2))
                itmC(7) = Trim(Mid(sLineA, 17, 2))
                itmC(8) = Trim(Mid(sLineA, 20, 4))
                itmC(9) = Trim(Mid(sLineA, 25, 5))
                itmC(10) = Trim(Mid(sLineA, 31, 4))
                itmC(11) = Trim(Mid(sLineA, 36, 5))
                itmC(12) = Trim(Mid(sLineA, 42, 2))
                itmC(13) = Trim(Mid(sLineA, 45, 5))
                itmC(14) = Trim(Mid(sLineA, 51, 2))
                itmC(15) = Trim(Mid(sLineA, 54, 5))
                itmC(16) = Mid(sLineA, 60, 2)
                itmC(17) = Mid(sLineA, 62, 2)
                itmC(18) = Mid(sLineA, 64, 2)
                itmC(19) = Mid(sLineA, 66, 2)
                itmC(20) = Mid(sLineA, 68, 2)

                itmC(21) = Mid(sLineA, 70, 2)
                itmC(24) = Mid(sLineA, 72, 2)

                ALig = New ListViewItem(itmC)
                ListView6.Items.Add(ALig)

                S2(3) = Trim(Mid(sLineA, 20, 4))
                S3(3) = Trim(Mid(sLineA, 25, 5))
                S4(3) = Trim(Mid(sLineA, 31, 4))
                S5(3) = Trim(Mid(sLineA, 36, 5))
                S6(3) = Trim(Mid(sLineA, 45, 5))
                S1(3) = Trim(Mid(sLineA, 54, 5))

            End If

            If KUBAN = 10 And pp = 9 And Val(Strings.Left(Trim(sLineA), 1)) = 4 Then
                itmC(2) = Trim(Mid(sLineA, 3, 4))
                itmC(3) = Trim(Mid(sLineA, 7, 4))
                itmC(4) = Trim(Mid(sLineA, 11, 2))
                itmC(5) = Trim(Mid(sLineA, 13, 2))
                itmC(6) = Trim(Mid(sLineA, 15, 2))
                itmC(7) = Trim(Mid(sLineA, 17, 2))
                itmC(8) = Trim(Mid(sLineA, 20, 4))
                itmC(9) = Trim(Mid(sLineA, 25, 5))
                itmC(10) = Trim(Mid(sLineA, 31, 4))
                itmC(11) = Trim(Mid(sLineA, 36, 5))
                itmC(12) = Trim(Mid(sLineA, 42, 2))
                itmC(13) = Trim(Mid(sLineA, 45, 5))
                itmC(14) = Trim(Mid(sLineA, 51, 2))
                itmC(15) = Trim(Mid(sLineA, 54, 5))
                itmC(16) = Mid(sLineA, 60, 2)
                itmC(17) = Mid(sLineA, 62, 2)
                itmC(18) = Mid(sLineA, 64, 2)
                itmC(19) = Mid(sLineA, 66, 2)
                itmC(20) = Mid(sLineA, 68, 2)

                itmC(21) = Mid(sLineA, 70, 2)
                itmC(24) = Mid(sLineA, 72, 2)

                ALig = New ListViewItem(itmC)
                ListView6.Items.Add(ALig)

                S2(4) = Trim(Mid(sLineA, 20, 4))
                S3(4) = Trim(Mid(sLineA, 25, 5))
                S4(4) = Trim(Mid(sLineA, 31, 4))
                S5(4) = Trim(Mid(sLineA, 36, 5))
                S6(4) = Trim(Mid(sLineA, 45, 5))
                S1(4) = Trim(Mid(sLineA, 54, 5))

            End If

            If KUBAN = 10 And pp = 10 And Val(Strings.Left(Trim(sLineA), 1)) = 5 Then
                itmC(2) = Trim(Mid(sLineA, 3, 4))
                itmC(3) = Trim(Mid(sLineA, 7, 4))
                itmC(4) = Trim(Mid(sLineA, 11, 2))
                itmC(5) = Trim(Mid(sLineA, 13, 2))
                itmC(6) = Trim(Mid(sLineA, 15, 2))
                itmC(7) = Trim(Mid(sLineA, 17, 2))
                itmC(8) = Trim(Mid(sLineA, 20, 4))
                itmC(9) = Trim(Mid(sLineA, 25, 5))
                itmC(10) = Trim(Mid(sLineA, 31, 4))
                itmC(11) = Trim(Mid(sLineA, 36, 5))
                itmC(12) = Trim(Mid(sLineA, 42, 2))
                itmC(13) = Trim(Mid(sLineA, 45, 5))
                itmC(14) = Trim(Mid(sLineA, 51, 2))
                itmC(15) = Trim(Mid(sLineA, 54, 5))
                itmC(16) = Mid(sLineA, 60, 2)
                itmC(17) = Mid(sLineA, 62, 2)
                itmC(18) = Mid(sLineA, 64, 2)
                itmC(19) = Mid(sLineA, 66, 2)
                itmC(20) = Mid(sLineA, 68, 2)

                itmC(21) = Mid(sLineA, 70, 2)
                itmC(24) = Mid(sLineA, 72, 2)

                ALig = New ListViewItem(itmC)
                ListView6.Items.Add(ALig)

                S2(5) = Trim(Mid(sLineA, 20, 4))
                S3(5) = Trim(Mid(sLineA, 25, 5))
                S4(5) = Trim(Mid(sLineA, 31, 4))
                S5(5) = Trim(Mid(sLineA, 36, 5))
                S6(5) = Trim(Mid(sLineA, 45, 5))
                S1(5) = Trim(Mid(sLineA, 54, 5))
            End If

            ' The sixth boat's row also computes the scores and writes the race, using whichever
            ' boat rows ListView6 holds at that moment.
            If KUBAN = 10 And pp = 11 And Val(Strings.Left(Trim(sLineA), 1)) = 6 Then

                '▼出走表のデーターとして必要なデータを呼び出す
                itmC(2) = Trim(Mid(sLineA, 3, 4))
                itmC(3) = Trim(Mid(sLineA, 7, 4))
                itmC(4) = Trim(Mid(sLineA, 11, 2))
                itmC(5) = Trim(Mid(sLineA, 13, 2))
                itmC(6) = Trim(Mid(sLineA, 15, 2))
                itmC(7) = Trim(Mid(sLineA, 17, 2))
                itmC(8) = Trim(Mid(sLineA, 20, 4))
                itmC(9) = Trim(Mid(sLineA, 25, 5))
                itmC(10) = Trim(Mid(sLineA, 31, 4))
                itmC(11) = Trim(Mid(sLineA, 36, 5))
                itmC(12) = Trim(Mid(sLineA, 42, 2))
                itmC(13) = Trim(Mid(sLineA, 45, 5))
                itmC(14) = Trim(Mid(sLineA, 51, 2))
                itmC(15) = Trim(Mid(sLineA, 54, 5))
                itmC(16) = Mid(sLineA, 60, 2)
                itmC(17) = Mid(sLineA, 62, 2)
                itmC(18) = Mid(sLineA, 64, 2)
                itmC(19) = Mid(sLineA, 66, 2)
                itmC(20) = Mid(sLineA, 68, 2)

                itmC(21) = Mid(sLineA, 70, 2)
                itmC(24) = Mid(sLineA, 72, 2)

                ALig = New ListViewItem(itmC)
                ListView6.Items.Add(ALig)

                S2(6) = Trim(Mid(sLineA, 20, 4))
                S3(6) = Trim(Mid(sLineA, 25, 5))
                S4(6) = Trim(Mid(sLineA, 31, 4))
                S5(6) = Trim(Mid(sLineA, 36, 5))
                S6(6) = Trim(Mid(sLineA, 45, 5))
                S1(6) = Trim(Mid(sLineA, 54, 5))
                Dim imx As Integer
                Dim zero As Long

                ' Scores are cleared for each race because fgoukei lives for the whole import.
                For imx = 1 To 6
                    fgoukei(imx) = 0
                Next

                ' A column is added for all six boats only when no boat has 0 in it. For example,
                ' if boat 4 has 0 in the S4 column, S4 is skipped for every boat, so the totals
                ' stay comparable.
                zero = 0
                For imx = 1 To 6
                    If S2(imx) = 0 Then
                        zero = Val(zero) + 1
                    End If
                Next
                If zero = 0 Then
                    For imx = 1 To 6
                        fgoukei(imx) = S2(imx)
                    Next
                End If

                zero = 0
                For imx = 1 To 6
                    If S3(imx) = 0 Then
                        zero = Val(zero) + 1
                    End If
                Next
                If zero = 0 Then
                    For imx = 1 To 6
                        fgoukei(imx) = fgoukei(imx) + S3(imx)
                    Next
                End If

                zero = 0
                For imx = 1 To 6
                    If S4(imx) = 0 Then
                        zero = Val(zero) + 1
                    End If
                Next
                If zero = 0 Then
                    For imx = 1 To 6
                        fgoukei(imx) = fgoukei(imx) + S4(imx)
                    Next
                End If

                zero = 0
                For imx = 1 To 6
                    If S5(imx) = 0 Then
                        zero = Val(zero) + 1
                    End If
                Next
                If zero = 0 Then
                    For imx = 1 To 6
                        fgoukei(imx) = fgoukei(imx) + S5(imx)
                    Next
                End If

                zero = 0
                For imx = 1 To 6
                    If S6(imx) = 0 Then
                        zero = Val(zero) + 1
                    End If
                Next
                If zero = 0 Then
                    For imx = 1 To 6
                        fgoukei(imx) = fgoukei(imx) + S6(imx)
                    Next
                End If

                zero = 0
                For imx = 1 To 6
                    If S1(imx) = 0 Then
                        zero = Val(zero) + 1
                    End If
                Next
                If zero = 0 Then
                    For imx = 1 To 6
                        fgoukei(imx) = fgoukei(imx) + S1(imx)
                    Next
                End If

                ' Totals are rounded to two places before the average over six boats is stored in
                ' fgoukei(7).
                For imx = 1 To 6
                    fgoukei(imx) = Math.Round(fgoukei(imx), 2)
                Next
                fgoukei(7) = 0
                For imx = 1 To 6
                    fgoukei(7) = fgoukei(7) + fgoukei(imx)
                Next

                If fgoukei(7) > 0 Then
                    fgoukei(7) = fgoukei(7) / 6
                End If

                ' Scales the totals by the average; fgoukei(7) itself is not scaled. For example,
                ' an average of 320 divides by 3, so a total of 345.6 becomes 115.2; an average
                ' above 400 divides by 3.5, and an average of 200 or less leaves totals unchanged.
                If fgoukei(7) > 400 Then
                    For imx = 1 To 6
                        fgoukei(imx) = Math.Round(Val(fgoukei(imx)) / 3.5, 1)
                    Next
                Else
                    If fgoukei(7) > 300 Then
                        For imx = 1 To 6
                            fgoukei(imx) = Math.Round(Val(fgoukei(imx)) / 3, 1)
                        Next
                    Else
                        If fgoukei(7) > 200 Then
                            For imx = 1 To 6
                                fgoukei(imx) = Math.Round(Val(fgoukei(imx)) / 2.5, 1)
                            Next
                        End If
                    End If
                End If
                ' Rounds to one place, which matters in the unscaled case where values still have
                ' two decimals.
                For imx = 1 To 6
                    fgoukei(imx) = Math.Round(fgoukei(imx), 1)
                Next

                '▼ファイルをランダムアクセス形式で作る
                Dim iSTEN As Short
                iSTEN = FreeFile()
                ' The path is Vote6\yyyy\MM\ followed by dd and Bangmi3.txt. This file is not
                ' deleted, so records from earlier runs remain and each slot is overwritten in
                ' place.
                strFname = sPASA + "\Vote6\" & Mid(Trim(sDATE), 1, 4) & "\" & Mid(Trim(sDATE), 5, 2) & "\" & Mid(Trim(sDATE), 7, 2) + "Bangmi3.txt"
                ' Random mode with record length Len(ZEN) lets each race be written to its own
                ' fixed slot.
                FileOpen(iSTEN, strFname, OpenMode.Random, , , Len(ZEN))

                Dim Ips As Integer
                ' The record number is Label42 read as a number; for example, 0305 gives record
                ' 305, so each code and race pair has its own slot.
                Ips = Val(Label42.Text)

                ZEN.sCode = Trim(Bcod.Text)
                ZEN.sBaj = Trim(Kbas.Text)
                ZEN.sTitol = Trim(Taitol.Text)
                ZEN.sReceTitol = Trim(SbTitol.Text)
                ' Characters 3 and 4 of Label42 are the race number, so 0305 gives 05R.
                ZEN.sRace = Trim(Mid(Trim(Label42.Text), 3, 2)) & "R"
                ZEN.sTime = Trim(sTime.Text)
                ZEN.sSinkotei = Trim(Label43.Text)
                ' Keeps the first ten characters of the date text, the same part used for sDATE.
                ZEN.sDate = Mid(DateTimePicker1.Value, 1, 10)

                Dim inx As Integer
                inx = 1

                ' inx runs from 1, one per boat row in ListView6, and each boat gate adds at most
                ' one row per race.
                For Each ac As ListViewItem In ListView6.Items

                    ZEN.sSirusi(inx) = Trim(ac.SubItems(0).Text)
                    ZEN.sPwer(inx) = Val(ac.SubItems(1).Text)
                    ZEN.sTban(inx) = Val(ac.SubItems(2).Text)
                    ZEN.sName(inx) = Trim(ac.SubItems(3).Text)
                    ZEN.sAge(inx) = Val(ac.SubItems(4).Text)
                    ZEN.sHome(inx) = Trim(ac.SubItems(5).Text)
                    ZEN.sWait(inx) = Val(ac.SubItems(6).Text)
                    ZEN.sKyu(inx) = Trim(ac.SubItems(7).Text)
                    ZEN.sZshoritu(inx) = Val(ac.SubItems(8).Text)
                    ZEN.sZfukuritu(inx) = Val(ac.SubItems(9).Text)
                    ZEN.sTshoritu(inx) = Val(ac.SubItems(10).Text)
                    ZEN.sTfukuritu(inx) = Val(ac.SubItems(11).Text)
                    ZEN.sMtNo(inx) = Val(ac.SubItems(12).Text)
                    ZEN.sMtFkuritu(inx) = Val(ac.SubItems(13).Text)
                    ZEN.sBtNo(inx) = Val(ac.SubItems(14).Text)
                    ZEN.sBtFkuritu(inx) = Val(ac.SubItems(15).Text)
                    ZEN.sNowNo1(inx) = Trim(ac.SubItems(16).Text)
                    ZEN.sNowNo2(inx) = Trim(ac.SubItems(17).Text)
                    ZEN.sNowNo3(inx) = Trim(ac.SubItems(18).Text)
                    ZEN.sNowNo4(inx) = Trim(ac.SubItems(19).Text)
                    ZEN.sNowNo5(inx) = Trim(ac.SubItems(20).Text)
                    ZEN.sNowNo6(inx) = Trim(ac.SubItems(21).Text)
                    ZEN.sTkuten(inx) = Val(ac.SubItems(22).Text)
                    ZEN.sHekin(inx) = Val(ac.SubItems(23).Text)
                    ZEN.sHayami(inx) = Val(ac.SubItems(24).Text)
                    ' The score replaces the value read from SubItems(1) a few lines above, so
                    ' sPwer ends as the computed score.
                    ZEN.sPwer(inx) = fgoukei(inx)

                    inx = inx + 1

                Next

                ' Writes the whole race, header fields and all six boat arrays, as one record at
                ' slot Ips.
                FilePut(iSTEN, ZEN, Ips)

                FileClose(iSTEN)

                '▼リスト３へ書き出し
                Dim K1 As String

                ' Numbers rows from 1 and pads them to three digits: 7 becomes 007, 42 becomes 042
                ' and 123 stays 123.
                K1 = ListView1.Items.Count() + 1

                If K1 < 10 Then
                    K1 = "00" & K1
                Else
                    If K1 > 9 And K1 <= 99 Then
                        K1 = "0" & K1
                    Else
                        K1 = K1
                    End If
                End If
                ListView1.Items.Add(K1)
                ' f equals the index of the row just added, because ListView1 started empty and f
                ' rises once per added row.
                ListView1.Items(f).SubItems.Add(Trim(Bcod.Text) & Trim(Mid(Trim(Label42.Text), 3, 2)))
                ListView1.Items(f).SubItems.Add(Trim(Kbas.Text))
                ListView1.Items(f).SubItems.Add(Trim(SbTitol.Text))
                ListView1.Items(f).SubItems.Add(Trim(Mid(Trim(Label42.Text), 3, 2)) & "R")
                ListView1.Items(f).SubItems.Add(Trim(sTime.Text))
                ListView1.Items(f).SubItems.Add(sSyori)
                ' The last column gets a single space as its text.
                ListView1.Items(f).SubItems.Add(" ")

                f = f + 1

                ' Clears the boat rows so the next race starts empty.
                If ListView6.Items.Count > 0 Then
                    ListView6.Items.Clear()
                End If

                ' Cleared so a later race cannot reuse this race number until a new header sets
                ' it.
                Label42.Text = ""
            End If

            ' An end marker clears the block's labels. Emptying sTime stops pp counting until the
            ' next race header.
            If InStr(sLineA, "BEND", CompareMethod.Text) > 0 Then
                Bcod.Text = ""
                Taitol.Text = ""
                Kbas.Text = ""
                sTime.Text = ""
                SbTitol.Text = ""
            End If

        Loop
        sr1.Close()

        '▼進捗バーを使用不能状態にする
        ProgressBar1.Visible = False

        '▼出走表にデータが読み込まれないときは処理をしない。
        If ListView1.Items.Count > 0 Then
            Dim ZENList As BangmiClass
            ZENList = New BangmiClass
            ' The old file is deleted first, because records past the new last row would otherwise
            ' remain from a longer earlier run.
            If File.Exists(sPASA + "\Vote6\" & Mid(Trim(sDATE), 1, 4) & "\" & Mid(Trim(sDATE), 5, 2) & "\" & Mid(Trim(sDATE), 7, 2) + "BangmiList.txt") Then
                File.Delete(sPASA + "\Vote6\" & Mid(Trim(sDATE), 1, 4) & "\" & Mid(Trim(sDATE), 5, 2) & "\" & Mid(Trim(sDATE), 7, 2) + "BangmiList.txt")
            End If

            Dim iLIST As Short
            iLIST = FreeFile()
            strFname = sPASA + "\Vote6\" & Mid(Trim(sDATE), 1, 4) & "\" & Mid(Trim(sDATE), 5, 2) & "\" & Mid(Trim(sDATE), 7, 2) + "BangmiList.txt"
            FileOpen(iLIST, strFname, OpenMode.Random, , , Len(ZENList))

            Dim Ipx As Integer
            Ipx = 1

            ' Rows are written in list order as records 1, 2, 3 and so on.
            For Each acx As ListViewItem In ListView1.Items
                ZENList.sNo = Trim(acx.Text)
                ZENList.sCode = Trim(acx.SubItems(1).Text)
                ZENList.sBaj = Trim(acx.SubItems(2).Text)
                ZENList.sTitol = Trim(acx.SubItems(3).Text)
                ZENList.sRace = Trim(acx.SubItems(4).Text)
                ZENList.sTime = Trim(acx.SubItems(5).Text)
                ZENList.sSyori = Trim(acx.SubItems(6).Text)
                ' Stores the full date text, not the ten-character part stored in the race
                ' records.
                ZENList.sDate = Trim(DateTimePicker1.Value)
                FilePut(iLIST, ZENList, Ipx)
                Ipx = Ipx + 1
            Next

            FileClose(iLIST)

        End If

        Label4.Visible = True
        Exit Sub
' Reached on any runtime error after On Error: hides the progress bar, shows the error description
' and leaves Label4 hidden.
ErrHandler:
        ProgressBar1.Visible = False
        MsgBox(Err.Description)
    End Sub

End Class
