' Lists the active tap-water test records of mainForm.Bdd1.ParametreEauConduite in the grid
' dgvMesures. Each measure whose status is not active is blanked, and CO2 is derived from pH and
' KH when it is not stored. The toolbar buttons, and the context-menu items that mirror them, open
' the detail form in creation, modification, duplication or deletion mode. After the dialog
' returns, the whole grid is rebuilt by AfficheListeParametreEau, which keeps the user's sort.
' Selection changes decide which buttons are enabled, and the EnabledChanged handlers copy those
' states to the matching menu items.
Imports System.ComponentModel
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes

Public Class frmParametresEauConduiteListe

    Inherits Presentation.FormBase
    Implements Presentation.IFormBase


    Public statut As String = String.Empty

    Private sortedColumn As DataGridViewColumn


    ''' <summary>
    ''' Raised when help is requested on the form; opens the help topic whose name is passed as the
    ''' first argument.
    ''' </summary>
    Private Sub FrmParametresEauConduiteListe_HelpRequested(ByVal sender As Object, ByVal hlpevent As HelpEventArgs) Handles Me.HelpRequested
        FonctionsCommunes.ExecuteShellWiki("Parametre_de_l'eau_conduite", String.Empty)
    End Sub

    ''' <summary>
    ''' The grid is filled before the form is made visible, and Design then forces a repaint of the
    ''' loaded state.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        AfficheListeParametreEau()

        Me.Visible = True


        Design(EventType.Load)

    End Sub

    ''' <summary>
    ''' Soft delete: the row is kept but its statut becomes "Inactif", so the "statut ='Actif'"
    ''' filter in AfficheListeParametreEau no longer shows it. LectureDonnees looks the record up by
    ''' its numIdParametreEau, and the change is then saved through
    ''' FonctionsPrideLio.EnregistrerBaseDeDonnees.
    ''' </summary>
    Public Sub SupprimerParametresEau(ByVal numIdParametreEau As Integer)

        Dim rowParametreEau = Obmetor.Common.FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauConduite, "numIdParametreEau", numIdParametreEau.ToString)
        rowParametreEau.BeginEdit()
        rowParametreEau("statut") = "Inactif"
        rowParametreEau.EndEdit()
        ' AcceptChanges marks the edited row as unchanged in the DataTable before the save call
        ' runs.
        rowParametreEau.AcceptChanges()
        FonctionsPrideLio.EnregistrerBaseDeDonnees()

    End Sub


    ''' <summary>
    ''' Runs on every paint, so whatever UpdateRectangle draws on the form is redrawn each time the
    ''' form is invalidated.
    ''' </summary>
    Private Sub Frm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Obmetor.Common.FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

    ''' <summary>
    ''' The event type argument plays no part here; the only effect is an immediate repaint through
    ''' Refresh.
    ''' </summary>
    Private Sub Design(ByVal evenenement As ConstantesCommunes.EventType)

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Affiche la liste des paramètres de l'eau
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub AfficheListeParametreEau()

        ' The user's sort column and direction are read before Rows.Clear so that the rebuilt grid
        ' can be sorted the same way at the end.
        Dim currentSortedColumn As DataGridViewColumn
        currentSortedColumn = Me.dgvMesures.SortedColumn
        Dim currentSortOrder As SortOrder = Me.dgvMesures.SortOrder

        Dim listRowsTri() As DataRow

        ' Only records whose statut is "Actif" are listed, oldest first. The final Sort call
        ' decides the order the user actually sees.
        listRowsTri = mainForm.Bdd1.ParametreEauConduite.Select("statut ='Actif'", "date ASC")

        Me.colChlore.Visible = True
        Me.colPotassium.Visible = True
        Me.colMagnesium.Visible = True

        Me.CommentaireDataGridViewTextBoxColumn.Visible = False
        Me.DateDataGridViewTextBoxColumn.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        Me.dgvMesures.Rows.Clear()

        ' These holders are declared once, outside the loop, but every branch below assigns each
        ' of them on every pass, so no value carries over from the previous record.
        Dim ph As String = String.Empty
        Dim gh As String = String.Empty
        Dim kh As String = String.Empty
        Dim nh3 As String = String.Empty
        Dim no2 As String = String.Empty
        Dim no3 As String = String.Empty
        Dim po4 As String = String.Empty
        Dim o2 As String = String.Empty
        Dim co2 As String = String.Empty
        Dim Fe As String = String.Empty
        Dim cu As String = String.Empty
        Dim Con As String = String.Empty
        Dim siO3 As String = String.Empty
        Dim Cl As String = String.Empty
        Dim Mg As String = String.Empty
        Dim K As String = String.Empty
        Dim unitGH As String = String.Empty
        Dim unitKH As String = String.Empty

        For n As Integer = 0 To listRowsTri.Length - 1

            ' A measure is shown when its status column is DBNull or "Actif"; any other status
            ' shows an empty cell. Replace(",00", "") trims only a literal ",00", so "7,00"
            ' becomes "7" while "7,50" stays as it is.
            If IsDBNull(listRowsTri(n)("PHStatut")) OrElse listRowsTri(n)("PHStatut").ToString = "Actif" Then

                ph = listRowsTri(n)("PH").ToString.Replace(",00", "")

            Else

                ph = String.Empty

            End If

            If IsDBNull(listRowsTri(n)("GHStatut")) OrElse listRowsTri(n)("GHStatut").ToString = "Actif" Then

                gh = listRowsTri(n)("GH").ToString.Replace(",00", "")

            Else

                gh = String.Empty

            End If

            ' The unit uses the same GH status test as the value. When the status is not active,
            ' or the unit is DBNull, the unit falls back to DGH so that the grid always has a unit
            ' to show.
            If IsDBNull(listRowsTri(n)("GHStatut")) OrElse listRowsTri(n)("GHStatut").ToString = "Actif" Then

                If IsDBNull(listRowsTri(n)("UnitGH")) Then
                    unitGH = DGH
                Else
                    unitGH = listRowsTri(n)("UnitGH").ToString
                End If

            Else

                unitGH = DGH

            End If

            If IsDBNull(listRowsTri(n)("KHStatut")) OrElse listRowsTri(n)("KHStatut").ToString = "Actif" Then

                kh = listRowsTri(n)("KH").ToString.Replace(",00", "")

            Else

                kh = String.Empty

            End If

            ' unitKH must be set before the CO2 block, because that block chooses its formula from
            ' unitKH.
            If IsDBNull(listRowsTri(n)("KHStatut")) OrElse listRowsTri(n)("KHStatut").ToString = "Actif" Then

                If IsDBNull(listRowsTri(n)("UnitKH")) Then
                    unitKH = DKH
                Else
                    unitKH = listRowsTri(n)("UnitKH").ToString
                End If

            Else
                unitKH = DKH
            End If

            If IsDBNull(listRowsTri(n)("NH3Statut")) OrElse listRowsTri(n)("NH3Statut").ToString = "Actif" Then

                nh3 = listRowsTri(n)("NH3").ToString.Replace(",00", "")

            Else

                nh3 = String.Empty

            End If

            If IsDBNull(listRowsTri(n)("NO2Statut")) OrElse listRowsTri(n)("NO2Statut").ToString = "Actif" Then

                no2 = listRowsTri(n)("NO2").ToString.Replace(",00", "")

            Else

                no2 = String.Empty

            End If

            If IsDBNull(listRowsTri(n)("NO3Statut")) OrElse listRowsTri(n)("NO3Statut").ToString = "Actif" Then

                no3 = listRowsTri(n)("NO3").ToString.Replace(",00", "")
            Else

                no3 = String.Empty

            End If

            If IsDBNull(listRowsTri(n)("O2Statut")) OrElse listRowsTri(n)("O2Statut").ToString = "Actif" Then

                o2 = listRowsTri(n)("O2").ToString.Replace(",00", "")

            Else

                o2 = String.Empty

            End If

            ' The CO2 block relies on ph and kh being already set for this record. It must
            ' therefore stay after the pH and KH blocks.
            If IsDBNull(listRowsTri(n)("CO2Statut")) OrElse listRowsTri(n)("CO2Statut").ToString = "Actif" Then

                ' A stored CO2 of 0 is treated as "not measured". In that case CO2 is computed as
                ' 3 × KH × 10^(7 − pH), provided both pH and KH are non-empty and non-zero.
                If CDbl(listRowsTri(n)("CO2").ToString) = 0 Then

                    If ph <> String.Empty AndAlso CDbl(ph) <> 0 AndAlso kh <> String.Empty AndAlso CDbl(kh) <> 0 Then

                        If unitKH = DKH Then
                            ' Worked example: KH 4 with unit DKH and pH 7 gives 3 × 4 × 10^0 = 12,
                            ' formatted by "F" with two decimals in the current culture.
                            co2 = (3 * CDbl(kh) * Math.Pow(10, (7 - CDbl(ph)))).ToString("F")
                        ElseIf unitKH = MGL Then
                            ' With the MGL unit, KH is divided by 17.85714 first. For example, KH
                            ' 35.71 at pH 7 gives about 2, and 3 × 2 × 1 = 6.
                            co2 = (3 * (CDbl(kh) / 17.85714) * Math.Pow(10, (7 - CDbl(ph)))).ToString("F")
                        Else
                            ' Any unit other than DKH or MGL divides KH by 1.7848 before the same
                            ' formula is applied.
                            co2 = (3 * (CDbl(kh) / 1.7848) * Math.Pow(10, (7 - CDbl(ph)))).ToString("F")
                        End If

                    Else
                        ' "0,00" with ",00" removed leaves "0", so a zero stored CO2 with no
                        ' usable pH or KH is shown as 0.
                        co2 = "0,00".Replace(",00", "")

                    End If

                Else

                    co2 = listRowsTri(n)("CO2").ToString.Replace(",00", "")

                End If

            Else

                ' When the CO2 status is not active, the stored value is ignored and CO2 is always
                ' derived from pH and KH. If either is missing or zero, the cell is left empty.
                If ph <> String.Empty AndAlso CDbl(ph) <> 0 AndAlso kh <> String.Empty AndAlso CDbl(kh) <> 0 Then

                    If unitKH = DKH Then
                        co2 = (3 * CDbl(kh) * Math.Pow(10, (7 - CDbl(ph)))).ToString("F")
                    ElseIf unitKH = MGL Then
                        co2 = (3 * (CDbl(kh) / 17.85714) * Math.Pow(10, (7 - CDbl(ph)))).ToString("F")
                    Else
                        co2 = (3 * (CDbl(kh) / 1.7848) * Math.Pow(10, (7 - CDbl(ph)))).ToString("F")
                    End If

                Else

                    co2 = String.Empty

                End If

            End If


            If IsDBNull(listRowsTri(n)("FeStatut")) OrElse listRowsTri(n)("FeStatut").ToString = "Actif" Then

                Fe = listRowsTri(n)("Fe").ToString.Replace(",00", "")

            Else

                Fe = String.Empty

            End If

            If IsDBNull(listRowsTri(n)("PO4Statut")) OrElse listRowsTri(n)("PO4Statut").ToString = "Actif" Then

                po4 = listRowsTri(n)("PO4").ToString.Replace(",00", "")

            Else

                po4 = String.Empty

            End If

            If IsDBNull(listRowsTri(n)("MagnesiumStatut")) OrElse listRowsTri(n)("MagnesiumStatut").ToString = "Actif" Then

                Mg = listRowsTri(n)("Magnesium").ToString.Replace(",00", "")

            Else

                Mg = String.Empty

            End If

            If IsDBNull(listRowsTri(n)("PotassiumStatut")) OrElse listRowsTri(n)("PotassiumStatut").ToString = "Actif" Then

                K = listRowsTri(n)("Potassium").ToString.Replace(",00", "")

            Else

                K = String.Empty

            End If

            If IsDBNull(listRowsTri(n)("SilicateStatut")) OrElse listRowsTri(n)("SilicateStatut").ToString = "Actif" Then

                siO3 = listRowsTri(n)("Silicate").ToString.Replace(",00", "")

            Else

                siO3 = String.Empty

            End If

            If IsDBNull(listRowsTri(n)("ChloreStatut")) OrElse listRowsTri(n)("ChloreStatut").ToString = "Actif" Then

                Cl = listRowsTri(n)("Chlore").ToString.Replace(",00", "")

            Else

                Cl = String.Empty

            End If

            If IsDBNull(listRowsTri(n)("CuivreStatut")) OrElse listRowsTri(n)("CuivreStatut").ToString = "Actif" Then

                cu = listRowsTri(n)("Cuivre").ToString.Replace(",00", "")

            Else

                cu = String.Empty

            End If

            If IsDBNull(listRowsTri(n)("ConductiviteStatut")) OrElse listRowsTri(n)("ConductiviteStatut").ToString = "Actif" Then

                Con = listRowsTri(n)("Conductivite").ToString.Replace(",00", "")

            Else

                Con = String.Empty

            End If

            ' The order of this array must match the grid's column order: id, date, pH, GH, GH
            ' unit, KH, KH unit, NH3, NO2, NO3, PO4, O2, CO2, Fe, Cu, conductivity, silicate,
            ' chlorine, comment as plain text, statut, then potassium and magnesium last.
            dgvMesures.Rows.Add(New Object() {listRowsTri(n)("numIdParametreEau"), FonctionsCommunes.SetDate(listRowsTri(n)("date").ToString, ConstantesCommunes.CURRENT_CULTURE_UI), _
                                              ph, gh, unitGH, kh, unitKH, nh3, no2, no3, po4, o2, co2, Fe, cu, Con, siO3, Cl, FonctionsCommunes.RtfToTxt(listRowsTri(n)("commentaire").ToString), listRowsTri(n)("statut"), K, Mg})

        Next

        ' Only counts above one use the plural label, so both 0 and 1 show the singular resource.
        If Me.dgvMesures.RowCount > 1 Then

            Me.gbxListeMesures.Text = Me.dgvMesures.RowCount.ToString & " " & My.Resources.mesurePluriel
        Else

            Me.gbxListeMesures.Text = Me.dgvMesures.RowCount.ToString & " " & My.Resources.mesureSingulier

        End If

        ' When no column sort was active, the rows are ordered by date, newest first, through the
        ' custom comparer. With an IComparer, DataGridView sets no SortedColumn, so each rebuild
        ' applies this default again.
        If currentSortedColumn Is Nothing Then

            dgvMesures.Sort(New DataGridViewConduiteSortRowsByDateTime(SortOrder.Descending))

        Else

            Dim direction As ListSortDirection
            If currentSortOrder = SortOrder.Descending Then

                direction = ComponentModel.ListSortDirection.Descending

            Else

                direction = ComponentModel.ListSortDirection.Ascending

            End If
            ' Reapplies the column sort captured before the rows were cleared. For the date
            ' column, this raises DgvMesures_SortCompare.
            dgvMesures.Sort(currentSortedColumn, direction)

        End If

        Try

            Me.dgvMesures.ClearSelection()
            ' Selects the first row shown after sorting; any exception while selecting is
            ' swallowed.
            If Me.dgvMesures.Rows.Count > 0 Then Me.dgvMesures.Rows(0).Selected = True
        Catch ex As Exception

        End Try


        ' Called directly so that the button states match the new selection even if the grid
        ' raised no SelectionChanged event during the rebuild.
        DgvMesures_SelectionChanged(dgvMesures, New EventArgs)

    End Sub

    ''' <summary>
    ''' The detail form is closed before its inputs are set and shown as a modal dialog. After it
    ''' returns, the list is rebuilt, and only then is the form disposed and its reference cleared.
    ''' </summary>
    Private Sub TsBtnAjouter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnAjouter.Click

        FrmParametresEauConduiteDetail.Close()
        FrmParametresEauConduiteDetail.inputModeOuverture = MODE_CREATION
        FrmParametresEauConduiteDetail.ShowDialog()
        AfficheListeParametreEau()
        FrmParametresEauConduiteDetail.Dispose()
        FrmParametresEauConduiteDetail = Nothing

    End Sub

    Private Sub TsBtnSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnSupprimer.Click


        ' With several rows selected, no detail dialog is shown. After one confirmation, each
        ' selected id is passed to the detail form's SupprimerParametresEau.
        If dgvMesures.SelectedRows.Count > 1 Then

            Dim vraimentEffacerCes As String = My.Resources.vraimentEffacerCes
            ' Requete de confirmation de suppresion multiples lignes
            Dim Result As MsgBoxResult = MessageBox.Show(String.Format(vraimentEffacerCes, dgvMesures.SelectedRows.Count.ToString, My.Resources.mesurePluriel), My.Resources.confirmation, System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)

            Dim i As Integer

            If Result = MsgBoxResult.Yes Then

                For i = 0 To dgvMesures.SelectedRows.Count - 1

                    ' Each row has its own Try, so a failure is reported and the loop goes on with
                    ' the remaining selected rows.
                    Try
                        FrmParametresEauConduiteDetail.SupprimerParametresEau(CInt(dgvMesures.SelectedRows(i).Cells("numIdParametreEau").Value))
                    Catch ex As Exception

                        MsgBox("Erreur lors de la suppression de plusieurs lignes." & vbCrLf & ex.Message, vbCritical, Obmetor.Common.ConstantesCommunes.ERREUR_TECHNIQUE)

                    End Try

                Next

                ' maj la dataView
                Me.AfficheListeParametreEau()

            End If

            'suppression d'une seule ligne
        ElseIf dgvMesures.SelectedRows.Count > 0 Then


            ' With exactly one row selected, the detail form opens in deletion mode on that id and
            ' handles the deletion and any confirmation itself.
            FrmParametresEauConduiteDetail.Close()
            FrmParametresEauConduiteDetail.inputModeOuverture = MODE_SUPPRESSION

            Try

                FrmParametresEauConduiteDetail.inputValeur = dgvMesures.SelectedRows(0).Cells("numIdParametreEau").Value.ToString
                FrmParametresEauConduiteDetail.ShowDialog()

            Catch ex As Exception

                MsgBox("Erreur lors de la suppression de la ligne." & vbCrLf & ex.Message, vbCritical, Obmetor.Common.ConstantesCommunes.ERREUR_TECHNIQUE)

            End Try


            ' The list is rebuilt whether or not the dialog raised an error.
            Me.AfficheListeParametreEau()
            FrmParametresEauConduiteDetail.Dispose()
            FrmParametresEauConduiteDetail = Nothing

        End If

    End Sub

    Private Sub TsBtnModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnModifier.Click

        If dgvMesures.SelectedRows.Count = 0 Then

            Exit Sub

        End If

        ' The id and the scroll position are saved before the dialog because the rebuild clears
        ' and re-adds every row, which loses both.
        Dim numIdParametreEau As String = dgvMesures.SelectedRows(0).Cells("numIdParametreEau").Value.ToString

        Dim displayedscrollRow As Integer = dgvMesures.FirstDisplayedScrollingRowIndex

        FrmParametresEauConduiteDetail.Close()
        FrmParametresEauConduiteDetail.inputModeOuverture = MODE_MODIFICATION
        FrmParametresEauConduiteDetail.inputValeur = dgvMesures.SelectedRows(0).Cells("numIdParametreEau").Value.ToString
        FrmParametresEauConduiteDetail.ShowDialog()

        Me.AfficheListeParametreEau()
        FrmParametresEauConduiteDetail.Dispose()
        FrmParametresEauConduiteDetail = Nothing

        'recherche la ligne sur laquelle on etait (necessaire si plusieurs lignes ont la même date)
        FonctionsPrideLio.ReSelectLigneEtScroll(dgvMesures, "numIdParametreEau", numIdParametreEau, displayedscrollRow)

    End Sub

    Private Sub TsBtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    Private Sub DgvMesures_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvMesures.CellDoubleClick

        ' Indices of -1 mean a header cell was double-clicked, which must not open the editor.
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then
            TsBtnModifier_Click(dgvMesures, Nothing)
        End If


    End Sub

    Private Sub DgvMesures_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvMesures.SelectionChanged

        ' Modify and duplicate act only on SelectedRows(0), so they are enabled for exactly one
        ' selected row. Delete handles any non-zero count.
        If dgvMesures.SelectedRows.Count > 1 Then

            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True

        ElseIf dgvMesures.SelectedRows.Count > 0 Then

            tsBtnModifier.Enabled = True
            tsBtnDupliquer.Enabled = True
            tsBtnSupprimer.Enabled = True

        Else

            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = False

        End If

    End Sub

    Private Sub DgvMesures_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvMesures.CellContentClick

    End Sub

    ''' <summary>
    ''' The date cells hold display strings from SetDate, so they are parsed with Convert.ToDateTime
    ''' in the current culture. Without this, dates would sort as text. Other columns keep the
    ''' grid's default comparison of their string values.
    ''' </summary>
    Private Sub DgvMesures_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles dgvMesures.SortCompare

        'trier par date
        If e.Column.Index = DateDataGridViewTextBoxColumn.Index Then

            Dim dateTime1 As DateTime = Convert.ToDateTime(e.CellValue1)
            Dim dateTime2 As DateTime = Convert.ToDateTime(e.CellValue2)
            If dateTime1 > dateTime2 Then

                e.SortResult = 1

            ElseIf dateTime1 < dateTime2 Then

                e.SortResult = -1

            Else

                e.SortResult = 0
            End If
            dateTime1 = Nothing
            dateTime2 = Nothing
            ' Handled tells the grid to use SortResult instead of its own comparison.
            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' Opens the detail form in duplication mode, seeded with the selected record's id. The list is
    ''' then rebuilt to show the copy.
    ''' </summary>
    Private Sub TsBtnDupliquer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnDupliquer.Click

        If dgvMesures.SelectedRows.Count = 0 Then

            Exit Sub

        End If

        FrmParametresEauConduiteDetail.Close()
        FrmParametresEauConduiteDetail.inputModeOuverture = MODE_DUPLICATION
        FrmParametresEauConduiteDetail.inputValeur = dgvMesures.SelectedRows(0).Cells("numIdParametreEau").Value.ToString
        FrmParametresEauConduiteDetail.ShowDialog()

        Me.AfficheListeParametreEau()
        FrmParametresEauConduiteDetail.Dispose()
        FrmParametresEauConduiteDetail = Nothing

    End Sub

    ''' <summary>
    ''' Required by IFormBase. In this form the list is refreshed by calling
    ''' AfficheListeParametreEau after each dialog instead.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub


    ''' <summary>
    ''' Puts the unit in the tooltip of the GH and KH value cells, read from the hidden-or-shown
    ''' unit column of the same row. Cells whose value is Nothing are skipped.
    ''' </summary>
    Private Sub DgvMesures_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvMesures.CellFormatting

        If Me.dgvMesures.Columns(e.ColumnIndex).Name = GHDataGridViewTextBoxColumn.Name AndAlso e.Value IsNot Nothing Then

            dgvMesures.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvMesures.Rows(e.RowIndex).Cells(colUniteGH.Name).Value.ToString

        End If


        If Me.dgvMesures.Columns(e.ColumnIndex).Name = KHDataGridViewTextBoxColumn.Name AndAlso e.Value IsNot Nothing Then

            dgvMesures.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvMesures.Rows(e.RowIndex).Cells(colUniteKH.Name).Value.ToString

        End If


    End Sub


#Region "Menu Contextuel"

    ''' <summary>
    ''' Each EnabledChanged handler copies the toolbar button's state to its context-menu item, so
    ''' the two cannot disagree after DgvMesures_SelectionChanged runs.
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

    Private Sub TsBtnDupliquer_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    ''' <summary>
    ''' Each menu item goes through PerformClick on its toolbar button, so each action's logic lives
    ''' in one handler only.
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

    ''' <summary>
    ''' Compares the selected tap-water test with the species of the default aquarium, as the
    ''' aquarium list does with its own aquarium; a missing value falls back to 0, the unit to DGH.
    ''' </summary>
    Private Sub TsmiCompatibilite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPoissonsCompatibilite.Click, tsmiPlantesCompatibilite.Click

        frmParametresEauGraphiqueCompatibilite.Close()
        frmParametresEauGraphiqueCompatibilite.inputNumIdAqua = NUMID_AQUARIUM_PAR_DEFAUT
        ' One handler serves both menu items; the sender decides whether fish or plants are
        ' compared.
        frmParametresEauGraphiqueCompatibilite.inputPoissonsPlantes = If(sender Is tsmiPoissonsCompatibilite, "POISSONS", "PLANTES")
        Try
            frmParametresEauGraphiqueCompatibilite.inputpH = dgvMesures.SelectedRows(0).Cells(PHDataGridViewTextBoxColumn.Name).Value.ToString
        Catch ex As Exception
            frmParametresEauGraphiqueCompatibilite.inputpH = 0
        End Try
        Try
            frmParametresEauGraphiqueCompatibilite.inputGH = dgvMesures.SelectedRows(0).Cells(GHDataGridViewTextBoxColumn.Name).Value.ToString
        Catch ex As Exception
            frmParametresEauGraphiqueCompatibilite.inputGH = 0
        End Try
        Try
            frmParametresEauGraphiqueCompatibilite.inputUnitGH = dgvMesures.SelectedRows(0).Cells(colUniteGH.Name).Value.ToString
        Catch ex As Exception
            frmParametresEauGraphiqueCompatibilite.inputUnitGH = DGH
        End Try

        ' The chart form is modal and is disposed as soon as it closes, with its reference
        ' cleared.
        frmParametresEauGraphiqueCompatibilite.ShowDialog()
        frmParametresEauGraphiqueCompatibilite.Dispose()
        frmParametresEauGraphiqueCompatibilite = Nothing

    End Sub

    ''' <summary>
    ''' A right click changes the current cell to the clicked one before the context menu opens, so
    ''' the menu items act on the row under the pointer. Clicks on headers, which have negative
    ''' indices, are ignored.
    ''' </summary>
    Private Sub DgvMesures_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvMesures.CellMouseDown

        If e.Button = Windows.Forms.MouseButtons.Right AndAlso e.ColumnIndex >= 0 And e.RowIndex >= 0 Then

            dgvMesures.CurrentCell = dgvMesures.Rows(e.RowIndex).Cells(e.ColumnIndex)

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Opens the tap-water chart as a modal dialog with no inputs, then disposes it and clears its
    ''' reference.
    ''' </summary>
    Private Sub TsbtnGraphique_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbtnGraphique.Click

        frmParametresEauConduiteGraphique.Close()
        frmParametresEauConduiteGraphique.ShowDialog()

        frmParametresEauConduiteGraphique.Dispose()
        frmParametresEauConduiteGraphique = Nothing


    End Sub
End Class
