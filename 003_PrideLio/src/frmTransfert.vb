''' <summary>
''' Moves a batch of records of one kind into another aquarium. Before the form loads, the caller
''' sets inputListNumId to the record ids, inputType to the record kind, and inputTypeAquaMer to
''' choose which aquariums are offered. On load, the combo box is filled with active aquariums of
''' the matching water type. Each selection change reruns Design, which enables saving only when
''' every control on the form is valid. Saving sets numIdAqua on each found row, writes the database
''' and closes the form.
''' </summary>
Public Class frmTransfert
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Ids of the records to move; each one is looked up in the table that inputType selects.
    ''' </summary>
    Public inputListNumId As New List(Of String)
    Public inputType As String = String.Empty
    ''' <summary>
    ''' True lists only saltwater aquariums and False lists every other type; it is read only in
    ''' Form_Load, so it must be set before the form is shown.
    ''' </summary>
    Public inputTypeAquaMer As Boolean = False

    Private Sub FrmTransfert_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Obmetor.Common.FonctionsCommunes.ExecuteShellWiki("Transfert", String.Empty)
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        ' The handler is detached while DataSource is assigned, so binding cannot run Design
        ' before the selection is cleared; it is attached again just after.
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        If Not inputTypeAquaMer Then
            cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("type<>'" & FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) & "' and statut='Actif'", "nom ASC")
        Else
            cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("type='" & FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) & "' and statut='Actif'", "nom ASC")
        End If
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged
        ' Clearing the selection makes the user pick an aquarium explicitly, so Save stays
        ' disabled until a choice is made.
        cbxAquarium.SelectedItem = Nothing
        Obmetor.Common.FonctionsCommunes.SetStatus(cbxAquarium, Obmetor.Common.ConstantesCommunes.StatusType.None)
        Visible = True
        Design(Obmetor.Common.ConstantesCommunes.EventType.Chargement)
    End Sub

    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click
        Dim row As DataRow
        ' Disabled at once so a second click cannot run the loop again while it is working.
        btnEnregistrer.Enabled = False
        For Each item As String In inputListNumId
            Select Case inputType

                Case "POISSON"
                    row = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Poisson, "numIdPoisson", item)

                Case "AXOLOTL"
                    row = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Axolotl, "numIdAxolotl", item)

                Case "PLANTE"
                    row = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Plante, "numIdPlante", item)

                Case "ESCARGOT"
                    row = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Escargot, "numIdEscargot", item)

                Case "CRUSTACE"
                    row = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Crustace, "numIdCrustace", item)

                Case "ALEVIN"
                    row = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Alevin, "numIdAlevin", item)

                Case "CORAUX"
                    row = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Coraux, "numIdCoraux", item)

                Case "INVERTEBRE"
                    row = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Invertebre, "numIdInvertebre", item)

                Case "PHOTO"
                    row = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.DiaporamaAqua, "numIdPhoto", item)

                Case "DECORATION"
                    row = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Decoration, "numIdDecoration", item)

                ' An unrecognised inputType leaves row as Nothing, so no id is moved, yet the
                ' database is still saved and the form closed.
                Case Else
                    row = Nothing

            End Select
            If row IsNot Nothing Then
                row.BeginEdit()
                row.Item("numIdAqua") = cbxAquarium.SelectedValue
                row.EndEdit()
                ' Commits the edit in the in-memory table, and the whole database is written once
                ' after the loop.
                row.AcceptChanges()
            End If
        Next
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
        Close()
    End Sub

    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click
        Close()
    End Sub

    Private Sub Frm_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Obmetor.Common.FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

    Private Sub Design(ByVal evenenement As Obmetor.Common.ConstantesCommunes.EventType)
        ' A selection marks the combo box valid; with nothing selected it keeps the None status
        ' set at load, and AllControlsIsValid decides the button state.
        If cbxAquarium.SelectedValue IsNot Nothing Then
            Obmetor.Common.FonctionsCommunes.SetStatus(cbxAquarium, Obmetor.Common.ConstantesCommunes.StatusType.Valid)
        End If
        If Not Obmetor.Common.FonctionsCommunes.AllControlsIsValid(Me) Then
            btnEnregistrer.Enabled = False
        Else
            btnEnregistrer.Enabled = True
        End If
        Refresh()
    End Sub

    Private Sub Field_TextChanged(sender As Object, e As EventArgs) Handles cbxAquarium.SelectedIndexChanged
        Design(Obmetor.Common.ConstantesCommunes.EventType.FieldUpdate)
    End Sub

    ''' <summary>
    ''' Required by IFormBase and left empty, so a refresh request has no effect on this form.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub
End Class
