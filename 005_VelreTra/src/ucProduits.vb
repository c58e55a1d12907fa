' Loads products from a compressed XML resource, filters them by the search box and the chosen
' criterion, and lists the matching names. It renders the selected product into a formatted rich
' text box whose links open in their default handler. ChargerFichierProduits fills and sorts
' ProduitsXmlArrayList. AlimenterListeProduits runs again on every search or criterion change and
' copies matches into ProduitsRechXmlArrayList in the same order as the list box items. Loading
' must come before filtering, and filtering needs a selected criterion. The selection handler
' relies on list box indexes matching positions in one of the two lists.
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Database.Database
Imports System.Xml
Imports System.Collections
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Public Class UcProduits

    ''' <summary>
    ''' Every loaded product, sorted by name; list box indexes point into this order when the search
    ''' box is empty.
    ''' </summary>
    Public ProduitsXmlArrayList As New ArrayList()
    ''' <summary>
    ''' Products matching the current filter, rebuilt on each filter run; position n here is list
    ''' box item n.
    ''' </summary>
    Public ProduitsRechXmlArrayList As New ArrayList()
    ''' <summary>
    ''' Last process started from a clicked link, disposed before the next launch.
    ''' </summary>
    Public p As New Process()

    ''' <summary>
    ''' Each keystroke refilters from the full set, so the list can both narrow and widen.
    ''' </summary>
    Private Sub TxtRechercheProduits_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtRechercheProduit.TextChanged
        AlimenterListeProduits()
    End Sub

    Private Sub CbxCriteresProduits_SelectedlndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbxCriteresProduit.SelectedIndexChanged
        AlimenterListeProduits()
    End Sub

    ''' <summary>
    ''' With empty search text every product matches any criterion, because Contains("") is true, so
    ''' the list box mirrors the full list. Otherwise the index must go through the filtered list.
    ''' Only a single selection is rendered; with none or several selected, the text box is left
    ''' unchanged.
    ''' </summary>
    Private Sub LstProduits_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LstProduits.SelectedIndexChanged
        Dim f As Produit
        If txtRechercheProduit.Text <> String.Empty Then
            If LstProduits.SelectedItems.Count = 1 Then
                f = CType(ProduitsRechXmlArrayList(LstProduits.SelectedIndices(0)), Produit)
                FormateRichText(f)
            End If
        Else
            If LstProduits.SelectedItems.Count = 1 Then
                f = CType(ProduitsXmlArrayList(LstProduits.SelectedIndices(0)), Produit)
                FormateRichText(f)
            End If
        End If
    End Sub

    Public Sub ChargerFichierProduits()
        Dim doc As New XmlDocument()
        ' The resource is read by name from the database file; an empty result leaves the product
        ' list untouched.
        Dim contenu As String = Obmetor.Database.Database.ChargerRessouce(FICHIER_DATABASE, "Obmetor.Database.Produits.xml.gzip")
        If contenu <> String.Empty Then
            doc.LoadXml(contenu)
            ' Each "produits" element is one product. Child elements are matched by lowercased
            ' name, so tag case does not matter, unknown tags are ignored, and absent ones leave
            ' their field Nothing.
            Dim produits As XmlNodeList = doc.GetElementsByTagName("produits")
            Dim prdt As New Produit
            For Each produit As XmlNode In produits
                Dim noeuds As XmlNodeList = produit.ChildNodes
                prdt = New Produit
                For Each d As XmlNode In noeuds
                    Select Case d.Name.ToLower()
                        Case "nom"
                            prdt.Nom = d.InnerText
                        Case "categorie"
                            prdt.Categorie = d.InnerText
                        Case "fabricant"
                            prdt.Fabricant = d.InnerText
                        Case "description"
                            prdt.Description = d.InnerText
                        Case "auteuraquabase"
                            prdt.auteurAquabase = d.InnerText
                        Case "urlaquabase"
                            ' The XML stores only an identifier, which is appended to a fixed page
                            ' address to form the link.
                            prdt.urlAquabase = ("http://www.aquabase.org/product/view.php3?id=" & d.InnerText)
                    End Select
                Next

                ' The list is not cleared here, so each call appends to whatever is already
                ' loaded.
                ProduitsXmlArrayList.Add(prdt)
            Next
            ' Sorted once, after all products are added, so the list box shows names
            ' alphabetically ignoring case.
            ProduitsXmlArrayList.Sort(New Produit.NameComparer())
        End If
    End Sub

    ''' <summary>
    ''' Lowercases both sides so matching ignores case. Matches go into mots, the names shown, and
    ''' ProduitsRechXmlArrayList, the products, in step, with i counting both. Example: sorted
    ''' products A, B, C, criterion Nom and text "b" matching only B give mots = {B} and a filtered
    ''' list of B, so selecting item 0 renders B. Each compared field must be non-Nothing because
    ''' ToLower is called on it.
    ''' </summary>
    Public Sub AlimenterListeProduits()
        Dim i As Integer = 0
        Dim mots() As Object = Nothing
        ProduitsRechXmlArrayList.Clear()
        For p As Integer = 0 To ProduitsXmlArrayList.Count - 1 Step 1
            Dim pdt As Produit = CType(ProduitsXmlArrayList(p), Produit)
            ' The cases must equal the combo box items exactly, accent included; any other item
            ' matches nothing and leaves the list empty.
            Select Case cbxCriteresProduit.SelectedItem.ToString()
                Case "Tous"
                    If pdt.Nom.ToLower().Contains(txtRechercheProduit.Text.ToLower()) OrElse pdt.Categorie.ToLower().Contains(txtRechercheProduit.Text.ToLower()) _
                             OrElse pdt.Fabricant.ToLower().Contains(txtRechercheProduit.Text.ToLower()) OrElse pdt.Description.ToLower().Contains(txtRechercheProduit.Text.ToLower()) Then
                        ' The array grows by one slot per match, so after the assignment its
                        ' length is i + 1.
                        ReDim Preserve mots(i)
                        mots(i) = pdt.Nom
                        ProduitsRechXmlArrayList.Add(pdt)
                        i += 1
                    End If

                Case "Nom"
                    If pdt.Nom.ToLower().Contains(txtRechercheProduit.Text.ToLower()) Then
                        ReDim Preserve mots(i)
                        mots(i) = pdt.Nom
                        ProduitsRechXmlArrayList.Add(pdt)
                        i += 1
                    End If

                Case "Fabricant"
                    If pdt.Fabricant.ToLower().Contains(txtRechercheProduit.Text.ToLower()) Then
                        ReDim Preserve mots(i)
                        mots(i) = pdt.Nom
                        ProduitsRechXmlArrayList.Add(pdt)
                        i += 1
                    End If

                Case "Catégorie"
                    If pdt.Categorie.ToLower().Contains(txtRechercheProduit.Text.ToLower()) Then
                        ReDim Preserve mots(i)
                        mots(i) = pdt.Nom
                        ProduitsRechXmlArrayList.Add(pdt)
                        i += 1
                    End If

                Case "Description"
                    If pdt.Description.ToLower().Contains(txtRechercheProduit.Text.ToLower()) Then
                        ReDim Preserve mots(i)
                        mots(i) = pdt.Nom
                        ProduitsRechXmlArrayList.Add(pdt)
                        i += 1
                    End If

            End Select
        Next
        LstProduits.Items.Clear()
        ' With no match, mots stays Nothing and the list is only cleared.
        If mots IsNot Nothing Then
            LstProduits.Items.AddRange(mots)
        End If
    End Sub

    ''' <summary>
    ''' Each section appends a label, finds it, and styles the label without its trailing space
    ''' large, bold, underlined and blue. It then collapses the selection just after the label and
    ''' sets a regular black style, which the next appended text inherits. Example: "Nom : " lands
    ''' at 0, Find returns 0, length 5 covers "Nom :", and SelectionStart moves to 5, so the space
    ''' and the value are regular. A Nothing value is written as a single space.
    ''' </summary>
    Public Sub FormateRichText(ByVal element As Produit)
        richText.Text = String.Empty
        richText.AppendText("Nom : ")
        richText.SelectionStart = richText.Find("Nom : ")
        richText.SelectionLength = Len("Nom :")
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.Nom IsNot Nothing Then
            richText.AppendText(element.Nom)
        Else
            richText.AppendText(" ")
        End If
        ' Two line breaks leave a blank line between sections.
        richText.AppendText(vbCr & vbLf & vbCr & vbLf)

        richText.AppendText("Catégorie : ")
        richText.SelectionStart = richText.Find("Catégorie : ")
        richText.SelectionLength = Len("Catégorie :")
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.Categorie IsNot Nothing Then
            richText.AppendText(element.Categorie)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCr & vbLf & vbCr & vbLf)

        richText.AppendText("Fabricant : ")
        richText.SelectionStart = richText.Find("Fabricant : ")
        richText.SelectionLength = Len("Fabricant :")
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.Fabricant IsNot Nothing Then
            richText.AppendText(element.Fabricant)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCr & vbLf & vbCr & vbLf)

        richText.AppendText("Description : ")
        richText.SelectionStart = richText.Find("Description : ")
        richText.SelectionLength = Len("Description :")
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        ' The description starts on its own line below its label and, as the last section, gets no
        ' trailing break.
        richText.AppendText(vbCr & vbLf)
        If element.Description IsNot Nothing Then
            richText.AppendText(element.Description)
        Else
            richText.AppendText(" ")
        End If

        ' Putting the caret at the start and scrolling shows the top of the text. Focus then
        ' returns to the list so arrow keys keep changing the selection.
        richText.Focus()
        richText.SelectionStart = 0
        richText.Select(0, 0)
        richText.ScrollToCaret()

        LstProduits.Focus()
    End Sub

    ''' <summary>
    ''' Disposes the previous process handle, then opens the link text with its default handler.
    ''' Process.Start can return Nothing when no new process starts, which the check on p tolerates
    ''' on the next click. Any failure shows an error message instead of propagating.
    ''' </summary>
    Private Sub RichText_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles richText.LinkClicked
        Try
            If p IsNot Nothing Then p.Dispose()
            p = System.Diagnostics.Process.Start(e.LinkText)
        Catch ex As Exception
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
