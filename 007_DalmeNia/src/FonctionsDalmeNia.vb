Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml
Imports Obmetor

Public Class FonctionsDalmeNia
    'VERIFA CONNECTION
    Public Shared Function IsConnected() As Boolean
        Try
            Return GetFile("http://www.google.com", System.Text.Encoding.UTF8) <> String.Empty
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Shared Function GetMd5Hash(input As String) As [String]
        Using fluxFichier As New FileStream(input, FileMode.Open, FileAccess.Read)
            Using md5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
                Dim hash As Byte() = md5.ComputeHash(fluxFichier)
                ' step 2, convert byte array to hex string
                Dim sb As New StringBuilder(hash.Length * 2)
                For i As Integer = 0 To hash.Length - 1
                    sb.Append(hash(i).ToString("X2"))
                Next
                Return sb.ToString().ToUpper()
            End Using
        End Using
    End Function
    Public Shared Function VerifyMd5Hash(hash1 As String, hash2 As String) As Boolean
        ' Create a StringComparer an compare the hashes.
        Dim comparer As StringComparer = StringComparer.OrdinalIgnoreCase

        If comparer.Compare(hash1, hash2) = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Marked obsolete with the error flag, so any call to it fails to compile. It ignores
    ''' desactivationVersion and rappelMajVersion; otherwise its scan and filtering match
    ''' NbFichierAMettreAJourV2.
    ''' </summary>
    <Obsolete("Ne plus utiliser --> utiliser nbFichierAMettreAJourV2", True)>
    Public Shared Function NbFichierAMettreAJour(argument As String, demarrage As Boolean, chemin_installation As String, chemin_fichier_xml_maj As String, ByRef lstFichierATelecharger As List(Of String), ByRef nouvelleVersion As String) As Integer
        ' Any exception inside the Try, for example Item(0) being Nothing when a version tag is
        ' absent, ends the scan silently. The count of names collected so far is then returned.
        Try
            'Vérif internet
            If FonctionsDalmeNia.IsConnected() Then

                '-----VERIF MAJ----

                Dim document As New XmlDocument()
                Dim adr As String = GetFile(chemin_fichier_xml_maj, Encoding.UTF8)
                Dim version_webService As String = String.Empty
                document.LoadXml(adr)

                'liste des éléments
                Dim nodeListeFichierWebservice As XmlNodeList

                'récup version
                Dim NodeList = document.GetElementsByTagName("root")
                For Each node As XmlNode In NodeList
                    version_webService = node.InnerText
                Next

                If argument = "LOGICIEL" Then
                    nodeListeFichierWebservice = document.GetElementsByTagName("applicationVersion")

                    nouvelleVersion = nodeListeFichierWebservice.Item(0).InnerText
                ElseIf argument = "BDD" Then
                    nodeListeFichierWebservice = document.GetElementsByTagName("BDDVersion")

                    nouvelleVersion = nodeListeFichierWebservice.Item(0).InnerText
                Else
                    nouvelleVersion = String.Empty
                End If


                'récup tous les fichiers
                nodeListeFichierWebservice = document.GetElementsByTagName("fichier")

                'récupérer le nom de fichier à copier
                Dim nomFichier As String = String.Empty
                Dim md5Fichier As String = String.Empty
                For Each nodeFichierWebService As XmlNode In nodeListeFichierWebservice
                    'parcourir tous les éléments d'un fichier
                    Dim nodeListeElement As XmlNodeList = nodeFichierWebService.ChildNodes
                    For Each nodeElement As XmlNode In nodeListeElement
                        Select Case nodeElement.Name
                            Case "nom"
                                nomFichier = nodeElement.InnerText
                            Case "hash"
                                md5Fichier = nodeElement.InnerText
                        End Select
                    Next

                    If Not EstDansDossier(chemin_installation, nomFichier) Then
                        Continue For
                    End If

                    Dim estFichierBDD = FonctionsDalmeNia.IsFichierBDD(nomFichier)
                    'vérif si le fichier existe déjà avant la copie
                    If (Not estFichierBDD AndAlso argument = "LOGICIEL") OrElse
                        (estFichierBDD AndAlso argument = "BDD") OrElse
                        argument = "TOUT" OrElse argument = String.Empty Then

                        If File.Exists(chemin_installation & Path.DirectorySeparatorChar & nomFichier) Then
                            If Not FonctionsDalmeNia.VerifyMd5Hash(GetMd5Hash(chemin_installation + Path.DirectorySeparatorChar + nomFichier), md5Fichier) Then
                                lstFichierATelecharger.Add(nomFichier)
                                If demarrage Then
                                    Exit For
                                End If
                            End If
                        Else
                            lstFichierATelecharger.Add(nomFichier)
                            If demarrage Then
                                Exit For
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception

        End Try
        ' This line sits outside the Try, so the caller must pass an existing list. Names already
        ' in the list count toward the result.
        Return lstFichierATelecharger.Count
    End Function

    ''' <summary>
    ''' Renvoi le nombre de fichier à mettre à jour
    ''' </summary>
    ''' <param name="argument"></param>
    ''' <param name="demarrage"></param>
    ''' <param name="chemin_installation"></param>
    ''' <param name="chemin_fichier_xml_maj"></param>
    ''' <param name="lstFichierATelecharger"></param>
    ''' <param name="desactivationVersion"></param>
    ''' <param name="rappelMajVersion"></param>
    ''' <param name="nouvelleVersion"></param>
    ''' <returns></returns>
    Public Shared Function NbFichierAMettreAJourV2(argument As String, demarrage As Boolean, chemin_installation As String, chemin_fichier_xml_maj As String, ByRef lstFichierATelecharger As List(Of String), ByRef nouvelleVersion As String, ByRef desactivationVersion As String, ByRef rappelMajVersion As String) As Integer
        ' Returns 0 without touching the ByRef outputs when IsConnected fails or the manifest is
        ' empty, because LoadXml on an empty string throws and the Catch swallows it.
        Try
            'Vérif internet
            If FonctionsDalmeNia.IsConnected() Then

                '-----VERIF MAJ----

                Dim document As New XmlDocument()
                Dim adr As String = GetFile(chemin_fichier_xml_maj, Encoding.UTF8)
                Dim version_webService As String = String.Empty
                ' The manifest is read from chemin_fichier_xml_maj through GetFile. It needs a
                ' version tag chosen by argument, plus DesactivationVersion and RappelMajVersion,
                ' and any number of fichier elements, each holding nom and hash children.
                document.LoadXml(adr)

                'liste des éléments
                Dim nodeListeFichierWebservice As XmlNodeList

                'récup version
                Dim NodeList = document.GetElementsByTagName("root")
                ' Each root element's InnerText overwrites the previous one, so only the last one
                ' is kept.
                For Each node As XmlNode In NodeList
                    version_webService = node.InnerText
                Next

                ' These comparisons are case-sensitive. "LOGICIEL" reads applicationVersion, "BDD"
                ' reads BDDVersion, and any other value leaves nouvelleVersion empty. All three
                ' branches read the two other tags, so a manifest missing either tag stops the
                ' method at this point.
                If argument = "LOGICIEL" Then
                    nodeListeFichierWebservice = document.GetElementsByTagName("applicationVersion")

                    nouvelleVersion = nodeListeFichierWebservice.Item(0).InnerText

                    nodeListeFichierWebservice = document.GetElementsByTagName("DesactivationVersion")
                    desactivationVersion = nodeListeFichierWebservice.Item(0).InnerText

                    nodeListeFichierWebservice = document.GetElementsByTagName("RappelMajVersion")
                    rappelMajVersion = nodeListeFichierWebservice.Item(0).InnerText
                ElseIf argument = "BDD" Then
                    nodeListeFichierWebservice = document.GetElementsByTagName("BDDVersion")

                    nouvelleVersion = nodeListeFichierWebservice.Item(0).InnerText

                    nodeListeFichierWebservice = document.GetElementsByTagName("DesactivationVersion")
                    desactivationVersion = nodeListeFichierWebservice.Item(0).InnerText

                    nodeListeFichierWebservice = document.GetElementsByTagName("RappelMajVersion")
                    rappelMajVersion = nodeListeFichierWebservice.Item(0).InnerText
                Else
                    nouvelleVersion = String.Empty

                    nodeListeFichierWebservice = document.GetElementsByTagName("DesactivationVersion")
                    desactivationVersion = nodeListeFichierWebservice.Item(0).InnerText

                    nodeListeFichierWebservice = document.GetElementsByTagName("RappelMajVersion")
                    rappelMajVersion = nodeListeFichierWebservice.Item(0).InnerText
                End If


                'récup tous les fichiers
                nodeListeFichierWebservice = document.GetElementsByTagName("fichier")

                'récupérer le nom de fichier à copier
                Dim nomFichier As String = String.Empty
                Dim md5Fichier As String = String.Empty
                ' Each fichier element is matched against the installation folder and collected
                ' when it is missing locally or its MD5 differs from the manifest hash.
                For Each nodeFichierWebService As XmlNode In nodeListeFichierWebservice
                    'parcourir tous les éléments d'un fichier
                    Dim nodeListeElement As XmlNodeList = nodeFichierWebService.ChildNodes
                    ' Children are matched by exact element name. Other children are ignored.
                    For Each nodeElement As XmlNode In nodeListeElement
                        Select Case nodeElement.Name
                            Case "nom"
                                nomFichier = nodeElement.InnerText
                            Case "hash"
                                md5Fichier = nodeElement.InnerText
                        End Select
                    Next

                    ' Entries whose name resolves outside chemin_installation are skipped before
                    ' any file access.
                    If Not EstDansDossier(chemin_installation, nomFichier) Then
                        Continue For
                    End If

                    Dim estFichierBDD = FonctionsDalmeNia.IsFichierBDD(nomFichier)
                    'vérif si le fichier existe déjà avant la copie
                    If (Not estFichierBDD AndAlso argument = "LOGICIEL") OrElse
                        (estFichierBDD AndAlso argument = "BDD") OrElse
                        argument = "TOUT" OrElse argument = String.Empty Then

                        If File.Exists(chemin_installation & Path.DirectorySeparatorChar & nomFichier) Then
                            ' Hashes are compared case-insensitively, so a lower-case hex hash in
                            ' the manifest still matches the upper-case output of GetMd5Hash.
                            If Not FonctionsDalmeNia.VerifyMd5Hash(GetMd5Hash(chemin_installation + Path.DirectorySeparatorChar + nomFichier), md5Fichier) Then
                                lstFichierATelecharger.Add(nomFichier)
                                ' With demarrage set, the scan stops at the first file that needs
                                ' downloading. The caller then only learns whether an update
                                ' exists, not how many files are affected.
                                If demarrage Then
                                    Exit For
                                End If
                            End If
                        Else
                            lstFichierATelecharger.Add(nomFichier)
                            If demarrage Then
                                Exit For
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception

        End Try
        Return lstFichierATelecharger.Count
    End Function

    ''' <summary>
    ''' Every failure is reported as an empty string, including DNS errors, timeouts and HTTP error
    ''' statuses. IsConnected therefore also treats a reachable page with an empty body as offline.
    ''' </summary>
    Public Shared Function GetFile(adresse As String, encoding As Encoding) As String
        Try
            Dim proxy As WebProxy = Nothing
            ' A proxy is used only when the shared proxy address constant is non-empty. Its user,
            ' password and port come from the same constants class.
            If Not Common.ConstantesCommunes.PROXY_ADR = String.Empty Then
                proxy = New WebProxy(Common.ConstantesCommunes.PROXY_ADR, Common.ConstantesCommunes.PROXY_PORT)
                proxy.Credentials = New NetworkCredential(Common.ConstantesCommunes.PROXY_USER, Common.ConstantesCommunes.PROXY_PWD, "")
            End If

            Dim request As WebRequest = WebRequest.Create(adresse)
            If Not proxy Is Nothing Then
                request.Proxy = proxy
            End If

            'permet de limiter la recherche image à 10s
            request.Timeout = 10000
            Dim response As WebResponse = request.GetResponse()
            Dim dataStream As Stream = response.GetResponseStream()
            ' The body is decoded with the caller's encoding. Callers pass UTF8 for the manifest
            ' and the system default encoding for search pages.
            Dim reader As New StreamReader(dataStream, encoding)
            Dim responseFromServer As String = reader.ReadToEnd()
            reader.Close()
            response.Close()
            proxy = Nothing
            Return responseFromServer
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function


    ''' <summary>
    ''' The returned stream stays open and the caller must read and close it; the response is never
    ''' closed here. The timeout is in milliseconds, and Nothing is returned on any error.
    ''' </summary>
    Public Shared Function GetFileInStream(adresse As String, encoding As Encoding, timeout As Integer) As Stream
        Try
            Dim proxy As WebProxy = Nothing
            If Not Common.ConstantesCommunes.PROXY_ADR = String.Empty Then
                proxy = New WebProxy(Common.ConstantesCommunes.PROXY_ADR, Common.ConstantesCommunes.PROXY_PORT)
                proxy.Credentials = New NetworkCredential(Common.ConstantesCommunes.PROXY_USER, Common.ConstantesCommunes.PROXY_PWD, "")
            End If

            Dim request As WebRequest = WebRequest.Create(adresse)
            If Not proxy Is Nothing Then
                request.Proxy = proxy
            End If
            request.Timeout = timeout

            Dim dataStream As Stream = request.GetResponse().GetResponseStream()
            proxy = Nothing
            Return dataStream
        Catch ex As Exception
            Return Nothing
        End Try
    End Function


    'récupérer les images google
    <Obsolete("Utiliser la nouvelle méthode", True)>
    Public Shared Function GetImagesFromGoogle(search As String) As List(Of String)
        'récup page google
        Dim page As String = "https://www.google.com/search?tbm=isch&q=" & Uri.EscapeDataString(search) & "&surl=1"
        Dim lstImages As New List(Of String)()
        ' DoEvents keeps the UI message loop running around the blocking download.
        Application.DoEvents()
        Dim htmlgoogle As String = GetFile(page, System.Text.Encoding.[Default])
        Application.DoEvents()
        'traitement page html pour récupération des images
        Dim posDebut As Integer = 0
        Dim posFin As Integer = 0
        Dim image As String = String.Empty
        ' Each pass searches from the end of the previous match. The loop ends when no further
        ' start marker is found, or when a start marker has no closing marker after it.
        Do While posDebut <> -1
            posDebut = htmlgoogle.IndexOf("https://encrypted-", posFin)

            If posDebut <> -1 Then
                posFin = htmlgoogle.IndexOf(""" width=", posDebut)
                If posFin = -1 Then Exit Do

                image = htmlgoogle.Substring(posDebut, posFin - posDebut)
                ' Only the text after the last colon of the match is kept, and it is prefixed with
                ' the http scheme.
                lstImages.Add("http://" + image.Substring(image.LastIndexOf(":") + 1, image.Length - image.LastIndexOf(":") - 1))
                Application.DoEvents()
            End If
        Loop
        Return lstImages
    End Function


    'récupérer les images google
    Public Shared Function GetImagesBase64FromGoogleParPage(search As String, index As Integer) As List(Of Bitmap)

        Dim lstImages As New List(Of Bitmap)()
        ' WebBrowser is a Windows Forms control, so this method must run on an STA thread with a
        ' message loop. The DoEvents polling below supplies that loop.
        Dim webBrowser1 As New WebBrowser()

        ' The query string is concatenated unescaped, and index is passed as the start offset of
        ' the result page.
        webBrowser1.Navigate("https://www.google.com/search?hl=fr&num=100&site=imghp&tbm=isch&source=hp&q=" & search & "#hl=fr&q=" & search & "&tbas=0&tbm=isch&tbs=isz:l,itp:photo&start=" + index.ToString())
        Dim wb = New System.Net.WebClient()
        wb.DownloadString("https://www.google.com/search?hl=fr&num=100&site=imghp&tbm=isch&source=hp&q=" & search & "#hl=fr&q=" & search & "&tbas=0&tbm=isch&tbs=isz:l,itp:photo&start=" + index.ToString())

        Dim debuttemps As Date = Date.Now
        Dim ecarttemps As TimeSpan = DateTime.Now - debuttemps

        ' Polls for up to 30 seconds while pumping messages. On timeout the browser is disposed
        ' and the still-empty list is returned.
        While webBrowser1.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
            ecarttemps = DateTime.Now - debuttemps

            If ecarttemps.TotalMilliseconds > 30000 Then
                webBrowser1.Dispose()
                webBrowser1 = Nothing
                Return lstImages
            End If
        End While

        For Each elem As HtmlElement In webBrowser1.Document.Images
            Dim ex = elem.OuterHtml

            ' Only images whose markup carries inline base64 data are decoded. Images referenced
            ' by URL are skipped.
            If ex.IndexOf(";base64,") <> -1 Then
                ' The payload runs from just after the eight-character marker up to the next
                ' double quote. Line breaks and spaces are stripped before decoding.
                Dim imageBytes As Byte() = Convert.FromBase64String(ex.Substring(ex.IndexOf(";base64,") + 8, ex.IndexOf("""", ex.IndexOf(";base64,") + 8) - (ex.IndexOf(";base64,") + 8)).Replace(vbCr & vbLf, String.Empty).Replace(" ", String.Empty))
                Dim img As Bitmap
                ' The decoded image is copied into a new Bitmap because a Bitmap created from a
                ' stream depends on that stream. The copy stays valid after the MemoryStream is
                ' disposed.
                Using ms = New IO.MemoryStream(imageBytes), source As Image = Bitmap.FromStream(ms)
                    img = New Bitmap(source)
                End Using
                lstImages.Add(img)
            End If
        Next

        'traitement page html pour récupération des images
        Dim allhtml As String = webBrowser1.Document.Body.OuterHtml


        webBrowser1.Dispose()
        webBrowser1 = Nothing

        Return lstImages
    End Function

    'récupérer les images google
    Public Shared Function GetImagesNouvelleFromGoogleParPage(search As String, index As Integer) As List(Of String)

        Dim lstImages As New List(Of String)()
        Dim webBrowser1 As New WebBrowser()

        webBrowser1.Navigate("https://www.google.com/search?hl=fr&num=100&site=imghp&tbm=isch&source=hp&q=" & search & "#hl=fr&q=" & search & "&tbas=0&tbm=isch&tbs=isz:l,itp:photo&start=" + index.ToString())

        Dim debuttemps As Date = Date.Now
        Dim ecarttemps As TimeSpan = DateTime.Now - debuttemps

        While webBrowser1.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
            ecarttemps = DateTime.Now - debuttemps

            If ecarttemps.TotalMilliseconds > 30000 Then
                webBrowser1.Dispose()
                webBrowser1 = Nothing
                Return lstImages
            End If
        End While


        For Each elem As HtmlElement In webBrowser1.Document.Images
            Dim ex = elem.OuterHtml

            If ex.IndexOf("data-src=") <> -1 Then
                ' The offset of 10 skips the nine-character attribute name and its opening quote,
                ' and the value ends at the next double quote. For example, data-src="abc" yields
                ' abc.
                Dim value As String = ex.Substring(ex.IndexOf("data-src=") + 10, ex.IndexOf("""", ex.IndexOf("data-src=") + 10) - (ex.IndexOf("data-src=") + 10))
                lstImages.Add(value)
            End If
        Next

        webBrowser1.Dispose()
        webBrowser1 = Nothing

        Return lstImages
    End Function

    'récupérer les images google
    Public Shared Function GetImagesFromGoogleParPage(search As String, index As Integer) As List(Of String)
        'récup page google
        Dim page As String = "https://www.google.com/search?tbm=isch&start=" & index.ToString() & "&q=" & Uri.EscapeDataString(search) & "&surl=1"
        Dim lstImages As New List(Of String)()
        Dim htmlgoogle As String = GetFile(page, System.Text.Encoding.[Default])
        'traitement page html pour récupération des images
        Dim posDebut As Integer = 0
        Dim posTempDebut As Integer = 0
        Dim posFin As Integer = 0
        Dim image As String = String.Empty
        ' posFin decides where the next search starts. After a match it resumes at the previous
        ' end; when no end marker was found, it skips 25 characters past the previous start.
        Do While posDebut <> -1
            If posFin = -1 Then
                posDebut = htmlgoogle.IndexOf("gstatic.com/images?q=tbn", posDebut + 25)
            Else
                posDebut = htmlgoogle.IndexOf("gstatic.com/images?q=tbn", posFin)
            End If

            If posDebut <> -1 Then
                ' The image URL starts shortly before the thumbnail marker, so the scheme is
                ' searched from 25 characters earlier.
                posTempDebut = htmlgoogle.IndexOf("https://", posDebut - 25)

                ' When the first https found lies after the marker, the URL before the marker uses
                ' plain http instead.
                If posTempDebut > posDebut Then
                    posTempDebut = htmlgoogle.IndexOf("http://", posDebut - 25)
                End If

                ' When no scheme is found, posDebut becomes -1 and the outer loop ends.
                posDebut = posTempDebut

                'si pas d'img on sort
                If posDebut <> -1 Then
                    'on détermine la fin
                    posFin = htmlgoogle.IndexOf("""></a><font size=", posDebut)

                    ' Two different closing markups are tried in turn. A URL is kept only when one
                    ' of them follows the start.
                    If posFin = -1 Then
                        posFin = htmlgoogle.IndexOf("""/></div></a></td></tr><tr><td>", posDebut)
                    End If

                    If posFin <> -1 Then
                        image = htmlgoogle.Substring(posDebut, posFin - posDebut)
                        lstImages.Add(image)
                    End If
                End If
            End If
        Loop
        Return lstImages
    End Function

    'Fonction pour savoir si le fichier est un fichier de BDD
    Public Shared Function IsFichierBDD(nom As String) As Boolean
        ' Exactly one file name counts as the database file, compared without regard to case.
        ' NbFichierAMettreAJourV2 uses it to split database updates from application updates.
        If nom.ToLower() = "obmetor.database.dll" Then
            Return True
        Else
            Return False
        End If
    End Function

    'Vérifie que le fichier reste dans le dossier d'installation
    Private Shared Function EstDansDossier(dossier As String, nomFichier As String) As Boolean
        Try
            ' GetFullPath resolves ".." segments, and the trailing separator keeps a sibling
            ' folder such as C:\app2 from matching the base C:\app\.
            Dim baseComplet As String = Path.GetFullPath(dossier & Path.DirectorySeparatorChar)
            If Not baseComplet.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
                baseComplet &= Path.DirectorySeparatorChar
            End If
            Dim cible As String = Path.GetFullPath(dossier & Path.DirectorySeparatorChar & nomFichier)
            ' For example, dossier C:\app with name ..\x.dll resolves to C:\x.dll, which does not
            ' start with C:\app\, so the entry is rejected. Invalid path characters throw, and the
            ' Catch then returns False.
            Return cible.StartsWith(baseComplet, StringComparison.OrdinalIgnoreCase)
        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Creates missing parent folders first by recursing on the parent path. The recursion stops at
    ''' the first ancestor that already exists.
    ''' </summary>
    Public Shared Sub CreerRep(Chemin As String)
        If Not Directory.Exists(Chemin) Then
            CreerRep(Path.GetDirectoryName(Chemin))
            Directory.CreateDirectory(Chemin)
        End If
    End Sub


    Public Shared Function RunningPlatform() As PlatformID
        ' Any platform other than Unix or MacOSX, including Win32NT, is reported as Win32Windows.
        Select Case Environment.OSVersion.Platform
            Case PlatformID.Unix

                ' Well, there are chances MacOSX is reported as Unix instead of MacOSX.
                ' Instead of platform check, we'll do a feature checks (Mac specific root folders)
                If Directory.Exists("/Applications") AndAlso Directory.Exists("/System") AndAlso Directory.Exists("/Users") AndAlso Directory.Exists("/Volumes") Then
                    Return PlatformID.MacOSX
                Else
                    Return PlatformID.Unix
                End If
            Case PlatformID.MacOSX
                Return PlatformID.MacOSX
            Case Else
                Return PlatformID.Win32Windows
        End Select
    End Function

    ' Define executing platform
    Public Shared Function IsMonoExec() As Boolean
        ' The Mono runtime defines a type named Mono.Runtime, so its presence identifies Mono. On
        ' the .NET Framework the lookup returns Nothing.
        Return Type.GetType("Mono.Runtime") IsNot Nothing
    End Function

    ' Define executing platform
    Public Shared Function IsMonoWindows() As Boolean
        ' The answer depends only on RunningPlatform; IsMonoExec is not consulted. The two sibling
        ' methods below work the same way.
        If RunningPlatform() = PlatformID.Win32Windows Then
            Return True
        Else
            Return False
        End If

    End Function

    ' Define executing platform
    Public Shared Function IsMonoMacOS() As Boolean
        If RunningPlatform() = PlatformID.MacOSX Then
            Return True
        Else
            Return False
        End If
    End Function

    ' Define executing platform
    Public Shared Function IsMonoLinux() As Boolean
        If RunningPlatform() = PlatformID.Unix Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Shared Sub LogTrace(method As String, param As String)
        ' Appends one tab-separated line to log.txt in the application folder, creating the file
        ' if needed. I/O errors are not caught and propagate to the caller.
        File.AppendAllText(Application.StartupPath & Path.DirectorySeparatorChar & "log.txt", method & vbTab & param & vbNewLine)
    End Sub


End Class
