Imports System.Collections

Imports Obmetor.Common
Imports Obmetor.Database



''' <summary>
''' Class représentant un aliment pour animaux.
''' </summary>
''' <remarks></remarks>
Public Class Nourriture

    ''' <summary>
    ''' Shared by every instance and starts False. Nothing in this class sets it.
    ''' </summary>
    Public Shared listeNourrituresChargees As Boolean = False

#Region "Property"
    Public Nom As String
    Public marque As String
    Public type As String
    Public espece As String
#End Region
#Region "Constructor"
    ''' <summary>
    ''' Constructeur avec initialisation de l'élément
    ''' </summary>
    ''' <param name="Nom"></param>
    ''' <param name="marque"></param>
    ''' <param name="type"></param>
    ''' <param name="espece"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal Nom As String, ByVal marque As String, ByVal type As String, ByVal espece As String)
        Me.Nom = Nom
        Me.marque = marque
        Me.type = type
        Me.espece = espece
    End Sub
    ''' <summary>
    ''' Constructeur sans initialisation de l'élément
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

    End Sub
#End Region
#Region "Class"
    ''' <summary>
    ''' Orders foods by Nom, ignoring case, for ArrayList.Sort. Both arguments must be Nourriture
    ''' objects, or CType throws InvalidCastException.
    ''' </summary>
    Public Class NameComparer
        Implements IComparer

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Return (New CaseInsensitiveComparer).Compare(CType(x, Nourriture).Nom, CType(y, Nourriture).Nom)
        End Function
    End Class

#End Region




End Class
