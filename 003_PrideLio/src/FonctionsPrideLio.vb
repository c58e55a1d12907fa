' Loads the application's dataset from one local XML file into the main form's dataset, then
' copies saved preferences from the first row of the Options table into shared settings. Both
' loaders first clear every table, then try to read the file through ClsCompressedString; when
' that yields an empty string, the file is read as plain XML instead. ChargeBdd is meant to run
' after a load: it calls CreerDonneesParDefaut first, and only then reads the Options row. Any
' failure while reading leaves the tables empty and shows an error, and some library-loading
' failures end the process through KillApp.
Imports System.IO
Imports System.Reflection
Imports System.Resources
Imports System.Text
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes

Partial Public Class FonctionsPrideLio
    ''' <summary>
    ''' Shared, so the resource lookup in the executing assembly is created once, the first time the
    ''' class is used.
    ''' </summary>
    Public Shared rm As New Resources.ResourceManager("PrideLio.Resources", Reflection.Assembly.GetExecutingAssembly) 'instance of resourcemanager
    ''' <summary>
    ''' Read once at type initialization with the French culture, so this text stays French whatever
    ''' the current UI culture is.
    ''' </summary>
    Public Shared INDETERMINE_FR As String = rm.GetString("indetermine", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
    ''' <summary>
    ''' Statuses are plain French strings compared as text, so the accents and spelling must match
    ''' the stored values exactly.
    ''' </summary>
    Public Const STATUT_INITIAL As String = "Initial"
    Public Const STATUT_MODIFIE As String = "Modifié"
    Public Const STATUT_NOTE_COMMENTE As String = "Noté/Commenté"
    Public Const STATUT_AJOUTE As String = "Ajouté"
    Public Const STATUT_SUPPRIME As String = "Supprimé"
    Public Const STATUT_ACTIF As String = "Actif"
    Public Const STATUT_MORT As String = "Mort"
    Public Const STATUT_INACTIF As String = "Inactif"

    ''' <summary>
    ''' Despite its name, this reloads the dataset after emptying it; when the file is absent, every
    ''' table stays empty.
    ''' </summary>
    Friend Shared Sub VideBdd()

        For Each table As DataTable In mainForm.Bdd1.Tables
            table.Clear()
        Next

        ' Lets the UI process pending messages, such as repainting bound controls, between
        ' emptying the tables and reloading them.
        Application.DoEvents()

        If File.Exists(Obmetor.Common.ConstantesCommunes.CHEMIN_LOCAL_BDD_XML) Then
            Try
                ' The file's text is assigned as the Compressed value, and UnCompressed is then
                ' read back to see whether that text was in this form.
                Dim cs As New ClsCompressedString(System.Text.Encoding.GetEncoding("utf-8")) With {.Passphrase = "encrypt", .Compressed = File.ReadAllText(Obmetor.Common.ConstantesCommunes.CHEMIN_LOCAL_BDD_XML, System.Text.Encoding.GetEncoding("utf-8"))}
                ' An empty result sends the file path straight to ReadXml, so a plain XML file
                ' still loads.
                If cs.UnCompressed = String.Empty Then
                    mainForm.Bdd1.ReadXml(Obmetor.Common.ConstantesCommunes.CHEMIN_LOCAL_BDD_XML)
                Else
                    ' The decoded string becomes UTF-16 bytes in a memory stream, so ReadXml
                    ' parses it without writing a temporary file.
                    mainForm.Bdd1.ReadXml(New MemoryStream(Text.Encoding.Unicode.GetBytes(cs.UnCompressed)))
                End If
                cs = Nothing
            Catch ex As Exception
                ' Clears again so that tables half-filled by a failed ReadXml are not left behind.
                For Each table As DataTable In mainForm.Bdd1.Tables
                    table.Clear()
                Next

                MsgBox("Erreur lors du chargement de la base de données. Veuillez redémarrer l'application." + vbCrLf +
                   "Si le problème, essayez de restaurer une sauvegarde...", MsgBoxStyle.Critical, "Erreur lors du chargement de la base de données")
            End Try
        End If
        Application.DoEvents()

    End Sub


    ''' <summary>
    ''' Same load as VideBdd, but the file text is decoded as UTF-16, and failures to load Ionic.Zip
    ''' are told apart from other errors.
    ''' </summary>
    Public Shared Sub LectureXmlEnBdd()
        For Each table As DataTable In mainForm.Bdd1.Tables
            table.Clear()
        Next

        Application.DoEvents()

        If File.Exists(Obmetor.Common.ConstantesCommunes.CHEMIN_LOCAL_BDD_XML) Then
            Try
                Dim cs As New ClsCompressedString(System.Text.Encoding.GetEncoding("utf-8")) With {.Passphrase = "encrypt", .Compressed = File.ReadAllText(Obmetor.Common.ConstantesCommunes.CHEMIN_LOCAL_BDD_XML, System.Text.Encoding.GetEncoding("utf-16"))}
                If cs.UnCompressed = String.Empty Then
                    mainForm.Bdd1.ReadXml(Obmetor.Common.ConstantesCommunes.CHEMIN_LOCAL_BDD_XML)
                Else
                    mainForm.Bdd1.ReadXml(New MemoryStream(Text.Encoding.Unicode.GetBytes(cs.UnCompressed)))
                End If
                cs = Nothing
            Catch ex As FileNotFoundException
                If ex.Message.Contains("Ionic.Zip") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Il manque le fichier Ionic.Zip.dll." + vbCrLf +
                           "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                    KillApp()
                End If
            Catch ex As BadImageFormatException
                If ex.Message.Contains("Ionic.Zip") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Le fichier Ionic.Zip.dll est corrompu." + vbCrLf +
                           "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                    KillApp()
                End If
            Catch ex As FileLoadException
                If ex.Message.Contains("Ionic.Zip") Then
                    MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Le fichier Ionic.Zip.dll est manquant ou corrompu." + vbCrLf +
                           "Veuillez télécharger le programme d'installation d'PrideLio sur le site Obmetor et le réinstaller.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                    KillApp()
                End If
            Catch ex As Exception
                ' Any other failure empties the tables and shows messages taken from the
                ' resources, so they follow the current language.
                For Each table As DataTable In mainForm.Bdd1.Tables
                    table.Clear()
                Next

                MsgBox(My.Resources.erreurChargementBaseDonneesRedemarrer + vbCrLf +
                   My.Resources.siPbPersisteRestaurer, MsgBoxStyle.Critical, My.Resources.erreurChargementBaseDonnees)
            End Try
        End If


    End Sub


    ''' <summary>
    ''' Rows(0) of Options is read without checking the row count, so by this point
    ''' CreerDonneesParDefaut must have left at least one row.
    ''' </summary>
    Public Shared Sub ChargeBdd(Optional ByVal provenanceTorroLor As Boolean = False)

        CreerDonneesParDefaut(mainForm.Bdd1, provenanceTorroLor)

        'chargement des préférences
        If mainForm.Bdd1.Options.Rows(0).Item("largeurTraits").ToString <> String.Empty Then
            ' A late-bound assignment from the cell's object, converted at run time to the type of
            ' LARGEUR_TRAITS.
            LARGEUR_TRAITS = mainForm.Bdd1.Options.Rows(0).Item("largeurTraits")
        End If

        ' Each colour is set only when its own value is filled; a blank one keeps the
        ' current colour.
        If mainForm.Bdd1.Options.Rows(0).Item("couleurIncomplet").ToString <> String.Empty Then
            ' Color.FromName does not fail on an unknown name; it returns a color with all ARGB
            ' components zero.
            COULEUR_INCOMPLET = Drawing.Color.FromName(mainForm.Bdd1.Options.Rows(0).Item("couleurIncomplet").ToString)
        End If
        If mainForm.Bdd1.Options.Rows(0).Item("couleurInvalide").ToString <> String.Empty Then
            COULEUR_INVALID = Drawing.Color.FromName(mainForm.Bdd1.Options.Rows(0).Item("couleurInvalide").ToString)
        End If

        ' A blank value or "transparent" in any letter case keeps the current theme color; the
        ' label "Thème Original gris" maps to the system Control color.
        If mainForm.Bdd1.Options.Rows(0).Item("couleurTheme").ToString <> String.Empty AndAlso
                mainForm.Bdd1.Options.Rows(0).Item("couleurTheme").ToString.ToLower <> "transparent" Then
            If mainForm.Bdd1.Options.Rows(0).Item("couleurTheme").ToString = "Thème Original gris" Then
                COULEUR_THEME = Drawing.Color.FromKnownColor(KnownColor.Control)
            Else
                COULEUR_THEME = Drawing.Color.FromName(mainForm.Bdd1.Options.Rows(0).Item("couleurTheme").ToString)
            End If
        End If

        If mainForm.Bdd1.Options.Rows(0).Item("devise").ToString <> String.Empty Then
            DEVISE = mainForm.Bdd1.Options.Rows(0).Item("devise").ToString
        End If


        ' Only the exact text "True" gives True; "true", a blank or a missing value gives False,
        ' so unlike the colors these flags are overwritten on every call.
        GROUPER_LISTES_ALEVINS = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeAlevins").ToString = "True", True, False)
        GROUPER_LISTES_CORAUX = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeCoraux").ToString = "True", True, False)
        GROUPER_LISTES_CRUSTACES = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeCrustaces").ToString = "True", True, False)
        GROUPER_LISTES_ESCARGOTS = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeEscargots").ToString = "True", True, False)
        GROUPER_LISTES_INVERTEBRES_MARINS = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeInvertebresMarins").ToString = "True", True, False)
        GROUPER_LISTES_MAGASINS = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeMagasins").ToString = "True", True, False)
        GROUPER_LISTES_MARQUES = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeMarques").ToString = "True", True, False)
        GROUPER_LISTES_MATERIELS = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeMateriels").ToString = "True", True, False)
        GROUPER_LISTES_PLANTES = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListePlantes").ToString = "True", True, False)
        GROUPER_LISTES_DECORATIONS = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeDecorations").ToString = "True", True, False)
        GROUPER_LISTES_POISSONS = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListePoissons").ToString = "True", True, False)
        GROUPER_LISTES_AXOLOTLS = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeAxolotls").ToString = "True", True, False)
        GROUPER_LISTES_PRODUITS = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeProduits").ToString = "True", True, False)
        GROUPER_LISTES_REPRODUCTIONS = IIf(mainForm.Bdd1.Options.Rows(0).Item("grouperListeReproductions").ToString = "True", True, False)

        ' Proxy values are reset to empty or 0 when blank, unlike most settings above, so a reload
        ' never keeps a proxy from an earlier load.
        If mainForm.Bdd1.Options.Rows(0).Item("proxyAdr").ToString <> String.Empty Then
            PROXY_ADR = mainForm.Bdd1.Options.Rows(0).Item("proxyAdr").ToString
        Else
            PROXY_ADR = String.Empty
        End If

        If mainForm.Bdd1.Options.Rows(0).Item("proxyPort").ToString <> String.Empty Then
            ' Late-bound conversion of the cell to the type of PROXY_PORT; text that is not a
            ' number fails here.
            PROXY_PORT = mainForm.Bdd1.Options.Rows(0).Item("proxyPort")
        Else
            PROXY_PORT = 0
        End If

        If mainForm.Bdd1.Options.Rows(0).Item("proxyUser").ToString <> String.Empty Then
            PROXY_USER = mainForm.Bdd1.Options.Rows(0).Item("proxyUser").ToString
        Else
            PROXY_USER = String.Empty
        End If

        If mainForm.Bdd1.Options.Rows(0).Item("proxyPwd").ToString <> String.Empty Then
            PROXY_PWD = mainForm.Bdd1.Options.Rows(0).Item("proxyPwd").ToString
        Else
            PROXY_PWD = String.Empty
        End If

        If mainForm.Bdd1.Options.Rows(0).Item("pro").ToString <> String.Empty Then
            PRO = mainForm.Bdd1.Options.Rows(0).Item("pro").ToString
        End If

        If mainForm.Bdd1.Options.Rows(0).Item("unitGH").ToString <> String.Empty Then
            UNIT_GH = mainForm.Bdd1.Options.Rows(0).Item("unitGH").ToString
        End If

        If mainForm.Bdd1.Options.Rows(0).Item("unitKH").ToString <> String.Empty Then
            UNIT_KH = mainForm.Bdd1.Options.Rows(0).Item("unitKH").ToString
        End If

        If mainForm.Bdd1.Options.Rows(0).Item("unitAutres").ToString <> String.Empty Then
            UNIT_AUTRES = mainForm.Bdd1.Options.Rows(0).Item("unitAutres").ToString
        End If

        If mainForm.Bdd1.Options.Rows(0).Item("motDePasseActif").ToString <> String.Empty Then
            ' Kept as text; the branch below may force it to "False".
            MOT_DE_PASSE_ACTIF = mainForm.Bdd1.Options.Rows(0).Item("motDePasseActif").ToString
        End If
        If mainForm.Bdd1.Options.Rows(0).Item("motDePasse").ToString <> String.Empty Then
            ' An empty decrypt result is treated as a password stored by the older method: the
            ' password is cleared and protection turned off. Otherwise the value is decrypted a
            ' second time to store it.
            If DecryptMdp(mainForm.Bdd1.Options.Rows(0).Item("motDePasse").ToString, "motDePasse") = String.Empty Then
                'le mot de passe a été chiffré par l'ancienne méthode
                MOT_DE_PASSE = String.Empty
                MOT_DE_PASSE_ACTIF = "False"
            Else
                MOT_DE_PASSE = DecryptMdp(mainForm.Bdd1.Options.Rows(0).Item("motDePasse").ToString, "motDePasse")
            End If
        End If

        ' Only DBNull maps to "0"; an empty string stored in the cell stays as "" rather than
        ' becoming "0".
        If IsDBNull(mainForm.Bdd1.Options.Rows(0).Item("aquariumParDefaut")) Then
            NUMID_AQUARIUM_PAR_DEFAUT = "0"
        Else
            NUMID_AQUARIUM_PAR_DEFAUT = mainForm.Bdd1.Options.Rows(0).Item("aquariumParDefaut").ToString
        End If

        If mainForm.Bdd1.Options.Rows(0).Item("envoiDonnees").ToString <> String.Empty Then
            ENVOI_DONNEES = mainForm.Bdd1.Options.Rows(0).Item("envoiDonnees").ToString
        End If

        ' A missing "langue" column makes Item throw, and a blank value falls through; both give
        ' "Français".
        Try
            LANGUE = mainForm.Bdd1.Options.Rows(0).Item("langue").ToString

            If LANGUE = String.Empty Then
                LANGUE = "Français"
            End If
        Catch ex As Exception
            LANGUE = "Français"
        End Try


    End Sub

    ''' <summary>
    ''' Kill ends the current process at once, so the program stops even if Application.Exit is
    ''' never reached.
    ''' </summary>
    Private Shared Sub KillApp()
        Dim p As Process = Process.GetCurrentProcess()
        p.Kill()
        Application.Exit()

    End Sub

End Class
