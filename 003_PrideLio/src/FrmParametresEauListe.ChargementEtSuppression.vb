' Shows the water-parameter list for a chosen aquarium, disables actions when no aquarium is
' selected, and soft-deletes parameter rows. On load, the aquarium combo box is bound to the
' active aquariums and preselected from the caller's id or a default, and then the list is shown.
' Each later selection change reloads the list and ends in Design, which locks or unlocks the
' combo box and the add button. Help requests and painting are passed to shared helpers.
Imports Obmetor.Common

Partial Public Class FrmParametresEauListe
    Inherits Presentation.FormBase

    Private Sub FrmParametresEauListe_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        FonctionsCommunes.ExecuteShellWiki("Analyses_de_l'eau", String.Empty)
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Mise  jour du combobox
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        ' The handler is detached while DataSource is set, so binding the rows does not reload the
        ' list before the caller's or the default aquarium has been applied.
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf CbxAquarium_SelectedIndexChanged
        ' Only aquariums whose statut is Actif are offered, sorted by name.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf CbxAquarium_SelectedIndexChanged

        'Mise  jour des valeurs
        If inputNumIdAqua = String.Empty Then
            If ConstantesCommunes.NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then
                ' CInt throws if the stored default is not numeric text.
                cbxAquarium.SelectedValue = CInt(ConstantesCommunes.NUMID_AQUARIUM_PAR_DEFAUT)
            End If
        Else
            cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
        End If

        'Affichage de la liste des paramtres d'eau
        If cbxAquarium.SelectedValue Is Nothing Then

            ' With no aquarium selected, every action that needs one is disabled; the
            ' selection-change handler re-enables only the graph, threshold and add buttons.
            btnGraphique.Enabled = False
            btnSeuils.Enabled = False
            tsBtnAjouter.Enabled = False
            tsBtnModifier.Enabled = False
            tsBtnSupprimer.Enabled = False
            tsBtnDupliquer.Enabled = False
            btnGraphCompatibilite.Enabled = False

        Else
            AfficheListeParametreEau()
        End If

        If cbxAquarium.SelectedValue Is Nothing Then
            FonctionsCommunes.SetStatus(cbxAquarium, ConstantesCommunes.StatusType.Locked)
        End If
        Visible = True
        Design(ConstantesCommunes.EventType.Initialisation)
    End Sub

    Public Sub SupprimerParametresEau(numIdParametreEau As Integer)
        'Met  jour la base de donnes
        Dim drParametreEau As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", numIdParametreEau.ToString)
        ' Deletion is logical: the row is kept and only its statut becomes Inactif.
        drParametreEau.BeginEdit()
        drParametreEau.Item("statut") = "Inactif"
        drParametreEau.EndEdit()
        ' AcceptChanges marks the row as unchanged before the database is saved.
        drParametreEau.AcceptChanges()

        'Raffrache la datatable
        FonctionsPrideLio.EnregistrerBaseDeDonnees()

    End Sub

    Private Sub Frm_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

    Private Sub Design(evenenement As ConstantesCommunes.EventType)
        ' Both loading and selection changes end here, so the combo box status and the add button
        ' follow whether an aquarium is selected.
        If cbxAquarium.SelectedValue IsNot Nothing Then
            FonctionsCommunes.SetStatus(cbxAquarium, ConstantesCommunes.StatusType.Initialised)
            tsBtnAjouter.Enabled = True
        Else
            FonctionsCommunes.SetStatus(cbxAquarium, ConstantesCommunes.StatusType.Locked)
            tsBtnAjouter.Enabled = False
        End If
        Refresh()
    End Sub

    Private Sub CbxAquarium_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxAquarium.SelectedIndexChanged
        btnGraphique.Enabled = True
        btnSeuils.Enabled = True
        tsBtnAjouter.Enabled = True
        'change l'tat du controle pour avertir modif ncessaire
        AfficheListeParametreEau()
        Design(ConstantesCommunes.EventType.ChangementValeur)
    End Sub

End Class
