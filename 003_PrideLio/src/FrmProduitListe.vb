' Shows the active products, optionally limited to one aquarium, in a sortable and optionally
' grouped grid, and opens the product detail dialog to create, modify, duplicate or delete them.
' Load calls AfficheListe, which rebuilds a DataTable from mainForm.Bdd1, binds it, restores the
' previous sort through Sort, selects the first row and forces the toolbar state update. Sort
' stores its column and direction in prevColIndex, prevSortDirection and either the grid's
' GroupTemplate or sortedColumn, and AfficheListe reads them back so a reload keeps the user's
' sort. Every dialog action follows the same order: close the detail form's default instance, set
' its inputs, show it modally, reload the list, then dispose and drop the instance. Menu items
' copy the enabled state of the toolbar buttons and forward their clicks to them.
Imports Obmetor.Common
Imports PrideLio.Presentation

Public Class FrmProduitListe
    Inherits FormBase
    Implements IFormBase

    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Empty means all active products are listed; otherwise only that aquarium's products are
    ''' listed, its name is added to the title, and the id is passed to the detail form on creation.
    ''' It must be set before the form loads.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty

    ''' <summary>
    ''' -1 means no column has been sorted yet. Sort compares each call's column with this to decide
    ''' whether to toggle the direction.
    ''' </summary>
    Private prevColIndex As Integer = -1
    Private prevSortDirection As System.ComponentModel.ListSortDirection = System.ComponentModel.ListSortDirection.Ascending
    ''' <summary>
    ''' Remembers the sorted column only when grouping is off, because in that mode
    ''' GroupTemplate.Column is not set; AfficheListe falls back to it.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn
    ''' <summary>
    ''' State icons loaded once and shared by every row of every reload.
    ''' </summary>
    Private ReadOnly imgServiceKO As System.Drawing.Image = My.Resources.ServiceKO
    ''' <summary>
    ''' Each row reuses one of these three images and rewrites its Tag. Because each image always
    ''' gets the same state text, the Tag stays consistent, and CellFormatting turns it into the
    ''' tooltip.
    ''' </summary>
    Private ReadOnly imgServiceStock As System.Drawing.Image = My.Resources.ServiceStock
    Private ReadOnly imgServiceOK As System.Drawing.Image = My.Resources.ServiceOK

#Region "Forms Handles"
    'utilisé pour lier l'aide à l'événement F1
    Private Sub FrmProduitListe_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        FonctionsCommunes.ExecuteShellWiki("Produits", String.Empty)
    End Sub

    Private Sub FrmProduitListe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If inputNumIdAqua <> String.Empty Then
            ' Takes the first aquarium row with that id; if none exists, indexing (0) throws.
            Dim nomAqua As String = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0).Item("nom").ToString
            ' Appends to the designer title instead of replacing it.
            Me.Text &= " " & My.Resources.aquarium & " " & nomAqua & ")"
        End If
        AfficheListe()
    End Sub

#End Region

#Region "Bouton ou menu de la Toolbar"
    Private Sub TsBtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    Private Sub TsBtnModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnModifier.Click

        ' With nothing selected there is no id to edit.
        If dgvProduit.SelectedRows().Count = 0 Then Exit Sub

        'Récupère l'Id du produit sélectionné afin de le resélectionner au retour de la fiche produit
        Dim numIdProduit As String = dgvProduit.SelectedRows(0).Cells("NumIdProduit").Value.ToString()
        ' The scroll position is saved together with the id, because AfficheListe rebinds the grid
        ' and selects row 0; both are restored after the reload.
        Dim indexScroll As Integer = dgvProduit.FirstDisplayedScrollingRowIndex

        ' Closing the default instance first ensures the dialog is shown fresh with the inputs set
        ' below.
        FrmProduitDetail.Close()
        FrmProduitDetail.inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION
        FrmProduitDetail.inputValeur = dgvProduit.SelectedRows(0).Cells("NumIdProduit").Value.ToString
        FrmProduitDetail.ShowDialog()
        ' The list is reloaded before the dialog is disposed, so any change the dialog made to
        ' Bdd1 is shown.
        AfficheListe()
        FrmProduitDetail.Dispose()
        ' Setting the default instance to Nothing makes the next access build a new form with
        ' reset inputs.
        FrmProduitDetail = Nothing

        FonctionsPrideLio.ReSelectLigneEtScrollDataGridViewGroup(dgvProduit, "NumIdProduit", numIdProduit, indexScroll)

    End Sub

    Private Sub DgvProduitCellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvProduit.CellDoubleClick
        ' Header cells have index -1, so double-clicking a header does not open editing. The
        ' Nothing argument is fine because TsBtnModifier_Click does not use it.
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then TsBtnModifier_Click(dgvProduit, Nothing)
    End Sub

    Private Sub DgvProduit_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProduit.CellClick
        'si l'utilisateur clique en dehors des lignes de données ou entetes
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then
            ' Only header cells (row -1) sort. forceSort False lets a repeated click on the same
            ' column toggle its direction.
            Sort(e.ColumnIndex, System.ComponentModel.ListSortDirection.Ascending, False)
        End If
    End Sub


    ''' <summary>
    ''' Tri du datagridview
    ''' </summary>
    ''' <remarks>forceSort prend le pas sur le listSortDirectionCol</remarks>
    Private Sub Sort(ByVal columnIndex As Integer, ByVal listSortDirectionCol As System.ComponentModel.ListSortDirection, ByVal forceSort As Boolean)

        ' Direction requested by the caller; it is overridden only by the toggle below.
        Dim direction As System.ComponentModel.ListSortDirection = listSortDirectionCol

        ' Same column, not forced: the previous direction flips, so Ascending becomes Descending
        ' and the reverse. A forced call from AfficheListe keeps the requested direction even on
        ' the same column.
        If columnIndex = prevColIndex Then
            'On inverse le sens du tri
            If Not forceSort Then direction = If(prevSortDirection = System.ComponentModel.ListSortDirection.Descending, System.ComponentModel.ListSortDirection.Ascending, System.ComponentModel.ListSortDirection.Descending)
        Else
            'Retire le trie sur la colonne précédemment trié
            Try
                ' The empty Catch also absorbs the first call, when prevColIndex is still -1.
                dgvProduit.Columns(prevColIndex).HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.None
            Catch ex As Exception
                'Possible si on switch si l'utilisateur change de groupement
            End Try


        End If

        ' State is stored before sorting so the next header click or reload can compare against
        ' it.
        prevColIndex = columnIndex
        prevSortDirection = direction

        'Trie la colonne cliquée en updatant l'icone
        If ConstantesCommunes.GROUPER_LISTES_PRODUITS Then
            ' When grouping is on, the grouping column doubles as the remembered sort column;
            ' otherwise sortedColumn holds it.
            dgvProduit.GroupTemplate.Column = dgvProduit.Columns(columnIndex)
        Else
            sortedColumn = dgvProduit.Columns(columnIndex)
        End If
        ' SortOrder is always written here, even without grouping, because AfficheListe reads the
        ' saved direction only from GroupTemplate.
        dgvProduit.GroupTemplate.SortOrder = direction

        ' The third comparer argument picks the comparison kind: dates and price get typed
        ' comparisons, and everything else compares as text. The state column holds images, so it
        ' is sorted through its text twin, colEtatString.
        Select Case columnIndex
            Case DateUtilisation.Index
                dgvProduit.Sort(New DataRowComparer(columnIndex, direction, "date"))
            Case Prix.Index
                dgvProduit.Sort(New DataRowComparer(columnIndex, direction, "integer"))
            Case colEtat.Index
                ' With grouping on, groups form on the state text. AfficheListe maps colEtatString
                ' back to colEtat so the next Sort call lands in this case again.
                If ConstantesCommunes.GROUPER_LISTES_PRODUITS Then dgvProduit.GroupTemplate.Column = colEtatString 'le tri sur la colonne String colEtatString fait doublon avec le compareur DataRowComparer
                dgvProduit.Sort(New DataRowComparer(colEtatString.Index, direction, "string"))
            Case Else
                dgvProduit.Sort(New DataRowComparer(columnIndex, direction, "string"))
        End Select
        ' The glyph goes on the clicked column, so for the state column it shows on colEtat even
        ' though colEtatString supplied the order.
        If direction = System.ComponentModel.ListSortDirection.Ascending Then
            dgvProduit.Columns(columnIndex).HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.Ascending
        Else
            dgvProduit.Columns(columnIndex).HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.Descending
        End If


    End Sub

    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click

        FrmProduitDetail.Close()
        FrmProduitDetail.inputModeOuverture = ConstantesCommunes.MODE_CREATION
        FrmProduitDetail.inputNumIdAqua = inputNumIdAqua
        FrmProduitDetail.ShowDialog()
        AfficheListe()
        FrmProduitDetail.Dispose()
        FrmProduitDetail = Nothing


    End Sub

    ''' <summary>
    ''' Affiche les produits
    ''' </summary>
    Private Sub AfficheListe()

        'Mémorise la colonne sur laquelle le tri va s'effectuer
        Dim indexColonneTrie As DataGridViewColumn = dgvProduit.GroupTemplate.Column
        ' Without grouping, GroupTemplate.Column is empty, so the column recorded by Sort is used
        ' instead.
        If indexColonneTrie Is Nothing AndAlso Not ConstantesCommunes.GROUPER_LISTES_PRODUITS Then indexColonneTrie = sortedColumn
        ' Maps the hidden text twin back to the visible state column so Sort takes its colEtat
        ' branch.
        If indexColonneTrie IsNot Nothing AndAlso indexColonneTrie.Name = colEtatString.Name Then indexColonneTrie = colEtat

        'Mémorise le sens du tri
        Dim sortOrder As System.ComponentModel.ListSortDirection = dgvProduit.GroupTemplate.SortOrder

        Dim rows() As DataRow
        ' Only rows whose statut is 'Actif' are ever shown; the aquarium id is compared as quoted
        ' text.
        If inputNumIdAqua <> String.Empty Then
            rows = mainForm.Bdd1.Produit.Select("statut ='Actif' and numIdAqua ='" & inputNumIdAqua & "'")
        Else
            rows = mainForm.Bdd1.Produit.Select("statut ='Actif'")
        End If
        Dim nomAqua As String = String.Empty
        Dim nomMarque As String = String.Empty
        Dim nomMag As String = String.Empty
        Dim img As System.Drawing.Image

        ' A new DataSet is built on every reload; nothing from the previous binding is reused.
        Dim MyDataSet As New DataSet
        Dim dt As DataTable = MyDataSet.Tables.Add("table")
        Dim dCol As DataColumn
        'Colonnes datacolumn cachées avant intégration Dataset
        Dim listeColonnesMasquees As New List(Of DataGridViewColumn)
        ' One DataColumn per grid column, same name and same order. The state column is typed
        ' Object so it can hold an Image; all others are String. The value array built below must
        ' follow this exact order.
        For Each col As DataGridViewColumn In dgvProduit.Columns
            If col.Name = colEtat.Name Then
                dCol = New DataColumn(col.Name, GetType(Object), Nothing, Data.MappingType.Element)
            Else
                dCol = New DataColumn(col.Name, GetType(String), Nothing, Data.MappingType.Element)
            End If
            dCol.Caption = col.HeaderText
            dt.Columns.Add(dCol)
            ' Grid column objects are kept so their visibility, widths and alignment can be copied
            ' back after binding.
            listeColonnesMasquees.Add(col)
        Next

        For i As Integer = 0 To rows.Length - 1
            ' Names are resolved per row from the referenced tables; a missing aquarium, shop or
            ' brand makes (0) throw.
            nomAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & rows(i).Item("numIdAqua").ToString)(0).Item("nom").ToString
            nomMag = mainForm.Bdd1.Magasin.Select("numIdMag=" & rows(i).Item("numIdMag").ToString)(0).Item("nom").ToString
            nomMarque = mainForm.Bdd1.Marque.Select("numIdMarque=" & rows(i).Item("numIdMarque").ToString)(0).Item("nom").ToString

            ' Any state other than the two matched texts, including an empty one, is shown as "En
            ' service".
            If rows(i).Item("etat").ToString = "Hors service" Then
                img = imgServiceKO
                img.Tag = "Hors service"
            ElseIf rows(i).Item("etat").ToString = "En stock" Then
                img = imgServiceStock
                img.Tag = "En stock"
            Else
                img = imgServiceOK
                img.Tag = "En service"
            End If
            ' Values line up with the grid column order: id, image, state text (which feeds
            ' colEtatString for sorting and grouping), then names, ids, the translated type, the
            ' culture-formatted date, price, personal note and the comment converted from RTF to
            ' text.
            dt.Rows.Add(New Object() _
                {rows(i)("numIdProduit"),
                img,
                img.Tag.ToString,
                rows(i)("nom"),
                rows(i)("numIdAqua"),
                nomAqua,
                rows(i)("numIdMag"),
                nomMag,
                rows(i)("numIdMarque"),
                nomMarque,
                FonctionsPrideLio.TypeProduitTraduction(rows(i)("type").ToString),
                FonctionsCommunes.SetDate(rows(i)("dateUtilisation").ToString, ConstantesCommunes.CURRENT_CULTURE_UI),
                rows(i)("prix"),
                rows(i)("notePerso"),
                FonctionsCommunes.RtfToTxt(rows(i)("commentaire").ToString)})
        Next

        ' Grid-specific binding of the table named "table" from the new DataSet.
        dgvProduit.BindData(MyDataSet, "table")

        For Each col As DataColumn In dt.Columns
            ' Reapplies the header captions copied into the DataColumns.
            dgvProduit.Columns(col.ColumnName).HeaderText = col.Caption
        Next

        'Re-applique les styles (tailles de colonnes)
        For Each col As DataGridViewColumn In listeColonnesMasquees
            ' Settings come from the column objects captured before binding and are applied by
            ' name to the grid's columns after binding.
            dgvProduit.Columns(col.Name).Visible = col.Visible
            dgvProduit.Columns(col.Name).AutoSizeMode = col.AutoSizeMode
            dgvProduit.Columns(col.Name).Width = col.Width
            dgvProduit.Columns(col.Name).MinimumWidth = col.MinimumWidth
            dgvProduit.Columns(col.Name).DefaultCellStyle.Alignment = col.DefaultCellStyle.Alignment
        Next

        ' The plural label is used only above one row, so 0 and 1 both use the singular resource.
        If dgvProduit.RowCount > 1 Then
            Me.gbxListeProduit.Text = dgvProduit.RowCount.ToString & " " & My.Resources.produitPluriel
        Else
            Me.gbxListeProduit.Text = dgvProduit.RowCount.ToString & " " & My.Resources.produitSingulier
        End If

        'Ré-Applique le tri s'il existe 
        If indexColonneTrie Is Nothing Then
            'Tri par défaut sur le Type de produit
            Sort(TypeDataGridViewTextBoxColumn.Index, System.ComponentModel.ListSortDirection.Ascending, True)
        ElseIf sortOrder = System.ComponentModel.ListSortDirection.Descending Then
            ' forceSort True keeps the saved direction: the saved column usually equals
            ' prevColIndex, and an unforced call would toggle it. With no saved column, the list
            ' is sorted ascending on product type.
            Sort(indexColonneTrie.Index, System.ComponentModel.ListSortDirection.Descending, True)
        Else
            Sort(indexColonneTrie.Index, System.ComponentModel.ListSortDirection.Ascending, True)
        End If


        'Sélectionne la première ligne (reproduction du comportement précédent v0.94)
        Try
            ' Selection is reset to the first row on every reload, and exceptions are swallowed.
            ' SelectionChanged is then called directly so the toolbar state always follows the new
            ' selection.
            dgvProduit.ClearSelection()
            If dgvProduit.Rows.Count > 0 Then dgvProduit.Rows(0).Selected = True
        Catch ex As Exception

        End Try

        'force le declenchement de l'event SelectionChanged en cas de changement de tri
        'voir MaJ v0.89 Historique
        DgvProduit_SelectionChanged(dgvProduit, New EventArgs)
    End Sub

    Private Sub DgvProduit_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles dgvProduit.CellFormatting
        ' Only state cells that hold an image get a tooltip, taken from the Tag set in
        ' AfficheListe.
        If dgvProduit.Columns(e.ColumnIndex).Name = colEtat.Name AndAlso e.Value IsNot Nothing Then
            Dim cell As DataGridViewCell = Me.dgvProduit.Rows(e.RowIndex).Cells(e.ColumnIndex)
            Dim bitmap As System.Drawing.Bitmap = DirectCast(dgvProduit.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, System.Drawing.Bitmap)

            If Not bitmap Is Nothing AndAlso Not bitmap.Tag Is Nothing Then
                cell.ToolTipText = bitmap.Tag.ToString
            End If
            bitmap = Nothing
        End If
    End Sub

    Private Sub DgvProduit_SelectionChanged(sender As Object, e As EventArgs) Handles dgvProduit.SelectionChanged

        ' Several selected rows allow only deletion, one row enables every action, and none
        ' disables all three. The EnabledChanged handlers pass each state on to the matching menu
        ' item.
        If Me.dgvProduit.SelectedRows().Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
        ElseIf Me.dgvProduit.SelectedRows().Count > 0 Then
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

        If Me.dgvProduit.SelectedRows().Count > 1 Then
            ' Multi-row deletion asks one confirmation for the whole selection instead of opening
            ' the detail dialog for each product.
            If MessageBox.Show(String.Format(My.Resources.vraimentEffacerCes, Me.dgvProduit.SelectedRows.Count.ToString, My.Resources.produitPluriel), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                For x As Integer = 0 To Me.dgvProduit.SelectedRows().Count - 1
                    ' Each id is read from the grid cell and converted to Integer before deletion.
                    Dim numIdProduit As Integer = CInt(Me.dgvProduit.SelectedRows(x).Cells("numIdProduit").Value)
                    FrmProduitDetail.SupprimerProduit(numIdProduit, True, True)
                Next
                ' Reloads once, after every selected product has been deleted, and only if the
                ' user confirmed.
                AfficheListe()
            End If
        Else
            ' A single selected row is deleted through the detail dialog opened in deletion mode,
            ' following the same close, show, reload and dispose order as the other actions.
            If Me.dgvProduit.SelectedRows().Count <= 0 Then Exit Sub
            FrmProduitDetail.Close()
            FrmProduitDetail.inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION
            FrmProduitDetail.inputValeur = dgvProduit.SelectedRows(0).Cells("numIdProduit").Value.ToString
            FrmProduitDetail.ShowDialog()
            AfficheListe()
            FrmProduitDetail.Dispose()
            FrmProduitDetail = Nothing
        End If

    End Sub

    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click

        ' Unlike modification, duplication does not restore selection or scroll, so after the
        ' reload the first row stays selected.
        If dgvProduit.SelectedRows().Count = 0 Then Exit Sub

        FrmProduitDetail.Close()
        FrmProduitDetail.inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION
        FrmProduitDetail.inputValeur = dgvProduit.SelectedRows(0).Cells("NumIdProduit").Value.ToString
        FrmProduitDetail.ShowDialog()
        AfficheListe()
        FrmProduitDetail.Dispose()
        FrmProduitDetail = Nothing

    End Sub

    ''' <summary>
    ''' Updates the aquarium, shop and brand names in place from each row's ids without rebuilding
    ''' the list, so selection and sort are kept. The objet argument is not used.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements IFormBase.RefreshData

        Dim aqua() As DataRow
        Dim mag() As DataRow
        Dim marque() As DataRow
        For i As Integer = 0 To Me.dgvProduit.RowCount - 1
            'sync les colonnes liées aux noms
            aqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & Me.dgvProduit.Rows(i).Cells(Me.NumIdAquaDataGridViewTextBoxColumn.Name).Value.ToString)
            ' NomDataGridViewTextBoxColumn receives the aquarium name here. If a referenced row is
            ' missing, (0) throws, as in AfficheListe.
            Me.dgvProduit.Rows(i).Cells(Me.NomDataGridViewTextBoxColumn.Name).Value = aqua(0).Item("nom").ToString
            mag = mainForm.Bdd1.Magasin.Select("numIdMag=" & Me.dgvProduit.Rows(i).Cells(Me.NumIdMagDataGridViewTextBoxColumn.Name).Value.ToString)
            Me.dgvProduit.Rows(i).Cells(Me.nomMag.Name).Value = mag(0).Item("nom").ToString
            marque = mainForm.Bdd1.Marque.Select("numIdMarque=" & Me.dgvProduit.Rows(i).Cells(Me.NumIdMarqueDataGridViewTextBoxColumn.Name).Value.ToString)
            Me.dgvProduit.Rows(i).Cells(Me.nomMarque.Name).Value = marque(0).Item("nom").ToString
        Next

    End Sub


    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' Mirroring the button state keeps the menu item and the toolbar button enabled together.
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
        ' Menu clicks go through PerformClick, so every action runs only in the toolbar handlers.
        Me.tsBtnAjouter.PerformClick()

    End Sub
    Private Sub TsmiModifier_Click(sender As Object, e As EventArgs) Handles tsmiModifier.Click
        tsBtnModifier.PerformClick()
    End Sub


    Private Sub TsmiDupliquer_Click(sender As Object, e As EventArgs) Handles tsmiDupliquer.Click

        Me.tsBtnDupliquer.PerformClick()

    End Sub

    Private Sub TsmiSupprimer_Click(sender As Object, e As EventArgs) Handles tsmiSupprimer.Click


        Me.tsBtnSupprimer.PerformClick()

    End Sub


    Private Sub DgvProduit_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvProduit.CellMouseDown
        ' A right-click on a data cell makes it the current cell, so the row under the pointer is
        ' the one selected before any action.
        If e.Button = MouseButtons.Right AndAlso e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgvProduit.CurrentCell = dgvProduit.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub

#End Region

End Class
