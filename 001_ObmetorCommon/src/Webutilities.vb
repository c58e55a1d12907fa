' Downloads web pages with WebClient and extracts image addresses from the HTML, either from img
' src attributes or from Google image search result pages. GetStreamFromUrl opens the response,
' GetHtml reads it into a string, and the image methods scan that string. Failures become Nothing,
' an empty string or False, not exceptions. Both network entry points replace the process-wide
' certificate validation callback before connecting.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports System.Net.Security

Imports System.Security.Cryptography.X509Certificates

<Obsolete("Ne plus utiliser", True)>
Public Class WebUtilities

    Public Shared Function ConvertToHighResGoogleUrl(url As String) As String

        Return String.Concat("http://", url.Substring(51))

    End Function

    <Obsolete("Utiliser la nouvelle méthode", True)>
    Public Shared Function GetAllImagesFromUrl(url As String) As List(Of String)

        Dim imageUrls As List(Of String) = New List(Of String)()

        ' Group 1 of each match holds the raw src value, with no quotes and not resolved against
        ' the page url, so relative paths stay relative.
        For Each match As Match In GetImageMatches(url)
            imageUrls.Add(match.Groups(1).Value)
        Next

        Return imageUrls

    End Function

    <Obsolete("Utiliser la nouvelle méthode", True)>
    Public Shared Function GetHtml(url As String) As String

        Try

            ' If GetStreamFromUrl returns Nothing, the StreamReader constructor throws and the
            ' Catch below returns an empty string; text is decoded with the system default code
            ' page.
            Using reader As StreamReader = New StreamReader(GetStreamFromUrl(url), Encoding.Default)

                Return reader.ReadToEnd()

            End Using


        Catch ex As Exception

            Return String.Empty

        End Try

    End Function

    <Obsolete("Utiliser la nouvelle méthode", True)>
    Private Shared Function GetImageMatches(url As String) As MatchCollection

        Dim html As String = GetHtml(url)

        ' IgnorePatternWhitespace makes the spaces here insignificant, so this matches <img ...
        ' src= with optional spacing and quote, capturing up to the next quote, whitespace or >.
        Dim regex As String = "< \s* img [^\>]* src \s* = \s* [\""\']? ( [^\""\'\s>]* )"

        Dim objRegEx As Regex = New Regex(regex, RegexOptions.IgnoreCase Or RegexOptions.IgnorePatternWhitespace)

        Return objRegEx.Matches(html)

    End Function

    <Obsolete("Utiliser la nouvelle méthode", True)>
    Public Shared Function GetImagesFromGoogle(search As String) As List(Of String)

        Dim url As String = "https://www.google.com/search?tbm=isch&q=" + Uri.EscapeDataString(search) + "&surl=1"


        Dim imageUrls As List(Of String) = New List(Of String)

        ' DoEvents lets the form process pending messages around the blocking download.
        Application.DoEvents()
        Dim html As String = GetHtml(url)
        Application.DoEvents()


        Dim firstIndex As Integer = 0
        Dim EndIndex As Integer = 0
        Dim imageToAdd As String = String.Empty

        ' Each pass searches from the end of the previous match, so the page is walked once; it
        ' stops when no further start marker exists or one has no closing quote-width marker.
        While firstIndex <> -1

            firstIndex = html.IndexOf("https://encrypted-", EndIndex)

            If firstIndex <> -1 Then

                EndIndex = html.IndexOf(Chr(34) & " width=", firstIndex)
                If EndIndex = -1 Then Exit While
                imageToAdd = html.Substring(firstIndex, EndIndex - firstIndex)

                imageUrls.Add("http://" + imageToAdd.Substring(imageToAdd.LastIndexOf(":") + 1, imageToAdd.Length - imageToAdd.LastIndexOf(":") - 1))

                Application.DoEvents()

            End If

        End While

        Return imageUrls

    End Function
    <Obsolete("Utiliser la nouvelle méthode", True)>
    Public Shared Function GetImagesFromGoogleParPage(search As String, index As Integer) As List(Of String)

        ' start is the result offset, and search is inserted URL-encoded.
        Dim url As String = "https://www.google.com/search?tbm=isch&start=" + index.ToString + "&q=" + Uri.EscapeDataString(search) + "&surl=1"


        Dim imageUrls As List(Of String) = New List(Of String)

        Application.DoEvents()
        Dim html As String = GetHtml(url)
        Application.DoEvents()


        Dim firstIndex As Integer = 0
        Dim EndIndex As Integer = 0
        Dim imageToAdd As String = String.Empty

        While firstIndex <> -1

            firstIndex = html.IndexOf("https://encrypted-", EndIndex)

            If firstIndex <> -1 Then

                EndIndex = html.IndexOf(Chr(34) & " width=", firstIndex)
                If EndIndex = -1 Then Exit While
                imageToAdd = html.Substring(firstIndex, EndIndex - firstIndex)

                imageUrls.Add("http://" + imageToAdd.Substring(imageToAdd.LastIndexOf(":") + 1, imageToAdd.Length - imageToAdd.LastIndexOf(":") - 1))

                Application.DoEvents()

            End If

        End While


        Return imageUrls


    End Function

    Public Shared Function AcceptAllCertifications(sender As Object, certification As X509Certificate, chain As X509Chain, sslPolicyErrors As SslPolicyErrors) As Boolean
        ' Accepts a server certificate only when SSL policy reported no errors.
        Return sslPolicyErrors = SslPolicyErrors.None
    End Function

    <Obsolete("Utiliser la nouvelle méthode", True)>
    Public Shared Function GetStreamFromUrl(url As String) As Stream

        Try
            ' The callback is global to ServicePointManager, so it also governs every later HTTPS
            ' request in the process.
            ServicePointManager.ServerCertificateValidationCallback = New System.Net.Security.RemoteCertificateValidationCallback(AddressOf WebUtilities.AcceptAllCertifications)
            ' The caller owns the returned stream and must dispose it.
            Return (New WebClient).OpenRead(url)

        Catch ex As Exception

            Return Nothing

        End Try

    End Function

    <Obsolete("Utiliser la nouvelle méthode", True)>
    Public Shared Function ValidUrl(url As String) As Boolean
        Try
            ServicePointManager.ServerCertificateValidationCallback = New System.Net.Security.RemoteCertificateValidationCallback(AddressOf WebUtilities.AcceptAllCertifications)
            ' Success only means the response stream opened; it is disposed without reading any
            ' content.
            Using (New WebClient).OpenRead(url)
                Return True
            End Using
        Catch exception1 As WebException
            ' WebException covers HTTP and connection failures; the next Catch maps any other
            ' error, such as a malformed url, to False.
            Return False
        Catch exception2 As Exception
            Return False
        End Try
    End Function

End Class
