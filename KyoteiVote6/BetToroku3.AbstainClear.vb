' Clicking the abstain radio button blanks every GroupBox6 control tagged "Loss22", then unchecks
' the button itself.
Partial Public Class BetToroku3
    Inherits System.Windows.Forms.Form

#Region "棄権 ラジオボタン クリック"
    ''' <summary>
    ''' 棄権 ラジオボタン クリック
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click

        ' Only direct children of GroupBox6 are checked, so tagged controls nested deeper are not
        ' cleared.
        For Each c In GroupBox6.Controls
            '各要素が取り出される
            If c.Tag = "Loss22" Then
                '条件にあった時の処理
                c.Text = ""
            End If
        Next c

        ' The button acts as a clear action, not a lasting choice.
        RadioButton5.Checked = False

    End Sub
#End Region

End Class
