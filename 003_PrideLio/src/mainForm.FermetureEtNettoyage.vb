' Decides whether closing the main form ends the program or only hides it. On a real exit it stops
' the update and news threads and, if the form is visible, runs the logoff call. The other
' routines delete a local database folder, a log file and a zip library beside the executable, and
' each one ignores any failure.
Imports System.ComponentModel
Imports System.IO
Imports Obmetor.Common

Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

#Region "Quitter"

    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Under Mono on a non-Windows system, closing always quits instead of hiding.
        If FonctionsCommunes.IsMonoExec() AndAlso Not FonctionsCommunes.IsMonoWindows() Then
            quitter = True
        End If
        If quitter Then ' Si on veut vraiment quitter
            e.Cancel = False ' L'utilisateur ferme la fenêtre
            If majThread IsNot Nothing Then
                Try
                    ' Abort can throw, for example on a thread that is not running, so errors are
                    ' swallowed to let the closing go on.
                    majThread.Abort()
                Catch ex As Exception
                End Try
            End If
            If newsThread IsNot Nothing Then
                Try
                    newsThread.Abort()
                Catch ex As Exception
                End Try
            End If
            ' Logoff is skipped when the form is already hidden.
            If Visible Then
                AppelThreadWebServiceLogoff()
            End If
        Else ' Sinon, ne fermer que la fenêtre
            e.Cancel = True ' Annuler la fermeture de la fenêtre
            Opacity = 0
            ' The taskbar entry is kept only under Mono on Windows.
            If Not FonctionsCommunes.IsMonoExec() OrElse Not FonctionsCommunes.IsMonoWindows() Then
                ShowInTaskbar = False ' Cacher la fenêtre
            End If
            Hide()
        End If
    End Sub

#End Region

#Region "Fonctions"

    Private Sub Suppression_ancienne_bdd()

        ' Suppression ancienne base de données : directory
        If Directory.Exists(ConstantesCommunes.CHEMIN_LOCAL_FICHIERS_BDD) Then
            Try
                ' The delete is recursive, and a locked file makes it fail silently, possibly
                ' leaving part of the folder behind.
                Directory.Delete(ConstantesCommunes.CHEMIN_LOCAL_FICHIERS_BDD, True)
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub Suppression_log()

        ' Suppression fichier log
        Try
            ' File.Delete does not throw when the file is missing, and any other error is ignored.
            File.Delete(System.Windows.Forms.Application.StartupPath & Path.DirectorySeparatorChar & "log.txt")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Suppression_Ionic_Zip_Reduced()

        ' Suppression fichier Ionic.Zip.Reduced.dll toujours présent dans l'installeur InnoSetup
        Try
            File.Delete(System.Windows.Forms.Application.StartupPath & Path.DirectorySeparatorChar & "Ionic.Zip.Reduced.dll")
        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "Help"
    Private Sub MainForm_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested

        FonctionsCommunes.ExecuteShellWiki("Accueil", String.Empty)

    End Sub
#End Region

End Class
