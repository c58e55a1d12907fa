' Loads coral entries from a compressed XML resource into a sorted master list. It then filters
' them by the search text and the chosen criterion into a second list whose order matches the list
' box rows. The selected entry's details appear in a rich text box. When connected, each selection
' starts a worker thread that fetches image URLs for the scientific name and tries them in turn,
' passing each result to the UI thread through SetImage. Only the most recently started thread may
' change the picture box; images from older threads are disposed.
Imports System.Collections.Generic
Imports System.Collections
Imports System.Threading
Imports System.IO
Imports System.Xml
Imports DalmeNia.FonctionsDalmeNia
Imports Obmetor.Database
Imports Obmetor.Common
Imports System.Text

Public Class ucCoraux
    ''' <summary>
    ''' Master list of every loaded entry, sorted by scientific name after loading.
    ''' </summary>
    Public CorauxXmlArrayList As New ArrayList
    ''' <summary>
    ''' Filtered entries in the same order as the rows of LstCoraux, so row i maps to index i here.
    ''' </summary>
    Public CorauxRechXmlArrayList As New ArrayList
    ''' <summary>
    ''' The last worker started; SetImage compares the calling thread against it to drop stale
    ''' results.
    ''' </summary>
    Dim imgThread As Thread
    Dim ImageStream As Stream
    ''' <summary>
    ''' Name the worker searches for; it is set just before the thread starts.
    ''' </summary>
    Dim nomSci As String = String.Empty
    ''' <summary>
    ''' Image currently shown, kept so it can be disposed when replaced.
    ''' </summary>
    Dim img As Image = Nothing
    Public p As New Process

    Private Sub TxtRechercheCoraux_TextChanged(sender As Object, e As EventArgs) Handles txtRechercheCoraux.TextChanged
        AlimenterListeCoraux()
    End Sub

    Private Sub CbxCriteresCoraux_SelectedlndexChanged(sender As Object, e As EventArgs) Handles cbxCriteresCoraux.SelectedIndexChanged
        AlimenterListeCoraux()
    End Sub

    Private Sub LstCoraux_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstCoraux.SelectedIndexChanged

        ' With empty search text, the filter keeps every entry in master order, so indexing the
        ' master list gives the same entry as the filtered list.
        If Me.txtRechercheCoraux.Text <> String.Empty Then
            If LstCoraux.SelectedItems.Count = 1 Then
                Dim element As Coraux = CorauxRechXmlArrayList(LstCoraux.SelectedIndices(0))
                If IsConnected() = True Then
                    ' The loading image is shown at once, and Refresh paints it before the worker
                    ' starts.
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.Resources.chargement
                    PictureBox.Refresh()
                    Me.nomSci = element.nomSci
                    imgThread = New Thread(AddressOf RechercheImage)
                    imgThread.Start()
                End If
                FormateRichText(element)
            End If
        Else
            If LstCoraux.SelectedItems.Count = 1 Then
                Dim element As Coraux = CorauxXmlArrayList(LstCoraux.SelectedIndices(0))
                If IsConnected() = True Then
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.Resources.chargement
                    PictureBox.Refresh()
                    Me.nomSci = element.nomSci
                    imgThread = New Thread(AddressOf RechercheImage)
                    imgThread.Start()
                End If
                FormateRichText(element)
            End If
        End If

    End Sub

    Public Sub ChargerFichierCoraux()
        Dim xmlDoc As New XmlDocument
        ' An empty result leaves the master list unchanged.
        Dim xmlLoad As String = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Coraux.xml.gzip")
        If xmlLoad <> String.Empty Then
            xmlDoc.LoadXml(xmlLoad)
            Dim Listes As XmlNodeList = xmlDoc.GetElementsByTagName("coraux")
            Dim element As New Coraux
            For Each Liste As XmlNode In Listes
                Dim champs As XmlNodeList = Liste.ChildNodes
                ' A new instance for each node keeps the list entries distinct; fields missing
                ' from a node stay Nothing.
                element = New Coraux
                For Each champ As XmlNode In champs
                    ' Child names are matched case-insensitively, and unknown children are
                    ' ignored.
                    Select Case champ.Name.ToLower
                        Case "nomsci"
                            element.nomSci = champ.InnerText
                        Case "url"
                            element.url = champ.InnerText
                    End Select
                Next
                ' Entries are appended without clearing, so loading twice duplicates them.
                CorauxXmlArrayList.Add(element)
            Next
            CorauxXmlArrayList.Sort(New Coraux.NameComparer)
        End If
    End Sub

    Public Sub AlimenterListeCoraux()
        Dim cpt As Integer = 0
        Dim tabList As Object() = Nothing
        ' The filtered list is rebuilt from scratch on every text or criterion change, keeping it
        ' aligned with the rows added below.
        CorauxRechXmlArrayList.Clear()
        For cpt1 As Integer = 0 To CorauxXmlArrayList.Count - 1
            Dim element As Coraux
            element = CorauxXmlArrayList(cpt1)
            Select Case cbxCriteresCoraux.SelectedItem.ToString
                Case "Tous"
                    ' Matching is a case-insensitive substring test; empty search text matches
                    ' every entry because Contains of an empty string is true.
                    If element.nomSci.ToLower.Contains(txtRechercheCoraux.Text.ToLower) OrElse element.url.ToLower.Contains(txtRechercheCoraux.Text.ToLower) Then
                        ' tabList grows by one slot per match, so it stays Nothing when nothing
                        ' matches and the list box is left empty.
                        ReDim Preserve tabList(cpt)
                        tabList(cpt) = element.nomSci
                        CorauxRechXmlArrayList.Add(element)
                        cpt += 1
                    End If
                Case "Nom Scientifique"
                    If element.nomSci.ToLower.Contains(txtRechercheCoraux.Text.ToLower) Then
                        ReDim Preserve tabList(cpt)
                        tabList(cpt) = element.nomSci
                        CorauxRechXmlArrayList.Add(element)
                        cpt += 1
                    End If
                Case "Url"
                    If element.url.ToLower.Contains(txtRechercheCoraux.Text.ToLower) Then
                        ReDim Preserve tabList(cpt)
                        tabList(cpt) = element.nomSci
                        CorauxRechXmlArrayList.Add(element)
                        cpt += 1
                    End If
            End Select
        Next
        LstCoraux.Items.Clear()
        If tabList IsNot Nothing Then
            LstCoraux.Items.AddRange(tabList)
        End If
    End Sub

    Public Sub FormateRichText(ByVal element As Coraux)
        richText.Text = String.Empty
        richText.AppendText("Nom Scientifique : ")
        ' Selects the label just appended so it can be styled bold, underlined and blue; the
        ' selected length omits the trailing space.
        richText.SelectionStart = richText.Find("Nom Scientifique : ")
        richText.SelectionLength = Len("Nom Scientifique :")
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        ' Moving the caret past the label with zero length makes the regular black font apply to
        ' the text appended next.
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.nomSci IsNot Nothing Then
            richText.AppendText(element.nomSci)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)

        richText.AppendText(vbCrLf & vbCrLf)

        If element.url IsNot Nothing Then
            richText.AppendText("Adresse de la fiche : " & element.url)
        Else
            richText.AppendText("Adresse de la fiche : ???")
        End If

        richText.Focus()
        ' Returns the caret and scroll to the top, then gives focus back to the list so keyboard
        ' navigation continues.
        richText.SelectionStart = 0
        richText.Select(0, 0)
        richText.ScrollToCaret()
        LstCoraux.Focus()

    End Sub

    Private Sub RechercheImage()
        ' This runs on a worker thread, one per selection, with its own list and counters. Only
        ' SetImage touches the picture box through Invoke.
        Dim urlList As List(Of String) = GetImagesFromGoogleParPage(nomSci, 1)
        Dim cptImage As Integer = 0
        Dim imageOK As Boolean = False
        If urlList.Count = 0 Then
            SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.CenterImage)
            Exit Sub
        End If
        ' With three URLs that all fail, passes 0 to 2 show the loading image. On pass 3, indexing
        ' at Count throws, the catch shows the no-photo image, and cptImage becomes 4, which is
        ' greater than 3 and ends the loop.
        Do
            Try
                ' The Bitmap copy outlives the Using block, which disposes both the stream and the
                ' decoded image.
                Using flux As Stream = GetFileInStream(urlList(cptImage), Encoding.UTF8, 5000), photo As Image = Image.FromStream(flux)
                    SetImage(Thread.CurrentThread, New Bitmap(photo), PictureBoxSizeMode.Zoom)
                End Using
                imageOK = True
            Catch ex As Exception
                If cptImage = urlList.Count Then
                    SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.Zoom)
                Else
                    SetImage(Thread.CurrentThread, My.Resources.chargement, PictureBoxSizeMode.CenterImage)
                End If
                imageOK = False
            End Try
            cptImage += 1
            Application.DoEvents()
        Loop Until (cptImage > urlList.Count) OrElse imageOK = True
    End Sub

    Public Delegate Sub SetImageCallback(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)

    Private Sub SetImage(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)

        ' Invoke runs the call on the UI thread and blocks the worker until the image is set.
        ' Only the thread of the current selection shows its image, and the image it replaces is
        ' disposed.
        If Me.PictureBox.InvokeRequired Then
            ' The delegate re-enters SetImage on the UI thread, where InvokeRequired is false and
            ' the thread check below applies.
            Dim d As New SetImageCallback(AddressOf SetImage)
            Try
                Me.Invoke(d, New Object() {fil, img, mode})
            Catch ex As InvalidOperationException When Not Me.IsHandleCreated
                ' The window was closed while the image was loading.
                img.Dispose()
            End Try
        ElseIf fil Is imgThread Then
            Me.PictureBox.SizeMode = mode
            Me.PictureBox.Image = img
            ' The old image is disposed only after the picture box holds the new one.
            If Me.img IsNot Nothing Then Me.img.Dispose()
            Me.img = img
        Else
            ' Results from a superseded selection's thread are discarded here.
            img.Dispose()
        End If

    End Sub


    Private Sub UcCoraux_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The splitter is set to 150 when connected and 500 otherwise; images are fetched only
        ' when connected.
        If IsConnected() Then
            SplitContainer3.SplitterDistance = 150
        Else
            SplitContainer3.SplitterDistance = 500
        End If
    End Sub

    Private Sub RichText_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles richText.LinkClicked
        Try
            ' The previous Process object is released before being replaced; Process.Start can
            ' return Nothing when no new process is started, hence the check.
            If p IsNot Nothing Then p.Dispose()
            p = Process.Start(e.LinkText)
        Catch ex As Exception
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
