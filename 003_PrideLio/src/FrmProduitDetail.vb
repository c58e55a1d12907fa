' Shows and edits one row of the Produit table in mainForm.Bdd1, in the opening mode placed in
' inputModeOuverture before the form loads. Load fills the combo boxes and, outside creation,
' copies the row whose numIdProduit equals inputValeur into the controls with
' AlimChampsAvecDataRow. BtnEnregistrer_Click writes the controls back with AlimDataRowAvecChamps
' and then persists through FonctionsPrideLio.EnregistrerBaseDeDonnees. After each edit, Design
' recomputes field statuses and whether saving is allowed. DureeDeVie_Changed turns lifetime, unit
' and usage into nbJourRestant and dateFinVie, which BtnAjouterEntretien_Click passes on to create
' a maintenance entry. Deleting sets statut to "Inactif" on the product and its pending
' maintenance rows; no rows are removed.
Imports Obmetor.Common
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.ConstantesCommunes
Public Class FrmProduitDetail
    Inherits PrideLio.Presentation.FormBase
    Implements PrideLio.Presentation.IFormBase

    ''' <summary>
    ''' Load picks its branch from this mode and shows an error for any value it does not know.
    ''' inputValeur holds the numIdProduit key as text and is used for every row lookup.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    Public inputValeur As String = String.Empty
    ''' <summary>
    ''' Read only in creation mode to preselect an aquarium. When it is empty, the default aquarium
    ''' constant is used if that constant is set.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    ''' <summary>
    ''' Written into the row's statut column on save. Creation sets "Actif", suppression sets
    ''' "Inactif", and the other modes keep whatever was read from the row.
    ''' </summary>
    Public statut As String = String.Empty

    ''' <summary>
    ''' Checked after the image preview dialog closes; when it is not Nothing, a copy of it becomes
    ''' the product photo.
    ''' </summary>
    Public outputImageGoogle As System.Drawing.Bitmap = Nothing
    ''' <summary>
    ''' Days from the usage date to end of life, computed by DureeDeVie_Changed. A value of 0 means
    ''' no usable lifetime, and the add-maintenance button then stays disabled.
    ''' </summary>
    Dim nbJourRestant As Integer = 0
    Dim dateFinVie As Date = Nothing
    ''' <summary>
    ''' True only while Load runs, so DureeDeVie_Changed can tell the initial computation apart from
    ''' user edits.
    ''' </summary>
    Dim loading As Boolean = False
    Private Sub FrmProduitDetail_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Produits", String.Empty)
    End Sub
    Private Sub FrmProduitDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set first so every handler fired while the controls are filled sees the loading state.
        loading = True
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        ' The handler is detached while the list is bound, so binding does not run Design before
        ' the other controls are filled; it is reattached right after.
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        ' Aquariums whose statut is 'Inactif' are left out of the list, which is sorted by name.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut<>'Inactif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        ' Key 0 is the same value AlimDataRowAvecChamps writes when nothing is selected.
        cbxMag.SelectedValue = 0
        cbxMarque.DataSource = FonctionsPrideLio.GetMarqueTrieeFavorisNom()
        cbxMarque.DisplayMember = "nom"
        cbxMarque.ValueMember = "numIdMarque"
        cbxMarque.SelectedValue = 0
        lblEuro.Text = ConstantesCommunes.DEVISE
        ' The items are resource strings. The row stores TypeProduitEnFrancais of the selected
        ' item, and AlimChampsAvecDataRow selects TypeProduitTraduction of the stored value, so
        ' the two conversions must produce these exact items for a saved type to show again.
        cbxType.Items.Clear()
        cbxType.Items.Add(My.Resources.typeProduitAutre)
        cbxType.Items.Add(My.Resources.typeProduitCO2)
        cbxType.Items.Add(My.Resources.typeProduitComplementAlimentaire)
        cbxType.Items.Add(My.Resources.typeProduitEngrais)
        cbxType.Items.Add(My.Resources.typeProduitNourriture)
        cbxType.Items.Add(My.Resources.typeProduitTestDeLeau)
        cbxType.Items.Add(My.Resources.typeProduitTraitementDeLeau)
        cbxType.Items.Add(My.Resources.typeProduitTraitementDesMaladies)
        ' These literals are stored as-is in the etat column and matched by the same text when a
        ' row is read back.
        cbxEtat.Items.Clear()
        cbxEtat.Items.Add("En service")
        cbxEtat.Items.Add("En stock")
        cbxEtat.Items.Add("Hors service")
        Me.Text &= " - " & inputModeOuverture
        Select Case inputModeOuverture
            Case ConstantesCommunes.MODE_CREATION
                ' A new product has an empty name, so the name field starts invalid and saving
                ' stays disabled until a name is typed.
                SetStatus(txtNom, ConstantesCommunes.StatusType.Invalide)
                cbxType.SelectedItem = My.Resources.typeProduitAutre
                cbxEtat.SelectedItem = "En service"
                ' An explicit inputNumIdAqua takes priority over the default aquarium constant.
                ' CInt throws if either holds non-numeric text.
                If inputNumIdAqua <> String.Empty Then cbxAquarium.SelectedValue = CInt(inputNumIdAqua) _
                Else If ConstantesCommunes.NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then cbxAquarium.SelectedValue = CInt(ConstantesCommunes.NUMID_AQUARIUM_PAR_DEFAUT)
                statut = "Actif"
            Case ConstantesCommunes.MODE_MODIFICATION
                Dim drModif As DataRow = LectureDonnees(mainForm.Bdd1.Produit,
                                                        "numIdProduit", inputValeur)
                AlimChampsAvecDataRow(drModif)
                ' The filter is built by string concatenation. When the product has no aquarium
                ' (numIdAqua "0") but some pending maintenance row for it does have one, the
                ' aquarium choice is locked and an error icon explains why.
                If drModif("numIdAqua").ToString = "0" AndAlso mainForm.Bdd1.Entretien.Select("statut='" & FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienAFaire) & "'" & " and " & "numIdProduit" & "='" & drModif("numIdProduit").ToString & "'" & " and " & "numIdAqua" & " is not NULL").Length > 0 Then
                    cbxAquarium.Enabled = False
                    Me.ErrorProvider.SetError(cbxAquarium, My.Resources.impossibleChangerNomAquaProduit)
                End If
            ' The source row is only read here; saving in this mode adds a new row, so the source
            ' row is left unchanged.
            Case ConstantesCommunes.MODE_DUPLICATION
                Dim drDupli As DataRow = LectureDonnees(mainForm.Bdd1.Produit,
                                                        "numIdProduit", inputValeur)
                AlimChampsAvecDataRow(drDupli)
            Case ConstantesCommunes.MODE_SUPPRESSION
                Dim drSuppression As DataRow = LectureDonnees(mainForm.Bdd1.Produit,
                                                       "numIdProduit", inputValeur)
                AlimChampsAvecDataRow(drSuppression)
                ' Everything is read-only except the comments, and the save button is turned into
                ' a delete button. The "Inactif" statut set below is written when it is clicked.
                AllControlsDisabled(Me)
                UcCommentaires.Enabled = True
                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                statut = "Inactif"
            Case ConstantesCommunes.MODE_VISUALISATION
                Dim drViaualisation As DataRow = LectureDonnees(mainForm.Bdd1.Produit,
                                                      "numIdProduit", inputValeur)
                AlimChampsAvecDataRow(drViaualisation)

                AllControlsDisabled(Me)
            Case Else
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
        End Select
        ' Runs the lifetime computation once on the loaded values while loading is still True,
        ' which lets modification mode enable the add-maintenance button at start.
        DureeDeVie_Changed(txtDureeDeVie, New EventArgs)
        ' Must come after DureeDeVie_Changed, which calls Design with Modification. This Loading
        ' call resets the save button to disabled in creation, modification and visualisation.
        Design(ConstantesCommunes.EventType.Loading)
        loading = False
    End Sub
    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click
        ' Disabled at once so a second click cannot save twice; Design enables it again after the
        ' next edit.
        btnEnregistrer.Enabled = False
        Select Case inputModeOuverture
            Case ConstantesCommunes.MODE_CREATION, ConstantesCommunes.MODE_DUPLICATION
                ' The photo file name is built from dr("numIdProduit"), so it uses whatever value
                ' the new row holds before it is added to the table.
                Dim dr As DataRow = mainForm.Bdd1.Produit.NewRow
                AlimDataRowAvecChamps(dr)
                Try
                    ' Errors raised by Add, such as a constraint violation, are shown, and the
                    ' form still closes.
                    mainForm.Bdd1.Produit.Rows.Add(dr)
                Catch ex As Exception
                    MsgBox(ex.Message, vbCritical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try
                Me.Close()
            Case ConstantesCommunes.MODE_MODIFICATION
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Produit,
                                                   "numIdProduit", inputValeur)
                ' The row is edited in place, and AcceptChanges marks it unchanged. Unlike the
                ' other modes, this one leaves the form open.
                dr.BeginEdit()
                AlimDataRowAvecChamps(dr)
                dr.EndEdit()
                dr.AcceptChanges()
            Case ConstantesCommunes.MODE_SUPPRESSION
                Dim afficherMessage As MsgBoxResult = MsgBoxResult.Ignore
                ' Here the pending-status literal 'A faire' is written directly, whereas Load
                ' builds it through EntretienStatutEnFrancais.
                Dim nbEntretienAFaire As Integer = mainForm.Bdd1.Entretien.Select("statut='A faire'" & " and " & "numIdProduit" & "='" & inputValeur & "'").Length
                If nbEntretienAFaire > 0 Then
                    afficherMessage = MsgBox(String.Format(My.Resources.supprimerAussiEntretienAvecCeProduit, nbEntretienAFaire.ToString), MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                    ' Any answer other than Yes cancels the whole delete: the form is hidden, then
                    ' closed, before any row is touched.
                    If afficherMessage <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Sub
                    End If
                End If
                ' afficherMessage stays Ignore when there are no pending rows, so the loop runs
                ' only after an explicit Yes.
                If afficherMessage = MsgBoxResult.Yes Then
                    ' Each pending maintenance row is fetched again by its numIdEntretien through
                    ' LectureDonnees and then deactivated.
                    For Each drEntretien As DataRow In mainForm.Bdd1.Entretien.Select("statut='A faire'" & " and " & "numIdProduit" & "='" & inputValeur & "'")
                        Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Entretien,
                                                           "numIdEntretien", drEntretien("numIdEntretien").ToString)
                        dr.BeginEdit()
                        dr("statut") = "Inactif"
                        dr.EndEdit()
                        dr.AcceptChanges()
                    Next
                End If
                ' The product row receives all current field values as well as statut "Inactif".
                Dim drProduit As DataRow = LectureDonnees(mainForm.Bdd1.Produit,
                                                   "numIdProduit", inputValeur)
                drProduit.BeginEdit()
                AlimDataRowAvecChamps(drProduit)
                drProduit.EndEdit()
                drProduit.AcceptChanges()
                Me.Close()
        End Select
        ' Reached after every branch except the cancelled delete, including modification, where
        ' the form stays open.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
        ' After a save, adding a maintenance entry is allowed only when lifetime, usage, unit and
        ' the computed day count are all set. Example: a lifetime of 3 weeks gives 21 days and
        ' enables the button.
        If txtDureeDeVie.Value <> 0 _
            AndAlso txtDureeUtilisationJour.Value <> 0 _
            AndAlso cbxUniteDeVie.SelectedItem IsNot Nothing _
            AndAlso nbJourRestant <> 0 _
            Then
            btnAjouterEntretien.Enabled = True
        End If
    End Sub
    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' A selection that is missing becomes 0 for key columns, an empty string or DBNull for text
    ''' columns, and 0 for durations, so the row never receives Nothing.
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
            dr("type") = DBNull.Value
        Else
            dr("type") = FonctionsPrideLio.TypeProduitEnFrancais(cbxType.SelectedItem.ToString)
        End If
        dr("dateAchat") = FonctionsCommunes.DateToString(dtpDate.Value)
        dr("prix") = txtPrix.Value
        If cbxNotePerso.SelectedItem Is Nothing Then
            dr("notePerso") = String.Empty
        Else
            dr("notePerso") = cbxNotePerso.SelectedItem
        End If
        ' The photo is saved as a GIF named after numIdProduit under the "produits" folder of
        ' CHEMIN_LOCAL_IMAGES. The column stores that relative path as ASCII bytes. If saving
        ' fails, an error is shown and the photo column keeps its previous value.
        If btnPhoto.BackgroundImage IsNot Nothing Then
            Try
                Using bmpTemp = New Bitmap(btnPhoto.BackgroundImage)
                    bmpTemp.Save(ConstantesCommunes.CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "produits" & System.IO.Path.DirectorySeparatorChar & dr("numIdProduit").ToString & ".gif", Imaging.ImageFormat.Gif)
                End Using
                dr("photo") = System.Text.Encoding.ASCII.GetBytes("produits" & System.IO.Path.DirectorySeparatorChar & dr("numIdProduit").ToString & ".gif")
            Catch ex As Exception
                MsgBox("Erreur lors de l'enregistrement de l'image" & Environment.NewLine & Environment.NewLine & ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try
        End If
        dr("commentaire") = UcCommentaires.GetRtf
        dr("statut") = statut
        ' Value is converted to text and parsed back; when parsing fails, 0 is stored instead.
        Dim dTemp As Decimal = Nothing
        If Decimal.TryParse(txtDureeDeVie.Value.ToString, dTemp) Then
            dr("dureeDeVie") = dTemp
        Else
            dr("dureeDeVie") = 0
        End If
        If cbxUniteDeVie.SelectedItem Is Nothing Then
            dr("uniteDeVie") = String.Empty
        Else
            dr("uniteDeVie") = FonctionsPrideLio.UniteVieEnFrancais(cbxUniteDeVie.SelectedItem.ToString)
        End If
        dr("dateUtilisation") = FonctionsCommunes.DateToString(dtpDateUtilisation.Value)
        dTemp = Nothing
        If Decimal.TryParse(txtDureeUtilisationJour.Value.ToString, dTemp) Then
            dr("dureeUtilisation") = dTemp
        Else
            dr("dureeUtilisation") = 0
        End If
        If cbxEtat.SelectedItem Is Nothing Then
            dr("etat") = DBNull.Value
        Else
            dr("etat") = cbxEtat.SelectedItem.ToString
        End If
    End Sub
    ''' <summary>
    ''' Reverse of AlimDataRowAvecChamps. Each nullable column is checked for DBNull, and numeric
    ''' values are assigned inside Try blocks, so a stored value the control rejects, for example
    ''' one outside its Minimum/Maximum, falls back to 0.
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(dr As DataRow)
        cbxAquarium.SelectedValue = dr("numIdAqua")
        cbxMag.SelectedValue = dr("numIdMag")
        cbxMarque.SelectedValue = dr("numIdMarque")
        txtNom.Text = dr("nom").ToString
        If Not Convert.IsDBNull(dr("type")) Then
            cbxType.SelectedItem = FonctionsPrideLio.TypeProduitTraduction(dr("type").ToString)
        End If
        dtpDate.Value = FonctionsCommunes.StringToDate(dr("dateAchat").ToString)
        Try
            txtPrix.Value = dr("prix")
        Catch ex As Exception
            txtPrix.Value = 0
        End Try
        ' A value that is not among the note items leaves the selection unchanged.
        If Not Convert.IsDBNull(dr("notePerso")) Then cbxNotePerso.SelectedItem = dr("notePerso")
        If Not Convert.IsDBNull(dr("photo")) Then
            Try
                If btnPhoto.BackgroundImage IsNot Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                ' Backslashes in the stored path are replaced by the platform separator. A failed
                ' load is ignored, leaving the button without a picture.
                btnPhoto.BackgroundImage = FromFile(ConstantesCommunes.CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & System.Text.Encoding.ASCII.GetString(dr("photo")).Replace("\", System.IO.Path.DirectorySeparatorChar))
            Catch ex As Exception
            End Try
            ' The button's caption moves to its tooltip so the picture shows without text over it.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty
        End If

        UcCommentaires.SetRtf(dr("commentaire").ToString)
        ' Only overwritten when the column has a value. In duplication mode this copies the source
        ' row's statut onto the new row.
        If Not Convert.IsDBNull(dr("statut")) Then statut = dr("statut").ToString
        If Not Convert.IsDBNull(dr("dureeDeVie")) Then
            Try
                txtDureeDeVie.Value = dr("dureeDeVie")
            Catch ex As Exception
                txtDureeDeVie.Value = 0
            End Try
        Else
            txtDureeDeVie.Value = 0
        End If
        If Not Convert.IsDBNull(dr("uniteDeVie")) Then
            cbxUniteDeVie.SelectedItem = FonctionsPrideLio.UniteVieTraduction(dr("uniteDeVie").ToString)
        Else
            cbxUniteDeVie.SelectedItem = Nothing
        End If
        ' The usage date picker keeps its current value when the column is empty.
        If Not Convert.IsDBNull(dr("dateUtilisation")) Then dtpDateUtilisation.Value = FonctionsCommunes.StringToDate(dr("dateUtilisation").ToString)
        If Not Convert.IsDBNull(dr("dureeUtilisation")) Then
            Try
                txtDureeUtilisationJour.Value = dr("dureeUtilisation")
            Catch ex As Exception
                txtDureeUtilisationJour.Value = 0
            End Try
        Else
            txtDureeUtilisationJour.Value = 0
        End If
        If Not Convert.IsDBNull(dr("etat")) Then
            cbxEtat.SelectedItem = dr("etat").ToString
        Else
            cbxEtat.SelectedItem = "En service"
        End If
    End Sub
    Private Sub FrmProduit_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub
    ''' <summary>
    ''' The name is valid when it holds non-blank text, and the type is valid once one is selected.
    ''' In duplication and suppression, the save button follows overall validity even during load.
    ''' Other modes always disable it on Loading and follow validity on every later change, so an
    ''' unchanged row cannot be saved again.
    ''' </summary>
    Private Sub Design(evenenement As ConstantesCommunes.EventType)
        If txtNom.Text.Trim <> String.Empty Then
            SetStatus(txtNom, ConstantesCommunes.StatusType.Valide)
        Else
            SetStatus(txtNom, ConstantesCommunes.StatusType.Invalide)
        End If
        If cbxType.SelectedItem Is Nothing Then
            SetStatus(cbxType, ConstantesCommunes.StatusType.Invalide)
        Else
            SetStatus(cbxType, ConstantesCommunes.StatusType.Valide)
        End If
        Select Case inputModeOuverture
            Case ConstantesCommunes.MODE_DUPLICATION
                If FonctionsCommunes.AllControlsIsValid(Me) = False Then btnEnregistrer.Enabled = False Else btnEnregistrer.Enabled = True
            Case ConstantesCommunes.MODE_SUPPRESSION
                If FonctionsCommunes.AllControlsIsValid(Me) = False Then btnEnregistrer.Enabled = False Else btnEnregistrer.Enabled = True
            Case Else
                If evenenement = ConstantesCommunes.EventType.Loading _
                Then btnEnregistrer.Enabled = False _
                Else If FonctionsCommunes.AllControlsIsValid(Me) = False Then btnEnregistrer.Enabled = False Else btnEnregistrer.Enabled = True
        End Select
        ' Repainting runs FrmProduit_Paint, which redraws the form through UpdateRectangle after
        ' the statuses change.
        Refresh()
    End Sub
    Private Sub BtnPhoto_Click(sender As Object, e As EventArgs) Handles btnPhoto.Click
        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty
        If ofdPhoto.ShowDialog = DialogResult.OK Then
            Try
                Dim imgTemp As Image = FromFile(ofdPhoto.FileName)
                ' The thumbnail is thrown away at once. The call only serves as a check that
                ' throws for an image it cannot handle, which sends execution to the
                ' Image.FromFile fallback.
                imgTemp.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, New IntPtr).Dispose()
                ' The previous picture is disposed before it is replaced.
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = imgTemp
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
            Catch ex As Exception
                Try
                    btnPhoto.BackgroundImage = Image.FromFile(ofdPhoto.FileName)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex2 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try
            End Try
            ' Called after both success and failure so the save button reflects the change.
            Design(ConstantesCommunes.EventType.Modification)
        End If
    End Sub
    ''' <summary>
    ''' Every editable field shares this handler, so any change re-runs validation.
    ''' </summary>
    Private Sub Field_TextChanged(sender As Object, e As EventArgs) Handles txtNom.TextChanged, cbxType.SelectedIndexChanged, cbxEtat.SelectedIndexChanged, _
                                                                            txtPrix.ValueChanged, cbxAquarium.SelectedIndexChanged, _
                                                                            cbxMag.SelectedIndexChanged, cbxMarque.SelectedIndexChanged, cbxNotePerso.SelectedIndexChanged, _
                                                                            dtpDate.ValueChanged, UcCommentaires.RichtextChanged, UcCommentaires.ToolBarClick
        Design(ConstantesCommunes.EventType.Modification)
    End Sub
    ''' <summary>
    ''' Can be called without showing the form, to delete a product by key. afficherMessage False
    ''' skips the prompt and deactivates pending maintenance unconditionally. faireEnregistrement
    ''' False leaves persisting to the caller, for example after a batch of deletions. Only statut
    ''' changes here; the other columns are not rewritten.
    ''' </summary>
    Public Sub SupprimerProduit(numIdProduit As Integer, afficherMessage As Boolean, faireEnregistrement As Boolean)
        Dim drProduit As DataRow = LectureDonnees(mainForm.Bdd1.Produit,
                                          "numIdProduit", numIdProduit.ToString)
        Dim reponse As MsgBoxResult = MsgBoxResult.Ignore
        ' Without a prompt the answer is taken as Yes, so pending maintenance is always
        ' deactivated.
        If Not afficherMessage Then
            reponse = MsgBoxResult.Yes
        Else
            Dim nbEntretienAFaire As Integer = mainForm.Bdd1.Entretien.Select("statut='A faire'" & " and " & "numIdProduit" & "='" & numIdProduit.ToString & "'").Length
            If nbEntretienAFaire > 0 Then
                reponse = MsgBox(String.Format(My.Resources.supprimerAussiEntretienAvecLeProduit, nbEntretienAFaire.ToString, drProduit("nom").ToString), MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                ' Cancelling hides and closes this form instance and leaves every row unchanged.
                If reponse <> MsgBoxResult.Yes Then
                    MsgBox(String.Format(My.Resources.suppressionAnnuleePourProduit, drProduit("nom").ToString))
                    Me.Opacity = 0
                    Me.Visible = False
                    Me.Close()
                    Exit Sub
                End If
            End If
        End If
        ' With the prompt enabled and no pending rows, reponse stays Ignore: the loop is skipped,
        ' but the product is still deactivated below.
        If reponse = MsgBoxResult.Yes Then
            For Each drEntretien As DataRow In mainForm.Bdd1.Entretien.Select("statut='A faire'" & " and " & "numIdProduit" & "='" & numIdProduit.ToString & "'")
                Dim drTemp As DataRow = LectureDonnees(mainForm.Bdd1.Entretien,
                                                       "numIdEntretien", drEntretien("numIdEntretien").ToString)
                drTemp.BeginEdit()
                drTemp("statut") = "Inactif"
                drTemp.EndEdit()
                drTemp.AcceptChanges()
            Next
        End If
        Dim drPrd As DataRow = LectureDonnees(mainForm.Bdd1.Produit,
                                              "numIdProduit", numIdProduit.ToString)
        drPrd.BeginEdit()
        drPrd("statut") = "Inactif"
        drPrd.EndEdit()
        drPrd.AcceptChanges()
        If faireEnregistrement Then FonctionsPrideLio.EnregistrerBaseDeDonnees()
    End Sub
    ''' <summary>
    ''' The dialog's inputs are set on its default instance before it is shown modally. Its result
    ''' is read from outputImageGoogle afterwards.
    ''' </summary>
    Private Sub LinkGoogleImage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkGoogleImage.LinkClicked
        My.Forms.frmPreviewImageGoogle.inputModeOuverture = ConstantesCommunes.MODE_SELECTION
        My.Forms.frmPreviewImageGoogle.inputTextForm = String.Format(My.Resources.selectionImageMasculin, My.Resources.produitSingulier)
        My.Forms.frmPreviewImageGoogle.inputType = "PRODUIT"
        My.Forms.frmPreviewImageGoogle.inputValeur = txtNom.Text
        My.Forms.frmPreviewImageGoogle.ShowDialog()
        If outputImageGoogle IsNot Nothing Then
            Try
                ' A new Bitmap is built so the button owns its own image, separate from
                ' outputImageGoogle. The thumbnail call below only tests the image, as in
                ' BtnPhoto_Click.
                Dim imgTemp As Image = New Bitmap(outputImageGoogle)
                imgTemp.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, New IntPtr).Dispose()
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = imgTemp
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
            Design(ConstantesCommunes.EventType.Modification)
        End If
        ' Disposing the instance and setting it to Nothing makes My.Forms create a fresh dialog
        ' the next time it is used.
        My.Forms.frmPreviewImageGoogle.Dispose()
        My.Forms.frmPreviewImageGoogle = Nothing
    End Sub
    ''' <summary>
    ''' Time units convert the lifetime directly into days: 3 "Semaines" gives 21, and 2 "Mois"
    ''' gives 60. Any other unit divides the lifetime by the usage: 100 over 8 gives CInt(12.5) =
    ''' 12, because CInt rounds halves to even. With no unit, or a zero lifetime or usage, the label
    ''' is cleared, the button is disabled and nothing more is computed.
    ''' </summary>
    Private Sub DureeDeVie_Changed(sender As Object, e As EventArgs) Handles txtDureeDeVie.ValueChanged, txtDureeUtilisationJour.ValueChanged, dtpDateUtilisation.ValueChanged
        Dim Continuer As Boolean = True
        ' A non-zero lifetime without a unit marks the unit field invalid.
        If txtDureeDeVie.Value <> 0 AndAlso cbxUniteDeVie.SelectedItem Is Nothing Then SetStatus(cbxUniteDeVie, ConstantesCommunes.StatusType.Invalide)
        If cbxUniteDeVie.SelectedItem IsNot Nothing AndAlso (cbxUniteDeVie.SelectedItem.ToString = "Jours" OrElse cbxUniteDeVie.SelectedItem.ToString = "Semaines" OrElse cbxUniteDeVie.SelectedItem.ToString = "Mois") Then
            Select Case cbxUniteDeVie.SelectedItem.ToString
                Case "Jours"
                    nbJourRestant = CInt(txtDureeDeVie.Value)
                Case "Semaines"
                    nbJourRestant = CInt(txtDureeDeVie.Value * 7)
                Case "Mois"
                    nbJourRestant = CInt(txtDureeDeVie.Value * 30)
            End Select
        Else
            If txtDureeDeVie.Value <> 0 AndAlso txtDureeUtilisationJour.Value <> 0 AndAlso cbxUniteDeVie.SelectedItem IsNot Nothing Then
                nbJourRestant = CInt(txtDureeDeVie.Value / txtDureeUtilisationJour.Value)
            Else
                Continuer = False
                nbJourRestant = 0
                lblTexteDureeDeVie.Text = String.Empty
                btnAjouterEntretien.Enabled = False
            End If
        End If
        If Continuer Then
            Try
                ' AddDays throws past the last representable date, so the end date is clamped to
                ' the picker's MaxDate.
                dateFinVie = (dtpDateUtilisation.Value.AddDays(nbJourRestant))
            Catch ex As System.ArgumentOutOfRangeException
                dateFinVie = dtpDateUtilisation.MaxDate
            End Try
            ' The day count shown is recomputed from the two dates, so it is smaller than
            ' nbJourRestant when the end date was clamped.
            lblTexteDureeDeVie.Text = String.Format(My.Resources.produitArriveraFinDeVie, SetDate(dateFinVie, ConstantesCommunes.CURRENT_CULTURE_UI), (dateFinVie - dtpDateUtilisation.Value).Days.ToString)
            Design(ConstantesCommunes.EventType.Modification)
            ' During Load in modification mode the button is enabled. Otherwise it is disabled in
            ' creation mode, while unsaved edits exist (save button enabled) or when the day count
            ' is 0.
            If inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION AndAlso loading Then
                btnAjouterEntretien.Enabled = True
            ElseIf inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse btnEnregistrer.Enabled = True OrElse nbJourRestant = 0 Then
                btnAjouterEntretien.Enabled = False
            Else
                btnAjouterEntretien.Enabled = True
            End If
        End If
        Design(ConstantesCommunes.EventType.Modification)
    End Sub
    ''' <summary>
    ''' CInt(inputValeur) needs a numeric product key, which the empty creation-mode key does not
    ''' provide; DureeDeVie_Changed keeps this button disabled in creation mode. The entry uses
    ''' dateFinVie as its date and nbJourRestant as its period. After a successful creation the
    ''' button is disabled to prevent a duplicate entry.
    ''' </summary>
    Private Sub BtnAjouterEntretien_Click(sender As Object, e As EventArgs) Handles btnAjouterEntretien.Click
        Dim nbreJoursAvantDebutAlerte As String = String.Empty
        If My.Forms.FrmEntretienDetail.CreerEntretien("P", 0, 0, CInt(inputValeur), "Remplacement", FonctionsCommunes.SetDate(dateFinVie, ConstantesCommunes.CURRENT_CULTURE_UI), nbreJoursAvantDebutAlerte, nbJourRestant, "", FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienAFaire), 0) Then
            MsgBox(String.Format(My.Resources.entretienCreeSuccesPeriodiciteJours, nbJourRestant.ToString), MsgBoxStyle.Information, My.Resources.entretienCree)
            btnAjouterEntretien.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The usage label reads "Heures" for the three time units and otherwise repeats the unit
    ''' itself. The lifetime is then recomputed because the unit decides which formula applies.
    ''' </summary>
    Private Sub CbxUniteDeVie_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxUniteDeVie.SelectedIndexChanged
        If cbxUniteDeVie.SelectedItem Is Nothing Then
            SetStatus(cbxUniteDeVie, ConstantesCommunes.StatusType.Invalide)
        Else
            SetStatus(cbxUniteDeVie, ConstantesCommunes.StatusType.Valide)
            Select Case cbxUniteDeVie.SelectedItem.ToString
                Case "Jours"
                    lblDureeUtilisationJour.Text = "Heures"
                Case "Semaines"
                    lblDureeUtilisationJour.Text = "Heures"
                Case "Mois"
                    lblDureeUtilisationJour.Text = "Heures"
                Case Else
                    lblDureeUtilisationJour.Text = cbxUniteDeVie.SelectedItem.ToString
            End Select
        End If
        DureeDeVie_Changed(txtDureeDeVie, New EventArgs)
        Design(ConstantesCommunes.EventType.Modification)
    End Sub
    ''' <summary>
    ''' Required by the interface; this form does nothing when asked to refresh.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData
    End Sub
    ''' <summary>
    ''' The current store key is remembered before the store list dialog opens. The list is then
    ''' rebound, since stores may have changed in the dialog, and the previous selection is
    ''' restored. Closing the default instance first and disposing it afterwards makes each click
    ''' show a fresh list.
    ''' </summary>
    Private Sub BtnMagasin_Click(sender As Object, e As EventArgs) Handles btnMagasin.Click
        Dim numIdMag As Integer = 0
        If cbxMag.SelectedValue IsNot Nothing Then
            numIdMag = CInt(cbxMag.SelectedValue)
        End If
        My.Forms.frmMagasinListe.Close()
        My.Forms.frmMagasinListe.ShowDialog()
        My.Forms.frmMagasinListe.Dispose()
        My.Forms.frmMagasinListe = Nothing
        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        cbxMag.SelectedValue = numIdMag
    End Sub
End Class
