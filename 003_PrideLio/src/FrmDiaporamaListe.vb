' Shows the active slideshow photo records of the DiaporamaAqua table in a grouped grid, either
' for all aquariums or only for the one whose id is in inputNumIdAqua. AfficheListe rebuilds the
' grid from scratch: it makes a string-only table shaped like the grid's own columns, binds it,
' restores the column layout, reapplies the last sort and selects the first row. Each toolbar
' action that opens a detail, transfer or preview dialog calls AfficheListe again once the dialog
' closes. Sort remembers the last column and direction so that clicking the same header again
' flips the order. SelectionChanged enables the toolbar buttons by how many rows are selected, and
' the EnabledChanged handlers copy that state onto the matching menu items.
Imports System.ComponentModel
Imports Obmetor.Common.DataGridViewGroupStyleControls
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.ConstantesCommunes

Public Class FrmDiaporamaListe
    Implements Presentation.IFormBase

    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' An empty string means all aquariums. In that case the transfer commands are hidden and the
    ''' slideshow button stays disabled; otherwise the value filters the list and is passed on to
    ''' the dialogs.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty

#Region "Tri DataGrid"
    '/////////////////////////////////////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////////////////////////////
    '// Gestion du Tri d'un DataGridViewGroup                                             /////
    '///////////////////////////////////////////////////////////////////////////////////////
    Private prevColIndex As Integer = -1
    ''' <summary>
    ''' Works with prevColIndex, which starts at -1 meaning no column is sorted yet. Together they
    ''' record the last sort so a repeated click on the same header can flip its direction.
    ''' </summary>
    Private prevSortDirection As ListSortDirection = ListSortDirection.Ascending
    Private sortedColumn As DataGridViewColumn

#End Region
    Private Sub FrmDiaporamaListe_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ' F1 on this form passes the topic "Diaporama" to ExecuteShellWiki.
        ExecuteShellWiki("Diaporama", String.Empty)
    End Sub

#Region "Load"
    Private Sub FrmDiaporamaListe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If inputNumIdAqua <> String.Empty Then
            ' The first matching Aquarium row supplies the name added to the caption, so the id
            ' must exist in that table or rowsTemp(0) throws.
            Dim rowsTemp As DataRow() = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)
            Text &= " " & My.Resources.aquarium & " " & rowsTemp(0).Item("nom").ToString() & ")"
        Else
            ' Transfer is hidden on both the toolbar and the menu when no aquarium is given.
            tsBtnTransfert.Visible = False
            tsmiTransferer.Visible = False
        End If
        AfficheListe()
    End Sub
#End Region

#Region "Boutons Quitter"
    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

#End Region

#Region "Bouton Modifier"
    Private Sub TsBtnModifier_Click(sender As Object, e As EventArgs) Handles tsBtnModifier.Click
        ' The id and scroll position are saved first because AfficheListe rebinds the grid and
        ' moves the selection back to row 0; ReSelectLigneEtScrollDataGridViewGroup puts both back
        ' afterwards.
        If dgvPhotos.SelectedRows.Count <> 0 Then

            'memoriser valeur 
            Dim valeurSelectionnee As String = dgvPhotos.SelectedRows(0).Cells(numIdPhoto.Name).Value.ToString
            'memoriser position scroll
            Dim position As Integer = dgvPhotos.FirstDisplayedScrollingRowIndex

            ' The dialog pattern used throughout: close the default instance, set its inputs, show
            ' it modally, rebuild the list, then dispose it and set it to Nothing so the next
            ' access creates a new form.
            My.Forms.frmDiaporamaDetail.Close()
            My.Forms.frmDiaporamaDetail.inputModeOuverture = MODE_MODIFICATION
            My.Forms.frmDiaporamaDetail.inputValeur = dgvPhotos.SelectedRows(0).Cells(numIdPhoto.Name).Value.ToString
            My.Forms.frmDiaporamaDetail.ShowDialog()
            AfficheListe()
            My.Forms.frmDiaporamaDetail.Dispose()
            My.Forms.frmDiaporamaDetail = Nothing

            'selectionner valeur
            ReSelectLigneEtScrollDataGridViewGroup(dgvPhotos, numIdPhoto.Name, valeurSelectionnee, position)
        End If
    End Sub
#End Region

#Region "tri"

    Private Sub DgvPhotos_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPhotos.CellClick
        ' Reacts only to header clicks (RowIndex -1); ColumnIndex >= 0 leaves out the top-left
        ' corner cell. forceSort False lets a repeated click toggle the direction.
        If (e.RowIndex < 0 And e.ColumnIndex >= 0) Then
            Sort(e.ColumnIndex, ListSortDirection.Ascending, False)
        End If
    End Sub
    ''' <summary>
    ''' Chooses the direction, stores it as the new previous state, and sorts through
    ''' DataRowComparer. For example, a first click on the date header sorts it ascending; a second
    ''' click finds prevColIndex equal and prevSortDirection Ascending, so it sorts descending. With
    ''' forceSort True the given direction is kept even on the same column.
    ''' </summary>
    Private Sub Sort(columnIndex As Integer, listSortDirectionCol As ListSortDirection, forceSort As Boolean)
        Dim dir As ListSortDirection = listSortDirectionCol
        If columnIndex = prevColIndex Then
            If Not forceSort Then
                dir = If(prevSortDirection = ListSortDirection.Descending, ListSortDirection.Ascending, ListSortDirection.Descending)
            End If
        Else
            'supprimer l'icone
            Try
                ' Clears the glyph of the previously sorted column. While prevColIndex is still -1
                ' the indexer throws, and the empty Catch ignores it.
                dgvPhotos.Columns.Item(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception
            End Try

        End If
        prevColIndex = columnIndex
        prevSortDirection = dir

        ' Stored on the group template so AfficheListe can read the order back before its next
        ' rebuild.
        dgvPhotos.GroupTemplate.SortOrder = dir

        ' Every cell holds a string, because AfficheListe builds only String columns. The date
        ' column is therefore compared in "date" mode and all other columns in "string" mode.
        If columnIndex = datePhoto.Index Then
            dgvPhotos.Sort(New DataRowComparer(columnIndex, dir, "date"))
        Else
            dgvPhotos.Sort(New DataRowComparer(columnIndex, dir, "string"))
        End If

        If dir = ListSortDirection.Ascending Then
            dgvPhotos.Columns.Item(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            dgvPhotos.Columns.Item(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If
    End Sub

    Private Sub DgvPhotosCellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPhotos.CellDoubleClick
        ' Double-clicks on data cells only (not headers) reuse the modify action.
        If Not e.ColumnIndex = -1 AndAlso Not e.RowIndex = -1 Then
            TsBtnModifier_Click(dgvPhotos, Nothing)
        End If
    End Sub

#End Region

#Region "Boutons Ajouter"
    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click
        My.Forms.frmDiaporamaDetail.Close()
        ' Creation mode gets only the aquarium id and no record id.
        My.Forms.frmDiaporamaDetail.inputModeOuverture = MODE_CREATION
        My.Forms.frmDiaporamaDetail.inputNumIdAqua = inputNumIdAqua
        My.Forms.frmDiaporamaDetail.ShowDialog()
        AfficheListe()
        My.Forms.frmDiaporamaDetail.Dispose()
        My.Forms.frmDiaporamaDetail = Nothing
    End Sub
#End Region

#Region "Afficheliste"
    Private Sub AfficheListe()

        'trier
        Dim sortedColumn As DataGridViewColumn = dgvPhotos.GroupTemplate.Column
        ' Read before the rebind so the same column and order can be reapplied at the end; this
        ' local sortedColumn hides the field of the same name.
        Dim sortOrder As ListSortDirection = dgvPhotos.GroupTemplate.SortOrder

        Dim rowsTemp1 As DataRow()
        If inputNumIdAqua <> String.Empty Then
            ' Only rows with statut 'Actif' are listed; the aquarium filter adds a quoted
            ' numIdAqua match.
            rowsTemp1 = mainForm.Bdd1.DiaporamaAqua.Select("statut ='Actif' and numIdAqua ='" & inputNumIdAqua & "'")
        Else
            rowsTemp1 = mainForm.Bdd1.DiaporamaAqua.Select("statut ='Actif'")
        End If
        Dim nomAqua As String = String.Empty
        Dim tableAffiche As New DataSet()
        'definition de la table
        Dim table As DataTable = tableAffiche.Tables.Add("table")
        Dim listDataGridViewColumn As New List(Of DataGridViewColumn)
        Dim columnTable As DataColumn
        ' One String column per grid column, named after it and captioned with its header. The
        ' grid columns are also kept in listDataGridViewColumn so their settings can be restored
        ' after binding.
        For Each dataGridViewColumn As DataGridViewColumn In dgvPhotos.Columns
            columnTable = New DataColumn(dataGridViewColumn.Name, GetType(String))
            columnTable.Caption = dataGridViewColumn.HeaderText
            table.Columns.Add(columnTable)
            listDataGridViewColumn.Add(dataGridViewColumn)
        Next

        ''alimentation de la table
        For i1 As Integer = 0 To rowsTemp1.Length - 1

            'recuperation du nom aquarium
            Dim rowsTemp2 As DataRow() = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & rowsTemp1(i1).Item("numIdAqua").ToString())
            ' The first Aquarium row with this record's id gives the displayed name; the id must
            ' exist there or rowsTemp2(0) throws.
            nomAqua = rowsTemp2(0).Item("nom").ToString()
            ' Values are added by position, so the grid's columns must be ordered as photo id,
            ' aquarium id, aquarium name, date, comment, status. The date is run through SetDate
            ' with the UI culture and the comment through RtfToTxt.
            table.Rows.Add(rowsTemp1(i1).Item("numIdPhoto"), rowsTemp1(i1).Item("numIdAqua"), nomAqua,
                           SetDate(rowsTemp1(i1).Item("date").ToString(), CURRENT_CULTURE_UI),
                           RtfToTxt(rowsTemp1(i1).Item("commentaire").ToString()), rowsTemp1(i1).Item("statut"))
        Next

        dgvPhotos.BindData(tableAffiche, "table")

        'traduction
        For Each dataColumn As DataColumn In table.Columns
            ' Headers are set back from the captions saved when the table was defined.
            dgvPhotos.Columns(dataColumn.ColumnName).HeaderText = dataColumn.Caption
        Next

        'definir zones cachees taille et largeur
        For Each dgvColonneTemplate As DataGridViewColumn In listDataGridViewColumn
            ' Visibility, sizing, widths and alignment are copied back from the column objects
            ' saved before BindData.
            dgvPhotos.Columns(dgvColonneTemplate.Name).Visible = dgvColonneTemplate.Visible
            dgvPhotos.Columns(dgvColonneTemplate.Name).AutoSizeMode = dgvColonneTemplate.AutoSizeMode
            dgvPhotos.Columns(dgvColonneTemplate.Name).Width = dgvColonneTemplate.Width
            dgvPhotos.Columns(dgvColonneTemplate.Name).MinimumWidth = dgvColonneTemplate.MinimumWidth
            dgvPhotos.Columns(dgvColonneTemplate.Name).DefaultCellStyle.Alignment = dgvColonneTemplate.DefaultCellStyle.Alignment
        Next

        'mise a jour titre
        If dgvPhotos.RowCount > 1 Then
            ' The plural is used only above one, so zero rows reads "0 photo".
            gbxListePhoto.Text = dgvPhotos.RowCount.ToString() & " photos"
        Else
            gbxListePhoto.Text = dgvPhotos.RowCount.ToString() & " photo"
        End If

        ' The slideshow needs both at least one row and a specific aquarium.
        If (dgvPhotos.RowCount = 0 Or inputNumIdAqua = String.Empty) Then
            tsBtnDiaporama.Enabled = False
        Else
            tsBtnDiaporama.Enabled = True
        End If

        ' With no sorted column yet, the list is sorted by date ascending. Otherwise the previous
        ' column and order are reapplied with forceSort True, so a rebuild never flips the
        ' direction.
        If sortedColumn Is Nothing Then
            'tri par defaut
            'range par date
            Sort(datePhoto.Index, ListSortDirection.Ascending, True)
        Else
            If sortOrder = ListSortDirection.Descending Then
                Sort(sortedColumn.Index, ListSortDirection.Descending, True)
            Else
                Sort(sortedColumn.Index, ListSortDirection.Ascending, True)
            End If
        End If

        Try
            dgvPhotos.ClearSelection()
            If dgvPhotos.Rows.Count > 0 Then
                dgvPhotos.Rows(0).Selected = True
            End If
        Catch ex As Exception
        End Try
        ' Called directly so the button states match the new selection, even if setting the
        ' selection did not raise the event.
        DgvPhotos_SelectionChanged(dgvPhotos, New EventArgs())

    End Sub
#End Region

#Region "GestionBouton"
    Private Sub DgvPhotos_SelectionChanged(sender As Object, e As EventArgs) Handles dgvPhotos.SelectionChanged
        ' Several rows allow only delete and transfer; modify and duplicate need exactly one row.
        If dgvPhotos.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnTransfert.Enabled = True
        Else
            If dgvPhotos.SelectedRows.Count > 0 Then
                tsBtnModifier.Enabled = True
                tsBtnDupliquer.Enabled = True
                tsBtnSupprimer.Enabled = True
                tsBtnTransfert.Enabled = True
            Else
                tsBtnModifier.Enabled = False
                tsBtnDupliquer.Enabled = False
                tsBtnSupprimer.Enabled = False
                tsBtnTransfert.Enabled = False
            End If
        End If
    End Sub
#End Region

#Region "Bouton Supprimer"

    Private Sub TsBtnSupprimer_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimer.Click
        ' With several rows, one confirmation names the count, and SupprimerDiaporama is called on
        ' the default detail form for each id without showing it. The list is rebuilt once after
        ' the loop.
        If dgvPhotos.SelectedRows.Count > 1 Then
            'demander confirmation
            Dim question As String = My.Resources.vraimentEffacerCes
            Dim nb As Integer = dgvPhotos.SelectedRows.Count
            Dim validation As DialogResult = MessageBox.Show(String.Format(question, nb.ToString(), "photos"), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question)   'IconeQuestion
            'si ok on supprime
            If validation = Windows.Forms.DialogResult.Yes Then
                For i As Integer = 0 To dgvPhotos.SelectedRows.Count - 1
                    My.Forms.frmDiaporamaDetail.SupprimerDiaporama(CInt(dgvPhotos.SelectedRows(i).Cells(numIdPhoto.Name).Value))
                Next
                AfficheListe()
            End If
        Else
            ' A single row opens the detail dialog in deletion mode instead.
            If dgvPhotos.SelectedRows.Count > 0 Then
                My.Forms.frmDiaporamaDetail.Close()
                My.Forms.frmDiaporamaDetail.inputModeOuverture = MODE_SUPPRESSION
                My.Forms.frmDiaporamaDetail.inputValeur = dgvPhotos.SelectedRows(0).Cells(numIdPhoto.Name).Value.ToString
                My.Forms.frmDiaporamaDetail.ShowDialog()
                AfficheListe()
                My.Forms.frmDiaporamaDetail.Dispose()
                My.Forms.frmDiaporamaDetail = Nothing
            End If
        End If
    End Sub
#End Region

#Region "Bouton Dupliquer"
    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click
        If (dgvPhotos.SelectedRows.Count <> 0) Then
            My.Forms.frmDiaporamaDetail.Close()
            My.Forms.frmDiaporamaDetail.inputModeOuverture = MODE_DUPLICATION
            ' Only the first selected row is duplicated.
            My.Forms.frmDiaporamaDetail.inputValeur = dgvPhotos.SelectedRows(0).Cells(numIdPhoto.Name).Value.ToString
            My.Forms.frmDiaporamaDetail.ShowDialog()
            AfficheListe()
            My.Forms.frmDiaporamaDetail.Dispose()
            My.Forms.frmDiaporamaDetail = Nothing
        End If
    End Sub
#End Region

#Region "RefreshData"
    ''' <summary>
    ''' Refreshes the aquarium name cell of every row in place from the Aquarium table, without
    ''' rebuilding the list; the objet argument is not used.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
        'MAJ nom aquarium
        For i1 As Integer = 0 To dgvPhotos.RowCount - 1
            'recuperation du nom aquarium
            Dim rowsTemp2 As DataRow() = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & dgvPhotos.Rows(i1).Cells(numIdAqua.Name).Value.ToString())
            dgvPhotos.Rows(i1).Cells(aquarium.Name).Value = rowsTemp2(0).Item("nom").ToString()
        Next
    End Sub
#End Region

#Region "Bouton Transfert"
    Private Sub TsBtnTransfert_Click(sender As Object, e As EventArgs) Handles tsBtnTransfert.Click
        If dgvPhotos.SelectedRows.Count > 0 Then
            My.Forms.frmTransfert.Close()
            ' The id list is cleared first so ids from an earlier transfer are not carried over;
            ' all selected rows are then added.
            My.Forms.frmTransfert.inputListNumId.Clear()
            For Each ligne As DataGridViewRow In dgvPhotos.SelectedRows
                My.Forms.frmTransfert.inputListNumId.Add(ligne.Cells(numIdPhoto.Name).Value.ToString)
            Next
            My.Forms.frmTransfert.inputType = "PHOTO"
            ' The dialog is told the record type "PHOTO" and the result of AquaEauDeMer for the
            ' current aquarium.
            My.Forms.frmTransfert.inputTypeAquaMer = AquaEauDeMer(inputNumIdAqua)
            My.Forms.frmTransfert.ShowDialog()
            AfficheListe()
            My.Forms.frmTransfert.Dispose()
            My.Forms.frmTransfert = Nothing
        End If
    End Sub
#End Region

    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' These EnabledChanged handlers keep each menu item's enabled state the same as its
        ' toolbar button's.
        tsmiAjouter.Enabled = tsBtnAjouter.Enabled
    End Sub

    Private Sub TsBtnModifier_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnModifier.EnabledChanged
        tsmiModifier.Enabled = tsBtnModifier.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        tsmiSupprimer.Enabled = tsBtnSupprimer.Enabled
    End Sub

    Private Sub TsBtnTransfert_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnTransfert.EnabledChanged
        tsmiTransferer.Enabled = tsBtnTransfert.Enabled
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    Private Sub TsmiAjouter_Click(sender As Object, e As EventArgs) Handles tsmiAjouter.Click
        ' Menu items only trigger the toolbar buttons, so each action's logic lives in one
        ' handler.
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

    Private Sub TsmiTransferer_Click(sender As Object, e As EventArgs) Handles tsmiTransferer.Click
        tsBtnTransfert.PerformClick()
    End Sub

    Private Sub DgvPhotos_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvPhotos.CellMouseDown
        ' On a right-click over a data cell, that cell is made current before anything else
        ' handles the click.
        If e.Button = MouseButtons.Right AndAlso e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgvPhotos.CurrentCell = dgvPhotos.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub

    Private Sub TsBtnDiaporama_Click(sender As Object, e As EventArgs) Handles tsBtnDiaporama.Click
        ' The preview gets the current aquarium id; its button is enabled only when an aquarium is
        ' set and the list has rows.
        My.Forms.frmDiaporamaPreview.Close()
        My.Forms.frmDiaporamaPreview.inputModeOuverture = MODE_MODIFICATION
        My.Forms.frmDiaporamaPreview.inputNumIdAqua = inputNumIdAqua
        My.Forms.frmDiaporamaPreview.ShowDialog()
        AfficheListe()
        My.Forms.frmDiaporamaPreview.Dispose()
        My.Forms.frmDiaporamaPreview = Nothing
    End Sub

End Class
