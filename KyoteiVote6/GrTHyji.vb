' Sets up a window listing boat-race bets in a wide detail grid, with twelve picture boxes that
' each hold three controls. All the work happens in the Load handler: it centers the form over
' MainTop, configures ListView1, adds 85 ColHeader columns in a fixed order, then moves THK1_n,
' THR1_n and THM1_n into PictureBoxn for n from 1 to 12. The column order fixes the sub-item index
' of every value, so any code that fills or reads rows depends on it. Load fires once per form
' instance before it is first shown, so the columns are added only once.
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.Drawing.Printing

Partial Public Class GrTHyji
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form first loads, so the size used for centering is the form's own design size
    ''' and the grid exists with no columns until this handler adds them.
    ''' </summary>
    Private Sub GrTHyji_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Centers the form over MainTop's bounds; "/" yields a Double, so CInt rounds it, with
        ' halves going to the even integer. For example, MainTop.Left 100, MainTop.Width 1000 and
        ' Me.Width 601 give 100 + 199.5, which rounds to 300. If this form is wider than MainTop,
        ' the result falls left of MainTop.Left.
        Me.Left = CInt(MainTop.Left + (MainTop.Width - Me.Width) / 2)
        Me.Top = CInt(MainTop.Top + (MainTop.Height - Me.Height) / 2)

        ' Column headers and sub-items are only shown in Details view, so the other grid settings
        ' and the columns below depend on this mode.
        ListView1.View = View.Details
        ListView1.GridLines = True
        ' Gives every row a check box, drawn in the first column, so checked rows can be read back
        ' through the item Checked state or CheckedItems.
        ListView1.CheckBoxes = True

        ' Columns are positional: "No" is index 0, the venue, race, deadline, ticket, counts,
        ' result status, dividend and payout follow, and "払戻" ends up at index 10. Each ColHeader
        ' gets a header text, a width in pixels, an alignment and a flag.
        ListView1.Columns.Add(New ColHeader("No", 80, HorizontalAlignment.Left, True))
        ListView1.Columns.Add(New ColHeader("成績", 200, HorizontalAlignment.Left, True))
        ListView1.Columns.Add(New ColHeader("競艇場", 100, HorizontalAlignment.Left, True))
        ListView1.Columns.Add(New ColHeader("レース", 55, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("投票締切", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("投票時間", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("舟券", 90, HorizontalAlignment.Left, True))
        ListView1.Columns.Add(New ColHeader("投票枚数", 70, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("成立状況", 100, HorizontalAlignment.Left, True))
        ListView1.Columns.Add(New ColHeader("配当", 80, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("払戻", 80, HorizontalAlignment.Right, True))
        ' Starts 29 alternating pairs of combination (買目) and count (枚数) columns, running from
        ' index 11 to 68. Combinations sit at odd indices and counts at even indices, so pair k,
        ' counting from 0, uses indices 11 + 2k and 12 + 2k; the last pair, k = 28, uses 67 and
        ' 68.
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("買目", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("枚数", 50, HorizontalAlignment.Right, True))
        ' Trailing settings and status columns start here at index 69, after the last count column
        ' at 68. The final one, "時間確認", ends up at index 84.
        ListView1.Columns.Add(New ColHeader("利益目標", 100, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("振分配分", 100, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("配分方式", 100, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("日付", 90, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("Gr番号", 120, HorizontalAlignment.Left, True))
        ListView1.Columns.Add(New ColHeader("展示", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("波", 50, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("風", 50, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("成績時間", 90, HorizontalAlignment.Center, True))
        ' This second "成績" column sits at index 78 and is only 6 pixels wide, so it is nearly
        ' hidden. Because the same header text also appears at index 1, and "買目" and "枚数" repeat
        ' 29 times, columns must be found by index, not by header text.
        ListView1.Columns.Add(New ColHeader("成績", 6, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("オッズ", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("ログイン", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("ページ", 80, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("ログアウト", 90, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("配分処理", 90, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("時間確認", 90, HorizontalAlignment.Center, True))
        ' Controls.Add moves each control out of its current parent and into the picture box, so
        ' it then draws on top of the box and is clipped by it. From here on, its Location is
        ' measured from the picture box's top-left corner rather than from the form's.
        PictureBox1.Controls.Add(Me.THK1_1)
        PictureBox1.Controls.Add(Me.THR1_1)
        PictureBox1.Controls.Add(Me.THM1_1)
        PictureBox2.Controls.Add(Me.THK1_2)
        PictureBox2.Controls.Add(Me.THR1_2)
        PictureBox2.Controls.Add(Me.THM1_2)
        PictureBox3.Controls.Add(Me.THK1_3)
        PictureBox3.Controls.Add(Me.THR1_3)
        PictureBox3.Controls.Add(Me.THM1_3)
        PictureBox4.Controls.Add(Me.THK1_4)
        PictureBox4.Controls.Add(Me.THR1_4)
        PictureBox4.Controls.Add(Me.THM1_4)
        PictureBox5.Controls.Add(Me.THK1_5)
        PictureBox5.Controls.Add(Me.THR1_5)
        PictureBox5.Controls.Add(Me.THM1_5)
        PictureBox6.Controls.Add(Me.THK1_6)
        PictureBox6.Controls.Add(Me.THR1_6)
        PictureBox6.Controls.Add(Me.THM1_6)
        PictureBox7.Controls.Add(Me.THK1_7)
        PictureBox7.Controls.Add(Me.THR1_7)
        PictureBox7.Controls.Add(Me.THM1_7)
        PictureBox8.Controls.Add(Me.THK1_8)
        PictureBox8.Controls.Add(Me.THR1_8)
        PictureBox8.Controls.Add(Me.THM1_8)
        PictureBox9.Controls.Add(Me.THK1_9)
        PictureBox9.Controls.Add(Me.THR1_9)
        PictureBox9.Controls.Add(Me.THM1_9)
        PictureBox10.Controls.Add(Me.THK1_10)
        PictureBox10.Controls.Add(Me.THR1_10)
        PictureBox10.Controls.Add(Me.THM1_10)
        PictureBox11.Controls.Add(Me.THK1_11)
        PictureBox11.Controls.Add(Me.THR1_11)
        PictureBox11.Controls.Add(Me.THM1_11)
        ' The suffix number always matches the picture box number, so controls 1_12 go into
        ' PictureBox12. Each box receives exactly one THK, one THR and one THM control.
        PictureBox12.Controls.Add(Me.THK1_12)
        PictureBox12.Controls.Add(Me.THR1_12)
        PictureBox12.Controls.Add(Me.THM1_12)
    End Sub
End Class
