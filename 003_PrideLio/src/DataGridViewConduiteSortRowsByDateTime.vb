''' <summary>
''' Compares two DataGridView rows by the date in their second cell (index 1), ascending or
''' descending as chosen when the comparer is built.
''' </summary>
Public Class DataGridViewConduiteSortRowsByDateTime
	Implements IComparer
	Private Direction As Integer = 1

	Public Sub New(ByVal so As SortOrder)
		' SortOrder.None keeps the default of 1, so it sorts ascending.
		If so = SortOrder.Descending Then
			Direction = -1
		ElseIf so = SortOrder.Ascending Then
			Direction = 1
		End If
	End Sub

	Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
		Dim row1 As DataGridViewRow = DirectCast(x, DataGridViewRow)
		Dim row2 As DataGridViewRow = DirectCast(y, DataGridViewRow)
		' Multiplying by -1 flips each result's sign, which reverses the order.
		Return DateTime.Compare(CDate(row1.Cells(1).Value), CDate(row2.Cells(1).Value)) * Direction
	End Function
End Class
