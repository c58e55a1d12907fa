' Lists the active clients of mainForm.Bdd1 in a grid, filtered by a name search and showing, for
' each client, the ids and names of the aquariums in their active attributions. AfficheListe is
' the single routine that rebuilds the grid, and every action ends by calling it: load, search,
' reset, RefreshData and each toolbar command. Add, modify, duplicate, single delete and
' favourites open frmClientDetail modally in a given mode with the selected client id, then drop
' that form. The attribution commands do the same with frmAquaListe and frmAttributionListe. Grid
' selection decides which toolbar buttons are enabled, and the context menu items copy those
' states and forward their clicks to the buttons.
Imports Obmetor.Common

Public Class frmClientListe
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    Private sortedColumn As DataGridViewColumn

    ''' <summary>
    ''' Starts with an empty search so the first display shows every active client.
    ''' </summary>
    Private Sub FrmClientListe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtRch.Text = String.Empty
        Me.AfficheListe(txtRch.Text)
    End Sub

    ''' <summary>
    ''' Every call to frmClientDetail follows one pattern: close any earlier instance, set the mode
    ''' and the input values, show it modally, rebuild the list, then dispose the form and clear the
    ''' reference so it is not reused.
    ''' </summary>
    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click
        frmClientDetail.Close()
        frmClientDetail.inputModeOuverture = MODE_CREATION
        frmClientDetail.ShowDialog()
        Me.AfficheListe(txtRch.Text)
        frmClientDetail.Dispose()
        frmClientDetail = Nothing
    End Sub


    ''' <summary>
    ''' The id and the first visible row are read before the dialog opens, because AfficheListe
    ''' clears and refills the grid. Without them ReSelectLigneEtScroll could not put the edited
    ''' client back under the cursor at the same scroll position.
    ''' </summary>
    Private Sub TsBtnModifier_Click(sender As Object, e As EventArgs) Handles tsBtnModifier.Click
        If dgvClient.SelectedRows.Count <> 0 Then
            Dim valRech As String = dgvClient.SelectedRows(0).Cells("numIdClient").Value.ToString
            Dim numLigneScroll As Integer = dgvClient.FirstDisplayedScrollingRowIndex

            frmClientDetail.Close()
            frmClientDetail.inputModeOuverture = MODE_MODIFICATION
            frmClientDetail.inputValeur = dgvClient.SelectedRows(0).Cells("numIdClient").Value.ToString
            frmClientDetail.ShowDialog()
            Me.AfficheListe(txtRch.Text)
            frmClientDetail.Dispose()
            frmClientDetail = Nothing
            ReSelectLigneEtScroll(dgvClient, "numIdClient", valRech, numLigneScroll)
        End If
    End Sub

    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Index -1 means a header cell, so double clicks on headers do nothing. Any other cell acts
    ''' like the Modify button.
    ''' </summary>
    Private Sub DgvClient_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvClient.CellDoubleClick
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then
            Me.TsBtnModifier_Click(dgvClient, Nothing)
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds the grid from the data tables on each call. It keeps the current sort, recounts the
    ''' rows in the group box title and resets the selection to the first row.
    ''' </summary>
    Private Sub AfficheListe(ByVal rch As String)
        Dim sortedColumn As DataGridViewColumn
        Dim sortedOrder As SortOrder

        ' Rows are added back in table order, so the column and direction captured here are
        ' applied again once the loop has finished.
        sortedColumn = dgvClient.SortedColumn
        sortedOrder = dgvClient.SortOrder

        ' Only clients whose statut is 'Actif' are ever listed, whatever the search text.
        Dim dataResultats() As DataRow = mainForm.Bdd1.Client.Select("statut='Actif'")
        Dim dataResultatsAttributions() As DataRow
        Dim idAquas As String = String.Empty
        Dim dataResultatsAquas() As DataRow
        Dim nomAquas As String = String.Empty

        dgvClient.Rows.Clear()
        For i As Integer = 0 To dataResultats.Length - 1
            idAquas = String.Empty
            nomAquas = String.Empty

            ' The match ignores case and surrounding spaces and looks for the text anywhere in
            ' nom. For example " Dup " becomes "dup" and matches "Dupont". A blank search lets
            ' every row through.
            If dataResultats(i)("nom").ToString.ToLower.Contains(rch.Trim.ToLower) OrElse rch.Trim = String.Empty Then

                ' The filter is built as text, using the numIdClient column name as the field
                ' name. Only active attributions of this client are kept.
                dataResultatsAttributions = mainForm.Bdd1.AttributionClient.Select("numIdClient=" + dataResultats(i)(numIdClient.Name).ToString + " and statut='Actif'")
                If dataResultatsAttributions.Length = 0 Then
                    idAquas = String.Empty
                Else
                    ' The aquarium ids are joined with "-". For example attributions to aquariums
                    ' 4 and 7 give "4-7", and this string is shown as it is in the grid.
                    For j As Integer = 0 To dataResultatsAttributions.Length - 1
                        If j > 0 Then
                            idAquas += "-"
                        End If
                        idAquas += dataResultatsAttributions(j)("numIdAqua").ToString
                    Next
                End If

                If idAquas <> String.Empty Then
                    ' The joined ids are split again so each aquarium name can be looked up. With
                    ' "4-7" this gives the name of 4, then " - ", then the name of 7.
                    Dim tableauAquas() As String = idAquas.Split("-"c)
                    For k As Integer = 0 To tableauAquas.Length - 1
                        dataResultatsAquas = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + tableauAquas(k))
                        If k > 0 Then
                            nomAquas += " - "
                        End If
                        nomAquas += dataResultatsAquas(0)("nom").ToString
                    Next
                Else
                    nomAquas = String.Empty
                End If

                ' The order of the values must match the order of the grid columns. The comment is
                ' turned from RTF to plain text before it is shown.
                dgvClient.Rows.Add(dataResultats(i)("numIdClient"), dataResultats(i)("civilite"), dataResultats(i)("nom"), dataResultats(i)("prenom"), dataResultats(i)("adresse"), dataResultats(i)("adresseSuite"), dataResultats(i)("codePostal"), dataResultats(i)("ville"), dataResultats(i)("pays"), dataResultats(i)("telFixe"), dataResultats(i)("telMobile"), dataResultats(i)("fax"), dataResultats(i)("email"), RtfToTxt(dataResultats(i)("commentaire").ToString), dataResultats(i)("statut"), idAquas, nomAquas)
            End If
        Next

        ' Only counts above one use the plural word. For example 3 rows give "3 " plus
        ' clientPluriel, while 0 or 1 row uses clientSingulier.
        If dgvClient.RowCount > 1 Then
            gbxListeClients.Text = dgvClient.RowCount.ToString & " " & My.Resources.clientPluriel
        Else
            gbxListeClients.Text = dgvClient.RowCount.ToString & " " & My.Resources.clientSingulier
        End If

        ' When no column has been sorted yet, as on the first load, the list is sorted by nom in
        ' ascending order.
        If sortedColumn Is Nothing Then
            dgvClient.Sort(dgvClient.Columns(colnom.Name), System.ComponentModel.ListSortDirection.Ascending)
        Else
            If sortedOrder = SortOrder.Descending Then
                dgvClient.Sort(sortedColumn, System.ComponentModel.ListSortDirection.Descending)
            Else
                dgvClient.Sort(sortedColumn, System.ComponentModel.ListSortDirection.Ascending)
            End If
        End If

        ' Any exception while resetting the selection is ignored, so the refresh still reaches the
        ' button update below.
        Try
            dgvClient.ClearSelection()
            If dgvClient.Rows.Count > 0 Then
                dgvClient.Rows(0).Selected = True
            End If
        Catch ex As Exception

        End Try

        ' Called directly so the button states always match the selection left by the rebuild,
        ' even if no SelectionChanged event was raised.
        DgvClient_SelectionChanged(dgvClient, New EventArgs)
    End Sub


    ''' <summary>
    ''' With several rows selected only Delete stays enabled. With one row, Modify, Duplicate,
    ''' Delete and Attribution are enabled, and with none all four are disabled. The matching menu
    ''' items follow through the EnabledChanged handlers below.
    ''' </summary>
    Private Sub DgvClient_SelectionChanged(sender As Object, e As EventArgs) Handles dgvClient.SelectionChanged
        If dgvClient.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnAttribution.Enabled = False
        ElseIf dgvClient.SelectedRows.Count > 0 Then
            tsBtnModifier.Enabled = True
            tsBtnDupliquer.Enabled = True
            tsBtnSupprimer.Enabled = True
            tsBtnAttribution.Enabled = True
        Else
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = False
            tsBtnAttribution.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' A multiple selection is deleted here after one confirmation. A single row goes through
    ''' frmClientDetail in deletion mode instead.
    ''' </summary>
    Private Sub TsBtnSupprimer_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimer.Click
        Dim message As String
        Dim cpt As Integer
        Dim msgRetour As DialogResult

        If dgvClient.SelectedRows.Count > 1 Then
            message = My.Resources.vraimentEffacerCes
            cpt = dgvClient.SelectedRows.Count
            ' The resource text is filled with the selected count and the plural word, for example
            ' 3 and clientPluriel.
            msgRetour = MessageBox.Show(String.Format(message, cpt.ToString, My.Resources.clientPluriel), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If msgRetour = Windows.Forms.DialogResult.Yes Then
                ' The count is reused as the last index of a loop that starts at zero, so 3
                ' selected rows give indices 0 to 2.
                cpt = dgvClient.SelectedRows.Count - 1

                For i As Integer = 0 To cpt
                    frmClientDetail.SupprimerClient(CInt(dgvClient.SelectedRows(i).Cells("numIdClient").Value))
                Next
                ' The list is rebuilt only once, after every selected client has been passed to
                ' SupprimerClient.
                Me.AfficheListe(txtRch.Text)
            End If

        ElseIf dgvClient.SelectedRows.Count > 0 Then
            frmClientDetail.Close()
            frmClientDetail.inputModeOuverture = MODE_SUPPRESSION
            frmClientDetail.inputValeur = dgvClient.SelectedRows(0).Cells("numIdClient").Value.ToString
            frmClientDetail.ShowDialog()
            Me.AfficheListe(txtRch.Text)
            frmClientDetail.Dispose()
            frmClientDetail = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Each change to the search text rebuilds the whole list, so filtering happens as the user
    ''' types.
    ''' </summary>
    Private Sub TxtRch_TextChanged(sender As Object, e As EventArgs) Handles txtRch.TextChanged
        Me.AfficheListe(txtRch.Text)
    End Sub

    Private Sub BtnReinitialiser_Click(sender As Object, e As EventArgs) Handles btnReinitialiser.Click
        txtRch.Text = String.Empty
        Me.AfficheListe(txtRch.Text)
    End Sub

    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click
        If dgvClient.SelectedRows.Count <> 0 Then
            frmClientDetail.Close()
            frmClientDetail.inputModeOuverture = MODE_DUPLICATION
            frmClientDetail.inputValeur = dgvClient.SelectedRows(0).Cells("numIdClient").Value.ToString
            frmClientDetail.ShowDialog()
            Me.AfficheListe(txtRch.Text)
            frmClientDetail.Dispose()
            frmClientDetail = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Same open, refresh and release pattern as the other commands, with frmClientDetail opened in
    ''' favourites mode.
    ''' </summary>
    Private Sub TsBtnFavoris_Click(sender As Object, e As EventArgs)
        If dgvClient.SelectedRows.Count <> 0 Then
            frmClientDetail.Close()
            frmClientDetail.inputModeOuverture = MODE_FAVORIS
            frmClientDetail.inputValeur = dgvClient.SelectedRows(0).Cells("numIdClient").Value.ToString
            frmClientDetail.ShowDialog()
            Me.AfficheListe(txtRch.Text)
            frmClientDetail.Dispose()
            frmClientDetail = Nothing
        End If
    End Sub

    Private Sub ChkAfficherFavoris_CheckedChanged(sender As Object, e As EventArgs)
        Me.AfficheListe(txtRch.Text)
    End Sub

    ''' <summary>
    ''' The objet argument is ignored. The list is simply rebuilt with the current search text.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
        AfficheListe(txtRch.Text)
    End Sub


    ''' <summary>
    ''' Runs only with exactly one row selected. It opens frmAquaListe in selection mode for that
    ''' client, then rebuilds the list and restores the selection and scroll position, the same way
    ''' as Modify.
    ''' </summary>
    Private Sub AjouterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsBtnAjouterAttribution.Click
        If dgvClient.SelectedRows.Count = 1 Then
            Dim valRech As String = dgvClient.SelectedRows(0).Cells(numIdClient.Name).Value.ToString
            Dim numLigneScroll As Integer = dgvClient.FirstDisplayedScrollingRowIndex
            ' Appel du formulaire 
            frmAquaListe.Close()
            frmAquaListe.inputModeOuverture = MODE_SELECTION
            frmAquaListe.inputNumIdClient = dgvClient.SelectedRows(0).Cells(numIdClient.Name).Value.ToString
            frmAquaListe.ShowDialog()
            Me.AfficheListe(txtRch.Text)
            frmAquaListe.Dispose()
            frmAquaListe = Nothing
            ReSelectLigneEtScroll(dgvClient, numIdClient.Name, valRech, numLigneScroll)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as adding an attribution, but through frmAttributionListe for the selected client.
    ''' </summary>
    Private Sub SupprimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimerAttribution.Click
        If dgvClient.SelectedRows.Count = 1 Then
            Dim valRech As String = dgvClient.SelectedRows(0).Cells(numIdClient.Name).Value.ToString
            Dim numLigneScroll As Integer = dgvClient.FirstDisplayedScrollingRowIndex
            ' Appel du formulaire 
            frmAttributionListe.Close()
            frmAttributionListe.inputModeOuverture = MODE_SELECTION
            frmAttributionListe.inputNumIdClient = dgvClient.SelectedRows(0).Cells(numIdClient.Name).Value.ToString
            frmAttributionListe.ShowDialog()
            Me.AfficheListe(txtRch.Text)
            frmAttributionListe.Dispose()
            frmAttributionListe = Nothing
            ReSelectLigneEtScroll(dgvClient, numIdClient.Name, valRech, numLigneScroll)
        End If
    End Sub

    ''' <summary>
    ''' Each of these handlers copies a toolbar button's Enabled state to its menu item, so
    ''' SelectionChanged only needs to set the buttons.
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

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        tsmiDupliquer.Enabled = tsBtnDupliquer.Enabled
    End Sub

    Private Sub TsBtnAttribution_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAttribution.EnabledChanged
        tsmiAttribution.Enabled = tsBtnAttribution.Enabled
    End Sub

    Private Sub TsBtnAjouterAttribution_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouterAttribution.EnabledChanged
        tsmiAjouterAttribution.Enabled = tsBtnAjouterAttribution.Enabled
    End Sub

    Private Sub TsBtnSupprimerAttribution_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimerAttribution.EnabledChanged
        tsmiSupprimerAttribution.Enabled = tsBtnSupprimerAttribution.Enabled
    End Sub

    ''' <summary>
    ''' Menu items forward their clicks to the toolbar buttons, so each command is written only
    ''' once.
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

    Private Sub TsmiAjouterAttribution_Click(sender As Object, e As EventArgs) Handles tsmiAjouterAttribution.Click
        tsBtnAjouterAttribution.PerformClick()
    End Sub

    Private Sub TsmiSupprimerAttribution_Click(sender As Object, e As EventArgs) Handles tsmiSupprimerAttribution.Click
        tsBtnSupprimerAttribution.PerformClick()
    End Sub

    ''' <summary>
    ''' A right click on a data cell makes that cell current before the context menu is used. Clicks
    ''' on headers, where the index is below zero, are ignored.
    ''' </summary>
    Private Sub DgvClient_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvClient.CellMouseDown
        If (e.Button = MouseButtons.Right) AndAlso (e.ColumnIndex >= 0 And e.RowIndex >= 0) Then
            dgvClient.CurrentCell = dgvClient.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub

    Private Sub TsBtnAttribution_Click(sender As Object, e As EventArgs) Handles tsBtnAttribution.Click

    End Sub
End Class
