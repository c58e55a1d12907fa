' Holds one club's address, contact and activity details as public string fields. They are filled
' either all at once by the thirteen-argument constructor or one by one after the empty
' constructor. A nested comparer orders clubs by name, ignoring case, and a shared Boolean flag
' starts False.
Imports Obmetor.Common
Imports System.Data.OleDb

Public Class Club

    Public Nom As String
    Public Adresse1 As String
    Public Adresse2 As String
    Public CodePostal As String
    Public Ville As String
    Public Pays As String

    Public Contact As String
    Public Telephone As String
    Public URL As String
    Public Activite As String
    Public Horaire As String

    Public auteurAquabase As String
    Public urlAquabase As String

    Public Sub New(ByVal Nom As String, _
             ByVal Adresse1 As String, _
             ByVal Adresse2 As String, _
             ByVal CodePostal As String, _
             ByVal Ville As String, _
             ByVal Pays As String, _
             ByVal Contact As String, _
             ByVal Telephone As String, _
             ByVal URL As String, _
             ByVal Activite As String, _
             ByVal Horaire As String, _
             ByVal auteurAquabase As String, _
             ByVal urlAquabase As String)

        Me.Nom = Nom
        Me.Adresse1 = Adresse1
        Me.Adresse2 = Adresse2
        Me.CodePostal = CodePostal
        Me.Ville = Ville
        Me.Pays = Pays
        Me.Contact = Contact
        Me.Telephone = Telephone
        Me.URL = URL
        Me.Activite = Activite
        Me.Horaire = Horaire
        Me.auteurAquabase = auteurAquabase
        Me.urlAquabase = urlAquabase
    End Sub

    ''' <summary>
    ''' Leaves every field Nothing, so callers must assign the fields they need.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Class NameComparer
        Implements System.Collections.IComparer

        ''' <summary>
        ''' Both arguments are cast to Club, so any other type throws InvalidCastException. For
        ''' example, "abc" against "ABD" returns a negative value.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Return New System.Collections.CaseInsensitiveComparer().Compare(CType(x, Club).Nom, CType(y, Club).Nom)
        End Function

    End Class

    ''' <summary>
    ''' Shared, so one value serves every Club instance.
    ''' </summary>
    Public Shared listeClubsChargees As Boolean = False

End Class
