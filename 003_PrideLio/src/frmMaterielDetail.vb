' Shows one equipment row of the in-memory Materiel table and, according to the opening mode set
' by the caller, creates, edits, duplicates, deactivates or only displays it. Load fills the
' lists, then AlimChampsAvecDataRow copies a stored row into the controls; saving goes the other
' way through AlimDataRowAvecChamps and then calls EnregistrerBaseDeDonnees. Most field changes
' end in Design, which marks the name field and enables or disables the save button, while
' DureeDeVie_Changed turns the lifetime settings into an end-of-life date used by the maintenance
' button. The loading flag, nbJourRestant and dateFinVie carry state between these handlers.
' Deletion never removes rows: it sets statut to "Inactif" on the equipment and, once confirmed,
' on its active channel rows and pending maintenance rows.
Imports System.IO
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common.FonctionsCommunes

Public Class FrmMaterielDetail
    Inherits PrideLio.Presentation.FormBase
    Implements PrideLio.Presentation.IFormBase

    ''' <summary>
    ''' Must be set before the form is shown, because Load, BtnEnregistrer_Click and Design all
    ''' branch on it; any value that matches none of the mode constants shows a technical error in
    ''' Load.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Key of the stored row (numIdMat as text), read in every mode except creation;
    ''' BtnAjouterEntretien_Click converts it with CInt, so it must hold a number there.
    ''' </summary>
    Public inputValeur As String = String.Empty
    ''' <summary>
    ''' Aquarium to preselect in creation mode; when empty, NUMID_AQUARIUM_PAR_DEFAUT is used
    ''' instead, if that is set.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    ''' <summary>
    ''' Value written to the row's statut column: "Actif" in creation, "Inactif" in deletion,
    ''' otherwise whatever the stored row held.
    ''' </summary>
    Public statut As String = String.Empty
    ''' <summary>
    ''' Read once the image preview dialog closes; when not Nothing, its image is copied onto the
    ''' photo button.
    ''' </summary>
    Public outputImageGoogle As Bitmap = Nothing
    ''' <summary>
    ''' Days until end of life, computed by DureeDeVie_Changed; zero means no usable end date and
    ''' keeps the maintenance button disabled.
    ''' </summary>
    Private nbJourRestant As Integer = 0
    ''' <summary>
    ''' Usage start date plus nbJourRestant, capped at the date picker's MaxDate when the sum
    ''' overflows.
    ''' </summary>
    Private dateFinVie As Date = Nothing

    ''' <summary>
    ''' True only while Load runs, so that DureeDeVie_Changed can enable the maintenance button for
    ''' an existing record while its values are being filled in.
    ''' </summary>
    Private loading As Boolean = False

    Private Sub FrmMaterielDetail_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Matériels", String.Empty)
    End Sub

    ''' <summary>
    ''' The order matters: the lists must be filled before a stored row is copied in, because
    ''' AlimChampsAvecDataRow selects entries by value or by text and cannot select entries that do
    ''' not exist yet.
    ''' </summary>
    Private Sub FrmMaterielDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Valeurs par défaut du formulaire
        loading = True
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        ' Binding a DataSource raises SelectedIndexChanged, so the shared handler is detached
        ' meanwhile to keep Design from running before the other lists are filled.
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        ' Only aquariums whose statut is not 'Inactif' are offered, sorted by name.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut<>'Inactif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        ' Starts from value 0, the same value AlimDataRowAvecChamps writes when no store is
        ' selected.
        cbxMag.SelectedValue = 0

        cbxMarque.DataSource = FonctionsPrideLio.GetMarqueTrieeFavorisNom()
        cbxMarque.DisplayMember = "nom"
        cbxMarque.ValueMember = "numIdMarque"
        cbxMarque.SelectedValue = 0

        lblEuro.Text = DEVISE

        'Creation des types
        cbxType.Items.Clear()
        ' Items are resource strings. The stored value goes through TypeMaterielEnFrancais when
        ' saving and TypeMaterielTraduction when loading, so a type is only reselected if its
        ' translation matches one of these items exactly.
        cbxType.Items.Add(My.Resources.typeMaterielAeration)
        cbxType.Items.Add(My.Resources.typeMaterielAimant)
        cbxType.Items.Add(My.Resources.typeMaterielAutre)
        cbxType.Items.Add(My.Resources.typeMaterielCO2)
        cbxType.Items.Add(My.Resources.typeMaterielControleurPompe)
        cbxType.Items.Add(My.Resources.typeMaterielDistributeurNourriture)
        cbxType.Items.Add(My.Resources.typeMaterielEclairage)
        cbxType.Items.Add(My.Resources.typeMaterielEcumeur)
        cbxType.Items.Add(My.Resources.typeMaterielFiltre)
        cbxType.Items.Add(My.Resources.typeMaterielInstallationCO2)
        cbxType.Items.Add(My.Resources.typeMaterielMasseFiltrante)
        cbxType.Items.Add(My.Resources.typeMaterielDeReproduction)
        cbxType.Items.Add(My.Resources.typeMaterielOsmolateur)
        cbxType.Items.Add(My.Resources.typeMaterielPetitMateriel)
        cbxType.Items.Add(My.Resources.typeMaterielPompe)
        cbxType.Items.Add(My.Resources.typeMaterielPompeDeBrassage)
        cbxType.Items.Add(My.Resources.typeMaterielPompeDoseuse)
        cbxType.Items.Add(My.Resources.typeMaterielRaclette)
        cbxType.Items.Add(My.Resources.typeMaterielReacteurCalcaire)
        cbxType.Items.Add(My.Resources.typeMaterielResistance)
        cbxType.Items.Add(My.Resources.typeMaterielTestDeLeau)
        cbxType.Items.Add(My.Resources.typeMaterielVentilation)

        'Creation des etats
        cbxEtat.Items.Clear()
        ' The state is stored as this literal text; a row without a state is shown as "En
        ' service".
        cbxEtat.Items.Add("En service")
        cbxEtat.Items.Add("En stock")
        cbxEtat.Items.Add("Hors service")

        Me.Text = Me.Text & " - " & inputModeOuverture

        btnDetailVoies.Visible = False
        btnDetailVoies.Enabled = False

        ' Modification, duplication, deletion and display all read the stored row first; only
        ' creation starts from defaults.
        Select Case inputModeOuverture
            Case MODE_CREATION
                SetStatus(txtNom, StatusType.Obligatoire)
                ' Selecting a type raises Field_TextChanged, which sets which optional fields are
                ' visible and the form height.
                cbxType.SelectedItem = My.Resources.typeMaterielAutre
                cbxEtat.SelectedItem = "En service"
                ' The caller's aquarium wins over the default one; both go through CInt, so either
                ' must hold a number when not empty.
                If inputNumIdAqua <> String.Empty Then
                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                ElseIf NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then
                    cbxAquarium.SelectedValue = CInt(NUMID_AQUARIUM_PAR_DEFAUT)
                End If
                statut = "Actif"
            Case MODE_MODIFICATION
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Materiel, "numIdMat", inputValeur)
                AlimChampsAvecDataRow(dr)

                'find a current entretien on this material to change the aqua to innactive
                If dr("numIdAqua").ToString = "0" AndAlso mainForm.Bdd1.Entretien.Select("statut='" & FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienAFaire) & "' and numIdMat='" & dr("numIdMat").ToString & "' and numIdAqua is not NULL").Length > 0 Then
                    ' The aquarium choice is locked when the stored aquarium id is "0" while a
                    ' pending maintenance for this equipment still carries an aquarium id; the
                    ' error icon tells the user why.
                    cbxAquarium.Enabled = False
                    ErrorProvider.SetError(cbxAquarium, My.Resources.impossibleChangerNomAquaMat)
                End If
            Case MODE_DUPLICATION
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Materiel, "numIdMat", inputValeur)
                AlimChampsAvecDataRow(dr)
            Case MODE_SUPPRESSION
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Materiel, "numIdMat", inputValeur)
                AlimChampsAvecDataRow(dr)
                ' Every control is disabled, then only the comment box is re-enabled, so a note
                ' can still be added to the row being deactivated.
                AllControlsDisabled(Me)
                UcCommentaires.Enabled = True
                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                ' AlimDataRowAvecChamps writes this value, which is how deleting the equipment
                ' marks it inactive.
                statut = "Inactif"
            Case MODE_VISUALISATION
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Materiel, "numIdMat", inputValeur)
                AlimChampsAvecDataRow(dr)
                AllControlsDisabled(Me)
            Case Else
                MsgBox(My.Resources.erreurModeOuverture, 16, ERREUR_TECHNIQUE)
        End Select

        ' Called by hand so the end-of-life text matches the loaded values even when no
        ' ValueChanged event fired, and while loading is still True.
        DureeDeVie_Changed(txtDureeDeVie, New EventArgs)

        ' EventType.Aquarium keeps the save button off in creation, modification and display until
        ' a field changes; in duplication and deletion the button follows field validity.
        Design(EventType.Aquarium)
        loading = False
    End Sub

    ''' <summary>
    ''' Creation and duplication add a new row and close; modification rewrites the stored row and
    ''' leaves the form open; deletion asks about linked rows, deactivates them, then rewrites the
    ''' equipment row. Every branch that is not cancelled ends with EnregistrerBaseDeDonnees.
    ''' </summary>
    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click
        ' Disabled straight away so a second click cannot add the same row twice; Design enables
        ' it again after the next field change.
        btnEnregistrer.Enabled = False
        If inputModeOuverture = MODE_CREATION OrElse inputModeOuverture = MODE_DUPLICATION Then
            Dim dr As DataRow

            ' The photo file name is built from dr("numIdMat"), so it uses whatever value NewRow
            ' put in that column.
            dr = mainForm.Bdd1.Materiel.NewRow
            AlimDataRowAvecChamps(dr)

            Try
                ' A failure to add the row is only reported: the form still closes and
                ' EnregistrerBaseDeDonnees still runs.
                mainForm.Bdd1.Materiel.Rows.Add(dr)
            Catch ex As Exception
                MsgBox(ex.Message, 16, ERREUR_TECHNIQUE)
            End Try
            Close()
        ElseIf inputModeOuverture = MODE_MODIFICATION Then
            Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Materiel, "numIdMat", inputValeur)

            ' AcceptChanges commits the edit into the row's current values and marks it unchanged.
            dr.BeginEdit()
            AlimDataRowAvecChamps(dr)
            dr.EndEdit()
            dr.AcceptChanges()

        ElseIf inputModeOuverture = MODE_SUPPRESSION Then
            Dim rep1 As MsgBoxResult = MsgBoxResult.Ignore
            ' If the user declines to deactivate the channels still assigned, the whole deletion
            ' is called off and nothing is changed.
            Dim nbPompeVoieActive As Integer = mainForm.Bdd1.PompeVoie.Select("statut='Actif' and numIdMat='" & inputValeur & "'").Length
            If nbPompeVoieActive > 0 Then
                rep1 = MsgBox(String.Format("Il reste encore {0} voie(s) affectée(s) sur cette pompe doseuse, voulez-vous les supprimer aussi?", nbPompeVoieActive.ToString), MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                If rep1 <> MsgBoxResult.Yes Then
                    MsgBox(My.Resources.suppressionAnnulee, MsgBoxStyle.OkOnly)
                    ' The form is made invisible before Close so it vanishes at once, then Exit
                    ' Sub skips every update and the save.
                    Me.Opacity = 0
                    Me.Visible = False
                    Close()
                    Exit Sub
                End If
            End If

            Dim rep2 As MsgBoxResult = MsgBoxResult.Ignore
            ' Pending maintenance is found by the literal status 'A faire' and the equipment id.
            Dim nbEntretien As Integer = mainForm.Bdd1.Entretien.Select("statut='A faire' and numIdMat='" & inputValeur & "'").Length
            If nbEntretien > 0 Then
                rep2 = MsgBox(String.Format(My.Resources.supprimerAussiEntretienAvecCeMateriel, nbEntretien.ToString), MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                If rep2 <> MsgBoxResult.Yes Then
                    MsgBox(My.Resources.suppressionAnnulee, MsgBoxStyle.OkOnly)
                    Me.Opacity = 0
                    Me.Visible = False
                    Close()
                    Exit Sub
                End If
            End If

            ' Nothing is changed until both questions are answered, so refusing the second one
            ' leaves the channels untouched as well.
            If rep1 = MsgBoxResult.Yes Then
                For Each dr As DataRow In mainForm.Bdd1.PompeVoie.Select("statut='Actif' and numIdMat = " & inputValeur)
                    dr.BeginEdit()
                    dr("statut") = "Inactif"
                    dr.EndEdit()
                    dr.AcceptChanges()
                Next
            End If
            If rep2 = MsgBoxResult.Yes Then
                For Each dr1 As DataRow In mainForm.Bdd1.Entretien.Select("statut='A faire' and numIdMat='" & inputValeur & "'")
                    ' Each pending maintenance row is read again by its own id before it is
                    ' edited.
                    Dim dr2 As DataRow = LectureDonnees(mainForm.Bdd1.Entretien, "numIdEntretien", dr1("numIdEntretien").ToString)
                    dr2.BeginEdit()
                    dr2("statut") = "Inactif"
                    dr2.EndEdit()
                    dr2.AcceptChanges()
                Next
            End If

            ' The equipment row is rewritten from the controls; statut was set to "Inactif" in
            ' Load, so this is what deactivates it.
            Dim dr3 As DataRow = LectureDonnees(mainForm.Bdd1.Materiel, "numIdMat", inputValeur)

            dr3.BeginEdit()
            AlimDataRowAvecChamps(dr3)
            dr3.EndEdit()
            dr3.AcceptChanges()
            Close()
        End If

        ' Reached after every branch that was not cancelled, including after Close in creation and
        ' deletion.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()

        ' After a save, the maintenance button comes back only when lifetime, daily usage and unit
        ' are all set and the day count is not zero.
        If txtDureeDeVie.Value <> 0 AndAlso txtDureeUtilisationJour.Value <> 0 AndAlso cbxUniteDeVie.SelectedItem IsNot Nothing AndAlso nbJourRestant <> 0 Then
            btnAjouterEntretien.Enabled = True
        End If
    End Sub

    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click
        Close()
    End Sub

    ''' <summary>
    ''' Copies every control into the row. An empty list choice becomes 0 for the id columns, an
    ''' empty string for notePerso and uniteDeVie, and DBNull for type and etat.
    ''' </summary>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)
        If cbxAquarium.SelectedValue Is Nothing Then
            dr("numIdAqua") = 0
        Else
            dr("numIdAqua") = cbxAquarium.SelectedValue
        End If
        If cbxMag.SelectedValue Is Nothing Then
            dr("numIdMag") = 0
        Else
            dr("numIdMag") = cbxMag.SelectedValue
        End If
        If cbxMarque.SelectedValue Is Nothing Then
            dr("numIdMarque") = 0
        Else
            dr("numIdMarque") = cbxMarque.SelectedValue
        End If
        dr("nom") = txtNom.Text
        If cbxType.SelectedItem Is Nothing Then
            dr("type") = System.DBNull.Value
        Else
            dr("type") = FonctionsPrideLio.TypeMaterielEnFrancais(cbxType.SelectedItem.ToString)
        End If
        ' Dates are stored as text through DateToString and read back through StringToDate.
        dr("dateAchat") = DateToString(dtpDate.Value)
        dr("prix") = txtPrix.Value
        If cbxNotePerso.SelectedItem Is Nothing Then
            dr("notePerso") = String.Empty
        Else
            dr("notePerso") = cbxNotePerso.SelectedItem
        End If
        ' The photo is saved as a GIF under CHEMIN_LOCAL_IMAGES in a "materiels" folder, named
        ' after numIdMat; the column holds only the relative path as ASCII bytes, so id 12 gives
        ' "materiels\12.gif" with a backslash separator.
        If btnPhoto.BackgroundImage IsNot Nothing Then
            Try
                ' A copy is saved so the image shown on the button stays untouched; the copy is
                ' disposed when Using ends.
                Using img As Bitmap = New Bitmap(btnPhoto.BackgroundImage)
                    img.Save(CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & "materiels" & Path.DirectorySeparatorChar & dr("numIdMat").ToString & ".gif", Imaging.ImageFormat.Gif)
                End Using
                dr("photo") = System.Text.Encoding.ASCII.GetBytes("materiels" & Path.DirectorySeparatorChar & dr("numIdMat").ToString & ".gif")
            Catch ex As Exception
                MsgBox("Erreur lors de l'enregistrement de l'image" & vbCrLf & vbCrLf & ex.Message, 16, ERREUR_TECHNIQUE)
            End Try
        End If
        dr("commentaire") = UcCommentaires.GetRtf
        dr("statut") = statut
        Dim out As Decimal = Nothing
        ' The number is turned into text and parsed back in the same culture; text that cannot be
        ' parsed is stored as 0.
        If Decimal.TryParse(txtDureeDeVie.Value.ToString, out) Then
            dr("dureeDeVie") = out
        Else
            dr("dureeDeVie") = 0
        End If
        If cbxUniteDeVie.SelectedItem Is Nothing Then
            dr("uniteDeVie") = String.Empty
        Else
            dr("uniteDeVie") = cbxUniteDeVie.SelectedItem.ToString
        End If
        dr("dateUtilisation") = DateToString(dtpDateUtilisation.Value)
        out = Nothing
        If Decimal.TryParse(txtDureeUtilisationJour.Value.ToString, out) Then
            dr("dureeUtilisation") = out
        Else
            dr("dureeUtilisation") = 0
        End If
        ' Field_TextChanged sets these Visible flags from the type; hidden fields are stored as
        ' DBNull, so values typed under an earlier type are dropped.
        If txtConsommation.Visible Then
            dr("consommation") = txtConsommation.Value
        Else
            dr("consommation") = System.DBNull.Value
        End If
        If txtDebit.Visible Then
            dr("debit") = txtDebit.Value
        Else
            dr("debit") = System.DBNull.Value
        End If
        If txtTempCouleur.Visible Then
            dr("temperatureCouleur") = txtTempCouleur.Value
        Else
            dr("temperatureCouleur") = System.DBNull.Value
        End If
        If cbxEtat.SelectedItem Is Nothing Then
            dr("etat") = System.DBNull.Value
        Else
            dr("etat") = cbxEtat.SelectedItem.ToString
        End If
    End Sub

    ''' <summary>
    ''' Inverse of AlimDataRowAvecChamps. Each assignment can raise the change handlers, which run
    ''' Design and DureeDeVie_Changed while loading is still True.
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(dr As DataRow)
        cbxAquarium.SelectedValue = dr("numIdAqua")
        cbxMag.SelectedValue = dr("numIdMag")
        cbxMarque.SelectedValue = dr("numIdMarque")
        txtNom.Text = dr("nom").ToString
        ' A type stored as DBNull leaves whatever type is already selected.
        If Not IsDBNull(dr("type")) Then cbxType.SelectedItem = FonctionsPrideLio.TypeMaterielTraduction(dr("type").ToString)
        dtpDate.Value = StringToDate(dr("dateAchat").ToString)
        Try
            ' A price that cannot be converted shows as 0 instead of stopping the load.
            txtPrix.Value = CDec(dr("prix"))
        Catch ex As Exception
            txtPrix.Value = 0
        End Try
        If Not IsDBNull(dr("notePerso")) Then cbxNotePerso.SelectedItem = dr("notePerso")
        If Not IsDBNull(dr("photo")) Then
            Try
                ' The previous image is disposed before it is replaced, to free the bitmap it
                ' holds.
                If btnPhoto.BackgroundImage IsNot Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                ' The stored path is rebuilt under CHEMIN_LOCAL_IMAGES with "\" replaced by the
                ' current separator; a missing or unreadable file is ignored and the button shows
                ' no image.
                btnPhoto.BackgroundImage = Obmetor.Common.FonctionsCommunes.FromFile(CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & System.Text.Encoding.ASCII.GetString(CType(dr("photo"), Byte())).Replace("\", Path.DirectorySeparatorChar))
            Catch ex As Exception
            End Try
            ' The button caption moves into its tooltip and is then cleared so it is not drawn
            ' over the picture; this runs even if the image failed to load.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty
        End If
        UcCommentaires.SetRtf(dr("commentaire").ToString)
        If Not IsDBNull(dr("statut")) Then statut = dr("statut").ToString
        If Not IsDBNull(dr("dureeDeVie")) Then
            Try
                ' A NumericUpDown throws when given a value outside Minimum..Maximum, so a stored
                ' value is clamped first: anything above Maximum shows as Maximum, anything below
                ' Minimum as Minimum.
                If CDec(dr("dureeDeVie")) > txtDureeDeVie.Maximum Then txtDureeDeVie.Value = txtDureeDeVie.Maximum Else If CDec(dr("dureeDeVie")) < txtDureeDeVie.Minimum Then txtDureeDeVie.Value = txtDureeDeVie.Minimum Else txtDureeDeVie.Value = CDec(dr("dureeDeVie"))
            Catch ex As Exception
                txtDureeDeVie.Value = 0
            End Try
        Else
            txtDureeDeVie.Value = 0
        End If
        If Not IsDBNull(dr("uniteDeVie")) Then
            cbxUniteDeVie.SelectedItem = dr("uniteDeVie").ToString
        Else
            cbxUniteDeVie.SelectedItem = Nothing
        End If
        If Not IsDBNull(dr("dateUtilisation")) Then dtpDateUtilisation.Value = StringToDate(dr("dateUtilisation").ToString)
        If Not IsDBNull(dr("dureeUtilisation")) Then
            Try
                If CDec(dr("dureeUtilisation")) > txtDureeUtilisationJour.Maximum Then txtDureeUtilisationJour.Value = txtDureeUtilisationJour.Maximum Else If CDec(dr("dureeUtilisation")) < txtDureeUtilisationJour.Minimum Then txtDureeUtilisationJour.Value = txtDureeUtilisationJour.Minimum Else txtDureeUtilisationJour.Value = CDec(dr("dureeUtilisation"))
            Catch ex As Exception
                txtDureeUtilisationJour.Value = 0
            End Try
        Else
            txtDureeUtilisationJour.Value = 0
        End If
        ' A DBNull consumption, flow or colour temperature leaves the control's current value as
        ' it is.
        If Not IsDBNull(dr("consommation")) Then
            Try
                txtConsommation.Value = CDec(dr("consommation"))
            Catch ex As Exception
                txtConsommation.Value = 0
            End Try
        End If
        If Not IsDBNull(dr("debit")) Then
            Try
                txtDebit.Value = CDec(dr("debit"))
            Catch ex As Exception
                txtDebit.Value = 0
            End Try
        End If
        If Not IsDBNull(dr("temperatureCouleur")) Then
            Try
                txtTempCouleur.Value = CDec(dr("temperatureCouleur"))
            Catch ex As Exception
                txtTempCouleur.Value = 0
            End Try
        End If
        ' A row without a state is shown as "En service", which AlimDataRowAvecChamps then writes
        ' back on the next save.
        If Not IsDBNull(dr("etat")) Then
            cbxEtat.SelectedItem = dr("etat").ToString
        Else
            cbxEtat.SelectedItem = "En service"
        End If
    End Sub

    Private Sub FrmMateriel_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        UpdateRectangle(e.Graphics, Me)
    End Sub

    ''' <summary>
    ''' Marks the name field required or valid, then decides the save button. In duplication and
    ''' deletion the button follows AllControlsIsValid. In the other modes an Aquarium event always
    ''' disables it and any other event follows validity, so after Load in modification the button
    ''' stays off until something is edited.
    ''' </summary>
    Private Sub Design(evenenement As EventType)
        If txtNom.Text.Trim <> String.Empty Then
            SetStatus(txtNom, StatusType.Valide)
        Else
            SetStatus(txtNom, StatusType.Obligatoire)
        End If
        'traitement pour griser ou pas le bouton enregistrer
        If inputModeOuverture = MODE_DUPLICATION Then
            If AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        Else
            If inputModeOuverture = MODE_SUPPRESSION Then
                If AllControlsIsValid(Me) = False Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If
            Else
                If evenenement = EventType.Aquarium Then
                    btnEnregistrer.Enabled = False
                Else
                    If AllControlsIsValid(Me) = False Then
                        btnEnregistrer.Enabled = False
                    Else
                        btnEnregistrer.Enabled = True
                    End If
                End If
            End If
        End If
        ' Forces an immediate repaint, which runs the Paint handler again with the updated field
        ' statuses.
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Loads the chosen file onto the photo button; it is only written to disk when the record is
    ''' saved.
    ''' </summary>
    Private Sub BtnPhoto_Click(sender As Object, e As EventArgs) Handles btnPhoto.Click
        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty
        If ofdPhoto.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim dest As Image = FromFile(ofdPhoto.FileName)
                ' The thumbnail is discarded at once; if building it throws, the catch falls back
                ' to Image.FromFile.
                dest.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()
                ' The old image is disposed only after the new one is assigned, so the button
                ' never points at a disposed bitmap.
                Dim ancienne As Image = btnPhoto.BackgroundImage
                btnPhoto.BackgroundImage = dest
                If ancienne IsNot Nothing Then ancienne.Dispose()
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    btnPhoto.BackgroundImage = Image.FromFile(ofdPhoto.FileName)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex2 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, 16, ERREUR_TECHNIQUE)
                End Try
            End Try
            Design(EventType.materiel)
        End If
    End Sub

    ''' <summary>
    ''' Shared change handler for the editable fields; only a type change also reworks the optional
    ''' fields and the form height, then every change goes through Design.
    ''' </summary>
    Private Sub Field_TextChanged(sender As Object, e As EventArgs) Handles txtNom.TextChanged, cbxMarque.SelectedIndexChanged, cbxMag.SelectedIndexChanged, cbxType.SelectedIndexChanged, cbxNotePerso.SelectedIndexChanged, dtpDate.ValueChanged, txtPrix.ValueChanged, cbxAquarium.SelectedIndexChanged, UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged, txtConsommation.ValueChanged, txtDebit.ValueChanged, txtTempCouleur.ValueChanged, cbxEtat.SelectedIndexChanged

        ' Matched by control name, so only the type list resets the optional fields.
        If TypeOf sender Is ComboBox AndAlso DirectCast(sender, ComboBox).Name = cbxType.Name Then
            lblDebit.Visible = False
            txtDebit.Visible = False
            lblUniteDebit.Visible = False
            lblConsommation.Visible = False
            txtConsommation.Visible = False
            lblUniteConsommation.Visible = False
            lblTempCouleur.Visible = False
            txtTempCouleur.Visible = False
            lblUniteTempCouleur.Visible = False

            ' All optional rows are hidden first, then shown per type. Filter, pump and
            ' circulation pump give consumption and flow at height 560; heater, top-off unit, pump
            ' controller and dosing pump give consumption only at 533; lighting gives consumption
            ' and colour temperature at 560; any other type gives 508.
            If cbxType.SelectedItem.ToString = My.Resources.typeMaterielFiltre OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielPompe OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielPompeDoseuse OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielResistance OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielEclairage OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielOsmolateur OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielControleurPompe OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielPompeDeBrassage Then

                If cbxType.SelectedItem.ToString = My.Resources.typeMaterielFiltre OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielPompe OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielPompeDeBrassage Then
                    lblConsommation.Visible = True
                    txtConsommation.Visible = True
                    lblUniteConsommation.Visible = True

                    lblDebit.Visible = True
                    txtDebit.Visible = True
                    lblUniteDebit.Visible = True

                    Me.Height = 560
                End If
                If cbxType.SelectedItem.ToString = My.Resources.typeMaterielResistance OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielOsmolateur OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielControleurPompe OrElse cbxType.SelectedItem.ToString = My.Resources.typeMaterielPompeDoseuse Then
                    lblConsommation.Visible = True
                    txtConsommation.Visible = True
                    lblUniteConsommation.Visible = True
                    Me.Height = 533
                    ' The channel button is shown only for dosing pumps and stays disabled in
                    ' creation mode; in every other mode it is enabled.
                    If cbxType.SelectedItem.ToString = My.Resources.typeMaterielPompeDoseuse Then
                        If inputModeOuverture = MODE_CREATION Then
                            btnDetailVoies.Enabled = False
                        Else
                            btnDetailVoies.Enabled = True
                        End If
                        btnDetailVoies.Visible = True
                    End If
                End If
                If cbxType.SelectedItem.ToString = My.Resources.typeMaterielEclairage Then
                    lblConsommation.Visible = True
                    txtConsommation.Visible = True
                    lblUniteConsommation.Visible = True

                    ' Flow is hidden for lighting, so the colour temperature row takes its place
                    ' instead of leaving a gap.
                    lblTempCouleur.Top = lblDebit.Top
                    txtTempCouleur.Top = txtDebit.Top
                    lblUniteTempCouleur.Top = lblUniteDebit.Top
                    lblTempCouleur.Visible = True
                    txtTempCouleur.Visible = True
                    lblUniteTempCouleur.Visible = True
                    Me.Height = 560
                End If
            Else
                Me.Height = 508
            End If
        End If
        Design(EventType.materiel)
    End Sub

    ''' <summary>
    ''' Deactivates equipment by id without using the form's fields: only the statut column of the
    ''' equipment row changes. With afficherMessage False nothing is asked and all linked rows are
    ''' deactivated; faireEnregistrement lets a caller deactivate several items and save once at the
    ''' end.
    ''' </summary>
    Public Sub SupprimerMateriel(numIdMat As Integer, afficherMessage As Boolean, faireEnregistrement As Boolean)
        Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Materiel, "numIdMat", numIdMat.ToString)

        Dim rep1 As MsgBoxResult = MsgBoxResult.Ignore
        Dim rep2 As MsgBoxResult = MsgBoxResult.Ignore
        ' Both answers are forced to Yes, so both loops below run without asking.
        If afficherMessage = False Then
            rep1 = MsgBoxResult.Yes
            rep2 = MsgBoxResult.Yes
        Else
            Dim nbPompeVoieActive As Integer = mainForm.Bdd1.PompeVoie.Select("statut='Actif' and numIdMat='" & numIdMat.ToString & "'").Length
            If nbPompeVoieActive > 0 Then
                ' A refusal cancels the whole deletion, as in BtnEnregistrer_Click, and names the
                ' equipment in the message.
                rep2 = MsgBox(String.Format("Il reste encore {0} voie(s) affectée(s) sur la pompe doseuse " & dr("nom").ToString & ", voulez-vous les supprimer aussi?", nbPompeVoieActive.ToString), MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                If rep2 <> MsgBoxResult.Yes Then
                    MsgBox(String.Format(My.Resources.suppressionAnnuleePourMateriel, dr("nom").ToString), MsgBoxStyle.OkOnly)
                    Me.Opacity = 0
                    Me.Visible = False
                    Close()
                    Exit Sub
                End If
            End If

            Dim nbEntretien As Integer = mainForm.Bdd1.Entretien.Select("statut='A faire' and numIdMat='" & numIdMat.ToString & "'").Length
            If nbEntretien > 0 Then
                rep1 = MsgBox(String.Format(My.Resources.supprimerAussiEntretienAvecLeMateriel, nbEntretien.ToString, dr("nom").ToString), MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                If rep1 <> MsgBoxResult.Yes Then
                    MsgBox(String.Format(My.Resources.suppressionAnnuleePourMateriel, dr("nom").ToString), MsgBoxStyle.OkOnly)
                    Me.Opacity = 0
                    Me.Visible = False
                    Close()
                    Exit Sub
                End If
            End If
        End If

        ' Updates start only once both questions have been answered, so a late refusal changes
        ' nothing.
        If rep1 = MsgBoxResult.Yes Then
            For Each dr1 As DataRow In mainForm.Bdd1.Entretien.Select("statut='A faire' and numIdMat='" & numIdMat.ToString & "'")
                Dim dr2 As DataRow = LectureDonnees(mainForm.Bdd1.Entretien, "numIdEntretien", dr1("numIdEntretien").ToString)
                dr2.BeginEdit()
                dr2("statut") = "Inactif"
                dr2.EndEdit()
                dr2.AcceptChanges()
            Next
        End If
        If rep2 = MsgBoxResult.Yes Then
            For Each dr1 As DataRow In mainForm.Bdd1.PompeVoie.Select("statut='Actif' and numIdMat = " & numIdMat.ToString)
                dr1.BeginEdit()
                dr1("statut") = "Inactif"
                dr1.EndEdit()
                dr1.AcceptChanges()
            Next
        End If

        ' The row is read again by id and only its statut is set, unlike the form's own save,
        ' which rewrites every column.
        Dim drMat As DataRow = LectureDonnees(mainForm.Bdd1.Materiel, "numIdMat", numIdMat.ToString)
        drMat.BeginEdit()
        drMat("statut") = "Inactif"
        drMat.EndEdit()
        drMat.AcceptChanges()

        ' When False, the changes stay in memory until the caller saves.
        If faireEnregistrement Then
            FonctionsPrideLio.EnregistrerBaseDeDonnees()
        End If
    End Sub

    Private Sub LinkGoogleImage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked
        ' The inputs are set on the default form instance before ShowDialog; after the dialog
        ' closes, outputImageGoogle decides whether an image is applied.
        My.Forms.frmPreviewImageGoogle.inputModeOuverture = MODE_SELECTION
        My.Forms.frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.selectionImageMasculin, My.Resources.materielSingulier)
        My.Forms.frmPreviewImageGoogle.inputType = "MATERIEL"
        My.Forms.frmPreviewImageGoogle.inputValeur = txtNom.Text
        My.Forms.frmPreviewImageGoogle.ShowDialog()
        If outputImageGoogle IsNot Nothing Then
            Try
                ' A new Bitmap is made so the button owns its own image, separate from
                ' outputImageGoogle.
                Dim dest As Image = New Bitmap(outputImageGoogle)
                dest.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()
                Dim ancienne As Image = btnPhoto.BackgroundImage
                btnPhoto.BackgroundImage = dest
                If ancienne IsNot Nothing Then ancienne.Dispose()
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    btnPhoto.BackgroundImage = New Bitmap(outputImageGoogle)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex2 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, 16, ERREUR_TECHNIQUE)
                End Try
            End Try
            Design(EventType.materiel)
        End If
        ' Disposing the default instance and setting it to Nothing means the next use starts from
        ' a fresh form.
        My.Forms.frmPreviewImageGoogle.Dispose()
        My.Forms.frmPreviewImageGoogle = Nothing
    End Sub

    ''' <summary>
    ''' Works out nbJourRestant in one of two ways. Calendar units convert straight to days: 3
    ''' "Semaines" gives 21 and 2 "Mois" gives 60. Any other unit divides the lifetime by the daily
    ''' usage, rounded by CInt: 1000 over 6 per day gives 166.67, so 167 days. sortirDuIf becomes
    ''' False only when no date can be computed.
    ''' </summary>
    Private Sub DureeDeVie_Changed(sender As Object, e As EventArgs) Handles txtDureeDeVie.ValueChanged, dtpDateUtilisation.ValueChanged, txtDureeUtilisationJour.ValueChanged
        Dim sortirDuIf As Boolean = True
        ' A lifetime without a unit marks the unit list required.
        If txtDureeDeVie.Value <> 0 AndAlso cbxUniteDeVie.SelectedItem Is Nothing Then
            SetStatus(cbxUniteDeVie, StatusType.Obligatoire)
        End If
        If cbxUniteDeVie.SelectedItem IsNot Nothing Then
            Select Case cbxUniteDeVie.SelectedItem.ToString
                Case "Jours", "Semaines", "Mois"
                    Select Case cbxUniteDeVie.SelectedItem.ToString
                        Case "Jours"
                            nbJourRestant = CInt(txtDureeDeVie.Value)
                        Case "Semaines"
                            nbJourRestant = CInt(txtDureeDeVie.Value * 7D)
                        Case "Mois"
                            nbJourRestant = CInt(txtDureeDeVie.Value * 30D)
                    End Select
                    ' Skips the division branch, so sortirDuIf stays True and the end date is
                    ' computed from the calendar days.
                    GoTo ExitSelect
            End Select
        End If
        ' Without a calendar unit, a result needs lifetime, daily usage and a unit all set; a zero
        ' usage would otherwise divide by zero.
        If txtDureeDeVie.Value <> 0 AndAlso txtDureeUtilisationJour.Value <> 0 AndAlso cbxUniteDeVie.SelectedItem IsNot Nothing Then
            nbJourRestant = CInt(txtDureeDeVie.Value / txtDureeUtilisationJour.Value)
        Else
            ' The end date is not computed: the text is cleared and the maintenance button
            ' disabled.
            sortirDuIf = False
            nbJourRestant = 0
            lblTexteDureeDeVie.Text = String.Empty
            btnAjouterEntretien.Enabled = False
        End If
ExitSelect:
        If sortirDuIf Then
            Try
                ' AddDays throws ArgumentOutOfRangeException past DateTime.MaxValue, so the end
                ' date is capped at the picker's MaxDate.
                dateFinVie = dtpDateUtilisation.Value.AddDays(nbJourRestant)
            Catch ex As ArgumentOutOfRangeException
                dateFinVie = dtpDateUtilisation.MaxDate
            End Try
            ' The day count shown is the real gap, so it differs from nbJourRestant only when the
            ' date was capped.
            lblTexteDureeDeVie.Text = String.Format(My.Resources.materielArriveraFinDeVie, SetDate(dateFinVie, CURRENT_CULTURE_UI), (dateFinVie - dtpDateUtilisation.Value).Days.ToString)
            ' Design runs first so btnEnregistrer.Enabled is current for the test below.
            Design(EventType.materiel)
            ' While an existing record loads, the button is enabled. In creation, with unsaved
            ' edits (save button enabled), or with zero days it is disabled, so a maintenance is
            ' only created from saved values.
            If inputModeOuverture = MODE_MODIFICATION AndAlso loading Then
                btnAjouterEntretien.Enabled = True
            ElseIf inputModeOuverture = MODE_CREATION OrElse btnEnregistrer.Enabled = True OrElse nbJourRestant = 0 Then
                btnAjouterEntretien.Enabled = False
            Else
                btnAjouterEntretien.Enabled = True
            End If
        End If
        Design(EventType.materiel)
    End Sub

    Private Sub BtnAjouterEntretien_Click(sender As Object, e As EventArgs) Handles btnAjouterEntretien.Click
        'creer un nouveau entretien avec date = datefin de vie

        Dim titre As String = String.Empty
        ' Creates one "Remplacement" maintenance for this equipment on the end-of-life date, with
        ' nbJourRestant as its period in days and the pending status; inputValeur must hold a
        ' number here.
        If My.Forms.FrmEntretienDetail.CreerEntretien("M", 0, CInt(inputValeur), 0, "Remplacement", SetDate(dateFinVie, CURRENT_CULTURE_UI), titre, nbJourRestant, String.Empty, FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienAFaire), 0) Then
            MsgBox(String.Format(My.Resources.entretienCreeSuccesPeriodiciteJours, nbJourRestant.ToString), MsgBoxStyle.Information, My.Resources.entretienCree)
            ' Disabled after success so the same maintenance is not created twice.
            btnAjouterEntretien.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' With a calendar unit the daily usage label reads "Heures"; any other unit shows its own
    ''' name. The end date is then computed again.
    ''' </summary>
    Private Sub CbxUniteDeVie_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxUniteDeVie.SelectedIndexChanged
        If cbxUniteDeVie.SelectedItem Is Nothing Then
            SetStatus(cbxUniteDeVie, StatusType.Obligatoire)
        Else
            SetStatus(cbxUniteDeVie, StatusType.Valide)
            Select Case cbxUniteDeVie.SelectedItem.ToString
                Case "Jours", "Semaines", "Mois"
                    lblDureeUtilisationJour.Text = "Heures"
                Case Else
                    lblDureeUtilisationJour.Text = cbxUniteDeVie.SelectedItem.ToString
            End Select
        End If
        DureeDeVie_Changed(txtDureeDeVie, New EventArgs)
        Design(EventType.materiel)
    End Sub

    Public Sub RefreshData(objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData

    End Sub

    ''' <summary>
    ''' The current store is remembered, the store list opens as a modal dialog, then the list is
    ''' rebuilt so new or edited stores appear and the earlier store is selected again.
    ''' </summary>
    Private Sub BtnMagasin_Click(sender As Object, e As EventArgs) Handles btnMagasin.Click
        Dim TmpNumIdMag As Integer = 0

        If cbxMag.SelectedValue IsNot Nothing Then
            TmpNumIdMag = CInt(cbxMag.SelectedValue)
        End If

        ' Close before ShowDialog makes sure the default instance is not already open when it is
        ' shown modally.
        My.Forms.frmMagasinListe.Close()
        My.Forms.frmMagasinListe.ShowDialog()
        My.Forms.frmMagasinListe.Dispose()
        My.Forms.frmMagasinListe = Nothing

        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        ' Uses 0 when no store was selected before, which matches what AlimDataRowAvecChamps
        ' writes.
        cbxMag.SelectedValue = TmpNumIdMag
    End Sub

    ''' <summary>
    ''' The channel form receives the same mode, equipment key and aquarium as this form, and its
    ''' default instance is dropped after it closes so the next opening starts fresh.
    ''' </summary>
    Private Sub BtnDetailVoies_Click(sender As Object, e As EventArgs) Handles btnDetailVoies.Click
        My.Forms.frmMaterielDetailVoies.Close()
        My.Forms.frmMaterielDetailVoies.Visible = False
        My.Forms.frmMaterielDetailVoies.inputModeOuverture = inputModeOuverture
        My.Forms.frmMaterielDetailVoies.inputValeur = inputValeur
        My.Forms.frmMaterielDetailVoies.inputNumIdAqua = inputNumIdAqua


        My.Forms.frmMaterielDetailVoies.ShowDialog()

        My.Forms.frmMaterielDetailVoies.Dispose()
        My.Forms.frmMaterielDetailVoies = Nothing
    End Sub

End Class
