''' <summary> Une maladie de l'aquarium répertoriée par Aquabase </summary>
Public Class Maladie
    ''' <summary> La maladie, telle que répertoriée par Aquabase </summary>
    Public Nom, Symptome, Cause, Effet, Traitement As String
    ''' <summary> L'auteur de cette maladie
    ''' </summary>
    Public auteurAquabase, urlAquabase As String
    ''' <summary> Vrai si la liste des maladies a déjà été chargée </summary>
    Public Shared listeMaladiesChargees As Boolean = False
    ''' <summary> Initie une maladie </summary>
    ''' <param name="Nom"> Nom de la maladie </param>
    ''' <param name="Symptome"> Symptôme de la maladie </param>
    ''' <param name="Cause"> Cause de la maladie </param>
    ''' <param name="Effet"> Effet de la maladie </param>
    ''' <param name="Traitement"> Traitement de la maladie </param>
    ''' <param name="auteurAquabase"> Auteur de cette maladie  </param>
    ''' <param name="urlAquabase"> url d'où est issue cette maladie </param>
    Sub New(Nom As String, Symptome As String, Cause As String, Effet As String, Traitement As String, auteurAquabase As String, urlAquabase As String)
        Me.Nom = Nom
        Me.Symptome = Symptome
        Me.Cause = Cause
        Me.Effet = Effet
        Me.Traitement = Traitement
        Me.auteurAquabase = auteurAquabase
        Me.urlAquabase = urlAquabase
    End Sub

    ''' <summary>
    ''' Every field stays Nothing until it is assigned.
    ''' </summary>
    Sub New()
    End Sub

    ''' <summary>
    ''' Non-generic IComparer, usable with Array.Sort or ArrayList.Sort on Maladie items.
    ''' </summary>
    Public Class NameComparer : Implements IComparer
        Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
            ' The comparer follows the current thread culture. An element that is not a Maladie
            ' throws InvalidCastException, and a Nothing element throws NullReferenceException. A
            ' Nothing Nom sorts before any other name.
            Return New CaseInsensitiveComparer().Compare(CType(x, Maladie).Nom, CType(y, Maladie).Nom)
        End Function
    End Class

End Class
