' Provides ordered lists of active brands, shops and foods, and fills those three tables from
' compressed XML resources. Each Get function runs three Select queries on one table of
' mainForm.Bdd1, then rearranges the widest result so rows with favoris='O' come first, with each
' group sorted by name. Each Charger sub reads one resource through Database.ChargerRessouce,
' walks the record elements of the XML and copies the known child elements into a VelreTra object.
' It then appends a new row, refreshes a row still at STATUT_INITIAL, or leaves a row with any
' other status untouched. The food loader looks up each brand name in the Marque table, so brands
' should be loaded first; otherwise every food gets numIdMarque 0.
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Database
Imports VelreTra
Imports System.IO.Compression
Imports System.Xml
Imports System.Web

Partial Public Class FonctionsPrideLio

    ''' <summary>
    ''' Returns the non-inactive brands with favourites first, then the rest, each group in name
    ''' order.
    ''' </summary>
    Friend Shared Function GetMarqueTrieeFavorisNom() As DataRow()

        Dim ArrFavoris As DataRow()
        Dim ArrAutres As DataRow()
        Dim Arr As DataRow()

        ' The favourite and non-favourite filters both exclude 'Inactif', so together they cover
        ' the same rows as the third query, as long as favoris holds only 'O', 'N' or NULL.
        ArrFavoris = mainForm.Bdd1.Marque.Select("statut<>'Inactif' and favoris='O'", "nom ASC")
        ArrAutres = mainForm.Bdd1.Marque.Select("statut<>'Inactif' and (favoris='N' or favoris is NULL)", "nom ASC")
        ' This query only sets the array's length to the number of active rows; its contents are
        ' overwritten by the two loops below.
        Arr = mainForm.Bdd1.Marque.Select("statut<>'Inactif'", "nom ASC")

        ' Favourites take the first slots. For example, with 2 favourites and 3 others, Arr(0) and
        ' Arr(1) get the favourites.
        For j As Integer = 0 To ArrFavoris.Length - 1
            Arr(j) = ArrFavoris(j)
        Next

        ' Non-favourites follow, offset by the favourite count; in the 2 + 3 example they fill
        ' Arr(2) to Arr(4).
        For j As Integer = 0 To ArrAutres.Length - 1
            Arr(ArrFavoris.Length + j) = ArrAutres(j)
        Next

        ArrFavoris = Nothing
        ArrAutres = Nothing

        Return Arr

    End Function

    ''' <summary>
    ''' Same favourites-first ordering as GetMarqueTrieeFavorisNom, applied to the Magasin table.
    ''' </summary>
    Friend Shared Function GetMagasinTrieeFavorisNom() As DataRow()

        Dim ArrFavoris As DataRow()
        Dim ArrAutres As DataRow()
        Dim Arr As DataRow()

        ArrFavoris = mainForm.Bdd1.Magasin.Select("statut<>'Inactif' and favoris='O'", "nom ASC")
        ArrAutres = mainForm.Bdd1.Magasin.Select("statut<>'Inactif' and (favoris='N' or favoris is NULL)", "nom ASC")
        Arr = mainForm.Bdd1.Magasin.Select("statut<>'Inactif'", "nom ASC")

        For j As Integer = 0 To ArrFavoris.Length - 1
            Arr(j) = ArrFavoris(j)
        Next

        For j As Integer = 0 To ArrAutres.Length - 1
            Arr(ArrFavoris.Length + j) = ArrAutres(j)
        Next

        ArrFavoris = Nothing
        ArrAutres = Nothing

        Return Arr

    End Function

    ''' <summary>
    ''' Same favourites-first ordering as GetMarqueTrieeFavorisNom, applied to the Nourriture table.
    ''' </summary>
    Friend Shared Function GetNourritureTrieeFavorisNom() As DataRow()

        Dim ArrFavoris As DataRow()
        Dim ArrAutres As DataRow()
        Dim Arr As DataRow()

        ArrFavoris = mainForm.Bdd1.Nourriture.Select("statut<>'Inactif' and favoris='O'", "nom ASC")
        ArrAutres = mainForm.Bdd1.Nourriture.Select("statut<>'Inactif' and (favoris='N' or favoris is NULL)", "nom ASC")
        Arr = mainForm.Bdd1.Nourriture.Select("statut<>'Inactif'", "nom ASC")

        For j As Integer = 0 To ArrFavoris.Length - 1
            Arr(j) = ArrFavoris(j)
        Next

        For j As Integer = 0 To ArrAutres.Length - 1
            Arr(ArrFavoris.Length + j) = ArrAutres(j)
        Next

        ArrFavoris = Nothing
        ArrAutres = Nothing

        Return Arr

    End Function

    ''' <summary>
    ''' Merges the brand list from the embedded Fabricants resource into the Marque table, one XML
    ''' record at a time.
    ''' </summary>
    Friend Shared Sub ChargerFichierMarques()

        'Mise à jour du fichier de données des marques

        Dim XMLdoc As New System.Xml.XmlDocument
        Dim unefabricantsNodes As XmlNodeList
        Dim fabricantsNodes As XmlNodeList

        ' The returned XML text is parsed whole by LoadXml below, so it must be one well-formed
        ' document.
        Dim fichierMarquesNew As String = Database.ChargerRessouce(FICHIER_DATABASE, "Obmetor.Database.Fabricants.xml.gzip")
        Dim nbDonneesTrouvesNew As Integer = 0
        Dim myRow As DataRow
        Dim tmpDonneesMAJ As Boolean = False
        Dim tmpDonneesExistantes As Boolean = True
        Dim maNewMarque As New VelreTra.Fabricant

        ' An empty resource means there is nothing to merge, and the table is left unchanged.
        If fichierMarquesNew = String.Empty Then
            Exit Sub
        End If

        XMLdoc.LoadXml(fichierMarquesNew)
        fichierMarquesNew = Nothing

        ' Each element named "fabricants" is treated as one brand record, and its child elements
        ' are its fields.
        fabricantsNodes = XMLdoc.GetElementsByTagName("fabricants")

        For Each unefabricantsNode As XmlNode In fabricantsNodes

            unefabricantsNodes = unefabricantsNode.ChildNodes

            ' A fresh object for each record keeps fields from the previous brand from carrying
            ' over when an element is missing.
            maNewMarque = New VelreTra.Fabricant

            ''lecture de toutes les propriétés de la marque
            For Each xn As XmlNode In unefabricantsNodes

                ' Tag names are lowered before matching, so "CodePostal" and "codepostal" both
                ' land in CodePostal. Unknown tags are ignored.
                Select Case xn.Name.ToLower
                    Case "nom"
                        maNewMarque.Nom = xn.InnerText
                    Case "adresse1"
                        maNewMarque.Adresse1 = xn.InnerText
                    Case "adresse2"
                        maNewMarque.Adresse2 = xn.InnerText
                    Case "codepostal"
                        maNewMarque.CodePostal = xn.InnerText
                    Case "ville"
                        maNewMarque.Ville = xn.InnerText
                    Case "pays"
                        maNewMarque.Pays = xn.InnerText
                    Case "telephone"
                        maNewMarque.Telephone = xn.InnerText
                    Case "fax"
                        maNewMarque.Fax = xn.InnerText
                    Case "url"
                        maNewMarque.URL = xn.InnerText
                    Case "produits"
                        maNewMarque.Produits = xn.InnerText
                    Case "auteuraquabase"
                        maNewMarque.auteurAquabase = xn.InnerText
                    Case "urlaquabase"
                        maNewMarque.urlAquabase = "http://www.aquabase.org/vendor/view.php3?id=" + xn.InnerText
                End Select

            Next

            ' Any exception while matching or filling this record is swallowed, and the loop moves
            ' on to the next brand without counting it.
            Try
                myRow = mainForm.Bdd1.Marque.NewRow

                tmpDonneesMAJ = False
                tmpDonneesExistantes = True

                ' A detached new row is the default. The scan below decides whether it is appended
                ' or replaced by an existing row.
                For i As Integer = 0 To mainForm.Bdd1.Marque.Rows.Count - 1

                    ' Names are compared case-insensitively, and only the first matching row is
                    ' used because of the Exit For.
                    If mainForm.Bdd1.Marque.Rows(i)("nom").ToString.ToLower = maNewMarque.Nom.ToLower Then

                        ' An existing row still at STATUT_INITIAL is fetched through
                        ' LectureDonnees and opened for editing, so the resource values overwrite
                        ' it.
                        If mainForm.Bdd1.Marque.Rows(i)("statut").ToString = STATUT_INITIAL Then
                            myRow = LectureDonnees(mainForm.Bdd1.Marque, "nom", mainForm.Bdd1.Marque.Rows(i)("nom").ToString)
                            myRow.BeginEdit()
                            tmpDonneesMAJ = True
                            tmpDonneesExistantes = False
                        Else
                            ' A matching row with any other status is kept as it is. Both flags
                            ' end up False, so the values written below go into the detached new
                            ' row, which is never added.
                            tmpDonneesExistantes = False
                        End If
                        Exit For

                    End If

                Next

                ' These assignments go either to the new row or to the existing row being edited,
                ' depending on the scan above.
                myRow("nom") = maNewMarque.Nom
                myRow("adresse1") = maNewMarque.Adresse1
                myRow("adresse2") = maNewMarque.Adresse2
                myRow("codePostal") = maNewMarque.CodePostal
                myRow("ville") = maNewMarque.Ville
                myRow("pays") = maNewMarque.Pays

                myRow("telephone") = maNewMarque.Telephone
                myRow("fax") = maNewMarque.Fax
                myRow("url") = maNewMarque.URL

                myRow("produits") = maNewMarque.Produits

                myRow("notePerso") = String.Empty

                myRow("commentaire") = String.Empty
                ' Merged rows are stamped STATUT_INITIAL, which lets a later load refresh them
                ' again.
                myRow("statut") = STATUT_INITIAL


                Try

                    ' Unmatched names are appended. Refreshed rows are committed with EndEdit, and
                    ' AcceptChanges then marks them Unchanged in the DataTable.
                    If tmpDonneesExistantes Then
                        mainForm.Bdd1.Marque.Rows.Add(myRow)
                    ElseIf tmpDonneesMAJ Then
                        myRow.EndEdit()
                        myRow.AcceptChanges()
                    End If


                Catch ex As Exception
                    ' Failures while adding or committing are shown to the user, but the loop goes
                    ' on and the record is still counted.
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try

                myRow = Nothing
                ' Counts records that got past the add or commit step, including ones skipped
                ' because of their status.
                nbDonneesTrouvesNew += 1

            Catch ex As Exception

            End Try

            maNewMarque = Nothing
            ' Lets the UI process messages between records during a long import.
            Application.DoEvents()

        Next

        myRow = Nothing
        unefabricantsNodes = Nothing
        XMLdoc = Nothing
        fabricantsNodes = Nothing

    End Sub

    ''' <summary>
    ''' Merges the shop list from the Magasins resource into the Magasin table, with the same match,
    ''' refresh or append rules as ChargerFichierMarques.
    ''' </summary>
    Friend Shared Sub ChargerFichierMagasins()

        'Mise à jour du fichier de données 
        Dim XMLdoc As New System.Xml.XmlDocument
        Dim unefabricantsNodes As XmlNodeList
        Dim fabricantsNodes As XmlNodeList

        ' If the resource is empty, the sub returns below without touching the table.
        Dim fichierMarquesNew As String = Database.ChargerRessouce(FICHIER_DATABASE, "Obmetor.Database.Magasins.xml.gzip")
        Dim nbDonneesTrouvesNew As Integer = 0
        Dim myRow As DataRow
        Dim maNewMagasin As New VelreTra.Magasin
        Dim tmpDonneesMAJ As Boolean = False
        Dim tmpDonneesExistantes As Boolean = True

        If fichierMarquesNew = String.Empty Then
            Exit Sub
        End If

        XMLdoc.LoadXml(fichierMarquesNew)
        fichierMarquesNew = Nothing

        ' Each element named "magasins" is one shop record. Besides the brand fields, it also
        ' reads vpc and horaire.
        fabricantsNodes = XMLdoc.GetElementsByTagName("magasins")

        For Each unefabricantsNode As XmlNode In fabricantsNodes

            unefabricantsNodes = unefabricantsNode.ChildNodes
            maNewMagasin = New VelreTra.Magasin

            For Each xn As XmlNode In unefabricantsNodes

                Select Case xn.Name.ToLower
                    Case "nom"
                        maNewMagasin.Nom = xn.InnerText
                    Case "adresse1"
                        maNewMagasin.Adresse1 = xn.InnerText
                    Case "adresse2"
                        maNewMagasin.Adresse2 = xn.InnerText
                    Case "codepostal"
                        maNewMagasin.CodePostal = xn.InnerText
                    Case "ville"
                        maNewMagasin.Ville = xn.InnerText
                    Case "pays"
                        maNewMagasin.Pays = xn.InnerText
                    Case "telephone"
                        maNewMagasin.Telephone = xn.InnerText
                    Case "fax"
                        maNewMagasin.Fax = xn.InnerText
                    Case "url"
                        maNewMagasin.URL = xn.InnerText
                    Case "vpc"
                        maNewMagasin.VPC = xn.InnerText
                    Case "horaire"
                        maNewMagasin.Horaire = xn.InnerText
                    Case "auteuraquabase"
                        maNewMagasin.auteurAquabase = xn.InnerText
                    Case "urlaquabase"
                        maNewMagasin.urlAquabase = "http://www.aquabase.org/shop/view.php3?id=" + xn.InnerText
                End Select

            Next

            ' Exceptions here skip the current shop silently, as in the brand loader.
            Try

                myRow = mainForm.Bdd1.Magasin.NewRow

                tmpDonneesMAJ = False

                tmpDonneesExistantes = True
                ' The case-insensitive name scan uses the first match only. A refresh happens only
                ' when that row's statut is STATUT_INITIAL.
                For i As Integer = 0 To mainForm.Bdd1.Magasin.Rows.Count - 1

                    If mainForm.Bdd1.Magasin.Rows(i)("nom").ToString.ToLower = maNewMagasin.Nom.ToLower Then

                        If mainForm.Bdd1.Magasin.Rows(i)("statut").ToString = STATUT_INITIAL Then
                            myRow = LectureDonnees(mainForm.Bdd1.Magasin, "nom", mainForm.Bdd1.Magasin.Rows(i)("nom").ToString)
                            myRow.BeginEdit()
                            tmpDonneesMAJ = True
                            tmpDonneesExistantes = False
                        Else
                            tmpDonneesExistantes = False
                        End If
                        Exit For

                    End If

                Next

                myRow("nom") = maNewMagasin.Nom
                myRow("adresse1") = maNewMagasin.Adresse1
                myRow("adresse2") = maNewMagasin.Adresse2
                myRow("codePostal") = maNewMagasin.CodePostal
                myRow("ville") = maNewMagasin.Ville
                myRow("pays") = maNewMagasin.Pays

                myRow("telephone") = maNewMagasin.Telephone
                myRow("fax") = maNewMagasin.Fax
                myRow("url") = maNewMagasin.URL
                myRow("vpc") = maNewMagasin.VPC
                myRow("horaire") = maNewMagasin.Horaire

                myRow("commentaire") = String.Empty
                myRow("notePerso") = String.Empty
                myRow("statut") = STATUT_INITIAL

                Try

                    ' Append for new names, commit and accept for refreshed rows, and nothing for
                    ' rows with other statuses.
                    If tmpDonneesExistantes Then
                        mainForm.Bdd1.Magasin.Rows.Add(myRow)
                    ElseIf tmpDonneesMAJ Then
                        myRow.EndEdit()
                        myRow.AcceptChanges()
                    End If


                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try

                myRow = Nothing
                nbDonneesTrouvesNew += 1

            Catch ex As Exception

            End Try

            maNewMagasin = Nothing
            Application.DoEvents()

        Next

        myRow = Nothing

        unefabricantsNodes = Nothing
        XMLdoc = Nothing
        fabricantsNodes = Nothing

    End Sub

    ''' <summary>
    ''' Merges the food list from the Nourritures resource into the Nourriture table and links each
    ''' food to a brand by name.
    ''' </summary>
    Friend Shared Sub ChargerFichierNourritures()

        Dim XMLdoc As XmlDocument = New XmlDocument()
        Dim unefabricantsNodes As XmlNodeList
        Dim fabricantsNodes As XmlNodeList

        Dim fichierMarquesNew As String = Database.ChargerRessouce(FICHIER_DATABASE, "Obmetor.Database.Nourritures.xml.gzip")
        Dim nbDonneesTrouvesNew As Integer = 0
        Dim myRow As DataRow
        Dim maNewNourriture As New VelreTra.Nourriture
        Dim tmpDonneesMAJ As Boolean = False
        Dim tmpDonneesExistantes As Boolean = True

        If fichierMarquesNew = String.Empty Then
            Exit Sub
        End If

        XMLdoc.LoadXml(fichierMarquesNew)
        fichierMarquesNew = Nothing

        ' Each element named "nourriture" is one food record, with nom, marque, type and espece
        ' children.
        fabricantsNodes = XMLdoc.GetElementsByTagName("nourriture")

        For Each unefabricantsNode As XmlNode In fabricantsNodes

            unefabricantsNodes = unefabricantsNode.ChildNodes
            maNewNourriture = New VelreTra.Nourriture

            For Each xn As XmlNode In unefabricantsNodes

                ' Only these four tags are read. Any other child element is ignored.
                Select Case xn.Name.ToLower
                    Case "nom"
                        maNewNourriture.Nom = xn.InnerText
                    Case "marque"
                        maNewNourriture.marque = xn.InnerText
                    Case "type"
                        maNewNourriture.type = xn.InnerText
                    Case "espece"
                        maNewNourriture.espece = xn.InnerText
                End Select

            Next

            Try
                myRow = mainForm.Bdd1.Nourriture.NewRow

                tmpDonneesMAJ = False
                tmpDonneesExistantes = True

                For i As Integer = 0 To mainForm.Bdd1.Nourriture.Rows.Count - 1

                    ' As in the other loaders, the first name match, compared case-insensitively,
                    ' decides between appending, refreshing or leaving a row alone.
                    If mainForm.Bdd1.Nourriture.Rows(i)("nom").ToString.ToLower = maNewNourriture.Nom.ToLower Then

                        If mainForm.Bdd1.Nourriture.Rows(i)("statut").ToString = STATUT_INITIAL Then
                            myRow = LectureDonnees(mainForm.Bdd1.Nourriture, "nom", mainForm.Bdd1.Nourriture.Rows(i)("nom").ToString)
                            myRow.BeginEdit()
                            tmpDonneesMAJ = True
                            tmpDonneesExistantes = False
                        Else
                            tmpDonneesExistantes = False
                        End If
                        Exit For

                    End If

                Next

                myRow("nom") = maNewNourriture.Nom
                Dim ArrMarque_1 As DataRow()
                ' The brand name is trimmed and its single quotes are doubled for the Select
                ' filter, so L'Aqua becomes nom='L''Aqua'. The match is exact and case-sensitive
                ' by default in DataTable filters.
                ArrMarque_1 = mainForm.Bdd1.Marque.Select("nom='" + maNewNourriture.marque.Trim.Replace("'", "''") + "'", "nom ASC")
                ' If the brand is unknown, numIdMarque is set to 0. Otherwise the first matching
                ' brand's id is stored as text.
                If ArrMarque_1.Length = 0 Then
                    myRow("numIdMarque") = 0
                Else
                    myRow("numIdMarque") = ArrMarque_1(0)("numIdMarque").ToString
                End If
                myRow("type") = maNewNourriture.type
                myRow("espece") = maNewNourriture.espece

                myRow("commentaire") = String.Empty
                myRow("notePerso") = String.Empty
                myRow("statut") = STATUT_INITIAL

                ' Rows are appended or committed as in the other loaders. Errors are reported and
                ' the import continues.
                Try

                    If tmpDonneesExistantes Then
                        mainForm.Bdd1.Nourriture.Rows.Add(myRow)
                    ElseIf tmpDonneesMAJ Then
                        myRow.EndEdit()
                        myRow.AcceptChanges()
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try

                myRow = Nothing
                nbDonneesTrouvesNew += 1

            Catch ex As Exception

            End Try

            maNewNourriture = Nothing
            ' Keeps the interface responsive between food records.
            Application.DoEvents()

        Next

        myRow = Nothing
        unefabricantsNodes = Nothing
        XMLdoc = Nothing
        fabricantsNodes = Nothing

    End Sub

End Class
