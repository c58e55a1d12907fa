' Lists maintenance tasks (entretiens) from the tables reached through mainForm.Bdd1, filtered by
' the status picked with three radio buttons and, when inputNumIdAqua is set, by one aquarium.
' AfficherRecherche is the single path that rebuilds the grid. Load calls it, as do the search
' button and the radios once the form is loaded, and each toolbar action calls it through
' BtnRechercher_Click after its dialog closes. Each action opens the default FrmEntretienDetail
' instance modally with a mode and the selected row's numIdEntretien, then refreshes, disposes the
' dialog and, for modify and done, restores the selected row and the scroll position. The grid
' selection decides which toolbar buttons are enabled, and each context-menu item copies its
' button's Enabled state and forwards its click to that button.
Imports Obmetor.Common

Partial Public Class FrmEntretienListe
    Implements PrideLio.Presentation.IFormBase

    ' Inputs du formulaire, à passer AVANT Load
    Public inputModeOuverture As String = String.Empty
    Public inputValeur As String = String.Empty
    ''' <summary>
    ''' When not empty, AfficherRecherche keeps only tasks whose resolved aquarium id equals this
    ''' value. The test compares strings, so the value must be written exactly as the table's ids
    ''' are.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    ' Bool Load terminé
    Private formLoaded As Boolean = False
    ' Tri par colonne
    Private sortedColumn As DataGridViewColumn

    Private Sub FrmEntretienListe_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' F1 opens the shared wiki page for maintenance tasks.
    ''' </summary>
    Private Sub FrmEntretienListe_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested

        ' Fichier d'aide
        FonctionsCommunes.ExecuteShellWiki("Entretiens", String.Empty)

    End Sub

    ''' <summary>
    ''' The first search runs before formLoaded is set, so radio changes raised during
    ''' initialisation do not start extra searches.
    ''' </summary>
    Private Sub FrmEntretienListe_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Affichage par défaut
        AfficherRecherche(My.Resources.entretienAFaire)
        ' The grid already matches the checked radio, so there is nothing to search yet.
        btnRechercher.Enabled = False

        ' From here on, each radio change refreshes the grid at once.
        formLoaded = True

    End Sub

    ''' <summary>
    ''' Also called with a Nothing argument as the refresh step after each dialog, so it must rely
    ''' only on the radio state.
    ''' </summary>
    Private Sub BtnRechercher_Click(sender As Object, e As EventArgs) Handles btnRechercher.Click

        ' Recherche

        Select Case True
            ' Select Case True takes the first checked radio. If none is checked, it falls back to
            ' the to-do list.
            Case radAFaire.Checked
                AfficherRecherche(My.Resources.entretienAFaire)

            Case radEffectue.Checked
                AfficherRecherche(My.Resources.entretienEffectue)

            Case radAnnule.Checked
                AfficherRecherche(My.Resources.entretienAnnule)

            Case Else
                AfficherRecherche(My.Resources.entretienAFaire)

        End Select

        btnRechercher.Enabled = False

    End Sub

    ''' <summary>
    ''' One handler serves all three radios. CheckedChanged fires both for the radio losing its
    ''' check and for the one gaining it, so one click can run the search more than once.
    ''' </summary>
    Private Sub RadAFaire_CheckedChanged(sender As Object, e As EventArgs) Handles radAFaire.CheckedChanged, radEffectue.CheckedChanged, radAnnule.CheckedChanged
        btnRechercher.Enabled = True
        ' Recherche si le form est loadé
        If formLoaded Then
            Select Case True
                Case radAFaire.Checked
                    AfficherRecherche(My.Resources.entretienAFaire)

                Case radEffectue.Checked
                    AfficherRecherche(My.Resources.entretienEffectue)

                Case radAnnule.Checked
                    AfficherRecherche(My.Resources.entretienAnnule)

                Case Else
                    AfficherRecherche(My.Resources.entretienAFaire)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the whole grid for one status, which is given as a resource string. It keeps the
    ''' user's sort order, highlights overdue to-do rows and resets the toolbar state at the end.
    ''' </summary>
    Private Sub AfficherRecherche(ByVal statut As String)

        'Déterminer si un tri est présent lors de l'affichage de la recherche
        Dim colonneTriee As DataGridViewColumn = Nothing
        Dim ordreTri As SortOrder = Nothing

        ' The sort is captured before Rows.Clear, so it can be applied again once the rows are
        ' added back.
        colonneTriee = dgvEntretien.SortedColumn
        ordreTri = dgvEntretien.SortOrder

        ' Sélection dans la base de la liste des entretiens
        Dim entretiens() As DataRow = mainForm.Bdd1.Entretien.Select("statut='" & FonctionsPrideLio.EntretienStatutEnFrancais(statut) & "'", "numIdAqua ASC, date ASC")
        ' The statut value goes through EntretienStatutEnFrancais before it is placed in the
        ' filter. Rows come back ordered by numIdAqua and then date, but the grid sort below sets
        ' the final order.
        Dim nomAqua As String = String.Empty
        Dim nomMat As String = String.Empty
        Dim mats() As DataRow
        Dim nomProduit As String = String.Empty
        Dim produits() As DataRow
        Dim periodicite As String = String.Empty
        ' Starts as the task's own numIdAqua and is replaced by the aquarium of the linked
        ' equipment or product. The inputNumIdAqua filter uses this value.
        Dim idAqua As String = String.Empty

        dgvEntretien.Rows.Clear()
        For i As Integer = 0 To entretiens.Length - 1

            ' The names are reset for each task, so a name found for one row cannot carry over to
            ' the next.
            nomAqua = String.Empty
            nomMat = String.Empty
            nomProduit = String.Empty
            idAqua = entretiens(i).Item("numIdAqua").ToString

            ' typeAquaMat is tested with Contains, so one value can hold several letters and fill
            ' several names. Each lookup takes the first matching row.
            If entretiens(i).Item("typeAquaMat").ToString.Contains("A") Then
                nomAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & entretiens(i).Item("numIdAqua").ToString)(0).Item("nom").ToString
            End If

            If entretiens(i).Item("typeAquaMat").ToString.Contains("M") Then
                mats = mainForm.Bdd1.Materiel.Select("numIdMat=" & entretiens(i).Item("numIdMat").ToString)
                nomMat = mats(0).Item("nom").ToString
                ' "0" means the equipment is not attached to an aquarium. For example, a task with
                ' type "M" and numIdAqua 3, whose equipment sits in aquarium 7, gets idAqua "7"
                ' and the name of aquarium 7.
                If mats(0).Item("numIdAqua").ToString <> "0" Then
                    idAqua = mats(0).Item("numIdAqua").ToString
                    nomAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & mats(0).Item("numIdAqua").ToString)(0).Item("nom").ToString
                End If
            End If

            ' The product is checked after the equipment, so when both letters are present, the
            ' product's aquarium sets idAqua and nomAqua.
            If entretiens(i).Item("typeAquaMat").ToString.Contains("P") Then
                produits = mainForm.Bdd1.Produit.Select("numIdProduit=" & entretiens(i).Item("numIdProduit").ToString)
                nomProduit = produits(0).Item("nom").ToString
                ' Same rule as for equipment: a product numIdAqua other than "0" replaces the
                ' aquarium id and name shown.
                If produits(0).Item("numIdAqua").ToString <> "0" Then
                    idAqua = produits(0).Item("numIdAqua").ToString
                    nomAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & produits(0).Item("numIdAqua").ToString)(0).Item("nom").ToString
                End If
            End If

            ' Opened from an aquarium's summary: only the tasks of that aquarium
            If inputNumIdAqua <> String.Empty AndAlso idAqua <> inputNumIdAqua Then Continue For

            ' Périodicité pour affichage : mise en clair
            If Convert.IsDBNull(entretiens(i).Item("periodicite")) AndAlso Convert.IsDBNull(entretiens(i).Item("nbJours")) Then
                ' Neither a named periodicity nor a day count: the shown text is the translated
                ' "none" value.
                periodicite = FonctionsPrideLio.PeriodiciteTraduction(My.Resources.Resources.aucune)
            ElseIf entretiens(i).Item("periodicite").ToString <> String.Empty Then
                ' A non-empty named periodicity takes precedence over nbJours.
                periodicite = FonctionsPrideLio.PeriodiciteTraduction(entretiens(i).Item("periodicite").ToString)
            ElseIf entretiens(i).Item("nbJours") IsNot Nothing Then
                ' The day count picks the singular or plural word. For example, 1 gives "1 " plus
                ' jourSingulier and 14 gives "14 " plus jourPluriel.
                If CInt(entretiens(i).Item("nbJours").ToString) = 1 Then
                    periodicite = entretiens(i).Item("nbJours").ToString & " " & My.Resources.Resources.jourSingulier
                Else
                    periodicite = entretiens(i).Item("nbJours").ToString & " " & My.Resources.Resources.jourPluriel
                End If
            End If

            ' The values must follow the grid's column order: ids, names, translated type, date
            ' formatted in the UI culture, periodicity text, translated status and the comment
            ' converted from RTF to plain text. The aquarium id cell holds the task's own
            ' numIdAqua, not idAqua.
            dgvEntretien.Rows.Add({entretiens(i).Item("numIdEntretien"), entretiens(i).Item("typeAquaMat"), entretiens(i).Item("numIdAqua"), nomAqua, entretiens(i).Item("numIdMat"), nomMat, entretiens(i).Item("numIdProduit"), nomProduit, FonctionsPrideLio.TypeEntretienTraduction(entretiens(i).Item("type").ToString), FonctionsCommunes.SetDate(entretiens(i).Item("date").ToString, ConstantesCommunes.CURRENT_CULTURE_UI), periodicite, FonctionsPrideLio.UniteVieTraduction(entretiens(i).Item("statut").ToString), FonctionsCommunes.RtfToTxt(entretiens(i).Item("commentaire").ToString)})
        Next

        ' No earlier sort, as on first load: sort by date, ascending. Sort raises SortCompare, so
        ' dates are compared as dates.
        If colonneTriee Is Nothing Then
            dgvEntretien.Sort(dgvEntretien.Columns.Item("dateEntretien"), System.ComponentModel.ListSortDirection.Ascending)
        Else
            ' Rétablir le tri de la liste. Colonne triée détectée
            Select Case ordreTri
                ' A descending sort is restored as it was.
                Case SortOrder.Descending
                    ' Tri sur colonnne, ordre DESC
                    dgvEntretien.Sort(colonneTriee, System.ComponentModel.ListSortDirection.Descending)
                ' Ascending and SortOrder.None are both restored as ascending.
                Case Else
                    'Tri sur la colonne, ordre ASC
                    dgvEntretien.Sort(colonneTriee, System.ComponentModel.ListSortDirection.Ascending)
            End Select
        End If

        ' Pour ne pas avoir de ligne sélectionnée au chargement, enlever la sélection bleue sur la première ligne
        Try
            ' The selection is cleared and then exactly the first row is selected, after sorting.
            ' Any failure here is ignored.
            dgvEntretien.ClearSelection()
            If dgvEntretien.Rows.Count > 0 Then
                dgvEntretien.Rows(0).Selected = True
            End If
        Catch ex As Exception
        End Try

        ' Souligner différemment la "date d'entretien" pour les entretiens dépassés
        If radAFaire.Checked Then
            ' Only in the to-do view, the date is read back from the shown cell text. A date older
            ' than now minus one day turns the row DeepSkyBlue, so a task due two days ago is
            ' coloured and one due today is not. A row whose date cannot be parsed is skipped.
            For i As Integer = 0 To dgvEntretien.RowCount - 1
                Try
                    If FonctionsCommunes.StringToDate(dgvEntretien.Rows(i).Cells(dateEntretien.Index).Value.ToString) < DateTime.Now.AddDays(-1) Then
                        dgvEntretien.Rows(i).DefaultCellStyle.BackColor = Color.DeepSkyBlue
                    End If
                Catch ex As Exception
                End Try
            Next
        End If

        ' Activer ou non les bouttons/menus
        DgvEntretien_SelectionChanged(dgvEntretien, New EventArgs)

    End Sub

    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click

        ' Closing raises FormClosing, whose handler does nothing.
        Me.Close()

    End Sub

    ''' <summary>
    ''' The refresh clears every row, so the selected id and the first visible row index are saved
    ''' first. ReSelectLigneEtScroll then finds the row again by numIdEntretien.
    ''' </summary>
    Private Sub TsBtnModifier_Click(sender As Object, e As EventArgs) Handles tsBtnModifier.Click

        If dgvEntretien.SelectedRows.Count = 0 Then Exit Sub

        ' Sauvegarder l'ID de la ligne sélectionnée et le scroll actuel avant refresh automatique
        Dim idAfterRefresh As String = dgvEntretien.SelectedRows.Item(0).Cells("numIdEntretien").Value.ToString
        Dim scrollAfterRefreh As Integer = dgvEntretien.FirstDisplayedScrollingRowIndex

        ' The default form instance is closed, given its mode and id, then shown modally. Setting
        ' it to Nothing afterwards makes the next use create a fresh instance.
        FrmEntretienDetail.Close()
        FrmEntretienDetail.inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION
        FrmEntretienDetail.inputValeur = dgvEntretien.SelectedRows.Item(0).Cells.Item("numIdEntretien").Value
        FrmEntretienDetail.ShowDialog()

        ' Refresh du grid pour mise à jour des changements
        BtnRechercher_Click(btnRechercher, Nothing)

        ' Disposal comes after the refresh, once the dialog has returned.
        FrmEntretienDetail.Dispose()
        FrmEntretienDetail = Nothing

        ' The row is found again by id, not by position, because the refresh may change the order
        ' of rows.
        FonctionsPrideLio.ReSelectLigneEtScroll(dgvEntretien, "numIdEntretien", idAfterRefresh, scrollAfterRefreh)

    End Sub

    ''' <summary>
    ''' An index of -1 means a header cell. Only double-clicks on data cells act like Modify.
    ''' </summary>
    Private Sub DgvEntretien_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvEntretien.CellDoubleClick
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then
            TsBtnModifier_Click(dgvEntretien, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Creation mode needs no id. The grid is refreshed whatever the dialog's result.
    ''' </summary>
    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click

        FrmEntretienDetail.Close()
        ' Form
        FrmEntretienDetail.inputModeOuverture = ConstantesCommunes.MODE_CREATION
        FrmEntretienDetail.ShowDialog()

        ' Refresh du grid pour mise à jour des changements
        BtnRechercher_Click(btnRechercher, Nothing)

        FrmEntretienDetail.Dispose()
        FrmEntretienDetail = Nothing

    End Sub

    ''' <summary>
    ''' With several rows selected, one confirmation deletes each of them through
    ''' SupprimerEntretien, followed by a single refresh. With one row selected, the detail dialog
    ''' opens in deletion mode instead.
    ''' </summary>
    Private Sub TsBtnSupprimer_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimer.Click

        ' Nombre de lignes sélectionnées pour la suppression
        If dgvEntretien.SelectedRows.Count > 1 Then

            ' The placeholders in vraimentEffacerCes are filled with the row count and the word
            ' "entretiens".
            If MessageBox.Show(String.Format(My.Resources.vraimentEffacerCes, dgvEntretien.SelectedRows.Count.ToString, "entretiens"), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

                For i As Integer = 0 To dgvEntretien.SelectedRows.Count - 1
                    ' SupprimerEntretien is called on the default detail instance without showing
                    ' it, once for each selected id.
                    FrmEntretienDetail.SupprimerEntretien(CInt(dgvEntretien.SelectedRows(i).Cells("numIdEntretien").Value))
                Next

                BtnRechercher_Click(btnRechercher, Nothing)

            End If

        ElseIf dgvEntretien.SelectedRows.Count > 0 Then

            FrmEntretienDetail.Close()
            FrmEntretienDetail.inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION
            FrmEntretienDetail.inputValeur = dgvEntretien.SelectedRows.Item(0).Cells.Item("numIdEntretien").Value

            FrmEntretienDetail.ShowDialog()

            ' Refresh du grid pour mise à jour des changements
            BtnRechercher_Click(btnRechercher, Nothing)

            FrmEntretienDetail.Dispose()
            FrmEntretienDetail = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Marks the task as done through the dialog in MODE_EFFECTUE. SelectionChanged enables this
    ''' only for a single selected to-do row.
    ''' </summary>
    Private Sub TsBtnEffectue_Click(sender As Object, e As EventArgs) Handles tsBtnEffectue.Click

        If dgvEntretien.SelectedRows.Count = 0 Then Exit Sub

        ' Sauvegarder l'ID de la ligne sélectionnée et le scroll actuel avant refresh automatique
        Dim idAfterRefresh As String = dgvEntretien.SelectedRows.Item(0).Cells("numIdEntretien").Value.ToString
        ' Saved before the refresh for the same reason as in Modify.
        Dim scrollAfterRefresh As Integer = dgvEntretien.FirstDisplayedScrollingRowIndex

        FrmEntretienDetail.Close()
        FrmEntretienDetail.inputModeOuverture = ConstantesCommunes.MODE_EFFECTUE
        FrmEntretienDetail.inputValeur = dgvEntretien.SelectedRows.Item(0).Cells.Item("numIdEntretien").Value
        FrmEntretienDetail.ShowDialog()

        ' Refresh du grid pour mise à jour des changements
        BtnRechercher_Click(btnRechercher, Nothing)

        FrmEntretienDetail.Dispose()
        FrmEntretienDetail = Nothing

        FonctionsPrideLio.ReSelectLigneEtScroll(dgvEntretien, "numIdEntretien", idAfterRefresh, scrollAfterRefresh)

    End Sub

    ''' <summary>
    ''' Also called directly at the end of AfficherRecherche. Several rows allow only deletion, one
    ''' row allows every action, and no row disables them all.
    ''' </summary>
    Private Sub DgvEntretien_SelectionChanged(sender As Object, e As EventArgs) Handles dgvEntretien.SelectionChanged

        If dgvEntretien.SelectedRows.Count > 1 Then

            ' Pas d'update multiple
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnEffectue.Enabled = False

            Exit Sub
        End If

        If dgvEntretien.SelectedRows.Count > 0 Then

            tsBtnModifier.Enabled = True
            tsBtnDupliquer.Enabled = True
            tsBtnSupprimer.Enabled = True

            ' Statut entretien
            If dgvEntretien.SelectedRows IsNot Nothing AndAlso dgvEntretien.SelectedRows.Count <> 0 Then
                If dgvEntretien.SelectedRows(0).Cells(statutEntretien.Name).Value IsNot Nothing Then
                    ' "Done" is offered only when the status cell equals the entretienAFaire
                    ' resource text, which is compared exactly.
                    If dgvEntretien.SelectedRows(0).Cells(statutEntretien.Name).Value.ToString = My.Resources.entretienAFaire Then
                        tsBtnEffectue.Enabled = True
                    Else
                        tsBtnEffectue.Enabled = False
                    End If
                Else
                    tsBtnEffectue.Enabled = False
                End If
            Else
                tsBtnEffectue.Enabled = False
            End If
        Else
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = False
            tsBtnEffectue.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Replaces the grid's text comparison. The date column is compared chronologically, and the
    ''' name and type columns fall back to the row dates when their texts are equal.
    ''' </summary>
    Private Sub DgvEntretien_SortCompare(sender As Object, e As DataGridViewSortCompareEventArgs) Handles dgvEntretien.SortCompare

        ' Colonne date
        If e.Column.Index = dateEntretien.Index Then

            Try

                ' The date cell holds formatted text, so it is parsed back. If either value cannot
                ' be parsed, the pair counts as equal.
                Dim date1 As Date = Convert.ToDateTime(e.CellValue1)
                Dim date2 As Date = Convert.ToDateTime(e.CellValue2)

                If date1 > date2 Then
                    e.SortResult = 1
                ElseIf date1 < date2 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 0
                End If

                date1 = Nothing
                date2 = Nothing

            Catch ex As Exception
                e.SortResult = 0
            End Try

            e.Handled = True

        End If

        ' Colonne nom
        If e.Column.Index = nomMat.Index Then

            ' String.Compare here is culture-aware and case-sensitive. For example, two rows with
            ' the same equipment name are then ordered by their task dates, earlier first when
            ' ascending.
            e.SortResult = String.Compare(e.CellValue1.ToString, e.CellValue2.ToString)
            If e.SortResult = 0 AndAlso e.Column.Index <> dateEntretien.Index Then
                Try

                    Dim date1 As Date = Convert.ToDateTime(dgvEntretien.Rows.Item(e.RowIndex1).Cells.Item(dateEntretien.Index).Value)
                    Dim date2 As Date = Convert.ToDateTime(dgvEntretien.Rows.Item(e.RowIndex2).Cells.Item(dateEntretien.Index).Value)

                    If date1 > date2 Then
                        e.SortResult = 1
                    ElseIf date1 < date2 Then
                        e.SortResult = -1
                    Else
                        e.SortResult = 0
                    End If

                    date1 = Nothing
                    date2 = Nothing

                Catch ex As Exception
                    e.SortResult = 0
                End Try
                e.Handled = True
            End If

        End If

        ' Product name: the same tie-break on the row dates.
        If e.Column.Index = nomProduit.Index Then

            e.SortResult = String.Compare(e.CellValue1.ToString, e.CellValue2.ToString)
            If e.SortResult = 0 AndAlso e.Column.Index <> dateEntretien.Index Then
                Try

                    Dim date1 As Date = Convert.ToDateTime(dgvEntretien.Rows.Item(e.RowIndex1).Cells.Item(dateEntretien.Index).Value)
                    Dim date2 As Date = Convert.ToDateTime(dgvEntretien.Rows.Item(e.RowIndex2).Cells.Item(dateEntretien.Index).Value)

                    If date1 > date2 Then
                        e.SortResult = 1
                    ElseIf date1 < date2 Then
                        e.SortResult = -1
                    Else
                        e.SortResult = 0
                    End If

                    date1 = Nothing
                    date2 = Nothing

                Catch ex As Exception
                    e.SortResult = 0
                End Try
                e.Handled = True
            End If

        End If

        ' Aquarium name: the same tie-break on the row dates.
        If e.Column.Index = nomAqua.Index Then

            e.SortResult = String.Compare(e.CellValue1.ToString, e.CellValue2.ToString)
            If e.SortResult = 0 AndAlso e.Column.Index <> dateEntretien.Index Then
                Try

                    Dim date1 As Date = Convert.ToDateTime(dgvEntretien.Rows.Item(e.RowIndex1).Cells.Item(dateEntretien.Index).Value)
                    Dim date2 As Date = Convert.ToDateTime(dgvEntretien.Rows.Item(e.RowIndex2).Cells.Item(dateEntretien.Index).Value)

                    If date1 > date2 Then
                        e.SortResult = 1
                    ElseIf date1 < date2 Then
                        e.SortResult = -1
                    Else
                        e.SortResult = 0
                    End If

                    date1 = Nothing
                    date2 = Nothing

                Catch ex As Exception
                    e.SortResult = 0
                End Try
                e.Handled = True
            End If

        End If

        ' Colonne Type

        If e.Column.Index = typeEntretien.Index Then

            ' Translated type: the same tie-break on the row dates.
            e.SortResult = String.Compare(e.CellValue1.ToString, e.CellValue2.ToString)
            If e.SortResult = 0 AndAlso e.Column.Index <> dateEntretien.Index Then
                Try

                    Dim date1 As Date = Convert.ToDateTime(dgvEntretien.Rows.Item(e.RowIndex1).Cells.Item(dateEntretien.Index).Value)
                    Dim date2 As Date = Convert.ToDateTime(dgvEntretien.Rows.Item(e.RowIndex2).Cells.Item(dateEntretien.Index).Value)

                    If date1 > date2 Then
                        e.SortResult = 1
                    ElseIf date1 < date2 Then
                        e.SortResult = -1
                    Else
                        e.SortResult = 0
                    End If

                    date1 = Nothing
                    date2 = Nothing

                Catch ex As Exception
                    e.SortResult = 0
                End Try
                e.Handled = True
            End If

        End If


    End Sub

    ''' <summary>
    ''' Opens the dialog in duplication mode on the first selected row. The copy appears once the
    ''' grid is refreshed.
    ''' </summary>
    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click

        ' Dupliquer la sélection courante
        If dgvEntretien.SelectedRows.Count <> 0 Then
            FrmEntretienDetail.Close()
            ' Form
            FrmEntretienDetail.inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION
            FrmEntretienDetail.inputValeur = dgvEntretien.SelectedRows.Item(0).Cells.Item("numIdEntretien").Value
            FrmEntretienDetail.ShowDialog()

            ' Refresh du grid pour mise à jour des changements
            BtnRechercher_Click(btnRechercher, Nothing)

            FrmEntretienDetail.Dispose()
            FrmEntretienDetail = Nothing

        End If

    End Sub

    ''' <summary>
    ''' RefreshData : utilisé pour rafraichir aquarium, matériel ou produit dans la grille
    ''' </summary>
    ''' <param name="objet"></param>
    Public Sub RefreshData(ByVal objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData

        ' Grille de résultats
        Dim i As Integer

        Dim aquas() As DataRow
        Dim mats() As DataRow
        Dim produits() As DataRow

        ' Part of IFormBase. It refreshes the names shown from the ids stored in each row's
        ' aquarium, equipment and product cells, without running a new search. An empty id blanks
        ' the name. The aquarium cell holds the task's own numIdAqua, so the name it gets can
        ' differ from the one AfficherRecherche resolved.
        For i = 0 To dgvEntretien.RowCount - 1

            If dgvEntretien.Rows.Item(i).Cells(numIdAqua.Name).Value.ToString = String.Empty Then
                dgvEntretien.Rows.Item(i).Cells(nomAqua.Name).Value = String.Empty
            Else
                aquas = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & dgvEntretien.Rows.Item(i).Cells(numIdAqua.Name).Value.ToString)
                dgvEntretien.Rows.Item(i).Cells(nomAqua.Name).Value = aquas(0).Item("nom").ToString
            End If

            If dgvEntretien.Rows.Item(i).Cells(numIdMat.Name).Value.ToString = String.Empty Then
                dgvEntretien.Rows.Item(i).Cells(nomMat.Name).Value = String.Empty
            Else
                mats = mainForm.Bdd1.Materiel.Select("numIdMat=" & dgvEntretien.Rows.Item(i).Cells(numIdMat.Name).Value.ToString)
                dgvEntretien.Rows.Item(i).Cells(nomMat.Name).Value = mats(0).Item("nom").ToString
            End If

            If dgvEntretien.Rows.Item(i).Cells(numIdProduit.Name).Value.ToString = String.Empty Then
                dgvEntretien.Rows.Item(i).Cells(nomProduit.Name).Value = String.Empty
            Else
                produits = mainForm.Bdd1.Produit.Select("numIdProduit=" & dgvEntretien.Rows.Item(i).Cells(numIdProduit.Name).Value.ToString)
                dgvEntretien.Rows.Item(i).Cells(nomProduit.Name).Value = produits(0).Item("nom").ToString
            End If

        Next

    End Sub

    ''' <summary>
    ''' Each context-menu item follows its toolbar button's Enabled state, so SelectionChanged only
    ''' needs to set the buttons.
    ''' </summary>
    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        tsmiAjouter.Enabled = tsBtnAjouter.Enabled
    End Sub

    Private Sub TsBtnModifier_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnModifier.EnabledChanged
        tsmiModifier.Enabled = tsBtnModifier.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        tsmiSupprimer.Enabled = tsBtnSupprimer.Enabled
    End Sub

    Private Sub TsBtnTransfert_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnEffectue.EnabledChanged
        tsmiEffectue.Enabled = tsBtnEffectue.Enabled
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    ''' <summary>
    ''' The menu items forward their clicks to the toolbar buttons, so each action is written once.
    ''' </summary>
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

    Private Sub TsmiEffectue_Click(sender As Object, e As EventArgs) Handles tsmiEffectue.Click
        tsBtnEffectue.PerformClick()
    End Sub

    ''' <summary>
    ''' A right-click on a data cell makes it current before the context menu opens. This moves the
    ''' selection, so SelectionChanged updates the buttons and menu items for that row.
    ''' </summary>
    Private Sub DgvEntretien_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvEntretien.CellMouseDown

        ' Capter le clic droit et sélectionner la cellule où il se trouve...
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso (e.ColumnIndex >= 0 And e.RowIndex >= 0) Then
            dgvEntretien.CurrentCell = dgvEntretien.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If

    End Sub

End Class
