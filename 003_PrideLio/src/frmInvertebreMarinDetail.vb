' Shows and edits one marine invertebrate record from mainForm.Bdd1.Invertebre, in a mode the
' caller sets through inputModeOuverture (with inputValeur as the record id) before the form is
' shown. On load the magasin, aquarium and scientific-name combos are bound. Then, depending on
' the mode, the controls are filled from the stored row through AlimChampsAvecDataRow or prepared
' for a blank entry. Saving goes the other way through AlimDataRowAvecChamps and ends with
' EnregistrerBaseDeDonnees, and the field-change handlers and several buttons funnel into Design,
' which sets field status and enables the save button. The form-level statut value is computed
' from the mode and the death-date box, and compteur with rechercheAvant hold the position of the
' next/previous scientific-name search between clicks.
Imports System.IO

Imports DalmeNia.FonctionsDalmeNia
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.ConstantesCommunes
Imports VelreTra.mainFormVelreTra

Public Class frmInvertebreMarinDetail : Implements Presentation.IFormBase

    ' Variables transmises lors de l'ouverture de l'écran
    Public inputModeOuverture As String = String.Empty
    ' Valeurs du champ numIdInvertebre ainsi que numIdAqua
    Public inputValeur As String = String.Empty
    ''' <summary>
    ''' In creation mode a non-empty value preselects this aquarium and locks the combo; it goes
    ''' through CInt, so it must hold an integer.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty

    ' Variables renvoyées lors de la fermeture de l'écran
    Public outputImageGoogle As Bitmap = Nothing

    ''' <summary>
    ''' Row index in lstInvertebres.Rows where the next search scan starts; it is moved by the
    ''' next/previous buttons and reset when a scan reaches the end of the list.
    ''' </summary>
    Private compteur As Integer = 0
    ''' <summary>
    ''' Direction of the last search, "suivant" or "precedent", or empty before any search; a change
    ''' of direction shifts compteur by two before scanning.
    ''' </summary>
    Private rechercheAvant As String = String.Empty

    ''' <summary>
    ''' Status written to the row's statut column: set per mode in Form_Load, replaced by the stored
    ''' value in AlimChampsAvecDataRow, then recomputed from the death date in AlimDataRowAvecChamps
    ''' before each write.
    ''' </summary>
    Public statut As String = String.Empty

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Ouverture de l'aide
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub FrmInvertebreMarinDetail_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ' F1 help hands the page key "InvertebresMarins" to ExecuteShellWiki with no extra
        ' argument.
        ExecuteShellWiki("InvertebresMarins", String.Empty)
    End Sub


    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Initialisation du formulaire
    ''' </summary>
    ''' <remarks></remarks>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Combo Mag
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"

        ' Combo aquarium
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"

        ' Combo nom sci
        cbxNomSci.DisplayMember = "nomSci"

        ' Display and value are both the scientific name, so selection, storage and the search
        ' buttons all work with the nomSci string.
        cbxNomSci.ValueMember = "nomSci"

        ' combo magasin
        RemoveHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged
        ' The change handler is detached while the list is bound, so the selection changes caused
        ' by binding do not run Design before the mode-specific setup below.
        cbxMag.DataSource = GetMagasinTrieeFavorisNom()
        AddHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged

        ' combo aquarium
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        ' Only active aquariums of the saltwater type are listed, sorted by name; a stored
        ' numIdAqua outside this list leaves the combo without a selection.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif' and type='" & TypeAquaEnFrancais(My.Resources.aquaEauDeMer) & "'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        ' combo nom scientifique
        RemoveHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged
        ' Detaching CbxNomSci_SelectedIndexChanged here keeps binding from copying a common name
        ' into an empty txtNom. The combo shows this array sorted by nomSciCommun, while the
        ' search buttons scan lstInvertebres.Rows in table order.
        cbxNomSci.DataSource = mainForm.BddTemp1.lstInvertebres.Select("", "nomSciCommun ASC")
        AddHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged

        ' lblEuro prend la valeur de la devise
        lblEuro.Text = DEVISE

        ' Ajout du mode ouverture dans le titre de la fenêtre
        Me.Text = Me.Text & " - " & inputModeOuverture

        ' Details stay unavailable until CbxNomSci_SelectedIndexChanged finds a selected name that
        ' is not the indeterminate one.
        btnDetails.Enabled = False

        ' Liaison internet ?
        If IsConnected() = False Then
            ' Without a connection the Google Images link stays disabled for the whole life of the
            ' form.
            linkGoogleImage.Enabled = False
        End If

        ' tooltip
        Dim TtInvertebres As New System.Windows.Forms.ToolTip() With {.AutoPopDelay = 8000, .InitialDelay = 1000, .ReshowDelay = 500, .ShowAlways = True}
        TtInvertebres.SetToolTip(btnRechercherNomSciSuivant, My.Resources.nomInvertebreNomScientifique)
        TtInvertebres.SetToolTip(btnRechercherNomSciPrecedent, My.Resources.nomInvertebreNomScientifique)

        ' Each mode prepares the controls differently; any value not listed only shows a technical
        ' error and the form still becomes visible.
        Select Case inputModeOuverture
            Case MODE_CREATION
                ' A given aquarium id wins over the default one, and only the given one locks the
                ' combo.
                If inputNumIdAqua <> String.Empty Then
                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                    cbxAquarium.Enabled = False
                Else
                    If NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then
                        cbxAquarium.SelectedValue = CInt(NUMID_AQUARIUM_PAR_DEFAUT)
                    End If
                End If

                ' If neither id matched an active saltwater aquarium, the combo has no selection
                ' and is marked as required.
                If cbxAquarium.SelectedValue Is Nothing Then
                    SetStatus(cbxAquarium, StatusType.Required)
                End If

                ' A new record cannot have a death date; disabling cbxCauseDeces also runs
                ' CbxCauseDeces_EnabledChanged, which clears the cause.
                dtpDateDeces.Enabled = False
                cbxCauseDeces.Enabled = False

                SetStatus(txtNom, StatusType.Required)
                SetStatus(cbxMag, StatusType.Required)
                statut = "Actif"
            Case MODE_MODIFICATION
                ' alimentation
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Invertebre, "numIdInvertebre", inputValeur)
                ' Modification edits the one existing row in place, so the quantity field that
                ' multiplies new rows is hidden.
                AlimChampsAvecDataRow(dr)
                txtQuantite.Visible = False
                lblQuantite.Visible = False
            Case MODE_DUPLICATION
                ' alimentation
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Invertebre, "numIdInvertebre", inputValeur)
                AlimChampsAvecDataRow(dr)
                ' Duplication starts from a copy of the source row's values, and
                ' BtnEnregistrer_Click then adds txtQuantite new rows instead of changing the
                ' source.
                txtQuantite.Visible = True
                lblQuantite.Visible = True
            Case MODE_VISUALISATION
                ' alimentation
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Invertebre, "numIdInvertebre", inputValeur)
                AlimChampsAvecDataRow(dr)

                ' The EnabledChanged handler is detached while everything is disabled; otherwise
                ' disabling cbxCauseDeces would clear the cause just loaded from the row.
                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged

                txtQuantite.Visible = False
                lblQuantite.Visible = False
            Case MODE_SUPPRESSION
                ' alimentation
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Invertebre, "numIdInvertebre", inputValeur)
                AlimChampsAvecDataRow(dr)

                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged

                txtQuantite.Visible = False
                lblQuantite.Visible = False

                ' In deletion mode everything is read-only except the comments, which are written
                ' back with the row when the deletion is confirmed.
                UcCommentaires.Enabled = True

                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                statut = "Inactif"
            Case MODE_SUPPRESSION_MULTIPLE
                ' alimentation
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Invertebre, "numIdInvertebre", inputValeur)
                AlimChampsAvecDataRow(dr)
                ' enregistrement
                dr = LectureDonnees(mainForm.Bdd1.Invertebre, "numIdInvertebre", inputValeur)
                dr.BeginEdit()
                AlimDataRowAvecChamps(dr)
                statut = "Inactif"
                dr.Item("statut") = statut
                dr.EndEdit()
                dr.AcceptChanges()
                EnregistrerBaseDeDonnees()
                Me.Close()
            ' The form still reaches Me.Visible and Design after this message.
            Case Else
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
        End Select

        Me.Visible = True
        ' LoadScreen makes Design keep the save button disabled in creation and modification until
        ' a field changes; in duplication and deletion the button depends only on field validity.
        Design(EventType.LoadScreen)
    End Sub


    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Enregistrement d'invertébrés
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub BtnEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click
        ' Disabling the button first keeps it off after a modification save, because the form
        ' stays open in that mode until a field change runs Design again.
        btnEnregistrer.Enabled = False
        If inputModeOuverture = MODE_CREATION OrElse inputModeOuverture = MODE_DUPLICATION Then
            ' Enregistrement(s) dans la table invertebre
            Dim dr As DataRow
            ' txtQuantite.Value gives the number of rows added: a value of 3 runs x = 0, 1, 2 and
            ' adds three rows each filled from the same controls, while 0 gives the range 0 To -1
            ' and adds none.
            For x As Integer = 0 To CInt(txtQuantite.Value - 1)
                dr = mainForm.Bdd1.Invertebre.NewRow
                AlimDataRowAvecChamps(dr)
                ' A failed Add only shows the message; the loop goes on with the next copy and the
                ' form still closes.
                Try
                    mainForm.Bdd1.Invertebre.Rows.Add(dr)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            Next x
            Me.Close()
        ElseIf inputModeOuverture = MODE_MODIFICATION Then
            ' The existing row is overwritten from the controls; AcceptChanges leaves it in the
            ' Unchanged state before the save call below.
            Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Invertebre, "numIdInvertebre", inputValeur)
            dr.BeginEdit()
            AlimDataRowAvecChamps(dr)
            dr.EndEdit()
            dr.AcceptChanges()
        ElseIf inputModeOuverture = MODE_SUPPRESSION Then
            ' Deletion goes through the full control-to-row copy, so the comment edited in this
            ' mode is kept and AlimDataRowAvecChamps turns statut into "Inactif".
            Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Invertebre, "numIdInvertebre", inputValeur)
            dr.BeginEdit()
            AlimDataRowAvecChamps(dr)
            dr.EndEdit()
            dr.AcceptChanges()
            Me.Close()
        End If
        ' Saving runs after every branch, including after Me.Close in the creation and deletion
        ' branches.
        EnregistrerBaseDeDonnees()
    End Sub



    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Suppression logique d'un invertébré de la base de données
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Public Sub SupprimerInvertebre(ByVal numIdInvertebre As Integer)

        ' Enregistrement dans la table invertebre
        Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Invertebre, "numIdInvertebre", numIdInvertebre.ToString)
        dr.BeginEdit()
        dr.Item("statut") = "Inactif"
        dr.EndEdit()
        dr.AcceptChanges()
        EnregistrerBaseDeDonnees()
    End Sub


#Region "GESTION BOUTONS DE BAS DE PAGE"

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Clic sur le bouton Quitter
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

#End Region

#Region "ALIMENTATION"

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Alimentation de la structure avec les champs
    ''' </summary>
    ''' <remarks></remarks>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)
        ' numIdMag
        If cbxMag.SelectedValue Is Nothing Then
            ' With no magasin selected, 0 is stored as the id.
            dr.Item("numIdMag") = 0
        Else
            dr.Item("numIdMag") = cbxMag.SelectedValue
        End If
        ' numIdAqua
        If cbxAquarium.SelectedValue Is Nothing Then
            ' An existing row keeps its aquarium when that tank is not listed.
            If dr.RowState = DataRowState.Detached Then
                ' Only a new row that is not yet in a table (Detached) gets 0 as the aquarium id.
                dr.Item("numIdAqua") = 0
            End If
        Else
            dr.Item("numIdAqua") = cbxAquarium.SelectedValue
        End If
        ' Nom
        dr.Item("nom") = txtNom.Text
        ' nomSci
        If cbxNomSci.SelectedValue Is Nothing Then
            dr.Item("nomSci") = DBNull.Value
        Else
            ' The name is stored through IndetermineEnFrancais, and AlimChampsAvecDataRow reads it
            ' back through IndetermineeTraduction, so the two conversions are used as a pair.
            dr.Item("nomSci") = IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString)
        End If
        ' Taile
        dr.Item("taille") = txtTaille.Value
        ' Prix
        dr.Item("prix") = txtPrix.Value

        ' Date d'achat
        dr.Item("dateAchat") = DateToString(dtpDate.Value)


        ' La photo
        If Not btnPhoto.BackgroundImage Is Nothing Then
            Try
                ' Sauvegarde de l'image en local
                Using OldImage As New Bitmap(btnPhoto.BackgroundImage)
                    ' The image is written as a GIF named after the row's current numIdInvertebre
                    ' under CHEMIN_LOCAL_IMAGES/invertebres, through a copy that the Using block
                    ' disposes, while the button keeps its own image. This runs on every save
                    ' where the button has an image, changed or not.
                    OldImage.Save(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "invertebres" & System.IO.Path.DirectorySeparatorChar & dr.Item("numIdInvertebre").ToString & ".gif", Drawing.Imaging.ImageFormat.Gif)
                End Using
                ' The photo column holds the relative path as ASCII bytes, not image data;
                ' AlimChampsAvecDataRow turns it back into a path under CHEMIN_LOCAL_IMAGES.
                dr.Item("photo") = System.Text.Encoding.ASCII.GetBytes("invertebres" & System.IO.Path.DirectorySeparatorChar & dr.Item("numIdInvertebre").ToString & ".gif")
            Catch ex As Exception
                ' On failure only the message is shown; the photo column keeps its previous value
                ' and the rest of the row is still filled.
                MsgBox("Erreur lors de l'enregistrement de l'image" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        End If

        ' Date décès
        If dtpDateDeces.Checked Then
            ' #12:00:00 AM# is DateTime.MinValue in VB; a checked box holding that value writes no
            ' date and leaves statut unchanged.
            If dtpDateDeces.Value <> #12:00:00 AM# Then
                ' With a real death date the status becomes "Mort", except in deletion mode where
                ' it is always "Inactif".
                dr.Item("dateDeces") = DateToString(dtpDateDeces.Value)
                If inputModeOuverture = MODE_SUPPRESSION Then
                    statut = "Inactif"
                Else
                    statut = "Mort"
                End If
            End If
        Else
            ' Unchecking the box clears the date and gives "Actif" outside deletion mode. For
            ' example, unchecking in modification mode changes a "Mort" row back to "Actif".
            dr.Item("dateDeces") = DBNull.Value
            If inputModeOuverture = MODE_SUPPRESSION Then
                statut = "Inactif"
            Else
                statut = "Actif"
            End If
        End If

        ' Cause décès
        If cbxCauseDeces.SelectedItem Is Nothing Then
            ' No cause is selected whenever cbxCauseDeces is disabled, because
            ' CbxCauseDeces_EnabledChanged clears it, so a row without a death date also loses its
            ' cause.
            dr.Item("causeDeces") = DBNull.Value
        Else
            dr.Item("causeDeces") = cbxCauseDeces.SelectedItem.ToString
        End If

        ' Commentaire
        dr.Item("commentaire") = UcCommentaires.GetRtf

        ' statut
        dr.Item("statut") = statut


    End Sub


    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Alimentation des champs avec la structure
    ''' </summary>
    ''' <remarks></remarks>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub AlimChampsAvecDataRow(ByVal dr As DataRow)

        ' numMag

        cbxMag.SelectedValue = dr.Item("numIdMag")

        ' numIdAqua
        cbxAquarium.SelectedValue = dr.Item("numIdAqua")

        ' Nom
        txtNom.Text = dr.Item("nom").ToString

        ' nomSci
        If Not Convert.IsDBNull(dr.Item("nomSci")) Then
            ' Nothing is selected when the stored name is null, so CbxNomSci_SelectedIndexChanged
            ' does not fill the common name in that case.
            cbxNomSci.SelectedValue = IndetermineeTraduction(dr.Item("nomSci").ToString)
        End If

        ' Taille
        If Not Convert.IsDBNull(dr.Item("taille")) Then
            Try
                ' A value that does not convert to Decimal shows 0 instead of stopping the load;
                ' the same applies to the price below.
                txtTaille.Value = CDec(dr.Item("taille"))
            Catch ex As Exception
                txtTaille.Value = 0D
            End Try
        End If

        ' Prix
        If Not Convert.IsDBNull(dr.Item("prix")) Then
            Try
                txtPrix.Value = CDec(dr.Item("prix"))
            Catch ex As Exception
                txtPrix.Value = 0D
            End Try
        End If

        ' Date d'achat
        If Not Convert.IsDBNull(dr.Item("dateAchat")) Then
            dtpDate.Value = StringToDate(dr.Item("dateAchat").ToString)

        End If

        ' Photo
        If Not Convert.IsDBNull(dr.Item("photo")) Then
            Try
                If Not btnPhoto.BackgroundImage Is Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                ' The earlier image is disposed before the new one is loaded. Stored paths may
                ' hold backslashes, which are replaced by the local separator, and any load error
                ' is ignored, leaving the button without an image.
                btnPhoto.BackgroundImage = FromFile(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & System.Text.Encoding.ASCII.GetString(CType(dr.Item("photo"), Byte())).Replace("\", System.IO.Path.DirectorySeparatorChar))
            Catch ex As Exception
            End Try

            ' Once a stored photo exists, the button caption moves into its tooltip so the caption
            ' text does not cover the image.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty

        End If

        ' dateDeces
        If Not Convert.IsDBNull(dr.Item("dateDeces")) Then
            dtpDateDeces.Value = StringToDate(dr.Item("dateDeces").ToString)
        End If

        ' causeDeces
        If Not Convert.IsDBNull(dr.Item("causeDeces")) Then
            ' The stored cause is selected as text; a value not in the combo's items leaves it
            ' unselected.
            cbxCauseDeces.SelectedItem = dr.Item("causeDeces").ToString
        End If

        ' Commentaire
        If Not Convert.IsDBNull(dr.Item("commentaire")) Then
            UcCommentaires.SetRtf(dr.Item("commentaire").ToString)
        End If
        ' statut
        If Not Convert.IsDBNull(dr.Item("statut")) Then
            ' The stored status replaces the one set earlier in Form_Load and is kept until
            ' AlimDataRowAvecChamps recomputes it.
            statut = dr.Item("statut").ToString
        End If


    End Sub

#End Region

#Region "DESIGN"


    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Repeindre la fenêtre avec les lignes dessus/dessous
    ''' </summary>
    ''' <remarks></remarks>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub Frm_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' dessin des lignes du haut et en bas de l'écran
        UpdateRectangle(e.Graphics, Me)
    End Sub

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Design
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub Design(ByVal evenenement As EventType)

        ' Nom
        If txtNom.Text.Trim <> String.Empty Then
            ' A name made only of spaces counts as missing.
            SetStatus(txtNom, StatusType.Valid)
        Else
            SetStatus(txtNom, StatusType.Required)
        End If


        ' aquarium
        If Not cbxAquarium.SelectedValue Is Nothing Then
            ' The aquarium and magasin combos are only turned valid here, never back to required;
            ' their required state comes from Form_Load.
            SetStatus(cbxAquarium, StatusType.Valid)
        End If

        ' magasin
        If Not cbxMag.SelectedValue Is Nothing Then
            SetStatus(cbxMag, StatusType.Valid)
        End If

        ' Duplication and deletion are governed by validity alone, so the save button can be
        ' enabled as soon as the form loads.
        If inputModeOuverture = MODE_DUPLICATION Then
            If Not AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        ElseIf inputModeOuverture = MODE_SUPPRESSION Then
            If Not AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        Else
            ' In the other modes the button stays disabled on load and is enabled only when a
            ' later change event finds every control valid.
            If evenenement = EventType.LoadScreen Then
                btnEnregistrer.Enabled = False
            Else
                If Not AllControlsIsValid(Me) Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If
            End If

        End If


        ' Refresh repaints the form so the new statuses and the lines drawn by Frm_Paint appear at
        ' once.
        Me.Refresh()

    End Sub

#End Region

#Region "PHOTO"

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Ajout ou modification d'une photo
    ''' </summary>
    ''' <remarks></remarks>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub BtnPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhoto.Click
        ' FileName is cleared so each time the dialog opens without the previous choice.
        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty
        If ofdPhoto.ShowDialog() = DialogResult.OK Then
            Try
                ' The file is loaded with FromFile, then a thumbnail of the button's size is made
                ' and discarded at once; if either step throws, the fallback loads the file with
                ' Image.FromFile.
                Dim img As Image = FromFile(ofdPhoto.FileName)
                img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()
                ' The old image is disposed only after the new one is assigned, so the button
                ' never holds a disposed image.
                Dim oldImg As Image = btnPhoto.BackgroundImage
                btnPhoto.BackgroundImage = img
                If Not oldImg Is Nothing Then oldImg.Dispose()
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    ' Here the image replaces the old one without disposing it, and failure of
                    ' this second load is the only case that shows the error message.
                    btnPhoto.BackgroundImage = Image.FromFile(ofdPhoto.FileName)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex2 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            End Try
            ' Design runs after any accepted file choice, so a new photo alone can enable the save
            ' button.
            Design(EventType.Click)
        End If
    End Sub

#End Region

#Region "DESIGN"


    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Evènement qui ramène la prise en compte de modifications
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub Field_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxMag.SelectedIndexChanged, cbxAquarium.SelectedIndexChanged, txtNom.TextChanged, txtTaille.ValueChanged, txtQuantite.ValueChanged, txtPrix.ValueChanged, dtpDate.ValueChanged, txtNomCommun.TextChanged, UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged
        ' The change events of the listed fields all re-run validation through Design.
        Design(EventType.Click)
    End Sub

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Evènement qui gère le changement du nom scientifique
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub CbxNomSci_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxNomSci.SelectedIndexChanged
        Dim posRow As Integer
        ' Linear scan of lstInvertebres for the row whose nomSci equals the selection; the first
        ' match wins and ends the handler.
        For posRow = 0 To mainForm.BddTemp1.lstInvertebres.Rows.Count - 1
            If Not cbxNomSci.SelectedValue Is Nothing AndAlso cbxNomSci.SelectedValue.ToString = mainForm.BddTemp1.lstInvertebres.Rows.Item(posRow)("nomSci").ToString Then
                ' A name already typed by the user is kept; only an empty name gets the common
                ' name.
                If Trim(txtNom.Text) = String.Empty Then
                    txtNom.Text = mainForm.BddTemp1.lstInvertebres.Rows.Item(posRow)("nomCommun").ToString
                End If

                txtNomCommun.Text = mainForm.BddTemp1.lstInvertebres.Rows.Item(posRow)("nomCommun").ToString

                ' activation du bouton plus de détails
                If IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString) = INDETERMINE_FR Then
                    ' The details button needs a real species, so the indeterminate name keeps it
                    ' disabled.
                    btnDetails.Enabled = False
                Else
                    btnDetails.Enabled = True
                End If

                Exit Sub
            End If
        Next
    End Sub


    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Evènement qui déclenche une recherche suivante dans la combobox Nom Scientifique
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub BtnRechercherNomSciSuivant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRechercherNomSciSuivant.Click
        ' The search matches the trimmed, lower-cased name against each row's nomSciCommun as a
        ' substring, and an empty name does nothing.
        If Trim(txtNom.Text) <> String.Empty Then
            Dim i As Integer = 0
            If rechercheAvant = "precedent" Then
                ' Going from previous to next: the last backward match at row 5 left compteur at
                ' 4, and adding 2 starts this scan at 6, just past the row already shown; a start
                ' beyond the last row wraps to 0.
                compteur = compteur + 2
                If compteur > mainForm.BddTemp1.lstInvertebres.Rows.Count - 1 Then
                    compteur = 0
                End If
            End If
            For i = compteur To mainForm.BddTemp1.lstInvertebres.Rows.Count - 1
                If mainForm.BddTemp1.lstInvertebres.Rows.Item(i)("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower)) Then
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstInvertebres.Rows.Item(i)("nomSci").ToString

                    ' The next scan starts on the row after this match; after a match on the last
                    ' row the start equals Rows.Count, the loop does not run, and the end-of-list
                    ' message follows.
                    compteur = i + 1
                    Exit For
                End If
            Next
            ' The end-of-list message appears when the loop ran past the last row, and compteur
            ' is reset so the next search starts from the top.
            If i > mainForm.BddTemp1.lstInvertebres.Rows.Count - 1 Then
                MsgBox(String.Format(My.Resources.plusAucuneTrouveDebut, My.Resources.invertebreSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
                compteur = 0
            End If

            ' The direction is recorded even when nothing was found, so the next click in the
            ' other direction shifts compteur.
            rechercheAvant = "suivant"
        End If
    End Sub


    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Evènement qui déclenche une recherche précédente dans la combobox Nom Scientifique
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub BtnRechercherNomSciPrecedent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRechercherNomSciPrecedent.Click
        If Trim(txtNom.Text) <> String.Empty Then
            Dim i As Integer = 0

            ' Going from next to previous: a forward match at row 5 left compteur at 6, and
            ' subtracting 2 starts this scan at 4, skipping the row shown. On a first backward
            ' click, compteur 0 becomes -2 and wraps to the last row.
            If rechercheAvant <> "precedent" Then
                compteur = compteur - 2
                If compteur < 0 Then
                    compteur = mainForm.BddTemp1.lstInvertebres.Rows.Count - 1
                End If
            End If
            For i = compteur To 0 Step -1
                If mainForm.BddTemp1.lstInvertebres.Rows.Item(i)("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower)) Then
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstInvertebres.Rows.Item(i)("nomSci").ToString

                    ' After a match on row 0 compteur becomes -1, so the next backward click skips
                    ' the loop and shows the start-of-list message.
                    compteur = i - 1
                    Exit For
                End If
            Next
            ' The message appears when the scan ran past row 0, and the search then restarts from
            ' the last row.
            If i < 0 Then
                MsgBox(String.Format(My.Resources.plusAucuneTrouveFin, My.Resources.invertebreSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
                compteur = mainForm.BddTemp1.lstInvertebres.Rows.Count - 1
            End If

            rechercheAvant = "precedent"
        End If
    End Sub


#End Region

#Region "Google Images"


    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Clic sur le lien Google Images
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub LinkGoogleImage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked
        ' The preview form's inputs are set before ShowDialog; the searched term is the scientific
        ' name, or the typed name when no name is selected or the first list entry is.
        frmPreviewImageGoogle.inputModeOuverture = MODE_SELECTION
        frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.selectionImageMasculin, My.Resources.invertebreSingulier)
        frmPreviewImageGoogle.inputType = "INVERTEBRE"
        If cbxNomSci.SelectedIndex = 0 OrElse cbxNomSci.SelectedValue Is Nothing Then
            frmPreviewImageGoogle.inputValeur = txtNom.Text
        Else
            frmPreviewImageGoogle.inputValeur = cbxNomSci.SelectedValue.ToString
        End If
        frmPreviewImageGoogle.ShowDialog()
        ' outputImageGoogle is read after the dialog closes, and the button image is replaced only
        ' when it holds an image.
        If Not outputImageGoogle Is Nothing Then
            Try
                Dim img As Image = New Bitmap(outputImageGoogle)
                ' Same pattern as BtnPhoto_Click: a copied bitmap is checked with a throwaway
                ' thumbnail, then assigned before the old image is disposed, with a direct copy as
                ' fallback.
                img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()
                Dim oldImg As Image = btnPhoto.BackgroundImage
                btnPhoto.BackgroundImage = img
                If Not oldImg Is Nothing Then oldImg.Dispose()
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
            Design(EventType.Click)
        End If
        frmPreviewImageGoogle.Dispose()
        ' Disposing and clearing the form's default instance makes the next click create a fresh
        ' preview form.
        frmPreviewImageGoogle = Nothing
    End Sub


#End Region

#Region "DETAILS"

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Affichage des détails de l'espèce sélectionnée
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub BtnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click
        ' The scientific name is passed to the species window; the button is enabled only after
        ' CbxNomSci_SelectedIndexChanged matched a selected name.
        Dim frmDetails As New VelreTra.mainFormVelreTra() With {.inputOnglet = InputType.InvertebresMarins, .inputNomSci = cbxNomSci.SelectedValue.ToString}
        frmDetails.ShowDialog()
        frmDetails.Dispose()
    End Sub

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Rafraîchissement des données
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub

#End Region

#Region "MODIFICATION STATUT DECES"

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Prise en compte de la case à cocher de la date de décès au clavier
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub DtpDateDeces_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDateDeces.KeyUp
        ' Key releases run the same enable/disable logic as a value change, so toggling the date's
        ' check box from the keyboard updates the cause combo.
        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs())
    End Sub

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Prise en compte de la case à cocher de la date de décès à la souris
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub DtpDateDeces_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dtpDateDeces.MouseUp
        ' Mouse releases are routed the same way for a click on the check box.
        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs())
    End Sub

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Activation/désactivation de la Cause décès dès lors que date renseignée ou non
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub DtpDateDeces_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDateDeces.ValueChanged
        ' The cause can be chosen only while the death date is checked; the Enabled change itself
        ' runs CbxCauseDeces_EnabledChanged.
        If dtpDateDeces.Checked Then
            cbxCauseDeces.Enabled = True
        Else
            cbxCauseDeces.Enabled = False
        End If
    End Sub

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Par défaut, mis à "Inconnu" dès lors activé
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub CbxCauseDeces_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCauseDeces.EnabledChanged
        If cbxCauseDeces.Enabled Then
            ' Enabling sets the cause to "Inconnue" and disabling clears it; the resulting
            ' selection change runs Design through CbxCauseDeces_SelectedIndexChanged.
            cbxCauseDeces.SelectedItem = "Inconnue"
        Else
            cbxCauseDeces.SelectedItem = Nothing
        End If
    End Sub

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Edition bouton selon cause de décès
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub CbxCauseDeces_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCauseDeces.SelectedIndexChanged
        ' A change of cause re-runs validation so the save button reflects it.
        Design(EventType.Click)

    End Sub

#End Region


#Region "MAGASIN"

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Ajout/modification d'un magasin
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Sub BtnMagasin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMagasin.Click
        ' The selected magasin id is kept before the list window opens, so it can be selected
        ' again once the list is rebuilt; without a selection it stays 0.
        Dim numIdMag As Integer = 0
        If Not cbxMag.SelectedValue Is Nothing Then
            numIdMag = CInt(cbxMag.SelectedValue)
        End If

        ' The list window is shown modally, then disposed and cleared so the next click starts
        ' from a new instance.
        frmMagasinListe.Close()
        frmMagasinListe.ShowDialog()
        frmMagasinListe.Dispose()
        frmMagasinListe = Nothing

        ' combo magasin
        cbxMag.DataSource = GetMagasinTrieeFavorisNom()
        ' Unlike in Form_Load, the change handler stays attached while rebinding, so the selection
        ' changes here run Design.
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        ' The kept id is selected again in the rebuilt list, which may hold magasins added or
        ' changed in the list window.
        cbxMag.SelectedValue = numIdMag

    End Sub

#End Region

End Class
