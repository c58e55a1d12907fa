Imports System.IO
Imports System.Resources
Imports PrideLio.bdd
Imports Obmetor.Common

Partial Public Class FonctionsPrideLio
    ''' <summary>
    ''' Brings a data set to its minimal state: default options and notes, and one placeholder row
    ''' with id 0 in each table. Unless provenanceTorroLor is True, it also preloads the
    ''' reference lists. Repeated calls replace each placeholder rather than adding a second one.
    ''' </summary>
    Friend Shared Sub CreerDonneesParDefaut(ByRef Bdd As Global.PrideLio.bdd, ByVal provenanceTorroLor As Boolean)
        ' Options are created only on an empty table, so settings already stored are left
        ' untouched. Flags are stored as the strings "True" and "False", and the code below
        ' compares them as text.
        If Bdd.Options.Rows.Count = 0 Then
            ' NewRow builds a detached row from the table's columns. Nothing is stored until
            ' Rows.Add further down. That added row becomes Rows(0), the row that the preload
            ' flags at the end of the method write to.
            Dim drpOptions As DataRow = Bdd.Options.NewRow()
            drpOptions("afficherNoSemaine") = "False"
            ' Reminders default to 3 days ahead.
            drpOptions("nbJoursAvantRappels") = "3"
            ' Each colour is stored through the Name of its constant, so the options row keeps the
            ' colour as text rather than as a colour value.
            drpOptions("couleurIncomplet") = ConstantesCommunes.COULEUR_INCOMPLET.Name
            drpOptions("couleurInvalide") = ConstantesCommunes.COULEUR_INVALID.Name
            ' The line width and the currency are stored as the constants themselves. They skip
            ' the Name step used for the three colour columns around them.
            drpOptions("largeurTraits") = ConstantesCommunes.LARGEUR_TRAITS
            drpOptions("couleurTheme") = ConstantesCommunes.COULEUR_THEME.Name
            drpOptions("devise") = ConstantesCommunes.DEVISE
            ' pro and the five preload flags all start as "False". When provenanceTorroLor is
            ' False, the end of this method sets the shop and brand flags to "True" and writes
            ' "False" again to the plant, fish and axolotl flags.
            drpOptions("pro") = "False"
            drpOptions("MarquesPrechargees") = "False"
            drpOptions("MagasinsPrechargees") = "False"
            drpOptions("PoissonsPrecharges") = "False"
            drpOptions("PlantesPrechargees") = "False"
            drpOptions("AxolotlsPrecharges") = "False"
            ' New data sets start at user version "1".
            drpOptions("versionBddUser") = "1"
            drpOptions("motDePasseActif") = "False"
            ' Of the nine flags set in this block, envoiDonnees is the only one that starts as
            ' "True". Every other flag starts as "False".
            drpOptions("envoiDonnees") = "True"
            ' The row joins the table only after every column has been assigned. If an assignment
            ' throws, the options table stays empty and the next call builds the row again from
            ' scratch.
            Bdd.Options.Rows.Add(drpOptions)
            ' Clearing the local variable only drops this reference, and the table keeps the added
            ' row. The same step follows each Rows.Add and each Remove in this method.
            drpOptions = Nothing
        End If
        ' The per-tank pass sits in the ElseIf. A data set that starts with no notes therefore
        ' gets its tank notes only on a later call, once this default note makes the count one.
        If Bdd.blocNotes.Rows.Count = 0 Then
            Dim drpBlocNotes As DataRow = Bdd.blocNotes.NewRow()
            ' Key 0 marks the default note, whose text is copied into the notes created for each
            ' tank.
            drpBlocNotes("numIdBlocNotes") = 0
            ' The default text is a fixed French string written here. The placeholder names
            ' further down come from IndetermineeTraduction, and the reference list entries come
            ' from My.Resources.
            drpBlocNotes("texte") = "Saisissez vos notes ici et enregistrez-les..."
            Bdd.blocNotes.Rows.Add(drpBlocNotes)
            drpBlocNotes = Nothing
        ElseIf Bdd.blocNotes.Rows.Count = 1 Then
            ' Each tank gets its own note only when the table holds exactly one note, the default.
            ' That note is keyed by the tank id and seeded with the default text. An empty table
            ' gets only the default note here, and a table with two or more notes is left as it
            ' is.
            Dim drpBlocNotesDefaut As DataRow = FonctionsCommunes.LectureDonnees(Bdd.blocNotes, "numIdBlocNotes", "0")
            'Pour chaque aquarium, je vérifie si un bloc notes existe
            For i As Integer = 0 To Bdd.Aquarium.Rows.Count - 1
                'Si aucun bloc notes n'existe pour l'aquarium en cours:
                If FonctionsCommunes.LectureDonnees(Bdd.blocNotes, "numIdBlocNotes", Bdd.Aquarium.Rows.Item(i)("numIdAqua").ToString()) Is Nothing Then
                    'J'en crée un et je copie le texte du bloc notes par défaut
                    Dim drpBlocNotes As DataRow = Bdd.blocNotes.NewRow()
                    ' The tank with id 0 maps to key "0", which is the default note itself, so the
                    ' placeholder tank never gets a second copy.
                    drpBlocNotes("numIdBlocNotes") = Bdd.Aquarium.Rows.Item(i)("numIdAqua").ToString()
                    ' The text comes from the default note located before the loop. Each new tank
                    ' note therefore starts with whatever that note holds at this moment,
                    ' including any wording the user has already saved in it.
                    drpBlocNotes("texte") = drpBlocNotesDefaut("texte").ToString()
                    ' Adding rows here raises the note count above one, but the branch was chosen
                    ' before the loop, so the whole loop still runs. For example, with notes {0}
                    ' and tanks 0, 3 and 7, tank 0 finds key "0" and notes "3" and "7" are added.
                    ' The table then holds three notes, and later calls take neither branch.
                    Bdd.blocNotes.Rows.Add(drpBlocNotes)
                    drpBlocNotes = Nothing
                End If
            Next
        End If
        ' Each placeholder with id 0 is removed and rebuilt on every call, so its dates and
        ' translated name match the current run. A non-empty table is expected to hold a row with
        ' id 0; if it does not, Select returns an empty array and the (0) index throws.
        If Bdd.Aquarium.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdAqua = 0 (réservé à l'ajout de nouvel aquarium)
            Dim drpAquarium As DataRow = Bdd.Aquarium.Select("numIdAqua='0'")(0)
            ' The Select filter quotes 0 as text, and the expression engine converts it to the
            ' column's type for the comparison. Rows.Remove takes the row out of the table at once
            ' instead of leaving it in the Deleted state, so no old copy of id 0 remains beside
            ' the new one. Every block below repeats this pattern.
            Bdd.Aquarium.Rows.Remove(drpAquarium)
            drpAquarium = Nothing
        End If
        ' The placeholder is added whether or not one was removed, so an empty tank table ends up
        ' holding just this row. Many later placeholders set numIdAqua to 0 and so refer to it,
        ' from thresholds and client attribution to animals, upkeep, breeding and photos.
        Dim drpAquaDefaut As DataRow = Bdd.Aquarium.NewRow()
        ' Id 0 is kept for the placeholder used when adding a new tank, as the comment above says.
        ' numIdMag 0 and numIdMarque 0 point at the placeholder shop and brand rows built further
        ' down.
        drpAquaDefaut("numIdAqua") = 0
        drpAquaDefaut("numIdMag") = 0
        drpAquaDefaut("numIdMarque") = 0
        ' The undetermined text comes from passing the French constant to IndetermineeTraduction.
        ' Every named placeholder below uses the same call, so they all show the same label.
        drpAquaDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpAquaDefaut("type") = ""

        ' Sizes and the three volume columns are blank strings rather than zero, so the
        ' placeholder carries no dimensions and no computed volume.
        drpAquaDefaut("longueur") = ""
        drpAquaDefaut("largeur") = ""
        drpAquaDefaut("hauteur") = ""
        drpAquaDefaut("volumeCalc") = ""
        drpAquaDefaut("volumeCalcBrut") = ""
        drpAquaDefaut("volumeCalcReel") = ""
        drpAquaDefaut("dateAchat") = FonctionsCommunes.DateToString(Date.Now)
        drpAquaDefaut("dateMiseEnEau") = FonctionsCommunes.DateToString(Date.Now)
        ' Price, personal note, comment and status are blank as well. statut is the empty string
        ' here and in every later placeholder, except the two water-parameter rows, which set a
        ' status column per measure instead.
        drpAquaDefaut("prix") = ""
        drpAquaDefaut("notePerso") = ""
        drpAquaDefaut("commentaire") = ""
        drpAquaDefaut("statut") = ""
        ' Rows.Add puts the rebuilt row at the end of the table. For example, a tank table holding
        ' ids 0, 4 and 9 loses row 0 and gains a fresh row 0. It still has three rows, but row 0
        ' now comes last.
        Bdd.Aquarium.Rows.Add(drpAquaDefaut)
        drpAquaDefaut = Nothing
        ' The threshold placeholder is keyed by numIdAqua 0, so it belongs to the placeholder
        ' tank.
        If Bdd.ParametreEauSeuils.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdAqua = 0
            Dim drpParamEauSeuils As DataRow = Bdd.ParametreEauSeuils.Select("numIdAqua='0'")(0)
            Bdd.ParametreEauSeuils.Rows.Remove(drpParamEauSeuils)
            drpParamEauSeuils = Nothing
        End If
        Dim drpParamEauSeuilsDefaut As DataRow = Bdd.ParametreEauSeuils.NewRow()
        drpParamEauSeuilsDefaut("numIdAqua") = 0
        ' DBNull leaves each bound unset, and every status is STATUT_INACTIF, so the placeholder
        ' carries no active threshold.
        drpParamEauSeuilsDefaut("tempMin") = DBNull.Value
        drpParamEauSeuilsDefaut("tempMax") = DBNull.Value
        drpParamEauSeuilsDefaut("tempStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("PHMin") = DBNull.Value
        drpParamEauSeuilsDefaut("PHMax") = DBNull.Value
        drpParamEauSeuilsDefaut("PHStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("GHMin") = DBNull.Value
        drpParamEauSeuilsDefaut("GHMax") = DBNull.Value
        drpParamEauSeuilsDefaut("GHStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("KHMin") = DBNull.Value
        drpParamEauSeuilsDefaut("KHMax") = DBNull.Value
        drpParamEauSeuilsDefaut("KHStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("NH3Min") = DBNull.Value
        drpParamEauSeuilsDefaut("NH3Max") = DBNull.Value
        drpParamEauSeuilsDefaut("NH3Statut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("NO2Min") = DBNull.Value
        drpParamEauSeuilsDefaut("NO2Max") = DBNull.Value
        drpParamEauSeuilsDefaut("NO2Statut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("NO3Min") = DBNull.Value
        drpParamEauSeuilsDefaut("NO3Max") = DBNull.Value
        drpParamEauSeuilsDefaut("NO3Statut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("CO2Min") = DBNull.Value
        drpParamEauSeuilsDefaut("CO2Max") = DBNull.Value
        drpParamEauSeuilsDefaut("CO2Statut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("FeMin") = DBNull.Value
        drpParamEauSeuilsDefaut("FeMax") = DBNull.Value
        drpParamEauSeuilsDefaut("FeStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("PO4Min") = DBNull.Value
        drpParamEauSeuilsDefaut("PO4Max") = DBNull.Value
        drpParamEauSeuilsDefaut("PO4Statut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("O2Min") = DBNull.Value
        drpParamEauSeuilsDefaut("O2Max") = DBNull.Value
        drpParamEauSeuilsDefaut("O2Statut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("CuivreMin") = DBNull.Value
        drpParamEauSeuilsDefaut("CuivreMax") = DBNull.Value
        drpParamEauSeuilsDefaut("CuivreStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("ConductiviteMin") = DBNull.Value
        drpParamEauSeuilsDefaut("ConductiviteMax") = DBNull.Value
        drpParamEauSeuilsDefaut("ConductiviteStatut") = STATUT_INACTIF
        ' The marine measures (density, salinity, calcium and alkalinity), then magnesium,
        ' silicate and chlorine, repeat the Min, Max and Statut triple used for the freshwater
        ' measures above.
        drpParamEauSeuilsDefaut("DensiteMin") = DBNull.Value
        drpParamEauSeuilsDefaut("DensiteMax") = DBNull.Value
        drpParamEauSeuilsDefaut("DensiteStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("SaliniteMin") = DBNull.Value
        drpParamEauSeuilsDefaut("SaliniteMax") = DBNull.Value
        drpParamEauSeuilsDefaut("SaliniteStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("CalciumMin") = DBNull.Value
        drpParamEauSeuilsDefaut("CalciumMax") = DBNull.Value
        drpParamEauSeuilsDefaut("CalciumStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("AlcalinMin") = DBNull.Value
        drpParamEauSeuilsDefaut("AlcalinMax") = DBNull.Value
        drpParamEauSeuilsDefaut("AlcalinStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("MagnesiumMin") = DBNull.Value
        drpParamEauSeuilsDefaut("MagnesiumMax") = DBNull.Value
        drpParamEauSeuilsDefaut("MagnesiumStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("SilicateMin") = DBNull.Value
        drpParamEauSeuilsDefaut("SilicateMax") = DBNull.Value
        drpParamEauSeuilsDefaut("SilicateStatut") = STATUT_INACTIF
        drpParamEauSeuilsDefaut("ChloreMin") = DBNull.Value
        drpParamEauSeuilsDefaut("ChloreMax") = DBNull.Value
        drpParamEauSeuilsDefaut("ChloreStatut") = STATUT_INACTIF
        ' Twenty measures are covered. Each has a DBNull Min, a DBNull Max and an inactive status,
        ' which makes sixty columns besides the tank id.
        Bdd.ParametreEauSeuils.Rows.Add(drpParamEauSeuilsDefaut)
        drpParamEauSeuilsDefaut = Nothing
        ' This table is keyed by numIdParametreEau, a measurement id, rather than by tank id like
        ' the thresholds. Its placeholder still uses the literal 0 and goes through the same
        ' remove-then-rebuild steps.
        If Bdd.ParametreEauConduite.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdParametreEau = "0"
            Dim drpParamEauConduite As DataRow = Bdd.ParametreEauConduite.Select("numIdParametreEau='0'")(0)
            Bdd.ParametreEauConduite.Rows.Remove(drpParamEauConduite)
            drpParamEauConduite = Nothing
        End If
        Dim drpParamEauConduiteDefaut As DataRow = Bdd.ParametreEauConduite.NewRow()
        drpParamEauConduiteDefaut("numIdParametreEau") = 0
        ' This date goes through DateToString, as the tank dates do.
        drpParamEauConduiteDefaut("date") = FonctionsCommunes.DateToString(Date.Now)
        ' Each measure here has one value column and one status column, with no Min or Max.
        ' Temperature, density, salinity, calcium and alkalinity are not set in this row, so those
        ' columns keep whatever NewRow gave them.
        drpParamEauConduiteDefaut("PH") = DBNull.Value
        drpParamEauConduiteDefaut("PHStatut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("GH") = DBNull.Value
        drpParamEauConduiteDefaut("GHStatut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("KH") = DBNull.Value
        drpParamEauConduiteDefaut("KHStatut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("NH3") = DBNull.Value
        drpParamEauConduiteDefaut("NH3Statut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("NO2") = DBNull.Value
        drpParamEauConduiteDefaut("NO2Statut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("NO3") = DBNull.Value
        drpParamEauConduiteDefaut("NO3Statut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("CO2") = DBNull.Value
        drpParamEauConduiteDefaut("CO2Statut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("Fe") = DBNull.Value
        drpParamEauConduiteDefaut("FeStatut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("PO4") = DBNull.Value
        drpParamEauConduiteDefaut("PO4Statut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("O2") = DBNull.Value
        drpParamEauConduiteDefaut("O2Statut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("Cuivre") = DBNull.Value
        drpParamEauConduiteDefaut("CuivreStatut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("Conductivite") = DBNull.Value
        drpParamEauConduiteDefaut("ConductiviteStatut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("Magnesium") = DBNull.Value
        drpParamEauConduiteDefaut("MagnesiumStatut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("Silicate") = DBNull.Value
        drpParamEauConduiteDefaut("SilicateStatut") = STATUT_INACTIF
        drpParamEauConduiteDefaut("Chlore") = DBNull.Value
        drpParamEauConduiteDefaut("ChloreStatut") = STATUT_INACTIF
        ' Fifteen measures are set here, one value and one status each, against twenty in the
        ' threshold row.
        Bdd.ParametreEauConduite.Rows.Add(drpParamEauConduiteDefaut)
        drpParamEauConduiteDefaut = Nothing
        If Bdd.Client.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdClient = 0
            Dim drpClient As DataRow = Bdd.Client.Select("numIdClient='0'")(0)
            Bdd.Client.Rows.Remove(drpClient)
            drpClient = Nothing
        End If
        ' Client 0 is rebuilt before attribution 0. When the attribution row is added, both rows
        ' it joins are therefore already present.
        Dim drpClientDefaut As DataRow = Bdd.Client.NewRow()
        drpClientDefaut("numIdClient") = 0
        ' Both last and first name take the undetermined text.
        drpClientDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpClientDefaut("prenom") = IndetermineeTraduction(INDETERMINE_FR)
        ' Postal and contact fields are blank, so only the two name columns carry text for this
        ' client.
        drpClientDefaut("adresse") = ""
        drpClientDefaut("adresseSuite") = ""
        drpClientDefaut("codePostal") = ""
        drpClientDefaut("ville") = ""
        drpClientDefaut("pays") = ""
        drpClientDefaut("telFixe") = ""
        drpClientDefaut("telMobile") = ""
        drpClientDefaut("fax") = ""
        drpClientDefaut("email") = ""
        drpClientDefaut("commentaire") = ""
        drpClientDefaut("statut") = ""
        Bdd.Client.Rows.Add(drpClientDefaut)
        drpClientDefaut = Nothing

        If Bdd.AttributionClient.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdAttribution = "0"
            Dim drpAttributionClient As DataRow = Bdd.AttributionClient.Select("numIdAttribution='0'")(0)
            Bdd.AttributionClient.Rows.Remove(drpAttributionClient)
            drpAttributionClient = Nothing
        End If
        Dim drpAttributionClientDefaut As DataRow = Bdd.AttributionClient.NewRow()
        ' Attribution 0 links client 0 to tank 0, joining the two placeholders.
        drpAttributionClientDefaut("numIdAttribution") = 0
        drpAttributionClientDefaut("numIdClient") = 0
        drpAttributionClientDefaut("numIdAqua") = 0
        drpAttributionClientDefaut("statut") = ""
        Bdd.AttributionClient.Rows.Add(drpAttributionClientDefaut)
        drpAttributionClientDefaut = Nothing

        If Bdd.Magasin.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdMag = 0
            Dim drpMagasin As DataRow = Bdd.Magasin.Select("numIdMag='0'")(0)
            Bdd.Magasin.Rows.Remove(drpMagasin)
            drpMagasin = Nothing
        End If
        ' Shop 0 is the numIdMag target of the tank placeholder. It is also the target of the
        ' equipment, plant, decoration, fish, axolotl, snail, crustacean, product, coral and
        ' invertebrate placeholders built in this method.
        Dim drpMagDefaut As DataRow = Bdd.Magasin.NewRow()
        drpMagDefaut("numIdMag") = 0
        drpMagDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        ' Every column apart from the id, the name and favoris is set to an empty string.
        drpMagDefaut("adresse1") = ""
        drpMagDefaut("adresse2") = ""
        drpMagDefaut("codePostal") = ""
        drpMagDefaut("ville") = ""
        drpMagDefaut("pays") = ""
        drpMagDefaut("telephone") = ""
        drpMagDefaut("fax") = ""
        drpMagDefaut("url") = ""
        drpMagDefaut("vpc") = ""
        drpMagDefaut("horaire") = ""
        drpMagDefaut("notePerso") = ""
        drpMagDefaut("commentaire") = ""
        drpMagDefaut("statut") = ""
        ' The placeholder shop is marked "O" in favoris, as are the placeholder food and brand.
        drpMagDefaut("favoris") = "O"
        Bdd.Magasin.Rows.Add(drpMagDefaut)
        drpMagDefaut = Nothing

        If Bdd.Nourriture.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdNourriture = 0
            Dim drpNourriture As DataRow = Bdd.Nourriture.Select("numIdNourriture='0'")(0)
            Bdd.Nourriture.Rows.Remove(drpNourriture)
            drpNourriture = Nothing
        End If
        Dim drpNourritureDefaut As DataRow = Bdd.Nourriture.NewRow()
        drpNourritureDefaut("numIdNourriture") = 0
        ' The food placeholder refers to brand 0, whose row is rebuilt in the next block.
        drpNourritureDefaut("numIdMarque") = 0
        drpNourritureDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpNourritureDefaut("type") = ""
        drpNourritureDefaut("espece") = ""
        drpNourritureDefaut("notePerso") = ""
        drpNourritureDefaut("commentaire") = ""
        drpNourritureDefaut("statut") = ""
        drpNourritureDefaut("favoris") = "O"
        Bdd.Nourriture.Rows.Add(drpNourritureDefaut)
        drpNourritureDefaut = Nothing

        If Bdd.Marque.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdMarque = 0
            Dim drpMarque As DataRow = Bdd.Marque.Select("numIdMarque='0'")(0)
            Bdd.Marque.Rows.Remove(drpMarque)
            drpMarque = Nothing
        End If
        ' Brand 0 is the numIdMarque target of the tank, food, equipment and product placeholders.
        Dim drpMarqueDefaut As DataRow = Bdd.Marque.NewRow()
        drpMarqueDefaut("numIdMarque") = 0
        drpMarqueDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpMarqueDefaut("adresse1") = ""
        drpMarqueDefaut("adresse2") = ""
        drpMarqueDefaut("codePostal") = ""
        drpMarqueDefaut("ville") = ""
        drpMarqueDefaut("pays") = ""
        drpMarqueDefaut("telephone") = ""
        drpMarqueDefaut("fax") = ""
        drpMarqueDefaut("url") = ""
        drpMarqueDefaut("produits") = ""
        drpMarqueDefaut("notePerso") = ""
        drpMarqueDefaut("commentaire") = ""
        drpMarqueDefaut("statut") = ""
        drpMarqueDefaut("favoris") = "O"
        Bdd.Marque.Rows.Add(drpMarqueDefaut)
        drpMarqueDefaut = Nothing

        If Bdd.Materiel.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdMat = 0
            Dim drpMateriel As DataRow = Bdd.Materiel.Select("numIdMat='0'")(0)
            Bdd.Materiel.Rows.Remove(drpMateriel)
            drpMateriel = Nothing
        End If
        Dim drpMaterielDefaut As DataRow = Bdd.Materiel.NewRow()
        ' The equipment placeholder links to shop 0, tank 0 and brand 0 together, and all three
        ' placeholders have already been rebuilt above.
        drpMaterielDefaut("numIdMat") = 0
        drpMaterielDefaut("numIdMag") = 0
        drpMaterielDefaut("numIdAqua") = 0
        drpMaterielDefaut("numIdMarque") = 0
        drpMaterielDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpMaterielDefaut("type") = ""
        drpMaterielDefaut("dateAchat") = ""
        drpMaterielDefaut("prix") = ""
        drpMaterielDefaut("notePerso") = ""
        drpMaterielDefaut("commentaire") = ""
        drpMaterielDefaut("statut") = ""
        ' Lifespan and usage duration are set to the number 0, while dateAchat and dateUtilisation
        ' are left as empty strings.
        drpMaterielDefaut("dureeDeVie") = 0
        ' uniteDeVie is blank, so the zero lifespan above has no unit attached.
        drpMaterielDefaut("uniteDeVie") = ""
        drpMaterielDefaut("dateUtilisation") = ""
        drpMaterielDefaut("dureeUtilisation") = 0
        Bdd.Materiel.Rows.Add(drpMaterielDefaut)
        drpMaterielDefaut = Nothing

        If Bdd.Plante.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdPlante = 0
            Dim drpPlante As DataRow = Bdd.Plante.Select("numIdPlante='0'")(0)
            Bdd.Plante.Rows.Remove(drpPlante)
            drpPlante = Nothing
        End If
        Dim drpPlanteDefaut As DataRow = Bdd.Plante.NewRow()
        ' The plant, decoration and coral placeholders share one shape: shop 0, tank 0, the
        ' undetermined name, and blank size, price, purchase date, position and comment.
        drpPlanteDefaut("numIdPlante") = 0
        drpPlanteDefaut("numIdMag") = 0
        drpPlanteDefaut("numIdAqua") = 0
        drpPlanteDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpPlanteDefaut("nomSci") = ""
        drpPlanteDefaut("taille") = ""
        drpPlanteDefaut("prix") = ""
        drpPlanteDefaut("dateAchat") = ""
        drpPlanteDefaut("position") = ""
        drpPlanteDefaut("commentaire") = ""
        drpPlanteDefaut("statut") = ""
        Bdd.Plante.Rows.Add(drpPlanteDefaut)
        drpPlanteDefaut = Nothing

        If Bdd.Decoration.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdDecoration = 0
            Dim drpDecoration As DataRow = Bdd.Decoration.Select("numIdDecoration='0'")(0)
            Bdd.Decoration.Rows.Remove(drpDecoration)
            drpDecoration = Nothing
        End If
        Dim drpDecorationDefaut As DataRow = Bdd.Decoration.NewRow()
        ' Decoration sets a type column where the plant and coral placeholders set nomSci.
        drpDecorationDefaut("numIdDecoration") = 0
        drpDecorationDefaut("numIdMag") = 0
        drpDecorationDefaut("numIdAqua") = 0
        drpDecorationDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpDecorationDefaut("type") = ""
        drpDecorationDefaut("taille") = ""
        drpDecorationDefaut("prix") = ""
        drpDecorationDefaut("dateAchat") = ""
        drpDecorationDefaut("position") = ""
        drpDecorationDefaut("commentaire") = ""
        drpDecorationDefaut("statut") = ""
        Bdd.Decoration.Rows.Add(drpDecorationDefaut)
        drpDecorationDefaut = Nothing

        If Bdd.Poisson.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdPoisson = 0
            Dim drpPoisson As DataRow = Bdd.Poisson.Select("numIdPoisson='0'")(0)
            Bdd.Poisson.Rows.Remove(drpPoisson)
            drpPoisson = Nothing
        End If
        Dim drpPoissonDefaut As DataRow = Bdd.Poisson.NewRow()
        ' The fish, axolotl, snail and crustacean placeholders share one shape: shop 0, tank 0,
        ' the undetermined name, and blank scientific name, sex, size, price, purchase date and
        ' comment.
        drpPoissonDefaut("numIdPoisson") = 0
        drpPoissonDefaut("numIdMag") = 0
        drpPoissonDefaut("numIdAqua") = 0
        drpPoissonDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpPoissonDefaut("nomSci") = ""
        drpPoissonDefaut("sexe") = ""
        drpPoissonDefaut("taille") = ""
        drpPoissonDefaut("prix") = ""
        drpPoissonDefaut("dateAchat") = ""
        drpPoissonDefaut("commentaire") = ""
        drpPoissonDefaut("statut") = ""
        Bdd.Poisson.Rows.Add(drpPoissonDefaut)
        drpPoissonDefaut = Nothing

        If Bdd.Axolotl.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdAxolotl = 0
            Dim drpAxolotl As DataRow = Bdd.Axolotl.Select("numIdAxolotl='0'")(0)
            Bdd.Axolotl.Rows.Remove(drpAxolotl)
            drpAxolotl = Nothing
        End If
        Dim drpAxolotlDefaut As DataRow = Bdd.Axolotl.NewRow()
        drpAxolotlDefaut("numIdaxolotl") = 0
        drpAxolotlDefaut("numIdMag") = 0
        drpAxolotlDefaut("numIdAqua") = 0
        drpAxolotlDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpAxolotlDefaut("nomSci") = ""
        drpAxolotlDefaut("sexe") = ""
        drpAxolotlDefaut("taille") = ""
        drpAxolotlDefaut("prix") = ""
        drpAxolotlDefaut("dateAchat") = ""
        drpAxolotlDefaut("commentaire") = ""
        drpAxolotlDefaut("statut") = ""
        Bdd.Axolotl.Rows.Add(drpAxolotlDefaut)
        drpAxolotlDefaut = Nothing

        If Bdd.Escargot.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdEscargot = 0
            Dim drpEscargot As DataRow = Bdd.Escargot.Select("numIdEscargot='0'")(0)
            Bdd.Escargot.Rows.Remove(drpEscargot)
            drpEscargot = Nothing
        End If
        Dim drpEscargotDefaut As DataRow = Bdd.Escargot.NewRow()
        drpEscargotDefaut("numIdEscargot") = 0
        drpEscargotDefaut("numIdMag") = 0
        drpEscargotDefaut("numIdAqua") = 0
        drpEscargotDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpEscargotDefaut("nomSci") = ""
        drpEscargotDefaut("sexe") = ""
        drpEscargotDefaut("taille") = ""
        drpEscargotDefaut("prix") = ""
        drpEscargotDefaut("dateAchat") = ""
        drpEscargotDefaut("commentaire") = ""
        drpEscargotDefaut("statut") = ""
        Bdd.Escargot.Rows.Add(drpEscargotDefaut)
        drpEscargotDefaut = Nothing

        If Bdd.Crustace.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdCrustace = 0
            Dim drpCrustace As DataRow = Bdd.Crustace.Select("numIdCrustace='0'")(0)
            Bdd.Crustace.Rows.Remove(drpCrustace)
            drpCrustace = Nothing
        End If
        Dim drpCrustaceDefaut As DataRow = Bdd.Crustace.NewRow()
        drpCrustaceDefaut("numIdCrustace") = 0
        drpCrustaceDefaut("numIdMag") = 0
        drpCrustaceDefaut("numIdAqua") = 0
        drpCrustaceDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpCrustaceDefaut("nomSci") = ""
        drpCrustaceDefaut("sexe") = ""
        drpCrustaceDefaut("taille") = ""
        drpCrustaceDefaut("prix") = ""
        drpCrustaceDefaut("dateAchat") = ""
        drpCrustaceDefaut("commentaire") = ""
        drpCrustaceDefaut("statut") = ""
        Bdd.Crustace.Rows.Add(drpCrustaceDefaut)
        drpCrustaceDefaut = Nothing

        If Bdd.Produit.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdProduit = 0
            Dim drpProduit As DataRow = Bdd.Produit.Select("numIdProduit='0'")(0)
            Bdd.Produit.Rows.Remove(drpProduit)
            drpProduit = Nothing
        End If
        Dim drpProduitDefaut As DataRow = Bdd.Produit.NewRow()
        ' The product placeholder fills the same columns as the equipment one. These include a
        ' zero lifespan, a blank unit and usage date, and a zero usage duration.
        drpProduitDefaut("numIdProduit") = 0
        drpProduitDefaut("numIdMag") = 0
        drpProduitDefaut("numIdAqua") = 0
        drpProduitDefaut("numIdMarque") = 0
        drpProduitDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpProduitDefaut("type") = ""
        drpProduitDefaut("dateAchat") = ""
        drpProduitDefaut("prix") = ""
        drpProduitDefaut("notePerso") = ""
        drpProduitDefaut("commentaire") = ""
        drpProduitDefaut("statut") = ""
        drpProduitDefaut("dureeDeVie") = 0
        drpProduitDefaut("uniteDeVie") = ""
        drpProduitDefaut("dateUtilisation") = ""
        drpProduitDefaut("dureeUtilisation") = 0
        Bdd.Produit.Rows.Add(drpProduitDefaut)
        drpProduitDefaut = Nothing

        If Bdd.Entretien.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdEntretien = "0"
            Dim drpEntretien As DataRow = Bdd.Entretien.Select("numIdEntretien='0'")(0)
            Bdd.Entretien.Rows.Remove(drpEntretien)
            drpEntretien = Nothing
        End If
        Dim drpEntretienDefaut As DataRow = Bdd.Entretien.NewRow()
        drpEntretienDefaut("numIdEntretien") = 0
        ' The placeholder upkeep entry has typeAquaMat "A" and type "Nettoyage". It points at tank
        ' 0, equipment 0 and product 0.
        drpEntretienDefaut("typeAquaMat") = "A"
        ' Tank 0, equipment 0 and product 0 have all been rebuilt earlier in this method, so the
        ' rows this entry points at are already in place.
        drpEntretienDefaut("numIdAqua") = 0
        drpEntretienDefaut("numIdMat") = 0
        drpEntretienDefaut("numIdProduit") = 0
        drpEntretienDefaut("type") = "Nettoyage"
        ' The equipment and product placeholders leave their purchase dates blank, but the upkeep
        ' date takes the current moment through DateToString. periodicite stays blank.
        drpEntretienDefaut("date") = FonctionsCommunes.DateToString(Date.Now)
        drpEntretienDefaut("periodicite") = ""
        drpEntretienDefaut("commentaire") = ""
        drpEntretienDefaut("statut") = ""
        Bdd.Entretien.Rows.Add(drpEntretienDefaut)
        drpEntretienDefaut = Nothing

        If Bdd.Reproduction.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdReproduction = "0"
            Dim drpReproduction As DataRow = Bdd.Reproduction.Select("numIdReproduction='0'")(0)
            Bdd.Reproduction.Rows.Remove(drpReproduction)
            drpReproduction = Nothing
        End If
        Dim drpReproductionDefaut As DataRow = Bdd.Reproduction.NewRow()
        drpReproductionDefaut("numIdReproduction") = 0
        drpReproductionDefaut("numIdAqua") = 0
        ' Start and end both come from Date.Now, read twice, so the placeholder breeding period
        ' runs from now to now and has no real length.
        drpReproductionDefaut("dateDebut") = FonctionsCommunes.DateToString(Date.Now)
        drpReproductionDefaut("dateFin") = FonctionsCommunes.DateToString(Date.Now)
        ' Male and female id 0 point at no real animal, and both counts start at zero.
        drpReproductionDefaut("numIdMale") = 0
        drpReproductionDefaut("numIdFemelle") = 0
        drpReproductionDefaut("nbVivants") = 0
        drpReproductionDefaut("nbMorts") = 0
        drpReproductionDefaut("commentaire") = ""
        drpReproductionDefaut("statut") = ""
        Bdd.Reproduction.Rows.Add(drpReproductionDefaut)
        drpReproductionDefaut = Nothing

        If Bdd.Coraux.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdCoraux = 0
            Dim drpCoraux As DataRow = Bdd.Coraux.Select("numIdCoraux='0'")(0)
            Bdd.Coraux.Rows.Remove(drpCoraux)
            drpCoraux = Nothing
        End If
        Dim drpCorauxDefaut As DataRow = Bdd.Coraux.NewRow()
        drpCorauxDefaut("numIdCoraux") = 0
        drpCorauxDefaut("numIdMag") = 0
        drpCorauxDefaut("numIdAqua") = 0
        drpCorauxDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpCorauxDefaut("nomSci") = ""
        drpCorauxDefaut("taille") = ""
        drpCorauxDefaut("prix") = ""
        drpCorauxDefaut("dateAchat") = ""
        drpCorauxDefaut("position") = ""
        drpCorauxDefaut("commentaire") = ""
        drpCorauxDefaut("statut") = ""
        Bdd.Coraux.Rows.Add(drpCorauxDefaut)
        drpCorauxDefaut = Nothing

        If Bdd.Invertebre.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdInvertebre = 0
            Dim drpInvertebre As DataRow = Bdd.Invertebre.Select("numIdInvertebre='0'")(0)
            Bdd.Invertebre.Rows.Remove(drpInvertebre)
            drpInvertebre = Nothing
        End If
        Dim drpInvertebreDefaut As DataRow = Bdd.Invertebre.NewRow()
        ' Unlike the fish, axolotl, snail and crustacean placeholders, the invertebrate one sets
        ' no sexe column.
        drpInvertebreDefaut("numIdInvertebre") = 0
        drpInvertebreDefaut("numIdMag") = 0
        drpInvertebreDefaut("numIdAqua") = 0
        drpInvertebreDefaut("nom") = IndetermineeTraduction(INDETERMINE_FR)
        drpInvertebreDefaut("nomSci") = ""
        drpInvertebreDefaut("taille") = ""
        drpInvertebreDefaut("prix") = ""
        drpInvertebreDefaut("dateAchat") = ""
        drpInvertebreDefaut("commentaire") = ""
        drpInvertebreDefaut("statut") = ""
        Bdd.Invertebre.Rows.Add(drpInvertebreDefaut)
        drpInvertebreDefaut = Nothing

        If Bdd.DiaporamaAqua.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdPhoto = "0"
            Dim drpDiapoAqua As DataRow = Bdd.DiaporamaAqua.Select("numIdPhoto='0'")(0)
            Bdd.DiaporamaAqua.Rows.Remove(drpDiapoAqua)
            drpDiapoAqua = Nothing
        End If
        Dim drpDiapoAquaDefaut As DataRow = Bdd.DiaporamaAqua.NewRow()
        ' The photo placeholder belongs to tank 0 and holds an empty photo value.
        drpDiapoAquaDefaut("numIdPhoto") = 0
        drpDiapoAquaDefaut("numIdAqua") = 0
        ' Unlike the other tables, this date is stored as a Date value, not through DateToString.
        drpDiapoAquaDefaut("date") = Date.Now
        drpDiapoAquaDefaut("photo") = ""
        drpDiapoAquaDefaut("commentaire") = ""
        drpDiapoAquaDefaut("statut") = ""
        Bdd.DiaporamaAqua.Rows.Add(drpDiapoAquaDefaut)
        drpDiapoAquaDefaut = Nothing

        If Bdd.PompeVoie.Rows.Count <> 0 Then
            'Suppression de l'enregistrement avec numIdVoie = "0"
            Dim drpPompeVoie As DataRow = Bdd.PompeVoie.Select("numIdVoie='0'")(0)
            Bdd.PompeVoie.Rows.Remove(drpPompeVoie)
            drpPompeVoie = Nothing
        End If
        Dim drpPompeVoieDefaut As DataRow = Bdd.PompeVoie.NewRow()
        ' The pump channel placeholder points at equipment 0 and product 0, with zero deliveries
        ' and zero quantity.
        drpPompeVoieDefaut("numIdVoie") = 0
        ' Both referenced placeholders were rebuilt earlier in this method, so they exist by the
        ' time this row is added.
        drpPompeVoieDefaut("numIdMat") = 0
        drpPompeVoieDefaut("numIdProduit") = 0
        drpPompeVoieDefaut("nbrDistribution") = 0
        drpPompeVoieDefaut("qttDistribution") = 0
        drpPompeVoieDefaut("commentaire") = ""
        drpPompeVoieDefaut("statut") = ""
        Bdd.PompeVoie.Rows.Add(drpPompeVoieDefaut)
        ' This is the last placeholder. From here on, the method touches only option flags and the
        ' shared reference lists.
        drpPompeVoieDefaut = Nothing

        ' The reference lists are preloaded only when provenanceTorroLor is False. The
        ' placeholder rows above are rebuilt in both cases.
        If Not provenanceTorroLor Then
            ' When provenanceTorroLor is True, none of the preload flags below are written, so the
            ' options row keeps whatever flag values it already had.
            Try
                ' Only a load error whose message names Obmetor.Database leads to the message box
                ' and KillApp. Any other exception of these three types is caught and ignored, and
                ' the shops flag below is still set to "True".
                ChargerFichierMagasins()
            Catch notFound As IO.FileNotFoundException
                ' String.Contains compares ordinally and is case-sensitive. For example, a message
                ' naming the library in lower case does not match, and the error is dropped like
                ' any other.
                If notFound.Message.Contains("Obmetor.Database") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Il manque le fichier Obmetor.Database.dll." & vbCrLf &
                       "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                    ' MsgBox is modal, so KillApp runs only after the user closes the message. The
                    ' title comes from ConstantesCommunes.ERREUR_TECHNIQUE, and the Critical style
                    ' shows the error icon.
                    FonctionsPrideLio.KillApp()
                End If
            Catch notGood As BadImageFormatException
                ' A BadImageFormatException arises when a file is found but is not a valid image
                ' for the process, which is why this message speaks of a corrupt file.
                If notGood.Message.Contains("Obmetor.Database") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Le fichier Obmetor.Database.dll est corrompu." & vbCrLf &
                       "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                    FonctionsPrideLio.KillApp()
                End If
            Catch notLoad As FileLoadException
                ' A FileLoadException means the file was found but could not be loaded. The
                ' message therefore covers both a missing library and a corrupt one.
                If notLoad.Message.Contains("Obmetor.Database") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Le fichier Obmetor.Database.dll est manquant ou corrompu." & vbCrLf &
                       "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                    FonctionsPrideLio.KillApp()
                End If
            End Try
            ' Rows(0) exists here because the block at the top adds an options row whenever the
            ' table is empty.
            Bdd.Options.Rows(0)("MagasinsPrechargees") = "True"

            'On vérifie les marques
            Try
                ' As for the shops, the message text decides: only errors naming VelreTra lead
                ' to the message box and KillApp. Other errors of these types are caught and
                ' ignored, and the brands flag is still set.
                ChargerFichierMarques()
            Catch notFound As IO.FileNotFoundException
                ' The brand loader is checked against VelreTra, not Obmetor.Database. A load error
                ' that names only the database library therefore does not trigger this message.
                If notFound.Message.Contains("VelreTra") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Il manque le fichier VelreTra.dll." & vbCrLf &
                       "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                    FonctionsPrideLio.KillApp()
                End If
            Catch notGood As BadImageFormatException
                If notGood.Message.Contains("VelreTra") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Le fichier VelreTra.dll est corrompu." & vbCrLf &
                       "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                    FonctionsPrideLio.KillApp()
                End If
            Catch notLoad As FileLoadException
                If notLoad.Message.Contains("VelreTra") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Le fichier VelreTra.dll est manquant ou corrompu." & vbCrLf &
                       "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                    FonctionsPrideLio.KillApp()
                End If
            End Try
            Bdd.Options.Rows(0)("MarquesPrechargees") = "True"

            Bdd.Options.Rows(0)("PlantesPrechargees") = "False"
            ' The flag is set to "False" on the line just above, so this test always passes and
            ' the plant list is rebuilt on every call. The same holds for each species list below.
            If Bdd.Options.Rows(0)("PlantesPrechargees").ToString() = "False" Then
                ' The list is emptied and then given its undetermined entry before the file is
                ' read. That entry is therefore always the first row, and a second call does not
                ' leave two of them.
                mainForm.BddTemp1.lstPlantes.Clear()
                ' These lists belong to mainForm.BddTemp1, not to the Bdd passed in. Preloading
                ' therefore changes that shared data set, whichever data set this method is
                ' working on.
                Dim drpVideLstPlantes As DataRow = mainForm.BddTemp1.lstPlantes.NewRow()
                ' All three name columns get My.Resources.indetermine, so the entry reads the same
                ' in whichever column a list shows. The placeholder rows above use
                ' IndetermineeTraduction instead.
                drpVideLstPlantes("nomSci") = My.Resources.indetermine
                drpVideLstPlantes("nomCommun") = My.Resources.indetermine
                drpVideLstPlantes("nomSciCommun") = My.Resources.indetermine
                mainForm.BddTemp1.lstPlantes.Rows.Add(drpVideLstPlantes)
                FonctionsPrideLio.ChargerFichierPlantes()
                drpVideLstPlantes = Nothing
            End If

            ' Fish follow the same flag, clear, seed and load steps as plants. Their flag was also
            ' filled with "False" in the options block at the top.
            Bdd.Options.Rows(0)("PoissonsPrecharges") = "False"
            If Bdd.Options.Rows(0)("PoissonsPrecharges").ToString() = "False" Then
                mainForm.BddTemp1.lstPoissons.Clear()
                Dim drpVideLstPoissons As DataRow = mainForm.BddTemp1.lstPoissons.NewRow()
                drpVideLstPoissons("nomSci") = My.Resources.indetermine
                drpVideLstPoissons("nomCommun") = My.Resources.indetermine
                drpVideLstPoissons("nomSciCommun") = My.Resources.indetermine
                mainForm.BddTemp1.lstPoissons.Rows.Add(drpVideLstPoissons)
                FonctionsPrideLio.ChargerFichierPoissons()
                drpVideLstPoissons = Nothing
            End If

            ' EscargotsPrecharges, CrustacesPrecharges, CorauxPrecharges and InvertebresPrecharges
            ' are not among the flags the options block at the top fills. The options table must
            ' already have these columns for the assignments here to succeed.
            Bdd.Options.Rows(0)("EscargotsPrecharges") = "False"
            If Bdd.Options.Rows(0)("EscargotsPrecharges").ToString() = "False" Then
                mainForm.BddTemp1.lstEscargots.Clear()
                Dim drpVideLstEscargots As DataRow = mainForm.BddTemp1.lstEscargots.NewRow()
                drpVideLstEscargots("nomSci") = My.Resources.indetermine
                drpVideLstEscargots("nomCommun") = My.Resources.indetermine
                drpVideLstEscargots("nomSciCommun") = My.Resources.indetermine
                mainForm.BddTemp1.lstEscargots.Rows.Add(drpVideLstEscargots)
                FonctionsPrideLio.ChargerFichierEscargots()
                drpVideLstEscargots = Nothing
            End If

            Bdd.Options.Rows(0)("CrustacesPrecharges") = "False"
            If Bdd.Options.Rows(0)("CrustacesPrecharges").ToString() = "False" Then
                mainForm.BddTemp1.lstCrustaces.Clear()
                Dim drpVideLstCrustaces As DataRow = mainForm.BddTemp1.lstCrustaces.NewRow()
                drpVideLstCrustaces("nomSci") = My.Resources.indetermine
                drpVideLstCrustaces("nomCommun") = My.Resources.indetermine
                drpVideLstCrustaces("nomSciCommun") = My.Resources.indetermine
                mainForm.BddTemp1.lstCrustaces.Rows.Add(drpVideLstCrustaces)
                FonctionsPrideLio.ChargerFichierCrustaces()
                drpVideLstCrustaces = Nothing
            End If

            Bdd.Options.Rows(0)("CorauxPrecharges") = "False"
            If Bdd.Options.Rows(0)("CorauxPrecharges").ToString() = "False" Then
                mainForm.BddTemp1.lstCoraux.Clear()
                ' Only nomSci is filled for the coral entry. The other lists also set nomCommun
                ' and nomSciCommun.
                Dim drpVideLstCoraux As DataRow = mainForm.BddTemp1.lstCoraux.NewRow()
                ' With only nomSci set, the other columns of this entry keep the values NewRow
                ' gave them. Those are the column defaults, which are DBNull unless the schema
                ' sets another default.
                drpVideLstCoraux("nomSci") = My.Resources.indetermine
                mainForm.BddTemp1.lstCoraux.Rows.Add(drpVideLstCoraux)
                FonctionsPrideLio.ChargerFichierCoraux()
                drpVideLstCoraux = Nothing
            End If

            Bdd.Options.Rows(0)("InvertebresPrecharges") = "False"
            If Bdd.Options.Rows(0)("InvertebresPrecharges").ToString() = "False" Then
                mainForm.BddTemp1.lstInvertebres.Clear()
                Dim drpVideLstInvertebres As DataRow = mainForm.BddTemp1.lstInvertebres.NewRow()
                drpVideLstInvertebres("nomSci") = My.Resources.indetermine
                drpVideLstInvertebres("nomCommun") = My.Resources.indetermine
                drpVideLstInvertebres("nomSciCommun") = My.Resources.indetermine
                mainForm.BddTemp1.lstInvertebres.Rows.Add(drpVideLstInvertebres)
                FonctionsPrideLio.ChargerFichierInvertebres()
                drpVideLstInvertebres = Nothing
            End If

            Bdd.Options.Rows(0)("AxolotlsPrecharges") = "False"
            If Bdd.Options.Rows(0)("AxolotlsPrecharges").ToString() = "False" Then
                mainForm.BddTemp1.lstAxolotls.Clear()
                Dim drpVideLstAxolotls As DataRow = mainForm.BddTemp1.lstAxolotls.NewRow()
                drpVideLstAxolotls("nomSci") = My.Resources.indetermine
                drpVideLstAxolotls("nomCommun") = My.Resources.indetermine
                drpVideLstAxolotls("nomSciCommun") = My.Resources.indetermine
                mainForm.BddTemp1.lstAxolotls.Rows.Add(drpVideLstAxolotls)
                FonctionsPrideLio.ChargerFichierAxolotls()
                drpVideLstAxolotls = Nothing
            End If

            'On vérifie les nourritures
            Try
                ' Same handling as for brands. Nothing follows this block, so an error that is
                ' caught and ignored here simply ends the method.
                ChargerFichierNourritures()
            Catch notFound As IO.FileNotFoundException
                If notFound.Message.Contains("VelreTra") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Il manque le fichier VelreTra.dll." & vbCrLf &
                       "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                    FonctionsPrideLio.KillApp()
                End If
            Catch notGood As BadImageFormatException
                If notGood.Message.Contains("VelreTra") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Le fichier VelreTra.dll est corrompu." & vbCrLf &
                       "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                    FonctionsPrideLio.KillApp()
                End If
            Catch notLoad As FileLoadException
                If notLoad.Message.Contains("VelreTra") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Le fichier VelreTra.dll est manquant ou corrompu." & vbCrLf &
                       "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                    FonctionsPrideLio.KillApp()
                End If
            End Try
        End If
    End Sub

End Class
