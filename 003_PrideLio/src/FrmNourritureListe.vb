' Lists food records from the in-memory database in a grid, filtered by name search and an
' optional favourites-only switch, and opens the detail form to add, modify, duplicate, delete or
' toggle favourite. AfficheListe is the hub: every action, search change or checkbox change ends
' by rebuilding the grid's table, restoring column layout, re-applying the last sort and
' reselecting the first row. Sort state is shared between Sort and AfficheListe through
' prevColIndex, prevSortDirection, sortedColumn and the grid's GroupTemplate. SelectionChanged
' sets the toolbar buttons, and the EnabledChanged handlers copy those states onto the matching
' context menu items.
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common.FonctionsCommunes

Public Class FrmNourritureListe
    Inherits PrideLio.Presentation.FormBase
    Implements PrideLio.Presentation.IFormBase

    ''' <summary>
    ''' Index of the column sorted last; -1 means no column has been sorted yet.
    ''' </summary>
    Private prevColIndex As Integer = -1
    ''' <summary>
    ''' Direction of the last sort, read by Sort to flip the order when the same header is clicked
    ''' again.
    ''' </summary>
    Private prevSortDirection As System.ComponentModel.ListSortDirection = System.ComponentModel.ListSortDirection.Ascending
    ''' <summary>
    ''' Column sorted last, used by AfficheListe as a fallback when the grid's GroupTemplate holds
    ''' no column.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn

    Private Sub FrmNourritureListe_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        ' Passes the wiki page name "Nourritures" with an empty second argument.
        FonctionsCommunes.ExecuteShellWiki("Nourritures", String.Empty)
    End Sub

    Private Sub FrmNourriture_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Clears the search so the first fill shows every non-excluded record.
        txtRch.Text = String.Empty
        AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
    End Sub

    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click
        'si le formulaire existe deja, alors il est ferme
        FrmNourritureDetail.Close()
        ' The detail form is used through its default instance; after Dispose it is set to Nothing
        ' so the next access builds a fresh form.
        FrmNourritureDetail.inputModeOuverture = MODE_CREATION
        FrmNourritureDetail.ShowDialog()
        ' The dialog is modal, so the list is only rebuilt once the detail form has closed.
        AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
        FrmNourritureDetail.Dispose()
        FrmNourritureDetail = Nothing
    End Sub

    Private Sub TsBtnModifier_Click(sender As Object, e As EventArgs) Handles tsBtnModifier.Click
        If dgvNourriture.SelectedRows.Count = 0 Then Exit Sub


        ' The id and scroll position are captured before the refresh, because AfficheListe
        ' rebuilds the rows and selects row 0.
        Dim numIdNourriture As String = dgvNourriture.SelectedRows(0).Cells("numIdNourriture").Value.ToString()
        Dim firstDisp As Integer = dgvNourriture.FirstDisplayedScrollingRowIndex

        'si le formulaire existe deja, alors il est ferme
        FrmNourritureDetail.Close()

        FrmNourritureDetail.inputModeOuverture = MODE_MODIFICATION
        FrmNourritureDetail.inputValeur = dgvNourriture.SelectedRows(0).Cells("numIdNourriture").Value.ToString
        FrmNourritureDetail.ShowDialog()

        AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
        FrmNourritureDetail.Dispose()
        FrmNourritureDetail = Nothing

        ' Hands the saved id and first visible row index to ReSelectLigneEtScrollDataGridViewGroup
        ' after the grid has been rebuilt.
        ReSelectLigneEtScrollDataGridViewGroup(dgvNourriture, "numIdNourriture", numIdNourriture, firstDisp)
    End Sub


    Private Sub DgvNourriture_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvNourriture.CellClick
        ' Only header clicks get past this test: data rows have RowIndex >= 0, and the top-left
        ' corner cell has ColumnIndex -1.
        If e.RowIndex >= 0 OrElse e.ColumnIndex < 0 Then
            Return
        Else
            'Tri on click on colum header
            'Le tri par defaut est en ascendant
            Sort(e.ColumnIndex, ComponentModel.ListSortDirection.Ascending)
        End If
    End Sub

    ''' <summary>
    ''' Clicking a new column sorts it ascending; clicking the same column again flips the direction
    ''' unless forceSort is True, in which case the passed direction is kept. Example: column 3
    ''' sorted descending, header 3 clicked again gives ascending; header 5 clicked next clears the
    ''' glyph on 3 and sorts 5 ascending.
    ''' </summary>
    Private Sub Sort(ByVal columnIndex As Integer, Optional ByVal listSortDirectionCol As System.ComponentModel.ListSortDirection = ComponentModel.ListSortDirection.Ascending, Optional forceSort As Boolean = False)
        Dim newSortDirection As ComponentModel.ListSortDirection = listSortDirectionCol

        If columnIndex = prevColIndex Then 'We have ordered on the same column
            If Not forceSort Then ' we reverse sort order
                newSortDirection = If(prevSortDirection = ComponentModel.ListSortDirection.Descending, ComponentModel.ListSortDirection.Ascending, ComponentModel.ListSortDirection.Descending)
            End If
        Else
            Try
                ' Clears the arrow on the previously sorted column so only one header shows a
                ' glyph.
                dgvNourriture.Columns(prevColIndex).HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.None
            Catch ex As Exception
                'Car dans certain cas prevColIndex = -1
            End Try
        End If
        prevColIndex = columnIndex
        prevSortDirection = newSortDirection
        sortedColumn = dgvNourriture.Columns(columnIndex)

        ' Stored on the group template so AfficheListe can read the direction back before it
        ' rebuilds the grid.
        dgvNourriture.GroupTemplate.SortOrder = newSortDirection

        ' The favourites column holds images, so it is sorted by the text column that carries the
        ' image tag instead.
        If columnIndex = colFavoris.Index Then
            dgvNourriture.Sort(New DataRowComparer(colFavorisString.Index, newSortDirection, "string"))
        Else
            dgvNourriture.Sort(New DataRowComparer(columnIndex, newSortDirection, "string"))
        End If

        'Fleche de tri
        If newSortDirection = ComponentModel.ListSortDirection.Ascending Then
            dgvNourriture.Columns(columnIndex).HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.Ascending
        Else
            dgvNourriture.Columns(columnIndex).HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.Descending
        End If
    End Sub

    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Close()
    End Sub


    Private Sub AfficheListe(ByVal rch As String, ByVal favoris As Boolean)
        Dim marqueNom As String = String.Empty
        ' The current sort column and direction are saved before rebinding so the same order can
        ' be applied to the new data.
        Dim sortColumn As System.Windows.Forms.DataGridViewColumn = dgvNourriture.GroupTemplate.Column
        If sortColumn Is Nothing Then sortColumn = sortedColumn
        Dim sortDirection As ComponentModel.ListSortDirection = dgvNourriture.GroupTemplate.SortOrder

        Dim drs As DataRow()

        ' EXCLUSION DES STATUT='Inactif'
        If favoris Then
            'on rempli le tableau à partir de la bdd interne  
            drs = mainForm.Bdd1.Nourriture.Select("statut<>'Inactif' and statut<>'" + String.Empty + "' and favoris='" + "O" + "'")
        Else
            'on rempli le tableau à partir de la bdd interne
            drs = mainForm.Bdd1.Nourriture.Select("statut<>'Inactif' and statut<>'" + String.Empty + "'")
        End If

        'Data creation
        Dim dts As DataSet = New DataSet
        ' A fresh table is built on each call and bound to the grid, replacing the previous rows.
        Dim dt As DataTable = dts.Tables.Add("table")

        Dim listColumn As List(Of DataGridViewColumn) = New List(Of DataGridViewColumn)
        Dim newColumn As DataColumn
        'creation des colonnes
        For Each column As DataGridViewColumn In dgvNourriture.Columns
            If column.Name = colFavoris.Name Then
                ' The favourites column is typed Object because it receives an Image; all other
                ' columns are strings.
                newColumn = New DataColumn(column.Name, GetType(Object), Nothing, MappingType.Element)
            Else
                newColumn = New DataColumn(column.Name, GetType(String), Nothing, MappingType.Element)
            End If
            newColumn.Caption = column.HeaderText
            dt.Columns.Add(newColumn)
            ' The original grid columns are kept so their visibility, widths and alignment can be
            ' copied back after binding.
            listColumn.Add(column)
        Next

        'Ajout des données 
        For i As Integer = 0 To drs.Length - 1
            ' Case-insensitive substring match on the name after trimming the search text; for
            ' example " Croq " matches "Croquettes". A blank search keeps every row.
            If (drs(i)("nom").ToString().ToLower().Contains(rch.Trim().ToLower()) OrElse rch.Trim() = String.Empty) Then
                Dim imageRow As Image
                ' Favourite rows get the filled image with a blank tag and other rows the empty
                ' image tagged "Non"; SelectionChanged reads this tag back to label the favourites
                ' button.
                If (drs(i)("favoris").ToString() = "O") Then
                    imageRow = My.Resources.favoris
                    imageRow.Tag = ""
                Else
                    imageRow = My.Resources.favorisVide
                    imageRow.Tag = "Non"
                End If
                ' Valeur de producteur
                marqueNom = mainForm.Bdd1.Marque.Select("numIdMarque=" + drs(i)("numIdMarque").ToString())(0)("nom").ToString()
                ' Values are added by position, so their order must match the order of the grid's
                ' columns used to build the table above.
                dt.Rows.Add(imageRow, (imageRow.Tag).ToString(), drs(i)("numIdNourriture"), drs(i)("numIdMarque"), marqueNom, drs(i)("nom"), drs(i)("type"), drs(i)("espece"), drs(i)("notePerso"), RtfToTxt(drs(i)("commentaire").ToString), drs(i)("statut"))
            End If
        Next

        dgvNourriture.BindData(dts, "table")

        'on renome les Columns 
        For Each column As DataColumn In dt.Columns
            If dgvNourriture.Columns(column.ColumnName) IsNot Nothing Then
                ' Header texts are restored from the captions copied off the grid columns.
                dgvNourriture.Columns(column.ColumnName).HeaderText = column.Caption
            End If
        Next

        For Each column As DataGridViewColumn In listColumn
            If dgvNourriture.Columns(column.Name) IsNot Nothing Then
                dgvNourriture.Columns(column.Name).Visible = column.Visible
                dgvNourriture.Columns(column.Name).AutoSizeMode = column.AutoSizeMode
                dgvNourriture.Columns(column.Name).Width = column.Width
                dgvNourriture.Columns(column.Name).MinimumWidth = column.MinimumWidth
                dgvNourriture.Columns(column.Name).DefaultCellStyle.Alignment = column.DefaultCellStyle.Alignment
            End If
        Next

        'Change le nombre de nourriture
        If dgvNourriture.RowCount > 1 Then
            ' Plural label only above one row; zero and one both use the singular text.
            gbxListeNourriture.Text = dgvNourriture.RowCount.ToString() & " " & My.Resources.nourriturePluriel
        Else
            gbxListeNourriture.Text = dgvNourriture.RowCount.ToString() & " " & My.Resources.nourritureSingulier
        End If

        If sortColumn Is Nothing Then
            ' Without any earlier sort the list falls back to ascending by name; forceSort keeps
            ' the direction from being flipped because the column equals prevColIndex.
            Sort(Me.Nom.Index, ComponentModel.ListSortDirection.Ascending, True)
        Else
            If sortDirection = ComponentModel.ListSortDirection.Descending Then
                Sort(sortColumn.Index, ComponentModel.ListSortDirection.Descending, True)
            Else
                Sort(sortColumn.Index, ComponentModel.ListSortDirection.Ascending, True)
            End If
        End If

        'Requis car si les colonnes sont trié LastRowUsed ne fonctionne pas
        Try
            dgvNourriture.ClearSelection()
            If dgvNourriture.Rows.Count > 0 Then
                ' Selects the first row after sorting so the grid always starts with a row chosen
                ' when it has any.
                dgvNourriture.Rows(0).Selected = True
            End If
        Catch ex As Exception
            'Quelques fois ça plante...
        End Try
        ' Called directly so the toolbar buttons match the new selection even if the grid raised
        ' no event.
        DgvNourriture_SelectionChanged(dgvNourriture, New EventArgs)
    End Sub

    Private Sub DgvNourriture_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvNourriture.CellDoubleClick
        ' Ignores double clicks on headers and on the row header column, then reuses the modify
        ' action.
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then
            TsBtnModifier_Click(dgvNourriture, Nothing)
        End If
    End Sub


    Private Sub DgvNourriture_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvNourriture.CellFormatting
    End Sub


    Private Sub DgvNourriture_SelectionChanged(sender As Object, e As EventArgs) Handles dgvNourriture.SelectionChanged
        ' With several rows selected only deletion stays available, since modify, duplicate and
        ' favourite act on one row.
        If dgvNourriture.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnFavoris.Enabled = False
            Exit Sub
        End If
        If dgvNourriture.SelectedRows IsNot Nothing AndAlso dgvNourriture.SelectedRows.Count > 0 Then
            tsBtnModifier.Enabled = True
            tsBtnDupliquer.Enabled = True
            tsBtnSupprimer.Enabled = True
            tsBtnFavoris.Enabled = True
            If dgvNourriture.SelectedRows(0).Cells(colFavoris.Name).Value IsNot Nothing Then
                ' A blank tag marks a current favourite, so the button offers removal and shows
                ' the empty image; otherwise it offers adding.
                If CType(dgvNourriture.SelectedRows(0).Cells(colFavoris.Name).Value, System.Drawing.Bitmap).Tag.ToString() = "" Then
                    tsBtnFavoris.Text = My.Resources.retirerFavoris
                    tsBtnFavoris.Image = My.Resources.favorisVide
                Else
                    tsBtnFavoris.Text = My.Resources.ajouterFavoris
                    tsBtnFavoris.Image = My.Resources.favoris
                End If
            End If
        Else
            ' No selection disables every row action, which in turn disables the context menu
            ' items through the EnabledChanged handlers.
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = False
            tsBtnFavoris.Enabled = False
        End If
    End Sub


    Private Sub TsBtnSupprimer_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimer.Click
        'Cas ou l'utilisateur supprime plusieurs ligne en meme temps
        If dgvNourriture.SelectedRows.Count > 1 Then
            Dim msg As String = My.Resources.vraimentEffacerCes
            Dim nbLigne As Integer = dgvNourriture.SelectedRows.Count
            ' The confirmation text is formatted with the number of selected rows and the word
            ' "Nourritures".
            Dim result = MessageBox.Show(String.Format(msg, nbLigne.ToString(), "Nourritures"), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                For i As Integer = 0 To dgvNourriture.SelectedRows.Count - 1
                    ' Each selected row is deleted directly through the detail form, without
                    ' opening it, after a single confirmation.
                    FrmNourritureDetail.SupprimerNourriture(CInt(dgvNourriture.SelectedRows(i).Cells("numIdNourriture").Value))
                Next
                AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
            End If
        ElseIf dgvNourriture.SelectedRows.Count > 0 Then
            'si le formulaire existe deja, alors il est ferme
            FrmNourritureDetail.Close()

            ' A single selected row is handed to the detail form in deletion mode instead of being
            ' deleted here.
            FrmNourritureDetail.inputModeOuverture = MODE_SUPPRESSION
            FrmNourritureDetail.inputValeur = dgvNourriture.SelectedRows(0).Cells("numIdNourriture").Value.ToString
            FrmNourritureDetail.ShowDialog()

            AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
            FrmNourritureDetail.Dispose()
            FrmNourritureDetail = Nothing

        End If
    End Sub

    Private Sub TxtRch_TextChanged(sender As Object, e As EventArgs) Handles txtRch.TextChanged
        ' Every keystroke rebuilds the whole list with the new filter.
        AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
    End Sub

    Private Sub BtnReinitialiser_Click(sender As Object, e As EventArgs) Handles btnReinitialiser.Click
        txtRch.Text = String.Empty
        AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
    End Sub

    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click
        If dgvNourriture.SelectedRows.Count = 0 Then Exit Sub
        FrmNourritureDetail.Close()
        FrmNourritureDetail.inputModeOuverture = MODE_DUPLICATION
        FrmNourritureDetail.inputValeur = dgvNourriture.SelectedRows(0).Cells("numIdNourriture").Value.ToString
        FrmNourritureDetail.ShowDialog()
        ' Unlike modify and favourite, no reselection follows, so the first row ends up selected
        ' after the refresh.
        AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
        FrmNourritureDetail.Dispose()
        FrmNourritureDetail = Nothing
    End Sub

    Private Sub TsBtnFavoris_Click(sender As Object, e As EventArgs) Handles tsBtnFavoris.Click
        If dgvNourriture.SelectedRows.Count = 0 Then Exit Sub

        ' As in modify, the id and scroll position are saved so the row can be found again after
        ' AfficheListe rebuilds the list.
        Dim numIdNourriture As String = dgvNourriture.SelectedRows(0).Cells("numIdNourriture").Value.ToString()
        Dim firstDisp As Integer = dgvNourriture.FirstDisplayedScrollingRowIndex

        ' ouverture formulaire 

        'si le formulaire existe deja, alors il est ferme

        FrmNourritureDetail.Close()

        ' Favourite toggling goes through the detail form in its own mode rather than being
        ' changed here.
        FrmNourritureDetail.inputModeOuverture = MODE_FAVORIS
        FrmNourritureDetail.inputValeur = dgvNourriture.SelectedRows(0).Cells("numIdNourriture").Value.ToString
        FrmNourritureDetail.ShowDialog()

        AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
        FrmNourritureDetail.Dispose()
        FrmNourritureDetail = Nothing

        ReSelectLigneEtScrollDataGridViewGroup(dgvNourriture, "numIdNourriture", numIdNourriture, firstDisp)
    End Sub

    Private Sub ChkAfficherFavoris_CheckedChanged(sender As Object, e As EventArgs) Handles chkAfficherFavoris.CheckedChanged
        ' Switching the checkbox changes which rows the database query returns before the name
        ' filter is applied.
        AfficheListe(txtRch.Text, chkAfficherFavoris.Checked)
    End Sub

    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub

    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' Each toolbar button's enabled state is mirrored onto its context menu item, so
        ' SelectionChanged only needs to set the buttons.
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
        ' Menu items reuse the toolbar handlers through PerformClick, so both routes run the same
        ' code.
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


    Private Sub DgvNourriture_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvNourriture.CellMouseDown
        ' A right click on a data cell makes that cell current before the context menu acts on the
        ' selected row; header and row header clicks are ignored.
        If e.Button = MouseButtons.Right AndAlso (e.ColumnIndex >= 0 And e.RowIndex >= 0) Then
            dgvNourriture.CurrentCell = dgvNourriture.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub
End Class
