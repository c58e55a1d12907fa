Imports System.Collections
Imports System.ComponentModel
Imports System.Data

#Region " DataRowComparer "

''' <summary>
''' IComparer for sorting DataRow objects, for example with ArrayList.Sort, by one column; the
''' configured type tag chooses how cell values are interpreted before comparing.
''' </summary>
Public Class DataRowComparer : Implements IComparer

    Private direction As ListSortDirection
    Private columnIndex As Integer
    ''' <summary>
    ''' Expected tags are "string", "date", "integer" and "age_xAxMxJ"; any other value, including
    ''' Nothing, gets the plain string comparison.
    ''' </summary>
    Private typeData As String

    Sub New(ByVal columnIndex As Integer, ByVal direction As ListSortDirection, ByVal typeData As String)
        Me.columnIndex = columnIndex
        Me.direction = direction
        Me.typeData = typeData
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        ' Both arguments must be DataRow instances, or the cast throws.
        Dim dr1 As DataRow = CType(x, DataRow), dr2 As DataRow = CType(y, DataRow)

        Select Case Me.typeData
            Case "string"
                ' Descending order comes from negating the ascending result, so an equal pair
                ' stays 0 either way.
                Return String.Compare(dr1(columnIndex).ToString, dr2(columnIndex).ToString) * If(direction = ListSortDirection.Ascending, 1, -1)
            Case "date"
                ' A DBNull cell gives an empty ToString, so blanks become DateTime.MinValue and
                ' sort before every real date when ascending.
                Dim date1 As DateTime = If(dr1(columnIndex).ToString = String.Empty, DateTime.MinValue, Convert.ToDateTime(dr1(columnIndex)))
                Dim date2 As DateTime = If(dr2(columnIndex).ToString = String.Empty, DateTime.MinValue, Convert.ToDateTime(dr2(columnIndex)))

                If date1 > date2 Then
                    Return If(direction = ListSortDirection.Ascending, 1, -1)
                ElseIf date1 < date2 Then
                    Return If(direction = ListSortDirection.Ascending, -1, 1)
                Else
                    Return 0
                End If
            Case "integer"
                Try
                    ' ToNumber turns cells that fail to convert into Double.MinValue, so they
                    ' group below every numeric value instead of throwing.
                    If ToNumber(dr1(columnIndex)) > ToNumber(dr2(columnIndex)) Then
                        Return If(direction = ListSortDirection.Ascending, 1, -1)
                    ElseIf ToNumber(dr1(columnIndex)) < ToNumber(dr2(columnIndex)) Then
                        Return If(direction = ListSortDirection.Ascending, -1, 1)
                    Else
                        Return 0
                    End If
                Catch ex As Exception
                    ' Anything else thrown here makes the pair compare as equal.
                    Return 0
                End Try
            Case "age_xAxMxJ"
                ' Splitting on the unit letters leaves only the digit groups: "2A 3M" gives "2", "
                ' 3" and "".
                Dim tab1() As String = dr1(columnIndex).ToString.Split(CChar("A"), CChar("M"), CChar("J"))
                Dim tab2() As String = dr2(columnIndex).ToString.Split(CChar("A"), CChar("M"), CChar("J"))
                Dim chaine1 As String = String.Empty, chaine2 As String = String.Empty

                For Each chaine As String In tab1
                    ' Each group is padded to three digits and concatenated, so "2A 3M" becomes
                    ' "002003" (2003) and "1A 11M" becomes "001011" (1011), putting 2A3M after
                    ' 1A11M.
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

    ''' <summary>
    ''' Shared helper for the "integer" case.
    ''' </summary>
    Private Shared Function ToNumber(ByVal value As Object) As Double
        Try
            Return Convert.ToDouble(value)
        Catch ex As Exception
            Return Double.MinValue
        End Try
    End Function
End Class
#End Region
