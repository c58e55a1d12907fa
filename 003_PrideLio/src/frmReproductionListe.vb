' Shows the active reproduction records, either all of them or only those of the aquarium whose id
' is in inputNumIdAqua, in a grouped DataGridView whose rows are rebuilt from the mainForm.Bdd1
' tables. afficheListe reads the current sort column and direction, rebuilds a string-typed
' DataTable, binds it, and then replays that sort through Sort. Sort keeps its state in
' prevColIndex, prevSortDirection, sortedColumn and the grid's GroupTemplate. Create, modify,
' duplicate and single delete each open the default frmReproductionDetail instance modally,
' rebuild the list, and then dispose that instance. Context-menu items mirror the toolbar buttons'
' enabled state and forward their clicks to them.
Imports Obmetor.Common
Imports Obmetor.Common.DataGridViewGroupStyleControls

Public Class frmReproductionListe : Implements Presentation.IFormBase
    ''' <summary>
    ''' Index of the column sorted last; -1 means no column has been sorted yet.
    ''' </summary>
    Private prevColIndex As Integer = -1
    Private prevSortDirection As System.ComponentModel.ListSortDirection = System.ComponentModel.ListSortDirection.Ascending
    ''' <summary>
    ''' Sort column remembered only when grouping is off, because GroupTemplate.Column is then never
    ''' set and afficheListe needs another source.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Aquarium id filter set by the caller before the form loads; empty means every aquarium is
    ''' listed.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty

    Private Sub FrmReproductionListe_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Call FonctionsCommunes.ExecuteShellWiki("Reproductions", String.Empty)
    End Sub

    Private Sub FrmReproductionListe_Load(sender As Object, e As EventArgs) Handles Me.Load
        If inputNumIdAqua <> String.Empty Then
            ' Indexing (0) assumes the aquarium exists; an empty Select result would raise an
            ' exception here.
            Dim nomAquarium As String = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + inputNumIdAqua)(0)("nom").ToString
            Me.Text = Me.Text + " " + My.Resources.aquarium + " " + nomAquarium + ")"
        End If
        Call afficheListe()
    End Sub

    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    Private Sub TsBtnModifier_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnModifier.Click
        If Me.dgvReproduction.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        ' Key and scroll position are captured before the dialog because afficheListe rebuilds the
        ' rows and selects row 0.
        Dim valeurClefSelected = Me.dgvReproduction.SelectedRows(0).Cells("numIdReproduction").Value.ToString
        Dim rowCurrentIndex = Me.dgvReproduction.FirstDisplayedScrollingRowIndex

        ' Closing first means the default instance is not left open when ShowDialog is called on
        ' it below.
        frmReproductionDetail.Close()
        frmReproductionDetail.inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION
        frmReproductionDetail.inputValeur = Me.dgvReproduction.SelectedRows(0).Cells("numIdReproduction").Value.ToString
        frmReproductionDetail.ShowDialog()

        Call afficheListe()

        'DISPOSE : Libère les ressources système associées au composant
        frmReproductionDetail.Dispose()
        ' Setting the default form instance to Nothing makes the next reference to
        ' frmReproductionDetail create a fresh form with empty inputs.
        frmReproductionDetail = Nothing

        'Retrouve la ligne sélectionnée initialement et scroll
        Call FonctionsPrideLio.ReSelectLigneEtScrollDataGridViewGroup(Me.dgvReproduction, "numIdReproduction", valeurClefSelected, rowCurrentIndex)

    End Sub

    Private Sub DgvReproduction_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvReproduction.CellClick
        ' Only header clicks (RowIndex -1) go on; clicks on data cells are ignored here.
        If Not e.RowIndex < 0 Then
            Exit Sub
        End If

        ' A click on the top-left corner cell has ColumnIndex -1 and must not sort.
        If Not e.ColumnIndex >= 0 Then
            Exit Sub
        End If

        ' forceSort False lets Sort toggle the direction when the same header is clicked again.
        Call Sort(e.ColumnIndex, System.ComponentModel.ListSortDirection.Ascending, False)

    End Sub

    ''' <summary>
    ''' When forceSort is False and columnIndex matches the previous column, listSortDirectionCol is
    ''' ignored and the previous direction is flipped. Example: clicking column 4 three times gives
    ''' Ascending, Descending, Ascending. When forceSort is True, the given direction is applied as
    ''' is, which lets afficheListe restore a sort without flipping it.
    ''' </summary>
    Private Sub Sort(ByVal columnIndex As Integer, ByVal listSortDirectionCol As System.ComponentModel.ListSortDirection, ByVal forceSort As Boolean)

        Dim newSortDirection As System.ComponentModel.ListSortDirection = listSortDirectionCol
        Dim ex As Exception
        If columnIndex = prevColIndex Then
            If forceSort = False Then
                newSortDirection = If(prevSortDirection = ComponentModel.ListSortDirection.Descending, ComponentModel.ListSortDirection.Ascending, ComponentModel.ListSortDirection.Descending)
            End If
        Else
            Try
                ' On the first sort prevColIndex is -1, so Columns(-1) throws; the empty Catch
                ' absorbs that case.
                Me.dgvReproduction.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex
                'Do Nothing
            End Try

        End If

        prevColIndex = columnIndex
        prevSortDirection = newSortDirection

        If ConstantesCommunes.GROUPER_LISTES_REPRODUCTIONS Then
            dgvReproduction.GroupTemplate.Column = Me.dgvReproduction.Columns(columnIndex)
        Else
            sortedColumn = Me.dgvReproduction.Columns(columnIndex)
        End If

        ' The direction is stored on GroupTemplate in both modes, because afficheListe always
        ' reads it back from there.
        dgvReproduction.GroupTemplate.SortOrder = newSortDirection

        ' Create an instance of the IComparer sorter class and pass that to the Sort method
        Select Case columnIndex
            Case Me.colDateDebut.Index
                dgvReproduction.Sort(New DataRowComparer(columnIndex, newSortDirection, "date"))
            Case Me.colDateFin.Index
                dgvReproduction.Sort(New DataRowComparer(columnIndex, newSortDirection, "date"))
            Case Me.colNbVivants.Index
                dgvReproduction.Sort(New DataRowComparer(columnIndex, newSortDirection, "integer"))
            Case Me.colNbMorts.Index
                dgvReproduction.Sort(New DataRowComparer(columnIndex, newSortDirection, "integer"))
            Case Else
                dgvReproduction.Sort(New DataRowComparer(columnIndex, newSortDirection, "string"))
        End Select

        ' The header glyph follows the applied direction; the previous column's glyph was cleared
        ' above.
        If newSortDirection = ComponentModel.ListSortDirection.Ascending Then
            Me.dgvReproduction.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            Me.dgvReproduction.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If

    End Sub

    Private Sub DgvReproductionCellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvReproduction.CellDoubleClick
        ' Double-clicks on headers or row headers (index -1) do nothing; data cells open the
        ' selected record through the modify button.
        If Not (e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1) Then
            Exit Sub
        End If

        Me.tsBtnModifier.PerformClick()
    End Sub

    Private Sub TsBtnAjouter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnAjouter.Click
        frmReproductionDetail.Close()
        frmReproductionDetail.inputModeOuverture = ConstantesCommunes.MODE_CREATION
        ' The list's aquarium filter is passed on to the detail form when a record is created.
        frmReproductionDetail.inputNumIdAqua = inputNumIdAqua
        frmReproductionDetail.ShowDialog()
        afficheListe()
        'DISPOSE : Libère les ressources système associées au composant
        frmReproductionDetail.Dispose()
        frmReproductionDetail = Nothing
    End Sub

    Private Sub afficheListe()
        'Récupère les données avant rafraichissement
        Dim currentSortedCol As DataGridViewColumn = dgvReproduction.GroupTemplate.Column
        ' With grouping on, the grouping column is the sort column; otherwise the column saved by
        ' Sort is used.
        If currentSortedCol Is Nothing AndAlso Not ConstantesCommunes.GROUPER_LISTES_REPRODUCTIONS Then
            currentSortedCol = sortedColumn
        End If

        Dim currentSortedDirection As ComponentModel.ListSortDirection = dgvReproduction.GroupTemplate.SortOrder

        'Construction de la liste
        Dim aquariumsrows() As DataRow
        If inputNumIdAqua <> String.Empty Then
            ' The aquarium id is inserted as a quoted literal in the row filter.
            aquariumsrows = mainForm.Bdd1.Reproduction.Select("statut ='Actif' and numIdAqua ='" + inputNumIdAqua + "'")
        Else
            aquariumsrows = mainForm.Bdd1.Reproduction.Select("statut ='Actif'")
        End If

        Dim nomAquarium As String = String.Empty
        Dim nomMale As String = String.Empty
        Dim nomFemelle As String = String.Empty

        'On construit un DataSet relié au DataGridView par rapport à la liste souhaitée
        '1. DataSet
        Dim dataSet1 As New DataSet
        '2.DataTable
        Dim dataTable1 = dataSet1.Tables.Add("table")

        'Construction colonnes :
        Dim listColonnesDatagridview As New List(Of DataGridViewColumn)
        ' One String DataColumn is created per grid column, with the same name and caption, so the
        ' binding maps back onto the designed columns by name.
        For Each colDgv As DataGridViewColumn In dgvReproduction.Columns
            Dim newCol As DataColumn
            newCol = New System.Data.DataColumn(colDgv.Name, GetType(System.String), Nothing, System.Data.MappingType.Element)
            newCol.Caption = colDgv.HeaderText
            dataTable1.Columns.Add(newCol)
            listColonnesDatagridview.Add(colDgv)
        Next

        'Construction rows :
        Dim i As Integer
        For i = 0 To aquariumsrows.Length - 1
            'Déterminer le nom du mâle
            If Not Convert.IsDBNull(aquariumsrows(i)("numIdMale")) Then
                nomMale = mainForm.Bdd1.Poisson.Select("numIdPoisson=" + aquariumsrows(i)("numIdMale").ToString)(0)("nom").ToString
            Else
                nomMale = ""
            End If
            'Détermine le nom de la femelle
            If Not Convert.IsDBNull(aquariumsrows(i)("numIdFemelle")) Then
                nomFemelle = mainForm.Bdd1.Poisson.Select("numIdPoisson=" + aquariumsrows(i)("numIdFemelle").ToString)(0)("nom").ToString
            Else
                nomFemelle = ""
            End If

            nomAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + aquariumsrows(i)("numIdAqua").ToString)(0)("nom").ToString
            ' Values are added by position, so this array must follow the grid's column order: id,
            ' aquarium id, aquarium name, two dates, male id and name, female id and name, live
            ' and dead counts, comment as plain text, status.
            dataTable1.Rows.Add({aquariumsrows(i)("numIdReproduction"), aquariumsrows(i)("numIdAqua"), nomAquarium,
                                FonctionsCommunes.SetDate(aquariumsrows(i)("dateDebut").ToString, ConstantesCommunes.CURRENT_CULTURE_UI),
                                FonctionsCommunes.SetDate(aquariumsrows(i)("dateFin").ToString, ConstantesCommunes.CURRENT_CULTURE_UI),
                                aquariumsrows(i)("numIdMale"),
                                nomMale,
                                aquariumsrows(i)("numIdFemelle"),
                                nomFemelle,
                                aquariumsrows(i)("nbVivants"),
                                aquariumsrows(i)("nbMorts"),
                                FonctionsCommunes.RtfToTxt(aquariumsrows(i)("commentaire").ToString),
                                aquariumsrows(i)("statut")})
        Next

        'lie ce DataSet au DataGridView afin qu'il soit affecté lors de l'actualisation
        dgvReproduction.BindData(dataSet1, "table")

        'Modifies les entêtes
        For Each colData As DataColumn In dataTable1.Columns
            ' Headers are set again from the DataColumn captions, which were copied from the
            ' designed columns.
            dgvReproduction.Columns(colData.ColumnName).HeaderText = colData.Caption
        Next

        ' The saved design-time column objects hold the original visibility, sizing and alignment,
        ' and these are reapplied to the bound columns of the same name.
        For Each col As DataGridViewColumn In listColonnesDatagridview
            dgvReproduction.Columns(col.Name).Visible = col.Visible
            dgvReproduction.Columns(col.Name).AutoSizeMode = col.AutoSizeMode
            dgvReproduction.Columns(col.Name).Width = col.Width
            dgvReproduction.Columns(col.Name).MinimumWidth = col.MinimumWidth
            dgvReproduction.Columns(col.Name).DefaultCellStyle.Alignment = col.DefaultCellStyle.Alignment
        Next

        'Modifie le titre du groupbox
        If dgvReproduction.RowCount > 1 Then
            ' Counts above 1 use the plural resource, and both 0 and 1 use the singular one.
            Me.gbxListeReproduction.Text = dgvReproduction.RowCount.ToString + " " + My.Resources.reproductionPluriel
        Else
            Me.gbxListeReproduction.Text = dgvReproduction.RowCount.ToString + " " + My.Resources.reproductionSingulier
        End If

        'Trie par rapport au tri courant
        If currentSortedCol Is Nothing Then
            ' With no earlier sort, the list is sorted by male name in ascending order.
            Call Sort(Me.colMale.Index, ComponentModel.ListSortDirection.Ascending, True)
        Else

            ' forceSort True keeps the remembered direction. Example: a list last sorted
            ' Descending on colDateFin is re-sorted Descending on that column, not flipped to
            ' Ascending.
            If currentSortedDirection = System.ComponentModel.ListSortDirection.Descending Then
                Call Sort(currentSortedCol.Index, ComponentModel.ListSortDirection.Descending, True)
            Else
                Call Sort(currentSortedCol.Index, ComponentModel.ListSortDirection.Ascending, True)
            End If
        End If

        'Sélectionne la première ligne une fois le tri effectué
        Try
            ' After the sort, the first row is selected so that the toolbar has a defined starting
            ' state.
            Me.dgvReproduction.ClearSelection()
            If Me.dgvReproduction.Rows.Count > 0 Then
                'Sélectionne la première ligne si le tableau n'est pas vide
                Me.dgvReproduction.Rows(0).Selected = True
            End If
        Catch ex As Exception
            'Do nothing
        End Try

        ' Called directly so that the button states match the new selection even if the grid
        ' raised no SelectionChanged event.
        Call DgvReproduction_SelectionChanged(dgvReproduction, New EventArgs)

    End Sub

    Private Sub DgvReproduction_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvReproduction.SelectionChanged
        ' Modify and duplicate need exactly one selected row, and delete also accepts several
        ' rows; the EnabledChanged handlers pass these states on to the menu items.
        If Me.dgvReproduction.SelectedRows.Count > 1 Then
            'Affiche les boutons
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
        ElseIf Me.dgvReproduction.SelectedRows.Count > 0 Then
            'Affiche les boutons
            tsBtnModifier.Enabled = True
            tsBtnDupliquer.Enabled = True
            tsBtnSupprimer.Enabled = True
        Else
            ' Aucune sélection
            'On désactive les boutons
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = False
        End If
    End Sub

    Private Sub TsBtnSupprimer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnSupprimer.Click
        ' With several rows selected, deletion is done here after one confirmation; a single row
        ' is deleted through the detail form in deletion mode instead.
        If Me.dgvReproduction.SelectedRows.Count > 1 Then
            Dim strQuestion As String = My.Resources.vraimentEffacerCes
            'Suppression en lot
            Dim nbLignesASupprimer = Me.dgvReproduction.SelectedRows.Count
            ' The format arguments are the number of selected rows and the literal entity word.
            If MessageBox.Show(String.Format(strQuestion, nbLignesASupprimer.ToString, "reproductions"), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Dim lastRowIndex = Me.dgvReproduction.SelectedRows.Count - 1
                Dim j = 0
                While j <= lastRowIndex
                    ' SupprimerReproduction is called on the default detail instance for each
                    ' selected id without showing that form, and the list is rebuilt once after
                    ' the loop.
                    frmReproductionDetail.SupprimerReproduction(CInt(Me.dgvReproduction.SelectedRows(j).Cells("numIdReproduction").Value))
                    j += 1
                End While
                Call afficheListe()
            End If
        ElseIf Me.dgvReproduction.SelectedRows.Count > 0 Then
            frmReproductionDetail.Close()
            frmReproductionDetail.inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION
            frmReproductionDetail.inputValeur = Me.dgvReproduction.SelectedRows(0).Cells("numIdReproduction").Value.ToString
            frmReproductionDetail.ShowDialog()
            afficheListe()
            'DISPOSE : Libère les ressources système associées au composant
            frmReproductionDetail.Dispose()
            frmReproductionDetail = Nothing
        End If

    End Sub

    Private Sub TsBtnDupliquer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnDupliquer.Click
        If Me.dgvReproduction.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        frmReproductionDetail.Close()
        frmReproductionDetail.inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION
        frmReproductionDetail.inputValeur = Me.dgvReproduction.SelectedRows(0).Cells("numIdReproduction").Value.ToString
        frmReproductionDetail.ShowDialog()
        afficheListe()
        'DISPOSE : Libère les ressources système associées au composant
        frmReproductionDetail.Dispose()
        frmReproductionDetail = Nothing

    End Sub

    ''' <summary>
    ''' Updates the aquarium, male and female names in the existing rows without rebuilding the
    ''' list, so the sort, grouping and selection stay as they are. Each id is looked up again in
    ''' Bdd1, and indexing (0) assumes that every referenced id still exists.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
        'Impacter les changements réalisés dans un autre formulaire :
        'Nom d'aquarium, de poisson, de destination, de type réproduction...etc
        Dim j As Integer
        For j = 0 To Me.dgvReproduction.RowCount - 1
            Dim aquariumsrows = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + dgvReproduction.Rows(j).Cells(Me.numIdAqua.Name).Value.ToString)
            dgvReproduction.Rows(j).Cells(Me.aquarium.Name).Value = aquariumsrows(0)("nom").ToString

            ' The cells hold DBNull where the record has no male, as copied by afficheListe, and
            ' those cells are set to an empty name.
            If Not Convert.IsDBNull(dgvReproduction.Rows(j).Cells(Me.numIdMale.Name).Value) Then
                Dim malerows = mainForm.Bdd1.Poisson.Select("numIdPoisson=" + dgvReproduction.Rows(j).Cells(Me.numIdMale.Name).Value.ToString)
                dgvReproduction.Rows(j).Cells(Me.colMale.Name).Value = malerows(0)("nom").ToString
            Else
                dgvReproduction.Rows(j).Cells(Me.colMale.Name).Value = String.Empty
            End If

            If Not Convert.IsDBNull(dgvReproduction.Rows(j).Cells(Me.numIdFemelle.Name).Value) Then
                Dim femellerows = mainForm.Bdd1.Poisson.Select("numIdPoisson=" + dgvReproduction.Rows(j).Cells(Me.numIdFemelle.Name).Value.ToString)
                dgvReproduction.Rows(j).Cells(Me.colFemelle.Name).Value = femellerows(0)("nom").ToString
            Else
                dgvReproduction.Rows(j).Cells(Me.colFemelle.Name).Value = String.Empty
            End If

        Next

    End Sub

    Private Sub TsBtnAjouter_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' Each menu item copies its button's Enabled value, so the selection logic only has to set
        ' the buttons.
        tsmiAjouter.Enabled = tsBtnAjouter.Enabled
    End Sub

    Private Sub TsBtnModifier_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnModifier.EnabledChanged
        tsmiModifier.Enabled = tsBtnModifier.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        tsmiSupprimer.Enabled = tsBtnSupprimer.Enabled
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    Private Sub TsmiAjouter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmiAjouter.Click
        ' Menu clicks are forwarded to the toolbar buttons so that each action runs through a
        ' single handler.
        Me.tsBtnAjouter.PerformClick()
    End Sub

    Private Sub TsmiModifier_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmiModifier.Click
        Me.tsBtnModifier.PerformClick()
    End Sub

    Private Sub TsmiDupliquer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmiDupliquer.Click
        Me.tsBtnDupliquer.PerformClick()
    End Sub

    Private Sub TsmiSupprimer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmiSupprimer.Click
        Me.tsBtnSupprimer.PerformClick()
    End Sub

    Private Sub DgvReproduction_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles dgvReproduction.CellMouseDown
        ' Only a right-click on a data cell goes on; header, row-header and left-button clicks
        ' leave the current cell unchanged.
        If e.Button <> System.Windows.Forms.MouseButtons.Right OrElse Not (e.ColumnIndex >= 0 And e.RowIndex >= 0) Then
            Exit Sub
        End If

        ' The clicked cell becomes current, so the row under the pointer is the one that the
        ' context-menu actions work on.
        Me.dgvReproduction.CurrentCell = Me.dgvReproduction.Rows(e.RowIndex).Cells(e.ColumnIndex)

    End Sub

End Class
