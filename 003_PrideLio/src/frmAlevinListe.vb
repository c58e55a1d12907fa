' Shows the active alevin records from mainForm.Bdd1 in a grid, limited to one aquarium when the
' caller sets inputNumIdAqua before the form loads, and sends toolbar and menu actions to the
' detail, transfer and fish-creation forms. AfficheListe rebuilds the grid each time: it copies
' the grid columns into a string DataTable, fills it with looked-up aquarium and parent names,
' rebinds, restores column styling, then reapplies the earlier sort. Sort keeps prevColIndex and
' prevSortDirection, so a repeated header click toggles direction while a refresh passes forceSort
' to keep it. Each action handler opens a shared dialog, refreshes the list after it closes and
' then disposes the dialog.
Imports System.ComponentModel
Imports Obmetor.Common.DataGridViewGroupStyleControls
Imports Obmetor.Common

Public Class frmAlevinListe
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase


    Private Sub FrmAlevinListe_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles MyBase.HelpRequested

        ' F1 opens the help entry keyed "Alevins", with the second argument left empty.
        ExecuteShellWiki("Alevins", String.Empty)
    End Sub

    ''' <summary>
    ''' -1 means no column has been sorted yet. Sort compares each new column index with this value
    ''' to decide whether to toggle the direction.
    ''' </summary>
    Private prevColIndex As Integer = -1
    Private prevSortDirection As ComponentModel.ListSortDirection = ListSortDirection.Ascending
    ''' <summary>
    ''' Only set when GROUPER_LISTES_ALEVINS is False. AfficheListe falls back to it to remember the
    ''' sort column across a refresh.
    ''' </summary>
    Dim sortedColumn As DataGridViewColumn
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Set by the caller before Load. An empty value lists every aquarium; any other value filters
    ''' the rows and sets the window title.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty


    Private Sub FrmalevinListe_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Titre de la fenêtre
        If inputNumIdAqua <> String.Empty Then
            ' Takes the nom of the first Aquarium row with this id and appends it to the designer
            ' title.
            Dim aquarium As String = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0)("nom").ToString
            Me.Text += " " & My.Resources.aquarium & " " & aquarium & ")"

        Else
            ' With no aquarium filter the transfer button is hidden. TsBtnTransfert_EnabledChanged
            ' checks Available, so the menu entry also stays disabled.
            tsBtnTransfert.Visible = False
        End If
        Call AfficheListe()

    End Sub


    Private Sub DgvalevinCellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAlevins.CellDoubleClick
        ' Clicks on the column header row (RowIndex -1) or the row header (ColumnIndex -1) are
        ' ignored. A data cell double-click acts like the Modifier button.
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then
            Call TsBtnModifier_Click(dgvAlevins, Nothing)
        End If
    End Sub

    Private Sub DgvAlevins_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAlevins.CellClick
        ' Only header cells sort, and the top-left corner cell (ColumnIndex -1) is excluded.
        ' Passing Ascending with forceSort False makes a new column start ascending and the same
        ' column toggle.
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then
            Sort(e.ColumnIndex, ListSortDirection.Ascending, False)
        End If
    End Sub

    ''' <summary>
    ''' Sorts the grid on one column and records that column and its direction. A later AfficheListe
    ''' reads them back to restore the same order after rebinding.
    ''' </summary>
    Private Sub Sort(columnIndex As Integer, listSortDirectionCol As ListSortDirection, forceSort As Boolean)

        Dim listSortDirection As ListSortDirection = listSortDirectionCol
        If columnIndex = prevColIndex Then
            If Not forceSort Then
                ' Example: a first click on column 3 gives Ascending and stores 3. A second click
                ' sees the stored Ascending and switches to Descending.
                listSortDirection = If(prevSortDirection = ListSortDirection.Descending, ListSortDirection.Ascending, ListSortDirection.Descending)
            End If
        Else
            ' Clears the glyph of the previous column. On the first sort prevColIndex is -1, the
            ' indexer throws, and the empty Catch ignores it.
            Try
                dgvAlevins.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception
            End Try
        End If
        prevColIndex = columnIndex
        prevSortDirection = listSortDirection


        ' The sort column is stored in GroupTemplate.Column when grouping is on and in
        ' sortedColumn otherwise. AfficheListe checks both places.
        If GROUPER_LISTES_ALEVINS Then
            dgvAlevins.GroupTemplate.Column = dgvAlevins.Columns(columnIndex)
        Else
            sortedColumn = dgvAlevins.Columns(columnIndex)
        End If

        ' The direction is always saved on GroupTemplate. AfficheListe reads it back as
        ' sortDirectionAvantRefresh.
        dgvAlevins.GroupTemplate.SortOrder = listSortDirection

        ' Every bound column is a String column, so the comparer is told how to compare values.
        ' The date column gets "date", taille gets "integer" and all others get "string".
        Select Case columnIndex
            Case dateNaissance.Index
                dgvAlevins.Sort(New DataRowComparer(columnIndex, listSortDirection, "date"))
            Case taille.Index
                dgvAlevins.Sort(New DataRowComparer(columnIndex, listSortDirection, "integer"))
            Case Else
                dgvAlevins.Sort(New DataRowComparer(columnIndex, listSortDirection, "string"))
        End Select

        If listSortDirection = ListSortDirection.Ascending Then
            dgvAlevins.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            dgvAlevins.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If


    End Sub


    ''' <summary>
    ''' Reloads the grid from the database tables and keeps the user's sort. It ends with the first
    ''' row selected and the button states updated.
    ''' </summary>
    Private Sub AfficheListe()

        Dim sortedColumnAvantRefresh As DataGridViewColumn
        ' Read before rebinding so the same column and direction can be reapplied at the end.
        sortedColumnAvantRefresh = dgvAlevins.GroupTemplate.Column 'procédé original (en groupant les lignes)
        If sortedColumnAvantRefresh Is Nothing AndAlso Not GROUPER_LISTES_ALEVINS Then
            sortedColumnAvantRefresh = sortedColumn
        End If
        Dim sortDirectionAvantRefresh As ListSortDirection = dgvAlevins.GroupTemplate.SortOrder


        Dim rowAlev() As DataRow
        If inputNumIdAqua <> String.Empty Then
            ' Only rows with statut 'Actif' are shown, optionally limited to the chosen aquarium.
            rowAlev = mainForm.Bdd1.Alevin.Select("statut ='Actif' and numIdAqua ='" & inputNumIdAqua & "'")
        Else
            rowAlev = mainForm.Bdd1.Alevin.Select("statut ='Actif'")

        End If

        Dim aquarium As String = String.Empty
        Dim nomPere As String = String.Empty
        Dim nomMere As String = String.Empty

        Dim ds As New DataSet
        Dim myTable As DataTable = ds.Tables.Add("table")

        ' Keeps the grid column objects so their visibility, sizing and alignment can be copied
        ' back onto the rebound columns by name.
        Dim sauveDataGridViewColonnes As New List(Of DataGridViewColumn)

        Dim column As DataColumn
        For Each col As DataGridViewColumn In dgvAlevins.Columns
            ' Each table column takes the name and header of a grid column, in the same order, and
            ' holds strings.
            column = New DataColumn(col.Name, GetType(String), Nothing, System.Data.MappingType.Element)
            column.Caption = col.HeaderText
            myTable.Columns.Add(column)
            sauveDataGridViewColonnes.Add(col)
        Next

        For i As Integer = 0 To rowAlev.Length - 1

            ' Each alevin's numIdAqua must exist in Aquarium, or indexing (0) throws. The same
            ' applies to the male and female ids in Poisson below.
            aquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & rowAlev(i)("numIdAqua").ToString)(0)("nom").ToString

            ' A DBNull parent id gives an empty name. The explicit reset stops the previous row's
            ' name from carrying over.
            If Not Convert.IsDBNull(rowAlev(i)("numIdMale")) Then
                nomPere = IndetermineeTraduction(mainForm.Bdd1.Poisson.Select("numIdPoisson=" & rowAlev(i)("numIdMale").ToString)(0)("nom").ToString)
            Else
                nomPere = String.Empty
            End If


            If Not Convert.IsDBNull(rowAlev(i)("numIdFemelle")) Then
                nomMere = IndetermineeTraduction(mainForm.Bdd1.Poisson.Select("numIdPoisson=" & rowAlev(i)("numIdFemelle").ToString)(0)("nom").ToString)
            Else
                nomMere = String.Empty
            End If

            ' The values must follow the grid column order, because the table columns were created
            ' from the grid columns in that order.
            myTable.Rows.Add(New Object() {rowAlev(i)("numIdAlevin"), rowAlev(i)("numIdAqua"), aquarium, rowAlev(i)("numIdMale"), nomPere, rowAlev(i)("numIdFemelle"), nomMere, rowAlev(i)("nom"), IndetermineeTraduction(rowAlev(i)("nomSci").ToString), SexeTraduction(rowAlev(i)("sexe").ToString), rowAlev(i)("taille"), SetDate(rowAlev(i)("dateNaissance").ToString, CURRENT_CULTURE_UI), RtfToTxt(rowAlev(i)("commentaire").ToString), rowAlev(i)("statut")})

        Next

        dgvAlevins.BindData(ds, "table")

        For Each coldatatable As DataColumn In myTable.Columns
            ' Puts back the header texts saved as captions, because the rebound columns come from
            ' the DataTable.
            dgvAlevins.Columns(coldatatable.ColumnName).HeaderText = coldatatable.Caption
        Next

        ' Restores the designer settings by column name onto the rebound columns.
        For Each dataGridColAvecStyle In sauveDataGridViewColonnes
            dgvAlevins.Columns(dataGridColAvecStyle.Name).Visible = dataGridColAvecStyle.Visible
            dgvAlevins.Columns(dataGridColAvecStyle.Name).AutoSizeMode = dataGridColAvecStyle.AutoSizeMode
            dgvAlevins.Columns(dataGridColAvecStyle.Name).Width = dataGridColAvecStyle.Width
            dgvAlevins.Columns(dataGridColAvecStyle.Name).MinimumWidth = dataGridColAvecStyle.MinimumWidth
            dgvAlevins.Columns(dataGridColAvecStyle.Name).DefaultCellStyle.Alignment = dataGridColAvecStyle.DefaultCellStyle.Alignment

        Next

        'paramètre d'affichage  dans Text : "12 alevins"
        If dgvAlevins.RowCount > 1 Then
            ' More than one row uses the plural resource. A count of 0 or 1 uses the singular one.
            gbxListeAlevins.Text = dgvAlevins.RowCount.ToString + " " + My.Resources.alevinPluriel
        Else
            gbxListeAlevins.Text = dgvAlevins.RowCount.ToString + " " + My.Resources.alevinSingulier
        End If

        'Tri par défaut
        If sortedColumnAvantRefresh Is Nothing Then
            ' On first display the list sorts by nomSci ascending. forceSort True keeps a repeated
            ' column from toggling.
            Sort(nomSci.Index, ListSortDirection.Ascending, True)
        Else
            ' Reapplies the saved direction. forceSort is needed because prevColIndex already
            ' equals this column, and a plain call would flip the direction.
            If sortDirectionAvantRefresh = ListSortDirection.Descending Then
                Sort(sortedColumnAvantRefresh.Index, ListSortDirection.Descending, True)
            Else
                Sort(sortedColumnAvantRefresh.Index, ListSortDirection.Ascending, True)
            End If

        End If

        'désélectionne toutes les lignes du DataGridView
        Try
            ' Any exception while clearing or selecting is swallowed.
            dgvAlevins.ClearSelection()


            'sélectionne la ligne d'index 0
            If dgvAlevins.Rows.Count > 0 Then
                dgvAlevins.Rows(0).Selected = True
            End If


        Catch ex As Exception
        End Try
        ' Called directly so the button states match the new selection after the rebind.
        DgvAlevin_SelectionChanged(dgvAlevins, New EventArgs)

    End Sub

    ''' <summary>
    ''' Sets the buttons from the number of selected rows. Modifier and Dupliquer act on a single
    ''' row, so they are disabled when more than one row is selected; with no selection everything
    ''' is disabled.
    ''' </summary>
    Private Sub DgvAlevin_SelectionChanged(sender As Object, e As EventArgs) Handles dgvAlevins.SelectionChanged
        If dgvAlevins.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnTransfert.Enabled = True
            tsBtnCreerPoisson.Enabled = True

        ElseIf dgvAlevins.SelectedRows.Count > 0 Then
            tsBtnModifier.Enabled = True
            tsBtnDupliquer.Enabled = True
            tsBtnSupprimer.Enabled = True
            tsBtnTransfert.Enabled = True
            tsBtnCreerPoisson.Enabled = True

        Else
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = False
            tsBtnTransfert.Enabled = False
            tsBtnCreerPoisson.Enabled = False

        End If

    End Sub


    ''' <summary>
    ''' For each selected row it creates a fish from the alevin id and then deletes the alevin. The
    ''' multi-row branch refreshes the list itself, while the single-row branch leaves that to
    ''' TsBtnCreerPoisson_Click.
    ''' </summary>
    Private Sub TransfertAlevinEnPoisson()

        'grouper sous forme de fonction pour factoriser le code avec tsbtncrerPoisson
        If dgvAlevins.SelectedRows.Count > 1 Then
            For i As Integer = 0 To dgvAlevins.SelectedRows.Count - 1
                'transfert Alevin en Poisson
                frmPoissonDetail.CreerPoisson(CInt(dgvAlevins.SelectedRows(i).Cells("numIdAlevin").Value))
                'supprimer alevin une fois transfere
                frmAlevinDetail.SupprimerAlevin(CInt(dgvAlevins.SelectedRows(i).Cells("numIdAlevin").Value))
            Next

            Call AfficheListe()

        ElseIf dgvAlevins.SelectedRows.Count > 0 Then
            'transfert Alevin en Poisson
            frmPoissonDetail.CreerPoisson(CInt(dgvAlevins.SelectedRows(0).Cells("numIdAlevin").Value))
            'supprimer alevin une fois transfere
            frmAlevinDetail.SupprimerAlevin(CInt(dgvAlevins.SelectedRows(0).Cells("numIdAlevin").Value))

        End If


    End Sub

    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click
        ' Uses the default form instance. Its inputs are set after Close and before the modal
        ' ShowDialog. Disposing it and setting it to Nothing makes the next access create a new
        ' instance.
        frmAlevinDetail.Close()
        frmAlevinDetail.inputModeOuverture = MODE_CREATION
        frmAlevinDetail.inputNumIdAqua = inputNumIdAqua
        frmAlevinDetail.ShowDialog()
        Call AfficheListe()

        frmAlevinDetail.Dispose()
        frmAlevinDetail = Nothing
    End Sub

    Private Sub TsBtnModifier_Click(sender As Object, e As EventArgs) Handles tsBtnModifier.Click

        If dgvAlevins.SelectedRows.Count = 0 Then Exit Sub

        ' The id and scroll position are saved before the refresh.
        ' ReSelectLigneEtScrollDataGridViewGroup can then find the same alevin again after
        ' rebinding.
        Dim valeur As String = dgvAlevins.SelectedRows(0).Cells("numIdAlevin").Value.ToString
        Dim indexScroll As Integer = dgvAlevins.FirstDisplayedScrollingRowIndex
        frmAlevinDetail.Close()
        frmAlevinDetail.inputModeOuverture = MODE_MODIFICATION
        frmAlevinDetail.inputValeur = dgvAlevins.SelectedRows(0).Cells("numIdAlevin").Value.ToString
        frmAlevinDetail.ShowDialog()
        Call AfficheListe()

        frmAlevinDetail.Dispose()
        frmAlevinDetail = Nothing
        ReSelectLigneEtScrollDataGridViewGroup(dgvAlevins, "numIdAlevin", valeur, indexScroll)

    End Sub

    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click
        If dgvAlevins.SelectedRows.Count = 0 Then Exit Sub

        frmAlevinDetail.Close()
        frmAlevinDetail.inputModeOuverture = MODE_DUPLICATION
        frmAlevinDetail.inputValeur = dgvAlevins.SelectedRows(0).Cells("numIdAlevin").Value.ToString
        frmAlevinDetail.ShowDialog()
        Call AfficheListe()

        frmAlevinDetail.Dispose()
        frmAlevinDetail = Nothing
    End Sub

    Private Sub TsBtnSupprimer_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimer.Click

        If dgvAlevins.SelectedRows.Count > 1 Then
            ' Several rows are confirmed here and deleted directly through SupprimerAlevin. A
            ' single row instead opens the detail form in MODE_SUPPRESSION.
            If MessageBox.Show(String.Format(My.Resources.vraimentEffacerCes, dgvAlevins.SelectedRows.Count.ToString, My.Resources.alevinPluriel), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                For i As Integer = 0 To dgvAlevins.SelectedRows.Count - 1
                    frmAlevinDetail.SupprimerAlevin(CInt(dgvAlevins.SelectedRows(i).Cells("numIdAlevin").Value))
                Next
                Call AfficheListe()

            End If

        ElseIf dgvAlevins.SelectedRows.Count > 0 Then
            frmAlevinDetail.Close()
            frmAlevinDetail.inputModeOuverture = MODE_SUPPRESSION
            frmAlevinDetail.inputValeur = dgvAlevins.SelectedRows(0).Cells("numIdAlevin").Value.ToString
            frmAlevinDetail.ShowDialog()
            Call AfficheListe()

            frmAlevinDetail.Dispose()
            frmAlevinDetail = Nothing
        End If
    End Sub

    Private Sub TsBtnCreerPoisson_Click(sender As Object, e As EventArgs) Handles tsBtnCreerPoisson.Click
        If dgvAlevins.SelectedRows.Count = 0 Then Exit Sub

        ' Disabled while the transfer runs. AfficheListe re-enables it through
        ' DgvAlevin_SelectionChanged if any rows are still selected.
        tsBtnCreerPoisson.Enabled = False

        ' Counted before the transfer, which removes the rows, so the right singular or plural
        ' message is shown.
        Dim nbSelection As Integer = dgvAlevins.SelectedRows.Count
        Call TransfertAlevinEnPoisson()

        If nbSelection = 1 Then
            MsgBox(My.Resources.alevinTransferePoisson, MsgBoxStyle.Information, My.Resources.transfertAlevinEffectue)
        Else
            MsgBox(My.Resources.alevinsTransferesPoissons, MsgBoxStyle.Information, My.Resources.transfertAlevinsEffectue)
        End If

        Call AfficheListe()

    End Sub

    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    'Public RefreshData à appeler quand on a fini de modifier la base via frmaquariumdetail ou alevindetail
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData

        ' Updates only the aquarium name cells in place from the current Aquarium table, without
        ' reloading rows. The objet argument is not used.
        Dim rowAqua() As DataRow
        For i As Integer = 0 To dgvAlevins.RowCount - 1
            rowAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & dgvAlevins.Rows(i).Cells("numIdAqua").Value.ToString)
            dgvAlevins.Rows(i).Cells("aquarium").Value = rowAqua(0)("nom").ToString
        Next


    End Sub

    Private Sub TsBtnTransfert_Click(sender As Object, e As EventArgs) Handles tsBtnTransfert.Click
        If dgvAlevins.SelectedRows.Count > 0 Then
            frmTransfert.Close()
            ' The id list is cleared and then filled only with the currently selected alevin ids.
            frmTransfert.inputListNumId.Clear()
            For Each Row As DataGridViewRow In dgvAlevins.SelectedRows

                frmTransfert.inputListNumId.Add(Row.Cells(numIdAlevin.Name).Value.ToString)

            Next
            frmTransfert.inputType = "ALEVIN"
            ' The transfer button is visible only when inputNumIdAqua is set, so an aquarium id is
            ' always passed here.
            frmTransfert.inputTypeAquaMer = AquaEauDeMer(inputNumIdAqua)
            frmTransfert.ShowDialog()
            Call AfficheListe()

            frmTransfert.Dispose()
            frmTransfert = Nothing

        End If


    End Sub
    'sous menu 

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
        ' Also requires Available, so the entry stays disabled while the button is hidden by Load.
        tsmiTransferer.Enabled = tsBtnTransfert.Enabled AndAlso tsBtnTransfert.Available
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    Private Sub TsBtnCreerPoisson_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnCreerPoisson.EnabledChanged
        tsmiCreerPoisson.Enabled = tsBtnCreerPoisson.Enabled
    End Sub
    Private Sub TsmiAjouter_Click(sender As Object, e As EventArgs) Handles tsmiAjouter.Click
        ' Menu entries call PerformClick on their toolbar buttons, so both paths run the same
        ' handler and guards.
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

    Private Sub TsmiCreerPoisson_Click(sender As Object, e As EventArgs) Handles tsmiCreerPoisson.Click
        tsBtnCreerPoisson.PerformClick()
    End Sub
    'Selection d'une ligne avec le bouton droit (début)
    Private Sub DgvAlevins_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvAlevins.CellMouseDown
        ' A right click on a data cell makes it the current cell, which selects its row before the
        ' context menu acts. Header cells are ignored.
        If e.Button = MouseButtons.Right AndAlso (e.ColumnIndex >= 0 And e.RowIndex >= 0) Then
            dgvAlevins.CurrentCell = dgvAlevins.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub
    'Selection d'une ligne avec le bouton droit (fin)
End Class
