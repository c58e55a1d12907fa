' Edits one reproduction record held in the in-memory tables of mainForm.Bdd1. The caller sets
' inputModeOuverture, inputValeur and, optionally, inputNumIdAqua before showing the form.
' Form_Load binds the combo boxes and copies the row into the controls through
' AlimChampsAvecDataRow. Saving writes the controls back through AlimDataRowAvecChamps and then
' calls EnregistrerBaseDeDonnees. Every control change goes through Field_TextChanged into Design,
' which decides whether the save button is enabled. The form can also add one Alevin row per
' living count, and it takes its photo either from a file or from the frmPreviewImageGoogle
' dialog.
Imports System.IO
Imports Obmetor.Common
Imports DalmeNia

Partial Public Class frmReproductionDetail
    Implements PrideLio.Presentation.IFormBase

    ''' <summary>
    ''' Caller-supplied inputs: the opening mode, the numIdReproduction key as text, and an aquarium
    ''' id that pre-selects and locks the aquarium combo in creation mode.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    Public inputValeur As String = String.Empty
    Public inputNumIdAqua As String = String.Empty
    ''' <summary>
    ''' Read after frmPreviewImageGoogle closes; when it is not Nothing, it is copied into the photo
    ''' button.
    ''' </summary>
    Public outputImageGoogle As System.Drawing.Bitmap = Nothing

    Private compteur As Integer = 0
    Private rechercheAvant As String = String.Empty

    '---------------------------------------------------------------------
    '
    ' Code Section specific for this Form 
    ' 
    '---------------------------------------------------------------------

    Public statut As String = String.Empty

    '---------------------------------------------------------------------
    ' Evènements 
    '---------------------------------------------------------------------

    'AIDE EN LIGNE
#Region "Help"

    '*******************************************************************************
    '* FrmReproductionDetail_HelpRequested
    '*******************************************************************************
    Private Sub FrmReproductionDetail_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested

        ' F1 opens the wiki page for reproductions instead of the standard help.
        Call FonctionsCommunes.ExecuteShellWiki("Reproductions", String.Empty)

    End Sub

#End Region

#Region "Form_Event"

    '*******************************************************************************
    '* Form_Load
    '*******************************************************************************
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Alimentation des combobox
        cbxMale.DisplayMember = "nom"
        ' Because of these value members, SelectedValue holds numIdPoisson or numIdAqua, which are
        ' the ids AlimDataRowAvecChamps and CreerAlevin write into rows.
        cbxMale.ValueMember = "numIdPoisson"
        cbxFemelle.DisplayMember = "nom"
        cbxFemelle.ValueMember = "numIdPoisson"
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"

        ' The handler is detached while DataSource is assigned, so the selection change raised by
        ' binding does not run Design before the male and female combos have their data.
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        ' Besides active fish of the given sex, the filter keeps the row whose numIdPoisson is
        ' '0', so the selection of 0 just below has a row to match.
        cbxMale.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or (sexe='Mâle' and statut='Actif')", "nom ASC")
        cbxFemelle.DataSource = mainForm.Bdd1.Poisson.Select("numIdPoisson='0' or (sexe='Femelle' and statut='Actif')", "nom ASC")

        ' Both parents start on the '0' row; in modification modes, AlimChampsAvecDataRow replaces
        ' this only when the stored parent is not null.
        cbxMale.SelectedValue = 0
        cbxFemelle.SelectedValue = 0

        'Affichage du titre de la fenêtre en fonction du mode d'ouverture
        Me.Text = Me.Text & " - " & inputModeOuverture

        ' Without a connection, the image search link is disabled and photos can only come from
        ' files.
        If DalmeNia.FonctionsDalmeNia.IsConnected = False Then
            linkGoogleImage.Enabled = False
        End If

        Select Case inputModeOuverture
            'En création, on vide les champs
            Case MODE_CREATION

                ' Aquarium precedence: the caller's id, which also locks the combo; otherwise the
                ' default constant; otherwise 0. CInt throws on non-numeric text.
                If inputNumIdAqua <> String.Empty Then
                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                    cbxAquarium.Enabled = False
                ElseIf NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then
                    cbxAquarium.SelectedValue = CInt(NUMID_AQUARIUM_PAR_DEFAUT)
                Else
                    cbxAquarium.SelectedValue = 0
                End If

                SetStatus(cbxAquarium, StatusType.Mandatory)
                SetStatus(cbxMale, StatusType.Mandatory)
                SetStatus(cbxFemelle, StatusType.Mandatory)
                ' New rows are saved as 'Actif', because AlimDataRowAvecChamps copies this field
                ' into the row.
                statut = "Actif"

                'En modification, on récupère les informations de la reproduction
            Case MODE_MODIFICATION
                ' Every mode except creation reads the row whose numIdReproduction equals
                ' inputValeur and fills the controls from it.
                Dim myDataRow As DataRow = LectureDonnees(mainForm.Bdd1.Reproduction, "numIdReproduction", inputValeur)

                Call Me.AlimChampsAvecDataRow(myDataRow)

            ' Duplication only pre-fills the controls; the save button then adds a new row rather
            ' than editing this one.
            Case MODE_DUPLICATION
                Dim myDataRow As DataRow = LectureDonnees(mainForm.Bdd1.Reproduction, "numIdReproduction", inputValeur)

                Call Me.AlimChampsAvecDataRow(myDataRow)

            Case MODE_VISUALISATION
                Dim myDataRow As DataRow = LectureDonnees(mainForm.Bdd1.Reproduction, "numIdReproduction", inputValeur)

                Call Me.AlimChampsAvecDataRow(myDataRow)

                'Verrouillage des champs
                AllControlsDisabled(Me)

            ' Deletion locks every control but the comment editor, relabels the save button and
            ' sets statut to 'Inactif', so saving marks the row inactive instead of removing it.
            Case MODE_SUPPRESSION
                Dim myDataRow As DataRow = LectureDonnees(mainForm.Bdd1.Reproduction, "numIdReproduction", inputValeur)

                Call Me.AlimChampsAvecDataRow(myDataRow)

                Call AllControlsDisabled(Me)

                UcCommentaires.Enabled = True

                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                statut = "Inactif"
            ' Multiple deletion needs no user input: the controls are filled first so that
            ' AlimDataRowAvecChamps writes back the row's own values. Only statut changes, to
            ' 'Inactif'. The row is then saved and the form closes during Load.
            Case MODE_SUPPRESSION_MULTIPLE
                Dim myDataRow As DataRow = LectureDonnees(mainForm.Bdd1.Reproduction, "numIdReproduction", inputValeur)

                Call Me.AlimChampsAvecDataRow(myDataRow)

                'Suppression
                myDataRow = LectureDonnees(mainForm.Bdd1.Reproduction, "numIdReproduction", inputValeur)
                myDataRow.BeginEdit()
                statut = "Inactif"
                Call AlimDataRowAvecChamps(myDataRow)

                myDataRow.EndEdit()
                ' AcceptChanges leaves the edited row in the Unchanged state before the save call.
                myDataRow.AcceptChanges()

                'Sauvegarde BDD
                EnregistrerBaseDeDonnees()

                'Fermeture de la fenêtre
                Me.Close()

            Case Else
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
        End Select

        ' Design with Loading sets the first state of the save button, after the fields are
        ' filled.
        Me.Visible = True

        Call Design(EventType.Loading)

    End Sub

    ''' <summary>
    ''' Adds one Alevin row built from the selected aquarium and parents, writing 0 when a combo has
    ''' no selection. The end date is used as the birth date, and a comment naming both parents is
    ''' generated. The row only joins the Alevin table here; nothing is saved to the database.
    ''' </summary>
    Public Sub CreerAlevin(ByVal nomAlevin As String)
        Dim myDataRow As DataRow = Nothing

        myDataRow = mainForm.Bdd1.Alevin.NewRow

        If cbxMale.SelectedValue Is Nothing Then
            myDataRow.Item("numIdMale") = 0
        Else
            myDataRow.Item("numIdMale") = cbxMale.SelectedValue
        End If

        If cbxFemelle.SelectedValue Is Nothing Then
            myDataRow.Item("numIdFemelle") = 0
        Else
            myDataRow.Item("numIdFemelle") = cbxFemelle.SelectedValue
        End If

        If cbxAquarium.SelectedValue Is Nothing Then
            myDataRow.Item("numIdAqua") = 0
        Else
            myDataRow.Item("numIdAqua") = cbxAquarium.SelectedValue
        End If

        myDataRow.Item("nom") = nomAlevin
        myDataRow.Item("nomSci") = FonctionsPrideLio.INDETERMINE_FR
        myDataRow.Item("sexe") = FonctionsPrideLio.INDETERMINE_FR
        myDataRow.Item("taille") = 0
        myDataRow.Item("dateNaissance") = DateToString(dtpDateFin.Value)

        Dim traductionMale As String = String.Empty
        If cbxMale.SelectedValue Is Nothing Then
            traductionMale = String.Empty
        Else
            ' The parent's nom comes from the first Poisson row with the selected id and is passed
            ' through IndetermineeTraduction.
            traductionMale = FonctionsPrideLio.IndetermineeTraduction(mainForm.Bdd1.Poisson.Select("numIdPoisson=" & cbxMale.SelectedValue.ToString)(0).Item("nom").ToString)
        End If

        Dim traductionFemelle As String = String.Empty
        If cbxFemelle.SelectedValue Is Nothing Then
            traductionFemelle = String.Empty
        Else
            traductionFemelle = FonctionsPrideLio.IndetermineeTraduction(mainForm.Bdd1.Poisson.Select("numIdPoisson=" & cbxFemelle.SelectedValue.ToString)(0).Item("nom").ToString)
        End If

        ' The male name fills placeholder 0 and the female name fills placeholder 1 of the
        ' resource text.
        Dim commentaire As String = String.Format(My.Resources.alevinIssuReproduction, traductionMale, traductionFemelle)

        myDataRow.Item("commentaire") = commentaire
        myDataRow.Item("statut") = "Actif"

        Try
            ' If the add fails, the message is shown and the caller's loop goes on with the next
            ' row.
            mainForm.Bdd1.Alevin.Rows.Add(myDataRow)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
        End Try

        myDataRow = Nothing

    End Sub

    '*******************************************************************************
    '* btnEnregistrer_Click
    '*******************************************************************************
    Private Sub BtnEnregistrer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click

        'Désactivation du bouton enregistrer pour éviter un doublon
        btnEnregistrer.Enabled = False

        ' Every mode that reaches this Select falls through to the save call after it, including
        ' the branches that close the form.
        Select Case inputModeOuverture

            'Ajout d'une nouvelle ligne dans la table reproduction
            Case MODE_CREATION, MODE_DUPLICATION
                ' Creation and duplication both build a detached row from the controls and append
                ' it to the Reproduction table.
                Dim myDataRow As DataRow = Nothing

                myDataRow = mainForm.Bdd1.Reproduction.NewRow
                Call AlimDataRowAvecChamps(myDataRow)

                Try
                    mainForm.Bdd1.Reproduction.Rows.Add(myDataRow)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try

                Me.Close()

                'Lecture de la ligne de la table reproduction et sauvegarde des informations
            Case MODE_MODIFICATION

                ' Modification edits the existing row in place and keeps the form open; the save
                ' button stays disabled until Design runs again.
                Dim myDataRow As DataRow = LectureDonnees(mainForm.Bdd1.Reproduction, "numIdReproduction", inputValeur)
                myDataRow.BeginEdit()
                Call AlimDataRowAvecChamps(myDataRow)
                myDataRow.EndEdit()
                myDataRow.AcceptChanges()

            Case MODE_SUPPRESSION

                ' Deletion writes every field back from the locked controls; the only real change
                ' is statut, set to 'Inactif' during Load.
                Dim myDataRow As DataRow = LectureDonnees(mainForm.Bdd1.Reproduction, "numIdReproduction", inputValeur)
                myDataRow.BeginEdit()
                Call AlimDataRowAvecChamps(myDataRow)

                myDataRow.EndEdit()
                myDataRow.AcceptChanges()

                'Fermeture de la fenêtre
                Me.Close()
        End Select

        'Sauvegarde BDD
        EnregistrerBaseDeDonnees()

    End Sub

    ''' <summary>
    ''' Marks a reproduction inactive by key and saves at once, touching no other column, so it
    ''' works without the form's controls being filled.
    ''' </summary>
    Public Sub SupprimerReproduction(ByVal numIdReproduction As Integer)

        Dim myDataRow As DataRow = LectureDonnees(mainForm.Bdd1.Reproduction, "numIdReproduction", numIdReproduction.ToString)
        myDataRow.BeginEdit()
        myDataRow.Item("statut") = "Inactif"
        myDataRow.EndEdit()
        myDataRow.AcceptChanges()

        'Sauvegarde BDD
        EnregistrerBaseDeDonnees()

    End Sub

    '*******************************************************************************
    '* btnQuitter_Click
    '*******************************************************************************
    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click

        Me.Close()

    End Sub

    '*******************************************************************************
    '* AlimDataRowAvecChamps
    '*******************************************************************************
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)

        ' With no aquarium selected, a new detached row gets 0 while an existing row keeps its
        ' stored aquarium.
        If cbxAquarium.SelectedValue Is Nothing Then
            If dr.RowState = DataRowState.Detached Then
                dr.Item("numIdAqua") = 0
            End If
        Else
            dr.Item("numIdAqua") = cbxAquarium.SelectedValue
        End If

        ' Dates are stored as text through DateToString, and AlimChampsAvecDataRow reads them back
        ' with StringToDate.
        dr.Item("dateDebut") = DateToString(dtpDateDebut.Value)

        dr.Item("dateFin") = DateToString(dtpDateFin.Value)

        ' Unlike CreerAlevin, which writes 0, a missing parent selection is stored here as DBNull.
        If cbxMale.SelectedValue Is Nothing Then
            dr.Item("numIdMale") = System.DBNull.Value
        Else
            dr.Item("numIdMale") = cbxMale.SelectedValue
        End If

        If cbxFemelle.SelectedValue Is Nothing Then
            dr.Item("numIdFemelle") = System.DBNull.Value
        Else
            dr.Item("numIdFemelle") = cbxFemelle.SelectedValue
        End If

        dr.Item("nbVivants") = txtVivants.Value
        dr.Item("nbMorts") = txtMorts.Value

        ' The displayed image is copied into a new Bitmap, saved as a GIF named after the row's
        ' numIdReproduction, and the copy is disposed by Using. The row keeps only the relative
        ' path as ASCII bytes; for id 12 on Windows that is "reproductions\12.gif". If the save
        ' fails, the message is shown and the photo column is left as it was.
        If btnPhoto.BackgroundImage IsNot Nothing Then
            Try
                Using imageCopie As New System.Drawing.Bitmap(btnPhoto.BackgroundImage)
                    imageCopie.Save(CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & "reproductions" & Path.DirectorySeparatorChar & dr("numIdReproduction").ToString & ".gif", System.Drawing.Imaging.ImageFormat.Gif)
                End Using
                dr.Item("photo") = System.Text.Encoding.ASCII.GetBytes("reproductions" & Path.DirectorySeparatorChar & dr("numIdReproduction").ToString & ".gif")
            Catch ex As Exception
                MsgBox("Erreur lors de l'enregistrement de l'image" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        End If

        ' The comment is stored as RTF, which SetRtf reloads.
        dr.Item("commentaire") = UcCommentaires.GetRtf

        ' statut is 'Actif' for new rows, the loaded value for edits, and 'Inactif' for deletions.
        dr.Item("statut") = statut

    End Sub

    ''' <summary>
    ''' Null columns leave controls as Form_Load set them, so a null parent stays on the '0' row and
    ''' a null date keeps the picker's current value.
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(ByVal dr As DataRow)

        cbxAquarium.SelectedValue = dr.Item("numIdAqua")

        If Convert.IsDBNull(dr.Item("numIdMale")) = False Then cbxMale.SelectedValue = dr.Item("numIdMale")
        If Convert.IsDBNull(dr.Item("numIdFemelle")) = False Then cbxFemelle.SelectedValue = dr.Item("numIdFemelle")
        Try
            ' A count that cannot convert, DBNull included, shows as 0.
            txtVivants.Value = CDec(dr.Item("nbVivants"))
        Catch ex As Exception
            txtVivants.Value = 0
        End Try

        Try
            txtMorts.Value = CDec(dr.Item("nbMorts"))
        Catch ex As Exception
            txtMorts.Value = 0
        End Try

        If Convert.IsDBNull(dr("dateDebut")) = False Then dtpDateDebut.Value = StringToDate(dr.Item("dateDebut").ToString)

        If Convert.IsDBNull(dr("dateFin")) = False Then dtpDateFin.Value = StringToDate(dr.Item("dateFin").ToString)

        If Convert.IsDBNull(dr("photo")) = False Then
            Try
                ' The previous image is disposed before it is replaced, so its resources are
                ' released.
                If btnPhoto.BackgroundImage IsNot Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                ' The stored relative path is decoded and its backslashes become the platform
                ' separator, so "reproductions\12.gif" also resolves where the separator is "/".
                ' If the file is missing, the button keeps no image.
                btnPhoto.BackgroundImage = FonctionsCommunes.FromFile(CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & System.Text.Encoding.ASCII.GetString(CType(dr("photo"), Byte())).Replace("\", Path.DirectorySeparatorChar))
            Catch ex As Exception
                ' Fichier image non trouvé !
            End Try
            ' This runs even when the image did not load, moving the button text into its tooltip.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty
        End If

        If Convert.IsDBNull(dr("commentaire")) = False Then UcCommentaires.SetRtf(dr.Item("commentaire").ToString)

        ' Keeping the stored statut means a modification does not change the record's status.
        If Convert.IsDBNull(dr("statut")) = False Then statut = dr.Item("statut").ToString

    End Sub

#End Region

    '*******************************************************************************
    '* Gestion du panel
    '*******************************************************************************
#Region "Panel"

    ''' <summary>
    ''' Each repaint draws the form's rectangle through the shared helper.
    ''' </summary>
    Private Sub Frm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        'Appel fonction pour le rectangle
        FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

#End Region

    '*******************************************************************************
    '* Gestion du design
    '*******************************************************************************
    Private Sub Design(ByVal evenenement As EventType)

        ' Only combos with a selection are marked Filled; the others keep the Mandatory status set
        ' in creation mode.
        If cbxAquarium.SelectedValue IsNot Nothing Then SetStatus(cbxAquarium, StatusType.Filled)
        If cbxMale.SelectedValue IsNot Nothing Then SetStatus(cbxMale, StatusType.Filled)
        If cbxFemelle.SelectedValue IsNot Nothing Then SetStatus(cbxFemelle, StatusType.Filled)

        ' In duplication and deletion the save button is enabled as soon as the controls are
        ' valid, even on load. In other modes it stays disabled on load until a change. For
        ' example, in modification with no edits the button is off; changing txtMorts raises
        ' Field_TextChanged, Design(Changing) runs, and the button turns on if AllControlsIsValid
        ' passes.
        If inputModeOuverture = MODE_DUPLICATION Then

            If AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If

        ElseIf inputModeOuverture = MODE_SUPPRESSION Then
            If AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        Else
            If evenenement = EventType.Loading Then
                btnEnregistrer.Enabled = False
            Else
                'Mandatory fields
                If AllControlsIsValid(Me) = False Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If
            End If
        End If

        ' Forces an immediate repaint so the new field statuses and button state show at once.
        Me.Update()
        Me.Refresh()

    End Sub

#Region "Photo"

    Private Sub BtnPhoto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPhoto.Click

        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty

        If ofdPhoto.ShowDialog = System.Windows.Forms.DialogResult.OK Then

            Try
                Dim img As System.Drawing.Image = FonctionsCommunes.FromFile(ofdPhoto.FileName)
                ' The thumbnail is thrown away at once. If FromFile or the thumbnail step throws,
                ' the catch retries with System.Drawing.Image.FromFile, and only if that also
                ' fails is the error shown.
                Call img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero).Dispose()
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = img
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    btnPhoto.BackgroundImage = System.Drawing.Image.FromFile(ofdPhoto.FileName)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex2 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            End Try

            ' A new photo counts as a change, so the save button can become enabled.
            Call Design(EventType.Changing)

        End If
    End Sub

#End Region

    ''' <summary>
    ''' One handler for every editable control, so any edit re-checks validity through Design.
    ''' </summary>
    Private Sub Field_TextChanged(sender As System.Object, e As System.EventArgs) Handles cbxAquarium.SelectedIndexChanged, cbxFemelle.SelectedIndexChanged, cbxMale.SelectedIndexChanged, txtMorts.ValueChanged, txtVivants.ValueChanged, dtpDateFin.ValueChanged, dtpDateDebut.ValueChanged, UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged
        Design(EventType.Changing)
    End Sub

    Private Sub LinkGoogleImage_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked
        Dim recherche As String = String.Empty

        ' InputBox returns an empty string on Cancel, so the blank check also covers a cancelled
        ' search.
        recherche = InputBox(My.Resources.veuilezSaisirTermeRecherche, My.Resources.reproductionSingulier, My.Resources.reproductionAncistrusObmetor)

        If recherche.Trim <> "" Then

            ' The default instance of the preview form is set up through its fields before the
            ' modal call.
            frmPreviewImageGoogle.inputValeur = recherche
            frmPreviewImageGoogle.inputModeOuverture = MODE_SELECTION
            frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.selectionImageFeminin, My.Resources.reproductionSingulier)
            frmPreviewImageGoogle.inputType = "REPRODUCTION"

            frmPreviewImageGoogle.ShowDialog()

            If outputImageGoogle IsNot Nothing Then
                Try
                    ' The form keeps its own copy through New Bitmap, so the displayed image does
                    ' not share outputImageGoogle.
                    Dim img As System.Drawing.Image = New Bitmap(outputImageGoogle)
                    Call img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero).Dispose()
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
                Call Design(EventType.Changing)
            End If

            ' After disposing, the default instance is set to Nothing, so the next use creates a
            ' fresh form.
            frmPreviewImageGoogle.Dispose()
            frmPreviewImageGoogle = Nothing

        End If
    End Sub

    Private Sub BtnListeAlevins_Click(sender As Object, e As EventArgs) Handles btnListeAlevins.Click

        ' Any open default instance of the list is closed before it is reopened as a modal dialog
        ' filtered on the caller's aquarium.
        frmAlevinListe.Close()

        frmAlevinListe.inputModeOuverture = MODE_CREATION
        frmAlevinListe.inputNumIdAqua = Me.inputNumIdAqua

        frmAlevinListe.ShowDialog()

        frmAlevinListe.Dispose()
        frmAlevinListe = Nothing

    End Sub

    Private Sub BtnCreerAlevins_Click(sender As Object, e As EventArgs) Handles btnCreerAlevins.Click

        If MsgBox(String.Format(My.Resources.vousAllezCreerAlevinsDateNaissance, txtVivants.Value.ToString, SetDate(dtpDateFin.Value, CURRENT_CULTURE_UI)), MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Resources.creationAlevins) = MsgBoxResult.Yes Then
            ' Adds txtVivants.Value rows, named with a three-digit counter: 3 living gives
            ' suffixes 001, 002 and 003, and 0 gives no rows. The new rows stay in memory until a
            ' later save.
            For index As Integer = 0 To CInt(txtVivants.Value - 1)
                CreerAlevin(My.Resources.alevinSingulier & (index + 1).ToString("D3"))
            Next
        Else
            MsgBox(My.Resources.creationAlevinsAnnulee, MsgBoxStyle.Information, My.Resources.creationAlevins)
        End If

    End Sub

#Region "Rafraichissement"

    ''' <summary>
    ''' Required by IFormBase; this form keeps no list to refresh.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData
        ' se fait dans la fenetre fille
    End Sub

#End Region

End Class
