Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes
Imports Xunit

''' <summary>
''' La fenêtre principale du programme (My.Forms.mainForm, celle que les autres fiches appellent),
''' chargée une fois sur un dossier d'installation neuf, vide (sous le testhost, Application.StartupPath
''' est le dossier du SDK) ; les données de référence viennent du Obmetor.Database.dll construit.
''' </summary>
Public Class FenetrePrincipaleChargee
    Public ReadOnly Fenetre As PrideLio.mainForm
    Public ReadOnly Assistant As PrideLio.WizardForm
    Public ReadOnly OngletsApresChargement As Integer
    Public ReadOnly ListesEntretiens As Integer

    Public Sub New()
        CHEMIN_LOCAL_INSTALLATION = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION)
        CHEMIN_LOCAL_IMAGES = Path.Combine(CHEMIN_LOCAL_INSTALLATION, "images")
        CHEMIN_LOCAL_BDD_XML = Path.Combine(CHEMIN_LOCAL_INSTALLATION, "bdd.xml")
        CHEMIN_LOCAL_FICHIERS_BDD = Path.Combine(CHEMIN_LOCAL_INSTALLATION, "Fichiers_BDD")
        FICHIER_DATABASE = GetType(Obmetor.Database.Database).Assembly.Location
        Dim projet As Type = GetType(PrideLio.mainForm).Assembly.GetType("PrideLio.My.MyProject")
        Dim fiches As Object = projet.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        ' Une instance laissée par un autre test est remplacée : le constructeur relit la base, absente.
        fiches.GetType().GetProperty("mainForm").SetValue(fiches, Nothing)
        Fenetre = DirectCast(fiches.GetType().GetProperty("mainForm").GetValue(fiches), PrideLio.mainForm)
        ' Lancée comme par TorroLor : PrideLio.exe ENTRETIENS, que MyApplication met dans "arg".
        Environment.SetEnvironmentVariable("arg", "ENTRETIENS")
        Dim listes As Integer
        Assistant = Dialogue(Of PrideLio.WizardForm)(Sub() listes = Ouvertures(Of PrideLio.FrmEntretienListe)(AddressOf Fenetre.Show))
        ListesEntretiens = listes
        Environment.SetEnvironmentVariable("arg", String.Empty)
        OngletsApresChargement = Onglets.Count
    End Sub

    Public ReadOnly Property Onglets As MdiTabPageCollection
        Get
            Return DirectCast(Fenetre.Controls.Find("MdiTabControl", True)(0), MdiTabControl).TabPages
        End Get
    End Property

    ''' <summary>L'élément nommé du menu ou de la barre d'outils de gauche.</summary>
    Public Function Element(ByVal nom As String) As ToolStripItem
        Dim barre As ToolStrip = DirectCast(Fenetre.Controls.Find("ToolStrip", False)(0), ToolStrip)
        Return Trouver(Fenetre.MainMenuStrip.Items.Cast(Of ToolStripItem)().Concat(barre.Items.Cast(Of ToolStripItem)()), nom)
    End Function

    Private Shared Function Trouver(ByVal elements As IEnumerable(Of ToolStripItem), ByVal nom As String) As ToolStripItem
        For Each el As ToolStripItem In elements
            Dim menu As ToolStripDropDownItem = TryCast(el, ToolStripDropDownItem)
            If el.Name = nom Then
                Return el
            ElseIf menu IsNot Nothing AndAlso Trouver(menu.DropDownItems.Cast(Of ToolStripItem)(), nom) IsNot Nothing Then
                Return Trouver(menu.DropDownItems.Cast(Of ToolStripItem)(), nom)
            End If
        Next
        Return Nothing
    End Function

    Public Sub Cliquer(ByVal nom As String)
        Element(nom).PerformClick()
    End Sub

    ''' <summary>
    ''' Lance action, qui ouvre une fiche modale ; dès qu'une fiche de type T est ouverte, agir la
    ''' manipule, puis elle est fermée si elle ne l'est pas ; une erreur de agir est relancée. Renvoie la
''' fiche vue, ou Nothing.
    ''' Une fiche modale inattendue est fermée au bout de 5 s.
    ''' </summary>
    Public Shared Function Dialogue(Of T As Form)(ByVal action As Action, Optional ByVal agir As Action(Of T) = Nothing) As T
        Dim vue As T = Nothing
        Dim erreur As Exception = Nothing
        Dim attente As Integer = 0
        Dim minuterie As New Timer With {.Interval = 200}
        AddHandler minuterie.Tick,
            Sub()
                attente += 1
                Dim ouvertes As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                Dim fiche As T = ouvertes.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If fiche IsNot Nothing AndAlso vue Is Nothing Then
                    vue = fiche
                    minuterie.Stop()
                    Try
                        If agir IsNot Nothing Then agir(fiche)
                    Catch ex As Exception
                        erreur = ex
                    End Try
                    If Not fiche.IsDisposed AndAlso fiche.Visible Then fiche.Close()
                ElseIf attente > 25 Then
                    For Each f As Form In ouvertes.Where(Function(o) o.Modal)
                        f.Close()
                    Next
                End If
            End Sub
        minuterie.Start()
        action()
        minuterie.Stop()
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
        Return vue
    End Function

    ''' <summary>Lance action et compte les fiches de type T qui s'y ouvrent, chacune fermée dès qu'elle est vue.</summary>
    Public Shared Function Ouvertures(Of T As Form)(ByVal action As Action) As Integer
        Dim vues As New List(Of T)
        Dim minuterie As New Timer With {.Interval = 200}
        AddHandler minuterie.Tick,
            Sub()
                For Each fiche As T In Application.OpenForms.OfType(Of T)().Where(Function(f) f.Visible AndAlso Not vues.Contains(f)).ToArray()
                    vues.Add(fiche)
                    fiche.Close()
                Next
            End Sub
        minuterie.Start()
        action()
        minuterie.Stop()
        Return vues.Count
    End Function
End Class

<CollectionDefinition("PrideLio", DisableParallelization:=True)>
Public Class CollectionPrideLio
End Class

<Collection("PrideLio")>
Public Class MainFormTests
    Implements IClassFixture(Of FenetrePrincipaleChargee)

    Private ReadOnly principale As FenetrePrincipaleChargee

    Public Sub New(ByVal principale As FenetrePrincipaleChargee)
        Me.principale = principale
    End Sub

    ''' <summary>Crée un aquarium par Fichier, Nouveau, Aquarium s'il n'a pas encore d'onglet.</summary>
    Private Function OngletAquarium() As PrideLio.FrmRecapitulatif
        If principale.Onglets.Count = 0 Then
            FenetrePrincipaleChargee.Dialogue(Of PrideLio.FrmAquaDetail)(
                Sub() principale.Cliquer("AjouterAquariumToolStripMenuItem"),
                Sub(fiche)
                    fiche.Controls.Find("txtNomAqua", True)(0).Text = "Bac du salon"
                    DirectCast(fiche.Controls.Find("btnEnregistrer", True)(0), Button).PerformClick()
                End Sub)
        End If
        Return DirectCast(principale.Onglets.SelectedTab.Form, PrideLio.FrmRecapitulatif)
    End Function

    <Fact>
    Public Sub LeChargementSurUneInstallationNeuveOuvreLAssistantEtTitreLaVersion()
        Assert.NotNull(principale.Assistant)
        Assert.Contains(GetType(PrideLio.mainForm).Assembly.GetName().Version.ToString(), principale.Fenetre.Text)
        ' Seul l'aquarium réservé existe, il n'est pas actif : aucun onglet.
        Assert.Equal(0, principale.OngletsApresChargement)
        Assert.True(File.Exists(CHEMIN_LOCAL_BDD_XML))
        ' ENTRETIENS ouvre la liste des entretiens une fois ; la fenêtre cachée puis montrée de nouveau
        ' (StartupNextInstance) la rouvre.
        Assert.Equal(1, principale.ListesEntretiens)
        principale.Fenetre.Hide()
        Environment.SetEnvironmentVariable("arg", "ENTRETIENS")
        Dim rouvertes As Integer = FenetrePrincipaleChargee.Ouvertures(Of PrideLio.FrmEntretienListe)(AddressOf principale.Fenetre.Show)
        Environment.SetEnvironmentVariable("arg", String.Empty)
        Assert.Equal(1, rouvertes)
        ' Précédent depuis la dernière page remet Suivant à la place de Terminer.
        FenetrePrincipaleChargee.Dialogue(Of PrideLio.WizardForm)(
            Sub() principale.Cliquer("AssistantToolStripMenuItem"),
            Sub(assistant)
                For Each nom As String In {"btnSuivant", "btnSuivant", "btnSuivant", "btnSuivant", "btnSuivant", "btnPrecedent"}
                    DirectCast(assistant.Controls.Find(nom, True)(0), Button).PerformClick()
                Next
                Assert.False(assistant.Controls.Find("btnTerminer", True)(0).Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AjouterOuvreLaFicheEnCreationEtLAquariumCreeAUnOnglet()
        OngletAquarium()
        Dim fiche As PrideLio.FrmPoissonDetail = FenetrePrincipaleChargee.Dialogue(Of PrideLio.FrmPoissonDetail)(
            Sub() principale.Cliquer("AjouterPoissonToolStripMenuItem"))
        Assert.Equal(MODE_CREATION, fiche.inputModeOuverture)
        Assert.Equal(1, principale.Onglets.Count)
        Assert.Equal("Bac du salon", principale.Onglets.SelectedTab.Form.Text)
    End Sub

    <Fact>
    Public Sub LaBarreDOutilsOuvreLaListeDeLOngletCourantEtLeMenuLaListeGlobale()
        Dim recap As PrideLio.FrmRecapitulatif = OngletAquarium()
        Dim liste As PrideLio.frmPoissonListe = FenetrePrincipaleChargee.Dialogue(Of PrideLio.frmPoissonListe)(
            Sub() principale.Cliquer("tsListePoissons"))
        Assert.Equal(recap.inputValeur, liste.inputNumIdAqua)
        liste = FenetrePrincipaleChargee.Dialogue(Of PrideLio.frmPoissonListe)(
            Sub() principale.Cliquer("ModifierPoissonToolStripMenuItem"))
        Assert.Equal(String.Empty, liste.inputNumIdAqua)
    End Sub

    <Fact>
    Public Sub LeChoixDeLAquariumEnFaitLAquariumParDefaut()
        Dim recap As PrideLio.FrmRecapitulatif = OngletAquarium()
        principale.Cliquer("ChoixDeLAquariumToolStripMenuItem")
        Assert.Equal(recap.inputValeur, NUMID_AQUARIUM_PAR_DEFAUT)
        Assert.Equal(recap.inputValeur, PrideLio.mainForm.Bdd1.Tables("Options").Rows(0)("aquariumParDefaut").ToString)
        Assert.Contains("Bac du salon", DirectCast(principale.Fenetre.Controls.Find("StatusStrip", False)(0), StatusStrip).Items("lblTitre").Text)
    End Sub

    <Fact>
    Public Sub LesOptionsEnregistreesSontAppliquees()
        OngletAquarium()
        Dim options As DataRow = PrideLio.mainForm.Bdd1.Tables("Options").Rows(0)
        Dim avant As Object() = options.ItemArray
        Try
            FenetrePrincipaleChargee.Dialogue(Of PrideLio.FrmOptions)(
                Sub() principale.Cliquer("OptionsToolStripMenuItem"),
                Sub(fiche)
                    Dim champs As Control() = fiche.Controls.Find("tlpOptions", True)(0).Controls.Cast(Of Control)().ToArray()
                    champs.First(Function(c) "devise".Equals(c.Tag)).Text = "$ Dollars"
                    champs.First(Function(c) "proxyPort".Equals(c.Tag)).Text = "port"
                    DirectCast(champs.First(Function(c) "pro".Equals(c.Tag)), CheckBox).Checked = True
                    DirectCast(fiche.Controls.Find("btnEnregistrer", True)(0), Button).PerformClick()
                End Sub)
            Assert.Equal("$ Dollars", DEVISE)
            Assert.Equal("True", options("pro"))
            Assert.True(principale.Element("ProfessionnelToolStripMenuItem").Available)
            ' Un port qui n'est pas un nombre n'est pas gardé.
            Assert.Equal(DBNull.Value, options("proxyPort"))
            Assert.Equal(0, PROXY_PORT)

            ' Une autre langue reconstruit la fenêtre : elle reste un conteneur MDI avec l'onglet de l'aquarium.
            FenetrePrincipaleChargee.Dialogue(Of PrideLio.FrmOptions)(
                Sub() principale.Cliquer("OptionsToolStripMenuItem"),
                Sub(fiche)
                    fiche.Controls.Find("tlpOptions", True)(0).Controls.Cast(Of Control)().First(Function(c) "langue".Equals(c.Tag)).Text = "Anglais"
                    DirectCast(fiche.Controls.Find("btnEnregistrer", True)(0), Button).PerformClick()
                End Sub)
            Assert.Equal("en-US", Threading.Thread.CurrentThread.CurrentUICulture.Name)
            ' L'icône de la zone de notification reste, avec le menu reconstruit, celui dont les éléments répondent.
            Dim membre = Function(nom As String) GetType(PrideLio.mainForm).GetProperty(nom, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(principale.Fenetre)
            Assert.Same(membre("ContextMenuSystemTray"), DirectCast(membre("NotifyIcon"), NotifyIcon).ContextMenuStrip)
            ' Sous Mono hors Windows, fermer quitte : Cacher reste absent du menu reconstruit.
            Assert.False(principale.Element("CacherMainToolStripMenuItem").Available)
            Assert.True(principale.Fenetre.IsMdiContainer)
            Assert.Equal(1, principale.Onglets.Count)
        Finally
            options.ItemArray = avant
            PrideLio.FonctionsPrideLio.ChargeBdd(False)
            principale.Fenetre.RefreshPro()
            principale.Fenetre.RefreshLangue(LANGUE)
        End Try
    End Sub

    <Fact>
    Public Sub LesNouveautesDuMenuMontrentLeTexteDuServeur()
        Dim donnees As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim dossierNews As String = Directory.CreateDirectory(Path.Combine(donnees, "www.site.example", "pridelio", "PrideLio", "News")).FullName
        File.WriteAllText(Path.Combine(dossierNews, "news_v3.20.4.1.xml"), "<root><newsVersion>3.24.1.1</newsVersion><news><url>http://www.site.example/pridelio/PrideLio/News/news.rtf</url><date>01/02/2026</date></news></root>")
        File.WriteAllText(Path.Combine(dossierNews, "news.rtf"), "{\rtf1\ansi Nouvelle liste des entretiens\par" & String.Concat(Enumerable.Repeat("- correction\par ", 100)) & "}")
        Dim web = DalmeNiaTests.DemarrerServeur(donnees)
        Try
            ' Le texte, long comme un journal des modifications, arrive par le fil que lance l'ouverture de la fiche,
            ' pendant qu'elle s'affiche : il est attendu, fiche ouverte, à chacune de trois ouvertures à la suite.
            For ouverture As Integer = 1 To 3
                Dim texte As String = String.Empty
                FenetrePrincipaleChargee.Dialogue(Of PrideLio.NewsForm)(
                    Sub() principale.Cliquer("NouveautesToolStripMenuItem"),
                    Sub(fiche)
                        Dim chrono As Stopwatch = Stopwatch.StartNew()
                        Do Until texte.Contains("Nouvelle liste") OrElse chrono.ElapsedMilliseconds > 10000
                            Application.DoEvents()
                            texte = fiche.Controls.Find("txtNews", True)(0).Text
                        Loop
                    End Sub)
                Assert.StartsWith("Nouvelle liste des entretiens", texte)
                Assert.True(principale.Element("NouveautesToolStripMenuItem").Enabled)
            Next
        Finally
            web.Arreter()
        End Try
    End Sub

End Class
