' Edits one row of mainForm.Bdd1.Alevin in a detail form whose behaviour is chosen by
' inputModeOuverture: creation, modification, duplication, read-only view, deletion, or a multiple
' deletion that runs entirely inside Load. Form_Load binds the lookup combos, then copies an
' existing row into the controls with AlimChampsAvecDataRow. BtnEnregistrer_Click copies the
' controls back with AlimDataRowAvecChamps and persists the data through
' FonctionsPrideLio.EnregistrerBaseDeDonnees. Field changes go through Design, which sets the
' status of mandatory fields and decides whether saving is allowed. Deletion never removes a row;
' it writes statut "Inactif". Callers set the input fields before showing the form.
Imports Obmetor
Imports Obmetor.Common.ConstantesCommunes

Public Class frmAlevinDetail
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    Sub New()
        InitializeComponent()
    End Sub

    ''Pré-requis
    'Input Mode Ouverture : mode d'ouverture de la fenêtre : lecture seule (commentaires, champs grisés) ou saisie possible
    'Input Valeur : valeur à afficher pour la lecture
    'Input Num Id Aqua : numéro Aquarium de base quand la création se fait depuis la fenêtre Détail d'un aquarium
    Public inputModeOuverture As String = String.Empty
    Public inputValeur As String = String.Empty
    Public inputNumIdAqua As String = String.Empty

    ''' <summary>
    ''' Read after the image preview dialog closes in LinkGoogleImage_LinkClicked; when it holds a
    ''' bitmap, a copy becomes the photo.
    ''' </summary>
    Public outputImageGoogle As Bitmap = Nothing

    ''' <summary>
    ''' Row index in lstPoissons where the next name search resumes, shared by both search buttons.
    ''' </summary>
    Private compteur As Integer = 0
    ''' <summary>
    ''' Last search direction, "suivant" or "precedent". When the user switches direction, the
    ''' search buttons shift compteur by 2 so the current match is skipped instead of found again.
    ''' </summary>
    Private rechercheAvant As String = String.Empty

    ''' <summary>
    ''' Value written to the statut column on save. Load sets "Actif" in creation and "Inactif" in
    ''' both deletion modes. In the other modes it keeps the row's own value from
    ''' AlimChampsAvecDataRow.
    ''' </summary>
    Public statut As String = String.Empty

    Private Sub FrmAlevinDetail_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles MyBase.HelpRequested
        ' F1 opens the help page "Alevins".
        Common.FonctionsCommunes.ExecuteShellWiki("Alevins", String.Empty)
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        cbxPere.DisplayMember = "nom"
        cbxPere.ValueMember = "numIdPoisson"
        cbxMere.DisplayMember = "nom"
        cbxMere.ValueMember = "numIdPoisson"
        cbxNomSci.DisplayMember = "nomSciCommun"
        cbxNomSci.ValueMember = "nomSci"
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"

        ' Assigning DataSource raises SelectedIndexChanged, so the handler is detached while the
        ' list is bound. This keeps Design from running before the other combos are filled.
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        ' Same detach as above: the species lookup would otherwise run while binding, before any
        ' row values are loaded.
        RemoveHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged
        cbxNomSci.DataSource = mainForm.BddTemp1.lstPoissons.Select(String.Empty, "nomSciCommun ASC")
        AddHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged

        ChargeSexe(cbxSexe)

        Text &= " - " & inputModeOuverture
        btnDetails.Enabled = False

        ' The image search link is disabled when DalmeNia.FonctionsDalmeNia.IsConnected reports no
        ' connection.
        If Not DalmeNia.FonctionsDalmeNia.IsConnected() Then
            linkGoogleImage.Enabled = False
        End If

        ' Both search buttons share one hint text.
        Dim toolTipRecherche As New System.Windows.Forms.ToolTip
        toolTipRecherche.AutoPopDelay = 8000
        toolTipRecherche.InitialDelay = 1000
        toolTipRecherche.ReshowDelay = 500
        toolTipRecherche.ShowAlways = True
        toolTipRecherche.SetToolTip(btnRechercherNomSciSuivant, My.Resources.nomAlevinNomScientifique)
        toolTipRecherche.SetToolTip(btnRechercherNomSciPrecedent, My.Resources.nomAlevinNomScientifique)

        Dim dr As DataRow

        Select Case inputModeOuverture
            Case MODE_CREATION
                ' Row numIdPoisson='0' is the "none" entry. Creation offers only active parents.
                ' The other modes list inactive fish too, so a stored parent that has since become
                ' inactive can still be selected and shown.
                cbxPere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or (sexe='Mâle' and statut='Actif')")
                cbxMere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or (sexe='Femelle' and statut='Actif')")

                'si un autre formulaire invoque ce formulaire, on aoaute en dur une valeur pour le champs NUMID_AQUARIUM_PAR_DEFAUT
                If inputNumIdAqua <> String.Empty Then
                    ' An aquarium passed by the caller is fixed and locked. Otherwise the
                    ' application default is used when there is one.
                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                    cbxAquarium.Enabled = False
                ElseIf Not NUMID_AQUARIUM_PAR_DEFAUT = String.Empty Then
                    cbxAquarium.SelectedValue = CInt(NUMID_AQUARIUM_PAR_DEFAUT)
                End If

                ' SelectedValue stays Nothing when the id matches no active aquarium, so the field
                ' is marked as a missing mandatory value.
                If cbxAquarium.SelectedValue Is Nothing Then
                    Common.FonctionsCommunes.SetStatus(cbxAquarium, StatusType.MANDATORY_ERROR)
                End If
                Common.FonctionsCommunes.SetStatus(txtNom, StatusType.MANDATORY_ERROR)
                Common.FonctionsCommunes.SetStatus(cbxSexe, StatusType.MANDATORY_ERROR)
                statut = "Actif"
            Case MODE_MODIFICATION
                cbxPere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or sexe='Mâle'")
                cbxMere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or sexe='Femelle'")

                dr = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", inputValeur)
                ' Modification, duplication, view and deletion all start from the stored row found
                ' by inputValeur.
                AlimChampsAvecDataRow(dr)

                ' Quantity only applies when new rows are added, so it is hidden here and shown
                ' only for duplication.
                txtQuantite.Visible = False
                lblQuantite.Visible = False
            Case MODE_DUPLICATION
                cbxPere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or sexe='Mâle'")
                cbxMere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or sexe='Femelle'")

                dr = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", inputValeur)
                AlimChampsAvecDataRow(dr)

                txtQuantite.Visible = True
                lblQuantite.Visible = True
            Case MODE_VISUALISATION
                cbxPere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or sexe='Mâle'")
                cbxMere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or sexe='Femelle'")

                dr = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", inputValeur)
                AlimChampsAvecDataRow(dr)

                ' View mode disables every control, so nothing can be edited or saved.
                Common.FonctionsCommunes.AllControlsDisabled(Me)

                txtQuantite.Visible = False
                lblQuantite.Visible = False
            Case MODE_SUPPRESSION
                cbxPere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or sexe='Mâle'")
                cbxMere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or sexe='Femelle'")

                dr = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", inputValeur)
                AlimChampsAvecDataRow(dr)

                Common.FonctionsCommunes.AllControlsDisabled(Me)

                txtQuantite.Visible = False
                lblQuantite.Visible = False

                ' Only the comment editor stays enabled in deletion mode, so the user can record
                ' why the row was removed.
                UcCommentaires.Enabled = True

                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                ' This must come after AlimChampsAvecDataRow, which would otherwise put the row's
                ' own statut back into this field.
                statut = "Inactif"
            Case MODE_SUPPRESSION_MULTIPLE
                cbxPere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or sexe='Mâle'")
                cbxMere.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or sexe='Femelle'")

                dr = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", inputValeur)
                AlimChampsAvecDataRow(dr)

                ' The row is read again and overwritten with the form's fields, with statut forced
                ' to "Inactif", then saved and the form closed. The user never sees or confirms
                ' anything.
                dr = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", inputValeur)
                dr.BeginEdit()
                statut = "Inactif"
                AlimDataRowAvecChamps(dr)
                dr.EndEdit()
                dr.AcceptChanges()

                FonctionsPrideLio.EnregistrerBaseDeDonnees()

                Me.Close()
            Case Else
                ' An unknown mode only shows an error; the form still opens with unbound parent
                ' combos.
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
        End Select

        Me.Visible = True
        ' FORM_LOAD leaves the save button disabled in creation and modification until a field
        ' changes.
        Design(EventType.FORM_LOAD)
    End Sub

    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click
        ' The button is disabled at once so a second click cannot save twice. Design turns it back
        ' on after the next field change.
        btnEnregistrer.Enabled = False

        Dim dr As DataRow

        If inputModeOuverture = MODE_CREATION OrElse inputModeOuverture = MODE_DUPLICATION Then 'On ajoute n lignes selon la valeur de quantite
            Dim i As Integer
            ' Adds txtQuantite.Value rows with identical field values. For example, 3 runs i = 0,
            ' 1, 2 and adds three rows, while 0 adds none. A failed Add shows its message and the
            ' loop moves on to the next row.
            For i = 0 To txtQuantite.Value - 1
                dr = mainForm.Bdd1.Alevin.NewRow
                AlimDataRowAvecChamps(dr)
                Try
                    mainForm.Bdd1.Alevin.Rows.Add(dr)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            Next
            Me.Close()
        ElseIf inputModeOuverture = MODE_MODIFICATION Then
            ' Modification updates the row in place, and the form stays open after saving.
            dr = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", inputValeur)
            dr.BeginEdit()
            AlimDataRowAvecChamps(dr)
            dr.EndEdit()
            dr.AcceptChanges()
        ElseIf inputModeOuverture = MODE_SUPPRESSION Then
            ' Deletion writes the fields back with statut "Inactif" set in Load, so the row is
            ' kept but marked inactive.
            dr = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", inputValeur)
            dr.BeginEdit()
            AlimDataRowAvecChamps(dr)
            dr.EndEdit()
            dr.AcceptChanges()

            Me.Close()
        End If

        ' Persists the data in every mode, including after Close in creation, duplication and
        ' deletion.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
    End Sub

    Public Sub SupprimerAlevin(ByVal numIdAlevin As Integer)
        ' Marks a row inactive by id without touching the form's controls, then persists. It can
        ' be called without showing the form.
        Dim dr As DataRow = Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", numIdAlevin.ToString)
        dr.BeginEdit()
        dr("statut") = "Inactif"
        dr.EndEdit()
        dr.AcceptChanges()

        FonctionsPrideLio.EnregistrerBaseDeDonnees()
    End Sub

    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Unselected ids are stored as 0 (the aquarium's on a new row only), and an unselected
    ''' species or sex as DBNull. Species and sex
    ''' are stored in French and translated back in AlimChampsAvecDataRow.
    ''' </summary>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)
        ' On an existing row an unselected aquarium leaves the stored id unchanged. Only a new
        ' (Detached) row gets 0.
        If cbxAquarium.SelectedValue Is Nothing Then
            If dr.RowState = DataRowState.Detached Then
                dr("numIdAqua") = 0
            End If
        Else
            dr("numIdAqua") = cbxAquarium.SelectedValue
        End If
        If cbxPere.SelectedValue Is Nothing Then
            dr("numIdMale") = 0
        Else
            dr("numIdMale") = cbxPere.SelectedValue
        End If
        If cbxMere.SelectedValue Is Nothing Then
            dr("numIdFemelle") = 0
        Else
            dr("numIdFemelle") = cbxMere.SelectedValue
        End If
        dr("nom") = txtNom.Text
        If cbxNomSci.SelectedValue Is Nothing Then
            dr("nomSci") = DBNull.Value
        Else
            dr("nomSci") = IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString)
        End If
        If cbxSexe.SelectedItem Is Nothing Then
            dr("sexe") = DBNull.Value
        Else
            dr("sexe") = SexeEnFrancais(cbxSexe.SelectedItem.ToString())
        End If
        dr("taille") = txtTaille.Value
        ' The date is stored as text through DateToString and read back with StringToDate.
        dr("dateNaissance") = Common.FonctionsCommunes.DateToString(dtpDate.Value)
        ' A copy of the displayed picture is written as a GIF named after numIdAlevin under
        ' CHEMIN_LOCAL_IMAGES/alevins. The column stores only that relative path as ASCII bytes,
        ' not the image. If saving fails, the message is shown and the rest of the row is still
        ' written.
        If btnPhoto.BackgroundImage IsNot Nothing Then
            Try

                Using NewImage As Bitmap = New Bitmap(btnPhoto.BackgroundImage)
                    NewImage.Save(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "alevins" & System.IO.Path.DirectorySeparatorChar & dr("numIdAlevin").ToString & ".gif", Imaging.ImageFormat.Gif)
                End Using

                dr("photo") = System.Text.Encoding.ASCII.GetBytes("alevins" & System.IO.Path.DirectorySeparatorChar & dr("numIdAlevin").ToString & ".gif")
            Catch ex As Exception
                MsgBox("Erreur lors de l'enregistrement de l'image" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        End If
        dr("commentaire") = UcCommentaires.GetRtf
        dr("statut") = statut
    End Sub

    Private Sub AlimChampsAvecDataRow(dr As DataRow)
        ' Fills the controls from a stored row. Nullable columns that hold DBNull are skipped, so
        ' the control keeps its designer value.
        cbxAquarium.SelectedValue = dr("numIdAqua")
        cbxPere.SelectedValue = dr("numIdMale")
        cbxMere.SelectedValue = dr("numIdFemelle")

        txtNom.Text = dr("nom").ToString
        If Not Convert.IsDBNull(dr("nomSci")) Then
            ' Stored species and sex are French values; the translate functions map them to the
            ' entries the combos hold.
            cbxNomSci.SelectedValue = IndetermineeTraduction(dr("nomSci").ToString)
        End If
        If Not Convert.IsDBNull(dr("sexe")) Then
            cbxSexe.SelectedItem = SexeTraduction(dr("sexe").ToString)
        End If
        If Not Convert.IsDBNull(dr("taille")) Then
            Try
                ' A taille that cannot be converted to Decimal shows as 0 instead of stopping the
                ' load.
                txtTaille.Value = CDec(dr("taille"))
            Catch ex As Exception
                txtTaille.Value = 0
            End Try
        End If
        If Not Convert.IsDBNull(dr("dateNaissance")) Then
            dtpDate.Value = Common.FonctionsCommunes.StringToDate(dr("dateNaissance").ToString)
        End If
        If Not Convert.IsDBNull(dr("photo")) Then
            Try
                ' The previous picture is disposed before it is replaced, which releases its
                ' resources.
                If Not btnPhoto.BackgroundImage Is Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                ' Decodes the stored relative path and swaps backslashes for the platform
                ' separator before loading it from CHEMIN_LOCAL_IMAGES. A load failure is ignored
                ' and leaves no picture.
                btnPhoto.BackgroundImage = Common.FonctionsCommunes.FromFile(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & System.Text.Encoding.ASCII.GetString(CType(dr("photo"), Byte())).Replace("\", System.IO.Path.DirectorySeparatorChar))
            Catch ex As Exception
            End Try
            ' The button caption moves to the tooltip and is cleared so it does not cover the
            ' picture. This happens even when the load failed.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty
        End If
        If Not Convert.IsDBNull(dr("commentaire")) Then
            UcCommentaires.SetRtf(dr("commentaire").ToString)
        End If
        If Not Convert.IsDBNull(dr("statut")) Then
            statut = dr("statut").ToString
        End If
    End Sub

    Private Sub Frm_Paint(sender As Object, e As Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Draws the field status markers; Design's Refresh triggers this.
        Common.FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

    Private Sub Design(evenenement As EventType)
        ' Recomputes field statuses and the save button state. Called on load, on every field
        ' change and after a photo change.
        If Not txtNom.Text.Trim = String.Empty Then
            Common.FonctionsCommunes.SetStatus(txtNom, StatusType.OK)
        Else
            Common.FonctionsCommunes.SetStatus(txtNom, StatusType.MANDATORY_ERROR)
        End If

        ' CType of a Nothing SelectedValue gives 0, so no selection and the "none" entry both
        ' disable the parent detail button.
        If CType(cbxPere.SelectedValue, Integer) = 0 Then
            btnPere.Enabled = False
        Else
            btnPere.Enabled = True
        End If

        If CType(cbxMere.SelectedValue, Integer) = 0 Then
            btnMere.Enabled = False
        Else
            btnMere.Enabled = True
        End If

        ' Aquarium and sex only switch to OK here. Their error status comes from Load in creation
        ' mode.
        If Not cbxAquarium.SelectedValue Is Nothing Then
            Common.FonctionsCommunes.SetStatus(cbxAquarium, StatusType.OK)
        End If

        If Not cbxSexe.SelectedItem Is Nothing Then
            Common.FonctionsCommunes.SetStatus(cbxSexe, StatusType.OK)
        End If

        ' Duplication and deletion can be saved straight after loading if every control is valid.
        ' Other modes need at least one change after load.
        If inputModeOuverture = MODE_DUPLICATION Then
            If Not Common.FonctionsCommunes.AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        ElseIf inputModeOuverture = MODE_SUPPRESSION Then
            If Not Common.FonctionsCommunes.AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        Else
            If evenenement = EventType.FORM_LOAD Then
                btnEnregistrer.Enabled = False
            ElseIf Not Common.FonctionsCommunes.AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        End If

        ' Forces a repaint so Frm_Paint redraws the status markers.
        Me.Refresh()
    End Sub

    Private Sub BtnPhoto_Click(sender As Object, e As EventArgs) Handles btnPhoto.Click
        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty

        If ofdPhoto.ShowDialog() = DialogResult.OK Then
            Try
                ' Loads the chosen file. The thumbnail is disposed at once, and if building it
                ' throws, the catch retries with Image.FromFile.
                Dim objImage As Image = Common.FonctionsCommunes.FromFile(ofdPhoto.FileName)
                Dim objThumb As Image = objImage.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero)
                objThumb.Dispose()
                ' The old picture is disposed before the new one takes its place.
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = objImage
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                'la ligne de code suivante paraît être redondante mais elle est utile
                'avec un fichier image de fond noir sous Windows 2000 / Windows Server 2000
                Try
                    btnPhoto.BackgroundImage = Image.FromFile(ofdPhoto.FileName)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch e1 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            End Try
            Design(EventType.FORM_FIELD_TEXTCHANGED)
        End If
    End Sub

    Private Sub Field_TextChanged(sender As Object, e As EventArgs) Handles cbxAquarium.SelectedIndexChanged, cbxPere.SelectedIndexChanged, cbxSexe.SelectedIndexChanged, cbxMere.SelectedIndexChanged, txtNom.TextChanged, txtNomCommun.TextChanged, txtTaille.ValueChanged, dtpDate.ValueChanged, txtQuantite.ValueChanged, UcCommentaires.RichtextChanged, UcCommentaires.ToolBarClick
        ' Every editable field routes here, so statuses and the save button follow each edit.
        Design(EventType.FORM_FIELD_TEXTCHANGED)
    End Sub

    Private Sub CbxNomSci_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxNomSci.SelectedIndexChanged
        Dim cpt As Integer
        ' Linear scan of lstPoissons for the row whose nomSci matches the selection.
        For cpt = 0 To mainForm.BddTemp1.lstPoissons.Rows.Count - 1
            If Not cbxNomSci.SelectedValue Is Nothing AndAlso cbxNomSci.SelectedValue.ToString = mainForm.BddTemp1.lstPoissons.Rows(cpt)("nomSci").ToString Then
                ' A name already typed by the user is kept; the common name always fills
                ' txtNomCommun.
                If Trim(txtNom.Text) = String.Empty Then
                    txtNom.Text = mainForm.BddTemp1.lstPoissons.Rows(cpt)("nomCommun").ToString
                End If
                txtNomCommun.Text = mainForm.BddTemp1.lstPoissons.Rows(cpt)("nomCommun").ToString
                ' The details button is enabled only for a determined species, since
                ' BtnDetails_Click looks up that scientific name.
                If IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString) = INDETERMINE_FR Then
                    btnDetails.Enabled = False
                Else
                    btnDetails.Enabled = True
                End If
                Exit For
            End If
        Next
    End Sub

    Private Sub BtnRechercherNomSciSuivant_Click(sender As Object, e As EventArgs) Handles btnRechercherNomSciSuivant.Click
        If Trim(txtNom.Text) = String.Empty Then
            Exit Sub
        End If

        Dim compteurTmp As Integer = 0

        ' Coming after a backward search, compteur points one row before the current match, so
        ' adding 2 restarts just after it. For example, after a backward match at row 1, compteur
        ' is 0 and becomes 2. Past the end it wraps to 0.
        If rechercheAvant = "precedent" Then
            compteur += 2
            If compteur > mainForm.BddTemp1.lstPoissons.Rows.Count - 1 Then
                compteur = 0
            End If
        End If

        ' Scans in table row order, not the sorted order of the combo. A match on nomSciCommun
        ' containing the name, ignoring case, is selected, and the next search starts one row
        ' further.
        For compteurTmp = compteur To mainForm.BddTemp1.lstPoissons.Rows.Count - 1
            If mainForm.BddTemp1.lstPoissons.Rows(compteurTmp)("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower)) Then
                cbxNomSci.SelectedValue = mainForm.BddTemp1.lstPoissons.Rows(compteurTmp)("nomSci").ToString
                compteur = compteurTmp + 1
                Exit For
            End If
        Next

        ' Running past the last row shows the message and restarts the next search from row 0.
        If compteurTmp > mainForm.BddTemp1.lstPoissons.Rows.Count - 1 Then
            MsgBox(String.Format(My.Resources.plusAucunTrouveDebut, My.Resources.alevinSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
            compteur = 0
        End If

        rechercheAvant = "suivant"
    End Sub

    Private Sub BtnRechercherNomSciPrecedent_Click(sender As Object, e As EventArgs) Handles btnRechercherNomSciPrecedent.Click
        If Trim(txtNom.Text) = String.Empty Then
            Exit Sub
        End If
        Dim compteurTmp As Integer = 0
        ' Mirror of the forward case. After a forward match at row 3, compteur is 4, and
        ' subtracting 2 gives 2, one row before the match. Below 0 it wraps to the last row.
        If rechercheAvant <> "precedent" Then
            compteur -= 2
            If compteur < 0 Then
                compteur = mainForm.BddTemp1.lstPoissons.Rows.Count - 1
            End If
        End If

        ' Scans backwards; after a match, compteur is left one row before it.
        For compteurTmp = compteur To 0 Step -1
            If mainForm.BddTemp1.lstPoissons.Rows(compteurTmp)("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower)) Then
                cbxNomSci.SelectedValue = mainForm.BddTemp1.lstPoissons.Rows(compteurTmp)("nomSci").ToString
                compteur = compteurTmp - 1
                Exit For
            End If
        Next

        ' Running past row 0 shows the message and restarts the next search from the last row.
        If compteurTmp < 0 Then
            MsgBox(String.Format(My.Resources.plusAucunTrouveFin, My.Resources.alevinSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
            compteur = mainForm.BddTemp1.lstPoissons.Rows.Count - 1
        End If

        rechercheAvant = "precedent"
    End Sub

    Private Sub LinkGoogleImage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked
        ' The preview form is driven through its default instance; its inputs are set before
        ' ShowDialog.
        frmPreviewImageGoogle.inputModeOuverture = MODE_SELECTION
        frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.selectionImageMasculin, My.Resources.alevinSingulier)
        frmPreviewImageGoogle.inputType = "ALEVIN"
        ' With the first entry or no species selected, the search term uses the typed name;
        ' otherwise it uses the scientific name.
        If cbxNomSci.SelectedIndex = 0 OrElse cbxNomSci.SelectedValue Is Nothing Then
            frmPreviewImageGoogle.inputValeur = My.Resources.alevinSingulier & " " & txtNom.Text
        Else
            frmPreviewImageGoogle.inputValeur = My.Resources.alevinSingulier & " " & cbxNomSci.SelectedValue.ToString
        End If

        frmPreviewImageGoogle.ShowDialog()

        If outputImageGoogle IsNot Nothing Then
            Try
                ' The result is copied into a new Bitmap before it becomes the photo; the
                ' thumbnail is only built and disposed.
                Dim objImage As Image = New Bitmap(outputImageGoogle)
                Dim objThumb As Image = objImage.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero)
                objThumb.Dispose()
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = objImage
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                'la ligne de code suivante paraît être redondante mais elle est utile
                'avec un fichier image de fond noir sous Windows 2000 / Windows Server 2000
                Try
                    btnPhoto.BackgroundImage = New Bitmap(outputImageGoogle)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch e1 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            End Try
            Design(EventType.FORM_FIELD_TEXTCHANGED)
        End If

        ' Disposing the preview form and clearing the reference makes the next access create a
        ' fresh default instance with its Load run again.
        frmPreviewImageGoogle.Dispose()
        frmPreviewImageGoogle = Nothing
    End Sub

    Private Sub BtnDetails_Click(sender As Object, e As EventArgs) Handles btnDetails.Click
        'Affichage dans le formulaire BD des alevins
        Dim form As New VelreTra.mainFormVelreTra
        form.inputOnglet = VelreTra.mainFormVelreTra.InputType.Poisson
        form.inputNomSci = cbxNomSci.SelectedValue.ToString
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub BtnPere_Click(sender As Object, e As EventArgs) Handles btnPere.Click
        ' Id 0 is the "none" entry, so there is no fish to open.
        If CType(cbxPere.SelectedValue, Integer) <> 0 Then
            ' The default instance is closed before its inputs are set and disposed afterwards, so
            ' each opening runs a new Load in view mode for this fish.
            FrmPoissonDetail.Close()
            FrmPoissonDetail.inputModeOuverture = MODE_VISUALISATION
            FrmPoissonDetail.inputValeur = cbxPere.SelectedValue.ToString
            FrmPoissonDetail.ShowDialog()
            FrmPoissonDetail.Dispose()
            FrmPoissonDetail = Nothing
        End If
    End Sub

    Private Sub BtnMere_Click(sender As Object, e As EventArgs) Handles btnMere.Click
        ' Same as BtnPere_Click, for the mother.
        If CType(cbxMere.SelectedValue, Integer) <> 0 Then
            FrmPoissonDetail.Close()
            FrmPoissonDetail.inputModeOuverture = MODE_VISUALISATION
            FrmPoissonDetail.inputValeur = cbxMere.SelectedValue.ToString
            FrmPoissonDetail.ShowDialog()
            FrmPoissonDetail.Dispose()
            FrmPoissonDetail = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Implements IFormBase.RefreshData with an empty body, so a refresh request leaves the form
    ''' unchanged.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData

    End Sub
End Class
