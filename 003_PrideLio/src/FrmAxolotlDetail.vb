Imports Obmetor.Common

Public Class FrmAxolotlDetail
    Implements Global.PrideLio.Presentation.IFormBase

    ' Valeurs reçues en entrée
    Public inputModeOuverture As String = String.Empty
    Public inputValeur As String = String.Empty
    Public inputNumIdAqua As String = String.Empty

    ' Récupère image google images
    Public outputImageGoogle As Bitmap = Nothing

    ' Variable utilisée pour la position de la recherche du nom
    Private compteur As Integer = 0

    ' Variable utilisé pour savoir si on a déjà rechercher en avant ou en arriere
    Private rechercheAvant As String = String.Empty

    ' Variable servant à définir le statut de l'axolotl
    Public statut As String = String.Empty


    '''--------------------------------------------------------------------------------
    ''' <summary>
    ''' Gère l'appui touche F1
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="hlpevent"></param>
    ''' <remarks></remarks>
    '''--------------------------------------------------------------------------------
    Private Sub FrmAxolotlDetail_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        FonctionsCommunes.ExecuteShellWiki(
            "Axolotls",
            String.Empty)
    End Sub


    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Initialise les combos
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        cbxNomSci.DisplayMember = "nomSci"
        cbxNomSci.ValueMember = "nomSci"

        ' Charge les combos
        RemoveHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged
        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        AddHandler cbxMag.SelectedIndexChanged, AddressOf Field_TextChanged

        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        RemoveHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged
        cbxNomSci.DataSource = mainForm.BddTemp1.lstAxolotls.Select("", "nomSciCommun ASC")
        AddHandler cbxNomSci.SelectedIndexChanged, AddressOf CbxNomSci_SelectedIndexChanged

        ' Définir la monaie par défaut
        lblEuro.Text = ConstantesCommunes.DEVISE

        ' Charge le sexe
        Call FonctionsPrideLio.ChargeSexe(cbxSexe)

        ' Définit le titre de la page
        Me.Text = Me.Text & " - " & inputModeOuverture

        ' Désactive l'affichage lorsque l'on a pas de nom scientifique
        btnDetails.Enabled = False

        ' Définit si GoogleImages est connectée
        If Not DalmeNia.FonctionsDalmeNia.IsConnected() Then
            linkGoogleImage.Enabled = False
        End If

        ' Ajout les bulles d'aides sur le bouton
        Dim objttNomSci As New System.Windows.Forms.ToolTip()
        objttNomSci.AutoPopDelay = 8000
        objttNomSci.InitialDelay = 1000
        objttNomSci.ReshowDelay = 500
        objttNomSci.ShowAlways = True
        objttNomSci.SetToolTip(btnRechercherNomSciSuivant, My.Resources.nomAxolotlNomScientifique)
        objttNomSci.SetToolTip(btnRechercherNomSciPrecedent, My.Resources.nomAxolotlNomScientifique)

        ' Initialise la form selon le mode d'ouverture
        Select Case inputModeOuverture

            Case ConstantesCommunes.MODE_CREATION

                ' Définit l'aquarium sélectionner par défaut
                If inputNumIdAqua <> String.Empty Then

                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                    cbxAquarium.Enabled = False

                ElseIf ConstantesCommunes.NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then

                    cbxAquarium.SelectedValue = CInt(ConstantesCommunes.NUMID_AQUARIUM_PAR_DEFAUT)

                End If

                ' Créer un message d'erreur si aquariumId est vide
                If cbxAquarium.SelectedValue Is Nothing Then
                    FonctionsCommunes.SetStatus(cbxAquarium, ConstantesCommunes.StatusType.Erreur)
                End If

                ' Initialiser les champs
                dtpDateDeces.Enabled = False
                cbxCauseDeces.Enabled = False

                ' Initialiser les messages d'érreur pour les champs obligatoires
                FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.Erreur)
                FonctionsCommunes.SetStatus(cbxMag, ConstantesCommunes.StatusType.Erreur)
                FonctionsCommunes.SetStatus(cbxSexe, ConstantesCommunes.StatusType.Erreur)

                ' Définit le status
                statut = "Actif"

            Case ConstantesCommunes.MODE_MODIFICATION

                Dim dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Axolotl, "numIdAxolotl", inputValeur)
                Call AlimChampsAvecDataRow(dr)

                ' Les champs quantités ne sont pas visible en modification
                txtQuantite.Visible = False
                lblQuantite.Visible = False

            Case ConstantesCommunes.MODE_DUPLICATION

                Dim dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Axolotl, "numIdAxolotl", inputValeur)
                Call AlimChampsAvecDataRow(dr)

                ' Les champs quantités sont visibles en duplication
                txtQuantite.Visible = True
                lblQuantite.Visible = True

            Case ConstantesCommunes.MODE_VISUALISATION

                Dim dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Axolotl, "numIdAxolotl", inputValeur)
                Call AlimChampsAvecDataRow(dr)

                ' Empêche le comportement de réactivation des controles
                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                FonctionsCommunes.AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged

                ' Les champs quantités ne sont pas visible en visualisation
                txtQuantite.Visible = False
                lblQuantite.Visible = False

            Case ConstantesCommunes.MODE_SUPPRESSION

                Dim dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Axolotl, "numIdAxolotl", inputValeur)
                Call AlimChampsAvecDataRow(dr)

                ' Empêche le comportement de réactivation des controles
                RemoveHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                FonctionsCommunes.AllControlsDisabled(Me)
                AddHandler cbxCauseDeces.EnabledChanged, AddressOf CbxCauseDeces_EnabledChanged
                ' Les champs quantités ne sont pas visible en suppression
                txtQuantite.Visible = False
                lblQuantite.Visible = False
                ' Active la zone des commentaires
                UcCommentaires.Enabled = True

                ' Change le texte du bouton
                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer

                ' Défini le status
                statut = "Inactif"

            Case ConstantesCommunes.MODE_SUPPRESSION_MULTIPLE

                Dim dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Axolotl, "numIdAxolotl", inputValeur)
                Call AlimChampsAvecDataRow(dr)

                dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Axolotl, "numIdAxolotl", inputValeur)

                dr.BeginEdit()
                ' Enregistre l'objet dans la base de donnée
                Call AlimDataRowAvecChamps(dr)
                ' Définit l'état de l'axolotl
                statut = "Inactif"
                dr("statut") = statut
                ' Enregistre les données en base
                dr.EndEdit()
                dr.AcceptChanges()
                ' Enregistre la base de données sur le disque
                FonctionsPrideLio.EnregistrerBaseDeDonnees()

                Me.Close()

            Case Else

                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)

        End Select

        ' Rend visible la fenêtre si ca n'est pas déjà fait car la construction de cette fenêtre est très longue
        Me.Visible = True

        ' Active ou desactive le bouton enregistrer
        Call Design(ConstantesCommunes.EventType.Validating)


    End Sub

    Private Sub BtnEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click

        ' Empêcher double clic du bouton enregistrer
        btnEnregistrer.Enabled = False

        If inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then

            Dim dr As DataRow

            For index = 0 To CInt(txtQuantite.Value - 1)

                ' Créer l'objet
                dr = mainForm.Bdd1.Axolotl.NewRow

                ' Enregistre l'objet dans la base de donnée
                Call AlimDataRowAvecChamps(dr)

                ' Enregistre les données dans la table Axolotls
                Try
                    mainForm.Bdd1.Axolotl.Rows.Add(dr)

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try


            Next

            Me.Close()

        ElseIf inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION Then

            Dim dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Axolotl, "numIdAxolotl", inputValeur)

            dr.BeginEdit()
            ' Enregistre l'objet dans la base de donnée
            Call AlimDataRowAvecChamps(dr)
            dr.EndEdit()
            dr.AcceptChanges()

        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then

            Dim dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Axolotl, "numIdAxolotl", inputValeur)

            dr.BeginEdit()
            ' Enregistre l'objet dans la base de donnée
            Call AlimDataRowAvecChamps(dr)
            ' Enregistre les données en base
            dr.EndEdit()
            dr.AcceptChanges()

            Me.Close()

        End If


        ' Enregistre la base de données sur le disque
        FonctionsPrideLio.EnregistrerBaseDeDonnees()

    End Sub

    '''--------------------------------------------------------------------------------
    ''' <summary>
    ''' Supprime un axolotl de la base de données à partir de son numIdAxolotl
    ''' </summary>
    ''' <param name="numIdAxolotl"></param>
    ''' <remarks></remarks>
    '''--------------------------------------------------------------------------------
    Public Sub SupprimerAxolotl(numIdAxolotl As Integer)

        Dim dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Axolotl, "numIdAxolotl", numIdAxolotl.ToString())

        dr.BeginEdit()
        dr("statut") = "Inactif"
        dr.EndEdit()
        dr.AcceptChanges()
        FonctionsPrideLio.EnregistrerBaseDeDonnees()

    End Sub


    '''--------------------------------------------------------------------------------
    ''' <summary>
    ''' Ajoute un axolotl dans la base de données à partir de son numIdAlevin
    ''' </summary>
    ''' <param name="numIdAlevin">Numéro de l'alevin a copier</param>
    ''' <remarks></remarks>
    '''--------------------------------------------------------------------------------
    Public Sub CreerAxolotl(numIdAlevin As Integer)

        Dim drAlevin = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", numIdAlevin.ToString())
        Dim drAxolotl As DataRow = mainForm.Bdd1.Axolotl.NewRow

        drAxolotl("numIdMag") = 0
        drAxolotl("numIdAqua") = drAlevin("numIdAqua")
        drAxolotl("nom") = drAlevin("nom")
        drAxolotl("nomSci") = drAlevin("nomSci")
        drAxolotl("sexe") = drAlevin("sexe")
        drAxolotl("taille") = drAlevin("taille")
        drAxolotl("prix") = 0
        drAxolotl("dateAchat") = drAlevin("dateNaissance")
        drAxolotl("photo") = drAlevin("photo")

        Dim commentaire As String = FonctionsCommunes.RtfToTxt(drAlevin("commentaire").ToString)
        If commentaire <> String.Empty Then
            commentaire &= ControlChars.CrLf
        End If
        commentaire &= My.Resources.alevinReproduction
        commentaire &= ControlChars.CrLf & String.Format(My.Resources.alevinAxolotlNeLe, FonctionsCommunes.SetDate(drAlevin("dateNaissance").ToString, ConstantesCommunes.CURRENT_CULTURE_UI))
        Dim pere As String = mainForm.Bdd1.Axolotl.Select("numIdAxolotl=" & drAlevin("numIdMale").ToString)(0)("nom").ToString
        commentaire &= ControlChars.CrLf & String.Format(My.Resources.alevinPere, pere)
        Dim mere As String = mainForm.Bdd1.Axolotl.Select("numIdAxolotl=" & drAlevin("numIdFemelle").ToString)(0)("nom").ToString
        commentaire &= ControlChars.CrLf & String.Format(My.Resources.alevinMere, mere)
        drAxolotl("commentaire") = commentaire

        drAxolotl("statut") = drAlevin("statut")

        ' Enregistre les données dans la table Axolotls
        Try
            mainForm.Bdd1.Axolotl.Rows.Add(drAxolotl)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
        End Try

    End Sub

    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)
        ' Enregistre l'objet dans la base de donnée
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
            dr("nomSci") = FonctionsPrideLio.IndetermineEnFrancais(FonctionsPrideLio.INDETERMINE_FR)
        Else
            dr("nomSci") = FonctionsPrideLio.IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString)
        End If
        If cbxSexe.SelectedItem Is Nothing Then
            dr("sexe") = FonctionsPrideLio.SexeEnFrancais(FonctionsPrideLio.INDETERMINE_FR)
        Else
            dr("sexe") = FonctionsPrideLio.SexeEnFrancais(cbxSexe.SelectedItem.ToString)
        End If
        dr("taille") = txtTaille.Value
        dr("prix") = txtPrix.Value
        ' Date d'achat
        If dtpDate.Value <> Nothing Then
            dr("dateAchat") = FonctionsCommunes.DateToString(dtpDate.Value)
        End If
        ' Enregistre fichier
        If btnPhoto.BackgroundImage IsNot Nothing Then
            Try
                Using bmp As New Bitmap(btnPhoto.BackgroundImage)
                    bmp.Save(ConstantesCommunes.CHEMIN_LOCAL_IMAGES & IO.Path.DirectorySeparatorChar & "axolotls" & IO.Path.DirectorySeparatorChar & dr("numIdAxolotl").ToString & ".gif", System.Drawing.Imaging.ImageFormat.Gif)
                End Using
                dr("photo") = System.Text.Encoding.ASCII.GetBytes("axolotls" & IO.Path.DirectorySeparatorChar & dr("numIdAxolotl").ToString & ".gif")
            Catch ex As Exception
                MsgBox("Erreur lors de l'enregistrement de l'image" & ControlChars.CrLf & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try
        End If
        ' Date de décès
        If dtpDateDeces.Checked = True Then
            If dtpDateDeces.Value <> Nothing Then
                dr("dateDeces") = FonctionsCommunes.DateToString(dtpDateDeces.Value)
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
        ' Cause de décès
        If cbxCauseDeces.SelectedItem Is Nothing Then
            dr("causeDeces") = DBNull.Value
        Else
            dr("causeDeces") = cbxCauseDeces.SelectedItem.ToString
        End If
        ' Commentaires
        dr("commentaire") = UcCommentaires.GetRtf
        ' statut
        dr("statut") = statut
    End Sub

    Private Sub AlimChampsAvecDataRow(ByVal dr As DataRow)
        ' Alimente les champs
        cbxMag.SelectedValue = dr("numIdMag")
        cbxAquarium.SelectedValue = dr("numIdAqua")
        txtNom.Text = dr("nom").ToString
        If Not Convert.IsDBNull(dr("nomSci")) Then cbxNomSci.SelectedValue = FonctionsPrideLio.IndetermineeTraduction(dr("nomSci").ToString)
        If Not Convert.IsDBNull(dr("sexe")) Then cbxSexe.SelectedItem = FonctionsPrideLio.SexeTraduction(dr("sexe").ToString)
        If Not Convert.IsDBNull(dr("taille")) Then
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
        If Not Convert.IsDBNull(dr("dateAchat")) Then dtpDate.Value = FonctionsCommunes.StringToDate(dr("dateAchat").ToString)
        If Not Convert.IsDBNull(dr("dateDeces")) Then dtpDateDeces.Value = FonctionsCommunes.StringToDate(dr("dateDeces").ToString)
        If Not Convert.IsDBNull(dr("causeDeces")) Then cbxCauseDeces.SelectedItem = dr("causeDeces").ToString
        If Not Convert.IsDBNull(dr("photo")) Then
            Try
                If btnPhoto.BackgroundImage IsNot Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                btnPhoto.BackgroundImage = FonctionsCommunes.FromFile(ConstantesCommunes.CHEMIN_LOCAL_IMAGES & IO.Path.DirectorySeparatorChar & System.Text.Encoding.ASCII.GetString(CType(dr("photo"), Byte())).Replace("\", IO.Path.DirectorySeparatorChar))
            Catch ex As Exception
            End Try
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty
        End If
        If Not Convert.IsDBNull(dr("commentaire")) Then UcCommentaires.SetRtf(dr("commentaire").ToString)
        If Not Convert.IsDBNull(dr("statut")) Then statut = dr("statut").ToString
    End Sub

    Private Sub Frm_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Redessine un cadre bleu pâle entourant la form
        Call FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

    Private Sub Design(ByVal evenenement As ConstantesCommunes.EventType)

        ' Contrôle Nom
        If txtNom.Text.Trim <> String.Empty Then
            FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.Correct)
        Else
            FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.Erreur)
        End If

        ' Contrôle Aquarium
        If cbxAquarium.SelectedValue IsNot Nothing Then FonctionsCommunes.SetStatus(cbxAquarium, ConstantesCommunes.StatusType.Correct)

        ' Contrôle Magasin
        If cbxMag.SelectedValue IsNot Nothing Then FonctionsCommunes.SetStatus(cbxMag, ConstantesCommunes.StatusType.Correct)

        ' Contrôle Sexe
        If cbxSexe.SelectedItem IsNot Nothing Then FonctionsCommunes.SetStatus(cbxSexe, ConstantesCommunes.StatusType.Correct)

        If inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            If Not FonctionsCommunes.AllControlsIsValid(Me) Then
                ' Désactive le bouton
                btnEnregistrer.Enabled = False
            Else
                ' Active le bouton
                btnEnregistrer.Enabled = True
            End If
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            If Not FonctionsCommunes.AllControlsIsValid(Me) Then
                ' Désactive le bouton
                btnEnregistrer.Enabled = False
            Else
                ' Active le bouton
                btnEnregistrer.Enabled = True
            End If
        Else
            ' Vérifie si l'appel vient du chargement de la form
            If evenenement = ConstantesCommunes.EventType.Validating Then
                ' Désactive le bouton sans vérification
                btnEnregistrer.Enabled = False
            Else
                If Not FonctionsCommunes.AllControlsIsValid(Me) Then
                    ' Désactive le bouton
                    btnEnregistrer.Enabled = False
                Else
                    ' Active le bouton
                    btnEnregistrer.Enabled = True
                End If
            End If
        End If

        Me.Refresh()

    End Sub

    Private Sub BtnPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhoto.Click

        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty

        If ofdPhoto.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Try
                Dim texteSauvegardeImage As Image = FonctionsCommunes.FromFile(ofdPhoto.FileName)
                texteSauvegardeImage.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()
                Dim ancienneImage As Image = btnPhoto.BackgroundImage
                btnPhoto.BackgroundImage = texteSauvegardeImage
                If ancienneImage IsNot Nothing Then ancienneImage.Dispose()
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    btnPhoto.BackgroundImage = Image.FromFile(ofdPhoto.FileName)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex1 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try
            End Try

            ' Active ou desactive le bouton
            Call Design(ConstantesCommunes.EventType.ButtonClick)

        End If

    End Sub

    Private Sub Field_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtNom.TextChanged, txtNomCommun.TextChanged, dtpDate.ValueChanged, _
        cbxMag.SelectedIndexChanged, cbxAquarium.SelectedIndexChanged, cbxSexe.SelectedIndexChanged, _
        txtPrix.ValueChanged, txtTaille.ValueChanged, txtQuantite.ValueChanged, _
        UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged

        ' Active ou desactive le bouton
        Call Design(ConstantesCommunes.EventType.ButtonClick)

    End Sub

    Private Sub CbxNomSci_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxNomSci.SelectedIndexChanged

        ' Variable de boucle pour parcourir le dataset
        Dim i As Integer

        ' Si le dataset n'est pas vide on parcours le dataset pour rechercher un matchcode
        For i = 0 To mainForm.BddTemp1.lstAxolotls.Rows.Count - 1
            If cbxNomSci.SelectedValue IsNot Nothing AndAlso cbxNomSci.SelectedValue.ToString = mainForm.BddTemp1.lstAxolotls.Rows(i)("nomSci").ToString Then

                ' Il y a un match
                If Trim(txtNom.Text) = String.Empty Then
                    txtNom.Text = mainForm.BddTemp1.lstAxolotls.Rows(i)("nomCommun").ToString ' Propose un nom par défaut
                End If
                txtNomCommun.Text = mainForm.BddTemp1.lstAxolotls.Rows(i)("nomCommun").ToString
                ' Désactive l'affichage lorsque l'on a pas de nom scientifique
                If FonctionsPrideLio.IndetermineEnFrancais(cbxNomSci.SelectedValue.ToString) = FonctionsPrideLio.INDETERMINE_FR Then
                    btnDetails.Enabled = False
                Else
                    ' Active l'affichage lorsque l'on a un nom scientifique
                    btnDetails.Enabled = True
                End If

                ' On sort du FOR
                Exit For

            End If
        Next i

    End Sub

    Private Sub BtnRechercherNomSciSuivant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRechercherNomSciSuivant.Click

        If Trim(txtNom.Text) <> String.Empty Then

            ' Variable de boucle pour parcourir le dataset
            Dim i As Integer = 0

            If rechercheAvant = "precedent" Then
                compteur += 2
                If compteur > mainForm.BddTemp1.lstAxolotls.Rows.Count - 1 Then
                    compteur = 0
                End If
            End If

            ' Si le dataset n'est pas vide on parcours le dataset pour rechercher un matchcode
            For i = compteur To mainForm.BddTemp1.lstAxolotls.Rows.Count - 1
                If mainForm.BddTemp1.lstAxolotls.Rows(i)("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower)) Then
                    ' Il y a un match
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstAxolotls.Rows(i)("nomSci").ToString
                    compteur = i + 1
                    Exit For
                End If
            Next i

            ' Message si aucune correspondance de nommée
            If i > mainForm.BddTemp1.lstAxolotls.Rows.Count - 1 Then
                MsgBox(String.Format(My.Resources.plusAucunTrouveDebut, My.Resources.axolotlSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
                compteur = 0
            End If

            rechercheAvant = "suivant"

        End If

    End Sub

    Private Sub BtnRechercherNomSciPrecedent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRechercherNomSciPrecedent.Click

        If Trim(txtNom.Text) <> String.Empty Then

            ' Variable de boucle pour parcourir le dataset
            Dim i As Integer = 0

            If rechercheAvant <> "precedent" Then
                compteur -= 2
                If compteur < 0 Then
                    compteur = mainForm.BddTemp1.lstAxolotls.Rows.Count - 1
                End If
            End If

            ' Si le dataset n'est pas vide on parcours le dataset pour rechercher un matchcode
            For i = compteur To 0 Step -1
                If mainForm.BddTemp1.lstAxolotls.Rows(i)("nomSciCommun").ToString.ToLower.Contains(Trim(txtNom.Text.ToLower)) Then
                    ' Il y a un match
                    cbxNomSci.SelectedValue = mainForm.BddTemp1.lstAxolotls.Rows(i)("nomSci").ToString
                    compteur = i - 1
                    Exit For
                End If
            Next i

            ' Message si aucune correspondance de nommée
            If i < 0 Then
                MsgBox(String.Format(My.Resources.plusAucunTrouveFin, My.Resources.axolotlSingulier, Trim(txtNom.Text)), MsgBoxStyle.Information)
                compteur = mainForm.BddTemp1.lstAxolotls.Rows.Count - 1
            End If

            rechercheAvant = "precedent"

        End If

    End Sub

    Private Sub LinkGoogleImage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked

        frmPreviewImageGoogle.inputModeOuverture = ConstantesCommunes.MODE_SELECTION
        frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.selectionImageMasculin, My.Resources.axolotlSingulier)
        frmPreviewImageGoogle.inputType = "AXOLOTL"

        ' Vérifie qu'un nom scientifique est sélectionné
        If cbxNomSci.SelectedIndex = 0 OrElse cbxNomSci.SelectedValue Is Nothing Then
            frmPreviewImageGoogle.inputValeur = txtNom.Text
        Else
            frmPreviewImageGoogle.inputValeur = cbxNomSci.SelectedValue.ToString
        End If

        ' Affiche la form
        frmPreviewImageGoogle.ShowDialog()

        ' Récupère l'image sélectionnée
        If outputImageGoogle IsNot Nothing Then
            Try
                Dim texteSauvegardeImage As Image = New Bitmap(outputImageGoogle)
                texteSauvegardeImage.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()
                Dim ancienneImage As Image = btnPhoto.BackgroundImage
                btnPhoto.BackgroundImage = texteSauvegardeImage
                If ancienneImage IsNot Nothing Then ancienneImage.Dispose()
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    btnPhoto.BackgroundImage = New Bitmap(outputImageGoogle)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex1 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try
            End Try

            ' Active ou desactive le bouton
            Call Design(ConstantesCommunes.EventType.ButtonClick)

        End If

        ' Ferme et libére la form
        frmPreviewImageGoogle.Dispose()
        frmPreviewImageGoogle = Nothing

    End Sub

    Private Sub BtnDetails_Click(sender As Object, e As EventArgs) Handles btnDetails.Click

        ' Ouvre la form
        Dim frmDetailNomSci As New VelreTra.mainFormVelreTra
        frmDetailNomSci.inputOnglet = VelreTra.mainFormVelreTra.InputType.AxolotlNomSci
        frmDetailNomSci.inputNomSci = cbxNomSci.SelectedValue.ToString
        frmDetailNomSci.ShowDialog()
        frmDetailNomSci.Dispose()

    End Sub

    '''--------------------------------------------------------------------------------
    ''' <summary>
    ''' Actualise les données de la form
    ''' </summary>
    ''' <param name="objet">Objet envoyé à la form pour actualiser ces données</param>
    '''--------------------------------------------------------------------------------
    Public Sub RefreshData(objet As Object) Implements Global.PrideLio.Presentation.IFormBase.RefreshData

    End Sub


    Private Sub DtpDateDeces_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpDateDeces.KeyUp

        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs)

    End Sub

    Private Sub DtpDateDeces_MouseUp(sender As Object, e As MouseEventArgs) Handles dtpDateDeces.MouseUp

        DtpDateDeces_ValueChanged(dtpDateDeces, New EventArgs)

    End Sub

    Private Sub DtpDateDeces_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDateDeces.ValueChanged

        If dtpDateDeces.Checked Then
            cbxCauseDeces.Enabled = True
        Else
            cbxCauseDeces.Enabled = False
        End If

    End Sub

    Private Sub CbxCauseDeces_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCauseDeces.EnabledChanged

        If cbxCauseDeces.Enabled Then
            cbxCauseDeces.SelectedItem = "Inconnue"
        Else
            cbxCauseDeces.SelectedItem = Nothing
        End If

    End Sub

    Private Sub CbxCauseDeces_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCauseDeces.SelectedIndexChanged

        ' Active ou desactive le bouton
        Call Design(ConstantesCommunes.EventType.ButtonClick)

    End Sub

    Private Sub BtnMagasin_Click(sender As Object, e As EventArgs) Handles btnMagasin.Click

        ' Sauvegarde le magasin sélectionné
        Dim modeCouleur As Integer = 0
        If cbxMag.SelectedValue IsNot Nothing Then
            modeCouleur = CInt(cbxMag.SelectedValue)
        End If

        ' Rend visible la form des magasins et la charge
        frmMagasinListe.Close()
        frmMagasinListe.ShowDialog()
        frmMagasinListe.Dispose()
        frmMagasinListe = Nothing

        ' Recharge la combo des magasins
        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"

        ' Recharge la position du cbxMag
        cbxMag.SelectedValue = modeCouleur

    End Sub

End Class
