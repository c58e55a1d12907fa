Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common
Imports VelreTra
Imports DalmeNia
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Resources
Imports System.Web

Public Class frmCrustaceDetail
    Implements PrideLio.Presentation.IFormBase

#Region "Gestion windows (init, load, close...)"

    Public inputModeOuverture As String = String.Empty  'mode d'ouverture (creation, modification, suppression, duplication, visualisation, suppression multiple)
    ''' <summary>
    ''' In multiple deletion the whole value is passed to LectureDonnees as one key.
    ''' </summary>
    Public inputValeur As String = String.Empty         'valeur(s) (séparée d'un point virgule si suppression multiple) du numIdCrustace
    Public inputNumIdAqua As String = String.Empty      'numIdAqua par défaut
    Public outputImageGoogle As Bitmap = Nothing
    ''' <summary>
    ''' compteur is the row index where the next scientific name search starts.
    ''' </summary>
    Private compteur As Integer = 0
    ''' <summary>
    ''' rechercheAvant holds the direction of the last search, "suivant" or "precedent", and sets
    ''' how compteur is moved.
    ''' </summary>
    Private rechercheAvant As String = String.Empty
    ''' <summary>
    ''' statut is written to the row's statut column on every save.
    ''' </summary>
    Public statut As String = String.Empty

    ''' <summary>
    ''' Affiche l'aide
    ''' </summary>
    Private Sub FrmCrustaceDetail_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested

        ExecuteShellWiki("Crustacés", String.Empty)

    End Sub

    ''' <summary>
    ''' Load du formulaire
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'On paramètre les combobox
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        cbxNomSci.DisplayMember = "nomSci"
        cbxNomSci.ValueMember = "nomSci"

        'On alimente la combobox des magasins
        RemoveHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged
        ' Setting DataSource raises SelectedIndexChanged. The handler is detached so Design does
        ' not run before the fields are filled.
        cbxMag.DataSource = GetMagasinTrieeFavorisNom()
        AddHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged

        'On alimente la combobox des aquaria actifs
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        ' Only aquariums with statut 'Actif' are listed.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        'On alimente la combobox des noms scientifiques
        RemoveHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged
        ' Rows are sorted by nomSciCommun. The search arrows walk lstCrustaces.Rows by index.
        cbxNomSci.DataSource = mainForm.BddTemp1.lstCrustaces.Select("", "nomSciCommun ASC")
        AddHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged

        'on affiche la devise
        lblEuro.Text = DEVISE

        'Alimente la combo box Sexe
        ChargeSexe(cbxSexe)

        'Alimente titre fiche avec mode (création, suppression, modification...)
        Me.Text = Me.Text + " - " + inputModeOuverture

        'init des boutons recherche/détails
        btnDetails.Enabled = False

        'on desactive le lien si pas de connexion internet
        If FonctionsDalmeNia.IsConnected = False Then

            ' The image search link needs an internet connection.
            linkGoogleImage.Enabled = False

        End If

        'Tooltip Sélectionner
        Dim toolTipSelectionner As New System.Windows.Forms.ToolTip
        With toolTipSelectionner
            .AutoPopDelay = 8000
            .InitialDelay = 1000
            .ReshowDelay = 500
            .ShowAlways = True
            .SetToolTip(btnRechercherNomSciSuivant, My.Resources.nomCrustaceNomScientifique)
            .SetToolTip(btnRechercherNomSciPrecedent, My.Resources.nomCrustaceNomScientifique)
        End With

        'Alimente les champs à l'ouverture
        Select Case inputModeOuverture
            Case MODE_CREATION

                'on sélectionne dans la combo l'aquarium selectionner dans la liste (si envoyer)
                If Not inputNumIdAqua = String.Empty Then

                    ' inputNumIdAqua must hold an integer, since CInt raises an error otherwise.
                    ' Locking the box keeps the aquarium chosen by the caller.
                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                    'on bloque le bouton aquarium
                    cbxAquarium.Enabled = False


                Else

                    'si il y a un aquarium par défaut on le selectionne
                    If NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then

                        cbxAquarium.SelectedValue = CInt(NUMID_AQUARIUM_PAR_DEFAUT)

                    End If

                End If

                'L'aquarium est obligatoire
                If cbxAquarium.SelectedValue Is Nothing Then
                    ' The aquarium is required, so it is flagged when no default could be
                    ' selected.
                    SetStatus(cbxAquarium, StatusType.E_Null)
                End If

                'init des boutons décès
                dtpDateDeces.Enabled = False
                cbxCauseDeces.Enabled = False

                'Init des champs obligatoires
                SetStatus(txtNom, StatusType.E_Null)
                SetStatus(cbxMag, StatusType.E_Null)
                SetStatus(cbxSexe, StatusType.E_Null)

                'on modifie le statut
                statut = "Actif"

            Case MODE_MODIFICATION

                'on récupérer l'enregistrement
                Dim drEnregistrement As DataRow = LectureDonnees(mainForm.Bdd1.Crustace, "numIdCrustace", inputValeur)

                'on alimente les champs avec l'enregistrement
                AlimChampsAvecDataRow(drEnregistrement)

                'duplication multiple
                txtQuantite.Visible = False
                lblQuantite.Visible = False

            Case MODE_DUPLICATION

                'on récupérer l'enregistrement
                Dim drEnregistrement As DataRow = LectureDonnees(mainForm.Bdd1.Crustace, "numIdCrustace", inputValeur)

                'on alimente les champs avec l'enregistrement
                AlimChampsAvecDataRow(drEnregistrement)

                'duplication multiple
                txtQuantite.Visible = True
                lblQuantite.Visible = True

            Case MODE_VISUALISATION

                'on récupérer l'enregistrement
                Dim drEnregistrement As DataRow = LectureDonnees(mainForm.Bdd1.Crustace, "numIdCrustace", inputValeur)

                'on alimente les champs avec l'enregistrement
                AlimChampsAvecDataRow(drEnregistrement)

                'on desactive tous les champs
                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                ' AllControlsDisabled turns cbxCauseDeces off, and its EnabledChanged handler
                ' would then clear the cause just loaded from the row. The handler is detached
                ' around the call so the loaded cause stays visible.
                AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged

                'duplication multiple
                txtQuantite.Visible = False
                lblQuantite.Visible = False

            Case MODE_SUPPRESSION

                'on récupérer l'enregistrement
                Dim drEnregistrement As DataRow = LectureDonnees(mainForm.Bdd1.Crustace, "numIdCrustace", inputValeur)

                'on alimente les champs avec l'enregistrement
                AlimChampsAvecDataRow(drEnregistrement)

                'on desactive tous les champs
                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                ' The handler is detached here for the same reason as in visualisation, so
                ' disabling the controls keeps the loaded cause.
                AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged

                'duplication multiple
                txtQuantite.Visible = False
                lblQuantite.Visible = False

                'on active le champ commentaire pour renseigner la demande
                UcCommentaires.Enabled = True

                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer

                'on modifie le statut
                statut = "Inactif"

            ' This mode saves the row and closes straight away, without waiting for the user.
            Case MODE_SUPPRESSION_MULTIPLE

                'on récupérer l'enregistrement
                Dim drEnregistrement As DataRow = LectureDonnees(mainForm.Bdd1.Crustace, "numIdCrustace", inputValeur)

                'on alimente les champs avec l'enregistrement
                AlimChampsAvecDataRow(drEnregistrement)

                'on récupérer l'enregistrement (à modifier)
                drEnregistrement = LectureDonnees(mainForm.Bdd1.Crustace, "numIdCrustace", inputValeur)

                'on enregistre les champs dans le datarow
                drEnregistrement.BeginEdit()
                AlimDataRowAvecChamps(drEnregistrement)

                'on modifie le statut
                statut = "Inactif"
                drEnregistrement("statut") = statut

                drEnregistrement.EndEdit()
                drEnregistrement.AcceptChanges()
                EnregistrerBaseDeDonnees()

                'on ferme
                Me.Close()

            Case Else

                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)

        End Select

        Me.Visible = True

        'on dessine
        Design(EventType.DisplayForm)

    End Sub

    ''' <summary>
    ''' Enregistre les donnees
    ''' </summary>
    Private Sub BtnEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click

        ' The button stays disabled until a field change calls Design again. This blocks a second
        ' click from adding the rows twice.
        btnEnregistrer.Enabled = False

        'on enregistre dans une nouvelle ligne
        If inputModeOuverture = MODE_CREATION OrElse inputModeOuverture = MODE_DUPLICATION Then

            'on duplique X fois
            For i As Integer = 0 To txtQuantite.Value - 1

                'création de la nouvelle ligne
                Dim dataRowAEnregistrer As DataRow = Nothing
                ' The photo file name is built from numIdCrustace as the row holds it before
                ' Rows.Add.
                dataRowAEnregistrer = mainForm.Bdd1.Crustace.NewRow()
                AlimDataRowAvecChamps(dataRowAEnregistrer)

                ' A failed Add shows its message and the loop goes on with the next copy. The form
                ' still closes afterwards.
                Try
                    'on ajoute dans le dataTable
                    mainForm.Bdd1.Crustace.Rows.Add(dataRowAEnregistrer)

                Catch ex As Exception
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try

            Next

            'on ferme
            Me.Close()

            'modification
        ElseIf inputModeOuverture = MODE_MODIFICATION Then

            'on récupérer l'enregistrement (à modifier)
            Dim drEnregistrementAModifier As DataRow = LectureDonnees(mainForm.Bdd1.Crustace, "numIdCrustace", inputValeur)

            'on enregistre les champs dans le datarow
            drEnregistrementAModifier.BeginEdit()
            AlimDataRowAvecChamps(drEnregistrementAModifier)
            drEnregistrementAModifier.EndEdit()
            ' AcceptChanges leaves the row with RowState Unchanged.
            drEnregistrementAModifier.AcceptChanges()

            'suppression
        ElseIf inputModeOuverture = MODE_SUPPRESSION Then

            'on récupérer l'enregistrement (à modifier)
            Dim drEnregistrementAModifier As DataRow = LectureDonnees(mainForm.Bdd1.Crustace, "numIdCrustace", inputValeur)

            'on enregistre les champs dans le datarow
            drEnregistrementAModifier.BeginEdit()
            AlimDataRowAvecChamps(drEnregistrementAModifier)
            drEnregistrementAModifier.EndEdit()
            drEnregistrementAModifier.AcceptChanges()

            'on ferme
            Me.Close()

        End If

        ' Me.Close does not end this method, so this save still runs after the creation and
        ' deletion branches close the form.
        EnregistrerBaseDeDonnees()

    End Sub

    ''' <summary>
    ''' This is a logical deletion that needs no form display. Only statut is changed; every other
    ''' column keeps its value.
    ''' </summary>
    Public Sub SupprimerCrustace(ByVal numIdCrustace As Integer)

        'on fait une suppression logique
        Dim drEnregistrementAModifier As DataRow = LectureDonnees(mainForm.Bdd1.Crustace, "numIdCrustace", numIdCrustace.ToString)

        'on enregistre les champs dans le datarow
        drEnregistrementAModifier.BeginEdit()
        drEnregistrementAModifier("statut") = "Inactif"

        drEnregistrementAModifier.EndEdit()
        drEnregistrementAModifier.AcceptChanges()

        EnregistrerBaseDeDonnees()

    End Sub

    ''' <summary>
    ''' Quitte la fenetre
    ''' </summary>
    Private Sub BtnQuitter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQuitter.Click

        Me.Close()

    End Sub

#End Region

#Region "Gestion Affichage (Selection, Mise à jour datarow...)"

    ''' <summary>
    ''' Alimente l'enregistrement avec les champs du formulaire
    ''' </summary>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)

        If cbxMag.SelectedValue Is Nothing Then
            ' 0 is stored when no shop is selected.
            dr("numIdMag") = 0
        Else
            dr("numIdMag") = cbxMag.SelectedValue
        End If

        If cbxAquarium.SelectedValue Is Nothing Then
            ' An existing row keeps its aquarium when that tank is not listed.
            If dr.RowState = DataRowState.Detached Then
                dr("numIdAqua") = 0
            End If
        Else
            dr("numIdAqua") = cbxAquarium.SelectedValue
        End If

        dr("nom") = txtNom.Text

        If cbxNomSci.SelectedValue Is Nothing Then
            dr("nomSci") = DBNull.Value
        Else
            ' Values are stored in their French form. AlimChampsAvecDataRow reverses this with
            ' IndetermineeTraduction and SexeTraduction, so each pair must stay in step.
            dr("nomSci") = IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString)
        End If

        If cbxSexe.SelectedItem Is Nothing Then
            dr("sexe") = DBNull.Value
        Else
            dr("sexe") = SexeEnFrancais(cbxSexe.SelectedItem.ToString)
        End If

        dr("taille") = txtTaille.Value
        dr("prix") = txtPrix.Value
        dr("dateAchat") = DateToString(dtpDate.Value)

        'Photo
        If btnPhoto.BackgroundImage IsNot Nothing Then

            Try

                'on créer le nouveau bitmap
                Using bmpTemp As New Bitmap(btnPhoto.BackgroundImage)
                    ' The image is written as GIF under the crustaces folder and named after
                    ' numIdCrustace, for example crustaces\12.gif. Any earlier file for the same
                    ' record is overwritten. The copy is saved, and the button keeps its own
                    ' image.
                    bmpTemp.Save(CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & "crustaces" & Path.DirectorySeparatorChar & dr("numIdCrustace").ToString & ".gif", ImageFormat.Gif)
                End Using

                'on alimente le chemin
                dr("photo") = System.Text.Encoding.ASCII.GetBytes("crustaces" & Path.DirectorySeparatorChar & dr("numIdCrustace").ToString & ".gif")

            Catch ex As Exception

                MsgBox("Erreur lors de l'enregistrement de l'image" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)

            End Try

        End If

        ' The status is worked out again here on every save, replacing the value set in Form_Load.
        ' A checked death date gives "Mort", or "Inactif" in deletion mode. An unchecked date
        ' gives "Actif", or "Inactif" in deletion mode.
        If dtpDateDeces.Checked Then

            If dtpDateDeces.Value <> Date.MinValue Then

                dr("dateDeces") = DateToString(dtpDateDeces.Value)

                If inputModeOuverture = MODE_SUPPRESSION Then

                    'on modifie le statut
                    statut = "Inactif"

                Else

                    'on modifie le statut
                    statut = "Mort"

                End If

            End If

        Else

            ' Clearing the date here pairs with the cause box being cleared when it is disabled,
            ' so an unchecked date stores neither value.
            dr("dateDeces") = DBNull.Value

            'on modifie le statut
            If inputModeOuverture = MODE_SUPPRESSION Then

                'on modifie le statut
                statut = "Inactif"

            Else

                'on modifie le statut
                statut = "Actif"

            End If

        End If

        If cbxCauseDeces.SelectedItem Is Nothing Then
            dr("causeDeces") = DBNull.Value
        Else
            ' The stored text is one of the five items in the designer list. AlimChampsAvecDataRow
            ' selects it back by exact text.
            dr("causeDeces") = cbxCauseDeces.SelectedItem.ToString
        End If

        ' Comments are stored as RTF.
        dr("commentaire") = UcCommentaires.GetRtf()

        dr("statut") = statut

    End Sub

    ''' <summary>
    ''' Alimente les champs du formulaire
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(ByVal dr As DataRow)

        cbxMag.SelectedValue = dr("numIdMag")
        cbxAquarium.SelectedValue = dr("numIdAqua")
        txtNom.Text = dr("nom").ToString

        If Not Convert.IsDBNull(dr("nomSci")) Then
            cbxNomSci.SelectedValue = IndetermineeTraduction(dr("nomSci").ToString)
        End If

        If Not Convert.IsDBNull(dr("sexe")) Then
            cbxSexe.SelectedItem = SexeTraduction(dr("sexe").ToString)
        End If

        If Not Convert.IsDBNull(dr("taille")) Then

            'on gere les problèmes de valeurs qui ne passent pas dans le nud
            Try
                ' NumericUpDown refuses values outside its Minimum and Maximum. A stored size of
                ' 120 is beyond the default maximum of 100, so it is shown as 0.
                txtTaille.Value = dr("taille")
            Catch ex As Exception
                txtTaille.Value = 0
            End Try

        End If

        If Not Convert.IsDBNull(dr("prix")) Then

            'on gere les problèmes de valeurs qui ne passent pas dans le nud
            Try
                ' txtPrix has a maximum of 9999, so a larger stored price is shown as 0.
                txtPrix.Value = dr("prix")
            Catch ex As Exception
                txtPrix.Value = 0
            End Try

        End If

        If Not Convert.IsDBNull(dr("dateAchat")) Then
            dtpDate.Value = StringToDate(dr("dateAchat").ToString)
        End If

        'On lit l'image
        If Not Convert.IsDBNull(dr("photo")) Then

            Try

                'on dispose l'image si il y en avait une
                If btnPhoto.BackgroundImage IsNot Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If

                ' The stored path may use a backslash. It is mapped to the platform separator
                ' before the file is read.
                btnPhoto.BackgroundImage = FromFile(CHEMIN_LOCAL_IMAGES & Path.DirectorySeparatorChar & System.Text.Encoding.ASCII.GetString(dr("photo")).Replace("\", Path.DirectorySeparatorChar))

            Catch ex As Exception
                'on ne fait rien, on devrait avoir déjà mis l'image

            End Try

            ' Once an image is shown, the instruction text moves into the tooltip so it does not
            ' cover the picture.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty

        End If

        If Not Convert.IsDBNull(dr("dateDeces")) Then
            dtpDateDeces.Value = StringToDate(dr("dateDeces").ToString)
        End If

        If Not Convert.IsDBNull(dr("causeDeces")) Then
            cbxCauseDeces.SelectedItem = dr("causeDeces").ToString
        End If

        'Commentaires
        If Not Convert.IsDBNull(dr("commentaire")) Then
            UcCommentaires.SetRtf(dr("commentaire").ToString)
        End If

        'statut
        If Not Convert.IsDBNull(dr("statut")) Then
            ' This value is only a starting point. AlimDataRowAvecChamps works out the status
            ' again on save.
            statut = dr("statut").ToString
        End If

    End Sub

#End Region

#Region "Gestion design"

    ''' <summary>
    ''' Dessine le rectangle ainsi que les controles en erreur
    ''' </summary>
    Private Sub Frm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        UpdateRectangle(e.Graphics, Me)

    End Sub

    ''' <summary>
    ''' Cette routine gere le design du bouton enregistrer
    ''' </summary>
    ''' <param name="evenenement">Type d'evenement: Activation de la forme, ou autre</param>
    Private Sub Design(ByVal evenenement As EventType)

        'affichage des champs vides en erreur
        If txtNom.Text.Trim <> String.Empty Then
            SetStatus(txtNom, StatusType.Standard)
        Else
            SetStatus(txtNom, StatusType.E_Null)
        End If

        'PAS OBLIGATOIRE (CHAMPS ENUMERAIRES)
        If Not cbxAquarium.SelectedValue Is Nothing Then
            SetStatus(cbxAquarium, StatusType.Standard)
        End If

        If Not cbxMag.SelectedValue Is Nothing Then
            SetStatus(cbxMag, StatusType.Standard)
        End If

        If Not cbxSexe.SelectedItem Is Nothing Then
            SetStatus(cbxSexe, StatusType.Standard)
        End If

        'Affichage des boutons en lecture seule (on peut en standard afficher tout ce qui signifie des entreés utilisateurs non obligatoires)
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
            'on n'affiche pas le bouton lorsque l'event vient du dessin de la page
            If evenenement = EventType.DisplayForm Then

                btnEnregistrer.Enabled = False

            Else

                If Not AllControlsIsValid(Me) Then

                    btnEnregistrer.Enabled = False

                Else

                    btnEnregistrer.Enabled = True

                End If

            End If

        End If

        ' Refresh raises Paint, which redraws the error markings through UpdateRectangle.
        Me.Refresh()

    End Sub

#End Region

#Region "Controles"

    ''' <summary>
    ''' Action lorsque l'on clique sur le bouton Photo
    ''' </summary>
    Private Sub BtnPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhoto.Click

        'on ouvre une boite de dialogue
        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty

        If ofdPhoto.ShowDialog() = Windows.Forms.DialogResult.OK Then

            'on ajuste la taille
            Try

                Dim imgPhoto As Image = FromFile(ofdPhoto.FileName)
                imgPhoto.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero).Dispose()
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = imgPhoto
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty

            Catch ex As Exception

                'si erreur, on charge l'image sans la redimensionner

                Try

                    btnPhoto.BackgroundImage = Image.FromFile(ofdPhoto.FileName)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty

                Catch exprime As Exception

                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)

                End Try

            End Try

            'on dessine
            Design(EventType.ControlChanged)

        End If

    End Sub

    ''' <summary>
    ''' Procedure commune lorsque l'on modifie un champ
    ''' </summary>
    Private Sub Field_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNom.TextChanged, cbxMag.SelectedIndexChanged, cbxAquarium.SelectedIndexChanged,
        cbxSexe.SelectedIndexChanged, txtTaille.ValueChanged, txtPrix.ValueChanged, dtpDate.ValueChanged,
        txtNomCommun.TextChanged, txtQuantite.ValueChanged, UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged

        'on dessine
        Design(EventType.ControlChanged)

    End Sub

    ''' <summary>
    ''' Lorsque l'utilisateur selectionne un nom scientifique
    ''' </summary>
    Private Sub CbxNomSci_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxNomSci.SelectedIndexChanged

        ' This is a linear search for the row whose nomSci matches the selection. It stops at the
        ' first match.
        For i = 0 To mainForm.BddTemp1.lstCrustaces.Rows.Count - 1

            If Not cbxNomSci.SelectedValue Is Nothing Then
                If cbxNomSci.SelectedValue.ToString = mainForm.BddTemp1.lstCrustaces.Rows(i)("nomSci").ToString Then

                    'on alimente le nom commun
                    If Trim(txtNom.Text) = String.Empty Then
                        ' txtNom is filled only when it is empty, so a name the user typed is
                        ' kept.
                        txtNom.Text = mainForm.BddTemp1.lstCrustaces.Rows(i)("nomCommun").ToString
                    End If

                    'on alimente le nom commun
                    txtNomCommun.Text = mainForm.BddTemp1.lstCrustaces.Rows(i)("nomCommun").ToString

                    'on active ou désactive le détail
                    If IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString) = INDETERMINE_FR Then
                        ' The details view is not offered for the indeterminate entry.
                        btnDetails.Enabled = False
                    Else
                        btnDetails.Enabled = True
                    End If

                    Exit Sub

                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Lorsque l'utilisateur clique sur une flèche, la bouton se griser et on passe au suivant selon le texte saisie
    ''' </summary>
    Private Sub BtnRechercherNomSciSuivant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRechercherNomSciSuivant.Click

        ' compteur is the next row to test when searching forward. After a backward match at row 5
        ' it holds 4, so going forward adds 2 to start at 6. After a forward match at row 5 it
        ' already holds 6.
        If Trim(txtNom.Text) <> String.Empty Then

            Dim i As Integer = 0

            'si  la recherche d'avant était vers le bas
            If rechercheAvant = "precedent" Then

                'on avance de 2
                compteur += 2

                'remise à 0
                If compteur > mainForm.BddTemp1.lstCrustaces.Rows.Count - 1 Then
                    compteur = 0
                End If

            End If

            For i = compteur To mainForm.BddTemp1.lstCrustaces.Rows.Count - 1

                'on teste sur le nom contient sans la casse
                If mainForm.BddTemp1.lstCrustaces.Rows(i)("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower)) Then
                    ' Setting SelectedValue raises CbxNomSci_SelectedIndexChanged, which fills the
                    ' common name.
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstCrustaces.Rows(i)("nomSci").ToString
                    compteur = i + 1
                    Exit For
                End If

            Next

            ' When no row matches, the For loop leaves i equal to Count: the message shows and the
            ' search restarts from row 0.
            If i > mainForm.BddTemp1.lstCrustaces.Rows.Count - 1 Then
                MsgBox(String.Format(My.Resources.plusAucunTrouveDebut, My.Resources.crustaceSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
                compteur = 0
            End If

            rechercheAvant = "suivant"

        End If

    End Sub

    ''' <summary>
    ''' Lorsque l'utilisateur clique sur une flèche, la bouton se griser et on passe au précedent selon le texte saisie
    ''' </summary>
    Private Sub BtnRechercherNomSciPrecedent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRechercherNomSciPrecedent.Click

        If Trim(txtNom.Text) <> String.Empty Then

            Dim i As Integer = 0

            'si  la recherche d'avant n'était pas vers le haut
            If rechercheAvant <> "precedent" Then

                'on recule de 2
                compteur -= 2

                'remise au max
                If compteur < 0 Then
                    compteur = mainForm.BddTemp1.lstCrustaces.Rows.Count - 1
                End If

            End If

            For i = compteur To 0 Step -1

                'on teste sur le nom contient sans la casse
                If mainForm.BddTemp1.lstCrustaces.Rows(i)("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower)) Then
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstCrustaces.Rows(i)("nomSci").ToString
                    compteur = i - 1
                    Exit For
                End If

            Next

            ' When no row matches, the loop leaves i at -1: the message shows and the search starts
            ' again from the last row.
            If i < 0 Then
                MsgBox(String.Format(My.Resources.plusAucunTrouveFin, My.Resources.crustaceSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
                compteur = mainForm.BddTemp1.lstCrustaces.Rows.Count - 1
            End If

            rechercheAvant = "precedent"

        End If

    End Sub

    Private Sub LinkGoogleImage_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked

        'on affiche la boite de dialogue sélection google image
        frmPreviewImageGoogle.inputModeOuverture = MODE_SELECTION
        frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.selectionImageMasculin, My.Resources.crustaceSingulier)
        frmPreviewImageGoogle.inputType = "CRUSTACE"

        ' When the first entry is selected or nothing is selected, the search uses the name the
        ' user typed.
        If Me.cbxNomSci.SelectedIndex = 0 OrElse cbxNomSci.SelectedValue Is Nothing Then
            frmPreviewImageGoogle.inputValeur = txtNom.Text
        Else
            frmPreviewImageGoogle.inputValeur = cbxNomSci.SelectedValue.ToString
        End If
        frmPreviewImageGoogle.ShowDialog()

        'on déclare la nouvelle image sur le bouton
        If outputImageGoogle IsNot Nothing Then

            Try

                Dim imgPhoto As Image = New Bitmap(outputImageGoogle)
                imgPhoto.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, IntPtr.Zero).Dispose()
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = imgPhoto
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty

            Catch ex As Exception

                'si erreur, on charge l'image sans la redimensionner

                Try
                    btnPhoto.BackgroundImage = New Bitmap(outputImageGoogle)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty

                Catch exprime As Exception

                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)

                End Try

            End Try

            'on dessine
            Design(EventType.ControlChanged)

        End If

        ' Setting the default instance to Nothing makes the next use create a fresh form.
        frmPreviewImageGoogle.Dispose()
        frmPreviewImageGoogle = Nothing

    End Sub

    Private Sub BtnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click

        'Module details
        Dim mainFormVelreTra As New mainFormVelreTra

        mainFormVelreTra.inputOnglet = mainFormVelreTra.InputType.Crustacés
        ' btnDetails is enabled only after CbxNomSci_SelectedIndexChanged finds a match, so a
        ' value is selected here.
        mainFormVelreTra.inputNomSci = cbxNomSci.SelectedValue.ToString
        mainFormVelreTra.ShowDialog()
        mainFormVelreTra.Dispose()

    End Sub

    ''' <summary>
    ''' Nothing to refresh; the method exists because IFormBase requires it.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData

    End Sub

#End Region

#Region "Gestion date de décès"

    ''' <summary>
    ''' KeyUp and MouseUp run the check again so the cause box follows the checkbox after keyboard
    ''' or mouse use.
    ''' </summary>
    Private Sub DtpDateDeces_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDateDeces.KeyUp

        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs)

    End Sub

    Private Sub DtpDateDeces_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dtpDateDeces.MouseUp

        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs)

    End Sub

    Private Sub DtpDateDeces_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDateDeces.ValueChanged

        If dtpDateDeces.Checked Then

            cbxCauseDeces.Enabled = True

        Else

            cbxCauseDeces.Enabled = False

        End If

    End Sub

    Private Sub CbxCauseDeces_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxCauseDeces.EnabledChanged

        'on initialise inconnue par défaut.
        If cbxCauseDeces.Enabled Then
            ' Enabling the cause sets "Inconnue" by default. Disabling it clears the selection, so
            ' DBNull is saved.
            cbxCauseDeces.SelectedItem = "Inconnue"
        Else
            cbxCauseDeces.SelectedItem = Nothing
        End If

    End Sub

    Private Sub CbxCauseDeces_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxCauseDeces.SelectedIndexChanged

        Design(EventType.ControlChanged)

    End Sub

#End Region

    Private Sub BtnMagasin_Click(sender As Object, e As EventArgs) Handles btnMagasin.Click

        Dim nummag As Integer = 0

        'gestion du refresh de la liste
        If Not cbxMag.SelectedValue Is Nothing Then
            ' The shop id is kept so the same shop can be reselected after the list is rebuilt.
            nummag = cbxMag.SelectedValue
        End If

        ' ShowDialog throws if the form is already visible, so any open instance is closed first.
        frmMagasinListe.Close()
        frmMagasinListe.ShowDialog()
        frmMagasinListe.Dispose()

        frmMagasinListe = Nothing

        'on actualise le cbx
        cbxMag.DataSource = GetMagasinTrieeFavorisNom()
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        cbxMag.SelectedValue = nummag

    End Sub

End Class
