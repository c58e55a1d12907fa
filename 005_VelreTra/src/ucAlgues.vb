' Shows a searchable catalogue of algae with a detail view and a photo. ChargerFichierAlgues reads
' the records from an XML resource into a list sorted by name. AlimenterListeAlgues copies the
' records that match the search box and criterion into a second list and puts their names into
' LstAlgues. Selecting a name shows the record's fields in richText and, when a connection is
' reported, starts a worker thread that fetches a photo and hands it back through SetImage. The
' selection handler reads records by index, so LstAlgues must stay in the same order as the list
' it reads from.
Option Explicit On

Imports System.Threading
Imports System.Xml
Imports System.IO
Imports Obmetor.Common
Imports Obmetor.Database
Imports DalmeNia
Imports DalmeNia.FonctionsDalmeNia
Imports System.Diagnostics
Imports System.Text

Public Class ucAlgues


    ''' <summary>
    ''' Holds every loaded record, kept in Algue.NameComparer order after loading; it is the list
    ''' read by index when the search box is empty.
    ''' </summary>
    Public AlguesXmlArrayList As New ArrayList
    ''' <summary>
    ''' Holds the records that pass the current filter, in the same order as the names in LstAlgues,
    ''' so a list index points straight at its record.
    ''' </summary>
    Public AlguesRechXmlArrayList As New ArrayList

    ''' <summary>
    ''' Has the same signature as SetImage, so a worker thread can pass SetImage to Invoke and have
    ''' it run again on the UI thread.
    ''' </summary>
    Public Delegate Sub SetImageCallback(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)
    ''' <summary>
    ''' Holds the most recently started image thread; SetImage shows an image only when the thread
    ''' that sent it is this one.
    ''' </summary>
    Private imgThread As Thread
    ''' <summary>
    ''' Written on the UI thread just before a worker starts and read by that worker at the start of
    ''' RechercheImage.
    ''' </summary>
    Private nomSci As String = String.Empty
    Private ImageStream As Stream
    ''' <summary>
    ''' Holds the image the picture box shows through SetImage, so it can be disposed when the next
    ''' one replaces it.
    ''' </summary>
    Private img As Image = Nothing
    Public p As New Process

#Region "GestionRecherche"

    ''' <summary>
    ''' Every keystroke rebuilds the filtered list and LstAlgues from scratch.
    ''' </summary>
    Private Sub TxtRechercheAlgues_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtRechercheAlgue.TextChanged
        AlimenterListeAlgues()
    End Sub
    ''' <summary>
    ''' Changing the criterion filters the records again with the current search text.
    ''' </summary>
    Private Sub CbxCriteresAlgues_SelectedlndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxCriteresAlgue.SelectedIndexChanged
        AlimenterListeAlgues()
    End Sub

    ''' <summary>
    ''' A non-empty search box means LstAlgues was filled from the filtered list, so that list is
    ''' read; otherwise the full list is read. An empty search text matches every record, so the two
    ''' lists then hold the same records in the same order. A multiple selection or an empty one
    ''' changes nothing.
    ''' </summary>
    Private Sub LstAlgues_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LstAlgues.SelectedIndexChanged

        Dim element As Algue
        If txtRechercheAlgue.Text <> String.Empty Then
            If LstAlgues.SelectedItems.Count = 1 Then
                element = CType(AlguesRechXmlArrayList(LstAlgues.SelectedIndices(0)), Algue)


                ' Without a connection the picture box keeps its current image and no thread is
                ' started.
                If DalmeNia.FonctionsDalmeNia.IsConnected Then
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    ' The loading image appears at once and Refresh paints it before the worker
                    ' starts.
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()
                    nomSci = element.Nom
                    ' Dropping the reference does not stop a thread already running, but that
                    ' thread no longer changes the picture.
                    imgThread = New Thread(AddressOf RechercheImage)
                    imgThread.Start()
                End If

                ' The text fields are written right away, while the photo may still be loading.
                FormateRichText(element)

            End If


        Else
            If LstAlgues.SelectedItems.Count = 1 Then
                element = CType(AlguesXmlArrayList(LstAlgues.SelectedIndices(0)), Algue)
              
              
                If DalmeNia.FonctionsDalmeNia.IsConnected Then
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()
                    nomSci = element.Nom
                    imgThread = New Thread(AddressOf RechercheImage)
                    imgThread.Start()
                End If

                FormateRichText(element)

            End If
        End If
    End Sub
#End Region

#Region "Chargement du fichier XML"
    Public Sub ChargerFichierAlgues()

        Dim xmlDoc As New XmlDocument
        Dim nouvelleAlgue As Algue
        Dim xmlElementList As XmlNodeList
        Dim text As String
        ' An empty result skips loading and leaves the list as it was; the list is never cleared
        ' here, so each successful call appends the records again.
        text = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Algues.xml.gzip")

        If text <> String.Empty Then
            xmlDoc.LoadXml(text)
            ' Each element with this tag anywhere in the document becomes one record.
            xmlElementList = xmlDoc.GetElementsByTagName("algues")
            nouvelleAlgue = New Algue

            Dim element As XmlNode
            Dim xmlElementListChild As XmlNodeList
            For Each element In xmlElementList

                xmlElementListChild = element.ChildNodes

                ' A new record per element keeps records from sharing fields; a child with an
                ' unknown name is ignored, and a missing child leaves its field unset.
                nouvelleAlgue = New Algue
                Dim elemChild As XmlNode
                For Each elemChild In xmlElementListChild
                    ' Tag names are compared in lower case, so the XML may use any casing.
                    Select Case elemChild.Name.ToLower()
                        Case "nomscientifique"
                            nouvelleAlgue.Nom = elemChild.InnerText
                        Case "description"
                            nouvelleAlgue.Description = elemChild.InnerText
                        Case "cause"
                            nouvelleAlgue.Cause = elemChild.InnerText
                        Case "traitement"
                            nouvelleAlgue.Traitement = elemChild.InnerText
                        Case "auteuraquabase"
                            nouvelleAlgue.auteurAquabase = elemChild.InnerText
                        Case "urlaquabase"
                            ' The stored text is appended as the id value of a fixed page address,
                            ' so the record keeps a full link and not the bare id.
                            nouvelleAlgue.urlAquabase = "http://www.aquabase.org/algae/view.php3?id=" & elemChild.InnerText
                    End Select
                Next

                AlguesXmlArrayList.Add(nouvelleAlgue)

            Next

            'trier les éléments
            AlguesXmlArrayList.Sort(New Algue.NameComparer)
        End If
    End Sub
#End Region

#Region "Remplissage de la liste"
    ''' <summary>
    ''' Needs a selected criterion. Each record is tested against the search text in lower case; for
    ''' example "ROUGE" with criterion "Nom" matches a name containing "rouge". With "Tous" a match
    ''' in any of the four fields is enough.
    ''' </summary>
    Public Sub AlimenterListeAlgues()

        Dim cpt2 As Integer = 0
        Dim tabAlgueTrouve() As Object = Nothing


        Me.AlguesRechXmlArrayList.Clear()

        For cpt As Integer = 0 To Me.AlguesXmlArrayList.Count - 1

            Dim element As Algue = CType(Me.AlguesXmlArrayList(cpt), Algue)

            Select Case cbxCriteresAlgue.SelectedItem.ToString
                Case "Tous"
                    If element.Nom.ToLower.Contains(txtRechercheAlgue.Text.ToLower) = False _
                        AndAlso element.Description.ToLower.Contains(txtRechercheAlgue.Text.ToLower) = False _
                        AndAlso element.Cause.ToLower.Contains(txtRechercheAlgue.Text.ToLower) = False _
                        AndAlso element.Traitement.ToLower.Contains(txtRechercheAlgue.Text.ToLower) = False Then
                        Continue For
                    Else
                        ' The array grows by one per match, so after three matches it has three
                        ' names; with no match it stays Nothing.
                        ReDim Preserve tabAlgueTrouve(cpt2)
                        tabAlgueTrouve(cpt2) = element.Nom
                        AlguesRechXmlArrayList.Add(element)
                        cpt2 += 1
                    End If
                Case "Nom"
                    If element.Nom.ToLower.Contains(txtRechercheAlgue.Text.ToLower) = False Then
                        Continue For
                    Else
                        ReDim Preserve tabAlgueTrouve(cpt2)
                        tabAlgueTrouve(cpt2) = element.Nom
                        AlguesRechXmlArrayList.Add(element)
                        cpt2 += 1
                    End If
                Case "Cause"
                    If element.Cause.ToLower.Contains(txtRechercheAlgue.Text.ToLower) = False Then
                        Continue For
                    Else
                        ReDim Preserve tabAlgueTrouve(cpt2)
                        tabAlgueTrouve(cpt2) = element.Nom
                        AlguesRechXmlArrayList.Add(element)
                        cpt2 += 1
                    End If
                Case "Description"
                    If element.Description.ToLower.Contains(txtRechercheAlgue.Text.ToLower) = False Then
                        Continue For
                    Else
                        ReDim Preserve tabAlgueTrouve(cpt2)
                        tabAlgueTrouve(cpt2) = element.Nom
                        AlguesRechXmlArrayList.Add(element)
                        cpt2 += 1
                    End If
                Case "Traitement"
                    If element.Traitement.ToLower.Contains(txtRechercheAlgue.Text.ToLower) = True Then
                        ReDim Preserve tabAlgueTrouve(cpt2)
                        tabAlgueTrouve(cpt2) = element.Nom
                        AlguesRechXmlArrayList.Add(element)
                        cpt2 += 1
                    End If
            End Select

        Next

        'vider la listebox des algues
        LstAlgues.Items.Clear()


        ' With no match the list box stays empty after the Clear above, because AddRange is
        ' skipped.
        If Not tabAlgueTrouve Is Nothing Then
            LstAlgues.Items.AddRange(tabAlgueTrouve)
        End If


        tabAlgueTrouve = Nothing

    End Sub
#End Region

#Region "Mise en forme"
    ''' <summary>
    ''' Each label is appended, found again with Find, and styled as a blue, bold, underlined
    ''' 14-pixel heading.
    ''' </summary>
    Public Sub FormateRichText(ByVal element As Algue)

        'sélection le nom 
        Me.richText.Text = String.Empty
        Me.richText.AppendText("Nom : ")
        Me.richText.SelectionStart = Me.richText.Find("Nom : ")
        ' The length covers the label and its colon, not the trailing space.
        Me.richText.SelectionLength = Len("Nom :")
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Blue
        ' Moving the caret past the heading with an empty selection and setting a regular black
        ' 12-pixel style gives the text that follows its own style, not the heading's.
        Me.richText.SelectionStart += Me.richText.SelectionLength
        Me.richText.SelectionLength = 0
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Black
        ' A field that is Nothing is written as a single space, so each heading keeps a line after
        ' it.
        If Not element.Nom Is Nothing Then
            Me.richText.AppendText(element.Nom)
        Else
            Me.richText.AppendText(" ")
        End If

        Me.richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)

        'Description
        Me.richText.AppendText("Description : ")
        Me.richText.SelectionStart = Me.richText.Find("Description : ")
        Me.richText.SelectionLength = Len("Description :")
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Blue
        Me.richText.SelectionStart = 0

        Me.richText.AppendText(ControlChars.CrLf)
        If Not element.Description Is Nothing Then
            Me.richText.AppendText(element.Description)
        Else
            Me.richText.AppendText(" ")
        End If

        Me.richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)

        Me.richText.AppendText("Cause : ")
        Me.richText.SelectionStart = Me.richText.Find("Cause : ")
        Me.richText.SelectionLength = Len("Cause :")
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Blue
        Me.richText.SelectionStart += Me.richText.SelectionLength
        Me.richText.SelectionLength = 0
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Black
        Me.richText.AppendText(ControlChars.CrLf)
        If Not element.Cause Is Nothing Then
            Me.richText.AppendText(element.Cause)
        Else
            Me.richText.AppendText(" ")
        End If

        Me.richText.AppendText(ControlChars.CrLf & ControlChars.CrLf)


        Me.richText.AppendText("Traitement : ")
        Me.richText.SelectionStart = Me.richText.Find("Traitement : ")
        Me.richText.SelectionLength = Len("Traitement :")
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Blue
        Me.richText.SelectionStart += Me.richText.SelectionLength
        Me.richText.SelectionLength = 0
        Me.richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        Me.richText.SelectionColor = Color.Black
        Me.richText.AppendText(ControlChars.CrLf)
        If Not element.Traitement Is Nothing Then
            Me.richText.AppendText(element.Traitement)
        Else
            Me.richText.AppendText(" ")
        End If

        Me.richText.Focus()
        ' Putting the caret at 0 before ScrollToCaret brings the top of the text into view after
        ' the long appends.
        Me.richText.SelectionStart = 0
        Me.richText.Select(0, 0)

        Me.richText.ScrollToCaret()

        ' Focus goes back to the list so the arrow keys keep moving through the algae.
        Me.LstAlgues.Focus()

    End Sub
#End Region

#Region "Lien Cliqué"
    ''' <summary>
    ''' An error while opening the clicked link is shown to the user and not raised.
    ''' </summary>
    Private Sub RichText_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles richText.LinkClicked
        Try
            ' The process object kept from the previous click is disposed before the new one is
            ' stored; Process.Start can return Nothing when it starts no new process.
            If p IsNot Nothing Then p.Dispose()
            p = System.Diagnostics.Process.Start(e.LinkText)
        Catch ex As Exception
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Affichage"
    Private Sub UcAlgues_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' The splitter position is chosen once, when the control loads; a later change of
        ' connection does not move it.
        If (IsConnected()) Then
            SplitContainer1.SplitterDistance = 250
        Else
            SplitContainer1.SplitterDistance = 500
        End If

    End Sub
#End Region

#Region "RechercheImage"
    ''' <summary>
    ''' Runs on the background thread. It takes the first page of image URLs for nomSci and tries
    ''' them in order until one loads. An empty URL list shows the no-photo image. Each selection
    ''' runs its own thread, with its own list and counters.
    ''' </summary>
    Private Sub RechercheImage()

        ' The name is read at once, so a later selection that overwrites the shared field does not
        ' change this thread's search.
        Dim urlList As Generic.List(Of String) = GetImagesFromGoogleParPage(nomSci, 1)

        Dim cptImage As Integer = 0
        Dim imageOK As Boolean = False

        ' With no URL the no-photo image is shown and the thread ends without trying any download.
        If (urlList.Count = 0) Then
            SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.CenterImage)
            Return
        End If

        Do
            Try
                ' Image.FromStream needs its stream open for the image's whole life, so a Bitmap
                ' copy is handed over and both the stream and the first image are disposed here.
                Using flux As Stream = GetFileInStream(urlList(cptImage), Encoding.UTF8, 5000), photo As Image = Image.FromStream(flux)
                    SetImage(Thread.CurrentThread, New Bitmap(photo), PictureBoxSizeMode.Zoom)
                End Using
                imageOK = True
            Catch ex As Exception
                ' Reading urlList(Count) throws, so the pass after the last URL always ends here.
                ' For example, with two URLs that both fail, passes 0 and 1 show the loading
                ' image, pass 2 shows the no-photo image, and the counter then reaches 3, which
                ' ends the loop.
                If cptImage = urlList.Count Then
                    SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.Zoom)
                Else
                    SetImage(Thread.CurrentThread, My.Resources.chargement, PictureBoxSizeMode.CenterImage)
                End If

                imageOK = False
            End Try

            ' The counter moves on after a success too, but the loop then stops because imageOK is
            ' True.
            cptImage += 1

            Application.DoEvents()
        Loop Until cptImage > urlList.Count OrElse imageOK = True

    End Sub

    ''' <summary>
    ''' Called from the background thread; Invoke runs the assignment on the UI thread and waits for
    ''' it. Only the thread of the current selection shows its image, and the image it replaces is
    ''' disposed.
    ''' </summary>
    Private Sub SetImage(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)

        ' A worker thread lands here; the call is routed to the UI thread, which then checks
        ' ownership.
        If Me.PictureBox.InvokeRequired Then
            Dim d As New SetImageCallback(AddressOf SetImage)
            Try
                ' Invoke blocks the worker until the UI thread has run SetImage, so the worker
                ' never tries the next URL while its last image is still being handed over.
                Me.Invoke(d, New Object() {fil, img, mode})
            Catch ex As InvalidOperationException When Not Me.IsHandleCreated
                ' The window was closed while the image was loading.
                img.Dispose()
            End Try
        ElseIf fil Is imgThread Then
            ' imgThread is only written on the UI thread, so this comparison never races with a
            ' new selection.
            Me.PictureBox.SizeMode = mode
            Me.PictureBox.Image = img
            ' My.Resources returns a new image each time it is read, so disposing the replaced
            ' image does not affect later reads of the same resource.
            If Me.img IsNot Nothing Then Me.img.Dispose()
            Me.img = img
        Else
            ' An image from an older selection's thread is disposed and never shown.
            img.Dispose()
        End If

    End Sub
#End Region
End Class
