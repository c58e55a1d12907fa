Imports System.Collections
Imports System.ComponentModel
Imports System.Data

#Region " DataRowComparer "

Public Class DataRowComparer : Implements IComparer

    Private direction As ListSortDirection
    Private columnIndex As Integer
    Private typeData As String

    Sub New(ByVal columnIndex As Integer, ByVal direction As ListSortDirection, ByVal typeData As String)
        Me.columnIndex = columnIndex
        Me.direction = direction
        Me.typeData = typeData
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim dr1 As DataRow = CType(x, DataRow), dr2 As DataRow = CType(y, DataRow)

        Select Case Me.typeData
            Case "string"
                Return String.Compare(dr1(columnIndex).ToString, dr2(columnIndex).ToString) * If(direction = ListSortDirection.Ascending, 1, -1)
            Case "date"
                If dr1(columnIndex).ToString = String.Empty Then dr1(columnIndex) = "01.01.0001"
                If dr2(columnIndex).ToString = String.Empty Then dr2(columnIndex) = "01.01.0001"

                If Convert.ToDateTime(dr1(columnIndex)) > Convert.ToDateTime(dr2(columnIndex)) Then
                    Return If(direction = ListSortDirection.Ascending, 1, -1)
                ElseIf Convert.ToDateTime(dr1(columnIndex)) < Convert.ToDateTime(dr2(columnIndex)) Then
                    Return If(direction = ListSortDirection.Ascending, -1, 1)
                Else
                    Return 0
                End If
            Case "integer"
                Try
                    If Convert.ToDouble(dr1(columnIndex)) > Convert.ToDouble(dr2(columnIndex)) Then
                        Return If(direction = ListSortDirection.Ascending, 1, -1)
                    ElseIf Convert.ToDouble(dr1(columnIndex)) < Convert.ToDouble(dr2(columnIndex)) Then
                        Return If(direction = ListSortDirection.Ascending, -1, 1)
                    Else
                        Return 0
                    End If
                Catch ex As Exception
                    Return 0
                End Try
            Case "age_xAxMxJ"
                Dim tab1() As String = dr1(columnIndex).ToString.Split(CChar("A"), CChar("M"), CChar("J"))
                Dim tab2() As String = dr2(columnIndex).ToString.Split(CChar("A"), CChar("M"), CChar("J"))
                Dim chaine1 As String = String.Empty, chaine2 As String = String.Empty

                For Each chaine As String In tab1
                    If chaine.Trim <> "" Then chaine1 &= chaine.Trim.PadLeft(3, CChar("0"))
                Next

                For Each chaine As String In tab2
                    If chaine.Trim <> "" Then chaine2 &= chaine.Trim.PadLeft(3, CChar("0"))
                Next

                If Convert.ToDouble(chaine1) > Convert.ToDouble(chaine2) Then
                    Return If(direction = ListSortDirection.Ascending, 1, -1)
                ElseIf Convert.ToDouble(chaine1) < Convert.ToDouble(chaine2) Then
                    Return If(direction = ListSortDirection.Ascending, -1, 1)
                Else
                    Return 0
                End If
            Case Else
                Return String.Compare(dr1(columnIndex).ToString, dr2(columnIndex).ToString) * If(direction = ListSortDirection.Ascending, 1, -1)
        End Select
    End Function
End Class
#End Region
