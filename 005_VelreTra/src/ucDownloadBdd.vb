' Handles events from its WebClient member. On completion it clears the busy flag and shows any
' error, unless the cancel flag is set. On progress it lets the form process pending messages.
Imports System.ComponentModel
Imports System.Windows.Forms
Public Class ucDownloadBdd

    Private isBusy As Boolean = False
    Private flgAnnullation As Boolean = False

    Private Sub WebClient_DownloadFileCompleted(ByVal sender As Object,
                                           ByVal e As AsyncCompletedEventArgs) Handles _
        WebClient.DownloadFileCompleted

        isBusy = False

        ' The message is shown only when the download failed and the cancel flag is False.
        If (e.Error IsNot Nothing) AndAlso (flgAnnullation = False) Then
            MsgBox(e.Error.Message, MsgBoxStyle.Information, "VelreTra")
        End If


    End Sub

    Private Sub WebClient_DownloadProgressChanged(ByVal sender As Object,
                                                  ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles _
        WebClient.DownloadProgressChanged
        ' Processes pending window messages so the form can repaint while the download runs.
        System.Windows.Forms.Application.DoEvents()

    End Sub
End Class
