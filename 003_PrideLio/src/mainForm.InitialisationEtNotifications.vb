' Holds the main MDI window's start-up, theme, language and notification logic, working on the
' shared Bdd1 data set. The constructor loads the data, sets the thread culture from the saved
' language and only then builds the controls, so that the designer code reads resources in that
' language. VerifVersions and VerifNews take an Object parameter and hand their results to the UI
' thread through Invoke. Those results reach AfficherBulleMiseAJour, AfficherMiseAJourObligatoire
' and AfficherNews. RechercheEntretien builds the maintenance reminder bubble. RefreshLangue
' rebuilds the whole form in place, then replays the same refresh steps that start-up needs.
Imports System.Xml
Imports System.Threading
Imports System.Environment
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common.FonctionsCommunes


Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared data set that every form of the program reads; it is filled by
    ''' FonctionsPrideLio.LectureXmlEnBdd in the constructor before any other member uses it.
    ''' </summary>
    Public Shared Bdd1 As New bdd()
    Public Shared BddTemp1 As New bddTemp()

    ''' <summary>
    ''' A single maintenance bubble is kept for the form's lifetime, so that AfficherBulleMiseAJour
    ''' can hide it when an update bubble appears.
    ''' </summary>
    Dim nwEntretien As New NotifyWindow

    Private quitter As Boolean = False

    Private formloaded As Boolean = False

    Dim listeGlobale As Boolean = True

    Public Sub New()
        MyBase.New()

        ' The data must be loaded first, because the language is read from its Options table on
        ' the next lines.
        FonctionsPrideLio.LectureXmlEnBdd()

        Try
            ' Row 0 of Options holds the settings; a missing row or column throws, and that case
            ' ends in the French fallback just like an empty value does.
            LANGUE = Bdd1.Options.Rows(0).Item("langue").ToString
            If LANGUE = String.Empty Then
                LANGUE = "Français"
            End If
        Catch ex As Exception
            LANGUE = "Français"
        End Try

        ' The culture has to be set before InitializeComponent so that localised designer
        ' resources are loaded in the chosen language.
        SetThreadCulture(LANGUE)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The tray icon is created everywhere except under Mono on macOS; in that case NotifyIcon
        ' stays Nothing, which RefreshLangue checks for.
        If IsMonoExec() = False OrElse (IsMonoExec() AndAlso IsMonoMacOS() = False) Then
            NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
            NotifyIcon.Icon = New Icon(My.Resources.PrideLio_all256, New Size(32, 32))
            NotifyIcon.ContextMenuStrip = ContextMenuSystemTray
            NotifyIcon.Text = "PrideLio"
            NotifyIcon.Visible = True
        End If

        ' Hiding to the tray is only offered where it can work: under Mono it needs Windows, so
        ' these menu entries are hidden on other systems.
        If IsMonoExec() AndAlso IsMonoWindows() = False Then
            CacherMainToolStripMenuItem.Visible = False
            CacherToolStripMenuItem.Visible = False
            AfficherToolStripMenuItem.Visible = False
            ToolStripMenuItemSeparateur1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' A single theme bitmap is fetched and reused for the form, the strips and the tab control,
    ''' while the colour is asked for again at each assignment.
    ''' </summary>
    Private Sub ChargeTheme()
        Dim monBitmap As Bitmap = ImgTheme()
        Me.BackColor = GetColorTheme()
        Me.BackgroundImage = monBitmap
        Me.MenuStrip.BackColor = GetColorTheme()
        Me.MenuStrip.BackgroundImage = monBitmap
        Me.ToolStrip.BackColor = GetColorTheme()
        Me.ToolStrip.BackgroundImage = monBitmap
        Me.StatusStrip.BackColor = GetColorTheme()
        Me.StatusStrip.BackgroundImage = monBitmap
        Me.MdiTabControl.BackColor = GetColorTheme()
        Me.MdiTabControl.BackgroundImage = monBitmap
        Me.MdiTabControl.BackHighColor = GetColorTheme()
        Me.MdiTabControl.BackLowColor = GetColorTheme()
        Me.MdiTabControl.TabBackHighColor = GetColorTheme()
        Me.MdiTabControl.TabBackLowColor = GetColorTheme()
    End Sub

    ''' <summary>
    ''' Child forms come first: FormBase children theme themselves, and other children only get the
    ''' colour and image. Then the main frame is themed, and finally the tabbed forms.
    ''' </summary>
    Public Sub RefreshTheme()
        For Each frm As System.Windows.Forms.Form In Me.MdiChildren
            If TypeOf frm Is PrideLio.Presentation.FormBase Then
                DirectCast(frm, PrideLio.Presentation.FormBase).SetThemeFormBase()
            Else
                frm.BackColor = GetColorTheme()
                frm.BackgroundImage = ImgTheme()
            End If
        Next
        ChargeTheme()
        For Each page As MdiTabPage In MdiTabControl.TabPages
            ' Every tab page's form is cast with DirectCast, so only FrmRecapitulatif forms may be
            ' hosted in MdiTabControl; any other type makes this loop throw.
            DirectCast(page.Form, PrideLio.FrmRecapitulatif).BackColor = GetColorTheme()
            DirectCast(page.Form, PrideLio.FrmRecapitulatif).BackgroundImage = ImgTheme()
        Next
    End Sub

    ''' <summary>
    ''' Forwards objet unchanged to every MDI child that implements IFormBase; other children are
    ''' skipped, and nothing is refreshed on the main form itself.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object)
        For Each frm As System.Windows.Forms.Form In Me.MdiChildren
            If TypeOf frm Is PrideLio.Presentation.IFormBase Then
                DirectCast(frm, PrideLio.Presentation.IFormBase).RefreshData(objet)
            End If
        Next
    End Sub

    Public Sub RefreshLangue(ByVal langue As String)
        ' Nothing happens before the window handle exists, or when the thread's UI culture already
        ' has the IETF tag that GetLangueEnISO gives for the requested language.
        If Me.Created Then
            Dim isoDemande As String = GetLangueEnISO(langue)
            If System.Threading.Thread.CurrentThread.CurrentUICulture.IetfLanguageTag <> isoDemande Then

                Dim wndAttente As New AttenteWnd.AttenteWndFun
                wndAttente.Show(Me)

                ' Every child is closed, because its controls were built in the old language and
                ' would not follow the rebuilt frame.
                For Each frm As Form In Me.MdiChildren
                    frm.Close()
                Next

                SetThreadCulture(langue)

                ' The tray icon created in the constructor is taken out of components, so that
                ' disposing them keeps it; it is given the rebuilt tray menu below.
                If components IsNot Nothing Then
                    components.Remove(NotifyIcon)
                    components.Dispose()
                End If

                ' Clearing the controls and calling InitializeComponent again recreates every
                ' designer control, and with it the components container, in the new culture.
                Me.Controls.Clear()
                ' The MdiClient left with the controls: InitializeComponent makes the form an MDI
                ' container again with a new one.
                Me.IsMdiContainer = False
                InitializeComponent()
                ' The same icon object is kept across the rebuild, so the tray entry does not
                ' flicker; it only gets the new container and the menu built in the new language.
                If NotifyIcon IsNot Nothing Then
                    components.Add(NotifyIcon)
                    NotifyIcon.ContextMenuStrip = ContextMenuSystemTray
                End If
                ' As in the constructor, hiding and showing the window is not offered on Mono outside Windows.
                If IsMonoExec() AndAlso IsMonoWindows() = False Then
                    CacherMainToolStripMenuItem.Visible = False
                    CacherToolStripMenuItem.Visible = False
                    AfficherToolStripMenuItem.Visible = False
                    ToolStripMenuItemSeparateur1.Visible = False
                End If
                ' From here on, the steps done at start-up are replayed on the rebuilt controls:
                ' data reload, pro menu, status bar, title, visibility and counters.
                FonctionsPrideLio.ChargeBdd(False)
                RefreshPro()
                RefreshBarreDeStatut()
                Me.Text = String.Format(My.Resources.prideLioVersion, Application.ProductVersion)
                Me.Opacity = 100
                ' The taskbar button is set on .NET and on Mono outside Windows; only Mono on
                ' Windows skips it.
                If Not IsMonoExec() OrElse Not IsMonoWindows() Then
                    Me.ShowInTaskbar = True
                End If
                Me.Visible = True
                ' When the Aquarium table holds exactly one row, the setup assistant is opened
                ' again, just as for a new installation.
                If Bdd1.Aquarium.Rows.Count = 1 Then
                    Me.AssistantToolStripMenuItem.PerformClick()
                End If
                RefreshConstantesString()
                MiseAJourCompteurs()
                RefreshTheme()
                wndAttente.Close()
            End If
        End If
    End Sub

    Public Sub RefreshPro()
        ' PRO is compared as the string "True", so any other text, including "true" in lower case,
        ' hides the professional menu.
        If PRO = "True" Then
            Me.ProfessionnelToolStripMenuItem.Visible = True
        Else
            Me.ProfessionnelToolStripMenuItem.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Runs off the UI thread, since it reaches the form only through Invoke; it sets this thread's
    ''' culture so that resource strings come out in LANGUE.
    ''' </summary>
    Private Sub VerifVersions(ByVal param As Object)

        SetThreadCulture(LANGUE)

        Dim sleepTime As Integer = 0
        Dim largeurBulle As Integer = 0
        Dim bullMiseAJour As String = String.Empty
        Dim lstNotifSimple As List(Of String) = New List(Of String)
        Dim listeMajObligatoire As String = String.Empty
        Dim desactivationMajVersion As String = String.Empty
        Dim rappelMajVersion As String = String.Empty

        ' The first call checks the program files and the second checks the data files, against
        ' the same list; each positive result adds a line to the bubble and 25 to sleepTime.
        If DalmeNia.FonctionsDalmeNia.NbFichierAMettreAJourV2("LOGICIEL", True, CHEMIN_LOCAL_INSTALLATION, "http://www.editeur.example/logiciel/lstMaj.xml", lstNotifSimple, listeMajObligatoire, desactivationMajVersion, rappelMajVersion) > 0 Then

            Dim logicielMaj As String = My.Resources.miseAJourLogicielDispo
            bullMiseAJour &= ControlChars.CrLf & logicielMaj
            bullMiseAJour &= ControlChars.CrLf
            ' The bubble width is the longest message at six pixels per character; for example, a
            ' 40-character message gives 240.
            If largeurBulle < (logicielMaj.Length * 6) Then
                largeurBulle = (logicielMaj.Length * 6)
            End If
            ' sleepTime acts as a flag that some update is available, and it is also passed on as
            ' the bubble's height: 25 for one kind of update, 50 for both.
            sleepTime += 25
        End If

        lstNotifSimple = Nothing

        Dim lstNotifSimpleBdd As List(Of String) = New List(Of String)
        Dim listeMajObligatoireBdd As String = String.Empty

        If DalmeNia.FonctionsDalmeNia.NbFichierAMettreAJourV2("BDD", True, CHEMIN_LOCAL_INSTALLATION, "http://www.editeur.example/logiciel/lstMaj.xml", lstNotifSimpleBdd, listeMajObligatoireBdd, desactivationMajVersion, rappelMajVersion) > 0 Then

            Dim bddMaj As String = My.Resources.miseAJourDonneesDispo
            bullMiseAJour &= ControlChars.CrLf & bddMaj
            If largeurBulle < (bddMaj.Length * 6) Then
                largeurBulle = (bddMaj.Length * 6)
            End If
            sleepTime += 25
        End If
        lstNotifSimpleBdd = Nothing
        If sleepTime <> 0 Then
            Try
                ' The bubble waits seven seconds so that it does not show during start-up; if the
                ' thread is aborted during the wait, it goes on to the next step.
                System.Threading.Thread.Sleep(7000)
            Catch ex As ThreadAbortException
            End Try
            Try
                Dim mydelegate As New AfficherBulleMiseAJourCallback(AddressOf AfficherBulleMiseAJour)
                ' Invoke runs the display on the UI thread; any failure, such as the form already
                ' being closed, is ignored so the check never breaks the program.
                Me.Invoke(mydelegate, bullMiseAJour, largeurBulle, sleepTime)
            Catch ex As Exception

            End Try

        End If
        Try
            ' The mandatory-update check runs whether or not a bubble was shown; empty version
            ' strings make it do nothing.
            Dim mydelegateMiseAJourObligatoire As New AfficherMiseAJourObligatoireCallback(AddressOf AfficherMiseAJourObligatoire)

            Me.Invoke(mydelegateMiseAJourObligatoire, listeMajObligatoire, desactivationMajVersion, rappelMajVersion)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each call makes a new notification window. With both updates, the height is 50 + 50 = 100;
    ''' for example, 50 from sleepTime plus the 50 added below.
    ''' </summary>
    Private Sub AfficherBulleMiseAJour(ByVal texteAfficher As String, ByVal largeurNotifyWindow As Integer, ByVal hauteurNotifyWindow As Integer)

        SetThreadCulture(LANGUE)

        Dim nwMaj As New NotifyWindow

        nwMaj.Text = texteAfficher
        nwMaj.Title = My.Resources.maj
        nwMaj.BackgroundStyle = NotifyWindow.BackgroundStyles.Gradient
        nwMaj.BackColor = Drawing.Color.SpringGreen
        nwMaj.GradientColor = Drawing.Color.WhiteSmoke
        nwMaj.SetDimensions(largeurNotifyWindow, hauteurNotifyWindow + 50)
        ' The maintenance bubble is hidden so that the two notifications do not overlap in the
        ' same corner.
        If nwEntretien.Visible Then
            nwEntretien.Hide()
        End If

        nwMaj.TextColor = Drawing.Color.Blue
        nwMaj.TitleColor = Drawing.Color.Black
        nwMaj.PressedColor = Drawing.Color.Red
        nwMaj.WaitOnMouseOver = True
        ' A click on the title or on the text opens the update centre, through the same menu item
        ' the user would click.
        AddHandler nwMaj.TitleClicked, AddressOf NotifyWindowMiseAjour_MouseClick
        AddHandler nwMaj.TextClicked, AddressOf NotifyWindowMiseAjour_MouseClick
        nwMaj.WaitTime = 20000
        nwMaj.Notify()
    End Sub

    Private Sub AfficherMiseAJourObligatoire(ByVal nouvelleVersion As String, ByVal desactivationVersion As String, ByVal rappelMajVersion As String)
        SetThreadCulture(LANGUE)
        ' Both checks are skipped when a version string is empty. A string that Version cannot
        ' parse throws here, and the caller's Catch ignores it.
        If desactivationVersion <> String.Empty AndAlso Application.ProductVersion <> String.Empty Then
            ' The versions are compared part by part, and a version equal to
            ' desactivationVersion is blocked as well. The process is killed right after the
            ' message box closes.
            If New Version(Application.ProductVersion) <= New Version(desactivationVersion) Then
                MsgBox("Vous n'avez pas mis à jour PrideLio depuis trop longtemps. Je me vois dans l'obligation de fermer l'application." & ControlChars.CrLf & "Veuillez mettre à jour PrideLio en passant par le menu démarrer puis 'PrideLio' puis 'Mise à jour PrideLio' pour continuer à l'utiliser.", MsgBoxStyle.Critical, "Mise à jour du logiciel non effectuée")
                ' The process is killed instead of being closed normally, so no FormClosing
                ' handler gets to run; Application.Exit is never reached in that case.
                System.Diagnostics.Process.GetCurrentProcess.Kill()
                Application.Exit()
            End If
        End If
        If (rappelMajVersion <> String.Empty) AndAlso ((Application.ProductVersion <> String.Empty)) Then
            If New Version(Application.ProductVersion) <= New Version(rappelMajVersion) Then
                MsgBox("Veuillez mettre votre version d'PrideLio à jour afin de profiter des améliorations et des corrections de bugs.", MsgBoxStyle.Exclamation, "Mise à jour du logiciel")
                CentreDeMisesAJourToolStripMenuItem.PerformClick()
            End If
        End If
    End Sub

    Private Sub NotifyWindowEntretiens_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.tsListeEntretien.PerformClick()
    End Sub

    Private Sub NotifyWindowMiseAjour_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.CentreDeMisesAJourToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Restores the window from the tray: full opacity, a taskbar button (skipped on Mono under
    ''' Windows, as in RefreshLangue) and Show.
    ''' </summary>
    Private Sub NotifyIcon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon.MouseDoubleClick
        Me.Opacity = 1.0#
        If Not IsMonoExec() OrElse Not IsMonoWindows() Then
            Me.ShowInTaskbar = True
        End If
        Show()
    End Sub

    ''' <summary>
    ''' Builds one line per pending maintenance entry that falls inside the reminder window, then
    ''' sizes and shows the shared bubble; it runs on the UI thread, since it calls DoEvents.
    ''' </summary>
    Private Sub RechercheEntretien()
        Dim entretienAfficher As Boolean = False
        Dim sql As String = "statut='A faire'"
        Dim sortOrder As String = "date ASC"
        Dim rows() As DataRow = Bdd1.Entretien.Select(sql, sortOrder)
        Dim bulleNotifEntretientHauteur As Integer = 0
        Dim bulleNotifEntretientLargeur As Integer = 0
        Dim messageNotification As String = String.Empty
        Dim messageLigne As String = String.Empty
        Dim dateEntretienxDate As DateTime = Nothing
        For Each rowEntretien As DataRow In rows
            If Convert.IsDBNull(rowEntretien("statut")) = False AndAlso rowEntretien("statut").ToString = "A faire" Then
                Try
                    ' A date that cannot be parsed becomes year 1, which is always earlier than
                    ' the limit, so a broken entry is still reported and never silently dropped.
                    dateEntretienxDate = StringToDate(rowEntretien("date").ToString)
                Catch ex As Exception
                    dateEntretienxDate = New DateTime(1, 1, 1)
                End Try
                ' The limit is today plus nbJoursAvantRappels days, and the comparison is strict;
                ' with 7, an entry dated six days ahead is listed, while one dated exactly seven
                ' days ahead at midnight is not.
                If dateEntretienxDate < Now.Date.AddDays(CInt(Bdd1.Options.Rows(0).Item("nbJoursAvantRappels").ToString)) Then
                    entretienAfficher = True
                    messageLigne = My.Resources.entretienLe & " " & SetDate(dateEntretienxDate, CURRENT_CULTURE_UI) & " : " & FonctionsPrideLio.TypeEntretienTraduction(rowEntretien("type").ToString)
                    ' typeAquaMat may contain several of the letters A, M and P, and each one
                    ' found adds its own part to the same line.
                    If rowEntretien("typeAquaMat").ToString.Contains("A") Then
                        ' Each lookup takes row (0) of its Select, so the aquarium, equipment or
                        ' product that is referenced must exist, otherwise the index throws.
                        messageLigne &= " " & String.Format(My.Resources.aquariumNom, Bdd1.Aquarium.Select("numIdAqua=" & rowEntretien("numIdAqua").ToString)(0).Item("nom").ToString)
                    End If
                    If rowEntretien("typeAquaMat").ToString.Contains("M") Then
                        ' When the entry has no aquarium of its own, the aquarium of the equipment
                        ' is named instead, unless that equipment's aquarium id is "0".
                        If rowEntretien("numIdAqua").ToString = String.Empty AndAlso Bdd1.Materiel.Select("numIdMat=" & rowEntretien("numIdMat").ToString)(0).Item("numIdAqua").ToString <> "0" Then
                            messageLigne &= " " & String.Format(My.Resources.aquariumNom, Bdd1.Aquarium.Select("numIdAqua=" & Bdd1.Materiel.Select("numIdMat=" & rowEntretien("numIdMat").ToString)(0).Item("numIdAqua").ToString)(0).Item("nom").ToString)
                        End If
                        messageLigne &= " " & My.Resources.materielSingulier & " : " & Bdd1.Materiel.Select("numIdMat=" & rowEntretien("numIdMat").ToString)(0).Item("nom").ToString
                    End If
                    If rowEntretien("typeAquaMat").ToString.Contains("P") Then
                        ' The same rule as for equipment is used here: the product's aquarium is
                        ' named only when the entry has none and the product's aquarium id is not
                        ' "0".
                        If rowEntretien("numIdAqua").ToString = String.Empty AndAlso Bdd1.Produit.Select("numIdProduit=" & rowEntretien("numIdProduit").ToString)(0).Item("numIdAqua").ToString <> "0" Then
                            messageLigne &= " " & String.Format(My.Resources.aquariumNom, Bdd1.Aquarium.Select("numIdAqua=" & Bdd1.Produit.Select("numIdProduit=" & rowEntretien("numIdProduit").ToString)(0).Item("numIdAqua").ToString)(0).Item("nom").ToString)
                        End If
                        messageLigne &= " " & My.Resources.produitSingulier & " : " & Bdd1.Produit.Select("numIdProduit=" & rowEntretien("numIdProduit").ToString)(0).Item("nom").ToString
                    End If
                    ' The width is that of the widest single line, measured with the bubble's own
                    ' font, so that no line wraps.
                    If TextRenderer.MeasureText(messageLigne, Me.nwEntretien.Font).Width > bulleNotifEntretientLargeur Then
                        bulleNotifEntretientLargeur = TextRenderer.MeasureText(messageLigne, Me.nwEntretien.Font).Width
                    End If
                    messageNotification &= ControlChars.CrLf & messageLigne & ControlChars.CrLf
                End If
            End If
            dateEntretienxDate = Nothing
            Application.DoEvents()
        Next
        ' The height is measured on the whole message, blank lines included, and 50 pixels of
        ' width are added here for the bubble's margins.
        bulleNotifEntretientHauteur = TextRenderer.MeasureText(messageNotification, Me.nwEntretien.Font).Height
        bulleNotifEntretientLargeur += 50
        ' The bubble is never shown under Mono, and is shown only when at least one entry passed
        ' the date test.
        If Not IsMonoExec() Then
            If entretienAfficher = True Then
                AfficherBulleEntretien(messageNotification, bulleNotifEntretientLargeur, bulleNotifEntretientHauteur)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets up the shared nwEntretien window; a click on its title or text opens the maintenance
    ''' list.
    ''' </summary>
    Private Sub AfficherBulleEntretien(ByVal texteAfficher As String, ByVal largeurNotifyWindow As Integer, ByVal hauteurNotifyWindow As Integer)
        nwEntretien.Text = texteAfficher
        nwEntretien.Title = My.Resources.entretienPluriel
        nwEntretien.BackgroundStyle = NotifyWindow.BackgroundStyles.Gradient
        nwEntretien.BackColor = Drawing.Color.SteelBlue
        nwEntretien.GradientColor = Drawing.Color.WhiteSmoke
        nwEntretien.SetDimensions(largeurNotifyWindow, hauteurNotifyWindow + 50)
        nwEntretien.TextColor = Drawing.Color.Blue
        nwEntretien.TitleColor = Drawing.Color.Black
        nwEntretien.PressedColor = Drawing.Color.Red
        nwEntretien.WaitOnMouseOver = True
        AddHandler nwEntretien.TitleClicked, AddressOf NotifyWindowEntretiens_MouseClick
        AddHandler nwEntretien.TextClicked, AddressOf NotifyWindowEntretiens_MouseClick
        nwEntretien.WaitTime = 20000
        nwEntretien.Notify()
    End Sub

    Public Sub RefreshBarreDeStatut()
        ' Row (0) of the default-aquarium lookup is taken, so the aquarium
        ' NUMID_AQUARIUM_PAR_DEFAUT must exist in Bdd1.Aquarium.
        Dim nomAquarium As String = Bdd1.Aquarium.Select("numIdAqua=" & NUMID_AQUARIUM_PAR_DEFAUT)(0).Item("nom").ToString
        Me.lblTitre.Text = String.Format(My.Resources.aquariumDefaut, nomAquarium)
        nomAquarium = Nothing
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, like VerifVersions; any error, including no network or malformed
    ''' XML, ends in the outer Catch, and then no news is shown.
    ''' </summary>
    Private Sub VerifNews(ByVal param As Object)
        SetThreadCulture(LANGUE)
        Dim NewsVersionBdd As String = String.Empty
        Dim newsUrl As String = String.Empty

        Dim newsText As String = String.Empty

        Try

            If DalmeNia.FonctionsDalmeNia.IsConnected Then
                Dim w As XmlDocument = New XmlDocument
                ' With no resolver, LoadXml resolves no external DTD or entity, so only the
                ' downloaded text itself is parsed.
                w.XmlResolver = Nothing
                Dim newsVersion As String = String.Empty
                w.LoadXml(DalmeNia.FonctionsDalmeNia.GetFile("http://www.editeur.example/logiciel/News/news_v3.20.4.1.xml", System.Text.Encoding.UTF8))
                Dim xRacine As XmlNodeList = w.GetElementsByTagName("root")
                For Each node As XmlNode In xRacine
                    newsText = node.InnerText
                Next
                Dim xVersion As XmlNodeList = w.GetElementsByTagName("newsVersion")
                ' The news version is taken from the first newsVersion element; if there is none,
                ' Item(0) gives Nothing, and the resulting exception is caught below.
                NewsVersionBdd = xVersion.Item(0).InnerText

                Dim xNews As XmlNodeList = w.GetElementsByTagName("news")
                For Each ficNode As XmlNode In xNews
                    Dim listeChildFic As XmlNodeList = ficNode.ChildNodes
                    For Each ficChildNode As XmlNode In listeChildFic
                        Select Case ficChildNode.Name
                            Case "url"
                                newsUrl = ficChildNode.InnerText
                            Case "date"
                                Dim newsDate As String = ficChildNode.InnerText
                            Case Else
                        End Select
                    Next
                    ' Only the first news element is read; its url child becomes the link passed
                    ' to the news form.
                    Exit For
                Next

                ' The news is shown only when its version differs from derniereNewsAffichee, so
                ' any change, not just a higher number, shows it again.
                If Bdd1.Options.Rows(0).Item("derniereNewsAffichee").ToString <> NewsVersionBdd Then
                    Try
                        Dim mydelegate As New AfficherNewsCallback(AddressOf AfficherNews)
                        Me.Invoke(mydelegate, newsUrl, NewsVersionBdd)
                    Catch ex As Exception
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The menu entry is disabled while the modal form is open, so that the user cannot open the
    ''' news a second time on top of it.
    ''' </summary>
    Private Sub AfficherNews(ByVal url As String, ByVal newsVersion As String)
        SetThreadCulture(LANGUE)

        NouveautesToolStripMenuItem.Enabled = False

        ' NewsForm is a default form instance. Closing and hiding it first makes ShowDialog start
        ' from a hidden form, and setting it to Nothing after disposal makes the next use create a
        ' new one.
        NewsForm.Close()
        NewsForm.Visible = False
        NewsForm.inputModeOuverture = MODE_DERNIERE_NEWS
        NewsForm.inputNewsVersion = newsVersion
        NewsForm.inputNewsUrl = url
        NewsForm.ShowDialog()
        NewsForm.Dispose()
        NewsForm = Nothing

        NouveautesToolStripMenuItem.Enabled = True
    End Sub

    Private Sub ReleveAnalyseDeLeauToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReleveAnalyseDeLeauToolStripMenuItem.Click
        ' The report preview opens only when ReportViewerExist returns True; it uses the same
        ' close, configure, show-modal and dispose pattern as AfficherNews.
        If ReportViewerExist() Then
            FrmPreviewRapportsInventaire.Close()
            FrmPreviewRapportsInventaire.Visible = False
            FrmPreviewRapportsInventaire.inputModeOuverture = MODE_INVENTAIRE_PARAMETRE_EAU
            FrmPreviewRapportsInventaire.inputValeur = ""
            FrmPreviewRapportsInventaire.ShowDialog()
            FrmPreviewRapportsInventaire.Dispose()
            FrmPreviewRapportsInventaire = Nothing
        End If
    End Sub

    Private Sub Arguments()
        ' An environment variable arg set to ENTRETIENS opens the maintenance editing window at
        ' start-up.
        If (GetEnvironmentVariable("arg") = "ENTRETIENS") Then
            ModifierEntretienToolStripMenuItem.PerformClick()
        End If
    End Sub

    Private Sub MainForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Arguments()
    End Sub

    Private Sub MainForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' formloaded starts as False, so this handler does nothing until that flag is set; after
        ' that, each time the form becomes visible with arg set, the maintenance window is opened
        ' again.
        If Me.Visible = True AndAlso Me.formloaded = True AndAlso (GetEnvironmentVariable("arg") = "ENTRETIENS") Then
            Arguments()
        End If

    End Sub


End Class
