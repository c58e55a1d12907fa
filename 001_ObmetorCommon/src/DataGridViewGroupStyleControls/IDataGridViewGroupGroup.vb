' Contract for one group in a grouped DataGridView: its label, grouping value and column, sort
' direction, collapsed state, item count and height; it is comparable and cloneable.
Imports System.ComponentModel

Namespace DataGridViewGroupStyleControls
Public Interface IDataGridViewGroupGroup
    Inherits IComparable, ICloneable

    Property Text() As String
    Property Value() As Object
    Property Collapsed() As Boolean
    Property Column() As DataGridViewColumn
    Property SortOrder() As ListSortDirection
    Property ItemCount() As Integer
    Property Height() As Integer
End Interface
End Namespace
