Imports System.Reflection
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

Public Class TorroLorTests

    <Fact>
    Public Sub RechercheEntretienForEachNommeLesEntretiensDusEtEnRetard()
        Using rappels As New TorroLor.TorroLor()
            ' Le constructeur a relu bdd.xml dans mainForm.Bdd1 ; le test le remplace par ses propres données.
            Dim bdd As DataSet = mainForm.Bdd1
            For Each table As DataTable In bdd.Tables
                table.Clear()
            Next
            Dim options = bdd.Tables("Options").NewRow()
            options("nbJoursAvantRappels") = 3
            bdd.Tables("Options").Rows.Add(options)
            Dim entretiens As New List(Of DataRow)
            For Each cas In {(1, "Bac de demain", 1, "A faire"), (2, "Bac en retard", -5, "A faire"), (3, "Bac du mois prochain", 30, "A faire"), (4, "Bac déjà fait", 1, "Effectué")}
                Dim aquarium = bdd.Tables("Aquarium").NewRow()
                aquarium("numIdAqua") = cas.Item1
                aquarium("nom") = cas.Item2
                bdd.Tables("Aquarium").Rows.Add(aquarium)
                Dim entretien = bdd.Tables("Entretien").NewRow()
                entretien("typeAquaMat") = "A"
                entretien("numIdAqua") = cas.Item1
                entretien("type") = "Nettoyage"
                entretien("date") = Date.Today.AddDays(cas.Item3).ToString("dd/MM/yyyy")
                entretien("statut") = cas.Item4
                bdd.Tables("Entretien").Rows.Add(entretien)
                entretiens.Add(entretien)
            Next

            Dim recherche = GetType(TorroLor.TorroLor).GetMethod("RechercheEntretienForEach", BindingFlags.Instance Or BindingFlags.NonPublic)
            Dim arguments As Object() = {entretiens.ToArray(), String.Empty}
            Assert.True(CBool(recherche.Invoke(rappels, arguments)))
            Dim texte = CStr(arguments(1))
            Assert.Contains("Aquarium : Bac de demain", texte)
            Assert.Contains("Aquarium : Bac en retard", texte)
            Assert.Contains("Entretien le " & Date.Today.AddDays(1).ToString("d"), texte)
            Assert.DoesNotContain("Bac du mois prochain", texte)
            Assert.DoesNotContain("Bac déjà fait", texte)

            ' Rien à faire dans les trois jours : pas de rappel.
            arguments = {New DataRow() {entretiens(2), entretiens(3)}, String.Empty}
            Assert.False(CBool(recherche.Invoke(rappels, arguments)))
            Assert.Equal(String.Empty, CStr(arguments(1)))
        End Using
    End Sub

End Class
