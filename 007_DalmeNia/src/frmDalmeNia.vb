Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml
Imports System.Threading
Imports Obmetor.Common

Public Class FrmDalmeNia
#Region "Attributs"
    ''' <summary>
    ''' Raises the size, progress, completion and failure events handled at the end of this class;
    ''' it is created in the Shown handler only when a connection is detected.
    ''' </summary>
    Private WithEvents WFDownloader As WebFileDownloader
    ''' <summary>
    ''' Set by the cancel button and by a second failed download of the common DLL; the download
    ''' loop in MiseAJour checks it before each file and skips every remaining file once it is True.
    ''' </summary>
    Dim flgAnnullation As Boolean = False
    ''' <summary>
    ''' Set True by the FileDownloadFailed handler or a caught exception, and reset to False by
    ''' FileDownloadComplete, so after each download call it reflects only the outcome of the most
    ''' recent transfer.
    ''' </summary>
    Dim flgErreur As Boolean = False
    ''' <summary>
    ''' Starts True so the form can close before any update begins; each update routine sets it
    ''' False on entry and True on every exit path, and FormClosing reads it.
    ''' </summary>
    Dim telechargementTermine As Boolean = True
    ''' <summary>
    ''' Filled by NbFichierAMettreAJourV2 with paths relative to the install folder; each entry is
    ''' appended to the server update folder for the download and to the install folder for the
    ''' destination.
    ''' </summary>
    Dim lstFichierATelecharger As New List(Of String)
    Dim nouvelleVersion As String = String.Empty
    Dim desactivationVersion As String = String.Empty
    Dim rappelMajVersion As String = String.Empty
    ''' <summary>
    ''' Count returned by NbFichierAMettreAJourV2; zero disables the update button and skips all
    ''' downloading, and it is the divisor for the overall progress bar.
    ''' </summary>
    Dim nbFichierATelecharger As Integer = 0

    ''' <summary>
    ''' Proxy settings read from the local settings file in LectureXmlEnBdd and passed to every
    ''' download; they keep these empty or zero defaults when the file or an element is missing.
    ''' </summary>
    Dim proxyAdr As String = String.Empty
    Dim proxyPort As Integer = 0
    Dim proxyUser As String = String.Empty
    Dim proxyPwd As String = String.Empty

    Dim CHEMIN_LOCAL_INSTALLATION As String = Application.StartupPath
    Const CHEMIN_SERVEUR_FICHIER_XML_MAJ As String = "http://updates.example/pridelio/PrideLio/lstMaj.xml"
    Const CHEMIN_SERVEUR_MAJ As String = "https://updates.example/pridelio/PrideLio/Maj/"
    ''' <summary>
    ''' Settings file read at load time; it may hold compressed or plain XML, and LectureXmlEnBdd
    ''' handles both.
    ''' </summary>
    Dim CHEMIN_LOCAL_BDD_XML As String = Application.StartupPath & Path.DirectorySeparatorChar & "bdd.xml"
#End Region

#Region "Constructeur"
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "Formulaire principal DalmeNia"
    ''' <summary>
    ''' Closing is refused only while an update is running with no error; after a failure the user
    ''' can close even though telechargementTermine is still False.
    ''' </summary>
    Private Sub FrmDalmeNia_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If flgErreur OrElse telechargementTermine Then
            e.Cancel = False
        Else
            e.Cancel = True
            MsgBox("Veuillez attendre la fin du téléchargement de la mise à jour...", MsgBoxStyle.Information, "Mise à jour en cours")
        End If
    End Sub

#Region "GENERATEXML"
    ''' <summary>
    ''' Builds the update manifest from the current install folder: two assembly file versions, two
    ''' fixed version strings, then one name and hash entry per file, found recursively.
    ''' </summary>
    Private Sub BtnGenerer_Click(sender As Object, e As EventArgs) Handles btnGenerer.Click
        Dim xmlw As XmlWriter = Nothing
        Dim xws As New XmlWriterSettings
        xws.Indent = True
        xws.IndentChars = vbTab

        ' The manifest goes in the parent of the install folder, so the recursive scan of the
        ' install folder never lists the manifest itself.
        Dim cheminComplet As String = CHEMIN_LOCAL_INSTALLATION & "\..\lstMaj.xml"

        xmlw = XmlWriter.Create(CHEMIN_LOCAL_INSTALLATION & "\..\lstMaj.xml")
        Try

        xmlw.WriteStartElement("root")
        xmlw.WriteStartElement("versions")
        ' LoadFrom loads the executable into this process to read its attributes; if no
        ' AssemblyFileVersionAttribute is present the version is written as an empty string.
        Dim aInfo() As Object = Reflection.Assembly.LoadFrom(CHEMIN_LOCAL_INSTALLATION & "\PrideLio.exe").GetCustomAttributes(True)
        Dim version1 As String = String.Empty

        For i As Integer = 0 To aInfo.Length - 1
            If TypeOf aInfo(i) Is System.Reflection.AssemblyFileVersionAttribute Then
                version1 = (CType(aInfo(i), Reflection.AssemblyFileVersionAttribute)).Version
                Exit For
            End If
        Next i

        xmlw.WriteElementString("applicationVersion", version1)


        Dim aInfo2() As Object = Reflection.Assembly.LoadFrom(CHEMIN_LOCAL_INSTALLATION & "\" & "Obmetor.Database.dll").GetCustomAttributes(True)
        Dim version2 As String = String.Empty

        For i As Integer = 0 To aInfo2.Length - 1
            If TypeOf aInfo2(i) Is System.Reflection.AssemblyFileVersionAttribute Then
                version2 = (CType(aInfo2(i), Reflection.AssemblyFileVersionAttribute)).Version
                Exit For
            End If
        Next i
        xmlw.WriteElementString("BDDVersion", version2)


        ' These two versions are written as fixed literals rather than read from any assembly, so
        ' they change only when this code changes.
        xmlw.WriteElementString("DesactivationVersion", "3.19.3.0")
        xmlw.WriteElementString("RappelMajVersion", "3.19.6.0")

        ' Closes the versions element before the file list opens, giving root > versions and root
        ' > lstFichiers as siblings.
        xmlw.WriteEndElement()

        xmlw.WriteStartElement("lstFichiers")

        ProcessDirectory(CHEMIN_LOCAL_INSTALLATION, xmlw)

        xmlw.WriteEndElement()
        xmlw.WriteEndElement()

        xmlw.Flush()
        Finally
            ' Close runs in Finally so the output file is released even if loading an assembly or
            ' hashing a file throws partway through.
            xmlw.Close()
        End Try
    End Sub

    ' Process all files in the directory passed in, recurse on any directories  
    ' that are found, and process the files they contain. 
    Public Sub ProcessDirectory(ByVal targetDirectory As String, writer As XmlWriter)
        ' Process the list of files found in the directory.
        Dim fileEntries As String() = Directory.GetFiles(targetDirectory)
        ' Files of a folder are written before its subfolders are visited, so entries come out
        ' depth first with each folder's own files leading.
        For Each fileName In fileEntries
            ProcessFile(fileName, writer)
        Next


        ' Recurse into subdirectories of this directory.
        Dim subdirectoryEntries As String() = Directory.GetDirectories(targetDirectory)
        For Each subdirectory In subdirectoryEntries
            ' Recursion shares the one writer, so every fichier element lands inside the single
            ' lstFichiers element opened by the caller.
            ProcessDirectory(subdirectory, writer)
        Next
    End Sub

    Public Sub ProcessFile(ByVal path As String, writer As XmlWriter)
        writer.WriteStartElement("fichier")

        ' Stores the path relative to the install folder; for a start-up path C:\App, the file
        ' C:\App\sub\a.dll is written as sub\a.dll, which matches how MiseAJour rebuilds paths
        ' from list entries.
        writer.WriteElementString("nom", path.Replace(CHEMIN_LOCAL_INSTALLATION & System.IO.Path.DirectorySeparatorChar, String.Empty))
        writer.WriteElementString("hash", FonctionsDalmeNia.GetMd5Hash(path))

        writer.WriteEndElement()
    End Sub

#End Region

    Private Sub BtnMaj_Click(sender As Object, e As EventArgs) Handles btnMaj.Click
        ' The button caption doubles as state: it reads Mettre à jour when idle and Annuler while
        ' MiseAJour downloads, so the same click either starts an update or requests cancellation.
        If btnMaj.Text = "&Mettre à jour" Then
            MiseAJour(String.Empty)
        Else
            ' Cancellation takes effect only at the next file in the loop; a transfer already
            ' running is not interrupted here.
            flgAnnullation = True
            btnMaj.Text = "&Mettre à jour"
        End If
    End Sub

    ''' <summary>
    ''' Replaces files in place inside the install folder: it stops the two named processes,
    ''' downloads each listed file, then relaunches the process it stopped first.
    ''' </summary>
    Sub MiseAJour(argument As String)
        Dim pas As Integer = 0

        telechargementTermine = False
        progressBarTotal.Value = 0
        progressBarFichier.Value = 0

        If nbFichierATelecharger > 0 Then
            Dim processRappels() As Process = Process.GetProcessesByName("TorroLor")
            Dim processes() As Process = Process.GetProcessesByName("PrideLio")
            Dim flgRedemarrageProcessus As Boolean = False
            ' A process that cannot be killed aborts the whole update before any file is touched,
            ' with a message asking the user to close it by hand.
            For Each _process As Process In processRappels
                Try
                    _process.Kill()
                    flgRedemarrageProcessus = True
                Catch ex As Exception
                    MsgBox("Veuillez fermer PrideLio Rappels (en bas à droite vers l'horloge) et relancer la mise à jour.", MsgBoxStyle.Information, "PrideLio updater")
                    telechargementTermine = True
                    Return
                End Try
            Next

            For Each _process As Process In processes
                Try
                    _process.Kill()
                    flgRedemarrageProcessus = True
                Catch ex As Exception
                    MsgBox("Veuillez fermer PrideLio et relancer la mise à jour.", MsgBoxStyle.Information, "PrideLio updater")
                    telechargementTermine = True
                    Return
                End Try
            Next
            ' The two-second pause runs only when something was killed, giving the stopped
            ' processes time to release their file locks before overwriting begins.
            If flgRedemarrageProcessus Then
                Try
                    Thread.Sleep(2000)
                Catch ex As Threading.ThreadAbortException
                End Try
            End If


            ' Pumps pending window messages so the UI repaints before the download loop starts.
            Application.DoEvents()

            For Each fichierDL As String In lstFichierATelecharger
                If flgAnnullation = False Then
                    Try
                        flgAnnullation = False
                        Me.btnMaj.Text = "&Annuler"

                        Dim uriFile As Uri = New Uri(CHEMIN_SERVEUR_MAJ & fichierDL)
                        progressBarFichier.Value = 0
                        ' Creates the destination subfolder for entries such as sub\a.dll before
                        ' downloading into it.
                        FonctionsDalmeNia.CreerRep(Path.GetDirectoryName(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & fichierDL))

                        lblFichierEnCours.Text = fichierDL
                        lblEtat.Text = "Récupération des informations sur le fichier..."
                        Application.DoEvents()

                        ' The entry matching DalmeNia.exe is saved with a .maj suffix beside the
                        ' existing file instead of over it; every other entry overwrites its
                        ' installed copy.
                        If fichierDL.Contains("DalmeNia.exe") Then
                            WFDownloader.DownloadFileWithProgress(uriFile.AbsoluteUri, CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & fichierDL & ".maj", proxyAdr, proxyPort, proxyUser, proxyPwd)
                        Else
                            WFDownloader.DownloadFileWithProgress(uriFile.AbsoluteUri, CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & fichierDL, proxyAdr, proxyPort, proxyUser, proxyPwd)
                            ' This check depends on the download event handlers having already set
                            ' flgErreur when the call returns.
                            If flgErreur Then
                                ' Only the common DLL gets one retry after a two-second wait; if
                                ' the retry also fails, all remaining files are skipped.
                                If fichierDL.Contains("Obmetor.Common.dll") Then
                                    Try
                                        Thread.Sleep(2000)
                                    Catch ex As Threading.ThreadAbortException
                                    End Try
                                    WFDownloader.DownloadFileWithProgress(uriFile.AbsoluteUri, CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & fichierDL, proxyAdr, proxyPort, proxyUser, proxyPwd)
                                    If flgErreur Then
                                        flgAnnullation = True
                                    End If
                                End If
                            End If
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        flgErreur = True
                    End Try
                    ' Progress counts only successful files. With three files, after the first
                    ' success 100/3 gives 33.33, which becomes 33 when assigned to the Integer
                    ' Value; the second gives 67, the third 100. A failed file leaves the bar
                    ' short of 100.
                    If flgErreur = False Then
                        pas += 1
                        progressBarTotal.Value = (pas * 100) / nbFichierATelecharger
                        progressBarFichier.Value = 0
                        lblEtat.Text = ""
                    End If
                End If
            Next

            ' The process is relaunched only if this run stopped something; an installation
            ' missing that executable gets an error message instead.
            If flgRedemarrageProcessus Then
                If File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "TorroLor.exe") Then
                    ExecuteShell(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "TorroLor.exe", String.Empty)
                Else
                    MessageBox.Show("L'installation de PrideLio n'est pas complète. Le logiciel de rappels n'est plus présent." & vbCrLf & "Veuillez réinstaller PrideLio.", "DalmeNia", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        End If
        Me.btnMaj.Text = "&Mettre à jour"
        telechargementTermine = True
        lblEtat.Text = "Mise à jour terminée... Redémarrage en cours..."
    End Sub

    ''' <summary>
    ''' Downloads one installer to the user's temp folder instead of replacing files in place; the
    ''' Shown handler runs that installer afterwards.
    ''' </summary>
    Sub MiseAJourWindows(argument As String)
        Dim pas As Integer = 0

        telechargementTermine = False
        progressBarTotal.Value = 0
        progressBarFichier.Value = 0


        If nbFichierATelecharger > 0 Then
            Dim fichierDL As String = "PrideLio_Setup.exe"
            Try

                flgAnnullation = False
                Me.btnMaj.Text = "&Annuler"

                Dim uriFile As Uri = New Uri("https://updates.example/pridelio/PrideLio/" & fichierDL)
                progressBarFichier.Value = 0

                lblFichierEnCours.Text = fichierDL

                lblEtat.Text = "Récupération des informations sur le fichier..."
                Application.DoEvents()

                ' The installer download always gets one retry after two seconds, unlike the
                ' per-file loop, where only the common DLL is retried.
                WFDownloader.DownloadFileWithProgress(uriFile.AbsoluteUri, My.Computer.FileSystem.SpecialDirectories.Temp & Path.DirectorySeparatorChar & fichierDL, proxyAdr, proxyPort, proxyUser, proxyPwd)

                If flgErreur Then
                    Try
                        Thread.Sleep(2000)
                    Catch ex As Threading.ThreadAbortException
                    End Try
                    WFDownloader.DownloadFileWithProgress(uriFile.AbsoluteUri, My.Computer.FileSystem.SpecialDirectories.Temp & Path.DirectorySeparatorChar & fichierDL, proxyAdr, proxyPort, proxyUser, proxyPwd)
                    If flgErreur Then
                        flgAnnullation = True
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                flgErreur = True
            End Try

            If flgErreur = False Then
                pas += 1
                ' There is only one file, so a single success fills the overall bar.
                progressBarTotal.Value = 100
                progressBarFichier.Value = 0
                lblEtat.Text = ""
            End If
        End If
        Me.btnMaj.Text = "&Mettre à jour"
        telechargementTermine = True
        lblEtat.Text = "Mise à jour terminée... Redémarrage en cours..."
        Dim processRappels() As Process = Process.GetProcessesByName("TorroLor")
        Dim processes() As Process = Process.GetProcessesByName("PrideLio")
        ' Running processes are killed only after a successful download, so a failed update leaves
        ' them untouched; kill failures are ignored because the installer is told to close
        ' applications itself.
        If flgErreur = False Then
        For Each _process As Process In processRappels
            Try
                _process.Kill()
            Catch ex As Exception

            End Try
        Next


        For Each _process As Process In processes
            Try
                _process.Kill()
            Catch ex As Exception

            End Try
        Next
        End If

    End Sub

    Private Sub FrmDalmeNia_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim argument As String = String.Empty
        ' Index 0 of the command-line array is the executable path, so the first real argument is
        ' at index 1.
        If Environment.GetCommandLineArgs.Length > 1 Then
            argument = Environment.GetCommandLineArgs(1)
        End If

        ' GENERATEXML runs manifest generation without any network check and exits straight away.
        If argument = "GENERATEXML" Then
            BtnGenerer_Click(sender, New System.EventArgs)
            Application.Exit()
            Return
        End If

        ' Any argument other than LOGICIEL or BDD, including none, is turned into TOUT before
        ' being passed to NbFichierAMettreAJourV2.
        If argument = "LOGICIEL" OrElse argument = "BDD" Then
            'OK
        Else
            argument = "TOUT"
        End If


        If FonctionsDalmeNia.IsConnected Then
            lblEtat.Text = "Recherche des informations de la nouvelle version..."
            WFDownloader = New WebFileDownloader
            Me.WindowState = FormWindowState.Normal
            Me.BringToFront()
            Application.DoEvents()
            ' Fills lstFichierATelecharger and the three version strings that MiseAJour later
            ' relies on; its return value decides whether the update button is enabled and whether
            ' any download runs.
            nbFichierATelecharger = FonctionsDalmeNia.NbFichierAMettreAJourV2(argument, False, CHEMIN_LOCAL_INSTALLATION, CHEMIN_SERVEUR_FICHIER_XML_MAJ, lstFichierATelecharger, nouvelleVersion, desactivationVersion, rappelMajVersion)
            If nbFichierATelecharger = 0 Then
                btnMaj.Enabled = False
            Else
                btnMaj.Enabled = True
                lblEtat.Text = "Mise à jour en cours..."
                Application.DoEvents()
                ' AndAlso binds tighter than OrElse, so the installer route is taken when
                ' IsMonoExec is False, or when both IsMonoExec and IsMonoWindows are True; only
                ' IsMonoExec True with IsMonoWindows False uses in-place replacement.
                If Not FonctionsDalmeNia.IsMonoExec OrElse FonctionsDalmeNia.IsMonoExec AndAlso FonctionsDalmeNia.IsMonoWindows Then
                    progressBarTotal.Visible = False
                    MiseAJourWindows(argument)
                Else
                    MiseAJour(argument)
                End If
            End If

            ' The installer runs only on the installer route after at least one file and no error;
            ' every other outcome, including nothing to update or a failed download, launches
            ' PelroVio.exe instead.
            If (Not FonctionsDalmeNia.IsMonoExec OrElse FonctionsDalmeNia.IsMonoExec AndAlso FonctionsDalmeNia.IsMonoWindows) AndAlso flgErreur = False AndAlso nbFichierATelecharger > 0 Then
                If File.Exists(My.Computer.FileSystem.SpecialDirectories.Temp & Path.DirectorySeparatorChar & "PrideLio_Setup.exe") Then
                    Try
                        ' These switches ask the installer to run without prompts or a cancel
                        ' option, close running applications and restart them, and not reboot.
                        ExecuteShell(My.Computer.FileSystem.SpecialDirectories.Temp & Path.DirectorySeparatorChar & "PrideLio_Setup.exe", "/SILENT /NOCANCEL /NORESTART /CLOSEAPPLICATIONS /RESTARTAPPLICATIONS")
                    Catch ex As Exception
                        MsgBox("Le programme d'installation de la mise à jour n'a pas pu être lancé." & vbCrLf & "Veuillez réinstaller PrideLio." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Erreur technique")
                    End Try
                End If
            Else
                If File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "PelroVio.exe") Then
                    Try
                        ExecuteShell(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "PelroVio.exe", String.Empty)
                    Catch ex As Exception
                        MsgBox("L'installation de PrideLio n'est pas complète. Le logiciel de mise à jour n'est plus présent." & vbCrLf & "Veuillez réinstaller PrideLio." _
                        & vbCrLf & vbCrLf & "Il arrive parfois que l'antivirus détecte le logiciel de mise à jour comme virus. Si tel est le cas, le fichier nommé 'DalmeNia.exe' se trouve peut être dans les fichiers de quarantaine.", MsgBoxStyle.Critical, "Erreur technique")
                    End Try
                Else
                    MessageBox.Show("L'installation de PrideLio n'est pas complète. Le logiciel de mise à jour n'est plus présent." & vbCrLf & "Veuillez réinstaller PrideLio.", "DalmeNia", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
            ' Both branches end the updater, so the form is never left open after Shown completes.
            Application.Exit()
        Else
            ' With no connection no download is attempted; the form is minimised and the same
            ' launch of PelroVio.exe follows.
            Me.WindowState = FormWindowState.Minimized
            If File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "PelroVio.exe") Then
                Try
                    ExecuteShell(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "PelroVio.exe", String.Empty)
                Catch ex As Exception
                    MsgBox("L'installation de PrideLio n'est pas complète. Le logiciel de mise à jour n'est plus présent." & vbCrLf & "Veuillez réinstaller le logiciel." _
                        & vbCrLf & vbCrLf & "Il arrive parfois que l'antivirus détecte le logiciel de mise à jour comme virus. Si tel est le cas, le fichier nommé 'DalmeNia.exe' se trouve peut être dans les fichiers de quarantaine.", MsgBoxStyle.Critical, "Erreur technique")
                End Try
            Else
                MessageBox.Show("L'installation de PrideLio n'est pas complète. Le logiciel de mise à jour n'est plus présent." & vbCrLf & "Veuillez réinstaller le logiciel.", "DalmeNia", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Application.Exit()


        End If

    End Sub

#End Region

#Region "Autres procédures"

    Private Sub FrmDalmeNia_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Ajout de la gestion des exceptions non gérées
        Call UnhandledExceptionManager.AddHandler()

        ' Must run before Shown, because the proxy values it loads are copied into
        ' ConstantesCommunes, which IsConnected and the downloads use.
        LectureXmlEnBdd()


    End Sub

    Private Sub LectureXmlEnBdd()
        Dim oXml As New XmlDocument

        Application.DoEvents()
        If System.IO.File.Exists(CHEMIN_LOCAL_BDD_XML) Then
            Try
                ' The file is read as UTF-16 text and handed to the decompressor; an empty
                ' UnCompressed result is treated as plain XML, so the file is then loaded directly
                ' from disk.
                Dim cs As New ClsCompressedString(Encoding.GetEncoding("utf-8"))
                cs.Passphrase = "encrypt"
                cs.Compressed = System.IO.File.ReadAllText(CHEMIN_LOCAL_BDD_XML, Encoding.GetEncoding("utf-16"))
                If cs.UnCompressed = String.Empty Then
                    oXml.Load(CHEMIN_LOCAL_BDD_XML)
                Else
                    oXml.LoadXml(cs.UnCompressed)
                End If
                cs = Nothing

                Try
                    ' A missing element makes the indexer return Nothing, and reading InnerText
                    ' then throws, so each setting falls back to its default on its own without
                    ' affecting the others.
                    proxyAdr = oXml.DocumentElement.GetElementsByTagName("proxyAdr")(0).InnerText
                Catch ex As Exception
                    proxyAdr = String.Empty
                End Try
                Try
                    ' An empty port gives 0, and text CInt cannot convert throws and also gives 0.
                    If oXml.DocumentElement.GetElementsByTagName("proxyPort")(0).InnerText = String.Empty Then
                        proxyPort = 0
                    Else
                        proxyPort = CInt(oXml.DocumentElement.GetElementsByTagName("proxyPort")(0).InnerText)
                    End If
                Catch ex As Exception
                    proxyPort = 0
                End Try
                Try
                    proxyUser = oXml.DocumentElement.GetElementsByTagName("proxyUser")(0).InnerText
                Catch ex As Exception
                    proxyUser = String.Empty
                End Try
                Try
                    proxyPwd = oXml.DocumentElement.GetElementsByTagName("proxyPwd")(0).InnerText
                Catch ex As Exception
                    proxyPwd = String.Empty
                End Try
                'GetFile et IsConnected passent par le proxy des constantes communes
                ConstantesCommunes.PROXY_ADR = proxyAdr
                ConstantesCommunes.PROXY_PORT = proxyPort
                ConstantesCommunes.PROXY_USER = proxyUser
                ConstantesCommunes.PROXY_PWD = proxyPwd
            Catch ex As System.IO.FileNotFoundException
                ' Assembly load failures whose message names the zip library end the process at
                ' once; the same exception types with any other message are swallowed, leaving the
                ' proxy defaults in place.
                If ex.Message.Contains("Ionic.Zip") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Il manque le fichier Ionic.Zip.dll." & vbCrLf & "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, "Erreur technique")
                    Process.GetCurrentProcess.Kill()
                    Application.Exit()
                End If
            Catch ex As System.BadImageFormatException
                If ex.Message.Contains("Ionic.Zip") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Le fichier Ionic.Zip.dll est corrompu." & vbCrLf & "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, "Erreur technique")
                    Process.GetCurrentProcess.Kill()
                    Application.Exit()
                End If
            Catch ex As System.IO.FileLoadException
                'Le fichier chargé ou une de ses dépendances n'a pas pu être localisé.
                If ex.Message.Contains("Ionic.Zip") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Le fichier Ionic.Zip.dll est manquant ou corrompu." & vbCrLf & "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, "Erreur technique")
                    Process.GetCurrentProcess.Kill()
                    Application.Exit()
                End If
            Catch ex As Exception

            End Try

        End If

    End Sub


    ''' <summary>
    ''' A size above Int32.MaxValue, such as 3,000,000,000 bytes, makes Convert.ToInt32 overflow, so
    ''' the bar maximum drops to 0 and the label shows zero.
    ''' </summary>
    Private Sub WFDownloader_FileDownloadSizeObtained(iFileSize As Long) Handles WFDownloader.FileDownloadSizeObtained
        progressBarFichier.Value = 0
        Try
            progressBarFichier.Maximum = Convert.ToInt32(iFileSize)
            lblEtat.Text = "0Ko sur " & Convert.ToInt32(iFileSize)
        Catch ex As Exception
            progressBarFichier.Maximum = 0
            lblEtat.Text = "0Ko sur 0"
        End Try
    End Sub

    Private Sub WFDownloader_FileDownloadComplete() Handles WFDownloader.FileDownloadComplete
        ' Fills the file bar and clears flgErreur, which lets the next file start with no error
        ' even after an earlier failure.
        progressBarFichier.Value = progressBarFichier.Maximum
        lblEtat.Text = String.Empty
        lblFichierEnCours.Text = String.Empty
        flgErreur = False
    End Sub

    Private Sub WFDownloader_FileDownloadFailed(ex As Exception) Handles WFDownloader.FileDownloadFailed
        ' On a first failure the message depends on the file; when flgErreur is already True, as
        ' on the common DLL retry, only that DLL gets a further message and other failures stay
        ' silent.
        If flgErreur = False Then
            If ex.Message.Contains("Obmetor.Common.dll") Then
                MessageBox.Show("Une erreur s'est produite lors du téléchargement du fichier Obmetor.Common.dll." & vbCrLf _
                                & "Veuillez fermer PrideLio Rappels (en bas à droite vers l'horloge) et fermer PrideLio. Un nouvel essai sera effectué dès que vous cliquerez sur OK" & vbCrLf & vbCrLf & ex.Message, "DalmeNia", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Une erreur s'est produite lors du téléchargement." & vbCrLf & vbCrLf & ex.Message, "DalmeNia", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            If ex.Message.Contains("Obmetor.Common.dll") Then
                MessageBox.Show("Une erreur s'est produite lors du téléchargement du fichier Obmetor.Common.dll." & vbCrLf _
                                & "Veuillez redémarrer votre ordinateur et essayer de mettre à jour PrideLio" & vbCrLf & vbCrLf & ex.Message, "DalmeNia", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
        ' Set on every failure, whichever branch ran, so callers testing flgErreur after a
        ' download always see it.
        flgErreur = True
    End Sub

    Private Sub WFDownloader_AmountDownloadedChanged(iNewProgress As Long) Handles WFDownloader.AmountDownloadedChanged
        Try
            ' A value above the bar maximum, for example after the maximum fell to 0 on overflow,
            ' throws, and the bar resets to 0 instead.
            progressBarFichier.Value = Convert.ToInt32(iNewProgress)
        Catch ex As Exception
            progressBarFichier.Value = 0
        End Try
        lblEtat.Text = WebFileDownloader.FormatFileSize(iNewProgress) & " sur " & WebFileDownloader.FormatFileSize(progressBarFichier.Maximum)
        ' Keeps the window responsive during a transfer, and is what lets a click on the Annuler
        ' button reach BtnMaj_Click while downloads run.
        Application.DoEvents()
    End Sub

    Private Sub ExecuteShell(pathAndFile As String, arg As String)
        ' Exceptions from Process.Start are not caught here, so they reach the caller; the Shown
        ' handler wraps its calls in Try for that reason.
        Process.Start(pathAndFile, arg)
    End Sub

#End Region
End Class
