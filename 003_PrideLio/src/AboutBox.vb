Imports System.ComponentModel
Imports System.Reflection
Imports System.IO
Imports System.Text
Imports System.Threading
Imports Obmetor.Common.FonctionsCommunes
Imports DalmeNia.FonctionsDalmeNia
Imports PrideLio.Presentation

''' <summary>
''' Shows the application's About dialog. It fills the labels from the assembly's attributes, picks
''' donor or default mode text from a local version check, fetches a donor list on a background
''' thread and builds a long, fixed release-history text. Load drives all of this on the UI thread.
''' The only work that leaves that thread is AppelRecupListeDonateurs, which downloads on its own
''' thread and passes the text back through Invoke to AfficherTextListeDonateursFunction, the one
''' place the downloaded list reaches txtDons. txtDons is written by both paths: Load writes the
''' loading or offline text first, and the callback overwrites it later. The remaining handlers
''' close the dialog, call VisitMe or MailMe, or open a donation page whose address carries the
''' chosen amount and a random 20-character code.
''' </summary>
Public NotInheritable Class AboutBox
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

#Region "Déclaration Délégate Delegate"

    '' <summary>
    '' Permet d'afficher le texte réponse dans la liste 
    '' </summary>
    Delegate Sub AfficherTexteListeDonateursDelegate(ByVal texteAfficher As String)

#End Region

#Region "AppelRecupListeDonateurs"
    ''' <summary>
    ''' Récupère les données venant du site pour la liste des donateurs et les affichés
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AppelRecupListeDonateurs()
        ' Starts empty and is always replaced, either by the download or by the error text. Either
        ' way, the Invoke below always receives a String.
        Dim listeDonateursEnTextBrut As String = String.Empty
        ' Only the call to GetFile sits inside this Try. It runs on the worker thread started in
        ' Load, so a slow or unanswered request delays only the donor box and never blocks the
        ' dialog's own thread. Whatever GetFile returns for this address and the UTF-8 encoding
        ' passed to it is displayed as text. The only change applied to it is the "<br>"
        ' replacement in AfficherTextListeDonateursFunction, and no other parsing is done.
        Try
            'récupèrer un fichier Internet
            listeDonateursEnTextBrut = GetFile("http://gest.logiciel-poissons.example/Dons.txt", System.Text.Encoding.UTF8)
        Catch ex As Exception
            ' Any failure of GetFile, such as no network, a timeout or a bad response, is turned
            ' into this message. It then goes through the same Invoke path, so the box never stays
            ' on "Chargement en cours ...".
            listeDonateursEnTextBrut = "Erreur lors du chargement de la liste des donateurs"
        End Try

        ' This Try is separate from the download's Try on purpose: a failure while showing the
        ' result must not be reported as a failure to load the list.
        Try
            ' Control.Invoke runs the delegate on the thread that owns the window handle and
            ' blocks this worker until it returns. The worker must never set txtDons.Text itself,
            ' because Windows Forms controls may only be touched from the thread that created
            ' them. The object array has to hold exactly one String, to match
            ' AfficherTexteListeDonateursDelegate. If the dialog is closed or disposed before the
            ' download ends, Invoke throws, and the empty Catch below lets the thread end without
            ' an error reaching the user.
            Dim delegue As New AfficherTexteListeDonateursDelegate(AddressOf AfficherTextListeDonateursFunction)
            'appel de la méthode déléguée avec Invoke
            Me.Invoke(delegue, New Object() {listeDonateursEnTextBrut})
        Catch ex As Exception
            '' On permet ici l'arrêt du thread de chargement des données 
            '' lors d'une fermeture inopinée du formulaire
        End Try
    End Sub

    ''' <summary>
    ''' Affichage texte dans le composant textbox
    ''' </summary>
    ''' <param name="texteAfficher"></param>
    ''' <remarks></remarks>
    Private Sub AfficherTextListeDonateursFunction(ByVal texteAfficher As String)
        ' The text from the server marks line breaks with "<br>", but a multiline TextBox only
        ' breaks on CR LF, so each marker becomes ControlChars.NewLine. The replacement is exact
        ' and case-sensitive: "<BR>" or "<br/>" stay as they are. For example, "A<br>B" is shown
        ' as "A" and "B" on two lines.
        txtDons.Text = texteAfficher.Replace("<br>", ControlChars.NewLine)
    End Sub

#End Region


    ''' <summary>
    ''' Fills the labels from the assembly, shows the donor mode, starts the download of the donor
    ''' list and builds the version history. The loading text is set before the thread starts, so
    ''' the downloaded list always replaces the placeholder and never the other way round. Load runs
    ''' on the UI thread, and the worker's Invoke cannot run until this thread pumps messages again.
    ''' Because of that, the donor list can only appear after Load has returned, and nothing later
    ''' in Load can overwrite it.
    ''' </summary>
    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Initialisation du formulaire en changeant les champs textes avec les informations
        ' de l'application.
        Dim assemblyTitle As String
        ' In Visual Basic, a String compared with "" is also equal when it is Nothing. An assembly
        ' title that is missing or empty therefore falls through to the assembly name.
        If My.Application.Info.Title <> "" Then
            ' My.Application.Info.Title reads the assembly's AssemblyTitle attribute. The value
            ' only feeds the window caption through the format string below. The product label
            ' uses ProductName instead, so the caption and the product label can show different
            ' names.
            assemblyTitle = My.Application.Info.Title
        Else
            ' AssemblyName carries no file extension, so GetFileNameWithoutExtension drops
            ' whatever follows the last dot. For example, "Abc.Def" gives "Abc", while a name
            ' without a dot is kept whole.
            assemblyTitle = Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' My.Resources.aPropos is a format string that receives one argument. It may use {0} but
        ' no higher index, because String.Format throws FormatException for {1} or above.
        Me.Text = String.Format(My.Resources.aPropos, assemblyTitle)
        ' ProductName is read from the assembly's AssemblyProduct attribute. Unlike the title
        ' above, it has no fallback, so an empty attribute leaves this label blank.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        ' The same rule holds for My.Resources.version: it receives only the product version as
        ' {0}.
        Me.LabelVersion.Text = String.Format(My.Resources.version, Application.ProductVersion.ToString)
        ' ReadOnly TextBoxes take the system control colour by default. Setting BackColor
        ' explicitly makes both boxes follow the colour returned by GetColorTheme.
        Me.txtDons.BackColor = GetColorTheme()
        ' The colour comes from a second, separate call to GetColorTheme rather than from the
        ' first call's result, and no field keeps it. Each box gets whatever its own call returns
        ' at the moment Load runs.
        Me.TextBoxDescription.BackColor = GetColorTheme()

        ' This replaces the resource text set in the designer. It is shown until the worker's
        ' result arrives, or until the offline message below replaces it at once.
        Me.txtDons.Text = "Chargement en cours ..."

        ' versionActuel is passed to VerifyVersionOffline and, only when that call returns True,
        ' on to DecoupChampsVersion. Starting it as String.Empty gives it a defined value before
        ' the first call, whatever that call does with it.
        Dim versionActuel As String = String.Empty
        ' The donor fields are read only when VerifyVersionOffline returns True. Every other path
        ' leaves the dialog in default mode.
        If VerifyVersionOffline(versionActuel) Then
            ' DecoupChampsVersion receives nom before prenom, but the thanks line puts prenom
            ' first. With nom = "B" and prenom = "A", the label's second line reads "Merci A B".
            Dim nom As String = String.Empty
            Dim prenom As String = String.Empty
            Dim montantVerse As String = String.Empty
            Dim nbDons As String = String.Empty
            Dim reste As String = String.Empty
            Dim reste2 As String = String.Empty
            ' The six variables start empty, so each holds a defined value whatever
            ' DecoupChampsVersion leaves in them. Only prenom and nom are used here. If both are
            ' empty, the second line reads "Merci" followed by two spaces.
            If DecoupChampsVersion(versionActuel, nom, prenom, montantVerse, nbDons, reste, reste2) Then
                ' lblMode is 60 pixels high with MiddleLeft alignment, which leaves room for this
                ' two-line text: the mode on the first line, the thanks on the second.
                Me.lblMode.Text = "Mode Donateur" & ControlChars.NewLine
                ' The &= keeps the first line and appends the second. The label's final text is
                ' "Mode Donateur", a CR LF break, then the thanks, and the Label draws that as two
                ' lines.
                Me.lblMode.Text &= "Merci " & prenom & " " & nom
            Else
                ' This text must stay identical to the one in the offline branch below, so that
                ' both ways into default mode look the same.
                Me.lblMode.Text = "Mode par défaut" & ControlChars.NewLine
                ' This branch is reached when VerifyVersionOffline returned True but
                ' DecoupChampsVersion returned False. Whatever versionActuel holds is then
                ' ignored, and the label shows only the fixed default-mode text.
                Me.lblMode.Text &= "Veuillez faire un don pour passer en mode donateur"
            End If
        Else
            ' This is the same default-mode text as in the parse-failure branch above. A change to
            ' one should be made to the other as well.
            Me.lblMode.Text = "Mode par défaut" & ControlChars.NewLine
            Me.lblMode.Text &= "Veuillez faire un don pour passer en mode donateur"
        End If

        Me.LabelCopyright.Text = My.Application.Info.Copyright
        ' CompanyName comes from the AssemblyCompany attribute. The "Auteur : " prefix is added
        ' here in code, so an empty attribute still leaves "Auteur : " on the label.
        Me.LabelCompanyName.Text = "Auteur : " & My.Application.Info.CompanyName
        ' The connection is checked before any thread is created. Offline, no worker runs at all
        ' and the message is set directly on the UI thread.
        If IsConnected() Then
            ' IsConnected is checked only once, just above. If the connection drops after this
            ' point, the worker's own Try turns the failed download into the error text, so the
            ' box still leaves the loading state.
            Try
                ' One new thread is created each time the dialog opens. Nothing keeps a reference
                ' to it, and the dialog never waits for it to finish.
                Dim monThread As Thread = New Thread(New ThreadStart(AddressOf Me.AppelRecupListeDonateurs))
                ' ThreadPriority.Normal is already the default, so this line only makes the choice
                ' explicit.
                monThread.Priority = ThreadPriority.Normal
                ' Start returns at once, and Load goes on to build the version history while the
                ' download runs.
                monThread.Start()
            Catch tae As ThreadAbortException
            End Try
        Else
            ' This replaces the loading text straight away, because no worker will ever call
            ' AfficherTextListeDonateursFunction in this case.
            Me.txtDons.Text = "Veuillez vous connecter à Internet pour afficher la liste des donateurs"
        End If

        ' The history is built newest entry first, in one fixed layout. Each entry is a header
        ' line followed by items, and each item begins with ControlChars.NewLine. A main item then
        ' has one Tab and "● ". A sub-item has two Tabs and "⏵ ". A continuation line has one Tab
        ' and no marker. Every entry except the last ends with two NewLines. A new entry belongs
        ' just below this line and must follow the same layout.
        Dim description As String = String.Empty

        '' **********************************************
        '' * Affichage de la Version 3.24.1.0 (08/01/2024)
        '' **********************************************
        description &= "Version 3.24.1.0 (08/01/2024)"
        ' The NewLine comes before each item rather than after it, so the header itself needs no
        ' line break of its own.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction de l'ouverture de la fiche Axolotl depuis le détail"
        ' Apostrophes such as the one in "l'ouverture" are plain text here. In Visual Basic an
        ' apostrophe starts a comment only outside a string literal. Inside the quotes, only a
        ' double quote has to be written twice; every other character is stored as typed.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Fermeture du magasin Aquascape (site aquascape-boutique) (Merci Lucien V.)"
        ' ControlChars.Tab is one tab character. How far it indents depends on the box's tab
        ' stops, so a sub-item's two Tabs place it exactly one tab stop further right than a main
        ' item's single Tab.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du magasin Shrimpfever"
        ' Each item is one &= statement, and nothing sorts or reorders the items afterwards. The
        ' order of these statements is exactly the order of the lines in the box, so moving an
        ' item means moving its statement.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Revue des envois de fiches magasins et marques"
        ' The underscore inside the quotes is part of the text. An underscore continues a
        ' statement onto the next line only when it stands outside a string, after a space, at the
        ' end of a source line.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections Sauvegarder_fichiers, impossible de créer le répertoire"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections IndexOutOfRangeException dans AfficheProchainsEntretien"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections OpenReadImg dans la récupération des images google"
        ' This is the last item of the entry. A new item for this version belongs above the
        ' closing pair that follows. Placed below it, the item would appear after the empty line,
        ' cut off from its header and just ahead of the next header.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections de bugs mineurs"
        ' Two NewLines close an entry: the first ends the last item's line, the second leaves one
        ' empty line before the next header.
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.23.12.0 (29/12/2023)
        '' **********************************************
        description &= "Version 3.23.12.0 (29/12/2023)"
        ' This is the first item of the next entry. Its header, the statement just above, needs no
        ' leading NewLine, because the previous entry's closing pair has already ended the last
        ' item's line and left the empty line.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des axolotls dans PrideLio si aquarium d'eau douce (Merci Armand K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Quelques mises à jour graphiques"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Migration technique Framework .Net 3.5 vers 4.8"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections de bugs mineurs"
        ' Worked count for this entry: one header line and four item lines, then this pair, which
        ' ends the fourth item's line and adds one empty line. The entry therefore takes six lines
        ' in the box, and the last of them is blank.
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.20.11.1 (19/11/2020)
        '' **********************************************
        description &= "Version 3.20.11.1 (19/11/2020)"
        ' The single quotes around the quoted message and the apostrophe in "n'accepte" are
        ' ordinary characters inside the literal. None of them ends the string, because only a
        ' double quote does that.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction du bug pour les dons 'Cette organisation n'accepte pas les dons en EUR.' (Merci Colette R. et Gaston L.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de marques"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de magasins"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections de bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.20.11.0 (08/11/2020)
        '' **********************************************
        description &= "Version 3.20.11.0 (08/11/2020)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug paramètres de l'eau lors du choix d'un aquarium d'eau douce et d'eau de mer"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de l'escargot Neritina Semiconica (Merci Hector N.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de marques"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de magasins"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections de bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.20.5.1 (17/05/2020)
        '' **********************************************
        description &= "Version 3.20.5.1 (17/05/2020)"
        ' This entry has a single item but still follows the full layout: header, one item line,
        ' closing pair. In the box that is three lines: header, item, empty line.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction d'un bug des images venant de Google (Changement de la page chez Google)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.20.5.0 (10/05/2020)
        '' **********************************************
        description &= "Version 3.20.5.0 (10/05/2020)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction d'un bug d'affichage dans le budget (Merci Léon P.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Pour les entretiens effectués, si le tri est effectué sur le type, les éléments sont affichés par ordre chronologique (Merci Léon P.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des causes de retrait Echange et autre pour les plantes (Merci RiviereBleue)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des causes de décès/retrait Echange, Euthanasie, Autre et Accident pour les poissons (Merci Léon P. et RiviereBleue)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout dans les types d'entretien fertilisation. (Merci RiviereBleue)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 7 plantes famille Bucephalandra (Merci Léon P.)"
        ' The commas separate names inside one item and do not create separate lines. Only
        ' ControlChars.NewLine breaks a line, so a list written with commas stays one item on one
        ' line, however long it grows.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des magasins Animalis Compiègne, Jardi'Noyon, Co2 Art, Animal Valley, Truffaut Barentin, Wiltec"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Suppression des liens vers Aquabase.org qui n'existe plus"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Suppression de l'onglet à propos dans VelreTra (Superflu)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections de bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.20.4.4 (28/04/2020)
        '' **********************************************
        description &= "Version 3.20.4.4 (28/04/2020)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Date d'utilisation dans la liste des produits au lieu de la date d'achat (Merci Tortue42)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Augmentation de la valeur maximum de NO2 pour suivre le pic de nitrite (Merci Marcel D.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des types 'Ventilation' et 'Distributeur de nourriture' dans matériel (Merci Octave B.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des types 'Installation CO2', 'Petit matériel' et 'Aération' dans matériel (Merci Léon P.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Sauvegarde automatique du bloc-notes à la sortie du champ (Merci Léon P.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Possibilité d'ajouter le sol (gravier) dans décorations (Merci Léon P.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Pour les entretiens effectués, si le tri est effectué sur la colonne Aquarium, Matériel ou Produit, les éléments sont affichés par ordre chronologique (Merci Léon P.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction d'un bug sur l'électricité dans le budget (Merci Léon P.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Revue de la page d'accueil afin d'avoir un bloc-notes élargi (Merci Léon P.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des nouveaux types de matériel sur la page d'accueil"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la version de la base de données pour le retour des fiches"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Revue du système d'affichage des donateurs, pour une mise à jour en ligne et centralisée"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des marques Podazz, Microbe-Lift, Aqua Nova"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des magasins Zoomalia, Maxi Zoo Chalon sur Saône, O Rev' Animal, La Case Aux Cichlidés, Ammannia"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.20.4.3 (20/04/2020)
        '' **********************************************
        description &= "Version 3.20.4.3 (20/04/2020)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Revue des fenêtres de 'traitement en cours' (Par exemple sauvegarde des données) pour éviter les erreurs 'ThreadAbortException'"
        ' The colon after "magasins" introduces a list inside the item and has no meaning for the
        ' layout. Placement depends only on the NewLine, Tabs and marker at the start of each
        ' statement.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des magasins : Océanic, Ebay, Aqua bota, Aqua-store, Amazon, Bourse aux poissons, FaunaMarin, Zoanthus, Cdiscount, Animalerie de Beauce, Rouffi Saint Georges"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Suppression des anciens magasins fermés définitivement (Pour les nouveaux utilisateurs)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des marques : ETiME, Amzdeal"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.20.4.2 (12/04/2020)
        '' **********************************************
        description &= "Version 3.20.4.2 (12/04/2020)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la marque Superfish (Merci Raoul T.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un menu référentiel"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Envoi des données sur les marques ajoutées, modifiées, supprimées"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Envoi des données sur les magasins ajoutés, modifiés, supprimés"
        ' A sub-item, with two Tabs and the "⏵" marker, that belongs to the main item just above
        ' it.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ceci me permettra la modification de ces données plus facilement dans PrideLio et ainsi les partager au reste de la communauté lors des prochaines versions"
        ' A sub-item belongs to a main item only because it comes right after it in the text; no
        ' structure groups them. Inserting a main item above this group would move these sub-items
        ' under the new item.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Il est tout à fait possible de désactiver ceci dans les options"
        ' This group of sub-items ends the entry. The closing pair therefore follows the last
        ' sub-item directly, and no main item comes afterwards to bring the indent back to one
        ' Tab.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Les commentaires et les notes sont personnels et ne sont pas envoyés"
        ' The web address is only part of this sub-item's text. Nothing in this method attaches a
        ' click action to it. The link labels and their handlers further down are separate from
        ' this box and do not read it.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ http://gest.logiciel-poissons.example/wiki/index.php?title=Envoi_donnees"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.20.4.1 (08/04/2020)
        '' **********************************************
        description &= "Version 3.20.4.1 (08/04/2020)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Revue de la fenêtre nouveautés afin de permettre un meilleur affichage"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Revue de la fenêtre des rapports/inventaires (traduction du visualisateur en français et suppression des boutons inutiles)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction du problème d'ouverture de l'outil de mise à jour"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction du problème d'ouverture de l'outil de rappel"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nouvelle organisation des exécutables dans le répertoire pour une meilleure gestion"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nettoyage de fichiers"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.20.4.0 (06/04/2020)
        '' **********************************************
        description &= "Version 3.20.4.0 (06/04/2020)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la marque 'inwa' (Merci XKTWN)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Intégration du visualisateur de rapport dans l'application (Merci pour vos messages)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug d'affichage des images dans les rapports"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Migration des sources dans un nouvel outil de programmation et revue du code (Conséquent)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections de divers bugs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.20.2.1 (08/02/2020)
        '' **********************************************
        description &= "Version 3.20.2.1 (08/02/2020)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction sur la récupération des images Google (bug existant dans certains cas)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout poissons Ecsenius Stigmatura, Synchiropus Sycorax, Amblygobius Aurora, Paracheilinus Filamentosus (Merci Ulysse Fontanel)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.20.2.0 (02/02/2020)
        '' **********************************************
        description &= "Version 3.20.2.0 (02/02/2020)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction sur la récupération des images Google"
        ' A single sub-item sits between two main items here. It takes two Tabs and the ⏵ marker,
        ' and the main item that follows goes back to one Tab and ●, because each statement sets
        ' its own indent instead of carrying one over from the line before.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ La qualité des images est moins bonne du fait d'une restriction de Google"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections de bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.19.6.0 (21/06/2019)
        '' **********************************************
        description &= "Version 3.19.6.0 (21/06/2019)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Potentiel Redox dans les paramètres Eau douce (Merci nautilux)"
        ' This starts a run of five sub-items under the main item just above. Each statement
        ' repeats NewLine, Tab and Tab on its own, and there is no running indent level. A
        ' sub-item with only one Tab would sit at main-item depth while still showing ⏵.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre liste des analyses de l'eau douce"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre détail des analyses de l'eau douce"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre graphique des analyses de l'eau douce"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre seuils des analyses de l'eau douce"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans le listing des analyses de l'eau douce"
        ' The apostrophe in "n’existe" is a typographic one, not the ASCII apostrophe used in most
        ' items. Both are ordinary characters in the literal and appear exactly as written.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Magasin AMILAND ENGLOS n’existe plus au profit de Tom&Co (Merci Zoé)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du magasin AMIZOO (Merci Zoé)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug Graphique CO2 (Merci Victor H.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout débit et puissance pour les pompes de brassage (Merci Gouramiphile)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du matériel 'Réacteur à calcaire' (Merci Gouramiphile)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.19.4.1 (14/04/2019)
        '' **********************************************
        description &= "Version 3.19.4.1 (14/04/2019)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Problème de visualisation des rapports sur certaines machines (Merci Zoé)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.19.4.0 (13/04/2019)
        '' **********************************************
        description &= "Version 3.19.4.0 (13/04/2019)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un rapport des décorations (Merci Yvan R.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un rapport des entretiens à venir du plus proche au plus lointain (Merci Yvan R.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du crabe Mithrax (Mithraculus Sculptus) (Merci Ulysse Fontanel)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Sauvegarde automatique des données avant mise à jour du logiciel"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.19.3.0 (02/03/2019)
        '' **********************************************
        description &= "Version 3.19.3.0 (02/03/2019)"
        ' Exception names such as ThreadAbortException are only words in the displayed text.
        ' Nothing in this method throws or catches them, and changing them affects only what the
        ' user reads.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction Bug bloquant Exporter/importer dans le centre de sauvegarde/restauration ThreadAbortException (Merci corydoras_fan)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Potentiel Redox dans les paramètres Eau de Mer (Merci Albane Q. et Basile F. et Célestin W.)"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre liste des analyses de l'eau de Mer"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre détail des analyses de l'eau de Mer"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre graphique des analyses de l'eau de Mer"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre seuils des analyses de l'eau de Mer"
        ' This sub-item group is followed by another main item, which brings the indent back to
        ' one Tab before the entry's closing pair.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans le listing des analyses de l'eau de Mer"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections de bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.19.2.0 (27/02/2019)
        '' **********************************************
        description &= "Version 3.19.2.0 (27/02/2019)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug diaporama lors d'une photo non trouvée"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur le transfert d'une décoration"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout Pompe de brassage dans Récapitulatif (Merci Gouramiphile)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout poisson Synchiropus marmoratus (Merci Gouramiphile)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les dates (Méthode stringToDate)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les tris dans les listes (Méthode Compare)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur la coloration des textes (Méthode afficheProchainsEntretien)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Modifications des coordonnées pour l’association aquariophile de Rouen (Merci Dorian A.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Modifications des coordonnées pour l’Association Chalonnaise d'Aquariophilie (Merci corydoras_fan)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.17.12.0 (29/12/2017)
        '' **********************************************
        description &= "Version 3.17.12.0 (29/12/2017)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du magasin Recif'Art (Merci Edgar K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du magasin Skaii-and-Shrimps (Merci platy2000)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.17.9.0 (07/09/2017)
        '' **********************************************
        description &= "Version 3.17.9.0 (07/09/2017)"
        ' The plus signs between key names sit inside the quotes and are text, not addition. The
        ' whole literal is one String, joined by & to the NewLine and Tab in front of it.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Copier-coller possible avec Ctrl+C Ctrl+V dans le bloc note (Merci Utilisateur anonyme d'PrideLio)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des images dans les différents rapports inventaires (Merci Félix N.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections de bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.17.5.0 (14/05/2017)
        '' **********************************************
        description &= "Version 3.17.5.0 (14/05/2017)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une nouvelle rubrique 'Décorations' afin de renseigner les souches, branches, roches, etc. (Merci Gupi Club et Gaspard Y.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation aquarium, options, budget pour la nouvelle rubrique 'Décorations'"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du crabe Percnon gibbesi dans les crustacés (Merci Basile Fourcade)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.17.4.0 (14/04/2017)
        '' **********************************************
        description &= "Version 3.17.4.0 (14/04/2017)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisations au démarrage d'PrideLio"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajouter une décimale pour la taille des poissons (important pour les nano aquariums) (Merci TETRA 33)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des grammes comme unité de durée de vie d'un produit (Merci Basile Fourcade)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une option choix des unités en mg/L ou en ppm dans les paramètres de l'eau (Merci Basile Fourcade)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Permettre le parcours de la base de données poissons, plantes, etc. avec les flêches du clavier (Merci Gupi Club)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des paramètres de l'eau de conduite dans le menu Outils (Merci Gupi Club)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du poisson Trimma rubromaculatus (Merci Gaspard Y.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de l'escargot Astrea étoilé (Merci Gaspard Y.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du corail Sansibia formosana (Merci Gaspard Y.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de l'invertébré marin Le cérianthe Cerianthus (Merci Gaspard Y.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des type de matériel Écumeur, Pompe de Brassage (Merci Gaspard Y.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.17.3.0 (07/03/2017)
        '' **********************************************
        description &= "Version 3.17.3.0 (07/03/2017)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Désactivation des anciennes versions d'PrideLio"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Rappel de mise à jour pour des anciennes versions d'PrideLio au démarrage"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug dans le bloc 'Entretiens à venir' (date dépassée en rouge) (Merci Basile)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nouveau logo au démarrage de l'application (Merci Basile)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la colonne commentaire dans la liste des entretiens (Merci Vorp)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur le diaporama (problème de date)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.17.2.0 (23/02/2017)
        '' **********************************************
        description &= "Version 3.17.2.0 (23/02/2017)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de l'osmolateur et du contrôleur de pompe dans les matériels sur la page d'accueil (Merci Ulysse Fontanel)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Dans le bloc 'Entretiens à venir' mettre les entretiens dont la date est dépassée en rouge (Merci Basile)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Dans la liste des paramètres de l'eau, harmonisation des chiffres à virgule (Merci Honoré B.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du poisson Pseudochromis Porphyreus (Merci Isidore C.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du corail Nephthyigorgia (Merci Ulysse Fontanel)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des escargots marins Nassarius Babylonia et Trochus Histrio (Merci Ulysse Fontanel)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la marque Nemolight (Merci Jules M.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.17.1.0 (18/01/2017)
        '' **********************************************
        description &= "Version 3.17.1.0 (18/01/2017)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de divers magasins (Merci Rocky Pleco)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la crevette Lysmata Wurdemanni (Merci Isidore C.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du type d'entretien Test paramètres de l'eau (Merci Lucien V.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de lignes verticales pour une meilleure visibilité sur les graphiques de compatibilité (Merci Lucien V.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction de l'échelle de conductivité sur le panel récapitulatif (Merci Poissonlune)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug dans le recalcul de la densité de population"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug dans les graphiques de compatibilité"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisations, corrections de bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.16.11.0 (13/11/2016)
        '' **********************************************
        description &= "Version 3.16.11.0 (13/11/2016)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Tri des dons du plus récent au plus ancien (Merci aux donateurs) (Merci Lazare Q12)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Problème de transfert (souris bouton droit) dans le diaporama"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de boutons image suivante, image précédente, première image, dernière image dans le diaporama (Merci Lazare Q12)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une case à cocher pour permettre le tri inverse dans le diaporama (Merci Lazare Q12)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.16.10.0 (13/10/2016)
        '' **********************************************
        description &= "Version 3.16.10.0 (13/10/2016)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du magasin AquaDesigner (Merci Mathis O. E.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des plantes Vesicularia Ferriei 'Weeping' et vesicularia Reticulata (Merci Noé T.)"
        ' The "<-->" arrows are shown as typed. The "<br>" replacement in
        ' AfficherTextListeDonateursFunction applies only to the donor list in txtDons, so nothing
        ' in this history text is rewritten, and a "<br>" written here would appear literally.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug conversion TAC <--> KH <--> Mg/L dans VelteMex"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug graphique sélection Chlore inopérante"
        ' This item is one long run of text with no NewLine inside it. How it spreads across the
        ' width of the box depends on the box's own wrapping settings, which this method does not
        ' change.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Dans la partie graphique de l'analyse de l'eau, se servir des minima et maxima déclarés pour dessiner deux barres qui permettent de visualiser la courbe et voir rapidement son évolution dans ces limites. (Merci Vorp sur le forum)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.16.5.0 (27/05/2016)
        '' **********************************************
        description &= "Version 3.16.5.0 (27/05/2016)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction derniers entretiens effectués (Merci Oscar D.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Dans les options, gestion de proxy pour la connexion Internet (Merci Zx9)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Dans la partie décès/retrait d'un poisson, plante ou corail, Ajout de la cause 'Agression' (Merci Prosper H.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 6 fiches sur les poissons-chat (Merci mangue44)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.16.3.0 (22/03/2016)
        '' **********************************************
        description &= "Version 3.16.3.0 (22/03/2016)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de l'âge dans la liste des poissons (Merci Quentin W.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Tri possible sur l'âge dans la liste des poissons"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Sélection des poissons vivants, morts, ou tous dans la liste des poissons (Merci Quentin W.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Renommer le poisson Puntius pentazona en Desmopuntius pentazona (Merci Rémi U.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Tri sur toutes les listes dans VelreTra"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur le tri des listes dans PrideLio"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.16.2.1 (25/02/2016)
        '' **********************************************
        description &= "Version 3.16.2.1 (25/02/2016)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la fenêtre nouveautés sous MAC (version Mono)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de l'unité en °français pour le GH(TH) et le KH(TAC) (Merci Simon sur le forum)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Possibilité de choisir l'unité du GH et du KH pour chaque analyse"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Changement des calculs (CO2, Alcalinité) en fonction de unité du KH"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation du graphique pour faire la conversion du GH de TH en dGH et KH de TAC en dKH"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation du graphique de compatibilité poissons et plantes pour faire la conversion du GH de TH en dGH"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation des seuils pour le GH et le KH suite à l'ajout de l'unité"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.16.2.0 (07/02/2016)
        '' **********************************************
        description &= "Version 3.16.2.0 (07/02/2016)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Suppression des photos et du diaporama lors d'une supression d'un aquarium"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Le magasin Jardiland Istres a quitté la franchise et s’appelle maintenant Jardipassion (Merci Lysandre)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nouveau poisson 'parotocinclus sp abeille' (Merci Lysandre)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Afficher une couleur spécifique pour les entretiens échus (couleur en fond bleu) (Merci Tristan J.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Gestion des pompes doseuses dans le matériel avec paramétrage des voies et création d'entretiens périodiques (Merci Valentin E.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Meilleure gestion des fenêtres lors de la suppression d'éléments"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.16.1.1 (30/01/2016)
        '' **********************************************
        description &= "Version 3.16.1.1 (30/01/2016)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Revue totale de l'écran des nouveautés (Suppression du webbrowser qui posait problème pour certains utilisateurs) (Merci Lysandre)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.16.1.0 (28/01/2016)
        '' **********************************************
        description &= "Version 3.16.1.0 (28/01/2016)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Le magasin 'la ferme exotique / le nautilus de petit quevilly' a réouvert ses portes depuis peu. (Merci Mireille T-A)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une fonctionnalité Diaporama photo pour voir l'évolution d'un aquarium (par exemple suite à l'ajout de CO2) (Merci Wilfried O.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug Mono sous windows"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug dans les options grouper les listes"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.12.1 (19/12/2015)
        '' **********************************************
        description &= "Version 3.15.12.1 (19/12/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une nouvelle fonctionnalité 'Hybridation des crevettes' dans le menu outils (Merci Brochet)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la marque Blue Marine (Merci Valentin E.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.12.0 (08/12/2015)
        '' **********************************************
        description &= "Version 3.15.12.0 (08/12/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction afin de ne pas afficher la fenêtre de mise à jour à chaque démarrage sous mono (MacOS)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction plantage lors d'un clic sur un lien dans VelreTra"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Tri de la liste des crustacés dans VelreTra"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 65 crevettes dans les crustacés dans VelreTra (Merci caridina71)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des prochains entretiens à effectuer sur la page récapitulative de l'aquarium (Merci Wilfried O.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.10.3 (19/10/2015)
        '' **********************************************
        description &= "Version 3.15.10.3 (19/10/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptations afin que la mise à jour ne pose pas de problème avec l'antivirus (Merci Yann V.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur l'ouverture de la fenêtre de mise à jour"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur l'ouverture de la fenêtre d'options"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.10.2 (17/10/2015)
        '' **********************************************
        description &= "Version 3.15.10.2 (17/10/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du menu contextuel sur toutes les listes (bouton droit de la souris)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les entretiens (date d'entretien)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptations mineures écran récapitulatif"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.10.1 (13/10/2015)
        '' **********************************************
        description &= "Version 3.15.10.1 (13/10/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout dans matériels de 2 types (Osmolateur et contrôleur de pompe) (Merci Prosper H.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptations de la fenêtre Budget afin d'intégrer les 2 nouveaux types de matériel"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Changement du principe de mise à jour du logiciel afin d'éviter les problèmes d'antivirus de plus en plus fréquents"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptations graphiques mineures suite à la migration Windows 10 / Visual studio 2015 (problème de hauteur/largeur formulaires)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Mise à jour de Microsoft Report viewer vers version 2015 dans l'installation"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.10.0 (09/10/2015)
        '' **********************************************
        description &= "Version 3.15.10.0 (09/10/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout dans les crustacés de la crevette : Neocaridina heteropoda var. Rili Carbon Blue Black (Merci Adrien L.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Migration sous Visual Studio 2015"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisations, corrections de bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.7.1 (08/07/2015)
        '' **********************************************
        description &= "Version 3.15.7.1 (08/07/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une date d'achat pour les aquariums (initialisée par défaut avec la date de mise en eau)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un outil budget/dépenses pour voir la note totale pour un aquarium et une période donnée"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisations, corrections de bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.7.0 (06/07/2015)
        '' **********************************************
        description &= "Version 3.15.7.0 (06/07/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur la sélection de l'aquarium lors de l'ouverture de la fenêtre seuils des paramètres de l'eau"
        ' The two spaces before the thanks are inside the literal and are shown as they are.
        ' Nothing in this method trims or collapses whitespace in the history text.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 2 nouveaux paramètres de l'eau pour l'eau douce : Magnésium et Potassium (Merci  Benoît Y.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Vérification du fichier VelreTra.dll afin de savoir si PrideLio est bien installé"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisation du temps d'ouverture de la fenêtre A propos"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisations diverses (concaténation de chaînes de caractères)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.6.0 (19/06/2015)
        '' **********************************************
        description &= "Version 3.15.6.0 (19/06/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de l'état 'En stock' avec 'en service' et 'hors service' (Merci Rémi U.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du type d'entretien 'étalonnage' (Merci Benoît Y.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug sur le calcul de la taille totale des poissons/densité de population (Merci Quentin W.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.5.0 (27/05/2015)
        '' **********************************************
        description &= "Version 3.15.5.0 (27/05/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug entretien détail (nombre de jours)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug au démarrage lorsque le fichier Ionic.Zip.dll est manquant/corrompu"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug au démarrage sur le calcul de la taille totale des poissons"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.4.1 (23/04/2015)
        '' **********************************************
        description &= "Version 3.15.4.1 (23/04/2015)"
        ' The slashes inside this item separate words only. In a Visual Basic string literal
        ' neither the slash nor the backslash has any special meaning, so both appear unchanged.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nouvelle option pour grouper/trier liste par liste (liste des poissons / plantes / alevins / reproductions / crustacés / escargots / invertébrés marins / coraux / matériels / produits) (Merci Simon K. et Nageurs)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Gestion des groupes/tris pour chacune de ces listes"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction divers bugs (Nombre d'éléments sur les icônes, Icône de notification, ouverture de fenêtres)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.4.0 (01/04/2015)
        '' **********************************************
        description &= "Version 3.15.4.0 (01/04/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 2 poissons marins Amphiprion Sebae et Abudefduf Saxatilis (Merci Prosper H.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Possibilité de supprimer plusieurs entretiens en même temps (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 2 nouveaux magasins : Gamm Vert Remiremont et Jardiland Froideconche (Merci Cyprien D.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Magasin fermé : La Ferme Exotique / Le Nautilus Petit Quevilly (Merci Mireille T.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.3.2 (10/03/2015)
        '' **********************************************
        description &= "Version 3.15.3.2 (10/03/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 20 nouveaux coraux mous dont le Ricordea et le Rhodactis (Merci Prosper H.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de nouveaux emplacements (positions) plus adaptés pour les coraux (Merci Prosper H.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.3.1 (02/03/2015)
        '' **********************************************
        description &= "Version 3.15.3.1 (02/03/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Renommage magasin Mr Bricolage en Bricomarché Meximieux (Merci Damien Z.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.3.0 (02/03/2015)
        '' **********************************************
        description &= "Version 3.15.3.0 (02/03/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un menu couper/copier/coller/séléctionner tout sur les champs commentaires (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la marque BLAU (Merci Prosper H.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du magasin Mr Bricolage Meximieux et Conditionneur d'eau Aquaprime de Agro Biothers (Merci Damien Z.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de l'Axolotl (Ambystoma Mexicanum) dans les poissons (Merci Solène K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Vérification du fichier Obmetor.Database.dll afin de savoir si PrideLio est bien installé"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur le calcul de la densité de poissons (OverflowException)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Libération de mémoire à la création des icones (plantage occasionnel OutOfMemory Une erreur générique s'est produite dans GDI)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.2.1 (13/02/2015)
        '' **********************************************
        description &= "Version 3.15.2.1 (13/02/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Couleurs alternées sur les listes pour une meilleure lecture"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les paramètres de l'eau (problème d'aquarium sélectionné) (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.2.0 (03/02/2015)
        '' **********************************************
        description &= "Version 3.15.2.0 (03/02/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction affichage du commentaire dans la liste des aquariums (Merci Margaux H.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du corail mou Zoanthus (Merci Valentin E.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Enregistrement de l'ordonnancement des onglets (Merci Lysandre)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Tri sur la liste des entretiens par date du plus récent au plus ancien (Merci Lysandre)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Fonctionalités de transfert vers un autre aquarium sur les écrans poissons, plantes, etc. (Merci Simon K.)"
        ' This main item carries a web address in parentheses as plain text. Like every other
        ' item, it is only characters in the description string.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Etape 3 sur 3 : Adaptations afin de pouvoir utiliser PrideLio sous mono (http://gest.logiciel-poissons.example/wiki/index.php?title=Execution_sous_mono)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.1.1 (21/01/2015)
        '' **********************************************
        description &= "Version 3.15.1.1 (21/01/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une aide par fenêtre/fonctionnalité en appuyant sur la touche F1 ou en cliquant sur le point d'interrogation (vers la croix en haut à droite pour fermer la fenêtre)."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug sur les inventaires produits et matériels (Merci Étienne W.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug sur le rafraîchissement de PrideLio Rappels"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Erreur lors de la supression de lignes dans les paramètres de l'eau"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug occasionnel : ThreadAbortException"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 3.15.1.0 (11/01/2015)
        '' **********************************************
        description &= "Version 3.15.1.0 (11/01/2015)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la marque Aqua-Macro (Merci Valentin E.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nouvelles images et nouveaux icônes"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Récapitulatif de chaque aquarium visible dans un onglet séparé et toujours visible"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Refonte de la barre de menu de gauche en haut en fonction de l'aquarium sélectionné dans l'onglet"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Refonte des points de menu"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une aide sur les photos de chaque catégorie"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisations/corrections des photos google sur poissons, plantes, matériel, etc."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des photos google sur algues, maladies, crustacés, escargots dans VelreTra"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Etape 2 sur 3 : Adaptations afin de pouvoir utiliser PrideLio sous mono (http://www.mono-project.com)"
        ' The "-->" and the question mark before it are plain characters. Only the leading
        ' NewLine, the two Tabs and "⏵ " decide where this line is placed.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ A quand une version pour Mac ? --> http://forum.logiciel-poissons.example/viewtopic.php?f=21&t=612"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Wiki Exécution sous Mono http://gest.logiciel-poissons.example/wiki/index.php?title=Execution_sous_mono"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.11.0 (17/11/2014)
        '' **********************************************
        description &= "Version 2.14.11.0 (17/11/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Refonte des rapports/inventaires"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout 'Surface' dans la liste des positions (emplacement) de chaque plante (Merci Lysandre)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction Bug sur le commentaire généré pour les alevins"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Etape 1 sur 3 : Enormes changements afin de pouvoir utiliser PrideLio sous mono (http://www.mono-project.com)"
        ' A sub-item can hold several sentences and still fill a single line of text, because it
        ' contains no NewLine of its own.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ceci permettra à terme d'utiliser PrideLio sous Linux/UNIX, Mac, Windows. Je détaillerai la marche à suivre dans un wiki particulier."
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.10.1 (22/10/2014)
        '' **********************************************
        description &= "Version 2.14.10.1 (22/10/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de précisions sur la position (emplacement) de chaque plante (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Problème de logiciel de mise à jour plus présent suite à une détection de l'antivirus."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Contrôle de la présence du logiciel de mise à jour au démarrage de TorroLor"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Problème de chargement VelreTra suite à une mise à jour"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Problème de mise à jour du logiciel de mise à jour"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug lors de la sauvegarde des données dans un répertoire non autorisé"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur la date de mise en eau de l'aquarium"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur PrideLio Rappels"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.10.0 (06/10/2014)
        '' **********************************************
        description &= "Version 2.14.10.0 (06/10/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction lorsque Microsoft ReportViewer n'est pas installé"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction PrideLio (mise à jour de l'icône vers l'horloge)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.9.0 (29/09/2014)
        '' **********************************************
        description &= "Version 2.14.9.0 (29/09/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Changement de l'image associé à l'aquarium (bocal inadapté en aquariophilie) (Merci Lysandre)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug occasionnel : ThreadAbortException (Merci Florian N.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction lorsque Microsoft ReportViewer n'est pas installé"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction lorsque PrideLio n'est pas installé correctement"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction problème dans les options : UnauthorizedAccessException"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug TorroLor : RowNotInTableException"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.8.0 (16/08/2014)
        '' **********************************************
        description &= "Version 2.14.8.0 (16/08/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Problème couper/copier/coller dans bloc notes (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les rapports quand le fichier des rapports est inaccessible"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.7.0 (05/07/2014)
        '' **********************************************
        description &= "Version 2.14.7.0 (05/07/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Erreur Matériel (durée de vie)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction 'Eléavage privé' en 'Elevage privé' Echternach (Merci Rémi U.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Dans le calcul d'eau osmosé, ajout d'un choix 'Baisser le GH de son aquarium' (Merci Grégoire S.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisaton de la mémoire"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.6.0 (09/06/2014)
        '' **********************************************
        description &= "Version 2.14.6.0 (09/06/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Erreur paramètres de l'eau : CO2 (Merci Henri O. et Ignace F.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.5.4 (28/05/2014)
        '' **********************************************
        description &= "Version 2.14.5.4 (28/05/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation du programme de mise à jour suite à un problème (Merci Ignace F.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Amélioration rapport d'erreurs (Numéro de version)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug zone commentaires en cas de plusieurs polices de caractères"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.5.3 (20/05/2014)
        '' **********************************************
        description &= "Version 2.14.5.3 (20/05/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Amélioration rapport d'erreurs"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Vérification de l'installation après mise à jour"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction du calcul de la durée de vie produit et matériel en jours, semaines, mois (Merci Ignace F.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.5.2 (14/05/2014)
        '' **********************************************
        description &= "Version 2.14.5.2 (14/05/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Tabulation des champs commentaires"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction alimentation magasin, marque (null)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du paramètre de l'eau 'Chlore' sur les divers écrans (Merci Grégoire S.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug lors de la mise à jour (fermeture/kill PrideLio Rappels)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Mise des commentaires au format texte brut sur les rapports"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.5.1 (12/05/2014)
        '' **********************************************
        description &= "Version 2.14.5.1 (12/05/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les couleurs de thèmes (Merci Ignace F.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.5.0 (06/05/2014)
        '' **********************************************
        description &= "Version 2.14.5.0 (06/05/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Création d'un contrôle pour les commmentaires avec possibilité de changer la police de caractères, la couleur du texte, mettre en gras, italique, souligné, barré et ajouter des puces (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de ce contrôle sur tous les champs commentaires et bloc-note (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Touche F5 pour ajouter la date et heure automatiquement dans ces champs (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug couleurs d'arrière-plan transparentes (Merci Jérôme V.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.4.3 (30/04/2014)
        '' **********************************************
        description &= "Version 2.14.4.3 (30/04/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur le relevé d'analyse de l'eau (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.4.2 (28/04/2014)
        '' **********************************************
        description &= "Version 2.14.4.2 (28/04/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug lors de la mise à jour"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug lors de la mise à jour des compteurs"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction sur l'écran récapitulatif (calcul CO2 incorrect suite à l'unité de mesure du KH)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du calcul du CO2 sur le relevé d'analyses de l'eau (Merci Kilian M.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du calcul du CO2 sur le graphique d'analyses de l'eau (Merci Kilian M.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction erreur lors de la lecture/écriture dans la base de registre (Merci Zigot)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug lors du lancement de plusieurs instance"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug lors de la fermeture blutale de l'application"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.4.1 (11/04/2014)
        '' **********************************************
        description &= "Version 2.14.4.1 (11/04/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur la mise à jour des compteurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.4.0 (04/04/2014)
        '' **********************************************
        description &= "Version 2.14.4.0 (04/04/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un bouton pour visualiser et ajouter des magasins sur poissons, plantes, coraux, crustacés, escargots, invertébrés marins, produits, matériels. (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisation de la recherche des images par google et permettre la fermeture de l'écran avant la fin de la recherche"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug à l'ouverture de l'écran de recherche des images Google dans certains cas"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les points de menus dans 'Edition' sur l'écran récapitulatif"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur le tri de colonne 'Date de décès/retrait' sur les différents écrans (poissons, plantes, etc.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur diverses conversions de type (chaine --> décimal)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug à la duplication d'un magasin (Merci Kilian M.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug à la duplication d'une marque"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.3.3 (27/03/2014)
        '' **********************************************
        description &= "Version 2.14.3.3 (27/03/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Migration des images en dehors du fichier base de données"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisation du chargement des images sur les différents écrans"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisation de la taille de la base de données (divisée par 5 en moyenne)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Réécriture totale de la sauvegarde/restauration des données"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Réécriture totale de l'importation/exportation des données"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Réécriture de la suppression totale des données"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur dates au mauvais format (Merci Laurent Y.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur le logiciel de mise à jour interne"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.3.2 (07/03/2014)
        '' **********************************************
        description &= "Version 2.14.3.2 (07/03/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug suite à l'ajout des 2 nouveaux champs sur le détail poissons, plantes, coraux, crustacés, escargots, invertébrés marins (Merci Chouette Grise)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.3.1 (03/03/2014)
        '' **********************************************
        description &= "Version 2.14.3.1 (03/03/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 2 nouveaux champs sur le détail plantes, coraux, crustacés, escargots, invertébrés marins (Date et cause du décès/retrait)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Icônes dans la liste des plantes, coraux, crustacés, escargots, invertébrés marins pour afficher les morts ou retirés"
        ' The doubled space between "ou" and the second quoted word is kept as written. The box
        ' shows every space in the literal.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout sur le listing/inventaire des plantes, coraux, crustacés, escargots, invertébrés marins l'état 'Vivant' ou  'Mort/retiré'"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Uniformisation des fenêtres de type Liste"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Possibilité d'agrandir la liste des paramètres"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un mot de passe au démarrage si option activée (Merci Mirabelle)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.3.0 (02/03/2014)
        '' **********************************************
        description &= "Version 2.14.3.0 (02/03/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur diagnostic de maladies pour Oodinium (maladie de velour) et Lymphocystose / Chou-fleur (Merci Martin E.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.2.2 (27/02/2014)
        '' **********************************************
        description &= "Version 2.14.2.2 (27/02/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 2 nouveaux champs sur le détail poissons (Date et cause du décès/retrait) (Merci Norbert L.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Icônes dans la liste des poissons pour afficher les poissons morts ou retirés"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout sur le listing/inventaire des poissons l'état 'Vivant' ou  'Mort/retiré'"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Choix de l'unité par défaut à utiliser pour le GH et le KH dans les options (Merci Philémon U.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Possibilité de choisir l'unité du GH et du KH pour chaque analyse  (Merci Philémon U.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Changement des calculs (CO2, Alcalinité) en fonction de unité du KH"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation du graphique pour faire la conversion du GH de mg/L en dGH et KH de mg/L en dKH"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation du graphique de compatibilité poissons et plantes pour faire la conversion du GH de mg/L en dGH"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation des seuils pour le GH et le KH suite à l'ajout de l'unité"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des silicates SiO2 pour l'eau douce (Merci Rodolphe MARVIL)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation du graphique pour les silicates SiO2 pour l'eau douce (Merci Rodolphe MARVIL)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation des seuils pour les silicates SiO2 pour l'eau douce (Merci Rodolphe MARVIL)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les marques"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.2.1 (15/02/2014)
        '' **********************************************
        description &= "Version 2.14.2.1 (15/02/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les magasins (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.2.0 (03/02/2014)
        '' **********************************************
        description &= "Version 2.14.2.0 (03/02/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Renommage 'Date' en 'Date d'achat' sur les fenêtres liste poissons, plantes, coraux, invertébrés, escargots et crustacés (Merci Norbert L.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un nouveau champ sur les produits (Etat : en service ou hors service) (Merci Norbert L.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Icônes dans la liste des produits pour afficher les produits 'en service' ou 'hors service'"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un filtre sur l'état En service, Hors service ou tous dans l'inventaire des produits et du matériel (Merci Norbert L.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug inventaires coraux (Merci Norbert L.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.1.2 (29/01/2014)
        '' **********************************************
        description &= "Version 2.14.1.2 (29/01/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Renommage 'Alcalin' en 'Alcalinité' (Merci Norbert L.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Calcul de l'alcalinité à partir du KH (Merci Norbert L.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des paramètres de l'eau 'Strontium Sr', 'Iode I' et 'Bore B' pour l'eau de mer (Merci Norbert L.)"
        ' Six sub-items follow the main item above before a new main item starts a second group in
        ' the same entry. An entry can hold any number of such groups.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre liste des analyses de l'eau"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre détail des analyses de l'eau"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre graphique des analyses de l'eau"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans la fenêtre seuils des analyses de l'eau"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout dans le listing des analyses de l'eau"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout d'informations supplémentaires sur les analyses de l'eau (Merci Norbert L.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction problème de détection de virus"
        ' These two sub-items belong to the main item directly above them, not to the earlier
        ' group in this entry. That earlier group ended as soon as a main item was appended.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Avast : DalmeNia.exe --> Win32:Evo-gen [Susp]"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Norton : PrideLio.exe --> SUSPICIOUS.CLOUD.9"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.1.1 (17/01/2014)
        '' **********************************************
        description &= "Version 2.14.1.1 (17/01/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction Bug sur les unités durée de vie pour les produits (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.14.1.0 (16/01/2014)
        '' **********************************************
        description &= "Version 2.14.1.0 (16/01/2014)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction Bug sur la modification d'entretiens effectués (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du nombre d'éléments dans le bandeau gauche dans une bulle"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une fenêtre seuils minimum et maximum pour les paramètres de l'eau (Merci Bibi Pom)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur la suppression d'un aquarium (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Lors de la suppression d'un aquarium, suppression automatique des produits liés à cet aquarium"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Lors de la suppression d'un aquarium, suppression automatique des reproductions liées à cet aquarium"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.12.7 (21/12/2013)
        '' **********************************************
        description &= "Version 2.13.12.7 (21/12/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction Bug lors de la suppression d'une plante (Merci Tristan J.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs divers"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.12.6 (19/12/2013)
        '' **********************************************
        description &= "Version 2.13.12.6 (19/12/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Affichage du taux de CO2 calculé sur la liste des analyses de l'eau (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Changement du tri sur la liste des entretiens : du plus récent au plus ancien (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Suppression du bouton rechercher sur la liste des entretiens (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug date de l'entretien effectué incorrecte quand l'entretien est effectué avant la date planifiée (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.12.5 (18/12/2013)
        '' **********************************************
        description &= "Version 2.13.12.5 (18/12/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Changement du tri sur la liste des analyses de l'eau : du plus récent au plus ancien (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction d'affichage lors du grossissement de la police de caractères (Merci Sébastien X.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des unités durée de vie pour les produits : jours semaines mois"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.12.4 (09/12/2013)
        '' **********************************************
        description &= "Version 2.13.12.4 (09/12/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des unités durée de vie pour le matériel : jours semaines mois (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Icônes dans la liste du matériel pour afficher le matériel 'en service' ou 'hors service' (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les reproductions (Merci Timothée R.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les alevins suite au bug sur les reproductions"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.12.3 (08/12/2013)
        '' **********************************************
        description &= "Version 2.13.12.3 (08/12/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les reproductions (Merci Timothée R.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.12.2 (08/12/2013)
        '' **********************************************
        description &= "Version 2.13.12.2 (08/12/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug d'affichage sur le matériel (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.12.1 (07/12/2013)
        '' **********************************************
        description &= "Version 2.13.12.1 (07/12/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 3 nouveaux champs sur le matériel (consommation, débit et température de couleur) accessible en fonction du type de matériel (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un nouveau champ sur le matériel (Etat : en service ou hors service) (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Création d'un bloc notes par aquarium et non un bloc notes commun (Merci Simon K.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.12.0 (03/12/2013)
        '' **********************************************
        description &= "Version 2.13.12.0 (03/12/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction de la récupération des images google suite à un changement du code Google (Merci Urbain P. et Oscar D.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.11.4 (24/11/2013)
        '' **********************************************
        description &= "Version 2.13.11.4 (24/11/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les paramètres de l'eau suite à la modification précédente (permuter une analyse de l'eau d'un aquarium à un autre) (Merci Zazou et Virgile A.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.11.3 (19/11/2013)
        '' **********************************************
        description &= "Version 2.13.11.3 (19/11/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Possibilité de permuter une analyse de l'eau d'un aquarium à un autre (merci Zazou)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction de bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.11.2 (17/11/2013)
        '' **********************************************
        description &= "Version 2.13.11.2 (17/11/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction sur le graphique de compatibilité : problème avec des plantes et des poissons avec un nom comportant un guillemet (merci M.D.T. Service)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Modifications diverses sur l'écran Récapitulatif lors de la sélection de l'aquarium par défaut"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction de bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.11.1 (08/11/2013)
        '' **********************************************
        description &= "Version 2.13.11.1 (08/11/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du type d'aquarium cylindrique (merci Sébastien X.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du nom de l'aquarium sur les entretiens produit et matériel rattaché à un aquarium (merci Sébastien X.)"
        ' This three-line sub-item group is followed by another main item in the same entry, so
        ' the indent drops back to one Tab for that item.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout du nom de l'aquarium sur la liste des entretiens"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout du nom de l'aquarium au démarrage d'PrideLio"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout du nom de l'aquarium dans TorroLor"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de barres de défilement dans les champs 'Commentaires' retour à la ligne possible avec la combinaison de touches 'Ctrl'+'Entrée' (merci Simon)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.11.0 (01/11/2013)
        '' **********************************************
        description &= "Version 2.13.11.0 (01/11/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la salinité dans les paramètres de l'eau pour les aquariums d'eau de mer (merci Yves K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout de la salinité sur le relevé des analyses de l'eau"
        ' This main item comes right after a single sub-item. In this entry the lines run main,
        ' sub, main, sub, sub, sub, main, and each statement sets its own depth.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un menu pour les professionnels (merci Achille T.)"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Possibilité de saisir des clients"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Possibilité de rattacher des aquariums à des clients"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Affichage des données clients lors de la création d'un entretien"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.10.4 (23/10/2013)
        '' **********************************************
        description &= "Version 2.13.10.4 (23/10/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug d'affichage graphique de compatibilité quand par exemple ph min = 7 et ph max = 7"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.10.3 (21/10/2013)
        '' **********************************************
        description &= "Version 2.13.10.3 (21/10/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs graphique de compatibilité (merci Bastien, Clément W. et Désiré N.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.10.2 (18/10/2013)
        '' **********************************************
        description &= "Version 2.13.10.2 (18/10/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug avec les paramètres régionaux de windows (merci Martin)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.10.1 (16/10/2013)
        '' **********************************************
        description &= "Version 2.13.10.1 (16/10/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un graphique de compatibilité sur les paramètres de l'eau (merci Désiré N.)"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ pour tester la compatibilité de l'eau avec les poissons"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ pour tester la compatibilité de l'eau avec les plantes"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Appel du compteur d'utilisation de façon asynchrone pour ne pas bloquer PrideLio"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.10.0 (01/10/2013)
        '' **********************************************
        description &= "Version 2.13.10.0 (01/10/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug lors de la suppression d'un poisson (merci Fernand QZLo)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un nouveau rapport inventaire pour les invertébrés marins"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un compteur pour connaître le nombre de personnes utilisant PrideLio en direct"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.9.0 (25/09/2013)
        '' **********************************************
        description &= "Version 2.13.9.0 (25/09/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Mise à jour totale de la base de données des poissons, plantes, etc. en date du 31/07/2013"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout du numéro Tropica et d'une description pour les plantes"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Réduction de la taille de la base de données"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Affichage des nouvelles données dans VelreTra"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nouvelle gestion des magasins et des marques afin de limiter la taille de la base de données locale"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une nouvelle fenêtre pour les invertébrés marins (Merci Gustave Montclair)"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout d'une nouvelle base de données pour les invertébrés marins"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Création d'une extension rapports externe à l'application"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.7.1 (12/07/2013)
        '' **********************************************
        description &= "Version 2.13.7.1 (12/07/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une sélection date de début et de fin pour l'impression du relevé des analyses de l'eau (Merci Gustave Montclair)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.7.0 (04/07/2013)
        '' **********************************************
        description &= "Version 2.13.7.0 (04/07/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un relevé des analyses de l'eau (Merci Gustave Montclair)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.6.0 (19/06/2013)
        '' **********************************************
        description &= "Version 2.13.6.0 (19/06/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug enregistrement aquarium (Merci Irène B.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.5.0 (21/05/2013)
        '' **********************************************
        description &= "Version 2.13.5.0 (21/05/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la devise CHF dans les options (Merci Tristan J.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug conductivité (Merci Hugues E.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.4.2 (19/04/2013)
        '' **********************************************
        description &= "Version 2.13.4.2 (19/04/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la devise dans les options (Merci Joachim S.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.4.1 (12/04/2013)
        '' **********************************************
        description &= "Version 2.13.4.1 (12/04/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur la durée de vie matériel (Merci Léandre F.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.4.0 (06/04/2013)
        '' **********************************************
        description &= "Version 2.13.4.0 (06/04/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la forme de l'aquarium pour permettre la calcul du volume de l'aquarium (Merci Maurice O.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug tri sur la date entretien (Merci Nestor G.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug détail aquarium (Merci Paulin R.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs mineurs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.2.0 (11/02/2013)
        '' **********************************************
        description &= "Version 2.13.2.0 (11/02/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un nouveau rapport inventaire pour les produits"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un nouveau rapport inventaire pour les coraux (en cas d'aquarium de type eau de mer)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Application d'un 'thème' bleuté sur chaque fenêtre"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Changement possible dans les options (couleur initiale grise : 'Thème Original Gris' premier élément de la liste)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Rafraichissement des fenêtres annexes en cas de modifications"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Exemple : rafraichir le nom d'un aquarium sur la liste poisson(déjà ouverte) en cas de changement de celui-ci."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Permettre la modification du nom d'une marque ou d'un magasin"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Permettre l'export/import de données PrideLio d'un ordinateur à un autre (Centre de sauvegarde/restauration)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug d'affichage coraux"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug poissons (Merci Roland V.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.1.2 (19/01/2013)
        '' **********************************************
        description &= "Version 2.13.1.2 (19/01/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un nouveau type d'entretien 'Traitement' (merci Tristan J.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un nouveau rapport inventaire pour le matériel (merci Tristan J.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptations sur les entretiens pour afficher l'aquarium si un matériel ou un produit est rattaché à un aquarium spécifique."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisations (temps de réponse affichage et saisie : gain de plus de 200ms à chaque saisie de touche!!!)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.1.1 (16/01/2013)
        '' **********************************************
        description &= "Version 2.13.1.1 (16/01/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug sur la durée d'utilisation d'un matériel (merci Fernand QZLo)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.13.1.0 (12/01/2013)
        '' **********************************************
        description &= "Version 2.13.1.0 (12/01/2013)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un nouveau type d'entretien 'Jardinage' (merci Sacha L.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Permettre de permuter d'aquarium sur la page récapitulative (merci Sacha L.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug sur la fenêtre Matériel (merci Tristan J.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Modification magasin fermé (merci Thibault J.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections orthographiques (merci Lise N.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.11.1 (20/11/2012)
        '' **********************************************
        description &= "Version 2.12.11.1 (20/11/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une fenêtre des nouveautés apportées au logiciel/site (news)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nouveau donateur. MERCI à Eugène Bressolles pour son don de 10 euros"
        ' A continuation line with one Tab and no marker. It reads as a second line of the item
        ' above, not as a new item.
        description &= ControlChars.NewLine & ControlChars.Tab & "Son message : Bravo pour ce magnifique logiciel. Et puis quelle réactivité ! MERCI"
        ' After the continuation line above, this statement starts a fresh main item with its own
        ' Tab and ●. The continuation line affected only its own line and left no state behind.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug ouverture diagnostic maladie. Merci Clovis T."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction petits bugs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.11.0 (02/11/2012)
        '' **********************************************
        description &= "Version 2.12.11.0 (02/11/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug suite à l'ajout des coraux"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.10.0 (29/10/2012)
        '' **********************************************
        description &= "Version 2.12.10.0 (29/10/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des coraux dans VelreTra (lien vers le site http://coral.aims.gov.au en attendant l'intégration des coraux dans Aquabase)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des coraux dans PrideLio si aquarium d'eau de mer (merci Anatole et Corail56)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de nouveaux paramètres pour l'eau de mer si aquarium d'eau de mer (merci Corail56)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de nouveaux paramètres pour l'eau douce et refonte des écrans paramètres de l'eau"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des paramètres recommandés en laissant le curseur de la souris sur un champ paramètre"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction petits bugs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.9.0 (13/09/2012)
        '' **********************************************
        description &= "Version 2.12.9.0 (13/09/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Problème d'affichage du graphique des paramètres des l'eau. Merci Pim Zok"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Suppression des logs (journal d'évènements)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction petits bugs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.8.0 (29/08/2012)
        '' **********************************************
        description &= "Version 2.12.8.0 (29/08/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajouter une case à cocher à chaque paramètre de l'eau pour choisir de l'alimenter ou non. Merci Aurèle D."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction petits bugs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.7.0 (10/07/2012)
        '' **********************************************
        description &= "Version 2.12.7.0 (10/07/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajouter un bouton 'annuler' lorsque l'on passe un entretien au statut 'effectué'. Merci Barnabé S."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajouter le nombre d'éléments dans la partie gauche de la fenêtre principale. Merci Barnabé S."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Supprimer le mot 'Liste' dans la partie gauche de la fenêtre principale. Merci Barnabé S."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Un clic sur un bouton de la partie gauche de la fenêtre principale ouvre l'écran. Un deuxième clic referme l'écran. Merci Barnabé S."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction petits bugs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.6.4 (29/06/2012)
        '' **********************************************
        description &= "Version 2.12.6.4 (29/06/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug dans les analyses de l'eau. Merci Cosme H. et Dimitri P."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du type 'Elevage' dans les types d'aquarium. Merci Evrard L."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du type 'Ajout' dans les types d'entretien. Merci Evrard L."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des types 'Aimant', 'Raclette', 'Matériel de reproduction', 'Test de l'eau' dans les types de matériel. Merci Evrard L."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout des types 'Autre', 'Traitement de l'eau', 'Traitement des maladies', 'Engrais', 'Bactérie', 'Nourriture', 'CO2', 'Complément alimentaire', 'Test de l'eau' dans les types de produit. Merci Evrard L."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du magasin 'Delbard Compiègne'.Merci Evrard L."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Possibilité de créer des entretiens en combinant aquarium+produit ou aquarium+matériel.Merci Evrard L."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Supression du type d'entretien 'Complément alimentaire' pour plus de flexibilité dans les entretiens. Désolé RAPIDO GLUB"
        ' This sub-item is the only one under the main item above. The next statement returns to
        ' one Tab and ●, so the group is exactly one line long.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Solution : créer un entretien de type 'Ajout' avec produit 'Complément alimentaire' et aquarium de votre choix"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ne pas pouvoir modifier l'aquarium rattaché à un produit ou un matériel si un entretien reste 'à faire'"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Permettre d'afficher seulement les favoris sur les fenêtres 'marque' et 'magasin'"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug dans TorroLor lorsqu'on effectuait un entretien"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Repositionnement sur la ligne que l'on venait de modifier sur toutes les listes"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction petits bugs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.6.3 (19/06/2012)
        '' **********************************************
        description &= "Version 2.12.6.3 (19/06/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Recharger tous les magasins et les marques afin de prendre en compte les modifications apportées à la base de données. Merci Club Néon"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction petits bugs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.6.2 (18/06/2012)
        '' **********************************************
        description &= "Version 2.12.6.2 (18/06/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les rappels d'entretiens. Merci RAPIDO GLUB"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 3 nouveaux paramètres dans les analyses de l'eau pour l'eau de mer. Merci RAPIDO GLUB"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de 'Nano aquarium' dans les types d'aquarium. Merci kovrik"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Permettre de créer un entretien avec aucune périodicité. Merci kovrik"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Permettre de visualiser l'aquarium, le matériel ou le produit sélectionné dans les entretiens"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation de la page d'accueil pour permettre une taille plus grande de la photo de l'aquarium"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un petit bloc-notes en guise de pense-bêtes sur la page d'accueil"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Gestion de favoris dans les marques et les magasins afin de les retrouver en tête de liste dans les fenêtres aquarium, produit, matériel, etc."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisation et amélioration de la gestion de la mémoire (surtout au démarrage dans PrideLio et dans PrideLio Rappels)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction petits bugs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.6.1 (14/06/2012)
        '' **********************************************
        description &= "Version 2.12.6.1 (14/06/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Merci RAPIDO GLUB pour son deuxième don !"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les entretiens dépassés. Merci RAPIDO GLUB"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction petits bugs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.6.0 (13/06/2012)
        '' **********************************************
        description &= "Version 2.12.6.0 (13/06/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nouveau donateur !!! Merci RAPIDO GLUB"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug calcul de la population sur le détail aquarium. Merci Yumo"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajouter une application de rappels des entretiens au démarrage du PC pour ne pas rater un entretien. Merci RAPIDO GLUB"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du type d'entretien 'Complément alimentaire' dans les entretiens. Merci RAPIDO GLUB"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Préparation à la traduction d'PrideLio.(aucun changement visible pour l'instant) Merci Alfonso"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Amélioration et optimisation de la mise à jour du logiciel"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction petits bugs"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.5.0 (03/05/2012)
        '' **********************************************
        description &= "Version 2.12.5.0 (03/05/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nouveau donateur !!! Merci Firmin A."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Suggestion sur le graphique (analyse de l'eau) : La couleur jaune pour le KH n'est pas très visible (Merci Gontran E.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs divers"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.4.0 (13/04/2012)
        '' **********************************************
        description &= "Version 2.12.4.0 (13/04/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Marques mal alimentées dans les écrans 'aquarium' et 'matériel' : manque du tri (Merci Titou)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Suggestion sur les entretiens : permettre le choix de la date lorsqu'un entretien passe à effectué (Merci Barnabé S.)"
        ' The backslashes in the file path are ordinary characters, because Visual Basic string
        ' literals have no escape sequences except the doubled quote. The path is shown exactly as
        ' typed.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les entretiens : Le processus ne peut pas accéder au fichier C:\User....\bdd.xml, car il est en cours d'utilisation par un autre processus. (Merci Barnabé S.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.3.3 (15/03/2012)
        '' **********************************************
        description &= "Version 2.12.3.3 (15/03/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Fix d'un bug au démarrage"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.3.2 (15/03/2012)
        '' **********************************************
        description &= "Version 2.12.3.2 (15/03/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisation de la mémoire"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Touche 'ECHAP' ou 'ESC' pour quitter n'importe quel écran"
        ' This main item ends with a colon and introduces the sub-items below. The colon is only
        ' text: the sub-items hang from this item purely because their statements follow it.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Merci Barnabé S. pour toutes les suggestions/améliorations suivantes :"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Tri sur la date dans la liste des entretiens, les plus récents en premier"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Si un écran liste est lancé et qu'il est déjà ouvert : on le met au premier plan"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ 'Dupliquer' : plus besoin de saisir quoi que ce soit pour enregistrer"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ 'Supprimer' : plus besoin de saisir un commentaire pour supprimer"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout d'une confirmation avant la suppression  d'un élément"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.3.1 (12/03/2012)
        '' **********************************************
        description &= "Version 2.12.3.1 (12/03/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Mise en place d'un bandeau sur toutes les fenêtres de type 'Liste'"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les tris des colonnes Date dans les listes (Merci Barnabé S.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur les liens dans VelreTra vers Aquabase.org (Merci Barnabé S.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Merci Barnabé S. pour toutes les suggestions/améliorations suivantes :"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Affichage seulement des points d'accès rapide aux listes à gauche"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout d'un bouton 'Dupliquer' sur toutes les fenêtres de type 'Liste'"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout de 2 options : Ajout d'un nouveau magasin et Ajout d'une nouvelle marque"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout de 'Masse filtrante' et 'Filtre' dans les types de matériel"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout sur la page principale du taux de CO2 calculé si non mesuré"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout d'un champ 'recherche' afin de filtrer les listes 'Magasins' et 'Marques'"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ajout de la fonctionnalité de tri sur les listes 'Magasins' et 'Marques'"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Optimisations de la recherche de photos Google et pagination"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Optimisations de la visualisation dans VelreTra"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ordre de tri des listes gardé en case de modification d'un élément"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.3.0 (05/03/2012)
        '' **********************************************
        description &= "Version 2.12.3.0 (05/03/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur l'ajout d'un magasin (Merci Barnabé S.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Premier don pour l'application ! Merci Barnabé S."
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs divers"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.2.0 (01/02/2012)
        '' **********************************************
        description &= "Version 2.12.2.0 (01/02/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une fenêtre de calcul de la quantité d'eau osmosée pour une dureté donnée"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Suppression de l'ancienne base de données"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs divers"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 2.12.1.0 (18/01/2012)
        '' **********************************************
        description &= "Version 2.12.1.0 (18/01/2012)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation du design"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nouvelle gestion de la base de données afin de pouvoir afficher les données Aquabase.org demandées"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Optimisation VelreTra pour la recherche multi-critères"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs divers"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de l'annonce du 18/01/2012
        '' **********************************************
        description &= "Le 18 Janvier 2012"
        ' The announcement entries use the same layout as the version entries, but their lines
        ' carry no marker.
        description &= ControlChars.NewLine & ControlChars.Tab & "Mise en conformité du logiciel pour utiliser les données Aquabase.org"
        ' Announcements sit between version entries only by position. Nothing sorts the entries,
        ' so each one appears between the entries whose statements surround it.
        description &= ControlChars.NewLine & ControlChars.Tab & "Remise en ligne du logiciel Version 2.12.1.0"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de l'annonce du 13/11/2011
        '' **********************************************
        description &= "Le 13 Novembre 2011"
        description &= ControlChars.NewLine & ControlChars.Tab & "Suite à une décision du site Aquabase.org, je me vois dans l'impossibilité de vous fournir mes logiciels PrideLio et VelreTra."
        ' The literal ends with "... " and a trailing space. That space comes just before the
        ' closing pair's line break, so it is kept in the string but not visible.
        description &= ControlChars.NewLine & ControlChars.Tab & "Le site Aquabase.org me demande de rajouter pour chaque fiche poissons, plantes, crustacés, escargots, etc. le nom de l'auteur de chaque fiche ainsi que le lien de celle-ci vers leur site... "
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.1.9.0 (28/09/2011)
        '' **********************************************
        description &= "Version 1.1.9.0 (28/09/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Adaptation du design"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du type d'aquarium 'Discus' (Merci Hilaire V.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur le graphique des paramètres de l'eau pour le NO3 (Merci kovrik)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs divers"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.1.8.0 (24/08/2011)
        '' **********************************************
        description &= "Version 1.1.8.0 (24/08/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur la fenêtre Entretien (Merci Lambert K.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Améliorations demandées par Guppy27 sur le forum (Merci Guppy27)"
        ' Two sub-items follow the main item above, and a main item comes after them. This is the
        ' same pattern as the newer entries, so the layout rules hold for the whole history.
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Ne pas cocher toutes les cases pour le graphique des paramètres de l'eau"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Affichage du récapitulatif du matériel un peu trop petit --> agrandissement"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs divers"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.1.5.0 (12/05/2011)
        '' **********************************************
        description &= "Version 1.1.5.0 (12/05/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Diagnostic maladies pour poissons"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Renseignez des symptômes et obtenez un diagnostic de la maladie"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Gestion des reproductions (Merci qorbz)"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Renseignez les parents, le nombre de naissance"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Obtenez la liste de vos alevins"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.1.3.3 (23/03/2011)
        '' **********************************************
        description &= "Version 1.1.3.3 (23/03/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un lien direct dans la liste des poissons vers la fiche présente dans VelreTra en fonction du nom scientifique du poissons sélectionné (Merci RXQ)"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Même fonctionnalité pour les plantes, escargots, crustacés"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur la liste des entretiens (affichage du produit en même temps que l'aquarium ou le matériel)(Merci bob_la_tortue)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.1.3.2 (21/03/2011)
        '' **********************************************
        description &= "Version 1.1.3.2 (21/03/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une fenêtre pour ajouter/modifier des produits (Merci bob_la_tortue)"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Permet de renseigner les produits utilisés et les quantités"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Permet de mettre des rappels en fonction de l'utilisation journalière"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug lors de la mise à jour quand l'utilitaire de mise à jour n'est pas installé (Merci Modeste R.)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Changement libellé 'Nouvelle version' en 'Dernière version' sur la fenêtre de mise à jour de la base de données (Merci RXQ)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs sur les paramètres de l'eau (Merci Nathanaël P. (Zubi))"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Bug d'affichage du graphique"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Bug d'affichage du tri sur la liste des mesures"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur l'affichage des rapports inventaires (problème sur le format des données) (Merci Omer K.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.1.3.1 (09/03/2011)
        '' **********************************************
        description &= "Version 1.1.3.1 (09/03/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de données sur le matériel (Merci bob_la_tortue)"
        ' This line and the next are continuation lines under the main item above. They have one
        ' Tab and no marker, so they line up with the main item's text start and read as more
        ' lines of that item.
        description &= ControlChars.NewLine & ControlChars.Tab & "Ajout de champs durée de vie, date d'utilisation, durée d'utilisation par jour et possibilité de créer un entretien"
        description &= ControlChars.NewLine & ControlChars.Tab & "Possibilité de mettre des entretiens avec une périodicité en nombre de jours"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.1.3.0 (02/03/2011)
        '' **********************************************
        description &= "Version 1.1.3.0 (02/03/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Arrangement de l'ordre de tabulation des champs de saisie (Merci Nathanaël P.)"
        ' Inside a Visual Basic string literal, "" stands for a single quotation mark in the text
        ' that is shown.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur la recherche d'entretiens avec des dates ""bizarres"" (Merci Pacôme T.)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.1.2.3 (07/02/2011)
        '' **********************************************
        description &= "Version 1.1.2.3 (07/02/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Possibilité de changer le nom d'un aquarium, d'un matériel (bloqué jusqu'à présent)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un rapport d'inventaire des escargots et des crustacés"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'un bloc matériel sur la fenêtre récapitulatif"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une barre de statut sur toutes les fenêtres (utilisation d'une FormBase)"
        ' The underscore continues the source line, so the two literals joined by & still form one
        ' item on one line of text.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de contrôles lors de suppression de matériel(s) (vérifier qu'il ne reste pas d'entretiens avec le matériel)" _
        & " et d'aquarium (vérifier qu'il ne reste pas de poissons, plantes, etc. attribués à l'aquarium)"
        ' This is a separate statement after the item that was split across two source lines. The
        ' split item produced one line of text, and this statement starts the next line.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Désactivation des boutons 'Modifier' et 'supprimer' quand aucune ligne n'est sélectionnée dans les listes"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Possibilité de récupérer une photo de Google Images pour les matériels"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.1.2.2 (02/02/2011)
        '' **********************************************
        description &= "Version 1.1.2.2 (02/02/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug volume de l'aquarium sur la fenêtre récapitulatif"
        ' This is a continuation line with one Tab and no marker. In this two-line entry it reads
        ' as a second line of the main item above.
        description &= ControlChars.NewLine & ControlChars.Tab & "Ajout d'un bouton pour accéder aux entretiens et un pour les analyses d'eau"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.1.2.1 (02/02/2011)
        '' **********************************************
        description &= "Version 1.1.2.1 (02/02/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug au démarrage de l'application (Merci Veilleur)"
        description &= ControlChars.NewLine & ControlChars.Tab & "Problème de date sur une analyse d'eau lors de l'affichage du panneau récapitulatif"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.1.2.0 (01/02/2011)
        '' **********************************************
        description &= "Version 1.1.2.0 (01/02/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug Choix de l'aquarium par défaut (Favoris)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction plantage lors de la modification d'un magasin"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction plantage lors de la modification d'une marque"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du récapitulatif sur l'aquarium par défaut (Favoris) en page principal"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Nouveau système de numérotation de version 1.année.mois.fix"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.0.0.9 (29/01/2011)
        '' **********************************************
        description &= "Version 1.0.0.9 (29/01/2011)"
        ' The literal ends with three double quotes. The first two make one quotation mark in the
        ' text, and the third closes the string, so the item ends with a quoted word.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout du type d'entretien : ""Changement d'eau"""
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de la température comme paramètre de l'eau"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Mise à 2 décimales pour tous les paramètres de l'eau"
        ' The ";-)" is plain text. A semicolon has no meaning inside a Visual Basic string
        ' literal.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bugs divers sur les dates avec paramètres régionaux de windows par exemple 'France Canada' ;-) Merci Quirin F."
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.0.0.8 (27/01/2011)
        '' **********************************************
        description &= "Version 1.0.0.8 (27/01/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Correction bug sur paramètres de l'eau (Merci Régis O. pour les tests)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.0.0.7 (26/01/2011)
        '' **********************************************
        description &= "Version 1.0.0.7 (26/01/2011)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une fenêtre pour ajouter/modifier des escargots"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une fenêtre pour ajouter/modifier des crustacés"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout d'une fenêtre pour ajouter/modifier des paramètres de l'eau suite à vos analyses (Merci Régis O.)"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Calcul de la quantité de CO2 en fonction du pH et du KH"
        description &= ControlChars.NewLine & ControlChars.Tab & ControlChars.Tab & "⏵ Affichage des paramètres de l'eau sous forme de graphique"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Corrections de divers bugs (Recherche du nom scientifique (poissons, plantes), etc...)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.0.0.6 (12/01/2011)
        '' **********************************************
        description &= "Version 1.0.0.6 (12/01/2011) : Bug suppression fiche poissons et fiche plantes (Merci Veilleur)"
        ' These older headers hold the version and a short summary on one line, separated by " :
        ' ".
        description &= ControlChars.NewLine & ControlChars.Tab & "● Sur la fenêtre Poissons et plantes, impossibilité de supprimer une fiche"
        ' These older entries close the same way as the newer ones. Only the header style differs,
        ' so every entry except the last still ends with the closing pair.
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.0.0.5 (07/01/2011)
        '' **********************************************
        description &= "Version 1.0.0.5 (07/01/2011) : Ajout données de la population d'un aquarium (Merci Ombre07)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Sur la fenêtre de Modification Aquarium, affichage d'un taux de remplissage (densité de population)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.0.0.4 (05/01/2011)
        '' **********************************************
        description &= "Version 1.0.0.4 (05/01/2011) : Correction divers bugs"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug lors du démarrage d'PrideLio (problème d'accès en écriture)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Bug lors de l'enregistrement de la base de données (problème d'accès en écriture)"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.0.0.3 (20/12/2010)
        '' **********************************************
        description &= "Version 1.0.0.3 (20/12/2010) : Version officielle Mise sur Internet"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout de fonctionnalités dans PrideLio"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Mise en place des rapports inventaire"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Possibilité de récupérer une photo de Google Images pour les poissons et plantes"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.0.0.2 (27/08/2010)
        '' **********************************************
        description &= "Version 1.0.0.2 (27/08/2010) : Ajout de fonctionnalités dans PrideLio"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Intégration de VelreTra et VelteMex (menu outils)"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Début d'aide très sommaire"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.0.0.1 (30/07/2010)
        '' **********************************************
        description &= "Version 1.0.0.1 (30/07/2010) : Ajout de petites fonctionnalités dans PrideLio"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Suppression totale des données afin de repartir à zéro"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Enlever le libellé sur les photos dès leur mise en place"
        description &= ControlChars.NewLine & ControlChars.Tab & "● Agrandir les champs nom scientifique et nom commun pour les poissons et les plantes"
        description &= ControlChars.NewLine & ControlChars.NewLine

        '' **********************************************
        '' * Affichage de la Version 1.0.0.0 (11/06/2010)
        '' **********************************************
        description &= "Version 1.0.0.0 (11/06/2010) : Version initiale de PrideLio"
        ' The oldest entry is appended last, so it appears at the bottom of the box. A newer entry
        ' placed anywhere below this point would break the newest-first order of the history.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Ajout aquarium, matériel, poisson, plante, entretien"
        ' Strings are immutable, so each &= builds a new String holding all the text so far. The
        ' assignment that follows therefore receives the one finished string. A TextBox's
        ' MaxLength limits only what a user types, not text set through the Text property.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Modification aquarium, matériel, poisson, plante, entretien, magasin, marque"
        ' The last entry has no trailing NewLines, so the text ends right after this item and no
        ' empty lines follow it.
        description &= ControlChars.NewLine & ControlChars.Tab & "● Sauvegarde/Restauration des données, mise à jour par Internet"

        ' The text is assigned once, after the whole string is complete, instead of once per line.
        ' This also replaces the resource text the designer put into TextBoxDescription.
        Me.TextBoxDescription.Text = description

    End Sub

    ''' <summary>
    ''' OKButton is both AcceptButton and CancelButton, and its DialogResult is Cancel. Enter, Esc
    ''' and a click therefore all lead here or close a modal dialog directly. Close also covers the
    ''' case where the dialog was opened without ShowDialog.
    ''' </summary>
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        ' Form.Close raises FormClosing and FormClosed before the window goes away. A FormClosing
        ' handler that sets Cancel would keep the dialog open.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only VisitMe is called. The text shown in lblSite is not passed to it.
    ''' </summary>
    Private Sub LblSite_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblSite.LinkClicked
        ' The LinkClicked event data, including which link area was clicked, is not read, so every
        ' link area in lblSite leads to the same call. Clicking the label outside a link area does
        ' not raise this event at all.
        VisitMe()
    End Sub

    ''' <summary>
    ''' Only MailMe is called. The address shown in lblEmail is not passed to it.
    ''' </summary>
    Private Sub LblEmail_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblEmail.LinkClicked
        ' As with the site link, the event data is ignored and MailMe takes no argument. Editing
        ' the address text on lblEmail therefore does not change what this click does.
        MailMe()
    End Sub


    ''' <summary>
    ''' Opens the donation page with the amount from NumericUpDown1. The designer limits that
    ''' control to 5 to 99999, with 10 as the start value, so the amount in the query string is
    ''' always in that range. A 20-character code is built and sent as the "custom" field, which
    ''' PayPal hands back to the notify_url together with the payment. That lets the site match an
    ''' incoming payment to this click. The URL is put together by plain concatenation, and both
    ''' arguments go to ExecuteShell as they stand.
    ''' </summary>
    Private Sub PictureBoxDon_Click(sender As Object, e As EventArgs) Handles pictureBoxDon.Click

        ' Pour le paypal
        Dim chars As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789"
        ' A new Random is created on every click and seeded from the system clock, and the same
        ' seed gives the same 20 characters.
        Dim random As Random = New Random
        ' The builder collects the characters one at a time. ToString is called only once, when
        ' the donation address is built, so the "custom" value is exactly these characters.
        Dim unique As StringBuilder = New StringBuilder()
        ' Builds 20 characters. Each one is taken by Substring(charValue, 1) at an index drawn by
        ' random.Next. That index always stays below chars.Length (36), so Substring never throws.
        For i As Integer = 1 To 20
            Dim charValue As Integer = random.Next(0, 35)
            ' Substring(charValue, 1) returns the single character at that zero-based index: 0
            ' gives "A", 25 gives "Z" and 26 gives "0". The builder therefore holds only
            ' upper-case letters and digits, none of which needs escaping in the query string.
            unique.Append(chars.Substring(charValue, 1))
        Next i

        ' Mode Production
        ExecuteShell("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=contact@logiciel-poissons.example&item_name=Don PrideLio&currency_code=EUR&notify_url=http://www.logiciel-poissons.example/paypal/ipn.php&custom=" & unique.ToString() & "&return=http://www.logiciel-poissons.example/paypal/thankyou.php&cancel_return=http://www.logiciel-poissons.example/paypal/cancel.php&rm=2&no_note=0&cbt=Retourner sur le site Obmetor&no_shipping=1&lc=FR&amount=" & Me.NumericUpDown1.Value.ToString(), "")
    End Sub

    ''' <summary>
    ''' IFormBase requires this method. The body is empty, so a refresh request leaves this dialog
    ''' as it is.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub


End Class
