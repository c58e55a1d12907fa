''' <summary>
''' Holds one fish species as plain strings: scientific and common names, family, temperature, pH
''' and GH bounds each with a breeding value, sizes by sex, lifespan, zone, origin, text sections,
''' and the source entry's author and address. Nothing is parsed, so numeric-looking fields keep
''' their text exactly as given. The full constructor copies each argument into the field of the
''' same name and keeps the common-name array by reference. The empty constructor leaves every field
''' Nothing so a loader can fill them one at a time. The shared loaded flag starts False and is one
''' value for the whole class. NameComparer sorts by scientific name ignoring case, and a
''' non-Poisson argument makes its cast throw.
''' </summary>
Public Class Poisson

    Public NomScientifique As String
    Public NomCommun() As String
    Public Famille As String
    Public Descripteur As String
    Public TempMin As String
    Public TempMax As String
    Public TempRepro As String
    Public PHMin As String
    Public PHMax As String
    Public PHRepro As String
    Public GHMin As String
    Public GHMax As String
    Public GHRepro As String
    Public TailleMale As String
    Public TailleFemelle As String
    Public EsperanceVie As String
    Public ZoneDeVie As String
    Public Origine As String
    Public Description As String
    Public Dimorphisme As String
    Public Comportement As String
    Public Reproduction As String
    Public auteurAquabase As String
    Public urlAquabase As String
    Public Shared listePoissonsChargees As Boolean = False

    Public Sub New(ByVal NomScientifique As String, ByVal NomCommun() As String, ByVal Descripteur As String,
                   ByVal Famille As String, ByVal TempMin As String, ByVal TempMax As String, ByVal TempRepro As String,
                   ByVal PHMin As String, ByVal PHMax As String, ByVal PHRepro As String, ByVal GHMin As String,
                   ByVal GHMax As String, ByVal GHRepro As String, ByVal TailleMale As String,
                   ByVal TailleFemelle As String, ByVal EsperanceVie As String, ByVal ZoneDeVie As String,
                   ByVal Origine As String, ByVal Description As String, ByVal Dimorphisme As String,
                   ByVal Comportement As String, ByVal Reproduction As String, ByVal auteurAquabase As String,
                   ByVal urlAquabase As String)

        Me.NomScientifique = NomScientifique
        Me.NomCommun = NomCommun
        Me.Descripteur = Descripteur
        Me.Famille = Famille
        Me.TempMin = TempMin
        Me.TempMax = TempMax
        Me.TempRepro = TempRepro
        Me.PHMin = PHMin
        Me.PHMax = PHMax
        Me.PHRepro = PHRepro
        Me.GHMin = GHMin
        Me.GHMax = GHMax
        Me.GHRepro = GHRepro
        Me.TailleMale = TailleMale
        Me.TailleFemelle = TailleFemelle
        Me.EsperanceVie = EsperanceVie
        Me.ZoneDeVie = ZoneDeVie
        Me.Origine = Origine
        Me.Description = Description
        Me.Dimorphisme = Dimorphisme
        Me.Comportement = Comportement
        Me.Reproduction = Reproduction
        Me.auteurAquabase = auteurAquabase
        Me.urlAquabase = urlAquabase
    End Sub

    Public Sub New()
    End Sub

    Public Class NameComparer
        Implements IComparer

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Return (New CaseInsensitiveComparer()).Compare(CType(x, Poisson).NomScientifique, CType(y, Poisson).NomScientifique)
        End Function
    End Class
End Class
