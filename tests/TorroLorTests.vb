Imports System.Reflection
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

Public Class TorroLorTests

    <Fact>
    Public Sub RechercheEntretienForEachNommeLesEntretiensDusEtEnRetard()
        ' Using disposes the TorroLor once the test ends.
        Using rappels As New TorroLor.TorroLor()
            ' Le constructeur a relu bdd.xml dans mainForm.Bdd1 ; le test le remplace par ses propres données.
            ViderLaBase()
            ' Reminders cover tasks due within the next 3 days.
            Ajoute("Options", "nbJoursAvantRappels", 3)
            Dim entretiens As New List(Of DataRow)
            ' Each tuple holds the aquarium id, its name, the task date as days from today, and
            ' the status. +1 and −5 are due; +30 falls outside the window; the last one is already
            ' Effectué.
            For Each cas In {(1, "Bac de demain", 1, "A faire"), (2, "Bac en retard", -5, "A faire"), (3, "Bac du mois prochain", 30, "A faire"), (4, "Bac déjà fait", 1, "Effectué")}
                Ajoute("Aquarium", "numIdAqua", cas.Item1, "nom", cas.Item2)
                entretiens.Add(Ajoute("Entretien", "typeAquaMat", "A", "numIdAqua", cas.Item1, "type", "Nettoyage", "date", Date.Today.AddDays(cas.Item3).ToString("dd/MM/yyyy"), "statut", cas.Item4))
            Next

            ' The method is private, so it is reached through reflection.
            Dim recherche = GetType(TorroLor.TorroLor).GetMethod("RechercheEntretienForEach", BindingFlags.Instance Or BindingFlags.NonPublic)
            Dim arguments As Object() = {entretiens.ToArray(), String.Empty}
            ' Invoke copies a ByRef parameter's final value back into the array, so the text is
            ' read from arguments(1) afterwards.
            Assert.True(CBool(recherche.Invoke(rappels, arguments)))
            Dim texte = CStr(arguments(1))
            Assert.Contains("Aquarium : Bac de demain", texte)
            Assert.Contains("Aquarium : Bac en retard", texte)
            ' The date is shown in the culture's short form ("d"), not the dd/MM/yyyy in which it
            ' is stored.
            Assert.Contains("Entretien le " & Date.Today.AddDays(1).ToString("d"), texte)
            Assert.DoesNotContain("Bac du mois prochain", texte)
            Assert.DoesNotContain("Bac déjà fait", texte)

            ' Rien à faire dans les trois jours : pas de rappel.
            arguments = {New DataRow() {entretiens(2), entretiens(3)}, String.Empty}
            ' With only the +30 task and the finished one, nothing is due: the method returns
            ' False and leaves the text empty.
            Assert.False(CBool(recherche.Invoke(rappels, arguments)))
            Assert.Equal(String.Empty, CStr(arguments(1)))
        End Using
    End Sub

End Class
