Imports System.Threading
Imports DalmeNia.FonctionsDalmeNia
Imports Obmetor.Common.ConstantesCommunes
Imports PrideLio.FonctionsPrideLio
Imports Obmetor.Common.FonctionsCommunes
Imports PrideLio.Presentation
Imports System.Xml
Imports System.Text

''' <summary>
''' Shows the program's news text in a rich-text box, fetched off the interface thread and written
''' back through a delegate. Load runs one of two modes. In last-news mode it downloads from the
''' address already in inputNewsUrl. Otherwise it first reads a news index file, keeps the first
''' news entry in the News table and takes that entry's url before downloading. On close, last-news
''' mode saves inputNewsVersion as the last news shown. The form also offers a donation link, an
''' email link and opening of links found in the news text.
''' </summary>
Public NotInheritable Class NewsForm
    Inherits FormBase
    Implements IFormBase

    ''' <summary>
    ''' Compared with MODE_DERNIERE_NEWS in both Load and FormClosed, so it must hold its value
    ''' before the form loads.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Written to the derniereNewsAffichee option on close, only in last-news mode.
    ''' </summary>
    Public inputNewsVersion As String = String.Empty
    ''' <summary>
    ''' Read by AppelRecupNews on the worker thread; the index branch of Load overwrites it before
    ''' starting that thread.
    ''' </summary>
    Public inputNewsUrl As String = String.Empty

    ''' <summary>
    ''' Carries the downloaded text from the worker thread to the form's thread, since the text box
    ''' may only be changed there.
    ''' </summary>
    Public Delegate Sub AfficherTexteNewsDelegate(ByVal texteAfficher As String)

    Private Sub NewsForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If inputModeOuverture = MODE_DERNIERE_NEWS Then
            ' Options row 0 is assumed to exist; the saved version is then written to disk.
            mainForm.Bdd1.Options.Rows(0).Item("derniereNewsAffichee") = inputNewsVersion
            EnregistrerBaseDeDonnees()
        End If
    End Sub

    Private Sub NewsForm_HelpRequested(ByVal sender As Object, ByVal hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Journal_des_modifications_(ChangeLog)", String.Empty)
    End Sub

    Private Sub NewsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.txtNews.BackColor = GetColorTheme()

        If inputModeOuverture = MODE_DERNIERE_NEWS Then
            If IsConnected() Then
                ' Recherche et affichage des news (changelogs)

                Dim ChildThread As Thread

                Try
                    ' The download runs on its own thread so that Load returns without waiting on
                    ' the network.
                    ChildThread = New Thread(AddressOf AppelRecupNews)
                    ChildThread.Priority = ThreadPriority.Normal
                    'Ligne qui lance le thread

                    ChildThread.Start()
                Catch ex As ThreadAbortException

                End Try
            End If
        Else
            Dim url As String = String.Empty
            Dim dateNews As String = String.Empty
            Dim versionNews As String = String.Empty
            Try
                If IsConnected() Then
                    Dim xmlFichierNews As New XmlDocument
                    Dim texte As String = String.Empty

                    xmlFichierNews.LoadXml(GetFile("http://www.site.example/pridelio/PrideLio/News/news_v3.20.4.1.xml", Encoding.UTF8))
                    Dim listeRoot As XmlNodeList = xmlFichierNews.GetElementsByTagName("root")
                    For Each elemRoot As XmlNode In listeRoot
                        texte = elemRoot.InnerText
                    Next elemRoot


                    ' If the index has no newsVersion element, Item(0) is Nothing and InnerText
                    ' throws, which lands in the error message below.
                    Dim listeVersion As XmlNodeList = xmlFichierNews.GetElementsByTagName("newsVersion")
                    versionNews = listeVersion.Item(0).InnerText

                    Dim listeElem As XmlNodeList

                    listeElem = xmlFichierNews.GetElementsByTagName("news")

                    ' The table is cleared first, so Rows(0) further down is always the entry read
                    ' from this index.
                    mainForm.BddTemp1.Tables("News").Clear()
                    For Each elemRoot As XmlNode In listeElem
                        Dim listeSousElements As XmlNodeList
                        listeSousElements = elemRoot.ChildNodes
                        For Each nodeSe As XmlNode In listeSousElements
                            ' A missing url or date child leaves that value an empty string.
                            Select Case nodeSe.Name
                                Case "url"
                                    url = nodeSe.InnerText
                                Case "date"
                                    dateNews = nodeSe.InnerText
                            End Select
                        Next nodeSe

                        mainForm.BddTemp1.Tables("News").Rows.Add(url, dateNews)
                        ' Only the first news element is read; later entries are skipped.
                        Exit For
                    Next elemRoot

                    ' With no news element the table is empty, Rows(0) throws and the error text
                    ' is shown instead.
                    inputNewsUrl = mainForm.BddTemp1.Tables("News").Rows(0).Item("url").ToString()

                    If IsConnected() Then
                        ' Recherche et affichage des news (changelogs)
                        Dim ChildThread As Thread

                        Try
                            ChildThread = New Thread(AddressOf AppelRecupNews)
                            ChildThread.Priority = ThreadPriority.Normal
                            'Ligne qui lance le thread

                            ChildThread.Start()
                        Catch ex As ThreadAbortException

                        End Try
                    End If
                End If

            Catch ex As Exception
                ' The three line breaks push the message down from the top of the box.
                Me.txtNews.Text = Chr(13) & Chr(10) & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "                 Erreur lors de la récupération des nouveautés..."
            End Try
        End If
    End Sub

    Private Sub BtnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing here needs reloading, so the interface method does no work.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements IFormBase.RefreshData
    End Sub

    Private Sub LblEmail_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblEmail.LinkClicked
        MailMe()
    End Sub

    Private Sub PictureBoxDon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pictureBoxDon.Click
        Dim builder As New StringBuilder()
        Dim randomInstance = New Random()
        Dim legal As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789"
        Dim randomNumber As Integer
        ' Builds 20 characters, each picked from the 36 letters and digits, because Next(0, 36)
        ' returns 0 to 35.
        For iterator As Integer = 1 To 20
            randomNumber = randomInstance.Next(0, legal.Length)
            builder.Append(legal.Substring(randomNumber, 1))
        Next
        ' The random text goes in the custom field and the chosen amount goes in the amount field
        ' of the donation page address.
        ExecuteShell("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=contact@site.example&item_name=Don PrideLio&currency_code=EUR&notify_url=http://www.site.example/paypal/ipn.php&custom=" & builder.ToString & "&return=http://www.site.example/paypal/thankyou.php&cancel_return=http://www.site.example/paypal/cancel.php&rm=2&no_note=0&cbt=Retourner sur le site Obmetor&no_shipping=1&lc=FR&amount=" & NumericUpDown1.Value.ToString, "")
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. If the download fails, a one-line RTF error document is shown
    ''' instead, so the box is still filled.
    ''' </summary>
    Private Sub AppelRecupNews()
        Dim texte As String = String.Empty
        Try
            texte = GetFile(inputNewsUrl, Encoding.UTF8)
        Catch ex As Exception
            texte = "{\rtf1\ansi Erreur de chargement\par}"
        End Try

        Try
            Dim AfficherTexteNews As AfficherTexteNewsDelegate = New AfficherTexteNewsDelegate(AddressOf Me.AfficherTextNewsFunction)
            If FonctionsCommunes.IsMonoExec() Then
                ' Sous Mono, Load (qui lance ce fil) et l'affichage de la fiche se font pendant la création de son handle,
                ' avant que Mono ne retienne le fil de la fiche : Invoke afficherait alors le texte depuis ce fil-ci, pendant
                ' que la fiche s'affiche. BeginInvoke le passe toujours au fil de la fiche, EndInvoke en attend la fin.
                Me.EndInvoke(Me.BeginInvoke(AfficherTexteNews, texte))
            Else
                ' Invoke blocks this thread until the form's thread has set the text.
                Me.Invoke(AfficherTexteNews, texte)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AfficherTextNewsFunction(ByVal texteAfficher As String)
        ' Setting Rtf throws on text that is not valid RTF. That exception comes back through
        ' Invoke and is swallowed by the worker's empty Catch.
        Me.txtNews.Rtf = texteAfficher
    End Sub

    Private Sub txtNews_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles txtNews.LinkClicked
        Try
            Dim lien As Uri = Nothing
            ' Only absolute http, https and mailto links are opened; any other link text is
            ' ignored without a message.
            If Uri.TryCreate(e.LinkText, UriKind.Absolute, lien) AndAlso _
                (lien.Scheme = Uri.UriSchemeHttp OrElse lien.Scheme = Uri.UriSchemeHttps OrElse lien.Scheme = Uri.UriSchemeMailto) Then
                ExecuteShell(lien.AbsoluteUri, "")
            End If
        Catch ex As Exception
            ' Only reached if the launch itself throws, for example when no browser or mail
            ' handler is set.
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
