''' <summary>
''' Runs once when the form is shown, swaps in a downloaded DalmeNia update inside the application
''' folder, then exits. It first waits for every DalmeNia process to end, and kills the first one
''' found after five seconds. If DalmeNia.exe.maj exists, it kills TorroLor, deletes the old
''' DalmeNia.exe and renames the .maj file in its place. TorroLor is restarted only if one of those
''' kills succeeded. PrideLio.exe is started through ExecuteShell in every case, and the application
''' then exits.
''' </summary>
Public Class PelroVio

    Private Sub PelroVio_Load(sender As Object, e As EventArgs) Handles Me.Shown
        'Application va devenir minimisée de façon invisible
        Me.WindowState = FormWindowState.Minimized
        ' Together with zero opacity and no taskbar entry, this keeps the form unseen while Shown
        ' does all the work.
        Me.Location = New Point(-10, -10)
        'On tente de fermer la maj toutes les 5 secondes si elle n'est pas encore fermée
        Dim processes As Process()
        ' start and vEnd measure the time since polling began, and the loop has no pause. For the
        ' first 5 seconds it only polls. After that, each pass kills processes(0), so two running
        ' instances are killed one per pass until none are returned.
        Dim start As DateTime = DateTime.UtcNow
        Dim vEnd As DateTime = DateTime.UtcNow
        ' An exception from GetProcessesByName or Kill ends the loop and is swallowed, so the file
        ' work below goes ahead anyway.
        Try
            Do
                processes = Process.GetProcessesByName("DalmeNia")
                vEnd = DateTime.UtcNow
                If (vEnd - start).TotalSeconds > 5 Then
                    If processes.Length > 0 Then
                        processes(0).Kill()
                    End If
                End If
            Loop While processes.Length <> 0
        Catch ex As Exception

        End Try

        'On remplace DalmeNia.exe par DalmeNia.exe.maj
        'Si DalmeNia.exe n'existe pas, mais que la maj existe, c'est une erreur
        Dim MajExists As Boolean = False
        ' MajExists gates the TorroLor handling, the delete, the rename and the TorroLor relaunch.
        ' The final PrideLio launch does not depend on it.
        Try
            If System.IO.File.Exists(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "DalmeNia.exe" & ".maj") = True Then
                MajExists = True
            End If
        Catch ex As Exception
            MajExists = False
        End Try

        Dim UpdExists As Boolean = False
        Try
            If System.IO.File.Exists(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "DalmeNia.exe") = True Then
                UpdExists = True
            End If
        Catch ex As Exception
            UpdExists = False
        End Try

        'On ferme TorroLor si la majUpdater a été téléchargée
        Dim BoolRelUpdate As Boolean = False
        ' BoolRelUpdate becomes True if at least one TorroLor kill succeeds. It then decides both
        ' the 1.5 second pause and whether TorroLor is restarted. Each failed kill shows a modal
        ' message and the loop moves on.
        If MajExists = True Then
            Dim CloseAgR As Process()
            CloseAgR = Process.GetProcessesByName("TorroLor")
            For Each proc In CloseAgR
                Try
                    proc.Kill()
                    BoolRelUpdate = True
                Catch ex As Exception
                    MsgBox("Veuillez, s'il vous plaît, fermer PrideLio Rappels (en bas à droite vers l'horloge) puis cliquer sur OK.", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly + MsgBoxStyle.Information + MsgBoxStyle.DefaultButton1, "PrideLio updater Maj")
                End Try
            Next
        End If

        If BoolRelUpdate Then
            Try
                ' The pause gives the killed TorroLor processes time to end before the files are
                ' changed.
                System.Threading.Thread.Sleep(1500)
            Catch ex As System.Threading.ThreadAbortException

            End Try
        End If

        Application.DoEvents()

        'Remplacement de l'updater
        Dim ErrUpd As Boolean = False
        ' The old executable is deleted only when both files exist. A failed delete sets ErrUpd,
        ' which blocks the rename and the TorroLor relaunch and leaves the old file in place.
        Try
            If MajExists = True Then
                If UpdExists Then
                    System.IO.File.Delete(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "DalmeNia.exe")
                End If
            End If
        Catch ex As Exception
            MsgBox("Erreur lors de la suppression de l'ancienne version de DalmeNia", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Suppression ancienne version DalmeNia")
            ErrUpd = True
        End Try
        Try
            If MajExists = True Then
                If ErrUpd = False Then
                    ' File.Move throws if the target still exists, which is why the delete comes
                    ' first. A failed move only shows a message and does not set ErrUpd.
                    System.IO.File.Move(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "DalmeNia.exe" & ".maj", Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "DalmeNia.exe")
                End If
            End If
        Catch ex As Exception
            MsgBox("Erreur lors du remplacement de l'ancienne version de DalmeNia par la nouvelle...", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Remplacement ancienne version DalmeNia")
        End Try

        If MajExists = True Then
            If ErrUpd = False Then
                'Puis on relance TorroLor s'il a été fermé
                If BoolRelUpdate Then
                    ' TorroLor is started again only if this run killed it and TorroLor.exe is
                    ' still present. If the file is missing, the user is told to reinstall.
                    If System.IO.File.Exists(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "TorroLor.exe") Then
                        ExecuteShell(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "TorroLor.exe", "")
                    Else
                        MessageBox.Show("L'installation de PrideLio n'est pas complète. Le logiciel de rappels n'est plus présent." & vbCrLf & "Veuillez réinstaller PrideLio.", "PelroVio", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        End If

        'Puis on relance PrideLio
        Try
            ' The Finally block calls Application.Exit whether this launch succeeds or throws.
            ExecuteShell(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "PrideLio.exe", "")
        Catch ex As Exception
            MsgBox("Erreur lors du lancement de PrideLio. Veuillez redémarrer PrideLio manuellement..." & vbCrLf &
                   "Il est possible que votre antivirus bloque la mise à jour du logiciel.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Erreur lors du redémarrage de PrideLio")
        Finally
            Application.Exit()
        End Try
    End Sub

    ''' <summary>
    ''' Exceptions from Process.Start pass to the caller, so this call is guarded only where the
    ''' caller wraps it in Try.
    ''' </summary>
    Private Sub ExecuteShell(ByVal pathAndFile As String, ByVal arg As String)
        System.Diagnostics.Process.Start(pathAndFile, arg)
    End Sub
End Class
