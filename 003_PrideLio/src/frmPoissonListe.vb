' A Windows Forms list of fish, either every fish or only those of the aquarium whose id is in
' inputNumIdAqua, with add, edit, duplicate, delete and transfer actions. AfficheListe is the hub:
' it reads Poisson rows filtered by the status radio buttons, builds a DataTable whose columns
' follow the grid's own columns, binds it, restores column layout, re-sorts and reselects the
' first row. Sort and AfficheListe share the current sort column and direction, held in the grid's
' GroupTemplate and in sortedColumn, so a rebuild keeps the order the user chose. Each action
' opens a detail or transfer form modally and then rebuilds the list.
Imports System.ComponentModel
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes

Public Class frmPoissonListe
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Opening mode set by the caller; it is not read anywhere in this form.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Aquarium id set by the caller before the form loads; empty means all fish are listed and the
    ''' transfer button is hidden.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty


    ''' <summary>
    ''' Column last sorted, or -1 before any sort; Sort compares against it to decide between
    ''' switching column and reversing order.
    ''' </summary>
    Private prevColIndex As Integer = -1
    Private prevSortDirection As System.ComponentModel.ListSortDirection = ListSortDirection.Ascending
    ''' <summary>
    ''' Last sorted column when grouping is off; AfficheListe falls back to it because
    ''' GroupTemplate.Column is then not set by Sort.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn
    ' State icons loaded once and shared by every row of every reload.
    Private ReadOnly imgServiceOK As Image = My.Resources.ServiceOK
    Private ReadOnly imgServiceKO As Image = My.Resources.ServiceKO

    Private Sub FrmPoissonListe_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        FonctionsCommunes.ExecuteShellWiki("Poissons", String.Empty)
    End Sub

    Private Sub FrmPoissonListe_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim nomAqua As String
        If Not inputNumIdAqua = String.Empty Then
            ' The aquarium id must match an Aquarium row, since the first match is read directly.
            nomAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0)("nom").ToString
            Me.Text = Me.Text & " " & My.Resources.aquarium & " " & nomAqua & ")"
        Else 'si listes de tous les poissons, on n'affiche pas le transfert
            tsBtnTransfert.Visible = False
        End If
        ' Checking radTous raises RadTous_CheckedChanged, which calls AfficheListe and fills the
        ' grid for the first time when the state actually changes.
        radTous.Checked = True
    End Sub

    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    Private Sub TsBtnModifier_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnModifier.Click
        If dgvPoisson.SelectedRows.Count <> 0 Then
            ' The id and scroll position are saved before the dialog because AfficheListe rebuilds
            ' the grid and loses both; they are restored after the rebuild.
            Dim posit As String = dgvPoisson.SelectedRows(0).Cells(numIdPoisson.Name).Value.ToString
            Dim scroll As Integer = dgvPoisson.FirstDisplayedScrollingRowIndex
            ' The default instance is closed before its inputs are set, then disposed and set to
            ' Nothing after use so the next access gets a fresh form.
            FrmPoissonDetail.Close()
            FrmPoissonDetail.inputModeOuverture = MODE_MODIFICATION
            FrmPoissonDetail.inputValeur = dgvPoisson.SelectedRows(0).Cells(numIdPoisson.Name).Value.ToString
            FrmPoissonDetail.ShowDialog()
            AfficheListe()
            FrmPoissonDetail.Dispose()
            FrmPoissonDetail = Nothing
            FonctionsPrideLio.ReSelectLigneEtScrollDataGridViewGroup(dgvPoisson, numIdPoisson.Name, posit, scroll)
        End If
    End Sub

    Private Sub DgvPoisson_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPoisson.CellClick
        ' Only header clicks (row -1) sort; clicks on the row-header column (-1) are ignored.
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then
            Sort(e.ColumnIndex, ListSortDirection.Ascending, False)
        End If
    End Sub

    ''' <summary>
    ''' With forceSort False, clicking the same column again flips the direction and the requested
    ''' one is ignored; with True, as AfficheListe uses, the requested direction is applied as
    ''' given. For example, clicking the header of column 3 twice gives ascending then descending.
    ''' </summary>
    Private Sub Sort(ByVal columnIndex As Integer, ByVal listSortDirectionCol As System.ComponentModel.ListSortDirection, ByVal forceSort As Boolean)
        Dim listSortDirection As System.ComponentModel.ListSortDirection
        listSortDirection = listSortDirectionCol
        If prevColIndex <> columnIndex Then
            Try
                ' On the first call prevColIndex is -1, so this indexer throws and the empty Catch
                ' lets the sort go on.
                dgvPoisson.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception

            End Try
        Else
            If Not forceSort Then
                'tri inverse
                If (prevSortDirection = ListSortDirection.Descending) Then
                    listSortDirection = ListSortDirection.Ascending
                Else
                    listSortDirection = ListSortDirection.Descending
                End If
            End If
        End If
        prevColIndex = columnIndex
        prevSortDirection = listSortDirection
        If GROUPER_LISTES_POISSONS Then
            dgvPoisson.GroupTemplate.Column = dgvPoisson.Columns(columnIndex)
        Else
            sortedColumn = dgvPoisson.Columns(columnIndex)
        End If
        ' The direction is always stored in GroupTemplate.SortOrder, grouping or not, because
        ' AfficheListe reads it back to re-sort after a rebuild.
        dgvPoisson.GroupTemplate.SortOrder = listSortDirection
        Select Case columnIndex
            ' The comparer kind tells DataRowComparer how to compare the text values held in the
            ' table, since every column except colEtat is stored as String.
            Case dateAchat.Index, colDatDeces.Index
                dgvPoisson.Sort(New DataRowComparer(columnIndex, listSortDirection, "date"))
            Case prix.Index, taille.Index
                dgvPoisson.Sort(New DataRowComparer(columnIndex, listSortDirection, "integer"))
            ' colEtat holds an image, so rows are ordered by the status text in colEtatString
            ' instead; AfficheListe maps colEtatString back to colEtat so a re-sort comes here
            ' again.
            Case colEtat.Index
                If GROUPER_LISTES_POISSONS Then
                    dgvPoisson.GroupTemplate.Column = colEtatString
                End If
                dgvPoisson.Sort(New DataRowComparer(colEtatString.Index, listSortDirection, "string"))
            ' The age text is produced by CalculAge in the form "xA yM zJ", which is what this
            ' comparer kind is named after.
            Case age.Index
                dgvPoisson.Sort(New DataRowComparer(columnIndex, listSortDirection, "age_xAxMxJ"))
            Case Else
                dgvPoisson.Sort(New DataRowComparer(columnIndex, listSortDirection, "string"))
        End Select


        If listSortDirection = ListSortDirection.Ascending Then
            dgvPoisson.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            dgvPoisson.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If
    End Sub


    Private Sub DgvPoissonCellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPoisson.CellDoubleClick
        ' Ignores double clicks on headers; the edit handler reads the selected row, not the event
        ' arguments.
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then
            TsBtnModifier_Click(dgvPoisson, Nothing)
        End If
    End Sub

    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click
        FrmPoissonDetail.Close()
        FrmPoissonDetail.inputModeOuverture = MODE_CREATION
        ' The new fish is created in the listed aquarium, or with an empty aquarium id in the
        ' all-fish list.
        FrmPoissonDetail.inputNumIdAqua = inputNumIdAqua
        FrmPoissonDetail.ShowDialog()
        AfficheListe()
        FrmPoissonDetail.Dispose()
        FrmPoissonDetail = Nothing
    End Sub

    Private Sub AfficheListe()
        ' The sort column and direction are captured before the rebuild so the same order can be
        ' reapplied at the end.
        Dim listSortKey As DataGridViewColumn = dgvPoisson.GroupTemplate.Column
        If listSortKey Is Nothing AndAlso Not GROUPER_LISTES_POISSONS Then
            listSortKey = sortedColumn
        End If
        If listSortKey IsNot Nothing AndAlso listSortKey.Name = colEtatString.Name Then listSortKey = colEtat
        Dim listSortDirection As ListSortDirection
        listSortDirection = dgvPoisson.GroupTemplate.SortOrder
        Dim rowsPoisson() As DataRow
        ' Only statuses 'Actif' and 'Mort' are listed; other statuses never appear, and Case Else
        ' behaves like radTous.
        If Not inputNumIdAqua = String.Empty Then
            Select Case True
                Case radTous.Checked
                    rowsPoisson = mainForm.Bdd1.Poisson.Select("(statut ='Actif' or statut='Mort') and numIdAqua ='" & inputNumIdAqua & "'")
                Case radVivant.Checked
                    rowsPoisson = mainForm.Bdd1.Poisson.Select("statut ='Actif' and numIdAqua ='" & inputNumIdAqua & "'")
                Case radMorts.Checked
                    rowsPoisson = mainForm.Bdd1.Poisson.Select("statut='Mort' and numIdAqua ='" & inputNumIdAqua & "'")
                Case Else
                    rowsPoisson = mainForm.Bdd1.Poisson.Select("(statut ='Actif' or statut='Mort') and numIdAqua ='" & inputNumIdAqua & "'")
            End Select
        Else
            Select Case True
                Case radTous.Checked
                    rowsPoisson = mainForm.Bdd1.Poisson.Select("statut ='Actif' or statut='Mort'")
                Case radVivant.Checked
                    rowsPoisson = mainForm.Bdd1.Poisson.Select("statut ='Actif'")
                Case radMorts.Checked
                    rowsPoisson = mainForm.Bdd1.Poisson.Select("statut='Mort'")
                Case Else
                    rowsPoisson = mainForm.Bdd1.Poisson.Select("statut ='Actif' or statut='Mort'")
            End Select
        End If
        Dim nomAqua As String = String.Empty
        Dim nomMag As String = String.Empty
        Dim ds As New DataSet

        ' The table gets one column per grid column, in grid order, so the values in Rows.Add
        ' below must keep exactly that order: id, state image, state text, shop id, shop name,
        ' aquarium id, aquarium name, name, scientific name, sex, size, price, age, purchase date,
        ' cause of death, death date, comment, status.
        Dim myDataTable As DataTable = ds.Tables.Add("table")
        Dim myDataColumn As DataColumn
        Dim listSortColumns As New List(Of DataGridViewColumn)

        For Each col As DataGridViewColumn In dgvPoisson.Columns
            If col.Name = colEtat.Name Then
                ' Only colEtat is typed Object so it can hold an Image; all other values are
                ' stored as strings.
                myDataColumn = New DataColumn(col.Name, GetType(Object), Nothing, MappingType.Element)
            Else
                myDataColumn = New DataColumn(col.Name, GetType(String), Nothing, MappingType.Element)
            End If
            myDataColumn.Caption = col.HeaderText
            myDataTable.Columns.Add(myDataColumn)
            ' Keeps the designer columns so their visibility, sizing, width and alignment can be
            ' reapplied by name after BindData.
            listSortColumns.Add(col)
        Next

        Dim image As Image
        For i = 0 To rowsPoisson.Length - 1
            ' Each fish's numIdMag and numIdAqua must match a Magasin and an Aquarium row, since
            ' the first match is read directly.
            nomMag = mainForm.Bdd1.Magasin.Select("numIdMag=" & rowsPoisson(i)("numIdMag").ToString)(0)("nom").ToString
            nomAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & rowsPoisson(i)("numIdAqua").ToString)(0)("nom").ToString
            If rowsPoisson(i)("statut").ToString = "Actif" Then
                ' The two images are shared by all rows, so Tag is overwritten on each row and is
                ' read right away to fill the state text column.
                image = imgServiceOK
                image.Tag = "Vivant"
            Else
                image = imgServiceKO
                image.Tag = "Mort/retiré"
            End If
            myDataTable.Rows.Add(rowsPoisson(i)("numIdPoisson"), image, image.Tag.ToString(),
                                 rowsPoisson(i)("numIdMag"), nomMag, rowsPoisson(i)("numIdAqua"), nomAqua, rowsPoisson(i)("nom"), FonctionsPrideLio.IndetermineeTraduction(rowsPoisson(i)("nomSci").ToString), FonctionsPrideLio.SexeTraduction(rowsPoisson(i)("sexe").ToString), rowsPoisson(i)("taille"), rowsPoisson(i)("prix"), CalculAge(FonctionsCommunes.SetDate(rowsPoisson(i)("dateAchat").ToString, CURRENT_CULTURE_UI), FonctionsCommunes.SetDate(rowsPoisson(i)("dateDeces").ToString, CURRENT_CULTURE_UI)), FonctionsCommunes.SetDate(rowsPoisson(i)("dateAchat").ToString, CURRENT_CULTURE_UI), rowsPoisson(i)("causeDeces").ToString, FonctionsCommunes.SetDate(rowsPoisson(i)("dateDeces").ToString, CURRENT_CULTURE_UI), FonctionsCommunes.RtfToTxt(rowsPoisson(i)("commentaire").ToString), rowsPoisson(i)("statut"))
        Next
        dgvPoisson.BindData(ds, "table")

        For Each col As DataColumn In myDataTable.Columns
            dgvPoisson.Columns(col.ColumnName).HeaderText = col.Caption
        Next

        For Each c As DataGridViewColumn In listSortColumns
            dgvPoisson.Columns(c.Name).Visible = c.Visible
            dgvPoisson.Columns(c.Name).AutoSizeMode = c.AutoSizeMode
            dgvPoisson.Columns(c.Name).Width = c.Width
            dgvPoisson.Columns(c.Name).MinimumWidth = c.MinimumWidth
            dgvPoisson.Columns(c.Name).DefaultCellStyle.Alignment = c.DefaultCellStyle.Alignment
        Next

        ' Zero and one both use the singular word.
        If dgvPoisson.RowCount > 1 Then
            Me.gbxListePoisson.Text = dgvPoisson.RowCount.ToString & " " & My.Resources.poissonPluriel
        Else
            Me.gbxListePoisson.Text = dgvPoisson.RowCount.ToString & " " & My.Resources.poissonSingulier
        End If

        ' With no previous sort the list is ordered by scientific name ascending.
        If listSortKey Is Nothing Then
            Sort(nomSci.Index, ListSortDirection.Ascending, True)

        ElseIf listSortDirection = ListSortDirection.Descending Then
            Sort(listSortKey.Index, ListSortDirection.Descending, True)
        Else
            Sort(listSortKey.Index, ListSortDirection.Ascending, True)
        End If
        Try
            ' The first row is selected and the selection handler called directly so the toolbar
            ' buttons match the rebuilt grid.
            dgvPoisson.ClearSelection()
            If dgvPoisson.Rows.Count > 0 Then
                dgvPoisson.Rows(0).Selected = True
            End If
        Catch ex As Exception
        End Try
        DgvPoisson_SelectionChanged(dgvPoisson, New EventArgs)
    End Sub


    Private Sub DgvPoisson_SelectionChanged(sender As Object, e As EventArgs) Handles dgvPoisson.SelectionChanged
        ' Several selected rows allow delete and transfer only; edit and duplicate need exactly
        ' one row.
        If dgvPoisson.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnTransfert.Enabled = True
        ElseIf dgvPoisson.SelectedRows.Count > 0 Then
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

    Private Sub TsBtnSupprimer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnSupprimer.Click
        ' Several rows are deleted after one confirmation by calling SupprimerPoisson for each id,
        ' then the list is rebuilt once; a single row goes through the detail form in delete mode
        ' instead.
        If dgvPoisson.SelectedRows.Count > 1 Then
            Dim textConfirm As String = My.Resources.vraimentEffacerCes
            Dim countSelectedRows As Integer = dgvPoisson.SelectedRows.Count
            ' The resource text is formatted with the row count as {0} and the plural noun as {1}.
            If MessageBox.Show(String.Format(textConfirm, countSelectedRows.ToString, My.Resources.poissonPluriel), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

                For i = 0 To dgvPoisson.SelectedRows.Count - 1
                    FrmPoissonDetail.SupprimerPoisson(CInt(dgvPoisson.SelectedRows(i).Cells(numIdPoisson.Name).Value))
                Next
                AfficheListe()
            End If
        ElseIf dgvPoisson.SelectedRows.Count > 0 Then
            FrmPoissonDetail.Close()
            FrmPoissonDetail.inputModeOuverture = MODE_SUPPRESSION
            FrmPoissonDetail.inputValeur = dgvPoisson.SelectedRows(0).Cells(numIdPoisson.Name).Value.ToString
            FrmPoissonDetail.ShowDialog()
            AfficheListe()
            FrmPoissonDetail.Dispose()
            FrmPoissonDetail = Nothing
        End If


    End Sub

    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click
        If dgvPoisson.SelectedRows.Count <> 0 Then
            FrmPoissonDetail.Close()
            FrmPoissonDetail.inputModeOuverture = MODE_DUPLICATION
            FrmPoissonDetail.inputValeur = dgvPoisson.SelectedRows(0).Cells(numIdPoisson.Name).Value.ToString
            FrmPoissonDetail.ShowDialog()
            AfficheListe()
            FrmPoissonDetail.Dispose()
            FrmPoissonDetail = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Refreshes only the aquarium and shop names of the rows already shown, without reloading or
    ''' re-sorting; the argument is not used.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData

        For index As Integer = 0 To dgvPoisson.RowCount - 1 Step 1
            Dim rowsAqua() As DataRow = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & dgvPoisson.Rows(index).Cells(numIdAqua.Name).Value.ToString)
            dgvPoisson.Rows(index).Cells(aquarium.Name).Value = rowsAqua(0)("nom").ToString
            Dim rowsMag() As DataRow = mainForm.Bdd1.Magasin.Select("numIdMag=" & dgvPoisson.Rows(index).Cells(numIdMag.Name).Value.ToString)
            dgvPoisson.Rows(index).Cells(magasin.Name).Value = rowsMag(0)("nom").ToString
        Next
    End Sub

    Private Sub DgvPoisson_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvPoisson.CellFormatting

        If dgvPoisson.Columns(e.ColumnIndex).Name = colEtat.Name Then
            If Not e.Value Is Nothing Then
                ' The tooltip is read from the column right after colEtat, which the column order
                ' puts as colEtatString.
                dgvPoisson.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvPoisson.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value.ToString
            End If
        End If
    End Sub

    Private Sub TsBtnTransfert_Click(sender As Object, e As EventArgs) Handles tsBtnTransfert.Click
        If dgvPoisson.SelectedRows.Count > 0 Then
            frmTransfert.Close()
            ' The transfer form gets the ids of all selected rows and whether the current aquarium
            ' is salt water.
            frmTransfert.inputListNumId.Clear()
            For Each row As DataGridViewRow In dgvPoisson.SelectedRows
                frmTransfert.inputListNumId.Add(row.Cells(numIdPoisson.Name).Value.ToString)
            Next
            frmTransfert.inputType = "POISSON"
            frmTransfert.inputTypeAquaMer = FonctionsPrideLio.AquaEauDeMer(inputNumIdAqua)
            frmTransfert.ShowDialog()
            AfficheListe()
            frmTransfert.Dispose()
            frmTransfert = Nothing
        End If

    End Sub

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
        ' Setting Visible to False on the toolbar button also makes it unavailable, so in the
        ' all-fish list the menu item stays disabled.
        tsmiTransferer.Enabled = tsBtnTransfert.Enabled AndAlso tsBtnTransfert.Available
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    Private Sub TsmiAjouter_Click(sender As Object, e As EventArgs) Handles tsmiAjouter.Click
        ' Each menu item clicks its toolbar button so both go through the same handler.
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

    Private Sub DgvPoisson_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvPoisson.CellMouseDown
        ' A right click moves the current cell to the clicked row so the context menu acts on that
        ' row.
        If e.Button = MouseButtons.Right Then
            If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
                dgvPoisson.CurrentCell = dgvPoisson.Rows(e.RowIndex).Cells(e.ColumnIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' An empty second date means the fish is still alive, so the age is counted up to now.
    ''' </summary>
    Private Function CalculAge(ByVal date1 As String, ByVal date2 As String) As String
        Dim dateDebut As Date = Nothing
        Dim dateFin As Date = Nothing
        If date2 = String.Empty Then
            dateFin = Date.Now
        Else
            dateFin = FonctionsCommunes.StringToDate(date2)
        End If
        dateDebut = FonctionsCommunes.StringToDate(date1)

        Dim age() As Long = DateDiffAnneeMoisJour(dateDebut, dateFin)
        ' For example, results 1, 2 and 3 give "1A 2M 3J".
        Return age(0) & "A " & age(1) & "M " & age(2) & "J"
    End Function

    ''' <summary>
    ''' Subtracts the two dates written as yyyyMMdd integers and reads years, months and days from
    ''' the eight digits of the absolute difference, repairing borrows. From 2019-11-01 to
    ''' 2020-02-01: 20200201 - 20191101 = 9100, "00009100", months 91 become 3, days 0. From
    ''' 2020-11-15 to 2021-02-10: 9095, months 90 become 2, days 95 become 95 + 30 - 100 = 25.
    ''' </summary>
    Private Function DateDiffAnneeMoisJour(ByVal dateDebut As Date, ByVal dateFin As Date) As Long()
        Dim ii As Integer = Integer.Parse(dateDebut.ToString("yyyyMMdd"))
        Dim jj As Integer = Integer.Parse(dateFin.ToString("yyyyMMdd"))
        Dim hh As Integer = jj - ii
        Dim sgn As Integer = Math.Sign(hh)         ' +1/-1
        Dim dd As String = Math.Abs(hh).ToString("D8")
        Dim yy As Integer = Integer.Parse(dd.Substring(0, 4))
        Dim mm As Integer = Integer.Parse(dd.Substring(4, 2))
        ' A month digit pair of 12 or more means a year was borrowed, which leaves 100 instead of
        ' 12 months, so 88 is taken away.
        If mm >= 12 Then mm -= 88
        Dim dj As Integer = Integer.Parse(dd.Substring(6, 2))
        ' A day pair over 31 means a month was borrowed as 100; it is replaced by the day count of
        ' the start date's month.
        Dim dc As Integer = Date.DaysInMonth(dateDebut.Year, dateDebut.Month)
        If dj > 31 Then dj += (dc - 100)
        ' The sign of the difference is applied to all three parts, so an end before the start
        ' gives negative values.
        Return New Long() {(sgn * yy), (sgn * mm), (sgn * dj)}
    End Function

    Private Sub RadTous_CheckedChanged(sender As Object, e As EventArgs) Handles radTous.CheckedChanged
        ' CheckedChanged fires for both the radio that clears and the one that sets, so only the
        ' newly checked one rebuilds the list.
        If radTous.Checked Then
            AfficheListe()
        End If
    End Sub

    Private Sub RadVivant_CheckedChanged(sender As Object, e As EventArgs) Handles radVivant.CheckedChanged
        If radVivant.Checked Then
            AfficheListe()
        End If
    End Sub

    Private Sub RadMorts_CheckedChanged(sender As Object, e As EventArgs) Handles radMorts.CheckedChanged
        If radMorts.Checked Then
            AfficheListe()
        End If
    End Sub
End Class
