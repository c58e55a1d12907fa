Imports System.IO
Imports System.Xml
Imports DalmeNia
Imports Xunit

''' <summary>
''' Test classes in one xUnit collection never run in parallel with one another. The tests here
''' change process-wide state, the default web proxy and the certificate check, which a parallel
''' test would also see.
''' </summary>
<Collection("Serveur de remplacement")>
Public Class DalmeNiaTests

    ' Le serveur de remplacement (stubs/WebServer) sur un port libre, atteint comme le proxy de
    ' l'environnement (http_proxy), celui que GetFile prend quand les options n'en donnent pas
    Friend Shared Function DemarrerServeur(dossier As String) As WebServer.Serveur
        Dim serveur As New WebServer.Serveur(0, dossier)
        serveur.Demarrer()
        ' The proxy is set for the whole process, so each test that needs the server starts its
        ' own and points the proxy at that server's port.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", serveur.Port)
        File.WriteAllText(Path.Combine(Directory.CreateDirectory(Path.Combine(dossier, "www.google.com")).FullName, "index.html"), "<html></html>")
        Return serveur
    End Function

    Private Shared Function Dossier(ParamArray parties As String()) As String
        ' The random name gives a new folder on each call. The parts are nested below it and the
        ' deepest one is returned: Dossier("images") gives temp\random\images, whose parent is the
        ' random folder.
        Return Directory.CreateDirectory(Path.Combine({Path.GetTempPath(), Path.GetRandomFileName()}.Concat(parties).ToArray())).FullName
    End Function

    <Fact>
    Public Sub LaListeDuServeurDonneLesFichiersManquantsOuChanges()
        Dim racine = Dossier()
        Dim installation = Directory.CreateDirectory(Path.Combine(racine, "installation")).FullName
        ' The folder path repeats the host and path of the list's URL below the server root, so
        ' the request made below reads this file.
        Dim maj = Directory.CreateDirectory(Path.Combine(racine, "donnees", "updates.example", "pridelio", "PrideLio")).FullName
        File.WriteAllText(Path.Combine(installation, "identique.txt"), "même contenu")
        File.WriteAllText(Path.Combine(installation, "change.txt"), "ancien")
        File.WriteAllText(Path.Combine(installation, "Obmetor.Database.dll"), "ancienne base")
        ' dehors.txt sits beside the installation folder, not inside it, and is listed as
        ' ..\dehors.txt, a name that leaves that folder.
        File.WriteAllText(Path.Combine(racine, "dehors.txt"), "hors du dossier")
        ' Only identique.txt carries its real MD5. The other hashes match no file here.
        File.WriteAllText(Path.Combine(maj, "lstMaj.xml"),
            "<root><versions><applicationVersion>3.21.0.0</applicationVersion><BDDVersion>3.21.0.1</BDDVersion><DesactivationVersion>3.19.3.0</DesactivationVersion><RappelMajVersion>3.19.6.0</RappelMajVersion></versions><lstFichiers>" &
            Fichier("identique.txt", FonctionsDalmeNia.GetMd5Hash(Path.Combine(installation, "identique.txt"))) &
            Fichier("change.txt", "00112233445566778899AABBCCDDEEFF") &
            Fichier("manquant.txt", "00112233445566778899AABBCCDDEEFF") &
            Fichier(".." & Path.DirectorySeparatorChar & "dehors.txt", "00112233445566778899AABBCCDDEEFF") &
            Fichier("Obmetor.Database.dll", "00112233445566778899AABBCCDDEEFF") &
            "</lstFichiers></root>")
        Dim web = DemarrerServeur(Path.Combine(racine, "donnees"))
        Try
            Dim logiciel As New List(Of String), bdd As New List(Of String)
            Dim version As String = String.Empty, desactivation As String = String.Empty, rappel As String = String.Empty
            ' LOGICIEL gives 2: change.txt has another hash and manquant.txt does not exist.
            ' identique.txt matches, ..\dehors.txt is not counted, and Obmetor.Database.dll counts
            ' only for BDD.
            Assert.Equal(2, FonctionsDalmeNia.NbFichierAMettreAJourV2("LOGICIEL", False, installation, "http://updates.example/pridelio/PrideLio/lstMaj.xml", logiciel, version, desactivation, rappel))
            Assert.Equal({"change.txt", "manquant.txt"}, logiciel)
            Assert.Equal(("3.21.0.0", "3.19.3.0", "3.19.6.0"), (version, desactivation, rappel))
            ' The same version variables are reused. With BDD only the database dll is counted,
            ' and version takes BDDVersion instead.
            Assert.Equal(1, FonctionsDalmeNia.NbFichierAMettreAJourV2("BDD", False, installation, "http://updates.example/pridelio/PrideLio/lstMaj.xml", bdd, version, desactivation, rappel))
            Assert.Equal({"Obmetor.Database.dll"}, bdd)
            Assert.Equal("3.21.0.1", version)
        Finally
            ' The server is stopped in Finally, so a failed assertion still frees the port before
            ' the next test starts its server.
            web.Arreter()
        End Try
    End Sub

    Private Shared Function Fichier(nom As String, hash As String) As String
        ' Name and hash go into the XML without escaping. The names used here hold no character
        ' that needs it.
        Return "<fichier><nom>" & nom & "</nom><hash>" & hash & "</hash></fichier>"
    End Function

    <Fact>
    Public Sub GenerateXmlListeChaqueFichierAvecSonMd5()
        ' Les noms sont relatifs au dossier d'installation, celui du programme
        Dim nomDossier = Path.GetRandomFileName()
        ' The folder is made under the program's startup folder because the listed names are
        ' relative to it. Parent drops the images level, giving the folder to list.
        Dim dossierListe = Directory.CreateDirectory(Path.Combine(Application.StartupPath, nomDossier, "images")).Parent.FullName
        File.WriteAllText(Path.Combine(dossierListe, "a.txt"), "abc")
        ' An empty file checks the MD5 of zero bytes.
        File.WriteAllText(Path.Combine(dossierListe, "images", "b.txt"), "")
        Dim texte As New System.Text.StringBuilder()
        Try
            ' ProcessDirectory is an instance method of the form, so a form is created and
            ' disposed together with the writer.
            Using formulaire As New FrmDalmeNia(), ecrivain = XmlWriter.Create(texte)
                ' The root element wraps the fichier elements, so the text parses as one XML
                ' document.
                ecrivain.WriteStartElement("lstFichiers")
                formulaire.ProcessDirectory(dossierListe, ecrivain)
                ecrivain.WriteEndElement()
            End Using
        Finally
            ' The folder is deleted before the assertions, in Finally, so nothing is left in the
            ' program folder even when ProcessDirectory throws.
            Directory.Delete(dossierListe, True)
        End Try
        Dim liste = XElement.Parse(texte.ToString()).Elements("fichier").Select(Function(f) f.Element("nom").Value & "=" & f.Element("hash").Value)
        ' Names keep the listed folder's own name, and a folder's files come before its
        ' subfolder's. Hashes are upper-case hex: the MD5 of "abc" and of an empty file.
        Assert.Equal({Path.Combine(nomDossier, "a.txt") & "=900150983CD24FB0D6963F7D28E17F72",
                      Path.Combine(nomDossier, "images", "b.txt") & "=D41D8CD98F00B204E9800998ECF8427E"}, liste)
    End Sub

    <Fact>
    Public Sub LaRechercheDImagesDeVelreTraDonneLaPhotoDeLaPage()
        Dim donnees = Dossier("images")
        For Each largeur In {2, 4}
            ' The two PNGs differ only in width, 2 or 4 pixels by 3, so the size of the downloaded
            ' picture shows which file the found address points to.
            Using image As New Bitmap(largeur, 3)
                image.Save(Path.Combine(donnees, "Betta splendens " & largeur & ".png"), Imaging.ImageFormat.Png)
            End Using
        Next
        ' La recherche passe en https par le tunnel du serveur : son certificat est accepté ici
        Dim certificat As New Security.Cryptography.X509Certificates.X509Certificate2(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "certificat.pfx"), "")
        ' The callback is process-wide. It accepts only a certificate whose hash equals that of
        ' certificat.pfx, the one the server's tunnel presents.
        Net.ServicePointManager.ServerCertificateValidationCallback = Function(s, c, ch, e) c.GetCertHashString() = certificat.GetCertHashString()
        ' The server root is the random folder above images.
        Dim web = DemarrerServeur(Directory.GetParent(donnees).FullName)
        Try
            ' Comme les fiches de VelreTra : la page 1, puis la première adresse lue comme image
            Dim adresses = FonctionsDalmeNia.GetImagesFromGoogleParPage("Betta splendens", 1)
            ' Page 1 must give exactly one address.
            Assert.Single(adresses)
            Using flux = FonctionsDalmeNia.GetFileInStream(adresses(0), Text.Encoding.UTF8, 5000), photo = Image.FromStream(flux)
                Assert.Equal(New Size(4, 3), photo.Size)
            End Using
        Finally
            web.Arreter()
            ' The callback is reset so later HTTPS requests in the process go back to the default
            ' certificate check.
            Net.ServicePointManager.ServerCertificateValidationCallback = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub LeTelechargementEcritLeFichierOuSignaleLEchec()
        Dim racine = Dossier()
        Dim donnees = Directory.CreateDirectory(Path.Combine(racine, "donnees", "updates.example", "Maj")).FullName
        ' The 20000 bytes cycle through 0 to 250, so the content is not a block repeated at
        ' power-of-two offsets, and a misplaced chunk would not compare equal.
        File.WriteAllBytes(Path.Combine(donnees, "PrideLio.exe"), Enumerable.Range(0, 20000).Select(Function(i) CByte(i Mod 251)).ToArray())
        Dim web = DemarrerServeur(Path.Combine(racine, "donnees"))
        Try
            Dim telechargeur As New WebFileDownloader()
            ' taille starts at -1, so an event that never fires shows in the assertion.
            Dim taille As Long = -1, avance As Long = 0, termine As Boolean = False, echec As Exception = Nothing
            AddHandler telechargeur.FileDownloadSizeObtained, Sub(t) taille = t
            AddHandler telechargeur.AmountDownloadedChanged, Sub(a) avance = a
            AddHandler telechargeur.FileDownloadComplete, Sub() termine = True
            AddHandler telechargeur.FileDownloadFailed, Sub(ex) echec = ex
            ' An old file already at the target checks that the download replaces it.
            File.WriteAllText(Path.Combine(racine, "PrideLio.exe"), "ancien")
            ' The proxy host and port are passed explicitly here and point at the local server.
            telechargeur.DownloadFileWithProgress("http://updates.example/Maj/PrideLio.exe", Path.Combine(racine, "PrideLio.exe"), "127.0.0.1", web.Port, "", "")
            Assert.True(termine)
            ' The announced size and the last reported amount both equal the file's 20000 bytes.
            Assert.Equal((20000L, 20000L), (taille, avance))
            Assert.Equal(File.ReadAllBytes(Path.Combine(donnees, "PrideLio.exe")), File.ReadAllBytes(Path.Combine(racine, "PrideLio.exe")))

            ' No such file exists below the server root, so the request fails. The failure arrives
            ' through FileDownloadFailed as a WebException.
            telechargeur.DownloadFileWithProgress("http://updates.example/Maj/absent.dll", Path.Combine(racine, "absent.dll"), "127.0.0.1", web.Port, "", "")
            Assert.IsType(Of Net.WebException)(echec)
            ' GetFiles lists files only, so the donnees folder is not counted. The failed download
            ' left no absent.dll behind.
            Assert.Equal({"PrideLio.exe"}, Directory.GetFiles(racine).Select(Function(f) Path.GetFileName(f)))
        Finally
            web.Arreter()
        End Try
    End Sub

End Class
