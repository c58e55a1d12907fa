' A user control for browsing a fish species catalogue. The catalogue is loaded from a compressed
' XML resource and can be filtered by keyword, by one chosen criterion, or by several water
' parameters together, and the selected species is shown with its details and a photo.
' ChargerFichierPoissons fills poissonsXmlArrayList. Both search methods then rebuild
' poissonsRechXmlArrayList and LstPoissons in step, so a list index points to the same entry in
' the list that SelectPoisson reads from. SelectPoisson fills the detail boxes and the rich text
' and, when connected, starts a worker thread that fetches a photo. The worker and the UI thread
' share nomSci and imgThread, and every picture passes through SetImage, which shows only what the
' latest worker sends.
Imports Obmetor.Database
Imports Obmetor.Common
Imports System.Threading
Imports System.IO
Imports DalmeNia

Public Class UcPoissons

    ''' <summary>
    ''' The whole catalogue as Poisson objects, sorted by NameComparer after loading. SelectPoisson
    ''' indexes it directly by list position when every search box is empty, so at those times
    ''' LstPoissons must list it in this same order, as the tab handler does.
    ''' </summary>
    Public poissonsXmlArrayList As New ArrayList
    ''' <summary>
    ''' Results of the latest search, cleared at the start of each search. Each match is appended at
    ''' the same moment its name goes into the array that later fills LstPoissons, so list row i is
    ''' entry i here.
    ''' </summary>
    Public poissonsRechXmlArrayList As New ArrayList

    ''' <summary>
    ''' The list index of the last selection, written at the end of SelectPoisson.
    ''' </summary>
    Private lastIndex As Integer = 0
    ''' <summary>
    ''' The most recently started photo worker. SetImage compares its caller against this field, so
    ''' replacing it is what makes the pictures of older workers be dropped.
    ''' </summary>
    Private imgThread As Thread
    Dim ImageStream As Stream

    ''' <summary>
    ''' Written on the UI thread before a worker starts, then read by that worker as the name it
    ''' searches images for.
    ''' </summary>
    Private nomSci As String = String.Empty

    ''' <summary>
    ''' The picture currently held by PictureBox through SetImage. It is disposed when SetImage
    ''' installs the next one.
    ''' </summary>
    Private img As Image = Nothing
    ''' <summary>
    ''' The process started by the last link click. It is disposed before the next launch.
    ''' </summary>
    Public p As New Process

    ''' <summary>
    ''' The single-criterion search reruns on every keystroke.
    ''' </summary>
    Private Sub TxtRecherchePoissons_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtRecherchePoisson.TextChanged
        AlimenterListePoissons()
    End Sub

    ''' <summary>
    ''' Changing the criterion reruns the search with the current text.
    ''' </summary>
    Private Sub CbxCriteresPOissons_SelectedlndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxCriteresPoisson.SelectedIndexChanged
        AlimenterListePoissons()
    End Sub

    ''' <summary>
    ''' Keyboard and mouse selection both go through SelectPoisson. KeyUp fires for any key, so
    ''' moving with the arrow keys refreshes the details.
    ''' </summary>
    Private Sub LstPoissons_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles LstPoissons.KeyUp
        SelectPoisson()
    End Sub

    Private Sub LstPoissons_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles LstPoissons.MouseClick
        SelectPoisson()
    End Sub

    Public Sub SelectPoisson()
        ' Cleared first. A photo still loading for the species selected before cannot replace the
        ' new one: SetImage drops the pictures of an older thread, which ends on its own and
        ' closes its download.
        nomSci = String.Empty

        Dim element As Poisson

        ' Text in any search box means LstPoissons shows search results, so the row index is read
        ' from poissonsRechXmlArrayList. Otherwise the list shows the full catalogue and the index
        ' is read from poissonsXmlArrayList.
        If txtRecherchePoisson.Text <> String.Empty OrElse txtTemp.Text <> String.Empty OrElse txtAcidite.Text <> String.Empty OrElse txtDurete.Text <> String.Empty OrElse txtTaille.Text <> String.Empty Then
            ' With no row selected, or with several, the details are left as they were; only
            ' nomSci and lastIndex change.
            If LstPoissons.SelectedItems.Count = 1 Then
                element = CType(poissonsRechXmlArrayList.Item(LstPoissons.SelectedIndices.Item(0)), Poisson)

                ' Offline, the photo step is skipped but the text details are still filled.
                ' Refresh paints the loading picture now, because the UI thread goes straight on
                ' to formatting before it next handles messages.
                If FonctionsDalmeNia.IsConnected Then
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()

                    ' Set before the thread starts so the worker reads this species' name.
                    nomSci = element.NomScientifique

                    ' Démarrage du Thread de recherche image
                    imgThread = New System.Threading.Thread(AddressOf Me.RechercheImage)
                    imgThread.SetApartmentState(ApartmentState.STA)
                    imgThread.Start()
                End If

                ' Remplissage des différentes textbox avec les valeurs du poisson
                txtTempMin.Text = element.TempMin
                txtTempMax.Text = element.TempMax
                txtTempRepro.Text = element.TempRepro

                txtPHMin.Text = element.PHMin
                txtPHMax.Text = element.PHMax
                txtPHRepro.Text = element.PHRepro

                txtGHMin.Text = element.GHMin
                txtGHMax.Text = element.GHMax
                txtGHRepro.Text = element.GHRepro

                txtTailleMale.Text = element.TailleMale
                txtTailleFemelle.Text = element.TailleFemelle

                ' Rebuilds the details pane and gives focus back to the list.
                FormateRichText(element)
            End If

        Else
            'si aucun critère n'est saisi
            If LstPoissons.SelectedItems.Count = 1 Then
                ' Same steps as above, reading the full catalogue by the selected row.
                element = CType(poissonsXmlArrayList.Item(LstPoissons.SelectedIndices.Item(0)), Poisson)

                If FonctionsDalmeNia.IsConnected Then
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()

                    nomSci = element.NomScientifique

                    ' Démarrage du Thread de recherche image
                    imgThread = New System.Threading.Thread(AddressOf Me.RechercheImage)
                    imgThread.SetApartmentState(ApartmentState.STA)
                    imgThread.Start()
                End If

                ' Remplissage des différentes textbox avec les valeurs du poisson
                txtTempMin.Text = element.TempMin
                txtTempMax.Text = element.TempMax
                txtTempRepro.Text = element.TempRepro

                txtPHMin.Text = element.PHMin
                txtPHMax.Text = element.PHMax
                txtPHRepro.Text = element.PHRepro

                txtGHMin.Text = element.GHMin
                txtGHMax.Text = element.GHMax
                txtGHRepro.Text = element.GHRepro

                txtTailleMale.Text = element.TailleMale
                txtTailleFemelle.Text = element.TailleFemelle

                FormateRichText(element)
            End If
        End If

        ' Holds -1 when nothing is selected.
        lastIndex = LstPoissons.SelectedIndex
    End Sub

    ''' <summary>
    ''' Reads the resource through Database.ChargerRessouce as a string, and an empty string leaves
    ''' the catalogue untouched. The list is not cleared first, so each call appends another full
    ''' set of species.
    ''' </summary>
    Public Sub ChargerFichierPoissons()

        Dim xmlDoc As New Xml.XmlDocument

        Dim tmp As String = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Poissons.xml.gzip")

        If tmp <> String.Empty Then
            xmlDoc.LoadXml(tmp)
            ' Each "poissons" element is one species and its child elements are its fields.
            ' GetElementsByTagName matches at any depth.
            Dim list As Xml.XmlNodeList = xmlDoc.GetElementsByTagName("poissons")

            Dim element As New Poisson
            Dim cpt As Integer = 0

            For Each item As Xml.XmlNode In list
                Dim itemList As Xml.XmlNodeList = item.ChildNodes
                ' Counts the non-empty common names kept so far for this species.
                cpt = 0
                ' A fresh object for each species, so fields never carry over from the previous
                ' one.
                element = New Poisson

                For Each node As Xml.XmlNode In itemList
                    ' Tag names are lowered before comparison, so "TempMin" and "tempmin" match
                    ' alike. Unknown tags are ignored.
                    Select Case node.Name.ToLower
                        Case "nomscientifique" : element.NomScientifique = node.InnerText
                        ' Up to fifteen common-name tags are read and empty ones are skipped, so
                        ' NomCommun stays packed. For example nomc1="A", nomc2="", nomc3="B" gives
                        ' NomCommun = {"A","B"}. If every one is empty, the array is never resized
                        ' here.
                        Case "nomc1", "nomc2", "nomc3", "nomc4", "nomc5", "nomc6", "nomc7", "nomc8", "nomc9", "nomc10", "nomc11", "nomc12", "nomc13", "nomc14", "nomc15"
                            If node.InnerText <> String.Empty Then
                                ReDim Preserve element.NomCommun(cpt)
                                element.NomCommun(cpt) = node.InnerText
                                cpt += 1
                            End If
                        Case "famille" : element.Famille = node.InnerText
                        Case "descripteur" : element.Descripteur = node.InnerText
                        Case "tempmin" : element.TempMin = node.InnerText
                        Case "tempmax" : element.TempMax = node.InnerText
                        Case "temprepro" : element.TempRepro = node.InnerText
                        Case "phmin" : element.PHMin = node.InnerText
                        Case "phmax" : element.PHMax = node.InnerText
                        Case "phrepro" : element.PHRepro = node.InnerText
                        Case "ghmin" : element.GHMin = node.InnerText
                        Case "ghmax" : element.GHMax = node.InnerText
                        Case "ghrepro" : element.GHRepro = node.InnerText
                        Case "taillemale" : element.TailleMale = node.InnerText
                        Case "taillefemelle" : element.TailleFemelle = node.InnerText
                        Case "esperancevie" : element.EsperanceVie = node.InnerText
                        Case "zonedevie" : element.ZoneDeVie = node.InnerText
                        Case "origine" : element.Origine = node.InnerText
                        Case "description" : element.Description = node.InnerText
                        Case "dimorphisme" : element.Dimorphisme = node.InnerText
                        Case "comportement" : element.Comportement = node.InnerText
                        Case "reproduction" : element.Reproduction = node.InnerText
                        Case "auteuraquabase" : element.auteurAquabase = node.InnerText
                        Case "urlaquabase"
                            ' A value shorter than 5 characters is taken as an id and appended to
                            ' a fixed address prefix. Longer values are kept whole.
                            ' FormateRichText prints the address only when it lacks the host in
                            ' that prefix, so id-built addresses are not shown.
                            If node.InnerText.Length < 5 Then
                                element.urlAquabase = "http://www.aquabase.org/fish/view.php3?id=" & node.InnerText
                            Else
                                element.urlAquabase = node.InnerText
                            End If
                    End Select
                Next

                Me.poissonsXmlArrayList.Add(element)
            Next

            ' This ordering becomes the display order whenever no search text is present.
            Me.poissonsXmlArrayList.Sort(New Poisson.NameComparer)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the results for the one chosen criterion. objTblTmp collects the names in step with
    ''' poissonsRechXmlArrayList, and LstPoissons is filled once at the end with AddRange.
    ''' </summary>
    Public Sub AlimenterListePoissons()

        Dim cptList As Integer = 0
        Dim objTblTmp() As Object = Nothing

        Me.poissonsRechXmlArrayList.Clear()

        For cpt As Integer = 0 To poissonsXmlArrayList.Count - 1
            Dim element As Poisson = CType(Me.poissonsXmlArrayList.Item(cpt), Poisson)

            ' Read for each element, so a criterion must be selected whenever the catalogue is
            ' non-empty.
            Dim choixRecherche As String = cbxCriteresPoisson.SelectedItem.ToString

            ' Matches the exact combo item text, case included. Any other text matches no case and
            ' leaves the list empty.
            Select Case choixRecherche
                Case "Tous"
                    ' Matching is case-insensitive substring search, and missing texts are
                    ' skipped. An empty search text matches every species, since Contains("") is
                    ' true.
                    If element.NomScientifique.ToLower.Contains(txtRecherchePoisson.Text.ToLower) OrElse (element.Description IsNot Nothing AndAlso element.Description.ToLower.Contains(txtRecherchePoisson.Text.ToLower)) OrElse (element.Comportement IsNot Nothing AndAlso element.Comportement.ToLower.Contains(txtRecherchePoisson.Text.ToLower)) OrElse (element.Reproduction IsNot Nothing AndAlso element.Reproduction.ToLower.Contains(txtRecherchePoisson.Text.ToLower)) Then
                        'on applique la recherche sur le nom scientifique aussi quand on recherche par nom commun
                        'car tous les poissons ont un nom scientifique mais pas tous un nom commun
                        ReDim Preserve objTblTmp(cptList)
                        objTblTmp(cptList) = element.NomScientifique
                        Me.poissonsRechXmlArrayList.Add(element)
                        cptList += 1
                    Else
                        ' Falls back to common names. Exit For adds the species once even when
                        ' several of its names match.
                        If element.NomCommun IsNot Nothing Then
                            For cpt2 As Integer = 0 To element.NomCommun.Length - 1
                                If element.NomCommun(cpt2).ToLower.Contains(txtRecherchePoisson.Text.ToLower) Then
                                    ReDim Preserve objTblTmp(cptList)
                                    objTblTmp(cptList) = element.NomScientifique
                                    Me.poissonsRechXmlArrayList.Add(element)
                                    cptList += 1
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                Case "Nom Scientifique"
                    If element.NomScientifique.ToLower.Contains(txtRecherchePoisson.Text.ToLower) Then
                        ReDim Preserve objTblTmp(cptList)
                        objTblTmp(cptList) = element.NomScientifique
                        Me.poissonsRechXmlArrayList.Add(element)
                        cptList += 1
                    End If
                Case "Description"
                    If element.Description IsNot Nothing AndAlso element.Description.ToLower.Contains(txtRecherchePoisson.Text.ToLower) Then
                        ReDim Preserve objTblTmp(cptList)
                        objTblTmp(cptList) = element.NomScientifique
                        Me.poissonsRechXmlArrayList.Add(element)
                        cptList += 1
                    End If
                Case "Comportement"
                    If element.Comportement IsNot Nothing AndAlso element.Comportement.ToLower.Contains(txtRecherchePoisson.Text.ToLower) Then
                        ReDim Preserve objTblTmp(cptList)
                        objTblTmp(cptList) = element.NomScientifique
                        Me.poissonsRechXmlArrayList.Add(element)
                        cptList += 1
                    End If
                Case "Reproduction"
                    If element.Reproduction IsNot Nothing AndAlso element.Reproduction.ToLower.Contains(txtRecherchePoisson.Text.ToLower) Then
                        ReDim Preserve objTblTmp(cptList)
                        objTblTmp(cptList) = element.NomScientifique
                        Me.poissonsRechXmlArrayList.Add(element)
                        cptList += 1
                    End If
                Case "Nom Commun"
                    If element.NomCommun IsNot Nothing Then
                        For cpt2 As Integer = 0 To element.NomCommun.Length - 1
                            If element.NomCommun(cpt2).ToLower.Contains(txtRecherchePoisson.Text.ToLower) Then
                                ReDim Preserve objTblTmp(cptList)
                                objTblTmp(cptList) = element.NomScientifique
                                Me.poissonsRechXmlArrayList.Add(element)
                                cptList += 1
                                Exit For
                            End If
                        Next
                    End If
                Case "Température"
                    ' Dots in the stored bounds are replaced with commas in the shared objects,
                    ' and IsNumeric and Convert.ToDecimal then parse with the current culture.
                    ' Under a comma-decimal culture, search "25" with TempMin "22.5" and TempMax
                    ' "28" becomes 22,5 ≤ 25 ≤ 28, a match. Both bounds are inclusive, and a
                    ' non-numeric search text matches nothing.
                    If element.TempMin IsNot Nothing Then element.TempMin = element.TempMin.Replace(".", ",")
                    If element.TempMax IsNot Nothing Then element.TempMax = element.TempMax.Replace(".", ",")
                    If element.TempMin IsNot Nothing AndAlso element.TempMax IsNot Nothing AndAlso IsNumeric(element.TempMin) AndAlso IsNumeric(element.TempMax) AndAlso IsNumeric(txtRecherchePoisson.Text) AndAlso Convert.ToDecimal(txtRecherchePoisson.Text) >= Convert.ToDecimal(element.TempMin) AndAlso Convert.ToDecimal(txtRecherchePoisson.Text) <= Convert.ToDecimal(element.TempMax) Then
                        ReDim Preserve objTblTmp(cptList)
                        objTblTmp(cptList) = element.NomScientifique
                        Me.poissonsRechXmlArrayList.Add(element)
                        cptList += 1
                    End If
                Case "pH"
                    ' Same normalisation and inclusive range test, applied to the pH bounds.
                    If element.PHMin IsNot Nothing Then element.PHMin = element.PHMin.Replace(".", ",")
                    If element.PHMax IsNot Nothing Then element.PHMax = element.PHMax.Replace(".", ",")
                    If element.PHMin IsNot Nothing AndAlso element.PHMax IsNot Nothing AndAlso IsNumeric(element.PHMin) AndAlso IsNumeric(element.PHMax) AndAlso IsNumeric(txtRecherchePoisson.Text) AndAlso Convert.ToDecimal(txtRecherchePoisson.Text) >= Convert.ToDecimal(element.PHMin) AndAlso Convert.ToDecimal(txtRecherchePoisson.Text) <= Convert.ToDecimal(element.PHMax) Then
                        ReDim Preserve objTblTmp(cptList)
                        objTblTmp(cptList) = element.NomScientifique
                        Me.poissonsRechXmlArrayList.Add(element)
                        cptList += 1
                    End If
                Case "GH"
                    ' Same normalisation and inclusive range test, applied to the GH bounds.
                    If element.GHMin IsNot Nothing Then element.GHMin = element.GHMin.Replace(".", ",")
                    If element.GHMax IsNot Nothing Then element.GHMax = element.GHMax.Replace(".", ",")
                    If element.GHMin IsNot Nothing AndAlso element.GHMax IsNot Nothing AndAlso IsNumeric(element.GHMin) AndAlso IsNumeric(element.GHMax) AndAlso IsNumeric(txtRecherchePoisson.Text) AndAlso Convert.ToDecimal(txtRecherchePoisson.Text) >= Convert.ToDecimal(element.GHMin) AndAlso Convert.ToDecimal(txtRecherchePoisson.Text) <= Convert.ToDecimal(element.GHMax) Then
                        ReDim Preserve objTblTmp(cptList)
                        objTblTmp(cptList) = element.NomScientifique
                        Me.poissonsRechXmlArrayList.Add(element)
                        cptList += 1
                    End If
            End Select
        Next

        ' The list is replaced as a whole. No match leaves it empty and objTblTmp Nothing.
        LstPoissons.Items.Clear()
        If objTblTmp IsNot Nothing Then LstPoissons.Items.AddRange(objTblTmp)
    End Sub

    ''' <summary>
    ''' Each heading is appended, found again with Find, and restyled as 14-pixel blue bold
    ''' underline. The styled length leaves out the trailing space. The caret is then moved past the
    ''' heading with a zero-length selection and set to 12-pixel regular black, so the value
    ''' appended next takes that style.
    ''' </summary>
    Public Sub FormateRichText(ByVal element As Poisson)
        ' Clearing Text removes the previous species before the rebuild.
        richText.Text = String.Empty

        ' Nom Scientifique
        richText.AppendText("Nom Scientifique : ")
        richText.SelectionStart = richText.Find("Nom Scientifique : ")
        richText.SelectionLength = Len("Nom Scientifique :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength 'deselect
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        ' A missing field prints a single space, so the heading is still followed by content.
        If element.NomScientifique IsNot Nothing Then
            richText.AppendText(element.NomScientifique)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        'Noms commun
        richText.AppendText("Nom(s) Commun(s) : ")
        richText.SelectionStart = richText.Find("Nom(s) Commun(s) : ")
        richText.SelectionLength = Len("Nom(s) Commun(s) :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength 'deselect
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        ' Each common name goes on its own line after a dash. With no names, the heading stands
        ' alone.
        If element.NomCommun IsNot Nothing Then
            For cpt As Integer = 0 To element.NomCommun.Length - 1
                richText.AppendText(vbCrLf & "- " & element.NomCommun(cpt))
            Next
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        'Descripteur
        richText.AppendText("Descripteur : ")
        richText.SelectionStart = richText.Find("Descripteur : ")
        richText.SelectionLength = Len("Descripteur :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength 'deselect
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If element.Descripteur IsNot Nothing Then
            richText.AppendText(element.Descripteur)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        'Famille
        richText.AppendText("Famille : ")
        richText.SelectionStart = richText.Find("Famille : ")
        richText.SelectionLength = Len("Famille :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength 'deselect
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If element.Famille IsNot Nothing Then
            richText.AppendText(element.Famille)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        'Origine 
        richText.AppendText("Origine : ")
        richText.SelectionStart = richText.Find("Origine : ")
        richText.SelectionLength = Len("Origine :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength 'deselect
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If element.Origine IsNot Nothing Then
            richText.AppendText(element.Origine)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        'Zone de vie
        richText.AppendText("Zone de vie : ")
        richText.SelectionStart = richText.Find("Zone de vie : ")
        richText.SelectionLength = Len("Zone de vie :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength 'deselect
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If element.ZoneDeVie IsNot Nothing Then
            richText.AppendText(element.ZoneDeVie)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        ' Espérance de vie
        richText.AppendText("Espérance de vie : ")
        richText.SelectionStart = richText.Find("Espérance de vie : ")
        richText.SelectionLength = Len("Espérance de vie :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength 'deselect
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If element.EsperanceVie IsNot Nothing Then
            richText.AppendText(element.EsperanceVie)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        ' Dimorphisme sexuel
        richText.AppendText("Dimorphisme sexuel : ")
        richText.SelectionStart = richText.Find("Dimorphisme sexuel : ")
        richText.SelectionLength = Len("Dimorphisme sexuel :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength 'deselect
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Black
        If element.Dimorphisme IsNot Nothing Then
            richText.AppendText(element.Dimorphisme)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        'description
        richText.AppendText("Description : ")
        richText.SelectionStart = richText.Find("Description : ")
        richText.SelectionLength = Len("Description :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        ' For this section and the two after it, the selection start returns to 0 instead of
        ' moving past the heading. The value is placed on the line after the heading by the vbCrLf
        ' below.
        richText.SelectionStart = 0

        richText.AppendText(vbCrLf)
        If element.Description IsNot Nothing Then
            richText.AppendText(element.Description)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        'comportement
        richText.AppendText("Comportement : ")
        richText.SelectionStart = richText.Find("Comportement : ")
        richText.SelectionLength = Len("Comportement :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart = 0

        richText.AppendText(vbCrLf)
        If element.Comportement IsNot Nothing Then
            richText.AppendText(element.Comportement)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        'reproduction
        richText.AppendText("Reproduction : ")
        richText.SelectionStart = richText.Find("Reproduction : ")
        richText.SelectionLength = Len("Reproduction :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = System.Drawing.Color.Blue
        richText.SelectionStart = 0


        richText.AppendText(vbCrLf)
        If element.Reproduction IsNot Nothing Then
            richText.AppendText(element.Reproduction)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)
        richText.AppendText(vbCrLf & vbCrLf)


        ' When the box turns this address into a link, clicking it reaches RichText_LinkClicked.
        If element.urlAquabase IsNot Nothing AndAlso Not element.urlAquabase.Contains("www.aquabase.org") Then
            richText.AppendText("Adresse de la fiche : " & element.urlAquabase)
        End If

        ' Focus, caret at 0 and ScrollToCaret show the top of the text. Focus then returns to
        ' LstPoissons so the arrow keys keep changing the selection.
        richText.Focus()
        richText.SelectionStart = 0
        richText.Select(0, 0)
        richText.ScrollToCaret()

        LstPoissons.Focus()
    End Sub

    ''' <summary>
    ''' Same loop as RechercheImage, except the search call already returns bitmaps, so inside the
    ''' Try only SetImage or an index past the end can throw.
    ''' </summary>
    Private Sub rechercheImageBase64()
        ' Recherche des images sur Google
        Dim imgTab As List(Of Bitmap) = FonctionsDalmeNia.GetImagesBase64FromGoogleParPage(nomSci, 1)

        Dim imageOK As Boolean = False
        Dim cptImage As Integer = 0

        If imgTab.Count = 0 Then
            'Pas d'image trouvée
            SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.CenterImage)
        Else
            ' With n bitmaps, cptImage runs up to n. Reading index n throws, the catch sees
            ' cptImage = n and shows the no-photo picture, and the loop then ends at n+1.
            Do
                Try
                    SetImage(Thread.CurrentThread, imgTab.Item(cptImage), PictureBoxSizeMode.Zoom)
                    imageOK = True
                Catch ex As Exception
                    If cptImage = imgTab.Count Then
                        SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.Zoom)
                    Else
                        SetImage(Thread.CurrentThread, My.Resources.chargement, PictureBoxSizeMode.CenterImage)
                    End If
                    imageOK = False
                End Try

                cptImage += 1
                Application.DoEvents()
            Loop While cptImage <= imgTab.Count AndAlso Not imageOK
        End If
    End Sub

    ''' <summary>
    ''' Runs on imgThread, not on the UI thread. It reads the species name from nomSci, so
    ''' SelectPoisson must set that field before starting the thread. Every PictureBox.Image change
    ''' goes through SetImage. Each selection runs its own thread, with its own list and counters.
    ''' </summary>
    Private Sub RechercheImage()

        ' Gets one page of image addresses for the name that was current when the worker started.
        Dim urlList As List(Of String) = DalmeNia.FonctionsDalmeNia.GetImagesFromGoogleParPage(nomSci, 1)
        Dim cptImage As Integer = 0
        Dim imageOK As Boolean = False

        If urlList.Count = 0 Then
            SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.CenterImage)
        Else
            Do
                Try
                    ' Image.FromStream needs its stream for the image's whole life, so a separate
                    ' Bitmap copy is made before Using disposes both. SetImage then owns that
                    ' copy.
                    Using flux As Stream = FonctionsDalmeNia.GetFileInStream(urlList(cptImage), System.Text.Encoding.UTF8, 5000), photo As Image = Image.FromStream(flux)
                        SetImage(Thread.CurrentThread, New Bitmap(photo), PictureBoxSizeMode.Zoom)
                    End Using
                    ' Reached only when the download, the decode and SetImage all succeed, which
                    ' ends the loop.
                    imageOK = True
                Catch ex As Exception
                    ' A failing address shows the loading picture and the next one is tried. With
                    ' 3 addresses all failing, indexes 0 to 2 show loading, index 3 is out of
                    ' range and shows the no-photo picture, and the loop stops at 4.
                    If cptImage = urlList.Count Then
                        SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.Zoom)
                    Else
                        SetImage(Thread.CurrentThread, My.Resources.chargement, PictureBoxSizeMode.CenterImage)
                    End If
                    imageOK = False
                End Try

                cptImage += 1
                ' Continues until one picture is shown or every index up to the count has been
                ' tried.
                Application.DoEvents()
            Loop While cptImage <= urlList.Count AndAlso Not imageOK
        End If
    End Sub

    ''' <summary>
    ''' Matches SetImage's signature so Invoke can call it back on the UI thread.
    ''' </summary>
    Public Delegate Sub SetImageCallback(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)

    ''' <summary>
    ''' When called from the image thread, this re-enters itself on the UI thread through Invoke and
    ''' waits there until the picture is assigned. Only the thread of the current selection shows
    ''' its image, and the image it replaces is disposed.
    ''' </summary>
    Private Sub SetImage(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)
        If Me.PictureBox.InvokeRequired Then
            Dim tmpCallback As New SetImageCallback(AddressOf SetImage)
            Try
                ' Invoke blocks the worker until the UI thread has handled the picture.
                Me.Invoke(tmpCallback, New Object() {fil, img, mode})
            Catch ex As InvalidOperationException When Not Me.IsHandleCreated
                ' The window was closed while the image was loading.
                img.Dispose()
            End Try
        ElseIf fil Is imgThread Then
            Me.PictureBox.SizeMode = mode
            Me.PictureBox.Image = img
            ' The old picture is disposed after the new one is assigned, so the box never holds a
            ' disposed image. Pictures assigned directly in SelectPoisson are not recorded in this
            ' field.
            If Me.img IsNot Nothing Then Me.img.Dispose()
            Me.img = img
        Else
            ' A picture from a worker whose selection has been replaced is disposed unseen.
            img.Dispose()
        End If
    End Sub

    Private Sub UcPoissons_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Connectivity is read only here for the layout, so a later change of connection does not
        ' move the splitter.
        If FonctionsDalmeNia.IsConnected Then
            SplitContainer3.SplitterDistance = 350
        Else
            SplitContainer3.SplitterDistance = 500
        End If
    End Sub

    ''' <summary>
    ''' Empty handlers: the multi-criteria search runs only from the button, never while typing.
    ''' </summary>
    Private Sub TxtTemp_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTemp.TextChanged

    End Sub

    Private Sub TxtAcidite_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAcidite.TextChanged

    End Sub

    Private Sub TxtDurete_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDurete.TextChanged

    End Sub

    Private Sub TxtTaille_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTaille.TextChanged

    End Sub

    ''' <summary>
    ''' Runs on the UI thread and calls DoEvents after each species so the progress bar repaints.
    ''' Math.Max keeps Maximum at 0 for an empty catalogue, and count-1 matches the last value set
    ''' from cpt.
    ''' </summary>
    Public Sub AlimenterListePoissonsMultiCriteres()


        Me.BtnRechercherMultiCriteres.Visible = False
        Me.ProgressBar1.Visible = True
        Me.ProgressBar1.Minimum = 0
        Me.ProgressBar1.Maximum = Math.Max(0, Me.poissonsXmlArrayList.Count - 1)

        Dim cptList As Integer = 0
        Dim objTblTmp() As Object = Nothing

        Me.poissonsRechXmlArrayList.Clear()

        For cpt As Integer = 0 To poissonsXmlArrayList.Count - 1

            Dim element As Poisson = CType(Me.poissonsXmlArrayList.Item(cpt), Poisson)
            Dim temp_f As Decimal = 0
            Dim acidite_f As Decimal = 0
            Dim durete_f As Decimal = 0
            Dim taille_f As Decimal = 0
            ' Starts as True, so a species is listed unless a filled criterion rejects it.
            Dim found As Boolean = True

            ' A blank or non-numeric box leaves its value at 0, and 0 disables that criterion.
            ' Typing "0" therefore also means no filter.
            If txtTemp.Text.Trim() <> String.Empty Then
                If IsNumeric(txtTemp.Text) Then
                    temp_f = Convert.ToDecimal(txtTemp.Text)
                End If
            End If

            If txtAcidite.Text.Trim() <> String.Empty Then
                If IsNumeric(txtAcidite.Text) Then
                    acidite_f = Convert.ToDecimal(txtAcidite.Text)
                End If
            End If

            If txtDurete.Text.Trim() <> String.Empty Then
                If IsNumeric(txtDurete.Text) Then
                    durete_f = Convert.ToDecimal(txtDurete.Text)
                End If
            End If

            If txtTaille.Text.Trim() <> String.Empty Then
                If IsNumeric(txtTaille.Text) Then
                    taille_f = Convert.ToDecimal(txtTaille.Text)
                End If
            End If

            ' Dots become commas, as in the single-criterion search, but only when all eight
            ' fields are present.
            If element.TempMin IsNot Nothing AndAlso element.TempMax IsNot Nothing AndAlso element.PHMin IsNot Nothing AndAlso element.PHMax IsNot Nothing AndAlso element.GHMin IsNot Nothing AndAlso element.GHMax IsNot Nothing AndAlso element.TailleFemelle IsNot Nothing AndAlso element.TailleMale IsNot Nothing Then
                element.TempMin = element.TempMin.Replace(".", ",")
                element.TempMax = element.TempMax.Replace(".", ",")

                element.PHMin = element.PHMin.Replace(".", ",")
                element.PHMax = element.PHMax.Replace(".", ",")

                element.GHMin = element.GHMin.Replace(".", ",")
                element.GHMax = element.GHMax.Replace(".", ",")

                element.TailleFemelle = element.TailleFemelle.Replace(".", ",")
                element.TailleMale = element.TailleMale.Replace(".", ",")
            End If

            ' Range checks run only when all eight values are numeric. Otherwise found stays True,
            ' so a species missing, say, TailleMale is listed whatever the inputs.
            If IsNumeric(element.TempMin) AndAlso IsNumeric(element.TempMax) AndAlso IsNumeric(element.PHMin) AndAlso IsNumeric(element.PHMax) _
            AndAlso IsNumeric(element.GHMin) AndAlso IsNumeric(element.GHMax) AndAlso IsNumeric(element.TailleFemelle) AndAlso IsNumeric(element.TailleMale) Then


                ' Bounds are inclusive, and each later check runs only while the species still
                ' passes.
                If found AndAlso temp_f <> 0 Then
                    If temp_f >= Convert.ToDecimal(element.TempMin) AndAlso temp_f <= Convert.ToDecimal(element.TempMax) Then
                        found = True
                    Else : found = False
                    End If
                End If

                If found AndAlso acidite_f <> 0 Then
                    If acidite_f >= Convert.ToDecimal(element.PHMin) AndAlso acidite_f <= Convert.ToDecimal(element.PHMax) Then
                        found = True
                    Else : found = False
                    End If
                End If

                If found AndAlso durete_f <> 0 Then
                    If durete_f >= Convert.ToDecimal(element.GHMin) AndAlso durete_f <= Convert.ToDecimal(element.GHMax) Then
                        found = True
                    Else : found = False
                    End If
                End If

                If found AndAlso taille_f <> 0 Then
                    ' Passes when the entered size is at least both adult sizes. With female 5 and
                    ' male 4,5, an input of 6 passes and 4,8 fails.
                    If taille_f >= Convert.ToDecimal(element.TailleFemelle) AndAlso taille_f >= Convert.ToDecimal(element.TailleMale) Then
                        found = True
                    Else : found = False
                    End If
                End If
            End If

            If found Then
                ReDim Preserve objTblTmp(cptList)
                objTblTmp(cptList) = element.NomScientifique
                Me.poissonsRechXmlArrayList.Add(element)
                cptList += 1
            End If

            ' cpt runs from 0 to count-1, which stays within the bar's range.
            Me.ProgressBar1.Value = cpt
            Application.DoEvents()

        Next

        LstPoissons.Items.Clear()
        If objTblTmp IsNot Nothing Then LstPoissons.Items.AddRange(objTblTmp)

        Me.ProgressBar1.Visible = False
        Me.BtnRechercherMultiCriteres.Visible = True

    End Sub

    ''' <summary>
    ''' Leaving the water-parameter tab empties its boxes and lists the whole catalogue in
    ''' poissonsXmlArrayList order, which SelectPoisson expects once every box is empty. Leaving the
    ''' keyword tab clears the keyword, which raises TextChanged. The search then reruns with empty
    ''' text: text criteria list every species whose field is present, while Température, pH and GH
    ''' list none because an empty text is not numeric.
    ''' </summary>
    Private Sub TabControl1_Deselecting(sender As System.Object, e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Deselecting
        If e.TabPage.Name = "TabPageParamEau" Then
            txtTemp.Text = String.Empty
            txtAcidite.Text = String.Empty
            txtDurete.Text = String.Empty
            txtTaille.Text = String.Empty
            LstPoissons.Items.Clear()
            For Each elem As Poisson In poissonsXmlArrayList
                LstPoissons.Items.Add(elem.NomScientifique)
            Next
        ElseIf e.TabPage.Name = "TabPageMotCle" Then
            txtRecherchePoisson.Text = String.Empty
        End If
    End Sub

    Private Sub BtnRechercherMultiCriteres_Click(sender As System.Object, e As System.EventArgs) Handles BtnRechercherMultiCriteres.Click

        ' DoEvents inside the search lets user input through, so the four boxes are disabled until
        ' it returns.
        Me.txtAcidite.Enabled = False
        Me.txtDurete.Enabled = False
        Me.txtTaille.Enabled = False
        Me.txtTemp.Enabled = False

        AlimenterListePoissonsMultiCriteres()

        Me.txtAcidite.Enabled = True
        Me.txtDurete.Enabled = True
        Me.txtTaille.Enabled = True
        Me.txtTemp.Enabled = True
    End Sub

    Private Sub RichText_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkClickedEventArgs) Handles richText.LinkClicked
        Try
            ' The previous Process object is disposed before a new launch. Process.Start can
            ' return Nothing when no new process is started, and any exception shows the error
            ' message.
            If Me.p IsNot Nothing Then Me.p.Dispose()
            Me.p = Diagnostics.Process.Start(e.LinkText)
        Catch ex As Exception
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub
End Class
