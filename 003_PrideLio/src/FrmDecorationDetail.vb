' Edits one row of mainForm.Bdd1.Decoration, in whichever mode the caller puts in
' inputModeOuverture before the form loads. Form_Load fills the combo boxes and then branches on
' that mode. In the non-creation modes it copies the row named by inputValeur into the controls
' through AlimChampsAvecDataRow. Every field change goes through Field_TextChanged to Design,
' which sets each control's validation status and decides whether the save button is enabled.
' BtnEnregistrer_Click writes the controls back through AlimDataRowAvecChamps and then calls
' EnregistrerBaseDeDonnees. A deletion only sets the statut column to "Inactif"; the row itself
' stays in the table.
Imports System.Data.SqlTypes.SqlDateTime
Imports System.Data.OleDb
Imports System.Text
Imports System.IO
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.ConstantesCommunes
Imports DalmeNia.FonctionsDalmeNia
Imports System.Drawing.Imaging

''' <summary>
''' Formulaire de détail d'une décoration
''' </summary>
Public Class FrmDecorationDetail
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

#Region "Déclarations des variables globales"

    ''' <summary>
    ''' Must be set before the form loads: it is appended to the title, chooses the Load and save
    ''' branches and drives Design. A value that matches none of the modes only shows a technical
    ''' error message.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' numIdDecoration of the row to show, as text; it is used for the lookup in every mode except
    ''' creation.
    ''' </summary>
    Public inputValeur As String = String.Empty
    ''' <summary>
    ''' Used only on creation to preselect an aquarium; when empty, NUMID_AQUARIUM_PAR_DEFAUT is
    ''' tried instead.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    ''' <summary>
    ''' Read after the Google preview dialog closes; when it is not Nothing, a copy of it becomes
    ''' the photo.
    ''' </summary>
    Public outputImageGoogle As Bitmap = Nothing
    Private compteur As Integer = 0
    Private rechercheAvant As String = String.Empty
    ''' <summary>
    ''' Written into the row's statut column on every save: "Actif" on creation, "Inactif" for the
    ''' deletion modes, otherwise the value loaded from the row, so duplicates inherit the source's
    ''' statut.
    ''' </summary>
    Public statut As String = String.Empty

#End Region

#Region "Aide"

    Private Sub FrmDecorationDetail_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Decorations", String.Empty)
    End Sub

#End Region

#Region "Chargement du formulaire"

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Remplissage des combo box

        cbxMag.DisplayMember = "nom"
        ' Display and value members are set before the data sources are assigned, so SelectedValue
        ' returns the numIdMag and numIdAqua ids.
        cbxMag.ValueMember = "numIdMag"
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"

        ' Récupération des données

        RemoveHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged
        ' Assigning DataSource raises SelectedIndexChanged, so the handler is detached around it
        ' and Design does not run while the form is still being filled.
        cbxMag.DataSource = GetMagasinTrieeFavorisNom()
        AddHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged

        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        ' Inactive aquariums are left out of the list, which is sorted by name.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut<>'Inactif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        lblEuro.Text = DEVISE

        cbxPosition.Items.Clear()
        ' The twelve positions are shown as resource texts; AlimDataRowAvecChamps converts the
        ' selected text with PositionEnFrancais before storing it.
        cbxPosition.Items.Add(My.Resources.avantGauche)
        cbxPosition.Items.Add(My.Resources.avantCentre)
        cbxPosition.Items.Add(My.Resources.avantDroite)
        cbxPosition.Items.Add(My.Resources.milieuGauche)
        cbxPosition.Items.Add(My.Resources.milieuCentre)
        cbxPosition.Items.Add(My.Resources.milieuDroite)
        cbxPosition.Items.Add(My.Resources.arriereGauche)
        cbxPosition.Items.Add(My.Resources.arriereCentre)
        cbxPosition.Items.Add(My.Resources.arriereDroite)
        cbxPosition.Items.Add(My.Resources.sol)
        cbxPosition.Items.Add(My.Resources.surface)
        cbxPosition.Items.Add(My.Resources.indetermine)

        cbxEtat.Items.Clear()
        ' These literal strings are stored unchanged in the etat column, and "En service" is the
        ' default on creation and for a null etat.
        cbxEtat.Items.Add("En service")
        cbxEtat.Items.Add("En stock")
        cbxEtat.Items.Add("Hors service")

        Me.Text &= " - " & inputModeOuverture

        If IsConnected() = False Then
            ' The Google image link is disabled when IsConnected returns False.
            linkGoogleImage.Enabled = False
        End If

        Select Case inputModeOuverture
            Case MODE_CREATION
                ' The aquarium is taken first from inputNumIdAqua, then from the default constant;
                ' if neither selects a listed aquarium, the combo is flagged as an error.
                If inputNumIdAqua <> String.Empty Then
                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                Else
                    If NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then
                        cbxAquarium.SelectedValue = CInt(NUMID_AQUARIUM_PAR_DEFAUT)
                    End If
                End If
                cbxEtat.SelectedItem = "En service"
                If cbxAquarium.SelectedValue Is Nothing Then
                    SetStatus(Me.cbxAquarium, StatusType.erreur)
                End If
                ' Required fields start in error. Design later flags them valid once they are
                ' filled; cbxEtat is not flagged because "En service" is preselected.
                SetStatus(Me.txtNom, StatusType.erreur)
                SetStatus(Me.cbxMag, StatusType.erreur)
                SetStatus(Me.cbxPosition, StatusType.erreur)
                SetStatus(Me.cbxType, StatusType.erreur)
                statut = "Actif"
            Case MODE_MODIFICATION
                ' Quantity is hidden because modification updates only this one row.
                Dim drModif As DataRow = LectureDonnees(mainForm.Bdd1.Decoration, "numIdDecoration", inputValeur)
                AlimChampsAvecDataRow(drModif)
                txtQuantite.Visible = False
                lblQuantite.Visible = False
            Case MODE_DUPLICATION
                Dim drDupli As DataRow = LectureDonnees(mainForm.Bdd1.Decoration, "numIdDecoration", inputValeur)
                AlimChampsAvecDataRow(drDupli)
                ' Quantity is shown because saving creates txtQuantite.Value new rows copied from
                ' the loaded fields.
                txtQuantite.Visible = True
                lblQuantite.Visible = True
            Case MODE_VISUALISATION
                Dim drVisu As DataRow = LectureDonnees(mainForm.Bdd1.Decoration, "numIdDecoration", inputValeur)
                AlimChampsAvecDataRow(drVisu)
                txtQuantite.Visible = False
                lblQuantite.Visible = False
            Case MODE_SUPPRESSION
                Dim drSuppr As DataRow = LectureDonnees(mainForm.Bdd1.Decoration, "numIdDecoration", inputValeur)
                AlimChampsAvecDataRow(drSuppr)
                txtQuantite.Visible = False
                lblQuantite.Visible = False
                UcCommentaires.Enabled = True
                ' The save button becomes a delete button. Because statut is now "Inactif", saving
                ' rewrites the row as deactivated.
                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                statut = "Inactif"
            Case MODE_SUPPRESSION_MULTIPLE
                ' Runs with no user interaction: the row is reloaded, rewritten from the
                ' just-filled controls with statut "Inactif", saved, and the form is closed during
                ' Load.
                Dim drSuppr As DataRow = LectureDonnees(mainForm.Bdd1.Decoration, "numIdDecoration", inputValeur)
                AlimChampsAvecDataRow(drSuppr)
                drSuppr = LectureDonnees(mainForm.Bdd1.Decoration, "numIdDecoration", inputValeur)
                drSuppr.BeginEdit()
                statut = "Inactif"
                AlimDataRowAvecChamps(drSuppr)
                drSuppr.EndEdit()
                drSuppr.AcceptChanges()
                EnregistrerBaseDeDonnees()
                Me.Close()
            Case Else
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
        End Select
        Me.Visible = True
        ' Load counts as an event of its own in Design: outside duplication and deletion, the save
        ' button stays disabled until a field changes.
        Design(EventType.Chargement)
    End Sub

#End Region

#Region "Enregistrement"

    Private Sub BtnEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click
        ' Disabled at once to block a second click. In modification the form stays open, and the
        ' button is re-enabled only when a later change passes Design's checks.
        btnEnregistrer.Enabled = False
        Select Case inputModeOuverture
            Case MODE_CREATION, MODE_DUPLICATION
                ' One new row per unit of quantity: a quantity of 3 runs i from 0 to 2 and adds
                ' three rows, each filled separately. A failing Add is reported and the loop goes
                ' on to the next row.
                For i As Integer = 0 To txtQuantite.Value - 1
                    Dim drNew As DataRow = mainForm.Bdd1.Decoration.NewRow
                    AlimDataRowAvecChamps(drNew)
                    Try
                        mainForm.Bdd1.Decoration.Rows.Add(drNew)
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                    End Try
                Next
                ' Close does not leave the method, so EnregistrerBaseDeDonnees below still runs
                ' after the form closes.
                Me.Close()
            Case MODE_MODIFICATION
                ' AcceptChanges is called before EnregistrerBaseDeDonnees, so the edited row is
                ' already in the Unchanged state when saving runs.
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Decoration, "numIdDecoration", inputValeur)
                dr.BeginEdit()
                AlimDataRowAvecChamps(dr)
                dr.EndEdit()
                dr.AcceptChanges()
            Case MODE_SUPPRESSION
                Dim drSuppr As DataRow = LectureDonnees(mainForm.Bdd1.Decoration, "numIdDecoration", inputValeur)
                drSuppr.BeginEdit()
                AlimDataRowAvecChamps(drSuppr)
                drSuppr.EndEdit()
                drSuppr.AcceptChanges()
                Me.Close()
            Case Else
        End Select
        ' Reached in every mode, including one that matches no case.
        EnregistrerBaseDeDonnees()
    End Sub

    Public Sub SupprimerDecoration(numIdDecoration As Integer)
        ' Changes only the statut column, unlike deletion mode, which rewrites every field from
        ' the form controls.
        Dim drSuppr As DataRow = LectureDonnees(mainForm.Bdd1.Decoration, "numIdDecoration", numIdDecoration.ToString)
        drSuppr.BeginEdit()
        drSuppr.Item("statut") = "Inactif"
        drSuppr.EndEdit()
        drSuppr.AcceptChanges()
        EnregistrerBaseDeDonnees()
    End Sub

    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)
        ' A missing shop is stored as 0. A missing aquarium gives 0 only on a new (Detached) row;
        ' an existing row keeps its numIdAqua.
        If cbxMag.SelectedValue Is Nothing Then
            dr.Item("numIdMag") = 0
        Else
            dr.Item("numIdMag") = cbxMag.SelectedValue
        End If
        If cbxAquarium.SelectedValue Is Nothing Then
            If dr.RowState = DataRowState.Detached Then
                dr.Item("numIdAqua") = 0
            End If
        Else
            dr.Item("numIdAqua") = cbxAquarium.SelectedValue
        End If
        dr.Item("nom") = txtNom.Text
        If cbxPosition.SelectedItem Is Nothing Then
            dr.Item("position") = DBNull.Value
        Else
            ' A null position is stored as DBNull; otherwise the displayed text is converted back
            ' to the stored French value.
            dr.Item("position") = PositionEnFrancais(cbxPosition.SelectedItem.ToString)
        End If
        dr.Item("taille") = txtTaille.Value
        dr.Item("prix") = txtPrix.Value
        ' The date is stored as text via DateToString; AlimChampsAvecDataRow reads it back with
        ' StringToDate.
        dr.Item("dateAchat") = DateToString(dtpDate.Value)
        If btnPhoto.BackgroundImage IsNot Nothing Then
            Try
                Using bmp As New Bitmap(btnPhoto.BackgroundImage)
                    ' The bitmap is copied before saving because an image loaded with
                    ' Image.FromFile keeps its file locked, so saving straight over the same
                    ' decorations\<id>.gif would fail.
                    bmp.Save(CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & "decorations" & Path.DirectorySeparatorChar & dr.Item("numIdDecoration").ToString & ".gif", ImageFormat.Gif)
                End Using
                ' The photo column holds only the relative path as ASCII bytes. For example,
                ' numIdDecoration 42 gives "decorations\42.gif" on Windows. With no photo on the
                ' button, the column is left as it was.
                dr.Item("photo") = Encoding.ASCII.GetBytes("decorations" & Path.DirectorySeparatorChar & dr.Item("numIdDecoration").ToString & ".gif")
            Catch ex As Exception
                ' An image failure is reported but does not stop the method; the photo column
                ' keeps its old value and the remaining columns are still written.
                MsgBox("Erreur lors de l'enregistrement de l'image" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        End If
        If cbxType.SelectedItem Is Nothing Then
            dr.Item("type") = DBNull.Value
        Else
            dr.Item("type") = cbxType.SelectedItem.ToString
        End If
        If cbxEtat.SelectedItem Is Nothing Then
            dr.Item("etat") = DBNull.Value
        Else
            dr.Item("etat") = cbxEtat.SelectedItem.ToString
        End If
        ' The comment is stored as RTF text from the comments control.
        dr.Item("commentaire") = UcCommentaires.GetRtf()
        dr.Item("statut") = statut
    End Sub

    ''' <summary>
    ''' Reverse of AlimDataRowAvecChamps. Null columns leave the controls untouched, except etat,
    ''' which falls back to "En service", and type, which is cleared.
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(ByVal dr As DataRow)
        cbxMag.SelectedValue = dr.Item("numIdMag")
        cbxAquarium.SelectedValue = dr.Item("numIdAqua")
        txtNom.Text = dr.Item("nom").ToString
        If Not Convert.IsDBNull(dr.Item("position")) Then
            ' The stored French position goes through PositionTraduction so it matches one of the
            ' resource texts listed in Load.
            cbxPosition.SelectedItem = PositionTraduction(dr.Item("position").ToString)
        End If
        If Not Convert.IsDBNull(dr.Item("taille")) Then
            Try
                ' If the stored value cannot be assigned and the assignment throws, the control
                ' shows 0 instead.
                txtTaille.Value = dr.Item("taille")
            Catch ex As Exception
                txtTaille.Value = 0
            End Try
        End If
        If Not Convert.IsDBNull(dr.Item("prix")) Then
            Try
                txtPrix.Value = dr.Item("prix")
            Catch ex As Exception
                txtPrix.Value = 0
            End Try

        End If
        If Not Convert.IsDBNull(dr.Item("dateAchat")) Then
            dtpDate.Value = StringToDate(dr.Item("dateAchat").ToString)
        End If
        If Not Convert.IsDBNull(dr.Item("photo")) Then
            Try
                ' The previous image is disposed before being replaced, which releases it.
                If btnPhoto.BackgroundImage IsNot Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                ' The photo bytes are decoded as an ASCII relative path, its backslashes are
                ' turned into the platform separator and it is joined to CHEMIN_LOCAL_IMAGES. For
                ' example, "decorations\42.gif" becomes "decorations/42.gif" where the separator
                ' is '/'. A load failure is ignored, leaving the button without an image.
                btnPhoto.BackgroundImage = FromFile(CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & Encoding.ASCII.GetString(dr.Item("photo")).Replace("\", Path.DirectorySeparatorChar))
            Catch ex As Exception

            End Try
            ' The button text moves into its tooltip whenever the photo column is not null, even
            ' if the image failed to load.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty
        End If
        If Not Convert.IsDBNull(dr.Item("etat")) Then
            cbxEtat.SelectedItem = dr.Item("etat").ToString
        Else
            cbxEtat.SelectedItem = "En service"
        End If
        If Not Convert.IsDBNull(dr.Item("type")) Then
            cbxType.SelectedItem = dr.Item("type").ToString
        Else
            cbxType.SelectedItem = Nothing
        End If
        If Not Convert.IsDBNull(dr.Item("commentaire")) Then
            UcCommentaires.SetRtf(dr.Item("commentaire").ToString)
        End If
        If Not Convert.IsDBNull(dr.Item("statut")) Then
            statut = dr.Item("statut").ToString
        End If

    End Sub

    Private Sub Frm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Each repaint of the form calls UpdateRectangle with its Graphics.
        UpdateRectangle(e.Graphics, Me)
    End Sub

#End Region

#Region "Design"

    ''' <summary>
    ''' Only txtNom can return to error when emptied; the other controls are only ever flagged valid
    ''' here. Duplication and deletion enable saving as soon as every control is valid, even at
    ''' load, while the other modes keep it disabled at load.
    ''' </summary>
    Private Sub Design(ByVal evenenement As EventType)
        If txtNom.Text.Trim <> String.Empty Then
            SetStatus(Me.txtNom, StatusType.valide)
        Else
            SetStatus(Me.txtNom, StatusType.erreur)
        End If
        If cbxAquarium.SelectedValue IsNot Nothing Then
            SetStatus(Me.cbxAquarium, StatusType.valide)
        End If
        If cbxMag.SelectedValue IsNot Nothing Then
            SetStatus(Me.cbxMag, StatusType.valide)
        End If
        If cbxPosition.SelectedItem IsNot Nothing Then
            SetStatus(Me.cbxPosition, StatusType.valide)
        End If
        If cbxType.SelectedItem IsNot Nothing Then
            SetStatus(Me.cbxType, StatusType.valide)
        End If
        If cbxEtat.SelectedItem IsNot Nothing Then
            SetStatus(Me.cbxEtat, StatusType.valide)
        End If
        Select Case inputModeOuverture
            Case MODE_DUPLICATION
                If AllControlsIsValid(Me) = False Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If
            Case MODE_SUPPRESSION
                If AllControlsIsValid(Me) = False Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If
            Case Else
                If evenenement = EventType.Chargement Then
                    btnEnregistrer.Enabled = False
                Else
                    If AllControlsIsValid(Me) = False Then
                        btnEnregistrer.Enabled = False
                    Else
                        btnEnregistrer.Enabled = True
                    End If
                End If
        End Select
        ' Forces a repaint, which runs Frm_Paint.
        Me.Refresh()
    End Sub

#End Region

#Region "Photo"

    Private Sub BtnPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhoto.Click
        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty
        If ofdPhoto.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' The thumbnail is created and discarded at once. Any exception from loading the
                ' file or from the thumbnail sends control to the fallback, which assigns
                ' Image.FromFile directly.
                Dim img As Image = FromFile(ofdPhoto.FileName)
                img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero).Dispose()
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = img
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    btnPhoto.BackgroundImage = Image.FromFile(ofdPhoto.FileName)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex2 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            End Try
            ' Design runs again after every accepted dialog, whether or not the image could be
            ' loaded.
            Design(EventType.ChangementChamp)
        End If
    End Sub

#End Region

#Region "Field"

    Private Sub Field_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNom.TextChanged, txtTaille.ValueChanged, txtPrix.ValueChanged, _
    cbxMag.SelectedIndexChanged, cbxAquarium.SelectedIndexChanged, cbxPosition.SelectedIndexChanged, _
    dtpDate.ValueChanged, UcCommentaires.RichtextChanged, UcCommentaires.ToolBarClick, _
    txtQuantite.ValueChanged, cbxType.SelectedIndexChanged, cbxEtat.SelectedIndexChanged
        ' Shared by every editable control, so any change re-runs validation and the save-button
        ' decision.
        Design(EventType.ChangementChamp)
    End Sub

#End Region

#Region "Google"

    Private Sub LinkGoogleImage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked
        ' The preview dialog receives selection mode, a prompt, the type "DECORATION" and the
        ' current name as the search text.
        frmPreviewImageGoogle.inputModeOuverture = MODE_SELECTION
        frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.selectionImageFeminin, My.Resources.DecorationSingulier)
        frmPreviewImageGoogle.inputType = "DECORATION"
        frmPreviewImageGoogle.inputValeur = txtNom.Text

        frmPreviewImageGoogle.ShowDialog()
        If Not outputImageGoogle Is Nothing Then
            Try
                ' A new Bitmap is drawn from outputImageGoogle, so the button holds its own image;
                ' the thumbnail step and fallback follow the same pattern as BtnPhoto_Click.
                Dim img As Image = New Bitmap(outputImageGoogle)
                img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero).Dispose()
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = img
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    btnPhoto.BackgroundImage = New Bitmap(outputImageGoogle)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex2 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            End Try
            Design(EventType.ChangementChamp)
        End If
        ' The preview form is disposed and cleared after each use.
        frmPreviewImageGoogle.Dispose()
        frmPreviewImageGoogle = Nothing
    End Sub

#End Region

    ''' <summary>
    ''' Part of IFormBase; this form does nothing on refresh.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub

    Private Sub CbxCauseDeces_SelectedIndexChanged(sender As Object, e As EventArgs)
        Design(EventType.ChangementChamp)
    End Sub

    Private Sub BtnMagasin_Click(sender As Object, e As EventArgs) Handles btnMagasin.Click
        ' The shop selected before the dialog opens is remembered, or 0 if none, and reselected
        ' after the list is rebound. Unlike in Load, the handler stays attached here, so rebinding
        ' also runs Design.
        Dim previousIdMag As Integer = 0
        If cbxMag.SelectedValue IsNot Nothing Then
            previousIdMag = cbxMag.SelectedValue
        End If
        frmMagasinListe.Close()
        frmMagasinListe.ShowDialog()
        frmMagasinListe.Dispose()
        frmMagasinListe = Nothing
        cbxMag.DataSource = GetMagasinTrieeFavorisNom()
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        cbxMag.SelectedValue = previousIdMag
    End Sub
End Class
