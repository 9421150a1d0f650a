' On load, the form is centered over the main window, its three list views get their columns, and
' its two date pickers are set to a target day and the day before, rolling forward to the next day
' from 21:00. FanT then downloads a page, trims it past a marker and repeatedly cuts out text
' running from "fan" to "lzh", adding each piece to ComboBox1 and preselecting one. The page text
' sits in txtResult, which FanT shortens after each match, and TextBox1 holds the current chunk
' being examined.
Imports System.Data.OleDb
Imports ICSharpCode.SharpZipLib.Zip
Imports System.IO
Imports System.Data.SqlClient

Partial Public Class Bangumi
    Inherits System.Windows.Forms.Form

    Private Sub Bangmi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any runtime error in this handler skips to the next statement, so a failed step leaves
        ' the rest of the setup still running.
        On Error Resume Next

        'メイン画面の中央に表示
        Dim winX As Integer
        Dim winY As Integer
        ' The form's offset is half the size difference between the two windows: with MainTop at
        ' Left 100 and Width 800 and this form 400 wide, winX is 100 + 200 = 300.
        winX = (My.Forms.MainTop.Left + (My.Forms.MainTop.Width - Me.Width) / 2)
        winY = (My.Forms.MainTop.Top + (My.Forms.MainTop.Height - Me.Height) / 2)
        Me.Left = winX
        Me.Top = winY

        '一旦表示

        Me.Show()
        Me.TopMost = True


        '一覧リストビュー設定
        Me.ListView1.View = View.Details
        Me.ListView1.GridLines = True
        ' The "No" column and the last blank column have width 0, so they hold data without taking
        ' visible space.
        Me.ListView1.Columns.Add(New ColHeader("No", 0, HorizontalAlignment.Left, True))
        Me.ListView1.Columns.Add(New ColHeader("コード", 60, HorizontalAlignment.Left, True))
        Me.ListView1.Columns.Add(New ColHeader("開催場", 100, HorizontalAlignment.Left, True))
        Me.ListView1.Columns.Add(New ColHeader("タイトル", 250, HorizontalAlignment.Left, True))
        Me.ListView1.Columns.Add(New ColHeader("レース", 80, HorizontalAlignment.Center, True))
        Me.ListView1.Columns.Add(New ColHeader("投票時間", 80, HorizontalAlignment.Center, True))
        Me.ListView1.Columns.Add(New ColHeader("開催日", 80, HorizontalAlignment.Center, True))
        Me.ListView1.Columns.Add(New ColHeader(" ", 0, HorizontalAlignment.Center, True))

        Me.ListView6.View = View.Details
        Me.ListView6.GridLines = True
        Me.ListView6.Columns.Add("印", 20, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("PW", 47, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("登番", 40, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("選手名", 68, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("年齢", 26, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("体重", 26, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("級別", 26, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("出身", 40, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("勝率", 40, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("複勝", 40, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("勝率", 40, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("複勝", 40, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("MNo", 32, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("複勝", 40, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("BNo", 32, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("複勝", 40, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("成績1", 26, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("成績2", 26, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("成績3", 26, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("成績4", 26, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("成績5", 26, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("成績6", 26, HorizontalAlignment.Center)
        Me.ListView6.Columns.Add("得点", 37, HorizontalAlignment.Right)
        Me.ListView6.Columns.Add("平均", 40, HorizontalAlignment.Right)
        Me.ListView6.Columns.Add("早見", 28, HorizontalAlignment.Left)

        Me.ListView4.View = View.Details
        Me.ListView4.GridLines = True
        Me.ListView4.Columns.Add("艇番", 50, HorizontalAlignment.Center)
        Me.ListView4.Columns.Add("払戻", 58, HorizontalAlignment.Right)
        Me.ListView4.Columns.Add("人気", 55, HorizontalAlignment.Center)
        Me.ListView4.Columns.Add("返還", 50, HorizontalAlignment.Center)


        DateTimePicker1.Value = DateTime.Now
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker1.CustomFormat = "yyyy/MM/dd"


        DateTimePicker2.Value = DateTime.Now
        DateTimePicker2.Format = DateTimePickerFormat.Custom
        DateTimePicker2.CustomFormat = "yyyy/MM/dd"

        '１）当日予定を表示する場合
        Dim dt1 As DateTime = DateTime.Now
        Dim hh As Integer = dt1.Hour
        Label2.Text = Format(dt1, "yyyy/MM/dd")
        ' From 21:00 onward Label2 gets tomorrow and Label3 today; before that, Label2 gets today
        ' and Label3 yesterday.
        If hh >= 21 Then
            Label2.Text = Format(dt1.AddDays(1), "yyyy/MM/dd") '　明日の日付を求める
            Label3.Text = Format(dt1.AddDays(0), "yyyy/MM/dd")
        Else
            Label2.Text = Format(dt1.AddDays(0), "yyyy/MM/dd")
            Label3.Text = Format(dt1.AddDays(-1), "yyyy/MM/dd")

        End If

        ' The label strings in yyyy/MM/dd form are converted to dates here, replacing the
        ' DateTime.Now values set above.
        DateTimePicker1.Value = Trim(Label2.Text)
        DateTimePicker2.Value = Trim(Label3.Text)

        Label1.Visible = True
        Me.Show()

        'ダウンロードの準備
        FanT()

    End Sub

    Private Sub FanT()

        ' If the request or any parsing step throws, execution moves on, so later steps work on
        ' whatever text is already present.
        On Error Resume Next
        Dim myWebRequest As System.Net.HttpWebRequest
        Dim myWebResponse As System.Net.HttpWebResponse
        Dim myEncoding As System.Text.Encoding
        Dim myStream As System.IO.Stream
        Dim mySR As System.IO.StreamReader
        Dim strData As String
        Dim pp As Integer
        Dim pp2 As Integer
        Dim L2 As Long
        Dim fanp As String


        'ダウンロードの準備
        myWebRequest = DirectCast(System.Net.WebRequest.Create("http://www.boatrace.jp/owpc/pc/extra/data/download.html"), System.Net.HttpWebRequest)
        myWebResponse = DirectCast(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
        myEncoding = System.Text.Encoding.GetEncoding("utf-8")
        myStream = myWebResponse.GetResponseStream()
        mySR = New System.IO.StreamReader(myStream, myEncoding)
        strData = mySR.ReadToEnd()
        ' txtResult serves as the working buffer: every later search runs against it and it is
        ' shortened as matches are consumed.
        txtResult.Text = strData
        mySR.Close()

        '_2 　当日ファンタンジャがあるかを探す
        If Val(InStr(txtResult.Text, "ダウンロードされるデータのレイアウト")) = 0 Then
            Exit Sub
        End If
        '_3 ファンタンジャ検索開始位置を探す
        L2 = Len(txtResult.Text)
        pp = Val(InStr(txtResult.Text, "data_list h-mt15"))
        If pp > 0 Then
            ' The marker is 16 characters long, so pp + 16 starts the text just past it, and
            ' length L2 keeps everything after that.
            txtResult.Text = Mid(txtResult.Text, pp + 16, L2)

        Else
            Exit Sub
        End If

        '_5 ファンタンジャのＵ－ＤＩＲをまず解析する
        fanp = ""
        ' At most ten file names are collected; once "fan" or "lzh" is no longer found, the
        ' remaining passes change nothing.
        For Hikaku2 As Integer = 1 To 10
            L2 = Len(txtResult.Text)
            pp = Val(InStr(txtResult.Text, "fan"))
            pp2 = Val(InStr(txtResult.Text, "lzh"))
            Dim jp As Integer = Val(InStr(txtResult.Text, "年"))

            If pp > 0 And pp2 > 0 Then
                TextBox1.Text = Strings.Left(txtResult.Text, pp2 + 6)
                ' A chunk containing "!--" is skipped, yet the text is still advanced past its
                ' "lzh" below.
                If Val(InStr(TextBox1.Text, "!--")) > 0 Then
                Else

                    ' aa spans from the "f" of "fan" through the final "h" of "lzh": with pp = 10
                    ' and pp2 = 20, aa = 13 and characters 10 to 22 are taken.
                    Dim aa As Integer = pp2 - pp + 3
                    ComboBox1.Items.Add(Mid(TextBox1.Text, pp, aa))
                    ' Only the first accepted chunk whose text contains "年" sets fanp; later
                    ' chunks only add to the list.
                    If Trim(fanp) = "" And jp > 0 Then
                        ' The two characters before "年" become a number, so "24年" gives 24 and
                        ' fanp becomes "2404".
                        jp = Val(Mid(TextBox1.Text, jp - 2, 2))
                        fanp = CStr(jp) & "04"
                        ' If that digit string appears in the chunk, the name is built as
                        ' "fan2404.lzh"; otherwise the span just cut out is used.
                        If Val(InStr(TextBox1.Text, fanp)) > 0 Then
                            fanp = "fan" & fanp & ".lzh"
                        Else
                            fanp = Mid(TextBox1.Text, pp, aa)
                        End If
                    End If

                End If
                ' Starting at pp2 + 3 drops everything through this "lzh", so the next pass finds
                ' the following name.
                txtResult.Text = Mid(txtResult.Text, pp2 + 3, L2)
            End If

        Next
        ' The chosen name is preselected, or the text is left blank when nothing qualified.
        ComboBox1.Text = Trim(fanp)

    End Sub

End Class
