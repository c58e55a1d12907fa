' Compresses and decompresses single files and code-page-1252 strings in gzip format, and packs or
' unpacks zip archives, through shared functions that each open their own streams. The gzip
' readers first take the expected uncompressed size from the stream's last four bytes. They then
' inflate in 100-byte chunks into memory, returning False if the output grows past that size. The
' gzip and string functions report failure as False, while the two zip extractors let exceptions
' reach the caller.
Imports System.IO
Imports System.Text
Imports Ionic.Zlib
Imports Ionic.Zip
Public Class Gzip

    Public Shared Function CompresserFichier(ByVal cheminSource As String, ByVal cheminDestination As String) As Boolean

        Try
            Dim FSource As New FileStream(cheminSource, FileMode.Open)
            ' VB array bounds are inclusive, so the buffer holds Length+1 bytes and one extra zero
            ' byte is compressed after the file's content; a 10-byte file gives 11 bytes of input.
            Dim ficSource(CInt(FSource.Length)) As Byte
            FSource.Read(ficSource, 0, CInt(FSource.Length))
            FSource.Close()
        
            FSource = New FileStream(cheminDestination, FileMode.Create)
            Dim compressed As New GZipStream(FSource, CompressionMode.Compress)
            compressed.Write(ficSource, 0, ficSource.Length)
            ' Closing the GZipStream finishes the compressed data and writes the gzip trailer.
            compressed.Close()

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Shared Function DecompresserFichier(ByVal cheminSource As String, ByVal cheminDestination As String) As Boolean

        Dim FSource As FileStream = Nothing
        Dim compressed As GZipStream = Nothing
        Try
            FSource = New FileStream(cheminSource, FileMode.Open)
            compressed = New GZipStream(FSource, CompressionMode.Decompress)

            Dim readBuffer(3) As Byte
            ' The gzip trailer ends with the uncompressed length modulo 2^32 in little-endian
            ' order; the position is rewound afterwards so inflation starts at the header.
            Dim i As Integer = FSource.Length - 4
            FSource.Position = i
            FSource.Read(readBuffer, 0, 4)
            FSource.Position = 0

            Dim size As Int32 = BitConverter.ToInt32(readBuffer, 0)

            Dim decompresse As New MemoryStream()
            Dim chunk(99) As Byte
            Dim nbLus As Integer = 0

            Do
                nbLus = compressed.Read(chunk, 0, chunk.Length)

                If nbLus = 0 Then
                    Exit Do
                End If
                decompresse.Write(chunk, 0, nbLus)
                ' Checked after each chunk, so the buffered output can pass size by up to one
                ' chunk before False is returned.
                If decompresse.Length > size Then
                    compressed.Close()
                    Return False
                End If

            Loop

            FSource = New FileStream(cheminDestination, FileMode.Create)
            ' Writes at most size-1 bytes, dropping the zero byte that CompresserFichier appended:
            ' for a 10-byte original the trailer says 11, so 10 bytes are written. GetBuffer can
            ' be longer than the data, hence the bound by Length as well.
            FSource.Write(decompresse.GetBuffer(), 0, CInt(Math.Min(CLng(size) - 1, decompresse.Length)))
            FSource.Flush()
            FSource.Close()
            compressed.Close()

            Return True

        Catch ex As Exception
            ' Each close has its own Try so a failure closing one stream still lets the other
            ' close.
            Try
                If FSource IsNot Nothing Then FSource.Close()
            Catch
            End Try
            Try
                If compressed IsNot Nothing Then compressed.Close()
            Catch
            End Try
            Return False
        End Try

    End Function

    Public Shared Function DecompresserChaine(ByVal Source As String, ByRef Destination As String) As Boolean
        Try
            ' Code page 1252 encodes each character as a single byte, so the string carries the
            ' compressed bytes directly; the same encoding turns the result back into text.
            Dim file() As Byte = System.Text.Encoding.GetEncoding(1252).GetBytes(Source)
            Dim FSource As New MemoryStream(file)
            Dim compressed As New GZipStream(FSource, CompressionMode.Decompress)

            Dim readBuffer(3) As Byte
            Dim i As Integer = FSource.Length - 4
            FSource.Position = i
            FSource.Read(readBuffer, 0, 4)
            FSource.Position = 0

            Dim size As Int32 = BitConverter.ToInt32(readBuffer, 0)
            FSource = Nothing
            file = Nothing

            Dim decompresse As New MemoryStream()
            Dim chunk(99) As Byte
            Dim nbLus As Integer = 0

            Do
                nbLus = compressed.Read(chunk, 0, chunk.Length)

                If nbLus = 0 Then
                    Exit Do
                End If
                decompresse.Write(chunk, 0, nbLus)
                If decompresse.Length > size Then
                    compressed.Close()
                    Return False
                End If
            Loop

            compressed.Close()
            compressed = Nothing
            ' Unlike the file version, every decompressed byte is kept, with no size-1 trim.
            Destination = Encoding.GetEncoding(1252).GetString(decompresse.GetBuffer(), 0, CInt(decompresse.Length))
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function CompressDirectory(ByVal Source As String, ByRef Destination As String) As Boolean
        Try
            Using zip As ZipFile = New ZipFile()
                ' The source path is stored under an "images" folder inside the archive.
                zip.AddItem(Source, "images")
                zip.Save(Destination)
            End Using
            Return True

        Catch exc1 As Exception
            ' After logging, the function ends with no Return, so it yields the Boolean default
            ' False.
            Console.Error.WriteLine("exception: {0}", exc1.ToString())
        End Try
    End Function
    Public Shared Function Compress2Files(ByVal Source1 As String, Source2 As String, ByRef Destination As String) As Boolean
        Try
            Using zip As ZipFile = New ZipFile()
                ' An empty directory path puts both files at the archive root.
                zip.AddFile(Source1, "")
                zip.AddFile(Source2, "")
                zip.Save(Destination)
            End Using
            Return True

        Catch exc1 As Exception
            Console.Error.WriteLine("exception: {0}", exc1.ToString())
        End Try
    End Function

    Public Shared Function DecompressDirectory(ByVal Source As String, ByRef Destination As String) As Boolean
        ' Errors reading or extracting propagate to the caller; existing files at Destination are
        ' overwritten.
        Using zip As ZipFile = ZipFile.Read(Source)
            Dim e As ZipEntry
            For Each e In zip
                e.Extract(Destination, ExtractExistingFileAction.OverwriteSilently)
            Next
        End Using
        Return True

    End Function
    Public Shared Function Decompress2Files(ByVal Source As String) As Boolean

        Using zip As ZipFile = ZipFile.Read(Source)
            Dim e As ZipEntry
            For Each e In zip

                ' Entries go to the current user's temporary directory, replacing same-named files
                ' there.
                e.Extract(My.Computer.FileSystem.SpecialDirectories.Temp, ExtractExistingFileAction.OverwriteSilently)

            Next
        End Using
        Return True

    End Function

End Class
