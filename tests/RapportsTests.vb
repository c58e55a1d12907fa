Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

Public Class RapportsTests

    <Fact>
    Public Sub InventairePoissonsSuitLeFiltreDeStatut()
        ViderLaBase()
        Ajoute("Aquarium", "numIdAqua", 1, "nom", "Bac du salon", "statut", "Actif")
        Ajoute("Magasin", "numIdMag", 1, "nom", "Animalerie du port")
        Ajoute("Poisson", "numIdAqua", 1, "numIdMag", 1, "nom", "Néon", "nomSci", "Paracheirodon innesi", "statut", "Actif")
        Ajoute("Poisson", "numIdAqua", 1, "numIdMag", 1, "nom", "Guppy", "nomSci", "Poecilia reticulata", "statut", "Mort")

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
