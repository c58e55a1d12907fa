Imports System.IO
Imports System.IO.Compression
Imports System.Reflection

''' <summary>
''' Lit les données de référence compilées dans Obmetor.Database.dll.
''' </summary>
Public Class Database

    ''' <summary>
    ''' Charge l'assembly pathAssembly et renvoie le texte XML décompressé de sa ressource
    ''' (gzip, page de code par défaut), ou une chaîne vide si la ressource n'existe pas. Les erreurs
    ''' de chargement de l'assembly vont à l'appelant.
    ''' </summary>
    Public Shared Function ChargerRessouce(ByVal pathAssembly As String, ByVal ressource As String) As String
        Dim flux As Stream = Assembly.LoadFile(pathAssembly).GetManifestResourceStream(ressource)
        If flux Is Nothing Then Return String.Empty
        Using gz As New GZipStream(flux, CompressionMode.Decompress), lecteur As New StreamReader(gz, System.Text.Encoding.Default)
            Return lecteur.ReadToEnd()
        End Using
    End Function

End Class
