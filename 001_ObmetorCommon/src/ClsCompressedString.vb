Imports System.IO
Imports System.Text
Imports Ionic.Zip

''' <summary>
''' Texte compressé dans une archive zip chiffrée par la phrase de passe, écrit en base 64.
''' Compressed se lit après UnCompressed, UnCompressed après Compressed ; la phrase de passe se
''' donne avant l'un ou l'autre.
''' </summary>
Public Class ClsCompressedString

    Private ReadOnly encodageTexte As Encoding
    Private texte As String = String.Empty

    Public Property Passphrase As String = String.Empty

    Public Sub New(ByVal encodage As Encoding)
        encodageTexte = encodage
    End Sub

    Public Property UnCompressed As String
        Get
            Return texte
        End Get
        Set(ByVal value As String)
            texte = value
        End Set
    End Property

    ''' <summary>
    ''' Un texte qui n'est pas une archive de cette classe, ou une mauvaise phrase de passe, laisse
    ''' UnCompressed vide : les appelants le lisent alors comme du XML en clair.
    ''' </summary>
    Public Property Compressed As String
        Get
            Return Compresser(texte)
        End Get
        Set(ByVal value As String)
            texte = Decompresser(value)
        End Set
    End Property

    Private Function Compresser(ByVal valeur As String) As String
        Using zip As New ZipFile()
            zip.Password = Passphrase
            zip.Encryption = EncryptionAlgorithm.WinZipAes256
            zip.AddEntry("texte", encodageTexte.GetBytes(valeur))
            Dim flux As New MemoryStream()
            zip.Save(flux)
            Return Convert.ToBase64String(flux.ToArray())
        End Using
    End Function

    Private Function Decompresser(ByVal valeur As String) As String
        Try
            Using zip As ZipFile = ZipFile.Read(New MemoryStream(Convert.FromBase64String(valeur)))
                If zip("texte") Is Nothing Then Return String.Empty
                Dim flux As New MemoryStream()
                zip("texte").ExtractWithPassword(flux, Passphrase)
                Return encodageTexte.GetString(flux.ToArray())
            End Using
        Catch ex As FormatException
            Return String.Empty
        Catch ex As ZipException
            Return String.Empty
        End Try
    End Function

End Class
