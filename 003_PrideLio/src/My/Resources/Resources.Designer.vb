Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PrideLio.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Remplace la propriété CurrentUICulture du thread actuel pour toutes
        '''  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property aimant() As String
            Get
                Return ResourceManager.GetString("aimant", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ajouter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ajouter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ajouterFavoris() As String
            Get
                Return ResourceManager.GetString("ajouterFavoris", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property alevinAxolotlNeLe() As String
            Get
                Return ResourceManager.GetString("alevinAxolotlNeLe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property alevinIssuReproduction() As String
            Get
                Return ResourceManager.GetString("alevinIssuReproduction", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property alevinMere() As String
            Get
                Return ResourceManager.GetString("alevinMere", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property alevinPere() As String
            Get
                Return ResourceManager.GetString("alevinPere", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property alevinPluriel() As String
            Get
                Return ResourceManager.GetString("alevinPluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property alevinPoissonNeLe() As String
            Get
                Return ResourceManager.GetString("alevinPoissonNeLe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property alevinReproduction() As String
            Get
                Return ResourceManager.GetString("alevinReproduction", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alevins() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alevins", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alevins16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alevins16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property alevinSingulier() As String
            Get
                Return ResourceManager.GetString("alevinSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property alevinsTransferesPoissons() As String
            Get
                Return ResourceManager.GetString("alevinsTransferesPoissons", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property alevinTransferePoisson() As String
            Get
                Return ResourceManager.GetString("alevinTransferePoisson", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alimentations128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alimentations128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property analyseEau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("analyseEau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property analyseEauPluriel() As String
            Get
                Return ResourceManager.GetString("analyseEauPluriel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property analyseEauRobinet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("analyseEauRobinet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property anglais() As String
            Get
                Return ResourceManager.GetString("anglais", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property anPluriel() As String
            Get
                Return ResourceManager.GetString("anPluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property anSingulier() As String
            Get
                Return ResourceManager.GetString("anSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property apresMAJprideLioRedemarrera() As String
            Get
                Return ResourceManager.GetString("apresMAJprideLioRedemarrera", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aPropos() As String
            Get
                Return ResourceManager.GetString("aPropos", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aqua2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aqua2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property aquaAmazonien() As String
            Get
                Return ResourceManager.GetString("aquaAmazonien", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaAsie() As String
            Get
                Return ResourceManager.GetString("aquaAsie", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaAutre() As String
            Get
                Return ResourceManager.GetString("aquaAutre", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaCommunautaire() As String
            Get
                Return ResourceManager.GetString("aquaCommunautaire", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaDiscus() As String
            Get
                Return ResourceManager.GetString("aquaDiscus", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaEauDeMer() As String
            Get
                Return ResourceManager.GetString("aquaEauDeMer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaElevage() As String
            Get
                Return ResourceManager.GetString("aquaElevage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaHopital() As String
            Get
                Return ResourceManager.GetString("aquaHopital", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaMalawi() As String
            Get
                Return ResourceManager.GetString("aquaMalawi", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaNanoAquarium() As String
            Get
                Return ResourceManager.GetString("aquaNanoAquarium", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaReproduction() As String
            Get
                Return ResourceManager.GetString("aquaReproduction", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquarium() As String
            Get
                Return ResourceManager.GetString("aquarium", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquariumDefaut() As String
            Get
                Return ResourceManager.GetString("aquariumDefaut", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquariumNom() As String
            Get
                Return ResourceManager.GetString("aquariumNom", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquariumPluriel() As String
            Get
                Return ResourceManager.GetString("aquariumPluriel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aquariums() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aquariums", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aquariums16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aquariums16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property aquariumSingulier() As String
            Get
                Return ResourceManager.GetString("aquariumSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaSpecifique() As String
            Get
                Return ResourceManager.GetString("aquaSpecifique", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aquaTanganika() As String
            Get
                Return ResourceManager.GetString("aquaTanganika", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VelreTra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VelreTra", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Icon.
        '''</summary>
        Friend ReadOnly Property PrideLio_all256() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("PrideLio_all256", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property PrideLioNom() As String
            Get
                Return ResourceManager.GetString("PrideLioNom", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property prideLioVaFermer() As String
            Get
                Return ResourceManager.GetString("prideLioVaFermer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property prideLioVersion() As String
            Get
                Return ResourceManager.GetString("prideLioVersion", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property arriere() As String
            Get
                Return ResourceManager.GetString("arriere", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property arriereBas() As String
            Get
                Return ResourceManager.GetString("arriereBas", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property arriereCentre() As String
            Get
                Return ResourceManager.GetString("arriereCentre", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property arriereDroite() As String
            Get
                Return ResourceManager.GetString("arriereDroite", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property arriereGauche() As String
            Get
                Return ResourceManager.GetString("arriereGauche", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property arriereHaut() As String
            Get
                Return ResourceManager.GetString("arriereHaut", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property arriereMiHauteur() As String
            Get
                Return ResourceManager.GetString("arriereMiHauteur", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aucunAccesInternet() As String
            Get
                Return ResourceManager.GetString("aucunAccesInternet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property aucune() As String
            Get
                Return ResourceManager.GetString("aucune", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property autre() As String
            Get
                Return ResourceManager.GetString("autre", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property autreNonRenseignee() As String
            Get
                Return ResourceManager.GetString("autreNonRenseignee", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property avant() As String
            Get
                Return ResourceManager.GetString("avant", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property avantBas() As String
            Get
                Return ResourceManager.GetString("avantBas", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property avantCentre() As String
            Get
                Return ResourceManager.GetString("avantCentre", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property avantDroite() As String
            Get
                Return ResourceManager.GetString("avantDroite", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property avantGauche() As String
            Get
                Return ResourceManager.GetString("avantGauche", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property avantHaut() As String
            Get
                Return ResourceManager.GetString("avantHaut", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property avantMiHauteur() As String
            Get
                Return ResourceManager.GetString("avantMiHauteur", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property axolotlPluriel() As String
            Get
                Return ResourceManager.GetString("axolotlPluriel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property axolotls() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("axolotls", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property axolotls16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("axolotls16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property axolotlSingulier() As String
            Get
                Return ResourceManager.GetString("axolotlSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property bacRemplit0() As String
            Get
                Return ResourceManager.GetString("bacRemplit0", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property bacRemplitA() As String
            Get
                Return ResourceManager.GetString("bacRemplitA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property baisserAquarium() As String
            Get
                Return ResourceManager.GetString("baisserAquarium", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property bonbonneCO2() As String
            Get
                Return ResourceManager.GetString("bonbonneCO2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property bonbonneCO2NonRenseignee() As String
            Get
                Return ResourceManager.GetString("bonbonneCO2NonRenseignee", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property boutonAnnuler() As String
            Get
                Return ResourceManager.GetString("boutonAnnuler", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property boutonMiseAJour() As String
            Get
                Return ResourceManager.GetString("boutonMiseAJour", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property boutonSupprimer() As String
            Get
                Return ResourceManager.GetString("boutonSupprimer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property btnAjouterPage2() As String
            Get
                Return ResourceManager.GetString("btnAjouterPage2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property btnAjouterPage3() As String
            Get
                Return ResourceManager.GetString("btnAjouterPage3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property btnAjouterPage4() As String
            Get
                Return ResourceManager.GetString("btnAjouterPage4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property btnAjouterPage5() As String
            Get
                Return ResourceManager.GetString("btnAjouterPage5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property btnAjouterPage6() As String
            Get
                Return ResourceManager.GetString("btnAjouterPage6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property btnDonatePaypal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btnDonatePaypal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cacher16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cacher16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property calculator16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calculator16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property calendrier() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calendrier", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property changementEauLe() As String
            Get
                Return ResourceManager.GetString("changementEauLe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property changementEauLeNonEffectuee() As String
            Get
                Return ResourceManager.GetString("changementEauLeNonEffectuee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chargement() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chargement", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cinqMois() As String
            Get
                Return ResourceManager.GetString("cinqMois", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property clientPluriel() As String
            Get
                Return ResourceManager.GetString("clientPluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property clientSingulier() As String
            Get
                Return ResourceManager.GetString("clientSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CO2calcule() As String
            Get
                Return ResourceManager.GetString("CO2calcule", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CO2mesure() As String
            Get
                Return ResourceManager.GetString("CO2mesure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CollapseIcon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CollapseIcon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property confirmation() As String
            Get
                Return ResourceManager.GetString("confirmation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property coraux() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("coraux", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property corauxPluriel() As String
            Get
                Return ResourceManager.GetString("corauxPluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property corauxRattacheAqua() As String
            Get
                Return ResourceManager.GetString("corauxRattacheAqua", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property corauxRattacheAquaImpossible() As String
            Get
                Return ResourceManager.GetString("corauxRattacheAquaImpossible", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property corauxSingulier() As String
            Get
                Return ResourceManager.GetString("corauxSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property cote() As String
            Get
                Return ResourceManager.GetString("cote", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property creationAlevins() As String
            Get
                Return ResourceManager.GetString("creationAlevins", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property creationAlevinsAnnulee() As String
            Get
                Return ResourceManager.GetString("creationAlevinsAnnulee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property crevettes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("crevettes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property crevettes_Hybridation_possible() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("crevettes_Hybridation_possible", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property crevettes_Hybridations() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("crevettes_Hybridations", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property crevettes_Hybridations_suspectees() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("crevettes_Hybridations_suspectees", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property crevettes_identique_changer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("crevettes_identique_changer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property crevettes_Incompatibles() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("crevettes_Incompatibles", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property crevettes_Pas_hybridation2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("crevettes_Pas_hybridation2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property crustacePluriel() As String
            Get
                Return ResourceManager.GetString("crustacePluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property crustaceSingulier() As String
            Get
                Return ResourceManager.GetString("crustaceSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dateDerniereAnalyse() As String
            Get
                Return ResourceManager.GetString("dateDerniereAnalyse", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dateDerniereAnalyseNonEffectuee() As String
            Get
                Return ResourceManager.GetString("dateDerniereAnalyseNonEffectuee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property decoration() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("decoration", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property DecorationPluriel() As String
            Get
                Return ResourceManager.GetString("DecorationPluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DecorationSingulier() As String
            Get
                Return ResourceManager.GetString("DecorationSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deuxMois() As String
            Get
                Return ResourceManager.GetString("deuxMois", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deuxSemaines() As String
            Get
                Return ResourceManager.GetString("deuxSemaines", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property diametre() As String
            Get
                Return ResourceManager.GetString("diametre", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property diapo_first() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("diapo_first", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property diapo_last() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("diapo_last", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property diapo_next() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("diapo_next", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property diapo_prev() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("diapo_prev", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dimensionsIncoherentes() As String
            Get
                Return ResourceManager.GetString("dimensionsIncoherentes", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dixMois() As String
            Get
                Return ResourceManager.GetString("dixMois", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DocumentExport() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DocumentExport", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Documentimport() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Documentimport", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property DonneesSupprimeesSucces() As String
            Get
                Return ResourceManager.GetString("DonneesSupprimeesSucces", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property douzeMois() As String
            Get
                Return ResourceManager.GetString("douzeMois", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dupliquer16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dupliquer16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property eauOsmosee() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eauOsmosee", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property eauRobinetEauOsmosee() As String
            Get
                Return ResourceManager.GetString("eauRobinetEauOsmosee", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eclairage() As String
            Get
                Return ResourceManager.GetString("eclairage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eclairageNonRenseigne() As String
            Get
                Return ResourceManager.GetString("eclairageNonRenseigne", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property effectuerChangementRetirer() As String
            Get
                Return ResourceManager.GetString("effectuerChangementRetirer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property effectuerComplementAjouter() As String
            Get
                Return ResourceManager.GetString("effectuerComplementAjouter", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enregistrer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enregistrer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property entretienAFaire() As String
            Get
                Return ResourceManager.GetString("entretienAFaire", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienAjout() As String
            Get
                Return ResourceManager.GetString("entretienAjout", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienAnnule() As String
            Get
                Return ResourceManager.GetString("entretienAnnule", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienChangementEau() As String
            Get
                Return ResourceManager.GetString("entretienChangementEau", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienComplementAlimentaire() As String
            Get
                Return ResourceManager.GetString("entretienComplementAlimentaire", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienCree() As String
            Get
                Return ResourceManager.GetString("entretienCree", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienCreeSuccesPeriodiciteJours() As String
            Get
                Return ResourceManager.GetString("entretienCreeSuccesPeriodiciteJours", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienEffectue() As String
            Get
                Return ResourceManager.GetString("entretienEffectue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienEtalonnage() As String
            Get
                Return ResourceManager.GetString("entretienEtalonnage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienFertilisation() As String
            Get
                Return ResourceManager.GetString("entretienFertilisation", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienJardinage() As String
            Get
                Return ResourceManager.GetString("entretienJardinage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienLe() As String
            Get
                Return ResourceManager.GetString("entretienLe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienNettoyage() As String
            Get
                Return ResourceManager.GetString("entretienNettoyage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienNettoyageComplet() As String
            Get
                Return ResourceManager.GetString("entretienNettoyageComplet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienNettoyageGravier() As String
            Get
                Return ResourceManager.GetString("entretienNettoyageGravier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienNettoyageVitre() As String
            Get
                Return ResourceManager.GetString("entretienNettoyageVitre", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienPluriel() As String
            Get
                Return ResourceManager.GetString("entretienPluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienRemplacement() As String
            Get
                Return ResourceManager.GetString("entretienRemplacement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property entretiens() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("entretiens", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property entretienSingulier() As String
            Get
                Return ResourceManager.GetString("entretienSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienTestParametresEau() As String
            Get
                Return ResourceManager.GetString("entretienTestParametresEau", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entretienTraitement() As String
            Get
                Return ResourceManager.GetString("entretienTraitement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurChargementBaseDonnees() As String
            Get
                Return ResourceManager.GetString("erreurChargementBaseDonnees", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurChargementBaseDonneesRedemarrer() As String
            Get
                Return ResourceManager.GetString("erreurChargementBaseDonneesRedemarrer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurChargementMaladies() As String
            Get
                Return ResourceManager.GetString("erreurChargementMaladies", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurCopieSauvegarde() As String
            Get
                Return ResourceManager.GetString("erreurCopieSauvegarde", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurCopieSauvegardeVersRestauration() As String
            Get
                Return ResourceManager.GetString("erreurCopieSauvegardeVersRestauration", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurEnregistrement() As String
            Get
                Return ResourceManager.GetString("erreurEnregistrement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurMajRappels() As String
            Get
                Return ResourceManager.GetString("erreurMajRappels", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurModeOuverture() As String
            Get
                Return ResourceManager.GetString("erreurModeOuverture", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ErreurPhoto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ErreurPhoto", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property erreurRafraichissementDonnees() As String
            Get
                Return ResourceManager.GetString("erreurRafraichissementDonnees", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurRestDonnees() As String
            Get
                Return ResourceManager.GetString("erreurRestDonnees", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurSauvDonnees() As String
            Get
                Return ResourceManager.GetString("erreurSauvDonnees", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurSuppressionSauvegarde() As String
            Get
                Return ResourceManager.GetString("erreurSuppressionSauvegarde", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurSuppressionTotale() As String
            Get
                Return ResourceManager.GetString("erreurSuppressionTotale", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurTelechargementBaseDonnees() As String
            Get
                Return ResourceManager.GetString("erreurTelechargementBaseDonnees", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erreurTelechargementBasesDonnees() As String
            Get
                Return ResourceManager.GetString("erreurTelechargementBasesDonnees", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property escargotPluriel() As String
            Get
                Return ResourceManager.GetString("escargotPluriel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property escargots() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("escargots", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property escargotSingulier() As String
            Get
                Return ResourceManager.GetString("escargotSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property espagnol() As String
            Get
                Return ResourceManager.GetString("espagnol", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property etesSurRestSauvegarde() As String
            Get
                Return ResourceManager.GetString("etesSurRestSauvegarde", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property etesSurSupprimerTotalement() As String
            Get
                Return ResourceManager.GetString("etesSurSupprimerTotalement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ExpandIcon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ExpandIcon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property exportDonnees() As String
            Get
                Return ResourceManager.GetString("exportDonnees", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Eye() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Eye", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property faces() As String
            Get
                Return ResourceManager.GetString("faces", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property favoris() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("favoris", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property favorisVide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("favorisVide", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property femelle() As String
            Get
                Return ResourceManager.GetString("femelle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fermerTout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fermerTout", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fichierAqua() As String
            Get
                Return ResourceManager.GetString("fichierAqua", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property fichiersImagesBmpJpg() As String
            Get
                Return ResourceManager.GetString("fichiersImagesBmpJpg", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property film128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("film128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property film16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("film16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property filtre() As String
            Get
                Return ResourceManager.GetString("filtre", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FlecheBack() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FlecheBack", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FlecheForward() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FlecheForward", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formeAngleCirculaire() As String
            Get
                Return ResourceManager.GetString("formeAngleCirculaire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formeAngleCirculaire1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formeAngleCirculaire1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formeAnglePanoramique() As String
            Get
                Return ResourceManager.GetString("formeAnglePanoramique", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formeAnglePanoramique1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formeAnglePanoramique1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formeAnglesCoupes() As String
            Get
                Return ResourceManager.GetString("formeAnglesCoupes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formeAnglesCoupes1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formeAnglesCoupes1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formeAngleTriangulaire() As String
            Get
                Return ResourceManager.GetString("formeAngleTriangulaire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formeAngleTriangulaire1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formeAngleTriangulaire1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formeBombePanoramique() As String
            Get
                Return ResourceManager.GetString("formeBombePanoramique", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formeBombePanoramique1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formeBombePanoramique1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formeClassique() As String
            Get
                Return ResourceManager.GetString("formeClassique", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formeClassique1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formeClassique1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formeCylindrique() As String
            Get
                Return ResourceManager.GetString("formeCylindrique", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formeCylindrique1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formeCylindrique1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formeLampe() As String
            Get
                Return ResourceManager.GetString("formeLampe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formeLampe1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formeLampe1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formeNanoRecif() As String
            Get
                Return ResourceManager.GetString("formeNanoRecif", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formeNanoRecif1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formeNanoRecif1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formePolygonal() As String
            Get
                Return ResourceManager.GetString("formePolygonal", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formePolygonal1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formePolygonal1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formeScubabay() As String
            Get
                Return ResourceManager.GetString("formeScubabay", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formeScubabay1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formeScubabay1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formeVague() As String
            Get
                Return ResourceManager.GetString("formeVague", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formeVague1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formeVague1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property francais() As String
            Get
                Return ResourceManager.GetString("francais", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Graph16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Graph16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Graphique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Graphique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GraphiqueRobinet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GraphiqueRobinet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GraphSeuils() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GraphSeuils", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GraphSeuils16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GraphSeuils16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property hauteur() As String
            Get
                Return ResourceManager.GetString("hauteur", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property horizontal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("horizontal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property huitMois() As String
            Get
                Return ResourceManager.GetString("huitMois", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property importDonnees() As String
            Get
                Return ResourceManager.GetString("importDonnees", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property impossibleChangerNomAquaMat() As String
            Get
                Return ResourceManager.GetString("impossibleChangerNomAquaMat", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property impossibleChangerNomAquaProduit() As String
            Get
                Return ResourceManager.GetString("impossibleChangerNomAquaProduit", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property indetermine() As String
            Get
                Return ResourceManager.GetString("indetermine", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property indetermineNouveau() As String
            Get
                Return ResourceManager.GetString("indetermineNouveau", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property invertebrePluriel() As String
            Get
                Return ResourceManager.GetString("invertebrePluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property InvertebreRattacheAqua() As String
            Get
                Return ResourceManager.GetString("InvertebreRattacheAqua", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property InvertebreRattacheAquaImpossible() As String
            Get
                Return ResourceManager.GetString("InvertebreRattacheAquaImpossible", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property invertebreSingulier() As String
            Get
                Return ResourceManager.GetString("invertebreSingulier", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property invertebresMarins() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("invertebresMarins", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property jardinageLe() As String
            Get
                Return ResourceManager.GetString("jardinageLe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property jardinageLeNonEffectue() As String
            Get
                Return ResourceManager.GetString("jardinageLeNonEffectue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property jourPluriel() As String
            Get
                Return ResourceManager.GetString("jourPluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property jourSingulier() As String
            Get
                Return ResourceManager.GetString("jourSingulier", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Keys() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Keys", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Keys16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Keys16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property kuser128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kuser128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property largeur() As String
            Get
                Return ResourceManager.GetString("largeur", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl1page1() As String
            Get
                Return ResourceManager.GetString("lbl1page1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl1page2() As String
            Get
                Return ResourceManager.GetString("lbl1page2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl1page3() As String
            Get
                Return ResourceManager.GetString("lbl1page3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl1page4() As String
            Get
                Return ResourceManager.GetString("lbl1page4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl1page5() As String
            Get
                Return ResourceManager.GetString("lbl1page5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl1page6() As String
            Get
                Return ResourceManager.GetString("lbl1page6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl2page1() As String
            Get
                Return ResourceManager.GetString("lbl2page1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl2page2() As String
            Get
                Return ResourceManager.GetString("lbl2page2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl2page3() As String
            Get
                Return ResourceManager.GetString("lbl2page3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl2page4() As String
            Get
                Return ResourceManager.GetString("lbl2page4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl2page5() As String
            Get
                Return ResourceManager.GetString("lbl2page5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl2page6() As String
            Get
                Return ResourceManager.GetString("lbl2page6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl3page1() As String
            Get
                Return ResourceManager.GetString("lbl3page1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl3page2() As String
            Get
                Return ResourceManager.GetString("lbl3page2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl3page3() As String
            Get
                Return ResourceManager.GetString("lbl3page3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl3page4() As String
            Get
                Return ResourceManager.GetString("lbl3page4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl3page5() As String
            Get
                Return ResourceManager.GetString("lbl3page5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lbl3page6() As String
            Get
                Return ResourceManager.GetString("lbl3page6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property libDate() As String
            Get
                Return ResourceManager.GetString("libDate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property libValeurs() As String
            Get
                Return ResourceManager.GetString("libValeurs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property litresEauOsmosee() As String
            Get
                Return ResourceManager.GetString("litresEauOsmosee", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property logicielMajNonInstalle() As String
            Get
                Return ResourceManager.GetString("logicielMajNonInstalle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property logoPrideLio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logoPrideLio", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property longueur() As String
            Get
                Return ResourceManager.GetString("longueur", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property magasinPluriel() As String
            Get
                Return ResourceManager.GetString("magasinPluriel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property magasins() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("magasins", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property magasins16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("magasins16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property magasinSingulier() As String
            Get
                Return ResourceManager.GetString("magasinSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maj() As String
            Get
                Return ResourceManager.GetString("maj", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maladieAdresseFicheAquabase() As String
            Get
                Return ResourceManager.GetString("maladieAdresseFicheAquabase", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maladieAuteurFicheOriginale() As String
            Get
                Return ResourceManager.GetString("maladieAuteurFicheOriginale", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maladieCause() As String
            Get
                Return ResourceManager.GetString("maladieCause", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maladieEffet() As String
            Get
                Return ResourceManager.GetString("maladieEffet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maladieInfosAquabaseOrg() As String
            Get
                Return ResourceManager.GetString("maladieInfosAquabaseOrg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maladieNom() As String
            Get
                Return ResourceManager.GetString("maladieNom", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maladiePluriel() As String
            Get
                Return ResourceManager.GetString("maladiePluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maladieSingulier() As String
            Get
                Return ResourceManager.GetString("maladieSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maladieSymptome() As String
            Get
                Return ResourceManager.GetString("maladieSymptome", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maladieTraitement() As String
            Get
                Return ResourceManager.GetString("maladieTraitement", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maladieVersionOriginaleDatantMois() As String
            Get
                Return ResourceManager.GetString("maladieVersionOriginaleDatantMois", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property male() As String
            Get
                Return ResourceManager.GetString("male", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property marquePluriel() As String
            Get
                Return ResourceManager.GetString("marquePluriel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property marques() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("marques", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property marqueSingulier() As String
            Get
                Return ResourceManager.GetString("marqueSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property masseFiltrante() As String
            Get
                Return ResourceManager.GetString("masseFiltrante", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property materielArriveraFinDeVie() As String
            Get
                Return ResourceManager.GetString("materielArriveraFinDeVie", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property materielPluriel() As String
            Get
                Return ResourceManager.GetString("materielPluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property materielReproduction() As String
            Get
                Return ResourceManager.GetString("materielReproduction", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property materiels() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("materiels", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property materielSingulier() As String
            Get
                Return ResourceManager.GetString("materielSingulier", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Medic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Medic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property mesurePluriel() As String
            Get
                Return ResourceManager.GetString("mesurePluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mesureSingulier() As String
            Get
                Return ResourceManager.GetString("mesureSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mettreDateProchainEntretien() As String
            Get
                Return ResourceManager.GetString("mettreDateProchainEntretien", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mettreDateProchainEntretienA() As String
            Get
                Return ResourceManager.GetString("mettreDateProchainEntretienA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mettreDateProchainEntretienDansXJours() As String
            Get
                Return ResourceManager.GetString("mettreDateProchainEntretienDansXJours", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property milieu() As String
            Get
                Return ResourceManager.GetString("milieu", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property milieuBas() As String
            Get
                Return ResourceManager.GetString("milieuBas", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property milieuCentre() As String
            Get
                Return ResourceManager.GetString("milieuCentre", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property milieuDroite() As String
            Get
                Return ResourceManager.GetString("milieuDroite", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property milieuGauche() As String
            Get
                Return ResourceManager.GetString("milieuGauche", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property milieuHaut() As String
            Get
                Return ResourceManager.GetString("milieuHaut", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property milieuMiHauteur() As String
            Get
                Return ResourceManager.GetString("milieuMiHauteur", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miseAJour() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("miseAJour", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property miseAJourDonneesDispo() As String
            Get
                Return ResourceManager.GetString("miseAJourDonneesDispo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property miseAJourLogicielDispo() As String
            Get
                Return ResourceManager.GetString("miseAJourLogicielDispo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property miseAJourStatutEntretien() As String
            Get
                Return ResourceManager.GetString("miseAJourStatutEntretien", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property modifier() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("modifier", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property moisPluriel() As String
            Get
                Return ResourceManager.GetString("moisPluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property moisSingulier() As String
            Get
                Return ResourceManager.GetString("moisSingulier", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Money() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Money", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property montrer16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("montrer16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nbAquarium() As String
            Get
                Return ResourceManager.GetString("nbAquarium", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nbAquariums() As String
            Get
                Return ResourceManager.GetString("nbAquariums", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nbAttribution() As String
            Get
                Return ResourceManager.GetString("nbAttribution", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nbAttributions() As String
            Get
                Return ResourceManager.GetString("nbAttributions", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nettoyageCompletLe() As String
            Get
                Return ResourceManager.GetString("nettoyageCompletLe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nettoyageCompletLeNonEffectue() As String
            Get
                Return ResourceManager.GetString("nettoyageCompletLeNonEffectue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nettoyageGravierLe() As String
            Get
                Return ResourceManager.GetString("nettoyageGravierLe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nettoyageGravierLeNonEffectue() As String
            Get
                Return ResourceManager.GetString("nettoyageGravierLeNonEffectue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nettoyageLe() As String
            Get
                Return ResourceManager.GetString("nettoyageLe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nettoyageLeNonEffectue() As String
            Get
                Return ResourceManager.GetString("nettoyageLeNonEffectue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nettoyageVitreLe() As String
            Get
                Return ResourceManager.GetString("nettoyageVitreLe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nettoyageVitreLeNonEffectuee() As String
            Get
                Return ResourceManager.GetString("nettoyageVitreLeNonEffectuee", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property neufMois() As String
            Get
                Return ResourceManager.GetString("neufMois", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property news() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("news", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nomAlevinNomScientifique() As String
            Get
                Return ResourceManager.GetString("nomAlevinNomScientifique", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nomAxolotlNomScientifique() As String
            Get
                Return ResourceManager.GetString("nomAxolotlNomScientifique", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nombreAxolotls() As String
            Get
                Return ResourceManager.GetString("nombreAxolotls", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nombreCoraux() As String
            Get
                Return ResourceManager.GetString("nombreCoraux", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nombreCrustaces() As String
            Get
                Return ResourceManager.GetString("nombreCrustaces", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nombreEscargots() As String
            Get
                Return ResourceManager.GetString("nombreEscargots", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nombreInvertebres() As String
            Get
                Return ResourceManager.GetString("nombreInvertebres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nombrePlantes() As String
            Get
                Return ResourceManager.GetString("nombrePlantes", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nombrePoissons() As String
            Get
                Return ResourceManager.GetString("nombrePoissons", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nomCorauxNomScientifique() As String
            Get
                Return ResourceManager.GetString("nomCorauxNomScientifique", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nomCrustaceNomScientifique() As String
            Get
                Return ResourceManager.GetString("nomCrustaceNomScientifique", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nomEscargotNomScientifique() As String
            Get
                Return ResourceManager.GetString("nomEscargotNomScientifique", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nomInvertebreNomScientifique() As String
            Get
                Return ResourceManager.GetString("nomInvertebreNomScientifique", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nomPlanteNomScientifique() As String
            Get
                Return ResourceManager.GetString("nomPlanteNomScientifique", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nomPoissonNomScientifique() As String
            Get
                Return ResourceManager.GetString("nomPoissonNomScientifique", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nomPresentBase() As String
            Get
                Return ResourceManager.GetString("nomPresentBase", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property non() As String
            Get
                Return ResourceManager.GetString("non", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property noPhoto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("noPhoto", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nourriturePluriel() As String
            Get
                Return ResourceManager.GetString("nourriturePluriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nourritureSingulier() As String
            Get
                Return ResourceManager.GetString("nourritureSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nouveautes() As String
            Get
                Return ResourceManager.GetString("nouveautes", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nouveautesInternet() As String
            Get
                Return ResourceManager.GetString("nouveautesInternet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property OK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property onzeMois() As String
            Get
                Return ResourceManager.GetString("onzeMois", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property operationAnnulee() As String
            Get
                Return ResourceManager.GetString("operationAnnulee", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property options() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("options", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property oui() As String
            Get
                Return ResourceManager.GetString("oui", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property page() As String
            Get
                Return ResourceManager.GetString("page", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property parametresEauAquariumNom() As String
            Get
                Return ResourceManager.GetString("parametresEauAquariumNom", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property parametresEauOsmoseeRobinetPeuventPasSatisfaireBesoins() As String
            Get
                Return ResourceManager.GetString("parametresEauOsmoseeRobinetPeuventPasSatisfaireBesoins", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property parametresImpression() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("parametresImpression", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property plantePluriel() As String
            Get
                Return ResourceManager.GetString("plantePluriel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plantes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plantes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property planteSingulier() As String
            Get
                Return ResourceManager.GetString("planteSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property plusAucuneTrouveDebut() As String
            Get
                Return ResourceManager.GetString("plusAucuneTrouveDebut", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property plusAucuneTrouveFin() As String
            Get
                Return ResourceManager.GetString("plusAucuneTrouveFin", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property plusAucunTrouveDebut() As String
            Get
                Return ResourceManager.GetString("plusAucunTrouveDebut", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property plusAucunTrouveFin() As String
            Get
                Return ResourceManager.GetString("plusAucunTrouveFin", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property poissonPluriel() As String
            Get
                Return ResourceManager.GetString("poissonPluriel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property poissons() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("poissons", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property poissons16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("poissons16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property poissonSingulier() As String
            Get
                Return ResourceManager.GetString("poissonSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pompe() As String
            Get
                Return ResourceManager.GetString("pompe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pompeDoseuse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pompeDoseuse", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pompeDoseuse16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pompeDoseuse16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pompeNonRenseignee() As String
            Get
                Return ResourceManager.GetString("pompeNonRenseignee", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property portugais() As String
            Get
                Return ResourceManager.GetString("portugais", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property problemeAjoutImage() As String
            Get
                Return ResourceManager.GetString("problemeAjoutImage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property produitArriveraFinDeVie() As String
            Get
                Return ResourceManager.GetString("produitArriveraFinDeVie", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property produitPluriel() As String
            Get
                Return ResourceManager.GetString("produitPluriel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Produits() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Produits", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produitSingulier() As String
            Get
                Return ResourceManager.GetString("produitSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property quatreMois() As String
            Get
                Return ResourceManager.GetString("quatreMois", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property quitter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("quitter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property raclette() As String
            Get
                Return ResourceManager.GetString("raclette", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rapport_icone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rapport_icone", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rechargementBasesDonnees() As String
            Get
                Return ResourceManager.GetString("rechargementBasesDonnees", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rechercher_loupe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rechercher_loupe", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Refresh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Refresh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property remplirAquariumAjouter() As String
            Get
                Return ResourceManager.GetString("remplirAquariumAjouter", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property reorganiser() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reorganiser", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property reproduction16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reproduction16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property reproductionAncistrusObmetor() As String
            Get
                Return ResourceManager.GetString("reproductionAncistrusObmetor", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property reproductionPluriel() As String
            Get
                Return ResourceManager.GetString("reproductionPluriel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property reproductions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reproductions", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property reproductionSingulier() As String
            Get
                Return ResourceManager.GetString("reproductionSingulier", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property resistance() As String
            Get
                Return ResourceManager.GetString("resistance", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property resistanceNonRenseignee() As String
            Get
                Return ResourceManager.GetString("resistanceNonRenseignee", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property restaurationDonnees() As String
            Get
                Return ResourceManager.GetString("restaurationDonnees", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property restaurer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("restaurer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property restaurer16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("restaurer16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property retirerFavoris() As String
            Get
                Return ResourceManager.GetString("retirerFavoris", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sauResDesDonnees() As String
            Get
                Return ResourceManager.GetString("sauResDesDonnees", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sauvegardeA() As String
            Get
                Return ResourceManager.GetString("sauvegardeA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sauvegardeDonnees() As String
            Get
                Return ResourceManager.GetString("sauvegardeDonnees", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sauvegardeDu() As String
            Get
                Return ResourceManager.GetString("sauvegardeDu", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sauvegarder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sauvegarder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sauvegarder16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sauvegarder16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selectionImageFeminin() As String
            Get
                Return ResourceManager.GetString("selectionImageFeminin", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property selectionImageMasculin() As String
            Get
                Return ResourceManager.GetString("selectionImageMasculin", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property septMois() As String
            Get
                Return ResourceManager.GetString("septMois", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ServiceKO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ServiceKO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ServiceOK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ServiceOK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ServiceStock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ServiceStock", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property siPbPersisteRestaurer() As String
            Get
                Return ResourceManager.GetString("siPbPersisteRestaurer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sixMois() As String
            Get
                Return ResourceManager.GetString("sixMois", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property soitLitresEauRobinet() As String
            Get
                Return ResourceManager.GetString("soitLitresEauRobinet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sol() As String
            Get
                Return ResourceManager.GetString("sol", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property splashscreen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("splashscreen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property suppressionAnnulee() As String
            Get
                Return ResourceManager.GetString("suppressionAnnulee", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property suppressionAnnuleePourMateriel() As String
            Get
                Return ResourceManager.GetString("suppressionAnnuleePourMateriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property suppressionAnnuleePourProduit() As String
            Get
                Return ResourceManager.GetString("suppressionAnnuleePourProduit", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property suppressionEffectuee() As String
            Get
                Return ResourceManager.GetString("suppressionEffectuee", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property suppressionTotaleDonnees() As String
            Get
                Return ResourceManager.GetString("suppressionTotaleDonnees", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property supprimer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("supprimer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiAlevins() As String
            Get
                Return ResourceManager.GetString("supprimerAussiAlevins", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiAnalyses() As String
            Get
                Return ResourceManager.GetString("supprimerAussiAnalyses", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiAttribution() As String
            Get
                Return ResourceManager.GetString("supprimerAussiAttribution", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiCoraux() As String
            Get
                Return ResourceManager.GetString("supprimerAussiCoraux", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiCrustaces() As String
            Get
                Return ResourceManager.GetString("supprimerAussiCrustaces", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SupprimerAussiDecorations() As String
            Get
                Return ResourceManager.GetString("SupprimerAussiDecorations", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiDiaporama() As String
            Get
                Return ResourceManager.GetString("supprimerAussiDiaporama", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiEntretienAvecCeMateriel() As String
            Get
                Return ResourceManager.GetString("supprimerAussiEntretienAvecCeMateriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiEntretienAvecCeProduit() As String
            Get
                Return ResourceManager.GetString("supprimerAussiEntretienAvecCeProduit", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiEntretienAvecLeMateriel() As String
            Get
                Return ResourceManager.GetString("supprimerAussiEntretienAvecLeMateriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiEntretienAvecLeProduit() As String
            Get
                Return ResourceManager.GetString("supprimerAussiEntretienAvecLeProduit", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiEntretiens() As String
            Get
                Return ResourceManager.GetString("supprimerAussiEntretiens", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiEscargots() As String
            Get
                Return ResourceManager.GetString("supprimerAussiEscargots", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiInvertebres() As String
            Get
                Return ResourceManager.GetString("supprimerAussiInvertebres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiMateriels() As String
            Get
                Return ResourceManager.GetString("supprimerAussiMateriels", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiPlantes() As String
            Get
                Return ResourceManager.GetString("supprimerAussiPlantes", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiPoissons() As String
            Get
                Return ResourceManager.GetString("supprimerAussiPoissons", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiProduits() As String
            Get
                Return ResourceManager.GetString("supprimerAussiProduits", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property supprimerAussiReproductions() As String
            Get
                Return ResourceManager.GetString("supprimerAussiReproductions", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property surface() As String
            Get
                Return ResourceManager.GetString("surface", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property telechargementAnnule() As String
            Get
                Return ResourceManager.GetString("telechargementAnnule", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property telechargementBaseDeDonnees() As String
            Get
                Return ResourceManager.GetString("telechargementBaseDeDonnees", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property telechargementTermine() As String
            Get
                Return ResourceManager.GetString("telechargementTermine", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property telecharger() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("telecharger", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property temperature() As String
            Get
                Return ResourceManager.GetString("temperature", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property temperatureInconnue() As String
            Get
                Return ResourceManager.GetString("temperatureInconnue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property testDeLeau() As String
            Get
                Return ResourceManager.GetString("testDeLeau", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property toutesDonneesRestSucces() As String
            Get
                Return ResourceManager.GetString("toutesDonneesRestSucces", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property toutesDonneesSauvSucces() As String
            Get
                Return ResourceManager.GetString("toutesDonneesSauvSucces", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property traitementLe() As String
            Get
                Return ResourceManager.GetString("traitementLe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property traitementLeNonEffectue() As String
            Get
                Return ResourceManager.GetString("traitementLeNonEffectue", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transfert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transfert", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transfert128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transfert128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property transfertAlevinEffectue() As String
            Get
                Return ResourceManager.GetString("transfertAlevinEffectue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property transfertAlevinsEffectue() As String
            Get
                Return ResourceManager.GetString("transfertAlevinsEffectue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property troisMois() As String
            Get
                Return ResourceManager.GetString("troisMois", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property troisSemaines() As String
            Get
                Return ResourceManager.GetString("troisSemaines", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielAeration() As String
            Get
                Return ResourceManager.GetString("typeMaterielAeration", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielAimant() As String
            Get
                Return ResourceManager.GetString("typeMaterielAimant", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielAutre() As String
            Get
                Return ResourceManager.GetString("typeMaterielAutre", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielCO2() As String
            Get
                Return ResourceManager.GetString("typeMaterielCO2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielControleurPompe() As String
            Get
                Return ResourceManager.GetString("typeMaterielControleurPompe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielDeReproduction() As String
            Get
                Return ResourceManager.GetString("typeMaterielDeReproduction", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielDistributeurNourriture() As String
            Get
                Return ResourceManager.GetString("typeMaterielDistributeurNourriture", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielEclairage() As String
            Get
                Return ResourceManager.GetString("typeMaterielEclairage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielEcumeur() As String
            Get
                Return ResourceManager.GetString("typeMaterielEcumeur", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielFiltre() As String
            Get
                Return ResourceManager.GetString("typeMaterielFiltre", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielInstallationCO2() As String
            Get
                Return ResourceManager.GetString("typeMaterielInstallationCO2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielMasseFiltrante() As String
            Get
                Return ResourceManager.GetString("typeMaterielMasseFiltrante", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielOsmolateur() As String
            Get
                Return ResourceManager.GetString("typeMaterielOsmolateur", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielPetitMateriel() As String
            Get
                Return ResourceManager.GetString("typeMaterielPetitMateriel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielPompe() As String
            Get
                Return ResourceManager.GetString("typeMaterielPompe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielPompeDeBrassage() As String
            Get
                Return ResourceManager.GetString("typeMaterielPompeDeBrassage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielPompeDoseuse() As String
            Get
                Return ResourceManager.GetString("typeMaterielPompeDoseuse", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielRaclette() As String
            Get
                Return ResourceManager.GetString("typeMaterielRaclette", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielReacteurCalcaire() As String
            Get
                Return ResourceManager.GetString("typeMaterielReacteurCalcaire", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielResistance() As String
            Get
                Return ResourceManager.GetString("typeMaterielResistance", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielTestDeLeau() As String
            Get
                Return ResourceManager.GetString("typeMaterielTestDeLeau", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeMaterielVentilation() As String
            Get
                Return ResourceManager.GetString("typeMaterielVentilation", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeProduitAutre() As String
            Get
                Return ResourceManager.GetString("typeProduitAutre", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeProduitCO2() As String
            Get
                Return ResourceManager.GetString("typeProduitCO2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeProduitComplementAlimentaire() As String
            Get
                Return ResourceManager.GetString("typeProduitComplementAlimentaire", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeProduitEclairage() As String
            Get
                Return ResourceManager.GetString("typeProduitEclairage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeProduitEngrais() As String
            Get
                Return ResourceManager.GetString("typeProduitEngrais", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeProduitNourriture() As String
            Get
                Return ResourceManager.GetString("typeProduitNourriture", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeProduitPompe() As String
            Get
                Return ResourceManager.GetString("typeProduitPompe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeProduitResistance() As String
            Get
                Return ResourceManager.GetString("typeProduitResistance", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeProduitTestDeLeau() As String
            Get
                Return ResourceManager.GetString("typeProduitTestDeLeau", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeProduitTraitementDeLeau() As String
            Get
                Return ResourceManager.GetString("typeProduitTraitementDeLeau", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property typeProduitTraitementDesMaladies() As String
            Get
                Return ResourceManager.GetString("typeProduitTraitementDesMaladies", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property uneSemaine() As String
            Get
                Return ResourceManager.GetString("uneSemaine", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property uniteVieHeures() As String
            Get
                Return ResourceManager.GetString("uniteVieHeures", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property uniteVieLitres() As String
            Get
                Return ResourceManager.GetString("uniteVieLitres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property uniteVieMilliLitres() As String
            Get
                Return ResourceManager.GetString("uniteVieMilliLitres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property unMois() As String
            Get
                Return ResourceManager.GetString("unMois", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property valeursCalculees() As String
            Get
                Return ResourceManager.GetString("valeursCalculees", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property version() As String
            Get
                Return ResourceManager.GetString("version", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vertical() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vertical", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property veuilezSaisirTermeRecherche() As String
            Get
                Return ResourceManager.GetString("veuilezSaisirTermeRecherche", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property veuillezSaisirChiffresVolumeReel() As String
            Get
                Return ResourceManager.GetString("veuillezSaisirChiffresVolumeReel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property volume() As String
            Get
                Return ResourceManager.GetString("volume", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property volumeAAjouter() As String
            Get
                Return ResourceManager.GetString("volumeAAjouter", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property volumeARenouveller() As String
            Get
                Return ResourceManager.GetString("volumeARenouveller", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property volumeInconnuLitres() As String
            Get
                Return ResourceManager.GetString("volumeInconnuLitres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property volumeReelAquarium() As String
            Get
                Return ResourceManager.GetString("volumeReelAquarium", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property volumeXLitres() As String
            Get
                Return ResourceManager.GetString("volumeXLitres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property vousAllezCreerAlevinsDateNaissance() As String
            Get
                Return ResourceManager.GetString("vousAllezCreerAlevinsDateNaissance", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property vraimentEffacerCes() As String
            Get
                Return ResourceManager.GetString("vraimentEffacerCes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wait() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wait", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
