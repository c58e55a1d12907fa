Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

Public Class RapportsTests

    <Fact>
    Public Sub InventairePoissonsSuitLeFiltreDeStatut()
        Dim bdd As DataSet = mainForm.Bdd1
        For Each table As DataTable In bdd.Tables
            table.Clear()
        Next
        Dim aquarium = bdd.Tables("Aquarium").NewRow()
        aquarium("numIdAqua") = 1
        aquarium("nom") = "Bac du salon"
        aquarium("statut") = "Actif"
        bdd.Tables("Aquarium").Rows.Add(aquarium)
        Dim magasin = bdd.Tables("Magasin").NewRow()
        magasin("numIdMag") = 1
        magasin("nom") = "Animalerie du port"
        bdd.Tables("Magasin").Rows.Add(magasin)
        For Each poisson In {("Néon", "Paracheirodon innesi", "Actif"), ("Guppy", "Poecilia reticulata", "Mort")}
            Dim ligne = bdd.Tables("Poisson").NewRow()
            ligne("numIdAqua") = 1
            ligne("numIdMag") = 1
            ligne("nom") = poisson.Item1
            ligne("nomSci") = poisson.Item2
            ligne("statut") = poisson.Item3
            bdd.Tables("Poisson").Rows.Add(ligne)
        Next

        ' Sous le testhost, Application.StartupPath est le dossier du SDK : la fenêtre y cherche Obmetor.Reports.dll
        ' sans l'y trouver. Le test lui montre le dossier de test, et donne au visualiseur la définition que la fenêtre
        ' y aurait lue.
        Dim installation = ConstantesCommunes.CHEMIN_LOCAL_INSTALLATION
        ConstantesCommunes.CHEMIN_LOCAL_INSTALLATION = AppDomain.CurrentDomain.BaseDirectory
        Using rapport As New FrmPreviewRapportsInventaire()
            rapport.inputModeOuverture = ConstantesCommunes.MODE_INVENTAIRE_POISSONS
            Dim visualiseur = DirectCast(rapport.Controls.Find("ReportViewerPoissons", True).Single(), ReportViewer)
            visualiseur.LocalReport.LoadReportDefinition(Reflection.Assembly.LoadFrom(Path.Combine(ConstantesCommunes.CHEMIN_LOCAL_INSTALLATION, "Obmetor.Reports.dll")).GetManifestResourceStream("Obmetor.Reports.InventairePoissonsFrançais.rdlc"))
            rapport.Show()
            Dim grille = visualiseur.Controls.OfType(Of DataGridView)().Single()
            Dim noms = Function() grille.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Nom").Value.ToString()).ToArray()
            Dim colonnes = Function() grille.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText).ToArray()

            ' "Tous" (par défaut) : les deux poissons, par nom scientifique, et leur état (afficherEtat) est affiché.
            Assert.Equal({"Néon", "Guppy"}, noms())
            Assert.Contains("Statut", colonnes())
            Assert.Contains("Bac du salon", grille.Rows(0).Cells("Aquarium").Value.ToString())

            DirectCast(rapport.Controls.Find("radEnService", True).Single(), RadioButton).Checked = True
            Assert.Equal({"Néon"}, noms())
            Assert.DoesNotContain("Statut", colonnes())

            DirectCast(rapport.Controls.Find("radHorsService", True).Single(), RadioButton).Checked = True
            Assert.Equal({"Guppy"}, noms())
            Assert.DoesNotContain("Statut", colonnes())
        End Using
        ConstantesCommunes.CHEMIN_LOCAL_INSTALLATION = installation
    End Sub

End Class
