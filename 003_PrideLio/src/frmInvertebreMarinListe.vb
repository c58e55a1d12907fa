' Lists marine invertebrates whose status is "Actif" or "Mort", either all of them or only those
' of the aquarium given in inputNumIdAqua. From the list the user can add, edit, duplicate, delete
' or transfer them through modal detail and transfer forms. AfficheListe rebuilds a DataSet from
' mainForm.Bdd1, binds it to the grid, reapplies the last sort through Sort and refreshes the
' toolbar state, and every action that opens a modal form calls it again once the form closes. The
' sort state is kept in prevColIndex, prevSortDirection, sortedColumn and the grid's GroupTemplate
' between reloads. Context-menu items copy the toolbar buttons' Enabled state and forward their
' clicks to them.
Imports Obmetor.Common
Imports Microsoft.Reporting.WinForms
Imports Obmetor.Common.FonctionsCommunes

Public Class frmInvertebreMarinListe
    Implements PrideLio.Presentation.IFormBase

#Region "Propriétés"

    ''' <summary>
    ''' Index of the last sorted column; -1 means nothing sorted yet. Sort compares against it to
    ''' decide between toggling the direction and clearing the old column's glyph.
    ''' </summary>
    Private prevColIndex As Integer = -1
    ''' <summary>
    ''' Direction last applied by Sort; a repeated header click on the same column flips it.
    ''' </summary>
    Private prevSortDirection As System.ComponentModel.ListSortDirection = ComponentModel.ListSortDirection.Ascending
    ''' <summary>
    ''' Read back by AfficheListe only when grouping is off, since Sort then leaves
    ''' GroupTemplate.Column unset.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn
    ' State icons loaded once and shared by every row of every reload.
    Private ReadOnly imgServiceOK As Image = My.Resources.ServiceOK
    Private ReadOnly imgServiceKO As Image = My.Resources.ServiceKO
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Empty means all aquariums. Otherwise it must be set before Load: it filters the list, names
    ''' the aquarium in the title, becomes the default aquarium of a new invertebrate and selects
    ''' the transfer's water type.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
#End Region

#Region "Evènements"

    ''' <summary>
    ''' F1 opens the "InvertebresMarins" wiki page.
    ''' </summary>
    Private Sub FrmInvertebreMarinListe_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("InvertebresMarins", String.Empty)
    End Sub

    Private Sub FrmInvertebreListe_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        'Si un aquarium a été spécifié, on l'affiche en entête :
        If inputNumIdAqua <> String.Empty Then
            Dim nomAquarium As String
            ' The id is concatenated unquoted into the filter, so it must be numeric, and (0)
            ' expects a matching aquarium row.
            nomAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0).Item("nom").ToString()
            Me.Text = Me.Text & " " & My.Resources.aquarium & " " & nomAquarium & ")"
        Else    'Sinon, pas de transfert à faire (car pas d'aquarium de destination):
            ' With the button hidden, Available is false, so TsBtnTransfert_EnabledChanged keeps
            ' the context-menu item disabled as well.
            tsBtnTransfert.Visible = False
        End If

        'Affichage des données :
        AfficheListe()

    End Sub

    Private Sub TsBtnQuitter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnQuitter.Click
        Close()
    End Sub

    Private Sub TsBtnModifier_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnModifier.Click
        If Me.dgvInvertebre.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        'mémorisation de la ligne sélectionnée et du premier élément affiché pour se positionner sur le même élément à la fermeture du formulaire de détail :
        Dim numId As String = Me.dgvInvertebre.SelectedRows(0).Cells("numIdInvertebre").Value.ToString
        Dim premierAffiche As Integer = Me.dgvInvertebre.FirstDisplayedScrollingRowIndex

        'lancement du formulaire de détail :
        My.Forms.frmInvertebreMarinDetail.Close()
        My.Forms.frmInvertebreMarinDetail.inputModeOuverture = MODE_MODIFICATION
        My.Forms.frmInvertebreMarinDetail.inputValeur = Me.dgvInvertebre.SelectedRows(0).Cells("numIdInvertebre").Value.ToString()
        ' ShowDialog blocks until the detail form closes, so the reload below sees its changes.
        My.Forms.frmInvertebreMarinDetail.ShowDialog()

        'rechargement de la liste et repositionnement sur le produit qui vient d'être modifié :
        Me.AfficheListe()
        My.Forms.frmInvertebreMarinDetail.Dispose()
        ' Setting the default instance to Nothing makes the next My.Forms access create a fresh
        ' form with default inputs.
        My.Forms.frmInvertebreMarinDetail = Nothing
        ' Runs after AfficheListe because the reload reselects the first row; this puts the
        ' selection back on the edited id and restores the scroll position.
        ReSelectLigneEtScrollDataGridViewGroup(Me.dgvInvertebre, "numIdInvertebre", numId, premierAffiche)
    End Sub

    Private Sub DgvInvertebreCellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvInvertebre.CellDoubleClick
        ' Index -1 marks header cells, so double-clicking a header does not open the editor. The
        ' handler does not read e, so Nothing is passed.
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then
            TsBtnModifier_Click(Me.dgvInvertebre, Nothing)
        End If
    End Sub

    Private Sub DgvInvertebre_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvInvertebre.CellClick

        ' A click on the column header row sorts. forceSort False lets a second click on the same
        ' column toggle the direction.
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then
            Sort(e.ColumnIndex, ComponentModel.ListSortDirection.Ascending, False)
        End If

    End Sub

    ''' <summary>
    ''' Without forceSort, a repeated column ignores the requested direction and flips the stored
    ''' one. Example: clicking column 5 sorts it ascending, the next click descending, the next
    ''' ascending again. AfficheListe passes forceSort True so a reload keeps the saved direction.
    ''' </summary>
    Private Sub Sort(ByVal columnIndex As Integer, ByVal listSortDirectionCol As ComponentModel.ListSortDirection, ByVal forceSort As Boolean)
        Dim listSortDirection As ComponentModel.ListSortDirection = listSortDirectionCol
        If columnIndex = Me.prevColIndex Then
            If Not forceSort Then
                listSortDirection =
                    If(Me.prevSortDirection = ComponentModel.ListSortDirection.Descending,
                       ComponentModel.ListSortDirection.Ascending,
                       ComponentModel.ListSortDirection.Descending)
            End If
        Else
            ' When prevColIndex is still -1 the indexer throws, and the exception is swallowed
            ' because there is no glyph to clear.
            Try
                Me.dgvInvertebre.Columns(prevColIndex).HeaderCell.SortGlyphDirection = Windows.Forms.SortOrder.None
            Catch ex As Exception
                'Nothing to do
            End Try
        End If
        Me.prevColIndex = columnIndex
        Me.prevSortDirection = listSortDirection

        ' The column is stored either as the group column or in sortedColumn, and AfficheListe
        ' reads it from the same place. The direction is stored in GroupTemplate.SortOrder in both
        ' cases.
        If GROUPER_LISTES_INVERTEBRES_MARINS Then
            Me.dgvInvertebre.GroupTemplate.Column = Me.dgvInvertebre.Columns(columnIndex)
        Else
            Me.sortedColumn = Me.dgvInvertebre.Columns(columnIndex)
        End If
        Me.dgvInvertebre.GroupTemplate.SortOrder = listSortDirection

        ' The comparer is told how to compare: purchase and death dates as dates, price and size
        ' as integers, everything else as strings.
        Select Case columnIndex
            Case Me.dateAchat.Index, Me.colDatDeces.Index
                Me.dgvInvertebre.Sort(New DataRowComparer(columnIndex, listSortDirection, "date"))
            Case Me.prix.Index, Me.taille.Index
                Me.dgvInvertebre.Sort(New DataRowComparer(columnIndex, listSortDirection, "integer"))
            ' colEtat holds an image, so sorting and grouping use the text column colEtatString
            ' ("Vivant" or "Mort/retiré") instead. The glyph still goes on colEtat below.
            Case Me.colEtat.Index
                If GROUPER_LISTES_INVERTEBRES_MARINS Then
                    Me.dgvInvertebre.GroupTemplate.Column = Me.colEtatString
                End If
                Me.dgvInvertebre.Sort(New DataRowComparer(Me.colEtatString.Index, listSortDirection, "string"))
            Case Else
                Me.dgvInvertebre.Sort(New DataRowComparer(columnIndex, listSortDirection, "string"))
        End Select
        If listSortDirection = System.ComponentModel.ListSortDirection.Ascending Then
            Me.dgvInvertebre.Columns(columnIndex).HeaderCell.SortGlyphDirection = Windows.Forms.SortOrder.Ascending
        Else
            Me.dgvInvertebre.Columns(columnIndex).HeaderCell.SortGlyphDirection = Windows.Forms.SortOrder.Descending
        End If

    End Sub

    ''' <summary>
    ''' Creation mode receives the current aquarium id. No reselection follows because the new row's
    ''' id is not known here.
    ''' </summary>
    Private Sub TsBtnAjouter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnAjouter.Click

        'lancement du formulaire de détail :
        My.Forms.frmInvertebreMarinDetail.Close()
        My.Forms.frmInvertebreMarinDetail.inputModeOuverture = MODE_CREATION
        My.Forms.frmInvertebreMarinDetail.inputNumIdAqua = inputNumIdAqua
        My.Forms.frmInvertebreMarinDetail.ShowDialog()

        'rechargement de la liste :
        Me.AfficheListe()
        My.Forms.frmInvertebreMarinDetail.Dispose()
        My.Forms.frmInvertebreMarinDetail = Nothing

    End Sub

#End Region

#Region "Méthodes privées"

    ''' <summary>
    ''' Rebuilds the grid from mainForm.Bdd1 while keeping the user's sort. The column and direction
    ''' are read before rebinding and passed back to Sort afterwards.
    ''' </summary>
    Private Sub AfficheListe()

        Dim columnSort As DataGridViewColumn = Me.dgvInvertebre.GroupTemplate.Column
        If columnSort Is Nothing AndAlso Not GROUPER_LISTES_INVERTEBRES_MARINS Then
            columnSort = Me.sortedColumn
        End If
        ' Sort stores colEtatString as the group column for the state column, so it is mapped back
        ' to colEtat. That makes Sort take its colEtat branch and put the glyph on the visible
        ' column.
        If columnSort IsNot Nothing AndAlso columnSort.Name = Me.colEtatString.Name Then columnSort = Me.colEtat
        Dim listSortDirection As ComponentModel.ListSortDirection = Me.dgvInvertebre.GroupTemplate.SortOrder

        'récupération des données :
        Dim rows() As DataRow
        If inputNumIdAqua <> String.Empty Then        'affichage des invertébrés actifs ou morts d'un aquarium donné :
            ' Here the aquarium id is quoted inside the filter expression.
            rows = mainForm.Bdd1.Invertebre.Select("(statut ='Actif' or statut='Mort') and numIdAqua ='" & inputNumIdAqua & "'")
        Else        'affichage de tous les invertébrés actifs ou morts :
            rows = mainForm.Bdd1.Invertebre.Select("statut ='Actif' or statut='Mort'")
        End If
        Dim aquarium As String = String.Empty
        Dim magasin As String = String.Empty
        Dim res As Image
        Dim data As DataSet = New DataSet
        ' Each table column takes the name of a grid column so BindData can match them by name.
        ' colEtat is typed Object so it can hold an Image, and every other column is String.
        Dim tableInvertebre As DataTable = data.Tables.Add("table")
        Dim listColumns As List(Of DataGridViewColumn) = New List(Of DataGridViewColumn)()
        'Mapping des colonnes
        For Each col As DataGridViewColumn In Me.dgvInvertebre.Columns
            Dim colDatatable As DataColumn
            If col.Name = Me.colEtat.Name Then
                colDatatable = New DataColumn(col.Name, GetType(Object), Nothing, MappingType.Element)
            Else
                colDatatable = New DataColumn(col.Name, GetType(String), Nothing, MappingType.Element)
            End If
            colDatatable.Caption = col.HeaderText
            tableInvertebre.Columns.Add(colDatatable)
            ' The design-time columns are kept so their captions and layout can be copied back
            ' once the data is bound.
            listColumns.Add(col)
        Next

        For i As Integer = 0 To CInt(rows.Length - 1) Step 1
            ' Shop and aquarium names are looked up for each row, and (0) expects exactly one
            ' match for each id.
            magasin = mainForm.Bdd1.Magasin.Select("numIdMag=" & rows(i).Item("numIdMag").ToString())(0).Item("nom").ToString()
            aquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & rows(i).Item("numIdAqua").ToString())(0).Item("nom").ToString()

            ' Every row shares one of two image instances. The Tag is only used to copy the status
            ' label into the following text column.
            If rows(i).Item("statut").ToString() = "Actif" Then
                res = imgServiceOK
                res.Tag = "Vivant"
            Else
                res = imgServiceKO
                res.Tag = "Mort/retiré"
            End If
            ' Values are added by position, so their order must match the grid's column order. The
            ' image comes second, directly followed by its label, which the CellFormatting tooltip
            ' relies on. Dates are formatted for CURRENT_CULTURE_UI and the comment is converted
            ' from RTF to plain text.
            tableInvertebre.Rows.Add(rows(i).Item("numIdInvertebre"), res, res.Tag.ToString, rows(i).Item("numIdMag"), magasin, rows(i).Item("numIdAqua"), aquarium, rows(i).Item("nom"), IndetermineeTraduction(rows(i).Item("nomSci").ToString), rows(i).Item("taille"), rows(i).Item("prix"), SetDate(rows(i).Item("dateAchat").ToString, CURRENT_CULTURE_UI), rows(i).Item("causeDeces").ToString(), SetDate(rows(i).Item("dateDeces").ToString, CURRENT_CULTURE_UI), RtfToTxt(rows(i).Item("commentaire").ToString), rows(i).Item("statut"))
        Next

        Me.dgvInvertebre.BindData(data, "table")

        For Each col As DataColumn In tableInvertebre.Columns
            ' Copies the captions saved from the design-time columns onto the bound columns of the
            ' same names.
            Me.dgvInvertebre.Columns(col.ColumnName).HeaderText = col.Caption
        Next
        For Each col As DataGridViewColumn In listColumns
            ' Restores visibility, sizing and alignment from the design-time columns.
            Me.dgvInvertebre.Columns(col.Name).Visible = col.Visible
            Me.dgvInvertebre.Columns(col.Name).AutoSizeMode = col.AutoSizeMode
            Me.dgvInvertebre.Columns(col.Name).Width = col.Width
            Me.dgvInvertebre.Columns(col.Name).MinimumWidth = col.MinimumWidth
            Me.dgvInvertebre.Columns(col.Name).DefaultCellStyle.Alignment = col.DefaultCellStyle.Alignment
        Next

        'affichage du nombre d'invertébres dans la groupbox, au singulier ou pluriel :
        If Me.dgvInvertebre.RowCount > 1 Then
            ' Only counts above 1 use the plural, so 0 and 1 both get the singular label.
            Me.gbxListeInvertebre.Text = Me.dgvInvertebre.RowCount.ToString & " " & My.Resources.invertebrePluriel
        Else
            Me.gbxListeInvertebre.Text = Me.dgvInvertebre.RowCount.ToString & " " & My.Resources.invertebreSingulier
        End If

        'Tri
        If columnSort Is Nothing Then
            ' With no earlier sort, the list falls back to scientific name ascending. Otherwise
            ' the saved column and direction are reapplied with forceSort True. Example: after
            ' price descending, the same index comes back forced and stays descending instead of
            ' flipping.
            Sort(Me.nomSci.Index, ComponentModel.ListSortDirection.Ascending, True)
        ElseIf listSortDirection = ComponentModel.ListSortDirection.Descending Then
            Sort(columnSort.Index, ComponentModel.ListSortDirection.Descending, True)
        Else
            Sort(columnSort.Index, ComponentModel.ListSortDirection.Ascending, True)
        End If

        'On sélectionne la première ligne s'il y en a une
        Try
            Me.dgvInvertebre.ClearSelection()
            If Me.dgvInvertebre.Rows.Count > 0 Then
                ' Selects the first row. The explicit SelectionChanged call below then updates the
                ' buttons even if selecting raised no event, for example on an empty list.
                Me.dgvInvertebre.Rows(0).Selected = True
            End If
        Catch ex As Exception
            'Nothing to do
        End Try
        DgvInvertebre_SelectionChanged(Me.dgvInvertebre, New EventArgs)

    End Sub

    Private Sub DgvInvertebre_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvInvertebre.SelectionChanged
        ' Editing and duplicating work on one row, so they are disabled when several rows are
        ' selected. Deletion and transfer accept several rows.
        If Me.dgvInvertebre.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnTransfert.Enabled = True
        ElseIf Me.dgvInvertebre.SelectedRows.Count > 0 Then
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
        ' Several rows are deleted after one confirmation by calling SupprimerInvertebre for each
        ' id, without showing the detail form. A single row is handed to the detail form in
        ' deletion mode instead.
        If Me.dgvInvertebre.SelectedRows.Count > 1 Then
            If MessageBox.Show(String.Format(My.Resources.vraimentEffacerCes, Me.dgvInvertebre.SelectedRows.Count.ToString(), "Invertebres"), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                For i As Integer = 0 To CInt(Me.dgvInvertebre.SelectedRows.Count - 1) Step 1
                    My.Forms.frmInvertebreMarinDetail.SupprimerInvertebre(CInt(Me.dgvInvertebre.SelectedRows(i).Cells("numIdInvertebre").Value))
                Next
                Me.AfficheListe()
            End If
        ElseIf Me.dgvInvertebre.SelectedRows.Count > 0 Then
            'lancement du formulaire de détail :
            My.Forms.frmInvertebreMarinDetail.Close()
            My.Forms.frmInvertebreMarinDetail.inputModeOuverture = MODE_SUPPRESSION
            My.Forms.frmInvertebreMarinDetail.inputValeur = Me.dgvInvertebre.SelectedRows(0).Cells("numIdInvertebre").Value.ToString()
            My.Forms.frmInvertebreMarinDetail.ShowDialog()

            'rechargement de la liste :
            Me.AfficheListe()
            My.Forms.frmInvertebreMarinDetail.Dispose()
            My.Forms.frmInvertebreMarinDetail = Nothing
        End If
    End Sub

    Private Sub TsBtnDupliquer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnDupliquer.Click
        If Me.dgvInvertebre.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        'lancement du formulaire de détail :
        My.Forms.frmInvertebreMarinDetail.Close()
        My.Forms.frmInvertebreMarinDetail.inputModeOuverture = MODE_DUPLICATION
        My.Forms.frmInvertebreMarinDetail.inputValeur = Me.dgvInvertebre.SelectedRows(0).Cells("numIdInvertebre").Value.ToString()
        My.Forms.frmInvertebreMarinDetail.ShowDialog()

        'rechargement de la liste :
        Me.AfficheListe()
        My.Forms.frmInvertebreMarinDetail.Dispose()
        My.Forms.frmInvertebreMarinDetail = Nothing
    End Sub

    ''' <summary>
    ''' Updates the aquarium and shop name cells in place from their id columns without rebinding,
    ''' so sort and selection are kept. The argument is not used.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData
        'Refresh des noms aquarium et magasin
        Dim objAqua() As DataRow
        Dim objMag() As DataRow
        For j As Integer = 0 To Me.dgvInvertebre.RowCount - 1
            objAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & Me.dgvInvertebre.Rows(j).Cells(Me.numIdAqua.Name).Value.ToString())
            Me.dgvInvertebre.Rows(j).Cells(Me.aquarium.Name).Value = objAqua(0)("nom").ToString()
            objMag = mainForm.Bdd1.Magasin.Select("numIdMag=" & Me.dgvInvertebre.Rows(j).Cells(Me.numIdMag.Name).Value.ToString())
            Me.dgvInvertebre.Rows(j).Cells(Me.magasin.Name).Value = objMag(0)("nom").ToString()
        Next
    End Sub


    Private Sub DgvInvertebre_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvInvertebre.CellFormatting
        ' The state icon's tooltip is the label in the next column, which depends on colEtatString
        ' directly following colEtat.
        If Me.dgvInvertebre.Columns(e.ColumnIndex).Name = Me.colEtat.Name AndAlso e.Value IsNot Nothing Then
            Me.dgvInvertebre.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = Me.dgvInvertebre.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value.ToString
        End If
    End Sub

#End Region

    Private Sub TsBtnTransfert_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnTransfert.Click
        If Me.dgvInvertebre.SelectedRows.Count > 0 Then
            My.Forms.frmTransfert.Close()
            ' The list belongs to the default form instance, so it is cleared before the selected
            ' ids are added.
            My.Forms.frmTransfert.inputListNumId.Clear()
            ' Every selected row is sent to the transfer form, not just the first one.
            For Each row As DataGridViewRow In Me.dgvInvertebre.SelectedRows
                My.Forms.frmTransfert.inputListNumId.Add(row.Cells(Me.numIdInvertebre.Name).Value.ToString())
            Next
            My.Forms.frmTransfert.inputType = "INVERTEBRE"
            ' The aquarium id is passed so the transfer form knows the water type of the aquarium.
            My.Forms.frmTransfert.inputTypeAquaMer = AquaEauDeMer(inputNumIdAqua)
            My.Forms.frmTransfert.ShowDialog()
            Me.AfficheListe()
            My.Forms.frmTransfert.Dispose()
            My.Forms.frmTransfert = Nothing
        End If
    End Sub

#Region "Menu contextuel"

    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' Each context-menu item follows its toolbar button's Enabled state, so SelectionChanged
        ' only has to update the buttons.
        Me.tsmiAjouter.Enabled = Me.tsBtnAjouter.Enabled
    End Sub

    Private Sub TsBtnModifier_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnModifier.EnabledChanged
        Me.tsmiModifier.Enabled = Me.tsBtnModifier.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        Me.tsmiSupprimer.Enabled = Me.tsBtnSupprimer.Enabled
    End Sub

    Private Sub TsBtnTransfert_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnTransfert.EnabledChanged
        ' Available is also checked because Load hides this button when no aquarium is given.
        Me.tsmiTransferer.Enabled = Me.tsBtnTransfert.Enabled AndAlso Me.tsBtnTransfert.Available
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        Me.tsmiDupliquer.Enabled = Me.tsBtnDupliquer.Enabled
    End Sub

    Private Sub TsmiAjouter_Click(sender As Object, e As EventArgs) Handles tsmiAjouter.Click
        ' Menu items trigger the buttons' own click handlers, so the same checks and reload apply.
        Me.tsBtnAjouter.PerformClick()
    End Sub

    Private Sub TsmiModifier_Click(sender As Object, e As EventArgs) Handles tsmiModifier.Click
        Me.tsBtnModifier.PerformClick()
    End Sub

    Private Sub TsmiDupliquer_Click(sender As Object, e As EventArgs) Handles tsmiDupliquer.Click
        Me.tsBtnDupliquer.PerformClick()
    End Sub

    Private Sub TsmiSupprimer_Click(sender As Object, e As EventArgs) Handles tsmiSupprimer.Click
        Me.tsBtnSupprimer.PerformClick()
    End Sub

    Private Sub TsmiTransferer_Click(sender As Object, e As EventArgs) Handles tsmiTransferer.Click
        Me.tsBtnTransfert.PerformClick()
    End Sub

    Private Sub DgvInvertebre_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvInvertebre.CellMouseDown
        ' Right-clicking a cell makes it current, which also moves the selection. The context menu
        ' then acts on the row under the mouse. Headers (index -1) are ignored.
        If e.Button = MouseButtons.Right AndAlso (e.ColumnIndex >= 0 And e.RowIndex >= 0) Then
            Me.dgvInvertebre.CurrentCell = Me.dgvInvertebre.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub

#End Region

End Class
