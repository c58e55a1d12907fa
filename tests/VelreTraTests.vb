Imports Obmetor.Common
Imports Obmetor.Database
Imports Xunit

Public Class DatabaseTests

    ' Sous le testhost, Application.StartupPath est le dossier du SDK : les données sont lues dans le Obmetor.Database.dll construit.
    Shared ReadOnly chemin As String = GetType(Database).Assembly.Location

    <Theory>
    <InlineData("Poissons", "poissons", "Paracheirodon innesi")>
    <InlineData("Plantes", "plantes", "Microsorum pteropus")>
    <InlineData("Algues", "algues", "Diatomées")>
    <InlineData("Escargots", "escargots", "Melanoides tuberculata")>
    <InlineData("Crustaces", "crustaces", "Neocaridina davidi")>
    <InlineData("Maladies", "maladies", "Oodiniose")>
    <InlineData("Clubs", "clubs", "Killi Club de France")>
    <InlineData("Produits", "produits", "JBL Ferropol")>
    <InlineData("Livres", "livres", "Nature Aquarium World")>
    <InlineData("Magasins", "magasins", "Zooplus")>
    <InlineData("Fabricants", "fabricants", "Eheim")>
    <InlineData("Coraux", "coraux", "Euphyllia ancora")>
    <InlineData("Invertebres", "invertebres", "Diadema setosum")>
    <InlineData("Nourritures", "nourriture", "JBL NovoBel")>
    Public Sub ChargerRessouceDonneLeTexteXml(nom As String, balise As String, valeur As String)
        Dim texte = Database.ChargerRessouce(chemin, "Obmetor.Database." & nom & ".xml.gzip")
        Dim doc As New Xml.XmlDocument
        doc.LoadXml(texte)
        Dim fiches = doc.GetElementsByTagName(balise)
        Assert.True(fiches.Count >= 3)
        Assert.Contains(fiches.Cast(Of Xml.XmlNode)(), Function(f) f.InnerText.Contains(valeur))
    End Sub

    <Fact>
    Public Sub RessourceAbsenteDonneUneChaineVideEtFichierAbsentLeve()
        Assert.Equal(String.Empty, Database.ChargerRessouce(chemin, "Obmetor.Database.Inconnue.xml.gzip"))
        Assert.Throws(Of IO.FileNotFoundException)(Sub() Database.ChargerRessouce(IO.Path.Combine(IO.Path.GetDirectoryName(chemin), "absent", "Obmetor.Database.dll"), "Obmetor.Database.Poissons.xml.gzip"))
    End Sub

End Class
