' Builds vote rows for a boat-race betting form and appends them to DataGridView2, one row for
' each checked venue and race whose start time is found in MainTop.ListView1. The click handler
' first validates the inputs. For each venue and race it then fills a 150-slot string array with
' the row header, the distribution mode and up to 40 pick/count pairs from one of four entry
' types, and adds a fixed subset of those slots as a grid row. After the loop it moves clashing
' vote times in the grid earlier, copies the loss-cut value into the box for the current group,
' advances ComboBox14 to the next group number and warns about missing picks or counts. Every path
' ends by re-enabling Button8.
Partial Public Class BetToroku3
    Inherits Form

    ''' <summary>
    ''' Slot layout of bet: 0 is the row key; 2 to 7 are venue, race, start time, vote time, ticket
    ''' type and mode label; 8 and 9 are per-race values; odd slots 11 to 89 hold picks, each
    ''' followed by its count; 95 is the group number; 99 is the start time plus 18 minutes. rowNo
    ''' is a string padded to three digits, but it is compared and incremented as a number through
    ''' VB's implicit conversions.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim bet(149) As String, idx, jdx As Integer, work, venue, race As String
        Dim raceTime, groupNo, ticket As String, tm As Date, rowNo As String
        Dim venueIdx, raceIdx, pos, axis, kdx, ldx, boats(5) As Integer
        Dim mdx, ndx, tmp, sortA, sortB, kaimeFlag As Integer, ticketTotal As Long


        ' Exactly one entry type must be chosen. Any failed check jumps to LP8, so nothing is
        ' added, but Button8 is still re-enabled.
        If RadioButton1.Checked = False And RadioButton2.Checked = False And RadioButton3.Checked = False _
        And RadioButton8.Checked = False Then
            MessageBox.Show("登録するタイプを選択してください。買目、軸指定、フォーメーション",
            "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            GoTo LP8
        End If

        ' The 振分配分 mode reads one value per race from DataGridView3, so at least one row must
        ' exist there.
        If CheckBox2.Checked = True And DataGridView3.RowCount < 1 Then
            MessageBox.Show("振分配分を設定してください。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            GoTo LP8
        End If
        If Trim(Funeken1.Text) = "" Then
            MessageBox.Show("舟券をを設定してください。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            GoTo LP8
        End If
        If Trim(ComboBox1.Text) = "" Then
            MessageBox.Show("競艇場をを設定してください。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            GoTo LP8
        End If
        If Trim(Rece1.Text) = "" Then
            MessageBox.Show("レースをを設定してください。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            GoTo LP8
        End If
        If Trim(ComboBox14.Text) = "" Then
            MessageBox.Show("グループ番号をを設定してください。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            GoTo LP8
        End If

        rowNo = ""

        ' The default button is No. Answering No skips row creation, but the vote-time de-clash,
        ' the loss-cut copy and the group advance below still run.
        If MessageBox.Show("投票データを追加登録しますか?", "確認", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                    MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

            ' Numbering continues from MainTop.ListView4 when the grid is empty and from the
            ' grid's row count otherwise. For example, 5 existing rows give 5, padded later to
            ' "005".
            If DataGridView2.RowCount = 0 Then rowNo = (MainTop.ListView4.Items.Count + 1)
            If DataGridView2.RowCount > 0 Then rowNo = DataGridView2.RowCount
            ticket = Trim(Funeken1.Text)
            ' Item 0 of CheckedListBox1 acts as an all switch: when it is checked, every venue
            ' from index 1 on is processed; otherwise only the checked ones are.
            For venueIdx = 1 To CheckedListBox1.Items.Count - 1
                If CheckedListBox1.GetItemChecked(0) = False And CheckedListBox1.GetItemChecked(venueIdx) = False Then GoTo LP1

                venue = Trim(CheckedListBox1.Items(venueIdx).ToString)
                groupNo = Microsoft.VisualBasic.Left(Trim(CheckedListBox1.Items(venueIdx).ToString), 2)
                ' Races are fixed at 1 to 12, so CheckedListBox2 needs at least 13 items. Item 0
                ' is again the all switch.
                For raceIdx = 1 To 12
                    raceTime = ""
                    ' The per-race values are cleared before the skip test, so a race without a
                    ' matching DataGridView row does not inherit the previous race's value.
                    bet(8) = ""
                    bet(9) = ""
                    If CheckedListBox2.GetItemChecked(0) = False And CheckedListBox2.GetItemChecked(raceIdx) = False Then GoTo LP2

                    race = Trim(CheckedListBox2.Items(raceIdx).ToString)

                    ' The lookup key is the first two characters of the venue text followed by the
                    ' first two of the race text. It is matched against column 1 of
                    ' MainTop.ListView1; the first matching row's column 5 supplies the start
                    ' time.
                    work = Trim(Microsoft.VisualBasic.Left(venue, 2)) + Trim(Microsoft.VisualBasic.Left(race, 2))

                    For Each Item As ListViewItem In MainTop.ListView1.Items
                        If Trim(work) = Trim(Item.SubItems(1).Text) Then
                            raceTime = Trim(Item.SubItems(5).Text)
                            Exit For
                        End If
                    Next

                    ' A race whose time text has no colon is skipped without using up a row
                    ' number.
                    If Val(InStr(raceTime, ":")) = 0 Then GoTo LP2
                    ' Pads the number to three digits: 7 becomes "007", 42 becomes "042", and 123
                    ' stays as it is.
                    If rowNo < 10 Then
                        rowNo = "00" & rowNo
                    ElseIf rowNo > 9 And rowNo <= 99 Then
                        rowNo = "0" & rowNo
                    Else
                        rowNo = rowNo
                    End If
                    ' A group value of 0 or a non-numeric entry becomes 1, and "場コード" uses the
                    ' venue's two-character code instead. A single digit is padded, so "3" becomes
                    ' "03" and bet(0) could read "007-03".
                    groupNo = Trim(ComboBox14.Text)
                    If Val(groupNo) = 0 Then groupNo = 1
                    If Trim(ComboBox14.Text) = "場コード" Then
                        groupNo = Trim(Microsoft.VisualBasic.Left(venue, 2))
                    End If
                    If Len(Trim(groupNo)) = 1 Then groupNo = "0" & groupNo
                    bet(0) = Trim(rowNo) + "-" + groupNo
                    bet(1) = ""
                    bet(2) = Trim(venue)
                    bet(3) = Trim(race)
                    bet(4) = Trim(raceTime)
                    ' The vote time is one minute before the start: "15:20" gives "15:19".
                    tm = CDate(raceTime)
                    tm = tm.AddMinutes(-1)
                    bet(5) = Format(tm, "HH:mm")
                    bet(6) = Trim(ticket)
                    ' When both boxes are checked, CheckBox2's label wins because it is assigned
                    ' second.
                    If CheckBox1.Checked = True Then bet(7) = "追上配分"
                    If CheckBox2.Checked = True Then bet(7) = "振分配分"
                    If CheckBox1.Checked = False And CheckBox2.Checked = False Then
                        bet(7) = "枚数指定"
                    End If
                    ' Grid row raceIdx - 1 belongs to race raceIdx, so the grid is indexed by race
                    ' number rather than by position among the checked races. A grid shorter than
                    ' the race number leaves the slot blank.
                    If CheckBox1.Checked = True Then
                        If DataGridView1.RowCount >= raceIdx Then
                            bet(8) = Val(DataGridView1.Rows(raceIdx - 1).Cells(1).Value)
                        End If
                    End If
                    If CheckBox2.Checked = True Then
                        If DataGridView3.RowCount >= raceIdx Then bet(9) = Val(DataGridView3.Rows(raceIdx - 1).Cells(1).Value)
                    End If
                    bet(10) = ""

                    ' Direct entry fills odd slots from controls tagged "Kaim1" and even slots
                    ' from controls tagged "Miau1". Both count down from 89 and 90 in the order
                    ' GroupBox1.Controls yields them, so the first tagged control lands in the
                    ' last pair.
                    If RadioButton1.Checked = True Then
                        idx = 89
                        jdx = 90
                        ' 金額単位を取得
                        ticketTotal = 0
                        For Each obj As Control In GroupBox1.Controls
                            If obj.Tag = "Kaim1" Then
                                bet(idx) = obj.Text
                                ' kaimeFlag is not reset per race; once any non-blank pick is
                                ' seen, it stays set for the closing warning.
                                If Trim(obj.Text) <> "" And kaimeFlag = 0 Then kaimeFlag = 10
                                idx = idx - 2
                            End If
                            ' Counts are read and summed into ticketTotal only in 枚数指定 mode.
                            ' ticketTotal is reset for each race, so the closing check sees the
                            ' sum of the last race built this way.
                            If CheckBox1.Checked = False And CheckBox2.Checked = False Then
                                If obj.Tag = "Miau1" Then
                                    bet(jdx) = obj.Text
                                    ticketTotal = ticketTotal + Val(obj.Text)
                                    jdx = jdx - 2
                                End If
                            End If
                        Next
                    End If
                    If RadioButton2.Checked = True Then
                        ' Axis entry takes the first digit of each box as the axis boat and the
                        ' two excluded boats. A blank box gives 0, which matches no boat from 1 to
                        ' 6, so it excludes nothing.
                        axis = Val(Microsoft.VisualBasic.Left(Trim(Jik1.Text), 1))
                        kdx = Val(Microsoft.VisualBasic.Left(Trim(Jogay1.Text), 1))
                        ldx = Val(Microsoft.VisualBasic.Left(Trim(Jogay13.Text), 1))
                        pos = 11
                        ' 2連単 keeps the axis first: axis 1 with 5 and 6 excluded writes "12", "13"
                        ' and "14" to slots 11, 13 and 15.
                        If InStr(ticket, "2連単") > 0 Then
                            For idx = 1 To 6
                                ' Continue For drops the axis itself and both excluded boats from
                                ' the partner list.
                                If axis = idx Or idx = kdx Or idx = ldx Then Continue For
                                bet(pos) = axis & idx
                                pos = pos + 2
                            Next
                        ElseIf InStr(ticket, "2連複") > 0 Then
                            ' 2連複 puts the smaller boat first, so axis 3 with boat 1 gives "13".
                            For idx = 1 To 6
                                If axis = idx Or idx = kdx Or idx = ldx Then Continue For
                                If idx < axis Then bet(pos) = idx & axis Else bet(pos) = axis & idx
                                pos = pos + 2
                            Next
                        ElseIf InStr(ticket, "3連単") > 0 Then
                            ' 3連単 places every ordered pair of the other allowed boats after the
                            ' axis. With axis 1 and no exclusions this gives 5 × 4 = 20 picks in
                            ' slots 11 to 49.
                            For idx = 1 To 6
                                For jdx = 1 To 6
                                    If axis = idx Or axis = jdx Or idx = jdx Or idx = kdx Or idx = ldx _
                                    Or jdx = kdx Or jdx = ldx Then Continue For
                                    bet(pos) = axis & idx & jdx
                                    pos = pos + 2
                                Next
                            Next
                        ElseIf InStr(ticket, "3連複") > 0 Then
                            ' 3連複 sorts the three boats ascending, so different orders collapse to
                            ' one pick: axis 2 with 1 and 3, and axis 2 with 3 and 1, both become
                            ' "123".
                            For idx = 1 To 6
                                For mdx = 1 To 6
                                    If axis = idx Or axis = mdx Or idx = mdx Or idx = kdx Or idx = ldx _
                                    Or mdx = kdx Or mdx = ldx Then Continue For
                                    boats(1) = axis
                                    boats(2) = idx
                                    boats(3) = mdx
                                    ' The nested loops are a three-element exchange sort over
                                    ' boats(1) to boats(3).
                                    For jdx = 1 To 3
                                        For ndx = jdx + 1 To 3
                                            If Val(boats(jdx)) > Val(boats(ndx)) Then
                                                tmp = Val(boats(jdx))
                                                boats(jdx) = Val(boats(ndx))
                                                boats(ndx) = tmp
                                            End If
                                        Next
                                    Next
                                    ' The duplicate scan walks pick slots from 11. The sorted
                                    ' digits are joined into a string and compared numerically, so
                                    ' "123" matches 123. A match skips the pick without advancing
                                    ' pos.
                                    tmp = 11
                                    For jdx = 11 To pos
                                        If Val(bet(tmp)) = Val(boats(1)) & Val(boats(2)) & Val(boats(3)) Then GoTo LP4
                                        tmp = tmp + 2
                                    Next
                                    bet(pos) = Val(boats(1)) & Val(boats(2)) & Val(boats(3))
                                    pos = pos + 2
LP4:
                                Next
                            Next
                        End If
                    End If
                    ' ３着マルチ又は２着マルチ
                    If RadioButton3.Checked = True Then
                        ' Multi entry takes the first-, second- and third-place candidates from
                        ' CheckedListBox3, 4 and 5. tbl, tbl2 and tbl3 are filled from index 1,
                        ' and mdx, jdx and ndx end one past their last entry.
                        Dim tbl(6), tbl2(6), tbl3(6) As Integer

                        mdx = 1
                        jdx = 1
                        ndx = 1
                        pos = 11
                        ' For two-boat tickets, every first-place candidate is paired with every
                        ' different second-place candidate.
                        If InStr(ticket, "2連単") > 0 Or InStr(ticket, "2連複") > 0 Or InStr(ticket, "拡連複") > 0 Then
                            For idx = 0 To 5
                                If CheckedListBox3.GetItemChecked(idx) = True Then
                                    tbl(mdx) = Val(Microsoft.VisualBasic.Left(Trim(CheckedListBox3.Items(idx).ToString), 1))
                                    mdx = mdx + 1
                                End If
                                If CheckedListBox4.GetItemChecked(idx) = True Then
                                    tbl2(jdx) = Val(Microsoft.VisualBasic.Left(Trim(CheckedListBox4.Items(idx).ToString), 1))
                                    jdx = jdx + 1
                                End If
                            Next
                            For idx = 1 To mdx - 1
                                For kdx = 1 To jdx - 1
                                    ' For 2連単 with first {1,2} and second {1,2}, this gives "12"
                                    ' and "21". For 2連複 the second pair is turned into "12" again,
                                    ' so the scan below blanks it and leaves pos unchanged.
                                    If tbl(idx) <> tbl2(kdx) And tbl(idx) > 0 And tbl2(kdx) > 0 Then
                                        bet(pos) = tbl(idx) & tbl2(kdx)
                                        ' ２連複の場合先頭を必ず小さい数字にする
                                        If InStr(ticket, "2連複") > 0 Or InStr(ticket, "拡連複") > 0 Then

                                            If tbl(idx) > tbl2(kdx) Then
                                                bet(pos) = tbl2(kdx) & tbl(idx)
                                            End If
                                            ' 重複している場合は登録しない
                                            tmp = 11
                                            ' Only slots before pos are scanned, and the Val > 0
                                            ' test ignores blank slots.
                                            For ldx = 11 To pos - 2
                                                If Val(bet(tmp)) > 0 And Val(bet(pos)) = Val(bet(tmp)) Then
                                                    bet(pos) = ""
                                                    GoTo LP5
                                                End If
                                                tmp = tmp + 2
                                            Next
                                        End If
                                        pos = pos + 2
LP5:
                                    End If
                                Next
                            Next
                        End If
                        ' ３連単、３連複
                        If InStr(ticket, "3連単") > 0 Or InStr(ticket, "3連複") > 0 Then
                            ' The two-boat block above runs only for two-boat tickets, so for
                            ' three-boat tickets the counters still start at 1 here.
                            For idx = 0 To 5
                                If CheckedListBox3.GetItemChecked(idx) = True Then
                                    tbl(mdx) = Val(Microsoft.VisualBasic.Left(Trim(CheckedListBox3.Items(idx).ToString), 1))
                                    mdx = mdx + 1
                                End If
                                If CheckedListBox4.GetItemChecked(idx) = True Then
                                    tbl2(jdx) = Val(Microsoft.VisualBasic.Left(Trim(CheckedListBox4.Items(idx).ToString), 1))
                                    jdx = jdx + 1
                                End If
                                If CheckedListBox5.GetItemChecked(idx) = True Then
                                    tbl3(ndx) = Val(Microsoft.VisualBasic.Left(Trim(CheckedListBox5.Items(idx).ToString), 1))
                                    ndx = ndx + 1
                                End If
                            Next
                            For idx = 1 To mdx - 1
                                For kdx = 1 To jdx - 1
                                    For ldx = 1 To ndx - 1
                                        ' A triple needs three different, nonzero boats. For
                                        ' example, first {1}, second {2} and third {3,4} give
                                        ' "123" and "124" for 3連単.
                                        If tbl(idx) <> tbl2(kdx) And tbl(idx) <> tbl3(ldx) And tbl2(kdx) <> tbl3(ldx) _
                                            And tbl(idx) > 0 And tbl2(kdx) > 0 And tbl3(ldx) > 0 Then
                                            bet(pos) = tbl(idx) & tbl2(kdx) & tbl3(ldx)
                                            ' ３連複の場合昇順にする
                                            If InStr(ticket, "3連複") > 0 Then
                                                ' For 3連複 the slot is blanked first, so a duplicate
                                                ' leaves it empty. LP6 skips the pos advance, so the
                                                ' next pick reuses that slot.
                                                bet(pos) = ""
                                                boats(1) = tbl(idx)
                                                boats(2) = tbl2(kdx)
                                                boats(3) = tbl3(ldx)

                                                For sortA = 1 To 3
                                                    For sortB = sortA + 1 To 3
                                                        If boats(sortA) > boats(sortB) Then
                                                            tmp = boats(sortA)
                                                            boats(sortA) = boats(sortB)
                                                            boats(sortB) = tmp
                                                        End If
                                                    Next
                                                Next
                                                ' 重複している場合は登録しない
                                                tmp = 11
                                                ' This is the same numeric duplicate test as in the
                                                ' axis path. It runs on the sorted triple, so "213"
                                                ' and "123" count as one pick.
                                                For sortA = 11 To pos
                                                    If Val(bet(tmp)) = Val(boats(1)) & Val(boats(2)) & Val(boats(3)) Then
                                                        GoTo LP6
                                                    End If
                                                    tmp = tmp + 2
                                                Next
                                                bet(pos) = boats(1) & boats(2) & boats(3)
                                            End If
                                            pos = pos + 2
LP6:
                                        End If
                                    Next
                                Next
                            Next
                        End If
                    End If
                    ' フォーメーション
                    idx = 0
                    ' Formation puts the checked boats into boats(0) onward in ascending order,
                    ' and idx ends as their count. This path starts at boats(0), while the other
                    ' paths use boats(1) to boats(3).
                    If RadioButton8.Checked = True Then
                        If CheckedListBox6.GetItemChecked(0) = True Then
                            boats(idx) = 1
                            idx = idx + 1
                        End If
                        If CheckedListBox6.GetItemChecked(1) = True Then
                            boats(idx) = 2
                            idx = idx + 1
                        End If
                        If CheckedListBox6.GetItemChecked(2) = True Then
                            boats(idx) = 3
                            idx = idx + 1
                        End If
                        If CheckedListBox6.GetItemChecked(3) = True Then
                            boats(idx) = 4
                            idx = idx + 1
                        End If
                        If CheckedListBox6.GetItemChecked(4) = True Then
                            boats(idx) = 5
                            idx = idx + 1
                        End If
                        If CheckedListBox6.GetItemChecked(5) = True Then
                            boats(idx) = 6
                            idx = idx + 1
                        End If

                        ' Permutations are written out by hand for 2, 3 or 4 boats, and only the
                        ' four ticket names tested here produce formation picks. 2連単 gives 2, 6 or
                        ' 12 ordered pairs; any other boat count leaves the pick slots untouched.
                        If InStr(ticket, "2連単") > 0 Then
                            If idx = 2 Then
                                bet(11) = boats(0) & boats(1)
                                bet(13) = boats(1) & boats(0)
                            ElseIf idx = 3 Then
                                bet(11) = boats(0) & boats(1)
                                bet(13) = boats(0) & boats(2)
                                bet(15) = boats(1) & boats(0)
                                bet(17) = boats(1) & boats(2)
                                bet(19) = boats(2) & boats(0)
                                bet(21) = boats(2) & boats(1)
                            ElseIf idx = 4 Then
                                bet(11) = boats(0) & boats(1)
                                bet(13) = boats(0) & boats(2)
                                bet(15) = boats(0) & boats(3)
                                bet(17) = boats(1) & boats(0)
                                bet(19) = boats(1) & boats(2)
                                bet(21) = boats(1) & boats(3)
                                bet(23) = boats(2) & boats(0)
                                bet(25) = boats(2) & boats(1)
                                bet(27) = boats(2) & boats(3)
                                bet(29) = boats(3) & boats(0)
                                bet(31) = boats(3) & boats(1)
                                bet(33) = boats(3) & boats(2)

                            End If
                        ElseIf InStr(ticket, "2連複") > 0 Then
                            ' 2連複 gives each unordered pair once, which is 1, 3 or 6 picks. Each
                            ' is already ascending because boats is.
                            If idx = 2 Then
                                bet(11) = boats(0) & boats(1)
                            ElseIf idx = 3 Then
                                bet(11) = boats(0) & boats(1)
                                bet(13) = boats(0) & boats(2)
                                bet(15) = boats(1) & boats(2)
                            ElseIf idx = 4 Then
                                bet(11) = boats(0) & boats(1)
                                bet(13) = boats(0) & boats(2)
                                bet(15) = boats(0) & boats(3)
                                bet(17) = boats(1) & boats(2)
                                bet(19) = boats(1) & boats(3)
                                bet(21) = boats(2) & boats(3)
                            End If
                        ElseIf InStr(ticket, "3連複") > 0 Then
                            ' 3連複 needs 3 or 4 boats and gives 1 or 4 ascending triples.
                            If idx = 3 Then
                                bet(11) = boats(0) & boats(1) & boats(2)
                            ElseIf idx = 4 Then
                                bet(11) = boats(0) & boats(1) & boats(2)
                                bet(13) = boats(0) & boats(1) & boats(3)
                                bet(15) = boats(0) & boats(2) & boats(3)
                                bet(17) = boats(1) & boats(2) & boats(3)
                            End If
                        ElseIf InStr(ticket, "3連単") > 0 Then
                            ' 3連単 gives all 6 orderings of 3 boats, or all 24 ordered triples of 4
                            ' boats.
                            If idx = 3 Then
                                bet(11) = boats(0) & boats(1) & boats(2)
                                bet(13) = boats(0) & boats(2) & boats(1)
                                bet(15) = boats(1) & boats(0) & boats(2)
                                bet(17) = boats(1) & boats(2) & boats(0)
                                bet(19) = boats(2) & boats(0) & boats(1)
                                bet(21) = boats(2) & boats(1) & boats(0)
                            ElseIf idx = 4 Then
                                bet(11) = boats(0) & boats(1) & boats(2)
                                bet(13) = boats(0) & boats(1) & boats(3)
                                bet(15) = boats(0) & boats(2) & boats(1)
                                bet(17) = boats(0) & boats(2) & boats(3)
                                bet(19) = boats(0) & boats(3) & boats(1)
                                bet(21) = boats(0) & boats(3) & boats(2)
                                bet(23) = boats(1) & boats(0) & boats(2)
                                bet(25) = boats(1) & boats(0) & boats(3)
                                bet(27) = boats(1) & boats(2) & boats(0)
                                bet(29) = boats(1) & boats(2) & boats(3)
                                bet(31) = boats(1) & boats(3) & boats(0)
                                bet(33) = boats(1) & boats(3) & boats(2)
                                bet(35) = boats(2) & boats(0) & boats(1)
                                bet(37) = boats(2) & boats(0) & boats(3)
                                bet(39) = boats(2) & boats(1) & boats(0)
                                bet(41) = boats(2) & boats(1) & boats(3)
                                bet(43) = boats(2) & boats(3) & boats(0)
                                bet(45) = boats(2) & boats(3) & boats(1)
                                bet(47) = boats(3) & boats(0) & boats(1)
                                bet(49) = boats(3) & boats(0) & boats(2)
                                bet(51) = boats(3) & boats(1) & boats(0)
                                bet(53) = boats(3) & boats(1) & boats(2)
                                bet(55) = boats(3) & boats(2) & boats(0)
                                bet(57) = boats(3) & boats(2) & boats(1)

                            End If
                        End If
                    End If
                    ' Unless the ticket name contains "人気", bare digit picks get hyphens, using
                    ' the first, second and last characters: "12" becomes "1-2" for two-boat
                    ' tickets and "123" becomes "1-2-3" for three-boat ones. Slots that already
                    ' hold "-" or are blank are left alone, so typed picks such as "1-2" pass
                    ' through unchanged.
                    If InStr(ticket, "人気") = 0 Then
                        ndx = 11
                        ' pos only bounds the loop. ndx walks the odd slots 11 to 89, and the loop
                        ' stops once ndx reaches 91.
                        For pos = 11 To 90
                            If Val(InStr(bet(ndx), "-")) = 0 And Val(bet(ndx)) > 0 Then
                                ' "拡連複" is tested separately because it does not contain "2連".
                                If InStr(ticket, "2連") > 0 Or InStr(ticket, "拡連複") > 0 Then
                                    bet(ndx) = Val(Microsoft.VisualBasic.Left(Trim(bet(ndx)), 1)) & "-" _
                                        & Val(Microsoft.VisualBasic.Right(Trim(bet(ndx)), 1))
                                End If
                                If InStr(ticket, "3連") > 0 Then
                                    bet(ndx) = Val(Microsoft.VisualBasic.Left(Trim(bet(ndx)), 1)) & "-" & Val(Mid(Trim(bet(ndx)), 2, 1)) & "-" _
                                        & Val(Microsoft.VisualBasic.Right(Trim(bet(ndx)), 1))
                                End If
                            End If
                            ndx = ndx + 2
                            If ndx >= 91 Then Exit For
                        Next
                    End If

                    For pos = 91 To 94
                        bet(pos) = ""
                    Next
                    ' The group number is kept in slot 95 and becomes grid column 1, which the
                    ' de-clash loop below compares.
                    bet(95) = groupNo
                    For pos = 96 To 98
                        bet(pos) = ""
                    Next
                    ' Slot 99, the last grid column, is the start time plus 18 minutes: "15:20"
                    ' gives "15:38".
                    tm = CDate(raceTime)
                    tm = tm.AddMinutes(18)
                    bet(99) = Format(tm, "HH:mm")
                    For pos = 100 To 111
                        bet(pos) = ""
                    Next

                    ' Grid columns are 0 row key, 1 group, 2 venue, 3 race, 4 start time, 5 vote
                    ' time, 6 ticket, 7 mode, and 8 and 9 the per-race values. Then come 80
                    ' columns for slots 11 to 90 and finally slot 99; slots 1 and 10 are not
                    ' added.
                    DataGridView2.Rows.Add(bet(0), bet(95), bet(2), bet(3), bet(4), bet(5), bet(6), bet(7), bet(8), bet(9),
                    bet(11), bet(12), bet(13), bet(14), bet(15), bet(16), bet(17), bet(18), bet(19), bet(20),
                    bet(21), bet(22), bet(23), bet(24), bet(25), bet(26), bet(27), bet(28), bet(29), bet(30),
                    bet(31), bet(32), bet(33), bet(34), bet(35), bet(36), bet(37), bet(38), bet(39), bet(40),
                    bet(41), bet(42), bet(43), bet(44), bet(45), bet(46), bet(47), bet(48), bet(49), bet(50),
                    bet(51), bet(52), bet(53), bet(54), bet(55), bet(56), bet(57), bet(58), bet(59), bet(60),
                    bet(61), bet(62), bet(63), bet(64), bet(65), bet(66), bet(67), bet(68), bet(69), bet(70),
                    bet(71), bet(72), bet(73), bet(74), bet(75), bet(76), bet(77), bet(78), bet(79), bet(80),
                    bet(81), bet(82), bet(83), bet(84), bet(85), bet(86), bet(87), bet(88), bet(89), bet(90),
                    bet(99))


                    ' The row number advances only after a row has been added.
                    rowNo = Val(rowNo) + 1
LP2:
                Next
LP1:
            Next

        End If
        ' This de-clash pass covers every ordered pair of grid rows, including rows from earlier
        ' clicks. A row whose vote time equals that of a row in another group, or of a same-group
        ' row at another venue, is moved earlier.
        Dim rowCount As Integer = Val(DataGridView2.RowCount)
        Dim shiftCnt As Integer = 0
        For idx = 0 To Val(rowCount) - 1
            For pos = 0 To Val(rowCount) - 1
                ' Cell 1 is the group and cell 5 the vote time. Example: rows A in group 01 and B
                ' in group 02 are both at 15:19. With idx = A and pos = B, B moves to 15:18;
                ' later, with idx = B and pos = A, the times differ and A stays.
                If Trim(DataGridView2.Rows(idx).Cells(1).Value) <> _
                    Trim(DataGridView2.Rows(pos).Cells(1).Value) And _
                        Trim(DataGridView2.Rows(idx).Cells(5).Value) = _
                            Trim(DataGridView2.Rows(pos).Cells(5).Value) Then

                    ' work is the candidate time. The inner scan looks for a row of another group
                    ' already at that time, and each hit moves the candidate back from that row's
                    ' time by 2, then 3, then 4 minutes, rescanning from the top.
                    tm = CDate(Trim(DataGridView2.Rows(pos).Cells(5).Value))
                    tm = tm.AddMinutes(-1)
                    work = Format(tm, "HH:mm")
                    shiftCnt = 0
200:
                    ' Example: candidate 15:18 and a group 03 row at 15:18 give 15:16. Another
                    ' such row at 15:16 gives 15:13. A third hit moves 4 minutes further back and
                    ' stops, and that last candidate is written without another check.
                    For mdx = 0 To Val(rowCount) - 1
                        If Trim(DataGridView2.Rows(mdx).Cells(1).Value) <> _
                        Trim(DataGridView2.Rows(pos).Cells(1).Value) And
                            Trim(DataGridView2.Rows(mdx).Cells(5).Value) = Trim(work) Then
                            tm = CDate(Trim(DataGridView2.Rows(mdx).Cells(5).Value))
                            ' shiftCnt starts at 0 for each clash, so every clash can use the
                            ' extra 2, 3 and 4 minute steps once each.
                            If shiftCnt = 0 Then tm = tm.AddMinutes(-2)
                            If shiftCnt = 1 Then tm = tm.AddMinutes(-3)
                            If shiftCnt = 2 Then tm = tm.AddMinutes(-4)
                            work = Format(tm, "HH:mm")
                            shiftCnt = shiftCnt + 1
                            If shiftCnt < 3 Then GoTo 200
                            Exit For
                        End If
                    Next
                    ' Row pos takes the candidate even when the scan found nothing, so every clash
                    ' moves the row at least one minute earlier.
                    DataGridView2.Rows(pos).Cells(5).Value = Trim(work)
                End If
                ' Rows in the same group at a different venue (cell 2) with the same vote time are
                ' shifted the same way. The inner scan here still avoids only rows of other
                ' groups.
                If Trim(DataGridView2.Rows(idx).Cells(1).Value) = _
                    Trim(DataGridView2.Rows(pos).Cells(1).Value) And _
                        Trim(DataGridView2.Rows(idx).Cells(2).Value) <> _
                            Trim(DataGridView2.Rows(pos).Cells(2).Value) And
                                Trim(DataGridView2.Rows(idx).Cells(5).Value) = _
                                    Trim(DataGridView2.Rows(pos).Cells(5).Value) Then

                    tm = CDate(Trim(DataGridView2.Rows(pos).Cells(5).Value))
                    tm = tm.AddMinutes(-1)
                    work = Format(tm, "HH:mm")
                    shiftCnt = 0
300:
                    For mdx = 0 To Val(rowCount) - 1
                        If Trim(DataGridView2.Rows(mdx).Cells(1).Value) <> _
                        Trim(DataGridView2.Rows(pos).Cells(1).Value) And
                            Trim(DataGridView2.Rows(mdx).Cells(5).Value) = Trim(work) Then
                            tm = CDate(Trim(DataGridView2.Rows(mdx).Cells(5).Value))
                            If shiftCnt = 0 Then tm = tm.AddMinutes(-2)
                            If shiftCnt = 1 Then tm = tm.AddMinutes(-3)
                            If shiftCnt = 2 Then tm = tm.AddMinutes(-4)
                            work = Format(tm, "HH:mm")
                            shiftCnt = shiftCnt + 1
                            If shiftCnt < 3 Then GoTo 300
                            Exit For
                        End If
                    Next
                    DataGridView2.Rows(pos).Cells(5).Value = Trim(work)
                End If
            Next

        Next
        ' グループ名にロスカットを設定
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 1 Then TextLoss1.Text = Val(Loss1.Text)
        ' Groups 1 to 24 each have their own loss-cut box, and Val(Loss1.Text) is copied into box
        ' N for group N. The group is read from the first two characters of ComboBox14, so "場コード"
        ' or a group above 24 copies nothing.
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 2 Then TextLoss2.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 3 Then TextLoss3.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 4 Then TextLoss4.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 5 Then TextLoss5.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 6 Then TextLoss6.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 7 Then TextLoss7.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 8 Then TextLoss8.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 9 Then TextLoss9.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 10 Then TextLoss10.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 11 Then TextLoss11.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 12 Then TextLoss12.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 13 Then TextLoss13.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 14 Then TextLoss14.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 15 Then TextLoss15.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 16 Then TextLoss16.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 17 Then TextLoss17.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 18 Then TextLoss18.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 19 Then TextLoss19.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 20 Then TextLoss20.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 21 Then TextLoss21.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 22 Then TextLoss22.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 23 Then TextLoss23.Text = Val(Loss1.Text)
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 24 Then TextLoss24.Text = Val(Loss1.Text)

        ' "場コード" groups rows by venue, so no next number is proposed.
        If Trim(ComboBox14.Text) = "場コード" Then GoTo LP7
        ' The next group number is padded to two digits: "03" gives 4 and then "04".
        idx = Val(ComboBox14.Text) + 1
        work = idx
        If idx < 10 Then work = "0" & idx

        ' Numbers already listed in MainTop.ListView6 are skipped in one pass, in list order. With
        ' candidate 04 and items 04 then 05, it becomes 05 and then 06.
        If MainTop.ListView6.Items.Count > 0 Then
            For Each Item As ListViewItem In MainTop.ListView6.Items
                If Trim(Item.Text) = Trim(work) Then
                    idx = idx + 1
                    work = idx
                    If idx < 10 Then work = "0" & idx
                End If
            Next
            ComboBox14.Text = Trim(work)
        Else
            ' With ListView6 empty, the next number is used as it is.
            idx = Val(ComboBox14.Text) + 1
            ComboBox14.Text = idx
            If idx < 10 Then ComboBox14.Text = "0" & idx
        End If

LP7:
        ' ticketTotal holds the count sum of the last race built by direct entry and is 0 when no
        ' such race was built. In that case this warning shows whenever neither distribution mode
        ' is checked.
        If CheckBox1.Checked = False And CheckBox2.Checked = False Then
            If ticketTotal = 0 Then
                MessageBox.Show("枚数指定が選択されていて枚数が指定されていません。" & vbCrLf & _
                                "指定してください。", "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        ' This warning shows only for direct entry, when no Kaim1 box held text in any processed
        ' race.
        If kaimeFlag = 0 And RadioButton1.Checked = True Then
            MessageBox.Show("買い目が指定されていません。指定してください。", _
                            "確認警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

LP8:
        ' Reached from every validation failure as well as at the normal end.
        Button8.Enabled = True

    End Sub
End Class
