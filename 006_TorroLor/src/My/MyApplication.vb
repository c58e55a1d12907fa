' Checks at startup that an updater executable sits beside the program and ends the process if it
' is absent; when the program is launched again, the running instance refreshes its main form
' instead.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            ' Runs in the already-running instance when another launch is redirected to it.
            My.Forms.TorroLor.Rafraichit()
        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Any exception raised by the check is swallowed, so startup continues.
            Try
                If Not IO.File.Exists(System.Windows.Forms.Application.StartupPath & "\DalmeNia.exe") Then
                    MsgBox("Le logiciel de mise à jour d'PrideLio n'est pas ou plus installé sur votre ordinateur. Veuillez re-télécharger le programme d'installation d'PrideLio sur le site Obmetor et ré-installer PrideLio à l'emplacement actuel." & vbCrLf & vbCrLf & "Il arrive parfois que l'antivirus détecte le logiciel de mise à jour comme virus. Si tel est le cas, le fichier nommé 'DalmeNia.exe' se trouve peut être dans les fichiers de quarantaine.", MsgBoxStyle.Critical, "Démarrage TorroLor")
                    ' Reached only after the user dismisses the critical message box.
                    KillApp()
                End If
            Catch ex As Exception
            End Try
        End Sub

        Private Sub KillApp()
            ' Kill ends the process at once, so no forms close normally and no shutdown handlers
            ' run.
            Process.GetCurrentProcess().Kill()
        End Sub

    End Class

End Namespace
