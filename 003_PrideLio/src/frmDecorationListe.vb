' Lists decorations as active or out of use (statut Actif or Mort), either all of them or only
' those of one aquarium, in a sortable and optionally grouped grid. Add, modify, duplicate, delete
' and transfer actions each open a modal dialog and then rebuild the list. AfficheListe builds a
' mapping table from the grid's designer columns, binds it, and copies the column styles back onto
' the bound columns. It then reapplies the previous ordering through Sort. The sort state lives in
' prevColIndex, prevSortDirection, sortedColumn and the grid's GroupTemplate, and both header
' clicks and reloads share it, so a reload keeps the user's last ordering. Toolbar button states
' follow the row selection, and the context menu items copy those states.
Imports Obmetor.Common

''' <summary>
''' frmDecorationListe
''' </summary>
''' <remarks></remarks>
Public Class frmDecorationListe
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Index of the column sorted last; -1 means no sort yet, so the first header click is treated
    ''' as a new column and sorts ascending.
    ''' </summary>
    Private prevColIndex As Integer = -1
    ''' <summary>
    ''' Direction used by the last Sort call; a second plain click on the same header flips it.
    ''' </summary>
    Private prevSortDirection As System.ComponentModel.ListSortDirection = System.ComponentModel.ListSortDirection.Ascending
    ''' <summary>
    ''' Holds the sorted column when grouping is off, because AfficheListe otherwise reads the sort
    ''' column back from GroupTemplate.Column.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn
    ' State icons loaded once and shared by every row of every reload.
    Private ReadOnly imgServiceKO As Image = My.Resources.ServiceKO
    Private ReadOnly imgServiceStock As Image = My.Resources.ServiceStock
    Private ReadOnly imgServiceOK As Image = My.Resources.ServiceOK

    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Aquarium filter set by the caller before the form loads; empty means decorations of every
    ''' aquarium are listed. It is concatenated into DataTable.Select filters as a bare number in
    ''' one place and as a quoted literal in another, so it is expected to hold the numeric id text.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty

    Private Sub FrmDecorationListe_HelpRequested(ByVal sender As Object, ByVal hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ' F1 anywhere on the form opens the wiki page about decorations.
        FonctionsCommunes.ExecuteShellWiki("Decorations", String.Empty)
    End Sub

#Region "Contrôles FRM"

    ''' <summary>
    ''' FrmDecorationListe_Load
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub FrmDecorationListe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With a filter, the aquarium's name is appended to the caption; dRows(0) requires the id
        ' to exist in the Aquarium table, otherwise an index exception is raised.
        If inputNumIdAqua <> String.Empty Then
            Dim dRows() As DataRow = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)
            Dim nomAquarium As String = dRows(0)("nom").ToString

            Text &= " " & My.Resources.aquarium & " " & nomAquarium & ")"
        Else
            ' Without a filter the transfer button is hidden; its context item then stays disabled
            ' too, because TsBtnTransfert_EnabledChanged also checks Available.
            Me.tsBtnTransfert.Visible = False
        End If

        ' Fills the grid, applies the default or previous sort and selects the first row.
        AfficheListe()

    End Sub

    ''' <summary>
    ''' Clique sur le bouton quitter : fermeture de la fenêtre
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsBtnQuitter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnQuitter.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Clique sur le bouton Modifier
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsBtnModifier_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnModifier.Click

        If Me.dgvDecoration.SelectedRows.Count <> 0 Then
            ' The id and scroll position are captured before the dialog because AfficheListe
            ' rebinds the grid and selects row 0, which loses the user's place; they are used
            ' afterwards to reselect and scroll back.
            Dim numIdDecoration As String = dgvDecoration.SelectedRows(0).Cells("numIdDecoration").Value.ToString
            Dim firstDispRowIndex As Integer = dgvDecoration.FirstDisplayedScrollingRowIndex 'mémorise le 1er index affiché pour le scroll

            'Modification'
            FrmDecorationDetail.Close()

            ' Close first resets any instance left open, and the inputs are set before ShowDialog
            ' so they are in place while the modal dialog runs.
            FrmDecorationDetail.inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION
            FrmDecorationDetail.inputValeur = Me.dgvDecoration.SelectedRows(0).Cells("numIdDecoration").Value.ToString
            FrmDecorationDetail.ShowDialog()

            ' The list is rebuilt whatever the user chose in the dialog, so saved changes show up.
            AfficheListe()

            FrmDecorationDetail.Dispose()
            ' Setting the default form instance to Nothing makes the next use of
            ' FrmDecorationDetail create a fresh form, so nothing from this edit carries over.
            FrmDecorationDetail = Nothing

            'Réaffectation de la sélection du rowindex
            FonctionsPrideLio.ReSelectLigneEtScrollDataGridViewGroup(dgvDecoration, "numIdDecoration", numIdDecoration, firstDispRowIndex)


        End If
    End Sub

    ''' <summary>
    ''' Déclenche le tri sur colonne
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub DgvDecoration_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvDecoration.CellClick
        'Tri par ordre croissant ou décroissant suivant le click 
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then
            ' Only header cells (row index -1) sort. forceSort False lets a second click on the
            ' same header flip the direction, and Ascending applies only when the column differs
            ' from the previous one.
            Sort(e.ColumnIndex, System.ComponentModel.ListSortDirection.Ascending, False)
        End If
    End Sub

    ''' <summary>
    ''' Sort
    ''' </summary>
    ''' <param name="columnIndex">columnIndex</param>
    ''' <param name="listSortDirectionCol">listSortDirectionCol</param>
    ''' <param name="forceSort">forceSort</param>
    ''' <remarks></remarks>
    Private Sub Sort(ByVal columnIndex As Integer, ByVal listSortDirectionCol As System.ComponentModel.ListSortDirection, ByVal forceSort As Boolean)

        ' Example: column 3 clicked twice. The first call has prevColIndex -1, so it keeps
        ' Ascending. The second call matches prevColIndex with forceSort False and flips to
        ' Descending. Calls from AfficheListe pass forceSort True, so the given direction is kept
        ' even for the same column.
        Dim listSortDirectionCur As System.ComponentModel.ListSortDirection = listSortDirectionCol

        If columnIndex = prevColIndex Then
            If forceSort = False Then
                listSortDirectionCur = If(prevSortDirection = System.ComponentModel.ListSortDirection.Ascending, System.ComponentModel.ListSortDirection.Descending, System.ComponentModel.ListSortDirection.Ascending)
            End If
        Else
            Try
                ' Clears the glyph on the previously sorted header. On first use prevColIndex is
                ' -1, so the indexer throws and the empty Catch absorbs it.
                dgvDecoration.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception

            End Try
        End If

        ' State is stored before sorting so the next click and the next AfficheListe both see this
        ' column and direction.
        prevColIndex = columnIndex
        prevSortDirection = listSortDirectionCur

        ' With grouping on, the grid groups by the sorted column; otherwise the column goes to
        ' sortedColumn. In both cases the direction is kept on GroupTemplate.SortOrder, where
        ' AfficheListe reads it back.
        If ConstantesCommunes.GROUPER_LISTES_DECORATIONS Then
            dgvDecoration.GroupTemplate.Column = dgvDecoration.Columns(columnIndex)
        Else
            sortedColumn = dgvDecoration.Columns(columnIndex)
        End If
        dgvDecoration.GroupTemplate.SortOrder = listSortDirectionCur

        Select Case columnIndex
            ' The comparer is chosen per column because every mapped value except the icon is
            ' stored as text: date purchase as "date", price and size as "integer", all others as
            ' "string".
            Case dateAchat.Index

                dgvDecoration.Sort(New DataRowComparer(columnIndex, listSortDirectionCur, "date"))

            Case prix.Index, taille.Index

                dgvDecoration.Sort(New DataRowComparer(columnIndex, listSortDirectionCur, "integer"))

            ' The state column holds images, so sorting and grouping use colEtatString instead.
            ' That column holds the text taken from each image's Tag in AfficheListe.
            Case colEtat.Index

                If ConstantesCommunes.GROUPER_LISTES_DECORATIONS Then
                    dgvDecoration.GroupTemplate.Column = colEtatString
                End If

                dgvDecoration.Sort(New DataRowComparer(colEtatString.Index, listSortDirectionCur, "string"))

            Case Else

                dgvDecoration.Sort(New DataRowComparer(columnIndex, listSortDirectionCur, "string"))

        End Select

        ' The glyph goes on the clicked column, including the state column, even though that sort
        ' actually ran on colEtatString.
        If listSortDirectionCur = System.ComponentModel.ListSortDirection.Ascending Then
            dgvDecoration.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            dgvDecoration.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If

    End Sub


    ''' <summary>
    ''' Clique double sur le datagridview
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub DgvDecorationCellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvDecoration.CellDoubleClick
        ' Skips header row and row-header column, so only a double-click on a data cell opens the
        ' edit dialog.
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then
            TsBtnModifier_Click(dgvDecoration, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Clique sur le bouton de création nouvelle décoration
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsBtnAjouter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnAjouter.Click

        'Création d'une décoration
        FrmDecorationDetail.Close()
        ' The new decoration dialog receives the list's aquarium id, which is empty when the list
        ' is unfiltered.
        FrmDecorationDetail.inputModeOuverture = ConstantesCommunes.MODE_CREATION
        FrmDecorationDetail.inputNumIdAqua = inputNumIdAqua
        FrmDecorationDetail.ShowDialog() 'Apparition de l'ecran de detail modal '

        ' Rebuilds after the dialog closes so a created decoration appears; the instance is then
        ' disposed and reset as in the modify path.
        AfficheListe()

        FrmDecorationDetail.Dispose()
        FrmDecorationDetail = Nothing

    End Sub

#End Region

#Region "Fonctions"

    ''' <summary>
    ''' Affiche la liste remplie du ds
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AfficheListe()

        'Ajout du tri éventuel'
        Dim colTri As DataGridViewColumn
        Dim triMode As System.ComponentModel.ListSortDirection

        ' The current ordering is read before rebinding: GroupTemplate.Column when grouping is on.
        ' colEtatString is mapped back to colEtat so that Sort redirects it to the text column
        ' again.
        colTri = dgvDecoration.GroupTemplate.Column
        If colTri IsNot Nothing AndAlso colTri.Name = colEtatString.Name Then
            colTri = colEtat
        End If
        ' sortedColumn is used only when grouping is off and GroupTemplate holds no column; if
        ' both are empty, the default sort below applies.
        If colTri Is Nothing AndAlso Not ConstantesCommunes.GROUPER_LISTES_DECORATIONS Then
            colTri = sortedColumn
        End If
        ' Read now because the rebind below may reset the grid's template.
        triMode = dgvDecoration.GroupTemplate.SortOrder

        'Récupère toutes les décorations actives ou hors d'usage'
        Dim listeDecorations() As DataRow
        If inputNumIdAqua <> String.Empty Then
            ' Only rows whose statut is Actif or Mort are listed; with a filter they are also
            ' limited to that aquarium.
            listeDecorations = mainForm.Bdd1.Decoration.Select("(statut ='Actif' or statut='Mort') and numIdAqua ='" & inputNumIdAqua & "'") 'sélectionne les décos actives
        Else
            listeDecorations = mainForm.Bdd1.Decoration.Select("statut ='Actif' or statut='Mort'") 'sélectionne les décos actives'
        End If

        'Récupération des retours de fonctions'
        Dim aquarium As String = String.Empty
        Dim magasin As String = String.Empty
        Dim imgEtat As Image

        'création du dataset de mapping pour le datagridview
        Dim mapDs As New DataSet
        ' A fresh table is built for each reload from the grid's designer columns, in grid order.
        ' Rows.Add below fills values by position, so their order must match dgvDecoration's
        ' column order exactly.
        Dim mapTable As DataTable = mapDs.Tables.Add("table")
        Dim mapCol As DataColumn
        Dim colGrid As DataGridViewColumn
        Dim listColGrid As New List(Of DataGridViewColumn)

        For Each colGrid In dgvDecoration.Columns
            If colGrid.Name = colEtat.Name Then
                ' The state column is typed Object so it can hold an Image; every other column is
                ' String, so numbers and dates are stored as text, which is why Sort uses typed
                ' comparers.
                mapCol = New DataColumn(colGrid.Name, GetType(Object), Nothing, MappingType.Element)
            Else
                mapCol = New DataColumn(colGrid.Name, GetType(String), Nothing, MappingType.Element)
            End If
            mapCol.Caption = colGrid.HeaderText
            mapTable.Columns.Add(mapCol)
            ' The designer columns are kept so their visibility, widths and alignment can be
            ' copied back onto the bound columns after BindData.
            listColGrid.Add(colGrid)
        Next

        'création d'une ligne par décoration'
        For i As Integer = 0 To listeDecorations.Length - 1

            ' Store and aquarium names are looked up for each row; (0) requires every numIdMag and
            ' numIdAqua to exist in its table.
            magasin = mainForm.Bdd1.Magasin.Select("numIdMag=" & listeDecorations(i)("numIdMag").ToString)(0).Item("nom").ToString
            aquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & listeDecorations(i)("numIdAqua").ToString)(0).Item("nom").ToString

            ' Any etat other than the two listed texts gets the OK icon with Tag "En service". The
            ' images are shared fields, so each row overwrites the Tag, but the Tag is read right
            ' away in Rows.Add for the next column.
            If listeDecorations(i)("etat").ToString = "Hors service" Then
                imgEtat = imgServiceKO
                imgEtat.Tag = "Hors service" 'Utilisé par datagridviewgroup'
            ElseIf listeDecorations(i)("etat").ToString = "En stock" Then
                imgEtat = imgServiceStock
                imgEtat.Tag = "En stock" 'Utilisé par datagridviewgroup'
            Else
                imgEtat = imgServiceOK
                imgEtat.Tag = "En service" 'Utilisé par datagridviewgroup'
            End If

            ' Positional values: id, icon, state text, store id, store name, aquarium id, aquarium
            ' name, name, type, size, price, translated position, date formatted for the UI
            ' culture, comment converted from RTF to plain text, and status.
            mapTable.Rows.Add(listeDecorations(i)("numIdDecoration"),
                     imgEtat,
                     imgEtat.Tag.ToString,
                     listeDecorations(i)("numIdMag"),
                     magasin,
                     listeDecorations(i)("numIdAqua"),
                     aquarium,
                     listeDecorations(i)("nom"),
                     listeDecorations(i)("type"),
                     listeDecorations(i)("taille"),
                     listeDecorations(i)("prix"),
                     FonctionsPrideLio.PositionTraduction(listeDecorations(i)("position").ToString),
                     FonctionsCommunes.SetDate(listeDecorations(i)("dateAchat").ToString, ConstantesCommunes.CURRENT_CULTURE_UI),
                     FonctionsCommunes.RtfToTxt(listeDecorations(i)("commentaire").ToString),
                     listeDecorations(i)("statut"))
        Next

        ' Binding replaces the grid content with the mapping table; the header and style loops
        ' below restore what the designer columns defined.
        dgvDecoration.BindData(mapDs, "table")

        'on remappe les entêtes'
        For Each colDat As DataColumn In mapTable.Columns
            ' Headers come back from the captions copied off the designer columns.
            dgvDecoration.Columns(colDat.ColumnName).HeaderText = colDat.Caption
        Next

        'on remappe les éléments de style'
        For Each colGrid In listColGrid
            dgvDecoration.Columns(colGrid.Name).Visible = colGrid.Visible
            dgvDecoration.Columns(colGrid.Name).AutoSizeMode = colGrid.AutoSizeMode
            dgvDecoration.Columns(colGrid.Name).Width = colGrid.Width
            dgvDecoration.Columns(colGrid.Name).MinimumWidth = colGrid.MinimumWidth
            dgvDecoration.Columns(colGrid.Name).DefaultCellStyle.Alignment = colGrid.DefaultCellStyle.Alignment
        Next

        ' The plural resource is used only above 1; 0 and 1 use the singular form.
        If dgvDecoration.RowCount > 1 Then
            gbxListeDecoration.Text = dgvDecoration.RowCount.ToString & " " & My.Resources.DecorationPluriel
        Else
            gbxListeDecoration.Text = dgvDecoration.RowCount.ToString & " " & My.Resources.DecorationSingulier
        End If

        'Réaffectation du tri'
        If colTri Is Nothing Then
            ' With no saved ordering (first load), the list is sorted by Type ascending; forceSort
            ' True keeps that direction instead of toggling.
            Sort(Type.Index, System.ComponentModel.ListSortDirection.Ascending, True)
        Else
            ' The saved direction is passed explicitly with forceSort True, so the same column
            ' keeps its direction rather than flipping.
            If triMode = System.ComponentModel.ListSortDirection.Descending Then
                Sort(colTri.Index, System.ComponentModel.ListSortDirection.Descending, True)
            Else
                Sort(colTri.Index, System.ComponentModel.ListSortDirection.Ascending, True)
            End If

        End If

        'Sélection de la ligne'
        Try
            ' The first row is selected after each reload; the Try covers the case where there are
            ' no rows.
            dgvDecoration.ClearSelection()
            If dgvDecoration.Rows.Count > 0 Then dgvDecoration.Rows(0).Selected = True
        Catch ex As System.Exception
            'Aucune ligne présente le cas échéant'
        End Try


        ' Called directly so the button states match the new selection, whichever events the
        ' rebind raised.
        DgvDecoration_SelectionChanged(dgvDecoration, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Sélection de lignes dans le dgv
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub DgvDecoration_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvDecoration.SelectionChanged

        ' With several rows only delete and transfer stay enabled, because modify and duplicate
        ' act on one row.
        If dgvDecoration.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnTransfert.Enabled = True
        ElseIf dgvDecoration.SelectedRows.Count > 0 Then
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
    ''' Clic sur bouton suppression
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsBtnSupprimer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnSupprimer.Click

        'Check du nombre de lignes sélectionnées'
        If Me.dgvDecoration.SelectedRows.Count > 1 Then 'in case of multiple row selection
            ' The confirmation text is a format string filled with the selected count and the word
            ' "Decorations".
            Dim question As String = My.Resources.vraimentEffacerCes
            Dim nb As Integer = Me.dgvDecoration.SelectedRows.Count()
            question = String.Format(question, nb.ToString, "Decorations")

            If MessageBox.Show(question, My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                ' Multi-delete calls SupprimerDecoration on the detail form for each selected id
                ' without showing the dialog; the grid is rebuilt once, after the loop.
                For i As Integer = 0 To Me.dgvDecoration.SelectedRows.Count - 1
                    FrmDecorationDetail.SupprimerDecoration(CInt(Me.dgvDecoration.SelectedRows(i).Cells(numIdDecoration.Name).Value))
                Next

                AfficheListe()
            End If
        ElseIf Me.dgvDecoration.SelectedRows.Count > 0 Then


            ' A single delete opens the detail dialog in deletion mode, so the user decides there;
            ' the list is rebuilt whatever the outcome.
            FrmDecorationDetail.Close()
            FrmDecorationDetail.inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION
            FrmDecorationDetail.inputValeur = Me.dgvDecoration.SelectedRows(0).Cells("numIdDecoration").Value.ToString
            FrmDecorationDetail.ShowDialog()
            'ecran de suppression ouvert, décision à prendre'

            AfficheListe()

            FrmDecorationDetail.Dispose()
            FrmDecorationDetail = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Clic sur bouton duplication
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsBtnDupliquer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnDupliquer.Click

        ' Duplication copies the first selected row; the button is disabled when several rows are
        ' selected.
        If Me.dgvDecoration.SelectedRows.Count <> 0 Then

            'Duplication'
            FrmDecorationDetail.Close()

            FrmDecorationDetail.inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION
            FrmDecorationDetail.inputValeur = Me.dgvDecoration.SelectedRows(0).Cells("numIdDecoration").Value.ToString
            FrmDecorationDetail.ShowDialog()

            AfficheListe()

            FrmDecorationDetail.Dispose()
            FrmDecorationDetail = Nothing

        End If

    End Sub

    ''' <summary>
    ''' RefreshData
    ''' </summary>
    ''' <param name="objet">objet</param>
    ''' <remarks></remarks>
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData

        ' Refreshes store and aquarium names in place from the numIdAqua and numIdMag cells
        ' without rebinding, so sort and selection are kept; each id must exist in its table,
        ' since (0) is read unchecked.
        Dim listeSelect() As DataRow

        For i As Integer = 0 To Me.dgvDecoration.RowCount() - 1
            listeSelect = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & Me.dgvDecoration.Rows(i).Cells(numIdAqua.Name).Value.ToString)
            Me.dgvDecoration.Rows(i).Cells(aquarium.Name).Value = listeSelect(0)("nom").ToString

            listeSelect = mainForm.Bdd1.Magasin.Select("numIdMag=" & Me.dgvDecoration.Rows(i).Cells(numIdMag.Name).Value.ToString)
            Me.dgvDecoration.Rows(i).Cells(magasin.Name).Value = listeSelect(0)("nom").ToString
        Next


    End Sub

#End Region

    ''' <summary>
    ''' DgvDecoration_CellFormatting
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub DgvDecoration_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvDecoration.CellFormatting
        ' The icon's tooltip is the value of the next column (ColumnIndex + 1), which relies on
        ' colEtatString directly following colEtat in the grid.
        If dgvDecoration.Columns(e.ColumnIndex).Name = colEtat.Name Then
            If e.Value IsNot Nothing Then
                dgvDecoration.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvDecoration.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value.ToString
            End If
        End If

    End Sub


    ''' <summary>
    ''' TsBtnTransfert_Click
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsBtnTransfert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnTransfert.Click
        'Transfert de la selection à un autre aquarium
        If Me.dgvDecoration.SelectedRows.Count > 0 Then
            ' Same modal pattern as the detail dialog: reset, fill the inputs, show, rebuild the
            ' list, then dispose and reset the default instance.
            frmTransfert.Close()

            'Création de la collection d'objets à transférer'
            frmTransfert.inputListNumId.Clear()
            ' The list is cleared first so only the current selection's ids are passed.
            For Each ligneCourante As DataGridViewRow In Me.dgvDecoration.SelectedRows
                frmTransfert.inputListNumId.Add(ligneCourante.Cells(numIdDecoration.Name).Value.ToString)
            Next

            frmTransfert.inputType = "DECORATION"
            ' The button is reachable only with an aquarium filter, since Load hides it otherwise,
            ' so the sea-water check receives a real aquarium id here.
            frmTransfert.inputTypeAquaMer = FonctionsPrideLio.AquaEauDeMer(inputNumIdAqua)

            frmTransfert.ShowDialog()

            AfficheListe()

            frmTransfert.Dispose()
            frmTransfert = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Synchronise l'activation du menu de contexte
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsBtnAjouter_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' Each toolbar button's enabled state is copied to its context menu twin, so
        ' DgvDecoration_SelectionChanged only has to set the buttons.
        tsmiAjouter.Enabled = tsBtnAjouter.Enabled
    End Sub

    ''' <summary>
    ''' Synchronise l'activation du menu de contexte
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsBtnModifier_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnModifier.EnabledChanged
        tsmiModifier.Enabled = tsBtnModifier.Enabled
    End Sub

    ''' <summary>
    ''' Synchronise l'activation du menu de contexte
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsBtnSupprimer_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnSupprimer.EnabledChanged
        tsmiSupprimer.Enabled = tsBtnSupprimer.Enabled
    End Sub

    ''' <summary>
    ''' Synchronise l'activation du menu de contexte
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsBtnTransfert_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnTransfert.EnabledChanged
        ' Available is False once Load hides the button, so the context item stays disabled even
        ' when a selection enables the button.
        tsmiTransferer.Enabled = tsBtnTransfert.Enabled AndAlso tsBtnTransfert.Available
    End Sub

    ''' <summary>
    ''' Synchronise l'activation du menu de contexte
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsBtnDupliquer_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    ''' <summary>
    ''' TsmiAjouter_Click
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsmiAjouter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiAjouter.Click
        ' Context menu items reuse the toolbar handlers through PerformClick, so each action is
        ' coded in one place.
        Me.tsBtnAjouter.PerformClick()
    End Sub

    ''' <summary>
    ''' TsmiModifier_Click
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsmiModifier_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiModifier.Click
        ' Opens the edit dialog for the first selected row, as the toolbar button does.
        Me.tsBtnModifier.PerformClick()
    End Sub

    ''' <summary>
    ''' TsmiDupliquer_Click
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsmiDupliquer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiDupliquer.Click
        ' Duplicates the first selected row, as the toolbar button does.
        Me.tsBtnDupliquer.PerformClick()
    End Sub

    ''' <summary>
    ''' TsmiSupprimer_Click
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsmiSupprimer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiSupprimer.Click
        ' Goes through the same single-row or multi-row delete path as the toolbar button.
        Me.tsBtnSupprimer.PerformClick()
    End Sub

    ''' <summary>
    ''' TsmiTransferer_Click
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub TsmiTransferer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiTransferer.Click
        ' Opens the transfer dialog for the selected rows, as the toolbar button does.
        Me.tsBtnTransfert.PerformClick()
    End Sub

    ''' <summary>
    ''' DgvDecoration_CellMouseDown
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub DgvDecoration_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvDecoration.CellMouseDown
        ' Right-clicking a data cell makes it the current cell, so the context menu acts on the
        ' row under the pointer rather than on an earlier selection.
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgvDecoration.CurrentCell = dgvDecoration.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub


End Class
