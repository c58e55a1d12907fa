' Shows a grid of web images found for a search term and passes the one the user clicks back to a
' detail form. On Load, every PictureBox gets a loading image and the tag "CHARGEMENT". On Shown,
' and on each page button, a background thread runs RechercheImage, which fetches a URL list and
' starts one OpenReadImg thread per box. Each download thread finds its box by the last character
' of the box name and calls SetImage, which marshals to the UI thread and clears the tag.
' Meanwhile the UI thread spins on DoEvents until no box is tagged "CHARGEMENT", then re-enables
' the page buttons.
Imports System.Threading
Imports System.Net
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlClient
Imports Obmetor.Common
Imports System.Web.HttpUtility
Imports System.Linq
Imports DalmeNia.FonctionsDalmeNia
Imports System.IO
Public Class frmPreviewImageGoogle : Inherits PrideLio.Presentation.FormBase : Implements Presentation.IFormBase


    ''' <summary>
    ''' Inputs set by the caller before the form is shown. inputTextForm becomes the window title,
    ''' and inputValeur is the search term passed to GetImagesFromGoogleParPage.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    Public inputValeur As String = String.Empty
    Public inputTextForm As String = String.Empty
    ''' <summary>
    ''' Chooses which detail form receives the clicked image in PictureBox_Click. A value that
    ''' matches none of the listed cases assigns nothing.
    ''' </summary>
    Public inputType As String = String.Empty

    Private imgThread As Threading.Thread = Nothing
    Private TabReadImgThread As New List(Of Threading.Thread)
    ''' <summary>
    ''' Shared, so every open instance of this form reads and replaces the same URL list. Download
    ''' threads index it by the position carried in their argument.
    ''' </summary>
    Private Shared urlList As List(Of String)


    Private ImageStream As IO.Stream
    Private img As Image = Nothing
    ''' <summary>
    ''' Has the same signature as SetImage, so SetImage can re-invoke itself on the UI thread.
    ''' </summary>
    Delegate Sub SetImageCallback(ByVal [img] As Image, ByVal [PictureBox] As PictureBox)

    Private imageOK As Boolean = False
    ''' <summary>
    ''' Next index into urlList to hand out. RechercheImage resets it to 0 and advances it by one
    ''' for each download it starts.
    ''' </summary>
    Private cptImage As Integer = 0
    Private noPage As Integer = 1
    ''' <summary>
    ''' Number of PictureBoxes on the form, recounted by ChargementImage. It sets how many download
    ''' threads RechercheImage starts and the page offset used by the page buttons.
    ''' </summary>
    Private MAX_PHOTO As Integer = 0


    ''' <summary>
    ''' Threads are aborted only once RechercheImage has registered one thread per box, which makes
    ''' the count equal MAX_PHOTO. Closing before that point aborts nothing.
    ''' </summary>
    Private Sub FrmPreviewImageGoogle_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If Not TabReadImgThread Is Nothing Then

            If TabReadImgThread.Count = MAX_PHOTO Then

                If Not imgThread Is Nothing Then
                    imgThread.Abort()
                End If
                For Each itemTr As Thread In TabReadImgThread
                    If Not itemTr Is Nothing Then
                        itemTr.Abort()
                    End If
                Next

            End If

        End If


    End Sub


    ''' <summary>
    ''' Resets every PictureBox to the loading image and marks it "CHARGEMENT". The wait loops in
    ''' Shown and in the page buttons block until SetImage has cleared each mark.
    ''' </summary>
    Private Sub ChargementImage()

        MAX_PHOTO = 0
        For Each ctrl As Control In Controls
            If TypeOf ctrl Is PictureBox Then
                SetImage(My.Resources.chargement, DirectCast(ctrl, PictureBox))

                ' Set after SetImage because SetImage empties the tag. In the reverse order the
                ' box would stay unmarked and the wait loop would end at once.
                ctrl.Tag = "CHARGEMENT"
                MAX_PHOTO += 1
            End If
        Next


    End Sub
    Private Sub FrmPreviewImageGoogle_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ChargementImage()
        Me.Text = inputTextForm

        Select Case inputModeOuverture

            Case ConstantesCommunes.MODE_SELECTION
            Case ConstantesCommunes.MODE_VISUALISATION

        End Select

        ' Page counting starts at 1 here, which keeps the Previous button disabled after Shown.
        noPage = 1
        lblPage.Text = String.Format(My.Resources.page, noPage.ToString)

    End Sub
    ''' <summary>
    ''' Runs on its own thread. The argument is a two-element array: the box slot (0-based) and an
    ''' index into urlList.
    ''' </summary>
    Private Sub OpenReadImg(ByVal argument As Object)

        Dim emplacementEtUrl As Integer() = DirectCast(argument, Integer())
        Dim i As Integer = emplacementEtUrl(0)
        Dim cpt As Integer = emplacementEtUrl(1)
        Dim img As Image = Nothing

        Try

            ' The URL is decoded before the request, and the stream gets 5000 ms timeouts. A
            ' Nothing stream leaves img as Nothing, which clears the box.
            Using stream As System.IO.Stream = GetFileInStream(Web.HttpUtility.UrlDecode(urlList(cpt)), System.Text.Encoding.UTF8, 5000)
                If Not stream Is Nothing Then
                    stream.ReadTimeout = 5000
                    stream.WriteTimeout = 5000
                    ' Image.FromStream needs its stream open for the image's lifetime. The pixels
                    ' are therefore copied into a new Bitmap before both Using blocks dispose the
                    ' source.
                    Using srcImg As Image = Image.FromStream(stream)
                        img = New Bitmap(srcImg)
                    End Using
                End If
            End Using


            For Each ctrl As Control In Controls
                If TypeOf ctrl Is PictureBox Then
                    ' Boxes are matched by the last character of their name. Slot 0 compares "1"
                    ' and finds PictureBox1; slot 8 compares "9" and finds PictureBox9.
                    If ctrl.Name.Substring(ctrl.Name.Length - 1) = (i + 1).ToString Then
                        SetImage(img, DirectCast(ctrl, PictureBox))
                    End If
                End If
            Next

            ImageStream = Nothing

        Catch webEx As Net.WebException

            ' A network failure shows the error picture in this slot.
            For Each ctrl As Control In Controls
                If TypeOf ctrl Is PictureBox Then
                    If ctrl.Name.Substring(ctrl.Name.Length - 1) = (i + 1).ToString Then
                        SetImage(My.Resources.ErreurPhoto, DirectCast(ctrl, PictureBox))
                    End If
                End If
            Next

        Catch ex As Exception

            ' Covers any other failure, such as urlList(cpt) being out of range when the search
            ' returned fewer URLs than boxes. For example, 4 URLs and 9 boxes leave slots 4 to 8
            ' asking for indexes 4 to 8. Whichever branch runs, the slot gets noPhoto.
            If cptImage = urlList.Count Then
                For Each ctrl As Control In Controls
                    If TypeOf ctrl Is PictureBox Then
                        If ctrl.Name.Substring(ctrl.Name.Length - 1) = (i + 1).ToString Then
                            SetImage(My.Resources.noPhoto, DirectCast(ctrl, PictureBox))
                        End If
                    End If
                Next
            Else
                For Each ctrl As Control In Controls
                    If TypeOf ctrl Is PictureBox Then
                        If ctrl.Name.Substring(ctrl.Name.Length - 1) = (i + 1).ToString Then
                            SetImage(My.Resources.noPhoto, DirectCast(ctrl, PictureBox))
                        End If
                    End If
                Next
            End If


        End Try

    End Sub

    ''' <summary>
    ''' Runs on imgThread. Fetches the URL list for the offset passed in, then starts one
    ''' OpenReadImg thread per box without waiting for any of them.
    ''' </summary>
    Private Sub RechercheImage(ByVal page As Object)

        ' This local shadows the form's noPage field and holds the caller's offset, not the page
        ' number.
        Dim noPage As Integer = DirectCast(page, Integer)
        urlList = DalmeNia.FonctionsDalmeNia.GetImagesFromGoogleParPage(inputValeur, noPage)

        cptImage = 0
        imageOK = False

        ' An empty result fills every box with noPhoto directly, which also clears each loading
        ' tag.
        If urlList.Count = 0 Then
            For Each ctrl As Control In Controls
                If TypeOf ctrl Is PictureBox Then
                    SetImage(My.Resources.noPhoto, DirectCast(ctrl, PictureBox))
                End If
            Next
        Else

            ' Cleared before each page so that index iiimg lines up with the thread just added for
            ' that slot.
            TabReadImgThread.Clear()

            For iiimg As Integer = 0 To MAX_PHOTO - 1

                Do

                    Try

                        Application.DoEvents()

                        TabReadImgThread.Add(New Thread(New ParameterizedThreadStart(AddressOf OpenReadImg)))
                        Dim emplacementEtUrl(1) As Integer
                        emplacementEtUrl(0) = iiimg
                        emplacementEtUrl(1) = cptImage
                        ' Each slot gets its own array because the thread reads its argument after
                        ' Start returns. Slot iiimg is paired with URL index cptImage.
                        TabReadImgThread(iiimg).Start(emplacementEtUrl)

                        'On n'est pas sûr de le récupérer tout de suite c'est à chacun des threads à le récupérer ou à s'arrêter
                        imageOK = True

                    Catch webEx As Net.WebException

                        For Each ctrl As Control In Controls
                            If TypeOf ctrl Is PictureBox Then
                                If ctrl.Name.Substring(ctrl.Name.Length - 1) = (iiimg + 1).ToString Then
                                    SetImage(My.Resources.ErreurPhoto, DirectCast(ctrl, PictureBox))
                                End If
                            End If
                        Next

                    Catch ex As Exception

                        ' Reached only if creating or starting the thread throws. Whichever branch
                        ' runs, the slot shows noPhoto.
                        If cptImage = urlList.Count Then
                            For Each ctrl As Control In Controls
                                If TypeOf ctrl Is PictureBox Then
                                    If ctrl.Name.Substring(ctrl.Name.Length - 1) = (iiimg + 1).ToString Then
                                        SetImage(My.Resources.noPhoto, DirectCast(ctrl, PictureBox))
                                    End If
                                End If
                            Next
                        Else
                            For Each ctrl As Control In Controls
                                If TypeOf ctrl Is PictureBox Then
                                    If ctrl.Name.Substring(ctrl.Name.Length - 1) = (iiimg + 1).ToString Then
                                        SetImage(My.Resources.noPhoto, DirectCast(ctrl, PictureBox))
                                    End If
                                End If
                            Next
                        End If

                        ' Leaving imageOK False makes the Do loop try again with the next URL, as
                        ' long as cptImage stays at most urlList.Count.
                        imageOK = False

                    End Try


                    ' When Start does not throw, imageOK is True, so the loop exits and each slot
                    ' uses one URL index. With 9 boxes, slots 0 to 8 get indexes 0 to 8.
                    cptImage += 1
                    Application.DoEvents()

                Loop While cptImage <= urlList.Count AndAlso Not imageOK

            Next


        End If


    End Sub

    ''' <summary>
    ''' Callable from any thread. The tag is cleared before marshalling, so the UI wait loop can
    ''' count the box as done as soon as a worker reaches this point.
    ''' </summary>
    Private Sub SetImage(ByVal [img] As Image, ByVal [PictureBox] As PictureBox)

        [PictureBox].Tag = String.Empty

        If [PictureBox].InvokeRequired Then
            Dim d As New SetImageCallback(AddressOf SetImage)
            Try
                ' Errors from Invoke, for example once the form is disposed, are swallowed so the
                ' worker thread ends quietly.
                Me.Invoke(d, New Object() {[img], [PictureBox]})
            Catch ex As Exception

            End Try
        Else
            [PictureBox].SizeMode = PictureBoxSizeMode.Zoom
            ' Reference checks choose the mode: the loading resource is centred, and everything
            ' else is zoomed.
            If [img] Is My.Resources.chargement Then [PictureBox].SizeMode = PictureBoxSizeMode.CenterImage
            If [img] Is My.Resources.noPhoto Then [PictureBox].SizeMode = PictureBoxSizeMode.Zoom
            Dim oldImg As Image = [PictureBox].Image
            [PictureBox].Image = [img]
            ' The replaced image is disposed unless the same object is set again, so repeated
            ' loads don't keep old bitmaps alive.
            If oldImg IsNot Nothing AndAlso oldImg IsNot [img] Then oldImg.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Passes the clicked image as a Bitmap to the detail form chosen by inputType. The outer
    ''' Select limits this to the nine listed boxes.
    ''' </summary>
    Private Sub PictureBox_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click, PictureBox8.Click, PictureBox7.Click, PictureBox6.Click, PictureBox5.Click, _
    PictureBox4.Click, PictureBox3.Click, PictureBox2.Click, PictureBox1.Click

        Dim pictureBox As PictureBox = DirectCast(sender, PictureBox)

        Select Case pictureBox.Name
            Case PictureBox1.Name, PictureBox2.Name, PictureBox3.Name, PictureBox4.Name, PictureBox5.Name, _
        PictureBox6.Name, PictureBox7.Name, PictureBox8.Name, PictureBox9.Name

                Select Case inputType
                    Case "PLANTE"
                        FrmPlanteDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                    Case "POISSON"
                        FrmPoissonDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                    Case "ESCARGOT"
                        frmEscargotDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                    Case "CRUSTACE"
                        frmCrustaceDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                    Case "MATERIEL"
                        FrmMaterielDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                    Case "PRODUIT"
                        FrmProduitDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                    Case "REPRODUCTION"
                        frmReproductionDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                    Case "ALEVIN"
                        frmAlevinDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                    Case "CORAUX"
                        frmCorauxDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                    Case "INVERTEBRE"
                        frmInvertebreMarinDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                    Case "DECORATION"
                        FrmDecorationDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                    Case "AXOLOTL"
                        FrmAxolotlDetail.outputImageGoogle = DirectCast(pictureBox.Image, Bitmap)
                End Select

        End Select

        ' Detaching the image before closing means a late SetImage call on this box cannot dispose
        ' the Bitmap the detail form now holds.
        pictureBox.Image = Nothing
        Me.Close()

    End Sub
    ''' <summary>
    ''' Marks all boxes as loading, starts RechercheImage on imgThread, then pumps messages until
    ''' every box is filled.
    ''' </summary>
    Private Sub BtnRechercherNomSciSuivant_Click(sender As Object, e As EventArgs) Handles btnRechercherNomSciSuivant.Click

        btnRechercherNomSciPrecedent.Enabled = False
        btnRechercherNomSciSuivant.Enabled = False

        Me.ChargementImage()

        noPage += 1
        lblPage.Text = String.Format(My.Resources.page, noPage.ToString)

        imgThread = New Threading.Thread(New ParameterizedThreadStart(AddressOf RechercheImage))
        ' The offset is MAX_PHOTO * (noPage - 1). With 9 boxes, page 2 passes 9 and page 3 passes
        ' 18; Shown passes 0 for page 1.
        imgThread.Start(MAX_PHOTO * (noPage - 1))

        Dim isWait As Boolean = True

        ' Busy wait on the UI thread. DoEvents lets SetImage's Invoke calls run, and the loop ends
        ' only once no box is still tagged "CHARGEMENT".
        While isWait

            isWait = False
            For Each ctrl As Control In Controls
                If TypeOf ctrl Is PictureBox AndAlso ctrl.Tag IsNot Nothing AndAlso ctrl.Tag.ToString = "CHARGEMENT" Then
                    isWait = True
                    Application.DoEvents()
                    Exit For
                End If
            Next

        End While

        btnRechercherNomSciPrecedent.Enabled = True
        btnRechercherNomSciSuivant.Enabled = True

    End Sub

    ''' <summary>
    ''' Mirrors the Next handler, with the page counter going down.
    ''' </summary>
    Private Sub BtnRechercherNomSciPrecedent_Click(sender As Object, e As EventArgs) Handles btnRechercherNomSciPrecedent.Click

        btnRechercherNomSciPrecedent.Enabled = False
        btnRechercherNomSciSuivant.Enabled = False

        Me.ChargementImage()

        noPage += -1
        lblPage.Text = String.Format(My.Resources.page, noPage.ToString)

        imgThread = New Threading.Thread(New ParameterizedThreadStart(AddressOf RechercheImage))
        imgThread.Start(MAX_PHOTO * (noPage - 1))

        Dim isWait As Boolean = True

        While isWait

            isWait = False
            For Each ctrl As Control In Controls
                If TypeOf ctrl Is PictureBox AndAlso ctrl.Tag IsNot Nothing AndAlso ctrl.Tag.ToString = "CHARGEMENT" Then
                    isWait = True
                    Application.DoEvents()
                    Exit For
                End If
            Next

        End While

        ' Previous is re-enabled only away from page 1, so this button never takes the counter
        ' below 1.
        If noPage <> 1 Then btnRechercherNomSciPrecedent.Enabled = True
        btnRechercherNomSciSuivant.Enabled = True

    End Sub

    ''' <summary>
    ''' Loads page 1 once the form is visible. Load has already marked every box as loading.
    ''' </summary>
    Private Sub FrmPreviewImageGoogle_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        btnRechercherNomSciPrecedent.Enabled = False
        btnRechercherNomSciSuivant.Enabled = False

        imgThread = New Threading.Thread(New ParameterizedThreadStart(AddressOf RechercheImage))
        imgThread.Start(0)

        Dim isWait As Boolean = True

        While isWait

            isWait = False
            For Each ctrl As Control In Controls
                If TypeOf ctrl Is PictureBox AndAlso ctrl.Tag IsNot Nothing AndAlso ctrl.Tag.ToString = "CHARGEMENT" Then
                    isWait = True
                    Application.DoEvents()
                    Exit For
                End If
            Next

        End While

        ' noPage is still 1 from Load here, so only Next is enabled.
        If noPage <> 1 Then btnRechercherNomSciPrecedent.Enabled = True
        btnRechercherNomSciSuivant.Enabled = True


    End Sub
    ''' <summary>
    ''' Required by IFormBase. The body is empty, so refresh requests have no effect on this form.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData


    End Sub

End Class
