Imports Obmetor.Common
Imports Obmetor.Database
Imports Xunit

''' <summary>
''' Reads the gzip XML resources of Obmetor.Database straight from the built assembly.
''' </summary>
Public Class DatabaseTests

    ' Sous le testhost, Application.StartupPath est le dossier du SDK : les données sont lues dans le Obmetor.Database.dll construit.
    Shared ReadOnly chemin As String = GetType(Database).Assembly.Location

    <Fact>
    Public Sub ChaqueRessourceDonneSesFichesEnXml()
        For Each nom In {"Poissons", "Plantes", "Algues", "Escargots", "Crustaces", "Maladies", "Clubs", "Produits", "Livres", "Magasins", "Fabricants", "Coraux", "Invertebres", "Nourritures"}
            Dim doc As New Xml.XmlDocument
            ' LoadXml throws if the unpacked text is not well-formed XML.
            doc.LoadXml(Database.ChargerRessouce(chemin, "Obmetor.Database." & nom & ".xml.gzip"))
            ' Chaque fiche sous la balise que lisent les appelants : le nom en minuscules, nourriture au singulier
            Assert.True(doc.GetElementsByTagName(If(nom = "Nourritures", "nourriture", nom.ToLower())).Count >= 3, nom)
        Next
        ' Le texte est relu en 1252, comme il est écrit
        Assert.Contains("<nomscientifique>Diatomées", Database.ChargerRessouce(chemin, "Obmetor.Database.Algues.xml.gzip"))
    End Sub

    <Fact>
    Public Sub RessourceAbsenteDonneUneChaineVideEtFichierAbsentLeve()
        ' An unknown resource name gives an empty string rather than an error.
        Assert.Equal(String.Empty, Database.ChargerRessouce(chemin, "Obmetor.Database.Inconnue.xml.gzip"))
        ' A path to an assembly that does not exist throws FileNotFoundException.
        Assert.Throws(Of IO.FileNotFoundException)(Sub() Database.ChargerRessouce(IO.Path.Combine(IO.Path.GetDirectoryName(chemin), "absent", "Obmetor.Database.dll"), "Obmetor.Database.Poissons.xml.gzip"))
    End Sub

End Class

Public Class VelreTraTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the database path is set again before every
    ''' case.
    ''' </summary>
    Public Sub New()
        ConstantesCommunes.FICHIER_DATABASE = GetType(Database).Assembly.Location
    End Sub

    ' Chaque ligne : le nom d'InputType passé par l'appelant, la liste de l'onglet qu'il doit ouvrir, la recherche
    ' (inputNomSci), la fiche trouvée et un extrait de son détail ; le statut compte les fiches chargées.
    <Theory>
    <InlineData("AxolotlNomSci", "LstPoissons", "Ambystoma mexicanum", "Ambystoma mexicanum", "Xochimilco", "4 poissons")>
    <InlineData("Poisson", "LstPoissons", "guppy", "Poecilia reticulata", "Poeciliidae", "4 poissons")>
    <InlineData("PoissonCestTropBeau", "LstPoissons", "Paracheirodon innesi", "Paracheirodon innesi", "Characidae", "4 poissons")>
    <InlineData("NomSci", "LstPlantes", "Microsorum pteropus", "Microsorum pteropus", "rhizome", "3 plantes")>
    <InlineData("Algues", "LstAlgues", "diatom", "Diatomées (Bacillariophyceae)", "silicates", "3 algues")>
    <InlineData("Escargot", "LstEscargots", "Melanoides tuberculata", "Melanoides tuberculata", "opercule", "3 escargots")>
    <InlineData("Crustacés", "LstCrustaces", "Neocaridina davidi", "Neocaridina davidi", "Taïwan", "3 crustacés")>
    <InlineData("maladie", "LstMaladies", "Hydropisie", "Hydropisie", "pomme de pin", "3 maladies")>
    <InlineData("Clubs", "LstClubs", "killi", "Killi Club de France", "Cyprinodontiformes", "3 clubs")>
    <InlineData("Produits", "LstProduits", "ferropol", "JBL Ferropol", "Engrais", "3 produits")>
    <InlineData("Livres", "LstLivres", "walstad", "Ecology of the Planted Aquarium", "Echinodorus", "3 livres")>
    <InlineData("Magasins", "LstMagasins", "zooplus", "Zooplus", "Allemagne", "3 magasins")>
    <InlineData("Fabricants", "LstFabricants", "eheim", "Eheim", "Deizisau", "4 fabricants")>
    <InlineData("Coraux", "LstCoraux", "euphyllia", "Euphyllia ancora", "Euphyllia_ancora", "3 coraux")>
    <InlineData("InvertebresMarins", "LstInvertebres", "oursin", "Diadema setosum", "Diadema_setosum", "3 invertébrés marins")>
    Public Sub LOngletDeLAppelantTrouveSaFiche(onglet As String, liste As String, recherche As String, fiche As String, detail As String, statut As String)
        ' Enum.Parse is case-sensitive and throws ArgumentException for a name that InputType does
        ' not have.
        Using f As New VelreTra.mainFormVelreTra With {
                .inputOnglet = CType([Enum].Parse(GetType(VelreTra.mainFormVelreTra.InputType), onglet), VelreTra.mainFormVelreTra.InputType),
                .inputNomSci = recherche}
            f.Show()
            Dim lst = Champ(Of ListBox)(f, liste)
            ' The search must narrow the list to exactly the one expected entry, and select it.
            Assert.Equal(New Object() {fiche}, lst.Items.Cast(Of Object)().ToArray())
            Assert.Equal(fiche, lst.SelectedItem)
            Dim uc As Control = lst
            ' The detail box is searched from the nearest enclosing UserControl, the page that
            ' owns this list.
            Do Until TypeOf uc Is UserControl
                uc = uc.Parent
            Loop
            Assert.Contains(detail, Champ(Of RichTextBox)(uc, "richText").Text)
            ' The status text starts with the number of entries loaded, for example "4 poissons
            ' chargé".
            Assert.StartsWith(statut & " chargé", Champ(Of StatusStrip)(f, "StatusStrip").Items(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaRechercheParParametresDeLEauLitLesDecimalesDeLaBase()
        Using uc As New VelreTra.UcPoissons
            Champ(Of ComboBox)(uc, "cbxCriteresPoisson").SelectedItem = "Tous"
            ' "Tous" is selected first, so the whole catalogue is loaded before filtering.
            uc.ChargerFichierPoissons()
            Champ(Of TextBox)(uc, "txtTaille").Text = "4"
            uc.AlimenterListePoissonsMultiCriteres()
            ' A size of 4 matches only Paracheirodon innesi.
            Assert.Equal(New Object() {"Paracheirodon innesi"}, Champ(Of ListBox)(uc, "LstPoissons").Items.Cast(Of Object)().ToArray())
            Champ(Of TextBox)(uc, "txtTaille").Text = ""
            ' The size is cleared first, so only the temperature of 15 filters and leaves
            ' Ambystoma mexicanum.
            Champ(Of TextBox)(uc, "txtTemp").Text = "15"
            uc.AlimenterListePoissonsMultiCriteres()
            Assert.Equal(New Object() {"Ambystoma mexicanum"}, Champ(Of ListBox)(uc, "LstPoissons").Items.Cast(Of Object)().ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub UnOngletDemandeSansPageOuvreLesPoissons()
        Using f As New VelreTra.mainFormVelreTra With {.inputOnglet = VelreTra.mainFormVelreTra.InputType.Axolotls}
            f.Show()
            ' Axolotls has no page of its own here, so the fish list opens and holds all 4 fish.
            Assert.Equal(4, Champ(Of ListBox)(f, "LstPoissons").Items.Count)
        End Using
    End Sub

    ' Quitter la recherche par paramètres vide ses critères : la liste redevient le catalogue que lit alors la sélection.
    <Fact>
    Public Sub QuitterLaRechercheParParametresMontreLaFicheChoisie()
        Using poissons As New VelreTra.UcPoissons, plantes As New VelreTra.ucPlantes, f As New Form
            f.Controls.AddRange({poissons, plantes})
            f.Show()
            Champ(Of ComboBox)(poissons, "cbxCriteresPoisson").SelectedItem = "Tous"
            poissons.ChargerFichierPoissons()
            ' Tab 1 holds the parameter search; the list is filtered there, and then tab 0 is
            ' shown again before a fish is picked.
            Champ(Of TabControl)(poissons, "TabControl1").SelectedIndex = 1
            Champ(Of TextBox)(poissons, "txtTaille").Text = "4"
            poissons.AlimenterListePoissonsMultiCriteres()
            Champ(Of TabControl)(poissons, "TabControl1").SelectedIndex = 0
            Champ(Of ListBox)(poissons, "LstPoissons").SelectedItem = "Paracheirodon innesi"
            poissons.SelectPoisson()
            Assert.Contains("Characidae", Champ(Of RichTextBox)(poissons, "richText").Text)

            Champ(Of ComboBox)(plantes, "cbxCriteresPlante").SelectedItem = "Tous"
            plantes.ChargerFichierPlantes()
            Champ(Of TabControl)(plantes, "TabControl1").SelectedIndex = 1
            Champ(Of TextBox)(plantes, "txtTemp").Text = "15"
            plantes.AlimenterListePlantesMultiCriteres()
            Champ(Of TabControl)(plantes, "TabControl1").SelectedIndex = 0
            ' For the plants, setting SelectedItem alone fills richText, with no call like
            ' SelectPoisson.
            Champ(Of ListBox)(plantes, "LstPlantes").SelectedItem = "Egeria densa"
            Assert.StartsWith("Nom Scientifique : Egeria densa", Champ(Of RichTextBox)(plantes, "richText").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LeFiltreParTypeDInvertebreMontreLaFicheChoisie()
        Using uc As New VelreTra.UcInvertebres
            uc.ChargerFichierInvertebres()
            ' The type filter acts as soon as it is selected and leaves a single anemone.
            Champ(Of ComboBox)(uc, "cbxCriteresInvertebres").SelectedItem = "Anémone"
            Dim lst = Champ(Of ListBox)(uc, "LstInvertebres")
            Assert.Equal(New Object() {"Entacmaea quadricolor"}, lst.Items.Cast(Of Object)().ToArray())
            ' Selecting the row shows its detail, with the common name.
            lst.SelectedIndex = 0
            Assert.Contains("Anémone à bulles", Champ(Of RichTextBox)(uc, "richText").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LesNourrituresSontLuesSousLaBaliseQueLitPrideLio()
        Using uc As New VelreTra.ucNourritures
            Champ(Of ComboBox)(uc, "cbxCriteresNourriture").SelectedItem = "Tous"
            uc.ChargerFichierNourritures()
            ' Typing filters the list at once, without regard to case: "novobel" finds "JBL
            ' NovoBel".
            Champ(Of TextBox)(uc, "txtRechercheNourriture").Text = "novobel"
            Assert.Equal(New Object() {"JBL NovoBel"}, Champ(Of ListBox)(uc, "LstNourritures").Items.Cast(Of Object)().ToArray())
        End Using
    End Sub

End Class
