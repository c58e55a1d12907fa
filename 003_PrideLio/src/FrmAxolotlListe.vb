Imports System.Data.OleDb
Imports System.Math
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.ConstantesCommunes

Public Class FrmAxolotlListe
    Implements PrideLio.Presentation.IFormBase

    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' An empty value means all tanks are listed. The caller sets it before the form is shown.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    ''' <summary>
    ''' -1 means no column has been sorted yet.
    ''' </summary>
    Private prevColIndex As Integer = -1
    Private prevSortDirection As System.ComponentModel.ListSortDirection = ComponentModel.ListSortDirection.Ascending
    Private sortedColumn As DataGridViewColumn
    ' State icons loaded once and shared by every row of every reload.
    Private ReadOnly imgServiceOK As Drawing.Image = My.Resources.ServiceOK
    Private ReadOnly imgServiceKO As Drawing.Image = My.Resources.ServiceKO


    ''' <summary>
    ''' F1 pressed shows help from chm or website
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="hlpevent"></param>
    ''' <remarks></remarks>
    Private Sub FrmAxolotlListe_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Axolotls", String.Empty)
    End Sub

    ' ######################################################################################################
    '
    '                               G E S T I O N   D E S   F O R M U L A I R E S
    '
    ' ######################################################################################################

    ''' <summary>
    ''' Chargement
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmAxolotlListe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Affichage du titre
        If Not inputNumIdAqua = String.Empty Then
            ' The tank id must match an existing Aquarium row, otherwise dr1(0) throws.
            Dim dr1() As DataRow = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)
            Dim nomAqua As String = dr1(0)("nom").ToString
            Me.Text = Me.Text & " " & My.Resources.aquarium & " " & nomAqua & ")"
        Else
            ' Transfer needs a source tank, so it is hidden when all tanks are listed. This also
            ' guarantees that inputNumIdAqua is not empty in TsBtnTransfert_Click.
            Me.tsBtnTransfert.Visible = False
        End If
        ' radTous is not checked in the designer, so setting it here raises CheckedChanged, which
        ' performs the first AfficheListe.
        radTous.Checked = True
    End Sub

    ''' <summary>
    ''' Quitter le formulaire
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TsBtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Gestion du clic sur le menu Modifier ou sur le bouton modifier sur la barre d'outils
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TsBtnModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnModifier.Click
        ' Test si nouveau enregistrement
        If Not dgvAxolotl.SelectedRows.Count = 0 Then
            ' Memorise le numIdAxolotl de la ligne actuelle
            Dim currentNumId As String = dgvAxolotl.SelectedRows(0).Cells("numIdAxolotl").Value.ToString
            ' Memorise le Scrolling de la DataGridView
            Dim scrollPos As Integer = dgvAxolotl.FirstDisplayedScrollingRowIndex
            ' Lancement du formulaire fille
            FrmAxolotlDetail.Close()
            ' FrmAxolotlDetail is the default instance. It is closed, configured, shown, then
            ' disposed and set to Nothing so the next use starts from a fresh form.
            FrmAxolotlDetail.inputModeOuverture = MODE_MODIFICATION
            FrmAxolotlDetail.inputValeur = dgvAxolotl.SelectedRows(0).Cells("numIdAxolotl").Value.ToString
            FrmAxolotlDetail.ShowDialog()
            ' Rafraichissement de la DataGridView (si pas de changement, repositionnement sur la ligne d'origine)
            AfficheListe()
            FrmAxolotlDetail.Dispose()
            FrmAxolotlDetail = Nothing
            ' AfficheListe selects row 0, so the id and scroll position saved before the dialog
            ' are used to return to the edited row.
            FonctionsPrideLio.ReSelectLigneEtScrollDataGridViewGroup(dgvAxolotl, "numIdAxolotl", currentNumId, scrollPos)
        End If
    End Sub

    ' ######################################################################################################
    '
    '                                T R I   D E   L A   D A T A G R I D   V I E W
    '
    ' ######################################################################################################

    ''' <summary>
    ''' Gestion du clic sur le nom d'une colonne pour trier
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DgvAxolotl_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvAxolotl.CellClick
        ' RowIndex < 0 is a header click, and ColumnIndex >= 0 excludes the top-left corner.
        ' Ascending is passed every time, and Sort toggles it on a repeated column.
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then
            Sort(e.ColumnIndex, ComponentModel.ListSortDirection.Ascending)
        End If
    End Sub

    ''' <summary>
    ''' A repeated click on the same column flips the previous direction. forceSort suppresses that
    ''' flip so a reload reapplies the same order.
    ''' </summary>
    Private Sub Sort(columnIndex As Integer, listSortDirectionCol As ComponentModel.ListSortDirection, Optional forceSort As Boolean = False)
        Dim listSortDirection As ComponentModel.ListSortDirection = listSortDirectionCol
        If columnIndex = prevColIndex Then
            If Not forceSort Then
                listSortDirection = If(prevSortDirection = System.ComponentModel.ListSortDirection.Descending,
                                        System.ComponentModel.ListSortDirection.Ascending, System.ComponentModel.ListSortDirection.Descending)
            End If
        Else
            ' prevColIndex is -1 before the first sort, and indexing column -1 throws. The empty
            ' Catch absorbs that case.
            Try
                dgvAxolotl.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception

            End Try
        End If

        prevColIndex = columnIndex
        prevSortDirection = listSortDirection

        ' Where the sort column is remembered depends on the grouping switch, and AfficheListe
        ' reads it back from the same place.
        If GROUPER_LISTES_AXOLOTLS Then
            dgvAxolotl.GroupTemplate.Column = dgvAxolotl.Columns(columnIndex)
        Else
            sortedColumn = dgvAxolotl.Columns(columnIndex)
        End If
        ' The direction is stored in GroupTemplate in both modes, because AfficheListe reads it
        ' from there.
        dgvAxolotl.GroupTemplate.SortOrder = listSortDirection
        Select Case columnIndex
            Case dateAchat.Index, colDatDeces.Index
                dgvAxolotl.Sort(New DataRowComparer(columnIndex, listSortDirection, "date"))
            Case prix.Index, taille.Index
                dgvAxolotl.Sort(New DataRowComparer(columnIndex, listSortDirection, "integer"))
            ' An image cell has no order of its own, so the state column sorts and groups on the
            ' hidden text column colEtatString.
            Case colEtat.Index
                If GROUPER_LISTES_AXOLOTLS Then
                    dgvAxolotl.GroupTemplate.Column = colEtatString
                End If
                dgvAxolotl.Sort(New DataRowComparer(colEtatString.Index, listSortDirection, "string"))
            Case age.Index
                ' This comparer relies on the "xA yM zJ" text built by CalculAge.
                dgvAxolotl.Sort(New DataRowComparer(columnIndex, listSortDirection, "age_xAxMxJ"))
            Case Else
                dgvAxolotl.Sort(New DataRowComparer(columnIndex, listSortDirection, "string"))
        End Select

        If listSortDirection = System.ComponentModel.ListSortDirection.Ascending Then
            dgvAxolotl.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            dgvAxolotl.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If
    End Sub

    ' ######################################################################################################
    '
    '                               A F F I C H A G E   D E S   E N R E G I S T R E M E N T S
    '
    ' ######################################################################################################

    ''' <summary>
    ''' Double-clic sur une ligne de la liste : Appel de la fenêtre détail pour modification
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DgvAxolotlCellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvAxolotl.CellDoubleClick
        ' Header cells and row-header cells are ignored, so only data cells open the detail form.
        If (Not e.ColumnIndex = -1 AndAlso Not e.RowIndex = -1) Then
            TsBtnModifier_Click(dgvAxolotl, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Gestion du clic sur le menu Ajouter ou sur le bouton Ajouter sur la barre d'outils
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e">Click</param>
    ''' <remarks></remarks>
    Private Sub TsBtnAjouter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnAjouter.Click
        FrmAxolotlDetail.Close()
        ' Positionne le type de formulaire (mode création, modification, suppression, duplication ou test)
        FrmAxolotlDetail.inputModeOuverture = MODE_CREATION
        FrmAxolotlDetail.inputNumIdAqua = inputNumIdAqua
        ' Lancement du formulaire fille
        FrmAxolotlDetail.ShowDialog()
        ' Rafraichissement de la DataGridView
        AfficheListe()
        FrmAxolotlDetail.Dispose()
        FrmAxolotlDetail = Nothing
    End Sub

    Private Sub AfficheListe()
        ' The current sort column and direction are read before rebinding so they can be reapplied
        ' afterwards. With grouping they live in GroupTemplate; otherwise the column is in
        ' sortedColumn.
        Dim sortColumn As DataGridViewColumn = dgvAxolotl.GroupTemplate.Column
        If sortColumn Is Nothing AndAlso Not GROUPER_LISTES_AXOLOTLS Then sortColumn = sortedColumn
        If sortColumn IsNot Nothing AndAlso sortColumn.Name = colEtatString.Name Then sortColumn = colEtat
        Dim sortDirection As ComponentModel.ListSortDirection = dgvAxolotl.GroupTemplate.SortOrder
        Dim dr() As DataRow
        If Not inputNumIdAqua = String.Empty Then
            Select Case True
                ' Only the statuses 'Actif' and 'Mort' are listed. Rows with any other statut
                ' never appear in any filter.
                Case radTous.Checked : dr = mainForm.Bdd1.Axolotl.Select("(statut ='Actif' or statut='Mort') and numIdAqua ='" & inputNumIdAqua & "'")
                Case radVivant.Checked : dr = mainForm.Bdd1.Axolotl.Select("statut ='Actif' and numIdAqua ='" & inputNumIdAqua & "'")
                Case radMorts.Checked : dr = mainForm.Bdd1.Axolotl.Select("statut='Mort' and numIdAqua ='" & inputNumIdAqua & "'")
                Case Else : dr = mainForm.Bdd1.Axolotl.Select("(statut ='Actif' or statut='Mort') and numIdAqua ='" & inputNumIdAqua & "'")
            End Select
        Else
            Select Case True
                Case radTous.Checked : dr = mainForm.Bdd1.Axolotl.Select("statut ='Actif' or statut='Mort'")
                Case radVivant.Checked : dr = mainForm.Bdd1.Axolotl.Select("statut ='Actif'")
                Case radMorts.Checked : dr = mainForm.Bdd1.Axolotl.Select("statut='Mort'")
                Case Else : dr = mainForm.Bdd1.Axolotl.Select("statut ='Actif' or statut='Mort'")
            End Select
        End If

        Dim nomAqua As String = String.Empty
        Dim nomMag As String = String.Empty

        Dim ds As DataSet = New DataSet
        Dim dt As DataTable = ds.Tables.Add("table")
        Dim listAffichage As List(Of DataGridViewColumn) = New List(Of DataGridViewColumn)()

        For Each col As DataGridViewColumn In dgvAxolotl.Columns
            Dim dc As DataColumn
            If col.Name = colEtat.Name Then
                ' colEtat holds an Image, so it is typed Object. Every other column is String,
                ' which is why Sort uses typed comparers for dates, numbers and age.
                dc = New DataColumn(col.Name, GetType(Object), Nothing)
            Else
                dc = New DataColumn(col.Name, GetType(String), Nothing)
            End If
            dc.Caption = col.HeaderText
            dt.Columns.Add(dc)
            listAffichage.Add(col)
        Next

        ' Mise à jour du datagrid
        For iCount As Integer = 0 To dr.Length - 1
            ' Retrouve les noms de magasin et d'aquarium associés à cet axolotl
            nomMag = mainForm.Bdd1.Magasin.Select("numIdMag=" & dr(iCount)("numIdMag").ToString)(0)("nom").ToString
            ' Each numIdMag and numIdAqua must exist in Magasin and Aquarium. An empty Select
            ' result makes (0) throw.
            nomAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & dr(iCount)("numIdAqua").ToString)(0)("nom").ToString
            ' Statut d'état
            Dim imagesServiceKOetOK As Drawing.Image
            If dr(iCount)("statut").ToString = "Actif" Then
                imagesServiceKOetOK = imgServiceOK
                ' The Tag text becomes the colEtatString value, which gives this column its sort
                ' key and its tooltip.
                imagesServiceKOetOK.Tag = "Vivant"
            Else
                imagesServiceKOetOK = imgServiceKO
                imagesServiceKOetOK.Tag = "Mort/retiré"
            End If
            ' These values are positional and must follow the exact order of dgvAxolotl.Columns:
            ' 18 values, with the image and its text filling colEtat and colEtatString.
            dt.Rows.Add(dr(iCount)("numIdAxolotl"), 'num
                        imagesServiceKOetOK, imagesServiceKOetOK.Tag.ToString, 'colEtat et colEtatString
                        dr(iCount)("numIdMag"), 'numIdMag
                        nomMag, ' magasin
                        dr(iCount)("numIdAqua"), 'numIdAqua
                        nomAqua, ' aquarium
                        dr(iCount)("nom"), ' nom
                        FonctionsPrideLio.IndetermineeTraduction(dr(iCount)("nomSci").ToString), ' nomSci
                        FonctionsPrideLio.SexeTraduction(dr(iCount)("sexe").ToString), ' sexe
                        dr(iCount)("taille"), ' taille
                        dr(iCount)("prix"), ' prix
                        CalculAge(SetDate(dr(iCount)("dateAchat").ToString, CURRENT_CULTURE_UI),
                                  SetDate(dr(iCount)("dateDeces").ToString, CURRENT_CULTURE_UI)), ' age
                        SetDate(dr(iCount)("dateAchat").ToString, CURRENT_CULTURE_UI), ' dateAchat
                        dr(iCount)("causeDeces").ToString, ' cause deces
                        SetDate(dr(iCount)("dateDeces").ToString, CURRENT_CULTURE_UI), ' date deces
                        RtfToTxt(dr(iCount)("commentaire").ToString), ' commentaire
                        dr(iCount)("statut"))
        Next

        dgvAxolotl.BindData(ds, "table")

        For Each dc As DataColumn In dt.Columns
            dgvAxolotl.Columns(dc.ColumnName).HeaderText = dc.Caption
        Next

        ' Visibility, widths and alignment are copied by name from the designer columns captured
        ' before binding, so the hidden id and statut columns stay hidden.
        For Each itemGrid In listAffichage
            dgvAxolotl.Columns(itemGrid.Name).Visible = itemGrid.Visible
            dgvAxolotl.Columns(itemGrid.Name).AutoSizeMode = itemGrid.AutoSizeMode
            dgvAxolotl.Columns(itemGrid.Name).Width = itemGrid.Width
            dgvAxolotl.Columns(itemGrid.Name).MinimumWidth = itemGrid.MinimumWidth
            dgvAxolotl.Columns(itemGrid.Name).DefaultCellStyle.Alignment = itemGrid.DefaultCellStyle.Alignment
        Next

        ' Only counts above 1 take the plural word, so 0 and 1 both use the singular.
        If dgvAxolotl.RowCount > 1 Then
            gbxListeAxolotl.Text = dgvAxolotl.RowCount.ToString & " " & My.Resources.axolotlPluriel
        Else
            gbxListeAxolotl.Text = dgvAxolotl.RowCount.ToString & " " & My.Resources.axolotlSingulier
        End If
        ' When nothing has been sorted yet, the list defaults to nomSci ascending. forceSort keeps
        ' the stored direction instead of toggling it, because the column equals prevColIndex.
        If sortColumn Is Nothing Then
            Sort(nomSci.Index, ComponentModel.ListSortDirection.Ascending, True)
        Else
            If sortDirection = System.ComponentModel.ListSortDirection.Descending Then
                Sort(sortColumn.Index, ComponentModel.ListSortDirection.Descending, True)
            Else
                Sort(sortColumn.Index, ComponentModel.ListSortDirection.Ascending, True)
            End If
        End If

        Try
            dgvAxolotl.ClearSelection()
            If dgvAxolotl.Rows.Count > 0 Then
                dgvAxolotl.Rows(0).Selected = True
            End If
        Catch ex As Exception
        End Try
        ' This is called directly so the button states are recomputed even when the selection did
        ' not change, for example an empty list before and after.
        DgvAxolotl_SelectionChanged(dgvAxolotl, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Gestion de l'état du menu Supprimer, Modifier et Dupliquer lors de _SelectedIndexChanged
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DgvAxolotl_SelectionChanged(sender As Object, e As System.EventArgs) Handles dgvAxolotl.SelectionChanged
        ' Modify and duplicate act only on SelectedRows(0), so they are disabled when more than
        ' one row is selected. Delete and transfer accept several rows.
        If dgvAxolotl.SelectedRows.Count > 1 Then
            Me.tsBtnModifier.Enabled = False
            Me.tsBtnDupliquer.Enabled = False
            Me.tsBtnSupprimer.Enabled = True
            tsBtnTransfert.Enabled = True
        ElseIf Not dgvAxolotl.SelectedRows.Count = 0 Then
            Me.tsBtnModifier.Enabled = True
            Me.tsBtnDupliquer.Enabled = True
            Me.tsBtnSupprimer.Enabled = True
            tsBtnTransfert.Enabled = True
        Else
            Me.tsBtnModifier.Enabled = False
            Me.tsBtnDupliquer.Enabled = False
            Me.tsBtnSupprimer.Enabled = False
            tsBtnTransfert.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gestion du clic sur le menu Supprimer ou sur le bouton Supprimer sur la barre d'outils
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TsBtnSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnSupprimer.Click
        ' Si suppression de multiples selections
        If Me.dgvAxolotl.SelectedRows.Count > 1 Then
            Dim question As String = My.Resources.vraimentEffacerCes
            Dim nb As Integer
            nb = dgvAxolotl.SelectedRows.Count
            Dim response As Integer = MessageBox.Show(String.Format(question, nb.ToString, My.Resources.axolotlPluriel), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' 6 is DialogResult.Yes.
            If response = 6 Then ' 6=YES; 7=NO
                nb = dgvAxolotl.SelectedRows.Count - 1
                ' Several rows are deleted directly without the detail form, and the list is
                ' rebuilt only once after the loop.
                For iCount As Integer = 0 To nb
                    FrmAxolotlDetail.SupprimerAxolotl(CInt(dgvAxolotl.SelectedRows(iCount).Cells("numIdAxolotl").Value))
                Next
                AfficheListe()
            End If
            ' Suppression d'une simple ligne
        ElseIf Me.dgvAxolotl.SelectedRows.Count > 0 Then
            ' Lancement du formulaire fille
            FrmAxolotlDetail.Close()
            ' A single deletion goes through the detail form in deletion mode rather than deleting
            ' directly.
            FrmAxolotlDetail.inputModeOuverture = MODE_SUPPRESSION
            ' Transmission de la clef primaire de la ligne à éditer
            FrmAxolotlDetail.inputValeur = dgvAxolotl.SelectedRows(0).Cells("numIdAxolotl").Value.ToString
            ' Affichage du formulaire fille
            FrmAxolotlDetail.ShowDialog()
            ' Rafraichissement de la DataGridView
            AfficheListe()
            FrmAxolotlDetail.Dispose()
            FrmAxolotlDetail = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Gestion du clic sur le menu Dupliquer ou sur le bouton Dupliquer sur la barre d'outils
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TsBtnDupliquer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnDupliquer.Click
        If Not dgvAxolotl.SelectedRows.Count = 0 Then
            ' Lancement du formulaire fille
            FrmAxolotlDetail.Close()
            FrmAxolotlDetail.inputModeOuverture = MODE_DUPLICATION
            ' Transmission de la clef primaire de la ligne à éditer
            FrmAxolotlDetail.inputValeur = dgvAxolotl.SelectedRows(0).Cells("numIdAxolotl").Value.ToString
            ' Affichage du formulaire fille
            FrmAxolotlDetail.ShowDialog()
            ' Rafraichissement de la DataGridView
            AfficheListe()
            FrmAxolotlDetail.Dispose()
            FrmAxolotlDetail = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Rafraichissement (via appel par les modifications dans la fiche détail)
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshData(objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData
        ' Mise à jour du datagrid
        For iCount As Integer = 0 To dgvAxolotl.RowCount - 1
            ' Retrouve les noms de magasin et d'aquarium associés à cet axolotl
            Dim dr1() As DataRow = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & dgvAxolotl.Rows(iCount).Cells(numIdAqua.Name).Value.ToString)
            ' The names are updated in place without rebinding, so order, grouping and selection
            ' are kept. Every id shown must still exist.
            dgvAxolotl.Rows(iCount).Cells(aquarium.Name).Value = dr1(0)("nom").ToString
            Dim dr2() As DataRow = mainForm.Bdd1.Magasin.Select("numIdMag=" & dgvAxolotl.Rows(iCount).Cells(numIdMag.Name).Value.ToString)
            dgvAxolotl.Rows(iCount).Cells(magasin.Name).Value = dr2(0)("nom").ToString
        Next
    End Sub

    Private Sub DgvAxolotl_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvAxolotl.CellFormatting
        ' The tooltip is taken from column index + 1, which requires colEtatString to stay
        ' immediately after colEtat.
        If dgvAxolotl.Columns(e.ColumnIndex).Name = colEtat.Name AndAlso e.Value IsNot Nothing Then
            dgvAxolotl.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvAxolotl.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value.ToString
        End If
    End Sub

    Private Sub TsBtnTransfert_Click(sender As Object, e As EventArgs) Handles tsBtnTransfert.Click
        If Not dgvAxolotl.SelectedRows.Count = 0 Then
            ' Lancement du formulaire fille
            FrmTransfert.Close()
            ' The list is cleared so that only the rows currently selected are sent to the
            ' transfer form.
            FrmTransfert.inputListNumId.Clear()
            For Each element In dgvAxolotl.SelectedRows
                Dim lg As DataGridViewRow = CType(element, DataGridViewRow)
                FrmTransfert.inputListNumId.Add(lg.Cells("numIdAxolotl").Value.ToString)
            Next
            FrmTransfert.inputType = "AXOLOTL"
            FrmTransfert.inputTypeAquaMer = FonctionsPrideLio.AquaEauDeMer(inputNumIdAqua)
            FrmTransfert.ShowDialog()
            AfficheListe()
            FrmTransfert.Dispose()
            FrmTransfert = Nothing
        End If
    End Sub

    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' Each context menu item mirrors the enabled state of its toolbar button, because the menu
        ' items simply call PerformClick on those buttons.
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
    Private Sub DgvAxolotl_CellMouseDown(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvAxolotl.CellMouseDown
        ' Sélectionner l'item sous le curseur pour le menu contextuel
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso
           e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' With FullRowSelect, moving the current cell makes the right-clicked row the one the
            ' context menu acts on.
            dgvAxolotl.CurrentCell = dgvAxolotl.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub

    ' Calcul Age
    Private Function CalculAge(date1 As String, date2 As String) As String
        ' determine age
        Dim dateDebut As DateTime = Nothing
        Dim dateFin As DateTime = Nothing
        ' The second argument is the death/removal date. When it is empty, the age runs up to the
        ' current date.
        If date2 = String.Empty Then
            dateFin = DateTime.Now 'Si pas de date de mort (encore vivant!), l'age doir être calculé a partir de la date du jour...
        Else
            dateFin = StringToDate(date2)
        End If
        dateDebut = StringToDate(date1)
        Dim Ddiff As Long() = DateDiffAnneeMoisJour(dateDebut, dateFin)
        ' The format "xA yM zJ" is what the "age_xAxMxJ" comparer in Sort is expected to parse.
        Return Ddiff(0) & "A " & Ddiff(1) & "M " & Ddiff(2) & "J"
    End Function

    ''' <summary>
    ''' Computes an age as years, months and days by subtracting the two dates written as yyyyMMdd
    ''' integers and repairing the borrowed digits. For example, 2020-11-20 to 2021-02-05 gives
    ''' 20210205 - 20201120 = 9085, padded to "00009085", so 0 years, raw months 90 and raw days 85.
    ''' </summary>
    Private Function DateDiffAnneeMoisJour(dateDebut As Date, dateFin As Date) As Long()
        Dim dateDebutInt As Integer = Integer.Parse(dateDebut.ToString("yyyyMMdd"))
        Dim dateDiff As Integer = Integer.Parse(dateFin.ToString("yyyyMMdd")) - dateDebutInt
        Dim dateDiffSign As Integer = Sign(dateDiff)
        ' The D8 padding keeps the field offsets 0/4/6 valid even for short differences. A
        ' yyyyMMdd value always fits in an Integer.
        Dim dateDiffAbsoluteString As String = Abs(dateDiff).ToString("D8")
        Dim dateDiffAbsoluteOutputAnnee As Integer = Integer.Parse(dateDiffAbsoluteString.Substring(0, 4))
        Dim dateDiffAbsoluteOutputMois As Integer = Integer.Parse(dateDiffAbsoluteString.Substring(4, 2))
        If dateDiffAbsoluteOutputMois >= 12 Then
            ' A borrow from the year digits leaves 100 minus the missing months in this field, so
            ' 88 (100 - 12) is subtracted. In the example, 90 - 88 = 2 months.
            dateDiffAbsoluteOutputMois += -88
        End If
        Dim dateDiffAbsoluteOutputJours As Integer = Integer.Parse(dateDiffAbsoluteString.Substring(6, 2))
        Dim nbDaysOfMonth As Integer = DateTime.DaysInMonth(dateDebut.Year, dateDebut.Month)
        If dateDiffAbsoluteOutputJours > 31 Then
            ' A borrow from the month digits leaves 100 minus the missing days, so the start
            ' month's length is added back. In the example, November has 30 days, and 30 - 100 +
            ' 85 = 15 days, which gives "0A 2M 15J".
            dateDiffAbsoluteOutputJours = nbDaysOfMonth - 100 + dateDiffAbsoluteOutputJours
        End If

        ' The sign is applied to all three parts, so an end date before the start date yields
        ' negative years, months and days.
        Return {dateDiffSign * dateDiffAbsoluteOutputAnnee, dateDiffSign * dateDiffAbsoluteOutputMois, dateDiffSign * dateDiffAbsoluteOutputJours}
    End Function

    ' ######################################################################################################
    '
    '                                   S E L E C T I O N   D ' E T A T
    '
    ' ######################################################################################################
    Private Sub RadTous_CheckedChanged(sender As Object, e As EventArgs) Handles radTous.CheckedChanged
        ' CheckedChanged fires for both the button being unchecked and the one being checked. This
        ' test limits it to one reload per switch.
        If radTous.Checked Then AfficheListe()
    End Sub

    Private Sub RadVivant_CheckedChanged(sender As Object, e As EventArgs) Handles radVivant.CheckedChanged
        If radVivant.Checked Then AfficheListe()
    End Sub

    Private Sub RadMorts_CheckedChanged(sender As Object, e As EventArgs) Handles radMorts.CheckedChanged
        If radMorts.Checked Then AfficheListe()
    End Sub

End Class
