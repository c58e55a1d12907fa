' Shows the plants stored in mainForm.Bdd1.Plante whose status is Actif or Mort in a grouping
' grid, limited to one aquarium when inputNumIdAqua is set. AfficheListe rebuilds a fresh
' DataTable shaped like the grid's own columns, binds it, copies back the designer layout, then
' reapplies the remembered sort through Sort. Add, modify, duplicate, delete and transfer each
' open the shared detail or transfer form modally, reload the list, then dispose that form. The
' row selection decides which toolbar buttons are enabled, and EnabledChanged handlers copy that
' state onto the context menu items, whose clicks perform the toolbar clicks. Sort and
' AfficheListe share the sort fields so that a reload keeps the user's order.
Imports Obmetor.Common.ConstantesCommunes
Imports System.ComponentModel
Imports Obmetor.Common.DataGridViewGroupStyleControls
Imports PrideLio.Presentation
Imports Obmetor.Common

Public Class frmPlanteListe
    Inherits FormBase
    Implements IFormBase

#Region "Variables"
    ''' <summary>
    ''' Déclarations des variables pour le trie
    ''' </summary>
    Private prevColIndex As Integer = -1
    ''' <summary>
    ''' Together with prevColIndex (-1 until the first sort), this decides whether a header click on
    ''' the same column reverses the order.
    ''' </summary>
    Private prevSortDirection As ListSortDirection = ListSortDirection.Ascending
    ''' <summary>
    ''' Set only when grouping is off, because GroupTemplate.Column then stays empty and
    ''' AfficheListe needs another way to know which column to sort again after a reload.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn
    ' State icons loaded once and shared by every row of every reload.
    Private ReadOnly imgServiceOK As Image = My.Resources.ServiceOK
    ''' <summary>
    ''' Each row rewrites the Tag of these shared images, but the text is read out at once into the
    ''' next column, so the rows do not depend on the Tag's final value.
    ''' </summary>
    Private ReadOnly imgServiceKO As Image = My.Resources.ServiceKO

    'variable publique pour le mode d'ouverture
    Public inputModeOuverture As String = String.Empty

    'numIdAqua d'appel
    Public inputNumIdAqua As String = String.Empty
#End Region

#Region "Procédures"

    ''' <summary>
    ''' F1 opens the "Plantes" wiki page.
    ''' </summary>
    Private Sub FrmPlanteListe_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Call FonctionsCommunes.ExecuteShellWiki("Plantes", String.Empty)
    End Sub

    Private Sub FrmPlanteListe_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' An aquarium id means the list is limited to that aquarium, whose name is appended to the
        ' title; the aquarium row must exist, since indexing (0) on an empty Select result throws.
        ' Without an id the transfer button is hidden.
        If inputNumIdAqua <> String.Empty Then
            Dim Aquarium As String = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0).Item("nom").ToString
            Me.Text &= " " & My.Resources.aquarium & " " & Aquarium & ")"
        Else
            'masquage du bouton de transfert
            tsBtnTransfert.Visible = False
        End If

        Call AfficheListe()

    End Sub

    Private Sub TsBtnQuitter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnQuitter.Click
        Call Me.Close()
    End Sub

    Private Sub TsBtnModifier_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnModifier.Click
        ' The key value and the first visible row are captured before the dialog because
        ' AfficheListe rebuilds every row; ReSelectLigneEtScrollDataGridViewGroup then finds the
        ' plant again by key and restores the scroll position.
        If dgvPlante.SelectedRows.Count = 0 Then Exit Sub
        Const Key As String = "numIdPlante"
        Dim keyValue As String = dgvPlante.SelectedRows(0).Cells(Key).Value.ToString

        Dim firstRowIndex As Integer = dgvPlante.FirstDisplayedScrollingRowIndex

        ' Close first so the default instance starts from a clean state; after ShowDialog the list
        ' is reloaded, then the form is disposed and set to Nothing so the next use gets a new
        ' instance.
        FrmPlanteDetail.Close()
        FrmPlanteDetail.inputModeOuverture = MODE_MODIFICATION
        FrmPlanteDetail.inputValeur = dgvPlante.SelectedRows(0).Cells("numIdPlante").Value.ToString
        FrmPlanteDetail.ShowDialog()
        Call AfficheListe()
        FrmPlanteDetail.Dispose()
        FrmPlanteDetail = Nothing

        Call FonctionsPrideLio.ReSelectLigneEtScrollDataGridViewGroup(dgvPlante, Key, keyValue, firstRowIndex)
    End Sub

    Private Sub DgvPlante_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPlante.CellClick
        ' Only header clicks (row -1) sort. Ascending is just the starting direction, because Sort
        ' reverses it when the same column is clicked again.
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then Call Sort(e.ColumnIndex, ListSortDirection.Ascending)
    End Sub

    ''' <summary>
    ''' Sorts on a column with a comparer chosen by the column's data type and records the column
    ''' and direction for later reloads. Example: a first click on column 3 sorts ascending; a
    ''' second click finds prevColIndex = 3 with Ascending stored and switches to Descending. With
    ''' forceSort True the given direction is kept, which lets AfficheListe restore an order without
    ''' reversing it.
    ''' </summary>
    Private Sub Sort(columnIndex As Integer, listSortDirectionCol As ListSortDirection, Optional forceSort As Boolean = False)
        Dim newListSortDirection As ListSortDirection = listSortDirectionCol

        If columnIndex = prevColIndex Then
            'dans ce cas on cherche à inverser l'ordre du trie
            If forceSort = False Then
                newListSortDirection = If(prevSortDirection = ListSortDirection.Descending, ListSortDirection.Ascending, ListSortDirection.Descending)
            End If
        Else
            'dans ce cas c'est une nouvelle colonne
            Try
                ' On the first sort prevColIndex is -1 and Columns(-1) throws; the empty Catch
                ' lets that case pass while still clearing the old column's glyph in the other
                ' cases.
                dgvPlante.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception

            End Try
        End If

        '###### TRI PAR COLONNE ######
        prevColIndex = columnIndex
        ' GroupTemplate.SortOrder, set below, is what AfficheListe reads to restore the direction.
        prevSortDirection = newListSortDirection
        If GROUPER_LISTES_PLANTES Then
            dgvPlante.GroupTemplate.Column = dgvPlante.Columns(columnIndex)
        Else
            'ici on mémorise la colonne pour le cas où on ne souhaite pas regrouper
            'c'est utilisé par la suite dans le Me.AfficheListe()
            sortedColumn = dgvPlante.Columns(columnIndex)
        End If

        '###### TRI SUR LA SEGMENTATION ######
        dgvPlante.GroupTemplate.SortOrder = newListSortDirection

        ' Dates and numbers need typed comparers, because every cell holds a string and a text
        ' sort would put "10" before "9".
        If columnIndex = dateAchat.Index OrElse columnIndex = colDatDeces.Index Then

            'Exécution si la colonne attendue est composée de date
            dgvPlante.Sort(New DataRowComparer(columnIndex, newListSortDirection, "date"))

        ElseIf columnIndex = prix.Index OrElse columnIndex = taille.Index Then

            'Exécution si la colonne attendue est composée de valeurs numériques
            dgvPlante.Sort(New DataRowComparer(columnIndex, newListSortDirection, "integer"))

        ElseIf columnIndex = colEtat.Index Then
            'Exécution si la colonne attendue est composée de valeur du statut
            If GROUPER_LISTES_PLANTES Then
                'si on veut trier sur les lignes donc pas de segmentation
                dgvPlante.GroupTemplate.Column = colEtatString
            End If
            ' colEtat holds images, so the état sort uses the hidden text column colEtatString in
            ' both grouped and ungrouped modes.
            dgvPlante.Sort(New DataRowComparer(colEtatString.Index, newListSortDirection, "string"))
        Else
            'Exécution uniquement si la colonne attendue est de type String
            dgvPlante.Sort(New DataRowComparer(columnIndex, newListSortDirection, "string"))
        End If

        ' The glyph goes on the clicked column, which for état is the visible image column and not
        ' the text column used as the sort key.
        If newListSortDirection = ListSortDirection.Ascending Then
            dgvPlante.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            dgvPlante.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a data cell acts as Modifier; clicks on headers or row headers (index -1)
    ''' are ignored.
    ''' </summary>
    Private Sub DgvPlanteCellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPlante.CellDoubleClick
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then
            TsBtnModifier_Click(dgvPlante, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' The current aquarium id is passed to the detail form; unlike Modifier, no row is reselected
    ''' afterwards.
    ''' </summary>
    Private Sub TsBtnAjouter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnAjouter.Click
        FrmPlanteDetail.Close()
        FrmPlanteDetail.inputModeOuverture = MODE_CREATION
        FrmPlanteDetail.inputNumIdAqua = inputNumIdAqua
        FrmPlanteDetail.ShowDialog()
        Call AfficheListe()
        FrmPlanteDetail.Dispose()
        FrmPlanteDetail = Nothing
    End Sub
    Private Sub AfficheListe()

        ' mémorisation du mode de tri si existant
        Dim sortedColumnMemo As DataGridViewColumn = dgvPlante.GroupTemplate.Column
        ' When grouping is off GroupTemplate.Column is Nothing, so the column stored by Sort is
        ' used instead.
        If sortedColumnMemo Is Nothing And GROUPER_LISTES_PLANTES = False Then sortedColumnMemo = Me.sortedColumn
        ' colEtatString is mapped back to colEtat so that Sort takes its état branch again and
        ' draws the glyph on the visible column.
        If sortedColumnMemo IsNot Nothing AndAlso sortedColumnMemo.Name = colEtatString.Name Then sortedColumnMemo = colEtat
        Dim sortDirection As ListSortDirection = dgvPlante.GroupTemplate.SortOrder

        Dim tablePlante As DataRow()
        If inputNumIdAqua = String.Empty Then
            ' Plants with any other status are never listed.
            tablePlante = mainForm.Bdd1.Plante.Select("statut ='Actif' or statut='Mort'")
        Else
            ' numIdAqua is compared as a quoted string, while the aquarium lookup in the Load
            ' handler compares it unquoted.
            tablePlante = mainForm.Bdd1.Plante.Select("(statut ='Actif' or statut='Mort') and numIdAqua ='" & inputNumIdAqua & "'")
        End If

        Dim ligneAquarium As String = String.Empty
        Dim ligneMagasin As String = String.Empty

        Dim image As Image

        Dim dataSet As New DataSet
        Dim dataTable = dataSet.Tables.Add("table")

        'on ajoute les colonnes du datarid à la datatable
        Dim listDataGridViewColumn As New List(Of DataGridViewColumn)
        ' Each grid column gets a data column with the same name so BindData can match them by
        ' name; colEtat is typed Object so it can hold an Image, and all the others hold strings.
        For Each column As DataGridViewColumn In dgvPlante.Columns
            Dim icolumn As DataColumn
            If column.Name = colEtat.Name Then
                icolumn = New DataColumn(column.Name, GetType(Object), Nothing, MappingType.Element)
            Else
                icolumn = New DataColumn(column.Name, GetType(String), Nothing, MappingType.Element)
            End If

            icolumn.Caption = column.HeaderText
            dataTable.Columns.Add(icolumn)

            ' The designer columns are kept so their width, visibility and alignment can be copied
            ' back onto the bound columns after BindData.
            listDataGridViewColumn.Add(column)
        Next

        For i = 0 To tablePlante.Length - 1
            ' Each plant must have a matching Magasin and Aquarium row, or indexing (0) throws.
            ligneMagasin = mainForm.Bdd1.Magasin.Select("numIdMag=" & tablePlante(i).Item("numIdMag").ToString)(0).Item("nom").ToString
            ligneAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & tablePlante(i).Item("numIdAqua").ToString)(0).Item("nom").ToString

            ' Actif maps to the OK image and the text "Vivant"; any other status, which here can
            ' only be Mort, maps to the KO image.
            If tablePlante(i).Item("statut").ToString = "Actif" Then
                image = imgServiceOK
                image.Tag = "Vivant"
            Else
                image = imgServiceKO
                image.Tag = "Mort/retiré"
            End If

            ' Values are added by position, so their order must match the grid's column order. The
            ' état text must come right after the image, because CellFormatting reads the tooltip
            ' from the column at the next index.
            dataTable.Rows.Add(
                         tablePlante(i).Item("numIdPlante"),
                         image,
                         image.Tag.ToString,
                         tablePlante(i).Item("numIdMag"),
                         ligneMagasin,
                         tablePlante(i).Item("numIdAqua"),
                         ligneAquarium,
                         tablePlante(i).Item("nom"),
                         FonctionsPrideLio.IndetermineeTraduction(tablePlante(i).Item("nomSci").ToString),
                         tablePlante(i).Item("taille"),
                         tablePlante(i).Item("prix"),
                         FonctionsPrideLio.PositionTraduction(tablePlante(i).Item("position").ToString),
                         FonctionsCommunes.SetDate(tablePlante(i).Item("dateAchat").ToString, CURRENT_CULTURE_UI),
                         tablePlante(i).Item("causeDeces").ToString,
                         FonctionsCommunes.SetDate(tablePlante(i).Item("dateDeces").ToString, CURRENT_CULTURE_UI),
                         FonctionsCommunes.RtfToTxt(tablePlante(i).Item("commentaire").ToString),
                         tablePlante(i).Item("statut"))
        Next

        dgvPlante.BindData(dataSet, "table")

        'ajout des titres des colonnes du datagridview depuis la datatable
        For Each column As DataColumn In dataTable.Columns
            dgvPlante.Columns(column.ColumnName).HeaderText = column.Caption
        Next

        For Each column As DataGridViewColumn In listDataGridViewColumn
            dgvPlante.Columns(column.Name).Visible = column.Visible
            dgvPlante.Columns(column.Name).AutoSizeMode = column.AutoSizeMode
            dgvPlante.Columns(column.Name).Width = column.Width 'permet de tricher future PB d'affichage
            dgvPlante.Columns(column.Name).MinimumWidth = column.MinimumWidth
            dgvPlante.Columns(column.Name).DefaultCellStyle.Alignment = column.DefaultCellStyle.Alignment 'permet d'aligner au centre plutôt que la fonction plus dessous
        Next

        'on met à jour le compteur d'article
        If dgvPlante.RowCount > 1 Then
            ' The plural label is used only above one row, so 0 and 1 both use the singular.
            Me.gbxListePLante.Text = dgvPlante.RowCount.ToString() & " " & My.Resources.plantePluriel
        Else
            Me.gbxListePLante.Text = dgvPlante.RowCount.ToString() & " " & My.Resources.planteSingulier
        End If

        'remise à jour du trie
        If sortedColumnMemo Is Nothing Then
            ' With no earlier sort, the list is sorted by scientific name, ascending.
            Call Sort(nomSci.Index, ListSortDirection.Ascending, True) 'Tri par défaut
        Else
            'Remise en place du trie
            If sortDirection = ListSortDirection.Descending Then
                ' forceSort keeps the stored direction; without it, restoring the same column
                ' would reverse the order on each reload.
                Call Sort(sortedColumnMemo.Index, ListSortDirection.Descending, True)
            Else
                Call Sort(sortedColumnMemo.Index, ListSortDirection.Ascending, True)
            End If
        End If

        ' After the sort the first row is selected. The empty Catch ignores any failure here.
        Try
            dgvPlante.ClearSelection()
            If dgvPlante.Rows.Count > 0 Then dgvPlante.Rows(0).Selected = True
        Catch ex As Exception

        End Try

        ' Called directly so the button states match the new selection after every reload.
        Call DgvPlante_SelectionChanged(dgvPlante, New EventArgs)
    End Sub

    ''' <summary>
    ''' Modify and duplicate act on a single row, so they are disabled when more than one row is
    ''' selected; delete and transfer accept several rows.
    ''' </summary>
    Private Sub DgvPlante_SelectionChanged(sender As Object, e As EventArgs) Handles dgvPlante.SelectionChanged
        If dgvPlante.SelectedRows.Count > 1 Then

            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnTransfert.Enabled = True

        ElseIf dgvPlante.SelectedRows.Count > 0 Then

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

    ''' <summary>
    ''' Several rows are deleted one by one through SupprimerPlante after a single confirmation,
    ''' while a single row goes through the detail form in deletion mode.
    ''' </summary>
    Private Sub TsBtnSupprimer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnSupprimer.Click
        'si selection multiple
        If dgvPlante.SelectedRows.Count > 1 Then
            Dim message As String = My.Resources.vraimentEffacerCes
            Dim nbCol As Integer = dgvPlante.SelectedRows.Count
            ' The message template takes the count as {0} and the word "plantes" as {1}.
            If MessageBox.Show(
            String.Format(message, nbCol.ToString(), "plantes"), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) =
            DialogResult.Yes Then

                ' The ids are all read from SelectedRows before the grid is rebuilt, since
                ' AfficheListe runs only after the loop.
                nbCol = dgvPlante.SelectedRows.Count - 1
                For i As Integer = 0 To nbCol
                    FrmPlanteDetail.SupprimerPlante(CInt(dgvPlante.SelectedRows(i).Cells(numIdPlante.Name).Value))
                Next
                Call AfficheListe()
            End If

        Else
            'sélection unique
            If dgvPlante.SelectedRows.Count > 0 Then
                FrmPlanteDetail.Close()
                FrmPlanteDetail.inputModeOuverture = MODE_SUPPRESSION
                FrmPlanteDetail.inputValeur = dgvPlante.SelectedRows(0).Cells("numIdPlante").Value.ToString
                FrmPlanteDetail.ShowDialog()
                Call AfficheListe()
                FrmPlanteDetail.Dispose()
                FrmPlanteDetail = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' Duplication uses only the first selected row.
    ''' </summary>
    Private Sub TsBtnDupliquer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnDupliquer.Click

        If dgvPlante.SelectedRows.Count = 0 Then Exit Sub

        FrmPlanteDetail.Close()
        FrmPlanteDetail.inputModeOuverture = MODE_DUPLICATION
        FrmPlanteDetail.inputValeur = dgvPlante.SelectedRows(0).Cells("numIdPlante").Value.ToString
        FrmPlanteDetail.ShowDialog()
        Call AfficheListe()
        FrmPlanteDetail.Dispose()
        FrmPlanteDetail = Nothing
    End Sub
    ''' <summary>
    ''' Updates the aquarium and store names of the rows already shown from the current Bdd1 tables,
    ''' without rebuilding the list or changing the sort; each id must still exist, or indexing (0)
    ''' throws.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements IFormBase.RefreshData
        Dim ligneDonnees As DataRow()

        For index = 0 To dgvPlante.RowCount - 1
            ligneDonnees = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & dgvPlante.Rows(index).Cells(numIdAqua.Name).Value.ToString)
            dgvPlante.Rows(index).Cells(aquarium.Name).Value = ligneDonnees(0).Item("nom").ToString

            ligneDonnees = mainForm.Bdd1.Magasin.Select("numIdMag=" & dgvPlante.Rows(index).Cells(numIdMag.Name).Value.ToString)
            dgvPlante.Rows(index).Cells(magasin.Name).Value = ligneDonnees(0).Item("nom").ToString
        Next
    End Sub

    ''' <summary>
    ''' The image cell's tooltip is the status text in the next column (e.g. "Vivant"), which relies
    ''' on that column order in the grid.
    ''' </summary>
    Private Sub DgvPlante_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvPlante.CellFormatting
        If dgvPlante.Columns(e.ColumnIndex).Name = colEtat.Name AndAlso Not e.Value Is Nothing Then
            dgvPlante.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvPlante.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value.ToString()
        End If
    End Sub

    ''' <summary>
    ''' The ids of every selected row go to the transfer form, together with the item type and the
    ''' water type of the current aquarium.
    ''' </summary>
    Private Sub TsBtnTransfert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnTransfert.Click
        If dgvPlante.SelectedRows.Count = 0 Then Exit Sub

        FrmTransfert.Close()
        FrmTransfert.inputListNumId.Clear()
        For Each row As DataGridViewRow In dgvPlante.SelectedRows
            FrmTransfert.inputListNumId.Add(row.Cells(numIdPlante.Name).Value.ToString)
        Next
        FrmTransfert.inputType = "PLANTE"
        FrmTransfert.inputTypeAquaMer = FonctionsPrideLio.AquaEauDeMer(Me.inputNumIdAqua) 'false=eaudouce, true=eaudemer
        FrmTransfert.ShowDialog()
        Call AfficheListe()
        FrmTransfert.Dispose()
        FrmTransfert = Nothing
    End Sub

#Region "Gestion des menu contextuel"
    ''' <summary>
    ''' Each handler below copies a toolbar button's enabled state onto the matching context menu
    ''' item.
    ''' </summary>
    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        Me.tsmiAjouter.Enabled = tsBtnAjouter.Enabled
    End Sub

    Private Sub TsBtnModifier_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnModifier.EnabledChanged
        Me.tsmiModifier.Enabled = tsBtnModifier.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        Me.tsmiSupprimer.Enabled = tsBtnSupprimer.Enabled
    End Sub
    Private Sub TsBtnTransfert_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnTransfert.EnabledChanged
        ' Available is also checked because the button is hidden when no aquarium is set, so the
        ' menu item stays disabled even when a selection enables the button.
        Me.tsmiTransferer.Enabled = tsBtnTransfert.Enabled AndAlso tsBtnTransfert.Available
    End Sub
    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        Me.tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    ''' <summary>
    ''' The context menu items only perform the matching toolbar clicks, so both paths run the same
    ''' code.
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
    ''' A right click on a data cell makes it the current cell, so the context menu actions apply to
    ''' the row under the pointer.
    ''' </summary>
    Private Sub DgvPlante_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvPlante.CellMouseDown
        If e.Button = MouseButtons.Right And e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgvPlante.CurrentCell = dgvPlante.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub

#End Region

#End Region

End Class
