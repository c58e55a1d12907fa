' Stand-in for the outside web servers that the suite calls: not those servers. It is the proxy
' that the programs are pointed at, on 127.0.0.1, and answers by host and path from a data folder:
'   <dossier>/<hôte>/<chemin>  files served as they are (lstMaj.xml and Maj/, news, Dons.txt,
'                              index.html for "/", e.g. www.google.com/index.html for the probe);
'   <dossier>/<hôte>/<chemin>.log  each call of a web service (logon.php, logoff.php,
'                              mailFiche*.php) is recorded there with what it sent;
'   verify.php, the licence check, always refuses;
'   <dossier>/images/          the Google image search lists the images whose names hold every
'                              word of the query, and serves them.
' https goes through CONNECT with its own certificate (certificat.pfx; certificat.pem to trust: README).
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading
Imports System.Web

Public Class Serveur
    Private ReadOnly ecoute As TcpListener
    Private ReadOnly dossier As String
    Private ReadOnly certificat As New X509Certificate2(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "certificat.pfx"), "")

    Public Sub New(port As Integer, dossierDonnees As String)
        ecoute = New TcpListener(IPAddress.Loopback, port)
        dossier = Path.GetFullPath(dossierDonnees)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(ecoute.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Demarrer()
        ecoute.Start()
        Dim fil As New Thread(AddressOf Accepter) With {.IsBackground = True}
        fil.Start()
    End Sub

    Public Sub Arreter()
        ecoute.Stop()
    End Sub

    Private Sub Accepter()
        Try
            Do
                Dim client As TcpClient = ecoute.AcceptTcpClient()
                ThreadPool.QueueUserWorkItem(Sub() Traiter(client))
            Loop
        Catch ex As SocketException
            'Serveur arrêté
        End Try
    End Sub

    'Une demande par connexion ; CONNECT (https par le proxy) ouvre un tunnel TLS qui porte la demande
    Private Sub Traiter(client As TcpClient)
        Using client
            Try
                client.ReceiveTimeout = 10000
                Dim flux As Stream = client.GetStream()
                Dim schema As String = "http"
                Dim entete As List(Of String) = LireEntete(flux)
                If entete(0).StartsWith("CONNECT ") Then
                    Dim reponse As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
                    flux.Write(reponse, 0, reponse.Length)
                    Dim tunnel As New SslStream(flux)
                    tunnel.AuthenticateAsServer(certificat)
                    flux = tunnel
                    schema = "https"
                    entete = LireEntete(flux)
                End If
                Dim hote As String = entete.First(Function(ligne) ligne.StartsWith("Host:", StringComparison.OrdinalIgnoreCase)).Substring(5).Trim()
                Repondre(flux, New Uri(New Uri(schema & "://" & hote), entete(0).Split(" "c)(1)))
            Catch ex As Exception
                Console.WriteLine(ex.Message)
            End Try
        End Using
    End Sub

    Private Sub Repondre(flux As Stream, url As Uri)
        Dim nom As String = Path.GetFileName(url.AbsolutePath)
        Dim requete = HttpUtility.ParseQueryString(url.Query)
        Dim fichier As String = Path.Combine(dossier, url.Host, Uri.UnescapeDataString(url.AbsolutePath).TrimStart("/"c))
        Console.WriteLine(url.AbsoluteUri)
        If nom = "verify.php" Then
            'Aucune licence n'est jamais reconnue
            Ecrire(flux, "200 OK", Encoding.ASCII.GetBytes("Registration refused"), "text/plain")
        ElseIf nom.EndsWith(".php") Then
            SyncLock Me
                Directory.CreateDirectory(Path.GetDirectoryName(fichier))
                File.AppendAllText(fichier & ".log", DateTime.Now.ToString("s") & vbTab & url.Query & vbNewLine)
            End SyncLock
            Ecrire(flux, "200 OK", Encoding.ASCII.GetBytes("OK"), "text/plain")
        ElseIf url.Host = "www.google.com" AndAlso url.AbsolutePath = "/search" Then
            Ecrire(flux, "200 OK", Encoding.UTF8.GetBytes(PageImages(requete("q"), CInt(If(requete("start"), "0")))), "text/html")
        ElseIf url.Host.EndsWith("gstatic.com") AndAlso url.AbsolutePath = "/images" Then
            EnvoyerFichier(flux, Path.Combine(dossier, "images", Path.GetFileName(requete("q").Substring("tbn:".Length))))
        ElseIf url.AbsolutePath.EndsWith("/") Then
            EnvoyerFichier(flux, Path.Combine(fichier, "index.html"))
        Else
            EnvoyerFichier(flux, fichier)
        End If
    End Sub

    'Page de résultats sous la forme que lit DalmeNia.FonctionsDalmeNia.GetImagesFromGoogleParPage
    Private Function PageImages(recherche As String, debut As Integer) As String
        Dim mots() As String = recherche.ToLower().Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim page As New StringBuilder("<html><body><table><tr><td>")
        Dim dossierImages As String = Path.Combine(dossier, "images")
        If Directory.Exists(dossierImages) Then
            For Each image In Directory.GetFiles(dossierImages).OrderBy(Function(f) f).Where(Function(f) mots.All(Function(mot) Path.GetFileNameWithoutExtension(f).ToLower().Contains(mot))).Skip(debut)
                page.Append("<a href=""/imgres""><div><img src=""https://encrypted-tbn0.gstatic.com/images?q=tbn:" & Uri.EscapeDataString(Path.GetFileName(image)) & """/></div></a></td></tr><tr><td>")
            Next
        End If
        Return page.Append("</td></tr></table></body></html>").ToString()
    End Function

    Private Sub EnvoyerFichier(flux As Stream, fichier As String)
        If File.Exists(fichier) Then
            Ecrire(flux, "200 OK", File.ReadAllBytes(fichier), MimeMapping.GetMimeMapping(fichier))
        Else
            Ecrire(flux, "404 Not Found", Encoding.ASCII.GetBytes("Introuvable"), "text/plain")
        End If
    End Sub

    Private Sub Ecrire(flux As Stream, statut As String, corps As Byte(), type As String)
        Dim entete As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & statut & vbCrLf & "Content-Type: " & type & vbCrLf & "Content-Length: " & corps.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        flux.Write(entete, 0, entete.Length)
        flux.Write(corps, 0, corps.Length)
        flux.Flush()
    End Sub

    'Lit l'en-tête d'une demande jusqu'à la ligne vide
    Private Function LireEntete(flux As Stream) As List(Of String)
        Dim octets As New List(Of Byte)
        Do Until octets.Count >= 4 AndAlso octets(octets.Count - 1) = 10 AndAlso octets(octets.Count - 3) = 10
            Dim octet As Integer = flux.ReadByte()
            If octet = -1 Then
                Throw New IOException("Connexion fermée avant la fin de la demande")
            End If
            octets.Add(CByte(octet))
        Loop
        Return Encoding.ASCII.GetString(octets.ToArray()).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).ToList()
    End Function
End Class
