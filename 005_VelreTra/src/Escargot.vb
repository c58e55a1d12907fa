''' <summary>
''' Holds one snail species record as eleven public text fields, filled by the full constructor or
''' left Nothing by the empty one, and orders records by scientific name, ignoring case, through a
''' nested non-generic comparer.
''' </summary>
Public Class Escargot
    Public Shared listeEscargotsChargees As Boolean = False
    Public NomScientifique, Taille, TempMin, TempMax, Origine, Respiration, Reproduction, Utilite, Particularite, auteurAquabase, urlAquabase As String

    ''' <summary>
    ''' Stores each argument unchanged in the field of the same name, so size and temperatures stay
    ''' text and nothing is validated.
    ''' </summary>
    Public Sub New(NomScientifique As String, Taille As String, TempMin As String, TempMax As String, Origine As String, Respiration As String, Reproduction As String, Utilite As String, Particularite As String, auteurAquabase As String, urlAquabase As String)
        Me.NomScientifique = NomScientifique
        Me.Taille = Taille
        Me.TempMin = TempMin
        Me.TempMax = TempMax
        Me.Origine = Origine
        Me.Respiration = Respiration
        Me.Reproduction = Reproduction
        Me.Utilite = Utilite
        Me.Particularite = Particularite
        Me.auteurAquabase = auteurAquabase
        Me.urlAquabase = urlAquabase
    End Sub

    Public Sub New()
    End Sub

    Public Class NameComparer
        Implements IComparer

        Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
            ' Both arguments must be Escargot or the cast throws; "helix" versus "Helix" returns
            ' 0.
            Return New System.Collections.CaseInsensitiveComparer().Compare(DirectCast(x, Escargot).NomScientifique, DirectCast(y, Escargot).NomScientifique)
        End Function
    End Class
End Class
