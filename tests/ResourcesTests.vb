Imports System.Reflection
Imports System.Resources
Imports System.Windows.Forms
Imports PrideLio
Imports Xunit

''' <summary>
''' Checks the embedded PrideLio.Resources strings against the code that uses them. Every
''' parameterless form must build without a resource failure, every format string must hold a slot
''' for each argument its callers pass, and stored labels must map back to the French text that the
''' data filters compare against.
''' </summary>
Public Class ResourcesTests

    ''' <summary>
    ''' Reads "PrideLio.Resources" from the assembly that holds FonctionsPrideLio. GetString looks
    ''' values up for the thread's current UI culture, so all three tests see the same translation.
    ''' </summary>
    Private Shared ReadOnly rm As New ResourceManager("PrideLio.Resources", GetType(FonctionsPrideLio).Assembly)

    <Fact>
    Public Sub ChaqueFenetreSeCreeSansErreurDeRessource()
        Dim creees As Integer = 0
        Dim erreurs As New List(Of String)
        For Each t In GetType(FonctionsPrideLio).Assembly.GetTypes()
            ' Activator.CreateInstance(t) needs a public parameterless constructor, so abstract
            ' forms and forms that only take arguments are skipped rather than counted as
            ' failures.
            If Not GetType(Form).IsAssignableFrom(t) OrElse t.IsAbstract OrElse t.GetConstructor(Type.EmptyTypes) Is Nothing Then Continue For
            Try
                ' The form is built and disposed but never shown, so only its constructor runs,
                ' which is where designer code reads its resources.
                Using f = CType(Activator.CreateInstance(t), Form)
                    creees += 1
                End Using
            Catch ex As Exception
                ' Activator wraps a constructor's exception in a TargetInvocationException, so the
                ' whole InnerException chain is searched. Only a missing resource or a bad cast is
                ' recorded; any other exception is ignored here.
                Dim e As Exception = ex
                While e IsNot Nothing
                    If TypeOf e Is MissingManifestResourceException OrElse TypeOf e Is InvalidCastException Then erreurs.Add(t.Name & " : " & e.Message)
                    e = e.InnerException
                End While
            End Try
        Next
        Assert.Empty(erreurs)
        ' A floor on how many forms were built, so a filter that silently skips every type cannot
        ' pass; the message reports the actual count.
        Assert.True(creees >= 60, creees & " fenêtres créées")
    End Sub

    <Fact>
    Public Sub ChaqueModeleAfficheLesArgumentsQueSesAppelsPassent()
        ' Key and number of arguments its String.Format calls pass.
        Dim modeles As New Dictionary(Of String, Integer) From {
            {"aimant", 1}, {"alevinAxolotlNeLe", 1}, {"alevinIssuReproduction", 2}, {"alevinMere", 1}, {"alevinPere", 1}, {"alevinPoissonNeLe", 1},
            {"aPropos", 1}, {"aquariumDefaut", 1}, {"aquariumNom", 1}, {"autre", 1}, {"bacRemplitA", 1}, {"baisserAquarium", 2}, {"bonbonneCO2", 1},
            {"changementEauLe", 1}, {"CO2calcule", 1}, {"CO2mesure", 1}, {"dateDerniereAnalyse", 1}, {"eauRobinetEauOsmosee", 2}, {"eclairage", 1},
            {"effectuerChangementRetirer", 1}, {"effectuerComplementAjouter", 1}, {"entretienCreeSuccesPeriodiciteJours", 1}, {"filtre", 1},
            {"jardinageLe", 1}, {"lbl2page1", 6}, {"lbl2page2", 1}, {"lbl2page3", 1}, {"lbl2page4", 1}, {"lbl2page5", 1}, {"lbl2page6", 1},
            {"lbl3page2", 1}, {"lbl3page3", 1}, {"lbl3page4", 1}, {"lbl3page5", 1}, {"lbl3page6", 1}, {"litresEauOsmosee", 1}, {"masseFiltrante", 1},
            {"materielArriveraFinDeVie", 2}, {"materielReproduction", 1}, {"mettreDateProchainEntretien", 4}, {"mettreDateProchainEntretienA", 1},
            {"mettreDateProchainEntretienDansXJours", 4}, {"miseAJourStatutEntretien", 1}, {"nbAquarium", 1}, {"nbAquariums", 1},
            {"nbAttribution", 1}, {"nbAttributions", 1}, {"nettoyageCompletLe", 1}, {"nettoyageGravierLe", 1}, {"nettoyageLe", 1},
            {"nettoyageVitreLe", 1}, {"nombreAxolotls", 1}, {"nombreCoraux", 1}, {"nombreCrustaces", 1}, {"nombreEscargots", 1},
            {"nombreInvertebres", 1}, {"nombrePlantes", 1}, {"nombrePoissons", 1}, {"page", 1}, {"parametresEauAquariumNom", 1},
            {"plusAucuneTrouveDebut", 2}, {"plusAucuneTrouveFin", 2}, {"plusAucunTrouveDebut", 2}, {"plusAucunTrouveFin", 2}, {"pompe", 1},
            {"prideLioVersion", 1}, {"produitArriveraFinDeVie", 2}, {"raclette", 1}, {"remplirAquariumAjouter", 1}, {"resistance", 1},
            {"sauResDesDonnees", 1}, {"selectionImageFeminin", 1}, {"selectionImageMasculin", 1}, {"soitLitresEauRobinet", 2},
            {"suppressionAnnuleePourMateriel", 1}, {"suppressionAnnuleePourProduit", 1}, {"supprimerAussiAlevins", 1}, {"supprimerAussiAnalyses", 1},
            {"supprimerAussiCoraux", 1}, {"supprimerAussiCrustaces", 1}, {"SupprimerAussiDecorations", 1}, {"supprimerAussiDiaporama", 1},
            {"supprimerAussiEntretienAvecCeMateriel", 1}, {"supprimerAussiEntretienAvecCeProduit", 1}, {"supprimerAussiEntretienAvecLeMateriel", 2},
            {"supprimerAussiEntretienAvecLeProduit", 2}, {"supprimerAussiEntretiens", 1}, {"supprimerAussiEscargots", 1},
            {"supprimerAussiInvertebres", 1}, {"supprimerAussiMateriels", 1}, {"supprimerAussiPlantes", 1}, {"supprimerAussiPoissons", 1},
            {"supprimerAussiProduits", 1}, {"supprimerAussiReproductions", 1}, {"temperature", 1}, {"testDeLeau", 1}, {"traitementLe", 1},
            {"valeursCalculees", 2}, {"version", 1}, {"veuillezSaisirChiffresVolumeReel", 1}, {"volumeXLitres", 1},
            {"vousAllezCreerAlevinsDateNaissance", 2}, {"vraimentEffacerCes", 2}
        }
        For Each m In modeles
            ' Builds one distinct marker per argument: "<0>", "<1>" and so on. For lbl2page1 that
            ' is six markers, "<0>" through "<5>".
            Dim args = Enumerable.Range(0, m.Value).Select(Function(i) CObj("<" & i & ">")).ToArray()
            ' String.Format throws FormatException when the text refers to an index at or beyond
            ' the argument count. A key missing from the resources gives Nothing here, and
            ' formatting Nothing throws.
            Dim texte = String.Format(rm.GetString(m.Key), args)
            For Each a In args
                ' Each marker must appear in the output, so a text that silently drops one of its
                ' arguments, for example showing {0} but not {1} for a two-argument key, fails
                ' with the key and the text.
                Assert.True(texte.Contains(a.ToString()), m.Key & " : " & texte)
            Next
        Next
        ' supprimerAussiAttribution is formatted with no argument at all.
        Assert.DoesNotContain("{", String.Format(rm.GetString("supprimerAussiAttribution")))
    End Sub

    <Fact>
    Public Sub LesLibellesEnregistresSontCeuxQueLesFiltresCherchent()
        ' bdd.xml keeps the French labels; the Select filters of the forms write them literally.
        Assert.Equal("A faire", FonctionsPrideLio.EntretienStatutEnFrancais(rm.GetString("entretienAFaire")))
        ' Each *EnFrancais function turns the current-culture text back into the label kept in the
        ' data. Compared with the exact French spelling, accents included, a mismatch would make
        ' the literal filters find nothing.
        Assert.Equal("Effectué", FonctionsPrideLio.EntretienStatutEnFrancais(rm.GetString("entretienEffectue")))
        Assert.Equal("Changement d'eau", FonctionsPrideLio.TypeEntretienEnFrancais(rm.GetString("entretienChangementEau")))
        Assert.Equal("Nettoyage vitre", FonctionsPrideLio.TypeEntretienEnFrancais(rm.GetString("entretienNettoyageVitre")))
        Assert.Equal("Remplacement", FonctionsPrideLio.TypeEntretienEnFrancais(rm.GetString("entretienRemplacement")))
        Assert.Equal("Eclairage", FonctionsPrideLio.TypeMaterielEnFrancais(rm.GetString("typeMaterielEclairage")))
        Assert.Equal("Bonbonne CO2", FonctionsPrideLio.TypeMaterielEnFrancais(rm.GetString("typeMaterielCO2")))
        Assert.Equal("Mâle", FonctionsPrideLio.SexeEnFrancais(rm.GetString("male")))
        Assert.Equal("12 Mois", FonctionsPrideLio.PeriodiciteEnFrancais(rm.GetString("douzeMois")))
        Assert.Equal("Litres", FonctionsPrideLio.UniteVieEnFrancais(rm.GetString("uniteVieLitres")))
        Assert.Equal("Oui", FonctionsPrideLio.OuiNonEnFrancais(rm.GetString("oui")))
        ' The sea/fresh logic compares types by label: the thirteen aquarium types keep thirteen labels.
        Dim types = {"aquaAmazonien", "aquaAsie", "aquaAutre", "aquaCommunautaire", "aquaDiscus", "aquaEauDeMer", "aquaElevage", "aquaHopital",
                     "aquaMalawi", "aquaNanoAquarium", "aquaReproduction", "aquaSpecifique", "aquaTanganika"}
        ' ToLower before Distinct means two types whose labels differ only in case count as one,
        ' so 13 requires thirteen labels that differ in more than case.
        Assert.Equal(13, types.Select(Function(c) FonctionsPrideLio.TypeAquaEnFrancais(rm.GetString(c)).ToLower()).Distinct().Count())
    End Sub

End Class
