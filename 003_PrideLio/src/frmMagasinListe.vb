' Lists active stores from the shared Magasin table in a grid, filtered by a name search and an
' optional favorites-only checkbox. Create, edit, duplicate, favorite and single-store delete all
' open the detail form modally in the matching mode, then rebuild the list. AfficheListe reads the
' grid's current sort column and direction before reloading and replays them through Sort with
' forceSort set, so the user's sort survives the reload. Sort keeps prevColIndex and
' prevSortDirection so that a repeated header click flips the direction. SelectionChanged enables
' the toolbar buttons from the selection count, and the EnabledChanged handlers copy that state
' onto the context menu items, whose clicks replay the toolbar clicks.
Imports System.ComponentModel
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes

Public Class frmMagasinListe
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    '--- INITIALISATION ---

    ' formulaire d'aide contextuel 
    Private Sub FrmMagasinListe_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        ' F1 opens the help page keyed "Magasins" through the shared shell helper, with no
        ' sub-page.
        Obmetor.Common.FonctionsCommunes.ExecuteShellWiki("Magasins", String.Empty)
    End Sub

    Private Sub FrmMagasin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With the search box cleared, the first load shows every active store, or only favorites
        ' if the checkbox starts checked.
        Me.txtRch.Text = String.Empty
        Call AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
    End Sub

    '--- BOUTONS D'ACTION 

    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click
        ' The same sequence is used by every action that opens the detail form: close any open
        ' instance, set the mode (and for existing stores the id), show it modally, reload the
        ' list, then dispose and clear the reference so the next action does not reuse this
        ' instance.
        FrmMagasinDetail.Close()
        FrmMagasinDetail.inputModeOuverture = MODE_CREATION
        FrmMagasinDetail.ShowDialog()
        ' The list is reloaded whatever the dialog result, since the dialog may have changed the
        ' Magasin table.
        Call AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)

        FrmMagasinDetail.Dispose()
        FrmMagasinDetail = Nothing
    End Sub

    Private Sub TsBtnModifier_Click(sender As Object, e As EventArgs) Handles tsBtnModifier.Click
        If dgvMagasin2.SelectedRows.Count = 0 Then Return
        ' The id and scroll position are saved before the dialog because AfficheListe rebuilds the
        ' rows and moves the selection to the first row; the call after the dialog uses them to
        ' reselect the edited store.
        Dim prevNumId As String = dgvMagasin2.SelectedRows(0).Cells("numIdMag").Value.ToString
        Dim prevScrollIndex As Integer = dgvMagasin2.FirstDisplayedScrollingRowIndex

        FrmMagasinDetail.Close()
        FrmMagasinDetail.inputModeOuverture = MODE_MODIFICATION
        FrmMagasinDetail.inputValeur = dgvMagasin2.SelectedRows(0).Cells("numIdMag").Value.ToString
        FrmMagasinDetail.ShowDialog()
        Call AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)

        FrmMagasinDetail.Dispose()
        FrmMagasinDetail = Nothing

        FonctionsPrideLio.ReSelectLigneEtScrollDataGridViewGroup(Me.dgvMagasin2, "numIdMag", prevNumId, prevScrollIndex)

    End Sub

    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    '--- GESTION PAR CLICKS DANS LA DATAGRIDVIEW
    Private Sub DgvMagasin2_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMagasin2.CellDoubleClick
        ' Clicks on a header (row -1) or on the row header (column -1) are ignored; the modify
        ' handler does not read its sender or event arguments.
        If (e.ColumnIndex <> -1) AndAlso (e.RowIndex <> -1) Then TsBtnModifier_Click(dgvMagasin2, Nothing)
    End Sub

    Private Sub DgvMagasin2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMagasin2.CellClick
        ' en-tête avec tri personnalisé
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then
            ' forceSort is False here, so clicking the same header again reverses the order; the
            ' Ascending value only applies to a column not sorted before.
            Sort(e.ColumnIndex, ListSortDirection.Ascending, False)
        End If

    End Sub
    '--- GESTION DU TRI PERSONNALISE
    ' valeur qui mémorise la dernière colonne triée
    Dim prevColIndex As Integer = -1
    ''' <summary>
    ''' Starts as Ascending, paired with prevColIndex at -1, so the first sort always treats its
    ''' column as new.
    ''' </summary>
    Private prevSortDirection As System.ComponentModel.ListSortDirection = ListSortDirection.Ascending
    ''' <summary>
    ''' Only written when grouping is off; AfficheListe falls back to it because
    ''' GroupTemplate.Column is not set in that case.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn

    Private Sub Sort(columnIndex As Integer, listSortDirectionCol As ListSortDirection, forceSort As Boolean)
        Dim sortDirection As ListSortDirection
        ' ordre de trier inversé uniquement si la colonne est déjà triée
        sortDirection = listSortDirectionCol


        ' Example: clicking column 3 twice, the first call finds prevColIndex -1, keeps Ascending
        ' and records 3; the second call matches 3 with forceSort False and flips to Descending. A
        ' reload passes forceSort True, so the direction it passes is kept.
        If columnIndex = prevColIndex Then
            If forceSort = False Then
                sortDirection = CType(If(prevSortDirection = ListSortDirection.Ascending, ListSortDirection.Descending, ListSortDirection.Ascending), ListSortDirection)
            End If
        Else
            ' effacer l'indicateur de tri sur la dernière colonne ayant été triée
            Try
                ' On the very first sort prevColIndex is -1, so the lookup throws and the empty
                ' Catch absorbs it.
                dgvMagasin2.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception
            End Try
        End If
        prevColIndex = columnIndex
        prevSortDirection = sortDirection

        ' Decides where the sort column is remembered: the grid's GroupTemplate when grouping is
        ' on, otherwise sortedColumn.
        If GROUPER_LISTES_MAGASINS Then
            dgvMagasin2.GroupTemplate.Column = dgvMagasin2.Columns(columnIndex)
        Else
            sortedColumn = dgvMagasin2.Columns(columnIndex)
        End If
        ' The direction is always stored in GroupTemplate, even without grouping, because
        ' AfficheListe reads it back from there.
        dgvMagasin2.GroupTemplate.SortOrder = sortDirection

        ' tri par ASCII si la colonne triée n'est pas "Favoris"
        If columnIndex = colFavoris.Index Then  ' la colonne triée est "Favoris"
            If GROUPER_LISTES_MAGASINS Then dgvMagasin2.GroupTemplate.Column = colFavorisString
            dgvMagasin2.Sort(New DataRowComparer(colFavorisString.Index, sortDirection, "string"))
        Else
            dgvMagasin2.Sort(New DataRowComparer(columnIndex, sortDirection, "string"))
        End If

        ' ListSortDirection.Ascending has the value 0, so any other value shows the descending
        ' glyph.
        If sortDirection = 0 Then
            dgvMagasin2.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            dgvMagasin2.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If
    End Sub


    '--- GESTION DE LA LISTE

    Private Sub AfficheListe(ByVal rch As String, ByVal favoris As Boolean)
        Dim forceSortedColumn As DataGridViewColumn

        ' récupère les paramètres de tri de la grille pour les réappliquer après avoir rechargé les données.
        forceSortedColumn = dgvMagasin2.GroupTemplate.Column
        ' With grouping on, a Nothing template column means no sort has been applied yet. With
        ' grouping off it comes from sortedColumn. If it is still Nothing, the list is sorted by
        ' nom at the end.
        If forceSortedColumn Is Nothing Then
            If Not GROUPER_LISTES_MAGASINS Then forceSortedColumn = sortedColumn
        End If
        Dim forceSortOrder = dgvMagasin2.GroupTemplate.SortOrder

        ' recupération des magasins dans la DataTable
        Dim allMags As DataRow()
        If favoris Then
            ' Keeps stores whose statut is neither Inactif nor String.Empty. The favorites variant
            ' also requires favoris='O'.
            allMags = mainForm.Bdd1.Magasin.Select("statut<>'Inactif' and statut<>'" & String.Empty & "' and favoris='O'")
        Else
            allMags = mainForm.Bdd1.Magasin.Select("statut<>'Inactif' and statut<>'" & String.Empty & "'")
        End If

        ' création du binding source
        Dim ds As New DataSet
        Dim mags As DataTable

        ' A new table is built on each call, with one column per grid column and the same names.
        ' The rows added below are positional, so their values must follow the grid's column
        ' order.
        mags = ds.Tables.Add("table")
        ' boucle de création des colonnes
        Dim col As DataColumn
        ' The designer columns are kept so that their visibility, size and alignment can be copied
        ' back by name onto the grid's columns after binding.
        Dim colsList As New List(Of DataGridViewColumn)
        For Each dgvCol As DataGridViewColumn In dgvMagasin2.Columns
            If dgvCol.Name = colFavoris.Name Then
                ' Only the Favoris column is typed Object, so it can hold the star image; all
                ' other values are stored as strings.
                col = New Data.DataColumn(dgvCol.Name, GetType(Object), Nothing, System.Data.MappingType.Element)
            Else
                col = New Data.DataColumn(dgvCol.Name, GetType(String), Nothing, System.Data.MappingType.Element)
            End If
            col.Caption = dgvCol.HeaderText
            mags.Columns.Add(col)
            colsList.Add(dgvCol)
        Next
        ' affichage des données
        Dim favImage As Image
        Dim vpc As String
        For cnt = 0 To allMags.Length - 1
            ' Case-insensitive substring match on nom, with the search trimmed: " ab " matches
            ' "Cabane". An empty or blank search keeps every selected row.
            If allMags(cnt)("nom").ToString.ToLower.Contains(rch.Trim.ToLower) OrElse rch.Trim = String.Empty Then
                If allMags(cnt)("favoris").ToString = "O" Then
                    ' The image Tag marks the state ("" for favorite, "Non" otherwise). It is
                    ' copied into the text column used for sorting and read back by
                    ' SelectionChanged to label the favorites button.
                    favImage = My.Resources.favoris
                    favImage.Tag = ""
                Else
                    favImage = My.Resources.favorisVide
                    favImage.Tag = "Non"
                End If
                ' vpc stays empty unless the stored flag is exactly O, N or ?, each of which is
                ' shown as a translated label.
                vpc = String.Empty
                If allMags(cnt)("vpc").ToString = "O" Then vpc = FonctionsPrideLio.OuiNonTraduction("Oui")
                If allMags(cnt)("vpc").ToString = "N" Then vpc = FonctionsPrideLio.OuiNonTraduction("Non")
                If allMags(cnt)("vpc").ToString = "?" Then vpc = FonctionsPrideLio.OuiNonTraduction("???")
                ' The commentaire field is stored as RTF and converted to plain text for display;
                ' statut is the last column.
                mags.Rows.Add(New Object() {favImage, favImage.Tag.ToString, allMags(cnt)("numIdMag"),
                                            allMags(cnt)("nom"), allMags(cnt)("adresse1"),
                                            allMags(cnt)("adresse2"), allMags(cnt)("codePostal"),
                                            allMags(cnt)("ville"), allMags(cnt)("pays"), allMags(cnt)("telephone"),
                                            allMags(cnt)("fax"), allMags(cnt)("url"), vpc,
                                            allMags(cnt)("horaire"), allMags(cnt)("notePerso"),
                                            FonctionsCommunes.RtfToTxt(allMags(cnt)("commentaire").ToString),
                                            allMags(cnt)("statut")})
            End If
        Next

        ' chargement des données dans le datagridview
        dgvMagasin2.BindData(ds, "table")

        ' réaffichage des noms de colonnes
        For Each dgvCol As DataColumn In mags.Columns
            ' After binding, the captions saved on the DataTable columns are written back as
            ' header texts, matching by name and skipping any column the grid does not have.
            If dgvMagasin2.Columns(dgvCol.ColumnName) IsNot Nothing Then
                dgvMagasin2.Columns(dgvCol.ColumnName).HeaderText = dgvCol.Caption
            End If
        Next
        ' réaffichage de la position des colonnes
        For Each dgvCol As DataGridViewColumn In colsList
            If dgvMagasin2.Columns(dgvCol.Name) IsNot Nothing Then
                dgvMagasin2.Columns(dgvCol.Name).Visible = dgvCol.Visible
                dgvMagasin2.Columns(dgvCol.Name).AutoSizeMode = dgvCol.AutoSizeMode
                dgvMagasin2.Columns(dgvCol.Name).Width = dgvCol.Width
                dgvMagasin2.Columns(dgvCol.Name).MinimumWidth = dgvCol.MinimumWidth
                dgvMagasin2.Columns(dgvCol.Name).DefaultCellStyle.Alignment = dgvCol.DefaultCellStyle.Alignment
            End If
        Next

        ' Only counts above 1 take the plural label, so 0 and 1 both use the singular, e.g. "0 "
        ' followed by the singular word.
        If dgvMagasin2.RowCount > 1 Then
            gbxListeMagasin.Text = dgvMagasin2.RowCount.ToString & " " & My.Resources.magasinPluriel
        Else
            gbxListeMagasin.Text = dgvMagasin2.RowCount.ToString & " " & My.Resources.magasinSingulier
        End If

        ' restitue les paramètres de tri enregistrés avant le rechargement des données
        If forceSortedColumn Is Nothing Then
            ' Both calls pass forceSort True, so a saved Descending order on ville is reapplied as
            ' Descending rather than toggled. With no saved sort, the list is sorted by nom
            ' ascending.
            Call Sort(nom.Index, ListSortDirection.Ascending, True)
        Else
            If forceSortOrder = ListSortDirection.Descending Then
                Call Sort(forceSortedColumn.Index, ListSortDirection.Descending, True)
            Else
                Call Sort(forceSortedColumn.Index, ListSortDirection.Ascending, True)
            End If
        End If

        ' sélection de la première ligne
        Try
            ' Each reload selects the first row, if there is one; any exception here is ignored.
            dgvMagasin2.ClearSelection()
            If dgvMagasin2.Rows.Count > 0 Then dgvMagasin2.Rows(0).Selected = True
        Catch ex As Exception
        End Try
        ' Called directly so the toolbar state matches the new rows even if the grid raised no
        ' selection event.
        Call DgvMagasin2_SelectionChanged(dgvMagasin2, New System.EventArgs)
    End Sub

    Private Sub DgvMagasin2_SelectionChanged(sender As Object, e As EventArgs) Handles dgvMagasin2.SelectionChanged
        ' With several rows selected, only delete stays enabled, because the other actions work on
        ' a single store.
        If dgvMagasin2.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnFavoris.Enabled = False
        ElseIf dgvMagasin2.SelectedRows.Count > 0 Then
            tsBtnModifier.Enabled = True
            tsBtnDupliquer.Enabled = True
            tsBtnSupprimer.Enabled = True
            tsBtnFavoris.Enabled = True
            If dgvMagasin2.SelectedRows(0).Cells(colFavoris.Name).Value IsNot Nothing Then
                ' An empty Tag means the store is already a favorite, so the button offers removal
                ' with the empty star; any other tag offers adding it.
                If CType(dgvMagasin2.SelectedRows(0).Cells(colFavoris.Name).Value, Bitmap).Tag.ToString = "" Then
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

    ' suppression (rappel le formulaire de détail)
    Private Sub TsBtnSupprimer_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimer.Click

        ' A multi-row delete asks for confirmation once and deletes each selected id through the
        ' detail form's SupprimerMagasin without showing the form, then reloads once. A single-row
        ' delete opens the form in deletion mode instead.
        If dgvMagasin2.SelectedRows.Count > 1 Then
            If MessageBox.Show(String.Format(My.Resources.vraimentEffacerCes, dgvMagasin2.SelectedRows.Count.ToString, My.Resources.magasinPluriel),
                               My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                For cnt = 0 To dgvMagasin2.SelectedRows.Count - 1
                    FrmMagasinDetail.SupprimerMagasin(CInt(dgvMagasin2.SelectedRows(cnt).Cells("numIdMag").Value))
                Next
                Call AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
            End If

        ElseIf dgvMagasin2.SelectedRows.Count > 0 Then
            FrmMagasinDetail.Close()
            FrmMagasinDetail.inputModeOuverture = MODE_SUPPRESSION
            FrmMagasinDetail.inputValeur = dgvMagasin2.SelectedRows(0).Cells("numIdMag").Value.ToString
            FrmMagasinDetail.ShowDialog()
            Call AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)

            FrmMagasinDetail.Dispose()
            FrmMagasinDetail = Nothing
        End If

    End Sub

    '--- RECHERCHE ET REINITIALISER
    Private Sub TxtRch_TextChanged(sender As Object, e As EventArgs) Handles txtRch.TextChanged
        ' Each change to the search text rebuilds the whole list; the current sort is kept by
        ' AfficheListe.
        Call AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
    End Sub

    Private Sub BtnReinitialiser_Click(sender As Object, e As EventArgs) Handles btnReinitialiser.Click
        ' Clearing the box returns to the unfiltered list, still subject to the favorites
        ' checkbox.
        txtRch.Text = String.Empty
        Call AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
    End Sub

    '--- DUPLICATION DE LA LIGNE EN COURS
    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click
        If dgvMagasin2.SelectedRows.Count = 0 Then Return

        FrmMagasinDetail.Close()
        FrmMagasinDetail.inputModeOuverture = MODE_DUPLICATION
        FrmMagasinDetail.inputValeur = dgvMagasin2.SelectedRows(0).Cells("numIdMag").Value.ToString
        FrmMagasinDetail.ShowDialog()
        Call AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)

        FrmMagasinDetail.Dispose()
        FrmMagasinDetail = Nothing
    End Sub

    Private Sub TsBtnFavoris_Click(sender As Object, e As EventArgs) Handles tsBtnFavoris.Click
        ' Favorite toggling is done by the detail form in MODE_FAVORIS for the first selected row;
        ' the button is disabled when several rows are selected.
        If dgvMagasin2.SelectedRows.Count = 0 Then Return

        FrmMagasinDetail.Close()
        FrmMagasinDetail.inputModeOuverture = MODE_FAVORIS
        FrmMagasinDetail.inputValeur = dgvMagasin2.SelectedRows(0).Cells("numIdMag").Value.ToString
        FrmMagasinDetail.ShowDialog()
        Call AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)

        FrmMagasinDetail.Dispose()
        FrmMagasinDetail = Nothing
    End Sub

    Private Sub ChkAfficherFavoris_CheckedChanged(sender As Object, e As EventArgs) Handles chkAfficherFavoris.CheckedChanged
        ' Switching the checkbox changes the filter on the favoris flag and rebuilds the list with
        ' the current search text.
        Call AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
    End Sub

    '--- INTERFACE IFORMBASE ---
    ''' <summary>
    ''' rafraichit les données affichées dans la grille lorsqu'un utilisateur distant à modifié les données
    ''' </summary>
    ''' <param name="objet"></param>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
        ' nothing.
    End Sub

#Region "CONTEXTUAL MENU"

    ' permet d'activer ou de désactiver les boutons CRUD dans la liste
    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' Each EnabledChanged handler copies a toolbar button's state to its context menu item, so
        ' the menu follows SelectionChanged without extra code.
        tsmiAjouter.Enabled = tsBtnAjouter.Enabled
    End Sub
    Private Sub TsBtnModifier_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnModifier.EnabledChanged
        tsmiModifier.Enabled = tsBtnModifier.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        tsmiSupprimer.Enabled = tsBtnSupprimer.Enabled
    End Sub

    Private Sub TsBtnTransfert_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnFavoris.EnabledChanged
        ' Mirrors the favorites button onto the favorites menu item.
        tsmiFavoris.Enabled = tsBtnFavoris.Enabled
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub
    ' cliquer sur les controles dont les handlers ne sont pas gérés dans la UI
    Private Sub TsmiAjouter_Click(sender As Object, e As EventArgs) Handles tsmiAjouter.Click
        ' Menu clicks go through PerformClick, so menu and toolbar run the same handler and
        ' selection checks.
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

    Private Sub DgvMagasin2_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvMagasin2.CellMouseDown
        ' positionne le curseur à l'emplacement du clic droit pour afficher le menu contextuel
        If e.Button = MouseButtons.Right Then
            If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
                ' A right-click moves the current cell to the clicked cell before the context menu
                ' opens; clicks on headers (index -1) leave the current cell unchanged.
                dgvMagasin2.CurrentCell = dgvMagasin2.Rows(e.RowIndex).Cells(e.ColumnIndex)
            End If
        End If
    End Sub

#End Region

End Class
