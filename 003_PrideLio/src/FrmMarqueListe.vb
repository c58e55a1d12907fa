' Shows the active brand records from MainForm.Bdd1.Marque in a grid, filtered by a name search
' and an optional favourites-only checkbox, and opens FrmMarqueDetail as a modal dialog to create,
' modify, duplicate, delete or change the favourite flag of a brand. Changing the search text or
' the checkbox, or closing the detail dialog, rebuilds the list through AfficheListe. AfficheListe
' copies the matching rows into a temporary DataTable, binds it, and then reapplies the previous
' sort through Sort. Sort and AfficheListe share the sort state through prevColIndex,
' prevSortDirection, sortedColumn and the grid's GroupTemplate. SelectionChanged enables the
' toolbar buttons by selection count, and the Ajouter, Modifier, Dupliquer, Supprimer and Favoris
' buttons mirror their Enabled state onto menu items whose clicks call PerformClick on the button.
Imports Obmetor
Imports Obmetor.Common

Public Class FrmMarqueListe
    Inherits PrideLio.Presentation.FormBase
    Implements Presentation.IFormBase

#Region "Var"
    ''' <summary>
    ''' Index of the last sorted column, or -1 before any sort; Sort compares against it to decide
    ''' whether to toggle the direction or clear the old header glyph.
    ''' </summary>
    Private prevColIndex As Integer = -1
    ''' <summary>
    ''' Direction of the last sort; a repeated click on the same header flips it.
    ''' </summary>
    Private prevSortDirection As ComponentModel.ListSortDirection = ComponentModel.ListSortDirection.Ascending
    ''' <summary>
    ''' Set only when grouping is off, because GroupTemplate.Column then stays unset and
    ''' AfficheListe needs another place to find the column to re-sort.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn

#End Region

#Region "Sub et Fonctions"

    Private Sub FrmMarqueListe_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        FonctionsCommunes.ExecuteShellWiki(
                            "Marques", String.Empty)
    End Sub

    ''' <summary>
    ''' Builds the initial list with an empty search, so every active brand is shown, or every
    ''' active favourite if the checkbox starts checked.
    ''' </summary>
    Private Sub FrmMarque_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.txtRch.Text = String.Empty
        AfficheListe(Me.txtRch.Text, Me.chkAfficherFavoris.Checked)
    End Sub

    ''' <summary>
    ''' The detail form is used through its default instance: close any open copy, set the inputs,
    ''' show it modally, refresh after it returns, then dispose it and set it to Nothing so the next
    ''' access builds a fresh instance.
    ''' </summary>
    Private Sub TsBtnAjouter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnAjouter.Click
        FrmMarqueDetail.Close()
        FrmMarqueDetail.inputModeOuverture = Common.ConstantesCommunes.MODE_CREATION
        FrmMarqueDetail.ShowDialog()
        AfficheListe(Me.txtRch.Text, chkAfficherFavoris.Checked)
        FrmMarqueDetail.Dispose()
        FrmMarqueDetail = Nothing
    End Sub

    Private Sub TsBtnModifier_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnModifier.Click
        If dgvMarque.SelectedRows.Count <> 0 Then
            ' The id and the first visible row index are captured before the dialog, because
            ' AfficheListe rebinds and reselects row 0; ReSelectLigneEtScrollDataGridViewGroup
            ' uses them afterwards to restore the selection and scroll position.
            Dim idModifie As String = Me.dgvMarque.SelectedRows(0).Cells("numIdMarque").Value.ToString
            Dim i As Integer = Me.dgvMarque.FirstDisplayedScrollingRowIndex
            FrmMarqueDetail.Close()
            FrmMarqueDetail.inputModeOuverture = Common.ConstantesCommunes.MODE_MODIFICATION
            FrmMarqueDetail.inputValeur = Me.dgvMarque.SelectedRows(0).Cells("numIdMarque").Value.ToString
            FrmMarqueDetail.ShowDialog()
            AfficheListe(Me.txtRch.Text, chkAfficherFavoris.Checked)
            FrmMarqueDetail.Dispose()
            FrmMarqueDetail = Nothing
            FonctionsPrideLio.ReSelectLigneEtScrollDataGridViewGroup(Me.dgvMarque, "numIdMarque", idModifie, i)
        End If
    End Sub

    Private Sub DgvMarque_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvMarque.CellClick
        ' RowIndex -1 is the header row; ColumnIndex >= 0 leaves out the top-left corner cell.
        ' forceSort is False, so repeated clicks toggle the direction.
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then
            Sort(e.ColumnIndex, ComponentModel.ListSortDirection.Ascending, False)
        End If
    End Sub

    ''' <summary>
    ''' Example: the first click on the Nom header (prevColIndex -1) sorts Ascending, and a second
    ''' click on Nom flips prevSortDirection to Descending. AfficheListe passes forceSort True, so
    ''' the direction it passes is kept as given.
    ''' </summary>
    Private Sub Sort(ByVal columnIndex As Integer, ByVal listSortDirectionCol As ComponentModel.ListSortDirection, forceSort As Boolean)

        Dim listSortDirection As ComponentModel.ListSortDirection = listSortDirectionCol

        If columnIndex = prevColIndex Then
            If forceSort = False Then
                listSortDirection = If(prevSortDirection = ComponentModel.ListSortDirection.Descending, ComponentModel.ListSortDirection.Ascending, ComponentModel.ListSortDirection.Descending)
            End If
        Else
            Try
                ' When prevColIndex is still -1, Columns(-1) throws, and the empty Catch ignores
                ' it.
                Me.dgvMarque.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception

            End Try
        End If

        prevColIndex = columnIndex
        prevSortDirection = listSortDirection

        ' With grouping on, the sort column is kept in GroupTemplate.Column; otherwise it is kept
        ' in the sortedColumn field. In both cases the direction is kept in
        ' GroupTemplate.SortOrder.
        If Common.ConstantesCommunes.GROUPER_LISTES_MARQUES Then
            dgvMarque.GroupTemplate.Column = dgvMarque.Columns(columnIndex)
        Else
            sortedColumn = dgvMarque.Columns(columnIndex)
        End If
        dgvMarque.GroupTemplate.SortOrder = listSortDirection

        ' The favourites column holds images, so rows are compared on colFavorisString, which
        ' holds "" for a favourite and "Non" otherwise; an ascending sort therefore puts
        ' favourites first. The sort glyph still goes on the clicked column.
        If columnIndex = colFavoris.Index Then
            If Common.ConstantesCommunes.GROUPER_LISTES_MARQUES Then
                dgvMarque.GroupTemplate.Column = Me.colFavorisString
            End If
            dgvMarque.Sort(New DataRowComparer(colFavorisString.Index, listSortDirection, "string"))
        Else
            dgvMarque.Sort(New DataRowComparer(columnIndex, listSortDirection, "string"))
        End If
        If listSortDirection = ComponentModel.ListSortDirection.Ascending Then
            Me.dgvMarque.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            Me.dgvMarque.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If

    End Sub

    Private Sub TsBtnQuitter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    Private Sub AfficheListe(ByVal rch As String, ByVal favoris As Boolean)
        ' The sort state is read before rebinding so it can be reapplied afterwards; this local
        ' shadows the field and falls back to it only when grouping is off.
        Dim sortedColumn As DataGridViewColumn = dgvMarque.GroupTemplate.Column
        If sortedColumn Is Nothing AndAlso Not Common.ConstantesCommunes.GROUPER_LISTES_MARQUES Then
            sortedColumn = Me.sortedColumn
        End If
        Dim sortDirection As System.ComponentModel.ListSortDirection = dgvMarque.GroupTemplate.SortOrder

        Dim listeMarque As DataRow()
        If favoris Then
            ' Inactive rows and rows with an empty status are always excluded; favourites mode
            ' also requires favoris='O'.
            listeMarque = MainForm.Bdd1.Marque.Select("statut<>'Inactif' and statut<>'" + String.Empty + "' and favoris='O'")
        Else
            listeMarque = MainForm.Bdd1.Marque.Select("statut<>'Inactif' and statut<>'" + String.Empty + "'")
        End If

        'Création d'un dataset temporaire
        Dim myNewDataSet As DataSet = New DataSet
        Dim myNewDataTable As DataTable = myNewDataSet.Tables.Add("table")
        Dim listColumn As New List(Of DataGridViewColumn)
        'Parcourir les clonnes du datagrid pour construire les colonnes du dataset temporaire
        Dim col As DataGridViewColumn
        Dim newColumn As DataColumn
        ' The temporary table gets one column per grid column, in grid order and with the same
        ' names, so binding lines up by name. The favourites column is typed Object to hold an
        ' Image, and the rest are String. listColumn keeps the original column objects to restore
        ' their layout after binding.
        For Each col In dgvMarque.Columns
            If col.Name = Me.colFavoris.Name Then
                newColumn = New DataColumn(col.Name, GetType(Object), Nothing, MappingType.Element)
            Else
                newColumn = New DataColumn(col.Name, GetType(String), Nothing, MappingType.Element)
            End If
            newColumn.Caption = col.HeaderText
            myNewDataTable.Columns.Add(newColumn)
            listColumn.Add(col)
        Next

        'Construire le dataset
        For i As Integer = 0 To listeMarque.Length - 1
            ' Case-insensitive substring match on nom, with the search trimmed. For example, "  ab
            ' " matches "Abcd". A blank search keeps every row.
            If listeMarque(i).Item("nom").ToString.ToLower.Contains(rch.Trim.ToLower) OrElse rch.Trim = String.Empty Then
                Dim imgFavoris As Image
                ' The image Tag records the favourite state ("" means favourite, "Non" means not).
                ' The same text fills the second column of the row, and SelectionChanged reads it
                ' back.
                If listeMarque(i).Item("favoris").ToString = "O" Then
                    imgFavoris = My.Resources.favoris
                    imgFavoris.Tag = ""
                Else
                    imgFavoris = My.Resources.favorisVide
                    imgFavoris.Tag = "Non"

                End If
                ' The array is positional and must follow the order of dgvMarque.Columns: the
                ' image, its tag text, then the record fields. The commentaire field is converted
                ' from RTF to plain text for display.
                myNewDataTable.Rows.Add(New Object() {imgFavoris, imgFavoris.Tag.ToString, listeMarque(i).Item("numIdMarque"), listeMarque(i).Item("nom"), listeMarque(i).Item("adresse1"), listeMarque(i).Item("adresse2"), listeMarque(i).Item("codePostal"), listeMarque(i).Item("ville"), listeMarque(i).Item("pays"), listeMarque(i).Item("telephone"), listeMarque(i).Item("fax"), listeMarque(i).Item("url"), listeMarque(i).Item("produits"), listeMarque(i).Item("notePerso"), FonctionsCommunes.RtfToTxt(listeMarque(i).Item("commentaire").ToString), listeMarque(i).Item("statut")})
            End If
        Next

        'Binding sur des colonnes du datagrid
        dgvMarque.BindData(myNewDataSet, "table")

        'Renommer les columns header 
        Dim dataCol As DataColumn
        ' After binding, each header gets back the caption copied from the original header text.
        For Each dataCol In myNewDataTable.Columns
            If Me.dgvMarque.Columns(dataCol.ColumnName) IsNot Nothing Then
                Me.dgvMarque.Columns(dataCol.ColumnName).HeaderText = dataCol.Caption
            End If
        Next

        ' Visibility, sizing and alignment are copied back from the original column objects so the
        ' rebind keeps the designer layout.
        For Each gridCol As DataGridViewColumn In listColumn
            If Me.dgvMarque.Columns(gridCol.Name) IsNot Nothing Then
                dgvMarque.Columns(gridCol.Name).Visible = gridCol.Visible
                dgvMarque.Columns(gridCol.Name).AutoSizeMode = gridCol.AutoSizeMode
                Me.dgvMarque.Columns(gridCol.Name).Width = gridCol.Width
                Me.dgvMarque.Columns(gridCol.Name).MinimumWidth = gridCol.MinimumWidth
                Me.dgvMarque.Columns(gridCol.Name).DefaultCellStyle.Alignment = gridCol.DefaultCellStyle.Alignment
            End If
        Next

        ' The plural label is used for more than one row, and the singular label for 0 or 1.
        If dgvMarque.RowCount > 1 Then
            gbxListeMarque.Text = dgvMarque.RowCount.ToString + " " + My.Resources.marquePluriel
        Else
            gbxListeMarque.Text = dgvMarque.RowCount.ToString + " " + My.Resources.marqueSingulier
        End If


        ' With no previous sort column, the list sorts by Nom ascending. Otherwise it reapplies
        ' the same column and direction with forceSort True, so a list last sorted by ville
        ' descending stays that way after a search keystroke.
        If sortedColumn Is Nothing Then
            Sort(Nom.Index, ComponentModel.ListSortDirection.Ascending, True)
        Else
            If sortDirection = ComponentModel.ListSortDirection.Descending Then
                Sort(sortedColumn.Index, ComponentModel.ListSortDirection.Descending, True)
            Else
                Sort(sortedColumn.Index, ComponentModel.ListSortDirection.Ascending, True)
            End If
        End If

        ' Selects the first row if there is one; any exception while changing the selection is
        ' ignored.
        Try
            dgvMarque.ClearSelection()
            If dgvMarque.Rows.Count > 0 Then
                dgvMarque.Rows(0).Selected = True
            End If
        Catch ex As Exception

        End Try

        ' Called directly so the toolbar and menu states match the new selection.
        DgvMarque_SelectionChanged(dgvMarque, New EventArgs)
    End Sub

    Private Sub DgvMarque_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvMarque.CellDoubleClick
        ' Only data cells count; header and row-header double-clicks are ignored. The action is
        ' the same as Modifier.
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then
            TsBtnModifier_Click(dgvMarque, Nothing)
        End If
    End Sub

    Private Sub DgvMarque_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles dgvMarque.CellFormatting
    End Sub

#End Region

#Region "Contrôles"
    Private Sub DgvMarque_SelectionChanged(sender As Object, e As EventArgs) Handles dgvMarque.SelectionChanged
        ' Several rows selected: only deletion is allowed. One row: all actions are enabled and
        ' the favourite button's label is set. No selection: everything is disabled.
        If dgvMarque.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnFavoris.Enabled = False
        ElseIf dgvMarque.SelectedRows IsNot Nothing AndAlso dgvMarque.SelectedRows.Count > 0 Then
            tsBtnModifier.Enabled = True
            tsBtnDupliquer.Enabled = True
            tsBtnSupprimer.Enabled = True
            tsBtnFavoris.Enabled = True
            If dgvMarque.SelectedRows(0).Cells(colFavoris.Name).Value IsNot Nothing Then
                ' An empty Tag means the brand is already a favourite, so the button offers to
                ' remove it.
                If DirectCast(dgvMarque.SelectedRows(0).Cells(colFavoris.Name).Value, Drawing.Bitmap).Tag.ToString = "" Then
                    tsBtnFavoris.Text = My.Resources.retirerFavoris
                    tsBtnFavoris.Image = My.Resources.favorisVide
                Else
                    tsBtnFavoris.Text = My.Resources.ajouterFavoris
                    tsBtnFavoris.Image = My.Resources.favoris
                End If
            End If
        Else
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = False
            tsBtnFavoris.Enabled = False
        End If
    End Sub

    Private Sub TsBtnSupprimer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnSupprimer.Click
        ' A multi-row delete asks one confirmation and calls SupprimerMarque for each selected id
        ' without opening the dialog, then rebuilds the list once.
        If dgvMarque.SelectedRows.Count > 1 Then
            If MessageBox.Show(String.Format(My.Resources.vraimentEffacerCes,
                                            dgvMarque.SelectedRows.Count.ToString,
                                            "marques"),
                                My.Resources.confirmation,
                                MessageBoxButtons.YesNo,
                                MessageBoxIcon.Question) = DialogResult.Yes Then
                For i As Integer = 0 To dgvMarque.SelectedRows.Count - 1
                    FrmMarqueDetail.SupprimerMarque(CInt(dgvMarque.SelectedRows(i).Cells("numIdMarque").Value))
                Next
                AfficheListe(Me.txtRch.Text, chkAfficherFavoris.Checked)
            End If
        ElseIf dgvMarque.SelectedRows.Count > 0 Then
            ' A single-row delete goes through the detail dialog in deletion mode.
            FrmMarqueDetail.Close()
            FrmMarqueDetail.inputModeOuverture = Common.ConstantesCommunes.MODE_SUPPRESSION
            FrmMarqueDetail.inputValeur = Me.dgvMarque.SelectedRows(0).Cells("numIdMarque").Value.ToString
            FrmMarqueDetail.ShowDialog()
            AfficheListe(Me.txtRch.Text, chkAfficherFavoris.Checked)
            FrmMarqueDetail.Dispose()
            FrmMarqueDetail = Nothing
        End If
    End Sub

    Private Sub TxtRch_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtRch.TextChanged
        ' Each text change rebuilds the whole list from the table.
        AfficheListe(Me.txtRch.Text, Me.chkAfficherFavoris.Checked)
    End Sub

    Private Sub BtnReinitialiser_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReinitialiser.Click
        ' Clearing a non-empty search also raises TextChanged, so the list may be rebuilt twice
        ' here.
        Me.txtRch.Text = String.Empty
        AfficheListe(Me.txtRch.Text, Me.chkAfficherFavoris.Checked)
    End Sub

    Private Sub TsBtnDupliquer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnDupliquer.Click
        'Vérifie que la liste n'est pas vide
        If dgvMarque.SelectedRows.Count <> 0 Then
            FrmMarqueDetail.Close()
            ' Opens the selected brand in duplication mode and refreshes the list after the dialog
            ' closes.
            FrmMarqueDetail.inputModeOuverture = Common.ConstantesCommunes.MODE_DUPLICATION
            FrmMarqueDetail.inputValeur = Me.dgvMarque.SelectedRows(0).Cells("numIdMarque").Value.ToString
            FrmMarqueDetail.ShowDialog()
            AfficheListe(Me.txtRch.Text, chkAfficherFavoris.Checked)
            FrmMarqueDetail.Dispose()
            FrmMarqueDetail = Nothing
        End If
    End Sub

    Private Sub TsBtnFavoris_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnFavoris.Click
        'Vérifie que la liste n'est pas vide
        If dgvMarque.SelectedRows.Count <> 0 Then
            ' Like Modifier, the id and scroll position are captured before the dialog so they can
            ' be restored after the list is rebuilt.
            Dim idModifie As String = Me.dgvMarque.SelectedRows(0).Cells("numIdMarque").Value.ToString
            Dim i As Integer = Me.dgvMarque.FirstDisplayedScrollingRowIndex
            FrmMarqueDetail.Close()
            FrmMarqueDetail.inputModeOuverture = Common.ConstantesCommunes.MODE_FAVORIS
            FrmMarqueDetail.inputValeur = Me.dgvMarque.SelectedRows(0).Cells("numIdMarque").Value.ToString
            FrmMarqueDetail.ShowDialog()
            AfficheListe(Me.txtRch.Text, chkAfficherFavoris.Checked)
            FrmMarqueDetail.Dispose()
            FrmMarqueDetail = Nothing
            FonctionsPrideLio.ReSelectLigneEtScrollDataGridViewGroup(Me.dgvMarque, "numIdMarque", idModifie, i)
        End If
    End Sub

    Private Sub ChkAfficherFavoris_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkAfficherFavoris.CheckedChanged
        ' Switches between all active brands and favourites only, keeping the current search.
        AfficheListe(Me.txtRch.Text, Me.chkAfficherFavoris.Checked)
    End Sub

    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub

    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' Each EnabledChanged handler copies the toolbar button's Enabled state to the matching
        ' menu item, so both follow SelectionChanged.
        tsmiAjouter.Enabled = tsBtnAjouter.Enabled
    End Sub

    Private Sub TsBtnModifier_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnModifier.EnabledChanged
        tsmiModifier.Enabled = tsBtnModifier.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        tsmiSupprimer.Enabled = tsBtnSupprimer.Enabled
    End Sub

    Private Sub TsBtnTransfert_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnFavoris.EnabledChanged
        tsmiFavoris.Enabled = tsBtnFavoris.Enabled
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    Private Sub TsmiAjouter_Click(sender As Object, e As EventArgs) Handles tsmiAjouter.Click
        ' Menu items only forward to their toolbar button, so both paths run the same handler.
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

    Private Sub TsmiTransferer_Click(sender As Object, e As EventArgs) Handles tsmiFavoris.Click
        tsBtnFavoris.PerformClick()
    End Sub

    Private Sub DgvMarque_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvMarque.CellMouseDown
        ' Right-clicking a data cell makes it the current cell, so later actions target the row
        ' under the pointer.
        If e.Button = MouseButtons.Right AndAlso e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            Me.dgvMarque.CurrentCell = Me.dgvMarque.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub
#End Region

End Class
