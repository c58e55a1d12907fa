''' <summary>
''' Holds one book's descriptive fields plus two Aquabase-labelled strings, filled through the
''' eight-argument constructor or field by field after the empty one; the nested comparer sorts
''' these objects by title in non-generic collections.
''' </summary>
Public Class Livre
	Public Titre As String
	Public SousTitre As String
	Public Auteur As String
	Public Editeur As String
	Public Langue As String
	Public ISBN As String

	Public auteurAquabase As String
	Public urlAquabase As String

	Shared Public listeLivresChargees As Boolean = False
	Public Sub New(Titre As String, SousTitre As String, Auteur As String, Editeur As String, Langue As String, ISBN As String, auteurAquabase As String, urlAquabase As String)
		Me.Titre = Titre
		Me.SousTitre = SousTitre
		Me.Auteur = Auteur
		Me.Editeur = Editeur
		Me.Langue = Langue
		Me.ISBN = ISBN
		Me.auteurAquabase = auteurAquabase
		Me.urlAquabase = urlAquabase
	End Sub
	Public Sub New()
	End Sub

	Public Class NameComparer
		Implements IComparer

		Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
			' Titles are compared ignoring case under the current culture, so "abc" and "ABC" give
			' 0; a non-Livre element throws InvalidCastException.
			Return New CaseInsensitiveComparer().Compare(CType(x, Livre).Titre, CType(y, Livre).Titre)
		End Function
	End Class

End Class
