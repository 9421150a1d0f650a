''' <summary>
''' A list column header that remembers its sort direction; a column click flips it.
''' </summary>
Public Class ColHeader
    Inherits ColumnHeader

    Public ascending As Boolean

    Public Sub New(ByVal text As String, ByVal width As Integer, ByVal align As HorizontalAlignment, ByVal asc As Boolean)
        Me.Text = text
        Me.Width = width
        Me.TextAlign = align
        Me.ascending = asc
    End Sub
End Class

''' <summary>
''' A list item paired with the column it is sorted by.
''' </summary>
Public Class SortWrapper
    Friend sortItem As ListViewItem
    Friend sortColumn As Integer

    Public Sub New(ByVal item As ListViewItem, ByVal column As Integer)
        sortItem = item
        sortColumn = column
    End Sub

    ''' <summary>Compares two SortWrappers by the text of their column.</summary>
    Public Class SortComparer
        Implements IComparer

        Private ascending As Boolean

        Public Sub New(ByVal asc As Boolean)
            ascending = asc
        End Sub

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Dim xItem As SortWrapper = CType(x, SortWrapper)
            Dim yItem As SortWrapper = CType(y, SortWrapper)
            Dim result As Integer = String.Compare(xItem.sortItem.SubItems(xItem.sortColumn).Text, yItem.sortItem.SubItems(yItem.sortColumn).Text)
            If ascending Then Return result
            Return -result
        End Function
    End Class
End Class
