' Stand-in for the outside web servers that the suite calls (update server, news, web services,
' donors list, Google image search, the www.google.com probe): not those servers, a console
' program that answers for them on 127.0.0.1 from the files of a data folder (Serveur.vb).
' The programs reach it as their proxy (Options proxy, or http_proxy=http://127.0.0.1:PORT).
Module Programme

    'WebServer.exe PORT DOSSIER_DONNEES
    Sub Main(args As String())
        If args.Length < 2 Then
            Console.WriteLine("Usage : WebServer.exe PORT DOSSIER_DONNEES")
            Return
        End If
        Dim serveur As New Serveur(CInt(args(0)), args(1))
        serveur.Demarrer()
        Console.WriteLine("Serveur de remplacement sur 127.0.0.1:" & serveur.Port & ", données : " & args(1))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
