' Fills three in-memory DataTables on the main form with species data parsed from XML text that
' Database.ChargerRessouce reads out of compressed resources in the common database file. Fish and
' axolotls come from the same fish resource. The fish loader keeps every record, while the axolotl
' loader keeps only records whose first field is ambystoma mexicanum. Snails come from their own
' resource. Each loader treats every element of one tag name as a record, maps its children by
' lower-cased name onto row columns, builds a display name, adds the row and pumps the Windows
' message queue before the next record. The loaders append without clearing their tables, so a
' repeated call adds the records again unless the table rejects them.
Imports System.Xml
Imports System.Globalization
Imports Obmetor.Common
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.FenetreSelection
Imports Obmetor.Database
Imports VelreTra

Partial Public Class FonctionsPrideLio

#Region "Fonctions et procédures"

    ''' <summary>
    ''' Charge le fichier poissons.xml.gzip depuis la ressource compilée
    ''' </summary>
    Friend Shared Sub ChargerFichierPoissons()

        Dim xmlDoc As New XmlDocument
        Dim nomPoisson As XmlNode
        Dim caractPoisson As XmlNode
        Dim charact As String
        Dim drLigneTemp As DataRow

        ' An empty string here means nothing was read, and the whole sub then does nothing,
        ' leaving the table as it was.
        Dim chargementPoissons As String = Obmetor.Database.Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Poissons.xml.gzip")
        If chargementPoissons <> "" Then
            xmlDoc.LoadXml(chargementPoissons)
            ' The source text is dropped once parsed, so the document holds the only copy during
            ' the loop.
            chargementPoissons = Nothing
            ' Every element named poissons, at any depth, is one species record, and its direct
            ' children are the fields.
            Dim xNde As XmlNodeList = xmlDoc.GetElementsByTagName("poissons")
            Dim xNdheChild As XmlNodeList
            For Each nomPoisson In xNde
                xNdheChild = nomPoisson.ChildNodes
                ' A fresh row starts with columns set to DBNull, whose ToString is an empty
                ' string. The tests on nomCommun below rely on that to detect the first common
                ' name.
                drLigneTemp = mainForm.BddTemp1.lstPoissons.NewRow()
                For Each caractPoisson In xNdheChild
                    ' Lower-casing makes tag matching case-insensitive. Children with any other
                    ' name fall through the Select and are ignored.
                    charact = caractPoisson.Name.ToLower()
                    Select Case charact
                        Case "nomscientifique"
                            drLigneTemp("nomSci") = caractPoisson.InnerText
                        ' Up to fifteen common-name fields are joined in document order, and empty
                        ' ones are skipped. For example, nomc1 Guppy, an empty nomc2 and nomc3
                        ' Million fish give "Guppy, Million fish".
                        Case "nomc1", "nomc2", "nomc3", "nomc4", "nomc5", "nomc6", "nomc7", "nomc8", "nomc9", "nomc10", "nomc11", "nomc12", "nomc13", "nomc14", "nomc15"
                            If caractPoisson.InnerText <> "" Then
                                ' On the first name, concatenating to the empty DBNull text stores
                                ' the name alone, with no leading separator.
                                If drLigneTemp("nomCommun").ToString = "" Then
                                    drLigneTemp("nomCommun") = drLigneTemp("nomCommun").ToString + caractPoisson.InnerText
                                Else
                                    drLigneTemp("nomCommun") = drLigneTemp("nomCommun").ToString + ", " + caractPoisson.InnerText
                                End If
                            End If
                        ' A value CDbl cannot read makes it throw, and nothing in this loop
                        ' catches that. The exception leaves the sub, so later records are not
                        ' loaded, while rows already added stay in the table.
                        Case "tempmin"
                            If caractPoisson.InnerText <> "" Then
                                ' The dot is swapped for the current culture's decimal
                                ' separator, since CDbl parses with that culture. For
                                ' example, "24.5" becomes "24,5" under a comma culture and is read
                                ' as 24.5. The same applies to every range value below.
                                drLigneTemp("tempMin") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If
                        Case "tempmax"
                            If caractPoisson.InnerText <> "" Then
                                drLigneTemp("tempMax") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If
                        Case "phmin"
                            If caractPoisson.InnerText <> "" Then
                                drLigneTemp("pHMin") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If
                        Case "phmax"
                            If caractPoisson.InnerText <> "" Then
                                drLigneTemp("pHMax") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If
                        Case "ghmin"
                            If caractPoisson.InnerText <> "" Then
                                drLigneTemp("GHMin") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If
                        Case "ghmax"
                            If caractPoisson.InnerText <> "" Then
                                drLigneTemp("GHMax") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If

                    End Select
                Next

                ' The display column is the scientific name alone, or the scientific name followed
                ' by the common names in brackets, e.g. "Poecilia reticulata (Guppy, Million
                ' fish)".
                If drLigneTemp("nomCommun").ToString = "" Then
                    drLigneTemp("nomSciCommun") = drLigneTemp("nomSci")
                Else
                    drLigneTemp("nomSciCommun") = drLigneTemp("nomSci").ToString + " (" + drLigneTemp("nomCommun").ToString + ")"
                End If

                ' on ajoute notre ligne à notre DataTable
                Try
                    ' If the table refuses the row, for instance through a constraint, the row is
                    ' dropped without notice and loading moves on to the next record. The DoEvents
                    ' call after it lets user input and other handlers run between records, so
                    ' they may see a partly filled table.
                    mainForm.BddTemp1.lstPoissons.Rows.Add(drLigneTemp)
                Catch ex As Exception

                End Try

                ' le fameux Application.DoEvents
                System.Windows.Forms.Application.DoEvents()
                drLigneTemp = Nothing
            Next
            ' Clearing these references lets the parsed XML be collected once the loop ends, and
            ' the rows stay in the table.
            drLigneTemp = Nothing
            xNdheChild = Nothing
            xmlDoc = Nothing
            xNde = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Charge les axolotls depuis le fichier poissons.xml.gzip de la ressource compilée
    ''' </summary>
    Friend Shared Sub ChargerFichierAxolotls()

        ' Everything below mirrors ChargerFichierPoissons except the scientific-name filter and
        ' the target table.
        Dim xmlDoc As New XmlDocument
        Dim nomPoisson As XmlNode
        Dim caractPoisson As XmlNode
        Dim charact As String
        Dim drLigneTemp As DataRow

        ' le fichier est compressé
        Dim chargementPoissons As String = Obmetor.Database.Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Poissons.xml.gzip")
        If chargementPoissons <> "" Then
            xmlDoc.LoadXml(chargementPoissons)
            chargementPoissons = Nothing
            ' The same poissons records as in the fish loader are scanned again, after a second
            ' full parse of the resource.
            Dim xNde As XmlNodeList = xmlDoc.GetElementsByTagName("poissons")
            Dim xNdheChild As XmlNodeList
            For Each nomPoisson In xNde
                xNdheChild = nomPoisson.ChildNodes
                ' Only the first child is tested, so the scientific name must be the first field
                ' of each record. Matching ignores case and trailing spaces, so "Ambystoma
                ' Mexicanum " matches, but a leading space does not. A record with no children
                ' makes xNdheChild(0) Nothing, and the call throws, ending the load.
                If xNdheChild(0).InnerText.ToLower.TrimEnd = "ambystoma mexicanum" Then
                    ' The fields of a matching record are mapped exactly as in the fish loader,
                    ' including the culture-aware decimal parsing and the joined common names.
                    drLigneTemp = mainForm.BddTemp1.lstAxolotls.NewRow()
                    For Each caractPoisson In xNdheChild
                        charact = caractPoisson.Name.ToLower
                        Select Case charact
                            Case "nomscientifique"
                                drLigneTemp("nomSci") = caractPoisson.InnerText
                            Case "nomc1", "nomc2", "nomc3", "nomc4", "nomc5", "nomc6", "nomc7", "nomc8", "nomc9", "nomc10", "nomc11", "nomc12", "nomc13", "nomc14", "nomc15"
                                If caractPoisson.InnerText <> "" Then
                                    If drLigneTemp("nomCommun").ToString = "" Then
                                        drLigneTemp("nomCommun") = drLigneTemp("nomCommun").ToString + caractPoisson.InnerText
                                    Else
                                        drLigneTemp("nomCommun") = drLigneTemp("nomCommun").ToString + ", " + caractPoisson.InnerText
                                    End If
                                End If
                            Case "tempmin"
                                If caractPoisson.InnerText <> "" Then
                                    drLigneTemp("tempMin") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                                End If
                            Case "tempmax"
                                If caractPoisson.InnerText <> "" Then
                                    drLigneTemp("tempMax") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                                End If
                            Case "phmin"
                                If caractPoisson.InnerText <> "" Then
                                    drLigneTemp("pHMin") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                                End If
                            Case "phmax"
                                If caractPoisson.InnerText <> "" Then
                                    drLigneTemp("pHMax") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                                End If
                            Case "ghmin"
                                If caractPoisson.InnerText <> "" Then
                                    drLigneTemp("GHMin") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                                End If
                            Case "ghmax"
                                If caractPoisson.InnerText <> "" Then
                                    drLigneTemp("GHMax") = CDbl(caractPoisson.InnerText.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                                End If

                        End Select
                    Next

                    If drLigneTemp("nomCommun").ToString = "" Then
                        drLigneTemp("nomSciCommun") = drLigneTemp("nomSci")
                    Else
                        drLigneTemp("nomSciCommun") = drLigneTemp("nomSci").ToString + " (" + drLigneTemp("nomCommun").ToString + ")"
                    End If

                    ' on ajoute notre ligne à notre DataTable
                    Try
                        ' As in the fish loader, a row the table rejects is skipped silently.
                        ' DoEvents runs for every record, whether it matched or not.
                        mainForm.BddTemp1.lstAxolotls.Rows.Add(drLigneTemp)
                    Catch ex As Exception

                    End Try
                End If

                ' le fameux Application.DoEvents
                System.Windows.Forms.Application.DoEvents()
                drLigneTemp = Nothing
            Next
            drLigneTemp = Nothing
            xNdheChild = Nothing
            xmlDoc = Nothing
            xNde = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Charge le fichier escargots.xml.gzip depuis la ressource compilée
    ''' </summary>
    Friend Shared Sub ChargerFichierEscargots()

        Dim xmlDoc As New XmlDocument
        Dim nomEscargot As XmlNode
        Dim caractEscargot As XmlNode
        Dim charact As String
        Dim drLigneTemp As DataRow
        ' Counts the records whose row was built, including rows the table then refused, because
        ' the inner Catch absorbs the Add failure before the increment.
        Dim cptr As Integer = 0

        Dim chargementEscargots As String = Obmetor.Database.Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Escargots.xml.gzip")
        If chargementEscargots <> "" Then
            xmlDoc.LoadXml(chargementEscargots)
            chargementEscargots = Nothing
            ' Each element named escargots is one snail record, and its children are the fields.
            Dim xNde As XmlNodeList = xmlDoc.GetElementsByTagName("escargots")
            Dim escargot As New Escargot
            Dim xNdheChild As XmlNodeList
            For Each nomEscargot In xNde
                xNdheChild = nomEscargot.ChildNodes
                ' A new Escargot for each record keeps values from the previous record from
                ' carrying over when a tag is missing.
                escargot = New Escargot
                For Each caractEscargot In xNdheChild
                    charact = caractEscargot.Name.ToLower()
                    Select Case charact
                        Case "nomscientifique"
                            escargot.NomScientifique = caractEscargot.InnerText
                        Case "taille"
                            escargot.Taille = caractEscargot.InnerText
                        Case "tempmin"
                            escargot.TempMin = caractEscargot.InnerText
                        Case "tempmax"
                            escargot.TempMax = caractEscargot.InnerText
                        Case "origine"
                            escargot.Origine = caractEscargot.InnerText
                        Case "respiration"
                            escargot.Respiration = caractEscargot.InnerText
                        Case "reproduction"
                            escargot.Reproduction = caractEscargot.InnerText
                        Case "utilite"
                            escargot.Utilite = caractEscargot.InnerText
                        Case "particularite"
                            escargot.Particularite = caractEscargot.InnerText
                        Case "auteuraquabase"
                            escargot.auteurAquabase = caractEscargot.InnerText
                        Case "urlaquabase"
                            ' Only the id is stored in the XML, and the full page address is
                            ' formed by appending that text to a fixed prefix.
                            escargot.urlAquabase = "http://www.aquabase.org/shell/view.php3?id=" + caractEscargot.InnerText
                    End Select
                Next

                ' dernier traitement
                Try
                    ' Only the scientific name reaches the row, written to both nomSci and
                    ' nomSciCommun, because snails have no common names here. The other parsed
                    ' properties stay on the Escargot object, which is released after this block.
                    ' Any failure while building the row, such as a missing column, is caught by
                    ' the outer Try and skips that record silently.
                    drLigneTemp = mainForm.BddTemp1.lstEscargots.NewRow()
                    drLigneTemp("nomSci") = escargot.NomScientifique
                    drLigneTemp("nomSciCommun") = escargot.NomScientifique

                    ' on ajoute notre ligne à notre DataTable
                    Try
                        mainForm.BddTemp1.lstEscargots.Rows.Add(drLigneTemp)
                    Catch ex As Exception

                    End Try
                    drLigneTemp = Nothing
                    ' Runs even when Add failed, since the inner Catch has already handled that
                    ' failure.
                    cptr += 1
                Catch ex As Exception

                End Try

                escargot = Nothing
                ' le fameux Application.DoEvents
                System.Windows.Forms.Application.DoEvents()
            Next
            drLigneTemp = Nothing
            xNdheChild = Nothing
            xmlDoc = Nothing
            xNde = Nothing
        End If


    End Sub

#End Region


End Class
