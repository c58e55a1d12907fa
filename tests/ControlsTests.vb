Imports System.ComponentModel
Imports Obmetor.Common
Imports Obmetor.Common.DataGridViewGroupStyleControls
Imports Xunit

Public Class MdiTabControlTests

    ' Donne accès à la souris de la bande d'onglets.
    Private Class BandeOnglets
        Inherits MdiTabControl
        Public Sub Glisser(depart As Integer, arrivee As Integer)
            OnMouseDown(New MouseEventArgs(MouseButtons.Left, 1, depart, 10, 0))
            For x As Integer = depart To arrivee Step 5
                OnMouseMove(New MouseEventArgs(MouseButtons.Left, 0, x, 10, 0))
            Next
            OnMouseUp(New MouseEventArgs(MouseButtons.Left, 1, arrivee, 10, 0))
        End Sub
    End Class

    <Fact>
    Public Sub LeFormulaireAjouteSAfficheDansLOngletSelectionneEtLeGlisserDeplaceLOnglet()
        Using hote As New Form With {.Width = 800, .Height = 500}
            Dim onglets As New BandeOnglets With {.Dock = DockStyle.Fill}
            hote.Controls.Add(onglets)
            hote.Show()
            Dim changements As Integer = 0
            AddHandler onglets.SelectedTabChanged, Sub() changements += 1
            Dim bac1 As New Form With {.Text = "Bac 1"}, bac2 As New Form With {.Text = "Bac 2"}

            onglets.TabPages.Add(bac1)
            onglets.TabPages.Add(bac2)
            Assert.Same(bac1, onglets.TabPages.SelectedTab.Form)
            Assert.True(bac1.Visible)
            Assert.False(bac2.Visible)
            Assert.Same(onglets, bac1.Parent.Parent)
            Assert.Equal(1, changements)

            onglets.TabPages.SelectedTab = onglets.TabPages(bac2)
            Assert.Equal(2, changements)
            Assert.True(bac2.Visible)
            Assert.False(bac1.Visible)

            ' Bac 1 glissé vers la droite passe après Bac 2, une seule fois.
            Dim glissements As Integer = 0
            AddHandler onglets.TabPages(bac1).Dragging, Sub() glissements += 1
            onglets.Glisser(5, 400)
            Assert.Equal(1, glissements)
            Assert.Same(bac2, onglets.TabPages(0).Form)
            Assert.Same(bac1, onglets.TabPages(1).Form)

            ' Retirer l'onglet sélectionné sélectionne son voisin.
            onglets.TabPages.Remove(onglets.TabPages.SelectedTab)
            Assert.Equal(1, onglets.TabPages.Count)
            Assert.Same(bac2, onglets.TabPages.SelectedTab.Form)
            Assert.True(bac2.Visible)
        End Using
    End Sub

End Class

Public Class UcRichTextBoxTests

    <Fact>
    Public Sub RendLeRtfChargeEtLaBarreMetEnForme()
        Dim commentaire As New UcRichTextBox()
        Dim modifications As Integer = 0
        AddHandler commentaire.ToolBarClick, Sub() modifications += 1
        ' Un texte qui n'est pas du RTF (bloc-notes vide, nom de photo) est pris tel quel.
        commentaire.SetRtf("Eau changée")
        Assert.Equal("Eau changée", commentaire.GetText())

        ' Le bouton G met la sélection en gras et compte comme une modification.
        Dim zone = commentaire.Controls.OfType(Of RichTextBox)().Single()
        zone.SelectAll()
        commentaire.Controls.OfType(Of ToolStrip)().Single().Items(0).PerformClick()
        Assert.Equal(1, modifications)
        Dim rtf As String = commentaire.GetRtf()
        Assert.Contains("\b", rtf)

        ' Le RTF enregistré, relu, rend le même RTF (sans ligne vide ajoutée).
        Dim relu As New UcRichTextBox()
        relu.SetRtf(rtf)
        Assert.Equal(rtf, relu.GetRtf())
        Assert.Equal("Eau changée", relu.GetText())
    End Sub

End Class

Public Class DataGridViewGroupTests

    <Fact>
    Public Sub RegroupeLesLignesSousUneLigneParValeurEtLesTrie()
        Using hote As New Form()
            Dim grille As New DataGridViewGroup With {.AllowUserToAddRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .Dock = DockStyle.Fill}
            Dim numId As New DataGridViewTextBoxColumn With {.Name = "numId"}
            Dim nom As New DataGridViewTextBoxColumn With {.Name = "nom"}
            Dim etat As New DataGridViewTextBoxColumn With {.Name = "etat", .HeaderText = "Etat"}
            grille.Columns.AddRange(numId, nom, etat)
            hote.Controls.Add(grille)
            hote.Show()
            Dim donnees As New DataSet()
            Dim table = donnees.Tables.Add("table")
            table.Columns.Add("numId") : table.Columns.Add("nom") : table.Columns.Add("etat")
            table.Rows.Add("1", "Anubias", "Vivant")
            table.Rows.Add("2", "Cabomba", "Mort")
            table.Rows.Add("3", "Ambulia", "Vivant")

            ' Sans colonne de groupe : une ligne par DataRow, triée par le comparateur des listes.
            grille.BindData(donnees, "table")
            Assert.Equal(3, grille.RowCount)
            grille.Sort(New PrideLio.DataRowComparer(nom.Index, ListSortDirection.Descending, "string"))
            Assert.Equal({"2", "1", "3"}, grille.Rows.Cast(Of DataGridViewRow)().Select(Function(ligne) ligne.Cells("numId").Value.ToString()))

            ' Regroupées par état, dans l'ordre décroissant : Vivant (1, 3) puis Mort (2).
            grille.GroupTemplate.Column = etat
            grille.GroupTemplate.SortOrder = ListSortDirection.Descending
            grille.Sort(New PrideLio.DataRowComparer(etat.Index, ListSortDirection.Descending, "string"))
            Dim lignes = grille.Rows.Cast(Of DataGridViewGroupRow)().ToList()
            Assert.Equal({True, False, False, True, False}, lignes.Select(Function(ligne) ligne.IsGroupRow))
            Assert.Equal({"", "1", "3", "", "2"}, lignes.Select(Function(ligne) ligne.Cells("numId").Value.ToString()))

            ' Une ligne de groupe ne se sélectionne pas ; un clic la replie.
            grille.ClearSelection()
            lignes(0).Selected = True
            Assert.Equal(0, grille.SelectedRows.Count)
            GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grille, {New DataGridViewCellEventArgs(1, 0)})
            Assert.False(lignes(1).Visible)
            Assert.True(lignes(4).Visible)

            ' Relue avec une colonne de groupe déjà choisie, la grille compte ses seuls articles jusqu'au tri.
            grille.BindData(donnees, "table")
            Assert.Equal(3, grille.RowCount)

            ' Le clic d'un en-tête arrive aux listes en CellClick à la ligne -1, sur lequel elles trient.
            Dim ligneCliquee As Integer = 0
            AddHandler grille.CellClick, Sub(s, e) ligneCliquee = e.RowIndex
            GetType(DataGridView).GetMethod("OnColumnHeaderMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grille, {New DataGridViewCellMouseEventArgs(2, -1, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))})
            Assert.Equal(-1, ligneCliquee)
        End Using
    End Sub

End Class
