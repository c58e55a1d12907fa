' Holds one coral entry, a scientific name and a URL, and provides a comparer that orders entries
' by scientific name, ignoring case, for sorting the loaded list.
Imports System.Collections

Public Class Coraux
    Public nomSci As String
    Public url As String
    Public Shared listeCorauxChargees As Boolean = False


    Public Sub New()

    End Sub

    Public Sub New(ByVal NomScientifique As String, ByVal url As String)
        nomSci = NomScientifique
        Me.url = url
    End Sub

    Public Class NameComparer
        Implements IComparer
        Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Dim compareur As New CaseInsensitiveComparer
            Return (compareur.Compare(CType(x, Coraux).nomSci, CType(y, Coraux).nomSci))
        End Function
    End Class

End Class
