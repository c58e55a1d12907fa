''' <summary>
''' Holds one crustacean record as eleven public string fields, filled by the full constructor or
''' left as Nothing by the empty one. The nested comparer orders records by scientific name without
''' regard to case, for non-generic sorts that take an IComparer. The shared loaded flag starts
''' False and belongs to the type rather than any record; this class never changes it.
''' </summary>
Public Class Crustace


    ''' <summary>
    ''' Size and both temperatures are stored as given, without parsing or range checks, so callers
    ''' may pass any text.
    ''' </summary>
    Public Sub New(NomScientifique As String, Taille As String, TempMin As String, TempMax As String, Origine As String, Alimentation As String, Reproduction As String, Utilite As String, Particularite As String, auteurAquabase As String, urlAquabase As String)
        Me.NomScientifique = NomScientifique
        Me.Taille = Taille
        Me.TempMin = TempMin
        Me.TempMax = TempMax
        Me.Origine = Origine
        Me.Alimentation = Alimentation
        Me.Reproduction = Reproduction
        Me.Utilite = Utilite
        Me.Particularite = Particularite
        Me.auteurAquabase = auteurAquabase
        Me.urlAquabase = urlAquabase
    End Sub

    Public NomScientifique As String
    Public Taille As String
    Public TempMin As String
    Public TempMax As String
    Public Origine As String
    Public Alimentation As String
    Public Reproduction As String
    Public Utilite As String
    Public Particularite As String
    Public auteurAquabase As String
    Public urlAquabase As String

    Public Shared listeCrustacesChargees As Boolean = False
    Public Sub New()
    End Sub

    Public Class NameComparer
        Implements Collections.IComparer
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements Collections.IComparer.Compare
            ' DirectCast throws InvalidCastException if either item is not a Crustace, and a
            ' Nothing name sorts before any other name.
            Return New CaseInsensitiveComparer().Compare(DirectCast(x, Crustace).NomScientifique, DirectCast(y, Crustace).NomScientifique)
        End Function ' Compare
    End Class

End Class
