' Settings screen for allocation tables. Picking an entry in ComboBox14 copies the matching loss
' value from MainTop into Loss1, and CheckBox1 and CheckBox2 act as a pair where only one can be
' ticked. DataGridView1 and DataGridView3 number their rows themselves, copy a value down a column
' when Enter is pressed, and can be cleared from menu items after a confirmation. Saves1 writes
' DataGridView1 and then DataGridView3 as records 1 and 2 of one random-access file. DataGridView2
' gets the same fill-down behaviour through Enter and a menu item.
Partial Public Class BetToroku3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Folder or drive prefix that Saves1 puts in front of \Vote6\ReiSet.txt; it must hold the
    ''' prefix before Saves1 runs.
    ''' </summary>
    Dim Drv As String

    ''' <summary>
    ''' The Enter handlers and the fill-down menu move focus here so the grid leaves edit mode
    ''' before its cells are rewritten.
    ''' </summary>
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents ComboBox6 As ComboBox
    ''' <summary>
    ''' Column 0 holds a row number and column 1 a value; Saves1 stores this grid as record 2.
    ''' </summary>
    Friend WithEvents DataGridView3 As DataGridView
    ''' <summary>
    ''' Same layout as DataGridView3; Saves1 stores this grid as record 1.
    ''' </summary>
    Friend WithEvents DataGridView1 As DataGridView

    ''' <summary>
    ''' The number is read from the first two characters of the trimmed text, so "3 …" gives 3 and
    ''' Lost3 is used, while "12…" gives Lost12. Anything outside 1 to 24, or text with no leading
    ''' digits, leaves Loss1 unchanged. The copied value also goes through Val, so "1,500" becomes 1
    ''' because Val stops at the comma.
    ''' </summary>
    Private Sub ComboBox14_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox14.SelectedIndexChanged

        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 1 Then
            Loss1.Text = Val(MainTop.Lost1.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 2 Then
            Loss1.Text = Val(MainTop.Lost2.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 3 Then
            Loss1.Text = Val(MainTop.Lost3.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 4 Then
            Loss1.Text = Val(MainTop.Lost4.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 5 Then
            Loss1.Text = Val(MainTop.Lost5.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 6 Then
            Loss1.Text = Val(MainTop.Lost6.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 7 Then
            Loss1.Text = Val(MainTop.Lost7.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 8 Then
            Loss1.Text = Val(MainTop.Lost8.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 9 Then
            Loss1.Text = Val(MainTop.Lost9.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 10 Then
            Loss1.Text = Val(MainTop.Lost10.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 11 Then
            Loss1.Text = Val(MainTop.Lost11.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 12 Then
            Loss1.Text = Val(MainTop.Lost12.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 13 Then
            Loss1.Text = Val(MainTop.Lost13.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 14 Then
            Loss1.Text = Val(MainTop.Lost14.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 15 Then
            Loss1.Text = Val(MainTop.Lost15.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 16 Then
            Loss1.Text = Val(MainTop.Lost16.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 17 Then
            Loss1.Text = Val(MainTop.Lost17.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 18 Then
            Loss1.Text = Val(MainTop.Lost18.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 19 Then
            Loss1.Text = Val(MainTop.Lost19.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 20 Then
            Loss1.Text = Val(MainTop.Lost20.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 21 Then
            Loss1.Text = Val(MainTop.Lost21.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 22 Then
            Loss1.Text = Val(MainTop.Lost22.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 23 Then
            Loss1.Text = Val(MainTop.Lost23.Text)
        End If
        If Val(Microsoft.VisualBasic.Left(Trim(ComboBox14.Text), 2)) = 24 Then
            Loss1.Text = Val(MainTop.Lost24.Text)
        End If

    End Sub

    ''' <summary>
    ''' Unticking one box never ticks the other, so both can end up clear. Setting CheckBox2 to
    ''' False does raise its handler, but that handler only acts on True, so the two handlers cannot
    ''' loop.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            CheckBox2.Checked = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            CheckBox1.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Both grids share one ChecKClass4 buffer, and its record length sets the file layout. Slot
    ''' 250 holds the row count, so each grid must have at most 250 rows. Record 2 reuses the buffer
    ''' without clearing it, so entries past DataGridView3's row count still hold DataGridView1's
    ''' values, and a reader must rely on slot 250.
    ''' </summary>
    Private Sub Saves1()
        Dim File As String
        Dim ReADS11 As New ChecKClass4
        Dim i As Integer
        Dim fileNumber As Short
        ' An upper bound of 250 gives 251 entries, indexed 0 to 250.
        ReADS11.Checked = New String(250) {}
        ReADS11.TextBox = New String(250) {}
        File = Drv & "\Vote6\ReiSet.txt"

        ' FreeFile returns a file number that is not in use, so the open cannot collide with
        ' another open file.
        fileNumber = FreeFile()
        FileOpen(fileNumber, File, OpenMode.Random _
                , , , Len(ReADS11))


        For i = 0 To DataGridView1.RowCount - 1
            ReADS11.Checked(i) = Val(DataGridView1.Rows(i).Cells(0).Value)
            ReADS11.TextBox(i) = Val(DataGridView1.Rows(i).Cells(1).Value)
        Next i

        ReADS11.TextBox(250) = DataGridView1.RowCount

        ' The record number is given explicitly, so saving again overwrites records 1 and 2 in
        ' place instead of appending.
        FilePut(fileNumber, ReADS11, 1)

        For i = 0 To DataGridView3.RowCount - 1
            ReADS11.Checked(i) = Val(DataGridView3.Rows(i).Cells(0).Value)
            ReADS11.TextBox(i) = Val(DataGridView3.Rows(i).Cells(1).Value)
        Next i

        ReADS11.TextBox(250) = DataGridView3.RowCount

        FilePut(fileNumber, ReADS11, 2)

        FileClose(fileNumber)

    End Sub

    ''' <summary>
    ''' The drop-down is closed at once, so the combo box works like a button. It moves
    ''' DataGridView1 between two fixed points, and any position other than (891, 37) sends the grid
    ''' there.
    ''' </summary>
    Private Sub ComboBox6_Click(sender As Object, e As EventArgs) Handles ComboBox6.Click
        ComboBox6.DroppedDown = False
        If DataGridView1.Location = New Point(891, 37) Then
            DataGridView1.Location = New Point(504, 58)
        Else
            DataGridView1.Location = New Point(891, 37)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as ComboBox6, for DataGridView3 between (1002, 36) and (604, 58).
    ''' </summary>
    Private Sub ComboBox7_Click(sender As Object, e As EventArgs) Handles ComboBox7.Click
        ComboBox7.DroppedDown = False
        If DataGridView3.Location = New Point(1002, 36) Then
            DataGridView3.Location = New Point(604, 58)
        Else
            DataGridView3.Location = New Point(1002, 36)
        End If
    End Sub

    ''' <summary>
    ''' The row numbered is the one before the row whose state changed, except at index 0. For
    ''' example, a change on row 3 fills row 2's column 0 with 3 if that cell parses to 0. Numbers
    ''' the user has already typed are kept.
    ''' </summary>
    Private Sub DataGridView1_RowStateChanged(sender As Object, e As DataGridViewRowStateChangedEventArgs) Handles DataGridView1.RowStateChanged
        Dim r As Integer

        r = e.Row.Index

        If r > 0 Then r = r - 1

        ' Guards against indexing an empty grid.
        If DataGridView1.RowCount > 0 Then
            If Val(DataGridView1.Rows(r).Cells(0).Value) = 0 Then
                DataGridView1.Rows(r).Cells(0).Value = r + 1
            End If
        End If

    End Sub

    Private Sub DataGridView3_RowStateChanged(sender As Object, e As DataGridViewRowStateChangedEventArgs) Handles DataGridView3.RowStateChanged
        Dim r As Integer

        r = e.Row.Index

        If r > 0 Then r = r - 1

        If DataGridView3.RowCount > 0 Then
            If Val(DataGridView3.Rows(r).Cells(0).Value) = 0 Then
                DataGridView3.Rows(r).Cells(0).Value = r + 1
            End If
        End If

    End Sub


    ''' <summary>
    ''' Pressing Enter copies the cell above the current cell into the current row and every row
    ''' below it, in the same column. With the current cell at row 2, column 1 and five rows, the
    ''' value of row 1 is written into rows 2, 3 and 4. On row 0 nothing happens. The copied text is
    ''' trimmed.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress

        Dim MaxRow As Integer
        Dim FocusRow As Integer
        Dim FocusCol As Integer
        Dim i As Integer
        Dim TYP As String

        If e.KeyChar = Chr(13) Then

            TextBox65.Select()
            FocusRow = DataGridView1.CurrentCell.RowIndex
            FocusCol = DataGridView1.CurrentCell.ColumnIndex

            MaxRow = DataGridView1.RowCount


            If FocusRow < 1 Then Exit Sub
            TYP = DataGridView1.Rows(FocusRow - 1).Cells(FocusCol).Value

            For i = FocusRow To MaxRow - 1

                DataGridView1.Rows(i).Cells(FocusCol).Value = Trim(TYP)

            Next

        End If

    End Sub
    ''' <summary>
    ''' Same fill-down as DataGridView1_KeyPress, applied to DataGridView3.
    ''' </summary>
    Private Sub DataGridView3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView3.KeyPress

        Dim MaxRow As Integer
        Dim FocusRow As Integer
        Dim FocusCol As Integer
        Dim i As Integer
        Dim TYP As String

        If e.KeyChar = Chr(13) Then

            TextBox65.Select()
            FocusRow = DataGridView3.CurrentCell.RowIndex
            FocusCol = DataGridView3.CurrentCell.ColumnIndex

            MaxRow = DataGridView3.RowCount


            If FocusRow < 1 Then Exit Sub
            TYP = DataGridView3.Rows(FocusRow - 1).Cells(FocusCol).Value

            For i = FocusRow To MaxRow - 1

                DataGridView3.Rows(i).Cells(FocusCol).Value = Trim(TYP)

            Next

        End If

    End Sub

    ''' <summary>
    ''' Only DataGridView1 is cleared. Because No is the default button, pressing Enter on the
    ''' dialog keeps the data.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click

        Dim result As DialogResult

        result = MessageBox.Show(
"すべて削除しますか?",
            "データ確認",
            MessageBoxButtons.YesNo,
            MessageBoxIcon.Exclamation,
            MessageBoxDefaultButton.Button2)

        If result = DialogResult.Yes Then
            '「はい」がクリックされたとき
            DataGridView1.Rows.Clear()


        End If

    End Sub

    ''' <summary>
    ''' Same confirmation as ToolStripMenuItem3, but it clears DataGridView3.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Dim result As DialogResult

        result = MessageBox.Show(
"すべて削除しますか?",
            "データ確認",
            MessageBoxButtons.YesNo,
            MessageBoxIcon.Exclamation,
            MessageBoxDefaultButton.Button2)

        If result = DialogResult.Yes Then
            '「はい」がクリックされたとき
            DataGridView3.Rows.Clear()


        End If
    End Sub

    ''' <summary>
    ''' The number in front of each ListView6 item's text indexes lw1, so it must lie between 0 and
    ''' 24 or an IndexOutOfRangeException is raised.
    ''' </summary>
    Private Sub ComboBox14_Click(sender As Object, e As EventArgs) Handles ComboBox14.Click
        Dim lw1(24) As Integer
        Dim k As Integer

        If MainTop.ListView6.Items.Count > 0 Then
            For Each myItem As ListViewItem In MainTop.ListView6.Items
                k = Val(myItem.Text)
                lw1(k) = 10
            Next
        End If

    End Sub

    ''' <summary>
    ''' Column 7 is fixed. The value in the current row, not the row above, is copied into that row
    ''' and every row below it. With the current cell at row 4, rows 4 onward all receive row 4's
    ''' trimmed value.
    ''' </summary>
    Private Sub すべて同じ配分方法ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles すべて同じ配分方法ToolStripMenuItem.Click
        Dim FocusRow As Integer
        Dim FocusCol As Integer
        Dim MaxRow As Integer
        Dim i As Integer
        Dim Typs As String

        TextBox65.Select()
        FocusRow = DataGridView2.CurrentCell.RowIndex
        FocusCol = 7

        MaxRow = DataGridView2.RowCount


        Typs = DataGridView2.Rows(FocusRow).Cells(FocusCol).Value

        For i = FocusRow To MaxRow - 1

            DataGridView2.Rows(i).Cells(FocusCol).Value = Trim(Typs)

        Next

    End Sub

    ''' <summary>
    ''' The source row lies two rows above the current cell. Current row 1 maps to 0 and row 0 stays
    ''' 0, so on row 5 the value of row 3 is copied into rows 3 to the end. Focus is not moved to
    ''' TextBox65 here.
    ''' </summary>
    Private Sub DataGridView2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView2.KeyPress

        Dim MaxRow As Integer
        Dim FocusRow As Integer
        Dim FocusCol As Integer
        Dim i As Integer
        Dim Typs As String

        If e.KeyChar = Chr(13) Then

            FocusRow = DataGridView2.CurrentCell.RowIndex
            If FocusRow = 1 Then FocusRow = 0
            If FocusRow >= 2 Then FocusRow = DataGridView2.CurrentCell.RowIndex - 2

            FocusCol = DataGridView2.CurrentCell.ColumnIndex

            MaxRow = DataGridView2.RowCount

            Typs = DataGridView2.Rows(FocusRow).Cells(FocusCol).Value

            For i = FocusRow To MaxRow - 1

                DataGridView2.Rows(i).Cells(FocusCol).Value = Trim(Typs)

            Next

        End If

    End Sub

End Class
