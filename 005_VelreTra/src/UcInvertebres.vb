' Loads invertebrate records from XML text, lets the user filter them by search text and type, and
' shows the chosen record as formatted text with a picture fetched in the background.
' ChargerFichierInvertebres fills the full list. AlimenterListeInvertebres rebuilds the filtered
' list and the list box whenever the search box or the type combo changes. Selecting a row maps
' its index back to one of the two lists and writes the record into the rich text box. When
' online, it also starts a worker thread that downloads the first image that loads and hands it to
' SetImage, which moves to the UI thread and only displays images from the most recently started
' thread.
Imports Obmetor.Database.Database
Imports System.IO
Imports System.Xml
Imports Obmetor.Common.ConstantesCommunes
Imports DalmeNia.FonctionsDalmeNia
Imports System.Threading

Public Class UcInvertebres
    ''' <summary>
    ''' Image last placed in the picture box by SetImage, kept so it can be disposed when the next
    ''' image replaces it.
    ''' </summary>
    Private img As Image = Nothing
    ''' <summary>
    ''' Same signature as SetImage, so a worker thread can pass SetImage and its arguments to
    ''' Invoke.
    ''' </summary>
    Public Delegate Sub SetImageCallback(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)
    ''' <summary>
    ''' Process started by the last clicked link; it is disposed before the next link is opened.
    ''' </summary>
    Public p As New Process

    ''' <summary>
    ''' Every record read by ChargerFichierInvertebres, sorted with Invertebres.NameComparer; list
    ''' box indexes point into it when no filter is active.
    ''' </summary>
    Public InvertebresXmlArrayList As New ArrayList
    ''' <summary>
    ''' Records that passed the current filter, in the order they were found; each
    ''' AlimenterListeInvertebres call rebuilds it.
    ''' </summary>
    Public InvertebresRechXmlArrayList As New ArrayList

    ''' <summary>
    ''' Most recently started image thread; SetImage compares against it to drop images from older
    ''' selections.
    ''' </summary>
    Dim imgThread As Thread
    Dim ImageStream As Stream
    ''' <summary>
    ''' Scientific name handed to the image thread: set just before Start and read at the top of
    ''' RechercheImage.
    ''' </summary>
    Dim nomSci As String = String.Empty

    ''' <summary>
    ''' A change to either filter input rebuilds the filtered list and the list box.
    ''' </summary>
    Private Sub TxtRechercheInvertebres_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRechercheInvertebres.TextChanged
        AlimenterListeInvertebres()
    End Sub

    Private Sub CbxCriteresInvertebres_SelectedlndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCriteresInvertebres.SelectedIndexChanged
        AlimenterListeInvertebres()
    End Sub

    Private Sub LstInvertebres_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstInvertebres.SelectedIndexChanged
        ' A search text or a type other than "Tous" means the list box shows the filtered list.
        If txtRechercheInvertebres.Text <> String.Empty OrElse cbxCriteresInvertebres.SelectedItem.ToString <> "Tous" Then
            If LstInvertebres.SelectedItems.Count = 1 Then
                ' The list box index is used directly as an index into the filtered list, so both
                ' must hold the records in the same order.
                Dim invert As Invertebres = CType(InvertebresRechXmlArrayList(LstInvertebres.SelectedIndices(0)), Invertebres)
                ' Offline, only the text is shown. Online, the loading picture appears at once and
                ' a new thread replaces imgThread, so SetImage later discards any image from an
                ' earlier thread.
                If IsConnected() Then
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()
                    nomSci = invert.nomSci
                    imgThread = New Thread(AddressOf RechercheImage)
                    imgThread.Start()
                End If
                FormateRichText(invert)
            End If
        Else
            If LstInvertebres.SelectedItems.Count = 1 Then
                ' With empty search text and "Tous", every record passes the filter because
                ' Contains of an empty string is true, so the full list can be indexed here.
                Dim invert As Invertebres = CType(InvertebresXmlArrayList(LstInvertebres.SelectedIndices(0)), Invertebres)
                If IsConnected() Then
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()
                    nomSci = invert.nomSci
                    imgThread = New Thread(AddressOf RechercheImage)
                    imgThread.Start()
                End If
                FormateRichText(invert)
            End If
        End If

    End Sub

    Public Sub ChargerFichierInvertebres()
        Dim XmlDOc As New Xml.XmlDocument
        ' Empty text is treated as nothing loaded, and the list is then left as it was.
        Dim s As String = ChargerRessouce(FICHIER_DATABASE, "Obmetor.Database.Invertebres.xml.gzip")
        If s <> String.Empty Then
            XmlDOc.LoadXml(s)
            ' Each element named "invertebres" becomes one record, at any depth. Child names are
            ' compared in lower case, unknown children are ignored, and absent fields keep their
            ' default.
            Dim nodes As XmlNodeList = XmlDOc.GetElementsByTagName("invertebres")
            Dim element As New Invertebres

            For Each node As XmlNode In nodes
                Dim nodes2 As XmlNodeList = node.ChildNodes
                element = New Invertebres
                For Each node2 As XmlNode In nodes2
                    Select Case node2.Name.ToLower
                        Case "nomsci"
                            element.nomSci = node2.InnerText
                        Case "nomcommun"
                            element.nomCommun = node2.InnerText
                        Case "url"
                            element.url = node2.InnerText
                        Case "type"
                            element.type = node2.InnerText
                    End Select
                Next node2
                ' The list is not cleared here, so calling this method twice adds every record
                ' again.
                InvertebresXmlArrayList.Add(element)
            Next
            InvertebresXmlArrayList.Sort(New Invertebres.NameComparer)
        End If
    End Sub

    ''' <summary>
    ''' A record matches when its scientific name, common name, type or url contains the search
    ''' text, ignoring case; for example "crab" matches a type of "Crabes". The combo box must have
    ''' a selected item when this runs.
    ''' </summary>
    Public Sub AlimenterListeInvertebres()
        Dim i As Int32 = 0
        Dim temp() As Object = Nothing
        Dim j As Integer

        InvertebresRechXmlArrayList.Clear()
        For j = 0 To InvertebresXmlArrayList.Count - 1
            Dim element As Invertebres = CType(InvertebresXmlArrayList.Item(j), Invertebres)
            Select Case cbxCriteresInvertebres.SelectedItem.ToString
                Case "Tous"
                    If (element.nomSci.ToLower.Contains(txtRechercheInvertebres.Text.ToLower) OrElse element.nomCommun.ToLower.Contains(txtRechercheInvertebres.Text.ToLower) OrElse element.type.ToLower.Contains(txtRechercheInvertebres.Text.ToLower) OrElse element.url.ToLower.Contains(txtRechercheInvertebres.Text.ToLower)) Then
                        ' temp grows by one slot per match and holds the scientific names shown in
                        ' the list box, in the same order as the filtered list.
                        ReDim Preserve temp(i)
                        temp(i) = element.nomSci
                        InvertebresRechXmlArrayList.Add(element)
                        i += 1
                    End If
                Case Else
                    If (element.nomSci.ToLower.Contains(txtRechercheInvertebres.Text.ToLower) OrElse element.nomCommun.ToLower.Contains(txtRechercheInvertebres.Text.ToLower) OrElse element.type.ToLower.Contains(txtRechercheInvertebres.Text.ToLower) OrElse element.url.ToLower.Contains(txtRechercheInvertebres.Text.ToLower)) Then
                        ' Besides the text match, the type must equal the combo text exactly, case
                        ' included.
                        If element.type = cbxCriteresInvertebres.SelectedItem.ToString Then
                            ReDim Preserve temp(i)
                            temp(i) = element.nomSci
                            InvertebresRechXmlArrayList.Add(element)
                            i += 1
                        End If

                    End If
            End Select
        Next j

        LstInvertebres.Items.Clear()
        ' When nothing matches, temp stays Nothing and the list box is only cleared.
        If Not temp Is Nothing Then
            LstInvertebres.Items.AddRange(temp)
            LstInvertebres.Sorted = True
        End If
    End Sub

    ''' <summary>
    ''' Writes three labelled fields and an address line. Each label is located with Find, which
    ''' returns its first position in the box, and is set in bold underlined blue at 14 pixels. The
    ''' caret then collapses right after the label, and the regular 12-pixel black style is set
    ''' before the value is appended.
    ''' </summary>
    Public Sub FormateRichText(ByVal element As Invertebres)
        richText.Text = String.Empty
        'Formate Champ Nom Scientifique
        Me.richText.AppendText("Nom Scientifique : ")
        richText.SelectionStart = richText.Find("Nom Scientifique : ")
        ' Len("Nom Scientifique :") is 18, so the space after the colon is left out of the styled
        ' span.
        richText.SelectionLength = Len("Nom Scientifique :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.nomSci IsNot Nothing Then
            Me.richText.AppendText(element.nomSci)
        Else
            Me.richText.AppendText(" ")
        End If
        Me.richText.AppendText(Chr(13) + Chr(10) + Chr(13) + Chr(10))

        'Formate Champ Nom Commun
        Me.richText.AppendText("Nom Commun : ")
        richText.SelectionStart = richText.Find("Nom Commun : ")
        richText.SelectionLength = Len("Nom Commun :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.nomCommun IsNot Nothing Then
            Me.richText.AppendText(element.nomCommun)
        Else
            Me.richText.AppendText(" ")
        End If
        Me.richText.AppendText(Chr(13) + Chr(10) + Chr(13) + Chr(10))

        'Formate Champ Type
        Me.richText.AppendText("Type : ")
        richText.SelectionStart = richText.Find("Type : ")
        ' "Type :" is 6 characters, again leaving the trailing space unstyled.
        richText.SelectionLength = Len("Type :")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        If element.type IsNot Nothing Then
            Me.richText.AppendText(element.type)
        Else
            Me.richText.AppendText(" ")
        End If
        Me.richText.AppendText(Chr(13) + Chr(10) + Chr(13) + Chr(10))
        Me.richText.AppendText(Chr(13) + Chr(10) + Chr(13) + Chr(10))

        ' When the box shows the url as a link, clicking it reaches RichText_LinkClicked.
        If element.url IsNot Nothing Then
            Me.richText.AppendText("Adresse de la fiche : " + element.url)
        Else
            Me.richText.AppendText("Adresse de la fiche : ???")
        End If
        ' Set the focus back to the richText.
        Me.richText.Focus()

        ' Deselect the text and set the insertion point to the
        ' beginning of the RichTextBox.
        Me.richText.SelectionStart = 0
        Me.richText.Select(0, 0)

        ' Scroll the caret into view.
        Me.richText.ScrollToCaret()
        ' Focus goes back to the list box after the text box took it for scrolling.
        LstInvertebres.Focus()
    End Sub

    ''' <summary>
    ''' Tries the candidate addresses in order until one decodes as an image. With 3 addresses it
    ''' tries indexes 0, 1 and 2. If all of them fail, cptImage reaches 3, Item(3) throws, the catch
    ''' sees cptImage = Count and shows the no-photo picture, and the loop ends at 4.
    ''' </summary>
    Private Sub RechercheImage()
        ' Each selection runs its own thread, with its own list and counters.
        Dim urlList As List(Of String) = GetImagesFromGoogleParPage(nomSci, 1)
        Dim cptImage As Integer = 0
        Dim imageOK As Boolean = False
        ' With no address at all, the no-photo picture is shown right away.
        If urlList.Count = 0 Then
            SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.CenterImage)
            Exit Sub
        End If
        Do
            'Essaye de télécharger l'image dans la liste des images, jusqu'à ce que
            'le cpt soit == au nombre d'images
            Try
                ' The photo is copied into a new Bitmap because both the stream and the decoded
                ' image are disposed when the Using block ends.
                Using flux As Stream = GetFileInStream(urlList.Item(cptImage), System.Text.Encoding.UTF8, 5000), photo As Image = Image.FromStream(flux)
                    SetImage(Thread.CurrentThread, New Bitmap(photo), PictureBoxSizeMode.Zoom)
                End Using
                imageOK = True
            Catch ex As Exception
                If cptImage = urlList.Count Then
                    SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.Zoom)
                Else
                    ' A failure that is not the last attempt shows the loading picture again while
                    ' the next address is tried.
                    SetImage(Thread.CurrentThread, My.Resources.chargement, PictureBoxSizeMode.CenterImage)
                End If
                imageOK = False
            End Try
            cptImage += 1
            Application.DoEvents()
        Loop While cptImage <= urlList.Count AndAlso imageOK = False

    End Sub

    ''' <summary>
    ''' An image passed in is either shown, when it comes from the current imgThread, or disposed at
    ''' once.
    ''' </summary>
    Private Sub SetImage(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)
        If Me.PictureBox.InvokeRequired Then
            Dim MyD As New SetImageCallback(AddressOf SetImage)
            ' Invoke runs SetImage again on the UI thread and waits for it to finish. Only the
            ' thread of the current selection shows its image, and the image it replaces is
            ' disposed.
            Try
                Me.Invoke(MyD, New Object() {fil, img, mode})
            Catch ex As InvalidOperationException When Not Me.IsHandleCreated
                ' The window was closed while the image was loading.
                img.Dispose()
            End Try
        ElseIf fil Is imgThread Then
            Me.PictureBox.SizeMode = mode
            Me.PictureBox.Image = img
            ' The previous image is disposed only after the new one has been assigned, so the box
            ' is not showing it when it is disposed.
            If Me.img IsNot Nothing Then Me.img.Dispose()
            Me.img = img
        Else
            img.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Checked once when the control loads; the split stays as set if the connection changes later.
    ''' </summary>
    Private Sub UcInvertebres_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If IsConnected() Then
            SplitContainer3.SplitterDistance = 150
        Else
            SplitContainer3.SplitterDistance = 500
        End If
    End Sub

    Private Sub RichText_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles richText.LinkClicked
        Try
            ' The Process object from the previous click is released first. Process.Start may
            ' return Nothing, in which case the next click skips Dispose.
            If p IsNot Nothing Then p.Dispose()
            p = System.Diagnostics.Process.Start(e.LinkText)
        Catch exc As Exception
            ' Any failure to start the link, such as no program being associated with it, ends in
            ' this message instead of an unhandled exception.
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
