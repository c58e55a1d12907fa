' Shows aquariums from the shared dataset mainForm.Bdd1 in a grid, with each row's shop and brand
' names looked up from Magasin and Marque. Toolbar and context-menu commands open FrmAquaDetail as
' a modal dialog in creation, modification, deletion or duplication mode, then rebuild the grid so
' it reflects the change. The caller must set inputModeOuverture before the form loads. That mode
' decides which commands are visible and whether the grid holds every active aquarium or only
' those with no active client attribution. In selection mode the chosen aquarium is attributed to
' inputNumIdClient by adding an AttributionClient row and saving the database.
Option Explicit On

Imports PrideLio.Presentation
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common
Imports PrideLio.FonctionsPrideLio

Public Class frmAquaListe
    Inherits FormBase
    Implements IFormBase

    ''' <summary>
    ''' Read in FrmAquaListe_Load and again after every dialog to pick the list-building method. Any
    ''' value other than the three tested modes is handled like modification.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Used only in selection mode, where it is written unchanged into the numIdClient column of
    ''' the new AttributionClient row.
    ''' </summary>
    Public inputNumIdClient As String = String.Empty
    Private sortedColumn As DataGridViewColumn

    Private Sub FrmAquaListe_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        ExecuteShellWiki("Aquariums", String.Empty)
    End Sub

    Private Sub FrmAquaListe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hiding ToolStripSeparator1 also hides ToolStripSeparator4 through its VisibleChanged
        ' handler, and ToolStripSeparator2 drives ToolStripSeparator3 the same way.
        If inputModeOuverture = MODE_MODIFICATION Then
            tsBtnAjouter.Visible = True
            tsBtnModifier.Visible = True
            tsBtnSupprimer.Visible = True
            tsBtnDupliquer.Visible = True
        ElseIf inputModeOuverture = MODE_VISUALISATION Then
            ToolStripSeparator1.Visible = False
            tsBtnAjouter.Visible = False
            tsBtnModifier.Visible = False
            tsBtnSupprimer.Visible = False
            tsBtnDupliquer.Visible = False
        ElseIf inputModeOuverture = MODE_SELECTION Then
            ' The add, modify, delete and duplicate buttons are not touched in this branch, so
            ' they keep the visibility set in the designer.
            ToolStripSeparator1.Visible = False
            ToolStripSeparator2.Visible = True
            tsBtnSelectionner.Visible = True
            Me.Text = "Liste des aquariums non attribués à un client"
            Me.Height = 300
        Else
            tsBtnAjouter.Visible = True
            tsBtnModifier.Visible = True
            tsBtnSupprimer.Visible = True
            tsBtnDupliquer.Visible = True
        End If
        ' Selection mode lists only unattributed aquariums, because the chosen one will be
        ' attributed to a client.
        If inputModeOuverture = MODE_SELECTION Then
            AfficheListeNonClient()
        Else
            AfficheListe()
        End If
    End Sub

    Private Sub TsBtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    Private Sub TsBtnModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnModifier.Click
        ' The count is used as a Boolean: any nonzero count is True, so at least one row must be
        ' selected.
        If dgvAqua.SelectedRows.Count Then
            ' The id and the first visible row index are captured before the dialog, because the
            ' refill clears the grid and selects row 0. ReSelectLigneEtScroll then uses them to
            ' restore both the selection and the scroll position.
            Dim id As String = dgvAqua.SelectedRows(0).Cells("NumIdAquaDataGridViewTextBoxColumn").Value.ToString
            Dim i As Integer = dgvAqua.FirstDisplayedScrollingRowIndex
            ' FrmAquaDetail is the default form instance. It is closed before its inputs are set,
            ' and disposed and set to Nothing afterwards, so each command works on a fresh
            ' instance.
            FrmAquaDetail.Close()
            FrmAquaDetail.inputModeOuverture = MODE_MODIFICATION
            FrmAquaDetail.inputValeur = dgvAqua.SelectedRows(0).Cells("NumIdAquaDataGridViewTextBoxColumn").Value.ToString
            ' ShowDialog blocks until the detail form closes, so the refill below already sees its
            ' changes to the dataset.
            FrmAquaDetail.ShowDialog()
            If inputModeOuverture = MODE_SELECTION Then
                AfficheListeNonClient()
            Else
                AfficheListe()
            End If
            FrmAquaDetail.Dispose()
            FrmAquaDetail = Nothing
            ReSelectLigneEtScroll(dgvAqua, "NumIdAquaDataGridViewTextBoxColumn", id, i)
        End If
    End Sub

    Private Sub TsBtnSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnSupprimer.Click
        If dgvAqua.SelectedRows.Count Then
            FrmAquaDetail.Close()
            FrmAquaDetail.inputModeOuverture = MODE_SUPPRESSION
            FrmAquaDetail.inputValeur = dgvAqua.SelectedRows(0).Cells("NumIdAquaDataGridViewTextBoxColumn").Value.ToString
            FrmAquaDetail.ShowDialog()
            If inputModeOuverture = MODE_SELECTION Then
                AfficheListeNonClient()
            Else
                AfficheListe()
            End If
            FrmAquaDetail.Dispose()
            FrmAquaDetail = Nothing
        End If
    End Sub

    Private Sub TsBtnFavoris_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnFavoris.Click

    End Sub

    Private Sub DgvAquaCellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvAqua.CellDoubleClick
        If inputModeOuverture <> MODE_VISUALISATION Then
            ' Double-clicks on row or column headers report an index of -1 and are ignored.
            If e.ColumnIndex = -1 OrElse e.RowIndex = -1 Then Exit Sub
            ' Reuses the modify command. The sender and event arguments are not read by that
            ' handler.
            TsBtnModifier_Click(dgvAqua, Nothing)
        End If
    End Sub

    Private Sub TsBtnAjouter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnAjouter.Click
        ' Without the donor version, adding is refused once at least one active aquarium exists.
        ' For example, with one active aquarium the message is shown and no dialog opens; with
        ' zero the creation dialog opens.
        If Not VERSION_DONATEUR Then
            If mainForm.Bdd1.Aquarium.Select("statut ='Actif'").Length >= 1 Then
                MsgBox("Seule la version donateur permet l'ajout d'un autre aquarium." & vbCrLf & "Veuillez effectuer un don à partir du menu Aide puis A propos. Vous recevrez automatiquement, dès réception du don, un email contenant votre numéro de série à saisir dans le menu Aide puis version donateur.", MsgBoxStyle.Information, "Version Donateur")
                Exit Sub
            End If
        End If

        FrmAquaDetail.Close()
        FrmAquaDetail.inputModeOuverture = MODE_CREATION
        FrmAquaDetail.ShowDialog()
        If inputModeOuverture = MODE_SELECTION Then
            AfficheListeNonClient()
        Else
            AfficheListe()
        End If
        FrmAquaDetail.Dispose()
        FrmAquaDetail = Nothing
    End Sub

    Private Sub AfficheListe()
        ' The current sort column and direction are saved before Rows.Clear so they can be
        ' reapplied after the refill.
        Dim currentSortedColumn As DataGridViewColumn = dgvAqua.SortedColumn
        Dim currentSortOrder As SortOrder = dgvAqua.SortOrder
        Dim lignes() As DataRow = mainForm.Bdd1.Aquarium.Select("statut ='Actif'")
        Dim dr1() As DataRow
        Dim chaine As String = String.Empty
        Dim nom As String = String.Empty
        dgvAqua.Rows.Clear()
        For i As Integer = 0 To lignes.Length - 1
            ' Each active aquarium needs a matching Magasin row and a matching Marque row, because
            ' the first result of each Select is read without checking its length.
            dr1 = mainForm.Bdd1.Magasin.Select("numIdMag=" + lignes(i).Item("numIdMag").ToString)
            nom = dr1(0).Item("nom").ToString
            dr1 = mainForm.Bdd1.Marque.Select("numIdMarque=" + lignes(i).Item("numIdMarque").ToString)
            chaine = dr1(0).Item("nom").ToString
            Dim forme As String = FormeAquaTraduction(lignes(i).Item("forme").ToString)
            ' Values are added by position, so their order must match the grid's column order.
            dgvAqua.Rows.Add(lignes(i).Item("numIdAqua"), lignes(i).Item("nom"), lignes(i).Item("numIdMag"), nom, lignes(i).Item("numIdMarque"), chaine, TypeAquaTraduction(lignes(i).Item("type").ToString), forme,
                lignes(i).Item("longueur"), lignes(i).Item("largeur"), lignes(i).Item("hauteur"), lignes(i).Item("volumeCalc"), lignes(i).Item("volumeCalcBrut"), lignes(i).Item("volumeCalcReel"),
                SetDate(lignes(i).Item("dateMiseEnEau").ToString, CURRENT_CULTURE_UI), lignes(i).Item("prix"), lignes(i).Item("notePerso"), RtfToTxt(lignes(i).Item("commentaire").ToString))
        Next
        ' The plural resource is used only for more than one row. Zero or one row uses the
        ' singular resource, so 0 and 1 both read as singular.
        If dgvAqua.RowCount > 1 Then
            gbxListeAquarium.Text = String.Format(My.Resources.nbAquariums, dgvAqua.RowCount.ToString)
        Else
            gbxListeAquarium.Text = String.Format(My.Resources.nbAquarium, dgvAqua.RowCount.ToString)
        End If
        ' The first fill sorts by nomAqua ascending. Later fills reapply the saved column, and any
        ' order other than Descending, including None, sorts ascending.
        If currentSortedColumn Is Nothing Then
            Me.dgvAqua.Sort(Me.dgvAqua.Columns("nomAqua"), System.ComponentModel.ListSortDirection.Ascending)
        Else
            If currentSortOrder = SortOrder.Descending Then
                Me.dgvAqua.Sort(currentSortedColumn, System.ComponentModel.ListSortDirection.Descending)
            Else
                Me.dgvAqua.Sort(currentSortedColumn, System.ComponentModel.ListSortDirection.Ascending)
            End If
        End If
        ' After sorting, the first displayed row is selected. Any exception raised while selecting
        ' is ignored.
        Try
            dgvAqua.ClearSelection()
            If dgvAqua.Rows.Count > 0 Then
                dgvAqua.Rows(0).Selected = True
            End If

        Catch ex As Exception

        End Try

        ' Called directly so the toolbar buttons' enabled state matches the selection even when
        ' the grid is empty.
        DgvAqua_SelectionChanged(dgvAqua, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Builds the same rows as AfficheListe, but skips any aquarium that has an active
    ''' AttributionClient row.
    ''' </summary>
    Private Sub AfficheListeNonClient()
        Dim currentSortedColumn As DataGridViewColumn = dgvAqua.SortedColumn
        Dim currentSortOrder As SortOrder = dgvAqua.SortOrder
        Dim lignes() As DataRow = mainForm.Bdd1.Aquarium.Select("statut ='Actif'")
        Dim dr1() As DataRow
        Dim chaine As String = String.Empty
        Dim nom As String = String.Empty
        dgvAqua.Rows.Clear()
        For i As Integer = 0 To lignes.Length - 1
            dr1 = mainForm.Bdd1.Magasin.Select("numIdMag=" + lignes(i).Item("numIdMag").ToString)
            nom = dr1(0).Item("nom").ToString
            dr1 = mainForm.Bdd1.Marque.Select("numIdMarque=" + lignes(i).Item("numIdMarque").ToString)
            chaine = dr1(0).Item("nom").ToString
            Dim forme As String = FormeAquaTraduction(lignes(i).Item("forme").ToString)
            ' For example, an aquarium with an 'Actif' attribution is left out, while one whose
            ' attributions all have another status is listed.
            Dim dr0() As DataRow = mainForm.Bdd1.AttributionClient.Select("statut='Actif' and numIdAqua=" + lignes(i).Item("numIdAqua").ToString)
            If dr0.Length = 0 Then
                dgvAqua.Rows.Add(lignes(i).Item("numIdAqua"), lignes(i).Item("nom"), lignes(i).Item("numIdMag"), nom, lignes(i).Item("numIdMarque"), chaine, TypeAquaTraduction(lignes(i).Item("type").ToString), forme,
                lignes(i).Item("longueur"), lignes(i).Item("largeur"), lignes(i).Item("hauteur"), lignes(i).Item("volumeCalc"), lignes(i).Item("volumeCalcBrut"), lignes(i).Item("volumeCalcReel"),
                SetDate(lignes(i).Item("dateMiseEnEau").ToString, CURRENT_CULTURE_UI), lignes(i).Item("prix"), lignes(i).Item("notePerso"), RtfToTxt(lignes(i).Item("commentaire").ToString))
            End If
        Next
        If dgvAqua.RowCount > 1 Then
            gbxListeAquarium.Text = String.Format(My.Resources.nbAquariums, dgvAqua.RowCount.ToString)
        Else
            gbxListeAquarium.Text = String.Format(My.Resources.nbAquarium, dgvAqua.RowCount.ToString)
        End If
        If currentSortedColumn Is Nothing Then
            Me.dgvAqua.Sort(Me.dgvAqua.Columns("nomAqua"), System.ComponentModel.ListSortDirection.Ascending)
        Else
            If currentSortOrder = SortOrder.Descending Then
                Me.dgvAqua.Sort(currentSortedColumn, System.ComponentModel.ListSortDirection.Descending)
            Else
                Me.dgvAqua.Sort(currentSortedColumn, System.ComponentModel.ListSortDirection.Ascending)
            End If
        End If
        Try
            dgvAqua.ClearSelection()
            If dgvAqua.Rows.Count > 0 Then
                dgvAqua.Rows(0).Selected = True
            End If
        Catch ex As Exception

        End Try
        DgvAqua_SelectionChanged(dgvAqua, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Edit commands need at least one selected row, and selection needs exactly one. For example,
    ''' with two rows selected, modify is enabled but select is not. The EnabledChanged handlers
    ''' copy these states to the context-menu items.
    ''' </summary>
    Private Sub DgvAqua_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvAqua.SelectionChanged
        If dgvAqua.SelectedRows.Count Then
            tsBtnFavoris.Enabled = True
            tsBtnModifier.Enabled = True
            tsBtnDupliquer.Enabled = True
            tsBtnSupprimer.Enabled = True
            If dgvAqua.SelectedRows.Count = 1 Then
                tsBtnSelectionner.Enabled = True
            Else
                tsBtnSelectionner.Enabled = False
            End If
        Else
            tsBtnFavoris.Enabled = False
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = False
            tsBtnSelectionner.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The commissioning-date column holds text produced by SetDate, so it is compared as dates
    ''' rather than alphabetically. For other columns Handled stays False and the grid's default
    ''' comparison applies.
    ''' </summary>
    Private Sub DgvAqua_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles dgvAqua.SortCompare
        If e.Column.Index = DateMiseEnEauDataGridViewTextBoxColumn.Index Then
            ' Convert.ToDateTime parses each cell value with the current culture, which must be
            ' able to read the format SetDate produced.
            Dim d1 As Date = Convert.ToDateTime(e.CellValue1)
            Dim d2 As Date = Convert.ToDateTime(e.CellValue2)
            If d1 > d2 Then
                e.SortResult = 1
            ElseIf d1 < d2 Then
                e.SortResult = -1
            Else
                e.SortResult = 0
            End If
            d1 = Nothing : d2 = Nothing
            e.Handled = True
        End If
    End Sub

    Private Sub TsBtnDupliquer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnDupliquer.Click
        ' Unlike the modify command, the selection and scroll position are not restored after
        ' duplication, so the refill leaves the first row selected.
        If dgvAqua.SelectedRows.Count > 0 Then
            FrmAquaDetail.Close()
            FrmAquaDetail.inputModeOuverture = MODE_DUPLICATION
            FrmAquaDetail.inputValeur = dgvAqua.SelectedRows(0).Cells("NumIdAquaDataGridViewTextBoxColumn").Value.ToString
            FrmAquaDetail.ShowDialog()
            If inputModeOuverture = MODE_SELECTION Then
                AfficheListeNonClient()
            Else
                AfficheListe()
            End If
            FrmAquaDetail.Dispose()
            FrmAquaDetail = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Updates the aquarium, shop and brand name cells in place from the ids stored in each row,
    ''' without refiltering or resorting. Every id shown in the grid must still have a matching row,
    ''' because the first Select result is read unchecked.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements IFormBase.RefreshData
        Dim i As Integer
        Dim dr1() As DataRow
        For i = 0 To dgvAqua.RowCount - 1
            dr1 = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + dgvAqua.Rows.Item(i).Cells("NumIdAquaDataGridViewTextBoxColumn").Value.ToString)
            dgvAqua.Rows(i).Cells("nomAqua").Value = dr1(0).Item("nom").ToString
            dr1 = mainForm.Bdd1.Magasin.Select("numIdMag=" + dgvAqua.Rows.Item(i).Cells("NumIdMagDataGridViewTextBoxColumn").Value.ToString)
            dgvAqua.Rows(i).Cells("nomMag").Value = dr1(0).Item("nom").ToString
            dr1 = mainForm.Bdd1.Marque.Select("numIdMarque=" + dgvAqua.Rows.Item(i).Cells("numIdMarque").Value.ToString)
            dgvAqua.Rows(i).Cells("nomMarque").Value = dr1(0).Item("nom").ToString
        Next
    End Sub

    Private Sub TsBtnSelectionner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnSelectionner.Click
        ' A new attribution is created only when exactly one row is selected. Otherwise the form
        ' simply closes.
        If dgvAqua.SelectedRows.Count = 1 Then
            Dim row As DataRow = mainForm.Bdd1.AttributionClient.NewRow
            row.Item("numIdClient") = inputNumIdClient
            row.Item("numIdAqua") = dgvAqua.SelectedRows(0).Cells("NumIdAquaDataGridViewTextBoxColumn").Value.ToString
            row.Item("statut") = "Actif"
            Try
                ' If Rows.Add throws, the message is shown and execution still continues to the
                ' save and close below.
                mainForm.Bdd1.AttributionClient.Rows.Add(row)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
            EnregistrerBaseDeDonnees()
            Me.Close()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' These EnabledChanged handlers copy each toolbar button's state to its context-menu twin, so
    ''' the SelectionChanged logic controls both.
    ''' </summary>
    Private Sub TsBtnAjouter_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnAjouter.EnabledChanged
        tsmiAjouter.Enabled = tsBtnAjouter.Enabled
    End Sub

    Private Sub TsBtnModifier_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnModifier.EnabledChanged
        tsmiModifier.Enabled = tsBtnModifier.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnSupprimer.EnabledChanged
        tsmiSupprimer.Enabled = tsBtnSupprimer.Enabled
    End Sub

    ''' <summary>
    ''' Copies the Favoris button's enabled state to the Favoris menu item.
    ''' </summary>
    Private Sub TsBtnTransfert_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnFavoris.EnabledChanged
        tsmiFavoris.Enabled = tsBtnFavoris.Enabled
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    Private Sub TsBtnSelectionner_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnSelectionner.EnabledChanged
        tsmiSelectionner.Enabled = tsBtnSelectionner.Enabled
    End Sub

    ''' <summary>
    ''' Only the Favoris and Selectionner buttons copy their visibility to their menu items. The
    ''' other menu items keep their own visibility.
    ''' </summary>
    Private Sub TsBtnFavoris_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnFavoris.VisibleChanged
        tsmiFavoris.Visible = tsBtnFavoris.Visible
    End Sub

    Private Sub TsBtnSelectionner_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnSelectionner.VisibleChanged
        tsmiSelectionner.Visible = tsBtnSelectionner.Visible
    End Sub

    Private Sub ToolStripSeparator1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSeparator1.VisibleChanged
        ToolStripSeparator4.Visible = ToolStripSeparator1.Visible
    End Sub

    Private Sub ToolStripSeparator2_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSeparator2.VisibleChanged
        ToolStripSeparator3.Visible = ToolStripSeparator2.Visible
    End Sub

    ''' <summary>
    ''' Each menu item forwards to its toolbar button through PerformClick, so the command logic
    ''' lives only in the button handlers.
    ''' </summary>
    Private Sub TsmiAjouter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiAjouter.Click
        tsBtnAjouter.PerformClick()
    End Sub

    Private Sub TsmiModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiModifier.Click
        tsBtnModifier.PerformClick()
    End Sub

    Private Sub TsmiDupliquer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDupliquer.Click
        tsBtnDupliquer.PerformClick()
    End Sub

    Private Sub TsmiSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiSupprimer.Click
        tsBtnSupprimer.PerformClick()
    End Sub

    Private Sub TsmiFavoris_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiFavoris.Click
        tsBtnFavoris.PerformClick()
    End Sub

    Private Sub TsmiSelectionner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiSelectionner.Click
        tsBtnSelectionner.PerformClick()
    End Sub

    Private Sub DgvAqua_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvAqua.CellMouseDown
        ' A right-click on a data cell makes it the current cell, so the row under the pointer
        ' becomes current before the context menu's commands run. Header cells, with negative
        ' indexes, are excluded.
        If e.Button = System.Windows.Forms.MouseButtons.Right AndAlso e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgvAqua.CurrentCell = dgvAqua.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub

End Class
