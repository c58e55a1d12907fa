''' <summary>
''' Holds one shop's address, contact and opening-hours details as public string fields, filled
''' either all at once by the full constructor or one by one after the empty constructor; the nested
''' comparer sorts shops by name ignoring case, and a shared flag, starting False, is common to all
''' instances.
''' </summary>
Public Class Magasin

    Public Nom As String
    Public Adresse1 As String
    Public Adresse2 As String
    Public CodePostal As String
    Public Ville As String
    Public Pays As String
    Public Telephone As String
    Public Fax As String
    Public URL As String
    Public VPC As String
    'Ajout 17112023
    Public Horaire As String
    Public auteurAquabase As String
    Public urlAquabase As String

    'change 17112023
    Public Shared listeMagasinsChargees As Boolean = False

    ''' <summary>
    ''' Each argument goes into the same-named field; Telephone and Fax are assigned in swapped
    ''' order but each still lands in its own field.
    ''' </summary>
    Public Sub New(ByVal Nom As String, ByVal Adresse1 As String, ByVal Adresse2 As String, ByVal CodePostal As String, ByVal Ville As String, ByVal Pays As String, ByVal Telephone As String, ByVal Fax As String, ByVal URL As String, VPC As String, ByVal Horaire As String, ByVal auteurAquabase As String, ByVal urlAquabase As String)
        Me.Nom = Nom
        Me.Adresse1 = Adresse1
        Me.Adresse2 = Adresse2
        Me.CodePostal = CodePostal
        Me.Ville = Ville
        Me.Pays = Pays
        Me.Fax = Fax
        Me.Telephone = Telephone
        Me.URL = URL
        Me.VPC = VPC
        'change 17112023
        Me.Horaire = Horaire
        Me.auteurAquabase = auteurAquabase
        Me.urlAquabase = urlAquabase
    End Sub

    ''' <summary>
    ''' Leaves every field Nothing until the caller assigns it.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Class NameComparer
        Implements IComparer

        ''' <summary>
        ''' Casts both arguments to Magasin, so any other type throws InvalidCastException; "paris"
        ''' and "Paris" compare equal and give 0.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Return (New CaseInsensitiveComparer()).Compare(CType(x, Magasin).Nom, CType(y, Magasin).Nom)
        End Function

    End Class

End Class
