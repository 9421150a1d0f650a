' Context-menu and column-click handlers for ListView1. Both menu handlers act only on the first
' selected row. They open a new HaibunH or OzuHyg form, show it, and then copy fixed columns of
' that row into its controls. Clicking a header flips that ColHeader's ascending flag and sorts
' every row by the clicked column through SortWrapper. The list is then rebuilt and repainted in
' alternating Azure and White stripes.
Partial Public Class GrTHyji
    Inherits System.Windows.Forms.Form

    Private Sub 配分表ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 配分表ToolStripMenuItem.Click
        If ListView1.SelectedItems.Count < 1 Then
            Exit Sub
        End If
        Dim numtext As Integer
        ' Val reads only leading digits, so a column 0 text of "012R" gives 12.
        numtext = Val(Strings.Left(Trim(ListView1.SelectedItems(0).SubItems(0).Text), 3))
        Dim hb As New HaibunH
        hb.Show()
        ' InStr returns the position of the first "." in column 1, or 0 when there is none, so a
        ' value such as "4.5" sets Label228 to 10.
        If Val(InStr(ListView1.SelectedItems(0).SubItems(1).Text, ".")) > 0 Then
            hb.Label228.Text = 10
        End If
        hb.Label172.Text = ListView1.SelectedItems(0).SubItems(2).Text
        hb.Label173.Text = ListView1.SelectedItems(0).SubItems(3).Text
        hb.Label174.Text = ListView1.SelectedItems(0).SubItems(5).Text
        hb.Label175.Text = ListView1.SelectedItems(0).SubItems(95).Text
        hb.Label171.Text = numtext
    End Sub

    Private Sub オッズ表示ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles オッズ表示ToolStripMenuItem.Click
        If ListView1.SelectedItems.Count < 1 Then
            Exit Sub
        End If
        Dim numtext As Integer
        numtext = Val(Strings.Left(Trim(ListView1.SelectedItems(0).SubItems(0).Text), 3))
        Dim ozu As New OzuHyg
        ozu.Show()
        ozu.DateTimePicker1.Value = ListView1.SelectedItems(0).SubItems(94).Text
        ozu.Label70.Text = 1
        ozu.ComboBox1.Text = ListView1.SelectedItems(0).SubItems(2).Text
        ozu.ComboBox2.Text = ListView1.SelectedItems(0).SubItems(3).Text
        ' Strips the 人気 suffix, so "3人気" becomes "3".
        ozu.ComboBox3.Text = Replace(ListView1.SelectedItems(0).SubItems(6).Text, "人気", "")
    End Sub

    Private Sub ListView1_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        Dim i As Integer
        Dim cc As ColHeader = ListView1.Columns.Item(e.Column)
        cc.ascending = Not cc.ascending
        Dim itemcnt As Integer = ListView1.Items.Count
        ListView1.BeginUpdate()
        Dim array As New ArrayList()
        Dim n, m As Integer
        For n = 0 To itemcnt - 1
            array.Add(New SortWrapper(ListView1.Items(n), e.Column))
        Next n
        array.Sort(0, array.Count, New SortWrapper.SortComparer(cc.ascending))
        ListView1.Items.Clear()
        For m = 0 To itemcnt - 1
            ListView1.Items.Add(CType(array(m), SortWrapper).sortItem)
        Next m

        n = 0
        For Each Lvw As ListViewItem In ListView1.Items
            Application.DoEvents()
            '配色する
            If n Mod 2 = 0 Then
                ListView1.Items(n).UseItemStyleForSubItems = False '同じ色で染める為
                ' Colors subitems 0 through 107, so every row needs at least 108 subitems.
                For i = 0 To 107
                    ListView1.Items(n).SubItems(i).BackColor = Color.Azure 'サブアイテムの色指定
                Next
            Else
                ListView1.Items(n).UseItemStyleForSubItems = False '同じ色で染める為
                For i = 0 To 107
                    ListView1.Items(n).SubItems(i).BackColor = Color.White  'サブアイテムの色指定
                Next
            End If
            n += 1
        Next

        ListView1.EndUpdate()
    End Sub

End Class
