Imports System
Imports System.IO
Imports System.Net
Imports System.Text

Partial Public Class Bangumi
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Any error from here on jumps to ErrHandler, so a failed download, extraction, file
        ' access or parse stops the later steps and is shown.
        On Error GoTo ErrHandler

        Me.TopMost = True
        Label4.Visible = False

        Dim bhidzuke As String
        Dim bhidzuke2 As String
        Dim bdrive As String
        Dim bzipfile As String
        Dim bhtmfile As String
        Dim hid As String = ""

        hid = Mid(DateTimePicker2.Value, 1, 10)
        hid = Replace(hid, "/", "")

        bdrive = Microsoft.VisualBasic.Left(Application.StartupPath, 2)

        If Directory.Exists(bdrive & "\Vote6\" & Mid(Trim(hid), 1, 4) & "\") Then
        Else
            Directory.CreateDirectory(bdrive & "\Vote6\" & Mid(Trim(hid), 1, 4) & "\")
        End If
        If Directory.Exists(bdrive & "\Vote6\" & Mid(Trim(hid), 1, 4) & "\" & Mid(Trim(hid), 5, 2) & "\") Then
        Else
            Directory.CreateDirectory(bdrive & "\Vote6\" & Mid(Trim(hid), 1, 4) & "\" & Mid(Trim(hid), 5, 2) & "\")
        End If

        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0 'プログレスバーの最小値をセット
        ProgressBar1.Maximum = 1000 'プログレスバーの最大値をセット
        ProgressBar1.Value = 0 'プログレスバーの初期値をセット

        bhidzuke = Mid(DateTimePicker2.Value, 3, 8)
        bhidzuke = bhidzuke & ".lzh"
        bhidzuke2 = Mid(Label3.Text, 1, 7)

        bhidzuke = Replace(bhidzuke, "/", "")
        bhidzuke2 = Replace(bhidzuke2, "/", "")

        ProgressBar1.Value = 3 'プログレスバーの値をセット

        ProgressBar1.Value = 15 'プログレスバーの値をセット
        Dim Bangmi As BangmiClass2
        Bangmi = Nothing

        Dim i As Short
        Dim Temp As String
        Dim Lcnt As Long, cnt As Integer
        Dim dd(43) As String
        Dim myLine As String
        Dim lNum As Integer
        Dim llItem As ListViewItem
        Dim datex As Integer
        Dim out As Integer
        Dim hantei As Integer
        Dim cnt2 As Integer
        Dim b(3) As Integer
        Dim RCNT As Integer

        ReDim Bangmi.sIchiRan(6)
        ReDim Bangmi.sTan(4)
        ReDim Bangmi.sFku1(4)
        ReDim Bangmi.sFku2(4)
        ReDim Bangmi.sNiTan(4)
        ReDim Bangmi.sNifku(4)
        ReDim Bangmi.sKakuren1(4)
        ReDim Bangmi.sKakuren2(4)
        ReDim Bangmi.sKakuren3(4)
        ReDim Bangmi.sSanTan(4)
        ReDim Bangmi.sSanfku(4)
        ReDim Bangmi.sFrain(5)

        '****************ファイルのｄｌ****************
        bhidzuke = Mid(DateTimePicker2.Value, 3, 8)
        bhidzuke = bhidzuke & ".lzh"
        bhidzuke2 = Mid(DateTimePicker2.Value, 1, 7)

        bhidzuke = Replace(bhidzuke, "/", "")
        bhidzuke2 = Replace(bhidzuke2, "/", "")

        ProgressBar1.Value = 20 'プログレスバーの値をセット

        'ファイルをダウンロード
        Dim strFileName As String
        strFileName = "http://www1.mbrace.or.jp/od2/K/" & bhidzuke2 & "/k" & bhidzuke

        Dim strSaveName As String
        strSaveName = bdrive & "\Vote6\data\" & "k" & bhidzuke
        Directory.CreateDirectory(bdrive & "\Vote6\data\")

        ProgressBar1.Value = 18 'プログレスバーの値をセット

        ' サーバーへのリクエストを作る
        Dim wRq As HttpWebRequest = WebRequest.Create(strFileName)
        Dim wRes As HttpWebResponse = wRq.GetResponse()

        ' サーバーからの応答データを受け取るストリームを作る
        Dim strmData As Stream = wRes.GetResponseStream()

        ' 受信したデータを書き込む、このクラスの作業ストリームを作る
        Dim strmWork As New FileStream(strSaveName, FileMode.Create, FileAccess.Write)

        Dim intByte As Integer

        Do
            ' -1 marks the end of the download; a read that fails jumps to ErrHandler.
            intByte = -1
            intByte = strmData.ReadByte
            If intByte = -1 Then Exit Do
            strmWork.WriteByte(Convert.ToByte(intByte))
        Loop

        ProgressBar1.Value = 23 'プログレスバーの値をセット

        strmWork.Close()
        strmData.Close()

        '解凍ここから
        Dim enz As String
        Dim bbuf As String = New String(" "c, 256)

        enz = "e -n -jc " & bdrive & "\Vote6\data\" & "k" & bhidzuke & " " & bdrive & "\Vote6\data\"

        Unlha(Me.Handle, enz, bbuf, 256)
        '解凍ここまで

        If File.Exists(bdrive & "\Vote6\data\" & "K" & Mid(bhidzuke, 1, 6) & ".TXT") Then

            Dim objReader As New StreamReader(bdrive & "\Vote6\data\" & "K" & Mid(bhidzuke, 1, 6) & ".TXT", System.Text.Encoding.Default)

            Dim myTimer As New System.DateTime

            myTimer = System.DateTime.Now
            Dim Mstr2 As Integer = myTimer.Hour
            Dim wrk As String
            Dim Mstr As String

            datex = 0
            Mstr = "" '施行日文字変数
            While objReader.Peek() >= 0

                ProgressBar1.Value = ProgressBar1.Value + 1 'プログレスバーの現在値を１つ増加
                If ProgressBar1.Value < ProgressBar1.Maximum = True Then
                Else
                    ProgressBar1.Maximum = ProgressBar1.Value + 40
                End If

                ' テキストを 1 行読み込む
                myLine = objReader.ReadLine()
                If b(3) = 10 And InStr(myLine, "KEND", CompareMethod.Text) > 0 Then
                    b(2) = 10
                End If
                If b(3) = 10 And InStr(myLine, "R", CompareMethod.Text) > 0 And InStr(myLine, "0m", CompareMethod.Text) > 0 Then
                    b(2) = 10
                End If

                If b(2) = 10 And Val(Label42.Text) > 0 Then

                    b(2) = 0
                    b(3) = 0
                    i = FreeFile()
                    Dim Fname3 As String = bdrive & "\Vote6\" & Mid(Trim(hid), 1, 4) & "\" & Mid(Trim(hid), 5, 2) & "\" & _
                                      Mid(Trim(hid), 7, 2) & "Bangmi3.txt"
                    FileOpen(i, Fname3, OpenMode.Random, , , Len(Bangmi))

                    out = Val(Label42.Text)
                    If File.Exists(Fname3) = True Then
                        lNum = FileLen(Fname3) / Len(New BangmiClass2)
                        If lNum >= out Then
                            FileGet(i, Bangmi, out)
                        End If
                    End If
                    With Bangmi
                        .sCode = Trim(Bcod.Text)
                        .sBaj = Trim(Kbas.Text)
                        .sTitol = Trim(Taitol.Text)
                        .sRace = Trim(Mid(Trim(Label42.Text), 3, 2)) & "R"
                        .sDate = Mid(DateTimePicker2.Value, 1, 10)
                        .sTenki = Trim(dd(0))
                        .sKase = Trim(dd(1))
                        .sNami = Trim(dd(2))
                        .sKimarite = Trim(dd(36))
                        .sIchiRan(0) = Trim(dd(3))
                        .sIchiRan(1) = Trim(dd(4))
                        .sIchiRan(2) = Trim(dd(5))
                        .sIchiRan(3) = Trim(dd(6))
                        .sIchiRan(4) = Trim(dd(7))
                        .sIchiRan(5) = Trim(dd(8))
                        .sTan(0) = Trim(dd(9))
                        .sTan(1) = Trim(dd(10))
                        .sFku1(0) = Trim(dd(11))
                        .sFku1(1) = Trim(dd(12))
                        .sFku1(2) = Trim(dd(13))
                        .sFku1(3) = Trim(dd(14))
                        .sNiTan(0) = Trim(dd(15))
                        .sNiTan(1) = Trim(dd(16))
                        .sNiTan(2) = Trim(dd(17))
                        .sNifku(0) = Trim(dd(18))
                        .sNifku(1) = Trim(dd(19))
                        .sNifku(2) = Trim(dd(20))
                        .sKakuren1(0) = Trim(dd(21))
                        .sKakuren1(1) = Trim(dd(22))
                        .sKakuren1(2) = Trim(dd(23))
                        .sKakuren2(0) = Trim(dd(24))
                        .sKakuren2(1) = Trim(dd(25))
                        .sKakuren2(2) = Trim(dd(26))
                        .sKakuren3(0) = Trim(dd(27))
                        .sKakuren3(1) = Trim(dd(28))
                        .sKakuren3(2) = Trim(dd(29))
                        .sSanTan(0) = Trim(dd(30))
                        .sSanTan(1) = Trim(dd(31))
                        .sSanTan(2) = Trim(dd(32))
                        .sSanfku(0) = Trim(dd(33))
                        .sSanfku(1) = Trim(dd(34))
                        .sSanfku(2) = Trim(dd(35))
                        .sFrain(0) = Trim(dd(37))
                        .sFrain(1) = Trim(dd(38))
                        .sFrain(2) = Trim(dd(39))
                        .sFrain(3) = Trim(dd(40))
                        .sFrain(4) = Trim(dd(41))
                        .sFrain(5) = Trim(dd(42))
                    End With
                    FilePut(i, Bangmi, out)
                    FileClose(i)
                    If ListView6.Items.Count > 0 Then
                        ListView6.Items.Clear()
                    End If
                    Label42.Text = ""
                    b(1) = b(0)
                End If

                If InStr(myLine, "KBGN", CompareMethod.Text) > 0 Then
                    Bcod.Text = Mid(myLine, 1, 2)
                End If
                If InStr(myLine, "［成績］", CompareMethod.Text) > 0 Then
                    cnt2 = InStr(myLine, "［成績］", CompareMethod.Text)
                    Kbas.Text = Trim(Bcod.Text) & " " & Mid(myLine, 1, cnt2 - 1)
                    Taitol.Text = Trim(Mid(myLine, 20, 25))
                End If
                '↓天候・風・波を得る
                If InStr(myLine, "00m", CompareMethod.Text) > 0 And InStr(myLine, "風", CompareMethod.Text) > 0 Then
                    sTime.Text = "00m"
                    Rcnt = InStr(myLine, "00m", CompareMethod.Text)
                    dd(0) = Trim(Mid(myLine, Rcnt + 5, 3))
                    dd(1) = Trim(Mid(myLine, Rcnt + 12, 6))
                    Rcnt = InStr(myLine, "cm", CompareMethod.Text)
                    dd(2) = Trim(Mid(myLine, Rcnt - 3, 6))

                    Lcnt = 0
                    Array.Clear(dd, 3, 6)

                    If InStr(myLine, "１Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "01"
                        b(0) = 1
                        b(2) = 0
                    End If
                    If InStr(myLine, "２Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "02"
                        b(0) = 2
                        b(2) = 0
                    End If
                    If InStr(myLine, "３Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "03"
                        b(0) = 3
                        b(2) = 0
                    End If
                    If InStr(myLine, "４Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "04"
                        b(0) = 4
                        b(2) = 0
                    End If
                    If InStr(myLine, "５Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "05"
                        b(0) = 5
                        b(2) = 0
                    End If
                    If InStr(myLine, "６Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "06"
                        b(0) = 6
                        b(2) = 0
                    End If
                    If InStr(myLine, "７Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "07"
                        b(0) = 7
                        b(2) = 0
                    End If
                    If InStr(myLine, "８Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "08"
                        b(0) = 8
                        b(2) = 0
                    End If
                    If InStr(myLine, "９Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "09"
                        b(0) = 9
                        b(2) = 0
                    End If
                    If InStr(myLine, "１０Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "10"
                        b(0) = 10
                        b(2) = 0
                    End If
                    If InStr(myLine, "１１Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "11"
                        b(0) = 11
                        b(2) = 0
                    End If
                    If InStr(myLine, "１２Ｒ", CompareMethod.Text) > 0 Then
                        Label42.Text = Trim(Bcod.Text) & "12"
                        b(0) = 12
                        b(2) = 0
                    End If
                End If

                If InStr(myLine, "ﾚｰｽﾀｲﾑ", CompareMethod.Text) > 0 Then
                    Rcnt = InStr(myLine, "ﾚｰｽﾀｲﾑ", CompareMethod.Text)
                    dd(36) = Trim(Mid(myLine, Rcnt + 7, 6))
                End If

                If InStr(sTime.Text, "00m", CompareMethod.Text) > 0 Then
                    Lcnt = Lcnt + 1
                    datex = 10
                End If

                If Lcnt = 11 Then
                    Lcnt = 11
                End If

                If datex = 10 And Lcnt = 4 And Val(Microsoft.VisualBasic.Left(Trim(myLine), 3)) = 1 Then
                    dd(3) = Trim(myLine)
                    b(1) = b(0)
                    dd(37) = 0
                    cnt = 37
                End If
                If datex = 10 And Lcnt = 5 And Val(Microsoft.VisualBasic.Left(Trim(myLine), 3)) = 2 Then
                    dd(4) = Trim(myLine)
                    dd(38) = 0
                End If
                If datex = 10 And Lcnt = 6 And Val(Microsoft.VisualBasic.Left(Trim(myLine), 3)) = 3 Then
                    dd(5) = Trim(myLine)
                    dd(39) = 0
                End If
                If datex = 10 And Lcnt = 7 And Val(Microsoft.VisualBasic.Left(Trim(myLine), 3)) = 4 Then
                    dd(6) = Trim(myLine)
                    dd(40) = 0
                End If
                If datex = 10 And Lcnt = 8 And Val(Microsoft.VisualBasic.Left(Trim(myLine), 3)) = 5 Then
                    dd(7) = Trim(myLine)
                    dd(41) = 0
                End If
                If datex = 10 And Lcnt = 9 And Val(Microsoft.VisualBasic.Left(Trim(myLine), 3)) = 6 Then
                    dd(8) = Trim(myLine)
                    dd(42) = 0
                End If
                If datex = 10 And Lcnt = 4 And Trim(Microsoft.VisualBasic.Left((Trim(myLine)), 1)) = "F" Then
                    If Val(Mid((Trim(myLine)), 8, 1)) = 1 Then
                        dd(cnt) = 1
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 2 Then
                        dd(cnt) = 2
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 3 Then
                        dd(cnt) = 3
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 4 Then
                        dd(cnt) = 4
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 5 Then
                        dd(cnt) = 5
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 6 Then
                        dd(cnt) = 6
                        cnt = cnt + 1
                    End If
                End If
                If datex = 10 And Lcnt = 5 And Trim(Microsoft.VisualBasic.Left((Trim(myLine)), 1)) = "F" Then
                    If Val(Mid((Trim(myLine)), 8, 1)) = 1 Then
                        dd(cnt) = 1
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 2 Then
                        dd(cnt) = 2
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 3 Then
                        dd(cnt) = 3
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 4 Then
                        dd(cnt) = 4
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 5 Then
                        dd(cnt) = 5
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 6 Then
                        dd(cnt) = 6
                        cnt = cnt + 1
                    End If
                End If
                If datex = 10 And Lcnt = 6 And Trim(Microsoft.VisualBasic.Left((Trim(myLine)), 1)) = "F" Then
                    If Val(Mid((Trim(myLine)), 8, 1)) = 1 Then
                        dd(cnt) = 1
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 2 Then
                        dd(cnt) = 2
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 3 Then
                        dd(cnt) = 3
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 4 Then
                        dd(cnt) = 4
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 5 Then
                        dd(cnt) = 5
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 6 Then
                        dd(cnt) = 6
                        cnt = cnt + 1
                    End If
                End If
                If datex = 10 And Lcnt = 7 And Trim(Microsoft.VisualBasic.Left((Trim(myLine)), 1)) = "F" Then
                    If Val(Mid((Trim(myLine)), 8, 1)) = 1 Then
                        dd(cnt) = 1
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 2 Then
                        dd(cnt) = 2
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 3 Then
                        dd(cnt) = 3
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 4 Then
                        dd(cnt) = 4
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 5 Then
                        dd(cnt) = 5
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 6 Then
                        dd(cnt) = 6
                        cnt = cnt + 1
                    End If
                End If
                If datex = 10 And Lcnt = 8 And Trim(Microsoft.VisualBasic.Left((Trim(myLine)), 1)) = "F" Then
                    If Val(Mid((Trim(myLine)), 8, 1)) = 1 Then
                        dd(cnt) = 1
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 2 Then
                        dd(cnt) = 2
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 3 Then
                        dd(cnt) = 3
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 4 Then
                        dd(cnt) = 4
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 5 Then
                        dd(cnt) = 5
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 6 Then
                        dd(cnt) = 6
                        cnt = cnt + 1
                    End If
                End If
                If datex = 10 And Lcnt = 9 And Trim(Microsoft.VisualBasic.Left((Trim(myLine)), 1)) = "F" Then
                    If Val(Mid((Trim(myLine)), 8, 1)) = 1 Then
                        dd(cnt) = 1
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 2 Then
                        dd(cnt) = 2
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 3 Then
                        dd(cnt) = 3
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 4 Then
                        dd(cnt) = 4
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 5 Then
                        dd(cnt) = 5
                        cnt = cnt + 1
                    End If
                    If Val(Mid((Trim(myLine)), 8, 1)) = 6 Then
                        dd(cnt) = 6
                        cnt = cnt + 1
                    End If
                End If
                If datex = 10 And InStr(myLine, "単勝", CompareMethod.Text) > 0 Then
                    RCNT = InStr(myLine, "単勝", CompareMethod.Text)
                    dd(9) = Trim(Mid(myLine, RCNT + 7, 1))
                    dd(10) = Trim(Mid(myLine, RCNT + 12, 10))
                End If
                If datex = 10 And InStr(myLine, "複勝", CompareMethod.Text) > 0 Then
                    RCNT = InStr(myLine, "複勝", CompareMethod.Text)
                    dd(11) = Trim(Mid(myLine, RCNT + 7, 1))
                    dd(12) = Trim(Mid(myLine, RCNT + 12, 10))
                    dd(13) = Trim(Mid(myLine, RCNT + 23, 1))
                    dd(14) = Trim(Mid(myLine, RCNT + 33, 10))
                    If Val(dd(13)) = 0 Then
                        dd(13) = ""
                        dd(14) = ""
                    End If
                End If
                If datex = 10 And InStr(myLine, "２連単", CompareMethod.Text) > 0 Then
                    RCNT = InStr(myLine, "２連単", CompareMethod.Text)
                    dd(15) = Trim(Mid(myLine, RCNT + 6, 3))
                    dd(16) = Trim(Mid(myLine, RCNT + 10, 10))
                    dd(17) = Trim(Mid(myLine, RCNT + 25, 10))
                    b(3) = 10
                End If
                If datex = 10 And InStr(myLine, "２連複", CompareMethod.Text) > 0 Then
                    RCNT = InStr(myLine, "２連複", CompareMethod.Text)
                    dd(18) = Trim(Mid(myLine, RCNT + 6, 3))
                    dd(19) = Trim(Mid(myLine, RCNT + 10, 10))
                    dd(20) = Trim(Mid(myLine, RCNT + 25, 10))
                    b(3) = 10
                End If
                If datex = 10 And InStr(myLine, "拡連複", CompareMethod.Text) > 0 Then
                    RCNT = InStr(myLine, "拡連複", CompareMethod.Text)
                    dd(21) = Trim(Mid(myLine, RCNT + 6, 3))
                    dd(22) = Trim(Mid(myLine, RCNT + 10, 10))
                    dd(23) = Trim(Mid(myLine, RCNT + 25, 10))
                    cnt2 = 1
                End If
                If datex = 10 And cnt2 = 2 Then
                    RCNT = 12
                    dd(24) = Trim(Mid(myLine, RCNT + 6, 3))
                    dd(25) = Trim(Mid(myLine, RCNT + 10, 10))
                    dd(26) = Trim(Mid(myLine, RCNT + 25, 10))
                End If
                If datex = 10 And cnt2 = 3 Then
                    RCNT = 12
                    dd(27) = Trim(Mid(myLine, RCNT + 6, 3))
                    dd(28) = Trim(Mid(myLine, RCNT + 10, 10))
                    dd(29) = Trim(Mid(myLine, RCNT + 25, 10))
                    cnt2 = 0
                End If
                If cnt2 >= 1 Then
                    cnt2 = cnt2 + 1
                End If
                If datex = 10 And InStr(myLine, "３連単", CompareMethod.Text) > 0 Then
                    RCNT = InStr(myLine, "３連単", CompareMethod.Text)
                    dd(30) = Trim(Mid(myLine, RCNT + 6, 5))
                    dd(31) = Trim(Mid(myLine, RCNT + 12, 10))
                    dd(32) = Trim(Mid(myLine, RCNT + 27, 10))
                    b(3) = 10
                End If
                If datex = 10 And InStr(myLine, "３連複", CompareMethod.Text) > 0 Then
                    RCNT = InStr(myLine, "３連複", CompareMethod.Text)
                    dd(33) = Trim(Mid(myLine, RCNT + 6, 5))
                    dd(34) = Trim(Mid(myLine, RCNT + 12, 10))
                    dd(35) = Trim(Mid(myLine, RCNT + 27, 10))
                    b(3) = 10
                End If
                llItem = New ListViewItem(dd)
                ListView4.Items.Add(llItem)

                If InStr(myLine, "KEND", CompareMethod.Text) > 0 Then
                    Bcod.Text = ""
                    Taitol.Text = ""
                    Kbas.Text = ""
                    sTime.Text = ""
                    SbTitol.Text = "" '再初期化
                End If

            End While

            objReader.Close()

            For Each FILE_NAME As String In Directory.GetFiles(bdrive & "\Vote6\data\")
                File.Delete(FILE_NAME)
            Next

            ProgressBar1.Visible = False

            MainTop.Label18.Text = Val(MainTop.Label18.Text) + 1
            Label4.Visible = True

        End If
        Exit Sub
ErrHandler:
        ProgressBar1.Visible = False
        MsgBox(Err.Description)
    End Sub

End Class
