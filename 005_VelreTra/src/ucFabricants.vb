Imports System.Collections
Imports System.Xml
Imports [Obmetor].Common
Imports [Obmetor].Database
Imports System.Diagnostics

Public Class ucFabricants

    ''' <summary>
    ''' Holds the full list sorted by name. FabricantsRechXmlArrayList holds the subset that matches
    ''' the current filter, in the same order.
    ''' </summary>
    Public FabricantsXmlArrayList As New ArrayList()
    Public FabricantsRechXmlArrayList As New ArrayList()
    ''' <summary>
    ''' Replaced by the process returned for each clicked link.
    ''' </summary>
    Public p As New Process()

    ''' <summary>
    ''' Action a réaliser lors de l'utilisation de la zone de recherche de fabricants.
    ''' </summary>
    ''' <param name="sender">L'object a l'origine de l'évènement.</param>
    ''' <param name="e">Arguments de l'évènement.</param>
    Private Sub TxtRechercheFabricants_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtRechercheFabricant.TextChanged

        ' Every keystroke rebuilds the filtered list from the full list.
        AlimenterListeFabricants()

    End Sub
    ''' <summary>
    ''' Action a réaliser lors de l'utilisation de la ListBoxe des critères de recherche.
    ''' </summary>
    ''' <param name="sender">L'object a l'origine de l'évènement.</param>
    ''' <param name="e">Arguments de l'évènement.</param>
    Private Sub CbxCriteresFabricants_SelectedlndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxCriteresFabricant.SelectedIndexChanged

        ' Changing the criterion reapplies the current text to the new field.
        AlimenterListeFabricants()

    End Sub
    ''' <summary>
    ''' Action a réaliser lors de la sélection d'un fabricant dans la ListBox.
    ''' </summary>
    ''' <param name="sender">L'object a l'origine de l'évènement.</param>
    ''' <param name="e">Arguments de l'évènement.</param>
    Private Sub LstFabricants_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstFabricants.SelectedIndexChanged
        ' The details come from whichever ArrayList the ListBox currently mirrors.
        Dim fab As Fabricant  'déclare un object Fabricant

        ' - est rempli une zone de recherche
        If txtRechercheFabricant.Text <> String.Empty Then
            ' Controle qu'un fabricant soit sélectionnés alos en récupère le contenur dans la ArrayList de recherche 
            If LstFabricants.SelectedItems.Count = 1 Then

                ' This index lookup works only because FabricantsRechXmlArrayList is built in the
                ' same order as the names added to the ListBox. Position N in the list is entry N
                ' in this ArrayList.
                fab = CType(FabricantsRechXmlArrayList(LstFabricants.SelectedIndices(0)), Fabricant)
                FormateRichText(fab)  'Appel de la fonction de formatage du RichTextBox

            End If
        Else
            ' Controle qu'un fabricant soit sélectionnés alos en récupère le contenur dans la ArrayList triés 
            If LstFabricants.SelectedItems.Count = 1 Then
                ' With an empty search text every entry matches, since Contains("") is True. The
                ' ListBox then holds the whole sorted list, so its index maps straight onto
                ' FabricantsXmlArrayList.
                fab = CType(FabricantsXmlArrayList(LstFabricants.SelectedIndices(0)), Fabricant)

                FormateRichText(fab)  'Appel de la fonction de formatage du RichTextBox

            End If

        End If

    End Sub

#Region "Chargement Fichier Fabricant"

    Public Sub ChargerFichierFabricants()
        Dim retourneDocumentString As String
        Dim xmlDoc As New XmlDocument
        Dim listeNoeuds As XmlNodeList


        'Charge le fichier XML en mémoire
        retourneDocumentString = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Fabricants.xml.gzip")
        ' An empty return leaves FabricantsXmlArrayList as it was, and no XML is parsed.
        If retourneDocumentString <> String.Empty Then
            xmlDoc.LoadXml(retourneDocumentString)

            'Récupère les noeuds de type fabricants
            listeNoeuds = xmlDoc.GetElementsByTagName("fabricants")
            ' Each record gets its own new Fabricant inside the loop, so no fields carry over from
            ' one manufacturer to the next.
            Dim element As New Fabricant

            'Parcours chaques nodes enfants pour alimenter la collection
            For Each enregistrementDansEnregistrement As XmlNode In listeNoeuds
                element = New Fabricant 'Nouvel objet fabricant pour chaque enregistrement
                For Each Tag As XmlNode In enregistrementDansEnregistrement.ChildNodes 'Trouve pour chaque donnée une occurence et les injecte dans un objet fabricant.

                    ' Child names are lowercased before matching, so "Nom" and "NOM" fill the same
                    ' field. Unknown tags are ignored.
                    Select Case Tag.Name.ToLower
                        Case "nom"
                            element.Nom = Tag.InnerText
                        Case "adresse1"
                            element.Adresse1 = Tag.InnerText
                        Case "adresse2"
                            element.Adresse2 = Tag.InnerText
                        Case "codepostal"
                            element.CodePostal = Tag.InnerText
                        Case "ville"
                            element.Ville = Tag.InnerText
                        Case "pays"
                            element.Pays = Tag.InnerText
                        Case "telephone"
                            element.Telephone = Tag.InnerText
                        Case "fax"
                            element.Fax = Tag.InnerText
                        Case "url"
                            element.URL = Tag.InnerText
                        Case "produits"
                            element.Produits = Tag.InnerText
                        Case "auteuraquabase"
                            element.auteurAquabase = Tag.InnerText
                        Case "urlaquabase"
                            ' The tag holds only an identifier, which is appended to a fixed page
                            ' address. For example, 42 becomes "...view.php3?id=42".
                            element.urlAquabase = "http://www.aquabase.org/vendor/view.php3?id=" + Tag.InnerText
                    End Select

                Next

                ' Entries are appended and never cleared. Each call to ChargerFichierFabricants
                ' adds the whole set again.
                FabricantsXmlArrayList.Add(element)  'Ajoute l'objet fabricant dans la structure FabricantsXmlArrayList 
            Next

            ' Sorting by name happens once, after loading. The filter keeps this order, so the
            ' ListBox always shows names alphabetically.
            FabricantsXmlArrayList.Sort(New Fabricant.NameComparer())
        End If

    End Sub

#End Region

#Region "Alimentation Liste Fabricants & RichText"
    ''' <summary>
    ''' Permet d'alimenter la ListBox contenant la liste des noms des fabricants en fonction des critères de rechercher.
    ''' </summary>
    Public Sub AlimenterListeFabricants()

        ' cpt counts matches and is always the next free slot in nomFabricant.
        Dim cpt As Integer = 0  'déclare une vaviable cpt
        Dim nomFabricant() As Object = Nothing 'déclare une tablau ayant pour type object

        ' The search list is emptied first. Otherwise results from the previous filter would pile
        ' up and the indices would no longer match the ListBox.
        FabricantsRechXmlArrayList.Clear() 'Efface le contenu de la ArrayList 

        'Parcours chaque enregistrement dans la ArrayList des fabricants
        For im As Integer = 0 To FabricantsXmlArrayList.Count - 1

            'Déclare un element de type Fabricant associé à l'enregistrement de la ArrayList
            Dim Element As Fabricant = CType(FabricantsXmlArrayList(im), Fabricant)
            ' A criterion must be selected in the combo box before this runs, because SelectedItem
            ' is read without a check. The case labels must match the designer items exactly: Nom,
            ' Adresse1, Adresse2, Ville, Pays, Produits and Tous.
            Select Case cbxCriteresFabricant.SelectedItem.ToString 'Controle l'utilisation du modele de tri
                ' "Tous" also searches CodePostal, Telephone, Fax and URL. None of these has its
                ' own entry in the combo box.
                Case "Tous"  'Recherche depuis  Tous les champs
                    'verifie si l'élément reste encore pertinent après l'application du critère de recherche 
                    If Element.Nom.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True OrElse _
                        Element.Adresse1.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True OrElse _
                        Element.Adresse2.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True OrElse _
                        Element.CodePostal.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True OrElse _
                        Element.Ville.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True OrElse _
                        Element.Pays.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True OrElse _
                        Element.Fax.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True OrElse _
                        Element.Telephone.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True OrElse _
                        Element.URL.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True OrElse _
                        Element.Produits.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True Then

                        ' The array grows by one slot for each match. It stays Nothing when no
                        ' entry matches.
                        ReDim Preserve nomFabricant(cpt) 'Réserve une case dans le tableau nomFabricant
                        nomFabricant(cpt) = Element.Nom 'Copie le nom de l'element dans la case ouverte
                        FabricantsRechXmlArrayList.Add(Element) 'Ajoute l'element dans la ArrayList de sauvegarde
                        cpt = cpt + 1  'incrémente la variable du nombre de case occupée

                    End If
                Case "Nom"
                    If Element.Nom.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True Then

                        ReDim Preserve nomFabricant(cpt)
                        nomFabricant(cpt) = Element.Nom
                        FabricantsRechXmlArrayList.Add(Element)
                        cpt = cpt + 1

                    End If
                Case "Adresse1"

                    If Element.Adresse1.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True Then

                        ReDim Preserve nomFabricant(cpt)
                        nomFabricant(cpt) = Element.Nom
                        FabricantsRechXmlArrayList.Add(Element)
                        cpt = cpt + 1

                    End If
                Case "Adresse2"

                    If Element.Adresse2.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True Then

                        ReDim Preserve nomFabricant(cpt)
                        nomFabricant(cpt) = Element.Nom
                        FabricantsRechXmlArrayList.Add(Element)
                        cpt = cpt + 1

                    End If
                Case "Ville"

                    If Element.Ville.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True Then

                        ReDim Preserve nomFabricant(cpt)
                        nomFabricant(cpt) = Element.Nom
                        FabricantsRechXmlArrayList.Add(Element)
                        cpt = cpt + 1

                    End If
                Case "Pays"

                    If Element.Pays.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True Then

                        ReDim Preserve nomFabricant(cpt)
                        nomFabricant(cpt) = Element.Nom
                        FabricantsRechXmlArrayList.Add(Element)
                        cpt = cpt + 1

                    End If
                Case "Produits"

                    If Element.Produits.ToLower.Contains(txtRechercheFabricant.Text.ToLower) = True Then

                        ReDim Preserve nomFabricant(cpt)
                        nomFabricant(cpt) = Element.Nom
                        FabricantsRechXmlArrayList.Add(Element)
                        cpt = cpt + 1

                    End If
            End Select
        Next

        ' The list is emptied on every call, so any earlier selection is lost before the new names
        ' are added.
        LstFabricants.Items.Clear()  'Vide la ListBox des fabricants
        ' AddRange is skipped when nothing matched, because nomFabricant is then Nothing rather
        ' than an empty array.
        If nomFabricant IsNot Nothing Then LstFabricants.Items.AddRange(nomFabricant) 'Remplie la ListBox avec chaque case du tableaux nomFabricant

    End Sub

    ''' <summary>
    ''' Formate un objet Fabricant en RichTextBox.
    ''' </summary>
    ''' <param name="element">Enregistrement de type Fabricant.</param>
    Public Sub FormateRichText(ByVal element As Fabricant)

        ' Clearing the text first means each heading search starts from an empty box.
        richText.Text = String.Empty 'Réinitialise le contenu du RicTextBox pour n'afficher chaque element qu'une seule fois
        richText.AppendText("Nom : ")  'Ajoute "Nom : " sur le RichTextBox
        'Trouve la position de"Nom : " dans le RichTextBox  et applique une une mise en forme sur la plage trouvée
        richText.SelectionStart = richText.Find("Nom : ")
        ' The length stops before the trailing space, so only the word and colon are styled. For
        ' example, "Nom :" is 5 characters.
        richText.SelectionLength = Len("Nom :")
        ' GraphicsUnit.Pixel makes 14 and 12 pixel sizes, not point sizes.
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        'Reinitialisation de la mise en forme
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        ' A missing value still writes one space, so every heading is followed by something.
        If element.Nom IsNot Nothing Then  'Controle q'une data soit disponible avant d'afficher 
            richText.AppendText(element.Nom)
        Else
            richText.AppendText(" ")
        End If

        ' Two line breaks leave a blank line between fields.
        richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)
        richText.AppendText("Adresse1 : ")
        richText.SelectionStart = richText.Find("Adresse1 : ")
        richText.SelectionLength = Len("Adresse1 :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart = 0
        If element.Adresse1 IsNot Nothing Then  'Controle q'une data soit disponible avant d'afficher 
            richText.AppendText(element.Adresse1)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)
        richText.AppendText("Adresse2 : ")
        richText.SelectionStart = richText.Find("Adresse2 : ")
        richText.SelectionLength = Len("Adresse2 :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart = 0
        If element.Adresse2 IsNot Nothing Then  'Controle q'une data soit disponible avant d'afficher 
            richText.AppendText(element.Adresse2)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)
        richText.AppendText("Code Postal : ")
        richText.SelectionStart = richText.Find("Code Postal : ")
        richText.SelectionLength = Len("Code Postal :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.CodePostal IsNot Nothing Then  'Controle q'une data soit disponible avant d'afficher 
            richText.AppendText(element.CodePostal)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)
        richText.AppendText("Ville : ")
        richText.SelectionStart = richText.Find("Ville : ")
        richText.SelectionLength = Len("Ville :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.Ville IsNot Nothing Then  'Controle q'une data soit disponible avant d'afficher 
            richText.AppendText(element.Ville)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)
        richText.AppendText("Pays : ")
        richText.SelectionStart = richText.Find("Pays : ")
        richText.SelectionLength = Len("Pays :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.Pays IsNot Nothing Then  'Controle q'une data soit disponible avant d'afficher 
            richText.AppendText(element.Pays)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)
        richText.AppendText("Telephone : ")
        richText.SelectionStart = richText.Find("Telephone : ")
        richText.SelectionLength = Len("Telephone :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.Telephone IsNot Nothing Then  'Controle q'une data soit disponible avant d'afficher 
            richText.AppendText(element.Telephone)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)
        richText.AppendText("Fax : ")
        richText.SelectionStart = richText.Find("Fax : ")
        richText.SelectionLength = Len("Fax :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.Fax IsNot Nothing Then  'Controle q'une data soit disponible avant d'afficher 
            richText.AppendText(element.Fax)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)
        richText.AppendText("URL : ")
        richText.SelectionStart = richText.Find("URL : ")
        richText.SelectionLength = Len("URL :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.URL IsNot Nothing Then  'Controle q'une data soit disponible avant d'afficher 
            richText.AppendText(element.URL)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)
        richText.AppendText("Produits : ")
        richText.SelectionStart = richText.Find("Produits : ")
        richText.SelectionLength = Len("Produits :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.Produits IsNot Nothing Then  'Controle q'une data soit disponible avant d'afficher 
            richText.AppendText(element.Produits)
        Else
            richText.AppendText(" ")
        End If


        ' Correction perte de focus au cliqué d'un lien hypertexte du RichtextBox
        richText.Focus() 'focus sur le controle pour allez en haut
        ' AppendText leaves the caret at the end of the text. Moving it to 0 and scrolling shows
        ' the top of the details.
        richText.SelectionStart = 0   ' désélection puis sélection du premier caractère
        richText.Select(0, 0)  'désélection et comme je le souhaite je ne suis plus positionné en fin de texte
        richText.ScrollToCaret() 'force l'affichage du début du texte du controle d'édition
        ' Focus goes back to the list so the arrow keys keep moving through the manufacturers.
        LstFabricants.Focus() 'remet le focus sur le controle contenant liste

    End Sub

    Private Sub RichText_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles richText.LinkClicked
        Try
            ' The link text is handed to Process.Start, which opens it with the handler registered
            ' for it, such as the default browser. Process.Start can return Nothing when an
            ' already running process takes the link, and p is replaced on every click.
            If p IsNot Nothing Then p.Dispose()
            p = Process.Start(e.LinkText)
        Catch ex As Exception
            ' Any failure to start the handler only shows this message. The control stays usable.
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


#End Region


End Class
