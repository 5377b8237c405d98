Class ListViewComparer
  Implements IComparer

  Private m_ColumnNumber As Integer
  Private m_SortOrder As SortOrder

  ' Class initializer. Set which column number to
  ' sort on and the sort order.
  Public Sub New(ByVal column_number As Integer, ByVal sort_order As SortOrder)
    m_ColumnNumber = column_number
    m_SortOrder = sort_order
  End Sub

  ' Compare the items in the appropriate column
  ' for objects x and y.
  Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
      Implements IComparer.Compare
    Dim item_x As ListViewItem = DirectCast(x, ListViewItem)
    Dim item_y As ListViewItem = DirectCast(y, ListViewItem)

    Dim string_x As String
    If item_x.SubItems.Count <= m_ColumnNumber Then
      string_x = ""
    Else
      string_x = item_x.SubItems(m_ColumnNumber).Text
    End If

    Dim string_y As String
    If item_y.SubItems.Count <= m_ColumnNumber Then
      string_y = ""
    Else
      string_y = item_y.SubItems(m_ColumnNumber).Text
    End If

    ' Compare the two items.
    Dim result As Integer

    If m_SortOrder = SortOrder.Ascending Then
      If IsNumeric(string_x) And IsNumeric(string_y) Then
        result = CDbl(string_x).CompareTo(CDbl(string_y))
      Else
        result = String.Compare(string_x, string_y)
      End If
    Else
      If IsNumeric(string_x) And IsNumeric(string_y) Then
        result = CDbl(string_y).CompareTo(CDbl(string_x))
      Else
        result = String.Compare(string_y, string_x)
      End If
    End If
    Return result
  End Function
End Class
