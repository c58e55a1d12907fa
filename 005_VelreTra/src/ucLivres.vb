' Backs a book-browsing user control. ChargerFichierLivres reads the book XML returned by
' Database.ChargerRessouce into LivresXmlArrayList. AlimenterListeLivres then filters that list by
' the search text and the chosen criterion into LivresRechXmlArrayList, and fills LstLivres with
' the matching titles. Selecting one title passes the matching Livre to FormateRichText, which
' writes each field into richText after a styled label. Position i in LstLivres must match
' position i of the list the selection handler reads, so the filter has to run again after a load,
' a text change or a criterion change.
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Database
Imports System.Xml

Public Class ucLivres

#Region "Variables et propriétés"
    ''' <summary>
    ''' Every book parsed from the resource, sorted once after loading. Entries are appended, so a
    ''' second load adds them again.
    ''' </summary>
    Public LivresXmlArrayList As New ArrayList
    ''' <summary>
    ''' Rebuilt by each call to AlimenterListeLivres. It holds the matches in the same order as
    ''' their titles in LstLivres, so a list box index can be used directly as an index here.
    ''' </summary>
    Public LivresRechXmlArrayList As New ArrayList
    ''' <summary>
    ''' Last process started from a clicked link, kept so it can be disposed before the next link
    ''' opens.
    ''' </summary>
    Public p As New Process

#End Region

    ''' <summary>
    ''' Refilters on every keystroke, so the list box always reflects the current text.
    ''' </summary>
    Private Sub TxtRechercheLivres_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRechercheLivre.TextChanged

        AlimenterListeLivres()

    End Sub

    Private Sub CbxCriteresLivres_SelectedlndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCriteresLivre.SelectedIndexChanged

        AlimenterListeLivres()

    End Sub

    Private Sub LstLivres_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstLivres.SelectedIndexChanged

        Dim unLivre As Livre

        ' Both branches index by the list box position: the filtered list is used when there is
        ' search text, otherwise the full list. This relies on the displayed titles lining up with
        ' whichever list is read.
        If txtRechercheLivre.Text <> String.Empty Then 'Si recherche
            ' Only a single selection is shown; with none or several, the panel keeps its previous
            ' content.
            If LstLivres.SelectedItems.Count = 1 Then
                ' SelectedIndices(0) is the position in LstLivres, which AlimenterListeLivres
                ' filled in the same order it added to LivresRechXmlArrayList.
                unLivre = LivresRechXmlArrayList(LstLivres.SelectedIndices(0))
                FormateRichText(unLivre)
            End If
        Else 'Si affichage de tous les éléments
            If LstLivres.SelectedItems.Count = 1 Then
                unLivre = LivresXmlArrayList(LstLivres.SelectedIndices(0))
                FormateRichText(unLivre)
            End If
        End If

    End Sub

    Public Sub ChargerFichierLivres()

        Dim xmlDoc As New XmlDocument

        ' An empty result skips parsing entirely and leaves LivresXmlArrayList unchanged.
        Dim contenu As String = Database.ChargerRessouce(FICHIER_DATABASE, "Obmetor.Database.Livres.xml.gzip")

        If contenu <> String.Empty Then

            xmlDoc.LoadXml(contenu)

            ' Each "livres" element anywhere in the document is one book. Its children are matched
            ' by lower-cased name, so "Titre" and "titre" both fill Titre, and unknown children
            ' are ignored.
            Dim nodes As XmlNodeList = xmlDoc.GetElementsByTagName("livres")
            Dim unLivre As New Livre

            For Each livres As XmlNode In nodes

                ' A fresh Livre per element keeps books from sharing one object. Fields with no
                ' matching child keep whatever Livre sets by default.
                unLivre = New Livre

                For Each noeudLivre As XmlNode In livres.ChildNodes

                    Dim nodename As String = noeudLivre.Name.ToLower

                    Select Case nodename
                        Case "titre"
                            unLivre.Titre = noeudLivre.InnerText
                        Case "soustitre"
                            unLivre.SousTitre = noeudLivre.InnerText
                        Case "auteur"
                            unLivre.Auteur = noeudLivre.InnerText
                        Case "editeur"
                            unLivre.Editeur = noeudLivre.InnerText
                        Case "langue"
                            unLivre.Langue = noeudLivre.InnerText
                        Case "isbn"
                            unLivre.ISBN = noeudLivre.InnerText
                        Case "auteuraquabase"
                            unLivre.auteurAquabase = noeudLivre.InnerText
                        Case "urlaquabase"
                            ' Only the identifier is stored in the XML; it is appended to a fixed
                            ' base address to form the page link.
                            unLivre.urlAquabase = "http://www.aquabase.org/book/view.php3?id=" & noeudLivre.InnerText
                    End Select
                Next

                LivresXmlArrayList.Add(unLivre)

            Next

            ' Sorted with Livre.NameComparer once all books are in, which fixes the order that
            ' both the filtered list and the list box follow.
            LivresXmlArrayList.Sort(New Livre.NameComparer)

        End If

    End Sub

    Public Sub AlimenterListeLivres()

        ' j counts matches and is the next free slot in lstStr, which grows by one element per
        ' match through ReDim Preserve. For three matches, j ends at 3 and lstStr is indexed 0 to
        ' 2.
        Dim j As Integer = 0
        Dim unLivre As Livre

        ' Cleared first so it holds only this pass's matches, keeping it aligned with the list box
        ' rebuilt below.
        LivresRechXmlArrayList.Clear()

        Dim lstStr() As Object = Nothing

        For i As Integer = 0 To LivresXmlArrayList.Count - 1

            unLivre = LivresXmlArrayList(i)

            ' The criterion text is compared with fixed labels; any other label adds nothing,
            ' which leaves the list box empty. Matching is a case-insensitive substring test:
            ' searching "poiss" matches a title containing "Poissons".
            Select Case cbxCriteresLivre.SelectedItem.ToString
                Case "Tous"
                    ' "Tous" accepts a book if any of the six text fields contains the search
                    ' text. The two link-related fields are never searched.
                    If unLivre.Titre.ToLower.Contains(txtRechercheLivre.Text.ToLower) _
                        OrElse unLivre.SousTitre.ToLower.Contains(txtRechercheLivre.Text.ToLower) _
                        OrElse unLivre.Auteur.ToLower.Contains(txtRechercheLivre.Text.ToLower) _
                        OrElse unLivre.Editeur.ToLower.Contains(txtRechercheLivre.Text.ToLower) _
                        OrElse unLivre.Langue.ToLower.Contains(txtRechercheLivre.Text.ToLower) _
                        OrElse unLivre.ISBN.ToLower.Contains(txtRechercheLivre.Text.ToLower) Then
                        'OUI --------------------
                        ReDim Preserve lstStr(j)
                        lstStr(j) = unLivre.Titre
                        LivresRechXmlArrayList.Add(unLivre)
                        j += 1

                    End If

                Case "Titre"
                    If unLivre.Titre.ToLower.Contains(txtRechercheLivre.Text.ToLower) Then
                        'OUI --------------------
                        ReDim Preserve lstStr(j)
                        lstStr(j) = unLivre.Titre
                        LivresRechXmlArrayList.Add(unLivre)
                        j += 1
                    End If

                Case "Sous-Titre"
                    If unLivre.SousTitre.ToLower.Contains(txtRechercheLivre.Text.ToLower) Then
                        'OUI --------------------
                        ReDim Preserve lstStr(j)
                        ' Whichever field matched, the list box shows the title.
                        lstStr(j) = unLivre.Titre
                        LivresRechXmlArrayList.Add(unLivre)
                        j += 1
                    End If

                Case "Auteur"
                    If unLivre.Auteur.ToLower.Contains(txtRechercheLivre.Text.ToLower) Then
                        'OUI --------------------
                        ReDim Preserve lstStr(j)
                        lstStr(j) = unLivre.Titre
                        LivresRechXmlArrayList.Add(unLivre)
                        j += 1
                    End If

                Case "Editeur"
                    If unLivre.Editeur.ToLower.Contains(txtRechercheLivre.Text.ToLower) Then
                        'OUI --------------------
                        ReDim Preserve lstStr(j)
                        lstStr(j) = unLivre.Titre
                        LivresRechXmlArrayList.Add(unLivre)
                        j += 1
                    End If

                Case "Langue"
                    If unLivre.Langue.ToLower.Contains(txtRechercheLivre.Text.ToLower) Then
                        'OUI --------------------
                        ReDim Preserve lstStr(j)
                        lstStr(j) = unLivre.Titre
                        LivresRechXmlArrayList.Add(unLivre)
                        j += 1
                    End If

                Case "ISBN"
                    If unLivre.ISBN.ToLower.Contains(txtRechercheLivre.Text.ToLower) Then
                        'OUI --------------------
                        ReDim Preserve lstStr(j)
                        lstStr(j) = unLivre.Titre
                        LivresRechXmlArrayList.Add(unLivre)

                        j += 1

                    End If

            End Select

        Next

        ' Cleared even when nothing matched. lstStr stays Nothing when there is no match, hence
        ' the check before AddRange.
        LstLivres.Items.Clear()

        If lstStr IsNot Nothing Then
            LstLivres.Items.AddRange(lstStr)
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds richText from scratch for one book. Each label is appended, found and styled bold,
    ''' underlined and blue at 14 pixels. The value follows on the same line, and a blank line
    ''' separates fields. A missing value is written as a single space.
    ''' </summary>
    Public Sub FormateRichText(ByVal element As Livre)

        'VIDER LE CONTENU DE LA RICHTEXTBOX
        richText.Text = String.Empty

        'TITRE
        richText.AppendText("Titre : ")
        richText.SelectionStart = richText.Find("Titre : ")
        ' Len is taken on the label without its trailing space. For "Titre :" that is 7 characters
        ' from the found position, so the space after the label stays unstyled.
        richText.SelectionLength = Len("Titre :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        ' Collapsing the selection just after the label and setting the regular black 12-pixel
        ' font there makes the value appended next take that style instead of the label's.
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.Titre IsNot Nothing Then
            richText.AppendText(element.Titre)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)

        'SOUS-TITRE
        richText.AppendText("Sous-Titre : ")
        richText.SelectionStart = richText.Find("Sous-Titre : ")
        richText.SelectionLength = Len("Sous-Titre :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart = 0
        If element.SousTitre IsNot Nothing Then
            richText.AppendText(element.SousTitre)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)

        'AUTEUR
        richText.AppendText("Auteur : ")
        richText.SelectionStart = richText.Find("Auteur : ")
        richText.SelectionLength = Len("Auteur :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart = 0
        If element.Auteur IsNot Nothing Then
            richText.AppendText(element.Auteur)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)

        'EDITEUR
        richText.AppendText("Editeur : ")
        ' Same label-then-value sequence as Titre, restoring the regular black font before the
        ' value.
        richText.SelectionStart = richText.Find("Editeur : ")
        richText.SelectionLength = Len("Editeur :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.Editeur IsNot Nothing Then
            richText.AppendText(element.Editeur)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)

        'LANGUE
        richText.AppendText("Langue : ")
        richText.SelectionStart = richText.Find("Langue : ")
        richText.SelectionLength = Len("Langue :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.Langue IsNot Nothing Then
            richText.AppendText(element.Langue)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)

        'ISBN
        richText.AppendText("ISBN : ")
        ' ISBN is the last field, so no blank lines are appended after its value.
        richText.SelectionStart = richText.Find("ISBN : ")
        richText.SelectionLength = Len("ISBN :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.ISBN IsNot Nothing Then
            richText.AppendText(element.ISBN)
        Else
            richText.AppendText(" ")
        End If

        ' Focusing the box and putting the caret at 0 before ScrollToCaret brings the top of the
        ' text into view. Focus then returns to LstLivres so arrow keys keep moving through the
        ' list.
        richText.Focus()
        richText.SelectionStart = 0
        richText.Select(0, 0)
        richText.ScrollToCaret()

        LstLivres.Focus()

    End Sub

    ''' <summary>
    ''' Runs for links the RichTextBox detects in its text. The link text is handed to
    ''' Process.Start, which opens it with the system's default handler.
    ''' </summary>
    Private Sub RichText_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles richText.LinkClicked

        Try
            ' The previous Process object is disposed before being replaced. Process.Start can
            ' return Nothing, hence the check on the next click.
            If p IsNot Nothing Then p.Dispose()
            p = Process.Start(e.LinkText)
        Catch ex As Exception
            ' Any failure to start the link is reported in a message box instead of escaping from
            ' the event handler.
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
