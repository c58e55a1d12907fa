''' <summary>
''' Holds one alga's name, description, cause, treatment and Aquabase author and URL, set either
''' through the six-argument constructor or field by field after the empty one; the nested comparer
''' sorts records by name, ignoring case.
''' </summary>
Public Class Algue
    Public Sub New(Nom As String, Description As String, Cause As String, Traitement As String, auteurAquabase As String, urlAquabase As String)
        Me.Nom = Nom
        Me.Description = Description
        Me.Cause = Cause
        Me.Traitement = Traitement
        Me.auteurAquabase = auteurAquabase
        Me.urlAquabase = urlAquabase
    End Sub
    Public Sub New()


    End Sub
    Public Nom As String
    Public Description As String
    Public Cause As String
    Public Traitement As String

    Public auteurAquabase As String
    Public urlAquabase As String

    ''' <summary>
    ''' Shared by the whole class rather than kept per record; starts False.
    ''' </summary>
    Public Shared listeAlguesChargees As Boolean = False


    Public Class NameComparer
        Implements System.Collections.IComparer
        Function Compare(x As Object, y As Object) As Integer Implements System.Collections.IComparer.Compare
            ' DirectCast throws if either item is not an Algue; "Chara" and "chara" compare as 0.
            Return New CaseInsensitiveComparer().Compare(DirectCast(x, Algue).Nom, DirectCast(y, Algue).Nom)

        End Function
    End Class

End Class
