' Drives a Windows Forms dialog that creates, edits, duplicates, completes or deactivates one
' maintenance entry, a row of mainForm.Bdd1.Entretien tied to an aquarium, a material or a
' product. The caller sets inputModeOuverture and inputValeur before the form loads. Load fills
' the lists and reads the row for the chosen mode; the completion and deactivation modes then save
' and close without waiting for the user. Every change handler marks fields with SetStatus and
' calls Design, which enables the save button only when AllControlsIsValid accepts the form.
' Saving writes the controls into a DataRow, may add the next occurrence of a just-completed entry
' from its periodicity, persists through FonctionsPrideLio.EnregistrerBaseDeDonnees and calls
' MajTorroLor; CreerEntretien and SupprimerEntretien do the same row writes for other callers
' without using the controls.
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.DB
Imports System.IO

''' <summary>
''' Dialog for one Entretien row. It reads and writes the tables of mainForm.Bdd1 directly and holds
''' no copy of the entry other than the values in its controls.
''' </summary>
Public Class FrmEntretienDetail

    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

#Region "Variables publiques"

    ''' <summary>
    ''' Mode d'ouverture de la fênetre 
    ''' </summary>
    ''' <remarks></remarks>
    Public inputModeOuverture As String = String.Empty

    ''' <summary>
    ''' Valeur en input dans la fenêtre (Aqua.numIdAqua, Client.numIdClient)
    ''' </summary>
    ''' <remarks></remarks>
    Public inputValeur As Object = Nothing

#End Region

#Region "Variables privées"

    ''' <summary>
    ''' Permet d'identifier que l'enregistrement traite est en erreur ou non
    ''' </summary>
    ''' <remarks></remarks>
    Dim erreur As Boolean = False

#End Region

#Region "Procédures et Fonctions de FrmEntretien"

    ''' <summary>
    ''' Traitement de l'évènement d'affichage de l'aide associé à la fenêtre (F1)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="hlpevent"></param>
    ''' <remarks></remarks>
    Private Sub FrmEntretienDetail_HelpRequested(sender As System.Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested

        ' F1 passes the topic key "Entretiens" and an empty second argument to ExecuteShellWiki.
        ExecuteShellWiki("Entretiens", String.Empty)

    End Sub

    ''' <summary>
    ''' Chargement de la fenêtre 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmEntretien_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load runs in a fixed order: tooltip, list contents, the mode-specific work, then Design.
        ' The lists must be filled before AlimChampsAvecDataRowEntretien runs, because it selects
        ' items by value or by text, and an empty list leaves nothing selected.
        Dim TT As New ToolTip

        ' Positionnement des propriétés du TT
        TT.AutoPopDelay = 15000
        ' With the 15000 ms AutoPopDelay set above, the tip shows after 1 s, shows again after 0.5
        ' s when the pointer moves to another control, and stays up to 15 s.
        TT.InitialDelay = 1000
        TT.ReshowDelay = 500
        ' ShowAlways keeps the tip active even when the form is not the active window.
        TT.ShowAlways = True
        TT.ToolTipIcon = ToolTipIcon.Info
        TT.UseFading = True
        TT.UseAnimation = True

        ' Affectation du TT au controle
        TT.SetToolTip(Me.gbxTypeEntretien, Label1.Text)

        ' Binding the aquarium, material and product lists first gives the later SelectedValue
        ' assignments rows to match.
        ChargeCombobox()
        ChargeTypeEntretien()
        ChargePeriodicite()
        ' ChargeStatut reads inputModeOuverture, so the caller must set that field before the form
        ' loads, not after.
        ChargeStatut()

        ' The mode string is added to the caption. For example, a caption T opened in mode M
        ' becomes "T - M".
        Me.Text &= " - " & inputModeOuverture

        ' Every mode except creation reads the entry whose numIdEntretien equals
        ' inputValeur.ToString. An unknown mode only shows a technical error and leaves the form
        ' open with empty fields.
        Select Case inputModeOuverture

            Case ConstantesCommunes.MODE_CREATION

                ' Checking chkAqua runs ChkAqua_CheckedChanged, which enables the aquarium list,
                ' clears it, marks it mandatory and runs GestionCheckbox. The lines after it leave
                ' material and product unselected and disabled.
                chkAqua.Checked = True
                cbxAqua.SelectedIndex = -1
                cbxMateriel.SelectedIndex = -1
                cbxMateriel.Enabled = False
                cbxProduit.SelectedIndex = -1
                cbxProduit.Enabled = False
                ' Aquarium and type start as Obligatoire. Their SelectedIndexChanged handlers
                ' switch them to Saisi once a value is picked.
                FonctionsCommunes.SetStatus(cbxAqua, ConstantesCommunes.StatusType.Obligatoire)
                FonctionsCommunes.SetStatus(cbxTypeEntretien, ConstantesCommunes.StatusType.Obligatoire)

                ' Selecting the predefined mode runs RdbPeriodicite_CheckedChanged, which enables
                ' the period list and zeroes the day count. The period list is then flagged
                ' mandatory here as well.
                rdbPredefinie.Checked = True
                FonctionsCommunes.SetStatus(cbxPeriodicite, ConstantesCommunes.StatusType.Obligatoire)
            ' Modification only loads the row into the controls. Nothing is written until the user
            ' saves.
            Case ConstantesCommunes.MODE_MODIFICATION

                ' LectureDonnees finds the entry by its numIdEntretien column, using inputValeur
                ' as text. The row goes straight to AlimChampsAvecDataRowEntretien.
                Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Entretien, "numIdEntretien", inputValeur.ToString)
                Call AlimChampsAvecDataRowEntretien(dr)

            ' Duplication loads the source row in the same way. Saving then adds a new row built
            ' from the controls instead of editing this one.
            Case ConstantesCommunes.MODE_DUPLICATION

                Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Entretien, "numIdEntretien", inputValeur.ToString)
                Call AlimChampsAvecDataRowEntretien(dr)

            ' Completion mode runs the save path without showing the form. The row is loaded, the
            ' status is set to entretienEffectue, and the click handler is called directly.
            ' Because of that direct call, the enabled state of the save button plays no part
            ' here.
            Case ConstantesCommunes.MODE_EFFECTUE

                Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Entretien, "numIdEntretien", inputValeur.ToString)
                Call AlimChampsAvecDataRowEntretien(dr)

                ' This must come before the direct call below. BtnEnregistrer_Click has branches
                ' for creation, duplication, modification and deletion, but none for the
                ' completion mode itself.
                inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION
                ' If the stored status was not already entretienEffectue, this makes the save
                ' handler see a first completion and offer the next occurrence.
                cbxStatutEntretien.SelectedItem = My.Resources.entretienEffectue
                Call BtnEnregistrer_Click(Me.btnEnregistrer, EventArgs.Empty)
                ' Opacity 0 and Visible False hide the window before Close, because Load is still
                ' running when the form is dismissed.
                Me.Opacity = 0
                Me.Visible = False
                Me.Close()

            ' Deactivation also saves at once. In this mode AlimDataRowEntretienAvecChamps forces
            ' the status to "Inactif", so the row is kept and marked inactive rather than removed.
            Case ConstantesCommunes.MODE_SUPPRESSION

                Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Entretien, "numIdEntretien", inputValeur.ToString)
                Call AlimChampsAvecDataRowEntretien(dr)

                Call BtnEnregistrer_Click(Me.btnEnregistrer, EventArgs.Empty)

                ' erreur is set only inside the save handler's Catch blocks, and nothing in this
                ' form sets it back to False. The confirmation therefore appears only when no
                ' exception was caught.
                If Not erreur Then
                    MsgBox(My.Resources.suppressionEffectuee, MsgBoxStyle.Information, ConstantesCommunes.ACTION_EFFECTUEE)
                End If
                Me.Opacity = 0
                Me.Visible = False
                Me.Close()

            Case Else

                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)

        End Select

        ' Design(Load) runs last, so the button state reflects the loaded values. Outside
        ' duplication and deletion, Design keeps the button off after Load until a change event
        ' runs it again.
        Me.Update()
        Me.Refresh()
        Call Me.Design(EventType.Load)

    End Sub

    ''' <summary>
    ''' Chargement ou rechargement des combobox Aquarium (Aqua) " ils o ne sont des pas cascades "niveau0"
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChargeComboboxAquarium()

        ' The value -1 means nothing was selected before the reload. On the first call nothing is
        ' selected yet, so the list ends with no selection.
        Dim selectedValue As Integer = -1
        ' On vérifie si c'est un rechargement ou une premiere initialisation
        If Me.cbxAqua.SelectedValue IsNot Nothing Then
            ' Saving the id lets the selection survive the rebind, for example after the aquarium
            ' detail dialog has changed the entry and the list is rebuilt.
            selectedValue = CType(Me.cbxAqua.SelectedValue, Integer)
        End If

        ' On charge les combobox "indépendantes" 
        Me.cbxAqua.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
        ' Only active aquariums are listed, sorted by name. If the saved id is not among them, the
        ' SelectedValue assignment below finds no item.
        Me.cbxAqua.DisplayMember = "nom"
        Me.cbxAqua.ValueMember = "numIdAqua"

        ' On sélectionne l'item qui avait été sélectionné par le user
        If selectedValue <> -1 Then
            Me.cbxAqua.SelectedValue = selectedValue
        Else
            Me.cbxAqua.SelectedItem = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Chargement ou rechargement des combobox Matériel (Mat) " ils o ne sont pas cascades "niveau0"
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChargeComboboxMateriel()

        Dim selectedValue As Integer = -1
        ' On vérifie si c'est un rechargement ou une premiere initialisation
        If Me.cbxMateriel.SelectedValue IsNot Nothing Then
            selectedValue = CType(Me.cbxMateriel.SelectedValue, Integer)
        End If

        ' The change handler is detached while DataSource is replaced, so the rebind itself does
        ' not run CbxMateriel_SelectedIndexChanged.
        RemoveHandler cbxMateriel.SelectedIndexChanged, AddressOf CbxMateriel_SelectedIndexChanged
        ' On charge les combobox "indépendantes" 
        Me.cbxMateriel.DataSource = mainForm.Bdd1.Materiel.Select("statut='Actif'", "nom ASC")
        AddHandler cbxMateriel.SelectedIndexChanged, AddressOf CbxMateriel_SelectedIndexChanged
        Me.cbxMateriel.DisplayMember = "nom"
        Me.cbxMateriel.ValueMember = "numIdMat"

        ' On sélectionne l'item qui avait été sélectionné par le user
        If selectedValue <> -1 Then
            ' The handler is attached again at this point, so restoring or clearing the selection
            ' can run CbxMateriel_SelectedIndexChanged, including its client lookup.
            Me.cbxMateriel.SelectedValue = selectedValue
        Else
            Me.cbxMateriel.SelectedIndex = -1
        End If

        ' After a reload, a checked box whose list has no selection is flagged mandatory again.
        ' Both the material and the product boxes are checked here, whichever list was reloaded.
        If chkMateriel.Checked = True AndAlso Me.cbxMateriel.SelectedItem Is Nothing Then
            FonctionsCommunes.SetStatus(cbxMateriel, ConstantesCommunes.StatusType.Obligatoire)
        End If

        If chkProduit.Checked = True AndAlso Me.cbxProduit.SelectedItem Is Nothing Then
            FonctionsCommunes.SetStatus(cbxProduit, ConstantesCommunes.StatusType.Obligatoire)
        End If

    End Sub

    ''' <summary>
    ''' Chargement ou rechargement des combobox Matériel (Mat) " ils o ne sont pas cascades "niveau0"
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChargeComboboxMaterielNonAssigne()

        Dim selectedValue As Integer = -1
        ' On vérifie si c'est un rechargement ou une premiere initialisation
        If Me.cbxMateriel.SelectedValue IsNot Nothing Then
            selectedValue = CType(Me.cbxMateriel.SelectedValue, Integer)
        End If

        ' Lists only active materials whose numIdAqua is 0, meaning they are not attached to an
        ' aquarium. It is used once an aquarium is chosen. It leaves the change handler alone;
        ' CbxAqua_SelectedIndexChanged detaches the handler around this call.
        Me.cbxMateriel.DataSource = mainForm.Bdd1.Materiel.Select("statut='Actif' and numIdAqua=0", "nom ASC")
        Me.cbxMateriel.DisplayMember = "nom"
        Me.cbxMateriel.ValueMember = "numIdMat"

        ' On sélectionne l'item qui avait été sélectionné par le user
        If selectedValue <> -1 Then
            Me.cbxMateriel.SelectedValue = selectedValue
        Else
            Me.cbxMateriel.SelectedIndex = -1
        End If

    End Sub

    ''' <summary>
    ''' Chargement ou rechargement des combobox Produit (Produit) " ils o ne sont pas cascades "niveau0"
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChargeComboboxProduit()

        ' Same reload pattern as the material list: save the id, rebind with the handler detached,
        ' then restore the selection.
        Dim selectedValue As Integer = -1
        ' On vérifie si c'est un rechargement ou une premiere initialisation
        If Me.cbxProduit.SelectedValue IsNot Nothing Then
            selectedValue = CType(Me.cbxProduit.SelectedValue, Integer)
        End If

        ' Detaching the handler keeps the rebind from running CbxProduit_SelectedIndexChanged.
        RemoveHandler cbxProduit.SelectedIndexChanged, AddressOf CbxProduit_SelectedIndexChanged
        ' On charge les combobox "indépendantes" 
        Me.cbxProduit.DataSource = mainForm.Bdd1.Produit.Select("statut='Actif'", "nom ASC")
        AddHandler cbxProduit.SelectedIndexChanged, AddressOf CbxProduit_SelectedIndexChanged
        Me.cbxProduit.DisplayMember = "nom"
        Me.cbxProduit.ValueMember = "numIdProduit"

        ' On sélectionne l'item qui avait été sélectionné par le user
        If selectedValue <> -1 Then
            Me.cbxProduit.SelectedValue = selectedValue
        Else
            Me.cbxProduit.SelectedIndex = -1
        End If

        ' The same mandatory re-check as the material loader, so either loader leaves both
        ' checkbox-backed lists flagged consistently.
        If chkMateriel.Checked = True AndAlso Me.cbxMateriel.SelectedItem Is Nothing Then
            FonctionsCommunes.SetStatus(cbxMateriel, ConstantesCommunes.StatusType.Obligatoire)
        End If

        If chkProduit.Checked = True AndAlso Me.cbxProduit.SelectedItem Is Nothing Then
            FonctionsCommunes.SetStatus(cbxProduit, ConstantesCommunes.StatusType.Obligatoire)
        End If

    End Sub

    ''' <summary>
    ''' Chargement ou rechargement des combobox Produit (Produit) " ils o ne sont pas cascades "niveau0"
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChargeComboboxProduitNonAssigne()

        Dim selectedValue As Integer = -1
        ' On vérifie si c'est un rechargement ou une premiere initialisation
        If Me.cbxProduit.SelectedValue IsNot Nothing Then
            selectedValue = CType(Me.cbxProduit.SelectedValue, Integer)
        End If

        ' Only active products not attached to an aquarium (numIdAqua 0) are listed. This is the
        ' list used once an aquarium is selected.
        Me.cbxProduit.DataSource = mainForm.Bdd1.Produit.Select("statut='Actif' and numIdAqua=0", "nom ASC")
        Me.cbxProduit.DisplayMember = "nom"
        Me.cbxProduit.ValueMember = "numIdProduit"

        ' On sélectionne l'item qui avait été sélectionné par le user
        If selectedValue <> -1 Then
            Me.cbxProduit.SelectedValue = selectedValue
        Else
            Me.cbxProduit.SelectedIndex = -1
        End If

    End Sub

    ''' <summary>
    ''' Chargement ou rechargement de toutes les combobox d'aquarium
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChargeCombobox()

        ' The aquarium list loads first, then material and product. The two later loaders re-check
        ' the mandatory state of their checkboxes.
        Call ChargeComboboxAquarium()
        Call ChargeComboboxMateriel()
        Call ChargeComboboxProduit()

    End Sub

    ''' <summary>
    ''' Initialisation du combobox des types d'entretiens
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChargeTypeEntretien()

        ' Items are display strings from the resources. The row stores the value returned by
        ' TypeEntretienEnFrancais, and loading maps it back with TypeEntretienTraduction. A stored
        ' type is reselected only if that mapping returns exactly one of these strings.
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienAjout)
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienChangementEau)
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienEtalonnage)
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienFertilisation)
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienJardinage)
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienNettoyage)
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienNettoyageComplet)
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienNettoyageGravier)
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienNettoyageVitre)
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienRemplacement)
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienTestParametresEau)
        Me.cbxTypeEntretien.Items.Add(My.Resources.entretienTraitement)

    End Sub

    ''' <summary>
    ''' Initialisation du combobox des périodicités
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChargePeriodicite()

        ' There are fifteen choices. The save handler matches the stored form of the chosen item
        ' against literal labels from "1 Semaine" to "12 Mois". Adding an item here needs a
        ' matching case in each of that handler's three Select Case blocks, or its next date stays
        ' empty.
        Me.cbxPeriodicite.Items.Add(My.Resources.uneSemaine)
        Me.cbxPeriodicite.Items.Add(My.Resources.deuxSemaines)
        Me.cbxPeriodicite.Items.Add(My.Resources.troisSemaines)
        Me.cbxPeriodicite.Items.Add(My.Resources.unMois)
        Me.cbxPeriodicite.Items.Add(My.Resources.deuxMois)
        Me.cbxPeriodicite.Items.Add(My.Resources.troisMois)
        Me.cbxPeriodicite.Items.Add(My.Resources.quatreMois)
        Me.cbxPeriodicite.Items.Add(My.Resources.cinqMois)
        Me.cbxPeriodicite.Items.Add(My.Resources.sixMois)
        Me.cbxPeriodicite.Items.Add(My.Resources.septMois)
        Me.cbxPeriodicite.Items.Add(My.Resources.huitMois)
        Me.cbxPeriodicite.Items.Add(My.Resources.neufMois)
        Me.cbxPeriodicite.Items.Add(My.Resources.dixMois)
        Me.cbxPeriodicite.Items.Add(My.Resources.onzeMois)
        Me.cbxPeriodicite.Items.Add(My.Resources.douzeMois)

    End Sub

    ''' <summary>
    ''' Initialisation du combobox des statuts de l'entretien 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChargeStatut()

        ' In creation only entretienAFaire exists, and it is preselected. Other modes get three
        ' statuses, and AlimChampsAvecDataRowEntretien selects the stored one later.
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION Then
            Me.cbxStatutEntretien.Items.Add(My.Resources.entretienAFaire)
            Me.cbxStatutEntretien.SelectedItem = My.Resources.entretienAFaire
        Else
            Me.cbxStatutEntretien.Items.Add(My.Resources.entretienAFaire)
            Me.cbxStatutEntretien.Items.Add(My.Resources.entretienEffectue)
            Me.cbxStatutEntretien.Items.Add(My.Resources.entretienAnnule)
        End If

    End Sub

    ''' <summary>
    ''' Sur l'évènement de l'update de l'affichage de la fenêtre, on affiche le rectangle
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmEntretien_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' Each repaint passes the paint Graphics and the form itself to UpdateRectangle.
        FonctionsCommunes.UpdateRectangle(e.Graphics, Me)

    End Sub

    ''' <summary>
    ''' Permet de savoir si le bouton d'enregistrement doit être activé ou pas
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Design(ByVal evenenement As EventType)

        ' Dans tous les cas, dès que l'on entre dans cette procédure, c'est qu'il faut un traitement
        ' Gestion des TD à cocher
        If Me.cbxTypeEntretien.SelectedItem Is Nothing Then
            ' Design works out the button state from scratch each time. An empty type is flagged
            ' mandatory first, because many handlers call Design without touching the type list.
            FonctionsCommunes.SetStatus(Me.cbxTypeEntretien, StatusType.Obligatoire)
        End If

        ' Duplication and deletion check validity even on Load, so a fully loaded copy can be
        ' saved at once. The other modes keep the button off after Load and enable it only after a
        ' change event.
        If inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then

            'Gestion des champs obligatoires
            If Not FonctionsCommunes.AllControlsIsValid(Me) Then
                Me.btnEnregistrer.Enabled = False
            Else
                Me.btnEnregistrer.Enabled = True
            End If

        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then

            'Gestion des champs obligatoires
            If Not FonctionsCommunes.AllControlsIsValid(Me) Then
                Me.btnEnregistrer.Enabled = False
            Else
                Me.btnEnregistrer.Enabled = True
            End If

        Else

            If evenenement = EventType.Load Then
                Me.btnEnregistrer.Enabled = False
            ElseIf Not FonctionsCommunes.AllControlsIsValid(Me) Then
                Me.btnEnregistrer.Enabled = False
            Else
                Me.btnEnregistrer.Enabled = True
            End If

        End If

        ' Update followed by Refresh forces an immediate repaint of the new statuses and button
        ' state.
        Me.Update()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Gestion du choix d'un aquarium
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CbxAqua_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxAqua.SelectedIndexChanged

        ' Choosing an aquarium narrows the material and product lists to unattached items. Both
        ' change handlers are detached during the reload, so the rebinds and selection restores
        ' run neither handler.
        If Me.cbxAqua.SelectedIndex <> -1 Then
            SetStatus(Me.cbxAqua, StatusType.Saisi)
            btnDetailsAqua.Enabled = True

            RemoveHandler cbxMateriel.SelectedIndexChanged, AddressOf CbxMateriel_SelectedIndexChanged
            RemoveHandler cbxProduit.SelectedIndexChanged, AddressOf CbxProduit_SelectedIndexChanged

            ChargeComboboxMaterielNonAssigne()
            ChargeComboboxProduitNonAssigne()

            AddHandler cbxMateriel.SelectedIndexChanged, AddressOf CbxMateriel_SelectedIndexChanged
            AddHandler cbxProduit.SelectedIndexChanged, AddressOf CbxProduit_SelectedIndexChanged
        Else
            ' Clearing the aquarium only disables the details button. The narrowed material and
            ' product lists stay as they are.
            btnDetailsAqua.Enabled = False

        End If

        ' The client box is refreshed after every aquarium change, whether an aquarium was picked
        ' or cleared.
        Call DonneesClient()
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Gestion du choix d'un materiel
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CbxMateriel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxMateriel.SelectedIndexChanged

        ' A selected material drives the aquarium side. A numIdAqua of 0 means the material is
        ' free, so the aquarium list stays usable. Any other value fixes the aquarium to the
        ' material's own.
        If Me.cbxMateriel.SelectedIndex <> -1 Then
            SetStatus(Me.cbxMateriel, StatusType.Saisi)
            btnDetailsMateriel.Enabled = True

            ' numIdAqua is compared as text, so a stored 0 is read as "0".
            If (CType(Me.cbxMateriel.SelectedItem, bdd.MaterielRow))("numIdAqua").ToString = "0" Then

                Me.chkAqua.Enabled = True
                Me.txtAqua.Visible = False
                Me.cbxAqua.Visible = True

            Else

                ' If chkAqua was checked, unchecking it runs ChkAqua_CheckedChanged while this
                ' handler is still running. That handler clears and disables the aquarium list and
                ' reloads the material and product lists. The lines after this one then hide the
                ' list and show the aquarium name in txtAqua.
                Me.chkAqua.Checked = False
                Me.chkAqua.Enabled = False
                Me.cbxAqua.Enabled = False
                cbxAqua.SelectedIndex = -1
                Me.cbxAqua.Visible = False
                Me.txtAqua.Visible = True
                ' The name comes from the first Aquarium row with the material's numIdAqua. When
                ' the text changes, TxtAqua_TextChanged refreshes the client box.
                Me.txtAqua.Text = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & CType(Me.cbxMateriel.SelectedItem, bdd.MaterielRow)("numIdAqua").ToString)(0)("nom").ToString
                ' The hidden list is set to Saisi because the aquarium now comes from the
                ' material.
                SetStatus(Me.cbxAqua, StatusType.Saisi)

            End If

        Else
            ' With no material, the aquarium list is shown and usable again. chkAqua keeps
            ' whatever checked state it had.
            Me.chkAqua.Enabled = True
            Me.txtAqua.Visible = False
            Me.cbxAqua.Visible = True
            btnDetailsMateriel.Enabled = False
        End If

        Call DonneesClient()
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Gestion du choix du produit
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CbxProduit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxProduit.SelectedIndexChanged

        ' Same rules as the material handler: a product with numIdAqua 0 leaves the aquarium free,
        ' and any other value fixes and displays that aquarium.
        If Me.cbxProduit.SelectedIndex <> -1 Then
            SetStatus(Me.cbxProduit, StatusType.Saisi)
            btnDetailsProduit.Enabled = True

            If (CType(Me.cbxProduit.SelectedItem, bdd.ProduitRow))("numIdAqua").ToString = "0" Then

                Me.chkAqua.Enabled = True
                Me.txtAqua.Visible = False
                Me.cbxAqua.Visible = True

            Else

                ' As with materials, unchecking chkAqua runs its handler, which reloads the
                ' material and product lists before the aquarium list is hidden.
                Me.chkAqua.Checked = False
                Me.chkAqua.Enabled = False
                Me.cbxAqua.Enabled = False
                cbxAqua.SelectedIndex = -1
                Me.cbxAqua.Visible = False
                Me.txtAqua.Visible = True
                ' The aquarium name is taken from the first Aquarium row whose id matches the
                ' product's numIdAqua.
                Me.txtAqua.Text = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & CType(Me.cbxProduit.SelectedItem, bdd.ProduitRow)("numIdAqua").ToString)(0)("nom").ToString
                SetStatus(Me.cbxAqua, StatusType.Saisi)


            End If

        Else
            ' With no product, the aquarium list is visible and selectable again.
            Me.chkAqua.Enabled = True
            Me.txtAqua.Visible = False
            Me.cbxAqua.Visible = True
            btnDetailsProduit.Enabled = False

        End If

        Call DonneesClient()
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Gestion du choix du type d'entretien
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CbxTypeEntretien_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxTypeEntretien.SelectedIndexChanged

        ' Picking a type sets it to Saisi. Clearing it is handled by Design, which flags an empty
        ' type as mandatory again.
        If Me.cbxTypeEntretien.SelectedIndex <> -1 Then
            SetStatus(Me.cbxTypeEntretien, StatusType.Saisi)
        End If
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Gestion du choix d'une périodicité
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CbxPeriodicite_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxPeriodicite.SelectedIndexChanged

        ' Only the Saisi state is set here. The mandatory flag for an empty period comes from Load
        ' and RdbPeriodicite_CheckedChanged.
        If Me.cbxPeriodicite.SelectedIndex <> -1 Then
            SetStatus(Me.cbxPeriodicite, StatusType.Saisi)
        End If
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Gestion du choix du statut de l'entretien
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CbxStatutEntretien_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxStatutEntretien.SelectedIndexChanged

        ' A status choice only updates its field state and runs Design. The status is read when
        ' saving.
        If Me.cbxStatutEntretien.SelectedIndex <> -1 Then
            SetStatus(Me.cbxStatutEntretien, StatusType.Saisi)
        End If
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Gestion de l'enregistrement des donnees en base
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click

        ' Save path by mode: creation and duplication add a row; modification rewrites the loaded
        ' row and, on a first switch to entretienEffectue with a periodicity, offers to add the
        ' next occurrence; deletion writes the row with status "Inactif". resultat starts as
        ' Abort, so any path that asks no question still passes the final not-cancelled check.
        Dim dateEffectue As String = String.Empty
        ' Candidate next date counted from today.
        Dim nouvelleDateCalculee As String = String.Empty
        Dim statutNouveau As String = String.Empty
        ' Candidate next date counted from the date in dtpDateEntretien.
        Dim dateEffectueNormalisee As String = String.Empty
        ' Status before the controls are written back. Comparing it with the new status detects a
        ' first switch to entretienEffectue.
        Dim statutPrecedent As String = String.Empty
        Dim resultat As MsgBoxResult = MsgBoxResult.Abort

        ' Pour éviter les doublons
        btnEnregistrer.Enabled = False

        ' Création ou duplication
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then

            ' NewRow creates a detached row, AlimDataRowEntretienAvecChamps fills it from the
            ' controls, and Rows.Add attaches it to the table. Constraint errors surface at
            ' Rows.Add.
            Dim dr As DataRow = mainForm.Bdd1.Entretien.NewRow
            Call AlimDataRowEntretienAvecChamps(dr)
            Try
                mainForm.Bdd1.Entretien.Rows.Add(dr)
            Catch exc As Exception
                ' Le message de description de l'erreur technique est affiche a l'utilisateur 
                MsgBox(exc.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                ' A failed add is shown and flagged in erreur. The form still closes, and the end
                ' of this handler still calls EnregistrerBaseDeDonnees but skips the follow-up
                ' messages and MajTorroLor.
                erreur = True
            End Try

            ' Close does not stop this method. Execution continues to the shared persistence step
            ' at the end.
            Me.Close()

            ' Modification
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION Then

            ' On recupere le datarow
            Dim drModification As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Entretien, "numIdEntretien", inputValeur.ToString)
            ' The previous status must be read before AlimDataRowEntretienAvecChamps overwrites
            ' the row.
            statutPrecedent = drModification("statut").ToString
            ' The row now holds the control values. The checks below read its new statut and
            ' periodicite.
            Call AlimDataRowEntretienAvecChamps(drModification)

            ' Gestion des entretiens effectués avec alimentation de la date à partir de la périodicité
            If drModification("statut").ToString = FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienEffectue) AndAlso statutPrecedent <> FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienEffectue) AndAlso Not rdbAucune.Checked Then

                ' Getting here means the status has just moved to entretienEffectue and a
                ' periodicity mode other than none is selected. Statuses are compared in the form
                ' returned by EntretienStatutEnFrancais. statutNouveau keeps this outcome for the
                ' message at the end.
                statutNouveau = drModification("statut").ToString

                ' Any exception while computing dates or adding the next occurrence is shown and
                ' sets erreur.
                Try

                    ' If the entry date is not today, the user chooses between two next dates: one
                    ' counted from today and one from the entry date. If it is today, both would
                    ' be the same, so a single OK/Cancel question is asked instead.
                    If dtpDateEntretien.Value <> Now.Date Then

                        If rdbPredefinie.Checked Then

                            ' Example: with "2 Semaines" and an entry three days old, this block
                            ' gives today + 14 and the next block gives entry date + 14, which is
                            ' 11 days from now. A periodicity that matches no case leaves the
                            ' string empty.
                            Select Case FonctionsPrideLio.PeriodiciteEnFrancais(drModification("periodicite").ToString)
                                Case "1 Semaine"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddDays(7), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "2 Semaines"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddDays(14), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "3 Semaines"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddDays(21), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "1 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(1), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "2 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(2), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "3 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(3), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "4 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(4), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "5 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(5), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "6 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(6), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "7 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(7), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "8 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(8), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "9 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(9), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "10 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(10), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "11 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(11), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "12 Mois"
                                    nouvelleDateCalculee = SetDate(Date.Now.Date.AddMonths(12), ConstantesCommunes.CURRENT_CULTURE_UI)
                            End Select

                            ' The same periods, counted from the entry date instead of today.
                            Select Case FonctionsPrideLio.PeriodiciteEnFrancais(drModification("periodicite").ToString)

                                Case "1 Semaine"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddDays(7), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "2 Semaines"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddDays(14), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "3 Semaines"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddDays(21), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "1 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(1), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "2 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(2), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "3 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(3), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "4 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(4), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "5 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(5), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "6 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(6), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "7 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(7), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "8 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(8), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "9 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(9), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "10 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(10), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "11 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(11), ConstantesCommunes.CURRENT_CULTURE_UI)
                                Case "12 Mois"
                                    dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddMonths(12), ConstantesCommunes.CURRENT_CULTURE_UI)
                            End Select

                            ' MsgBoxStyle.OkCancel (1) Or AbortRetryIgnore (2) equals 3, the
                            ' YesNoCancel style, which is why the answer is tested for Yes, No and
                            ' Cancel below. The format arguments are the translated period, a line
                            ' break, the today-based date followed by a break, and the date based
                            ' on the entry date.
                            resultat = MsgBox(String.Format(My.Resources.mettreDateProchainEntretien, FonctionsPrideLio.PeriodiciteTraduction(drModification("periodicite").ToString), Environment.NewLine, nouvelleDateCalculee & Environment.NewLine, dateEffectueNormalisee), MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question)

                        Else

                            ' Si on est en mode en nombre de jours
                            If rdbNbJours.Checked Then
                                ' Day-count mode builds the same two candidates by adding
                                ' txtNbJours days. For example, 10 gives today + 10 and entry date
                                ' + 10.
                                nouvelleDateCalculee = SetDate(Date.Now.Date.AddDays(txtNbJours.Value), ConstantesCommunes.CURRENT_CULTURE_UI)
                                dateEffectueNormalisee = SetDate(CType(dtpDateEntretien.Value, Date).AddDays(txtNbJours.Value), ConstantesCommunes.CURRENT_CULTURE_UI)

                                ' Sinon : mode aucune
                            ElseIf rdbAucune.Checked Then

                            End If

                            If Not rdbAucune.Checked Then
                                ' The message shows the row's nbJours, which
                                ' AlimDataRowEntretienAvecChamps has just copied from txtNbJours.
                                resultat = MsgBox(String.Format(My.Resources.mettreDateProchainEntretienDansXJours, drModification("nbJours").ToString, Environment.NewLine, nouvelleDateCalculee & Environment.NewLine, dateEffectueNormalisee), MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question)
                            End If

                        End If

                        ' No keeps the date based on the entry date. Yes takes the today-based
                        ' date and also sets this completed entry's own date to today. Any other
                        ' answer leaves dateEffectue empty, and Cancel then goes to the roll-back
                        ' branch below.
                        If resultat = MsgBoxResult.No Then
                            dateEffectue = dateEffectueNormalisee
                        ElseIf resultat = MsgBoxResult.Yes Then
                            dateEffectue = nouvelleDateCalculee

                            ' The inner status test repeats the outer condition, which still holds
                            ' here. AcceptChanges then marks the edited row as unchanged in its
                            ' DataTable.
                            drModification.BeginEdit()
                            If drModification("statut").ToString = FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienEffectue) AndAlso statutPrecedent <> FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienEffectue) Then
                                drModification("date") = Now.Date
                            End If
                            drModification.EndEdit()
                            drModification.AcceptChanges()

                        Else

                            dateEffectue = String.Empty
                        End If

                    Else

                        ' Si on passe en mode prédéfini
                        If rdbPredefinie.Checked Then

                            ' When the entry date is today there is only one candidate, counted
                            ' from the entry date with the same period table. It is formatted with
                            ' DateToString rather than SetDate.
                            Select Case FonctionsPrideLio.PeriodiciteEnFrancais(drModification("periodicite").ToString)

                                Case "1 Semaine"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddDays(7))
                                Case "2 Semaines"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddDays(14))
                                Case "3 Semaines"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddDays(21))
                                Case "1 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(1))
                                Case "2 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(2))
                                Case "3 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(3))
                                Case "4 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(4))
                                Case "5 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(5))
                                Case "6 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(6))
                                Case "7 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(7))
                                Case "8 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(8))
                                Case "9 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(9))
                                Case "10 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(10))
                                Case "11 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(11))
                                Case "12 Mois"
                                    dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddMonths(12))
                            End Select

                            ' Si on passe en mode en nombre de jours
                        ElseIf rdbNbJours.Checked Then
                            ' Day-count mode adds txtNbJours days to the entry date. For example,
                            ' 30 gives entry date + 30.
                            dateEffectue = DateToString(CType(dtpDateEntretien.Value, Date).AddDays(txtNbJours.Value))

                            ' Sinon : mode aucune
                        ElseIf rdbAucune.Checked Then

                        End If

                        ' Plain OK/Cancel style, so resultat is Ok or Cancel here.
                        resultat = MsgBox(String.Format(My.Resources.mettreDateProchainEntretienA, dateEffectue), MsgBoxStyle.OkCancel Or MsgBoxStyle.Question)

                    End If

                    ' Any answer other than Cancel adds the next occurrence. It copies every
                    ' column except the key from the completed row, so aquarium, material,
                    ' product, period and comment carry over. It then sets the status to
                    ' entretienAFaire and the date to dateEffectue.
                    If resultat <> MsgBoxResult.Cancel Then

                        Dim drNouvelEntretien As DataRow = mainForm.Bdd1.Entretien.NewRow

                        ' numIdEntretien is skipped, so the new row keeps the value it got from
                        ' NewRow rather than the source's key.
                        For Each dc As DataColumn In mainForm.Bdd1.Entretien.Columns
                            If dc.ColumnName <> "numIdEntretien" Then
                                drNouvelEntretien.Item(dc) = drModification.Item(dc)
                            End If
                        Next

                        drNouvelEntretien.Item("statut") = FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienAFaire)
                        If Not rdbAucune.Checked Then
                            ' The stored date is the string built above, formatted by SetDate or
                            ' DateToString depending on which question was asked.
                            drNouvelEntretien.Item("date") = dateEffectue
                            mainForm.Bdd1.Entretien.Rows.Add(drNouvelEntretien)
                        End If

                    ElseIf resultat = MsgBoxResult.Cancel Then

                        ' Cancel rolls the status back. The status list is set to entretienAFaire
                        ' and the controls are written into the row again, so the entry stays
                        ' pending and no next occurrence is added.
                        If drModification("statut").ToString = FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienEffectue) Then
                            drModification.BeginEdit()

                            Me.cbxStatutEntretien.SelectedItem = My.Resources.entretienAFaire
                            Call AlimDataRowEntretienAvecChamps(drModification)

                            drModification.EndEdit()
                            drModification.AcceptChanges()
                        End If

                    End If

                Catch exc As Exception
                    ' Le message de description de l'erreur technique est affiche a l'utilisateur 
                    MsgBox(exc.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                    erreur = True
                End Try

                ' Mise à jour de la date d'utilisation du matériel et du produit
                If resultat <> MsgBoxResult.Cancel Then

                    ' For a first completion that was not cancelled, each selected material or
                    ' product gets today as its dateUtilisation, formatted by SetDate in
                    ' CULTURE_FRENCH.
                    If Me.cbxMateriel.SelectedValue IsNot Nothing Then
                        Dim drMateriel As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Materiel, "numIdMat", Me.cbxMateriel.SelectedValue.ToString)
                        drMateriel.BeginEdit()
                        drMateriel("dateUtilisation") = FonctionsCommunes.SetDate(Date.Now.Date, ConstantesCommunes.CULTURE_FRENCH)
                        drMateriel.EndEdit()
                        drMateriel.AcceptChanges()
                    End If

                    If Me.cbxProduit.SelectedValue IsNot Nothing Then
                        Dim drProduit As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Produit, "numIdProduit", Me.cbxProduit.SelectedValue.ToString)
                        drProduit.BeginEdit()
                        drProduit("dateUtilisation") = FonctionsCommunes.SetDate(Date.Now.Date, ConstantesCommunes.CULTURE_FRENCH)
                        drProduit.EndEdit()
                        drProduit.AcceptChanges()
                    End If

                End If

            ElseIf drModification("statut").ToString = FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienEffectue) AndAlso statutPrecedent = FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienEffectue) Then


            End If

            ' Suppression --> Inactif
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then

            ' Deletion reads the row again and writes the controls into it. In this mode
            ' AlimDataRowEntretienAvecChamps replaces the status with "Inactif".
            Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Entretien, "numIdEntretien", inputValeur.ToString)
            dr.BeginEdit()
            Call AlimDataRowEntretienAvecChamps(dr)
            dr.EndEdit()
            dr.AcceptChanges()

        End If
        ' Persistence runs unless the completion question was cancelled. Creation, duplication,
        ' deletion and ordinary edits keep resultat at Abort and reach it.
        If resultat <> MsgBoxResult.Cancel Then
            FonctionsPrideLio.EnregistrerBaseDeDonnees()

            Try
                If Not erreur Then
                    ' The completion message appears only after a first switch to
                    ' entretienEffectue in modification mode, with dateEffectue reformatted for
                    ' the UI culture. MajTorroLor runs after every save that set no error.
                    If inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION AndAlso statutNouveau = FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienEffectue) AndAlso _
                        statutPrecedent <> FonctionsPrideLio.EntretienStatutEnFrancais(My.Resources.entretienEffectue) Then
                        MsgBox(String.Format(My.Resources.miseAJourStatutEntretien, FonctionsCommunes.SetDate(dateEffectue, ConstantesCommunes.CURRENT_CULTURE_UI)), MsgBoxStyle.Information, ConstantesCommunes.ACTION_EFFECTUEE)
                    End If
                    MajTorroLor()
                End If
            Catch exc As Exception
                ' Le message de description de l'erreur technique est affiche a l'utilisateur 
                MsgBox(My.Resources.erreurMajRappels & Environment.NewLine & exc.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try
        Else
            ' A cancelled completion ends with a notice and no call to EnregistrerBaseDeDonnees.
            MsgBox(My.Resources.operationAnnulee, MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Permet de créer un entretien à partir d'appel externes
    ''' </summary>
    ''' <param name="typeAquaMat">Type de l'element principal A, M ou P</param>
    ''' <param name="numIdAqua">Identifiant de aquarium associé</param>
    ''' <param name="numIdMat">Identifiant du materiel</param>
    ''' <param name="numIdProduit">Identifiant du produit</param>
    ''' <param name="typeEntretien">Type de l'entretien</param>
    ''' <param name="dateEntretien">Date de l'entretien</param>
    ''' <param name="periodicite">Périodicité de l'entretien</param>
    ''' <param name="nbJours">Si périodicité en nombre de jours</param>
    ''' <param name="commentaire">Informations et commentaires liés</param>
    ''' <param name="statut">Statut de l'entretien</param>
    ''' <returns>Creation ok ou ko</returns>
    ''' <remarks></remarks>
    Public Function CreerEntretien(ByVal typeAquaMat As String, ByVal numIdAqua As Integer, ByVal numIdMat As Integer, ByVal numIdProduit As Integer, ByVal typeEntretien As String, ByVal dateEntretien As String,
                                    ByVal periodicite As String, ByVal nbJours As Integer, ByVal commentaire As String, ByVal statut As String, Optional ByVal numIdVoie As Integer = 0) As Boolean

        ' The return value starts as True and becomes False if Rows.Add or MajTorroLor throws;
        ' both errors are also shown to the user. Type, periodicity and status go through the same
        ' ...EnFrancais conversions the dialog uses.
        CreerEntretien = True

        Dim dr As DataRow = mainForm.Bdd1.Entretien.NewRow

        ' typeAquaMat is stored as given, for example "A", "AM" or "AP", the same codes the dialog
        ' builds from its checkboxes.
        dr.Item("typeAquaMat") = typeAquaMat
        dr.Item("numIdAqua") = numIdAqua
        dr.Item("numIdMat") = numIdMat
        dr.Item("numIdProduit") = numIdProduit
        dr.Item("type") = FonctionsPrideLio.TypeEntretienEnFrancais(typeEntretien)
        ' The date string is stored as passed. Unlike the dialog, no DateToString conversion is
        ' applied here.
        dr.Item("date") = dateEntretien
        dr.Item("periodicite") = FonctionsPrideLio.PeriodiciteEnFrancais(periodicite)
        dr.Item("nbJours") = nbJours
        dr.Item("commentaire") = commentaire
        dr.Item("statut") = FonctionsPrideLio.EntretienStatutEnFrancais(statut)
        ' numIdVoie is 0 when the caller omits it. AlimDataRowEntretienAvecChamps never writes
        ' this column.
        dr.Item("numIdVoie") = numIdVoie

        Try
            mainForm.Bdd1.Entretien.Rows.Add(dr)
        Catch exc As Exception
            ' Le message de description de l'erreur technique est affiche a l'utilisateur 
            MsgBox(exc.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            CreerEntretien = False
        End Try

        ' EnregistrerBaseDeDonnees runs whether or not Rows.Add succeeded.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()

        Try
            Call MajTorroLor()
        Catch exc As Exception
            ' Le message de description de l'erreur technique est affiche a l'utilisateur 
            MsgBox(My.Resources.erreurMajRappels & Environment.NewLine & exc.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            CreerEntretien = False
        End Try

    End Function

    ''' <summary>
    ''' Alimentation d'un Entretien avec les controles saisis sur la fenetre
    ''' </summary>
    ''' <param name="dr">Representations des donnees en base</param>
    ''' <remarks></remarks>
    Private Sub AlimDataRowEntretienAvecChamps(ByRef dr As DataRow)

        ' typeAquaMat is rebuilt from scratch: "A" or empty, then "M" and "P" appended. For
        ' example, aquarium and product checked gives "AP", and material alone gives "M". "P" is
        ' also added whenever a product is selected, even with its box unchecked.
        If Me.chkAqua.Checked Then
            dr.Item("typeAquaMat") = "A"
        Else
            dr.Item("typeAquaMat") = String.Empty
        End If

        If Me.chkMateriel.Checked Then
            dr.Item("typeAquaMat") = dr.Item("typeAquaMat").ToString & "M"
        End If

        If Me.chkProduit.Checked OrElse cbxProduit.SelectedValue IsNot Nothing Then
            dr.Item("typeAquaMat") = dr.Item("typeAquaMat").ToString & "P"
        End If

        ' An empty list stores DBNull rather than 0. AlimChampsAvecDataRowEntretien treats both
        ' DBNull and 0 as no selection when it reads the row back.
        If Me.cbxAqua.SelectedValue IsNot Nothing Then
            dr.Item("numIdAqua") = Me.cbxAqua.SelectedValue
        Else
            dr.Item("numIdAqua") = Convert.DBNull
        End If
        If Me.cbxMateriel.SelectedValue IsNot Nothing Then
            dr.Item("numIdMat") = Me.cbxMateriel.SelectedValue
        Else
            dr.Item("numIdMat") = Convert.DBNull
        End If
        If Me.cbxProduit.SelectedValue IsNot Nothing Then
            dr.Item("numIdProduit") = Me.cbxProduit.SelectedValue
        Else
            dr.Item("numIdProduit") = Convert.DBNull
        End If
        If Me.cbxTypeEntretien.SelectedItem Is Nothing Then
            dr.Item("type") = DBNull.Value
        Else
            ' The type is stored in the form returned by TypeEntretienEnFrancais and mapped back
            ' with TypeEntretienTraduction on load.
            dr.Item("type") = FonctionsPrideLio.TypeEntretienEnFrancais(Me.cbxTypeEntretien.SelectedItem.ToString)
        End If

        ' The date is always taken from the picker through DateToString, even in "none" mode.
        dr.Item("date") = DateToString(dtpDateEntretien.Value)

        If Me.cbxPeriodicite.SelectedItem IsNot Nothing Then
            dr.Item("periodicite") = FonctionsPrideLio.PeriodiciteEnFrancais(Me.cbxPeriodicite.SelectedItem.ToString)
        Else
            dr.Item("periodicite") = Convert.DBNull
        End If
        ' nbJours is DBNull only when the field is both 0 and disabled, as in predefined or "none"
        ' mode. In day-count mode a 0 is stored as 0. On reload this null decides which radio
        ' button is selected.
        If txtNbJours.Value = 0 AndAlso txtNbJours.Enabled = False Then
            dr.Item("nbJours") = Convert.DBNull
        Else
            dr.Item("nbJours") = txtNbJours.Value
        End If

        ' The comment is stored as the RTF text of the comment control.
        dr.Item("commentaire") = UcCommentaires.GetRtf

        If Me.cbxStatutEntretien.SelectedItem Is Nothing Then
            dr.Item("statut") = DBNull.Value
        Else
            dr.Item("statut") = FonctionsPrideLio.EntretienStatutEnFrancais(Me.cbxStatutEntretien.SelectedItem.ToString)
        End If

        ' Deletion overrides whatever status was selected, so the entry is kept with status
        ' "Inactif" instead of being removed from the table.
        If inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then dr.Item("statut") = "Inactif"

    End Sub

    ''' <summary>
    ''' Alimente l'ecran avec les Datas
    ''' </summary>
    ''' <param name="dr">Representation des donnees en base</param>
    ''' <remarks></remarks>
    Private Sub AlimChampsAvecDataRowEntretien(ByVal dr As DataRow)

        ' Checkboxes are set before the lists because their CheckedChanged handlers clear the
        ' matching list; setting the values first would lose them. Boxes are only checked here,
        ' never unchecked, so a missing letter leaves that box in its current state.
        If dr("typeAquaMat").ToString.Contains("A") Then Me.chkAqua.Checked = True
        If dr("typeAquaMat").ToString.Contains("M") Then Me.chkMateriel.Checked = True
        If dr("typeAquaMat").ToString.Contains("P") Then Me.chkProduit.Checked = True

        ' An id of 0 or DBNull both mean no selection. Setting SelectedValue runs the list's
        ' change handler, so loading an attached material or product hides the aquarium list and
        ' fills txtAqua.
        If Not Convert.IsDBNull(dr("numIdAqua")) Then
            If CType(dr("numIdAqua"), Integer) <> 0 Then
                Me.cbxAqua.SelectedValue = dr("numIdAqua")
            Else
                Me.cbxAqua.SelectedItem = Nothing
            End If
        Else
            Me.cbxAqua.SelectedItem = Nothing
        End If
        If Not Convert.IsDBNull(dr("numIdMat")) Then
            If CType(dr("numIdMat"), Integer) <> 0 Then
                Me.cbxMateriel.SelectedValue = dr("numIdMat")
            Else
                Me.cbxMateriel.SelectedItem = Nothing
            End If
        Else
            Me.cbxMateriel.SelectedItem = Nothing
        End If
        If Not Convert.IsDBNull(dr("numIdProduit")) Then
            If CType(dr("numIdProduit"), Integer) <> 0 Then
                Me.cbxProduit.SelectedValue = dr("numIdProduit")
            Else
                Me.cbxProduit.SelectedItem = Nothing
            End If
        Else
            Me.cbxProduit.SelectedItem = Nothing
        End If
        If Not Convert.IsDBNull(dr("type")) Then
            ' If the mapped type matches no item, the list stays unselected and Design flags it
            ' mandatory.
            Me.cbxTypeEntretien.SelectedItem = FonctionsPrideLio.TypeEntretienTraduction(dr("type").ToString)
        End If

        ' A date that fails to parse, or that the picker rejects because it lies outside
        ' MinDate..MaxDate, falls back to the picker's MinDate. A bad stored date therefore shows
        ' as the earliest allowed date instead of throwing.
        Dim dateConvertie As Date = Nothing

        Try
            dateConvertie = FonctionsCommunes.StringToDate(dr("date").ToString)
        Catch ex As Exception
            dateConvertie = Me.dtpDateEntretien.MinDate
        End Try
        Try
            Me.dtpDateEntretien.Value = dateConvertie
        Catch ex As Exception
            Me.dtpDateEntretien.Value = Me.dtpDateEntretien.MinDate
        End Try

        ' nbJours present and non-zero selects day-count mode. nbJours 0, or a null nbJours with a
        ' periodicity, selects predefined mode. Both null selects "none". A stored count outside
        ' Minimum..Maximum is shown as Maximum.
        If Not Convert.IsDBNull(dr("nbJours")) Then

            If CType(dr("nbJours"), Integer) >= Me.txtNbJours.Minimum AndAlso CType(dr("nbJours"), Integer) <= Me.txtNbJours.Maximum Then
                Me.txtNbJours.Value = CType(dr("nbJours"), Integer)
            Else
                Me.txtNbJours.Value = Me.txtNbJours.Maximum
            End If

            If txtNbJours.Value = 0 Then
                ' Checking a radio button runs RdbPeriodicite_CheckedChanged, and the day-count
                ' and "none" modes clear the period list. That is why the period is selected only
                ' after the radio buttons.
                rdbPredefinie.Checked = True
                rdbNbJours.Checked = False
            Else
                rdbPredefinie.Checked = False
                rdbNbJours.Checked = True
            End If

        ElseIf Not Convert.IsDBNull(dr("periodicite")) Then
            txtNbJours.Value = 0
            rdbPredefinie.Checked = True
            rdbNbJours.Checked = False
        Else
            txtNbJours.Value = 0
            rdbPredefinie.Checked = False
            rdbNbJours.Checked = False
            rdbAucune.Checked = True
        End If

        If Not Convert.IsDBNull(dr("periodicite")) Then
            ' PeriodiciteTraduction maps the stored label back to one of the display items.
            Me.cbxPeriodicite.SelectedItem = FonctionsPrideLio.PeriodiciteTraduction(dr("periodicite").ToString)
        Else
            Me.cbxPeriodicite.SelectedItem = Nothing
        End If

        If Not Convert.IsDBNull(dr("commentaire")) Then
            ' A null comment leaves the comment control as it was.
            Me.UcCommentaires.SetRtf(dr("commentaire").ToString())
        End If

        If Not Convert.IsDBNull(dr("statut")) Then
            ' Selecting the status runs CbxStatutEntretien_SelectedIndexChanged, and through it
            ' Design.
            Me.cbxStatutEntretien.SelectedItem = FonctionsPrideLio.EntretienStatutTraduction(dr("statut").ToString)
        End If

    End Sub

    ''' <summary>
    ''' Retour a l'ecran precedent
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnQuitter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQuitter.Click

        ' Closes without writing the controls back to any row.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Sur changement de la date de l'entretien, on met à jour l'état du bouton d'enregistrement
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DtpDateEntretien_ValueChanged(sender As Object, e As EventArgs) Handles dtpDateEntretien.ValueChanged

        ' Only re-runs Design, so the button state follows the new date. The years-months-days
        ' label is not recomputed here.
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Gestion du changement du contenu du commentaire
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UcCommentaires_TextChanged(sender As Object, e As EventArgs) Handles UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged

        ' Both toolbar clicks and text edits in the comment control re-run Design.
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Selectionne l'un ou l'autre des 3 modes de gestion de la périodicité
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RdbPeriodicite_CheckedChanged(sender As Object, e As EventArgs) Handles rdbPredefinie.CheckedChanged, rdbNbJours.CheckedChanged, rdbAucune.CheckedChanged

        ' All three radio buttons route here, so one switch runs this twice: once for the button
        ' losing its check and once for the new one. It reads the current Checked states rather
        ' than the sender, so both runs reach the same result.
        lblAnneeMoisJour.Text = String.Empty

        If rdbPredefinie.Checked Then
            ' Périodicites prédéfinies
            cbxPeriodicite.Enabled = True
            ' Zeroing the count runs TxtNbJours_ValueChanged, which flags the field mandatory when
            ' the value changes to 0. The Saisi call right after undoes that flag.
            txtNbJours.Value = 0
            txtNbJours.Enabled = False
            SetStatus(txtNbJours, StatusType.Saisi)

            If cbxPeriodicite.SelectedItem Is Nothing Then
                SetStatus(cbxPeriodicite, StatusType.Obligatoire)
            End If

        ElseIf rdbNbJours.Checked Then
            ' Nombre de jours
            txtNbJours.Enabled = True
            ' Clearing the period list while it is disabled and then marking it Saisi keeps an
            ' unused list from being required.
            cbxPeriodicite.SelectedItem = Nothing
            cbxPeriodicite.Enabled = False
            SetStatus(cbxPeriodicite, StatusType.Saisi)
            ' A zero day count stays mandatory until the user enters a value.
            If txtNbJours.Value = 0 Then
                SetStatus(txtNbJours, ConstantesCommunes.StatusType.Obligatoire)
            End If
        ElseIf rdbAucune.Checked Then
            ' Aucunes
            cbxPeriodicite.Enabled = False
            ' "None" clears and disables both period inputs and marks them Saisi. Saving then
            ' stores DBNull for both periodicite and nbJours.
            cbxPeriodicite.SelectedItem = Nothing
            txtNbJours.Value = 0
            txtNbJours.Enabled = False
            SetStatus(cbxPeriodicite, StatusType.Saisi)
            SetStatus(txtNbJours, StatusType.Saisi)
        End If

        Me.Refresh()
        Me.Update()

        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Si le nombre de jours passe à 0 on gére ou non le texte de la date et du status en fonction
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TxtNbJours_ValueChanged(sender As Object, e As EventArgs) Handles txtNbJours.ValueChanged

        ' A non-zero count is shown as years, months and days from the entry date. For example, 40
        ' days from the 1st of a 30-day month ends on the 11th of the next month, which gives 1
        ' month and 10 days. A count of 0 only flags the field mandatory and leaves the label
        ' unchanged.
        If txtNbJours.Value <> 0 Then

            SetStatus(txtNbJours, StatusType.Saisi)

            Dim dateDebutDiff As Date = dtpDateEntretien.Value
            Dim dateFinDiff As Date = Nothing
            Dim nbAnnees As Long
            Dim nbMois As Long
            Dim nbJours As Long

            Try
                ' If adding the days goes past the Date range, the end is taken as now plus the
                ' days, while dateDebutDiff keeps the picker date.
                dateFinDiff = dateDebutDiff.AddDays(txtNbJours.Value)
            Catch ex As Exception
                dateFinDiff = Date.Now.AddDays(txtNbJours.Value)
            End Try

            ' DateDiff with Year counts calendar-year boundaries crossed, so a short span that
            ' crosses into the next year gives 1. The month and day checks take that year back
            ' off. The start is then moved forward by the whole years, so months are counted from
            ' there.
            nbAnnees = DateDiff(DateInterval.Year, dateDebutDiff, dateFinDiff, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            If nbAnnees > 0 Then
                If dateDebutDiff.Month > dateFinDiff.Month Then
                    nbAnnees = nbAnnees - 1
                End If
                If dateDebutDiff.Month = dateFinDiff.Month AndAlso dateDebutDiff.Day > dateFinDiff.Day Then
                    nbAnnees = nbAnnees - 1
                End If
                dateDebutDiff = dateDebutDiff.AddYears(CType(nbAnnees, Integer))
            End If

            ' Months are corrected the same way: a start day later than the end day means the last
            ' month is incomplete. For example, from the 20th to the 5th two months later counts
            ' as 1 month.
            nbMois = DateDiff(DateInterval.Month, dateDebutDiff, dateFinDiff, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            If nbMois > 0 Then
                If dateDebutDiff.Day > dateFinDiff.Day Then
                    nbMois = nbMois - 1
                End If
                dateDebutDiff = dateDebutDiff.AddMonths(CType(nbMois, Integer))
            End If

            ' Whatever remains after the whole years and months is counted in days.
            nbJours = DateDiff(DateInterval.Day, dateDebutDiff, dateFinDiff, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

            ' Zero parts are left out, a value of 1 uses the singular resource word, and each part
            ' ends with a space.
            If nbAnnees = 0 Then
                Me.lblAnneeMoisJour.Text = String.Empty
            ElseIf nbAnnees = 1 Then
                Me.lblAnneeMoisJour.Text = "1 " & My.Resources.anSingulier & " "
            Else
                Me.lblAnneeMoisJour.Text = nbAnnees.ToString & " " & My.Resources.anPluriel & " "
            End If
            If nbMois = 0 Then
                Me.lblAnneeMoisJour.Text &= String.Empty
            ElseIf nbMois = 1 Then
                Me.lblAnneeMoisJour.Text &= "1 " & My.Resources.moisSingulier & " "
            Else
                Me.lblAnneeMoisJour.Text &= nbMois.ToString & " " & My.Resources.moisPluriel & " "
            End If
            If nbJours = 0 Then
                Me.lblAnneeMoisJour.Text &= String.Empty
            ElseIf nbJours = 1 Then
                Me.lblAnneeMoisJour.Text &= "1 " & My.Resources.jourSingulier & " "
            Else
                Me.lblAnneeMoisJour.Text &= nbJours.ToString & " " & My.Resources.jourPluriel & " "
            End If
        Else
            SetStatus(txtNbJours, StatusType.Obligatoire)
        End If

        Me.Update()
        Me.Refresh()

        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Met à jour l'exe TorroLor s'il est existant.
    ''' Afin que le rappel soit correct en cas de modif des infos Entretien au sein de PrideLio.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MajTorroLor()

        ' Looks for a running process with the name given here. Only if one exists and the
        ' executable is present in CHEMIN_LOCAL_INSTALLATION is it launched again through
        ' ExecuteShell; a program that is not running is not started from here. Callers wrap this
        ' call in Try and report failures with erreurMajRappels.
        Dim arProcesses() As Process
        Dim isRunning As Boolean = False
        arProcesses = Process.GetProcessesByName("TorroLor")
        ' The loop only tests whether the array has at least one element.
        For Each item As Process In arProcesses
            isRunning = True
            Exit For
        Next
        If isRunning AndAlso File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "TorroLor.exe") Then
            FonctionsCommunes.ExecuteShell(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "TorroLor.exe", String.Empty)
        End If

    End Sub

    ''' <summary>
    ''' Lancement de la fenetre AquaDetail pour le display du detail de l'aquarium selectionne
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnDetailsAqua_Click(sender As Object, e As EventArgs) Handles btnDetailsAqua.Click

        ' FrmAquaDetail is used through its default instance. It is closed first in case it is
        ' open, given the mode and id, and shown modally. Afterwards it is disposed and set to
        ' Nothing, so the next access creates a fresh instance.
        FrmAquaDetail.Close()

        FrmAquaDetail.inputModeOuverture = MODE_MODIFICATION
        ' SelectedValue.ToString needs a selected aquarium. CbxAqua_SelectedIndexChanged enables
        ' this button only while one is selected.
        FrmAquaDetail.inputValeur = Me.cbxAqua.SelectedValue.ToString

        FrmAquaDetail.ShowDialog()

        FrmAquaDetail.Dispose()
        FrmAquaDetail = Nothing

        ' The reload keeps the selected id, so changes made in the detail dialog show up in the
        ' list. An aquarium that was made inactive there drops out of it.
        Call ChargeComboboxAquarium()

        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Lancement de la fenetre MaterielDetail pour le display du detail du materiel selectionne
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnDetailsMateriel_Click(sender As Object, e As EventArgs) Handles btnDetailsMateriel.Click

        ' Same default-instance cycle for the material detail form: close, set inputs, show
        ' modally, dispose, then set to Nothing.
        FrmMaterielDetail.Close()

        FrmMaterielDetail.inputModeOuverture = MODE_MODIFICATION
        FrmMaterielDetail.inputValeur = Me.cbxMateriel.SelectedValue.ToString

        FrmMaterielDetail.ShowDialog()

        FrmMaterielDetail.Dispose()
        FrmMaterielDetail = Nothing

        ' On  vérifie que l'utilisateur n'as pas sélectionné de matériel en erreur
        ' puis on recharge
        If Me.chkAqua.Checked = True Then
            ' With an aquarium chosen, only unattached materials are listed again. Otherwise all
            ' active materials are listed.
            If Me.cbxAqua.SelectedItem Is Nothing Then
                ChargeComboboxMateriel()
            Else
                ChargeComboboxMaterielNonAssigne()
            End If
        Else
            ChargeComboboxMateriel()
        End If

        ' When the material box is checked, its status follows whether the reload kept a
        ' selection.
        If Me.chkMateriel.Checked = True Then
            If Me.cbxMateriel.SelectedItem Is Nothing Then
                SetStatus(Me.cbxMateriel, StatusType.Obligatoire)
            Else
                SetStatus(Me.cbxMateriel, StatusType.Saisi)
            End If
        End If

        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Lancement de la fenetre ProduitDetail pour le display du detail du produit selectionne
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnDetailsProduit_Click(sender As Object, e As EventArgs) Handles btnDetailsProduit.Click

        ' Same default-instance cycle for the product detail form.
        FrmProduitDetail.Close()

        FrmProduitDetail.inputModeOuverture = MODE_MODIFICATION
        FrmProduitDetail.inputValeur = Me.cbxProduit.SelectedValue.ToString

        FrmProduitDetail.ShowDialog()

        FrmProduitDetail.Dispose()
        FrmProduitDetail = Nothing

        ' On  vérifie que l'utilisateur n'as pas sélectionné de produit en erreur
        ' puis on recharge
        If Me.chkAqua.Checked = True Then
            ' With an aquarium chosen, the product list is rebuilt with only unattached products.
            ' Otherwise all active products are listed.
            If Me.cbxAqua.SelectedItem Is Nothing Then
                ChargeComboboxProduit()
            Else
                ChargeComboboxProduitNonAssigne()
            End If
        Else
            ChargeComboboxProduit()
        End If

        ' When the product box is checked, its status follows whether the reload kept a selection.
        If Me.chkProduit.Checked = True Then
            If Me.cbxProduit.SelectedItem Is Nothing Then
                SetStatus(Me.cbxProduit, StatusType.Obligatoire)
            Else
                SetStatus(Me.cbxProduit, StatusType.Saisi)
            End If
        End If

        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)


    End Sub

    ''' <summary>
    ''' Gère les Checkbox Aquarium de type d'entretien
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ChkAqua_CheckedChanged(sender As Object, e As EventArgs) Handles chkAqua.CheckedChanged

        ' Checking enables and clears the aquarium list and flags it mandatory. Unchecking clears
        ' and disables it and reloads the full material and product lists, since choosing an
        ' aquarium had narrowed them to unattached items.
        If chkAqua.Checked = True Then
            Me.cbxAqua.Enabled = True
            Me.cbxAqua.SelectedIndex = -1
            SetStatus(Me.cbxAqua, ConstantesCommunes.StatusType.Obligatoire)
        Else
            Me.cbxAqua.SelectedIndex = -1
            Me.cbxAqua.Enabled = False
            SetStatus(Me.cbxAqua, ConstantesCommunes.StatusType.Saisi)
            ChargeComboboxMateriel()
            ChargeComboboxProduit()
        End If
        ' GestionCheckbox then applies the combination rules between the three boxes.
        GestionCheckbox()
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Gère les Checkbox Matériel de type d'entretien
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ChkMateriel_CheckedChanged(sender As Object, e As EventArgs) Handles chkMateriel.CheckedChanged

        ' Checking clears the material list, so the user must pick again. Unchecking disables it
        ' and marks it Saisi, so an unused list is not required.
        If chkMateriel.Checked = True Then
            Me.cbxMateriel.Enabled = True
            Me.cbxMateriel.SelectedIndex = -1
            SetStatus(Me.cbxMateriel, ConstantesCommunes.StatusType.Obligatoire)
        Else
            Me.cbxMateriel.SelectedIndex = -1
            Me.cbxMateriel.Enabled = False
            SetStatus(Me.cbxMateriel, ConstantesCommunes.StatusType.Saisi)
        End If
        GestionCheckbox()
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Gere les enchainements des checkbox
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GestionCheckbox()

        ' Combination rules: at least one box must be checked, otherwise the group is flagged
        ' mandatory and all boxes are enabled. Material and product exclude each other: checking
        ' one unchecks and disables the other. Each Checked assignment here runs that box's own
        ' handler, which calls back into this method.
        If Me.chkAqua.Checked = False AndAlso Me.chkMateriel.Checked = False AndAlso Me.chkProduit.Checked = False Then

            SetStatus(gbxTypeEntretien, StatusType.Obligatoire)
            Me.chkAqua.Enabled = True
            Me.chkMateriel.Enabled = True
            Me.chkProduit.Enabled = True

        Else

            SetStatus(gbxTypeEntretien, StatusType.Saisi)

        End If

        If Me.chkAqua.Checked = True Then

            If Me.chkMateriel.Checked = True Then

                Me.chkProduit.Checked = False
                Me.chkProduit.Enabled = False

            ElseIf Me.chkProduit.Checked = True Then
                Me.chkMateriel.Checked = False
                Me.chkMateriel.Enabled = False
            Else
                ' Aquarium alone: the other boxes are unchecked but enabled, with their lists
                ' disabled, so a material or a product can still be added.
                Me.chkProduit.Checked = False
                Me.chkProduit.Enabled = True
                Me.cbxProduit.Enabled = False
                Me.chkMateriel.Checked = False
                Me.chkMateriel.Enabled = True
                Me.cbxMateriel.Enabled = False

            End If

        Else
            ' Without an aquarium the same exclusion applies. The case with no box checked is
            ' handled at the top.
            If Me.chkMateriel.Checked = True Then
                Me.chkProduit.Checked = False
                Me.chkProduit.Enabled = False
                Me.cbxProduit.Enabled = False
            ElseIf Me.chkProduit.Checked = True Then
                Me.chkMateriel.Checked = False
                Me.chkMateriel.Enabled = False
                Me.cbxMateriel.Enabled = False
            End If
        End If
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Gère les Checkbox Produit de type d'entretien
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ChkProduit_CheckedChanged(sender As Object, e As EventArgs) Handles chkProduit.CheckedChanged

        ' Same pattern for the product box: checking clears the list and flags it mandatory, and
        ' unchecking disables it and marks it Saisi.
        If chkProduit.Checked = True Then
            Me.cbxProduit.Enabled = True
            Me.cbxProduit.SelectedIndex = -1
            SetStatus(Me.cbxProduit, ConstantesCommunes.StatusType.Obligatoire)
        Else
            Me.cbxProduit.SelectedIndex = -1
            Me.cbxProduit.Enabled = False
            SetStatus(Me.cbxProduit, ConstantesCommunes.StatusType.Saisi)
        End If
        GestionCheckbox()
        Me.Update()
        Me.Refresh()
        Call Design(EventType.Change)

    End Sub

    ''' <summary>
    ''' Permet de refresher les données de la fenêtre
    ''' </summary>
    ''' <param name="objet"></param>
    ''' <remarks></remarks>
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData

        ' Pas de traitement spécifique pour le refresh

    End Sub

    ''' <summary>
    ''' Sur changement du nom de l'aquarium affiché, on met à jour les données client
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TxtAqua_TextChanged(sender As Object, e As EventArgs) Handles txtAqua.TextChanged

        ' txtAqua changes when a material or product fixes the aquarium, so the client box follows
        ' that aquarium too.
        Call DonneesClient()

    End Sub

    '''<summary>
    ''' Rechercher donnees Client et les affiche a droite du panel Aquarium
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DonneesClient()

        ' Shows the client of the aquarium in play. With a material selected, its numIdAqua is
        ' used only while the aquarium list is empty; with both selected, no client is looked up.
        ' With a product, the selected aquarium takes priority over the product's numIdAqua. With
        ' neither, the selected aquarium is used.
        Dim arrDrAttributionClient As DataRow() = Nothing
        Dim arrDrClient As DataRow() = Nothing
        Dim numIdClient As String = String.Empty

        If Me.cbxMateriel.SelectedItem IsNot Nothing Then

            If Me.cbxAqua.SelectedItem Is Nothing Then
                ' A numIdAqua of "0" means the item is attached to no aquarium, so there is no
                ' client to show.
                If CType(Me.cbxMateriel.SelectedItem, bdd.MaterielRow)("numIdAqua").ToString = "0" Then
                    arrDrClient = Nothing
                Else
                    ' Only active attributions count. If several match, the first row returned by
                    ' Select provides numIdClient.
                    arrDrAttributionClient = mainForm.Bdd1.AttributionClient.Select("statut='Actif' and numIdAqua=" & CType(Me.cbxMateriel.SelectedItem, bdd.MaterielRow)("numIdAqua").ToString)
                    If arrDrAttributionClient.Length = 0 Then
                        arrDrClient = Nothing
                    Else
                        numIdClient = arrDrAttributionClient(0)("numIdClient").ToString
                        arrDrClient = mainForm.Bdd1.Client.Select("numIdClient=" & numIdClient)
                    End If
                End If
            End If

        Else

            ' produit
            If Me.cbxProduit.SelectedItem IsNot Nothing Then
                If Me.cbxAqua.SelectedItem IsNot Nothing Then
                    ' A selected aquarium takes priority over the aquarium recorded on the
                    ' product.
                    arrDrAttributionClient = mainForm.Bdd1.AttributionClient.Select("statut='Actif' and numIdAqua=" & CType(Me.cbxAqua.SelectedItem, bdd.AquariumRow)("numIdAqua").ToString)
                    If arrDrAttributionClient.Length = 0 Then
                        arrDrClient = Nothing
                    Else
                        numIdClient = arrDrAttributionClient(0)("numIdClient").ToString
                        arrDrClient = mainForm.Bdd1.Client.Select("numIdClient=" & numIdClient)
                    End If
                Else
                    If CType(Me.cbxProduit.SelectedItem, bdd.ProduitRow)("numIdAqua").ToString = "0" Then
                        arrDrClient = Nothing
                    Else
                        arrDrAttributionClient = mainForm.Bdd1.AttributionClient.Select("statut='Actif' and numIdAqua=" & CType(Me.cbxProduit.SelectedItem, bdd.ProduitRow)("numIdAqua").ToString)
                        If arrDrAttributionClient.Length = 0 Then
                            arrDrClient = Nothing
                        Else
                            numIdClient = arrDrAttributionClient(0)("numIdClient").ToString
                            arrDrClient = mainForm.Bdd1.Client.Select("numIdClient=" & numIdClient)
                        End If
                    End If
                End If
            Else
                ' aqua
                If Me.cbxAqua.SelectedItem IsNot Nothing Then
                    ' With no material and no product, the selected aquarium alone drives the
                    ' lookup, and an empty list leaves arrDrClient as Nothing.
                    arrDrAttributionClient = mainForm.Bdd1.AttributionClient.Select("statut='Actif' and numIdAqua=" & CType(Me.cbxAqua.SelectedItem, bdd.AquariumRow)("numIdAqua").ToString)
                    If arrDrAttributionClient.Length = 0 Then
                        arrDrClient = Nothing
                    Else
                        numIdClient = arrDrAttributionClient(0)("numIdClient").ToString
                        arrDrClient = mainForm.Bdd1.Client.Select("numIdClient=" & numIdClient)
                    End If
                End If

            End If
        End If

        ' With no client the group box is hidden. Otherwise the label shows civility, last and
        ' first name, two address lines, postal code and city, then country, each separated by
        ' vbCrLf.
        If arrDrClient Is Nothing Then
            Me.lblClient.Text = String.Empty
            Me.gbxClient.Visible = False
        Else
            Me.lblClient.Text = String.Empty
            Me.lblClient.Text &= arrDrClient(0)("civilite").ToString & " " & arrDrClient(0)("nom").ToString & " " & arrDrClient(0)("prenom").ToString & vbCrLf
            Me.lblClient.Text &= arrDrClient(0)("adresse").ToString & vbCrLf
            Me.lblClient.Text &= arrDrClient(0)("adresseSuite").ToString & vbCrLf
            Me.lblClient.Text &= arrDrClient(0)("codePostal").ToString & " " & arrDrClient(0)("ville").ToString & vbCrLf
            Me.lblClient.Text &= arrDrClient(0)("pays").ToString
            Me.gbxClient.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' Permet de supprimer un entretien
    ''' </summary>
    ''' <param name="numIdEntretien">identifiant de l'entretien à supprimer</param>
    ''' <remarks></remarks>
    Public Sub SupprimerEntretien(ByVal numIdEntretien As Integer)

        ' Deactivates an entry without the dialog. The row is kept and only its status becomes
        ' "Inactif", the same value the deletion mode writes, and then the database is saved.
        ' Unlike the dialog path, MajTorroLor is not called.
        Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Entretien, "numIdEntretien", numIdEntretien.ToString)

        dr.BeginEdit()

        dr.Item("statut") = "Inactif"

        dr.EndEdit()
        ' AcceptChanges marks the row unchanged in its DataTable straight after the edit, before
        ' EnregistrerBaseDeDonnees runs.
        dr.AcceptChanges()

        FonctionsPrideLio.EnregistrerBaseDeDonnees()

    End Sub

#End Region

End Class
