' Edits one snail record in the shared mainForm.Bdd1.Escargot table, in the mode the caller puts
' in inputModeOuverture before the form loads: creation, modification, duplication, view, deletion
' or bulk deletion. Form_Load binds the shop, active-aquarium and species combo boxes, then fills
' the fields from the row whose key is inputValeur. AlimChampsAvecDataRow copies a row into the
' controls, and AlimDataRowAvecChamps copies the controls back into a row, deriving statut from
' the death date and the mode. Each field event goes through Design, which marks required controls
' and enables the save button only when AllControlsIsValid passes. The two search buttons share
' compteur and rechercheAvant to step through the species list by the typed name.
Imports Obmetor.Common
Imports VelreTra
Imports DalmeNia.FonctionsDalmeNia
Imports System.IO
Imports System.Text

Public Class frmEscargotDetail
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Must be set before the form loads. Form_Load branches on it and shows an error for an
    ''' unknown value, and it is appended to the window title.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' The numIdEscargot key as text, used with LectureDonnees in every mode except creation.
    ''' </summary>
    Public inputValeur As String = String.Empty
    ''' <summary>
    ''' When not empty in creation mode, it preselects the aquarium and locks that combo. It goes
    ''' through CInt, so it must hold a number.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    ''' <summary>
    ''' After the preview dialog closes, a value here is copied into the photo button.
    ''' </summary>
    Public outputImageGoogle As Bitmap = Nothing
    ''' <summary>
    ''' Row index in lstEscargots where the next search resumes. A forward match sets it one past
    ''' the match, and a backward match sets it one before.
    ''' </summary>
    Dim compteur As Integer = 0
    ''' <summary>
    ''' Holds the direction of the last search, "suivant" or "precedent". When the direction
    ''' reverses, compteur shifts by 2 to step over the current match. For example, a forward match
    ''' at row 5 leaves 6, and pressing Previous starts at 4.
    ''' </summary>
    Dim rechercheAvant As String = String.Empty
    ''' <summary>
    ''' The value written to the statut column: "Actif", "Mort" or "Inactif". It is set per mode at
    ''' load and recomputed in AlimDataRowAvecChamps.
    ''' </summary>
    Public statut As String = String.Empty

    'Aide
    Private Sub FrmEscargotDetail_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested

        ExecuteShellWiki("Escargots", String.Empty)

    End Sub

#Region "Load"

    ''' <summary>
    ''' Binds the lists first, then fills or prepares the fields according to the mode, and finally
    ''' runs Design in load mode so the save button starts in the right state.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load

        'cbxMag
        cbxMag.DisplayMember = "nom"
        ' Display and value members are set before the data is bound, so SelectedValue returns the
        ' id column instead of the row.
        cbxMag.ValueMember = "numIdMag"

        'cbxAquarium
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"

        'cbxNomSci
        cbxNomSci.DisplayMember = "nomSci"
        cbxNomSci.ValueMember = "nomSci"

        'cbxMag
        RemoveHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged
        ' The handler is detached while the list is bound, because binding raises
        ' SelectedIndexChanged and would run Design before the fields are set.
        cbxMag.DataSource = GetMagasinTrieeFavorisNom()
        AddHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged

        'cbxAquarium 
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        ' Only active aquariums are listed, sorted by name. A record whose aquarium is no longer
        ' active therefore loads with no aquarium selected.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        'cbxNomSci
        RemoveHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged
        ' The combo shows this sorted view. The search buttons walk lstEscargots.Rows in table
        ' order, not in this order.
        cbxNomSci.DataSource = mainForm.BddTemp1.lstEscargots.Select("", "nomSciCommun ASC")
        AddHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged

        lblEuro.Text = DEVISE

        ChargeSexe(cbxSexe)

        Me.Text = Me.Text & " - " & Me.inputModeOuverture

        'Bouton Détails
        btnDetails.Enabled = False

        'Si pas de connexion internet
        If Not IsConnected() Then
            ' Without a connection, IsConnected returns false and the image lookup link stays
            ' unusable.
            linkGoogleImage.Enabled = False
        End If

        'Bulle d'aide
        Dim toolTip1 As New System.Windows.Forms.ToolTip()
        toolTip1.AutoPopDelay = 8000
        toolTip1.InitialDelay = 1000
        toolTip1.ReshowDelay = 500
        toolTip1.ShowAlways = True
        toolTip1.SetToolTip(btnRechercherNomSciSuivant, My.Resources.nomEscargotNomScientifique)
        toolTip1.SetToolTip(btnRechercherNomSciPrecedent, My.Resources.nomEscargotNomScientifique)

        Select Case Me.inputModeOuverture

            Case MODE_CREATION
                'Cas spécifique : ouverture de la fiche pour créer un escargot à partir d'une autre fiche
                If inputNumIdAqua <> String.Empty Then
                    ' CInt throws if the passed aquarium id is not numeric. If the id is not among
                    ' the active aquariums, SelectedValue stays Nothing and the check below flags
                    ' the combo.
                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                    cbxAquarium.Enabled = False
                ElseIf NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then
                    cbxAquarium.SelectedValue = CInt(NUMID_AQUARIUM_PAR_DEFAUT)
                End If
                If cbxAquarium.SelectedValue Is Nothing Then
                    SetStatus(cbxAquarium, StatusType.Invalide)
                End If

                dtpDateDeces.Enabled = False
                cbxCauseDeces.Enabled = False
                ' Required controls start invalid, so AllControlsIsValid fails until the user
                ' fills them.
                SetStatus(txtNom, StatusType.Invalide)
                SetStatus(cbxMag, StatusType.Invalide)
                SetStatus(cbxSexe, StatusType.Invalide)

                ' A new record is active unless the death date is checked when the row is built.
                statut = "Actif"

            Case MODE_MODIFICATION
                Dim drModif As DataRow = LectureDonnees(mainForm.Bdd1.Escargot, "numIdEscargot", inputValeur)
                AlimChampsAvecDataRow(drModif)
                ' Modification edits exactly one row, so the copy count is hidden.
                txtQuantite.Visible = False
                lblQuantite.Visible = False

            Case MODE_DUPLICATION
                Dim drDuplic As DataRow = LectureDonnees(mainForm.Bdd1.Escargot, "numIdEscargot", inputValeur)
                AlimChampsAvecDataRow(drDuplic)
                ' Duplication keeps the quantity field, so the loaded values can be saved as
                ' several new rows.
                txtQuantite.Visible = True
                lblQuantite.Visible = True

            Case MODE_VISUALISATION
                Dim drVisu As DataRow = LectureDonnees(mainForm.Bdd1.Escargot, "numIdEscargot", inputValeur)
                AlimChampsAvecDataRow(drVisu)
                ' The handler is detached while every control is disabled. Otherwise disabling
                ' cbxCauseDeces would clear the cause just loaded from the row.
                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                txtQuantite.Visible = False
                lblQuantite.Visible = False

            Case MODE_SUPPRESSION
                Dim drSuppr As DataRow = LectureDonnees(mainForm.Bdd1.Escargot, "numIdEscargot", inputValeur)
                AlimChampsAvecDataRow(drSuppr)
                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                txtQuantite.Visible = False
                lblQuantite.Visible = False
                ' Only the comments stay editable when deleting, so a note can go with the
                ' deletion.
                UcCommentaires.Enabled = True

                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                statut = "Inactif"

            ' Bulk deletion runs with no user input: it loads the fields, reads the row again,
            ' writes the fields back and saves. Because the mode is not MODE_SUPPRESSION,
            ' AlimDataRowAvecChamps sets statut to Actif or Mort, so it is overridden to Inactif
            ' just after.
            Case MODE_SUPPRESSION_MULTIPLE
                Dim drSuppr As DataRow = LectureDonnees(mainForm.Bdd1.Escargot, "numIdEscargot", inputValeur)
                AlimChampsAvecDataRow(drSuppr)
                drSuppr = LectureDonnees(mainForm.Bdd1.Escargot, "numIdEscargot", inputValeur)
                drSuppr.BeginEdit()
                AlimDataRowAvecChamps(drSuppr)
                statut = "Inactif"
                drSuppr.Item("statut") = statut
                drSuppr.EndEdit()
                ' AcceptChanges marks the edited row Unchanged before EnregistrerBaseDeDonnees
                ' runs.
                drSuppr.AcceptChanges()
                EnregistrerBaseDeDonnees()
                Me.Close()

            Case Else
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)

        End Select
        Me.Visible = True
        ' In creation, modification and view mode, Design keeps the save button disabled at load,
        ' so a modification needs at least one field event first.
        Design(EventType.Load)

    End Sub

#End Region

#Region "Enregistrer"

    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click

        ' Disabled at once so a second click cannot add rows again. Later field events let Design
        ' enable it again.
        btnEnregistrer.Enabled = False

        'Mode Création ou Duplication
        If Me.inputModeOuverture = MODE_CREATION OrElse Me.inputModeOuverture = MODE_DUPLICATION Then
            Dim dr As DataRow
            ' Adds one row per copy. A quantity of 3 runs i from 0 to 2 and adds three rows. A
            ' quantity of 0 gives the range 0 to -1 and adds none.
            For i = 0 To CInt(txtQuantite.Value - 1) Step 1
                dr = mainForm.Bdd1.Escargot.NewRow
                AlimDataRowAvecChamps(dr)
                Try
                    mainForm.Bdd1.Escargot.Rows.Add(dr)
                Catch ex As Exception
                    ' A failed Add only shows the message, and the loop goes on with the next
                    ' copy.
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            Next
            ' Close does not leave the handler, so the save at the end of the method still runs.
            Me.Close()

        ElseIf Me.inputModeOuverture = MODE_MODIFICATION Then
            ' Modification keeps the form open after saving, with the save button disabled until
            ' another field changes.
            Dim drModif As DataRow = LectureDonnees(mainForm.Bdd1.Escargot, "numIdEscargot", inputValeur)
            drModif.BeginEdit()
            AlimDataRowAvecChamps(drModif)
            drModif.EndEdit()
            drModif.AcceptChanges()

        ElseIf Me.inputModeOuverture = MODE_SUPPRESSION Then
            Dim drModif As DataRow = LectureDonnees(mainForm.Bdd1.Escargot, "numIdEscargot", inputValeur)
            drModif.BeginEdit()
            AlimDataRowAvecChamps(drModif)
            drModif.EndEdit()
            drModif.AcceptChanges()
            Me.Close()
        End If

        ' Reached by every branch, including creation and deletion after their Close calls.
        EnregistrerBaseDeDonnees()

    End Sub

    ''' <summary>
    ''' Soft-deletes a record by id without the form's fields: only statut becomes Inactif, and
    ''' every other column keeps its value.
    ''' </summary>
    Public Sub SupprimerEscargot(numIdEscargot As Integer)

        Dim drModif As DataRow = LectureDonnees(mainForm.Bdd1.Escargot, "numIdEscargot", numIdEscargot.ToString)
        drModif.BeginEdit()
        drModif.Item("statut") = "Inactif"
        drModif.EndEdit()
        drModif.AcceptChanges()
        EnregistrerBaseDeDonnees()

    End Sub

    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click

        Me.Close()

    End Sub

#End Region

#Region "Alim"

    ''' <summary>
    ''' Copies every control into the row. An empty shop writes 0. An empty aquarium writes 0 only
    ''' for a new detached row, so an edited record whose aquarium is no longer active keeps its
    ''' stored one.
    ''' </summary>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)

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
        If cbxNomSci.SelectedValue Is Nothing Then
            dr.Item("nomSci") = DBNull.Value
        Else
            ' IndetermineEnFrancais turns the displayed species into its stored form.
            ' AlimChampsAvecDataRow reverses this with IndetermineeTraduction, and the sex pair
            ' works the same way.
            dr.Item("nomSci") = IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString)
        End If
        If cbxSexe.SelectedItem Is Nothing Then
            dr.Item("sexe") = DBNull.Value
        Else
            dr.Item("sexe") = SexeEnFrancais(cbxSexe.SelectedItem.ToString)
        End If
        dr.Item("taille") = txtTaille.Value
        dr.Item("prix") = txtPrix.Value
        ' Dates are stored as text through DateToString and read back with StringToDate.
        dr.Item("dateAchat") = DateToString(dtpDate.Value)
        ' The picture is saved as a GIF named after numIdEscargot under
        ' CHEMIN_LOCAL_IMAGES\escargots. The photo column stores only that relative path as ASCII
        ' bytes; for id 12 this is "escargots" + separator + "12.gif".
        If Not btnPhoto.BackgroundImage Is Nothing Then
            Try
                ' Saving goes through a new Bitmap built from the displayed image, so the button
                ' keeps its own image.
                Using img As New Bitmap(btnPhoto.BackgroundImage)
                    img.Save(CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & "escargots" & Path.DirectorySeparatorChar & dr.Item("numIdEscargot").ToString & ".gif", Imaging.ImageFormat.Gif)
                End Using
                dr.Item("photo") = Encoding.ASCII.GetBytes("escargots" & Path.DirectorySeparatorChar & dr.Item("numIdEscargot").ToString & ".gif")
            Catch ex As Exception
                ' If saving fails, the message is shown and the photo column keeps its previous
                ' value.
                MsgBox("Erreur lors de l'enregistrement de l'image" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        End If
        ' A checked death date gives Mort, or Inactif when deleting. An unchecked one clears
        ' dateDeces and gives Actif, or Inactif when deleting. A checked date equal to
        ' Date.MinValue changes neither, so the statut from load is kept.
        If dtpDateDeces.Checked Then
            If dtpDateDeces.Value <> Date.MinValue Then
                dr.Item("dateDeces") = DateToString(dtpDateDeces.Value)
                If Me.inputModeOuverture = MODE_SUPPRESSION Then
                    statut = "Inactif"
                Else
                    statut = "Mort"

                End If
            End If
        Else
            dr.Item("dateDeces") = DBNull.Value
            If Me.inputModeOuverture = MODE_SUPPRESSION Then
                statut = "Inactif"
            Else
                statut = "Actif"
            End If
        End If
        If cbxCauseDeces.SelectedItem Is Nothing Then
            dr.Item("causeDeces") = DBNull.Value
        Else
            dr.Item("causeDeces") = cbxCauseDeces.SelectedItem.ToString
        End If
        ' The comment is stored as RTF from the comments control.
        dr.Item("commentaire") = UcCommentaires.GetRtf
        dr.Item("statut") = statut

    End Sub

    ''' <summary>
    ''' Null columns leave their control as it is. Size or price values that fail CDec fall back to
    ''' 0.
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(dr As DataRow)

        cbxMag.SelectedValue = dr.Item("numIdMag")
        cbxAquarium.SelectedValue = dr.Item("numIdAqua")
        txtNom.Text = dr.Item("nom").ToString
        If Not IsDBNull(dr.Item("nomSci")) Then cbxNomSci.SelectedValue = IndetermineeTraduction(dr.Item("nomSci").ToString)
        If Not IsDBNull(dr.Item("sexe")) Then cbxSexe.SelectedItem = SexeTraduction(dr.Item("sexe").ToString)
        If Not IsDBNull(dr.Item("taille")) Then
            Try
                txtTaille.Value = CDec(dr.Item("taille"))
            Catch ex As Exception
                txtTaille.Value = 0
            End Try
        End If

        If Not IsDBNull(dr.Item("prix")) Then
            Try
                txtPrix.Value = CDec(dr.Item("prix"))
            Catch ex As Exception
                txtPrix.Value = 0
            End Try
        End If

        If Not IsDBNull(dr.Item("dateAchat")) Then dtpDate.Value = StringToDate(dr.Item("dateAchat").ToString)

        If Not IsDBNull(dr.Item("photo")) Then
            Try
                If Not btnPhoto.BackgroundImage Is Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                ' The stored bytes are decoded as an ASCII relative path, and backslashes become
                ' the platform separator. A load failure is ignored and leaves the button without
                ' an image.
                btnPhoto.BackgroundImage = FonctionsCommunes.FromFile(CHEMIN_LOCAL_IMAGES & IO.Path.DirectorySeparatorChar & Encoding.ASCII.GetString(CType(dr.Item("photo"), Byte())).Replace("\", IO.Path.DirectorySeparatorChar))
            Catch ex As Exception

            End Try
            ' The button caption moves into the tooltip and is cleared, so the text does not cover
            ' the picture.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty
        End If

        If Not IsDBNull(dr.Item("dateDeces")) Then dtpDateDeces.Value = StringToDate(dr.Item("dateDeces").ToString)

        If Not IsDBNull(dr.Item("causeDeces")) Then cbxCauseDeces.SelectedItem = dr.Item("causeDeces").ToString

        If Not IsDBNull(dr.Item("commentaire")) Then UcCommentaires.SetRtf(dr.Item("commentaire").ToString)

        ' Keeps the loaded statut. AlimDataRowAvecChamps may replace it from the death date when
        ' the row is written back.
        If Not IsDBNull(dr.Item("statut")) Then statut = dr.Item("statut").ToString

    End Sub

#End Region

#Region "Design"

    Private Sub Frm_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Repainting goes through UpdateRectangle. Design triggers it by calling Me.Refresh.
        UpdateRectangle(e.Graphics, Me)
    End Sub

    ''' <summary>
    ''' Only the name is switched back to invalid when empty; the other controls only ever become
    ''' valid here. Duplication and deletion may enable saving right at load. Other modes keep
    ''' saving disabled at load and afterwards follow AllControlsIsValid.
    ''' </summary>
    Private Sub Design(ByVal evenenement As EventType)

        'Nom
        If txtNom.Text.Trim <> String.Empty Then
            SetStatus(txtNom, StatusType.Valid)
        Else
            SetStatus(txtNom, StatusType.Invalide)
        End If

        'Aquarium
        If cbxAquarium.SelectedValue IsNot Nothing Then
            SetStatus(cbxAquarium, StatusType.Valid)
        End If

        'Magasin
        If cbxMag.SelectedValue IsNot Nothing Then
            SetStatus(cbxMag, StatusType.Valid)
        End If

        'Sexe
        If cbxSexe.SelectedItem IsNot Nothing Then
            SetStatus(cbxSexe, StatusType.Valid)
        End If

        Select Case Me.inputModeOuverture

            Case MODE_DUPLICATION
                If Not AllControlsIsValid(Me) Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If

            Case MODE_SUPPRESSION
                If Not AllControlsIsValid(Me) Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If

            Case Else
                If evenenement = EventType.Load Then
                    btnEnregistrer.Enabled = False
                Else
                    If Not AllControlsIsValid(Me) Then
                        btnEnregistrer.Enabled = False
                    Else
                        btnEnregistrer.Enabled = True
                    End If
                End If

        End Select

        Me.Refresh()

    End Sub

    Private Sub BtnPhoto_Click(sender As Object, e As EventArgs) Handles btnPhoto.Click

        ' The chosen file is loaded through FonctionsCommunes.FromFile first.
        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty

        If ofdPhoto.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                'Je vérifie qu'ici on a une image : si pas le cas, je testerai une exception
                Dim img As Image = FonctionsCommunes.FromFile(ofdPhoto.FileName)
                ' Building and discarding a thumbnail forces the image to be decoded, so a bad
                ' file fails here. It then falls into the second attempt with Image.FromFile.
                img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()

                If Not btnPhoto.BackgroundImage Is Nothing Then btnPhoto.BackgroundImage.Dispose()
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

            ' Design runs even when both attempts failed.
            Design(EventType.Ecriture)
        End If

    End Sub

    Private Sub Field_TextChanged(sender As Object, e As EventArgs) Handles txtNom.TextChanged _
        , dtpDate.ValueChanged _
        , cbxSexe.SelectedIndexChanged _
        , txtTaille.ValueChanged _
        , txtPrix.ValueChanged _
        , cbxMag.SelectedIndexChanged _
        , cbxAquarium.SelectedIndexChanged _
        , txtNomCommun.TextChanged _
        , UcCommentaires.RichtextChanged _
        , UcCommentaires.ToolBarClick _
        , txtQuantite.ValueChanged

        ' One handler for every editable field: any edit re-evaluates validity and the save
        ' button.
        Design(EventType.Ecriture)

    End Sub

    ''' <summary>
    ''' Finds the selected species in lstEscargots by a linear scan. The common name always replaces
    ''' txtNomCommun, but it fills txtNom only when the user has not typed a name. The details
    ''' button stays disabled for the undetermined species.
    ''' </summary>
    Private Sub CbxNomSci_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxNomSci.SelectedIndexChanged

        For i = 0 To mainForm.BddTemp1.lstEscargots.Rows.Count - 1 Step 1
            If Not cbxNomSci.SelectedValue Is Nothing Then
                If cbxNomSci.SelectedValue.ToString = mainForm.BddTemp1.lstEscargots.Rows(i).Item("nomSci").ToString Then
                    If Trim(txtNom.Text) = String.Empty Then
                        txtNom.Text = mainForm.BddTemp1.lstEscargots.Rows(i).Item("nomCommun").ToString
                    End If

                    txtNomCommun.Text = mainForm.BddTemp1.lstEscargots.Rows(i).Item("nomCommun").ToString

                    If IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString) = INDETERMINE_FR Then
                        btnDetails.Enabled = False
                    Else
                        btnDetails.Enabled = True
                    End If

                    Exit For
                End If
            End If
        Next

    End Sub

    Private Sub BtnRechercherNomSciSuivant_Click(sender As Object, e As EventArgs) Handles btnRechercherNomSciSuivant.Click

        ' An empty name does nothing. Otherwise the search is a case-insensitive substring match
        ' of the trimmed name against nomSciCommun.
        If Trim(txtNom.Text) <> String.Empty Then

            Dim trouve As Integer = 0

            If rechercheAvant = "precedent" Then
                compteur += 2
                ' The skip of 2 can run past the last row, in which case the search wraps to row
                ' 0.
                If compteur > mainForm.BddTemp1.lstEscargots.Rows.Count - 1 Then
                    compteur = 0
                End If
            End If

            For trouve = compteur To mainForm.BddTemp1.lstEscargots.Rows.Count - 1 Step 1
                If (mainForm.BddTemp1.lstEscargots.Rows(trouve)("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower))) Then
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstEscargots.Rows(trouve)("nomSci").ToString
                    compteur = trouve + 1
                    Exit For
                End If
            Next
            ' When no row matched, the For leaves trouve at Count, one past the last index, so the
            ' message shows and the search restarts from row 0.
            If (trouve > mainForm.BddTemp1.lstEscargots.Rows.Count - 1) Then
                MsgBox(String.Format(My.Resources.plusAucunTrouveDebut, My.Resources.escargotSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
                compteur = 0
            End If
            rechercheAvant = "suivant"

        End If

    End Sub

    ''' <summary>
    ''' Mirror of the forward search, walking rows downward from compteur.
    ''' </summary>
    Private Sub BtnRechercherNomSciPrecedent_Click(sender As Object, e As EventArgs) Handles btnRechercherNomSciPrecedent.Click

        If Trim(txtNom.Text) <> String.Empty Then

            Dim trouve As Integer = 0

            If rechercheAvant <> "precedent" Then
                compteur -= 2
                ' On a first backward search compteur is 0, so 0 - 2 = -2 wraps to the last row.
                If compteur < 0 Then
                    compteur = mainForm.BddTemp1.lstEscargots.Rows.Count - 1
                End If
            End If
            For trouve = compteur To 0 Step -1
                If (mainForm.BddTemp1.lstEscargots.Rows(trouve)("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower))) Then
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstEscargots.Rows(trouve)("nomSci").ToString
                    compteur = trouve - 1
                    Exit For
                End If
            Next
            ' trouve is -1 when the Step -1 loop found nothing.
            If (trouve < 0) Then
                MsgBox(String.Format(My.Resources.plusAucunTrouveFin, My.Resources.escargotSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
                compteur = mainForm.BddTemp1.lstEscargots.Rows.Count - 1
            End If
            rechercheAvant = "precedent"

        End If

    End Sub

    Private Sub LinkGoogleImage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked
        frmPreviewImageGoogle.inputModeOuverture = MODE_SELECTION
        frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.selectionImageMasculin, My.Resources.escargotSingulier)
        frmPreviewImageGoogle.inputType = "ESCARGOT"
        ' Index 0 is handled like no selection, so the typed name is sent instead of the
        ' scientific name.
        If cbxNomSci.SelectedIndex = 0 OrElse cbxNomSci.SelectedValue Is Nothing Then
            frmPreviewImageGoogle.inputValeur = txtNom.Text
        Else
            frmPreviewImageGoogle.inputValeur = cbxNomSci.SelectedValue.ToString
        End If
        frmPreviewImageGoogle.ShowDialog()
        If Not outputImageGoogle Is Nothing Then
            Try
                ' A fresh Bitmap gives the button its own copy, independent of outputImageGoogle.
                Dim img As Image = New Bitmap(outputImageGoogle)
                img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()

                If Not btnPhoto.BackgroundImage Is Nothing Then btnPhoto.BackgroundImage.Dispose()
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
            Design(EventType.Ecriture)
        End If

        ' Disposing the default form instance and setting it to Nothing makes the next use build a
        ' new one.
        frmPreviewImageGoogle.Dispose()
        frmPreviewImageGoogle = Nothing

    End Sub

    ''' <summary>
    ''' Opens the species details modally. The button is enabled only after a species is selected,
    ''' so SelectedValue is set here.
    ''' </summary>
    Private Sub BtnDetails_Click(sender As Object, e As EventArgs) Handles btnDetails.Click

        Dim frm As New mainFormVelreTra With {
            .inputOnglet = mainFormVelreTra.InputType.Escargot,
            .inputNomSci = cbxNomSci.SelectedValue.ToString
        }
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Required by IFormBase, and this form does nothing on refresh.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub

    'Cause déces
    Private Sub DtpDateDeces_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpDateDeces.KeyUp
        ' Key and mouse actions on the picker re-apply its check state to the cause combo, as
        ' ValueChanged does.
        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs)
    End Sub

    Private Sub DtpDateDeces_MouseUp(sender As Object, e As MouseEventArgs) Handles dtpDateDeces.MouseUp
        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs)
    End Sub

    Private Sub DtpDateDeces_ValueChanged(sender As Object, e As EventArgs) Handles dtpDateDeces.ValueChanged
        If dtpDateDeces.Checked Then
            cbxCauseDeces.Enabled = True
        Else
            cbxCauseDeces.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enabling sets the default cause "Inconnue", and disabling clears it. Either change raises
    ''' SelectedIndexChanged, which runs Design.
    ''' </summary>
    Private Sub CbxCauseDeces_EnabledChanged(sender As Object, e As EventArgs) Handles cbxCauseDeces.EnabledChanged
        If cbxCauseDeces.Enabled Then
            cbxCauseDeces.SelectedItem = "Inconnue"
        Else
            cbxCauseDeces.SelectedItem = Nothing
        End If
    End Sub

    Private Sub CbxCauseDeces_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxCauseDeces.SelectedIndexChanged
        Design(EventType.Ecriture)
    End Sub

    Private Sub BtnMagasin_Click(sender As Object, e As EventArgs) Handles btnMagasin.Click
        ' Stays 0 when no shop was selected.
        Dim magCourant As Integer = 0
        If cbxMag.SelectedValue IsNot Nothing Then
            magCourant = CInt(cbxMag.SelectedValue)
        End If

        'Fenêtre modale
        frmMagasinListe.Close()
        frmMagasinListe.ShowDialog()
        frmMagasinListe.Dispose()
        frmMagasinListe = Nothing

        ' The list is rebound after the shop dialog so new or renamed shops appear. Unlike in
        ' Form_Load, the handlers stay attached here, so the rebind runs Design.
        cbxMag.DataSource = GetMagasinTrieeFavorisNom()
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        ' Reselects the shop that was chosen before the dialog opened.
        cbxMag.SelectedValue = magCourant
    End Sub


#End Region

End Class
