' Stand-in for the Excel interop assembly (Microsoft.Office.Interop.Excel), which no registry serves and
' which drives a running Excel. Only the members BetToroku2 calls; the workbook is read for real from the
' .xlsx file through ExcelDataReader. There is no Excel process: Quit and Close only drop the data.
Namespace Microsoft.Office.Interop.Excel
    Public Enum XlDirection
        xlUp = -4162
    End Enum

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Open(ByVal Filename As String) As Workbook
            Dim book As New Workbook
            Using stream As New System.IO.FileStream(Filename, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
                Using reader = Global.ExcelDataReader.ExcelReaderFactory.CreateReader(stream)
                    Do
                        Dim sheet As New Worksheet
                        While reader.Read()
                            Dim row(reader.FieldCount - 1) As Object
                            For c = 0 To reader.FieldCount - 1
                                row(c) = reader.GetValue(c)
                            Next
                            sheet.Data.Add(row)
                        End While
                        book.Worksheets.List.Add(sheet)
                    Loop While reader.NextResult()
                End Using
            End Using
            Return book
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Worksheets As New Sheets

        Public Sub Close()
            Worksheets.List.Clear()
        End Sub
    End Class

    Public Class Sheets
        Friend ReadOnly List As New List(Of Worksheet)

        ' Excel numbers sheets from 1.
        Public ReadOnly Property Item(ByVal Index As Object) As Object
            Get
                Return List(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        ' Rows from the top of the sheet, each the cells from column A.
        Friend ReadOnly Data As New List(Of Object())

        ' Excel's sheet height: the count of every row a sheet has.
        Public ReadOnly Property Rows As New Range(Me, 1048576, 1)

        Public ReadOnly Property Range(ByVal Cell1 As String) As Range
            Get
                Dim m = System.Text.RegularExpressions.Regex.Match(Cell1.ToUpperInvariant(), "^([A-Z]+)([0-9]+)$")
                Dim col = 0
                For Each ch In m.Groups(1).Value
                    col = col * 26 + (AscW(ch) - AscW("A"c) + 1)
                Next
                Return New Range(Me, CInt(m.Groups(2).Value), col)
            End Get
        End Property

        Public ReadOnly Property Cells(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Range
            Get
                Return New Range(Me, CInt(RowIndex), CInt(ColumnIndex))
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly sheet As Worksheet
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer

        Friend Sub New(ByVal sheet As Worksheet, ByVal row As Integer, ByVal column As Integer)
            Me.sheet = sheet
            Me.Row = row
            Me.Column = column
        End Sub

        ' For the sheet's Rows: how many there are.
        Public ReadOnly Property Count As Integer
            Get
                Return Row
            End Get
        End Property

        Public ReadOnly Property Value As Object
            Get
                If Row > sheet.Data.Count Then Return Nothing
                Dim cells = sheet.Data(Row - 1)
                If Column > cells.Length Then Return Nothing
                Return cells(Column - 1)
            End Get
        End Property

        ' Moving up (Ctrl+Up) from an empty cell stops at the nearest filled one above, or at row 1.
        Public ReadOnly Property [End](ByVal Direction As XlDirection) As Range
            Get
                Dim r = Math.Min(Row, sheet.Data.Count)
                While r > 1 AndAlso IsBlank(New Range(sheet, r, Column).Value)
                    r -= 1
                End While
                Return New Range(sheet, Math.Max(r, 1), Column)
            End Get
        End Property

        Private Shared Function IsBlank(ByVal v As Object) As Boolean
            Return v Is Nothing OrElse v Is DBNull.Value OrElse v.ToString() = ""
        End Function
    End Class
End Namespace
