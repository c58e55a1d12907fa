' Edits one plant row of mainForm.Bdd1.Plante in the mode that the caller puts in
' inputModeOuverture before the form loads: create (with a quantity), duplicate, modify, view,
' delete, or a multi-delete that runs without showing anything. Form_Load binds the combos and,
' for an existing plant, copies the row found by inputValeur into the controls through
' AlimChampsAvecDataRow. Saving does the reverse through AlimDataRowAvecChamps and then calls
' FonctionsPrideLio.EnregistrerBaseDeDonnees. Each edit runs Design, which marks fields valid and
' turns Enregistrer on only when all controls pass. The scientific-name combo and the
' next/previous search both read mainForm.BddTemp1.lstPlantes and share compteur and
' rechercheAvant as the search cursor.
Imports System.IO
Imports Obmetor.Common
Imports VelreTra
Imports DalmeNia

Public Class FrmPlanteDetail
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

#Region "Variables spécifiques à la classe"

    ''' <summary>
    ''' Must be set by the caller before the form is shown, because Form_Load chooses its whole
    ''' set-up from this value and shows an error for any mode it does not recognise.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Holds the numIdPlante of the row to load in every mode except creation; it is passed as text
    ''' to LectureDonnees.
    ''' </summary>
    Public inputValeur As String = String.Empty
    ''' <summary>
    ''' Used only in creation mode. When it is not empty, the aquarium combo is set to this id and
    ''' locked.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty

    ''' <summary>
    ''' Is not set anywhere in this class, but LinkGoogleImage_LinkClicked reads it after the image
    ''' preview dialog closes and takes a picture from it only when it is not Nothing.
    ''' </summary>
    Public outputImageGoogle As Bitmap = Nothing

    ''' <summary>
    ''' Row index in lstPlantes where the next search starts. Suivant leaves it one past the last
    ''' match and Précédent leaves it one before it.
    ''' </summary>
    Private compteur As Integer = 0
    ''' <summary>
    ''' Holds "suivant" or "precedent", the direction of the last search. A change of direction uses
    ''' it to step compteur back over the current match.
    ''' </summary>
    Private rechercheAvant As String = String.Empty

    ''' <summary>
    ''' Status that is written to the row. Loading sets it from the row, and AlimDataRowAvecChamps
    ''' derives it again from the death date before each write.
    ''' </summary>
    Public statut As String = String.Empty

#End Region 'Variables spécifiques à la classe

#Region "Gestion événements"

    Private Sub FrmPlanteDetail_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ' F1 anywhere on the form opens the shared help page for plants.
        Obmetor.Common.FonctionsCommunes.ExecuteShellWiki("Plantes", String.Empty)
    End Sub

    ''' <summary>
    ''' Initialisation de la Form
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Récupération des données utiles
        cbxMag.DisplayMember = "nom"
        ' The store, aquarium and scientific-name combos work through SelectedValue. Reading,
        ' writing and validating all compare ids or names, never list positions.
        cbxMag.ValueMember = "numIdMag"

        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"

        cbxNomSci.DisplayMember = "nomSci"
        cbxNomSci.ValueMember = "nomSci"

        ' Each DataSource assignment is wrapped in RemoveHandler/AddHandler. Binding a list
        ' changes the selected index, and otherwise that change would run Design or fill the name
        ' fields before the form is ready.
        RemoveHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged
        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        AddHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged

        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        ' Only tanks whose status is 'Actif' are listed. A plant whose tank is not in this list
        ' loads with no aquarium selected, and AlimDataRowAvecChamps then keeps its stored tank.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        'Utilisée mainform.bddTemp1 afin de pouvoir récup le "nomCommun" de n'importe quel "nomSci" même s'il n'existe pas dans la bdd Plante
        RemoveHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged
        ' Each row of lstPlantes supplies both the nomSci value and the nomCommun that
        ' CbxNomSci_SelectedIndexChanged copies into the name boxes. The combo is sorted on the
        ' nomSciCommun column.
        cbxNomSci.DataSource = mainForm.BddTemp1.lstPlantes.Select(String.Empty, "nomSciCommun ASC")
        AddHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged

        'Affectation de paramètres utiles
        lblEuro.Text = ConstantesCommunes.DEVISE

        ' These are display texts from resources. AlimDataRowAvecChamps passes the chosen text
        ' through PositionEnFrancais before storing it, and AlimChampsAvecDataRow maps the stored
        ' value back with PositionTraduction.
        cbxPosition.Items.Clear()
        cbxPosition.Items.Add(My.Resources.avantGauche)
        cbxPosition.Items.Add(My.Resources.avantCentre)
        cbxPosition.Items.Add(My.Resources.avantDroite)
        cbxPosition.Items.Add(My.Resources.milieuGauche)
        cbxPosition.Items.Add(My.Resources.milieuCentre)
        cbxPosition.Items.Add(My.Resources.milieuDroite)
        cbxPosition.Items.Add(My.Resources.arriereGauche)
        cbxPosition.Items.Add(My.Resources.arriereCentre)
        cbxPosition.Items.Add(My.Resources.arriereDroite)
        cbxPosition.Items.Add(My.Resources.surface)
        cbxPosition.Items.Add(My.Resources.indetermine)

        Me.Text = Me.Text + " - " + inputModeOuverture

        ' This button stays off until a scientific name other than the indeterminate one is chosen
        ' in the combo.
        btnDetails.Enabled = False

        'Affichage/Masquage liens sur l'image
        If Not FonctionsDalmeNia.IsConnected() Then
            ' With no connection, the link that opens the online image search is turned off.
            linkGoogleImage.Enabled = False
        End If

        'ToolTip
        Dim cToolTip2 = New System.Windows.Forms.ToolTip()
        ' Timings are in milliseconds: the tip stays 8 s, appears after 1 s and reappears after
        ' 0.5 s. Both search buttons share the same tip text.
        cToolTip2.AutoPopDelay = 8000
        cToolTip2.InitialDelay = 1000
        cToolTip2.ReshowDelay = 500
        cToolTip2.ShowAlways = True
        cToolTip2.SetToolTip(btnRechercherNomSciSuivant, My.Resources.nomPlanteNomScientifique)
        cToolTip2.SetToolTip(btnRechercherNomSciPrecedent, My.Resources.nomPlanteNomScientifique)

        'Initialisation des valeurs
        Select Case inputModeOuverture
            Case ConstantesCommunes.MODE_CREATION
                ' An aquarium id from the caller wins and locks the combo. Otherwise the default
                ' aquarium constant is used if it is set. A value that matches no active tank
                ' leaves SelectedValue at Nothing, and the next check then marks the combo
                ' invalid.
                If Not inputNumIdAqua = String.Empty Then
                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                    cbxAquarium.Enabled = False
                ElseIf Not ConstantesCommunes.NUMID_AQUARIUM_PAR_DEFAUT = String.Empty Then
                    cbxAquarium.SelectedValue = CInt(ConstantesCommunes.NUMID_AQUARIUM_PAR_DEFAUT)
                End If

                If cbxAquarium.SelectedValue Is Nothing Then
                    FonctionsCommunes.SetStatus(cbxAquarium, ConstantesCommunes.StatusType.invalid)
                End If

                ' A new plant cannot be entered as already dead, so the death fields start
                ' disabled.
                dtpDateDeces.Enabled = False
                cbxCauseDeces.Enabled = False

                ' Name, store and position start out marked invalid. Design only moves them to
                ' valid once they hold a value.
                FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.invalid)
                FonctionsCommunes.SetStatus(cbxMag, ConstantesCommunes.StatusType.invalid)
                FonctionsCommunes.SetStatus(cbxPosition, ConstantesCommunes.StatusType.invalid)

                statut = "Actif"
            Case ConstantesCommunes.MODE_MODIFICATION
                'Infos selon numIdPlante
                Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Plante, "numIdPlante", inputValeur)
                AlimChampsAvecDataRow(dr)

                txtQuantite.Visible = False
                lblQuantite.Visible = False
            Case ConstantesCommunes.MODE_DUPLICATION
                'Infos selon numIdPlante
                Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Plante, "numIdPlante", inputValeur)
                AlimChampsAvecDataRow(dr)

                ' Only creation and duplication show the quantity, because the save loop adds that
                ' many identical rows.
                txtQuantite.Visible = True
                lblQuantite.Visible = True
            Case ConstantesCommunes.MODE_VISUALISATION
                'Infos selon numIdPlante
                Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Plante, "numIdPlante", inputValeur)
                AlimChampsAvecDataRow(dr)

                ' The handler is detached while every control is disabled. Disabling the cause
                ' combo would otherwise run CbxCauseDeces_EnabledChanged and clear the cause that
                ' was just loaded.
                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                FonctionsCommunes.AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged

                txtQuantite.Visible = False
                lblQuantite.Visible = False
            Case ConstantesCommunes.MODE_SUPPRESSION
                'Infos selon numIdPlante
                Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Plante, "numIdPlante", inputValeur)
                AlimChampsAvecDataRow(dr)

                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                FonctionsCommunes.AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged

                txtQuantite.Visible = False
                lblQuantite.Visible = False
                ' In delete mode the comments control is turned back on, so a comment can be added
                ' while deleting.
                UcCommentaires.Enabled = True

                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer

                ' Saving in delete mode also makes AlimDataRowAvecChamps return "Inactif",
                ' whatever the death date says.
                statut = "Inactif"
            Case ConstantesCommunes.MODE_SUPPRESSION_MULTIPLE
                'Infos selon numIdPlante
                Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Plante, "numIdPlante", inputValeur)
                ' This mode needs no user input. The row is filled into the controls, copied
                ' straight back, forced to "Inactif", saved, and the form closes from inside Load.
                AlimChampsAvecDataRow(dr)

                'Mise à jour en BDD
                dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Plante, "numIdPlante", inputValeur)
                ' Between BeginEdit and EndEdit the row does not raise its change events until all
                ' columns are written. AcceptChanges then marks the edit as committed in the
                ' DataTable.
                dr.BeginEdit()
                AlimDataRowAvecChamps(dr)
                statut = "Inactif"
                dr("statut") = statut
                dr.EndEdit()
                dr.AcceptChanges()

                FonctionsPrideLio.EnregistrerBaseDeDonnees()

                Me.Close()
            Case Else
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
        End Select

        ' In the non-failing interactive modes the initialisation pass of Design comes next. For
        ' modify, create and view that pass leaves Enregistrer disabled until the first edit.
        Me.Visible = True

        'Finalisation
        Design(ConstantesCommunes.EventType.initialisation)
    End Sub

    ''' <summary>
    ''' Click sur le bouton Enregistrer : lancement des traitements pour enregistrer les données en base
    ''' </summary>
    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click
        'Désactivation du bouton Enregistrer (afin d'empêcher le double clic sur le bouton de la part de l'utilisateur)
        btnEnregistrer.Enabled = False

        ' The loop runs from 0 to quantity minus 1, so a quantity of 3 adds three rows built from
        ' the same controls. If one Rows.Add fails, its message is shown and the loop carries on
        ' with the next row.
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            'Enregistrement de toutes les données
            For i = 0 To CInt(txtQuantite.Value - 1)
                Dim dr As DataRow = mainForm.Bdd1.Plante.NewRow()
                AlimDataRowAvecChamps(dr)
                Try
                    mainForm.Bdd1.Plante.Rows.Add(dr)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try
            Next

            ' Close does not end this handler. The save to disk at the end of the method still
            ' runs after the form is closed.
            Me.Close()
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION Then
            'Mise à jour en BDD
            Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Plante, "numIdPlante", inputValeur)
            ' The row is edited in place and its changes are accepted at once. Saving to disk
            ' happens after the branch.
            dr.BeginEdit()
            AlimDataRowAvecChamps(dr)
            dr.EndEdit()
            dr.AcceptChanges()
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            'Mise à jour en BDD
            Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Plante, "numIdPlante", inputValeur)
            ' This runs the same path as modify, but with the delete mode set, so
            ' AlimDataRowAvecChamps writes the status "Inactif".
            dr.BeginEdit()
            AlimDataRowAvecChamps(dr)
            dr.EndEdit()
            dr.AcceptChanges()

            Me.Close()
        End If

        ' This runs after every branch, so the table is written to disk once for each click of
        ' Enregistrer, however many rows were added.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
    End Sub

    ''' <summary>
    ''' Suppression d'une plante
    ''' </summary>
    ''' <param name="numIdPlante">Numéro Id de la plante à supprimer</param>
    Public Sub SupprimerPlante(ByVal numIdPlante As Integer)
        ' This entry point is public and needs no open form. It changes only the statut column of
        ' the plant found by its id, which becomes "Inactif", and then saves.
        Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Plante, "numIdPlante", numIdPlante.ToString())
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
    ''' A missing store id is written as 0, a missing aquarium id as 0 on a new row only, and a
    ''' missing name or position as DBNull.
    ''' The status is derived from the death-date box.
    ''' </summary>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)
        ' Taken with the summary above, the rule is: when no store is selected the row gets id 0.
        If cbxMag.SelectedValue Is Nothing Then
            dr("numIdMag") = 0
        Else
            dr("numIdMag") = cbxMag.SelectedValue
        End If

        If cbxAquarium.SelectedValue Is Nothing Then
            ' An existing row keeps its aquarium when that tank is not listed in the combo.
            If dr.RowState = DataRowState.Detached Then
                dr("numIdAqua") = 0
            End If
        Else
            dr("numIdAqua") = cbxAquarium.SelectedValue
        End If

        dr("nom") = txtNom.Text

        ' A chosen scientific name goes through IndetermineEnFrancais before storage.
        ' AlimChampsAvecDataRow reverses it with IndetermineeTraduction when loading.
        If cbxNomSci.SelectedValue Is Nothing Then
            dr("nomSci") = DBNull.Value
        Else
            dr("nomSci") = FonctionsPrideLio.IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString())
        End If

        If cbxPosition.SelectedItem Is Nothing Then
            dr("position") = DBNull.Value
        Else
            dr("position") = FonctionsPrideLio.PositionEnFrancais(cbxPosition.SelectedItem.ToString())
        End If

        dr("taille") = txtTaille.Value
        dr("prix") = txtPrix.Value

        dr("dateAchat") = FonctionsCommunes.DateToString(dtpDate.Value)

        ' The image shown on the button is written again as a GIF named from the row's numIdPlante
        ' under the local images folder, in the plantes subfolder. The column stores that relative
        ' path as ASCII bytes, not the picture itself. If writing fails, a message is shown and
        ' the photo column is left as it was.
        If Not btnPhoto.BackgroundImage Is Nothing Then
            Try
                Using myBitmap As New Bitmap(btnPhoto.BackgroundImage)
                    myBitmap.Save(ConstantesCommunes.CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & "plantes" & Path.DirectorySeparatorChar & dr("numIdPlante").ToString() & ".gif", System.Drawing.Imaging.ImageFormat.Gif)
                End Using
                dr("photo") = System.Text.Encoding.ASCII.GetBytes("plantes" & Path.DirectorySeparatorChar & dr("numIdPlante").ToString() & ".gif")
            Catch ex As Exception
                MsgBox("Erreur lors de l'enregistrement de l'image" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try
        End If

        If dtpDateDeces.Checked Then
            ' In Visual Basic a Date compared with Nothing is compared with its minimum value.
            ' When the box is checked but holds that value, dateDeces and statut keep what they
            ' had before.
            If Not dtpDateDeces.Value = Nothing Then
                dr("dateDeces") = FonctionsCommunes.DateToString(dtpDateDeces.Value)

                ' How the status is derived: a death date gives "Mort", no death date gives
                ' "Actif", and delete mode gives "Inactif" in both cases.
                If inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
                    statut = "Inactif"
                Else
                    statut = "Mort"
                End If
            End If
        Else
            dr("dateDeces") = DBNull.Value

            If inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
                statut = "Inactif"
            Else
                statut = "Actif"
            End If
        End If

        ' When the death box is unchecked, the cause combo is disabled and its selection cleared,
        ' so the cause is stored as DBNull.
        If cbxCauseDeces.SelectedItem Is Nothing Then
            dr("causeDeces") = DBNull.Value
        Else
            dr("causeDeces") = cbxCauseDeces.SelectedItem.ToString()
        End If

        ' The comment is stored as RTF text taken from the comments control.
        dr("commentaire") = UcCommentaires.GetRtf()

        dr("statut") = statut
    End Sub

    ''' <summary>
    ''' Fills the controls from a Plante row. Every nullable column is skipped when it holds DBNull,
    ''' so that control keeps its default. This runs before Design, so the valid marks come from the
    ''' loaded values.
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(dr As DataRow)
        ' A stored id that is not in a combo's bound list leaves that combo with nothing selected.
        cbxMag.SelectedValue = dr("numIdMag")
        cbxAquarium.SelectedValue = dr("numIdAqua")

        txtNom.Text = dr("nom").ToString()

        If Not Convert.IsDBNull(dr("nomSci")) Then
            cbxNomSci.SelectedValue = FonctionsPrideLio.IndetermineeTraduction(dr("nomSci").ToString())
        End If

        If Not Convert.IsDBNull(dr("position")) Then
            cbxPosition.SelectedItem = FonctionsPrideLio.PositionTraduction(dr("position").ToString())
        End If

        If Not Convert.IsDBNull(dr("taille")) Then
            Try
                ' If a stored size or price cannot be assigned to the numeric box, for example
                ' because it is outside the box's range, the box shows 0 instead.
                txtTaille.Value = dr("taille")
            Catch ex As Exception
                txtTaille.Value = 0
            End Try
        End If

        If Not Convert.IsDBNull(dr("prix")) Then
            Try
                txtPrix.Value = dr("prix")
            Catch ex As Exception
                txtPrix.Value = 0
            End Try
        End If

        If Not Convert.IsDBNull(dr("dateAchat")) Then
            dtpDate.Value = FonctionsCommunes.StringToDate(dr("dateAchat").ToString())
        End If

        If Not Convert.IsDBNull(dr("photo")) Then
            Try
                ' The old picture is disposed before the new one is loaded, so its image resources
                ' are released.
                If Not btnPhoto.BackgroundImage Is Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If

                ' The stored path is decoded from ASCII bytes, and each backslash in it is
                ' replaced with the platform separator before it is joined to the local images
                ' folder. If the file is missing or cannot be read, the error is ignored and the
                ' button stays empty.
                btnPhoto.BackgroundImage = FonctionsCommunes.FromFile(ConstantesCommunes.CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & System.Text.Encoding.ASCII.GetString(CType(dr("photo"), Byte())).Replace("\", Path.DirectorySeparatorChar))
            Catch ex As Exception

            End Try

            ' The button's caption moves into its tooltip and the caption is cleared, so the text
            ' does not sit over the picture.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)

            btnPhoto.Text = String.Empty
        End If

        If Not Convert.IsDBNull(dr("dateDeces")) Then
            dtpDateDeces.Value = FonctionsCommunes.StringToDate(dr("dateDeces").ToString())
        End If

        If Not Convert.IsDBNull(dr("causeDeces")) Then
            cbxCauseDeces.SelectedItem = dr("causeDeces").ToString()
        End If

        If Not Convert.IsDBNull(dr("commentaire")) Then
            UcCommentaires.SetRtf(dr("commentaire").ToString())
        End If

        If Not Convert.IsDBNull(dr("statut")) Then
            ' The loaded status is kept for the save, but AlimDataRowAvecChamps derives it again
            ' from the death date.
            statut = dr("statut").ToString()
        End If
    End Sub

#End Region 'Gestion événements

#Region "Fonctions spécifiques à la classe"

    ''' <summary>
    ''' Gestion des couleurs de la Form
    ''' </summary>
    Private Sub Frm_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Each repaint hands the drawing surface to the shared painting routine for this form.
        FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

    ''' <summary>
    ''' Gère le design des composants
    ''' </summary>
    Private Sub Design(ByVal evenenement As ConstantesCommunes.EventType)
        ' The name is the only field here that can return to invalid. Aquarium, store and position
        ' are only ever moved to valid, and their invalid state comes from Form_Load.
        If Not txtNom.Text.Trim() = String.Empty Then
            FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.valid)
        Else
            FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.invalid)
        End If

        If Not cbxAquarium.SelectedValue Is Nothing Then
            FonctionsCommunes.SetStatus(cbxAquarium, ConstantesCommunes.StatusType.valid)
        End If

        If Not cbxMag.SelectedValue Is Nothing Then
            FonctionsCommunes.SetStatus(cbxMag, ConstantesCommunes.StatusType.valid)
        End If

        If Not cbxPosition.SelectedItem Is Nothing Then
            FonctionsCommunes.SetStatus(cbxPosition, ConstantesCommunes.StatusType.valid)
        End If

        If inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then 'Cas particulier de la duplication
            If Not FonctionsCommunes.AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then 'Cas particulier de la suppression
            If Not FonctionsCommunes.AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        Else
            If evenenement = ConstantesCommunes.EventType.initialisation Then
                btnEnregistrer.Enabled = False
            Else
                If Not FonctionsCommunes.AllControlsIsValid(Me) Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If
            End If
        End If

        ' Forces an immediate repaint, which runs Frm_Paint.
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Gestion de la photo
    ''' </summary>
    Private Sub BtnPhoto_Click(sender As Object, e As EventArgs) Handles btnPhoto.Click
        ' Each click clears the previous file name, so the dialog does not reopen on the last file
        ' chosen.
        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty

        If ofdPhoto.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                ' FonctionsCommunes.FromFile reads the file into memory, so the file is not kept open.
                Dim img As System.Drawing.Image = FonctionsCommunes.FromFile(ofdPhoto.FileName)

                ' A thumbnail at the button's size is made and thrown away at once. An image that
                ' cannot be scaled raises an exception here, and the fallback then loads the file
                ' directly with Image.FromFile.
                img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()
                ' The new picture is set before the old one is disposed, so the button is never
                ' left showing a disposed image.
                Dim ancienneImage As System.Drawing.Image = btnPhoto.BackgroundImage
                btnPhoto.BackgroundImage = img
                If Not ancienneImage Is Nothing Then
                    ancienneImage.Dispose()
                End If

                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)

                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    btnPhoto.BackgroundImage = System.Drawing.Image.FromFile(ofdPhoto.FileName)

                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)

                    btnPhoto.Text = String.Empty
                Catch ex2 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try
            End Try

            ' A new photo counts as an edit, so Enregistrer is checked again.
            Design(ConstantesCommunes.EventType.saisie)
        End If
    End Sub

    Private Sub Field_TextChanged(sender As Object, e As EventArgs) Handles txtNom.TextChanged, dtpDate.ValueChanged, txtPrix.ValueChanged, txtTaille.ValueChanged, txtQuantite.ValueChanged, cbxMag.SelectedIndexChanged, cbxPosition.SelectedIndexChanged, cbxAquarium.SelectedIndexChanged, txtNomCommun.TextChanged, UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged
        ' Every value change on the form's inputs comes through here, including comment edits and
        ' toolbar clicks, so Enregistrer always follows the current validity.
        Design(ConstantesCommunes.EventType.saisie)
    End Sub

    ''' <summary>
    ''' Finds the lstPlantes row whose nomSci equals the selected value and copies its common name
    ''' into txtNomCommun. It copies it into txtNom too, but only if the name is still blank, so a
    ''' name the user typed is kept. It stops at the first match.
    ''' </summary>
    Private Sub CbxNomSci_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxNomSci.SelectedIndexChanged
        'Parcours de la dataTable
        For i = 0 To mainForm.BddTemp1.lstPlantes.Rows.Count - 1
            'Si la valeur du cbxNomSci est égale à la valeur de la colonne nomSci
            If Not cbxNomSci.SelectedValue Is Nothing Then
                If (cbxNomSci.SelectedValue.ToString() = mainForm.BddTemp1.lstPlantes.Rows(i)("nomSci").ToString()) Then
                    If Trim(txtNom.Text) = String.Empty Then
                        txtNom.Text = mainForm.BddTemp1.lstPlantes.Rows(i)("nomCommun").ToString()
                    End If
                    txtNomCommun.Text = mainForm.BddTemp1.lstPlantes.Rows(i)("nomCommun").ToString()

                    'Désactiver bouton détail si c'est "Indéterminé"
                    If (FonctionsPrideLio.IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString()) = FonctionsPrideLio.INDETERMINE_FR) Then
                        btnDetails.Enabled = False
                    Else
                        btnDetails.Enabled = True
                    End If

                    Exit For
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Permet de rechercher la prochaine plante contenant une partie de nom dans le nomSci ou le nomCommun
    ''' </summary>
    Private Sub BtnRechercherNomSciSuivant_Click(sender As Object, e As EventArgs) Handles btnRechercherNomSciSuivant.Click
        If Not Trim(txtNom.Text) = String.Empty Then
            Dim i As Integer = 0

            ' When the last search went backward, compteur sits one before that match. Adding 2
            ' moves it one past the match: a backward match at row 5 leaves 4, and 4 + 2 gives 6.
            ' Past the last row it wraps to 0.
            If rechercheAvant = "precedent" Then
                compteur += 2

                If compteur > mainForm.BddTemp1.lstPlantes.Rows.Count - 1 Then
                    compteur = 0
                End If
            End If

            For i = compteur To mainForm.BddTemp1.lstPlantes.Rows.Count - 1
                If mainForm.BddTemp1.lstPlantes.Rows(i)("nomSciCommun").ToString().ToLower().Contains(Trim(txtNom.Text.ToLower())) Then
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstPlantes.Rows(i)("nomSci").ToString()
                    compteur = i + 1
                    Exit For
                End If
            Next

            ' With no match, i ends at Count: the end is reported and the next search restarts at
            ' row 0.
            If i > mainForm.BddTemp1.lstPlantes.Rows.Count - 1 Then
                MsgBox(String.Format(My.Resources.plusAucuneTrouveDebut, My.Resources.planteSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
                compteur = 0
            End If

            rechercheAvant = "suivant"
        End If
    End Sub

    ''' <summary>
    ''' Permet de rechercher la précédente plante contenant une partie de nom dans le nomSci ou le nomCommun
    ''' </summary>
    Private Sub BtnRechercherNomSciPrecedent_Click(sender As Object, e As EventArgs) Handles btnRechercherNomSciPrecedent.Click
        If Not Trim(txtNom.Text) = String.Empty Then
            Dim i As Integer = 0

            ' After a forward search, compteur sits one past the match, so subtracting 2 moves it
            ' one before it: a match at row 5 leaves 6, and 6 − 2 gives 4. On the first search it
            ' goes from 0 to −2, so the search wraps to the last row and starts from the end.
            If Not rechercheAvant = "precedent" Then
                compteur -= 2

                If compteur < 0 Then
                    compteur = mainForm.BddTemp1.lstPlantes.Rows.Count - 1
                End If
            End If

            For i = compteur To 0 Step -1
                If mainForm.BddTemp1.lstPlantes.Rows(i)("nomSciCommun").ToString().ToLower().Contains(Trim(txtNom.Text.ToLower())) Then
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstPlantes.Rows(i)("nomSci").ToString()
                    compteur = i - 1
                    Exit For
                End If
            Next

            ' With no match, i ends at -1 and the end is reported.
            If i < 0 Then
                MsgBox(String.Format(My.Resources.plusAucuneTrouveFin, My.Resources.planteSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)

                ' Once the start of the list is reached, the next backward search starts again at
                ' the last row.
                compteur = mainForm.BddTemp1.lstPlantes.Rows.Count - 1
            End If

            rechercheAvant = "precedent"
        End If
    End Sub

    Private Sub LinkGoogleImage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked
        frmPreviewImageGoogle.inputModeOuverture = ConstantesCommunes.MODE_SELECTION
        frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.selectionImageFeminin, My.Resources.planteSingulier)
        frmPreviewImageGoogle.inputType = "PLANTE"
        ' The typed name is used as the search text when the first entry or nothing is selected.
        ' Otherwise the scientific name is used.
        If cbxNomSci.SelectedIndex = 0 OrElse cbxNomSci.SelectedValue Is Nothing Then
            frmPreviewImageGoogle.inputValeur = txtNom.Text
        Else
            frmPreviewImageGoogle.inputValeur = cbxNomSci.SelectedValue.ToString()
        End If

        ' The dialog is modal, so outputImageGoogle is read only after it closes.
        frmPreviewImageGoogle.ShowDialog()

        If Not outputImageGoogle Is Nothing Then

            Try
                ' The button gets a fresh Bitmap copied from outputImageGoogle. The same thumbnail
                ' check and replacement order as in BtnPhoto_Click follow.
                Dim img As Image = New Bitmap(outputImageGoogle)
                img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()
                Dim ancienneImage As Image = btnPhoto.BackgroundImage
                btnPhoto.BackgroundImage = img
                If Not ancienneImage Is Nothing Then
                    ancienneImage.Dispose()
                End If

                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)

                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    btnPhoto.BackgroundImage = New Bitmap(outputImageGoogle)

                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)

                    btnPhoto.Text = String.Empty
                Catch ex2 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try
            End Try

            Design(ConstantesCommunes.EventType.saisie)
        End If

        ' The preview form is disposed and cleared once it has been used.
        frmPreviewImageGoogle.Dispose()
        frmPreviewImageGoogle = Nothing
    End Sub

    Private Sub BtnDetails_Click(sender As Object, e As EventArgs) Handles btnDetails.Click
        ' Opens a separate modal window on its scientific-name tab for the selected name. The
        ' button is enabled only after CbxNomSci_SelectedIndexChanged has matched a name that is
        ' not the indeterminate one.
        Dim aqua As New VelreTra.mainFormVelreTra()

        aqua.inputOnglet = VelreTra.mainFormVelreTra.InputType.NomSci
        aqua.inputNomSci = Me.cbxNomSci.SelectedValue.ToString()

        aqua.ShowDialog()
        aqua.Dispose()
    End Sub

#End Region 'Fonctions spécifiques à la classe

#Region "Implémentation de l'interface IfromBase"

    ''' <summary>
    ''' Permet aux tables enfants de relancer une demande de rafraichissement de la dataGridView
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData

    End Sub

#End Region 'Implémentation de l'interface IfromBase

#Region "RAJOUTS"

    Private Sub DtpDateDeces_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpDateDeces.KeyUp
        ' Key and mouse input on the picker run the same check as a value change. The cause combo
        ' then follows the picker's Checked box as soon as the user toggles it.
        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs)
    End Sub

    Private Sub DtpDateDeces_MouseUp(sender As Object, e As MouseEventArgs) Handles dtpDateDeces.MouseUp
        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs)
    End Sub

    Private Sub DtpDateDeces_ValueChanged(sender As Object, e As EventArgs) Handles dtpDateDeces.ValueChanged
        ' A checked death date enables the cause combo, and its EnabledChanged handler picks the
        ' cause for it.
        If dtpDateDeces.Checked Then
            cbxCauseDeces.Enabled = True
        Else
            cbxCauseDeces.Enabled = False
        End If
    End Sub

    Private Sub CbxCauseDeces_EnabledChanged(sender As Object, e As EventArgs) Handles cbxCauseDeces.EnabledChanged
        ' Enabling the combo defaults the cause to "Inconnue". Disabling it clears the selection,
        ' so the cause is saved as DBNull.
        If cbxCauseDeces.Enabled Then
            cbxCauseDeces.SelectedItem = "Inconnue"
        Else
            cbxCauseDeces.SelectedItem = Nothing
        End If
    End Sub

    Private Sub CbxCauseDeces_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbxCauseDeces.SelectedIndexChanged
        Design(ConstantesCommunes.EventType.saisie)
    End Sub

    Private Sub BtnMagasin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMagasin.Click
        ' The store id selected now is kept, because rebinding the list after the store window
        ' closes resets the selection. It is then restored. If that store is no longer listed,
        ' nothing is selected.
        Dim numIdMag As Integer = 0

        If Not cbxMag.SelectedValue Is Nothing Then
            numIdMag = cbxMag.SelectedValue
        End If

        frmMagasinListe.Close()
        frmMagasinListe.ShowDialog()
        frmMagasinListe.Dispose()
        frmMagasinListe = Nothing

        ' SelectedIndexChanged is not detached here, so rebinding and restoring the selection each
        ' run Design through Field_TextChanged.
        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        cbxMag.SelectedValue = numIdMag
    End Sub

#End Region 'RAJOUTS

End Class
