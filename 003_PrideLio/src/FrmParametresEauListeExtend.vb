' Two IComparer implementations order DataGridView rows by the value in the third cell (index 2),
' read as a DateTime, and can be passed to DataGridView.Sort(IComparer). The result is multiplied
' by -1 for SortOrder.Descending. Any other order, including None, keeps the multiplier at 1 and
' sorts ascending.
Imports System.Collections
Imports System.Windows.Forms
Public Class DataGridViewSortRowsByDateTime : Implements IComparer


    ' Tri par date.
    ' Using the DataGridViewSortCompareEventsArgs does not seem to work.
    Private Direction As Integer = 1
    Public Sub New(ByVal so As SortOrder)
        If so = SortOrder.Descending Then
            Direction = -1
        ElseIf so = SortOrder.Ascending Then
            Direction = 1
        End If
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim r1 As DataGridViewRow = CType(x, DataGridViewRow)
        Dim r2 As DataGridViewRow = CType(y, DataGridViewRow)

        Dim firstvalue As DateTime, secondvalue As DateTime

        ' The cell values are converted implicitly on assignment. Because the column is found by
        ' position, index 2 must remain the date column.
        firstvalue = r1.Cells(2).Value
        secondvalue = r2.Cells(2).Value

        Return DateTime.Compare(firstvalue, secondvalue) * Direction
    End Function

End Class
Public Class CustomComparer
    Implements IComparer
    Private sortOrderModifier As Integer = 1

    Public Sub New(sortOrder As SortOrder)
        If sortOrder = SortOrder.Descending Then
            sortOrderModifier = -1
        ElseIf sortOrder = SortOrder.Ascending Then
            sortOrderModifier = 1
        End If
    End Sub

    Public Function Compare(ByVal a As Object, ByVal b As Object) As Integer Implements IComparer.Compare
        Dim row1 As DataGridViewRow = DirectCast(a, DataGridViewRow)
        Dim row2 As DataGridViewRow = DirectCast(b, DataGridViewRow)

        ' CDate converts the cell value. In the code below, a negative DateTime.Compare result
        ' becomes -1 and a positive one becomes 1 before the sign for the sort order is applied.
        Dim dateValue1 As DateTime = CDate(row1.Cells(2).Value)
        Dim dateValue2 As DateTime = CDate(row2.Cells(2).Value)

        Dim compareResult As Integer = 0
        If DateTime.Compare(dateValue1, dateValue2) < 0 Then
            compareResult = -1
        ElseIf DateTime.Compare(dateValue1, dateValue2) > 0 Then
            compareResult = 1
        End If

        Return compareResult * sortOrderModifier
    End Function
End Class
