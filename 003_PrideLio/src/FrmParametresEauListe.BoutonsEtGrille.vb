' Handles the toolbar, context-menu and grid events of the form that lists the measurements in
' dgvMesures for the aquarium chosen in cbxAquarium. Add, modify, duplicate and single-row delete
' each open the default instance of FrmParametresEauDetail modally, passing a mode constant, the
' aquarium id and, except for add, the selected row's numIdParametreEau, and then reload the grid
' through AfficheListeParametreEau. The grid selection decides which toolbar buttons are enabled.
' Each button's EnabledChanged handler copies that state to its context-menu twin, whose Click
' only performs the button's click. The graph, compatibility and threshold forms are opened the
' same way, using the aquarium name and id.
Imports System.Windows.Forms
Imports Obmetor.Common.ConstantesCommunes

Partial Public Class FrmParametresEauListe : Inherits Presentation.FormBase : Implements Presentation.IFormBase

    ''' <summary>
    ''' Opens the detail form in creation mode for the current aquarium. No row id is passed.
    ''' </summary>
    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click
        ' The default instance is closed, given its inputs, shown modally, then disposed and set
        ' to Nothing. Setting it to Nothing makes the next use of the default instance start from
        ' a fresh form rather than one holding earlier inputs.
        FrmParametresEauDetail.Close()

        FrmParametresEauDetail.inputModeOuverture = MODE_CREATION
        FrmParametresEauDetail.inputNumIdAqua = cbxAquarium.SelectedValue.ToString
        FrmParametresEauDetail.ShowDialog()
        ' The grid is reloaded whatever the dialog result, so a newly saved measurement appears.
        AfficheListeParametreEau()

        FrmParametresEauDetail.Dispose()
        FrmParametresEauDetail = Nothing
    End Sub

    Private Sub TsBtnSupprimer_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimer.Click
        ' When several rows are selected, the rows are deleted directly through
        ' SupprimerParametresEau after one confirmation. The detail form is never shown.
        If dgvMesures.SelectedRows.Count > 1 Then
            If MessageBox.Show(String.Format(My.Resources.vraimentEffacerCes, dgvMesures.SelectedRows.Count.ToString, My.Resources.mesurePluriel), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                For i As Integer = 0 To dgvMesures.SelectedRows.Count - 1
                    ' Each row has its own Try, so a failure on one row is reported and the loop
                    ' moves on to the remaining rows.
                    Try
                        FrmParametresEauDetail.SupprimerParametresEau(dgvMesures.SelectedRows(i).Cells("numIdParametreEau").Value)
                    Catch ex As Exception
                        MsgBox("Erreur lors de la suppression de plusieurs lignes." & vbCrLf & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Obmetor.Common.ConstantesCommunes.ERREUR_TECHNIQUE)
                    End Try
                Next
                ' The grid is reloaded only once, after every selected row has been processed.
                AfficheListeParametreEau()
            End If
        ElseIf dgvMesures.SelectedRows.Count > 0 Then
            ' With exactly one row selected, deletion is left to the detail form opened in
            ' deletion mode with that row's id. A failure while reading the id or showing the form
            ' is reported, and the list is still reloaded.
            FrmParametresEauDetail.Close()

            FrmParametresEauDetail.inputModeOuverture = MODE_SUPPRESSION
            FrmParametresEauDetail.inputNumIdAqua = cbxAquarium.SelectedValue.ToString
            Try
                FrmParametresEauDetail.inputValeur = dgvMesures.SelectedRows(0).Cells("numIdParametreEau").Value.ToString
                FrmParametresEauDetail.ShowDialog()
            Catch ex As Exception
                MsgBox("Erreur lors de la suppression de la ligne." & vbCrLf & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Obmetor.Common.ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try
            AfficheListeParametreEau()
            FrmParametresEauDetail.Dispose()
            FrmParametresEauDetail = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Opens the first selected row in modification mode. After the dialog closes, it restores the
    ''' selection and the scroll position that the reload would otherwise lose.
    ''' </summary>
    Private Sub TsBtnModifier_Click(sender As Object, e As EventArgs) Handles tsBtnModifier.Click
        If dgvMesures.SelectedRows.Count <> 0 Then

            ' The row id and the index of the first visible row are captured before the reload.
            ' ReSelectLigneEtScroll can then find the same measurement again and scroll back to
            ' where the user was.
            Dim numId As String = dgvMesures.SelectedRows(0).Cells("numIdParametreEau").Value.ToString
            Dim rowindex As Integer = dgvMesures.FirstDisplayedScrollingRowIndex

            FrmParametresEauDetail.Close()

            FrmParametresEauDetail.inputModeOuverture = MODE_MODIFICATION
            FrmParametresEauDetail.inputNumIdAqua = cbxAquarium.SelectedValue.ToString
            FrmParametresEauDetail.inputValeur = dgvMesures.SelectedRows(0).Cells("numIdParametreEau").Value.ToString

            FrmParametresEauDetail.ShowDialog()
            AfficheListeParametreEau()
            FrmParametresEauDetail.Dispose()
            FrmParametresEauDetail = Nothing
            ReSelectLigneEtScroll(dgvMesures, "numIdParametreEau", numId, rowindex)

        End If
    End Sub

    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Close()
    End Sub

    ''' <summary>
    ''' Header cells report index -1 and are ignored. A double-click on a data cell reuses the
    ''' modify handler, which works on SelectedRows(0) rather than on e.RowIndex.
    ''' </summary>
    Private Sub DgvMesures_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMesures.CellDoubleClick

        If (e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1) Then
            TsBtnModifier_Click(Me.dgvMesures, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' A multi-row selection allows only deletion, a single row allows every command, and no
    ''' selection disables them all. The EnabledChanged handlers below pass these states on to the
    ''' context menu.
    ''' </summary>
    Private Sub DgvMesures_SelectionChanged(sender As Object, e As EventArgs) Handles dgvMesures.SelectionChanged
        If dgvMesures.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True

            btnGraphCompatibilite.Enabled = False
        ElseIf dgvMesures.SelectedRows.Count > 0 Then
            tsBtnModifier.Enabled = True
            tsBtnDupliquer.Enabled = True
            tsBtnSupprimer.Enabled = True

            btnGraphCompatibilite.Enabled = True
        Else
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = False

            btnGraphCompatibilite.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the graph form for the chosen aquarium. It does not depend on the grid selection.
    ''' </summary>
    Private Sub BtnGraphique_Click(sender As Object, e As EventArgs) Handles btnGraphique.Click
        frmParametresEauGraphique.Close()
        frmParametresEauGraphique.inputNomAqua = cbxAquarium.Text
        frmParametresEauGraphique.inputNumIdAqua = cbxAquarium.SelectedValue.ToString
        frmParametresEauGraphique.ShowDialog()
        frmParametresEauGraphique.Dispose()
        frmParametresEauGraphique = Nothing
    End Sub

    Private Sub DgvMesures_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMesures.CellContentClick

    End Sub

    ''' <summary>
    ''' Sorts the date column chronologically by converting both cells to DateTime instead of
    ''' comparing their text. A string comparison would order the cells by their leading characters.
    ''' </summary>
    Private Sub DgvMesures_SortCompare(sender As Object, e As DataGridViewSortCompareEventArgs) Handles dgvMesures.SortCompare
        If e.Column.Index = DateDataGridViewTextBoxColumn.Index Then

            ' Convert.ToDateTime returns DateTime.MinValue for Nothing, so empty cells sort first
            ' in ascending order.
            Dim cellValue1 As DateTime = Convert.ToDateTime(e.CellValue1)
            Dim cellValue2 As DateTime = Convert.ToDateTime(e.CellValue2)

            If cellValue1 > cellValue2 Then
                e.SortResult = 1
            ElseIf cellValue1 < cellValue2 Then
                e.SortResult = -1
            Else
                e.SortResult = 0
            End If

            cellValue1 = Nothing
            cellValue2 = Nothing

            ' Handled must be True for the grid to use SortResult. Other columns keep the grid's
            ' default comparison.
            e.Handled = True
        End If
    End Sub

    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click
        If dgvMesures.SelectedRows.Count <> 0 Then

            FrmParametresEauDetail.Close()

            FrmParametresEauDetail.inputModeOuverture = MODE_DUPLICATION
            FrmParametresEauDetail.inputNumIdAqua = cbxAquarium.SelectedValue.ToString
            FrmParametresEauDetail.inputValeur = dgvMesures.SelectedRows(0).Cells("numIdParametreEau").Value.ToString

            FrmParametresEauDetail.ShowDialog()
            AfficheListeParametreEau()
            FrmParametresEauDetail.Dispose()
            FrmParametresEauDetail = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Rebinds the aquarium combo to the active aquarium rows, sorted by name, from the shared data
    ''' set on mainForm.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
    End Sub

    ''' <summary>
    ''' Opens the compatibility graph in fish mode, passing the temperature, pH, GH and GH unit of
    ''' the first selected row.
    ''' </summary>
    Private Sub PoissonsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PoissonsToolStripMenuItem.Click
        frmParametresEauGraphiqueCompatibilite.Close()
        frmParametresEauGraphiqueCompatibilite.inputNomAqua = cbxAquarium.Text
        frmParametresEauGraphiqueCompatibilite.inputNumIdAqua = cbxAquarium.SelectedValue.ToString
        frmParametresEauGraphiqueCompatibilite.inputPoissonsPlantes = "POISSONS"

        ' Each value is read in its own Try. With no row selected or an empty cell, that value
        ' alone falls back to 0, or to DGH for the unit, and the others are still passed.
        Try
            frmParametresEauGraphiqueCompatibilite.inputTemp = dgvMesures.SelectedRows(0).Cells(tempDataGridViewTextBoxColumn.Name).Value.ToString
        Catch ex As Exception
            frmParametresEauGraphiqueCompatibilite.inputTemp = 0
        End Try
        Try
            frmParametresEauGraphiqueCompatibilite.inputpH = dgvMesures.SelectedRows(0).Cells(PHDataGridViewTextBoxColumn.Name).Value.ToString
        Catch ex As Exception
            frmParametresEauGraphiqueCompatibilite.inputpH = 0
        End Try
        Try
            frmParametresEauGraphiqueCompatibilite.inputGH = dgvMesures.SelectedRows(0).Cells(GHDataGridViewTextBoxColumn.Name).Value.ToString
        Catch ex As Exception
            frmParametresEauGraphiqueCompatibilite.inputGH = 0
        End Try
        Try
            frmParametresEauGraphiqueCompatibilite.inputUnitGH = dgvMesures.SelectedRows(0).Cells(Me.colUniteGH.Name).Value.ToString
        Catch ex As Exception
            frmParametresEauGraphiqueCompatibilite.inputUnitGH = DGH
        End Try

        frmParametresEauGraphiqueCompatibilite.ShowDialog()
        frmParametresEauGraphiqueCompatibilite.Dispose()
        frmParametresEauGraphiqueCompatibilite = Nothing
    End Sub

    ''' <summary>
    ''' Same flow as the fish handler, except the compatibility graph is opened in plant mode.
    ''' </summary>
    Private Sub PlantesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlantesToolStripMenuItem.Click
        frmParametresEauGraphiqueCompatibilite.Close()
        frmParametresEauGraphiqueCompatibilite.inputNomAqua = cbxAquarium.Text
        frmParametresEauGraphiqueCompatibilite.inputNumIdAqua = cbxAquarium.SelectedValue.ToString
        frmParametresEauGraphiqueCompatibilite.inputPoissonsPlantes = "PLANTES"
        Try
            frmParametresEauGraphiqueCompatibilite.inputTemp = dgvMesures.SelectedRows(0).Cells(tempDataGridViewTextBoxColumn.Name).Value.ToString
        Catch ex As Exception
            frmParametresEauGraphiqueCompatibilite.inputTemp = 0
        End Try
        Try
            frmParametresEauGraphiqueCompatibilite.inputpH = dgvMesures.SelectedRows(0).Cells(PHDataGridViewTextBoxColumn.Name).Value.ToString
        Catch ex As Exception
            frmParametresEauGraphiqueCompatibilite.inputpH = 0
        End Try
        Try
            frmParametresEauGraphiqueCompatibilite.inputGH = dgvMesures.SelectedRows(0).Cells(GHDataGridViewTextBoxColumn.Name).Value.ToString
        Catch ex As Exception
            frmParametresEauGraphiqueCompatibilite.inputGH = 0
        End Try
        Try
            frmParametresEauGraphiqueCompatibilite.inputUnitGH = dgvMesures.SelectedRows(0).Cells(Me.colUniteGH.Name).Value.ToString
        Catch ex As Exception
            frmParametresEauGraphiqueCompatibilite.inputUnitGH = DGH
        End Try

        frmParametresEauGraphiqueCompatibilite.ShowDialog()
        frmParametresEauGraphiqueCompatibilite.Dispose()
        frmParametresEauGraphiqueCompatibilite = Nothing
    End Sub

    ''' <summary>
    ''' Opens the threshold form for the chosen aquarium, then reloads the grid after the dialog
    ''' closes.
    ''' </summary>
    Private Sub BtnSeuils_Click(sender As Object, e As EventArgs) Handles btnSeuils.Click
        FrmParametresEauSeuils.Close()
        FrmParametresEauSeuils.inputNomAqua = cbxAquarium.Text
        FrmParametresEauSeuils.inputNumIdAqua = cbxAquarium.SelectedValue.ToString
        FrmParametresEauSeuils.ShowDialog()
        AfficheListeParametreEau()
        FrmParametresEauSeuils.Dispose()
        FrmParametresEauSeuils = Nothing

    End Sub

    ''' <summary>
    ''' Gives the GH and KH cells a tooltip that shows the unit stored in the same row's colUniteGH
    ''' or colUniteKH cell. The tooltip is set only when the displayed value is not Nothing.
    ''' </summary>
    Private Sub DgvMesures_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvMesures.CellFormatting
        If dgvMesures.Columns(e.ColumnIndex).Name = Me.GHDataGridViewTextBoxColumn.Name Then
            If e.Value IsNot Nothing Then dgvMesures.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvMesures.Rows(e.RowIndex).Cells(colUniteGH.Name).Value.ToString
        End If
        If dgvMesures.Columns(e.ColumnIndex).Name = Me.KHDataGridViewTextBoxColumn.Name Then
            If e.Value IsNot Nothing Then dgvMesures.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvMesures.Rows(e.RowIndex).Cells(colUniteKH.Name).Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' These EnabledChanged handlers keep each context-menu item in step with its toolbar
    ''' counterpart. The menu therefore follows the selection rules in DgvMesures_SelectionChanged
    ''' without repeating them.
    ''' </summary>
    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        tsmiAjouter.Enabled = tsBtnAjouter.Enabled
    End Sub

    Private Sub TsBtnModifier_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnModifier.EnabledChanged
        tsmiModifier.Enabled = tsBtnModifier.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        tsmiSupprimer.Enabled = tsBtnSupprimer.Enabled
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    Private Sub TsBtnAttribution_EnabledChanged(sender As Object, e As EventArgs) Handles btnGraphCompatibilite.EnabledChanged
        tsmiGraphiqueCompatibilite.Enabled = btnGraphCompatibilite.Enabled
    End Sub

    Private Sub PoissonsToolStripMenuItem_EnabledChanged(sender As Object, e As EventArgs) Handles PoissonsToolStripMenuItem.EnabledChanged
        tsmiPoissonsCompatibilite.Enabled = PoissonsToolStripMenuItem.Enabled
    End Sub

    Private Sub PlantesToolStripMenuItem_EnabledChanged(sender As Object, e As EventArgs) Handles PlantesToolStripMenuItem.EnabledChanged
        tsmiPlantesCompatibilite.Enabled = PlantesToolStripMenuItem.Enabled
    End Sub

    ''' <summary>
    ''' Each context-menu item calls PerformClick on its toolbar counterpart, so both paths run the
    ''' same handler.
    ''' </summary>
    Private Sub TsmiAjouter_Click(sender As Object, e As EventArgs) Handles tsmiAjouter.Click
        tsBtnAjouter.PerformClick()
    End Sub

    Private Sub TsmiModifier_Click(sender As Object, e As EventArgs) Handles tsmiModifier.Click
        tsBtnModifier.PerformClick()
    End Sub

    Private Sub TsmiDupliquer_Click(sender As Object, e As EventArgs) Handles tsmiDupliquer.Click
        tsBtnDupliquer.PerformClick()
    End Sub

    Private Sub TsmiSupprimer_Click(sender As Object, e As EventArgs) Handles tsmiSupprimer.Click
        tsBtnSupprimer.PerformClick()
    End Sub

    Private Sub TsmiPoissonsCompatibilite_Click(sender As Object, e As EventArgs) Handles tsmiPoissonsCompatibilite.Click
        PoissonsToolStripMenuItem.PerformClick()
    End Sub

    Private Sub TsmiPlantesCompatibilite_Click(sender As Object, e As EventArgs) Handles tsmiPlantesCompatibilite.Click
        PlantesToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Right-clicking a data cell makes it the current cell, so the row under the pointer becomes
    ''' the one the context-menu commands use. Header clicks, where an index is -1, are skipped.
    ''' </summary>
    Private Sub DgvMesures_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvMesures.CellMouseDown
        If e.Button = MouseButtons.Right AndAlso (e.ColumnIndex >= 0 And e.RowIndex >= 0) Then
            dgvMesures.CurrentCell = dgvMesures.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub

End Class
