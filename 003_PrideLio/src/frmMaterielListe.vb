' Shows the active equipment records from mainForm.Bdd1 in a sortable, optionally grouped grid,
' limited to one aquarium when inputNumIdAqua is set. AfficheListe builds a fresh DataTable,
' filling in aquarium, shop and brand names, binds it, restores the designer column layout, and
' then reapplies the last sort through Sort. Sort keeps prevColIndex, prevSortDirection and the
' grid's GroupTemplate (or sortedColumn) so that a reload keeps the user's order. Add, modify,
' duplicate and single delete open FrmMaterielDetail modally in a given mode and reload the list
' afterwards. SelectionChanged enables the toolbar buttons, and the context menu items follow them
' through the EnabledChanged handlers.
Imports System.ComponentModel
Imports Obmetor.Common

Public Class frmMaterielListe
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Starts at -1, so the first call to Sort never counts as a second click on the same column.
    ''' </summary>
    Private prevColIndex As Integer = -1
    Private prevSortDirection As ListSortDirection = ListSortDirection.Ascending
    ''' <summary>
    ''' Sort sets this only when grouping is off. AfficheListe reads it back to restore the column
    ''' in that mode.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn
    ' State icons loaded once and shared by every row of every reload.
    Private ReadOnly imgServiceKO As Image = My.Resources.ServiceKO
    Private ReadOnly imgServiceStock As Image = My.Resources.ServiceStock
    Private ReadOnly imgServiceOK As Image = My.Resources.ServiceOK
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' When not empty, it limits the list to this aquarium, adds the aquarium's name to the title,
    ''' and is passed on to the detail form when adding.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty

    Private Sub FrmMaterielListe_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) _
            Handles Me.HelpRequested
        FonctionsCommunes.ExecuteShellWiki("Matériels", String.Empty)
    End Sub

    Private Sub FrmAquaListe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If inputNumIdAqua <> String.Empty Then
            ' Takes the first matching aquarium row. If no row has this id, indexing (0) throws.
            Dim nomAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0)("nom").ToString
            Me.Text = Me.Text & " " & My.Resources.aquarium & " " & nomAqua & ")"
        End If
        AfficheListe()
    End Sub

    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    Private Sub tsBtnModifier_Click(sender As Object, e As EventArgs) Handles tsBtnModifier.Click
        If dgvMateriel.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        Dim numIdMat As String = dgvMateriel.SelectedRows(0).Cells("NumIdMat").Value.ToString
        Dim scrollindex = dgvMateriel.FirstDisplayedScrollingRowIndex

        ' Closing the form first and setting it to Nothing after Dispose makes every opening start
        ' from a fresh default instance of the detail form.
        FrmMaterielDetail.Close()
        FrmMaterielDetail.inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION
        FrmMaterielDetail.inputValeur = dgvMateriel.SelectedRows(0).Cells("NumIdMat").Value.ToString
        FrmMaterielDetail.ShowDialog()
        ' The list reloads whatever the dialog returned, so edits made in the detail form show up
        ' right away.
        AfficheListe()
        FrmMaterielDetail.Dispose()
        FrmMaterielDetail = Nothing

        FonctionsPrideLio.ReSelectLigneEtScrollDataGridViewGroup(dgvMateriel, "NumIdMat", numIdMat, scrollindex)

    End Sub

    Private Sub DgvMateriel_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMateriel.CellClick
        ' Sort the column only when a header cell was clicked.
        If (e.RowIndex >= 0 OrElse e.ColumnIndex < 0) Then
            Exit Sub
        End If
        ' forceSort is False, so clicking the same header again reverses the order.
        Sort(e.ColumnIndex, ListSortDirection.Ascending, False)
    End Sub

    ''' <summary>
    ''' forceSort True, used by AfficheListe, keeps the requested direction even for the current
    ''' column. With False, repeating a column toggles it. Example: column 3 is sorted Ascending and
    ''' header 3 is clicked again, so prevColIndex is 3 and the result is Descending.
    ''' </summary>
    Private Sub Sort(columnIndex As Integer, listSortDirectionCol As ListSortDirection, forceSort As Boolean)
        ' Clicking the same column again? Then reverse the sort order
        Dim sortDirection As ListSortDirection = listSortDirectionCol
        If columnIndex = prevColIndex Then
            If forceSort = False Then
                sortDirection = If(prevSortDirection = ListSortDirection.Descending,
                    ListSortDirection.Ascending, ListSortDirection.Descending)
            End If
        Else
            Try
                ' Clears the arrow on the previously sorted column. When prevColIndex is still -1
                ' there is no such column, and the empty Catch absorbs the exception.
                dgvMateriel.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception

            End Try

        End If

        prevColIndex = columnIndex
        prevSortDirection = sortDirection

        ' Update the template being used by the DataGridView.
        If ConstantesCommunes.GROUPER_LISTES_MATERIELS Then
            ' With grouping on, the group template records the sort column; otherwise sortedColumn
            ' does. AfficheListe reads the matching one on reload.
            Me.dgvMateriel.GroupTemplate.Column = dgvMateriel.Columns(columnIndex)
        Else
            sortedColumn = dgvMateriel.Columns(columnIndex)
        End If
        ' The direction is stored in the group template in both modes, because AfficheListe always
        ' reads it from there.
        Me.dgvMateriel.GroupTemplate.SortOrder = sortDirection

        ' Sort the rows with the comparer matching the column's data type.
        Select Case columnIndex
            Case DateAcquisition.Index
                dgvMateriel.Sort(New DataRowComparer(columnIndex, sortDirection, "date"))
            Case Prix.Index
                dgvMateriel.Sort(New DataRowComparer(columnIndex, sortDirection, "integer"))
            ' The state column holds images, so grouping and sorting use the text column
            ' colEtatString instead. AfficheListe maps colEtatString back to colEtat, so the next
            ' call lands here again.
            Case colEtat.Index
                If ConstantesCommunes.GROUPER_LISTES_MATERIELS Then
                    Me.dgvMateriel.GroupTemplate.Column = colEtatString
                End If
                dgvMateriel.Sort(New DataRowComparer(colEtatString.Index, sortDirection, "string"))
            Case Else
                dgvMateriel.Sort(New DataRowComparer(columnIndex, sortDirection, "string"))
        End Select

        ' The arrow goes on the requested column, even when the state rows were ordered by
        ' colEtatString.
        If sortDirection = ListSortDirection.Ascending Then
            dgvMateriel.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            dgvMateriel.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If

    End Sub

    Private Sub DgvMaterielCellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMateriel.CellDoubleClick
        ' Ignores double clicks on headers and row headers. A double click on a data cell acts
        ' like the Modify button.
        If e.ColumnIndex = -1 OrElse e.RowIndex = -1 Then
            Exit Sub
        End If
        tsBtnModifier_Click(dgvMateriel, Nothing)
    End Sub

    Private Sub tsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click

        FrmMaterielDetail.Close()
        FrmMaterielDetail.inputModeOuverture = ConstantesCommunes.MODE_CREATION
        FrmMaterielDetail.inputNumIdAqua = inputNumIdAqua
        FrmMaterielDetail.ShowDialog()
        AfficheListe()
        FrmMaterielDetail.Dispose()
        FrmMaterielDetail = Nothing

    End Sub

    ''' <summary>
    ''' Reads the current sort column and direction before the grid is rebound, so they can be
    ''' applied again after the new data is loaded.
    ''' </summary>
    Private Sub AfficheListe()

        Dim selectedColumn = dgvMateriel.GroupTemplate.Column

        If selectedColumn Is Nothing AndAlso Not ConstantesCommunes.GROUPER_LISTES_MATERIELS Then
            selectedColumn = sortedColumn
        End If
        ' Turns colEtatString back into colEtat so that Sort takes its state-column branch.
        If selectedColumn IsNot Nothing AndAlso selectedColumn.Name = colEtatString.Name Then selectedColumn = colEtat

        Dim sortDirection = dgvMateriel.GroupTemplate.SortOrder

        Dim listMateriel() As DataRow
        If inputNumIdAqua <> String.Empty Then
            ' Only rows with statut 'Actif' are listed, further limited to the chosen aquarium
            ' when inputNumIdAqua is set.
            listMateriel = mainForm.Bdd1.Materiel.Select("statut ='Actif' and numIdAqua ='" & inputNumIdAqua & "'")
        Else
            listMateriel = mainForm.Bdd1.Materiel.Select("statut ='Actif'")
        End If

        Dim nomAquarium As String = String.Empty
        Dim nomMarque As String = String.Empty
        Dim nomMagasin As String = String.Empty
        Dim mat As Image
        Dim ds As New DataSet
        Dim dt As DataTable = ds.Tables.Add("table")

        Dim listColumn As New List(Of DataGridViewColumn)
        Dim col As DataColumn
        ' Builds one DataColumn per grid column, with the same name and order. The state column is
        ' Object so it can hold an image; all others are String. listColumn keeps the designer
        ' columns so their layout can be copied back after binding.
        For Each datagridviewcol As DataGridViewColumn In dgvMateriel.Columns
            If datagridviewcol.Name = colEtat.Name Then
                col = New DataColumn(datagridviewcol.Name, GetType(Object), Nothing, MappingType.Element)
            Else
                col = New DataColumn(datagridviewcol.Name, GetType(String), Nothing, MappingType.Element)
            End If
            col.Caption = datagridviewcol.HeaderText
            dt.Columns.Add(col)
            listColumn.Add(datagridviewcol)
        Next

        For i As Integer = 0 To listMateriel.Length - 1

            ' Each name comes from the first row whose id matches. A missing aquarium, shop or
            ' brand makes the (0) index throw.
            nomAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & listMateriel(i)("numIdAqua").ToString)(0)("nom").ToString
            nomMagasin = mainForm.Bdd1.Magasin.Select("numIdMag=" & listMateriel(i)("numIdMag").ToString)(0)("nom").ToString
            nomMarque = mainForm.Bdd1.Marque.Select("numIdMarque=" & listMateriel(i)("numIdMarque").ToString)(0)("nom").ToString

            ' Any etat other than the two tested values, including an empty one, shows the
            ' in-service icon.
            If listMateriel(i)("etat").ToString = "Hors service" Then
                mat = imgServiceKO
                ' The Tag is set on the shared image and is overwritten by later rows. Each row
                ' stays correct because its text is copied into the row immediately, as the next
                ' value after the image.
                mat.Tag = "Hors service"
            ElseIf listMateriel(i)("etat").ToString = "En stock" Then
                mat = imgServiceStock
                mat.Tag = "En stock"
            Else
                mat = imgServiceOK
                mat.Tag = "En service"
            End If

            ' The values are positional and must follow the grid's column order. The image comes
            ' right before its state text, which CellFormatting relies on.
            dt.Rows.Add(
                listMateriel(i)("numIdMat"),
                mat,
                mat.Tag.ToString,
                listMateriel(i)("nom"),
                listMateriel(i)("numIdAqua"),
                nomAquarium,
                listMateriel(i)("numIdMag"),
                nomMagasin,
                listMateriel(i)("numIdMarque"),
                nomMarque,
                FonctionsPrideLio.TypeMaterielTraduction(listMateriel(i)("type").ToString),
                FonctionsCommunes.SetDate(listMateriel(i)("dateAchat").ToString, ConstantesCommunes.CURRENT_CULTURE_UI),
                listMateriel(i)("prix"),
                listMateriel(i)("notePerso"),
                FonctionsCommunes.RtfToTxt(listMateriel(i)("commentaire").ToString)
            )
        Next

        dgvMateriel.BindData(ds, "table")

        ' Puts back the header texts saved as captions in the loop above.
        For Each datacol As DataColumn In dt.Columns
            dgvMateriel.Columns(datacol.ColumnName).HeaderText = datacol.Caption
        Next

        ' Copies visibility, sizing and alignment from the designer columns kept in listColumn
        ' onto the newly bound columns.
        For Each gridCol As DataGridViewColumn In listColumn
            dgvMateriel.Columns(gridCol.Name).Visible = gridCol.Visible
            dgvMateriel.Columns(gridCol.Name).AutoSizeMode = gridCol.AutoSizeMode
            dgvMateriel.Columns(gridCol.Name).Width = gridCol.Width
            dgvMateriel.Columns(gridCol.Name).MinimumWidth = gridCol.MinimumWidth
            dgvMateriel.Columns(gridCol.Name).DefaultCellStyle.Alignment = gridCol.DefaultCellStyle.Alignment
        Next

        ' A count of 0 or 1 uses the singular wording. Example: 2 rows gives "2" followed by the
        ' plural resource.
        If dgvMateriel.RowCount > 1 Then
            gbxListeMateriel.Text = dgvMateriel.RowCount.ToString & " " & My.Resources.materielPluriel
        Else
            gbxListeMateriel.Text = dgvMateriel.RowCount.ToString & " " & My.Resources.materielSingulier
        End If

        ' With no earlier sort, the list is sorted by the type column, ascending. Otherwise the
        ' last sort is applied again with forceSort True, so it does not toggle. Example: Prix
        ' sorted Descending stays Descending after an edit.
        If selectedColumn Is Nothing Then
            Sort(TypeDataGridViewTextBoxColumn.Index, ListSortDirection.Ascending, True)
        ElseIf sortDirection = ListSortDirection.Descending Then
            Sort(selectedColumn.Index, ListSortDirection.Descending, True)
        Else
            Sort(selectedColumn.Index, ListSortDirection.Ascending, True)
        End If

        Try

            ' Selects the first row. The handler is then called directly, so the buttons match the
            ' new selection even if the grid raised no event.
            dgvMateriel.ClearSelection()
            If dgvMateriel.Rows.Count > 0 Then
                dgvMateriel.Rows(0).Selected = True
            End If
        Catch ex As Exception

        End Try

        DgvMateriel_SelectionChanged(dgvMateriel, New System.EventArgs)

    End Sub

    Private Sub DgvMateriel_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvMateriel.CellFormatting
        ' Si colonne etat, copie le contenu txt dans le tooltip
        If dgvMateriel.Columns(e.ColumnIndex).Name = colEtat.Name AndAlso e.Value IsNot Nothing Then
            dgvMateriel.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvMateriel.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value.ToString
        End If
    End Sub

    Private Sub DgvMateriel_SelectionChanged(sender As Object, e As EventArgs) Handles dgvMateriel.SelectionChanged
        ' Several rows selected allow only Delete, one row allows all actions, and none disables
        ' all three.
        If dgvMateriel.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
        ElseIf dgvMateriel.SelectedRows.Count > 0 Then
            tsBtnModifier.Enabled = True
            tsBtnDupliquer.Enabled = True
            tsBtnSupprimer.Enabled = True
        Else
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = False
        End If
    End Sub

    Private Sub TsBtnSupprimer_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimer.Click
        ' Several rows are deleted directly, without the detail form, after a single confirmation.
        ' The list is reloaded once, after the loop.
        If dgvMateriel.SelectedRows.Count > 1 Then
            Dim phrase As String = String.Format(My.Resources.vraimentEffacerCes, dgvMateriel.SelectedRows.Count.ToString, My.Resources.materielPluriel)
            If MessageBox.Show(phrase, My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) _
                    = Windows.Forms.DialogResult.Yes Then

                For index = 0 To dgvMateriel.SelectedRows.Count - 1
                    FrmMaterielDetail.SupprimerMateriel(CInt(dgvMateriel.SelectedRows(index).Cells("numIdMat").Value), True, True)
                Next
                AfficheListe()
            End If
        ElseIf dgvMateriel.SelectedRows.Count > 0 Then

            ' A single row is deleted through the detail form opened in deletion mode.
            FrmMaterielDetail.Close()
            FrmMaterielDetail.inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION
            FrmMaterielDetail.inputValeur = dgvMateriel.SelectedRows(0).Cells("numIdMat").Value.ToString
            FrmMaterielDetail.ShowDialog()
            AfficheListe()
            FrmMaterielDetail.Dispose()
            FrmMaterielDetail = Nothing
        End If
    End Sub

    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click
        If dgvMateriel.SelectedRows.Count = 0 Then
            Exit Sub
        End If
        FrmMaterielDetail.Close()
        FrmMaterielDetail.inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION
        FrmMaterielDetail.inputValeur = dgvMateriel.SelectedRows(0).Cells("NumIdMat").Value.ToString
        FrmMaterielDetail.ShowDialog()
        AfficheListe()
        FrmMaterielDetail.Dispose()
        FrmMaterielDetail = Nothing
    End Sub

    ''' <summary>
    ''' Refreshes the aquarium, shop and brand names in place from the hidden id columns, keeping
    ''' the rows, their order and the selection. It has the same first-match lookup as AfficheListe,
    ''' so a missing id throws.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
        Dim nomAquarium As String = String.Empty
        Dim nomDeLaMarque As String = String.Empty
        Dim nomMagasin As String = String.Empty

        With dgvMateriel
            For index = 0 To .RowCount - 1
                nomAquarium = mainForm.Bdd1.Aquarium.Select(
                    "numIdAqua=" & .Rows(index).Cells(NumIdAquaDataGridViewTextBoxColumn.Name).Value.ToString)(0)("nom").ToString
                .Rows(index).Cells(NomDataGridViewTextBoxColumn.Name).Value = nomAquarium

                nomMagasin = mainForm.Bdd1.Magasin.Select(
                    "numIdMag=" & .Rows(index).Cells(NumIdMagDataGridViewTextBoxColumn.Name).Value.ToString)(0)("nom").ToString
                .Rows(index).Cells(nomMag.Name).Value = nomMagasin

                nomDeLaMarque = mainForm.Bdd1.Marque.Select(
                    "numIdMarque=" & .Rows(index).Cells(NumIdMarqueDataGridViewTextBoxColumn.Name).Value.ToString)(0)("nom").ToString
                .Rows(index).Cells(nomMarque.Name).Value = nomDeLaMarque
            Next

        End With

    End Sub

    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' Each menu item copies its toolbar button's Enabled state, so only the buttons need to be
        ' set in SelectionChanged.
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

    Private Sub TsmiAjouter_Click(sender As Object, e As EventArgs) Handles tsmiAjouter.Click
        ' Each menu item runs the matching toolbar button's Click handler.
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

    Private Sub DgvMateriel_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvMateriel.CellMouseDown
        ' A right click on a data cell makes that cell current, as a left click would. Headers are
        ' excluded by the index checks.
        If e.Button = MouseButtons.Right AndAlso e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgvMateriel.CurrentCell = dgvMateriel.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub
End Class
