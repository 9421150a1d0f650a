''' <summary>
''' Shows one month's income records in a seven-column list and lets the user switch year and month.
''' Load takes the drive from the startup path into Drv and the current year and month from
''' MainTop.Label2. It then loads the matching file and fills both combo boxes from the folder
''' layout Drv\Vote6\&lt;year&gt;\&lt;month&gt;Income.txt. Changing the year only rebuilds the month
''' list, and changing the month reads that month's file into the list. While Label1 holds 10, as
''' Load sets it, a month change clears the rows before loading.
''' </summary>
Public Class SyusiH

    ''' <summary>
    ''' Drive prefix shared by all three handlers for building paths, e.g. "C:" when the program
    ''' starts from a folder on drive C.
    ''' </summary>
    Dim Drv As String
    Private Sub SyusiH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '**** 変数 *****'
        Dim WorkDate As String              '日付
        Dim File1 As Short
        Dim Data1 As Module1.SyusiClass
        Dim FileName1 As String
        Dim Work As Integer
        Dim ListData(6) As String
        Dim ListDataOneItem As ListViewItem

        ' Any runtime error in Load, such as a missing Vote6 folder in GetDirectories, moves on to
        ' the next statement instead of stopping the form.
        On Error Resume Next

        '*** 画面 ADD 20100317 ***'
        Me.Left = MainTop.Left + ((MainTop.Width - Me.Width) / 2)
        Me.Top = MainTop.Top + ((MainTop.Height - Me.Height) / 2)
        '*** 画面 ADD 20100317 ***'

        Label1.Text = 10

        Drv = Microsoft.VisualBasic.Left(Application.StartupPath, 2)

        ' MainTop.Label2 holds the working date; "2010/03/17" becomes "20100317", whose characters
        ' 1-4 give the year folder and 5-6 the month prefix of the file name.
        WorkDate = Trim(MainTop.Label2.Text)
        WorkDate = Replace(WorkDate, "/", "")

        ListView1.View = View.Details
        ListView1.GridLines = True

        ' Column order matches the ListData indexes 0 to 6 filled for each record below.
        ListView1.Columns.Add(New ColHeader("No", 50, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("日　付", 100, HorizontalAlignment.Center, True))
        ListView1.Columns.Add(New ColHeader("投票金額", 100, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("払　戻", 100, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("利　益", 100, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("追上損金", 100, HorizontalAlignment.Right, True))
        ListView1.Columns.Add(New ColHeader("累計利益", 100, HorizontalAlignment.Right, True))

        ' Trace: drive "C:" and date "20100317" test for C:\Vote6\2010\03Income.txt; with no file
        ' the list stays empty but the combo boxes are still filled.
        If System.IO.File.Exists(Drv + "\Vote6\" + Microsoft.VisualBasic.Mid(Trim(WorkDate), 1, 4) + "\" + Microsoft.VisualBasic.Mid(Trim(WorkDate), 5, 2) + "Income.txt") Then

            ' Len needs only the structure's layout, so Data1 is reset and its byte size serves as
            ' the record length.
            Data1 = Nothing

            ' Record count is the file length divided by one record's size, e.g. a 700-byte file
            ' of 70-byte records gives 7.
            Dim FCounter1 As Integer = FileLen(Drv + "\Vote6\" + Microsoft.VisualBasic.Mid(Trim(WorkDate), 1, 4) + "\" + Microsoft.VisualBasic.Mid(Trim(WorkDate), 5, 2) + "Income.txt") / Len(Data1)

            File1 = FreeFile()

            FileName1 = Drv + "\Vote6\" + Microsoft.VisualBasic.Mid(Trim(WorkDate), 1, 4) + "\" + Microsoft.VisualBasic.Mid(Trim(WorkDate), 5, 2) + "Income.txt"

            ' Random mode with record length Len(Data1) lets FileGet read record n by number;
            ' records count from 1, matching the loop below.
            FileOpen(File1, FileName1, OpenMode.Random, , , Len(Data1))

            For Work = 1 To FCounter1

                FileGet(File1, Data1, Work)

                ' The No column shows the 1-based record number.
                ListData(0) = Work
                ListData(1) = Trim(Data1.sDate)
                ListData(2) = Trim(Data1.sTHKing)
                ListData(3) = Trim(Data1.sHarai)
                ListData(4) = Trim(Data1.sRieki)
                ListData(5) = Trim(Data1.sSonkin)
                ListData(6) = Trim(Data1.sRuikei)

                ListDataOneItem = New ListViewItem(ListData)

                ListView1.Items.Add(ListDataOneItem)

            Next Work

            FileClose(File1)

            ' Work is reused as a zero-based row index for shading.
            Work = 0

            For Each itm As ListViewItem In ListView1.Items

                ' Even indexes, that is the first, third and fifth rows and so on, get an Azure
                ' background in all seven cells.
                If Work Mod 2 = 0 Then
                    ' With this left on, the ListView applies the item's own style to every
                    ' subitem and ignores the per-cell BackColor set next.
                    ListView1.Items(Work).UseItemStyleForSubItems = False
                    ListView1.Items(Work).SubItems(0).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(1).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(2).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(3).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(4).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(5).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(6).BackColor = Color.Azure
                End If

                Work = Work + 1

            Next

        End If

        ' Year choices come from subfolders of Vote6 whose names start with "20".
        Dim dirs5 As String() = System.IO.Directory.GetDirectories(Drv + "\Vote6\", "20*")
        For Each dirs As String In dirs5
            ListData(6) = dirs
            ' The last four characters are the year, so the item matches the year set below.
            ListData(6) = Microsoft.VisualBasic.Right(ListData(6), 4)
            ListData(6) = ListData(6) + "年"

            ComboBox2.Items.Add(ListData(6))
        Next

        ' Month choices come from every .txt file in the current year folder, not only Income
        ' files.
        Dim Files5 As String() = System.IO.Directory.GetFiles(Drv + "\Vote6\" + Microsoft.VisualBasic.Mid(Trim(WorkDate), 1, 4) + "\", "*.txt")
        For Each Files As String In Files5
            ListData(6) = Files
            ' "03Income.txt" is twelve characters, so the last twelve start with the month and
            ' Left 2 gives "03".
            ListData(6) = Microsoft.VisualBasic.Right(ListData(6), 12)
            ListData(6) = Microsoft.VisualBasic.Left(ListData(6), 2)
            ListData(6) = ListData(6) + "月"
            ComboBox1.Items.Add(ListData(6))
        Next

        ' Shows the current year and month in the same "2010年" and "03月" form as the combo items,
        ' so the handlers' Left 4 and Left 2 recover "2010" and "03".
        ComboBox2.Text = Microsoft.VisualBasic.Mid(Trim(WorkDate), 1, 4) + "年"
        ComboBox1.Text = Microsoft.VisualBasic.Mid(Trim(WorkDate), 5, 2) + "月"

    End Sub

    ''' <summary>
    ''' Rebuilds the month list for the chosen year from the .txt files in that year folder; the
    ''' list view is left unchanged until a month is picked.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        Dim ListData(6) As String
        Dim DirectoryName As String

        ComboBox1.Items.Clear()

        ' Left 4 turns "2010年" into the folder name "2010".
        DirectoryName = Microsoft.VisualBasic.Left(Trim(ComboBox2.Text), 4)

        Dim Files5 As String() = System.IO.Directory.GetFiles(Drv + "\Vote6\" + Trim(DirectoryName) + "\", "*.txt")

        For Each Files As String In Files5
            ListData(6) = Files
            ListData(6) = Microsoft.VisualBasic.Right(ListData(6), 12)
            ListData(6) = Microsoft.VisualBasic.Left(ListData(6), 2)
            ListData(6) = ListData(6) + "月"
            ComboBox1.Items.Add(ListData(6))
        Next

    End Sub

    ''' <summary>
    ''' Loads the chosen month's file for the chosen year into the list view, reading and shading
    ''' rows the same way as Load.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        Dim File1 As Short
        Dim Data1 As Module1.SyusiClass

        Data1 = Nothing

        Dim FileName1 As String
        Dim Work As Integer
        ' Eight slots: 0 to 6 are the columns and 7 holds the month, so the month string also goes
        ' into each ListViewItem as an eighth subitem with no column.
        Dim ListData(7) As String
        Dim ListDataOneItem As ListViewItem
        Dim DirectoryName As String

        ' Only clears when Label1 is 10; otherwise the month's rows are appended after those
        ' already shown.
        If Val(Label1.Text) = 10 Then
            ListView1.Items.Clear()
        End If

        DirectoryName = Microsoft.VisualBasic.Left(Trim(ComboBox2.Text), 4)

        ' "03月" gives "03", the file name prefix.
        ListData(7) = Microsoft.VisualBasic.Left(Trim(ComboBox1.Text), 2)

        If System.IO.File.Exists(Drv + "\Vote6\" + Trim(DirectoryName) + "\" + Trim(ListData(7)) + "Income.txt") Then

            Data1 = Nothing

            Dim FCounter1 As Integer = FileLen(Drv + "\Vote6\" + Trim(DirectoryName) + "\" + Trim(ListData(7)) + "Income.txt") / Len(Data1)

            File1 = FreeFile()

            FileName1 = Drv + "\Vote6\" + Trim(DirectoryName) + "\" + Trim(ListData(7)) + "Income.txt"

            FileOpen(File1, FileName1, OpenMode.Random, , , Len(Data1))

            For Work = 1 To FCounter1

                FileGet(File1, Data1, Work)

                ListData(0) = Work
                ListData(1) = Trim(Data1.sDate)
                ListData(2) = Trim(Data1.sTHKing)
                ListData(3) = Trim(Data1.sHarai)
                ListData(4) = Trim(Data1.sRieki)
                ListData(5) = Trim(Data1.sSonkin)
                ListData(6) = Trim(Data1.sRuikei)

                ListDataOneItem = New ListViewItem(ListData)

                ListView1.Items.Add(ListDataOneItem)

            Next Work

            FileClose(File1)

            Work = 0

            ' Shading restarts at index 0 over every row in the list, including any kept from an
            ' earlier load.
            For Each itm As ListViewItem In ListView1.Items

                If Work Mod 2 = 0 Then
                    ListView1.Items(Work).UseItemStyleForSubItems = False
                    ListView1.Items(Work).SubItems(0).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(1).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(2).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(3).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(4).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(5).BackColor = Color.Azure
                    ListView1.Items(Work).SubItems(6).BackColor = Color.Azure
                End If

                Work = Work + 1

            Next itm

        End If

    End Sub


End Class
