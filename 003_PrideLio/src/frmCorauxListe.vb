' Lists the corals of one aquarium, or of all aquariums, in a grid and opens the detail and
' transfer dialogs from it. On each load or dialog close, AfficheListe rebuilds a local table from
' the shared database rows, binds it, and reapplies the last sort through Sort. Sort stores the
' column and direction in the grid's group template or in sortedColumn, and AfficheListe reads
' them back before rebinding. The toolbar buttons are enabled from the selection count, and each
' menu item follows its button's enabled state and forwards its click to it.
Imports System.ComponentModel
Imports Obmetor.Common
Imports PrideLio.FonctionsPrideLio
Imports Obmetor.Common.FonctionsCommunes
Public Class frmCorauxListe
    Implements PrideLio.Presentation.IFormBase
    'informations à regarder
    'http://www.vbforums.com/showthread.php?t=574510

    Private prevColIndex As Integer = -1 'http://www.cyberforum.ru/vb-net/thread1251256.html
    Private prevSortDirection As ListSortDirection = ListSortDirection.Ascending
    ''' <summary>
    ''' Column last sorted when grouping is off; AfficheListe reads it back so a reload keeps that
    ''' sort.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn
    ' State icons loaded once and shared by every row of every reload.
    Private ReadOnly imgServiceOK As Image = My.Resources.ServiceOK
    Private ReadOnly imgServiceKO As Image = My.Resources.ServiceKO
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Aquarium id to filter on; when empty, every aquarium's corals are listed and the transfer
    ''' button is hidden.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    Private Sub FrmCorauxListe_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Coraux", String.Empty)
    End Sub

#Region "FORM LOAD"
    Private Sub FrmCorauxListe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If inputNumIdAqua <> String.Empty Then
            ' Reads the name from the first aquarium row matching the id, for the window title.
            Dim nomAquarium As String = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0)("nom").ToString
            Me.Text = Me.Text & " " & My.Resources.aquarium & " " & nomAquarium & ")"
        Else
            tsBtnTransfert.Visible = False
        End If
        AfficheListe()
    End Sub
#End Region
#Region "FORM CLOSE"
    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub
#End Region
#Region "FORM EDIT"
    ''' <summary>
    ''' Opens the detail dialog in edit mode for the first selected coral.
    ''' </summary>
    Private Sub TsBtnModifier_Click(sender As Object, e As EventArgs) Handles tsBtnModifier.Click
        If dgvCoraux.SelectedRows.Count = 0 Then Exit Sub
        ' The id and the top visible row are saved before the dialog, because AfficheListe
        ' rebuilds the grid and selects row 0; the call at the end uses them to select the same
        ' coral and restore the scroll.
        Dim numId As String = dgvCoraux.SelectedRows(0).Cells(numIdCoraux.Name).Value.ToString
        Dim selectedRowIndex As Integer = dgvCoraux.FirstDisplayedScrollingRowIndex
        ' Closing, filling inputs, showing, disposing and then setting to Nothing makes the next
        ' use of the default form instance start from a fresh form.
        frmCorauxDetail.Close()
        frmCorauxDetail.inputModeOuverture = MODE_MODIFICATION
        frmCorauxDetail.inputValeur = dgvCoraux.SelectedRows(0).Cells(numIdCoraux.Name).Value.ToString
        frmCorauxDetail.ShowDialog()
        AfficheListe()
        frmCorauxDetail.Dispose()
        frmCorauxDetail = Nothing
        Call ReSelectLigneEtScrollDataGridViewGroup(dgvCoraux, numIdCoraux.Name, numId, selectedRowIndex)
    End Sub
    Private Sub DgvCorauxCellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvCoraux.CellDoubleClick
        ' A column or row index of -1 is a header cell, which must not open the editor.
        If e.ColumnIndex = -1 OrElse e.RowIndex = -1 Then Exit Sub
        TsBtnModifier_Click(dgvCoraux, Nothing)
    End Sub
#End Region
#Region "FORM COLUMN CLICK SORT"
    Private Sub DgvCoraux_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvCoraux.CellClick
        ' A row index below zero means the column header was clicked; Sort flips the direction
        ' itself when the same column is clicked again.
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then
            Sort(e.ColumnIndex, ListSortDirection.Ascending, False)
        End If
    End Sub
    ''' <summary>
    ''' Sorts the grid on one column and sets its header arrow. Without forceSort, a second call on
    ''' the same column reverses the stored direction: clicking column 3 twice gives Ascending, then
    ''' Descending. With forceSort, the requested direction is kept, which AfficheListe needs to
    ''' restore a sort exactly.
    ''' </summary>
    Private Sub Sort(ByVal columnIndex As Integer, ByVal listSortDirectionCol As ListSortDirection, ByVal forceSort As Boolean)

        Dim listSortDirection = listSortDirectionCol

        If columnIndex = prevColIndex Then
            If Not forceSort Then listSortDirection = If(prevSortDirection = ListSortDirection.Descending, ListSortDirection.Ascending, ListSortDirection.Descending)
        Else
            ' On the first sort prevColIndex is -1, so the indexer throws and the empty Catch just
            ' skips clearing the old arrow.
            Try
                dgvCoraux.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception
            End Try

        End If

        prevColIndex = columnIndex
        prevSortDirection = listSortDirection

        ' The sort column is stored in the group template when grouping is on, otherwise in
        ' sortedColumn, and the direction is always stored in the group template; AfficheListe
        ' reads these back to re-sort after a reload.
        If GROUPER_LISTES_CORAUX Then
            dgvCoraux.GroupTemplate.Column = dgvCoraux.Columns(columnIndex)
        Else
            sortedColumn = dgvCoraux.Columns(columnIndex)
        End If
        dgvCoraux.GroupTemplate.SortOrder = listSortDirection

        'select case
        Select Case columnIndex
            Case dateAchat.Index, colDatDeces.Index
                dgvCoraux.Sort(New DataRowComparer(columnIndex, listSortDirection, "date"))
            Case prix.Index, taille.Index
                dgvCoraux.Sort(New DataRowComparer(columnIndex, listSortDirection, "integer"))
            ' The state column holds images, so sorting and grouping use the text label column
            ' instead; AfficheListe maps that column back to colEtat so a reload comes through
            ' this branch again.
            Case colEtat.Index
                If GROUPER_LISTES_CORAUX Then dgvCoraux.GroupTemplate.Column = colEtatString
                dgvCoraux.Sort(New DataRowComparer(colEtatString.Index, listSortDirection, "string"))
            Case Else
                dgvCoraux.Sort(New DataRowComparer(columnIndex, listSortDirection, "string"))
        End Select

        If listSortDirection = ListSortDirection.Ascending Then
            Me.dgvCoraux.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            Me.dgvCoraux.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If

    End Sub
#End Region
#Region "FORM NEW"
    ''' <summary>
    ''' Opens the detail dialog to create a coral, passing the current aquarium id, then reloads the
    ''' list.
    ''' </summary>
    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click
        frmCorauxDetail.Close()
        frmCorauxDetail.inputModeOuverture = MODE_CREATION
        frmCorauxDetail.inputNumIdAqua = inputNumIdAqua
        frmCorauxDetail.ShowDialog()
        AfficheListe()
        frmCorauxDetail.Dispose()
        frmCorauxDetail = Nothing
    End Sub
#End Region
#Region "FORM LIST DATA"
    'permet d'avoir dans la BDD source, la colonne entière. l'autre solution à re-implémenter est
    'si la valeur entrée est différente pour toutes les lignes alors supprimer la colonne de la liste.
    Private Sub AfficheListe()
        ''on stocke les propriétés en cours du trie
        'http://stackoverflow.com/questions/32473524/preserve-datagridview-column-sort-after-refresh
        Dim groupByColumn = dgvCoraux.GroupTemplate.Column
        If groupByColumn Is Nothing AndAlso Not GROUPER_LISTES_CORAUX Then
            groupByColumn = sortedColumn
        End If
        If groupByColumn IsNot Nothing AndAlso groupByColumn.Name = colEtatString.Name Then groupByColumn = colEtat

        Dim sortOrder = dgvCoraux.GroupTemplate.SortOrder

        Dim datarowCoraux() As DataRow
        If inputNumIdAqua <> String.Empty Then
            ' Only corals with status Actif or Mort are listed, restricted to the given aquarium
            ' when there is one.
            datarowCoraux = mainForm.Bdd1.Coraux.Select("(statut ='Actif' or statut='Mort') and numIdAqua ='" & inputNumIdAqua & "'")
        Else
            datarowCoraux = mainForm.Bdd1.Coraux.Select("statut ='Actif' or statut='Mort'")
        End If

        Dim nomAquarium As String = String.Empty
        Dim nomMagasin As String = String.Empty
        Dim icone As Image

        'on crée la table et les colonnes
        Dim myDataSet As New DataSet
        Dim myTable As DataTable = myDataSet.Tables.Add("table")

        Dim listColumns As New List(Of DataGridViewColumn)
        Dim column As DataGridViewColumn
        ' One table column is created per grid column, in grid order, and all are text except the
        ' state icon column; the values in Rows.Add below are positional, so a new grid column
        ' needs a matching value at the same place.
        For Each column In dgvCoraux.Columns
            Dim dataColumn As DataColumn
            If column.Name = colEtat.Name Then
                dataColumn = New DataColumn(column.Name, GetType(Object), Nothing, MappingType.Element)
            Else
                dataColumn = New DataColumn(column.Name, GetType(String), Nothing, MappingType.Element)
            End If
            dataColumn.Caption = column.HeaderText
            myTable.Columns.Add(dataColumn)
            listColumns.Add(column)
        Next

        'on remplit les cellules
        For i As Integer = 0 To datarowCoraux.Length - 1

            'on informe les variables correspondantes à l'idAqua ou l'idMag, ça sera plus facile apres ;-)
            nomMagasin = mainForm.Bdd1.Magasin.Select("numIdMag=" & datarowCoraux(i)("numIdMag").ToString)(0)("nom").ToString
            nomAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & datarowCoraux(i)("numIdAqua").ToString)(0)("nom").ToString

            'on traite la donnée image à part avant d'insérer la ligne complete juste après
            If datarowCoraux(i)("statut").ToString = "Actif" Then
                icone = imgServiceOK
                icone.Tag = "Vivant"
            Else
                icone = imgServiceKO
                icone.Tag = "Mort/retiré"
            End If
            'maintenant tout le reste est traité pour ajout dans la dataTable
            myTable.Rows.Add(datarowCoraux(i)("numIdCoraux"), icone, icone.Tag.ToString, datarowCoraux(i)("numIdMag"), nomMagasin,
                             datarowCoraux(i)("numIdAqua"), nomAquarium, datarowCoraux(i)("nom"), IndetermineeTraduction(datarowCoraux(i)("nomSci").ToString),
                             datarowCoraux(i)("taille"), datarowCoraux(i)("prix"), PositionCorauxTraduction(datarowCoraux(i)("position").ToString),
                             SetDate(datarowCoraux(i)("dateAchat").ToString, CURRENT_CULTURE_UI), datarowCoraux(i)("causeDeces").ToString,
                             SetDate(datarowCoraux(i)("dateDeces").ToString, CURRENT_CULTURE_UI), RtfToTxt(datarowCoraux(i)("commentaire").ToString),
                             datarowCoraux(i)("statut"))


        Next

        dgvCoraux.BindData(myDataSet, "table")
        'Load table headers'
        For Each col As DataColumn In myTable.Columns
            dgvCoraux.Columns(col.ColumnName).HeaderText = col.Caption
        Next col
        'Set datagridcolumns' properties' (visibility, autosize, min width and alignment)
        For Each gridColumn As DataGridViewColumn In listColumns
            dgvCoraux.Columns(gridColumn.Name).Visible = gridColumn.Visible
            dgvCoraux.Columns(gridColumn.Name).AutoSizeMode = gridColumn.AutoSizeMode
            dgvCoraux.Columns(gridColumn.Name).Width = gridColumn.Width
            dgvCoraux.Columns(gridColumn.Name).MinimumWidth = gridColumn.MinimumWidth
            dgvCoraux.Columns(gridColumn.Name).DefaultCellStyle.Alignment = gridColumn.DefaultCellStyle.Alignment
        Next
        ' Only a count above one uses the plural label, so 0 and 1 both get the singular one.
        If dgvCoraux.RowCount > 1 Then
            gbxListeCoraux.Text = dgvCoraux.RowCount.ToString & " " & My.Resources.corauxPluriel
        Else
            gbxListeCoraux.Text = dgvCoraux.RowCount.ToString & " " & My.Resources.corauxSingulier
        End If

        'ajout de la position du tri avant refresh
        '--
        If groupByColumn Is Nothing Then
            Sort(nomSci.Index, ListSortDirection.Ascending, True)
        Else
            If sortOrder = ListSortDirection.Descending Then
                Sort(groupByColumn.Index, ListSortDirection.Descending, True)
            Else
                Sort(groupByColumn.Index, ListSortDirection.Ascending, True)
            End If
        End If

        '--

        ' la ligne des boutons d'activation
        '------------------------------------------------------------------------------------------------------------
        Try
            dgvCoraux.ClearSelection()

            ' The first row is selected after each rebuild; with no rows, the selection stays
            ' empty.
            If dgvCoraux.Rows.Count > 0 Then dgvCoraux.Rows(0).Selected = True
        Catch ex As Exception
        End Try

        ' Called directly so the buttons match the new selection, even if the grid raised no
        ' selection event during the rebuild.
        DgvCoraux_SelectionChanged(dgvCoraux, New EventArgs)

    End Sub
    Private Sub DgvCoraux_SelectionChanged(sender As Object, e As EventArgs) Handles dgvCoraux.SelectionChanged
        'les boutons ne deviennent dispo que si qqch est sélectionné
        If dgvCoraux.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnTransfert.Enabled = True
        ElseIf dgvCoraux.SelectedRows.Count > 0 Then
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
    End Sub
#End Region
#Region "FORM DELETE"
    Private Sub TsBtnSupprimer_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimer.Click
        'http://forums.codeguru.com/showthread.php?516330-Resolved-How-do-you-delete-a-row-and-move-to-the-next-index-in-a-datagridview
        'on supprime la ligne du datArowCoraux et on actualise le datagridView 
        If dgvCoraux.SelectedRows.Count() > 1 Then
            Dim messageRes As String = My.Resources.vraimentEffacerCes
            Dim nombreLigne As Integer = dgvCoraux.SelectedRows.Count()
            ' The resource text is a format string filled with the row count and the word
            ' "coraux".
            Dim message As String = String.Format(messageRes, nombreLigne.ToString, "coraux")
            If MessageBox.Show(message, My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                nombreLigne = dgvCoraux.SelectedRows.Count() - 1
                ' The selected rows stay valid while deleting, because the grid shows the local
                ' copy and is rebuilt only afterwards.
                For i As Integer = 0 To nombreLigne
                    frmCorauxDetail.SupprimerCoraux(CInt(dgvCoraux.SelectedRows(i).Cells("numIdCoraux").Value))
                Next
                AfficheListe()

            End If
        ElseIf dgvCoraux.SelectedRows.Count > 0 Then
            frmCorauxDetail.Close()
            frmCorauxDetail.inputModeOuverture = MODE_SUPPRESSION
            frmCorauxDetail.inputValeur = dgvCoraux.SelectedRows(0).Cells("numIdCoraux").Value.ToString
            frmCorauxDetail.ShowDialog()
            AfficheListe()
            frmCorauxDetail.Dispose()
            frmCorauxDetail = Nothing
        End If
    End Sub
#End Region
#Region "FORM DUPPLIFY"
    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click
        'le mode duplication et modification vont de paire donc une méthode pour elles dans le formDetail
        If dgvCoraux.SelectedRows.Count = 0 Then Exit Sub
        frmCorauxDetail.Close()
        frmCorauxDetail.inputModeOuverture = MODE_DUPLICATION
        frmCorauxDetail.inputValeur = dgvCoraux.SelectedRows(0).Cells("numIdCoraux").Value.ToString
        frmCorauxDetail.ShowDialog()
        AfficheListe()
        frmCorauxDetail.Dispose()
        frmCorauxDetail = Nothing

    End Sub
#End Region
#Region "FORM REFRESH"
    ''' <summary>
    ''' Updates the aquarium and shop names in place on every grid row from the stored ids, without
    ''' rebuilding the table or losing the sort.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData

        Dim datarowAqua() As DataRow
        Dim datarowMag() As DataRow

        For i As Integer = 0 To dgvCoraux.RowCount - 1
            datarowAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & dgvCoraux.Rows(i).Cells(numIdAqua.Name).Value.ToString)
            dgvCoraux.Rows(i).Cells(aquarium.Name).Value = datarowAqua(0)("nom").ToString
            datarowMag = mainForm.Bdd1.Magasin.Select("numIdMag=" & dgvCoraux.Rows(i).Cells(numIdMag.Name).Value.ToString)
            dgvCoraux.Rows(i).Cells(magasin.Name).Value = datarowMag(0)("nom").ToString
        Next


    End Sub
#End Region
#Region "COLOR CELLS"
    ''' <summary>
    ''' Gives the state icon cell a tooltip from the next column, which Rows.Add fills with the text
    ''' label "Vivant" or "Mort/retiré".
    ''' </summary>
    Private Sub DgvCoraux_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvCoraux.CellFormatting
        If dgvCoraux.Columns(e.ColumnIndex).Name = colEtat.Name AndAlso Not e.Value Is Nothing Then
            dgvCoraux.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvCoraux.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value.ToString
        End If
    End Sub
#End Region
#Region "FORM TRANSFERT"
    ''' <summary>
    ''' Sends the ids of all selected rows to the transfer dialog as coral items, with the sea water
    ''' flag of the current aquarium, then reloads the list.
    ''' </summary>
    Private Sub TsBtnTransfert_Click(sender As Object, e As EventArgs) Handles tsBtnTransfert.Click
        If dgvCoraux.SelectedRows.Count > 0 Then
            frmTransfert.Close()
            frmTransfert.inputListNumId.Clear()
            For Each row As DataGridViewRow In dgvCoraux.SelectedRows
                frmTransfert.inputListNumId.Add(row.Cells(numIdCoraux.Name).Value.ToString)
            Next
            frmTransfert.inputType = "CORAUX"
            frmTransfert.inputTypeAquaMer = AquaEauDeMer(inputNumIdAqua)
            frmTransfert.ShowDialog()
            AfficheListe()
            frmTransfert.Dispose()
            frmTransfert = Nothing
        End If
    End Sub
#End Region
#Region "LINKED MENU ITEM"

    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        tsmiAjouter.Enabled = tsBtnAjouter.Enabled
    End Sub

    Private Sub TsBtnModifier_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnModifier.EnabledChanged
        tsmiModifier.Enabled = tsBtnModifier.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        tsmiSupprimer.Enabled = tsBtnSupprimer.Enabled
    End Sub

    Private Sub TsBtnTransfert_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnTransfert.EnabledChanged
        ' The menu item also checks Available, so it stays disabled when the transfer button was
        ' hidden at load for the all-aquariums list.
        tsmiTransferer.Enabled = tsBtnTransfert.Enabled AndAlso tsBtnTransfert.Available
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    ''' <summary>
    ''' Each menu item forwards to its toolbar button, so every action runs in one handler only.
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

    Private Sub TsmiTransferer_Click(sender As Object, e As EventArgs) Handles tsmiTransferer.Click
        tsBtnTransfert.PerformClick()
    End Sub
    ''' <summary>
    ''' A right click makes the clicked cell current before the context menu acts on the grid;
    ''' clicks on headers, where an index is -1, are ignored.
    ''' </summary>
    Private Sub DgvCoraux_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles dgvCoraux.CellMouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            'https://msdn.microsoft.com/en-us/library/ms171583(v=vs.110).aspx
            'on s'assure que la cellule sur laquelle on click est la cellule selected dans la datagridview.
            If (e.ColumnIndex >= 0 And e.RowIndex >= 0) Then
                dgvCoraux.CurrentCell = dgvCoraux.Rows(e.RowIndex).Cells(e.ColumnIndex)
            End If
        End If
    End Sub
#End Region

End Class
