' Detail form for one coral row in the Coraux table, opened in the mode given by
' inputModeOuverture (creation, duplication, modification, view, delete or silent multiple
' delete), with inputValeur holding the row's numIdCoraux. Form_Load binds the shop, tank and
' scientific-name lists, then loads the row into the controls through AlimChampsAvecDataRow where
' a row exists. Each edit calls Design, which marks required fields and turns the save button on
' or off. BtnEnregistrer_Click writes the controls back through AlimDataRowAvecChamps, which also
' decides the statut value, and then saves the database. The photo is kept as a GIF file on disk,
' and only its relative path is stored in the row.
Option Explicit On

Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.IO
Imports Obmetor
Imports Obmetor.Common

Public Class frmCorauxDetail
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    Public inputModeOuverture As String = String.Empty
    Public inputValeur As String = String.Empty
    ''' <summary>
    ''' When set in creation mode, this tank id is preselected and the tank list is locked.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    ''' <summary>
    ''' Read after the Google image dialog closes; when it is not Nothing, it becomes the photo.
    ''' </summary>
    Public outputImageGoogle As Bitmap = Nothing
    ''' <summary>
    ''' Row index in lstCoraux where the next name search starts; shared by the next and previous
    ''' search buttons.
    ''' </summary>
    Dim compteur As Integer = 0
    ''' <summary>
    ''' Direction of the last search ("suivant" or "precedent"), used to step compteur past the
    ''' current match when the direction changes.
    ''' </summary>
    Dim rechercheAvant As String = String.Empty
    ''' <summary>
    ''' Status written to the row; loaded from the row, set per mode, and recomputed from the death
    ''' date in AlimDataRowAvecChamps.
    ''' </summary>
    Public statut As String = String.Empty

#Region "Procédures évènementielles"

    ''' <summary>
    ''' Appel de l'aide
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="hlpevent"></param>
    ''' <remarks></remarks>
    Private Sub FrmCorauxDetail_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Common.FonctionsCommunes.ExecuteShellWiki("Coraux", String.Empty)
    End Sub

    ''' <summary>
    ''' Chargement du formulaire
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        cbxNomSci.DisplayMember = "nomSci"
        cbxNomSci.ValueMember = "nomSci"

        ' Handlers are detached while each DataSource is assigned, so binding does not run Design
        ' or the name lookup before the form is filled.
        RemoveHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged
        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom
        AddHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged

        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        ' Only active tanks of the sea-water type are offered, sorted by name.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif' and type=" & "'" & FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.Resources.aquaEauDeMer) & "'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        RemoveHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged
        cbxNomSci.DataSource = mainForm.BddTemp1.lstCoraux.Select("", "nomSci ASC")
        AddHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged

        lblEuro.Text = ConstantesCommunes.DEVISE

        ' The item texts must match what PositionCorauxTraduction returns, because
        ' AlimChampsAvecDataRow selects the stored position by its text.
        cbxPosition.Items.Clear()
        cbxPosition.Items.Add(My.Resources.Resources.avantBas)
        cbxPosition.Items.Add(My.Resources.Resources.avantMiHauteur)
        cbxPosition.Items.Add(My.Resources.Resources.avantHaut)
        cbxPosition.Items.Add(My.Resources.Resources.milieuBas)
        cbxPosition.Items.Add(My.Resources.Resources.milieuMiHauteur)
        cbxPosition.Items.Add(My.Resources.Resources.milieuHaut)
        cbxPosition.Items.Add(My.Resources.Resources.arriereBas)
        cbxPosition.Items.Add(My.Resources.Resources.arriereMiHauteur)
        cbxPosition.Items.Add(My.Resources.Resources.arriereHaut)
        cbxPosition.Items.Add(My.Resources.Resources.indetermine)

        Me.Text = Me.Text & " - " & inputModeOuverture
        btnDetails.Enabled = False

        ' Google image search needs a connection, so the link is disabled when offline.
        If Not DalmeNia.FonctionsDalmeNia.IsConnected Then
            linkGoogleImage.Enabled = False
        End If

        Dim toolTip1 As New System.Windows.Forms.ToolTip()

        'Set up the delays for the ToolTip.
        toolTip1.AutoPopDelay = 8000
        toolTip1.InitialDelay = 1000
        toolTip1.ReshowDelay = 500
        toolTip1.ShowAlways = True

        toolTip1.SetToolTip(btnRechercherNomSciSuivant, My.Resources.Resources.nomCorauxNomScientifique)
        toolTip1.SetToolTip(btnRechercherNomSciPrecedent, My.Resources.Resources.nomCorauxNomScientifique)

        Select Case inputModeOuverture

            Case ConstantesCommunes.MODE_CREATION
                ' A tank passed in by the caller fixes the tank; otherwise the configured default
                ' tank is used when one is set.
                If inputNumIdAqua <> String.Empty Then
                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                    cbxAquarium.Enabled = False
                Else
                    If ConstantesCommunes.NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then
                        cbxAquarium.SelectedValue = CInt(ConstantesCommunes.NUMID_AQUARIUM_PAR_DEFAUT)
                    End If
                End If

                ' If neither gave a selection, the tank is flagged as still required.
                If cbxAquarium.SelectedValue Is Nothing Then
                    Common.FonctionsCommunes.SetStatus(cbxAquarium, ConstantesCommunes.StatusType.Request)
                End If

                ' A new coral cannot have a death date or cause yet.
                dtpDateDeces.Enabled = False
                cbxCauseDeces.Enabled = False

                Common.FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.Request)
                Common.FonctionsCommunes.SetStatus(cbxMag, ConstantesCommunes.StatusType.Request)
                Common.FonctionsCommunes.SetStatus(cbxPosition, ConstantesCommunes.StatusType.Request)

                statut = "Actif"


            Case ConstantesCommunes.MODE_MODIFICATION
                Dim dr As DataRow = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Coraux, "numIdCoraux", inputValeur)
                AlimChampsAvecDataRow(dr)

                txtQuantite.Visible = False
                lblQuantite.Visible = False


            Case ConstantesCommunes.MODE_DUPLICATION

                Dim dr As DataRow = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Coraux, "numIdCoraux", inputValeur)
                AlimChampsAvecDataRow(dr)

                txtQuantite.Visible = True
                lblQuantite.Visible = True


            Case ConstantesCommunes.MODE_VISUALISATION
                Dim dr As DataRow = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Coraux, "numIdCoraux", inputValeur)
                AlimChampsAvecDataRow(dr)

                ' The EnabledChanged handler is detached while all controls are disabled;
                ' otherwise disabling the cause combo would clear the cause just loaded from the
                ' row.
                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                Common.FonctionsCommunes.AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged

                txtQuantite.Visible = False
                lblQuantite.Visible = False


            Case ConstantesCommunes.MODE_SUPPRESSION

                Dim dr As DataRow = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Coraux, "numIdCoraux", inputValeur)
                AlimChampsAvecDataRow(dr)

                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                Common.FonctionsCommunes.AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged

                txtQuantite.Visible = False
                lblQuantite.Visible = False

                ' Only the comment editor stays usable, so a comment can be added to the deletion.
                UcCommentaires.Enabled = True

                btnEnregistrer.Text = My.Resources.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.Resources.supprimer
                statut = "Inactif"

            ' Runs without user input: the row is filled back from the controls, forced to
            ' Inactif, saved, and the form closes before it is shown.
            Case ConstantesCommunes.MODE_SUPPRESSION_MULTIPLE
                Dim dr As DataRow = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Coraux, "numIdCoraux", inputValeur)
                AlimChampsAvecDataRow(dr)

                dr = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Coraux, "numIdCoraux", inputValeur)

                dr.BeginEdit()

                AlimDataRowAvecChamps(dr)
                ' AlimDataRowAvecChamps sets statut from the death date only, because this mode is
                ' not MODE_SUPPRESSION, so Inactif must be forced here after that call.
                statut = "Inactif"
                dr("statut") = statut

                dr.EndEdit()
                dr.AcceptChanges()

                FonctionsPrideLio.EnregistrerBaseDeDonnees()

                Me.Close()

            Case Else
                MsgBox(My.Resources.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
        End Select
        Me.Visible = True
        ' With the Resize event, Design leaves the save button off in creation, modification and
        ' view, so it turns on only after a first change; duplication and delete check validity at
        ' once.
        Design(ConstantesCommunes.EventType.Resize)
    End Sub

    ''' <summary>
    ''' Bouton Enregistrer
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click

        ' Disabled at once so that a second click cannot write the rows twice.
        btnEnregistrer.Enabled = False

        If inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            Dim dr As DataRow
            ' One new row is added per unit of quantity: 3 gives iterations 0, 1 and 2, so three
            ' identical rows; 0 gives none.
            For i As Integer = 0 To CInt(txtQuantite.Value - 1)
                dr = mainForm.Bdd1.Coraux.NewRow
                AlimDataRowAvecChamps(dr)
                ' A row that fails to be added only shows its error; the remaining copies are
                ' still added.
                Try
                    mainForm.Bdd1.Coraux.Rows.Add(dr)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try
            Next i

            Me.Close()

        ElseIf inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION Then

            Dim dr As DataRow = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Coraux, "numIdCoraux", inputValeur)

            dr.BeginEdit()

            AlimDataRowAvecChamps(dr)

            dr.EndEdit()
            ' AcceptChanges leaves the row Unchanged before the save call below.
            dr.AcceptChanges()

        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then

            Dim dr As DataRow = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Coraux, "numIdCoraux", inputValeur)

            dr.BeginEdit()

            AlimDataRowAvecChamps(dr)

            dr.EndEdit()
            dr.AcceptChanges()

            Me.Close()

        End If

        ' Runs for every mode, after Close, since Close does not end this handler.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
    End Sub

    ''' <summary>
    ''' Marks a coral inactive directly in the table and saves, without using any control of the
    ''' form.
    ''' </summary>
    Public Sub SupprimerCoraux(numIdCoraux As Integer)

        Dim dr As DataRow = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Coraux, "numIdCoraux", numIdCoraux.ToString())

        dr.BeginEdit()

        dr("statut") = "Inactif"

        dr.EndEdit()
        dr.AcceptChanges()

        FonctionsPrideLio.EnregistrerBaseDeDonnees()
    End Sub

    ''' <summary>
    ''' Bouton Quitter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Alimente un DataRow avec les champs du formulaire
    ''' </summary>
    ''' <param name="dr"></param>
    ''' <remarks></remarks>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)

        ' With no shop, or no tank on a new row, 0 is stored rather than DBNull.
        If cbxMag.SelectedValue Is Nothing Then
            dr("numIdMag") = 0
        Else
            dr("numIdMag") = cbxMag.SelectedValue
        End If

        If cbxAquarium.SelectedValue Is Nothing Then
            If dr.RowState = DataRowState.Detached Then
                dr("numIdAqua") = 0
            End If
        Else
            dr("numIdAqua") = cbxAquarium.SelectedValue
        End If

        dr("nom") = txtNom.Text

        If cbxNomSci.SelectedValue Is Nothing Then
            dr("nomSci") = System.DBNull.Value
        Else
            ' The displayed name is turned back into its stored French form before writing.
            dr("nomSci") = FonctionsPrideLio.IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString)
        End If

        If cbxPosition.SelectedItem Is Nothing Then
            dr("position") = System.DBNull.Value
        Else
            dr("position") = FonctionsPrideLio.PositionCorauxEnFrancais(cbxPosition.SelectedItem.ToString)
        End If

        dr("taille") = txtTaille.Value
        dr("prix") = txtPrix.Value

        dr("dateAchat") = Common.FonctionsCommunes.DateToString(dtpDate.Value)

        ' The photo is written as a GIF named after the row's numIdCoraux, and the row stores the
        ' relative path as ASCII bytes; a write failure only shows a message, and photo keeps its
        ' previous value.
        If Not btnPhoto.BackgroundImage Is Nothing Then
            Try
                Using bmp As New Bitmap(btnPhoto.BackgroundImage)
                    bmp.Save(ConstantesCommunes.CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & "coraux" & Path.DirectorySeparatorChar & dr("numIdCoraux").ToString & ".gif", ImageFormat.Gif)
                End Using
                dr("photo") = System.Text.Encoding.ASCII.GetBytes("coraux" & Path.DirectorySeparatorChar & dr("numIdCoraux").ToString & ".gif")
            Catch ex As Exception
                MsgBox("Erreur lors de l'enregistrement de l'image" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try
        End If

        ' Status rule: a checked death date gives Mort, and an unchecked one gives Actif; in
        ' delete mode, both give Inactif. A checked date equal to DateTime.MinValue changes
        ' neither dateDeces nor statut.
        If dtpDateDeces.Checked Then
            If dtpDateDeces.Value <> DateTime.MinValue Then
                dr("dateDeces") = Common.FonctionsCommunes.DateToString(dtpDateDeces.Value)
                If inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
                    statut = "Inactif"
                Else
                    statut = "Mort"
                End If
            End If
        Else
            dr("dateDeces") = System.DBNull.Value
            If inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
                statut = "Inactif"
            Else
                statut = "Actif"
            End If
        End If

        ' The cause is empty when the combo is disabled, because CbxCauseDeces_EnabledChanged
        ' clears it.
        If cbxCauseDeces.SelectedItem Is Nothing Then
            dr("causeDeces") = System.DBNull.Value
        Else
            dr("causeDeces") = cbxCauseDeces.SelectedItem.ToString()
        End If

        dr("commentaire") = UcCommentaires.GetRtf

        dr("statut") = statut

    End Sub

    ''' <summary>
    ''' Alimente les champs du formulaire avec un datarow
    ''' </summary>
    ''' <param name="dr"></param>
    ''' <remarks></remarks>
    Private Sub AlimChampsAvecDataRow(ByVal dr As DataRow)

        ' Fills the controls from a stored row; a DBNull column leaves its control as it was.
        cbxMag.SelectedValue = dr("numIdMag")
        cbxAquarium.SelectedValue = dr("numIdAqua")
        txtNom.Text = dr("nom").ToString
        If Not Convert.IsDBNull(dr("nomSci")) Then
            ' The stored French value is translated before selection so that it matches the
            ' displayed list.
            cbxNomSci.SelectedValue = FonctionsPrideLio.IndetermineeTraduction(dr("nomSci").ToString)
        End If
        If Not Convert.IsDBNull(dr("position")) Then
            cbxPosition.SelectedItem = FonctionsPrideLio.PositionCorauxTraduction(dr("position").ToString)
        End If
        If Not Convert.IsDBNull(dr("taille")) Then
            ' A value that cannot convert to Decimal, or that the control rejects, shows 0
            ' instead.
            Try
                txtTaille.Value = CDec(dr("taille"))
            Catch ex As Exception
                txtTaille.Value = 0
            End Try
        End If
        If Not Convert.IsDBNull(dr("prix")) Then
            Try
                txtPrix.Value = CDec(dr("prix"))
            Catch ex As Exception
                txtPrix.Value = 0
            End Try
        End If
        If Not Convert.IsDBNull(dr("dateAchat")) Then
            dtpDate.Value = Common.FonctionsCommunes.StringToDate(dr("dateAchat").ToString)
        End If
        If Not Convert.IsDBNull(dr("photo")) Then

            Try
                If Not btnPhoto.BackgroundImage Is Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                ' The stored path is turned from bytes back into text, and each backslash is
                ' replaced by the platform separator before it is joined to the image folder.
                btnPhoto.BackgroundImage = Common.FonctionsCommunes.FromFile(ConstantesCommunes.CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & System.Text.Encoding.ASCII.GetString(CType(dr("photo"), Byte())).Replace("\", Path.DirectorySeparatorChar))
            Catch ex As Exception
            End Try

            ' The button's caption moves into a tooltip so that it does not cover the image.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty
        End If
        If Not Convert.IsDBNull(dr("dateDeces")) Then
            dtpDateDeces.Value = Common.FonctionsCommunes.StringToDate(dr("dateDeces").ToString)
        End If
        If Not Convert.IsDBNull(dr("causeDeces")) Then
            cbxCauseDeces.SelectedItem = dr("causeDeces").ToString()
        End If
        If Not Convert.IsDBNull(dr("commentaire")) Then
            UcCommentaires.SetRtf(dr("commentaire").ToString())
        End If
        If Not Convert.IsDBNull(dr("statut")) Then
            statut = dr("statut").ToString
        End If
    End Sub

    ''' <summary>
    ''' Rafraichissement de l'affichage du formulaire
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Common.FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

    ''' <summary>
    ''' Design du formulaire selon le contexte
    ''' </summary>
    ''' <param name="evenement"></param>
    ''' <remarks></remarks>
    Private Sub Design(ByVal evenement As ConstantesCommunes.EventType)

        ' Each required control gets OK once it has a value; otherwise the name is set back to
        ' Request.
        If txtNom.Text.Trim() <> String.Empty Then
            Common.FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.OK)
        Else
            Common.FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.Request)
        End If

        If Not cbxAquarium.SelectedValue Is Nothing Then
            Common.FonctionsCommunes.SetStatus(cbxAquarium, ConstantesCommunes.StatusType.OK)
        End If

        If Not cbxMag.SelectedValue Is Nothing Then
            Common.FonctionsCommunes.SetStatus(cbxMag, ConstantesCommunes.StatusType.OK)
        End If

        If cbxPosition.SelectedItem IsNot Nothing Then
            Common.FonctionsCommunes.SetStatus(cbxPosition, ConstantesCommunes.StatusType.OK)
        End If

        ' Duplication and delete always check validity; in the other modes, a Resize call disables
        ' saving, and any other event checks validity.
        If inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            If Not Common.FonctionsCommunes.AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            If Not Common.FonctionsCommunes.AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        ElseIf evenement = ConstantesCommunes.EventType.Resize Then
            btnEnregistrer.Enabled = False
        Else
            If Not Common.FonctionsCommunes.AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        End If

        ' Refresh repaints the form, so Frm_Paint runs again with the updated statuses.
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Bouton déclanchant l'ajout ou le remplacement de la photo d'un coraux
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhoto.Click

        ofdPhoto.Filter = My.Resources.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty

        If ofdPhoto.ShowDialog = DialogResult.OK Then
            Try
                Dim img As Image
                img = Common.FonctionsCommunes.FromFile(ofdPhoto.FileName)
                ' The thumbnail is built and then discarded, so its only effect is that an image
                ' that cannot be scaled throws here and takes the fallback path below.
                img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero).Dispose()
                If Not btnPhoto.BackgroundImage Is Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                End If
                btnPhoto.BackgroundImage = img
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception

                ' Fallback: the file is loaded with Image.FromFile, and failing that, an error is
                ' shown.
                Try
                    btnPhoto.BackgroundImage = Image.FromFile(ofdPhoto.FileName)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex2 As Exception
                    MsgBox(My.Resources.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try
            End Try
            ' Design runs even if loading failed, to update the save button.
            Design(ConstantesCommunes.EventType.Click)
        End If
    End Sub

    ''' <summary>
    ''' Evènement contrôle ayant changé
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Field_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNom.TextChanged,
        txtPrix.ValueChanged, cbxAquarium.SelectedIndexChanged, cbxMag.SelectedIndexChanged, UcCommentaires.RichtextChanged, dtpDate.ValueChanged, txtNomCommun.TextChanged,
        txtTaille.ValueChanged, cbxPosition.SelectedIndexChanged, txtQuantite.ValueChanged, UcCommentaires.ToolBarClick
        ' Any edit to the listed fields re-evaluates the required fields and the save button.
        Design(ConstantesCommunes.EventType.Click)
    End Sub

    ''' <summary>
    ''' Recherche du nom scientifique
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CbxNomSci_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxNomSci.SelectedIndexChanged

        ' Finds the lstCoraux row whose nomSci matches the selection and copies it into the name
        ' fields.
        For i As Integer = 0 To mainForm.BddTemp1.lstCoraux.Rows.Count - 1 Step 1
            If Not cbxNomSci.SelectedValue Is Nothing AndAlso
                cbxNomSci.SelectedValue.ToString() = mainForm.BddTemp1.lstCoraux.Rows(i)("nomSci").ToString Then
                ' An existing name is kept; only an empty name is filled with the scientific name.
                If Trim(txtNom.Text) = String.Empty Then
                    txtNom.Text = mainForm.BddTemp1.lstCoraux.Rows(i)("nomSci").ToString
                End If
                txtNomCommun.Text = mainForm.BddTemp1.lstCoraux.Rows(i)("nomSci").ToString
                ' Details stay disabled for the undetermined entry, since there is no species to
                ' show.
                If FonctionsPrideLio.IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString()) = FonctionsPrideLio.INDETERMINE_FR Then
                    btnDetails.Enabled = False
                    Exit For
                Else
                    btnDetails.Enabled = True
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Bouton recherche du nom scientifique suivant
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnRechercherNomSciSuivant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRechercherNomSciSuivant.Click

        ' Case-insensitive substring search forward from compteur, using the trimmed name text.
        If Trim(txtNom.Text) <> String.Empty Then

            Dim i As Integer = 0

            ' After a backward search, compteur sits two below the match's successor: a match at 3
            ' left compteur at 2, and adding 2 gives 4, so the search resumes past row 3.
            If rechercheAvant = "precedent" Then
                compteur += 2
                If compteur > mainForm.BddTemp1.lstCoraux.Rows.Count - 1 Then
                    compteur = 0
                End If
            End If

            For i = compteur To mainForm.BddTemp1.lstCoraux.Rows.Count - 1 Step 1

                If mainForm.BddTemp1.lstCoraux.Rows(i)("nomSci").ToString.ToLower().Contains(Trim(txtNom.Text.ToLower())) Then
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstCoraux.Rows(i)("nomSci").ToString
                    ' With matches at rows 1 and 3, clicks find 1 (compteur 2), then 3 (compteur
                    ' 4), then none.
                    compteur = i + 1
                    Exit For
                End If

            Next

            ' On a normal loop end, i equals Count, and also when the table is empty, so reaching
            ' the end shows the message and restarts from row 0.
            If i > mainForm.BddTemp1.lstCoraux.Rows.Count - 1 Then
                MsgBox(String.Format(My.Resources.Resources.plusAucuneTrouveDebut, My.Resources.Resources.corauxSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
                compteur = 0
            End If

            rechercheAvant = "suivant"

        End If

    End Sub

    ''' <summary>
    ''' Bouton recherche du nom scientifique précédent
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnRechercherNomSciPrecedent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRechercherNomSciPrecedent.Click

        If Trim(txtNom.Text) <> String.Empty Then

            Dim i As Integer = 0

            ' Coming from a forward search (compteur is match plus 1), subtracting 2 skips the
            ' current match: after a match at 3, compteur goes 4 to 2 and finds row 1.
            If rechercheAvant <> "precedent" Then
                compteur -= 2
                ' Below zero, the search wraps to the last row.
                If compteur < 0 Then
                    compteur = mainForm.BddTemp1.lstCoraux.Rows.Count - 1
                End If
            End If

            For i = compteur To 0 Step -1

                If mainForm.BddTemp1.lstCoraux.Rows(i)("nomSci").ToString.ToLower().Contains(Trim(txtNom.Text.ToLower())) Then
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstCoraux.Rows(i)("nomSci").ToString
                    compteur = i - 1
                    Exit For
                End If

            Next

            ' A backward loop that finishes without a match leaves i at -1; the message is then
            ' shown and the search restarts from the last row.
            If i < 0 Then
                MsgBox(String.Format(My.Resources.Resources.plusAucuneTrouveFin, My.Resources.Resources.corauxSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
                compteur = mainForm.BddTemp1.lstCoraux.Rows.Count - 1
            End If

            rechercheAvant = "precedent"
        End If

    End Sub

    ''' <summary>
    ''' Ajout d'une image Google
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LinkGoogleImage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked

        frmPreviewImageGoogle.inputModeOuverture = ConstantesCommunes.MODE_SELECTION
        frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.Resources.selectionImageMasculin, My.Resources.Resources.corauxSingulier)
        frmPreviewImageGoogle.inputType = "CORAUX"

        ' At index 0 or with no selection, the typed name is the search term; otherwise the
        ' scientific name is used.
        If cbxNomSci.SelectedIndex = 0 OrElse cbxNomSci.SelectedValue Is Nothing Then
            frmPreviewImageGoogle.inputValeur = txtNom.Text
        Else
            frmPreviewImageGoogle.inputValeur = cbxNomSci.SelectedValue.ToString()
        End If

        frmPreviewImageGoogle.ShowDialog()

        If Not outputImageGoogle Is Nothing Then
            Try
                Dim img As Image
                img = New Bitmap(outputImageGoogle)
                ' As in BtnPhoto_Click, the discarded thumbnail only decides whether the plain
                ' copy fallback is taken.
                img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero).Dispose()
                If Not btnPhoto.BackgroundImage Is Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                End If
                btnPhoto.BackgroundImage = img
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception

                Try
                    btnPhoto.BackgroundImage = New Bitmap(outputImageGoogle)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex2 As Exception
                    MsgBox(My.Resources.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try
            End Try

            Design(ConstantesCommunes.EventType.Click)
        End If

        ' Resetting the default instance makes the next use create a fresh preview form.
        frmPreviewImageGoogle.Dispose()
        My.Forms.frmPreviewImageGoogle = Nothing

    End Sub

    ''' <summary>
    ''' Bouton Détails sur un nom scientifique
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click

        ' Enabled only after a non-undetermined name is chosen, so SelectedValue is set here.
        Dim mainFormVelreTraFrm As VelreTra.mainFormVelreTra = New VelreTra.mainFormVelreTra
        mainFormVelreTraFrm.inputOnglet = VelreTra.mainFormVelreTra.InputType.Coraux
        mainFormVelreTraFrm.inputNomSci = cbxNomSci.SelectedValue.ToString()
        mainFormVelreTraFrm.ShowDialog()

        mainFormVelreTraFrm.Dispose()
    End Sub

    ''' <summary>
    ''' Nothing to do here; the interface member is a no-op for this form.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData

    End Sub

#End Region

    ''' <summary>
    ''' Keyboard and mouse actions on the death date also rerun the check, so the cause combo
    ''' follows the date's checkbox.
    ''' </summary>
    Private Sub DtpDateDeces_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpDateDeces.KeyUp
        DtpDateDeces_ValueChanged(dtpDateDeces, New System.EventArgs)
    End Sub

    Private Sub DtpDateDeces_MouseUp(sender As Object, e As MouseEventArgs) Handles dtpDateDeces.MouseUp
        DtpDateDeces_ValueChanged(dtpDateDeces, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Evènement activation/désactivation date et cause du décès
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DtpDateDeces_ValueChanged(sender As Object, e As System.EventArgs) Handles dtpDateDeces.ValueChanged
        If dtpDateDeces.Checked Then
            cbxCauseDeces.Enabled = True
        Else
            cbxCauseDeces.Enabled = False
        End If
    End Sub

    Private Sub CbxCauseDeces_EnabledChanged(sender As Object, e As EventArgs) Handles cbxCauseDeces.EnabledChanged
        If cbxCauseDeces.Enabled Then
            ' Enabling the cause selects "Inconnue" by default, and disabling clears it, so a
            ' death date always comes with a cause and an unchecked one stores none.
            cbxCauseDeces.SelectedItem = "Inconnue"
        Else
            cbxCauseDeces.SelectedItem = Nothing
        End If
    End Sub

    Private Sub CbxCauseDeces_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxCauseDeces.SelectedIndexChanged
        Design(ConstantesCommunes.EventType.Click)
    End Sub

    Private Sub BtnMagasin_Click(sender As Object, e As EventArgs) Handles btnMagasin.Click

        ' The current shop id is kept so that it can be reselected after the shop list is edited;
        ' with no selection it stays 0.
        Dim id As New Integer

        If Not Me.cbxMag.SelectedValue Is Nothing Then
            id = CInt(Me.cbxMag.SelectedValue)
        End If

        With frmMagasinListe
            .Close()
            .ShowDialog()
            .Dispose()
        End With
        My.Forms.frmMagasinListe = Nothing

        ' The list is rebound because the shop dialog may have changed it; the display and value
        ' members are set again on the new source.
        Me.cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom
        Me.cbxMag.DisplayMember = "nom"
        Me.cbxMag.ValueMember = "numIdMag"

        Me.cbxMag.SelectedValue = id
    End Sub
End Class
