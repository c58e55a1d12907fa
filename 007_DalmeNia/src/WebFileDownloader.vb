Imports System.IO
Imports System.Net

''' <summary>
''' Télécharge un fichier en signalant sa taille, l'avancement, la fin ou l'échec
''' </summary>
Public Class WebFileDownloader
    Public Event FileDownloadSizeObtained(iFileSize As Long)
    Public Event FileDownloadComplete()
    Public Event FileDownloadFailed(ex As Exception)
    Public Event AmountDownloadedChanged(iNewProgress As Long)

    Public Sub DownloadFileWithProgress(url As String, destination As String, proxyAdr As String, proxyPort As Integer, proxyUser As String, proxyPwd As String)
        'Le fichier est écrit à côté puis remplace l'ancien, qui peut être chargé en mémoire
        Dim fichierTemporaire As String = destination & ".tmp"
        Try
            Dim request As WebRequest = WebRequest.Create(url)
            If Not proxyAdr = String.Empty Then
                request.Proxy = New WebProxy(proxyAdr, proxyPort) With {.Credentials = New NetworkCredential(proxyUser, proxyPwd, "")}
            End If

            Using response As WebResponse = request.GetResponse()
                ' ContentLength is -1 when the server sends no length, and that value reaches
                ' listeners unchanged, so they cannot rely on a positive total.
                RaiseEvent FileDownloadSizeObtained(response.ContentLength)
                Using flux As Stream = response.GetResponseStream(), fichier As New FileStream(fichierTemporaire, FileMode.Create, FileAccess.Write)
                    Dim tampon(8191) As Byte
                    Dim total As Long = 0
                    Dim lus As Integer = flux.Read(tampon, 0, tampon.Length)
                    Do While lus > 0
                        fichier.Write(tampon, 0, lus)
                        total += lus
                        ' Each 8 KB read raises the running total, not the chunk size,
                        ' synchronously on the calling thread. A slow handler therefore slows the
                        ' download itself.
                        RaiseEvent AmountDownloadedChanged(total)
                        lus = flux.Read(tampon, 0, tampon.Length)
                    Loop
                End Using
            End Using

            ' File.Move throws if the target exists, so the old file is removed first, and only
            ' once the whole download has been written.
            If File.Exists(destination) Then
                File.Delete(destination)
            End If
            File.Move(fichierTemporaire, destination)
            RaiseEvent FileDownloadComplete()
        Catch ex As Exception
            ' The partial temporary file is removed before listeners hear of the failure. This
            ' also happens when the failure came from replacing the target.
            File.Delete(fichierTemporaire)
            RaiseEvent FileDownloadFailed(ex)
        End Try
    End Sub

    Public Shared Function FormatFileSize(taille As Long) As String
        Dim unites() As String = {"octets", "Ko", "Mo", "Go"}
        Dim valeur As Double = taille
        Dim i As Integer = 0
        ' The loop stops at Go, so sizes of 1024 Go or more stay in Go. For example, 1536 gives
        ' 1.5 and i = 1, so "1.50 Ko".
        Do While valeur >= 1024 AndAlso i < unites.Length - 1
            valeur /= 1024
            i += 1
        Loop
        ' Values under 1024, including -1 from an unknown length, keep the raw integer, such as
        ' "512 octets". Larger values use the current culture's decimal separator.
        If i = 0 Then
            Return taille & " " & unites(0)
        End If
        Return valeur.ToString("0.00") & " " & unites(i)
    End Function
End Class
