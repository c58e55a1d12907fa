' Shows a searchable list of diseases loaded from a compressed XML resource, with a formatted
' detail view and a photo fetched from the web. ChargerFichierMaladies must run first to fill the
' full, name-sorted list. AlimenterListeMaladies then filters that list by the search box and
' criterion into a second list, kept index-for-index with the list box. Selecting an entry reads
' the matching Maladie and writes its fields through FormateRichText; when connected, it also
' starts a worker thread running RechercheImage. That thread reads the shared query in nomSci and
' passes each image to SetImage, which marshals onto the UI thread and shows only images from the
' latest thread.
Imports System.Xml
Imports Obmetor.Database
Imports Obmetor.Common
Imports DalmeNia
Imports System.Threading

Public Class ucMaladies

    ''' <summary>
    ''' Every record read from the resource, sorted by name; this class only appends to it and sorts
    ''' it, and never removes entries.
    ''' </summary>
    Public MaladiesXmlArrayList As New ArrayList
    ''' <summary>
    ''' Records matching the current filter, in the same order as the list box items, so a list box
    ''' index can be used directly on this list.
    ''' </summary>
    Public MaladiesRechXmlArrayList As New ArrayList
    ''' <summary>
    ''' The most recent image thread; SetImage compares the calling thread against it to drop images
    ''' from older selections.
    ''' </summary>
    Private imgThread As Thread

    ''' <summary>
    ''' Search query written on the UI thread just before a worker starts, and read by
    ''' RechercheImage on that worker.
    ''' </summary>
    Dim nomSci As String = String.Empty
    Private ImageStream As System.IO.Stream
    ''' <summary>
    ''' Image last shown by SetImage. The loading picture that the selection handler sets directly
    ''' does not replace this reference.
    ''' </summary>
    Private img As Image = Nothing

    ''' <summary>
    ''' Process from the last clicked link, disposed before the next link opens.
    ''' </summary>
    Public p As New Process()

    'Déclenchement de l'alimentation de listes en fonction de criteres
    Private Sub TxtRechercheMaladies_TextChanged(sender As Object, e As EventArgs) Handles txtRechercheMaladie.TextChanged
        ' Any change to the search text or the criterion rebuilds the filtered list and the list
        ' box.
        AlimenterListeMaladies()
    End Sub

    Private Sub CbxCriteresMaladies_SelectedlndexChanged(sender As Object, e As EventArgs) Handles cbxCriteresMaladie.SelectedIndexChanged
        AlimenterListeMaladies()
    End Sub

    'Affichage Informations
    Private Sub LstMaladies_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstMaladies.SelectedIndexChanged

        ' With a non-empty search, the list box mirrors MaladiesRechXmlArrayList. Otherwise the
        ' index is taken from the full list, which lines up because an empty text is contained in
        ' every string, so an empty search keeps the records in the same order.
        If Me.txtRechercheMaladie.Text <> String.Empty Then
            If LstMaladies.SelectedItems.Count = 1 Then
                Dim maladieChoisie As Maladie
                ' With records A, B and C and a filter keeping A and C, selecting row 1 reads C.
                maladieChoisie = CType(MaladiesRechXmlArrayList(LstMaladies.SelectedIndices(0)), Maladie)

                If FonctionsDalmeNia.IsConnected() Then
                    ' The loading picture is shown and repainted at once, because the real image
                    ' arrives later from the worker thread.
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()

                    'recherche d'une image
                    nomSci = "poisson" & " " & maladieChoisie.Nom
                    ' Each selection gets a new thread. The previous thread is not stopped, but
                    ' because imgThread now points to the new thread, SetImage discards whatever
                    ' the older one produces.
                    imgThread = New System.Threading.Thread(AddressOf RechercheImage)
                    imgThread.Start()
                End If

                ' The text is written right away, without waiting for the image.
                FormateRichText(maladieChoisie)
            End If

        Else


            If LstMaladies.SelectedItems.Count = 1 Then
                Dim maladieChoisie As Maladie
                maladieChoisie = CType(MaladiesXmlArrayList(LstMaladies.SelectedIndices(0)), Maladie)

                If FonctionsDalmeNia.IsConnected() Then
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()

                    'recherche d'une image
                    nomSci = "poisson" & " " & maladieChoisie.Nom
                    imgThread = New System.Threading.Thread(AddressOf RechercheImage)
                    imgThread.Start()
                End If


                FormateRichText(maladieChoisie)

            End If
        End If

    End Sub

    'Chargement des informations du fichier XML
    Public Sub ChargerFichierMaladies()

        'chargement du document XML 
        Dim objDOM As New XmlDocument

        ' On an empty result nothing is parsed and the list is left unchanged. The list is not
        ' cleared here, so each call appends another copy of the records.
        Dim ResourceXML As String = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Maladies.xml.gzip")
        If ResourceXML <> String.Empty Then
            objDOM.LoadXml(ResourceXML)

            'creation de la liste de noeuds renvoyés par la requete
            Dim objListeNoeudsEspèces As XmlNodeList = objDOM.GetElementsByTagName("maladies")

            'parcours du NodeList et creation d'un objet Maladie
            Dim objNoeudMaladie As XmlNodeList
            Dim uneMaladie As New Maladie

            'parcours de chaque maladie
            For Each objItemMaladie As XmlNode In objListeNoeudsEspèces
                'on recupere les elements de chaque maladie
                objNoeudMaladie = objItemMaladie.ChildNodes()
                ' A fresh object is created for each record, so each list entry is distinct rather
                ' than a refill of one already added.
                uneMaladie = New Maladie

                ' Child names are compared in lower case and unknown children are ignored. A
                ' repeated child keeps its last value, and a missing one leaves the property as
                ' New Maladie set it.
                For Each objItem As XmlNode In objNoeudMaladie
                    Select Case objItem.Name.ToLower
                        Case "nom"
                            uneMaladie.Nom = objItem.InnerText
                        Case "symptome"
                            uneMaladie.Symptome = objItem.InnerText
                        Case "cause"
                            uneMaladie.Cause = objItem.InnerText
                        Case "effet"
                            uneMaladie.Effet = objItem.InnerText
                        Case "traitement"
                            uneMaladie.Traitement = objItem.InnerText
                        Case "auteuraquabase"
                            uneMaladie.auteurAquabase = objItem.InnerText
                        Case "urlaquabase"
                            ' The XML holds only an id, which is prefixed with a fixed page
                            ' address to form the full link.
                            uneMaladie.urlAquabase = "http://www.aquabase.org/disease/view.php3?id=" & objItem.InnerText

                    End Select
                Next
                'ajout de la maladie dans la liste
                MaladiesXmlArrayList.Add(uneMaladie)
            Next

            'tri alphabétique par nom
            MaladiesXmlArrayList.Sort(New Maladie.NameComparer())

        End If

    End Sub

    'Fonction de tri, affichage et enregistrement en arrayList des données 
    Public Sub AlimenterListeMaladies()


        ' compteur counts the matches and is also the next free slot in maladieAjAr, which grows
        ' by one with each match.
        Dim compteur As Integer = 0
        Dim maladieAjAr As Object() = Nothing

        Dim maladieCourante As Maladie
        ' The list is rebuilt from scratch on every call so it stays in step with the list box
        ' filled below.
        MaladiesRechXmlArrayList.Clear()

        For i As Integer = 0 To MaladiesXmlArrayList.Count - 1

            maladieCourante = CType(MaladiesXmlArrayList(i), Maladie)

            ' A selected criterion is required here. Matching is a case-insensitive substring
            ' test, done by lowering both sides. An empty search text matches every record, and a
            ' criterion not listed below adds nothing.
            Select Case cbxCriteresMaladie.SelectedItem.ToString
                Case "Tous"

                    ' Tous searches these five text fields but not the author or link fields.
                    If maladieCourante.Nom.ToLower.Contains(txtRechercheMaladie.Text.ToLower) OrElse
                            maladieCourante.Symptome.ToLower.Contains(txtRechercheMaladie.Text.ToLower) OrElse
                            maladieCourante.Cause.ToLower.Contains(txtRechercheMaladie.Text.ToLower) OrElse
                            maladieCourante.Effet.ToLower.Contains(txtRechercheMaladie.Text.ToLower) OrElse
                            maladieCourante.Traitement.ToLower.Contains(txtRechercheMaladie.Text.ToLower) Then

                        ' ReDim Preserve keeps the earlier names while growing the array to
                        ' compteur + 1 slots; for example, on the third match compteur is 2 and
                        ' the array becomes three long.
                        ReDim Preserve maladieAjAr(0 To compteur)
                        maladieAjAr(compteur) = maladieCourante.Nom
                        MaladiesRechXmlArrayList.Add(maladieCourante)
                        compteur = compteur + 1
                    End If

                Case "Nom"
                    If maladieCourante.Nom.ToLower.Contains(txtRechercheMaladie.Text.ToLower) Then
                        ReDim Preserve maladieAjAr(0 To compteur)
                        maladieAjAr(compteur) = maladieCourante.Nom
                        MaladiesRechXmlArrayList.Add(maladieCourante)
                        compteur = compteur + 1
                    End If

                Case "Cause"
                    If maladieCourante.Cause.ToLower.Contains(txtRechercheMaladie.Text.ToLower) Then
                        ReDim Preserve maladieAjAr(0 To compteur)
                        maladieAjAr(compteur) = maladieCourante.Nom
                        MaladiesRechXmlArrayList.Add(maladieCourante)
                        compteur = compteur + 1
                    End If

                Case "Symptôme"
                    If maladieCourante.Symptome.ToLower.Contains(txtRechercheMaladie.Text.ToLower) Then
                        ReDim Preserve maladieAjAr(0 To compteur)
                        maladieAjAr(compteur) = maladieCourante.Nom
                        MaladiesRechXmlArrayList.Add(maladieCourante)
                        compteur = compteur + 1
                    End If

                Case "Effet"
                    If maladieCourante.Effet.ToLower.Contains(txtRechercheMaladie.Text.ToLower) Then
                        ReDim Preserve maladieAjAr(0 To compteur)
                        maladieAjAr(compteur) = maladieCourante.Nom
                        MaladiesRechXmlArrayList.Add(maladieCourante)
                        compteur = compteur + 1
                    End If

                Case "Traitement"
                    If maladieCourante.Traitement.ToLower.Contains(txtRechercheMaladie.Text.ToLower) Then
                        ReDim Preserve maladieAjAr(0 To compteur)
                        maladieAjAr(compteur) = maladieCourante.Nom
                        MaladiesRechXmlArrayList.Add(maladieCourante)
                        compteur = compteur + 1
                    End If
            End Select

        Next

        ' The list box is cleared first so that no match leaves it empty. In that case maladieAjAr
        ' stays Nothing and AddRange is skipped. Names are added in the same order as
        ' MaladiesRechXmlArrayList.
        Me.LstMaladies.Items.Clear()
        If Not maladieAjAr Is Nothing Then
            Me.LstMaladies.Items.AddRange(maladieAjAr)
        End If

    End Sub

    'Mise en forme et affichage du RichText 
    Public Sub FormateRichText(ByVal element As Maladie)
        ' Each section appends a label and styles it as a heading. It then writes the field, or a
        ' single space when the field is Nothing, followed by line breaks.
        Me.richText.Text = String.Empty

        Me.richText.AppendText("Nom : ")
        ' Find scans from the start of the text, so it locates the first occurrence of the label.
        ' Len("Nom :") is 5, which leaves the trailing space unstyled.
        Me.richText.SelectionStart = Me.richText.Find("Nom : ")
        Me.richText.SelectionLength = (Len("Nom :"))
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Blue

        ' The selection moves to just after the styled label with zero length, and the body font
        ' and colour are set there.
        Me.richText.SelectionStart += Me.richText.SelectionLength
        Me.richText.SelectionLength = 0
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Black

        If element.Nom IsNot Nothing Then
            Me.richText.AppendText(element.Nom)
        Else
            Me.richText.AppendText(" ")
        End If
        Me.richText.AppendText(vbCrLf + vbCrLf)


        Me.richText.AppendText("Symptôme : ")
        Me.richText.SelectionStart = Me.richText.Find("Symptôme : ")
        Me.richText.SelectionLength = (Len("Symptôme :"))
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Blue

        Me.richText.SelectionStart = 0
        Me.richText.AppendText(vbCrLf)

        If element.Symptome IsNot Nothing Then
            Me.richText.AppendText(element.Symptome)
        Else
            Me.richText.AppendText(" ")
        End If
        Me.richText.AppendText(vbCrLf + vbCrLf)

        Me.richText.AppendText("Cause : ")
        Me.richText.SelectionStart = Me.richText.Find("Cause : ")
        Me.richText.SelectionLength = (Len("Cause :"))
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Blue

        Me.richText.SelectionStart += Me.richText.SelectionLength
        Me.richText.SelectionLength = 0
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Black

        Me.richText.AppendText(vbCrLf)
        If element.Cause IsNot Nothing Then
            Me.richText.AppendText(element.Cause)
        Else
            Me.richText.AppendText(" ")
        End If
        Me.richText.AppendText(vbCrLf + vbCrLf)


        Me.richText.AppendText("Effet : ")
        Me.richText.SelectionStart = Me.richText.Find("Effet : ")
        Me.richText.SelectionLength = (Len("Effet :"))
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Blue

        Me.richText.SelectionStart += Me.richText.SelectionLength
        Me.richText.SelectionLength = 0
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Black

        Me.richText.AppendText(vbCrLf)
        If element.Effet IsNot Nothing Then
            Me.richText.AppendText(element.Effet)
        Else
            Me.richText.AppendText(" ")
        End If
        Me.richText.AppendText(vbCrLf + vbCrLf)

        Me.richText.AppendText("Traitement : ")
        Me.richText.SelectionStart = Me.richText.Find("Traitement : ")
        Me.richText.SelectionLength = (Len("Traitement :"))
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Blue

        Me.richText.SelectionStart += Me.richText.SelectionLength
        Me.richText.SelectionLength = 0
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Black

        Me.richText.AppendText(vbCrLf)
        If element.Traitement IsNot Nothing Then
            Me.richText.AppendText(element.Traitement)
        Else
            Me.richText.AppendText(" ")
        End If

        ' Focusing the box and putting the caret at 0 before ScrollToCaret scrolls the view back
        ' to the top. Focus then returns to the list so the arrow keys keep moving through the
        ' diseases.
        Me.richText.Focus()
        Me.richText.SelectionStart = 0
        Me.richText.Select(0, 0)
        Me.richText.ScrollToCaret()
        Me.LstMaladies.Focus()

    End Sub
    'ouverture du site relier dans le site
    Private Sub RichText_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles richText.LinkClicked
        Try
            If p IsNot Nothing Then p.Dispose()
            ' Process.Start can return Nothing when no new process is started, so the check above
            ' guards the next Dispose. Any failure to open the link shows an error box instead.
            p = Process.Start(e.LinkText)
        Catch ex As Exception
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Chargement/Initialisation de la fonction
    Private Sub UcMaladies_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' The splitter sits at 250 when connected, when photos can be fetched, and at 500
        ' otherwise.
        If FonctionsDalmeNia.IsConnected() Then
            Me.SplitContainer1.SplitterDistance = 250
        Else
            Me.SplitContainer1.SplitterDistance = 500
        End If
    End Sub

    Private Sub RechercheImage()
        ' Only the first page of results is requested; an empty list shows the no-photo image and
        ' ends the search. Each selection runs its own thread, with its own list and counters.
        Dim urlList As List(Of String) = FonctionsDalmeNia.GetImagesFromGoogleParPage(nomSci, 1)

        ' cptImage indexes urlList, and imageOK ends the loop on the first image that loads.
        Dim cptImage As Integer = 0
        Dim imageOK As Boolean = False

        If urlList.Count = 0 Then
            SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.CenterImage)
            Exit Sub
        End If

        Do
            Try
                ' New Bitmap copies the picture so it outlives the stream and the source Image,
                ' both of which are disposed when Using ends.
                Using flux As System.IO.Stream = FonctionsDalmeNia.GetFileInStream(urlList(cptImage), System.Text.Encoding.UTF8, 5000), photo As Image = Image.FromStream(flux)
                    SetImage(Thread.CurrentThread, New Bitmap(photo), PictureBoxSizeMode.Zoom)
                End Using
                imageOK = True
            Catch ex As Exception
                ' The loop runs once past the last URL. With 3 URLs that all fail, indices 0 to 2
                ' show the loading picture. Index 3 then throws on urlList(3), cptImage equals
                ' Count, and the no-photo image is shown; cptImage becomes 4 and the loop ends.
                If cptImage = urlList.Count Then
                    SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.Zoom)
                Else
                    SetImage(Thread.CurrentThread, My.Resources.chargement, PictureBoxSizeMode.CenterImage)
                End If
                imageOK = False
            End Try

            cptImage = cptImage + 1
            Application.DoEvents()

        Loop While cptImage <= urlList.Count AndAlso Not imageOK

    End Sub

    ''' <summary>
    ''' Same signature as SetImage, so Invoke can call SetImage back with the same arguments.
    ''' </summary>
    Delegate Sub SetImageCallback(ByVal fil As Thread, ByVal [img] As Image, ByVal mode As PictureBoxSizeMode)

    Private Sub SetImage(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)
        ' InvokeRequired required compares the thread ID of the
        ' calling thread to the thread ID of the creating thread.
        ' If these threads are different, it returns true.
        If Me.PictureBox.InvokeRequired Then
            Dim d As New SetImageCallback(AddressOf SetImage)
            ' Invoke runs SetImage again on the UI thread and waits for it, so the worker only
            ' goes on once the image is shown. Only the thread of the current selection shows its
            ' image, and the image it replaces is disposed.
            Try
                Me.Invoke(d, New Object() {fil, img, mode})
            Catch ex As InvalidOperationException When Not Me.IsHandleCreated
                ' The window was closed while the image was loading.
                img.Dispose()
            End Try
        ElseIf fil Is imgThread Then
            Me.PictureBox.SizeMode = mode
            Me.PictureBox.Image = img
            If Me.img IsNot Nothing Then Me.img.Dispose()
            Me.img = img
        Else
            ' An image from an older selection's thread is never shown, so it is disposed here.
            img.Dispose()
        End If
    End Sub

End Class
