Imports System
Imports Microsoft.VisualBasic
Imports System.Collections
Imports System.Windows.Forms

' La classe peut être associée avec un contrôle DataGridView pour trier ses 
' lignes, selon une colonne de type datetime, dans le sens
' spécifié. Elle compare deux instances d'objet de lignes 
' d'après leur sixième cellule. 
Public Class DataGridViewSortRowsByDateTime2
    Implements IComparer

    ''' <summary>
    ''' Stays 1 for SortOrder.None, so None sorts ascending.
    ''' </summary>
    Private Direction As Integer = 1

    Public Sub New(ByVal so As SortOrder)
        If so = SortOrder.Descending Then
            Direction = -1
        ElseIf so = SortOrder.Ascending Then
            Direction = 1
        End If
    End Sub

    ''' <summary>
    ''' Multiplying by Direction reverses the order for Descending; equal dates still give zero.
    ''' </summary>
    Public Function Compare(
                            ByVal x As Object, ByVal y As Object) As Integer _
                            Implements IComparer.Compare


        ' Tenter de comparer les deux objets en passant un type
        Dim c1 As DataGridViewRow = CType(x, DataGridViewRow)
        ' Index 5 is the sixth column. An empty cell (Nothing) becomes DateTime.MinValue and
        ' sorts earliest, while a DBNull value throws InvalidCastException.
        Dim c2 As DataGridViewRow = CType(y, DataGridViewRow)

        ' Comparer les valeurs des objets à l'aide de la méthode
        ' DateTime.Compare() sur les deux valeurs de date.

        Return (DateTime.Compare(CType(c1.Cells(5).Value, DateTime),
                     CType(c2.Cells(5).Value, DateTime)) * Direction)

    End Function

End Class
