Imports System.IO
Imports Obmetor.Common
Imports Xunit

''' <summary>
''' Each test writes through the Gzip helpers and compares what comes back with the text that went
''' in.
''' </summary>
Public Class GzipTests

    <Fact>
    Public Sub FichierEtChaineFontLAllerRetour()
        ' Each run gets its own random folder under the temp path, so files from other runs cannot
        ' interfere.
        Dim dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        ' The accents and the degree sign all exist in code page 1252. The 500 repeated characters
        ' give the compressor something to shrink.
        Dim texte = "Paramètres de l'eau : pH 7,2 ; GH 8 °d" & vbCrLf & New String("x"c, 500)
        ' The text is written and later read back in 1252, so the assert at 234 checks that the
        ' bytes survive compression and decompression.
        File.WriteAllText(Path.Combine(dossier, "a.txt"), texte, System.Text.Encoding.GetEncoding(1252))
        Assert.True(Gzip.CompresserFichier(Path.Combine(dossier, "a.txt"), Path.Combine(dossier, "a.gz")))
        Assert.True(Gzip.DecompresserFichier(Path.Combine(dossier, "a.gz"), Path.Combine(dossier, "b.txt")))
        Assert.Equal(texte, File.ReadAllText(Path.Combine(dossier, "b.txt"), System.Text.Encoding.GetEncoding(1252)))
        ' Les ressources (Obmetor.Database, Obmetor.Reports) sont des flux gzip ordinaires lus comme texte 1252.
        Dim flux As New MemoryStream()
        ' Passing True leaves flux open when the Using block disposes the GZipStream. That dispose
        ' writes the end of the gzip stream, which ToArray needs afterwards.
        Using gz As New System.IO.Compression.GZipStream(flux, System.IO.Compression.CompressionMode.Compress, True)
            Dim octets = System.Text.Encoding.GetEncoding(1252).GetBytes(texte)
            gz.Write(octets, 0, octets.Length)
        End Using
        ' The compressed bytes become a string, one 1252 character per byte. This is the form in
        ' which DecompresserChaine is given its input here.
        Dim compresse = System.Text.Encoding.GetEncoding(1252).GetString(flux.ToArray())
        Dim resultat As String = Nothing
        ' The text comes back through the ByRef argument, and the Boolean reports success.
        Assert.True(Gzip.DecompresserChaine(compresse, resultat))
        Assert.Equal(texte, resultat)
    End Sub

End Class

Public Class FonctionsCommunesTests

    <Fact>
    Public Sub DatesEnFormatFrancais()
        ' 5 March 2024 is written as day/month/year with two-digit day and month. A Date left at
        ' Nothing gives an empty string.
        Assert.Equal("05/03/2024", FonctionsCommunes.DateToString(New Date(2024, 3, 5)))
        Assert.Equal(String.Empty, FonctionsCommunes.DateToString(Nothing))
        Assert.Equal(New Date(2024, 3, 5), FonctionsCommunes.StringToDate("05/03/2024"))
        Assert.Equal(New Date(2024, 3, 5), FonctionsCommunes.StringToDate("2024-03-05 00:00:00"))
        ' Two fallbacks are shown: "5/3/24" is not read and gives 1 January 1800, while text that
        ' is no date gives today.
        Assert.Equal(New Date(1800, 1, 1), FonctionsCommunes.StringToDate("5/3/24"))
        Assert.Equal(Date.Today, FonctionsCommunes.StringToDate("pas une date"))
    End Sub

    <Fact>
    Public Sub DecoupChampsVersionLitLesChampsDuDonateur()
        Dim nom = "", prenom = "", email = "", serial = "", montant = "", dt = ""
        ' The markers follow one another with no separator and the input ends with EOF. The
        ' asserted order shows that P fills prenom and N fills nom.
        Assert.True(FonctionsCommunes.DecoupChampsVersion("P=ÉlodieN=MartinE=e@exemple.frS=A1B2M=15,50T=01/02/2024EOF", nom, prenom, email, serial, montant, dt))
        Assert.Equal({"Martin", "Élodie", "e@exemple.fr", "A1B2", "15,50", "01/02/2024"}, {nom, prenom, email, serial, montant, dt})
        ' Empty input returns False. Input that stops before the later markers throws instead of
        ' returning False.
        Assert.False(FonctionsCommunes.DecoupChampsVersion(String.Empty, nom, prenom, email, serial, montant, dt))
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() FonctionsCommunes.DecoupChampsVersion("P=ÉlodieN=Martin", nom, prenom, email, serial, montant, dt))
    End Sub

    <Fact>
    Public Sub RtfToTxtLitLeRtfEtRendLeTexteSimpleTelQuel()
        ' \'e2 is the RTF hex escape for â in the ansi code page. Plain text that is not RTF is
        ' returned unchanged.
        Assert.Equal("Jeune mâle", FonctionsCommunes.RtfToTxt("{\rtf1\ansi Jeune m\'e2le}"))
        Assert.Equal("Jeune mâle élevé à part", FonctionsCommunes.RtfToTxt("Jeune mâle élevé à part"))
    End Sub

    <Fact>
    Public Sub SeulsLesControlesValidesOuIndeterminesValidentLaFiche()
        Using fiche As New System.Windows.Forms.Form()
            Dim groupe As New System.Windows.Forms.GroupBox()
            Dim nom As New System.Windows.Forms.TextBox()
            Dim aquarium As New System.Windows.Forms.ComboBox()
            Dim inactif As New System.Windows.Forms.TextBox() With {.Enabled = False}
            groupe.Controls.Add(nom)
            fiche.Controls.AddRange({groupe, aquarium, inactif, New System.Windows.Forms.Label()})
            ' The disabled box keeps Erreur, yet the form is valid at 297, so disabled controls do
            ' not count. The label carries no status.
            FonctionsCommunes.SetStatus(inactif, ConstantesCommunes.StatusType.Erreur)
            FonctionsCommunes.SetStatus(aquarium, ConstantesCommunes.StatusType.Saisi)

            ' Champ obligatoire vide, puis saisie fausse, puis bonne saisie.
            FonctionsCommunes.SetStatus(nom, ConstantesCommunes.StatusType.Obligatoire)
            ' With one argument, SetStatus reads the status back. Obligatoire on an empty field
            ' reads as Incomplet, Invalide as Invalid, and Correct as Valid.
            Assert.Equal(ConstantesCommunes.StatusType.Incomplet, FonctionsCommunes.SetStatus(nom))
            Assert.False(FonctionsCommunes.AllControlsIsValid(fiche))
            FonctionsCommunes.SetStatus(nom, ConstantesCommunes.StatusType.Invalide)
            Assert.Equal(ConstantesCommunes.StatusType.Invalid, FonctionsCommunes.SetStatus(nom))
            Assert.False(FonctionsCommunes.AllControlsIsValid(fiche))
            FonctionsCommunes.SetStatus(nom, ConstantesCommunes.StatusType.Correct)
            Assert.Equal(ConstantesCommunes.StatusType.Valid, FonctionsCommunes.SetStatus(nom))
            ' The form passes only once nom, reached inside the GroupBox, is Valid.
            Assert.True(FonctionsCommunes.AllControlsIsValid(fiche))
        End Using
    End Sub

    <Fact>
    Public Sub AideEnLigneEtLiensSOuvrentParXdgOpenSousMono()
        ' xdg-open (xdg-utils) passe l'adresse au navigateur que nomme BROWSER : ici un script qui l'écrit.
        Dim dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        Dim recu = Path.Combine(dossier, "adresses.txt")
        Dim navigateur = Path.Combine(dossier, "navigateur.sh")
        ' Each call appends "argument count:first argument", so "1:" shows that the whole address
        ' arrived as a single argument.
        File.WriteAllText(navigateur, "#!/bin/sh" & vbLf & "echo ""$#:$1"" >> '" & recu & "'" & vbLf)
        ' The script must be executable for xdg-open to run it.
        Process.Start("chmod", "+x " & navigateur).WaitForExit()
        ' The browser is started asynchronously. attendre polls every 100 ms for up to 20 s until
        ' the file holds the given number of lines, then returns whatever lines exist, or an empty
        ' array.
        Dim attendre = Function(lignes As Integer)
                           Dim fin = Date.Now.AddSeconds(20)
                           While Date.Now < fin AndAlso Not (File.Exists(recu) AndAlso File.ReadAllLines(recu).Length >= lignes)
                               Threading.Thread.Sleep(100)
                           End While
                           Return If(File.Exists(recu), File.ReadAllLines(recu), New String() {})
                       End Function
        Dim ancien = Environment.GetEnvironmentVariable("BROWSER")
        Environment.SetEnvironmentVariable("BROWSER", navigateur)
        Try
            FonctionsCommunes.ExecuteShellWiki("Analyses_de_l'eau", String.Empty)
            ' Waiting for the first line before making the second call keeps the lines in call
            ' order.
            attendre(1)
            FonctionsCommunes.ExecuteShell("https://www.paypal.com/cgi-bin/webscr?item_name=Don PrideLio&amount=10", String.Empty)
            Assert.Equal({"1:http://wiki.site.example/wiki/index.php?title=Analyses_de_l'eau",
                          "1:https://www.paypal.com/cgi-bin/webscr?item_name=Don PrideLio&amount=10"}, attendre(2))
        Finally
            ' BROWSER is restored even when an assert fails.
            Environment.SetEnvironmentVariable("BROWSER", ancien)
        End Try
    End Sub

End Class
