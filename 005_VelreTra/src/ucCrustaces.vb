' Loads crustacean records from a compressed XML resource, lets the user filter them by text and
' by criterion, and shows the chosen record as styled text next to a picture fetched on a
' background thread. ChargerFichierCrustaces fills CrustacesXmlArrayList and sorts it;
' AlimenterListeCrustaces must run after it, and rebuilds CrustacesRechXmlArrayList and the list
' box whenever the search text or criterion changes. Selecting a row maps its index back into one
' of the two lists, calls FormateRichText and, when IsConnected is true, starts RechercheImage.
' RechercheImage passes each candidate picture to SetImage, which moves to the UI thread and keeps
' only the image coming from the thread stored in imgThread.
Imports Obmetor.Database
Imports Obmetor.Common
Imports System.IO
Imports System.Xml
Imports System.Threading
Imports DalmeNia
Imports DalmeNia.FonctionsDalmeNia

Public Class ucCrustaces

#Region "Attributes / properties"

    ''' <summary>
    ''' Every record read from the resource, sorted by NameComparer; rows in the list box index into
    ''' it only while the search text is empty.
    ''' </summary>
    Public CrustacesXmlArrayList As New ArrayList()
    ''' <summary>
    ''' Records currently shown in the list box, added in the same order as the rows, so a row index
    ''' is also an index into this list.
    ''' </summary>
    Public CrustacesRechXmlArrayList As New ArrayList()

    ''' <summary>
    ''' Thread of the most recent image search; SetImage compares the calling thread with it so
    ''' pictures from older searches are thrown away.
    ''' </summary>
    Private imgThread As Thread
    ''' <summary>
    ''' Written on the UI thread just before the image thread starts, then read by RechercheImage on
    ''' that thread.
    ''' </summary>
    Private nomSci As String = String.Empty

    Private ImageStream As Stream
    ''' <summary>
    ''' Has the same signature as SetImage so SetImage can pass itself to Invoke.
    ''' </summary>
    Public Delegate Sub SetImageCallback(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)
    ''' <summary>
    ''' Image currently shown in the PictureBox, kept so it can be disposed when the next one
    ''' replaces it.
    ''' </summary>
    Private img As Image = Nothing
    ''' <summary>
    ''' Process started by the last clicked link; its handle is disposed before the next link is
    ''' opened.
    ''' </summary>
    Public p As New Process


#End Region 'Attributes / properties

#Region "Events"

    ''' <summary>
    ''' Every keystroke filters the whole list again.
    ''' </summary>
    Private Sub TxtRechercheCrustaces_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRechercheCrustace.TextChanged
        AlimenterListeCrustaces()
    End Sub

    Private Sub CbxCriteresCrustaces_SelectedlndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCriteresCrustace.SelectedIndexChanged
        AlimenterListeCrustaces()
    End Sub

    ''' <summary>
    ''' A row index is only meaningful together with the list it came from, so the branch below
    ''' chooses the list by whether a search text is present.
    ''' </summary>
    Private Sub LstCrustaces_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstCrustaces.SelectedIndexChanged

#Region "Déclarations des variables"
        Dim EltCrustace As Crustace

#End Region 'Déclarations des variables

#Region "Corps de l'événement"

        ' With a search text the rows come from CrustacesRechXmlArrayList; with an empty text
        ' every record matches, because Contains("") is true, so the full list has the same order.
        If txtRechercheCrustace.Text <> String.Empty Then

            ' The Count = 1 guard makes the handler do nothing while the selection is empty, as
            ' happens after the list box is cleared.
            If LstCrustaces.SelectedItems.Count = 1 Then
                EltCrustace = CType(CrustacesRechXmlArrayList(Me.LstCrustaces.SelectedIndices(0)), Crustace)
                '################## RECHERCHE DES PHOTOS SUR GOOGLE #################
                If FonctionsDalmeNia.IsConnected() Then
                    ' The loading picture is shown and Refresh paints it at once, because the real
                    ' picture only arrives later from the worker thread.
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()
                    ' nomSci is set before Start so the new thread searches for this record and
                    ' not the previous one.
                    nomSci = EltCrustace.NomScientifique
                    ' Replacing imgThread makes SetImage discard whatever older, still-running
                    ' threads deliver.
                    imgThread = New Thread(AddressOf RechercheImage)
                    imgThread.Start()
                End If
                '####################################################################
                FormateRichText(EltCrustace)
            End If
        Else
            ' Same steps as above, with the row index taken from the full list.
            If LstCrustaces.SelectedItems.Count = 1 Then
                EltCrustace = CType(CrustacesXmlArrayList(Me.LstCrustaces.SelectedIndices(0)), Crustace)
                '################## RECHERCHE DES PHOTOS SUR GOOGLE #################
                If FonctionsDalmeNia.IsConnected() Then
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()
                    nomSci = EltCrustace.NomScientifique
                    imgThread = New Thread(AddressOf RechercheImage)
                    imgThread.Start()
                End If
                '####################################################################
                FormateRichText(EltCrustace)
            End If
        End If

#End Region 'Corps de l'événement

    End Sub

    ''' <summary>
    ''' Opens the link text with the shell's default handler.
    ''' </summary>
    Private Sub RichText_LinkClicked(sender As Object, e As System.Windows.Forms.LinkClickedEventArgs) Handles richText.LinkClicked
        Try
            ' Process.Start can return Nothing when no new process is created, which is why p is
            ' checked before Dispose.
            If p IsNot Nothing Then p.Dispose()
            p = Process.Start(e.LinkText)
        Catch ex As Exception
            ' Any failure to start the handler is reported to the user here instead of being
            ' passed up.
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The splitter is placed at 250 pixels when a connection is available and at 500 otherwise,
    ''' matching whether pictures will be fetched.
    ''' </summary>
    Private Sub UcCrustaces_Load(sender As Object, e As EventArgs) Handles Me.Load
        If IsConnected() Then
            SplitContainer1.SplitterDistance = 250
        Else
            SplitContainer1.SplitterDistance = 500
        End If
    End Sub

#End Region 'Events

#Region "Methods"

    ''' <summary>
    ''' Charge le fichier des crustacés et l'enregistre dans une liste
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ChargerFichierCrustaces()
        'Variables déclaration
        Dim xmlDoc As New XmlDocument()
        Dim xmldoc2 As String
        Dim xmlnodelist As XmlNodeList
        Dim custList As XmlNodeList

        'Chargement du fichier de données gzipé
        xmldoc2 = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Crustaces.xml.gzip")
        ' An empty resource leaves CrustacesXmlArrayList as it was, so the list box later shows
        ' nothing.
        If xmldoc2 <> String.Empty Then
            ' Malformed XML makes LoadXml throw, and nothing in this method catches it.
            xmlDoc.LoadXml(xmldoc2)

            'Lecture de l'intégralité du fichier
            xmlnodelist = xmlDoc.GetElementsByTagName("crustaces")
            Dim crusIter As New Crustace

            ' Records are appended without clearing the list, so calling this method a second time
            ' adds every record again.
            For Each xmlnode As XmlNode In xmlnodelist

                'Pour chaque noeud nous sauvegardons les données
                custList = xmlnode.ChildNodes
                ' A fresh instance per element is needed because the list stores references;
                ' reusing one object would leave every entry equal to the last record.
                crusIter = New Crustace
                For Each xmlEl As XmlNode In custList

                    'pour chaque noeud nous sauvegardons les données
                    Select Case xmlEl.Name.ToLower()
                        Case "nomscientifique"
                            crusIter.NomScientifique = xmlEl.InnerText
                        Case "taille"
                            crusIter.Taille = xmlEl.InnerText
                        Case "tempmin"
                            crusIter.TempMin = xmlEl.InnerText
                        Case "tempmax"
                            crusIter.TempMax = xmlEl.InnerText
                        Case "origine"
                            crusIter.Origine = xmlEl.InnerText
                        Case "alimentation"
                            crusIter.Alimentation = xmlEl.InnerText
                        Case "reproduction"
                            crusIter.Reproduction = xmlEl.InnerText
                        Case "utilite"
                            crusIter.Utilite = xmlEl.InnerText
                        Case "particularite"
                            crusIter.Particularite = xmlEl.InnerText
                        Case "auteuraquabase"
                            crusIter.auteurAquabase = xmlEl.InnerText
                        Case "urlaquabase"
                            ' Only an identifier is stored in the file; it is turned into a full
                            ' page URL here by appending it to the fixed prefix.
                            crusIter.urlAquabase = "http://www.aquabase.org/crustacea/view.php3?id=" & xmlEl.InnerText
                    End Select
                Next

                'ajout de l'indiviu à la liste
                CrustacesXmlArrayList.Add(crusIter)
            Next

            'Trier la liste selon le nom
            CrustacesXmlArrayList.Sort(New Crustace.NameComparer())
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds CrustacesRechXmlArrayList and the list box from CrustacesXmlArrayList, keeping the
    ''' records whose chosen field contains the search text, ignoring case. An item must be selected
    ''' in cbxCriteresCrustace, because SelectedItem.ToString() is called for each record.
    ''' </summary>
    Public Sub AlimenterListeCrustaces()
        'Variables déclaration
        Dim j As Integer = 0
        ' Grows by one slot per match and stays Nothing when nothing matches.
        Dim EltstrTab() As Object = Nothing

        'Initialisation des variables
        CrustacesRechXmlArrayList.Clear()

        'Filtrage suivant les critères choisis par l'utilisateur
        For i As Integer = 0 To CrustacesXmlArrayList.Count - 1
            ' Records are visited in sorted order, so the filtered rows stay sorted as well.
            Dim eltCrusTmp As Crustace = CType(CrustacesXmlArrayList(i), Crustace)

            'Trier selon les critères de l'utilisateur
            Select Case cbxCriteresCrustace.SelectedItem.ToString()
                ' "Tous" keeps a record when the text is found in any of nine fields; for example
                ' "rouge" keeps a record whose Origine is "Mer Rouge". A criterion text that no
                ' Case handles adds nothing at all.
                Case "Tous"
                    If eltCrusTmp.NomScientifique.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) OrElse
                     eltCrusTmp.Taille.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) OrElse
                     eltCrusTmp.TempMin.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) OrElse
                     eltCrusTmp.TempMax.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) OrElse
                     eltCrusTmp.Origine.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) OrElse
                     eltCrusTmp.Alimentation.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) OrElse
                     eltCrusTmp.Reproduction.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) OrElse
                     eltCrusTmp.Utilite.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) OrElse
                     eltCrusTmp.Particularite.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) Then
                        ' ReDim Preserve copies the array into one slot larger on each match; j is
                        ' the next free index, so after three matches j = 3 and the slots run from
                        ' 0 to 2.
                        ReDim Preserve EltstrTab(j)
                        EltstrTab(j) = eltCrusTmp.NomScientifique
                        ' The record is added in the same step as its name, which keeps row i of
                        ' the list box and index i of CrustacesRechXmlArrayList on the same
                        ' record.
                        CrustacesRechXmlArrayList.Add(eltCrusTmp)
                        j += 1
                    End If
                ' The remaining cases test a single field, using the same lowercase Contains test.
                Case "Nom Scientifique"
                    If eltCrusTmp.NomScientifique.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) Then
                        ReDim Preserve EltstrTab(j)
                        EltstrTab(j) = eltCrusTmp.NomScientifique
                        CrustacesRechXmlArrayList.Add(eltCrusTmp)
                        j += 1
                    End If
                Case "Origine"
                    If eltCrusTmp.Origine.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) Then
                        ReDim Preserve EltstrTab(j)
                        EltstrTab(j) = eltCrusTmp.NomScientifique
                        CrustacesRechXmlArrayList.Add(eltCrusTmp)
                        j += 1
                    End If
                Case "Alimentation"
                    If eltCrusTmp.Alimentation.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) Then
                        ReDim Preserve EltstrTab(j)
                        EltstrTab(j) = eltCrusTmp.NomScientifique
                        CrustacesRechXmlArrayList.Add(eltCrusTmp)
                        j += 1
                    End If
                Case "Reproduction"
                    If eltCrusTmp.Reproduction.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) Then
                        ReDim Preserve EltstrTab(j)
                        EltstrTab(j) = eltCrusTmp.NomScientifique
                        CrustacesRechXmlArrayList.Add(eltCrusTmp)
                        j += 1
                    End If
                Case "Utilité"
                    If eltCrusTmp.Utilite.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) Then
                        ReDim Preserve EltstrTab(j)
                        EltstrTab(j) = eltCrusTmp.NomScientifique
                        CrustacesRechXmlArrayList.Add(eltCrusTmp)
                        j += 1
                    End If
                Case "Particularité"
                    'Remplir le tableau de la Listbox avec les éléments voulus
                    If eltCrusTmp.Particularite.ToLower().Contains(txtRechercheCrustace.Text.ToLower()) Then
                        ReDim Preserve EltstrTab(j)
                        EltstrTab(j) = eltCrusTmp.NomScientifique
                        CrustacesRechXmlArrayList.Add(eltCrusTmp)
                        j += 1
                    End If
            End Select
        Next

        'Suppression de la Listbox et remplissage de l'interface
        LstCrustaces.Items.Clear()

        'Remplissage de la Listbox de l'interface
        If EltstrTab IsNot Nothing Then
            ' Shows only the scientific names; when nothing matched, the list box is left empty.
            LstCrustaces.Items.AddRange(EltstrTab)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds richText with one block per non-empty field: a blue, bold, underlined 14-pixel
    ''' label followed by its value. Each label is styled after it is appended by finding it,
    ''' selecting it and setting the font and color, then the caret is put after it with the regular
    ''' black 12-pixel font before the value is appended.
    ''' </summary>
    Public Sub FormateRichText(ByVal element As Crustace)
        richText.Text = String.Empty
        'nom scientifique
        richText.AppendText("Nom scientifique : ")
        ' Find returns the position of the first occurrence of the label text, which is where the
        ' label starts.
        richText.SelectionStart = richText.Find("Nom scientifique : ")
        ' The length leaves out the trailing space, so only "Nom scientifique :" (18 characters)
        ' gets the label style.
        richText.SelectionLength = Len("Nom scientifique :")

        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        ' Collapsing the selection to the end of the label lets the following font and color apply
        ' to the insertion point rather than to the label.
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        ' A Nothing name is written as a single space so the label is still followed by something.
        If element.NomScientifique IsNot Nothing Then
            richText.AppendText(element.NomScientifique)
        Else
            richText.AppendText(" ")
        End If

        'taille
        If element.Taille <> String.Empty Then
            richText.AppendText(vbCrLf + vbCrLf)
            richText.AppendText("Taille : ")
            richText.SelectionStart = richText.Find("Taille : ")
            richText.SelectionLength = Len("Taille :")

            richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Blue


            ' The caret goes back to position 0; AppendText still adds the value at the end of the
            ' text.
            richText.SelectionStart = 0
            If element.Taille IsNot Nothing Then
                richText.AppendText(element.Taille)
            Else
                richText.AppendText(" ")
            End If
        End If

        'température minimum 
        If element.TempMin <> String.Empty Then
            richText.AppendText(vbCrLf + vbCrLf)
            richText.AppendText("Température Minimum : ")
            richText.SelectionStart = richText.Find("Température Minimum : ")
            richText.SelectionLength = Len("Température Minimum :")

            richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Blue

            richText.SelectionStart = 0
            If element.TempMin IsNot Nothing Then
                richText.AppendText(element.TempMin)
            Else
                richText.AppendText(" ")
            End If
        End If

        'température maximum 
        If element.TempMax <> String.Empty Then
            richText.AppendText(vbCrLf + vbCrLf)
            richText.AppendText("Température Maximum : ")
            richText.SelectionStart = richText.Find("Température Maximum : ")
            richText.SelectionLength = Len("Température Maximum :")

            richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Blue
            richText.SelectionStart += richText.SelectionLength
            richText.SelectionLength = 0
            richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Black
            If element.TempMax IsNot Nothing Then
                richText.AppendText(element.TempMax)
            Else
                richText.AppendText(" ")
            End If
        End If

        'origine
        If element.Origine <> String.Empty Then
            richText.AppendText(vbCrLf + vbCrLf)
            richText.AppendText("Origine : ")
            richText.SelectionStart = richText.Find("Origine : ")
            richText.SelectionLength = Len("Origine :")

            richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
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
        End If

        'alimentarion
        If element.Alimentation <> String.Empty Then
            richText.AppendText(vbCrLf + vbCrLf)
            richText.AppendText("Alimentation : ")
            richText.SelectionStart = richText.Find("Alimentation : ")
            richText.SelectionLength = Len("Alimentation :")

            richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Blue
            richText.SelectionStart += richText.SelectionLength
            richText.SelectionLength = 0
            richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Black
            ' For Alimentation, Reproduction, Utilité and Particularité the value starts on its
            ' own line below the label.
            richText.AppendText(vbCrLf)

            If element.Alimentation IsNot Nothing Then
                richText.AppendText(element.Alimentation)
            Else
                richText.AppendText(" ")
            End If
        End If

        'reproduction
        If element.Reproduction <> String.Empty Then
            richText.AppendText(vbCrLf + vbCrLf)
            richText.AppendText("Reproduction : ")
            richText.SelectionStart = richText.Find("Reproduction : ")
            richText.SelectionLength = Len("Reproduction :")

            richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Blue
            richText.SelectionStart += richText.SelectionLength
            richText.SelectionLength = 0
            richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Black
            richText.AppendText(vbCrLf)
            If element.Reproduction IsNot Nothing Then
                richText.AppendText(element.Reproduction)
            Else
                richText.AppendText(" ")
            End If
        End If

        'utilite
        If element.Utilite <> String.Empty Then
            richText.AppendText(vbCrLf + vbCrLf)
            richText.AppendText("Utilité : ")
            richText.SelectionStart = richText.Find("Utilité : ")
            richText.SelectionLength = Len("Utilité :")

            richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Blue
            richText.SelectionStart += richText.SelectionLength
            richText.SelectionLength = 0
            richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Black
            richText.AppendText(vbCrLf)
            If element.Utilite IsNot Nothing Then
                richText.AppendText(element.Utilite)
            Else
                richText.AppendText(" ")
            End If
        End If

        'particularite
        If element.Particularite <> String.Empty Then
            richText.AppendText(vbCrLf + vbCrLf)
            richText.AppendText("Particularité : ")
            richText.SelectionStart = richText.Find("Particularité : ")
            richText.SelectionLength = Len("Particularité :")

            richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Blue
            richText.SelectionStart += richText.SelectionLength
            richText.SelectionLength = 0
            richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            richText.SelectionColor = Color.Black
            richText.AppendText(vbCrLf)
            If element.Particularite IsNot Nothing Then
                richText.AppendText(element.Particularite)
            Else
                richText.AppendText(" ")
            End If
        End If

        'Evite de conserver le select du text au milieu ...
        richText.Focus()
        ' Moving the caret to 0 and selecting nothing leaves no label highlighted once formatting
        ' is done.
        richText.SelectionStart = 0
        richText.Select(0, 0)
        ' Scrolls back to the top so a long description is read from its beginning.
        richText.ScrollToCaret()

        ' Focus returns to the list so the arrow keys keep moving through the records.
        LstCrustaces.Focus()
    End Sub

    ''' <summary>
    ''' Recherche les images sur Google
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RechercheImage()
        'Recherche toutes les URL des images
        Dim urlList As List(Of String) = FonctionsDalmeNia.GetImagesFromGoogleParPage(nomSci, 1)

        'Variables déclaration
        Dim cptImage As Integer = 0
        ' Set to True by the first picture that downloads and decodes, which ends the loop.
        Dim imageOK As Boolean = False

        ' With no URL at all, the "no photo" picture is shown and the thread ends at once.
        If urlList.Count = 0 Then
            SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.CenterImage)
            Exit Sub
        End If

        'Recherche des images tant qu'on trouve pas une bonne image à afficher
        Do
            ' Each pass tries the URL at index cptImage; any exception sends control to the Catch
            ' and on to the next URL.
            Try
                '### On stocke l'image correctement pour afficher dans le picturebox sans problème ###
                Using flux As Stream = FonctionsDalmeNia.GetFileInStream(urlList(cptImage), System.Text.Encoding.UTF8, 5000), photo As Image = Image.FromStream(flux)
                    ' Image.FromStream needs its stream open for as long as the image lives, and
                    ' Using closes both, so a separate Bitmap copy is what reaches SetImage.
                    SetImage(Thread.CurrentThread, New Bitmap(photo), PictureBoxSizeMode.Zoom)
                End Using
                imageOK = True

            Catch ex As Exception
                ' When cptImage equals the list count, urlList(cptImage) has itself thrown, which
                ' means every URL failed. For example, with 3 failing URLs, indices 0 to 2 show
                ' the loading picture, index 3 throws and shows "no photo", and the loop then
                ' ends.
                If cptImage = urlList.Count Then
                    SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.Zoom)
                Else
                    ' While URLs remain, the loading picture stays up during the next try.
                    SetImage(Thread.CurrentThread, My.Resources.chargement, PictureBoxSizeMode.CenterImage)
                End If
                imageOK = False
            End Try
            ' The loop runs again while cptImage is at most the count and no picture has worked,
            ' so it stops after the first success or after one pass past the end.
            cptImage += 1
            Application.DoEvents()
        Loop While (cptImage <= urlList.Count AndAlso imageOK = False)
    End Sub

    ''' <summary>
    ''' Méthode permetnat de modifier la picture box et l'obtient asynchrone
    ''' ceci évite qu'une exception soit lancée par cause de problèmes de thread
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetImage(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)
        ' InvokeRequired compare l'ID du thread créateur avec l'ID du thread appelant 
        If Me.PictureBox.InvokeRequired Then
            ' Invoke runs SetImage again on the UI thread, where InvokeRequired is false, and
            ' blocks this thread until the picture is set. Only the thread of the current
            ' selection shows its image, and the image it replaces is disposed.
            Dim d As New SetImageCallback(AddressOf SetImage)
            Try
                ' fil is passed through so that, on the UI thread, the check against imgThread
                ' uses the worker that made the picture and not the UI thread itself.
                Me.Invoke(d, New Object() {fil, img, mode})
            Catch ex As InvalidOperationException When Not Me.IsHandleCreated
                ' The window was closed while the image was loading.
                img.Dispose()
            End Try
        ElseIf fil Is imgThread Then
            ' Only the thread of the latest selection reaches this branch, so its picture and its
            ' size mode are applied together.
            Me.PictureBox.SizeMode = mode
            Me.PictureBox.Image = img
            ' The old image is disposed only after the new one is set, so the PictureBox never
            ' holds a disposed image.
            If Me.img IsNot Nothing Then Me.img.Dispose()
            Me.img = img
        Else
            ' Pictures from threads replaced by a newer selection are disposed without being
            ' shown.
            img.Dispose()
        End If
    End Sub

#End Region 'Methods

End Class
