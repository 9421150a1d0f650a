' Registers the rows set up in DataGridView2 onto the main form MainTop when Button8 is clicked.
' Every grid row is checked first, so a row with no group number, no allocation method, or a 振分配分
' method with no amount stops the whole registration before anything is added. Each row is then
' flattened into a 121-slot string array and appended to MainTop.ListView4. The first time a group
' number is seen, a summary row is added to MainTop.ListView6, optionally seeded with that group's
' loss value, and matching MainTop.ComboBox5 entries are marked. The counters on MainTop are then
' refreshed and this form closes.
Partial Public Class BetToroku2
    Inherits System.Windows.Forms.Form

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim i As Integer
        Dim s As Long
        Dim k As Integer
        Dim Data1(120) As String
        Dim item2 As ListViewItem
        Dim C1 As Integer
        Dim Wi As Integer
        Dim GroupNo(24) As Integer
        Dim kmode As Integer
        ' Any runtime error, such as a missing cell column, skips to the next statement instead of
        ' ending the method, so processing continues past it.
        On Error Resume Next

        k = DataGridView2.RowCount

        ' Validation covers every row before anything is written, so one bad row leaves ListView4
        ' and ListView6 untouched.
        For i = 0 To k - 1
            If Val(DataGridView2.Rows(i).Cells(1).Value) = 0 Then
                MessageBox.Show("グループ番号が設定されていません。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If Trim(DataGridView2.Rows(i).Cells(7).Value) = "" Then
                MessageBox.Show("配分方式が設定されていません。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' Only the 振分配分 method is required to have a nonzero amount in column 9; rows using
            ' other methods pass this check whatever column 9 holds.
            If Trim(DataGridView2.Rows(i).Cells(7).Value) = "振分配分" And Val(DataGridView2.Rows(i).Cells(9).Value) = 0 Then
                MessageBox.Show("振分配分が設定されていません。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Next

        ' Confirmation is asked only when ListView4 is empty. When it already holds entries, new
        ' rows are appended without asking. Answering No closes the form with nothing registered.
        If MainTop.ListView4.Items.Count = 0 Then
            If MessageBox.Show("データが登録してよろしいですか ?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
                Me.Close()
                Exit Sub
            End If
        End If

        For i = 0 To k - 1
            ' Grid columns 0 and 2 to 6 keep their positions in the ListView4 layout, the group
            ' number goes to slot 95, and slots 1, 7 to 9, 96 to 98, 100 to 111 and 113 to 120 are
            ' blank.
            Data1(0) = DataGridView2.Rows(i).Cells(0).Value
            Data1(1) = ""
            For Wi = 2 To 6
                Data1(Wi) = DataGridView2.Rows(i).Cells(Wi).Value '区分、分類、会場、ランク5種１～５
            Next Wi
            Data1(7) = ""
            Data1(8) = ""
            Data1(9) = ""
            ' C1 runs one behind Wi, so grid columns 10 to 89 fill slots 11 to 90; for example,
            ' Wi=11 reads column 10 and Wi=90 reads column 89.
            C1 = 10
            For Wi = 11 To 90
                Data1(Wi) = DataGridView2.Rows(i).Cells(C1).Value
                C1 = C1 + 1
            Next Wi
            ' The allocation fields go near the end of the layout: column 8 to slot 91, column 9
            ' to 92 and the method name to 93. Slot 94 gets MainTop.Label2's trimmed text for
            ' every row.
            Data1(91) = DataGridView2.Rows(i).Cells(8).Value
            Data1(92) = DataGridView2.Rows(i).Cells(9).Value
            Data1(93) = DataGridView2.Rows(i).Cells(7).Value
            Data1(94) = Trim(MainTop.Label2.Text)
            Data1(95) = DataGridView2.Rows(i).Cells(1).Value
            Data1(96) = ""
            Data1(97) = ""
            Data1(98) = ""
            Data1(99) = DataGridView2.Rows(i).Cells(90).Value

            For Wi = 100 To 111
                Data1(Wi) = ""
            Next Wi

            ' Slot 112 holds the amount the chosen method uses: column 8 for 追上配分 and column 9 for
            ' 振分配分.
            If DataGridView2.Rows(i).Cells(7).Value = "追上配分" Then
                Data1(112) = DataGridView2.Rows(i).Cells(8).Value
            End If
            If DataGridView2.Rows(i).Cells(7).Value = "振分配分" Then
                Data1(112) = DataGridView2.Rows(i).Cells(9).Value
            End If
            For Wi = 113 To 120
                Data1(Wi) = ""
            Next Wi

            item2 = New ListViewItem(Data1)
            MainTop.ListView4.Items.Add(item2)

            ' kmode becomes 10 when ListView6 already has a row with the same numeric group value.
            ' This gives each group one summary row even when several grid rows share it,
            ' including rows added earlier in this same loop.
            kmode = 0
            For Each item As ListViewItem In MainTop.ListView6.Items
                If Val(item.Text) = Val(Data1(95)) Then
                    kmode = 10
                End If
            Next item

            If kmode = 0 Then
                s = 0
                ' The loss value is copied only when CheckBox3 is ticked. Otherwise, or for a
                ' group outside 1 to 24, s stays 0.
                If CheckBox3.Checked = True Then 'ネットから入るときだけ
                    ' The group number picks the matching TextLossN/LostN pair; for example, group
                    ' 3 with TextLoss3 "5000" sets MainTop.Lost3 to 5000 and s to 5000.
                    Wi = Val(Data1(95))
                    If Wi = 1 Then
                        MainTop.Lost1.Text = Val(TextLoss1.Text)
                        s = Val(MainTop.Lost1.Text)
                    End If
                    If Wi = 2 Then
                        MainTop.Lost2.Text = Val(TextLoss2.Text)
                        s = Val(MainTop.Lost2.Text)
                    End If
                    If Wi = 3 Then
                        MainTop.Lost3.Text = Val(TextLoss3.Text)
                        s = Val(MainTop.Lost3.Text)
                    End If
                    If Wi = 4 Then
                        MainTop.Lost4.Text = Val(TextLoss4.Text)
                        s = Val(MainTop.Lost4.Text)
                    End If
                    If Wi = 5 Then
                        MainTop.Lost5.Text = Val(TextLoss5.Text)
                        s = Val(MainTop.Lost5.Text)
                    End If
                    If Wi = 6 Then
                        MainTop.Lost6.Text = Val(TextLoss6.Text)
                        s = Val(MainTop.Lost6.Text)
                    End If
                    If Wi = 7 Then
                        MainTop.Lost7.Text = Val(TextLoss7.Text)
                        s = Val(MainTop.Lost7.Text)
                    End If
                    If Wi = 8 Then
                        MainTop.Lost8.Text = Val(TextLoss8.Text)
                        s = Val(MainTop.Lost8.Text)
                    End If
                    If Wi = 9 Then
                        MainTop.Lost9.Text = Val(TextLoss9.Text)
                        s = Val(MainTop.Lost9.Text)
                    End If
                    If Wi = 10 Then
                        MainTop.Lost10.Text = Val(TextLoss10.Text)
                        s = Val(MainTop.Lost10.Text)
                    End If
                    If Wi = 11 Then
                        MainTop.Lost11.Text = Val(TextLoss11.Text)
                        s = Val(MainTop.Lost11.Text)
                    End If
                    If Wi = 12 Then
                        MainTop.Lost12.Text = Val(TextLoss12.Text)
                        s = Val(MainTop.Lost12.Text)
                    End If
                    If Wi = 13 Then
                        MainTop.Lost13.Text = Val(TextLoss13.Text)
                        s = Val(MainTop.Lost13.Text)
                    End If
                    If Wi = 14 Then
                        MainTop.Lost14.Text = Val(TextLoss14.Text)
                        s = Val(MainTop.Lost14.Text)
                    End If
                    If Wi = 15 Then
                        MainTop.Lost15.Text = Val(TextLoss15.Text)
                        s = Val(MainTop.Lost15.Text)
                    End If
                    If Wi = 16 Then
                        MainTop.Lost16.Text = Val(TextLoss16.Text)
                        s = Val(MainTop.Lost16.Text)
                    End If
                    If Wi = 17 Then
                        MainTop.Lost17.Text = Val(TextLoss17.Text)
                        s = Val(MainTop.Lost17.Text)
                    End If
                    If Wi = 18 Then
                        MainTop.Lost18.Text = Val(TextLoss18.Text)
                        s = Val(MainTop.Lost18.Text)
                    End If
                    If Wi = 19 Then
                        MainTop.Lost19.Text = Val(TextLoss19.Text)
                        s = Val(MainTop.Lost19.Text)
                    End If
                    If Wi = 20 Then
                        MainTop.Lost20.Text = Val(TextLoss20.Text)
                        s = Val(MainTop.Lost20.Text)
                    End If
                    If Wi = 21 Then
                        MainTop.Lost21.Text = Val(TextLoss21.Text)
                        s = Val(MainTop.Lost21.Text)
                    End If
                    If Wi = 22 Then
                        MainTop.Lost22.Text = Val(TextLoss22.Text)
                        s = Val(MainTop.Lost22.Text)
                    End If
                    If Wi = 23 Then
                        MainTop.Lost23.Text = Val(TextLoss23.Text)
                        s = Val(MainTop.Lost23.Text)
                    End If
                    If Wi = 24 Then
                        MainTop.Lost24.Text = Val(TextLoss24.Text)
                        s = Val(MainTop.Lost24.Text)
                    End If
                End If

                ' k is reused here as the index of the row about to be added. The outer For fixed
                ' its bound from the earlier k, so this does not change how many grid rows are
                ' processed.
                k = MainTop.ListView6.Items.Count
                MainTop.ListView6.Items.Add(Trim(Data1(95)))
                ' The summary row gets ten subitems, all "0" except s at subitems 4 and 7 and an
                ' empty subitem 9. For example, s=5000 for group 3 gives
                ' "3",0,0,0,5000,0,0,5000,0,"",0.
                MainTop.ListView6.Items(k).SubItems.Add("0")
                MainTop.ListView6.Items(k).SubItems.Add("0")
                MainTop.ListView6.Items(k).SubItems.Add("0")
                MainTop.ListView6.Items(k).SubItems.Add(Val(s))
                MainTop.ListView6.Items(k).SubItems.Add("0")
                MainTop.ListView6.Items(k).SubItems.Add("0")
                MainTop.ListView6.Items(k).SubItems.Add(Val(s))
                MainTop.ListView6.Items(k).SubItems.Add("0")
                MainTop.ListView6.Items(k).SubItems.Add("")
                MainTop.ListView6.Items(k).SubItems.Add("0")

                'ComboBox5 に***をつける
                For kmode = 0 To MainTop.ComboBox5.Items.Count - 1
                    ' ComboBox5 items whose first two characters equal the group's first two
                    ' characters get " ***" appended. The "**" check stops a later match from
                    ' appending it twice. kmode is borrowed as the loop index and is reset for the
                    ' next row.
                    If Strings.Left(MainTop.ComboBox5.Items(kmode), 2) = Strings.Left(Trim(Data1(95)), 2) Then
                        If Val(InStr(MainTop.ComboBox5.Items(kmode), "**")) = 0 Then
                            MainTop.ComboBox5.Items(kmode) = MainTop.ComboBox5.Items(kmode) & " ***"
                        End If
                    End If
                Next kmode

            End If
        Next i
        ' These counts are read after all rows are added, so Label62 shows every entry in
        ' ListView4 and Label63 only the checked ones.
        MainTop.Label62.Text = MainTop.ListView4.Items.Count
        MainTop.Label63.Text = MainTop.ListView4.CheckedItems.Count
        Me.Close()
    End Sub

End Class
