' Builds bet-entry rows and registers them into lists on MainTop. The checked-list handlers copy
' the first checked item of each list into a paired combo box. The radio buttons refill the
' Funeken1 type list, and the chosen type then enables or disables ComboBox4. Rows in
' DataGridView2 are validated, and on confirmation each becomes a 121-column ListViewItem in
' MainTop.ListView4. Each group number not already listed also gets one summary row in
' MainTop.ListView6 and a marker on matching MainTop.ComboBox5 entries. The form closes after
' registering or cancelling, but stays open when validation fails.
Partial Public Class BetToroku3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach the event handlers to these controls.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Funeken1 As System.Windows.Forms.ComboBox
    Friend WithEvents Rece1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox

    Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox1.SelectedIndexChanged

        Dim Va0 As String
        ' Cleared first so that the combo box ends up empty when nothing is checked.
        ComboBox1.Text = ""

        ' Only the first checked item is used; Exit For stops after one copy, so with items 2 and
        ' 5 checked the text becomes item 2.
        For Each Va0 In CheckedListBox1.CheckedItems

            ComboBox1.Text = Va0
            Exit For
        Next

    End Sub

    Private Sub CheckedListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox2.SelectedIndexChanged

        Dim Va1 As String
        ' Same pattern as CheckedListBox1: the text is emptied, then filled with the first checked
        ' entry if there is one.
        Rece1.Text = ""

        For Each Va1 In CheckedListBox2.CheckedItems

            Rece1.Text = Va1
            Exit For
        Next

    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged

        'First clear the tagged child controls of the groupbox.
        Dim ctrl As Object
        ' ctrl is late-bound as Object, so Tag and Text are resolved at run time for every child
        ' control type.
        For Each ctrl In GroupBox1.Controls

            ' Only controls tagged Kaim1 or Miau1 are emptied; other children of GroupBox1 keep
            ' their text.
            If ctrl.Tag = "Kaim1" Then ctrl.Text = ""
            If ctrl.Tag = "Miau1" Then ctrl.Text = ""

        Next

        'Now uncheck the radiobutton.
        RadioButton7.Checked = False

    End Sub

    Private Sub CheckedListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox3.SelectedIndexChanged

        Dim Va2 As String
        ' Mirrors the first checked item of CheckedListBox3 into ComboBox2, or leaves it empty.
        ComboBox2.Text = ""

        For Each Va2 In CheckedListBox3.CheckedItems

            ComboBox2.Text = Va2
            Exit For
        Next

    End Sub

    Private Sub CheckedListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox4.SelectedIndexChanged

        Dim Va3 As String
        ' Mirrors the first checked item of CheckedListBox4 into ComboBox3, or leaves it empty.
        ComboBox3.Text = ""

        For Each Va3 In CheckedListBox4.CheckedItems

            ComboBox3.Text = Va3
            Exit For
        Next

    End Sub

    Private Sub CheckedListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox5.SelectedIndexChanged

        Dim Va4 As String
        ' Mirrors the first checked item of CheckedListBox5 into ComboBox4, or leaves it empty.
        ComboBox4.Text = ""

        For Each Va4 In CheckedListBox5.CheckedItems

            ComboBox4.Text = Va4
            Exit For
        Next

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Dim i As Integer
        ' Dat has indexes 0 to 120, giving 121 columns for the ListViewItem built from each grid
        ' row.
        Dim Dat(120) As String
        Dim itm As ListViewItem
        Dim j As Integer
        Dim k As Long
        Dim Cnt0, Cnt1, Cnt2 As Integer
        Dim Arry1(24) As Integer

        ' A runtime error in any later statement skips that statement and continues, so a failing
        ' cell read does not stop the loop.
        On Error Resume Next

        Cnt2 = DataGridView2.RowCount
        Dim Rst As DialogResult

        ' Every row is validated before anything is written, so one bad row blocks the whole
        ' registration.
        For i = 0 To Cnt2 - 1

            ' Cell 1 holds the group number; Val of blank or non-numeric text is 0 and is
            ' rejected.
            If Val(DataGridView2.Rows(i).Cells(1).Value) = 0 Then
                MessageBox.Show("グループ番号が設定されていません。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If Trim(DataGridView2.Rows(i).Cells(7).Value) = "" Then
                MessageBox.Show("配分方式が設定されていません。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' Cell 9 is required only when the method in cell 7 is 振分配分.
            If Trim(DataGridView2.Rows(i).Cells(7).Value) = "振分配分" And Val(DataGridView2.Rows(i).Cells(9).Value) = 0 Then
                MessageBox.Show("振分配分が設定されていません。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

        Next

        ' Button2 is the default, so pressing Enter answers No.
        Rst = MessageBox.Show("データが登録してよろしいですか ?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

        If Rst = System.Windows.Forms.DialogResult.No Then

        Else
            '「はい」がクリックされたときの処理

            For i = 0 To Cnt2 - 1

                ' Column layout: Dat(2..6) takes cells 2 to 6, and 1, 7, 8 and 9 are blank.
                Dat(0) = DataGridView2.Rows(i).Cells(0).Value
                Dat(1) = ""
                For j = 2 To 6
                    Dat(j) = DataGridView2.Rows(i).Cells(j).Value
                Next

                Dat(7) = ""
                Dat(8) = ""
                Dat(9) = ""

                Cnt0 = 10

                ' Grid cells are offset by one: Dat(11) takes cell 10 and Dat(90) takes cell 89.
                For j = 11 To 90
                    Dat(j) = DataGridView2.Rows(i).Cells(Cnt0).Value
                    Cnt0 = Cnt0 + 1
                Next

                ' Cells 8, 9 and 7 go to Dat(91), Dat(92) and Dat(93), and the group number is
                ' placed at Dat(95).
                Dat(91) = DataGridView2.Rows(i).Cells(8).Value
                Dat(92) = DataGridView2.Rows(i).Cells(9).Value
                Dat(93) = DataGridView2.Rows(i).Cells(7).Value
                Dat(94) = Trim(MainTop.Label2.Text)
                Dat(95) = DataGridView2.Rows(i).Cells(1).Value

                Dat(96) = ""
                Dat(97) = ""
                Dat(98) = ""
                Dat(99) = DataGridView2.Rows(i).Cells(90).Value

                For j = 100 To 112
                    Dat(j) = ""
                Next

                ' Dat(112) repeats cell 8 for 追上配分 or cell 9 for 振分配分; for any other method it
                ' stays blank from the loop above.
                If DataGridView2.Rows(i).Cells(7).Value = "追上配分" Then Dat(112) = DataGridView2.Rows(i).Cells(8).Value
                If DataGridView2.Rows(i).Cells(7).Value = "振分配分" Then Dat(112) = DataGridView2.Rows(i).Cells(9).Value

                For j = 113 To 120
                    Dat(j) = ""
                Next

                itm = New ListViewItem(Dat)
                MainTop.ListView4.Items.Add(itm)

                'グループ毎に収支テーブルへ追加する

                Cnt1 = 0

                ' Cnt1 becomes nonzero when ListView6 already holds this group. Rows are added
                ' inside this loop, so a second grid row with the same group finds the row added
                ' for the first and adds nothing.
                For Each item As ListViewItem In MainTop.ListView6.Items

                    If Val(item.Text) = Val(Dat(95)) Then

                        Cnt1 = 10
                    End If
                Next

                If Cnt1 = 0 Then

                    k = 0

                    ' The loss value is copied only when CheckBox3 is checked. Groups 1 to 24 each
                    ' map to their own TextLossN and MainTop.LostN pair, and any other group
                    ' number leaves k at 0.
                    If CheckBox3.Checked = True Then

                        'Dat(95) = グループ番号 
                        j = Val(Dat(95))

                        If j = 1 Then

                            MainTop.Lost1.Text = Val(TextLoss1.Text)
                            k = Val(MainTop.Lost1.Text)

                        End If

                        If j = 2 Then

                            MainTop.Lost2.Text = Val(TextLoss2.Text)
                            k = Val(MainTop.Lost2.Text)

                        End If

                        If j = 3 Then

                            MainTop.Lost3.Text = Val(TextLoss3.Text)
                            k = Val(MainTop.Lost3.Text)

                        End If

                        If j = 4 Then

                            MainTop.Lost4.Text = Val(TextLoss4.Text)
                            k = Val(MainTop.Lost4.Text)

                        End If

                        If j = 5 Then

                            MainTop.Lost5.Text = Val(TextLoss5.Text)
                            k = Val(MainTop.Lost5.Text)

                        End If

                        If j = 6 Then

                            MainTop.Lost6.Text = Val(TextLoss6.Text)
                            k = Val(MainTop.Lost6.Text)

                        End If

                        If j = 7 Then

                            MainTop.Lost7.Text = Val(TextLoss7.Text)
                            k = Val(MainTop.Lost7.Text)

                        End If

                        If j = 8 Then

                            MainTop.Lost8.Text = Val(TextLoss8.Text)
                            k = Val(MainTop.Lost8.Text)

                        End If

                        If j = 9 Then

                            MainTop.Lost9.Text = Val(TextLoss9.Text)
                            k = Val(MainTop.Lost9.Text)

                        End If

                        If j = 10 Then

                            MainTop.Lost10.Text = Val(TextLoss10.Text)
                            k = Val(MainTop.Lost10.Text)

                        End If

                        If j = 11 Then

                            MainTop.Lost11.Text = Val(TextLoss11.Text)
                            k = Val(MainTop.Lost11.Text)

                        End If

                        If j = 12 Then

                            MainTop.Lost12.Text = Val(TextLoss12.Text)
                            k = Val(MainTop.Lost12.Text)

                        End If

                        If j = 13 Then

                            MainTop.Lost13.Text = Val(TextLoss13.Text)
                            k = Val(MainTop.Lost13.Text)

                        End If

                        If j = 14 Then

                            MainTop.Lost14.Text = Val(TextLoss14.Text)
                            k = Val(MainTop.Lost14.Text)

                        End If

                        If j = 15 Then

                            MainTop.Lost15.Text = Val(TextLoss15.Text)
                            k = Val(MainTop.Lost15.Text)

                        End If

                        If j = 16 Then

                            MainTop.Lost16.Text = Val(TextLoss16.Text)
                            k = Val(MainTop.Lost16.Text)

                        End If

                        If j = 17 Then

                            MainTop.Lost17.Text = Val(TextLoss17.Text)
                            k = Val(MainTop.Lost17.Text)

                        End If

                        If j = 18 Then

                            MainTop.Lost18.Text = Val(TextLoss18.Text)
                            k = Val(MainTop.Lost18.Text)

                        End If

                        If j = 19 Then

                            MainTop.Lost19.Text = Val(TextLoss19.Text)
                            k = Val(MainTop.Lost19.Text)

                        End If

                        If j = 20 Then

                            MainTop.Lost20.Text = Val(TextLoss20.Text)
                            k = Val(MainTop.Lost20.Text)

                        End If

                        If j = 21 Then

                            MainTop.Lost21.Text = Val(TextLoss21.Text)
                            k = Val(MainTop.Lost21.Text)

                        End If

                        If j = 22 Then

                            MainTop.Lost22.Text = Val(TextLoss22.Text)
                            k = Val(MainTop.Lost22.Text)

                        End If

                        If j = 23 Then

                            MainTop.Lost23.Text = Val(TextLoss23.Text)
                            k = Val(MainTop.Lost23.Text)

                        End If

                        If j = 24 Then

                            MainTop.Lost24.Text = Val(TextLoss24.Text)
                            k = Val(MainTop.Lost24.Text)

                        End If

                    End If

                    ' The new row's index equals the count before Add, so Items(j) refers to the
                    ' row just added.
                    j = MainTop.ListView6.Items.Count

                    ' Summary row: the group, then ten subitems. The fourth and seventh subitems
                    ' hold k, the ninth is blank and the rest are "0".
                    MainTop.ListView6.Items.Add(Trim(Dat(95)))
                    MainTop.ListView6.Items(j).SubItems.Add("0")
                    MainTop.ListView6.Items(j).SubItems.Add("0")
                    MainTop.ListView6.Items(j).SubItems.Add("0")
                    MainTop.ListView6.Items(j).SubItems.Add(Val(k))
                    MainTop.ListView6.Items(j).SubItems.Add("0")
                    MainTop.ListView6.Items(j).SubItems.Add("0")
                    MainTop.ListView6.Items(j).SubItems.Add(Val(k))
                    MainTop.ListView6.Items(j).SubItems.Add("0")
                    MainTop.ListView6.Items(j).SubItems.Add("")
                    MainTop.ListView6.Items(j).SubItems.Add("0")

                    ' ComboBox5 entries whose first two characters match the group's first two
                    ' characters get " ***" appended. An entry already containing "**" is skipped,
                    ' so repeated registrations do not append the marker again.
                    For j = 0 To MainTop.ComboBox5.Items.Count - 1

                        If Strings.Left(MainTop.ComboBox5.Items(j), 2) = Strings.Left(Trim(Dat(95)), 2) Then

                            If Val(InStr(MainTop.ComboBox5.Items(j), "**")) = 0 Then

                                MainTop.ComboBox5.Items(j) = MainTop.ComboBox5.Items(j) & " ***"
                            End If

                        End If

                    Next

                End If

            Next

            ' These labels show totals over all of ListView4, including items added before this
            ' form opened.
            MainTop.Label62.Text = MainTop.ListView4.Items.Count
            MainTop.Label63.Text = MainTop.ListView4.CheckedItems.Count

        End If

        ' Reached after either Yes or No; only the validation exits above leave the form open.
        Me.Close()

    End Sub

    Private Sub 削除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 削除ToolStripMenuItem.Click
        Dim Rst As DialogResult

        Rst = MessageBox.Show("削除しますか?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

        If Rst = System.Windows.Forms.DialogResult.Yes Then

            ' Removes the row of the current cell; nothing happens when no cell is current.
            If DataGridView2.CurrentCell IsNot Nothing Then DataGridView2.Rows.RemoveAt(DataGridView2.CurrentCell.RowIndex)

        End If

    End Sub

    Private Sub すべて削除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles すべて削除ToolStripMenuItem.Click

        Dim Rst As DialogResult

        Rst = MessageBox.Show("すべて削除しますか?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

        If Rst = System.Windows.Forms.DialogResult.Yes Then

            ' Clears every row of DataGridView2 after confirmation.
            DataGridView2.Rows.Clear()

        End If
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.Click

        ' The list is rebuilt on every click, so switching radio buttons never leaves entries from
        ' the previous choice.
        Funeken1.Items.Clear()

        Funeken1.Items.Add("単勝")
        Funeken1.Items.Add(" 複勝")
        Funeken1.Items.Add("拡連複")
        Funeken1.Items.Add("2連複")
        Funeken1.Items.Add("2連単")
        Funeken1.Items.Add("3連複")
        Funeken1.Items.Add("3連単")
        ' A one-space entry separates the plain types from the 人気 types. Choosing it leaves
        ' ComboBox4 enabled.
        Funeken1.Items.Add(" ")
        Funeken1.Items.Add("2連複人気")
        Funeken1.Items.Add("2連単人気")
        Funeken1.Items.Add("3連複人気")
        Funeken1.Items.Add("3連単人気")
        Funeken1.Items.Add("複勝人気")
        Funeken1.Items.Add("拡連複人気")

    End Sub

    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click

        ' RadioButton2, RadioButton3 and RadioButton8 all load the same five multi-boat types.
        Funeken1.Items.Clear()

        Funeken1.Items.Add("拡連複")
        Funeken1.Items.Add("2連複")
        Funeken1.Items.Add("2連単")
        Funeken1.Items.Add("3連複")
        Funeken1.Items.Add("3連単")

    End Sub

    Private Sub RadioButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.Click

        Funeken1.Items.Clear()

        Funeken1.Items.Add("拡連複")
        Funeken1.Items.Add("2連複")
        Funeken1.Items.Add("2連単")
        Funeken1.Items.Add("3連複")
        Funeken1.Items.Add("3連単")

    End Sub

    Private Sub Funeken1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Funeken1.Click

        ' The list is empty only until one of the radio buttons has been clicked, so this prompts
        ' the user to choose a type first.
        If Funeken1.Items.Count = 0 Then

            MessageBox.Show("登録するタイプを選択してください。買目、軸指定、フォーメーション", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    Private Sub ComboBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.Click

        ' The native dropdown is suppressed; CheckedListBox6 takes its place as the picker.
        ComboBox5.DroppedDown = False

        ' Each click toggles the list between the two positions. Any other starting position is
        ' first moved to (465, 225).
        If CheckedListBox6.Location = New System.Drawing.Point(465, 225) Then

            CheckedListBox6.Location = New System.Drawing.Point(398, 834)

        Else
            CheckedListBox6.Location = New System.Drawing.Point(465, 225)
        End If

    End Sub

    Private Sub CheckedListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox6.SelectedIndexChanged

        Dim Va2 As String
        ' Mirrors the first checked item of CheckedListBox6 into ComboBox5, or leaves it empty.
        ComboBox5.Text = ""

        For Each Va2 In CheckedListBox6.CheckedItems

            ComboBox5.Text = Va2
            Exit For
        Next

    End Sub

    Private Sub CheckedListBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBox6.Click

        Dim i As Integer

        ' Acts only when more than three items are checked.
        If Val(CheckedListBox6.CheckedItems.Count.ToString) > 3 Then

            ' The +1, string conversion and -1 round trip gives back SelectedIndex itself.
            i = (CheckedListBox6.SelectedIndex + 1).ToString - 1

            ' An unchecked clicked item loses its selection, while a checked one stays selected.
            ' The checked state itself is not changed here; for example, with four checked,
            ' clicking unchecked item 5 only deselects item 5.
            If CheckedListBox6.GetItemChecked(i) Then

            Else
                CheckedListBox6.SetSelected(i, False)
            End If

        End If

    End Sub

    Private Sub RadioButton8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton8.Click

        Funeken1.Items.Clear()

        Funeken1.Items.Add("拡連複")
        Funeken1.Items.Add("2連複")
        Funeken1.Items.Add("2連単")
        Funeken1.Items.Add("3連複")
        Funeken1.Items.Add("3連単")

    End Sub

    Private Sub Funeken1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Funeken1.SelectedIndexChanged

        ' Any type containing 2連 or 拡連 disables ComboBox4. So 2連単 and 拡連複人気 disable it, while 単勝,
        ' 3連複 and 複勝人気 enable it.
        If InStr(Funeken1.Text, "2連") > 0 Or InStr(Funeken1.Text, "拡連") > 0 Then

            ComboBox4.Enabled = False

        Else

            ComboBox4.Enabled = True

        End If

    End Sub

End Class
