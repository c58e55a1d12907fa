Imports Obmetor.Common
Imports DalmeNia

Partial Public Class FonctionsPrideLio

    ''' <summary>
    ''' Escapes the two characters that would break the XML of a record sent to the central base.
    ''' Any other text goes as it is.
    ''' </summary>
    Public Shared Function XmlTexte(ByVal valeur As Object) As String
        Return valeur.ToString.Replace("&", "&amp;").Replace("<", "&lt;")
    End Function

    ''' <summary>Envoi d'une fiche par mail</summary>
    Public Shared Sub EnvoiFiche(ByVal XmlFiche As String, Optional ByVal type As String = "", Optional ByVal versionActuelle As String = "")

        ' The three pieces start empty. An empty second or third piece is not sent, but the first
        ' piece is always sent, even when it is empty.
        Dim Fiche1 As String = String.Empty
        Dim Fiche2 As String = String.Empty
        Dim Fiche3 As String = String.Empty

        Try
            ' Encoding happens before cutting, so the lengths compared below are those of the
            ' encoded text. Characters such as "&" or "=" inside the record therefore cannot break
            ' the query string that each piece is appended to.
            XmlFiche = System.Web.HttpUtility.UrlEncode(XmlFiche)

            ' Select Case True runs the first Case whose condition holds. Encoded text of 5000
            ' characters gives pieces of 2000, 2000 and 1000, text of 3000 gives 2000 and 1000,
            ' and empty text matches no Case and leaves all three pieces empty.
            Select Case True
                Case XmlFiche.Length >= 4000
                    ' Both cut points are computed on the full text, so each can move back by one
                    ' or two characters. With "%" at index 1999, coupure1 becomes 1999, the first
                    ' piece holds 1999 characters and the second begins with that escape.
                    Dim coupure1 As Integer = PointCoupure(XmlFiche, 2000)
                    Dim coupure2 As Integer = PointCoupure(XmlFiche, 4000)
                    Fiche1 = XmlFiche.Substring(0, coupure1)
                    Fiche2 = XmlFiche.Substring(coupure1, coupure2 - coupure1)
                    Fiche3 = XmlFiche.Substring(coupure2)
                Case XmlFiche.Length >= 2000 AndAlso XmlFiche.Length < 4000
                    Dim coupure As Integer = PointCoupure(XmlFiche, 2000)
                    Fiche1 = XmlFiche.Substring(0, coupure)
                    Fiche2 = XmlFiche.Substring(coupure)
                Case XmlFiche.Length > 0 AndAlso XmlFiche.Length < 2000
                    Fiche1 = XmlFiche
            End Select

            ' The type picks the receiving script. Only the three named types also pass
            ' versionActuelle; any other value, including the default empty string, goes to the
            ' generic script without a version.
            Select Case type
                Case "magasin"
                    FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFicheMagasin.php?fiche=" & Fiche1 & "&version=" & versionActuelle, System.Text.Encoding.UTF8)
                Case "marque"
                    FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFicheMarque.php?fiche=" & Fiche1 & "&version=" & versionActuelle, System.Text.Encoding.UTF8)
                Case "nourriture"
                    FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFicheNourriture.php?fiche=" & Fiche1 & "&version=" & versionActuelle, System.Text.Encoding.UTF8)
                Case Else
                    FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFiche.php?fiche=" & Fiche1, System.Text.Encoding.UTF8)
            End Select
        Catch ex As Exception
        End Try

        ' Each piece is sent in its own Try, so a failed send of one piece does not stop the next,
        ' and no failure reaches the caller. The pieces go out as separate requests, in the order
        ' 1, 2, 3.
        Try
            If Fiche2 <> String.Empty Then
                Select Case type
                    Case "magasin"
                        FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFicheMagasin.php?fiche=" & Fiche2 & "&version=" & versionActuelle, System.Text.Encoding.UTF8)
                    Case "marque"
                        FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFicheMarque.php?fiche=" & Fiche2 & "&version=" & versionActuelle, System.Text.Encoding.UTF8)
                    Case "nourriture"
                        FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFicheNourriture.php?fiche=" & Fiche2 & "&version=" & versionActuelle, System.Text.Encoding.UTF8)
                    Case Else
                        FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFiche.php?fiche=" & Fiche2, System.Text.Encoding.UTF8)
                End Select
            End If
        Catch ex As Exception
        End Try

        ' A third piece exists only for encoded text of 4000 characters or more, and it holds
        ' everything from the second cut to the end.
        Try
            If Fiche3 <> String.Empty Then
                Select Case type
                    Case "magasin"
                        FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFicheMagasin.php?fiche=" & Fiche3 & "&version=" & versionActuelle, System.Text.Encoding.UTF8)
                    Case "marque"
                        FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFicheMarque.php?fiche=" & Fiche3 & "&version=" & versionActuelle, System.Text.Encoding.UTF8)
                    Case "nourriture"
                        FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFicheNourriture.php?fiche=" & Fiche3 & "&version=" & versionActuelle, System.Text.Encoding.UTF8)
                    Case Else
                        FonctionsDalmeNia.GetFile("http://www.fiches-aquariophilie.example/webservices/mailFiche.php?fiche=" & Fiche3, System.Text.Encoding.UTF8)
                End Select
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Position de découpe ne coupant pas une séquence %XX</summary>
    Private Shared Function PointCoupure(ByVal texte As String, ByVal position As Integer) As Integer
        ' An escape produced by the encoding is "%" followed by two characters. If "%" is the last
        ' character before the cut, the cut moves back one so the whole escape goes to the next
        ' piece: in "ab%3C" a cut at 3 becomes 2.
        If position >= 1 AndAlso position <= texte.Length AndAlso texte(position - 1) = "%"c Then Return position - 1
        ' If "%" sits two characters before the cut, the escape would be split after its first
        ' digit, so in "ab%3C" a cut at 4 also becomes 2. A position outside the text fails both
        ' bounds tests and is returned unchanged.
        If position >= 2 AndAlso position <= texte.Length AndAlso texte(position - 2) = "%"c Then Return position - 2
        Return position
    End Function

    ''' <summary>Méthode permettant la lecture du paramétrage du logiciel</summary>
    Public Shared Sub LectureVersionDonateur()

        ' licence receives the decrypted licence text from VerifyVersionOffline through its ByRef
        ' parameter.
        Dim licence As String = String.Empty

        ' Vérification de la licence
        If VerifyVersionOffline(licence) Then
            Dim email As String = String.Empty, firstname As String = String.Empty, lastname As String = String.Empty, serial As String = String.Empty, activation As String = String.Empty, datefin As String = String.Empty
            ' The flag becomes True only when the licence check passes and its text also splits
            ' into fields; the field values are not used here. Every path assigns
            ' VERSION_DONATEUR, so a failed check clears an earlier True.
            If FonctionsCommunes.DecoupChampsVersion(licence, email, firstname, lastname, serial, activation, datefin) Then
                ConstantesCommunes.VERSION_DONATEUR = True
            Else
                ConstantesCommunes.VERSION_DONATEUR = False
            End If
        Else
            ConstantesCommunes.VERSION_DONATEUR = False
        End If
    End Sub

    ''' <summary>Méthode permettant de vérifier la version en ligne</summary>
    Public Shared Function VerifyVersionOnline(ByVal email As String, ByVal serial As String, ByVal enregistrement As Boolean, ByRef info As String) As String
        ' The result is one of three strings. "True" means accepted, "False" means the reply lacks
        ' the success marker, and "Erreur" means offline or a failed request, which lets
        ' VerifyVersionOffline tell an unreachable service from a refusal.
        If FonctionsDalmeNia.IsConnected Then
            Try
                Dim result As String = GetPageDonateur("http://www.fiches-aquariophilie.example/webservices/verify.php?email=" & email.Trim & "&serial=" & serial.Trim)
                ' GetPageDonateur turns any exception into "Erreur", so a failed request and a
                ' reply whose body is exactly "Erreur" take this same path.
                If result = "Erreur" Then Return "Erreur"
                If result.IndexOf("Registration successful") = -1 Then Return "False"

                ' The kept text runs from the first "Registration" to the end of the reply.
                ' Because the success marker contains that word, this start never falls after the
                ' marker: for the reply "OK Registration successful", info starts at index 3.
                info = result.Substring(result.IndexOf("Registration"), result.Length - result.IndexOf("Registration"))
                ' Only a registering call writes that same text, encrypted, to the licence file.
                ' VerifyVersionOffline passes False, so it only reads info back for comparison.
                If enregistrement Then
                    FonctionsCommunes.EncryptStringToFile(result.Substring(result.IndexOf("Registration"), result.Length - result.IndexOf("Registration")), ConstantesCommunes.CHEMIN_LOCAL_LICENCE, "LICENCE_KEY_PLACEHOLDER")
                End If

                Return "True"
            Catch ex As Exception
                MsgBox("Erreur lors de la vérification de la version donateur.", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                Return "Erreur"
            End Try
        Else
            Return "Erreur"
        End If
    End Function

    ''' <summary>Méthode permettant de vérifier la version en ligne</summary>
    Private Shared Function GetPageDonateur(ByVal address As String) As String
        Try
            ' The reply is decoded as ASCII, so any non-ASCII character in it comes back as "?",
            ' and the licence text compared or stored is that decoded form.
            Return FonctionsDalmeNia.GetFile(address, System.Text.Encoding.ASCII)
        Catch ex As Exception
            Return "Erreur"
        End Try
    End Function

    ''' <summary>Méthode permettant de vérifier la version donateur hors ligne</summary>
    Public Shared Function VerifyVersionOffline(ByRef infoOffline As String) As Boolean
        ' result starts False, so a verifyInternet value other than the three handled below leaves
        ' the licence refused.
        Dim result As Boolean

        ' The key in this code is a placeholder that DES refuses: the licence then reads as absent.
        Try
            infoOffline = FonctionsCommunes.DecryptFileToString(ConstantesCommunes.CHEMIN_LOCAL_LICENCE, "LICENCE_KEY_PLACEHOLDER")
        Catch ex As Exception
            ' A read or decrypt failure is not raised. infoOffline is cleared instead, and the
            ' caller receives that cleared value too.
            infoOffline = String.Empty
        End Try

        Dim email As String = String.Empty, firstname As String = String.Empty, lastname As String = String.Empty, serial As String = String.Empty, activation As String = String.Empty, datefin As String = String.Empty
        Dim infoOnline As String = String.Empty

        ' The stored licence must split into fields before anything else is checked; otherwise the
        ' result is False whether or not a connection exists.
        If FonctionsCommunes.DecoupChampsVersion(infoOffline, lastname, firstname, email, serial, activation, datefin) Then
            If FonctionsDalmeNia.IsConnected Then
                ' False is passed so nothing is rewritten, and infoOnline receives the text the
                ' server returns now.
                Dim verifyInternet As String = VerifyVersionOnline(email, serial, False, infoOnline)

                Select Case verifyInternet
                    Case "True"
                        ' When connected and accepted, the stored text must equal the server's
                        ' current text exactly, so a difference in any character refuses the
                        ' licence.
                        If infoOffline = infoOnline Then
                            result = True
                        Else
                            result = False
                        End If
                    Case "False"
                        result = False
                    ' "Erreur" accepts the local licence, so a failing or unreachable service does
                    ' not refuse a file that splits correctly. IsConnected is tested again inside
                    ' VerifyVersionOnline, and a connection dropping between the two tests also
                    ' lands here.
                    Case "Erreur"
                        result = True
                End Select
            Else
                ' Offline
                If lastname = String.Empty OrElse firstname = String.Empty OrElse email = String.Empty OrElse serial = String.Empty OrElse datefin = String.Empty Then
                    ' Offline, no server comparison is possible, so five fields must be non-empty
                    ' and serial must be exactly 20 characters. Activation is not checked.
                    result = False
                Else
                    If serial.Length = 20 Then
                        result = True
                    Else
                        result = False
                    End If
                End If
            End If
        Else
            result = False
        End If

        Return result
    End Function
End Class
