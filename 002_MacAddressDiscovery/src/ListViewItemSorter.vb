''' <summary>
''' Orders the list by the text of one column. Each InvertSortOrder flips between ascending and
''' descending, the first call giving ascending.
''' </summary>
Public Class ListViewItemSorter
    Implements IComparer

    Public Column As Integer
    Private Order As SortOrder = SortOrder.None

    Public Sub InvertSortOrder()
        If Order = SortOrder.Ascending Then
            Order = SortOrder.Descending
        Else
            Order = SortOrder.Ascending
        End If
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim Result As CompareResult = Math.Sign(String.Compare(ColumnText(x), ColumnText(y)))
        If Order = SortOrder.Descending Then Return -Result
        Return Result
    End Function

    ''' <summary>
    ''' An item without the column's subitem, such as one whose MAC was not found, counts as empty
    ''' text.
    ''' </summary>
    Private Function ColumnText(ByVal Item As ListViewItem) As String
        If Column < Item.SubItems.Count Then Return Item.SubItems(Column).Text
        Return ""
    End Function
End Class
