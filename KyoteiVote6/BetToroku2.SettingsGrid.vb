' Fills and maintains two grids on the BetToroku2 form. DataGridView1 becomes a numbered settings
' table with one row per DataGridView2 row, loaded from the first record of Vote6\Inpot.txt when
' that file exists. DataGridView2 holds entries whose time column (cell 5) is moved earlier to
' separate clashing times. Label1_TextChanged does both jobs when Label1 takes a non-zero value,
' so DataGridView2 must already be filled by then. Enter in either grid copies the value above
' down the column, and each radio-button handler acts as a one-shot command that, after a Yes,
' overwrites one whole column of DataGridView2 with a fixed label or with the matching
' DataGridView1 column.
Option Strict Off

Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports ICSharpCode.SharpZipLib.Zip


Partial Public Class BetToroku2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Folder prefix that the Vote6\Inpot.txt path is built from in Label1_TextChanged.
    ''' </summary>
    Dim Drv As String

    ''' <summary>
    ''' Appends DataGridView1 rows, as many as DataGridView2 has, then walks every pair of
    ''' DataGridView2 rows and shifts clashing times in cell 5 earlier.
    ''' </summary>
    Private Sub Label1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.TextChanged
        ' Any runtime error, such as a failed file read or a failed date conversion, moves on to
        ' the next statement instead of ending the handler.
        On Error Resume Next
        ' Val gives 0 for empty or non-numeric text, so only a label starting with a non-zero
        ' number runs the rest.
        If Val(Label1.Text) = 0 Then Exit Sub

        Dim ChecKClass4 As Module1.ChecKClass4

        Dim All_Check(300) As String
        Dim All_Textbox(300) As String
        Dim All_Yobi(300) As String
        Dim Flg As Integer
        Dim I As Integer
        Dim Max As Integer
        Dim No As String
        Dim ReadCnt As Integer

        Dim PathName As String
        Dim FileNo As Short
        Dim J As Integer
        Dim K As Integer
        Dim L As Integer
        Dim DTime As Date

        ' The three arrays get 301 elements (0 to 300) before Len and FileGet use the structure,
        ' which fixes the record size.
        ReDim ChecKClass4.Checked(300)
        ReDim ChecKClass4.TextBox(300)
        ReDim ChecKClass4.Yobi(300)


        If System.IO.File.Exists(Drv + "\Vote6\Inpot.txt") = True Then
            FileNo = FreeFile()
            PathName = Drv + "\Vote6\Inpot.txt"

            ' Random mode with a record length equal to the structure, so record 1 read below
            ' holds the whole saved table.
            FileOpen(FileNo, PathName, OpenMode.Random, , , Len(ChecKClass4))
            FileGet(FileNo, ChecKClass4, 1)

            ' Reading stops at the first entry whose Checked value is 0 or non-numeric, or after
            ' as many entries as DataGridView2 has rows. Every row added here has Checked above 0,
            ' so ReadCnt ends equal to the number of rows read.
            For J = 0 To Val(DataGridView2.RowCount) - 1
                If Val(ChecKClass4.Checked(J)) = 0 Then
                    Exit For
                Else
                    All_Check(J) = Trim(ChecKClass4.Checked(J))
                    All_Textbox(J) = Trim(ChecKClass4.TextBox(J))
                    All_Yobi(J) = Trim(ChecKClass4.Yobi(J))

                    DataGridView1.Rows.Add(All_Check(J), All_Textbox(J), All_Yobi(J))

                    If Val(All_Check(J)) > 0 Then
                        ReadCnt = ReadCnt + 1
                    End If
                End If
            Next J

            ' Pads the table with blank numbered rows. Example: 5 rows in DataGridView2 and 3 read
            ' gives ReadCnt 4, K runs 4 to 5, and rows 004 and 005 are added, 5 rows in all.
            If Val(DataGridView2.RowCount) > ReadCnt Then
                ReadCnt = ReadCnt + 1
                No = CStr(ReadCnt)

                For K = ReadCnt To Val(DataGridView2.RowCount)
                    If No < 10 Then
                        No = "00" & No
                    Else
                        If No > 9 And No <= 99 Then
                            No = "0" & No
                        Else
                            No = No
                        End If
                    End If
                    DataGridView1.Rows.Add(No, "", "")
                    No = Val(No) + 1
                Next K
            End If
            FileClose(FileNo)
        Else
            ' With no saved file, every row is numbered 001 up to the row count, with blank text
            ' and spare columns.
            No = CStr(1)
            For J = 0 To Val(DataGridView2.RowCount) - 1
                If No < 10 Then
                    No = "00" & No
                Else
                    If No > 9 And No <= 99 Then
                        No = "0" & No
                    Else
                        No = No
                    End If
                End If
                DataGridView1.Rows.Add(No, "", "")
                No = Val(No) + 1
            Next J
        End If

        ' Time values are written back at once, so later pairs in these loops compare against
        ' already shifted times.
        Max = Val(DataGridView2.RowCount)

        For J = 0 To Val(Max) - 1
            For K = 0 To Val(Max) - 1
                ' First clash case: rows with different cell 1 values but the same time. Row K is
                ' the one that moves.
                If LTrim(RTrim(DataGridView2.Rows(J).Cells(1).Value)) <> LTrim(RTrim(DataGridView2.Rows(K).Cells(1).Value)) And LTrim(RTrim(DataGridView2.Rows(J).Cells(5).Value)) = LTrim(RTrim(DataGridView2.Rows(K).Cells(5).Value)) Then
                    ' Continue For goes to the next K, so a time that is not a date is left
                    ' unchanged.
                    If Not IsDate(Trim(DataGridView2.Rows(K).Cells(5).Value)) Then Continue For
                    ' Trace: 10:00 clashes, so the candidate is 09:59. If another row holds 09:59
                    ' it becomes 09:57, then 09:54 on a second hit, then 09:50 on a third. Times
                    ' go through "HH:mm" text, so 00:00 minus one becomes 23:59.
                    DTime = Trim(DataGridView2.Rows(K).Cells(5).Value)
                    DTime = DTime.AddMinutes(-1)
                    All_Check(0) = VB.Format(DTime, "HH:mm")
                    Flg = 0
' GoTo LOOP_1 restarts this Do and rescans every row from I = 0 against the new candidate.
LOOP_1:
                    Do While True
                        For I = 0 To Val(Max) - 1
                            ' Only rows whose cell 1 differs from row K's count as a clash with
                            ' the candidate.
                            If LTrim(RTrim(DataGridView2.Rows(I).Cells(1).Value)) <> LTrim(RTrim(DataGridView2.Rows(K).Cells(1).Value)) And LTrim(RTrim(DataGridView2.Rows(I).Cells(5).Value)) = Trim(All_Check(0)) Then
                                DTime = Trim(DataGridView2.Rows(I).Cells(5).Value)
                                If Flg = 0 Then
                                    DTime = DTime.AddMinutes(-2)
                                End If
                                If Flg = 1 Then
                                    DTime = DTime.AddMinutes(-3)
                                End If
                                If Flg = 2 Then
                                    DTime = DTime.AddMinutes(-4)
                                End If
                                All_Check(0) = VB.Format(DTime, "HH:mm")
                                Flg = Flg + 1
                                ' Once Flg reaches 3, no further shifts are tried. Flg is
                                ' reset for each row pair.
                                If Flg < 3 Then
                                    GoTo LOOP_1
                                End If
                                Exit Do
                            End If
                        Next I
                        Exit Do
                    Loop
                    ' When no row holds the candidate, row K keeps its time minus one minute.
                    DataGridView2.Rows(K).Cells(5).Value = Trim(All_Check(0))
                End If

                ' Second clash case: same cell 1, different cell 2, same time. Differing cell 2
                ' rules out J = K, and the shift sequence below is the same as above.
                If LTrim(RTrim(DataGridView2.Rows(J).Cells(1).Value)) = LTrim(RTrim(DataGridView2.Rows(K).Cells(1).Value)) And LTrim(RTrim(DataGridView2.Rows(J).Cells(2).Value)) <> LTrim(RTrim(DataGridView2.Rows(K).Cells(2).Value)) And LTrim(RTrim(DataGridView2.Rows(J).Cells(5).Value)) = LTrim(RTrim(DataGridView2.Rows(K).Cells(5).Value)) Then
                    If Not IsDate(Trim(DataGridView2.Rows(K).Cells(5).Value)) Then Continue For
                    DTime = Trim(DataGridView2.Rows(K).Cells(5).Value)
                    DTime = DTime.AddMinutes(-1)
                    All_Check(0) = VB.Format(DTime, "HH:mm")
                    Flg = 0
LOOP_2:
                    Do While True
                        For I = 0 To Val(Max) - 1
                            ' As in the first case, a candidate counts as taken only by a row
                            ' whose cell 1 differs from row K's.
                            If LTrim(RTrim(DataGridView2.Rows(I).Cells(1).Value)) <> LTrim(RTrim(DataGridView2.Rows(K).Cells(1).Value)) And LTrim(RTrim(DataGridView2.Rows(I).Cells(5).Value)) = Trim(All_Check(0)) Then
                                DTime = Trim(DataGridView2.Rows(I).Cells(5).Value)
                                If Flg = 0 Then
                                    DTime = DTime.AddMinutes(-2)
                                End If
                                If Flg = 1 Then
                                    DTime = DTime.AddMinutes(-3)
                                End If
                                If Flg = 2 Then
                                    DTime = DTime.AddMinutes(-4)
                                End If
                                All_Check(0) = VB.Format(DTime, "HH:mm")
                                Flg = Flg + 1
                                If Flg < 3 Then
                                    GoTo LOOP_2
                                End If
                                Exit Do
                            End If
                        Next I
                        Exit Do
                    Loop
                    DataGridView2.Rows(K).Cells(5).Value = Trim(All_Check(0))
                End If
            Next K
        Next J
    End Sub


    Private Sub DataGridView1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' On Enter, the value in the row above the current cell is copied into that column for the
        ' current row and every row below it. On the first row, nothing is copied.
        If e.KeyChar = Chr(13) Then
            Dim CurRow As Integer
            Dim CurColumn As Integer
            Dim MaxRow As Integer
            Dim I As Integer
            Dim Data1 As String
            Dim J As Integer
            CurRow = DataGridView1.CurrentCell.RowIndex()
            If CurRow < 1 Then Exit Sub
            CurColumn = DataGridView1.CurrentCell.ColumnIndex()
            MaxRow = DataGridView1.RowCount()
            Data1 = DataGridView1.Rows(CurRow - 1).Cells(CurColumn).Value
            For I = CurRow To MaxRow - 1
                DataGridView1.Rows(I).Cells(CurColumn).Value = Trim(Data1)
            Next I
        End If
    End Sub
    ''' <summary>
    ''' Same Enter fill-down as DataGridView1_KeyPress, applied to DataGridView2: the trimmed value
    ''' above the current cell fills that column from the current row to the last, and the first row
    ''' copies nothing.
    ''' </summary>
    Private Sub DataGridView2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView2.KeyPress
        If e.KeyChar = Chr(13) Then
            Dim CurRow As Integer
            Dim CurColumn As Integer
            Dim MaxRow As Integer
            Dim I As Integer
            Dim Data1 As String
            Dim J As Integer
            CurRow = DataGridView2.CurrentCell.RowIndex()
            If CurRow < 1 Then Exit Sub
            CurColumn = DataGridView2.CurrentCell.ColumnIndex()
            MaxRow = DataGridView2.RowCount()
            Data1 = DataGridView2.Rows(CurRow - 1).Cells(CurColumn).Value
            For I = CurRow To MaxRow - 1
                DataGridView2.Rows(I).Cells(CurColumn).Value = Trim(Data1)
            Next I
        End If
    End Sub

    ''' <summary>
    ''' Sets cell 7 of every DataGridView2 row to the 追上配分 label after a Yes. The radio button works
    ''' as a push button here.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        Dim Kaisu As System.Windows.Forms.DialogResult
        Dim I As Integer

        If RadioButton2.Checked = True And Val(DataGridView2.RowCount) > 0 Then
            ' The default button is No, so pressing Enter dismisses the box without changing
            ' anything.
            Kaisu = MessageBox.Show("すべて追上配分にしますか?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If Kaisu = Windows.Forms.DialogResult.Yes Then
                For I = 0 To DataGridView2.RowCount - 1
                    DataGridView2.Rows(I).Cells(7).Value = "追上配分"
                Next I
            End If
        End If
        ' Unchecking the button lets a later click arrive with Checked True again and repeat the
        ' command.
        RadioButton2.Checked = False
    End Sub

    ''' <summary>
    ''' Same pattern as RadioButton2_Click, writing the 振分配分 label into cell 7 of every row.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        Dim Kaisu As System.Windows.Forms.DialogResult
        Dim I As Integer

        If RadioButton5.Checked = True And Val(DataGridView2.RowCount) > 0 Then
            Kaisu = MessageBox.Show("すべて振分配分にしますか?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If Kaisu = Windows.Forms.DialogResult.Yes Then
                For I = 0 To DataGridView2.RowCount - 1
                    DataGridView2.Rows(I).Cells(7).Value = "振分配分"
                Next I
            End If
        End If
        RadioButton5.Checked = False
    End Sub

    ''' <summary>
    ''' Same pattern, writing the 枚数指定 label into cell 7 of every row.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        Dim Kaisu As System.Windows.Forms.DialogResult
        Dim I As Integer

        If RadioButton6.Checked = True And Val(DataGridView2.RowCount) > 0 Then
            Kaisu = MessageBox.Show("すべて枚数指定にしますか?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If Kaisu = Windows.Forms.DialogResult.Yes Then
                For I = 0 To DataGridView2.RowCount - 1
                    DataGridView2.Rows(I).Cells(7).Value = "枚数指定"
                Next I
            End If
        End If
        RadioButton6.Checked = False
    End Sub

    ''' <summary>
    ''' Copies DataGridView1 column 1 into DataGridView2 cell 8 row by row, matching rows by index.
    ''' This relies on DataGridView1 having at least as many rows, which Label1_TextChanged adds.
    ''' </summary>
    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
        Dim Kaisu As System.Windows.Forms.DialogResult
        Dim I As Integer

        If RadioButton7.Checked = True And Val(DataGridView2.RowCount) > 0 Then
            Kaisu = MessageBox.Show("利益目標設定表より利益目標を登録しますか?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If RadioButton7.Checked = True And Kaisu = Windows.Forms.DialogResult.Yes Then
                For I = 0 To DataGridView2.RowCount - 1
                    DataGridView2.Rows(I).Cells(8).Value = DataGridView1.Rows(I).Cells(1).Value
                Next I
            End If
        End If

        RadioButton7.Checked = False
    End Sub
    ''' <summary>
    ''' Copies DataGridView1 column 2 into DataGridView2 cell 9 row by row, matching rows by index
    ''' in the same way as RadioButton7_Click.
    ''' </summary>
    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        Dim Kaisu As System.Windows.Forms.DialogResult
        Dim I As Integer

        If RadioButton8.Checked = True And Val(DataGridView2.RowCount) > 0 Then
            Kaisu = MessageBox.Show("振分配分設定表より振分配分を登録しますか?", "データ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If RadioButton8.Checked = True And Kaisu = Windows.Forms.DialogResult.Yes Then
                For I = 0 To DataGridView2.RowCount - 1
                    DataGridView2.Rows(I).Cells(9).Value = DataGridView1.Rows(I).Cells(2).Value
                Next I
            End If
        End If

        RadioButton8.Checked = False
    End Sub
End Class
