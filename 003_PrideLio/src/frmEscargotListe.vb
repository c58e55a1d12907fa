' Lists snails from the shared dataset mainForm.Bdd1, either all of them or only those of the
' aquarium given in inputNumIdAqua, and opens the detail, duplication, deletion and transfer
' dialogs on the selected rows. AfficheListe builds a new DataTable from the Escargot, Magasin and
' Aquarium tables, binds it to the grid, copies the designer column layout back, then reapplies
' the previous sort through Sort. Sort and AfficheListe share prevColIndex, prevSortDirection,
' sortedColumn and the grid's GroupTemplate, which is how the sort column and direction carry over
' each reload. Every dialog action runs in the same order: close the default instance, set its
' inputs, show it modally, reload the list, then dispose it and set it to Nothing.
Option Strict On

Imports System.ComponentModel

Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunesAquaMer

Public Class frmEscargotListe
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Empty means every aquarium is listed. Otherwise it holds an aquarium id that is concatenated
    ''' into the Select filters and passed on to the detail and transfer forms, so it must be set
    ''' before Load runs.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    ''' <summary>
    ''' Starts at -1, so the first call to Sort always treats its column as a new one.
    ''' </summary>
    Dim prevColIndex As Integer = -1
    ''' <summary>
    ''' Direction of the last sort, which Sort inverts when the same header is clicked again.
    ''' </summary>
    Dim prevSortDirection As System.ComponentModel.ListSortDirection = ListSortDirection.Ascending
    ''' <summary>
    ''' Keeps the sort column when grouping is off, because GroupTemplate.Column is only assigned
    ''' when GROUPER_LISTES_ESCARGOTS is set.
    ''' </summary>
    Dim sortedColumn As DataGridViewColumn
    ' State icons loaded once and shared by every row of every reload.
    Dim imgServiceOK As Image = My.Resources.ServiceOK
    Dim imgServiceKO As Image = My.Resources.ServiceKO

#Region "Gestion du form"
    Private Sub FrmEscargotListe_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Escargots", String.Empty)
    End Sub

    Private Sub FrmEscargotListe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If inputNumIdAqua <> String.Empty Then
            ' Takes the first matching aquarium row, so the id must exist in Bdd1.Aquarium or
            ' indexing the empty result throws.
            Dim aquariumNom = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + inputNumIdAqua)(0)("nom").ToString
            Me.Text = Me.Text + " " + My.Resources.aquarium + " " + aquariumNom + ")"
        Else
            ' Transfer is only offered when the list is limited to one aquarium;
            ' TsBtnTransfert_EnabledChanged also checks Available, so the menu entry stays off as
            ' well.
            Me.tsBtnTransfert.Visible = False
        End If
        AfficheListe()
    End Sub
    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    Private Sub TsBtnModifier_Click(sender As Object, e As EventArgs) Handles tsBtnModifier.Click
        If dgvEscargot.SelectedRows.Count = 0 Then Exit Sub
        ' The id and scroll position are read before the dialog because AfficheListe rebinds the
        ' grid and reselects the first row; ReSelectLigneEtScrollDataGridViewGroup puts both back
        ' afterwards.
        Dim idEscargotSelectionne = dgvEscargot.SelectedRows(0).Cells("numIdEscargot").Value.ToString
        Dim firstDisplayedScrollingRowIndex As Integer = Me.dgvEscargot.FirstDisplayedScrollingRowIndex

        ' Closing the default instance first, and setting it to Nothing after use, means each
        ' action gets a new detail form with only the inputs set here.
        frmEscargotDetail.Close()
        frmEscargotDetail.inputModeOuverture = MODE_MODIFICATION
        frmEscargotDetail.inputValeur = dgvEscargot.SelectedRows(0).Cells("numIdEscargot").Value.ToString
        frmEscargotDetail.ShowDialog()
        ' The list is reloaded before the dialog is disposed so the grid reflects whatever the
        ' dialog saved.
        Call AfficheListe()
        frmEscargotDetail.Dispose()
        frmEscargotDetail = Nothing
        ReSelectLigneEtScrollDataGridViewGroup(dgvEscargot, "numIdEscargot", idEscargotSelectionne, firstDisplayedScrollingRowIndex)
    End Sub
    Private Sub DgvEscargotCellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvEscargot.CellDoubleClick
        ' Modification du bon escargot. Le clique sur un header renvoie une valeur de ligne et de colonne de -1
        If e.ColumnIndex = -1 OrElse e.RowIndex = -1 Then Exit Sub
        ' Reuses the toolbar handler so a double-click follows the same selection check and
        ' reselection path.
        TsBtnModifier_Click(Me.dgvEscargot, Nothing)
    End Sub
    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click
        frmEscargotDetail.Close()
        frmEscargotDetail.inputModeOuverture = MODE_CREATION
        ' Passes the current aquarium filter, which is empty when every aquarium is listed.
        frmEscargotDetail.inputNumIdAqua = inputNumIdAqua
        frmEscargotDetail.ShowDialog()
        Call AfficheListe()
        frmEscargotDetail.Dispose()
        frmEscargotDetail = Nothing
    End Sub
    Private Sub DgvEscargot_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvEscargot.CellClick
        ' Only header clicks sort: RowIndex is -1 on the header row, and ColumnIndex -1 (the
        ' top-left corner cell) is excluded. forceSort False lets Sort toggle the direction on
        ' repeated clicks.
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then Sort(e.ColumnIndex, ListSortDirection.Ascending, False)
    End Sub

    ''' <summary>
    ''' tri de la liste des escargots par colonne.
    ''' Utilise <see cref="DataRowComparer"/>
    ''' </summary>
    ''' <param name="columnIndex">l'index de la colonne à trier</param>
    Private Sub Sort(columnIndex As Integer, listSortDirectionCol As ListSortDirection, forceSort As Boolean)
        ' Example: a first click on the prix header finds prevColIndex different, so Ascending is
        ' kept; a second click finds the same column with forceSort False and flips Ascending to
        ' Descending. AfficheListe passes forceSort True so the saved direction is reapplied
        ' unchanged.
        Dim directionTri = listSortDirectionCol

        If columnIndex = prevColIndex Then
            ' La colonne sur laquelle on clique est déjà triée. Inversion de l'ordre précédent
            If forceSort = False Then
                directionTri = If(prevSortDirection = ListSortDirection.Descending, ListSortDirection.Ascending, ListSortDirection.Descending)
            End If
        Else
            ' Nouvelle colonne. Suppression de l'indicateur d'ordre du tri de la colonne précédente
            Try
                ' On the first sort prevColIndex is -1, Columns(-1) throws and the empty Catch
                ' skips the glyph reset.
                Me.dgvEscargot.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception
            End Try
        End If

        ' Stored before sorting so both the next header click and the next reload see this column
        ' and direction.
        prevColIndex = columnIndex
        prevSortDirection = directionTri
        ' AfficheListe reads GroupTemplate.Column first and falls back to sortedColumn only when
        ' grouping is off, matching the two branches here.
        If GROUPER_LISTES_ESCARGOTS Then
            Me.dgvEscargot.GroupTemplate.Column = Me.dgvEscargot.Columns(columnIndex)
        Else
            sortedColumn = Me.dgvEscargot.Columns(columnIndex)
        End If

        ' The direction is stored on GroupTemplate in both modes; AfficheListe reads it back from
        ' there.
        Me.dgvEscargot.GroupTemplate.SortOrder = directionTri

        Select Case columnIndex
            ' All non-image cells are stored as text, so the third argument tells DataRowComparer
            ' by name which kind of comparison to apply to that column.
            Case dateAchat.Index, colDatDeces.Index
                Me.dgvEscargot.Sort(New DataRowComparer(columnIndex, directionTri, "date"))
            Case prix.Index, taille.Index
                Me.dgvEscargot.Sort(New DataRowComparer(columnIndex, directionTri, "integer"))
            ' colEtat holds an Image, so rows are ordered by the state text in colEtatString
            ' instead, while the glyph below still goes on colEtat.
            Case colEtat.Index
                ' tri sur le colEtatString au lieu de la colonne actuelle
                If GROUPER_LISTES_ESCARGOTS Then Me.dgvEscargot.GroupTemplate.Column = colEtatString
                Me.dgvEscargot.Sort(New DataRowComparer(Me.colEtatString.Index, directionTri, "string"))
            Case Else
                Me.dgvEscargot.Sort(New DataRowComparer(columnIndex, directionTri, "string"))
        End Select

        ' Apparition de l'indicateur d'ordre sur la colonne triée
        If directionTri = ListSortDirection.Ascending Then
            ' The glyph is set on columnIndex, so for the state column it shows on the image
            ' column the user clicked.
            Me.dgvEscargot.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            Me.dgvEscargot.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If

    End Sub

    Private Sub AfficheListe()
        ' The current sort is captured before the rebind so it can be reapplied once the new table
        ' is bound.
        Dim colonneTriee = dgvEscargot.GroupTemplate.Column
        If colonneTriee Is Nothing AndAlso Not GROUPER_LISTES_ESCARGOTS Then
            colonneTriee = sortedColumn
        End If
        ' When grouped by state, GroupTemplate holds colEtatString; mapping it back to colEtat
        ' makes Sort take its colEtat case again.
        If colonneTriee IsNot Nothing AndAlso colonneTriee.Name = colEtatString.Name Then colonneTriee = colEtat
        Dim ordreTri = dgvEscargot.GroupTemplate.SortOrder

        'filtre concernant les escargots actifs et morts (décédés ou retirés du commerce). Les données supprimées sont ignorées
        Dim escargotsRow As DataRow()

        If inputNumIdAqua <> String.Empty Then
            ' Only rows whose statut is Actif or Mort are listed; any other status is left out.
            escargotsRow = mainForm.Bdd1.Escargot.Select("(statut ='Actif' or statut='Mort') and numIdAqua ='" + inputNumIdAqua + "'")
        Else
            escargotsRow = mainForm.Bdd1.Escargot.Select("statut ='Actif' or statut='Mort'")
        End If

        Dim nomAqua As String = String.Empty
        Dim nomMag As String = String.Empty

        Dim imageSexe As Image

        Dim tableEscargot As New DataSet
        ' Columns are created from the grid columns in grid order, so the Object array passed to
        ' Rows.Add must list its values in that same order.
        Dim tbNewEscargot As DataTable = tableEscargot.Tables.Add("table")

        Dim EscargotDataGridViewColumn As New List(Of DataGridViewColumn)
        For Each dc As DataGridViewColumn In Me.dgvEscargot.Columns
            Dim dca As DataColumn
            If dc.Name = colEtat.Name Then
                ' Only colEtat is typed Object so it can hold an Image; every other column is
                ' String, including taille and prix, which is why Sort picks a typed comparer.
                dca = New DataColumn(dc.Name, GetType(Object), Nothing, MappingType.Element)
            Else
                dca = New DataColumn(dc.Name, GetType(String), Nothing, MappingType.Element)
            End If
            dca.Caption = dc.HeaderText
            tbNewEscargot.Columns.Add(dca)
            ' Keeps the designer columns so their visibility, sizing and alignment can be copied
            ' onto the columns after BindData.
            EscargotDataGridViewColumn.Add(dc)
        Next
        For a = 0 To escargotsRow.Length - 1 Step 1
            ' Store and aquarium names are looked up per row and the first match is used; an id
            ' missing from Magasin or Aquarium makes the (0) index throw.
            nomMag = mainForm.Bdd1.Magasin.Select("numIdMag=" + escargotsRow(a).Item("numIdMag").ToString)(0)("nom").ToString
            nomAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + escargotsRow(a).Item("numIdAqua").ToString)(0)("nom").ToString
            ' Actif gets the OK image and anything else, here only Mort, gets the KO image. The
            ' two images are the shared fields, so every row holds the same instance and its Tag
            ' is overwritten on each pass.
            If escargotsRow(a).Item("statut").ToString = "Actif" Then
                imageSexe = imgServiceOK
                imageSexe.Tag = "Vivant"
            Else
                imageSexe = imgServiceKO
                imageSexe.Tag = "Mort/retiré"
            End If
            ' Seventeen values in this order: id, image, state text, store id, store name,
            ' aquarium id, aquarium name, name, scientific name, sex, size, price, purchase date,
            ' cause of death, death date, comment as plain text, status.
            tbNewEscargot.Rows.Add(New Object() {escargotsRow(a).Item("numIdEscargot"),
                                 imageSexe, imageSexe.Tag.ToString,
                                 escargotsRow(a).Item("numIdMag"), nomMag, escargotsRow(a).Item("numIdAqua"), nomAqua,
                                escargotsRow(a).Item("nom"), IndetermineeTraduction(escargotsRow(a).Item("nomSci").ToString),
                                 SexeTraduction(escargotsRow(a).Item("sexe").ToString), escargotsRow(a).Item("taille"),
                                 escargotsRow(a).Item("prix"), SetDate(escargotsRow(a).Item("dateAchat").ToString, CURRENT_CULTURE_UI),
                                 escargotsRow(a).Item("causeDeces").ToString, SetDate(escargotsRow(a).Item("dateDeces").ToString, CURRENT_CULTURE_UI),
                                 RtfToTxt(escargotsRow(a).Item("commentaire").ToString),
                                 escargotsRow(a).Item("statut")
                                })
        Next
        Me.dgvEscargot.BindData(tableEscargot, "table")

        For Each dc As DataColumn In tbNewEscargot.Columns
            ' Header texts are restored from the captions, which were copied from the designer
            ' headers above.
            Me.dgvEscargot.Columns(dc.ColumnName).HeaderText = dc.Caption
        Next
        For Each dc As DataGridViewColumn In EscargotDataGridViewColumn
            Me.dgvEscargot.Columns(dc.Name).Visible = dc.Visible
            Me.dgvEscargot.Columns(dc.Name).AutoSizeMode = dc.AutoSizeMode
            Me.dgvEscargot.Columns(dc.Name).Width = dc.Width
            Me.dgvEscargot.Columns(dc.Name).MinimumWidth = dc.MinimumWidth
            Me.dgvEscargot.Columns(dc.Name).DefaultCellStyle.Alignment = dc.DefaultCellStyle.Alignment
        Next


        ' Only counts above 1 use the plural, so both 0 and 1 show the singular resource.
        If Me.dgvEscargot.RowCount > 1 Then
            gbxListeEscargot.Text = Me.dgvEscargot.RowCount.ToString + " " + My.Resources.escargotPluriel
        Else
            gbxListeEscargot.Text = Me.dgvEscargot.RowCount.ToString + " " + My.Resources.escargotSingulier
        End If
        If colonneTriee Is Nothing Then
            ' With no previous sort, as on the first load, the list is sorted by scientific name
            ' ascending.
            Sort(nomSci.Index, ListSortDirection.Ascending, True)
        Else
            If ordreTri = ListSortDirection.Descending Then
                Sort(colonneTriee.Index, ListSortDirection.Descending, True)
            Else
                Sort(colonneTriee.Index, ListSortDirection.Ascending, True)
            End If
        End If

        Try
            dgvEscargot.ClearSelection()
            ' The first row is selected after each reload; the empty Catch ignores any failure
            ' from the grid.
            If dgvEscargot.Rows.Count > 0 Then dgvEscargot.Rows(0).Selected = True
        Catch ex As Exception
        End Try
        ' Called directly so the buttons are updated even when the reload leaves the selection
        ' unchanged.
        Call DgvEscargot_SelectionChanged(dgvEscargot, New EventArgs)
    End Sub
    Private Sub DgvEscargot_SelectionChanged(sender As Object, e As EventArgs) Handles dgvEscargot.SelectionChanged
        ' Modify and duplicate open a single snail, so they are disabled on multiple selection,
        ' while delete and transfer handle all selected rows.
        If dgvEscargot.SelectedRows.Count > 1 Then
            ' Sélection multiple
            Me.tsBtnModifier.Enabled = False
            Me.tsBtnDupliquer.Enabled = False
            Me.tsBtnSupprimer.Enabled = True
            Me.tsBtnTransfert.Enabled = True

        ElseIf dgvEscargot.SelectedRows.Count > 0 Then
            Me.tsBtnModifier.Enabled = True
            Me.tsBtnDupliquer.Enabled = True
            Me.tsBtnSupprimer.Enabled = True
            Me.tsBtnTransfert.Enabled = True
        Else
            Me.tsBtnModifier.Enabled = False
            Me.tsBtnDupliquer.Enabled = False
            Me.tsBtnSupprimer.Enabled = False
            Me.tsBtnTransfert.Enabled = False
        End If
    End Sub

    Private Sub TsBtnSupprimer_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimer.Click
        Dim msg As String
        If dgvEscargot.SelectedRows.Count > 1 Then
            ' Suppression multiple
            msg = My.Resources.vraimentEffacerCes
            Dim nb As Integer = dgvEscargot.SelectedRows.Count
            ' The confirmation text is formatted with the number of selected rows and the word for
            ' snails.
            If MessageBox.Show(
                 String.Format(msg, nb.ToString, "escargots"),
                 My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                ' Each selected id is deleted through SupprimerEscargot without opening the
                ' dialog, and the list is reloaded once after the loop.
                nb = dgvEscargot.SelectedRows.Count - 1
                For a = 0 To nb
                    frmEscargotDetail.SupprimerEscargot(CInt(dgvEscargot.SelectedRows(a).Cells("numIdEscargot").Value))
                Next
                AfficheListe()
            End If
        ElseIf dgvEscargot.SelectedRows.Count > 0 Then
            ' A single selection goes through the detail dialog in deletion mode instead of
            ' deleting directly.
            frmEscargotDetail.Close()
            frmEscargotDetail.inputModeOuverture = MODE_SUPPRESSION
            frmEscargotDetail.inputValeur = dgvEscargot.SelectedRows(0).Cells("numIdEscargot").Value.ToString
            frmEscargotDetail.ShowDialog()
            AfficheListe()
            frmEscargotDetail.Dispose()
            frmEscargotDetail = Nothing
        End If
    End Sub

    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click
        If dgvEscargot.SelectedRows.Count = 0 Then Exit Sub

        frmEscargotDetail.Close()
        frmEscargotDetail.inputModeOuverture = MODE_DUPLICATION
        frmEscargotDetail.inputValeur = dgvEscargot.SelectedRows(0).Cells("numIdEscargot").Value.ToString
        frmEscargotDetail.ShowDialog()
        Call AfficheListe()
        frmEscargotDetail.Dispose()
        frmEscargotDetail = Nothing
    End Sub

    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData

        ' Refreshes the store and aquarium names of every grid row from the current tables without
        ' rebuilding the list.
        Dim numMin, numMax As Integer
        Dim ligneAquaRow, ligneMagRow As DataRow()

        numMin = 0
        ' An empty grid gives -1, so the loop below does not run.
        numMax = Me.dgvEscargot.RowCount - 1

        'Boucle sur toutes les lignes de la grid
        For a = numMin To numMax Step 1
            'Récupération du nom de l'aquarium
            ligneAquaRow = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + Me.dgvEscargot.Rows(a).Cells(Me.numIdAqua.Name).Value.ToString)
            ' The first matching row is used; an aquarium id missing from the table makes the (0)
            ' index throw.
            Me.dgvEscargot.Rows(a).Cells(Me.aquarium.Name).Value = ligneAquaRow(0).Item("nom").ToString

            'Récupération du nom du magasin
            ligneMagRow = mainForm.Bdd1.Magasin.Select("numIdMag=" + Me.dgvEscargot.Rows(a).Cells(Me.numIdMag.Name).Value.ToString)
            Me.dgvEscargot.Rows(a).Cells(Me.magasin.Name).Value = ligneMagRow(0).Item("nom").ToString


        Next



    End Sub
    Private Sub DgvEscargot_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvEscargot.CellFormatting
        ' The tooltip of the state image comes from the next column, so colEtatString must stay
        ' immediately after colEtat in the grid order.
        If dgvEscargot.Columns(e.ColumnIndex).Name = colEtat.Name AndAlso Not e.Value Is Nothing Then
            dgvEscargot.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvEscargot.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value.ToString
        End If
    End Sub

    Private Sub TsBtnTransfert_Click(sender As Object, e As EventArgs) Handles tsBtnTransfert.Click
        If dgvEscargot.SelectedRows.Count <= 0 Then Exit Sub

        frmTransfert.Close()
        ' The id list is cleared first so ids from an earlier transfer are not sent again; every
        ' selected row is then added.
        frmTransfert.inputListNumId.Clear()
        For Each ligneSelec As DataGridViewRow In dgvEscargot.SelectedRows
            frmTransfert.inputListNumId.Add(ligneSelec.Cells(Me.numIdEscargot.Name).Value.ToString)
        Next
        frmTransfert.inputType = "ESCARGOT"
        ' The transfer form also gets the type of the current aquarium, which is always set here
        ' since the button is hidden when inputNumIdAqua is empty.
        frmTransfert.inputTypeAquaMer = AquaEauDeMer(inputNumIdAqua)
        frmTransfert.ShowDialog()
        AfficheListe()
        frmTransfert.Dispose()
        frmTransfert = Nothing
    End Sub

    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' The EnabledChanged handlers mirror each toolbar button onto its context menu item, so
        ' DgvEscargot_SelectionChanged only needs to set the buttons.
        tsmiAjouter.Enabled = tsBtnAjouter.Enabled
    End Sub
    Private Sub TsBtnModifier_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnModifier.EnabledChanged
        tsmiModifier.Enabled = tsBtnModifier.Enabled
    End Sub
    Private Sub TsBtnSupprimer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        tsmiSupprimer.Enabled = tsBtnSupprimer.Enabled
    End Sub

    Private Sub TsBtnTransfert_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnTransfert.EnabledChanged
        tsmiTransferer.Enabled = tsBtnTransfert.Enabled AndAlso tsBtnTransfert.Available
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub
    Private Sub TsmiAjouter_Click(sender As Object, e As EventArgs) Handles tsmiAjouter.Click
        ' Menu items call PerformClick so they run the same handlers and selection checks as the
        ' toolbar buttons.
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

    Private Sub DgvEscargot_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvEscargot.CellMouseDown
        ' Changement de la ligne courante lors d'un clic dans une cellule d'une autre ligne
        '   (ceci permet à l'utilisateur de changer de cible dans le contextmenustrip avec le click droit)
        If e.Button = System.Windows.Forms.MouseButtons.Right AndAlso e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' A right-click moves the current cell to the clicked row so the context menu acts on
            ' that row.
            dgvEscargot.CurrentCell = dgvEscargot.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub
#End Region
End Class
