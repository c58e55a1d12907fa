' Exports the local XML database and image folder as one compressed archive and restores them from
' it. It also sends background logon and logoff requests to a web service, and opens modal list
' and registration windows from the menu. Export saves the database, then compresses the XML and
' the image directory into the temporary files "bdd" and "img", then merges both into the chosen
' file. Import reads those same temporary names back, and falls back to treating the whole file as
' the XML database when the two-part format cannot be read. Both operations disable the form
' behind a waiting window and restore it in Finally.
Imports System.Xml
Imports System.Threading
Imports System.IO
Imports System.Text
Imports System.Web
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports System.Drawing.Printing

Imports Obmetor.Common
Imports VelreTra
Imports VelteMex
Imports PrideLio.My.Resources.Resources
Imports DalmeNia.FonctionsDalmeNia


Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    ' =================================================
    ' GESTION DES DONNEES - BOUTON EXPORTER LES DONNEES
    ' =================================================
    Private Sub ExporterLesDonneesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExporterLesDonneesToolStripMenuItem.Click
        ' The same fichierAqua filter is used by the import dialog, so an exported file can be
        ' picked again for import.
        Dim saveFileDialog_Renamed As New SaveFileDialog
        saveFileDialog_Renamed.Filter = fichierAqua
        saveFileDialog_Renamed.FileName = String.Empty
        Dim userClickedOK As System.Windows.Forms.DialogResult = saveFileDialog_Renamed.ShowDialog()

        ' Any result other than OK, such as cancel or closing the dialog, returns before the
        ' database is saved or any file is written.
        If Not userClickedOK = Windows.Forms.DialogResult.OK Then Return

        ' Sauvegarde de la BDD avant exportation
        Call EnregistrerBaseDeDonnees()
        ' This flag becomes True only after the archive and the cleanup step have run, and Finally
        ' shows the success message only when it is set; a failure shows its own message in Catch
        ' instead.
        Dim exportReussi As Boolean = False

        ' Disabling the form while the waiting window is shown stops menu actions from running
        ' during compression, and Finally re-enables it on every path.
        Dim wnd As New AttenteWnd.AttenteWndFun
        Me.Enabled = False
        wnd.Show(Me)
        ' The order matters: both temporary files must exist before Compress2Files merges them
        ' into the user's path, and import expects the same "bdd" and "img" names.
        Try
            ' Compresion BDD XML
            Gzip.CompresserFichier(CHEMIN_LOCAL_BDD_XML, My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "bdd")
            ' Compression Archive Images
            Gzip.CompressDirectory(CHEMIN_LOCAL_IMAGES, My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "img")

            ' Compression Fichier BDD / Image
            Gzip.Compress2Files(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "bdd", _
           My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "img", saveFileDialog_Renamed.FileName)

            ' Errors while deleting the temporary files are ignored, so a locked temp file does
            ' not turn an archive that was already written into a reported failure.
            Try
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "bdd")
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "img")
            Catch ex1 As Exception

            End Try

            exportReussi = True
        Catch ex As Exception
            MsgBox(erreurCopieSauvegarde + vbNewLine + ex.Message.ToString, MsgBoxStyle.Critical)
        Finally
            ' This fixed five-second pause runs on the UI thread before the waiting window closes,
            ' even after a failure.
            Thread.Sleep(5000)
            wnd.Close()

            If exportReussi Then MsgBox(toutesDonneesSauvSucces, MsgBoxStyle.Information, exportDonnees)
            Me.Enabled = True
            Me.BringToFront()
        End Try

    End Sub

    ' =================================================
    ' GESTION DES DONNEES - BOUTON IMPORTER LES DONNEES
    ' =================================================
    Private Sub ImporterLesDonneesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImporterLesDonneesToolStripMenuItem.Click
        Dim openFiledialog_Renamed As New OpenFileDialog
        openFiledialog_Renamed.Filter = fichierAqua
        openFiledialog_Renamed.FileName = String.Empty
        Dim userClickedOK As System.Windows.Forms.DialogResult = openFiledialog_Renamed.ShowDialog()

        ' Cancelling leaves before any child window is closed or any file is touched.
        If Not userClickedOK = Windows.Forms.DialogResult.OK Then Exit Sub

        ' Fermeture de toutes les fenetres filles
        For Each ChildForm As Form In Me.MdiChildren
            ' Child windows are closed before the data is replaced, and DoEvents lets each close
            ' be processed before the next one.
            ChildForm.Close()
            Application.DoEvents()
        Next

        Dim wnd As New AttenteWnd.AttenteWndFun
        Me.Enabled = False
        wnd.Show(Me)

        ' If Decompress2Files throws, traditionalExtract switches to the older single-file format,
        ' in which the whole file is only the compressed XML database.
        Dim traditionalExtract As Boolean = False
        Dim importReussi As Boolean = False
        Try
            ' Décompression des images 
            ' Décompression du fichier XML 
            Try
                ' On success the Else branch below reads the temporary "img" and "bdd" files, so
                ' this call is expected to leave them in the temp folder.
                Gzip.Decompress2Files(openFiledialog_Renamed.FileName)
                traditionalExtract = False
            Catch ex As Exception
                traditionalExtract = True
            End Try

            ' Extraction non fluide pour les plus anciens donnees
            If traditionalExtract Then
                ' In the older format the file is decompressed straight over the local XML
                ' database, and the existing images are left in place.
                Gzip.DecompresserFichier(openFiledialog_Renamed.FileName, CHEMIN_LOCAL_BDD_XML)
            Else
                ' Suppression des fichiers images (Seront remplaces lors de la decompression)
                Try
                    ' Existing images are deleted first so that only the archive's images remain;
                    ' failures on a single file or on the listing are ignored, so a locked file
                    ' simply stays.
                    Dim DirInfo As New IO.DirectoryInfo(CHEMIN_LOCAL_IMAGES)
                    Dim files() As IO.FileInfo = DirInfo.GetFiles("*", IO.SearchOption.AllDirectories)
                    Dim file As IO.FileInfo
                    For Each file In files
                        Try
                            System.IO.File.Delete(file.FullName)
                        Catch ex1 As Exception
                        End Try
                    Next
                Catch ex1 As Exception
                End Try

                ' Extraction fluide
                Gzip.DecompressDirectory(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "img", CHEMIN_LOCAL_INSTALLATION)
                ' The image archive is extracted into the installation folder rather than
                ' CHEMIN_LOCAL_IMAGES, and the database is then written from the temporary "bdd"
                ' file.
                Gzip.DecompresserFichier(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "bdd", CHEMIN_LOCAL_BDD_XML)
            End If

            Try
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "bdd")
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "img")
            Catch ex1 As Exception
            End Try

            importReussi = True
        Catch ex As Exception
            MsgBox(erreurCopieSauvegardeVersRestauration + vbNewLine + ex.Message.ToString, MsgBoxStyle.Critical)
        Finally
            ' Vider la BDD avant restitution + Decharger Bdd
            Call VideBdd()
            ' This reload runs in Finally, so the in-memory state is rebuilt from whatever XML is
            ' on disk, even when extraction failed partway.
            Call ChargeBdd(False)

            ' Chargement des propriétés et suppression des compteurs
            Call RefreshPro()

            ' Chargement des messages de langue
            Try
                ' Errors while reloading the language are swallowed so that image migration and
                ' the counter refresh still run.
                Call RefreshLangue(LANGUE)
            Catch ex As Exception
                ' Erreur langue instable
            End Try

            Call MigrationImages()

            ' Rafraechissement des compteurs
            Call MiseAJourCompteurs()

            Thread.Sleep(2000)
            wnd.Close()

            ' The success message reuses the exportDonnees title even though this is an import.
            If importReussi Then MsgBox(toutesDonneesRestSucces, MsgBoxStyle.Information, exportDonnees)
            Me.Enabled = True
            Me.BringToFront()
        End Try

    End Sub

#Region "Web Service Logon / Logoff"
    ''' <summary>
    ''' Nothing is sent when IsConnected returns False. Otherwise the request runs on a separate
    ''' thread so the network call does not block the UI, and only a ThreadAbortException is caught
    ''' around the start.
    ''' </summary>
    Private Sub AppelThreadWebServiceLogon()
        If Not IsConnected() Then
            Exit Sub
        End If

        Dim Thread_Object As Thread
        Dim ExThreadStart As New ThreadStart(AddressOf AppelWebServiceLogon)

        Thread_Object = New Thread(ExThreadStart)
        Try
            Thread_Object.Priority = ThreadPriority.Normal
            Thread_Object.Start()
        Catch ex As System.Threading.ThreadAbortException
        End Try
    End Sub

    Private Sub AppelThreadWebServiceLogoff()

        If Not IsConnected() Then
            Exit Sub
        End If

        Dim Thread_Object As Thread
        Dim ExThreadStart As New ThreadStart(AddressOf AppelWebServiceLogoff)

        Thread_Object = New Thread(ExThreadStart)
        Try
            Thread_Object.Priority = ThreadPriority.Normal
            Thread_Object.Start()
        Catch ex As System.Threading.ThreadAbortException
        End Try
    End Sub

    ''' <summary>
    ''' Under Mono the env value comes from the detected platform, and user is the installation path
    ''' with separators replaced by "-" and spaces by "_" (e.g. "/opt/my app" becomes
    ''' "-opt-my_app"). An unrecognised Mono platform sends an empty env together with My.User.Name.
    ''' </summary>
    Private Sub AppelWebServiceLogon()
        Try

            Dim env As String = String.Empty
            Dim user As String = String.Empty
            If IsMonoExec() Then
                Select Case True
                    Case IsMonoWindows()
                        env = "MONO_WINDOWS"
                        user = CHEMIN_LOCAL_INSTALLATION.Replace(System.IO.Path.DirectorySeparatorChar, "-").Replace(" ", "_")
                    Case IsMonoLinux()
                        env = "MONO_LINUX"
                        user = CHEMIN_LOCAL_INSTALLATION.Replace(System.IO.Path.DirectorySeparatorChar, "-").Replace(" ", "_")
                    Case IsMonoMacOS()
                        env = "MONO_MAC"
                        user = CHEMIN_LOCAL_INSTALLATION.Replace(System.IO.Path.DirectorySeparatorChar, "-").Replace(" ", "_")
                    Case Else
                        env = String.Empty
                        user = My.User.Name
                End Select
            Else
                env = "WINDOWS"
                user = My.User.Name
            End If

            ' The version parameter is "DONATEUR" or "LIMITEE". env and user pass through
            ' Uri.EscapeDataString, while productVersion is appended as it is.
            If VERSION_DONATEUR Then
                GetPageLogonLogoff("http://www.product-site.example/webservices/logon.php" + _
                                                  "?version=" + "DONATEUR" + _
                                                  "&productVersion=" + Application.ProductVersion + _
                                                  "&env=" + Uri.EscapeDataString(env) + _
                                                  "&user=" + Uri.EscapeDataString(user))
            Else
                GetPageLogonLogoff("http://www.product-site.example/webservices/logon.php" + _
                                                  "?version=" + "LIMITEE" + _
                                                  "&productVersion=" + Application.ProductVersion + _
                                                  "&env=" + Uri.EscapeDataString(env) + _
                                                  "&user=" + Uri.EscapeDataString(user))

            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Logoff sends the bare URL with no query parameters, and any error is swallowed.
    ''' </summary>
    Private Sub AppelWebServiceLogoff()
        Try
            GetPageLogonLogoff("http://www.product-site.example/webservices/logoff.php")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The text returned by GetFile is discarded, and every exception stops here, so a logon or
    ''' logoff failure never reaches the user or the calling thread.
    ''' </summary>
    Private Sub GetPageLogonLogoff(ByVal address As String)
        Try
            GetFile(address, Encoding.UTF8)
        Catch ex As Exception
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' If the client list is already an MDI child, it is activated and brought to the front.
    ''' Otherwise it is closed and hidden, because ShowDialog needs a form that is not visible, then
    ''' shown modally. After that it is disposed and the field cleared, so the disposed form is not
    ''' reused.
    ''' </summary>
    Private Sub ListeDesClientsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeDesClientsToolStripMenuItem.Click
        Dim existing As Boolean = False
        For Each ChildForm As Form In Me.MdiChildren
            If ChildForm.Name = frmClientListe.Name Then
                existing = True
                ActivateMdiChild(frmClientListe)
                frmClientListe.BringToFront()
                Exit For
            End If
        Next

        If Not existing Then
            frmClientListe.Close()
            frmClientListe.Visible = False
            frmClientListe.ShowDialog()
            frmClientListe.Dispose()
            frmClientListe = Nothing
        Else
            frmClientListe.Activate()
        End If
    End Sub

    ''' <summary>
    ''' This follows the same pattern as the client list: an open MDI child is activated, otherwise
    ''' the form is shown modally, disposed and the field cleared.
    ''' </summary>
    Private Sub AttributionDesAquariumsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttributionDesAquariumsToolStripMenuItem.Click
        Dim existing As Boolean = False
        For Each ChildForm As Form In Me.MdiChildren
            If ChildForm.Name = frmAttributionListe.Name Then
                existing = True
                ActivateMdiChild(frmAttributionListe)
                frmAttributionListe.BringToFront()
                Exit For
            End If
        Next

        If Not existing Then
            frmAttributionListe.Close()
            frmAttributionListe.Visible = False
            frmAttributionListe.ShowDialog()
            frmAttributionListe.Dispose()
            frmAttributionListe = Nothing
        Else
            frmAttributionListe.Activate()
        End If
    End Sub

#Region "Menu Informations"
    ''' <summary>
    ''' The menu item stays disabled while the registration dialog is open, so the dialog cannot be
    ''' reopened until it has been closed and disposed.
    ''' </summary>
    Private Sub VersionDonateurToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles VersionDonateurToolStripMenuItem.Click
        VersionDonateurToolStripMenuItem.Enabled = False
        Register.Close()
        Register.Visible = False
        Register.ShowDialog()
        Register.Dispose()
        Register = Nothing
        VersionDonateurToolStripMenuItem.Enabled = True
    End Sub
#End Region

End Class
