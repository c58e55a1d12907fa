' Shows active aquarium-to-client attributions in a grid, optionally limited to one client, and
' lets the user deactivate one or open its aquarium or client in a modal detail form. AfficheListe
' rebuilds the grid from the dataset on mainForm.Bdd1. For each attribution it looks up the
' aquarium name and the client's civility, surname and first name, then reapplies the previous
' sort and selects the first row. The selection decides which toolbar buttons are enabled, and
' each button's enabled state is copied to its context-menu item, whose click is forwarded to the
' button. RefreshData re-reads those looked-up names for the rows already shown.
Imports PrideLio.Presentation

Public Class frmAttributionListe
    Inherits FormBase

#Region "Propriétés dépendant d'une instance"

    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' When not empty, limits the list to this client. It is concatenated unquoted into a Select
    ''' filter, so it must hold numeric text.
    ''' </summary>
    Public inputNumIdClient As String = String.Empty

#End Region

#Region "Méthodes de la forme"

    Private Sub FrmAquaListe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A client filter shrinks the form to a height of 360 before the grid is filled.
        If Me.inputNumIdClient <> String.Empty Then
            Me.Height = 360
        End If


        AfficheListe()
    End Sub

    Private Sub TsBtnQuitter_Click(sender As System.Object, e As System.EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    Private Sub TsBtnSupprimer_Click(sender As System.Object, e As System.EventArgs) Handles tsBtnSupprimer.Click
        ' The Count is coerced to Boolean, so any nonzero count means a row is selected.
        If dgvAttribution.SelectedRows.Count Then
            'Rendre cette attribution Inactive, car historique
            Dim drSupprimer = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.AttributionClient, "numIdAttribution", dgvAttribution.SelectedRows(0).Cells(colNumIdAttribution.Name).Value.ToString)
            ' The row is flagged Inactif rather than removed, so it stays as history but no longer
            ' matches the 'Actif' filter in AfficheListe.
            drSupprimer.BeginEdit()
            drSupprimer.Item("statut") = "Inactif"
            drSupprimer.EndEdit()
            ' AcceptChanges marks the edited in-memory row as unchanged before the save and the
            ' list rebuild.
            drSupprimer.AcceptChanges()

            EnregistrerBaseDeDonnees()
            AfficheListe()
        End If
    End Sub

    Private Sub AfficheListe()
        Dim oldColumn As DataGridViewColumn
        Dim oldDirection As SortOrder
        Dim drValues() As DataRow

        ' Sort column and direction are captured before Rows.Clear empties the grid, so they can
        ' be reapplied after the refill.
        oldColumn = dgvAttribution.SortedColumn
        oldDirection = dgvAttribution.SortOrder

        If Me.inputNumIdClient = String.Empty Then
            drValues = mainForm.Bdd1.AttributionClient.Select("statut ='Actif'")
        Else

            drValues = mainForm.Bdd1.AttributionClient.Select("statut ='Actif' and numIdClient=" & inputNumIdClient)
        End If


        Dim nomAqua As String = String.Empty
        Dim civiliteClient As String = String.Empty
        Dim nomClient As String = String.Empty
        Dim prenomClient As String = String.Empty

        Me.dgvAttribution.Rows.Clear()

        For idx As Integer = 0 To drValues.Length - 1
            ' Each attribution must reference an existing aquarium and client row. An empty Select
            ' result makes the (0) index throw.
            nomAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & drValues(idx).Item("numIdAqua").ToString)(0).Item("nom").ToString
            Dim drClient As DataRow() = mainForm.Bdd1.Client.Select("numIdClient=" & drValues(idx).Item("numIdClient").ToString)
            civiliteClient = drClient(0).Item("civilite").ToString
            nomClient = drClient(0).Item("nom").ToString
            prenomClient = drClient(0).Item("prenom").ToString

            ' Values are added positionally: attribution id, aquarium id, aquarium name, client
            ' id, civility, surname, first name.
            dgvAttribution.Rows.Add(drValues(idx).Item("numIdAttribution"),
                                     drValues(idx).Item("numIdAqua"), nomAqua,
                                     drValues(idx).Item("numIdClient"),
                                     civiliteClient, nomClient, prenomClient)
        Next

        ' Two or more rows use the plural resource format. Zero or one row uses the singular, e.g.
        ' one row formats nbAttribution with "1".
        If dgvAttribution.RowCount > 1 Then
            Me.gbxListeAquarium.Text = String.Format(My.Resources.nbAttributions, dgvAttribution.RowCount.ToString)
        Else
            Me.gbxListeAquarium.Text = String.Format(My.Resources.nbAttribution, dgvAttribution.RowCount.ToString)
        End If

        ' With no earlier sort, as on first load, the list is sorted by aquarium name ascending.
        ' Otherwise the old column is re-sorted, and any direction other than Descending is
        ' treated as ascending.
        If oldColumn Is Nothing Then
            Me.dgvAttribution.Sort(dgvAttribution.Columns(colNomAqua.Name), System.ComponentModel.ListSortDirection.Ascending)
        Else
            If (oldDirection = SortOrder.Descending) Then
                Me.dgvAttribution.Sort(oldColumn, System.ComponentModel.ListSortDirection.Descending)
            Else
                Me.dgvAttribution.Sort(oldColumn, System.ComponentModel.ListSortDirection.Ascending)
            End If
        End If

        Try
            dgvAttribution.ClearSelection()

            If dgvAttribution.Rows.Count > 0 Then
                dgvAttribution.Rows(0).Selected = True
            End If
        Catch ex As Exception
        End Try

        ' The handler is called directly so the buttons match the final selection, including an
        ' empty list where no row gets selected.
        DgvAqua_SelectionChanged(Me.dgvAttribution, New EventArgs)
    End Sub

    Private Sub DgvAqua_SelectionChanged(sender As Object, e As EventArgs) Handles dgvAttribution.SelectionChanged
        If dgvAttribution.SelectedRows.Count Then
            Me.tsBtnSupprimer.Enabled = True
            Me.tsBtnAqua.Enabled = True
            Me.tsBtnClient.Enabled = True
        Else
            Me.tsBtnSupprimer.Enabled = False
            Me.tsBtnAqua.Enabled = False
            Me.tsBtnClient.Enabled = False

        End If
    End Sub

    Private Sub DgvAqua_SortCompare(sender As Object, e As DataGridViewSortCompareEventArgs) Handles dgvAttribution.SortCompare
        ' Only the date column gets a custom comparison. Both cells are converted to dates and
        ' ordered chronologically, and Handled tells the grid to use this result. Other columns
        ' keep the default comparison.
        If e.Column.Index = colDateAtribution.Index Then
            Dim date1 As Date
            Dim date2 As Date
            date1 = Convert.ToDateTime(e.CellValue1)
            date2 = Convert.ToDateTime(e.CellValue2)
            If Date.Compare(date1, date2) > 0 Then
                e.SortResult = 1
            ElseIf Date.Compare(date1, date2) < 0 Then
                e.SortResult = -1
            Else
                e.SortResult = 0
            End If
            date1 = Nothing
            date2 = Nothing
            e.Handled = True
        End If
    End Sub

    Public Sub RefreshData(objet As Object) Implements IFormBase.RefreshData

        ' Only the looked-up name cells are rewritten, using the ids already stored in each row.
        ' Rows are neither added nor removed here.
        For idx As Integer = 0 To dgvAttribution.RowCount - 1
            Dim drAqua As DataRow() = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & dgvAttribution.Rows(idx).Cells(colNumIdAqua.Name).Value.ToString)
            dgvAttribution.Rows(idx).Cells(colNomAqua.Name).Value = drAqua(0).Item("nom").ToString
            Dim drClient As DataRow() = mainForm.Bdd1.Client.Select("numIdClient=" & dgvAttribution.Rows(idx).Cells(colNumIdClient.Name).Value.ToString)
            dgvAttribution.Rows(idx).Cells(colCivilite.Name).Value = drClient(0).Item("civilite").ToString
            dgvAttribution.Rows(idx).Cells(colNomClient.Name).Value = drClient(0).Item("nom").ToString
            dgvAttribution.Rows(idx).Cells(colPrenomClient.Name).Value = drClient(0).Item("prenom").ToString
        Next idx
    End Sub

    Private Sub TsBtnAqua_Click(sender As Object, e As EventArgs) Handles tsBtnAqua.Click
        If dgvAttribution.SelectedRows.Count Then
            ' The default instance is closed first, then given the mode and aquarium id and shown
            ' modally. Setting it to Nothing after Dispose makes the next access create a fresh
            ' default instance.
            FrmAquaDetail.Close()

            FrmAquaDetail.inputModeOuverture = Obmetor.Common.ConstantesCommunes.MODE_MODIFICATION
            FrmAquaDetail.inputValeur = dgvAttribution.SelectedRows(0).Cells(colNumIdAqua.Name).Value.ToString
            FrmAquaDetail.ShowDialog()
            FrmAquaDetail.Dispose()
            FrmAquaDetail = Nothing

        End If
    End Sub

    Private Sub TsBtnClient_Click(sender As Object, e As EventArgs) Handles tsBtnClient.Click
        If dgvAttribution.SelectedRows.Count Then
            ' Follows the same close, configure, show, dispose and reset sequence as the aquarium
            ' button, passing the client id.
            frmClientDetail.Close()

            frmClientDetail.inputModeOuverture = Obmetor.Common.ConstantesCommunes.MODE_MODIFICATION
            frmClientDetail.inputValeur = dgvAttribution.SelectedRows(0).Cells(colNumIdClient.Name).Value.ToString
            frmClientDetail.ShowDialog()
            frmClientDetail.Dispose()
            frmClientDetail = Nothing

        End If
    End Sub

    Private Sub TsBtnAqua_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAqua.EnabledChanged
        ' Keeps the context-menu item's availability in step with the toolbar button, which
        ' DgvAqua_SelectionChanged drives.
        Me.tsmiAqua.Enabled = Me.tsBtnAqua.Enabled
    End Sub

    Private Sub TsBtnClient_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnClient.EnabledChanged
        Me.tsmiClient.Enabled = Me.tsBtnClient.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        Me.tsmiSupprimer.Enabled = Me.tsBtnSupprimer.Enabled
    End Sub

    Private Sub TsmiAqua_Click(sender As Object, e As EventArgs) Handles tsmiAqua.Click
        ' Forwarding to the button gives the menu item the same selection check and behaviour.
        tsBtnAqua.PerformClick()
    End Sub

    Private Sub TsmiClient_Click(sender As Object, e As EventArgs) Handles tsmiClient.Click
        tsBtnClient.PerformClick()
    End Sub

    Private Sub TsmiSupprimer_Click(sender As Object, e As EventArgs) Handles tsmiSupprimer.Click
        tsBtnSupprimer.PerformClick()
    End Sub

    Private Sub DgvAttribution_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvAttribution.CellMouseDown
        ' A right-click on a data cell makes it the current cell before the context menu acts.
        ' Header clicks, with index -1, are ignored.
        If e.Button = MouseButtons.Right AndAlso e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgvAttribution.CurrentCell = dgvAttribution.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub

#End Region
End Class
