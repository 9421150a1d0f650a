' Opens the registration web page in the embedded browser, blocks until it has loaded, then fills
' it in for this program. After selecting the KyoteiVote6 radio button it fills three input fields
' in turn through the mshtml DOM, reusing one field variable: the stored serial, a fixed
' placeholder text and the application version. Each field is set only when an element with that
' id exists.
Imports System.Net.WebClient
Imports mshtml
Imports System.Runtime.InteropServices

Public Class UserForm
    ''' <summary>
    ''' Holds each input element in turn; it is set to Nothing before every lookup.
    ''' </summary>
    Private WithEvents MyINETID As HTMLInputElement
    Private Sub UserForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '*** 画面 ADD 20100317 ***'
        Me.Left = MainTop.Left + ((MainTop.Width - Me.Width) / 2)
        Me.Top = MainTop.Top + ((MainTop.Height - Me.Height) / 2)
        '*** 画面 ADD 20100317 ***'

        'WebBrowserを初期化
        WebBrowser1.Refresh(WebBrowserRefreshOption.Completely)
        'スクリプトエラーの非表示化
        WebBrowser1.ScriptErrorsSuppressed = True
        'URLナビゲートする
        WebBrowser1.Navigate("http://registration.example/postmail.html")
        '完了するまでリトライ
        Do While WebBrowser1.IsBusy OrElse WebBrowser1.ReadyState <> WebBrowserReadyState.Complete
            ' DoEvents lets the browser keep processing while Load waits, polling every 100 ms
            ' until it is idle and complete.
            Application.DoEvents()
            System.Threading.Thread.Sleep(100)
        Loop

        ' Only the first radio button named SoftName with value KyoteiVote6 is clicked.
        For Each el As Object In WebBrowser1.Document.All.GetElementsByName("SoftName")
            If el.GetAttribute("Type") = "radio" Then
                If el.GetAttribute("value") = "KyoteiVote6" Then
                    WebBrowser1.Focus()
                    el.InvokeMember("Click")
                    Exit For
                End If
            End If
        Next

        Dim _doc As mshtml.HTMLDocument = WebBrowser1.Document.DomDocument
        Dim htmlDoc As System.Windows.Forms.HtmlDocument = WebBrowser1.Document

        WebBrowser1.Focus()

        '入力したい場所を想定して、適当なエレメント用変数を用意
        MyINETID = Nothing

        'IDの入力場所を確定
        MyINETID = CType(_doc.getElementById("Registration"),  _
                          HTMLInputElement)

        If MyINETID IsNot Nothing Then
            'カーソルのフォーカスをIDを入力したい場所に移す
            MyINETID.focus()

            'IDの入力場所にIDを入れる
            MyINETID.value = Trim(GetSetting("MicroSoftB", "Settings", "SirealKyoteiVote6", "1234"))
        End If

        MyINETID = Nothing

        'IDの入力場所を確定
        MyINETID = CType(_doc.getElementById("Registration2"),  _
                          HTMLInputElement)

        If MyINETID IsNot Nothing Then
            'カーソルのフォーカスをIDを入力したい場所に移す
            MyINETID.focus()

            'IDの入力場所にIDを入れる
            MyINETID.value = "不要"
        End If

        MyINETID = Nothing

        'IDの入力場所を確定
        MyINETID = CType(_doc.getElementById("Ver"),  _
                          HTMLInputElement)

        If MyINETID IsNot Nothing Then
            'カーソルのフォーカスをIDを入力したい場所に移す
            MyINETID.focus()

            'IDの入力場所にIDを入れる
            MyINETID.value = String.Format(My.Application.Info.Version.ToString)
        End If


        ' When KigenLabel holds 10, this fixed position replaces the centring done at the top of
        ' Load.
        If Val(MainTop.KigenLabel.Text) = 10 Then
            Me.Location = New Point(100, 100)
        End If

    End Sub

End Class
