Imports System.IO
Imports System.Net
Imports System.Security.Cryptography.X509Certificates
Imports DalmeNia
Imports Xunit

<Collection("Serveur de remplacement")>
Public Class WebServerTests

    <Fact>
    Public Sub LaRechercheDImagesRendLesImagesDuDossierQuiCorrespondent()
        Dim donnees = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "images")).Parent.FullName
        For Each nom In {"Paracheirodon innesi 1.png", "paracheirodon_innesi_2.png", "Betta splendens.png"}
            Using image As New Bitmap(4, 3)
                image.Save(Path.Combine(donnees, "images", nom), Imaging.ImageFormat.Png)
            End Using
        Next
        ' https passe par le tunnel du serveur : ce test accepte son certificat, que README fait approuver
        Dim certificat As New X509Certificate2(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "certificat.pfx"), "")
        ServicePointManager.ServerCertificateValidationCallback = Function(s, c, ch, e) c.GetCertHashString() = certificat.GetCertHashString()
        Dim web = DalmeNiaTests.DemarrerServeur(donnees)
        Try
            Dim adresses = FonctionsDalmeNia.GetImagesFromGoogleParPage("Paracheirodon innesi", 0)
            Assert.Equal(2, adresses.Count)
            Using flux = FonctionsDalmeNia.GetFileInStream(adresses(1), Text.Encoding.UTF8, 5000), photo = Image.FromStream(flux)
                Assert.Equal(New Size(4, 3), photo.Size)
            End Using
        Finally
            web.Arreter()
            ServicePointManager.ServerCertificateValidationCallback = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub LaVerificationDeLicenceRefuseToujours()
        Dim web = DalmeNiaTests.DemarrerServeur(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName)
        Try
            Dim info As String = String.Empty
            Assert.Equal("False", PrideLio.FonctionsPrideLio.VerifyVersionOnline("donateur@example.org", "0123-4567-89AB", False, info))
            Assert.Equal(String.Empty, info)
        Finally
            web.Arreter()
        End Try
    End Sub

End Class
