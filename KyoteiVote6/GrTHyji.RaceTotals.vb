' Rebuilds a per-race tally whenever Label1's text changes. It zeroes twelve groups of THK/THM/THR
' counter labels and copies into ListView1 every row of MainTop.ListView4 whose column 95 matches
' Label1. Each copied row is sorted by the leading number in column 3 (1 to 12), which picks the
' counter group and PictureBox the row updates. Rows with a positive column 7, a 成功 marker in
' column 8 and no 不的中投票 marker add to THvote1 and THvote2 and get Hazure.jpg; other rows get
' Misyri.jpg, and status words in columns 1 and 8 can then replace that image. Running totals live
' only as label text, read back with Val at each step, and THvote3 is derived from them after the
' loop.
Imports System.IO.Compression
Partial Public Class GrTHyji
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Totals are rebuilt from scratch for the twelve numbered groups on every Label1 change, so
    ''' the handler can run repeatedly for different Label1 values without the per-group counters
    ''' mixing races.
    ''' </summary>
    Private Sub Label1_TextChanged(sender As Object, e As EventArgs) Handles Label1.TextChanged
        ' Mono's PictureBox throws where .NET ignores an ImageLocation set while a load runs.
        On Error Resume Next

        ' Each number 1 to 12 has three labels: THK holds the column 7 total scaled by 100, THM
        ' the column 10 total, and THR their difference. The Integer 0 becomes the text "0" on
        ' assignment, so the Val reads below start from zero rather than from the previous race's
        ' figures.
        THK1_1.Text = 0
        THR1_1.Text = 0
        THM1_1.Text = 0
        THK1_2.Text = 0
        THR1_2.Text = 0
        THM1_2.Text = 0
        THK1_3.Text = 0
        THR1_3.Text = 0
        THM1_3.Text = 0
        THK1_4.Text = 0
        THR1_4.Text = 0
        THM1_4.Text = 0
        THK1_5.Text = 0
        THR1_5.Text = 0
        THM1_5.Text = 0
        THK1_6.Text = 0
        THR1_6.Text = 0
        THM1_6.Text = 0
        THK1_7.Text = 0
        THR1_7.Text = 0
        THM1_7.Text = 0
        THK1_8.Text = 0
        THR1_8.Text = 0
        THM1_8.Text = 0
        THK1_9.Text = 0
        THR1_9.Text = 0
        THM1_9.Text = 0
        THK1_10.Text = 0
        THR1_10.Text = 0
        THM1_10.Text = 0
        THK1_11.Text = 0
        THR1_11.Text = 0
        THM1_11.Text = 0
        THK1_12.Text = 0
        THR1_12.Text = 0
        THM1_12.Text = 0
        ' BBN1 is cleared but not refilled in this handler. Label3 and Label4 must start empty
        ' because the "fill only if empty" tests below depend on it.
        BBN1.Text = ""
        Label3.Text = ""
        Label4.Text = ""

        ' vi counts matching rows and indexes ListView1. ListView1.Items(vi) is the row just added
        ' only if ListView1 holds no rows when the handler starts; nothing in this handler clears
        ' it.
        Dim vi As Integer = 0

        ' Rows are visited in MainTop.ListView4 order, and that order decides which row fills
        ' Label3 and Label4 and which image wins when two rows share a number. The source rows are
        ' only read, never changed.
        For Each LItem As ListViewItem In MainTop.ListView4.Items

            ' Both sides go through Val, so the match is numeric rather than textual. For example,
            ' Label1 "7" matches a column 95 of "7", "07" or "7.0".
            If Val(LItem.SubItems(95).Text) = Val(Label1.Text) Then
                ' A ListViewItem can belong to only one ListView at a time, so each record is
                ' cloned. Adding the original item from MainTop.ListView4 would throw. Mono's Clone
                ' leaves the copied subitems owned by the original, so a new item takes them over.
                ListView1.Items.Add(New ListViewItem(CType(LItem.Clone, ListViewItem).SubItems.Cast(Of ListViewItem.ListViewSubItem).ToArray(), -1) With {.Checked = LItem.Checked})

                ' The row counts as a success only if all three tests hold: column 7 is above
                ' zero, column 8 contains 成功, and column 8 of the source row does not contain
                ' 不的中投票. InStr returns 0 when the marker is absent, so "> 0" means found and "= 0"
                ' means not found.
                If Val(ListView1.Items(vi).SubItems(7).Text) > 0 And Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成功")) > 0 And Val(InStr(LItem.SubItems(8).Text, "不的中投票")) = 0 Then
                    ' Column 7 is multiplied by 100 before being added, the same scaling used for
                    ' the THK labels; column 10 is added unscaled. THvote1 and THvote2 are not
                    ' zeroed at the top of the handler, so these sums build on whatever the labels
                    ' held on entry.
                    THvote1.Text = Val(THvote1.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THvote2.Text = Val(THvote2.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    ' Label3 was cleared at the top, so only the first successful row sets it;
                    ' later successful rows leave it alone.
                    If Trim(Label3.Text) = "" Then
                        Label3.Text = Trim(ListView1.Items(vi).SubItems(2).Text)
                    End If
                    ' As with Label3, Label4 keeps the column 95 text of the first successful row.
                    ' Because of the match test above, that text is numerically equal to Label1.
                    If Trim(Label4.Text) = "" Then
                        Label4.Text = Trim(ListView1.Items(vi).SubItems(95).Text)
                    End If
                    ' The number comes from the first two characters of trimmed column 3, read
                    ' with Val, which stops at the first non-digit. "3R" gives 3 and "11R" gives
                    ' 11. The twelve tests all check the same value, so at most one PictureBox
                    ' changes; a value outside 1 to 12 changes none.
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 1 Then PictureBox1.ImageLocation = Application.StartupPath & "\Hazure.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 2 Then PictureBox2.ImageLocation = Application.StartupPath & "\Hazure.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 3 Then PictureBox3.ImageLocation = Application.StartupPath & "\Hazure.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 4 Then PictureBox4.ImageLocation = Application.StartupPath & "\Hazure.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 5 Then PictureBox5.ImageLocation = Application.StartupPath & "\Hazure.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 6 Then PictureBox6.ImageLocation = Application.StartupPath & "\Hazure.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 7 Then PictureBox7.ImageLocation = Application.StartupPath & "\Hazure.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 8 Then PictureBox8.ImageLocation = Application.StartupPath & "\Hazure.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 9 Then PictureBox9.ImageLocation = Application.StartupPath & "\Hazure.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 10 Then PictureBox10.ImageLocation = Application.StartupPath & "\Hazure.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 11 Then PictureBox11.ImageLocation = Application.StartupPath & "\Hazure.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 12 Then PictureBox12.ImageLocation = Application.StartupPath & "\Hazure.jpg"

                Else
                    ' Every row that failed the success test gets Misyri.jpg in its numbered
                    ' PictureBox. That includes rows with a zero column 7 and rows marked 不的中投票,
                    ' so every matched row numbered 1 to 12 gets an image here or in the Hazure
                    ' branch.
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 1 Then PictureBox1.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 2 Then PictureBox2.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 3 Then PictureBox3.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 4 Then PictureBox4.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 5 Then PictureBox5.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 6 Then PictureBox6.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 7 Then PictureBox7.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 8 Then PictureBox8.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 9 Then PictureBox9.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 10 Then PictureBox10.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 11 Then PictureBox11.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                    If Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 12 Then PictureBox12.ImageLocation = Application.StartupPath & "\Misyri.jpg"
                End If

                ' The empty Then branch skips rows whose column 8 contains 不的中投票. They add nothing
                ' to the per-number counters and get no status image, so they keep the Misyri.jpg
                ' set just above.
                If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "不的中投票")) > 0 Then
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 1 Then
                    ' Each group's totals accumulate across every matching row with the same
                    ' column 3 number, using the same scaling as THvote1.
                    THK1_1.Text = Val(THK1_1.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    ' Column 10 is summed unscaled, matching how THvote2 is built.
                    THM1_1.Text = Val(THM1_1.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    ' THR is recomputed from the two running totals rather than incremented.
                    ' Example: a first row with 3 and 0 gives THK 300, THM 0, THR -300; a second
                    ' row with 2 and 900 gives THK 500, THM 900, THR 400.
                    THR1_1.Text = Val(THM1_1.Text) - Val(THK1_1.Text)
                    ' These image checks run in order, each replacing the previous location, so
                    ' the last matching one wins. A row with 的中 in column 1 and 失敗 in column 8
                    ' ends on NG.jpg. Only the 的中 check reads column 1; the rest read column 8.
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox1.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    ' A status match here replaces whatever the success test chose, including a
                    ' Teki2.jpg just set.
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox1.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox1.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    ' 失敗 is checked after 停止 and 見送, so it takes precedence over both when column
                    ' 8 holds more than one of them.
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox1.ImageLocation = Application.StartupPath & "\NG.jpg"
                    ' 成績 is checked last, so when present it outranks every earlier marker and
                    ' shows Skip.jpg, the same image as 見送.
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox1.ImageLocation = Application.StartupPath & "\Skip.jpg"
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 2 Then
                    ' Same accumulation and image precedence as group 1, applied to the _2 labels
                    ' and PictureBox2. Groups 3 to 12 below follow the identical pattern with
                    ' their own suffix.
                    THK1_2.Text = Val(THK1_2.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THM1_2.Text = Val(THM1_2.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    THR1_2.Text = Val(THM1_2.Text) - Val(THK1_2.Text)
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox2.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox2.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox2.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox2.ImageLocation = Application.StartupPath & "\NG.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox2.ImageLocation = Application.StartupPath & "\Skip.jpg"
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 3 Then
                    ' Group 3 totals, computed the same way: THK adds column 7 times 100, THM adds
                    ' column 10, and THR is their difference.
                    THK1_3.Text = Val(THK1_3.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THM1_3.Text = Val(THM1_3.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    THR1_3.Text = Val(THM1_3.Text) - Val(THK1_3.Text)
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox3.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox3.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox3.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox3.ImageLocation = Application.StartupPath & "\NG.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox3.ImageLocation = Application.StartupPath & "\Skip.jpg"
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 4 Then
                    THK1_4.Text = Val(THK1_4.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THM1_4.Text = Val(THM1_4.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    THR1_4.Text = Val(THM1_4.Text) - Val(THK1_4.Text)
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox4.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox4.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox4.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox4.ImageLocation = Application.StartupPath & "\NG.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox4.ImageLocation = Application.StartupPath & "\Skip.jpg"
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 5 Then
                    ' Group 5 follows the same rules; a row reaches here only if its column 3
                    ' number is exactly 5 and column 8 lacks 不的中投票.
                    THK1_5.Text = Val(THK1_5.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THM1_5.Text = Val(THM1_5.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    THR1_5.Text = Val(THM1_5.Text) - Val(THK1_5.Text)
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox5.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox5.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox5.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox5.ImageLocation = Application.StartupPath & "\NG.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox5.ImageLocation = Application.StartupPath & "\Skip.jpg"
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 6 Then
                    THK1_6.Text = Val(THK1_6.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THM1_6.Text = Val(THM1_6.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    THR1_6.Text = Val(THM1_6.Text) - Val(THK1_6.Text)
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox6.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox6.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox6.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox6.ImageLocation = Application.StartupPath & "\NG.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox6.ImageLocation = Application.StartupPath & "\Skip.jpg"
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 7 Then
                    THK1_7.Text = Val(THK1_7.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THM1_7.Text = Val(THM1_7.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    THR1_7.Text = Val(THM1_7.Text) - Val(THK1_7.Text)
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox7.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox7.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox7.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox7.ImageLocation = Application.StartupPath & "\NG.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox7.ImageLocation = Application.StartupPath & "\Skip.jpg"
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 8 Then
                    ' Group 8: the totals are cumulative, so two rows numbered 8 both contribute
                    ' before THR is recomputed.
                    THK1_8.Text = Val(THK1_8.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THM1_8.Text = Val(THM1_8.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    THR1_8.Text = Val(THM1_8.Text) - Val(THK1_8.Text)
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox8.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox8.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox8.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox8.ImageLocation = Application.StartupPath & "\NG.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox8.ImageLocation = Application.StartupPath & "\Skip.jpg"
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 9 Then
                    THK1_9.Text = Val(THK1_9.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THM1_9.Text = Val(THM1_9.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    THR1_9.Text = Val(THM1_9.Text) - Val(THK1_9.Text)
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox9.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox9.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox9.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox9.ImageLocation = Application.StartupPath & "\NG.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox9.ImageLocation = Application.StartupPath & "\Skip.jpg"
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 10 Then
                    ' Group 10 needs a two-digit column 3 prefix such as "10R". A prefix like "1
                    ' 0" would be read by Val as 10 too, since Val ignores embedded spaces.
                    THK1_10.Text = Val(THK1_10.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THM1_10.Text = Val(THM1_10.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    THR1_10.Text = Val(THM1_10.Text) - Val(THK1_10.Text)
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox10.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox10.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox10.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox10.ImageLocation = Application.StartupPath & "\NG.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox10.ImageLocation = Application.StartupPath & "\Skip.jpg"
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 11 Then
                    THK1_11.Text = Val(THK1_11.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THM1_11.Text = Val(THM1_11.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    THR1_11.Text = Val(THM1_11.Text) - Val(THK1_11.Text)
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox11.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox11.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox11.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox11.ImageLocation = Application.StartupPath & "\NG.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox11.ImageLocation = Application.StartupPath & "\Skip.jpg"
                ElseIf Val(Strings.Left(Trim(ListView1.Items(vi).SubItems(3).Text), 2)) = 12 Then
                    ' Group 12 is the last branch. A number of 0 or above 12 falls through every
                    ' ElseIf and leaves all counters and images untouched.
                    THK1_12.Text = Val(THK1_12.Text) + Val(ListView1.Items(vi).SubItems(7).Text) * 100
                    THM1_12.Text = Val(THM1_12.Text) + Val(ListView1.Items(vi).SubItems(10).Text)
                    THR1_12.Text = Val(THM1_12.Text) - Val(THK1_12.Text)
                    ' As in the other groups, the column 1 的中 test runs first so that any column 8
                    ' status marker can replace Teki2.jpg.
                    If Val(InStr(ListView1.Items(vi).SubItems(1).Text, "的中")) > 0 Then PictureBox12.ImageLocation = Application.StartupPath & "\Teki2.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "停止")) > 0 Then PictureBox12.ImageLocation = Application.StartupPath & "\Stop.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "見送")) > 0 Then PictureBox12.ImageLocation = Application.StartupPath & "\Skip.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "失敗")) > 0 Then PictureBox12.ImageLocation = Application.StartupPath & "\NG.jpg"
                    If Val(InStr(ListView1.Items(vi).SubItems(8).Text, "成績")) > 0 Then PictureBox12.ImageLocation = Application.StartupPath & "\Skip.jpg"
                End If

                ' vi advances only for rows that passed the column 95 match, keeping it in step
                ' with the rows this call appended to ListView1.
                vi = vi + 1
            End If
        Next

        ' THvote3 is derived once, after every row has been added, as column 10 total minus scaled
        ' column 7 total. With THvote1 500 and THvote2 900 it shows 400. It is recomputed even
        ' when no row matched, from whatever THvote1 and THvote2 already held.
        THvote3.Text = Val(THvote2.Text) - Val(THvote1.Text)

    End Sub


End Class
