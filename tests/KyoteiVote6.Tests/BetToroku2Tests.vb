''' <summary>
''' Tests BetToroku2 as it is opened from MainTop's menu: importing bets from CSV and .xlsx files,
''' deleting rows, registering bets into MainTop's lists, keeping settings across a reopen, and
''' importing the sample file back. Open first sets MainTop's date, race list and group combo, so
''' the import can match each bet's venue and race to a race and its time. Import supplies the file
''' name through the open-file dialog. A shared timer (picker) and path (pickPath) fill that dialog
''' while Button1's click is still waiting on it. Rows of DataGridView2 are compared as joined cell
''' texts through Row.
''' </summary>
Public Class BetToroku2Tests
    ''' <summary>
    ''' Shared and WithEvents so Picker_Tick stays attached; each Import assigns a new Timer, and
    ''' Handles moves to it.
    ''' </summary>
    Private Shared WithEvents picker As Timer
    ''' <summary>
    ''' Set by Import before the click; read by Picker_Tick once the dialog is up.
    ''' </summary>
    Private Shared pickPath As String
    Private Shared ReadOnly Sjis As Text.Encoding = Text.Encoding.GetEncoding("shift_jis")

    ' Button1's OpenFileDialog is the only way to a file name: this fills Mono's dialog form and presses Open.
    Private Shared Sub Picker_Tick(sender As Object, e As EventArgs) Handles picker.Tick
        ' Button1's dialog is modal, so this tick runs inside the dialog's message loop; until the
        ' titled form appears it returns and tries again 100 ms later.
        Dim dlg = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "開くファイルを選択してください")
        If dlg Is Nothing Then Return
        picker.Stop()
        ' Every descendant control, depth first, because the file-name box sits nested inside the
        ' dialog's panels.
        Dim all As Func(Of Control, IEnumerable(Of Control)) = Function(c) c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(all(x)))
        ' The exact ComboBox type with an editable drop-down is the file-name box; the other
        ' combos are skipped.
        all(dlg).OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = pickPath
        ' The dialog's AcceptButton is its Open button; pressing it returns the typed path to
        ' Button1's handler.
        CType(dlg.AcceptButton, Button).PerformClick()
    End Sub

    ' Opens BetToroku2 from MainTop's menu, over a race list holding 桐生 1R (10:30) and 住之江 12R (16:40).
    Private Shared Function Open(Optional fresh As Boolean = True) As BetToroku2
        Directory.CreateDirectory(VoteDir())
        ' Inpot.txt keeps the form's settings between openings, as
        ' SettingsKeptAcrossCloseAndReopen shows; fresh starts from none.
        If fresh Then File.Delete(VoteDir() & "Inpot.txt")
        Dim m = KyoteiVote6.My.MyProject.Forms.MainTop
        m.Label2.Text = "2026/12/15"
        ' Cleared so rows and groups from earlier tests do not shift numbering or the group marks
        ' checked later.
        m.ListView1.Items.Clear() : m.ListView4.Items.Clear() : m.ListView6.Items.Clear() : m.ComboBox5.Items.Clear()
        ' Columns No, code, blanks, time: code 0101 is venue 01 race 1 at 10:30, and 1212 is venue
        ' 12 race 12 at 16:40.
        m.ListView1.Items.Add(New ListViewItem({"1", "0101", "", "", "", "10:30"}))
        m.ListView1.Items.Add(New ListViewItem({"2", "1212", "", "", "", "16:40"}))
        ' Groups 01 to 24, the entries the registration test expects to be marked.
        For g = 1 To 24 : m.ComboBox5.Items.Add(g.ToString("00")) : Next
        m.BetToroku2Menu.PerformClick()
        Pump()
        Return Application.OpenForms.OfType(Of BetToroku2).Last()
    End Function

    Private Shared Sub Import(f As BetToroku2, path As String)
        pickPath = path
        ' The timer must be started before the click, since PerformClick does not return until the
        ' dialog closes.
        picker = New Timer With {.Interval = 100}
        picker.Start()
        f.Button1.PerformClick()
        Pump()
    End Sub

    Private Shared Function Csv() As String
        Dim p = IO.Path.Combine(IO.Path.GetTempPath(), "bt2.csv")
        ' Three bets: 戸田 5R has no race in the list, and 住之江 "12 R" carries a space; the first
        ' line has a sixth field, 1-3-2.
        File.WriteAllText(p, "桐生,1R,３連単,Gr01,123,1-3-2" & vbCrLf & "戸田,5R,3連単,Gr03,123" & vbCrLf & "住之江,12 R,2連複,Gr02,12" & vbCrLf, Sjis)
        Return p
    End Function

    Private Shared Function Row(f As BetToroku2, i As Integer, ParamArray cols As Integer()) As String
        Return String.Join("|", cols.Select(Function(c) CStr(f.DataGridView2.Rows(i).Cells(c).Value)))
    End Function

    <Fact>
    Sub CsvImportFillsGridsAndDeleteMenuRemovesRows()
        Dim f = Open()
        Import(f, Csv())
        ' 戸田 5R is not in the race list: skipped, numbering stays gapless.
        Assert.Equal(2, f.DataGridView2.RowCount)
        ' Worked: 桐生 1R matches 0101 at 10:30, so the deadline is 10:29 and column 90 is 10:48;
        ' ３連単 becomes 3連単, 123 becomes 1-2-3, and Gr01 gives the -01 suffix.
        Assert.Equal("001-01|01|01 桐生|01R|10:30|10:29|3連単|1-2-3|1-3-2|10:48", Row(f, 0, 0, 1, 2, 3, 4, 5, 6, 10, 12, 90))
        ' "12 R" still matches race 12 and 16:40 gives 16:39; 2連複 with 12 becomes 1-2 under group
        ' 02.
        Assert.Equal("002-02|12 住之江|12R|16:39|2連複|1-2", Row(f, 1, 0, 2, 3, 5, 6, 10))
        ' One DataGridView1 row for each bet number kept.
        Assert.Equal({"001", "002"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
        f.DataGridView2.CurrentCell = f.DataGridView2.Rows(0).Cells(0)
        ' Yes answers the deletion prompt so only the current row goes and 住之江 moves up to row 0.
        Answer(DialogResult.Yes)
        f.削除ToolStripMenuItem.PerformClick()
        Assert.Equal("12 住之江", Row(f, 0, 2))
        f.すべて削除ToolStripMenuItem.PerformClick()
        Assert.Equal(0, f.DataGridView2.RowCount)
        f.Close()
    End Sub

    <Fact>
    Sub XlsxImportFillsGrid()
        Dim p = IO.Path.Combine(IO.Path.GetTempPath(), "bt2.xlsx")
        ' Inline strings keep each cell's text in the sheet itself, so the package needs no
        ' shared-strings part.
        Dim cells = Function(r As String()) "<row>" & String.Concat(r.Select(Function(c) "<c t=""inlineStr""><is><t>" & c & "</t></is></c>")) & "</row>"
        Dim ns = "xmlns=""http://schemas.openxmlformats.org/"
        Using z As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(File.Create(p))
            ' The smallest package read here: workbook, its relationships, and one sheet of three
            ' rows; びわこ 1R is not in the race list.
            Dim parts = {"xl/workbook.xml", "<workbook " & ns & "spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships""><sheets><sheet name=""S"" sheetId=""1"" r:id=""s1""/></sheets></workbook>",
                              "xl/_rels/workbook.xml.rels", "<Relationships " & ns & "package/2006/relationships""><Relationship Id=""s1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>",
                              "xl/worksheets/sheet1.xml", "<worksheet " & ns & "spreadsheetml/2006/main""><sheetData>" & cells({"住之江", "12R", "3連単", "123", "1-4-5", "Gr05"}) & cells({"びわこ", "1R", "3連単", "123"}) & cells({"住之江", "Gr06", "12R", "2連単", "13"}) & "</sheetData></worksheet>"}
            For i = 0 To parts.Length - 1 Step 2
                z.PutNextEntry(New ICSharpCode.SharpZipLib.Zip.ZipEntry(parts(i)))
                Dim b = Text.Encoding.UTF8.GetBytes(parts(i + 1))
                z.Write(b, 0, b.Length)
            Next
        End Using
        Dim f = Open()
        Import(f, p)
        Assert.Equal(2, f.DataGridView2.RowCount)
        ' In row 1 the group cell Gr05 comes last, yet it still sets the -05 suffix, and the sixth
        ' cell, 1-4-5, lands in column 12.
        Assert.Equal("001-05|12 住之江|12R|16:40|3連単|1-2-3|1-4-5", Row(f, 0, 0, 2, 3, 4, 6, 10, 12))
        ' A group cell before the race keeps its group.
        Assert.Equal("002-06|1-3", Row(f, 1, 0, 10))
        f.Close()
    End Sub

    <Fact>
    Sub RegistrationFillsMainTopLists()
        Dim f = Open()
        Import(f, Csv())
        ' Form options set before registering; TextLoss1's 500 is what appears under group 01 in
        ' ListView6 and in Lost1.
        f.CheckBox3.Checked = True
        f.TextLoss1.Text = "500"
        ' Yes confirms the registration prompt that Button8 raises.
        Answer(DialogResult.Yes)
        f.RadioButton2.PerformClick()
        f.Button8.PerformClick()
        Pump()
        Dim m = KyoteiVote6.My.MyProject.Forms.MainTop
        ' Registering hides the form rather than leaving it shown.
        Assert.False(f.Visible)
        Assert.Equal(2, m.ListView4.Items.Count)
        Dim it = m.ListView4.Items(1)
        ' 住之江's row: number, venue, combination, MainTop's date, group and 16:58 (18 minutes after
        ' the 16:40 race, as 10:30 gave 10:48).
        Assert.Equal({"002-02", "12 住之江", "1-2", "2026/12/15", "02", "16:58", "追上配分"}, {0, 2, 11, 94, 95, 99, 93}.Select(Function(c) it.SubItems(c).Text))
        Assert.Equal({"01|500|500", "02|0|0"}, m.ListView6.Items.Cast(Of ListViewItem).Select(Function(x) x.Text & "|" & x.SubItems(4).Text & "|" & x.SubItems(7).Text))
        Assert.Equal("500", m.Lost1.Text)
        ' Groups holding a bet are marked " ***"; group 03 has none because 戸田 was skipped.
        Assert.Equal({"01 ***", "02 ***", "03"}, m.ComboBox5.Items.Cast(Of String).Take(3))
        Assert.Equal("2", m.Label62.Text)
    End Sub

    <Fact>
    Sub SettingsKeptAcrossCloseAndReopen()
        Dim f = Open()
        Import(f, Csv())
        Dim was = f.CheckBox3.Checked
        f.CheckBox3.Checked = Not was
        ' An edited value in DataGridView1's second row, which must come back after a reopen and
        ' re-import.
        f.DataGridView1.Rows(1).Cells(1).Value = "3000"
        f.Close()
        ' Not fresh, so Inpot.txt from the close above is kept.
        f = Open(False)
        Assert.Equal(Not was, f.CheckBox3.Checked)
        Import(f, Csv())
        Assert.Equal("3000", CStr(f.DataGridView1.Rows(1).Cells(1).Value))
        f.Close()
    End Sub

    <Fact>
    Sub SampleFileImportsBack()
        ' Deleted so the file imported below can only be the one RadioButton9 writes.
        File.Delete(VoteDir() & "Sample.csv")
        Dim f = Open()
        Answer(DialogResult.Yes)
        ' Yes accepts writing the sample; the option does not stay selected afterwards.
        f.RadioButton9.PerformClick()
        Assert.False(f.RadioButton9.Checked)
        Import(f, VoteDir() & "Sample.csv")
        Assert.Equal(2, f.DataGridView2.RowCount)
        ' The sample's first bet is 桐生 1R 1-2-3, group 01.
        Assert.Equal("001-01|01 桐生|01R|1-2-3", Row(f, 0, 0, 2, 3, 10))
        f.Close()
    End Sub
End Class
