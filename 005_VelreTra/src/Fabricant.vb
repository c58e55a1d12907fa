''' <summary>
''' Holds one manufacturer's contact and product details as public string fields, plus a nested
''' comparer that orders manufacturers by name regardless of letter case.
''' </summary>
Public Class Fabricant
    Public Nom As String
    Public Adresse1 As String
    Public Adresse2 As String
    Public CodePostal As String
    Public Ville As String
    Public Pays As String
    Public Telephone As String
    Public Fax As String
    Public URL As String
    Public Produits As String

    Public auteurAquabase As String
    Public urlAquabase As String

    ''' <summary>
    ''' Shared by every instance and starts False; nothing in this class changes it.
    ''' </summary>
    Public Shared listeFabricantsChargees As Boolean = False

    ''' <summary>
    ''' Parameters share the field names, so Me. is needed to assign the fields rather than the
    ''' parameters.
    ''' </summary>
    Public Sub New(Nom As String, Adresse1 As String, Adresse2 As String, CodePostal As String, Ville As String, Pays As String, Telephone As String, Fax As String, URL As String, Produits As String, auteurAquabase As String, urlAquabase As String)
        Me.Nom = Nom
        Me.Adresse1 = Adresse1
        Me.Adresse2 = Adresse2
        Me.CodePostal = CodePostal
        Me.Ville = Ville
        Me.Pays = Pays
        Me.Fax = Fax
        Me.Telephone = Telephone
        Me.URL = URL
        Me.Produits = Produits

        Me.auteurAquabase = auteurAquabase
        Me.urlAquabase = urlAquabase

    End Sub
    ''' <summary>
    ''' Leaves every field Nothing until set directly.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Class NameComparer
        Implements IComparer
        'http://stackoverflow.com/questions/245162/c-how-to-sort-an-arraylist-of-objects-using-icompare/245234#245234

        Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
            ' Both arguments are cast to Fabricant, so any other type throws InvalidCastException;
            ' names such as "acme" and "ACME" compare as 0.
            Return New CaseInsensitiveComparer().Compare(CType(x, Fabricant).Nom, CType(y, Fabricant).Nom)
        End Function
    End Class

End Class
