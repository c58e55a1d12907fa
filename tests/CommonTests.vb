Imports System.IO
Imports Obmetor.Common
Imports Xunit

Public Class GzipTests

    <Fact>
    Public Sub FichierEtChaineFontLAllerRetour()
        Dim dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        Dim texte = "Paramètres de l'eau : pH 7,2 ; GH 8 °d" & vbCrLf & New String("x"c, 500)
        File.WriteAllText(Path.Combine(dossier, "a.txt"), texte, System.Text.Encoding.GetEncoding(1252))
        Assert.True(Gzip.CompresserFichier(Path.Combine(dossier, "a.txt"), Path.Combine(dossier, "a.gz")))
        Assert.True(Gzip.DecompresserFichier(Path.Combine(dossier, "a.gz"), Path.Combine(dossier, "b.txt")))
        Assert.Equal(texte, File.ReadAllText(Path.Combine(dossier, "b.txt"), System.Text.Encoding.GetEncoding(1252)))
        ' Les ressources (Obmetor.Database, Obmetor.Reports) sont des flux gzip ordinaires lus comme texte 1252.
        Dim flux As New MemoryStream()
        Using gz As New System.IO.Compression.GZipStream(flux, System.IO.Compression.CompressionMode.Compress, True)
            Dim octets = System.Text.Encoding.GetEncoding(1252).GetBytes(texte)
            gz.Write(octets, 0, octets.Length)
        End Using
        Dim compresse = System.Text.Encoding.GetEncoding(1252).GetString(flux.ToArray())
        Dim resultat As String = Nothing
        Assert.True(Gzip.DecompresserChaine(compresse, resultat))
        Assert.Equal(texte, resultat)
    End Sub

End Class
