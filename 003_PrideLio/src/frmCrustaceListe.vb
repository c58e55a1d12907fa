' Lists crustaceans whose status is active or dead, optionally limited to one aquarium, in a grid
' that can be sorted or grouped by any column. AfficheListe rebuilds a string-based table from the
' shared data source, binds it to the grid, reapplies the previous sort through Sort and then
' refreshes button states through DgvCrustace_SelectionChanged. Toolbar buttons and their matching
' menu items open the detail or transfer dialogs as default form instances, then reload the list
' after the dialog closes. Sort records the last column and direction in form fields and in the
' grid's group template, and AfficheListe reads them back so each reload keeps the user's
' ordering.
Imports Obmetor.Common

Public Class frmCrustaceListe
    Implements PrideLio.Presentation.IFormBase

    'Pour le tri
    Private prevColIndex As Integer = -1
    ''' <summary>
    ''' Together with prevColIndex, which stays at -1 until the first sort, this remembers the last
    ''' sort so that a second click on the same header can toggle the direction.
    ''' </summary>
    Private prevSortDirection As ComponentModel.ListSortDirection = ComponentModel.ListSortDirection.Ascending
    ''' <summary>
    ''' Used as the remembered sort column only when grouping is turned off; with grouping on, the
    ''' group template column plays that role instead.
    ''' </summary>
    Private sortedColumn As DataGridViewColumn ' Colonne de tri
    ' State icons loaded once and shared by every row of every reload.
    Private ReadOnly imgServiceOK As System.Drawing.Image = My.Resources.ServiceOK
    Private ReadOnly imgServiceKO As System.Drawing.Image = My.Resources.ServiceKO

    Public inputModeOuverture As String = String.Empty 'Spécifie si l'utilisation du formulaire est en consultation, ajout ou modification
    Public inputNumIdAqua As String = String.Empty      'numIdAqua passé en paramètre lors de l'appel de la Form permettant ainsi de n'afficher que les éléments de cet aquarium

    Private Sub FrmCrustaceListe_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Obmetor.Common.FonctionsCommunes.ExecuteShellWiki("Crustacés", String.Empty)
    End Sub

    Private Sub FrmCrustaceListe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If inputNumIdAqua <> String.Empty Then
            ' inputNumIdAqua goes unquoted into a numeric filter, and (0) requires a matching
            ' aquarium row, or the indexer throws.
            Dim nomAquarium As String = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0)("nom").ToString
            Me.Text = Me.Text & " " & My.Resources.aquarium & " " & nomAquarium & ")"
        Else
            ' With no aquarium given there is no source aquarium for a transfer, so the button is
            ' hidden; TsBtnTransfert_EnabledChanged also checks Available so the menu item follows
            ' suit.
            tsBtnTransfert.Visible = False  'Fonctionnalité de transfert désactivée car appelée sans indiquer un numIdAqua
        End If
        AfficheListe()
    End Sub



    Private Sub TsBtnQuitter_Click(sender As Object, e As EventArgs) Handles tsBtnQuitter.Click
        Me.Close()
    End Sub

    Private Sub TsBtnModifier_Click(sender As Object, e As EventArgs) Handles tsBtnModifier.Click
        If Me.dgvCrustace.SelectedRows.Count <> 0 Then
            ' The id and scroll position are captured before the dialog because AfficheListe
            ' rebinds the grid and loses the selection; they are used afterwards to reselect the
            ' same crustacean.
            Dim numIdSelection As String = Me.dgvCrustace.SelectedRows(0).Cells("numIdCrustace").Value.ToString
            Dim premiereLigneAffichee As Integer = Me.dgvCrustace.FirstDisplayedScrollingRowIndex
            frmCrustaceDetail.Close()
            frmCrustaceDetail.inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION
            frmCrustaceDetail.inputValeur = Me.dgvCrustace.SelectedRows(0).Cells("numIdCrustace").Value.ToString
            frmCrustaceDetail.ShowDialog()
            AfficheListe()
            frmCrustaceDetail.Dispose()
            ' Assigning Nothing to the default form instance makes the next reference create a new
            ' one, so each dialog opening starts from fresh input fields.
            frmCrustaceDetail = Nothing     'Libération mémoire
            FonctionsPrideLio.ReSelectLigneEtScrollDataGridViewGroup(Me.dgvCrustace, "numIdCrustace", numIdSelection, premiereLigneAffichee)
        End If
    End Sub

    Private Sub DgvCrustaceCellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCrustace.CellDoubleClick
        ' Index -1 means a header cell, so double-clicks on headers do not open the editor.
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 Then
            TsBtnModifier_Click(dgvCrustace, Nothing)
        End If
    End Sub

    Private Sub DgvCrustace_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCrustace.CellClick
        ' Always asks for Ascending; Sort itself turns this into Descending when the same column
        ' is clicked again.
        If e.RowIndex < 0 AndAlso e.ColumnIndex >= 0 Then
            ' click in column header
            Sort(e.ColumnIndex, ComponentModel.ListSortDirection.Ascending, False)
        End If
    End Sub

    ''' <summary>
    ''' forceSort keeps the requested direction even on the same column, which AfficheListe needs to
    ''' restore a sort exactly. Example: clicking column 3 on a fresh form gives Ascending, because
    ''' prevColIndex is -1; clicking it again toggles to Descending; a later forced Sort(3,
    ''' Descending, True) stays Descending.
    ''' </summary>
    Private Sub Sort(ByVal columnIndex As Integer, ByVal listSortDirectionCol As System.ComponentModel.ListSortDirection, forceSort As Boolean)
        Dim listSortDirection As ComponentModel.ListSortDirection = listSortDirectionCol
        If columnIndex = prevColIndex Then
            ' toggle sort order
            If Not forceSort Then
                listSortDirection = If(prevSortDirection = ComponentModel.ListSortDirection.Descending, ComponentModel.ListSortDirection.Ascending, ComponentModel.ListSortDirection.Descending)
            End If
        Else
            ' Supprime le triangle du tri actuel
            Try
                ' On the first sort prevColIndex is -1, so the indexer throws; the empty Catch
                ' just skips clearing a glyph that does not exist.
                Me.dgvCrustace.Columns(prevColIndex).HeaderCell.SortGlyphDirection = SortOrder.None
            Catch ex As Exception
            End Try
        End If

        prevColIndex = columnIndex
        prevSortDirection = listSortDirection

        If ConstantesCommunes.GROUPER_LISTES_CRUSTACES Then
            'Groupement des lignes par colonne cliquée dans l'entête et par ordre de tri demandé par le clic sur la colonne d'entête
            Me.dgvCrustace.GroupTemplate.Column = Me.dgvCrustace.Columns(columnIndex)
        Else
            ' Stocke la colonne cliquée
            sortedColumn = Me.dgvCrustace.Columns(columnIndex)
        End If
        ' The direction is stored here even when grouping is off, because AfficheListe reads it
        ' back from GroupTemplate.SortOrder on each reload.
        Me.dgvCrustace.GroupTemplate.SortOrder = listSortDirection

        'ajout pour que le tri prenne bien en compte les dates (par défaut c'est en "Chaine" donc tri vraiment pas correct et ajout par rapport constantes
        If columnIndex = Me.dateAchat.Index OrElse columnIndex = Me.colDatDeces.Index Then
            Me.dgvCrustace.Sort(New DataRowComparer(columnIndex, listSortDirection, "date"))
        ElseIf columnIndex = Me.prix.Index OrElse columnIndex = Me.taille.Index Then
            Me.dgvCrustace.Sort(New DataRowComparer(columnIndex, listSortDirection, "integer"))
        ElseIf columnIndex = Me.colEtat.Index Then
            'Tri sur la colonne d'état pour le crustace : on utilise la colonne colEtatString : prendre en compte l'état et les dates de décès  
            If ConstantesCommunes.GROUPER_LISTES_CRUSTACES Then
                ' The state column holds an image, so grouping and sorting use the text state
                ' column instead; AfficheListe maps that column back to colEtat before re-sorting.
                Me.dgvCrustace.GroupTemplate.Column = Me.colEtatString
            End If
            Me.dgvCrustace.Sort(New DataRowComparer(Me.colEtatString.Index, listSortDirection, "string"))
        Else  'Tri sur toutes les autres colonnes
            Me.dgvCrustace.Sort(New DataRowComparer(columnIndex, listSortDirection, "string"))
        End If

        If listSortDirection = ComponentModel.ListSortDirection.Ascending Then
            Me.dgvCrustace.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
        Else
            Me.dgvCrustace.Columns(columnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
        End If
    End Sub

    Private Sub TsBtnAjouter_Click(sender As Object, e As EventArgs) Handles tsBtnAjouter.Click
        frmCrustaceDetail.Close()
        frmCrustaceDetail.inputModeOuverture = ConstantesCommunes.MODE_CREATION
        ' The current aquarium is passed on, so a new crustacean added from a filtered list is
        ' created in that aquarium.
        frmCrustaceDetail.inputNumIdAqua = inputNumIdAqua
        frmCrustaceDetail.ShowDialog()
        AfficheListe()
        frmCrustaceDetail.Dispose()
        frmCrustaceDetail = Nothing     'Libération mémoire
    End Sub

    Private Sub AfficheListe()
        ' The sort column and direction are read before rebinding, so the same ordering can be
        ' applied to the new rows at the end of this method.
        Dim colToSort As DataGridViewColumn = Me.dgvCrustace.GroupTemplate.Column
        If colToSort Is Nothing AndAlso Not ConstantesCommunes.GROUPER_LISTES_CRUSTACES Then colToSort = sortedColumn
        ' Sort redirects colEtat to colEtatString; mapping it back here makes the re-sort take the
        ' colEtat branch again and keep the grouping on the state text.
        If colToSort IsNot Nothing AndAlso colToSort.Name = Me.colEtatString.Name Then colToSort = Me.colEtat
        Dim senTri As ComponentModel.ListSortDirection = Me.dgvCrustace.GroupTemplate.SortOrder
        Dim row() As DataRow
        If inputNumIdAqua <> String.Empty Then
            ' Only rows with status Actif or Mort are shown; any other status is left out of the
            ' list.
            row = mainForm.Bdd1.Crustace.Select("(statut ='Actif' or statut='Mort') and numIdAqua ='" & inputNumIdAqua & "'")
        Else
            row = mainForm.Bdd1.Crustace.Select("statut ='Actif' or statut='Mort'")  'Sélection de tous les crustacés
        End If

        Dim nomAqua As String = String.Empty
        Dim nomMag As String = String.Empty
        Dim imgAqua As System.Drawing.Image

        Dim DSExtract As New DataSet
        ' Builds a table with one column per grid column, using the same names and captions. Every
        ' column is String except colEtat, which is Object so that it can carry the state image.
        Dim tableExtract As DataTable = DSExtract.Tables.Add("table")
        Dim LstColOrigine As New List(Of DataGridViewColumn)
        For Each col As DataGridViewColumn In Me.dgvCrustace.Columns
            Dim colExtract As DataColumn
            If col.Name = Me.colEtat.Name Then
                colExtract = New DataColumn(col.Name, GetType(Object), Nothing, MappingType.Element)
            Else
                colExtract = New DataColumn(col.Name, GetType(String), Nothing, MappingType.Element)
            End If
            colExtract.Caption = col.HeaderText
            tableExtract.Columns.Add(colExtract)
            ' The original column objects are kept so that their visibility, width and alignment
            ' can be copied back by name after binding.
            LstColOrigine.Add(col)
        Next

        For i As Integer = 0 To row.Length - 1
            ' Each crustacean must point to an existing store and aquarium; if there is none, (0)
            ' throws and the whole load stops.
            nomMag = mainForm.Bdd1.Magasin.Select("numIdMag=" & row(i)("numIdMag").ToString)(0)("nom").ToString
            nomAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & row(i)("numIdAqua").ToString)(0)("nom").ToString
            If row(i)("statut").ToString = "Actif" Then 'Image d'icône dynamique en fonction du statut
                imgAqua = imgServiceOK   'dgv
                ' The Tag is set on the shared image and read immediately below into the state
                ' text column, which is what sorting, grouping and the tooltip use.
                imgAqua.Tag = "Vivant"  'pour la mise en forme conditionnelle
            Else
                imgAqua = imgServiceKO
                imgAqua.Tag = "Mort/retiré"  'pour la mise en forme conditionnelle
            End If
            ' Values are added by position, so their order here must match the order of the grid
            ' columns that defined tableExtract; inserting a grid column means inserting a value
            ' at the same place.
            tableExtract.Rows.Add(row(i)("numIdCrustace"), imgAqua, imgAqua.Tag.ToString, row(i)("numIdMag"), nomMag, row(i)("numIdAqua"), nomAqua, row(i)("nom"), FonctionsPrideLio.IndetermineeTraduction(row(i)("nomSci").ToString),
                                        FonctionsPrideLio.SexeTraduction(row(i)("sexe").ToString), row(i)("taille"), row(i)("prix"), Obmetor.Common.FonctionsCommunes.SetDate(row(i)("dateAchat").ToString, ConstantesCommunes.CURRENT_CULTURE_UI), row(i)("causeDeces").ToString, Obmetor.Common.FonctionsCommunes.SetDate(row(i)("dateDeces").ToString, ConstantesCommunes.CURRENT_CULTURE_UI), Obmetor.Common.FonctionsCommunes.RtfToTxt(row(i)("commentaire").ToString), row(i)("statut"))
        Next i
        dgvCrustace.BindData(DSExtract, "table")

        'Renommage des entetes
        For Each col As DataColumn In tableExtract.Columns
            Me.dgvCrustace.Columns(col.ColumnName).HeaderText = col.Caption
        Next
        'Réaffectation des différentes propriétés des colonnes
        For Each colOrigine As DataGridViewColumn In LstColOrigine
            Me.dgvCrustace.Columns(colOrigine.Name).Visible = colOrigine.Visible
            Me.dgvCrustace.Columns(colOrigine.Name).AutoSizeMode = colOrigine.AutoSizeMode
            Me.dgvCrustace.Columns(colOrigine.Name).Width = colOrigine.Width
            Me.dgvCrustace.Columns(colOrigine.Name).MinimumWidth = colOrigine.MinimumWidth
            Me.dgvCrustace.Columns(colOrigine.Name).DefaultCellStyle.Alignment = colOrigine.DefaultCellStyle.Alignment
        Next

        ' Counts of 0 and 1 both use the singular label; only 2 or more use the plural.
        If Me.dgvCrustace.RowCount > 1 Then
            Me.gbxListeCrustace.Text = Me.dgvCrustace.RowCount.ToString & " " & My.Resources.crustacePluriel
        Else
            Me.gbxListeCrustace.Text = Me.dgvCrustace.RowCount.ToString & " " & My.Resources.crustaceSingulier
        End If

        'Gestion du tri déclaré au format 'Colonne du DGV',Sens du tri,
        If colToSort Is Nothing Then
            Sort(nomSci.Index, ComponentModel.ListSortDirection.Ascending, True)
        ElseIf senTri = ComponentModel.ListSortDirection.Descending Then
            Sort(colToSort.Index, ComponentModel.ListSortDirection.Descending, True)
        Else
            Sort(colToSort.Index, ComponentModel.ListSortDirection.Ascending, True)
        End If


        Try
            ' Binding selects the first row automatically; clearing and then selecting row 0
            ' explicitly leaves exactly one row selected, and an empty grid is left with no
            ' selection.
            Me.dgvCrustace.ClearSelection() 'Désélectionne toutes les lignes (notamment la 1ère lignes automatique)
            If Me.dgvCrustace.Rows.Count > 0 Then Me.dgvCrustace.Rows(0).Selected = True 'Re-sélection de la 1ère ligne
        Catch ex As Exception

        End Try
        ' Called directly so the buttons match the new selection even if the grid raised no
        ' SelectionChanged event during the reload.
        DgvCrustace_SelectionChanged(Me.dgvCrustace, New System.EventArgs())
    End Sub

    Private Sub DgvCrustace_SelectionChanged(sender As Object, e As System.EventArgs) Handles dgvCrustace.SelectionChanged
        ' Editing and duplicating work on a single record, so they are disabled as soon as more
        ' than one row is selected; deleting and transferring still accept several rows.
        If Me.dgvCrustace.SelectedRows.Count > 1 Then
            tsBtnModifier.Enabled = False
            tsBtnDupliquer.Enabled = False
            tsBtnSupprimer.Enabled = True
            tsBtnTransfert.Enabled = True
        ElseIf Me.dgvCrustace.SelectedRows.Count > 0 Then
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

    Private Sub TsBtnSupprimer_Click(sender As Object, e As EventArgs) Handles tsBtnSupprimer.Click
        If Me.dgvCrustace.SelectedRows.Count > 1 Then 'Suppression multiple des crustaces
            Dim msg As String = My.Resources.vraimentEffacerCes
            Dim nb As Integer = Me.dgvCrustace.SelectedRows.Count
            'Vraiment vous vouloir effacer ces {0} {1}
            Dim resp As DialogResult = MessageBox.Show(String.Format(msg, nb.ToString, My.Resources.crustacePluriel), My.Resources.confirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If resp = DialogResult.Yes Then
                ' nb is reused as the last index, so the loop runs over every selected row;
                ' deletion is done through the detail form's routine without showing it, and the
                ' list is reloaded only once at the end.
                nb = Me.dgvCrustace.SelectedRows.Count - 1
                For i As Integer = 0 To nb
                    frmCrustaceDetail.SupprimerCrustace(CInt(Me.dgvCrustace.SelectedRows(i).Cells("numIdCrustace").Value))
                Next
                AfficheListe()
            End If
        ElseIf Me.dgvCrustace.SelectedRows.Count > 0 Then 'Suppression de cette crustace
            'Pour une suppression ici, il se peut que pour voir les images il faille ouvrir la form détail...
            frmCrustaceDetail.Close()
            frmCrustaceDetail.inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION
            frmCrustaceDetail.inputValeur = Me.dgvCrustace.SelectedRows(0).Cells("numIdCrustace").Value.ToString
            frmCrustaceDetail.ShowDialog()
            AfficheListe()
            frmCrustaceDetail.Dispose()
            frmCrustaceDetail = Nothing     'Libération mémoire
        End If
    End Sub

    Private Sub TsBtnDupliquer_Click(sender As Object, e As EventArgs) Handles tsBtnDupliquer.Click
        If Me.dgvCrustace.SelectedRows.Count <> 0 Then
            frmCrustaceDetail.Close()
            'Pour une duplication d'un enregistrement on passe par la form détail
            frmCrustaceDetail.inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION
            frmCrustaceDetail.inputValeur = Me.dgvCrustace.SelectedRows(0).Cells("numIdCrustace").Value.ToString
            frmCrustaceDetail.ShowDialog()
            AfficheListe()
            frmCrustaceDetail.Dispose()
            frmCrustaceDetail = Nothing     'Libération mémoire
        End If
    End Sub

    ''' <summary>
    ''' Updates the aquarium and store names in the rows already displayed, without reloading or
    ''' re-sorting; every row's aquarium and store id must still exist, or (0) throws.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData

        Dim myRow1() As DataRow
        Dim myRow2() As DataRow

        For currentRow As Integer = 0 To Me.dgvCrustace.RowCount - 1
            'Aquariums
            myRow1 = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & Me.dgvCrustace.Rows(currentRow).Cells(numIdAqua.Name).Value.ToString)
            Me.dgvCrustace.Rows(currentRow).Cells(aquarium.Name).Value = myRow1(0)("nom").ToString
            'Magasins
            myRow2 = mainForm.Bdd1.Magasin.Select("numIdMag=" & Me.dgvCrustace.Rows(currentRow).Cells(numIdMag.Name).Value.ToString)
            Me.dgvCrustace.Rows(currentRow).Cells(magasin.Name).Value = myRow2(0)("nom").ToString
        Next
    End Sub

    Private Sub DgvPoisson_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvCrustace.CellFormatting
        If dgvCrustace.Columns(e.ColumnIndex).Name = Me.colEtat.Name Then
            'Permet de remonter l'Affichage du Statut qui est caché dans l'entête à l'utilisateur
            If Not e.Value Is Nothing Then
                ' The tooltip text is read from the column right after colEtat, which must stay
                ' the state text column for this to show the status.
                dgvCrustace.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = dgvCrustace.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value.ToString
            End If
        End If
    End Sub

    Private Sub TsBtnTransfert_Click(sender As Object, e As EventArgs) Handles tsBtnTransfert.Click
        If Me.dgvCrustace.SelectedRows.Count > 0 Then
            frmTransfert.Close()
            ' The id list belongs to the default form instance, so it is cleared before filling it
            ' with the selected crustaceans.
            frmTransfert.inputListNumId.Clear()
            For Each ligne As DataGridViewRow In Me.dgvCrustace.SelectedRows
                frmTransfert.inputListNumId.Add(ligne.Cells(numIdCrustace.Name).Value.ToString)
            Next
            frmTransfert.inputType = "CRUSTACE"
            ' The aquarium's water type is passed along with the ids; when the form is opened for
            ' all aquariums, inputNumIdAqua is empty and the transfer button is hidden.
            frmTransfert.inputTypeAquaMer = FonctionsPrideLio.AquaEauDeMer(Me.inputNumIdAqua)
            frmTransfert.ShowDialog()
            AfficheListe()
            frmTransfert.Dispose()
            frmTransfert = Nothing     'Libération mémoire
        End If
    End Sub

    Private Sub TsBtnAjouter_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnAjouter.EnabledChanged
        ' Each menu item mirrors its toolbar button's Enabled state, so
        ' DgvCrustace_SelectionChanged only needs to update the buttons.
        Me.tsmiAjouter.Enabled = Me.tsBtnAjouter.Enabled
    End Sub

    Private Sub TsBtnModifier_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnModifier.EnabledChanged
        Me.tsmiModifier.Enabled = Me.tsBtnModifier.Enabled
    End Sub

    Private Sub TsBtnSupprimer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnSupprimer.EnabledChanged
        Me.tsmiSupprimer.Enabled = Me.tsBtnSupprimer.Enabled
    End Sub

    Private Sub TsBtnTransfert_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnTransfert.EnabledChanged
        Me.tsmiTransferer.Enabled = Me.tsBtnTransfert.Enabled AndAlso Me.tsBtnTransfert.Available
    End Sub

    Private Sub TsBtnDupliquer_EnabledChanged(sender As Object, e As EventArgs) Handles tsBtnDupliquer.EnabledChanged
        Me.tsmiDupliquer.Enabled = Me.tsBtnDupliquer.Enabled
    End Sub

    Private Sub TsmiAjouter_Click(sender As Object, e As EventArgs) Handles tsmiAjouter.Click
        ' Menu items delegate to PerformClick, so each action's checks live in one place, the
        ' button handler.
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

    Private Sub DgvCrustace_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvCrustace.CellMouseDown
        If e.Button = MouseButtons.Right Then
            ' A right-click first moves the current cell onto the clicked row, so that a context
            ' menu action applies to the row under the mouse; header cells have index -1 and are
            ' ignored.
            If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
                dgvCrustace.CurrentCell = dgvCrustace.Rows(e.RowIndex).Cells(e.ColumnIndex)
            End If
        End If
    End Sub

End Class
