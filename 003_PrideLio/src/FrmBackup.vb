' Lets the user create, list, copy, import, delete and restore compressed backups of the data XML
' file and the images folder. A backup compresses each part into the temp files "bdd" and "img",
' merges both into one archive named after the current date and time, then deletes the temp files.
' A restore reverses this from the archive selected in the list and then reloads the application's
' data through MainForm. The list holds names relative to CHEMIN_LOCAL_SAUVEGARDE, and each
' handler rebuilds the full path by putting that folder back in front. inputModeOuverture must be
' set before the form loads, because Load uses it to pick which mode is shown.
Imports System.IO
Imports Obmetor.Common
Imports System.IO.Compression

Public Class FrmBackup
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Opening mode set by the caller before Show. Load compares it with MODE_SAUVEGARDE and
    ''' MODE_RESTAURATION and also inserts it into the window title. Any other value keeps the
    ''' designer's button states.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty

    Private Sub FrmBackup_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Call ExecuteShellWiki("Centre_de_sauvegarde_restauration", String.Empty)
    End Sub

    Private Sub FrmBackup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = String.Format(My.Resources.sauResDesDonnees, Me.inputModeOuverture)

        ' Only one of the save and restore buttons is visible at a time. Delete, and Restore in
        ' restore mode, stay disabled until the list's SelectedIndexChanged handler sees a
        ' selection.
        Select Case Me.inputModeOuverture
            Case MODE_SAUVEGARDE
                Me.PictureBox1.Image = My.Resources.sauvegarder
                Me.btnRestaurer.Visible = False
                Me.btnSauvegarder.Visible = True
                Me.btnSupprimer.Enabled = False

                Me.AcceptButton = Me.btnSauvegarder
            Case MODE_RESTAURATION
                Me.PictureBox1.Image = My.Resources.restaurer
                Me.btnRestaurer.Visible = True
                Me.btnSauvegarder.Visible = False
                Me.btnRestaurer.Enabled = False
                Me.btnSupprimer.Enabled = False

                Me.AcceptButton = Me.btnRestaurer
        End Select

        Call Me.ChargeListeSauvegardes()
        ' Backup names start with yyyyMMdd, so sorting the list alphabetically also orders it by
        ' day.
        Me.lstSauvegardes.Sorted = True
    End Sub

    Private Sub BtnSauvegarder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSauvegarder.Click
        If Me.Sauvegarder_fichiers(Me) Then
            MsgBox(My.Resources.toutesDonneesSauvSucces, MsgBoxStyle.Information, My.Resources.sauvegardeDonnees)
        Else
            MsgBox(My.Resources.erreurSauvDonnees, MsgBoxStyle.Critical, My.Resources.sauvegardeDonnees)
        End If

        ' Reloads the list so the archive just written appears.
        Call Me.ChargeListeSauvegardes()
    End Sub

    Private Sub BtnRestaurer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRestaurer.Click
        ' Confirmation
        If MsgBox(My.Resources.etesSurRestSauvegarde, MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Resources.restaurationDonnees) = MsgBoxResult.Yes Then
            ' Fermeture des MDI
            Dim myMDIChildrenList() As Form = MainForm.MdiChildren
            ' Copies the child list into an array before the loop, so closing children does not
            ' change the collection being walked. This form is skipped so it stays open while the
            ' restore runs.
            For Each MDIChild As Form In myMDIChildrenList
                If MDIChild.Name <> Me.Name Then
                    MDIChild.Close()
                    ' Lets each child finish closing before the next one is closed and before the
                    ' data is replaced.
                    Application.DoEvents()
                End If
            Next
            Dim va_AttenteWnd As PrideLio.AttenteWnd.AttenteWndFun = New PrideLio.AttenteWnd.AttenteWndFun
            Try
                ' Désactivation de MainForm (pour ne pas réactiver les fenêtres recherche quand va_AttenteWnd est fermé)
                MainForm.Enabled() = False
                va_AttenteWnd.Show(Me)
                ' Each step below depends on the one before it. The temp parts are removed, the
                ' old data is emptied by VideBdd, the restored XML is reloaded by ChargeBdd, and
                ' the views and counters are refreshed last.
                If Me.Restaurer_fichiers Then
                    Try
                        File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "bdd")
                        File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "img")
                    Catch ex As Exception
                    End Try

                    ' On rafraichit les données de l'interface
                    Call VideBdd()
                    Call ChargeBdd(False)
                    MainForm.MigrationImages()
                    Try
                        ' A failure while refreshing the language is ignored, so it cannot block
                        ' the rest of the refresh or the success message.
                        MainForm.RefreshLangue(LANGUE)
                    Catch ex As Exception
                    End Try

                    MainForm.RefreshPro()
                    MainForm.MiseAJourCompteurs()

                    Threading.Thread.Sleep(5000)

                    ' Fermeture attente
                    va_AttenteWnd.Close()

                    MainForm.Enabled() = True
                    MainForm.BringToFront()

                    MsgBox(My.Resources.toutesDonneesRestSucces, MsgBoxStyle.Information, My.Resources.restaurationDonnees)
                Else
                    ' Fermeture attente
                    va_AttenteWnd.Close()

                    MainForm.Enabled() = True
                    MainForm.BringToFront()

                    MsgBox(My.Resources.erreurRestDonnees, MsgBoxStyle.Critical, My.Resources.restaurationDonnees)
                End If
            Finally
                ' Runs on every path, including exceptions, so the main window is never left
                ' disabled. The success and failure branches above already do the same before
                ' showing their message.
                MainForm.Enabled() = True
                MainForm.BringToFront()
            End Try
        End If
    End Sub

    Private Sub BtnQuitter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Procedure de sauvegarde des fichiers (base de données + images)
    ''' </summary>
    Public Function Sauvegarder_fichiers(ByVal frm As System.Windows.Forms.Form, Optional ByVal destination As String = "") As Boolean
        Try
            ' Only the three exception types below are caught and shown to the user. Any other
            ' exception from creating the folder leaves this function.
            If Not Directory.Exists(CHEMIN_LOCAL_SAUVEGARDE) Then
                Directory.CreateDirectory(CHEMIN_LOCAL_SAUVEGARDE)
            End If
        Catch ex As Security.SecurityException
            MsgBox("Vous n'avez pas les droits pour créer un répertoire à " & "l'emplacement choisi. La sauvegarde ne peut être effectuée à " & "cet emplacement.", MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            Return False
        Catch ex As UnauthorizedAccessException
            MsgBox("Vous n'êtes pas autorisé à créer un répertoire à " & "l'emplacement choisi. La sauvegarde ne peut être effectuée à " & "cet emplacement.", MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            Return False
        Catch ex As IO.FileNotFoundException
            MsgBox("Impossible de créer le répertoire à l'emplacement choisi. " & "La sauvegarde ne peut être effectuée à cet emplacement.", MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            Return False
        End Try

        ' Runs before CHEMIN_LOCAL_BDD_XML is compressed, so whatever it writes is included in the
        ' archive.
        Call EnregistrerBaseDeDonnees()

        ' Initialisation de la fenêtre d'attente
        Dim va_AttenteWnd As PrideLio.AttenteWnd.AttenteWndFun = New PrideLio.AttenteWnd.AttenteWndFun
        Try
            ' Désactivation de MainForm (pour ne pas réactiver les fenêtres recherche quand va_AttenteWnd est fermé)
            MainForm.Enabled() = False

            ' Affichage de la fenêtre d'attente
            Call va_AttenteWnd.Show(frm)

            ' Exécution de la sauvegarde
            ' Sauvegarde bdd
            Call Gzip.CompresserFichier(CHEMIN_LOCAL_BDD_XML, My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "bdd")

            ' Sauvegarde images
            Call Gzip.CompressDirectory(CHEMIN_LOCAL_IMAGES, My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "img")

            If destination = "" Then
                ' Compression dans le répertoire de sauvegarde
                Call Gzip.Compress2Files(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "bdd", My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "img", CHEMIN_LOCAL_SAUVEGARDE & Date.Now.ToString("yyyyMMdd") & " " & My.Resources.sauvegardeDu & " " & SetDate(Date.Now, CURRENT_CULTURE_UI).Replace("/", ".") & " " & My.Resources.sauvegardeA & " " & SetTime(Date.Now, CURRENT_CULTURE_UI).Replace(":", "."))
            ElseIf destination = "SAUVEGARDE_AUTO" Then
                ' Compression dans le fichier indiqué (pour la sauvegarde auto, pas à dump dans le rep de sauvegarde)
                Call Gzip.Compress2Files(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "bdd", My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "img", My.Computer.FileSystem.SpecialDirectories.MyDocuments & _
                                                System.IO.Path.DirectorySeparatorChar & _
                                                Date.Now.ToString("yyyyMMdd") & "-" & Date.Now.ToString("HHmmss") & "_Sauvegarde_automatique_PrideLio_Version_" & Application.ProductVersion & ".aqua")
            End If

            Try
                File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "bdd")
                File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "img")
            Catch ex As Exception
            End Try


            ' Keeps the wait window visible for five more seconds after the work is done.
            Threading.Thread.Sleep(5000)

            ' Fermeture attente
            Call va_AttenteWnd.Close()

            Return True
        Catch ex As Exception
            ' Fermeture attente
            Call va_AttenteWnd.Close()
            Return False
        Finally
            ' Réactivation de MainForm
            MainForm.Enabled() = True
            MainForm.BringToFront()
        End Try
    End Function

    ''' <summary>
    ''' Uses the archive selected in the list. First it tries the two-part format, which must leave
    ''' the temp "bdd" and "img" files that are read afterward. If that throws, the selected file is
    ''' decompressed directly over CHEMIN_LOCAL_BDD_XML as a single-file backup. In that case the
    ''' images are left untouched.
    ''' </summary>
    Private Function Restaurer_fichiers() As Boolean
        Try
            Dim erreur As Boolean = False
            ' Décompression bdd et images
            Try
                Gzip.Decompress2Files(CHEMIN_LOCAL_SAUVEGARDE & Me.lstSauvegardes.SelectedItem.ToString)
                erreur = False
            Catch
                erreur = True
            End Try

            If erreur = True Then
                Return Gzip.DecompresserFichier(CHEMIN_LOCAL_SAUVEGARDE & Me.lstSauvegardes.SelectedItem.ToString, CHEMIN_LOCAL_BDD_XML)
            Else

                ' Remontée des branches pour accès au rep img pour sauvegardes v1.x
                Try
                    ' Empties every file under the images folder, including subfolders, before
                    ' extracting. A file that cannot be deleted is skipped without stopping the
                    ' restore.
                    Dim dirinfo = New DirectoryInfo(CHEMIN_LOCAL_IMAGES)
                    Dim fileinfos As IO.FileInfo() = dirinfo.GetFiles("*", SearchOption.AllDirectories)
                    For Each fichierInfo As IO.FileInfo In fileinfos
                        Try
                            File.Delete(fichierInfo.FullName)
                        Catch ex As Exception
                        End Try
                    Next

                Catch
                End Try
                ' Extracts into the installation folder, not the images folder, so the paths
                ' stored in the archive decide where the images end up.
                Gzip.DecompressDirectory(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "img", CHEMIN_LOCAL_INSTALLATION)
                Return Gzip.DecompresserFichier(My.Computer.FileSystem.SpecialDirectories.Temp & System.IO.Path.DirectorySeparatorChar & "bdd", CHEMIN_LOCAL_BDD_XML)
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub ChargeListeSauvegardes()
        Me.lstSauvegardes.Items.Clear()

        If Directory.Exists(CHEMIN_LOCAL_SAUVEGARDE) Then
            For Each Fichier As String In Directory.GetFiles(CHEMIN_LOCAL_SAUVEGARDE)
                ' Removing the folder prefix leaves exactly the file name that the other handlers
                ' append back to CHEMIN_LOCAL_SAUVEGARDE.
                Me.lstSauvegardes.Items.Add(Fichier.Replace(CHEMIN_LOCAL_SAUVEGARDE, ""))
            Next
        End If
    End Sub

    Private Sub BtnSauvegarderAutreSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSauvegarderAutreSupport.Click
        Me.FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        Me.FolderBrowserDialog1.ShowNewFolderButton = True

        If Me.FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' The copy gets a "PrideLio_" prefix and overwrites any file of the same name.
                ' With no selection, SelectedItem.ToString throws, and the catch shows the copy
                ' error instead.
                File.Copy(CHEMIN_LOCAL_SAUVEGARDE & Me.lstSauvegardes.SelectedItem.ToString, Path.Combine(Me.FolderBrowserDialog1.SelectedPath, "PrideLio_" & Me.lstSauvegardes.SelectedItem.ToString), True)
            Catch ex As Exception
                MsgBox(My.Resources.erreurCopieSauvegarde, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub BtnRestaurerAutreSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestaurerAutreSupport.Click
        Me.OpenFileDialog1.Filter = "*.*|*.*"
        Me.OpenFileDialog1.FileName = String.Empty

        If Me.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' Removes the "PrideLio_" prefix added when copying to other media, so the file
                ' name matches the names produced in the backup folder.
                File.Copy(Me.OpenFileDialog1.FileName, CHEMIN_LOCAL_SAUVEGARDE & Path.GetFileName(Me.OpenFileDialog1.FileName).Replace("PrideLio_", ""), True)
            Catch ex As Exception
                MsgBox(My.Resources.erreurCopieSauvegardeVersRestauration, MsgBoxStyle.Critical)
            End Try
        End If

        Call Me.ChargeListeSauvegardes()
        Me.lstSauvegardes.Sorted = True
    End Sub

    Private Sub LstSauvegardes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSauvegardes.SelectedIndexChanged
        ' Enables both buttons only while an archive is selected. In save mode Restore stays
        ' hidden, so only Delete is affected.
        If Me.lstSauvegardes.SelectedItem Is Nothing Then
            Me.btnRestaurer.Enabled = False
            Me.btnSupprimer.Enabled = False
        Else
            Me.btnRestaurer.Enabled = True
            Me.btnSupprimer.Enabled = True
        End If
    End Sub

    Private Sub BtnSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupprimer.Click
        Try
            File.Delete(CHEMIN_LOCAL_SAUVEGARDE & Me.lstSauvegardes.SelectedItem.ToString)
            Call Me.ChargeListeSauvegardes()
            Me.lstSauvegardes.Sorted = True
            ' Disabled again because the list reload clears the selection.
            Me.btnSupprimer.Enabled = False
        Catch ex As Exception
            MsgBox(My.Resources.erreurSuppressionSauvegarde, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' The interface member has nothing to refresh here, because the list is reloaded directly by
    ''' the handlers.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub
End Class
