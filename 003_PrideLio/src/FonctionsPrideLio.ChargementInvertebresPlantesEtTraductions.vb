' Loads four embedded, compressed XML resources (crustaceans, plants, corals and invertebrates)
' into the matching tables of mainForm.BddTemp1, and converts language, sex and "undetermined"
' labels between the French form and the other cultures. Each loader follows the same path: it
' fetches the text through Database.ChargerRessouce, stops if that text is empty, parses it, and
' walks the record elements found by tag name. For each record it fills one DataRow from the child
' elements, adds the row while ignoring any failure to add it, and pumps the message loop. The
' *EnFrancais functions turn a label written in any of the four cultures into its French label.
' LangueTraduction and IndetermineeTraduction take those French labels and return the text for the
' current resources.
Option Strict On
Option Explicit On
Option Infer Off
Imports Obmetor.Common
Imports Obmetor.Database
Imports VelreTra

Partial Public Class FonctionsPrideLio

#Region "xml"

    ''' <summary>
    ''' Fonction de chargement du fichier xml Crustaces dans la table lstCrustaces de ObmetorBddTemporaire
    ''' </summary>
    ''' <remarks></remarks>
    Friend Shared Sub ChargerFichierCrustaces()

        Dim bddXml As New Xml.XmlDocument
        Dim TexteXml As String = String.Empty
        Dim nombreEnregistrements As Integer = 0

        'Chargement du fichier XML
        TexteXml = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Crustaces.xml.gzip")

        ' An empty resource text skips the whole load, so lstCrustaces keeps whatever rows it
        ' already had.
        If TexteXml <> String.Empty Then

            ' LoadXml throws on malformed text, and nothing in this method catches it, so the
            ' exception reaches the caller before any row is added.
            bddXml.LoadXml(TexteXml)
            TexteXml = Nothing
            'Lecture des noeuds
            Dim noeudListeCrustaces As Xml.XmlNodeList = bddXml.GetElementsByTagName("crustaces")
            Dim unCrustace As Crustace = New Crustace
            Dim noeudCrustaces As Xml.XmlNodeList
            Dim newRow1 As DataRow

            For Each noeudFiche As Xml.XmlNode In noeudListeCrustaces

                noeudCrustaces = noeudFiche.ChildNodes

                ' A fresh Crustace for each record means a record missing an element leaves that
                ' property at its default. Values from the previous record are never carried over.
                unCrustace = New Crustace

                For Each noeudCrustace As Xml.XmlNode In noeudCrustaces

                    ' Element names are lower-cased before matching, so "NomScientifique" and
                    ' "nomscientifique" both hit the same Case. Elements with any other name are
                    ' ignored.
                    Select Case noeudCrustace.Name.ToLower

                        Case "nomscientifique" : unCrustace.NomScientifique = noeudCrustace.InnerText

                        Case "taille" : unCrustace.Taille = noeudCrustace.InnerText

                        Case "tempmin" : unCrustace.TempMin = noeudCrustace.InnerText

                        Case "tempmax" : unCrustace.TempMax = noeudCrustace.InnerText

                        Case "origine" : unCrustace.Origine = noeudCrustace.InnerText

                        Case "alimentation" : unCrustace.Alimentation = noeudCrustace.InnerText

                        Case "reproduction" : unCrustace.Reproduction = noeudCrustace.InnerText

                        Case "utilite" : unCrustace.Utilite = noeudCrustace.InnerText

                        Case "particularite" : unCrustace.Particularite = noeudCrustace.InnerText

                        Case "auteuraquabase" : unCrustace.auteurAquabase = noeudCrustace.InnerText

                        ' The element carries only an identifier, and the stored value is a fixed
                        ' address prefix followed by that identifier text.
                        Case "urlaquabase" : unCrustace.urlAquabase = "http://www.aquabase.org/crustacea/view.php3?id=" & noeudCrustace.InnerText

                    End Select

                Next

                ' This outer Try covers NewRow and the column writes. If one of them fails, the
                ' record is skipped without being counted.
                Try

                    newRow1 = mainForm.BddTemp1.lstCrustaces.NewRow

                    ' Of the fields gathered above, only NomScientifique is written to the row. It
                    ' fills both nomSci and nomSciCommun, because crustaceans get no common-name
                    ' suffix here.
                    newRow1("nomSci") = unCrustace.NomScientifique
                    newRow1("nomSciCommun") = unCrustace.NomScientifique

                    ' A failed Add, for instance one rejected by a table constraint, is swallowed.
                    ' Execution still reaches the counter increment below, so a dropped row is
                    ' still counted.
                    Try
                        mainForm.BddTemp1.lstCrustaces.Rows.Add(newRow1)
                    Catch ex As Exception
                    End Try

                    newRow1 = Nothing

                    nombreEnregistrements += 1

                Catch ex As Exception

                End Try

                unCrustace = Nothing
                ' Calling DoEvents after each record keeps the window responsive during a long
                ' load. It also means other UI event handlers can run between two records while
                ' the table is only partly filled.
                System.Windows.Forms.Application.DoEvents()

            Next

            newRow1 = Nothing
            noeudCrustaces = Nothing
            bddXml = Nothing
            noeudListeCrustaces = Nothing

        End If


    End Sub

    ''' <summary>
    ''' Lecture du fichier xml des plantes de la tables lstPlantes de ObmetorBddTemporaire
    ''' </summary>
    ''' <remarks></remarks>
    Friend Shared Sub ChargerFichierPlantes()

        Dim bddXml As New Xml.XmlDocument
        Dim TexteXml As String = String.Empty


        'Chargement du fichier XML
        TexteXml = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Plantes.xml.gzip")

        ' As with crustaceans, an empty resource text leaves lstPlantes untouched.
        If TexteXml <> String.Empty Then

            bddXml.LoadXml(TexteXml)
            TexteXml = Nothing

            'Lecture des noeuds
            Dim noeudListePlantes As Xml.XmlNodeList = bddXml.GetElementsByTagName("plantes")
            Dim noeudPlantes As Xml.XmlNodeList
            Dim newRow3 As DataRow

            For Each noeudFiche As Xml.XmlNode In noeudListePlantes

                noeudPlantes = noeudFiche.ChildNodes

                ' The row is created before its children are read. Any column whose element is
                ' absent or empty therefore stays DBNull rather than zero or "".
                newRow3 = mainForm.BddTemp1.lstPlantes.NewRow

                For Each noeudPlante As Xml.XmlNode In noeudPlantes

                    Select Case noeudPlante.Name.ToLower

                        ' Plants use the element name "nomscientifique", while corals and
                        ' invertebrates use "nomsci".
                        Case "nomscientifique" : newRow3("nomSci") = noeudPlante.InnerText

                        ' Up to ten common names are joined into one text. The first filled name is
                        ' added without a separator and the others with ", ", so nomc1 "A" and nomc2 "B" give
                        ' "A, B". This relies on nomCommun starting empty, since a DBNull column
                        ' gives "" through ToString.
                        Case "nomc1", "nomc2", "nomc3", "nomc4", "nomc5", "nomc6", "nomc7", "nomc8", "nomc9", "nomc10"

                            If Not noeudPlante.InnerText = String.Empty Then

                                If newRow3("nomCommun").ToString <> String.Empty Then
                                    newRow3("nomCommun") = newRow3("nomCommun").ToString & ", " & noeudPlante.InnerText
                                Else
                                    newRow3("nomCommun") = newRow3("nomCommun").ToString & noeudPlante.InnerText
                                End If

                            End If

                        Case "tempmin"

                            If Not noeudPlante.InnerText = String.Empty Then
                                ' The XML writes decimals with a point. That point is replaced by
                                ' the current culture's separator because CDbl parses using the
                                ' current culture: under a French culture "24.5" becomes "24,5"
                                ' and yields 24.5, and under a culture that already uses "." the
                                ' text is unchanged. Non-numeric text makes CDbl throw, and this
                                ' is not caught here, so it ends the whole load.
                                newRow3("tempMin") = CDbl(noeudPlante.InnerText.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If

                        Case "tempmax"

                            If Not noeudPlante.InnerText = String.Empty Then
                                newRow3("tempMax") = CDbl(noeudPlante.InnerText.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If

                        Case "phmin"

                            If Not noeudPlante.InnerText = String.Empty Then
                                ' pH and GH bounds use the same point-to-separator conversion. An
                                ' empty element leaves the column DBNull instead of writing 0.
                                newRow3("pHMin") = CDbl(noeudPlante.InnerText.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If

                        Case "phmax"

                            If Not noeudPlante.InnerText = String.Empty Then
                                newRow3("pHMax") = CDbl(noeudPlante.InnerText.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If

                        Case "ghmin"

                            If Not noeudPlante.InnerText = String.Empty Then
                                newRow3("GHMin") = CDbl(noeudPlante.InnerText.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If

                        Case "ghmax"

                            If Not noeudPlante.InnerText = String.Empty Then
                                newRow3("GHMax") = CDbl(noeudPlante.InnerText.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                            End If

                    End Select

                Next

                ' nomSciCommun is the display label. With nomSci "X" and nomCommun "A, B" it
                ' becomes "X (A, B)". Without any common name it is just the scientific name, or
                ' DBNull if nomscientifique was missing too.
                If newRow3("nomCommun").ToString = String.Empty Then
                    newRow3("nomSciCommun") = newRow3("nomSci")
                Else
                    newRow3("nomSciCommun") = newRow3("nomSci").ToString & " (" & newRow3("nomCommun").ToString & ")"
                End If


                Try
                    ' A row that cannot be added is silently dropped, and the loop moves on to the
                    ' next plant.
                    mainForm.BddTemp1.lstPlantes.Rows.Add(newRow3)
                Catch ex As Exception
                End Try


                newRow3 = Nothing
                System.Windows.Forms.Application.DoEvents()

            Next

            newRow3 = Nothing
            noeudPlantes = Nothing
            bddXml = Nothing
            noeudListePlantes = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Lecture du fichier xml des Coraux de la tables lstCoraux de ObmetorBddTemporaire
    ''' </summary>
    ''' <remarks></remarks>
    Friend Shared Sub ChargerFichierCoraux()

        Dim bddXml As New Xml.XmlDocument
        Dim TexteXml As String = String.Empty
        Dim noeudListe As Xml.XmlNodeList
        Dim noeud As Xml.XmlNodeList
        Dim newRow1 As DataRow

        'Chargement du fichier XML
        TexteXml = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Coraux.xml.gzip")

        ' An empty resource text skips the load and leaves lstCoraux as it was.
        If TexteXml <> String.Empty Then

            bddXml.LoadXml(TexteXml)
            TexteXml = Nothing

            'Lecture des noeuds
            noeudListe = bddXml.GetElementsByTagName("coraux")

            For Each noeudFiche As Xml.XmlNode In noeudListe

                noeud = noeudFiche.ChildNodes

                ' For corals only the "nomsci" element is read. All other child elements are
                ' ignored, and every other column of the row keeps its default.
                newRow1 = mainForm.BddTemp1.lstCoraux.NewRow

                For Each noeudCorail As Xml.XmlNode In noeud

                    Select Case noeudCorail.Name.ToLower


                        Case "nomsci" : newRow1("nomSci") = noeudCorail.InnerText


                    End Select

                Next

                Try
                    ' As in the other loaders, a failure while adding the row drops only this
                    ' coral, and loading continues.
                    mainForm.BddTemp1.lstCoraux.Rows.Add(newRow1)
                Catch ex As Exception
                End Try


                newRow1 = Nothing
                System.Windows.Forms.Application.DoEvents()

            Next

            newRow1 = Nothing
            noeud = Nothing
            bddXml = Nothing
            noeudListe = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Lecture du fichier xml des Invertebres de la tables lstInvertebres de ObmetorBddTemporaire
    ''' </summary>
    ''' <remarks></remarks>
    Friend Shared Sub ChargerFichierInvertebres()

        Dim bddXml As New Xml.XmlDocument
        Dim TexteXml As String = String.Empty


        'Chargement du fichier XML
        TexteXml = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Invertebres.xml.gzip")

        ' An empty resource text skips the load and leaves lstInvertebres as it was.
        If TexteXml <> String.Empty Then

            bddXml.LoadXml(TexteXml)
            TexteXml = Nothing

            'Lecture des noeuds
            Dim noeudListeInvertebres As Xml.XmlNodeList = bddXml.GetElementsByTagName("invertebres")
            Dim noeudInvertebres As Xml.XmlNodeList
            Dim newRow3 As DataRow


            For Each noeudFiche As Xml.XmlNode In noeudListeInvertebres

                noeudInvertebres = noeudFiche.ChildNodes

                newRow3 = mainForm.BddTemp1.lstInvertebres.NewRow

                For Each noeudInvertebre As Xml.XmlNode In noeudInvertebres

                    ' Invertebrates carry a single "nomcommun" element, not the numbered list used
                    ' for plants, so its text is stored as is.
                    Select Case noeudInvertebre.Name.ToLower

                        Case "nomsci" : newRow3("nomSci") = noeudInvertebre.InnerText

                        Case "nomcommun" : newRow3("nomCommun") = noeudInvertebre.InnerText

                    End Select

                Next

                ' This builds the same "scientific (common)" label as for plants. When nomcommun
                ' is absent or empty, the label falls back to nomSci alone.
                If newRow3("nomCommun").ToString = String.Empty Then
                    newRow3("nomSciCommun") = newRow3("nomSci")
                Else
                    newRow3("nomSciCommun") = newRow3("nomSci").ToString & " (" & newRow3("nomCommun").ToString & ")"
                End If

                Try
                    mainForm.BddTemp1.lstInvertebres.Rows.Add(newRow3)
                Catch ex As Exception
                End Try


                newRow3 = Nothing
                System.Windows.Forms.Application.DoEvents()

            Next

            newRow3 = Nothing
            noeudInvertebres = Nothing
            bddXml = Nothing
            noeudListeInvertebres = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Permet de savoir si une des langues du menu est identique à une langue de recherche (xml)
    ''' </summary>
    ''' <param name="langue">Retourne la langue classique</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function LangueEnFrancais(ByVal langue As String) As String

        ' For each language key, the label rm.GetString gives is fetched in all four cultures.
        ' This lets a language name saved under any interface language be recognised.
        Dim francaisFrancais As String = rm.GetString("francais", ConstantesCommunes.CULTURE_FRENCH)
        Dim francaisEnglais As String = rm.GetString("francais", ConstantesCommunes.CULTURE_ENGLISH)
        Dim francaisPortugais As String = rm.GetString("francais", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim francaisEspagnol As String = rm.GetString("francais", ConstantesCommunes.CULTURE_SPANISH)

        Dim anglaisFrancais As String = rm.GetString("anglais", ConstantesCommunes.CULTURE_FRENCH)
        Dim anglaisEnglais As String = rm.GetString("anglais", ConstantesCommunes.CULTURE_ENGLISH)
        Dim anglaisPortugais As String = rm.GetString("anglais", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim anglaisEspagnol As String = rm.GetString("anglais", ConstantesCommunes.CULTURE_SPANISH)

        Dim espagnolFrancais As String = rm.GetString("espagnol", ConstantesCommunes.CULTURE_FRENCH)
        Dim espagnolEnglais As String = rm.GetString("espagnol", ConstantesCommunes.CULTURE_ENGLISH)
        Dim espagnolPortugais As String = rm.GetString("espagnol", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim espagnolEspagnol As String = rm.GetString("espagnol", ConstantesCommunes.CULTURE_SPANISH)

        Dim portugaisFrancais As String = rm.GetString("portugais", ConstantesCommunes.CULTURE_FRENCH)
        Dim portugaisEnglais As String = rm.GetString("portugais", ConstantesCommunes.CULTURE_ENGLISH)
        Dim portugaisPortugais As String = rm.GetString("portugais", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim portugaisEspagnol As String = rm.GetString("portugais", ConstantesCommunes.CULTURE_SPANISH)


        ' Both sides are lower-cased, so matching ignores case. The English-culture label for
        ' "anglais", for example, returns the French-culture label for "anglais". The Cases are
        ' tried in order, so if one label were shared by two keys the earlier Case would win. Text
        ' matching no label is returned unchanged, and a Nothing argument throws on ToLower.
        Select Case langue.ToLower

            Case francaisFrancais.ToLower, francaisEnglais.ToLower, francaisPortugais.ToLower, francaisEspagnol.ToLower

                Return francaisFrancais

            Case anglaisFrancais.ToLower, anglaisEnglais.ToLower, anglaisPortugais.ToLower, anglaisEspagnol.ToLower

                Return (anglaisFrancais)

            Case portugaisFrancais.ToLower, portugaisEnglais.ToLower, portugaisPortugais.ToLower, portugaisEspagnol.ToLower

                Return portugaisFrancais

            Case espagnolFrancais.ToLower, espagnolEnglais.ToLower, espagnolPortugais.ToLower, espagnolEspagnol.ToLower

                Return espagnolFrancais

            Case Else

                Return langue

        End Select


    End Function

    ''' <summary>
    ''' Traduction des langues pour les affichages et rapports
    ''' </summary>
    ''' <param name="langueTexte"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function LangueTraduction(ByVal langueTexte As String) As String


        ' Only the French-culture labels are recognised here, which matches what LangueEnFrancais
        ' returns. The result comes from My.Resources, so it follows that resource culture. A
        ' label in any other language passes through unchanged. Each Case calls rm.GetString again
        ' until one matches.
        Select Case langueTexte.ToLower

            Case rm.GetString("francais", ConstantesCommunes.CULTURE_FRENCH).ToLower

                Return My.Resources.francais

            Case rm.GetString("anglais", ConstantesCommunes.CULTURE_FRENCH).ToLower

                Return My.Resources.anglais

            Case rm.GetString("portugais", ConstantesCommunes.CULTURE_FRENCH).ToLower

                Return My.Resources.portugais

            Case rm.GetString("espagnol", ConstantesCommunes.CULTURE_FRENCH).ToLower

                Return My.Resources.espagnol

            Case Else

                Return langueTexte

        End Select

    End Function

    ''' <summary>
    ''' Test de si le sexe est indéterminée
    ''' </summary>
    ''' <param name="indetermine"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function IndetermineEnFrancais(ByVal indetermine As String) As String


        Dim indetermineFrancais As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_FRENCH)
        Dim indetermineEnglais As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_ENGLISH)
        Dim indeterminePortugais As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim indetermineEspagnol As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_SPANISH)


        Select Case indetermine.ToLower

            ' Besides the four culture labels, the fixed text "=== Indéterminé(e) ===" is also
            ' accepted, compared case-insensitively. Either way the French label is returned.
            Case indetermineFrancais.ToLower, indetermineEnglais.ToLower, indeterminePortugais.ToLower, indetermineEspagnol.ToLower, "=== Indéterminé(e) ===".ToLower

                Return indetermineFrancais

            Case Else

                Return indetermine

        End Select


    End Function

    ''' <summary>
    ''' Traduction des indetermine pour les affichages et rapports
    ''' </summary>
    ''' <param name="indetermineTexte">indetermine en francais</param>
    ''' <returns>indetermine traduit en fonction de My.Resources.Culture.Name</returns>
    ''' <remarks></remarks>
    Public Shared Function IndetermineeTraduction(ByVal indetermineTexte As String) As String


        Select Case indetermineTexte.ToLower

            ' The input is expected in the French form produced by IndetermineEnFrancais or
            ' SexeEnFrancais, or as the fixed "=== Indéterminé(e) ===" text. Both give the current
            ' resource label, and anything else is returned unchanged.
            Case rm.GetString("indetermine", ConstantesCommunes.CULTURE_FRENCH).ToLower, "=== Indéterminé(e) ===".ToLower

                Return My.Resources.indetermine

            Case Else

                Return indetermineTexte

        End Select


    End Function

    ''' <summary>
    ''' Retourne le sexe en français, quelle que soit la langue du texte reçu
    ''' </summary>
    ''' <param name="sexe">Sexe de l'animal</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function SexeEnFrancais(ByVal sexe As String) As String

        ' All twelve labels (three keys in four cultures) are read on every call, before any
        ' comparison takes place.
        Dim maleFrancais As String = rm.GetString("male", ConstantesCommunes.CULTURE_FRENCH)
        Dim maleEnglais As String = rm.GetString("male", ConstantesCommunes.CULTURE_ENGLISH)
        Dim malePortugais As String = rm.GetString("male", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim maleEspagnol As String = rm.GetString("male", ConstantesCommunes.CULTURE_SPANISH)

        Dim femelleFrancais As String = rm.GetString("femelle", ConstantesCommunes.CULTURE_FRENCH)
        Dim femelleEnglais As String = rm.GetString("femelle", ConstantesCommunes.CULTURE_ENGLISH)
        Dim femellePortugais As String = rm.GetString("femelle", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim femelleEspagnol As String = rm.GetString("femelle", ConstantesCommunes.CULTURE_SPANISH)

        Dim indetermineFrancais As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_FRENCH)
        Dim indetermineEnglais As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_ENGLISH)
        Dim indeterminePortugais As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim indetermineEspagnol As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_SPANISH)

        ' Case-insensitive matching that tries male first, then female, then undetermined. A sex
        ' written in any of the four cultures comes back as the French label for the same key.
        ' Unrecognised text, such as a value already empty, is returned as given.
        Select Case sexe.ToLower

            Case maleFrancais.ToLower, maleEnglais.ToLower, maleEspagnol.ToLower, malePortugais.ToLower

                Return maleFrancais

            Case femelleFrancais.ToLower, femelleEnglais.ToLower, femelleEspagnol.ToLower, femellePortugais.ToLower

                Return femelleFrancais

            Case indetermineFrancais.ToLower, indetermineEnglais.ToLower, indetermineEspagnol.ToLower, indeterminePortugais.ToLower, "=== Indéterminé(e) ===".ToLower

                Return indetermineFrancais

            Case Else

                Return sexe

        End Select


    End Function

#End Region

End Class
