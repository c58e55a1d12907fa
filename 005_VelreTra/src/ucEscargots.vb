' Loads snail records from a compressed XML resource into a sorted list and filters them by a
' search text and a criterion into a second list whose order matches the list box. When an item is
' selected, the matching record is shown as formatted headings and values in a rich text box. If a
' connection is available, a worker thread fetches a picture for that record at the same time.
' SetImage marshals each result back to the UI thread and shows only the result from the latest
' selection. ChargerFichierEscargots must fill the main list before AlimenterListeEscargots can
' find anything.
Imports Obmetor.Database
Imports System.Threading
Imports Obmetor.Common
Imports DalmeNia
Imports System.IO
Imports System.Xml
Imports System.Text
Imports VelreTra.Escargot

Public Class ucEscargots

    ''' <summary>
    ''' Every loaded record, in NameComparer order; filled by ChargerFichierEscargots and never
    ''' filtered.
    ''' </summary>
    Public EscargotsXmlArrayList As New ArrayList
    ''' <summary>
    ''' Records that matched the last search, in the same order as the rows of LstEscargots, so a
    ''' list index is also an index here.
    ''' </summary>
    Public EscargotsRechXmlArrayList As New ArrayList

    ''' <summary>
    ''' The most recently started image thread; SetImage compares against it to discard results from
    ''' earlier selections.
    ''' </summary>
    Private imgThread As Thread
    ''' <summary>
    ''' Scientific name read by RechercheImage; written on the UI thread just before each thread
    ''' starts.
    ''' </summary>
    Private nomSci As String = String.Empty
    Private ImageStream As Stream
    ''' <summary>
    ''' Image currently shown by the picture box, kept so it can be disposed when the next one
    ''' replaces it.
    ''' </summary>
    Private img As Image = Nothing

    ''' <summary>
    ''' Same signature as SetImage, so SetImage can invoke itself on the UI thread.
    ''' </summary>
    Public Delegate Sub SetImageCallback(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)

    ''' <summary>
    ''' Process from the last link click, disposed before the next one is started.
    ''' </summary>
    Public p As New Process


    Private Sub TxtRechercheEscargots_TextChanged(sender As Object, e As EventArgs) Handles txtRechercheEscargot.TextChanged
        AlimenterListeEscargots()
    End Sub

    Private Sub CbxCriteresEscargots_SelectedlndexChanged(sender As Object, e As EventArgs) Handles cbxCriteresEscargot.SelectedIndexChanged
        AlimenterListeEscargots()
    End Sub

    Private Sub LstEscargots_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstEscargots.SelectedIndexChanged
        ' With a search text, row i is record i of the filtered list; with empty text, every
        ' record matches, so the full list lines up with the rows as well.
        Dim element As Escargot
        If txtRechercheEscargot.Text <> String.Empty Then
            If LstEscargots.SelectedItems.Count = 1 Then
                element = DirectCast(EscargotsRechXmlArrayList(LstEscargots.SelectedIndices(0)), Escargot)
                If FonctionsDalmeNia.IsConnected Then

                    'on lance thread recherche image
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    ' The loading picture is painted right away by Refresh, before the worker
                    ' thread starts its download.
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()
                    nomSci = element.NomScientifique
                    ' A new thread per selection; overwriting imgThread makes the results of any
                    ' earlier, still running thread be dropped by SetImage.
                    imgThread = New Thread(New ThreadStart(AddressOf RechercheImage))
                    imgThread.Start()
                End If
                ' Runs on the UI thread while the picture is still downloading.
                FormateRichText(element)
            End If
        Else
            If LstEscargots.SelectedItems.Count = 1 Then
                element = DirectCast(EscargotsXmlArrayList(LstEscargots.SelectedIndices(0)), Escargot)
                If FonctionsDalmeNia.IsConnected Then

                    'on lance thread recherche image
                    PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                    PictureBox.Image = My.Resources.chargement
                    PictureBox.Refresh()
                    nomSci = element.NomScientifique
                    imgThread = New Thread(New ThreadStart(AddressOf RechercheImage))
                    imgThread.Start()
                End If
                FormateRichText(element)
            End If
        End If
    End Sub

    Public Sub ChargerFichierEscargots()
        Dim doc As XmlDocument = New XmlDocument()
        ' The archive and entry names are passed to ChargerRessouce; an empty result skips loading
        ' and leaves the list as it was.
        Dim DocSring As String = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Escargots.xml.gzip")
        Dim element As Escargot
        If DocSring <> String.Empty Then
            doc.LoadXml(DocSring)
            Dim list As XmlNodeList = doc.GetElementsByTagName("escargots")
            element = New Escargot()
            ' Each "escargots" element becomes one record, with its child elements mapped by
            ' lowercased name; unknown children are ignored.
            For Each noeud As XmlNode In list
                Dim listnoeud As XmlNodeList = noeud.ChildNodes
                element = New Escargot()
                For Each nodefils As XmlNode In listnoeud
                    Select Case nodefils.Name.ToLower
                        Case "nomscientifique" : element.NomScientifique = nodefils.InnerText
                        Case "taille" : element.Taille = nodefils.InnerText
                        Case "tempmin" : element.TempMin = nodefils.InnerText
                        Case "tempmax" : element.TempMax = nodefils.InnerText
                        Case "origine" : element.Origine = nodefils.InnerText
                        Case "respiration" : element.Respiration = nodefils.InnerText
                        Case "reproduction" : element.Reproduction = nodefils.InnerText
                        Case "utilite" : element.Utilite = nodefils.InnerText
                        Case "particularite" : element.Particularite = nodefils.InnerText
                        Case "auteuraquabase" : element.auteurAquabase = nodefils.InnerText
                        ' Only an identifier is stored in the data; it is appended to a fixed
                        ' viewing address to build the link.
                        Case "urlaquabase" : element.urlAquabase = "http://www.aquabase.org/shell/view.php3?id=" & nodefils.InnerText

                    End Select

                Next
                ' Records are added without clearing the list first, so calling this method a
                ' second time adds each record again.
                EscargotsXmlArrayList.Add(element)

            Next

            ' Sorted once here, so every filtered result keeps this order.
            EscargotsXmlArrayList.Sort(New NameComparer())
        End If
    End Sub

    Public Sub AlimenterListeEscargots()
        Dim cpt As Integer = 0
        Dim resultatRech() As Object
        resultatRech = Nothing
        Dim element As Escargot
        ' Rebuilds the filtered list and the list box rows in the same pass, one entry for each
        ' match, so the two stay aligned.
        EscargotsRechXmlArrayList.Clear()
        ' Matching is a case-insensitive substring test. An empty search text matches every
        ' record, because any string contains the empty string.
        For i = 0 To EscargotsXmlArrayList.Count - 1
            element = DirectCast(EscargotsXmlArrayList(i), Escargot)

            ' "Nom Scientifique", "Origine", "Respiration", "Reproduction", "Utilité", "Particularité"
            Select Case cbxCriteresEscargot.SelectedItem.ToString
                Case "Tous"
                    ' "Tous" also searches size and both temperatures, which no single criterion
                    ' covers. For example, "mer" matches a record whose Particularite is "Eau de
                    ' mer" even if its name does not contain it.
                    If element.NomScientifique.ToLower.Contains(txtRechercheEscargot.Text.ToLower) OrElse _
                    element.Taille.ToLower.Contains(txtRechercheEscargot.Text.ToLower) OrElse _
                    element.TempMin.ToLower.Contains(txtRechercheEscargot.Text.ToLower) OrElse _
                    element.TempMax.ToLower.Contains(txtRechercheEscargot.Text.ToLower) OrElse _
                    element.Origine.ToLower.Contains(txtRechercheEscargot.Text.ToLower) OrElse _
                    element.Respiration.ToLower.Contains(txtRechercheEscargot.Text.ToLower) OrElse _
                    element.Reproduction.ToLower.Contains(txtRechercheEscargot.Text.ToLower) OrElse _
                    element.Utilite.ToLower.Contains(txtRechercheEscargot.Text.ToLower) OrElse _
                    element.Particularite.ToLower.Contains(txtRechercheEscargot.Text.ToLower) _
                    Then
                        ' The array grows by one slot for each match: after three matches it has
                        ' indices 0 to 2.
                        ReDim Preserve resultatRech(cpt)
                        resultatRech(cpt) = (element.NomScientifique)
                        EscargotsRechXmlArrayList.Add(element)
                        cpt += 1
                    End If
                Case "Nom Scientifique"
                    If element.NomScientifique.ToLower.Contains(txtRechercheEscargot.Text.ToLower) Then
                        ReDim Preserve resultatRech(cpt)
                        resultatRech(cpt) = (element.NomScientifique)
                        EscargotsRechXmlArrayList.Add(element)
                        cpt += 1
                    End If
                Case "Origine"
                    If element.Origine.ToLower.Contains(txtRechercheEscargot.Text.ToLower) Then
                        ReDim Preserve resultatRech(cpt)
                        resultatRech(cpt) = (element.NomScientifique)
                        EscargotsRechXmlArrayList.Add(element)
                        cpt += 1
                    End If
                Case "Respiration"
                    If element.Respiration.ToLower.Contains(txtRechercheEscargot.Text.ToLower) Then
                        ReDim Preserve resultatRech(cpt)
                        resultatRech(cpt) = (element.NomScientifique)
                        EscargotsRechXmlArrayList.Add(element)
                        cpt += 1
                    End If
                Case "Reproduction"
                    If element.Reproduction.ToLower.Contains(txtRechercheEscargot.Text.ToLower) Then
                        ReDim Preserve resultatRech(cpt)
                        resultatRech(cpt) = (element.NomScientifique)
                        EscargotsRechXmlArrayList.Add(element)
                        cpt += 1
                    End If
                Case "Utilité"
                    If element.Utilite.ToLower.Contains(txtRechercheEscargot.Text.ToLower) Then
                        ReDim Preserve resultatRech(cpt)
                        resultatRech(cpt) = (element.NomScientifique)
                        EscargotsRechXmlArrayList.Add(element)
                        cpt += 1
                    End If
                Case "Particularité"
                    If element.Particularite.ToLower.Contains(txtRechercheEscargot.Text.ToLower) Then
                        ReDim Preserve resultatRech(cpt)
                        resultatRech(cpt) = (element.NomScientifique)
                        EscargotsRechXmlArrayList.Add(element)
                        cpt += 1
                    End If
            End Select
        Next
        ' With no match, resultatRech stays Nothing and the list box is left empty.
        LstEscargots.Items.Clear()
        If resultatRech IsNot Nothing Then
            LstEscargots.Items.AddRange(resultatRech)
        End If
    End Sub


    Public Sub FormateRichText(ByVal element As Escargot)
        ' Each section appends a heading and locates it with Find. It selects the heading without
        ' its trailing space, styles it as 14-pixel bold underlined blue, then appends the value.
        ' Null values are written as a single space.
        richText.Text = String.Empty

        richText.AppendText("Nom scientifique : ")
        richText.SelectionStart = richText.Find("Nom scientifique : ")
        richText.SelectionLength = Len("Nom scientifique :")
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 14, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Blue
        ' The caret moves just past the heading and is set to regular 12-pixel black text, so the
        ' value appended next does not take the heading style.
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 12, Drawing.FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Black
        If element.NomScientifique IsNot Nothing Then
            richText.AppendText(element.NomScientifique)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)


        richText.AppendText("Taille : ")
        richText.SelectionStart = richText.Find("Taille : ")
        richText.SelectionLength = Len("Taille :")
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 14, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Blue
        richText.SelectionStart = 0
        If element.Taille IsNot Nothing Then
            richText.AppendText(element.Taille)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        richText.AppendText("Température Minimum : ")
        richText.SelectionStart = richText.Find("Température Minimum : ")
        richText.SelectionLength = Len("Température Minimum :")
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 14, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Blue
        richText.SelectionStart = 0
        If element.TempMin IsNot Nothing Then
            richText.AppendText(element.TempMin)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        richText.AppendText("Température Maximum : ")
        richText.SelectionStart = richText.Find("Température Maximum : ")
        richText.SelectionLength = Len("Température Maximum :")
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 14, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 12, Drawing.FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Black
        If element.TempMax IsNot Nothing Then
            richText.AppendText(element.TempMax)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        richText.AppendText("Origine : ")
        richText.SelectionStart = richText.Find("Origine : ")
        richText.SelectionLength = Len("Origine :")
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 14, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 12, Drawing.FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Black
        If element.Origine IsNot Nothing Then
            richText.AppendText(element.Origine)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        richText.AppendText("Respiration : ")
        richText.SelectionStart = richText.Find("Respiration : ")
        richText.SelectionLength = Len("Respiration :")
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 14, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 12, Drawing.FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Black
        ' From Respiration onward, the value starts on its own line below the heading.
        richText.AppendText(vbCrLf)
        If element.Respiration IsNot Nothing Then
            richText.AppendText(element.Respiration)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        richText.AppendText("Reproduction : ")
        richText.SelectionStart = richText.Find("Reproduction : ")
        richText.SelectionLength = Len("Reproduction :")
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 14, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 12, Drawing.FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Black
        richText.AppendText(vbCrLf)
        If element.Reproduction IsNot Nothing Then
            richText.AppendText(element.Reproduction)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)

        richText.AppendText("Utilité : ")
        richText.SelectionStart = richText.Find("Utilité : ")
        richText.SelectionLength = Len("Utilité :")
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 14, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 12, Drawing.FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Black
        richText.AppendText(vbCrLf)
        If element.Utilite IsNot Nothing Then
            richText.AppendText(element.Utilite)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbCrLf & vbCrLf)

        richText.AppendText("Particularité : ")
        richText.SelectionStart = richText.Find("Particularité : ")
        richText.SelectionLength = Len("Particularité :")
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 14, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Drawing.Font("Microsoft Sans Serif", 12, Drawing.FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Drawing.Color.Black
        richText.AppendText(vbCrLf)
        If element.Particularite IsNot Nothing Then
            richText.AppendText(element.Particularite)
        Else
            richText.AppendText(" ")
        End If

        ' Putting the caret at 0 and scrolling to it shows the top of the text; focus then goes
        ' back to the list so the keyboard keeps moving through the entries.
        richText.Focus()
        richText.SelectionStart = 0
        richText.Select(0, 0)
        richText.ScrollToCaret()
        LstEscargots.Focus()

    End Sub

    Private Sub RichText_LinkClicked(sender As Object, e As System.Windows.Forms.LinkClickedEventArgs) Handles richText.LinkClicked
        Try
            ' The Process object from the previous click is released first; it can be Nothing when
            ' no new process was returned.
            If p IsNot Nothing Then p.Dispose()
            p = System.Diagnostics.Process.Start(e.LinkText)
        Catch ex As Exception
            ' Any failure to open the link shows a message and leaves the rest of the control
            ' working.
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub UcEscargots_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If FonctionsDalmeNia.IsConnected Then
            ' The splitter is placed differently depending on whether pictures can be fetched: 250
            ' when connected, 500 otherwise.
            SplitContainer1.SplitterDistance = 250
        Else
            SplitContainer1.SplitterDistance = 500
        End If
    End Sub


    ''' <summary>
    ''' Runs on a worker thread, one per selection, with its own list and counters, and reads
    ''' nomSci, which the caller sets before Start. It tries each URL in turn until one decodes as
    ''' an image. A failed download or decode moves on to the next URL.
    ''' </summary>
    Private Sub RechercheImage()

        ' Attention l'appel à Google peut planter!!!
        Dim urlList As List(Of String) = FonctionsDalmeNia.GetImagesFromGoogleParPage(nomSci, 1)
        Dim cptImage As Integer = 0
        Dim imageOK As Boolean = False
        ' An empty result shows the no-photo picture at once.
        If urlList.Count = 0 Then
            SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.CenterImage)
            Exit Sub
        End If
        ' With three URLs, indices 0, 1 and 2 are tried. If all of them fail, cptImage reaches 3,
        ' the loop does not end yet, and reading urlList(3) throws. The catch then sees cptImage
        ' equal to Count, shows the no-photo picture, and cptImage 4 ends the loop.
        Do
            Try
                ' The Bitmap copy is handed off because both the stream and the decoded image are
                ' disposed when the Using block ends.
                Using flux As Stream = FonctionsDalmeNia.GetFileInStream(urlList(cptImage), Encoding.UTF8, 5000), photo As Image = Drawing.Image.FromStream(flux)
                    SetImage(Thread.CurrentThread, New Bitmap(photo), PictureBoxSizeMode.Zoom)
                End Using
                imageOK = True
            Catch ex As Exception
                If cptImage = urlList.Count Then ' liste epuisée 
                    SetImage(Thread.CurrentThread, My.Resources.aucunePhoto, PictureBoxSizeMode.Zoom)
                Else
                    ' Any failure before the end of the list shows the loading picture again while
                    ' the next URL is tried.
                    SetImage(Thread.CurrentThread, My.Resources.chargement, PictureBoxSizeMode.CenterImage)
                End If
                imageOK = False
            End Try
            cptImage += 1
            Application.DoEvents()
        Loop Until (cptImage > urlList.Count OrElse imageOK)


    End Sub

    Private Sub SetImage(ByVal fil As Thread, ByVal img As Image, ByVal mode As PictureBoxSizeMode)

        ' SetImage is called from the worker thread, so the assignment has to go through Invoke
        ' onto the UI thread. Only the thread of the current selection shows its image, and the
        ' image it replaces is disposed.
        If PictureBox.InvokeRequired Then
            ' Invoke waits until the UI thread has run SetImage again with the same arguments;
            ' there InvokeRequired is False.
            Dim d As New SetImageCallback(AddressOf SetImage)
            Try
                Me.Invoke(d, New Object() {fil, img, mode})
            Catch ex As InvalidOperationException When Not Me.IsHandleCreated
                ' The window was closed while the image was loading.
                img.Dispose()
            End Try
        ElseIf fil Is imgThread Then
            ' Reached only on the UI thread, and only for the thread of the current selection.
            ' Images from older threads go to the Else branch and are disposed.
            PictureBox.SizeMode = mode
            PictureBox.Image = img
            ' The earlier image is disposed only after the picture box has switched to the new
            ' one.
            If Me.img IsNot Nothing Then Me.img.Dispose()
            Me.img = img
        Else
            img.Dispose()
        End If

    End Sub
End Class
