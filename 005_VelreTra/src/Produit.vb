''' <summary>
''' Holds one product as strings: name, category, maker, description, and the source entry's author
''' and address. The empty constructor leaves every field Nothing so a loader can set each one as it
''' reads it. NameComparer sorts by Nom ignoring case, and the loaded flag is one value shared by
''' the whole class.
''' </summary>
Public Class Produit
    Public Nom As String
    Public Categorie As String
    Public Fabricant As String
    Public Description As String
    Public auteurAquabase As String
    Public urlAquabase As String
    Public Shared listeProduitsChargees As Boolean = False

    Public Sub New(ByVal Nom As String, ByVal Categorie As String, ByVal Fabricant As String, ByVal Description As String, ByVal auteurAquabase As String, ByVal urlAquabase As String)
        Me.Nom = Nom
        Me.Categorie = Categorie
        Me.Fabricant = Fabricant
        Me.Description = Description
        Me.auteurAquabase = auteurAquabase
        Me.urlAquabase = urlAquabase
    End Sub

    Public Sub New()
    End Sub

    Public Class NameComparer
        Implements IComparer

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Return (New CaseInsensitiveComparer()).Compare(CType(x, Produit).Nom, CType(y, Produit).Nom)
        End Function
    End Class
End Class
