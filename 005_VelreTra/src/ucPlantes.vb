' Lets the user browse plant records held in an embedded XML resource, search them, and view one
' plant's details with a picture fetched in the background. ChargerFichierPlantes must run first:
' it fills PlantesXmlArrayList with one Plante per record, sorted, and every search reads only
' that list. The keyword search (text box plus criterion combo) and the water-parameter search
' each rebuild PlantesRechXmlArrayList and the ListBox together, so a ListBox index maps to a
' position in the matching list. Selecting an item fills the detail fields and the rich text, and
' when connected starts a thread whose images reach the PictureBox through SetImage. Only images
' from the thread stored in imgThread are shown.
Imports System.Xml
Imports Obmetor.Database
Imports System.Xml.XPath
Imports Obmetor.Common
Imports System.Threading
Imports System.IO
Imports DalmeNia

Public Class ucPlantes


    ''' <summary>
    ''' Every plant loaded from the resource, kept in the order set by Plante.NameComparer. When no
    ''' search box has text, ListBox indices refer directly to this list.
    ''' </summary>
    Public PlantesXmlArrayList As New ArrayList
    ''' <summary>
    ''' The plants matching the last search, added in the same order as their names go into
    ''' LstPlantes, so SelectedIndices(0) indexes straight into this list.
    ''' </summary>
    Public PlantesRechXmlArrayList As New ArrayList

    ''' <summary>
    ''' The most recently started image thread. SetImage compares the calling thread against it, so
    ''' replacing it makes any older thread's images be discarded.
    ''' </summary>
    Private imgThread As Thread

    Private ImageStream As Stream

    ''' <summary>
    ''' Scientific name of the selected plant, written on the UI thread just before each image
    ''' thread starts and read by RechercheImage as its search term.
    ''' </summary>
    Private nomSci As String = String.Empty

    ''' <summary>
    ''' The image currently shown by SetImage, kept so it can be disposed when the next one replaces
    ''' it.
    ''' </summary>
    Private img As Image = Nothing
    ''' <summary>
    ''' Same signature as SetImage, so the worker thread can marshal a call to it through Invoke.
    ''' </summary>
    Delegate Sub SetImageCallback(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)


    ''' <summary>
    ''' Process started by the last link click, disposed before the next link opens.
    ''' </summary>
    Public p As New Process

#Region "Recherches"


    ''' <summary>
    ''' Détecte la saisie d'un caractère et traite la recherche. Déclanche la modif de la ListBox
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TxtRecherchePlantes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRecherchePlante.TextChanged
        ' Runs the keyword search again on every keystroke, so the list always reflects the
        ' current text.
        AlimenterListePlantes()
    End Sub

    ''' <summary>
    ''' Detecte le changement de selection du ComboBox pour lancer le changement de données dans la ListBox
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CbxCriteresPlantes_SelectedlndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCriteresPlante.SelectedIndexChanged
        ' Changing the criterion re-filters against the same search text.
        AlimenterListePlantes()

    End Sub

#End Region


    Private Sub LstPlantes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstPlantes.SelectedIndexChanged

        Dim tmpPlante As Plante

        ' Any non-empty search box means the ListBox holds filtered results, so indices must be
        ' read from PlantesRechXmlArrayList. Otherwise it holds the full list in
        ' PlantesXmlArrayList order.
        If txtRecherchePlante.Text <> String.Empty OrElse txtTemp.Text <> String.Empty OrElse _
            txtAcidite.Text <> String.Empty OrElse txtDurete.Text <> String.Empty OrElse txtTaille.Text <> String.Empty Then

            ' Details are shown only when exactly one item is selected; zero or several selections
            ' leave the display unchanged.
            If LstPlantes.SelectedItems.Count = 1 Then
                tmpPlante = PlantesRechXmlArrayList.Item(LstPlantes.SelectedIndices(0))

                If FonctionsDalmeNia.IsConnected Then

                    ' The loading picture is shown right away and Refresh paints it before the
                    ' thread starts, because the real image arrives later from the worker.
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()

                    nomSci = tmpPlante.NomScientifique
                    ' Replacing imgThread makes SetImage drop images from any thread still working
                    ' on an earlier selection.
                    imgThread = Nothing
                    imgThread = New Thread(New ThreadStart(AddressOf RechercheImage))
                    imgThread.Start()


                End If

                ' The ranges are shown exactly as stored. The searches may have already rewritten
                ' their dots as commas.
                txtTempMin.Text = tmpPlante.TempMin
                txtTempMax.Text = tmpPlante.TempMax
                txtPHMin.Text = tmpPlante.PHMin
                txtPHMax.Text = tmpPlante.PHMax
                txtGHMin.Text = tmpPlante.GHMin
                txtGHMax.Text = tmpPlante.GHMax
                txtTailleMale.Text = tmpPlante.TailleMin
                txtTailleFemelle.Text = tmpPlante.TailleMax

                FormateRichText(tmpPlante)

            End If
        ElseIf LstPlantes.SelectedItems.Count = 1 Then

            ' Unfiltered case: the ListBox was filled from PlantesXmlArrayList in the same order,
            ' so the index maps to it directly.
            tmpPlante = PlantesXmlArrayList.Item(LstPlantes.SelectedIndices(0))

            If FonctionsDalmeNia.IsConnected Then

                PictureBox.SizeMode = PictureBoxSizeMode.CenterImage

                PictureBox.Image = My.Resources.chargement

                PictureBox.Refresh()


                nomSci = tmpPlante.NomScientifique
                ' Same sequence as the filtered branch: the new thread becomes the only one whose
                ' images SetImage accepts.
                imgThread = New Thread(New ThreadStart(AddressOf RechercheImage))
                imgThread.Start()

            End If

            txtTempMin.Text = tmpPlante.TempMin
            txtTempMax.Text = tmpPlante.TempMax
            txtPHMin.Text = tmpPlante.PHMin
            txtPHMax.Text = tmpPlante.PHMax
            txtGHMin.Text = tmpPlante.GHMin
            txtGHMax.Text = tmpPlante.GHMax
            txtTailleMale.Text = tmpPlante.TailleMin
            txtTailleFemelle.Text = tmpPlante.TailleMax
            FormateRichText(tmpPlante)


        End If

    End Sub

    ''' <summary>
    ''' Charge le fichier XML des plantes
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ChargerFichierPlantes()

        Dim tmpPlanteXml As New XmlDocument

        ' An empty result means the resource couldn't be read. The method then adds nothing, and
        ' every later search finds no plants.
        Dim source As String = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Plantes.xml.gzip")

        If source <> String.Empty Then

            tmpPlanteXml.LoadXml(source)

            ' Each "plantes" element is one plant record; its child elements are the fields,
            ' matched below by lower-cased name, so tag case doesn't matter.
            Dim listPlantesNodes As XmlNodeList = tmpPlanteXml.GetElementsByTagName("plantes")
            Dim tmpPlante As New Plante
            ' Counts the common names kept for the current plant and sizes the NomCommun array as
            ' it grows.
            Dim nbNomComm As Integer = 0

            For Each xmlNodePlante As XmlNode In listPlantesNodes
                Dim xmlNodeListPlante As XmlNodeList = xmlNodePlante.ChildNodes
                nbNomComm = 0
                ' A fresh Plante per record, so no field carries over from the previous plant.
                ' Tags that aren't listed below are ignored.
                tmpPlante = New Plante
                For Each element As XmlNode In xmlNodeListPlante
                    Select Case element.Name.ToLower()
                        Case "nomscientifique"
                            tmpPlante.NomScientifique = element.InnerText
                        ' Up to ten common-name tags. Empty ones are skipped, so nomc1="A",
                        ' nomc2="", nomc3="B" gives NomCommun = {"A","B"}. If all are empty,
                        ' NomCommun stays Nothing, which the search and display code check for.
                        Case "nomc1", "nomc2", "nomc3", "nomc4", "nomc5", "nomc6", "nomc7", "nomc8", "nomc9", "nomc10"
                            If element.InnerText = String.Empty Then Continue For
                            ReDim Preserve tmpPlante.NomCommun(nbNomComm)
                            tmpPlante.NomCommun(nbNomComm) = element.InnerText
                            nbNomComm += 1
                        Case "tropicanum"
                            tmpPlante.TropicaNum = element.InnerText
                        Case "description"
                            tmpPlante.Description = element.InnerText
                        Case "tempmin"
                            tmpPlante.TempMin = element.InnerText
                        Case "tempmax"
                            tmpPlante.TempMax = element.InnerText
                        Case "phmin"
                            tmpPlante.PHMin = element.InnerText
                        Case "phmax"
                            tmpPlante.PHMax = element.InnerText
                        Case "ghmin"
                            tmpPlante.GHMin = element.InnerText
                        Case "ghmax"
                            tmpPlante.GHMax = element.InnerText
                        Case "taillemin"
                            tmpPlante.TailleMin = element.InnerText
                        Case "taillemax"
                            tmpPlante.TailleMax = element.InnerText
                        Case "substrat"
                            tmpPlante.Substrat = element.InnerText
                        Case "eclairage"
                            tmpPlante.Eclairage = element.InnerText
                        Case "origine"
                            tmpPlante.Origine = element.InnerText
                        Case "croissance"
                            tmpPlante.Croissance = element.InnerText
                        Case "emplacement"
                            tmpPlante.Emplacement = element.InnerText
                        Case "reproduction"
                            tmpPlante.Reproduction = element.InnerText
                        Case "auteuraquabase"
                            tmpPlante.auteurAquabase = element.InnerText
                        Case "urlaquabase"
                            ' A value shorter than 5 characters is taken as an identifier and
                            ' appended to the fixed page address, so "123" becomes that address
                            ' ending in id=123. Longer values are kept as given.
                            If element.InnerText.Length < 5 Then
                                tmpPlante.urlAquabase = "http://www.aquabase.org/plant/view.php3?id=" & element.InnerText
                            Else
                                tmpPlante.urlAquabase = element.InnerText
                            End If

                    End Select
                Next
                PlantesXmlArrayList.Add(tmpPlante)
            Next

            ' Sorting happens once, after all records are added. The full list and the unfiltered
            ' ListBox follow this order.
            PlantesXmlArrayList.Sort(New Plante.NameComparer)

        End If


    End Sub

    ''' <summary>
    ''' Alimente le listbox "LstPlantes" en ajoutant ou enlevant les plantes correspondants à la recherche.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub AlimenterListePlantes()

        ' Number of matches so far; it is also the next free slot in listPlante.
        Dim cpt As Integer = 0
        Dim listPlante() As Object = Nothing

        ' Results are rebuilt from scratch each call, so the list and the ListBox never keep
        ' entries from a previous search.
        PlantesRechXmlArrayList.Clear()

        For i As Integer = 0 To PlantesXmlArrayList.Count - 1

            Dim tmpPlante As Plante = DirectCast(PlantesXmlArrayList(i), Plante)

            ' The criterion text must exactly match one of the cases below. Any other text matches
            ' no plant, which leaves the ListBox empty.
            Select Case cbxCriteresPlante.SelectedItem.ToString()
                ' Case-insensitive substring match over the text fields, then over the common
                ' names. An empty search text is contained in every string, so every plant is
                ' listed.
                Case "Tous"
                    If tmpPlante.NomScientifique.ToLower.Contains(txtRecherchePlante.Text.ToLower) OrElse _
                        tmpPlante.TropicaNum.ToLower.Contains(txtRecherchePlante.Text.ToLower) OrElse _
                        tmpPlante.Description.ToLower.Contains(txtRecherchePlante.Text.ToLower) OrElse _
                        tmpPlante.Origine.ToLower.Contains(txtRecherchePlante.Text.ToLower) OrElse _
                        tmpPlante.Substrat.ToLower.Contains(txtRecherchePlante.Text.ToLower) OrElse _
                        tmpPlante.Eclairage.ToLower.Contains(txtRecherchePlante.Text.ToLower) OrElse _
                        tmpPlante.Croissance.ToLower.Contains(txtRecherchePlante.Text.ToLower) OrElse _
                        tmpPlante.Emplacement.ToLower.Contains(txtRecherchePlante.Text.ToLower) OrElse _
                        tmpPlante.Reproduction.ToLower.Contains(txtRecherchePlante.Text.ToLower) Then

                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)
                        cpt += 1

                    ElseIf tmpPlante.NomCommun Is Nothing Then
                        ' No common names and no text-field match: this plant is left out.
                        Continue For
                    Else

                        For j As Integer = 0 To tmpPlante.NomCommun.Length - 1
                            If tmpPlante.NomCommun(j).ToLower.Contains(txtRecherchePlante.Text.ToLower) Then

                                'ajout du critere
                                ReDim Preserve listPlante(cpt)
                                listPlante(cpt) = tmpPlante.NomScientifique
                                PlantesRechXmlArrayList.Add(tmpPlante)
                                cpt += 1
                                ' Stops at the first matching common name, so a plant is added at
                                ' most once even when several of its names match.
                                Exit For
                            End If
                        Next
                    End If

                ' This case and the single-field cases after it run the same lower-cased substring
                ' test on one field.
                Case "Nom Scientifique"

                    If tmpPlante.NomScientifique.ToLower.Contains(txtRecherchePlante.Text.ToLower) Then

                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)
                        cpt += 1

                    End If

                Case "Nom Commun"
                    ' Plants without common names can't match this criterion.
                    If tmpPlante.NomCommun Is Nothing Then
                        Continue For
                    Else
                        For j As Integer = 0 To tmpPlante.NomCommun.Length - 1
                            If tmpPlante.NomCommun(j).ToLower.Contains(txtRecherchePlante.Text.ToLower) Then
                                'ajout du critere
                                ReDim Preserve listPlante(cpt)
                                listPlante(cpt) = tmpPlante.NomScientifique
                                PlantesRechXmlArrayList.Add(tmpPlante)

                                cpt += 1
                                Exit For
                            End If
                        Next
                    End If


                Case "TropicaNum"

                    If tmpPlante.TropicaNum.ToLower.Contains(txtRecherchePlante.Text.ToLower) Then
                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)

                        cpt += 1
                    End If

                Case "Description"
                    If tmpPlante.Description.ToLower.Contains(txtRecherchePlante.Text.ToLower) Then
                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)

                        cpt += 1
                    End If

                Case "Origine"
                    If tmpPlante.Origine.ToLower.Contains(txtRecherchePlante.Text.ToLower) Then
                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)

                        cpt += 1
                    End If

                Case "Substrat"
                    If tmpPlante.Substrat.ToLower.Contains(txtRecherchePlante.Text.ToLower) Then
                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)

                        cpt += 1
                    End If

                Case "Eclairage"
                    If tmpPlante.Eclairage.ToLower.Contains(txtRecherchePlante.Text.ToLower) Then
                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)

                        cpt += 1
                    End If

                Case "Croissance"
                    If tmpPlante.Croissance.ToLower.Contains(txtRecherchePlante.Text.ToLower) Then
                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)

                        cpt += 1
                    End If

                Case "Emplacement"
                    If tmpPlante.Emplacement.ToLower.Contains(txtRecherchePlante.Text.ToLower) Then
                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)

                        cpt += 1
                    End If

                Case "Reproduction"
                    If tmpPlante.Reproduction.ToLower.Contains(txtRecherchePlante.Text.ToLower) Then
                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)

                        cpt += 1
                    End If

                ' Numeric range test, inclusive at both ends. Dots in the stored bounds are turned
                ' into commas before IsNumeric and Convert.ToDecimal, which read numbers by the
                ' current culture. Example: search "24" with bounds "22" and "28" matches; "7.5"
                ' is tested as "7,5".
                Case "Température"
                    ' This rewrites the Plante fields themselves, so the bounds keep the comma
                    ' form for later displays and searches.
                    If tmpPlante.TempMin IsNot Nothing Then tmpPlante.TempMin = tmpPlante.TempMin.Replace(".", ",")
                    If tmpPlante.TempMax IsNot Nothing Then tmpPlante.TempMax = tmpPlante.TempMax.Replace(".", ",")

                    If tmpPlante.TempMin IsNot Nothing AndAlso tmpPlante.TempMax IsNot Nothing AndAlso
                        IsNumeric(tmpPlante.TempMin) AndAlso _
                        IsNumeric(tmpPlante.TempMax) AndAlso _
                        IsNumeric(txtRecherchePlante.Text) AndAlso _
                        Convert.ToDecimal(txtRecherchePlante.Text) >= Convert.ToDecimal(tmpPlante.TempMin) AndAlso _
                        Convert.ToDecimal(txtRecherchePlante.Text) <= Convert.ToDecimal(tmpPlante.TempMax) Then

                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)
                        cpt += 1
                    End If

                ' Same inclusive range test as temperature, on PHMin and PHMax.
                Case "pH"

                    If tmpPlante.PHMin IsNot Nothing Then tmpPlante.PHMin = tmpPlante.PHMin.Replace(".", ",")
                    If tmpPlante.PHMax IsNot Nothing Then tmpPlante.PHMax = tmpPlante.PHMax.Replace(".", ",")

                    If tmpPlante.PHMin IsNot Nothing AndAlso tmpPlante.PHMax IsNot Nothing AndAlso
                        IsNumeric(tmpPlante.PHMin) AndAlso _
                        IsNumeric(tmpPlante.PHMax) AndAlso _
                        IsNumeric(txtRecherchePlante.Text) AndAlso _
                        Convert.ToDecimal(txtRecherchePlante.Text) >= Convert.ToDecimal(tmpPlante.PHMin) AndAlso _
                        Convert.ToDecimal(txtRecherchePlante.Text) <= Convert.ToDecimal(tmpPlante.PHMax) Then

                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)
                        cpt += 1
                    End If

                ' Same inclusive range test as temperature, on GHMin and GHMax.
                Case "GH"

                    If tmpPlante.GHMin IsNot Nothing Then tmpPlante.GHMin = tmpPlante.GHMin.Replace(".", ",")
                    If tmpPlante.GHMax IsNot Nothing Then tmpPlante.GHMax = tmpPlante.GHMax.Replace(".", ",")

                    If tmpPlante.GHMin IsNot Nothing AndAlso tmpPlante.GHMax IsNot Nothing AndAlso
                        IsNumeric(tmpPlante.GHMin) AndAlso _
                        IsNumeric(tmpPlante.GHMax) AndAlso _
                        IsNumeric(txtRecherchePlante.Text) AndAlso _
                        Convert.ToDecimal(txtRecherchePlante.Text) >= Convert.ToDecimal(tmpPlante.GHMin) AndAlso _
                        Convert.ToDecimal(txtRecherchePlante.Text) <= Convert.ToDecimal(tmpPlante.GHMax) Then

                        'ajout du critere
                        ReDim Preserve listPlante(cpt)
                        listPlante(cpt) = tmpPlante.NomScientifique
                        PlantesRechXmlArrayList.Add(tmpPlante)
                        cpt += 1
                    End If

            End Select

        Next

        ' The ListBox is refilled in one AddRange after the loop, in the same order as
        ' PlantesRechXmlArrayList.
        LstPlantes.Items.Clear()
        If listPlante IsNot Nothing Then
            LstPlantes.Items.AddRange(listPlante)
        End If

    End Sub

    ''' <summary>
    ''' Formatage de l'affichage
    ''' </summary>
    ''' <param name="element"></param>
    ''' <remarks></remarks>
    Public Sub FormateRichText(ByVal element As Plante)

        ' Each section below follows one pattern: append a label, find it and style it bold,
        ' underlined, 14 px and blue, then collapse the selection just after it with a regular 12
        ' px black font for the value. A null value becomes a single space.
        richText.Text = String.Empty

        richText.AppendText("Nom Scientifique : ")
        ' Find returns the first occurrence in the whole text, so a label styles correctly only if
        ' the same label text doesn't appear earlier in a value.
        richText.SelectionStart = richText.Find("Nom Scientifique : ")
        ' The selected length leaves out the label's trailing space, so only the label word and
        ' its colon are styled.
        richText.SelectionLength = Len("Nom Scientifique :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue

        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.NomScientifique IsNot Nothing Then
            richText.AppendText(element.NomScientifique)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbNewLine & vbNewLine)

        richText.AppendText("Nom(s) Commun(s) : ")
        richText.SelectionStart = richText.Find("Nom(s) Commun(s) : ")
        richText.SelectionLength = Len("Nom(s) Commun(s) :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue

        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        ' Each common name goes on its own line after a dash. If there are none, the heading is
        ' followed directly by the blank lines.
        If element.NomCommun IsNot Nothing Then
            For i As Integer = 0 To element.NomCommun.Length - 1
                richText.AppendText(vbNewLine & "- " & element.NomCommun(i))
            Next
        End If

        richText.AppendText(vbNewLine & vbNewLine)

        richText.AppendText("Numéro Tropica : ")
        richText.SelectionStart = richText.Find("Numéro Tropica : ")
        richText.SelectionLength = Len("Numéro Tropica :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue

        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.TropicaNum IsNot Nothing Then
            richText.AppendText(element.TropicaNum)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbNewLine & vbNewLine)

        richText.AppendText("Description : ")
        richText.SelectionStart = richText.Find("Description : ")
        richText.SelectionLength = Len("Description :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue

        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.Description IsNot Nothing Then
            richText.AppendText(element.Description)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbNewLine & vbNewLine)

        richText.AppendText("Origine : ")
        richText.SelectionStart = richText.Find("Origine : ")
        richText.SelectionLength = Len("Origine :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.Origine IsNot Nothing Then
            richText.AppendText(element.Origine)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbNewLine & vbNewLine)

        richText.AppendText("Substrat : ")
        richText.SelectionStart = richText.Find("Substrat : ")
        richText.SelectionLength = Len("Substrat :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.Substrat IsNot Nothing Then
            richText.AppendText(element.Substrat)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbNewLine & vbNewLine)

        richText.AppendText("Eclairage : ")
        richText.SelectionStart = richText.Find("Eclairage : ")
        richText.SelectionLength = Len("Eclairage :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.Eclairage IsNot Nothing Then
            richText.AppendText(element.Eclairage)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbNewLine & vbNewLine)

        richText.AppendText("Croissance : ")
        richText.SelectionStart = richText.Find("Croissance : ")
        richText.SelectionLength = Len("Croissance :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        ' Here the selection start goes back to 0 and, unlike the other sections, no regular font
        ' is set before the value is appended.
        richText.SelectionStart = 0

        If element.Croissance IsNot Nothing Then
            richText.AppendText(element.Croissance)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbNewLine & vbNewLine)

        richText.AppendText("Emplacement : ")
        richText.SelectionStart = richText.Find("Emplacement : ")
        richText.SelectionLength = Len("Emplacement :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.Emplacement IsNot Nothing Then
            richText.AppendText(element.Emplacement)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbNewLine & vbNewLine)

        richText.AppendText("Reproduction : ")
        richText.SelectionStart = richText.Find("Reproduction : ")
        richText.SelectionLength = Len("Reproduction :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        ' Same as Croissance: the selection moves to 0 and no regular font is set before the
        ' value.
        richText.SelectionStart = 0

        If element.Reproduction IsNot Nothing Then
            richText.AppendText(element.Reproduction)
        Else
            richText.AppendText(" ")
        End If


        richText.AppendText(vbNewLine & vbNewLine)
        richText.AppendText(vbNewLine & vbNewLine)
        If element.urlAquabase IsNot Nothing AndAlso Not element.urlAquabase.Contains("www.aquabase.org") Then
            richText.AppendText("Adresse de la fiche : " & element.urlAquabase)
        End If


        ' Focusing the box and placing the caret at 0 scrolls back to the top. Focus then returns
        ' to the ListBox so the arrow keys keep moving through the plants.
        richText.Focus()
        richText.SelectionStart = 0
        richText.Select(0, 0)
        richText.ScrollToCaret()

        LstPlantes.Focus()

    End Sub

    ''' <summary>
    ''' Recherche l'image de la plante sur internet
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RechercheImage()

        ' This runs on the worker thread and uses only the first page of results for nomSci. Each
        ' selection runs its own thread, with its own list and counters.
        Dim urlList As List(Of String) = FonctionsDalmeNia.GetImagesFromGoogleParPage(nomSci, 1)

        ' Index of the URL being tried. Through the error path it can reach urlList.Count, one
        ' past the last URL.
        Dim cptImage As Integer = 0
        Dim imageOK As Boolean = False

        ' No results: the "no photo" picture is shown and no download is tried.
        If urlList.Count = 0 Then
            SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.CenterImage)
        Else

            Do

                Try

                    ' The decoded image is copied into a new Bitmap because an image read with
                    ' Image.FromStream needs its stream kept open. The copy lets Using dispose
                    ' both the stream and the decoded image.
                    Using flux As Stream = FonctionsDalmeNia.GetFileInStream(urlList(cptImage), System.Text.Encoding.UTF8, 5000), photo As Image = Image.FromStream(flux)
                        SetImage(Thread.CurrentThread, New Bitmap(photo), PictureBoxSizeMode.Zoom)
                    End Using

                    imageOK = True

                Catch ex As Exception

                    ' Reached once every URL has failed and the index is one past the end. Example
                    ' with 2 URLs that both fail: indices 0 and 1 show the loading picture, index
                    ' 2 throws on urlList(2) and shows "no photo", then 3 > 2 ends the loop.
                    If cptImage = urlList.Count Then
                        SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.Zoom)

                    Else
                        SetImage(Thread.CurrentThread, My.Resources.chargement, PictureBoxSizeMode.CenterImage)

                    End If

                    imageOK = False

                End Try

                cptImage += 1
                Application.DoEvents()
            Loop Until cptImage > urlList.Count OrElse imageOK

        End If

    End Sub


    ''' <summary>
    ''' This can be called from the worker thread. In that case Invoke hands the image to the UI
    ''' thread and waits until it has been set. Only the thread of the current selection shows its
    ''' image, and the image it replaces is disposed.
    ''' </summary>
    Private Sub SetImage(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)
        If PictureBox.InvokeRequired Then
            Dim d As New SetImageCallback(AddressOf SetImage)
            Try
                ' Invoke runs SetImage again on the UI thread with the same arguments and blocks
                ' this thread until it returns. There InvokeRequired is False, so one of the other
                ' branches runs.
                Me.Invoke(d, New Object() {fil, img, mode})
            Catch ex As InvalidOperationException When Not Me.IsHandleCreated
                ' The window was closed while the image was loading.
                img.Dispose()
            End Try
        ElseIf fil Is imgThread Then
            ' The image is shown only for the current thread. The previous image is disposed after
            ' it has been replaced in the PictureBox, and the new one is tracked in Me.img.
            Me.PictureBox.SizeMode = mode
            Me.PictureBox.Image = img
            If Me.img IsNot Nothing Then Me.img.Dispose()
            Me.img = img
        Else
            ' Images from a superseded thread are disposed without being shown.
            img.Dispose()
        End If
    End Sub

    Private Sub UcPlantes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The splitter is set to 250 when an image can be fetched and to 500 otherwise.
        If FonctionsDalmeNia.IsConnected Then
            SplitContainer3.SplitterDistance = 250
        Else
            SplitContainer3.SplitterDistance = 500
        End If


    End Sub

#Region "Recherche par parametres"
    ''' <summary>
    ''' This handler and the three after it are empty. The parameter search runs only from
    ''' BtnRechercherMultiCriteres.
    ''' </summary>
    Private Sub TxtTemp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemp.TextChanged

    End Sub

    Private Sub TxtAcidite_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAcidite.TextChanged

    End Sub

    Private Sub TxtDurete_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDurete.TextChanged

    End Sub

    Private Sub TxtTaille_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaille.TextChanged

    End Sub


    ''' <summary>
    ''' Alimente le listbox "LstPlantes" en ajoutant ou enlevant les plantes correspondants à la recherche.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub AlimenterListePlantesMultiCriteres()


        ' The search button is hidden and the progress bar shown while the loop runs, since
        ' DoEvents below keeps the form processing input.
        Me.BtnRechercherMultiCriteres.Visible = False
        Me.ProgressBar1.Visible = True
        Me.ProgressBar1.Minimum = 0
        ' Math.Max keeps Maximum at least equal to Minimum when no plants are loaded. Value then
        ' moves from 0 to Count - 1.
        Me.ProgressBar1.Maximum = Math.Max(0, PlantesXmlArrayList.Count - 1)

        Dim cpt As Integer = 0
        Dim listPlante() As Object = Nothing

        PlantesRechXmlArrayList.Clear()

        For i As Integer = 0 To PlantesXmlArrayList.Count - 1

            Dim tmpPlante As Plante = DirectCast(PlantesXmlArrayList(i), Plante)

            ' Each criterion defaults to 0, which means "not used". A box that is empty, not
            ' numeric, or holding 0 puts no limit on that measure.
            Dim temp As Decimal = 0
            Dim aciduite As Decimal = 0
            Dim durete As Decimal = 0
            Dim taille As Decimal = 0

            ' Starts True, so a plant is kept unless a range test below rejects it. A plant whose
            ' eight bounds aren't all numeric skips the tests and is therefore always listed.
            Dim ajout As Boolean = True

            If txtTemp.Text.Trim <> String.Empty AndAlso IsNumeric(txtTemp.Text) Then
                temp = Convert.ToDecimal(txtTemp.Text)
            End If

            If txtAcidite.Text.Trim <> String.Empty AndAlso IsNumeric(txtAcidite.Text) Then

                aciduite = txtAcidite.Text

            End If

            If txtDurete.Text.Trim <> String.Empty AndAlso IsNumeric(txtDurete.Text) Then
                durete = Convert.ToDecimal(txtDurete.Text)
            End If

            If txtTaille.Text.Trim <> String.Empty AndAlso IsNumeric(txtTaille.Text) Then
                taille = Convert.ToDecimal(txtTaille.Text)
            End If


            ' Dots become commas only when all eight bounds are present. This matches the comma
            ' form used by the keyword search before IsNumeric and Convert.ToDecimal read them.
            If tmpPlante.TempMin IsNot Nothing AndAlso tmpPlante.TempMax IsNot Nothing AndAlso tmpPlante.PHMin IsNot Nothing AndAlso _
                tmpPlante.PHMax IsNot Nothing AndAlso tmpPlante.GHMin IsNot Nothing AndAlso tmpPlante.GHMax IsNot Nothing AndAlso _
                tmpPlante.TailleMin IsNot Nothing AndAlso tmpPlante.TailleMax IsNot Nothing Then

                tmpPlante.TempMin = tmpPlante.TempMin.Replace(".", ",")
                tmpPlante.TempMax = tmpPlante.TempMax.Replace(".", ",")
                tmpPlante.PHMin = tmpPlante.PHMin.Replace(".", ",")
                tmpPlante.PHMax = tmpPlante.PHMax.Replace(".", ",")
                tmpPlante.GHMin = tmpPlante.GHMin.Replace(".", ",")
                tmpPlante.GHMax = tmpPlante.GHMax.Replace(".", ",")
                tmpPlante.TailleMin = tmpPlante.TailleMin.Replace(".", ",")
                tmpPlante.TailleMax = tmpPlante.TailleMax.Replace(".", ",")


            End If

            ' IsNumeric returns False for Nothing, so a plant missing any bound skips every range
            ' test.
            If IsNumeric(tmpPlante.TempMin) AndAlso _
                IsNumeric(tmpPlante.TempMax) AndAlso _
                IsNumeric(tmpPlante.PHMin) AndAlso _
                IsNumeric(tmpPlante.PHMax) AndAlso _
                IsNumeric(tmpPlante.GHMin) AndAlso _
                IsNumeric(tmpPlante.GHMax) AndAlso _
                IsNumeric(tmpPlante.TailleMin) AndAlso _
                IsNumeric(tmpPlante.TailleMax) Then

                ' The tests run in order: temperature, pH, hardness, size. Each runs only while
                ' the plant still passes, and the bounds are inclusive. Example: temp 25 and pH
                ' "6,5" against 22–28 and 6–7,5 keep the plant.
                If ajout Then

                    If temp <> 0 Then
                        If temp >= Convert.ToDecimal(tmpPlante.TempMin) AndAlso temp <= Convert.ToDecimal(tmpPlante.TempMax) Then
                            ajout = True
                        Else
                            ajout = False
                        End If
                    End If
                End If

                If ajout Then
                    If aciduite <> 0 Then
                        If aciduite >= Convert.ToDecimal(tmpPlante.PHMin) AndAlso aciduite <= Convert.ToDecimal(tmpPlante.PHMax) Then
                            ajout = True
                        Else
                            ajout = False
                        End If
                    End If
                End If

                If ajout Then
                    If durete <> 0 Then
                        If durete >= Convert.ToDecimal(tmpPlante.GHMin) AndAlso durete <= Convert.ToDecimal(tmpPlante.GHMax) Then
                            ajout = True
                        Else
                            ajout = False
                        End If
                    End If
                End If

                If ajout Then
                    If taille <> 0 Then
                        If taille >= Convert.ToDecimal(tmpPlante.TailleMin) AndAlso taille <= Convert.ToDecimal(tmpPlante.TailleMax) Then
                            ajout = True
                        Else
                            ajout = False
                        End If
                    End If
                End If

            End If

            ' Name and Plante are added together, so list index and ListBox index stay aligned.
            If ajout Then

                ReDim Preserve listPlante(cpt)
                listPlante(cpt) = tmpPlante.NomScientifique
                PlantesRechXmlArrayList.Add(tmpPlante)
                cpt += 1

            End If

            ' DoEvents lets the progress bar repaint and the form respond during a long pass over
            ' the plants.
            Me.ProgressBar1.Value = i
            Application.DoEvents()

        Next

        LstPlantes.Items.Clear()

        If listPlante IsNot Nothing Then
            LstPlantes.Items.AddRange(listPlante)
        End If

        Me.ProgressBar1.Visible = False
        Me.BtnRechercherMultiCriteres.Visible = True

    End Sub

    Private Sub TabControl1_Deselecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Deselecting

        ' Leaving the water-parameter tab clears its boxes and shows every plant. With the search
        ' boxes empty, selection reads PlantesXmlArrayList, which matches this order.
        If e.TabPage.Name = "TabPageParamEau" Then

            txtTemp.Text = String.Empty
            txtAcidite.Text = String.Empty
            txtDurete.Text = String.Empty
            txtTaille.Text = String.Empty
            LstPlantes.Items.Clear()
            For Each elem As Plante In PlantesXmlArrayList
                LstPlantes.Items.Add(elem.NomScientifique)
            Next

        ElseIf e.TabPage.Name = "TabPageMotCle" Then

            ' Clearing the keyword text fires TextChanged, which runs AlimenterListePlantes again
            ' with empty text.
            txtRecherchePlante.Text = String.Empty

        End If

    End Sub

    Private Sub BtnRechercherMultiCriteres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRechercherMultiCriteres.Click

        ' The parameter boxes are disabled for the whole search, so their values can't change
        ' while DoEvents processes input mid-loop.
        txtAcidite.Enabled = False
        txtDurete.Enabled = False
        txtTaille.Enabled = False
        txtTemp.Enabled = False

        AlimenterListePlantesMultiCriteres()

        txtAcidite.Enabled = True
        txtDurete.Enabled = True
        txtTaille.Enabled = True
        txtTemp.Enabled = True


    End Sub

    Private Sub RichText_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles richText.LinkClicked
        Try
            ' The previous Process object is disposed before a new one is assigned. Process.Start
            ' can return Nothing when no new process is started, so p is checked for Nothing
            ' before it is disposed.
            If p IsNot Nothing Then p.Dispose()
            p = Process.Start(e.LinkText)
        Catch ex As Exception
            ' Any failure to open the link is reported in a message box instead of being thrown.
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
End Class
