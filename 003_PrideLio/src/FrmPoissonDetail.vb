' Edits one fish row of mainForm.Bdd1.Poisson in the mode that the caller puts in
' inputModeOuverture before showing the form, with inputValeur carrying the fish id. Form_Load
' binds the lookup combos, then either prepares an empty entry or fills the controls from the
' stored row through AlimChampsAvecDataRow; the multiple-deletion mode even writes and saves the
' row without user input. Every field change funnels into Design, which refreshes the
' required-field marks and decides whether the save button is enabled. BtnEnregistrer_Click copies
' the controls back through AlimDataRowAvecChamps, which also recomputes the shared statut field,
' and then calls EnregistrerBaseDeDonnees. CreerPoisson and SupprimerPoisson act on rows directly
' and use none of the controls.
Imports System.IO
Imports Obmetor.Common
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.ConstantesCommunes
Imports PrideLio.FonctionsPrideLio

Partial Public Class FrmPoissonDetail
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Chooses the branch taken in Form_Load, BtnEnregistrer_Click and Design, and is appended to
    ''' the window title; it has to be set before the form loads, and a value matching no mode only
    ''' shows the technical error box.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Fish id as text, looked up in the numIdPoisson column in every mode except creation.
    ''' </summary>
    Public inputValeur As String = String.Empty
    ''' <summary>
    ''' In creation mode a non-empty value preselects this aquarium and locks the combo; it has to
    ''' be an integer string because it goes through CInt.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    ''' <summary>
    ''' Read by LinkGoogleImage_LinkClicked once the image preview dialog has closed; when it is not
    ''' Nothing its picture becomes the photo.
    ''' </summary>
    Public outputImageGoogle As Bitmap = Nothing

    ''' <summary>
    ''' Row cursor into lstPoissons shared by the two name searches: the forward search starts at it
    ''' and walks up, the backward search starts at it and walks down.
    ''' </summary>
    Private compteur As Integer = 0
    ''' <summary>
    ''' Direction of the last name search, "suivant" or "precedent"; it starts empty, which both
    ''' searches treat as "not precedent".
    ''' </summary>
    Private rechercheAvant As String = String.Empty
    ''' <summary>
    ''' Value written to the statut column: "Actif" for a new entry, the stored value after loading
    ''' a row, "Inactif" in the deletion modes, then recomputed from the death date by
    ''' AlimDataRowAvecChamps on every save.
    ''' </summary>
    Public statut As String = String.Empty
    Private Sub FrmPoissonDetail_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested

        ' F1 anywhere on the form opens the shared wiki page for fish.
        FonctionsCommunes.ExecuteShellWiki("Poissons", String.Empty)

    End Sub

    ' ----- Initialisation form -----
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Display and value members are set before the data sources are assigned so that each
        ' binding uses them at once; the species combo shows and returns nomSci while its rows are
        ' ordered by nomSciCommun.
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        cbxNomSci.DisplayMember = "nomSci"
        cbxNomSci.ValueMember = "nomSci"

        ' ----- Combobox magasin

        RemoveHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged
        ' The change handler is detached while the list is bound, because binding changes the
        ' selection and would otherwise run Design before the form is filled.
        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        AddHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged

        ' ----- Combobox aquarium
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        ' ----- Affichage seulement des aquariums actifs
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        ' ----- Combobox Nom scientifique
        RemoveHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged
        ' An empty filter returns every row of lstPoissons, sorted by the combined name column.
        cbxNomSci.DataSource = mainForm.BddTemp1.lstPoissons.Select("", "nomSciCommun ASC")
        AddHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged

        ' ----- Devise
        lblEuro.Text = ConstantesCommunes.DEVISE

        ' ----- Combobox sexe
        FonctionsPrideLio.ChargeSexe(cbxSexe)

        ' ----- Titre du form
        Me.Text = Me.Text & " - " & inputModeOuverture

        ' ----- Suppression bouton détail
        btnDetails.Enabled = False

        ' ----- Google Images
        If DalmeNia.FonctionsDalmeNia.IsConnected() = False Then
            ' Connectivity is checked only here, so the link keeps this state for the life of the
            ' form.
            linkGoogleImage.Enabled = False
        End If

        ' ----- Touches raccourcis
        Dim t As New System.Windows.Forms.ToolTip With {
            .AutoPopDelay = 8000,
            .InitialDelay = 1000,
            .ReshowDelay = 500,
            .ShowAlways = True
        }
        ' Both search buttons share one tooltip text.
        t.SetToolTip(btnRechercherNomSciSuivant, My.Resources.nomPoissonNomScientifique)
        t.SetToolTip(btnRechercherNomSciPrecedent, My.Resources.nomPoissonNomScientifique)

        ' ----- MODE_CREATION
        Select Case inputModeOuverture
            ' Creation picks the aquarium in order of precedence: the one passed by the caller,
            ' else the default aquarium id, else none.
            Case ConstantesCommunes.MODE_CREATION

                If inputNumIdAqua <> String.Empty Then
                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                    cbxAquarium.Enabled = False
                Else
                    If NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then
                        cbxAquarium.SelectedValue = CInt(NUMID_AQUARIUM_PAR_DEFAUT)
                    End If
                End If

                ' ----- Cas où la combobox est vide (si aucun aquarium créé):
                If cbxAquarium.SelectedValue Is Nothing Then
                    ' The required mark set here is cleared by Design as soon as an aquarium is
                    ' selected.
                    FonctionsCommunes.SetStatus(cbxAquarium, ConstantesCommunes.StatusType.Erreur_Obligatoire)
                End If

                ' A new fish has no death data, so both death controls stay disabled.
                dtpDateDeces.Enabled = False
                cbxCauseDeces.Enabled = False

                ' ----- Défaut alim des TextBox ComboBox
                FonctionsCommunes.SetStatus(txtNom, StatusType.Erreur_Obligatoire)
                ' Required marks on name, shop and sex; Design at the end of Form_Load clears each
                ' one whose control already has a value.
                FonctionsCommunes.SetStatus(cbxMag, StatusType.Erreur_Obligatoire)
                FonctionsCommunes.SetStatus(cbxSexe, StatusType.Erreur_Obligatoire)
                statut = "Actif"

                ' ----- MODE_MODIFICATION
            Case ConstantesCommunes.MODE_MODIFICATION
                ' Loads the stored row and copies its columns into the controls; saving later
                ' edits this same row.
                Dim lDataRow As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Poisson, "numIdPoisson", inputValeur)
                AlimChampsAvecDataRow(lDataRow)

                ' ----- N'a pas le droit de modifier les alevins
                txtQuantite.Visible = False
                ' The quantity only drives the creation loop in BtnEnregistrer_Click, which this
                ' mode never runs, so it is hidden.
                lblQuantite.Visible = False

                ' ----- MODE_DUPLICATION
            Case ConstantesCommunes.MODE_DUPLICATION
                ' The existing row only seeds the controls; saving adds new rows from them,
                ' leaving the source row as it was, and the quantity lets several copies be made
                ' at once.
                Dim lDataRow As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Poisson, "numIdPoisson", inputValeur)
                AlimChampsAvecDataRow(lDataRow)
                txtQuantite.Visible = True
                lblQuantite.Visible = True

                ' ----- MODE_VISUALISATION
            Case ConstantesCommunes.MODE_VISUALISATION
                Dim lDataRow As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Poisson, "numIdPoisson", inputValeur)
                AlimChampsAvecDataRow(lDataRow)
                ' The handler is detached while every control is disabled, because disabling
                ' cbxCauseDeces would otherwise run CbxCauseDeces_EnabledChanged and clear the
                ' death cause just loaded.
                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                FonctionsCommunes.AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                txtQuantite.Visible = False
                lblQuantite.Visible = False

                ' ----- MODE_SUPPRESSION
            Case ConstantesCommunes.MODE_SUPPRESSION
                Dim lDataRow As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Poisson, "numIdPoisson", inputValeur)
                AlimChampsAvecDataRow(lDataRow)

                ' ---- Le code suivant qui repose les valeurs du formulaire (enabled, style...):
                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                FonctionsCommunes.AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                txtQuantite.Visible = False
                lblQuantite.Visible = False

                ' The comment editor is re-enabled so a note can still be written before deleting;
                ' the save button turns into a delete button, and Design at the end of load
                ' decides whether it is enabled.
                UcCommentaires.Enabled = True
                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                ' On save AlimDataRowAvecChamps recomputes statut, and in this mode it yields
                ' "Inactif" whether or not a death date is checked.
                statut = "Inactif"

            Case ConstantesCommunes.MODE_SUPPRESSION_MULTIPLE
                ' Runs without user input: the controls are filled from the row and written
                ' straight back, then the dataset is saved and the form closed.
                Dim lDataRow As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Poisson, "numIdPoisson", inputValeur)
                AlimChampsAvecDataRow(lDataRow)
                lDataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Poisson, "numIdPoisson", inputValeur)

                lDataRow.BeginEdit()
                AlimDataRowAvecChamps(lDataRow)
                ' Set after AlimDataRowAvecChamps because that call, outside MODE_SUPPRESSION,
                ' leaves statut at "Actif" or "Mort"; a fish with a checked death date, for
                ' example, would otherwise end as "Mort".
                statut = "Inactif"
                lDataRow("statut") = statut
                lDataRow.EndEdit()
                ' AcceptChanges commits the edit in memory and sets the row state back to
                ' Unchanged.
                lDataRow.AcceptChanges()

                FonctionsPrideLio.EnregistrerBaseDeDonnees()
                Me.Close()

            Case Else
                ' Loading goes on after the message, so the form still appears with its default
                ' controls.
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
        End Select

        Me.Visible = True

        ' With EventType.Chargement the save button starts disabled in the creation, modification
        ' and visualisation modes, and only a later field change can enable it.
        Design(EventType.Chargement)

    End Sub

    ''' <summary>
    ''' Disabled first against double clicks; only a later Design call enables it again, which
    ''' matters in modification mode where the form stays open.
    ''' </summary>
    Private Sub BtnEnregistrer_Click(sender As System.Object, e As System.EventArgs) Handles btnEnregistrer.Click

        ' --- Désactivé pour éviter le double clic:
        btnEnregistrer.Enabled = False

        ' ----- Création 
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            Dim lDataRow As DataRow = Nothing
            Dim i As Integer

            ' One new row per unit of quantity, each filled from the same controls: a quantity of
            ' 3 runs i = 0, 1, 2 and adds three identical fish, while 0 gives the range 0 To -1
            ' and adds none.
            For i = 0 To CInt(txtQuantite.Value - 1)
                lDataRow = mainForm.Bdd1.Poisson.NewRow
                AlimDataRowAvecChamps(lDataRow)

                Try
                    ' A row that the table rejects shows its error and the loop goes on with the
                    ' next copy.
                    mainForm.Bdd1.Poisson.Rows.Add(lDataRow)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            Next

            Me.Close()

            ' ----- Modification
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION Then
            ' Edits the stored row in place; unlike the other branches the form stays open
            ' afterwards.
            Dim lDataRow As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Poisson, "numIdPoisson", inputValeur)

            lDataRow.BeginEdit()
            AlimDataRowAvecChamps(lDataRow)
            lDataRow.EndEdit()
            lDataRow.AcceptChanges()

            ' ----- Suppression
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            Dim lDataRow As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Poisson, "numIdPoisson", inputValeur)

            lDataRow.BeginEdit()
            ' In this mode AlimDataRowAvecChamps sets statut to "Inactif", so the row is kept but
            ' marked inactive, together with any checked death date and cause.
            AlimDataRowAvecChamps(lDataRow)

            lDataRow.EndEdit()
            lDataRow.AcceptChanges()

            Me.Close()

        End If

        ' Runs for every branch, after Me.Close where the branch closes the form, so all modes
        ' share one save of the whole dataset.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()

    End Sub

    ''' <summary>
    ''' Marks a fish inactive by id without touching any control and saves at once; the id has to
    ''' exist in the Poisson table.
    ''' </summary>
    Public Sub SupprimerPoisson(numIdPoisson As Integer)
        Dim lDataRow As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Poisson, "numIdPoisson", numIdPoisson.ToString)

        lDataRow.BeginEdit()
        lDataRow("statut") = "Inactif"
        lDataRow.EndEdit()
        lDataRow.AcceptChanges()

        FonctionsPrideLio.EnregistrerBaseDeDonnees()

    End Sub

    ''' <summary>
    ''' Builds a fish from a fry row: aquarium, names, sex, size and photo are copied, the birth
    ''' date becomes the purchase date, and shop and price are set to 0.
    ''' </summary>
    Public Sub CreerPoisson(numIdAlevin As Integer)
        Dim rowPere As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", numIdAlevin.ToString)

        Dim lDataRow As DataRow = mainForm.Bdd1.Poisson.NewRow

        lDataRow("numIdMag") = 0
        lDataRow("numIdAqua") = rowPere("numIdAqua")
        lDataRow("nom") = rowPere("nom")
        lDataRow("nomSci") = rowPere("nomSci")
        lDataRow("sexe") = rowPere("sexe")
        lDataRow("taille") = rowPere("taille")
        lDataRow("prix") = 0
        lDataRow("dateAchat") = rowPere("dateNaissance")
        lDataRow("photo") = rowPere("photo")

        ' ----- Commentaires
        Dim commentaire As String = FonctionsCommunes.RtfToTxt(rowPere("commentaire").ToString)
        ' The fry's RTF comment is turned into plain text first, and a line break is added only
        ' after existing text: "Bleu" becomes "Bleu" plus CrLf before the reproduction line, while
        ' an empty comment starts directly with it.
        If commentaire <> String.Empty Then commentaire &= ControlChars.CrLf
        commentaire &= My.Resources.alevinReproduction
        commentaire &= ControlChars.CrLf & String.Format(My.Resources.alevinPoissonNeLe, FonctionsCommunes.SetDate(rowPere("dateNaissance").ToString, ConstantesCommunes.CURRENT_CULTURE_UI))

        Dim nomPere As String = String.Empty
        ' Both parents are looked up in the Poisson table; if numIdMale or numIdFemelle matches no
        ' row, Select returns an empty array and (0) throws.
        nomPere = mainForm.Bdd1.Poisson.Select("numIdPoisson=" & rowPere("numIdMale").ToString)(0)("nom").ToString

        commentaire &= ControlChars.CrLf & String.Format(My.Resources.alevinPere, nomPere)

        Dim nomMere As String = mainForm.Bdd1.Poisson.Select("numIdPoisson=" & rowPere("numIdFemelle").ToString)(0)("nom").ToString

        commentaire &= ControlChars.CrLf & String.Format(My.Resources.alevinMere, nomMere)
        lDataRow("commentaire") = commentaire

        lDataRow("statut") = rowPere("statut")

        Try
            ' The row is only added to the in-memory table; no save call is made here, unlike
            ' SupprimerPoisson.
            mainForm.Bdd1.Poisson.Rows.Add(lDataRow)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
        End Try
    End Sub

    Private Sub BtnQuitter_Click(sender As System.Object, e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Also sets the statut field as a side effect. A missing shop is stored as 0, a missing
    ''' aquarium as 0 on a new row only, and a missing species or sex as the undetermined value.
    ''' </summary>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)

        ' ----- numIdMag
        If cbxMag.SelectedValue Is Nothing Then
            dr("numIdMag") = 0
        Else
            dr("numIdMag") = cbxMag.SelectedValue
        End If

        ' ----- numIdAqua
        If cbxAquarium.SelectedValue Is Nothing Then
            ' An existing row whose aquarium is missing from the active-only list keeps its stored
            ' aquarium; only a new, detached row gets 0.
            If dr.RowState = DataRowState.Detached Then
                dr("numIdAqua") = 0
            End If
        Else
            dr("numIdAqua") = cbxAquarium.SelectedValue
        End If

        ' ----- nom
        dr("nom") = txtNom.Text

        ' ----- nomSci
        If cbxNomSci.SelectedValue Is Nothing Then
            dr("nomSci") = FonctionsPrideLio.IndetermineEnFrancais(FonctionsPrideLio.INDETERMINE_FR)
        Else
            dr("nomSci") = FonctionsPrideLio.IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString)
        End If

        ' ----- sexe
        If cbxSexe.SelectedItem Is Nothing Then
            dr("sexe") = FonctionsPrideLio.SexeEnFrancais(FonctionsPrideLio.INDETERMINE_FR)
        Else
            dr("sexe") = FonctionsPrideLio.SexeEnFrancais(cbxSexe.SelectedItem.ToString)
        End If

        ' ----- taille
        dr("taille") = txtTaille.Value

        ' ----- prix
        dr("prix") = txtPrix.Value

        ' ----- achat
        If dtpDate.Value <> Date.MinValue Then
            ' Dates are stored as strings through DateToString and read back with StringToDate in
            ' AlimChampsAvecDataRow.
            dr("dateAchat") = FonctionsCommunes.DateToString(dtpDate.Value)
        End If

        ' ----- photo
        If btnPhoto.BackgroundImage IsNot Nothing Then
            Try
                Using b As New Bitmap(btnPhoto.BackgroundImage)
                    ' The image is copied into a new Bitmap and written as a GIF named after the
                    ' fish id under the local images folder, each time a row is filled while a
                    ' photo is shown.
                    b.Save(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "poissons" & System.IO.Path.DirectorySeparatorChar & dr("numIdPoisson").ToString & ".gif", Imaging.ImageFormat.Gif)
                End Using
                ' The column holds the relative path as ASCII bytes, not the picture: fish 12
                ' gives "poissons", the separator and "12.gif"; AlimChampsAvecDataRow turns the
                ' bytes back into a path.
                dr("photo") = System.Text.Encoding.ASCII.GetBytes("poissons" & System.IO.Path.DirectorySeparatorChar & dr("numIdPoisson").ToString & ".gif")
            Catch ex As Exception
                ' On failure the message is shown and the photo column keeps its previous value.
                MsgBox("Erreur lors de l'enregistrement de l'image" & ControlChars.CrLf & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        End If

        ' ----- datedeces
        ' ----- Le statut est actif par défaut.
        If dtpDateDeces.Checked = True Then
            ' Resulting statut: a checked death date gives "Mort", or "Inactif" in deletion mode;
            ' a checked picker at Date.MinValue leaves both dateDeces and statut unchanged.
            If dtpDateDeces.Value <> Date.MinValue Then
                dr("dateDeces") = FonctionsCommunes.DateToString(dtpDateDeces.Value)
                If inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
                    statut = "Inactif"
                Else
                    statut = "Mort"
                End If
            End If
        Else
            ' An unchecked picker clears the death date, so a fish stored as "Mort" goes back to
            ' "Actif" outside deletion mode.
            dr("dateDeces") = DBNull.Value
            If inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
                statut = "Inactif"
            Else
                statut = "Actif"
            End If
        End If

        ' ----- causedeces
        If cbxCauseDeces.SelectedItem Is Nothing Then
            dr("causeDeces") = DBNull.Value
        Else
            dr("causeDeces") = cbxCauseDeces.SelectedItem.ToString
        End If

        ' ----- commentaire
        dr("commentaire") = UcCommentaires.GetRtf

        ' ----- statut
        dr("statut") = statut

    End Sub

    ''' <summary>
    ''' Reverse of AlimDataRowAvecChamps; a DBNull column leaves its control at its current value.
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(dr As DataRow)

        ' ----- numIdMag
        cbxMag.SelectedValue = dr("numIdMag")

        ' ----- numIdAqua
        cbxAquarium.SelectedValue = dr("numIdAqua")

        ' ----- nom
        txtNom.Text = dr("nom").ToString

        ' ----- nomSci
        If Convert.IsDBNull(dr("nomSci")) = False Then
            ' The name is set first because this selection fires CbxNomSci_SelectedIndexChanged,
            ' which fills txtNom only while it is empty, so the stored name is kept.
            cbxNomSci.SelectedValue = FonctionsPrideLio.IndetermineeTraduction(dr("nomSci").ToString)
        End If

        ' ----- sexe
        If Convert.IsDBNull(dr("sexe")) = False Then
            cbxSexe.SelectedItem = FonctionsPrideLio.SexeTraduction(dr("sexe").ToString)
        End If

        ' ----- taille
        If Convert.IsDBNull(dr("taille")) = False Then
            Try
                ' A value that CDec or the spinner rejects falls back to 0 instead of stopping the
                ' load.
                txtTaille.Value = CDec(dr("taille"))
            Catch ex As Exception
                txtTaille.Value = 0
            End Try
        End If

        ' ----- prix
        If Convert.IsDBNull(dr("prix")) = False Then
            Try
                txtPrix.Value = CDec(dr("prix"))
            Catch ex As Exception
                txtPrix.Value = 0
            End Try
        End If

        ' ----- dateAchat
        If Convert.IsDBNull(dr("dateAchat")) = False Then
            dtpDate.Value = FonctionsCommunes.StringToDate(dr("dateAchat").ToString)
        End If

        ' ----- dateDeces
        If Convert.IsDBNull(dr("dateDeces")) = False Then
            dtpDateDeces.Value = FonctionsCommunes.StringToDate(dr("dateDeces").ToString)
        End If

        ' ----- causedeces
        If Convert.IsDBNull(dr("causeDeces")) = False Then
            cbxCauseDeces.SelectedItem = dr("causeDeces").ToString
        End If

        ' ----- photo
        If Convert.IsDBNull(dr("photo")) = False Then
            Try
                If btnPhoto.BackgroundImage IsNot Nothing Then
                    ' The previous image is disposed before the new one is loaded; any loading
                    ' error is ignored and leaves the button without a picture.
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                btnPhoto.BackgroundImage = FonctionsCommunes.FromFile(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & System.Text.Encoding.ASCII.GetString(CType(dr("photo"), Byte())).Replace("\", System.IO.Path.DirectorySeparatorChar))
            Catch ex As Exception
            End Try
            ' The button caption moves to a tooltip and is cleared so it does not cover the
            ' picture; this also happens when loading failed.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty
        End If

        ' ----- commentaire
        If Convert.IsDBNull(dr("commentaire")) = False Then
            UcCommentaires.SetRtf(dr("commentaire").ToString)

        End If

        ' ----- statut
        If Convert.IsDBNull(dr("statut")) = False Then
            statut = dr("statut").ToString
        End If

    End Sub

    Private Sub Frm_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub


    ''' <summary>
    ''' The name is marked required or valid in both directions, while aquarium, shop and sex are
    ''' only cleared here, never marked again once filled.
    ''' </summary>
    Private Sub Design(evenenement As EventType)

        ' ----- Nom
        If txtNom.Text.Trim <> String.Empty Then
            FonctionsCommunes.SetStatus(txtNom, StatusType.Erreur_Pas_Erreur)
        Else
            FonctionsCommunes.SetStatus(txtNom, StatusType.Erreur_Obligatoire)
        End If

        ' ----- Aquarium
        If cbxAquarium.SelectedValue IsNot Nothing Then
            FonctionsCommunes.SetStatus(cbxAquarium, StatusType.Erreur_Pas_Erreur)
        End If

        ' ----- Magasin
        If cbxMag.SelectedValue IsNot Nothing Then
            FonctionsCommunes.SetStatus(cbxMag, StatusType.Erreur_Pas_Erreur)
        End If

        ' ----- Sexe
        If cbxSexe.SelectedItem IsNot Nothing Then
            FonctionsCommunes.SetStatus(cbxSexe, StatusType.Erreur_Pas_Erreur)
        End If

        ' ----- Bouton enregistrer
        If inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            If FonctionsCommunes.AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            If FonctionsCommunes.AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        Else
            If evenenement = EventType.Chargement Then
                btnEnregistrer.Enabled = False
            Else
                If FonctionsCommunes.AllControlsIsValid(Me) = False Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If
            End If
        End If

        ' Refresh repaints the form so the new status marks and button state show at once.
        Me.Refresh()
    End Sub

    Private Sub BtnPhoto_Click(sender As Object, e As EventArgs) Handles btnPhoto.Click
        ' Clearing FileName keeps the dialog from proposing the previous file.
        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty
        If ofdPhoto.ShowDialog() = DialogResult.OK Then
            Try
                ' ----- Meilleur qualité

                Dim lImage = FonctionsCommunes.FromFile(ofdPhoto.FileName)
                lImage.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero).Dispose()
                ' The old picture is disposed before the new one replaces it.
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = lImage
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    ' When the shared loader fails, a direct load is tried before the error
                    ' message.
                    btnPhoto.BackgroundImage = Image.FromFile(ofdPhoto.FileName)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex3 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try

            End Try
            ' A new photo counts as a change, so it can enable saving.
            Design(EventType.Modification)
        End If
    End Sub

    ''' <summary>
    ''' Shared by the editable fields; the species combo, the death date and the cause have their
    ''' own handlers.
    ''' </summary>
    Private Sub Field_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtNom.TextChanged, cbxMag.SelectedIndexChanged, cbxSexe.SelectedIndexChanged, txtTaille.ValueChanged, dtpDate.ValueChanged, UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged, txtNomCommun.TextChanged, txtPrix.ValueChanged, txtQuantite.ValueChanged, cbxAquarium.SelectedIndexChanged
        Design(EventType.Modification)
    End Sub

#Region " Nom science "

    Private Sub CbxNomSci_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxNomSci.SelectedIndexChanged
        Dim i As Integer
        ' Linear scan of lstPoissons for the row whose nomSci equals the selection; with nothing
        ' selected no row matches and nothing changes.
        For i = 0 To mainForm.BddTemp1.lstPoissons.Rows.Count - 1

            If cbxNomSci.SelectedValue IsNot Nothing Then

                If cbxNomSci.SelectedValue.ToString = mainForm.BddTemp1.lstPoissons.Rows(i).Item("nomSci").ToString Then
                    Dim nomcommun As String = mainForm.BddTemp1.lstPoissons.Rows(i).Item("nomCommun").ToString

                    ' A name typed by the user is never overwritten; only an empty name takes the
                    ' common name.
                    If Trim(txtNom.Text) = String.Empty Then
                        txtNom.Text = nomcommun
                    End If

                    txtNomCommun.Text = nomcommun

                    ' The details button is enabled only for a real species, not for the
                    ' undetermined entry.
                    If FonctionsPrideLio.IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString) = FonctionsPrideLio.INDETERMINE_FR Then
                        btnDetails.Enabled = False
                    Else
                        btnDetails.Enabled = True
                    End If
                    Exit For
                End If
            End If

        Next

    End Sub
    Private Sub BtnRechercherNomSciSuivant_Click(sender As System.Object, e As System.EventArgs) Handles btnRechercherNomSciSuivant.Click
        If Trim(txtNom.Text) = String.Empty Then Exit Sub
        Dim i As Integer = 0
        ' After a backward search the cursor sits one below the last match, so adding 2 starts one
        ' above it: a match at row 5 left the cursor at 4 and the search resumes at 6. Past the
        ' last row it wraps to 0.
        If rechercheAvant = "precedent" Then
            compteur += 2
            ' ----- Pas de -2 lorsqu'on recherche le suivant mais le précédent -2 au début:
            If compteur > mainForm.BddTemp1.lstPoissons.Rows.Count - 1 Then compteur = 0
        End If

        For i = compteur To mainForm.BddTemp1.lstPoissons.Rows.Count - 1
            ' Case-insensitive substring test of the trimmed name against the combined scientific
            ' and common name.
            If mainForm.BddTemp1.lstPoissons.Rows(i).Item("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower)) Then
                cbxNomSci.SelectedValue = mainForm.BddTemp1.lstPoissons.Rows(i).Item("nomSci").ToString
                ' The next forward search resumes just after this match.
                compteur = i + 1
                Exit For
            End If
        Next
        ' Running past the end shows the end message and wraps the next search to row 0.
        If i > mainForm.BddTemp1.lstPoissons.Rows.Count - 1 Then
            MsgBox(String.Format(My.Resources.plusAucunTrouveDebut, My.Resources.poissonSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)

            compteur = 0
        End If
        rechercheAvant = "suivant"

    End Sub
    Private Sub BtnRechercherNomSciPrecedent_Click(sender As System.Object, e As System.EventArgs) Handles btnRechercherNomSciPrecedent.Click
        If Trim(txtNom.Text) = String.Empty Then Exit Sub
        Dim i As Integer = 0
        ' Mirror of the forward case: a forward match at row 5 left the cursor at 6, and
        ' subtracting 2 resumes at 4. The initial cursor 0 gives -2 and wraps to the last row.
        If rechercheAvant <> "precedent" Then
            compteur -= 2
            ' ----- Pas de +2 lorsqu'on recherche le précédent mais le suivant +2 au début:
            If compteur < 0 Then compteur = mainForm.BddTemp1.lstPoissons.Rows.Count - 1
        End If
        For i = compteur To 0 Step -1
            If mainForm.BddTemp1.lstPoissons.Rows(i).Item("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower)) Then
                cbxNomSci.SelectedValue = mainForm.BddTemp1.lstPoissons.Rows(i).Item("nomSci").ToString
                ' The next backward search resumes just before this match.
                compteur = i - 1
                Exit For
            End If
        Next
        ' Running past row 0 shows the message and wraps the next search to the last row.
        If i < 0 Then
            MsgBox(String.Format(My.Resources.plusAucunTrouveFin, My.Resources.poissonSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)

            compteur = mainForm.BddTemp1.lstPoissons.Rows.Count - 1
        End If
        rechercheAvant = "precedent"
    End Sub

    Private Sub LinkGoogleImage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked

        ' ----- Choisir son image
        frmPreviewImageGoogle.inputModeOuverture = ConstantesCommunes.MODE_SELECTION
        frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.selectionImageMasculin, My.Resources.poissonSingulier)
        frmPreviewImageGoogle.inputType = "POISSON"

        ' The chosen species is searched; with the first entry or nothing selected the fish name
        ' is searched instead.
        If cbxNomSci.SelectedIndex = 0 OrElse cbxNomSci.SelectedValue Is Nothing Then
            frmPreviewImageGoogle.inputValeur = Me.txtNom.Text
        Else
            frmPreviewImageGoogle.inputValeur = Me.cbxNomSci.SelectedValue.ToString
        End If
        frmPreviewImageGoogle.ShowDialog()

        ' outputImageGoogle is read only after the modal dialog has returned.
        If outputImageGoogle IsNot Nothing Then
            Try

                Dim lImage As Image = New Bitmap(outputImageGoogle)
                lImage.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero).Dispose()
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = lImage
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    btnPhoto.BackgroundImage = New Bitmap(outputImageGoogle)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex3 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            End Try

            Design(EventType.Modification)
        End If

        ' The dialog is disposed and its reference cleared after each use.
        frmPreviewImageGoogle.Dispose()
        frmPreviewImageGoogle = Nothing

    End Sub

    ''' <summary>
    ''' Opens the species sheet for the selected nomSci; the button is enabled only by
    ''' CbxNomSci_SelectedIndexChanged for a determined species, so a selection exists when it runs.
    ''' </summary>
    Private Sub BtnDetails_Click(sender As Object, e As EventArgs) Handles btnDetails.Click

        ' ----- Base
        Dim PoissonDetail As New VelreTra.mainFormVelreTra With {
            .inputOnglet = VelreTra.mainFormVelreTra.InputType.PoissonCestTropBeau,
            .inputNomSci = cbxNomSci.SelectedValue.ToString
            }
        PoissonDetail.ShowDialog()
        PoissonDetail.Dispose()

    End Sub

#End Region

    ''' <summary>
    ''' Required by IFormBase; nothing is refreshed here.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
        ' ----- Rien pour le moment
    End Sub

#Region " Décès "

    Private Sub DtpDateDeces_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpDateDeces.KeyUp
        ' Keyboard and mouse use of the picker re-run the same check, so the cause combo follows
        ' the checkbox.
        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs)
    End Sub

    Private Sub DtpDateDeces_MouseUp(sender As Object, e As MouseEventArgs) Handles dtpDateDeces.MouseUp
        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs)
    End Sub

    Private Sub DtpDateDeces_ValueChanged(sender As Object, e As System.EventArgs) Handles dtpDateDeces.ValueChanged
        ' A cause can be chosen only while a death date is checked.
        If dtpDateDeces.Checked = True Then
            cbxCauseDeces.Enabled = True
        Else
            cbxCauseDeces.Enabled = False
        End If

    End Sub
    Private Sub CbxCauseDeces_EnabledChanged(sender As Object, e As System.EventArgs) Handles cbxCauseDeces.EnabledChanged
        If cbxCauseDeces.Enabled = True Then
            ' Enabling proposes "Inconnue" as the default cause; disabling clears it so
            ' AlimDataRowAvecChamps stores DBNull.
            cbxCauseDeces.SelectedItem = "Inconnue"
        Else
            cbxCauseDeces.SelectedItem = Nothing
        End If
    End Sub

    Private Sub CbxCauseDeces_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxCauseDeces.SelectedIndexChanged
        ' A changed cause re-runs validation.
        Design(EventType.Modification)
    End Sub

#End Region

    Private Sub BtnMagasin_Click(sender As Object, e As EventArgs) Handles btnMagasin.Click
        ' Remembers the selected shop id, or 0 when none, so the choice survives the rebinding
        ' below.
        Dim memoryNumIdMag As Integer = 0
        If cbxMag.SelectedValue IsNot Nothing Then
            memoryNumIdMag = CInt(cbxMag.SelectedValue)
        End If

        frmMagasinListe.Close()
        ' The shop list opens modally; shops edited there appear once the combo is rebound from
        ' GetMagasinTrieeFavorisNom.
        frmMagasinListe.ShowDialog()
        frmMagasinListe.Dispose()
        frmMagasinListe = Nothing

        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"

        ' Restores the remembered shop in the rebound list.
        cbxMag.SelectedValue = memoryNumIdMag
    End Sub

End Class
