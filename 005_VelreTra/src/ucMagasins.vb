' Loads a list of stores from an XML resource, filters it by a search text and a field chosen in a
' combo box, and shows the matching store names in a list box with the selected store's details in
' a rich text box. ChargerFichierMagasins fills MagasinsXmlArrayList and sorts it. Each change of
' search text or criterion calls AlimenterListeMagasins, which rebuilds MagasinsRechXmlArrayList
' in the same order as the list box rows. Selecting a row maps its index back into one of the two
' lists and hands that store to FormateRichText, and links clicked in the details are opened with
' Process.Start.
Option Strict On
Public Class ucMagasins

    ''' <summary>
    ''' Full list of Magasin objects, sorted by NameComparer. It is filled only by
    ''' ChargerFichierMagasins, which must run before filtering can show anything.
    ''' </summary>
    Public MagasinsXmlArrayList As New ArrayList
    ''' <summary>
    ''' Filtered Magasin objects, rebuilt by every AlimenterListeMagasins call. Entry i is the store
    ''' shown on row i of LstMagasins, and the selection handler relies on that.
    ''' </summary>
    Public MagasinsRechXmlArrayList As New ArrayList
    ''' <summary>
    ''' Holds the process started by the last link click, so it can be disposed before the next one
    ''' is launched.
    ''' </summary>
    Public p As New System.Diagnostics.Process

    ''' <summary>
    ''' Every keystroke in the search box re-runs the whole filter over the full list.
    ''' </summary>
    Private Sub TxtRechercheMagasins_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtRechercheMagasin.TextChanged
        AlimenterListeMagasins()
    End Sub

    ''' <summary>
    ''' Changing the search criterion re-filters with the current text, so the list box always
    ''' reflects both controls together.
    ''' </summary>
    Private Sub CbxCriteresMagasins_SelectedlndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxCriteresMagasin.SelectedIndexChanged
        AlimenterListeMagasins()
    End Sub

    ''' <summary>
    ''' Resolves the selected row back to its Magasin by index. Only a single selection shows
    ''' details; with zero or several rows selected, the details pane keeps its previous content.
    ''' </summary>
    Private Sub LstMagasins_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LstMagasins.SelectedIndexChanged
        ' With a search text, the rows come from the filtered list. With an empty text, every
        ' store matches in its sorted order, so the row index is also valid in the full list.
        If (txtRechercheMagasin.Text <> String.Empty) Then
            If (LstMagasins.SelectedItems.Count = 1) Then
                Dim element As Magasin
                ' SelectedIndices(0) is the row number. For example, with the text "lyon" and row
                ' 2 selected, this takes the third store that matched "lyon".
                element = CType(MagasinsRechXmlArrayList(LstMagasins.SelectedIndices(0)), Magasin)
                FormateRichText(element)
            End If
        Else
            If (LstMagasins.SelectedItems.Count = 1) Then
                Dim element As Magasin
                element = CType(MagasinsXmlArrayList(LstMagasins.SelectedIndices(0)), Magasin)
                FormateRichText(element)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Parses one Magasin per "magasins" element and appends it to MagasinsXmlArrayList. The list
    ''' is not cleared first, so each call adds the stores again.
    ''' </summary>
    Public Sub ChargerFichierMagasins()
        Dim contentFileMagasins As String
        Dim documentMagasins As New Xml.XmlDocument
        ' An empty string from the loader means nothing is parsed and the list is left unchanged.
        contentFileMagasins = Obmetor.Database.Database.ChargerRessouce(Obmetor.Common.ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Magasins.xml.gzip")
        If (contentFileMagasins <> String.Empty) Then
            documentMagasins.LoadXml(contentFileMagasins)
            ' Each element with this tag name is treated as one store, and its child nodes as that
            ' store's fields.
            Dim NoeudMagasin As Xml.XmlNodeList = documentMagasins.GetElementsByTagName("magasins")
            Dim TagsArticle As Xml.XmlNodeList
            Dim element As New Magasin
            For Each NouveauMagasin As Xml.XmlNode In NoeudMagasin
                TagsArticle = NouveauMagasin.ChildNodes
                ' A fresh object per store, so the fields of one store never carry over into the
                ' next.
                element = New Magasin
                For Each monNoeud As Xml.XmlNode In TagsArticle
                    ' Child names are compared in lower case, so tag case does not matter.
                    ' Children with any other name are ignored, and a later duplicate tag
                    ' overwrites the earlier value.
                    Select Case monNoeud.Name.ToLower
                        Case "nom"
                            element.Nom = monNoeud.InnerText
                        Case "adresse1"
                            element.Adresse1 = monNoeud.InnerText
                        Case "adresse2"
                            element.Adresse2 = monNoeud.InnerText
                        Case "codepostal"
                            element.CodePostal = monNoeud.InnerText
                        Case "ville"
                            element.Ville = monNoeud.InnerText
                        Case "pays"
                            element.Pays = monNoeud.InnerText
                        Case "telephone"
                            element.Telephone = monNoeud.InnerText
                        Case "fax"
                            element.Fax = monNoeud.InnerText
                        Case "url"
                            element.URL = monNoeud.InnerText
                        Case "vpc"
                            element.VPC = monNoeud.InnerText
                        Case "horaire"
                            element.Horaire = monNoeud.InnerText
                        Case "auteuraquabase"
                            element.auteurAquabase = monNoeud.InnerText
                        Case "urlaquabase"
                            ' Only the id is stored in the XML, and the full shop page address is
                            ' built here by prefixing a fixed base URL.
                            element.urlAquabase = "http://www.aquabase.org/shop/view.php3?id=" + monNoeud.InnerText
                    End Select
                Next
                MagasinsXmlArrayList.Add(element)
            Next
            ' Sorting after all stores are added fixes the display order used by both lists and
            ' the list box.
            MagasinsXmlArrayList.Sort(New Magasin.NameComparer)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the list box and MagasinsRechXmlArrayList together, appending each matching name to
    ''' the row array and the store to the filtered list in one step. Row n and entry n therefore
    ''' always describe the same store.
    ''' </summary>
    Public Sub AlimenterListeMagasins()

        ' compteurElement counts matches so far and is the next free index in ObjetArray.
        ' ObjetArray stays Nothing until the first match.
        Dim compteurElement As Integer = 0
        Dim ObjetArray As Object()
        ' Cleared before the loop so that stale matches from the previous search never misalign
        ' with the new rows.
        MagasinsRechXmlArrayList.Clear()
        For i As Integer = 0 To MagasinsXmlArrayList.Count - 1
            Dim element As Magasin
            element = CType(MagasinsXmlArrayList(i), Magasin)
            ' The combo text selects which fields are searched. A value not listed below matches
            ' nothing, which leaves the list box empty.
            Select Case cbxCriteresMagasin.SelectedItem.ToString
                Case "Tous"

                    ' Case-insensitive substring match on every displayed field except the
                    ' postal-code, phone, fax, URL and hours cases, which have no single-field
                    ' option and are searched only here. An empty search text matches every store,
                    ' because Contains with an empty string is true.
                    If (element.Nom.ToLower.Contains(txtRechercheMagasin.Text.ToLower) OrElse _
                        element.Adresse1.ToLower.Contains(txtRechercheMagasin.Text.ToLower) OrElse _
                        element.Adresse2.ToLower.Contains(txtRechercheMagasin.Text.ToLower) OrElse _
                        element.CodePostal.ToLower.Contains(txtRechercheMagasin.Text.ToLower) OrElse _
                        element.Ville.ToLower.Contains(txtRechercheMagasin.Text.ToLower) OrElse _
                        element.Pays.ToLower.Contains(txtRechercheMagasin.Text.ToLower) OrElse _
                        element.Fax.ToLower.Contains(txtRechercheMagasin.Text.ToLower) OrElse _
                        element.Telephone.ToLower.Contains(txtRechercheMagasin.Text.ToLower) OrElse _
                        element.URL.ToLower.Contains(txtRechercheMagasin.Text.ToLower) OrElse _
                        element.VPC.ToLower.Contains(txtRechercheMagasin.Text.ToLower) OrElse _
                        element.Horaire.ToLower.Contains(txtRechercheMagasin.Text.ToLower)) Then

                        ' Grows the array by exactly one slot and keeps earlier names. For
                        ' example, after two matches compteurElement is 2, and ReDim Preserve to
                        ' upper bound 2 makes room for the third name at index 2.
                        ReDim Preserve ObjetArray(compteurElement)
                        ObjetArray(compteurElement) = element.Nom
                        MagasinsRechXmlArrayList.Add(element)
                        compteurElement += 1
                    End If

                ' The single-field cases use the same lower-case Contains test as "Tous", on one
                ' field only. For example, "Ville" with the text "par" keeps a store whose Ville
                ' is "Paris", because "paris" contains "par".
                Case "Nom"
                    If (element.Nom.ToLower.Contains(txtRechercheMagasin.Text.ToLower)) Then

                        ReDim Preserve ObjetArray(compteurElement)
                        ObjetArray(compteurElement) = element.Nom
                        MagasinsRechXmlArrayList.Add(element)
                        compteurElement += 1
                    End If
                Case "Adresse1"
                    If (element.Adresse1.ToLower.Contains(txtRechercheMagasin.Text.ToLower)) Then

                        ReDim Preserve ObjetArray(compteurElement)
                        ObjetArray(compteurElement) = element.Nom
                        MagasinsRechXmlArrayList.Add(element)
                        compteurElement += 1
                    End If
                Case "Adresse2"
                    If (element.Adresse2.ToLower.Contains(txtRechercheMagasin.Text.ToLower)) Then

                        ReDim Preserve ObjetArray(compteurElement)
                        ObjetArray(compteurElement) = element.Nom
                        MagasinsRechXmlArrayList.Add(element)
                        compteurElement += 1
                    End If
                Case "Ville"
                    If (element.Ville.ToLower.Contains(txtRechercheMagasin.Text.ToLower)) Then

                        ReDim Preserve ObjetArray(compteurElement)
                        ObjetArray(compteurElement) = element.Nom
                        MagasinsRechXmlArrayList.Add(element)
                        compteurElement += 1
                    End If
                Case "Pays"
                    If (element.Pays.ToLower.Contains(txtRechercheMagasin.Text.ToLower)) Then

                        ReDim Preserve ObjetArray(compteurElement)
                        ObjetArray(compteurElement) = element.Nom
                        MagasinsRechXmlArrayList.Add(element)
                        compteurElement += 1
                    End If
                Case "VPC"
                    If (element.VPC.ToLower.Contains(txtRechercheMagasin.Text.ToLower)) Then

                        ReDim Preserve ObjetArray(compteurElement)
                        ObjetArray(compteurElement) = element.Nom
                        MagasinsRechXmlArrayList.Add(element)
                        compteurElement += 1
                    End If
            End Select
        Next
        ' The list box is cleared even when nothing matched, so an empty result shows an empty
        ' list rather than old rows.
        LstMagasins.Items.Clear()
        ' ObjetArray is still Nothing when no store matched, and AddRange is skipped in that case.
        If (ObjetArray IsNot Nothing) Then
            LstMagasins.Items.AddRange(ObjetArray)
        End If
    End Sub

    ''' <summary>
    ''' Clears the box and, for each field in turn, appends a label, styles it by finding and
    ''' selecting it, then appends the value. Fields are separated by a blank line. A field that is
    ''' Nothing is shown as a single space. The Aquabase fields are not displayed.
    ''' </summary>
    Public Sub FormateRichText(ByVal element As Magasin)
        richText.Text = String.Empty
        'NOM
        richText.AppendText("Nom : ")
        ' Find returns the first occurrence of the label, and because the labels differ from one
        ' another this lands on the label just appended, unless an earlier value contains the same
        ' text.
        richText.SelectionStart = richText.Find("Nom : ")
        ' The length leaves out the trailing space, so only the label word and colon get the
        ' heading style.
        richText.SelectionLength = Len("Nom :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        ' Moves the caret just past the styled label with an empty selection, and the regular
        ' 12-pixel black font set next applies from there for the value appended after it.
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If (element.Nom IsNot Nothing) Then
            richText.AppendText(element.Nom)
        Else
            richText.AppendText(" ")
        End If
        ' Two line breaks give a blank line between fields. The hours field is last and gets none.
        richText.AppendText(vbCrLf & vbCrLf)
        'ADRESSE 1
        richText.AppendText("Adresse1 : ")
        richText.SelectionStart = richText.Find("Adresse1 : ")
        richText.SelectionLength = Len("Adresse1 :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart = 0
        If (element.Adresse1 IsNot Nothing) Then
            richText.AppendText(element.Adresse1)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)
        'ADRESSE 2
        richText.AppendText("Adresse2 : ")
        richText.SelectionStart = richText.Find("Adresse2 : ")
        richText.SelectionLength = Len("Adresse2 :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart = 0
        If (element.Adresse2 IsNot Nothing) Then
            richText.AppendText(element.Adresse2)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)
        'CODE POSTAL
        richText.AppendText("Code Postal : ")
        richText.SelectionStart = richText.Find("Code Postal : ")
        richText.SelectionLength = Len("Code Postal :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If (element.CodePostal IsNot Nothing) Then
            richText.AppendText(element.CodePostal)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)
        'VILLE
        richText.AppendText("Ville : ")
        richText.SelectionStart = richText.Find("Ville : ")
        richText.SelectionLength = Len("Ville :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If (element.Ville IsNot Nothing) Then
            richText.AppendText(element.Ville)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)
        'PAYS
        richText.AppendText("Pays : ")
        richText.SelectionStart = richText.Find("Pays : ")
        richText.SelectionLength = Len("Pays :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If (element.Pays IsNot Nothing) Then
            richText.AppendText(element.Pays)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)
        'TELEPHONE
        richText.AppendText("Telephone : ")
        richText.SelectionStart = richText.Find("Telephone : ")
        richText.SelectionLength = Len("Telephone :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If (element.Telephone IsNot Nothing) Then
            richText.AppendText(element.Telephone)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)
        'FAX
        richText.AppendText("Fax : ")
        richText.SelectionStart = richText.Find("Fax : ")
        richText.SelectionLength = Len("Fax :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If (element.Fax IsNot Nothing) Then
            richText.AppendText(element.Fax)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)
        'URL
        richText.AppendText("URL : ")
        richText.SelectionStart = richText.Find("URL : ")
        richText.SelectionLength = Len("URL :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If (element.URL IsNot Nothing) Then
            richText.AppendText(element.URL)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)
        'VPC
        richText.AppendText("VPC : ")
        richText.SelectionStart = richText.Find("VPC : ")
        richText.SelectionLength = Len("VPC :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If (element.VPC IsNot Nothing) Then
            richText.AppendText(element.VPC)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)
        'HORAIRES
        richText.AppendText("Horaires : ")
        richText.SelectionStart = richText.Find("Horaires : ")
        richText.SelectionLength = Len("Horaires :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If (element.Horaire IsNot Nothing) Then
            richText.AppendText(element.Horaire)
        Else
            richText.AppendText(" ")
        End If

        ' Places the caret at the start and scrolls there, so a long record is shown from its
        ' first field rather than from where appending ended.
        richText.Focus()
        richText.SelectionStart = 0
        richText.Select(0, 0)
        richText.ScrollToCaret()

        ' Focus goes back to the list box so arrow keys keep moving through the stores.
        LstMagasins.Focus()
    End Sub

    ''' <summary>
    ''' Opens the clicked link text with the system's default handler, replacing the Process object
    ''' kept in p.
    ''' </summary>
    Private Sub RichText_LinkClicked(sender As Object, e As System.Windows.Forms.LinkClickedEventArgs) Handles richText.LinkClicked
        Try
            ' Disposes the previous Process object before overwriting the field. The check skips
            ' Dispose when an earlier Start returned Nothing.
            If p IsNot Nothing Then p.Dispose()
            ' Any failure to start, whatever its cause, goes to the Catch block and shows one
            ' fixed error message box; p is left as it was before this call.
            p = Process.Start(e.LinkText)
        Catch ex As Exception
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
