''' <summary>
''' Represents one plant record as public text fields, which are filled either by the full
''' constructor or one by one after the empty constructor. The class also supplies a comparer that
''' sorts records by scientific name, ignoring case.
''' </summary>
Public Class Plante

    ''' <summary>
    ''' Shared by all instances, so it is one program-wide flag; it starts False and nothing in this
    ''' class changes it.
    ''' </summary>
    Public Shared listePlantesChargees As Boolean = False
    Public NomScientifique As String
    Public NomCommun() As String
    Public TropicaNum As String
    Public Description As String

    ''' <summary>
    ''' The limits are kept as strings, so nothing here parses them or checks that a Min value is
    ''' not above its Max.
    ''' </summary>
    Public TempMin As String
    Public TempMax As String
    Public PHMin As String
    Public PHMax As String
    Public GHMin As String
    Public GHMax As String
    Public TailleMin As String
    Public TailleMax As String
    Public Origine As String
    Public Substrat As String
    Public Eclairage As String
    Public Croissance As String
    Public Emplacement As String
    Public Reproduction As String

    Public auteurAquabase As String
    Public urlAquabase As String

    Public Sub New(NomScientifique As String, NomCommun() As String, TropicaNum As String,
                   Description As String, TempMin As String, TempMax As String,
                   PHMin As String, PHMax As String, GHMin As String, GHMax As String,
                   TailleMin As String, TailleMax As String, Origine As String, Substrat As String,
                   Eclairage As String, Croissance As String, Emplacement As String, Reproduction As String, auteurAquabase As String, urlAquabase As String)

        Me.NomScientifique = NomScientifique
        Me.NomCommun = NomCommun
        Me.TropicaNum = TropicaNum

        Me.Description = Description

        Me.TempMin = TempMin
        Me.TempMax = TempMax
        Me.PHMin = PHMin
        Me.PHMax = PHMax
        Me.GHMin = GHMin
        Me.GHMax = GHMax
        Me.TailleMin = TailleMin
        Me.TailleMax = TailleMax
        Me.Substrat = Substrat
        Me.Eclairage = Eclairage
        Me.Origine = Origine
        Me.Croissance = Croissance
        Me.Emplacement = Emplacement
        Me.Reproduction = Reproduction
        Me.auteurAquabase = auteurAquabase
        Me.urlAquabase = urlAquabase

    End Sub

    ''' <summary>
    ''' Leaves every field Nothing until a caller assigns it.
    ''' </summary>
    Public Sub New()


    End Sub

    Public Class NameComparer
        Implements System.Collections.IComparer

        ''' <summary>
        ''' Both arguments must be non-null Plante objects, otherwise the cast or the member access
        ''' throws; for example, "Anubias" and "anubias" compare as 0.
        ''' </summary>
        Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
            Return (New CaseInsensitiveComparer()).Compare(CType(x, Plante).NomScientifique,
   CType(y, Plante).NomScientifique)
        End Function
    End Class

End Class
