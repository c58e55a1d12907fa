' Holds one invertebrate entry (scientific name, common name, URL and type) and provides a
' comparer that orders entries by scientific name, ignoring case.
Imports System.Collections


Public Class Invertebres
    Public nomSci As String
    Public nomCommun As String
    Public url As String
    Public type As String
    Public Shared listeInvertebresChargees As Boolean = False


    Public Sub New()

    End Sub

    Public Sub New(ByVal NomScientifique As String, ByVal leNomCommun As String, ByVal url As String, ByVal type As String)
        nomSci = NomScientifique
        nomCommun = leNomCommun
        Me.url = url
        Me.type = type
    End Sub

    Public Class NameComparer
        Implements IComparer
        ''' <summary>
        ''' Each argument is cast to Invertebres, so the list being sorted must hold only that type.
        ''' </summary>
        Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Dim compareur As New CaseInsensitiveComparer
            Return (compareur.Compare(CType(x, Invertebres).nomSci, CType(y, Invertebres).nomSci))
        End Function
    End Class

End Class
