' Edits one dosing-pump channel of a piece of equipment: the user picks a channel number, the form
' loads or resets that channel's PompeVoie row, and the user sets a product, a number of daily
' distributions and a quantity per distribution. AffichageDonneesEntretien turns these into a
' product end-of-life date, and its success gates the save, add-maintenance and delete buttons
' through GestionBoutonEnregistrer. The flag donneesSaved is shared state between the event
' handlers and separates unsaved edits (save allowed) from a stored channel (maintenance and
' delete allowed). Saving writes the row and persists the database, and deleting marks the channel
' and its pending maintenance rows Inactif.
Imports Obmetor.Common.ConstantesBase
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common
Imports Obmetor.UpdaterBase
Public Class frmMaterielDetailVoies
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' True when the displayed channel matches its stored PompeVoie row; every edit handler resets
    ''' it so that GestionBoutonEnregistrer offers save instead of maintenance/delete.
    ''' </summary>
    Dim donneesSaved As Boolean = False

    Public inputModeOuverture As String = String.Empty
    Public inputNumIdAqua As String = String.Empty
    ''' <summary>
    ''' Equipment id (numIdMat), set by the caller before showing; it is concatenated unquoted into
    ''' every DataTable filter, so it must hold a number.
    ''' </summary>
    Public inputValeur As String = String.Empty

    Private Sub FrmMaterielDetailVoies_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ' F1 opens the help wiki page for dosing pumps.
        Call FonctionsCommunes.ExecuteShellWiki("Pompes_Doseuses", String.Empty)
    End Sub

    Private Sub FrmMaterielDetailVoies_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' chargement des produits
        RemoveHandler cbxProduit.SelectedIndexChanged, AddressOf Me.CbxProduit_SelectedIndexChanged
        ' The handler is detached while binding so that setting DataSource and SelectedValue does
        ' not run the product/maintenance logic before a channel is chosen.
        cbxProduit.DataSource = mainForm.Bdd1.Produit.Select("statut='Actif'", "nom ASC")
        cbxProduit.DisplayMember = "nom"
        cbxProduit.ValueMember = "numIdProduit"
        cbxProduit.SelectedValue = 0
        AddHandler cbxProduit.SelectedIndexChanged, AddressOf Me.CbxProduit_SelectedIndexChanged

        ' Vide le texte entretien
        lblTexteEntretien.Text = String.Empty

        '' Grise le formulaire
        cbxProduit.Enabled = False
        ' Everything except the channel selector stays disabled until AffichageVoieNum runs for a
        ' chosen channel.
        txtNbrDistribution.Enabled = False
        txtQttDistribution.Enabled = False
        UcCommentaires.Enabled = False

        SetStatus(CType(cbxNumVoie, Control))
        btnAjouterEntretien.Enabled = False
        btnEnregistrer.Enabled = False
        btnSupprimer.Enabled = False

        donneesSaved = False

        '' Mise à jour des rectangles
        Me.Design(EventType.FormLoad)
    End Sub

    ''' <summary>
    ''' The event type is ignored; the repaint triggers Frm_Paint, which redraws the status
    ''' rectangles.
    ''' </summary>
    Private Sub Design(Optional evenenement As EventType = EventType.Undefined)
        ''=========================================
        '' Mise à jour des rectangles
        Me.Refresh()
    End Sub

    Private Sub Frm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        UpdateRectangle(e.Graphics, CType(Me, Control))
    End Sub

    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub

    '' BOUTON details produit ''''''
    Private Sub BtnDetailsProduit_Click(sender As Object, e As EventArgs) Handles btnDetailsProduit.Click
        ' Close then Dispose and set to Nothing on the default instance, so each click opens a
        ' fresh product form with the current inputs.
        frmProduitDetail.Close()
        frmProduitDetail.inputModeOuverture = MODE_MODIFICATION
        ' SelectedValue must be non-null here; the button is disabled by AffichagedonneesProduit
        ' whenever no product row is found.
        frmProduitDetail.inputValeur = cbxProduit.SelectedValue.ToString
        frmProduitDetail.ShowDialog()
        frmProduitDetail.Dispose()
        frmProduitDetail = Nothing

        'Affichage détaillé des données produit
        AffichagedonneesProduit()

        'Affichage données entretien
        Dim dateFinVie As Date = Nothing
        Dim nbJourRestant As Integer = 0
        ' The product may have been edited in the dialog, so its data and the end-of-life
        ' computation are re-read afterwards.
        If AffichageDonneesEntretien(dateFinVie, nbJourRestant) Then
            btnAjouterEntretien.Enabled = True
        Else
            btnAjouterEntretien.Enabled = False
        End If

        '' Gestion du bouton enregistrer
        GestionBoutonEnregistrer()
    End Sub

    ''' <summary>
    ''' Shared by both numeric boxes; e.g. 4 distributions of 25 ml shows 100 ml per day.
    ''' </summary>
    Private Sub NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles txtQttDistribution.ValueChanged, txtNbrDistribution.ValueChanged
        'Affichage du nombre total de matiere chaque jour
        lblTotalDistribueJour.Text = "Quantité distribué par jour : " & CStr(txtNbrDistribution.Value * txtQttDistribution.Value) & " ml"

        'Affichage données entretien
        Dim dateFinVie As Date = Nothing
        Dim nbJourRestant As Integer = 0
        If AffichageDonneesEntretien(dateFinVie, nbJourRestant) Then
            btnAjouterEntretien.Enabled = True
        Else
            btnAjouterEntretien.Enabled = False
        End If

        ' gestion des status des zones de saisie quantité par distribution et nombre de distribitution
        If txtNbrDistribution.Value = 0 Then
            SetStatus(CType(txtNbrDistribution, Control))
        Else
            SetStatus(CType(txtNbrDistribution, Control), StatusType.Modif)
        End If
        If txtQttDistribution.Value = 0 Then
            SetStatus(CType(txtQttDistribution, Control))
        Else
            SetStatus(CType(txtQttDistribution, Control), StatusType.Modif)
        End If

        ' Any quantity change makes the channel unsaved, which enables save and disables
        ' maintenance/delete.
        donneesSaved = False
        GestionBoutonEnregistrer()
        Me.Design(EventType.ControlEvent)
    End Sub

    ''' <summary>
    ''' Editing the comment text or using its toolbar also counts as an unsaved change.
    ''' </summary>
    Private Sub UcCommentaires_TextChanged(sender As Object, e As EventArgs) Handles UcCommentaires.RichtextChanged, UcCommentaires.ToolBarClick
        donneesSaved = False
        GestionBoutonEnregistrer()
    End Sub

    ''' <summary>
    ''' Returns True only when a product row exists, both quantities are non-zero and the
    ''' end-of-life date fits in a Date; dateFinVie and nbJourRestant are returned ByRef for
    ''' maintenance creation.
    ''' </summary>
    Private Function AffichageDonneesEntretien(ByRef dateFinVie As Date, ByRef nbJourRestant As Integer) As Boolean

        Dim result As Boolean = False

        'Affichage données entretien
        If cbxProduit.SelectedValue IsNot Nothing Then
            Dim drProduit As DataRow = LectureDonnees(mainForm.Bdd1.Produit, "numIdProduit", cbxProduit.SelectedValue.ToString)
            If drProduit IsNot Nothing Then
                ' When this or the product lookup fails, the label keeps its previous text and the
                ' result stays False.
                If txtNbrDistribution.Value <> 0 AndAlso txtQttDistribution.Value <> 0 Then 'sinon nbJourRestant indiquera une division par 0

                    ' Example: 5 Litres at 4 × 25 ml per day gives 5000 / 100 = 50 days; other
                    ' units are divided directly without conversion; CInt rounds to the nearest
                    ' integer, ties to even.
                    If drProduit.Item("uniteDeVie").ToString = "Litres" Then
                        'Récupère la durée de vie du produit et la convertit en millilitres puis le divise par la dose quotidienne distribuée 
                        nbJourRestant = CInt((CDec(drProduit.Item("dureeDeVie")) * 1000) / (txtNbrDistribution.Value * txtQttDistribution.Value))
                    Else
                        'Récupère la durée de vie du produit et la divise par la dose quotidienne distribuée 
                        nbJourRestant = CInt(CDec(drProduit.Item("dureeDeVie")) / (txtNbrDistribution.Value * txtQttDistribution.Value))
                    End If
                    Try
                        ' The date counts from the product's last refill date (dateUtilisation),
                        ' not from today.
                        dateFinVie = (CDate(drProduit.Item("dateUtilisation"))).AddDays(nbJourRestant)
                        lblTexteEntretien.Text = String.Format(My.Resources.produitArriveraFinDeVie, FonctionsCommunes.SetDate(dateFinVie, CURRENT_CULTURE_UI), ((dateFinVie - CDate(drProduit.Item("dateUtilisation"))).Days).ToString)
                        result = True

                    Catch ex As ArgumentOutOfRangeException
                        ' AddDays throws when the result passes Date.MaxValue, e.g. a very large
                        ' lifetime with a tiny daily dose; the date is capped and the computation
                        ' reported as failed.
                        dateFinVie = Date.MaxValue
                        result = False
                    End Try
                End If
            End If
        Else
            ' With no product selected, the date is capped and the label cleared.
            dateFinVie = Date.MaxValue
            lblTexteEntretien.Text = String.Empty
        End If

        Return result
    End Function

    Private Sub CbxProduit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxProduit.SelectedIndexChanged
        ' Re-enabled unconditionally; AffichagedonneesProduit disables it again if the product row
        ' is not found.
        btnDetailsProduit.Enabled = True

        AffichagedonneesProduit()

        'Affichage données entretien
        Dim dateFinVie As Date = Nothing
        Dim nbJourRestant As Integer = 0
        If AffichageDonneesEntretien(dateFinVie, nbJourRestant) Then
            btnAjouterEntretien.Enabled = True
        Else
            btnAjouterEntretien.Enabled = False
        End If
        ' The product status is set to modified, but donneesSaved is left unchanged here.
        SetStatus(CType(cbxProduit, Control), StatusType.Modif)
        GestionBoutonEnregistrer()
        Me.Design(EventType.ControlEvent)
    End Sub

    Private Sub AffichagedonneesProduit()
        Dim drProduit As DataRow = Nothing
        If cbxProduit.SelectedValue IsNot Nothing Then
            ' LectureDonnees fetches the product row by id; a value with no matching row leaves
            ' drProduit Nothing.
            drProduit = LectureDonnees(mainForm.Bdd1.Produit, "numIdProduit", cbxProduit.SelectedValue.ToString)
        End If

        If drProduit IsNot Nothing Then
            lblDureeDeVie.Text = "Contenance (Durée de vie) : " & drProduit.Item("dureeDeVie").ToString & " " & drProduit.Item("uniteDeVie").ToString
            lblDateUtilisation.Text = "Date du dernier remplissage (Date d'utilisation) : " & FonctionsCommunes.DateToString(CDate(drProduit.Item("dateUtilisation")))
        Else 'Remise à zero de l'affichage du produit lorsque la valeur est égale apla liste vide "0"
            lblDureeDeVie.Text = "Contenance (Durée de vie) : "
            lblDateUtilisation.Text = "Date du dernier remplissage (Date d'utilisation) : "
            btnDetailsProduit.Enabled = False
        End If
    End Sub

    Private Sub BtnAjouterEntretien_Click(sender As Object, e As EventArgs) Handles btnAjouterEntretien.Click
        'Ajout d'un entretien
        'date de fin de vie du produit
        Dim dateFinVie As Date = Date.MinValue
        'nombre de jours de la contenance du produit en jours.
        Dim nbJourRestant As Integer = 0

        ' Maintenance is only created when the end-of-life computation succeeds, because its date
        ' and period come from it.
        If AffichageDonneesEntretien(dateFinVie, nbJourRestant) Then
            ' test l'existence d'entretien à faire sur la voie avec le même produit
            Dim existingEntretienRows() As DataRow = Nothing
            ' Looks for pending maintenance on this channel and equipment; the filter does not
            ' include the product id.
            existingEntretienRows = mainForm.Bdd1.Entretien.Select("statut='" & FonctionsPrideLio.EntretienStatutTraduction(My.Resources.entretienAFaire) & "' and numIdVoie=" & CInt(cbxNumVoie.SelectedItem.ToString) & " and numIdMat = " & inputValeur)
            Dim existCreateAction As MsgBoxResult = MsgBoxResult.Yes
            If existingEntretienRows.Length <> 0 Then ' si entretien à faire trouvé 
                'Demande si l'utilisateur souhaite re-créér un entretien
                existCreateAction = MsgBox("Un entretien de remplacement existe déjà pour ce produit en date du " & FonctionsCommunes.DateToString(CDate(existingEntretienRows(0).Item("date"))) & ". Voulez-vous en re-créer un ?", vbYesNo Or vbQuestion, "Entretien déjà existant")
            End If
            ' Defaults to Yes, so without an existing entry the maintenance is created without
            ' asking.
            If existCreateAction = MsgBoxResult.Yes Then
                ' crée l'entretien à faire
                If frmEntretienDetail.CreerEntretien("MP", 0, CInt(inputValeur), CInt(cbxProduit.SelectedValue), "Remplacement", FonctionsCommunes.SetDate(dateFinVie, CURRENT_CULTURE_UI), String.Empty, nbJourRestant, "Remplacement produit voie N°" & cbxNumVoie.SelectedItem.ToString, FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienAFaire), CInt(cbxNumVoie.SelectedItem.ToString)) Then
                    MsgBox(String.Format(My.Resources.entretienCreeSuccesPeriodiciteJours, nbJourRestant.ToString), MsgBoxStyle.Information, My.Resources.entretienCree)
                    ' Disabled after success so the same click cannot create a second entry;
                    ' GestionBoutonEnregistrer re-enables it on the next state change.
                    btnAjouterEntretien.Enabled = False
                End If
            End If
        End If
    End Sub

    Private Sub CbxNumVoie_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxNumVoie.SelectedIndexChanged
        AffichageVoieNum()
    End Sub

    Private Sub AffichageVoieNum()

        ' Called after the channel selection changes and after a deletion; SelectedItem must be
        ' set and numeric, as it is concatenated into the filter.
        lblVoie.Text = "Voie N°" + cbxNumVoie.SelectedItem.ToString

        Dim dr As DataRow() = Nothing

        ' Only an active row counts as an existing channel; an inactive one is treated like a new
        ' channel.
        dr = mainForm.Bdd1.PompeVoie.Select("statut='Actif' and numIdVoie = " + cbxNumVoie.SelectedItem.ToString + " and numIdMat = " + inputValeur)

        ' Setting the controls below fires their change handlers, which also set donneesSaved to
        ' False and refresh the buttons.
        If dr.Length = 0 Then
            'Sélectionne la ligne de "aucun produit", sanse, la liste produit est vide.
            cbxProduit.SelectedValue = 0

            '' Reset des données des autres champs
            txtNbrDistribution.Value = 0
            txtQttDistribution.Value = 0
            UcCommentaires.SetRtf(String.Empty)

            donneesSaved = False

            'Affichage des données produit
            AffichagedonneesProduit()

            'Affichage données entretien
            Dim dateFinVie As Date = Nothing
            Dim nbJourRestant As Integer = 0
            If AffichageDonneesEntretien(dateFinVie, nbJourRestant) Then
                btnAjouterEntretien.Enabled = True
            Else
                btnAjouterEntretien.Enabled = False
            End If

            ' dégrise la form
            cbxProduit.Enabled = True
            txtNbrDistribution.Enabled = True
            txtQttDistribution.Enabled = True
            UcCommentaires.Enabled = True

            ' The product and quantity controls go back to default status because they hold no
            ' stored data.
            SetStatus(CType(cbxNumVoie, Control), StatusType.Modif)
            SetStatus(CType(cbxProduit, Control))
            SetStatus(CType(txtNbrDistribution, Control))
            SetStatus(CType(txtQttDistribution, Control))

        Else
            'Remplit tous les champs avec les données lues
            SetStatus(CType(cbxNumVoie, Control), StatusType.Modif)
            ' Filling the controls fires their change handlers, which set donneesSaved to False;
            ' it is set back to True afterwards so a freshly loaded channel counts as saved.
            AlimChampsAvecDataRow(dr(0))

            ' When the stored product id is not in the active product list, SelectedValue stays
            ' Nothing and the channel stays unsaved.
            If cbxProduit.SelectedValue IsNot Nothing Then
                donneesSaved = True
            End If
        End If

        'Gestion du bouton enregistrer
        GestionBoutonEnregistrer()

        'Mise à jour des rectangles
        Me.Design(EventType.ControlEvent)

    End Sub

    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click
        Dim foundDR As DataRow() = Nothing
        Dim drVoie As DataRow = Nothing

        ' No status filter, so an inactive row for the same channel and equipment is reused and
        ' set back to Actif instead of adding a duplicate.
        foundDR = mainForm.Bdd1.PompeVoie.Select("numIdVoie = " + cbxNumVoie.SelectedItem.ToString + " and numIdMat = " + inputValeur)

        'Créer une nouvelle ligne.
        If foundDR.Length = 0 Then ' si pas trouvé
            ' New row values come from the controls through AlimDataRowAvecChamps before Rows.Add;
            ' an add failure, e.g. a constraint, is only shown to the user.
            Dim newRow As DataRow = mainForm.Bdd1.PompeVoie.NewRow
            ' maj lignes
            AlimDataRowAvecChamps(newRow)
            ' ajouter la ligne
            Try
                mainForm.Bdd1.PompeVoie.Rows.Add(newRow)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        Else
            ' si trouvé
            drVoie = foundDR(0)
            ' begin Edit
            drVoie.BeginEdit()
            ' maj lignes
            AlimDataRowAvecChamps(drVoie)
            ' end Edit
            drVoie.EndEdit()
            drVoie.AcceptChanges()
        End If

        ' Marked saved before the database is persisted, so the buttons switch to
        ' maintenance/delete mode.
        donneesSaved = True
        btnEnregistrer.Enabled = False
        ' Persists the whole dataset, including the PompeVoie change made above.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()

        GestionBoutonEnregistrer()

    End Sub

    ''' <summary>
    ''' Writes the controls into the row; statut is always set to Actif here, so callers that delete
    ''' must override it afterwards.
    ''' </summary>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)
        dr.Item("numIdMat") = inputValeur
        dr.Item("numIdVoie") = cbxNumVoie.SelectedItem.ToString
        ' No selected product is stored as product id 0.
        If cbxProduit.SelectedValue Is Nothing Then
            dr.Item("numIdProduit") = 0
        Else
            dr.Item("numIdProduit") = cbxProduit.SelectedValue
        End If
        dr.Item("nbrDistribution") = txtNbrDistribution.Value
        dr.Item("qttDistribution") = txtQttDistribution.Value
        dr.Item("commentaire") = UcCommentaires.GetRtf
        dr.Item("statut") = "Actif"
    End Sub

    ''' <summary>
    ''' Save is possible only for a chosen, unsaved channel whose end-of-life computation succeeds;
    ''' maintenance and delete need the same channel saved and the computation succeeding.
    ''' </summary>
    Private Sub GestionBoutonEnregistrer()
        ' pas de données obligatoires pou effectuer l'enregistrement
        Dim dateFinVie As Date
        Dim nbJourRestant As Integer
        If cbxNumVoie.SelectedItem IsNot Nothing AndAlso Not donneesSaved Then
            dateFinVie = Date.MinValue
            nbJourRestant = 0
            ' Each call to AffichageDonneesEntretien also refreshes the maintenance text label as
            ' a side effect.
            If AffichageDonneesEntretien(dateFinVie, nbJourRestant) Then
                btnEnregistrer.Enabled = True
            Else
                btnEnregistrer.Enabled = False
            End If
        Else
            btnEnregistrer.Enabled = False
        End If

        ' boutons d'entretien enfonction de l'enregistrement de la voie
        If cbxNumVoie.SelectedItem IsNot Nothing AndAlso donneesSaved Then
            dateFinVie = Date.MinValue
            nbJourRestant = 0
            If AffichageDonneesEntretien(dateFinVie, nbJourRestant) Then
                btnAjouterEntretien.Enabled = True
                btnSupprimer.Enabled = True
            Else
                btnAjouterEntretien.Enabled = False
                btnSupprimer.Enabled = False
            End If
        Else
            btnAjouterEntretien.Enabled = False
            btnSupprimer.Enabled = False
        End If
    End Sub

    Private Sub AlimChampsAvecDataRow(dr As DataRow)
        Dim statut As String = String.Empty

        'alimentation des champs controles
        If Not Convert.IsDBNull(dr.Item("numIdProduit")) Then
            cbxProduit.SelectedValue = dr.Item("numIdProduit")
        End If

        ' A DBNull or unconvertible quantity falls back to 0, which makes
        ' AffichageDonneesEntretien fail until the user enters a value.
        Try
            txtNbrDistribution.Value = CDec(dr.Item("nbrDistribution"))
        Catch ex As Exception
            txtNbrDistribution.Value = 0
        End Try

        Try
            txtQttDistribution.Value = CDec(dr.Item("qttDistribution"))
        Catch ex As Exception
            txtQttDistribution.Value = 0
        End Try

        UcCommentaires.SetRtf(dr.Item("commentaire").ToString)

        If Not Convert.IsDBNull(dr.Item("statut")) Then
            statut = dr.Item("statut").ToString
        End If
    End Sub


    Private Sub BtnSupprimer_Click(sender As Object, e As EventArgs) Handles btnSupprimer.Click
        Dim foundDR As DataRow() = Nothing
        Dim drVoie As DataRow = Nothing

        ' Only the active row of this channel can be deleted.
        foundDR = mainForm.Bdd1.PompeVoie.Select("statut='Actif' and numIdVoie = " + cbxNumVoie.SelectedItem.ToString + " and numIdMat = " + inputValeur)

        'si la ligne a été trouvée, alors on la met à jour avec les nouvelles données
        If foundDR.Length <> 0 Then
            ' teste l'existence d'entretiens à faire sur cette voie
            Dim existingEntretienRows() As DataRow = Nothing
            existingEntretienRows = mainForm.Bdd1.Entretien.Select("statut='" & FonctionsPrideLio.EntretienStatutTraduction(My.Resources.entretienAFaire) & "' and numIdVoie=" & CInt(cbxNumVoie.SelectedItem.ToString) & " and numIdMat = " & inputValeur)
            ' Si des entretiens à faire trouvés sur la voie, confirmer la suppression d'entretien(s) sur la voie
            If existingEntretienRows.Length > 0 AndAlso MsgBox(String.Format("Il reste encore {0} entretien(s) sur cette voie de pompe doseuse, voulez-vous les supprimer aussi?", existingEntretienRows.Length), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then
                MsgBox(My.Resources.suppressionAnnulee)
                Exit Sub
            End If

            'suppression d'un produit
            drVoie = foundDR(0)
            'begin Edit
            drVoie.BeginEdit()
            'maj lignes
            AlimDataRowAvecChamps(drVoie)
            ' Soft delete: the row stays in PompeVoie with status Inactif, after being refreshed
            ' with the current control values.
            drVoie.Item("statut") = "Inactif"
            'end Edit
            drVoie.EndEdit()
            drVoie.AcceptChanges()

            ' suppression des entretiens des produits sur la voie
            Dim listeEntretiens() As DataRow = mainForm.Bdd1.Entretien.Select("statut='A faire' and numIdMat=" & inputValeur & " and numIdVoie=" & CInt(cbxNumVoie.SelectedItem.ToString))
            For Each entretienDR As DataRow In listeEntretiens
                ' suppression enregistrée dans la table locale
                Dim nEntretienDR As DataRow = LectureDonnees(CType(mainForm.Bdd1.Entretien, DataTable), "numIdEntretien", entretienDR.Item("numIdEntretien").ToString)
                nEntretienDR.BeginEdit()
                nEntretienDR.Item("statut") = "Inactif"
                nEntretienDR.EndEdit()
                nEntretienDR.AcceptChanges()
            Next

            btnSupprimer.Enabled = False
            ' Persists both the channel and the maintenance status changes.
            FonctionsPrideLio.EnregistrerBaseDeDonnees()
        End If
        ' Reloads the channel; with no active row left, the form resets to an empty channel.
        AffichageVoieNum()
    End Sub

    ''' <summary>
    ''' Runs whenever the add-maintenance button's enabled state or the maintenance text changes, so
    ''' the hint always follows the button.
    ''' </summary>
    Private Sub Gestiontooltip(sender As Object, e As EventArgs) Handles btnAjouterEntretien.EnabledChanged, lblTexteEntretien.TextChanged
        If btnAjouterEntretien.Enabled = False Then
            ToolTip1.SetToolTip(lblTexteEntretien, "Veuillez enregistrer vos modifications avant de créer l'entretien")
        Else
            ToolTip1.SetToolTip(lblTexteEntretien, String.Empty)
        End If
    End Sub

End Class
