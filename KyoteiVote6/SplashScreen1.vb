Imports System.Text
Imports System.Runtime.InteropServices ' DllImport を宣言する為 
Imports System.Net
Imports System.IO

''' <summary>
''' Shows application details on load, then runs a licence check and reports the result through
''' MainTop.KigenLabel. It reads a stored ID from the application settings, or creates one and keeps
''' it only once IDcek2 finds it absent from a downloaded user list. IDcek1 and IDcek3 then look for
''' the ID in a primary and a backup copy of that list. The form's labels carry the state between
''' these methods: Label2 holds the ID, Label3 holds "OK" on a match, Label4 marks a reachable list
''' and Label7 holds the expiry text. The status is compared only after the lookup has run.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Const FORMAT_MESSAGE_FROM_SYSTEM As Integer = &H1000  'API用定数 

    Dim JJ As Integer

    'キャッシュした古いページを消すため 
    Private Declare Function DeleteUrlCacheEntry Lib "wininet" _
    Alias "DeleteUrlCacheEntryA" (ByVal lpszUrlName As String) As Long

    'キャッシュした古いページを消すため
    Private Sub DeleteCache(ByVal DelCacheUrl As String)

        On Error Resume Next

        Dim lResult As Long
        '一度アクセスしたページをキャッシュしているので、次にアクセスしても
        'ページを更新できないため、キャッシュ削除
        lResult = DeleteUrlCacheEntry(DelCacheUrl)
        If lResult = 0 Then

        Else
        End If

    End Sub

    Private Declare Function FormatMessage Lib "kernel32" _
           Alias "FormatMessageA" _
           (ByVal dwFlags As Long, _
           ByVal lpSource As Long, _
           ByVal dwMessageId As Long, _
           ByVal dwLanguageId As Long, _
           ByVal lpBuffer As String, _
           ByVal nSize As Long, _
           ByVal Arguments As Long) _
           As Long

    Private Sub SplashScreen1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Keeps the splash window above other windows while the network calls run.
        Me.TopMost = True

        ' Exceptions thrown inside IDcek1, IDcek2 or IDcek3 have no handler of their own, so they
        ' come back here, and execution resumes at the next statement of this method.
        On Error Resume Next

        '製品名をアプリケーション タイトルに設定する
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            'プロジェクト名からアプリケーション タイトルを取得する
            ApplicationTitle.Text = _
                System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        'バージョン情報を表示する
        Label10.Text = "バージョン　" & String.Format(My.Application.Info.Version.ToString())

        ''著作権情報取得
        Label9.Text = "著作権  t.sample"

        'NET Framework、バージョンを表示する
        Label8.Text = "NET Frameworkのバージョン   " & System.Runtime.InteropServices.RuntimeEnvironment.GetSystemVersion


        'ID取得して表示
        Label2.Text = GetSetting("MicroSoftB", "Settings", "SirealKyoteiVote6", "1234")
        ' The default "1234" comes back only when no ID has been saved yet, so this branch creates
        ' a new ID.
        If Mid(Label2.Text, 1, 4) = 1234 Then
            '値取得チェック

            'ここまで コンピュータのシリアル
BAN11:
            Randomize()
            ' The ID is built from three random integers, each from 0 to 9999999, joined as text.
            ' For example, 1234567, 89 and 4500000 give "1234567894500000".
            Label2.Text = Int(Rnd() * 10000000)
            Label11.Text = Int(Rnd() * 10000000)
            Label2.Text = Trim(Label2.Text) & Trim(Label11.Text) & Int(Rnd() * 10000000)

            ' IDcek2 sets Label3 to "OK" only if the list page was reachable and does not contain
            ' the candidate ID. Otherwise a new candidate is drawn.
            IDcek2()
            '新規ID番号発行Label2.text
            '重複IDがないか、チェック中

            If Label3.Text <> "OK" Then
                GoTo BAN11
            End If

            If Label3.Text = "OK" Then
                ' The ID is saved only after IDcek2 accepts it, so the next start reads it back
                ' instead of creating one.
                SaveSetting("MicroSoftB", "Settings", "SirealKyoteiVote6", Label2.Text)
            End If

        End If

        Dim SPX As String
        ' On first run the marker "14日" is returned, and the trial end is set to today plus 14
        ' days. For example, a first run on the 1st of a month stores the 15th.
        SPX = GetSetting("MicroSoftB", "Settings", "KyoteiVote6data", "14日")
        If SPX = "14日" Then

            SPX = Format(Date.Now, "yyyy/MM/dd")
            SPX = DateAdd("d", 14, SPX)
            SaveSetting("MicroSoftB", "Settings", "KyoteiVote6data", SPX)
        End If
        Label1.Text = "試用期限   " & SPX

        'ネット接続して、IDの番号がインターネット登録されているか、調べる
        IDcek1()
        If JJ = 0 Then
            IDcek3()
        End If

        ' The prefix is added only after the lookups, because IDcek1 and IDcek3 search the page
        ' for the bare ID in Label2.
        Label2.Text = "登録キー  ⇒ " & Trim(Label2.Text)

        'ここで、インターネット登録された利用期限を参照して比較する
        Dim AAA, BBB As String
        Dim xx As Date
        If Trim(Label3.Text) = "OK" Then
            '利用期間をLabel7の文字より、抽出
            xx = Date.Parse(Label7.Text)
            BBB = xx.ToString("yyyyMMdd")
            AAA = Format(Date.Now, "yyyyMMdd")
            ' Both values are fixed-width yyyyMMdd strings, so comparing them as text gives the
            ' same order as comparing the dates.
            If AAA <= BBB Then
                Label1.Text = "ユーザー登録済み"
                MainTop.KIgenDate.Text = Trim(Label7.Text)
                MainTop.KigenLabel.Text = 20
            ElseIf AAA > BBB Then
                MainTop.KigenLabel.Text = 10
            End If
        Else
            xx = Date.Parse(SPX)
            BBB = xx.ToString("yyyyMMdd")
            AAA = Format(Date.Now, "yyyyMMdd")
            ' A registered user is still valid on the expiry day itself (<=). A trial user is
            ' marked 10 from the end day onward (>=).
            If AAA >= BBB Then
                MainTop.KigenLabel.Text = 10
            End If
        End If

        'キャッシュした古いページを消す
        DeleteCache("https://ib.mbrace.or.jp/")

        'ネットの接続をチェックします。ネットの接続が無かったら警告
        If Trim(Label4.Text) <> "ネット接続済み" Then
            ' Label4 is set only when a downloaded page contains "siteowner". A failed or
            ' unexpected download leaves it unset, and the status is set to 40.
            MessageBox.Show("ネットが接続されていません。接続してから起動してください。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            MainTop.KigenLabel.Text = 40
        End If

    End Sub
    'ネット接続して、IDの番号がインターネット登録されているか、調べる
    Private Sub IDcek1()
        ' Downloads the whole primary list page, decoded as EUC-JP, before it is searched.
        Dim Req As System.Net.HttpWebRequest = _
                 CType(WebRequest.Create("http://primary.example/Veto6User.html"), HttpWebRequest)
        'Res取得
        Dim Res As System.Net.HttpWebResponse = _
            CType(Req.GetResponse(), System.Net.HttpWebResponse)
        '読み取りに使用するEncodingを指定
        'StreamReaderを作成
        Dim SW As System.Text.Encoding = _
                System.Text.Encoding.GetEncoding("euc-jp")

        '受信したデータを読み取るStreamを取得
        Dim ST As System.IO.Stream = Res.GetResponseStream()
        Dim SR As System.IO.StreamReader
        SR = New System.IO.StreamReader(ST, SW)

        '受信したデータをすべて読み取る
        Dim HT As String = SR.ReadToEnd()

        '閉じる
        SR.Close()

        ' Cleared first so that "OK" can come only from this page's contents.
        Label3.Text = ""
        Dim CHK3 As String
        Dim aa, bb, jj, ww As Long

        'ネット登録されているID情報を調べています。
        If InStr(HT, "siteowner") > 0 Then
            'ネット接続されている
            Label4.Text = "ネット接続済み"
            JJ = 10

            'IDキーの番号が存在するか調べる
            If InStr(HT, Label2.Text) > 0 Then
                'IDキーの番号が見つかりました
                Label3.Text = "OK"
                ' The entry is searched as "Vote" followed by the stored ID, not by the text in
                ' Label2.
                CHK3 = "Vote" & Trim(GetSetting("MicroSoftB", "Settings", "SirealKyoteiVote6", "1234"))
                'これがインターネット登録されていたID番号

                '文字の長さを求める
                aa = Len(CHK3)
                If aa > 0 Then
                    '20030512144424444444444444444001
                    bb = aa + 13    '20030512144424 +  "/"  = 13
                    jj = InStr(HT, CHK3)
                    CHK3 = Mid(HT, jj, bb)
                    ww = InStr(CHK3, "/")
                    If ww > 0 Then
                        ' The six characters after the first "/" in the slice are shown as pairs.
                        ' For example, "aabbcc" becomes "aa/bb/cc".
                        Label6.Text = "利用期限　⇒" & Mid(CHK3, ww + 1, 2) & "/" & Mid(CHK3, ww + 3, 2) & "/" & Mid(CHK3, ww + 5, 2)
                        Label7.Text = Mid(CHK3, ww + 1, 2) & "/" & Mid(CHK3, ww + 3, 2) & "/" & Mid(CHK3, ww + 5, 2)
                        Label5.Text = "ID 　⇒" & Microsoft.VisualBasic.Right(CHK3, 6)
                        ' The last six characters of the slice are saved as the user ID.
                        SaveSetting("MicroSoftB", "Settings", "UserID6", CStr(Microsoft.VisualBasic.Right(CHK3, 6)))
                        Label3.Text = "OK"
                    End If
                End If

            End If

        Else
            ' If the primary page lacks the "siteowner" marker, the same lookup is repeated
            ' against the backup page.
            IDcek3()
        End If
    End Sub

    Private Sub IDcek3()
        ' This performs the same lookup as IDcek1 against the backup copy of the list, without
        ' falling back any further.
        Dim Req As System.Net.HttpWebRequest = _
                 CType(WebRequest.Create("http://backup.example/Veto6User.html"), HttpWebRequest)
        'Res取得
        Dim Res As System.Net.HttpWebResponse = _
            CType(Req.GetResponse(), System.Net.HttpWebResponse)
        '読み取りに使用するEncodingを指定
        'StreamReaderを作成
        Dim SW As System.Text.Encoding = _
                System.Text.Encoding.GetEncoding("euc-jp")

        '受信したデータを読み取るStreamを取得
        Dim ST As System.IO.Stream = Res.GetResponseStream()
        Dim SR As System.IO.StreamReader
        SR = New System.IO.StreamReader(ST, SW)

        '受信したデータをすべて読み取る
        Dim HT As String = SR.ReadToEnd()

        '閉じる
        SR.Close()

        Label3.Text = ""
        Dim CHK3 As String
        Dim aa, bb, jj, ww As Long

        'ネット登録されているID情報を調べています。
        If InStr(HT, "siteowner") > 0 Then
            'ネット接続されている
            Label4.Text = "ネット接続済み"

            'IDキーの番号が存在するか調べる
            If InStr(HT, Label2.Text) > 0 Then
                'IDキーの番号が見つかりました
                Label3.Text = "OK"
                CHK3 = "Vote" & Trim(GetSetting("MicroSoftB", "Settings", "SirealKyoteiVote6", "1234"))
                'これがインターネット登録されていたID番号

                '文字の長さを求める
                aa = Len(CHK3)
                If aa > 0 Then
                    '20030512144424444444444444444001
                    bb = aa + 13    '20030512144424 +  "/"  = 13
                    jj = InStr(HT, CHK3)
                    CHK3 = Mid(HT, jj, bb)
                    ww = InStr(CHK3, "/")
                    If ww > 0 Then
                        Label6.Text = "利用期限　⇒" & Mid(CHK3, ww + 1, 2) & "/" & Mid(CHK3, ww + 3, 2) & "/" & Mid(CHK3, ww + 5, 2)
                        Label7.Text = Mid(CHK3, ww + 1, 2) & "/" & Mid(CHK3, ww + 3, 2) & "/" & Mid(CHK3, ww + 5, 2)
                        Label5.Text = "ID 　⇒" & Microsoft.VisualBasic.Right(CHK3, 6)
                        SaveSetting("MicroSoftB", "Settings", "UserID6", CStr(Microsoft.VisualBasic.Right(CHK3, 6)))
                        Label3.Text = "OK"
                    End If
                End If

            End If

        End If

    End Sub
    'ネット接続して、新規IDの番号がインターネット登録されていないか、調べる
    Private Sub IDcek2()
        ' This reads the primary list only. The new ID is accepted when the ID text does not occur
        ' anywhere in the page.
        Dim Req As System.Net.HttpWebRequest = _
                 CType(WebRequest.Create("http://primary.example/Veto6User.html"), HttpWebRequest)
        'Res取得
        Dim Res As System.Net.HttpWebResponse = _
            CType(Req.GetResponse(), System.Net.HttpWebResponse)
        '読み取りに使用するEncodingを指定
        'StreamReaderを作成
        Dim SW As System.Text.Encoding = _
                System.Text.Encoding.GetEncoding("euc-jp")

        '受信したデータを読み取るStreamを取得
        Dim ST As System.IO.Stream = Res.GetResponseStream()
        Dim SR As System.IO.StreamReader
        SR = New System.IO.StreamReader(ST, SW)

        '受信したデータをすべて読み取る
        Dim HT As String = SR.ReadToEnd()

        '閉じる
        SR.Close()

        'ネット登録されているID情報を調べています。
        If InStr(HT, "siteowner") > 0 Then
            'ネット接続されている
            Label4.Text = "ネット接続済み"

            'IDキーの番号が重複していないか調べる
            If InStr(HT, Label2.Text) = 0 Then
                'IDキーの番号は未登録です
                Label3.Text = "OK"
            End If

        End If

    End Sub


End Class
