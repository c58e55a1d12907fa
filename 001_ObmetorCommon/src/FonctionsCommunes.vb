Imports Microsoft.VisualBasic
Imports System.IO
Imports System.Drawing.Image
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Security.Cryptography
Imports System.Text
Imports System.Globalization
Imports System.Threading
''' <summary>
''' Fonctions communes aux différents projets.
''' Permet de limiter la dupplication de code. 
''' </summary>
Public Class FonctionsCommunes


    ''' <summary>
    '''La clé de cryptage pour nos téléchargements
    ''' </summary>
    Public Const sSecretKey As String = "CHANGEME"

    ''' <summary>
    ''' Lecture d'une ligne dans une Datatable via un identifiant
    ''' </summary>
    ''' <param name="table">Datatable à lire</param>
    ''' <param name="nomId">Nom de la colonne porteuse de l'identifiant</param>
    ''' <param name="nomValeur">Identifiant à retrouver</param>
    ''' <returns>Datarow située sur la ligne trouvée; Nothing si non trouvée. </returns>
    Public Shared Function LectureDonnees(ByVal table As DataTable, _
        ByVal nomId As String, _
        ByVal nomValeur As String) As DataRow

        For i As Integer = 0 To table.Rows.Count - 1
            If table.Rows(i).Item(nomId).ToString = nomValeur Then
                Return table.Rows(i)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Grise récursivement un control et ses enfants,
    ''' sauf les labels et le bouton Quitter. 
    ''' </summary>
    ''' <param name="ctrl">Le control à traiter. Ici, c'est un Groupbox</param>
    ''' <returns>False</returns>
    Public Shared Function AllControlsDisabled(ByVal ctrl As Control) As Boolean

        For Each subC As Control In ctrl.Controls

            If Not TypeOf subC Is Label Then
                If Not TypeOf subC Is Button OrElse subC.Text <> "&Quitter" Then
                    subC.Enabled = False
                End If
            End If

            If subC.HasChildren Then
                AllControlsDisabled(subC)
            End If
        Next

    End Function

    ''' <summary>
    ''' Vérifie si l'ensemble des checkbox de l'ihm sont cochées
    ''' </summary>
    ''' <param name="ctrl">un contrôle sur lequel effectuer le test</param>
    ''' <returns>True si toutes les checkbox sont cochées; False dans les autres cas</returns>
    Public Shared Function AllCheckBoxChecked(ByVal ctrl As Control) As Boolean
        For Each subC As Control In ctrl.Controls
            If TypeOf subC Is CheckBox AndAlso Not CType(subC, CheckBox).Checked Then
                Return False
            End If
            If subC.HasChildren AndAlso Not AllCheckBoxChecked(subC) Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Contrôle un control et ses enfants. 
    ''' Le but, si le status est non valide, alors tout est faux. 
    ''' Retourne faux même si les controls suivants sont valides. 
    ''' </summary>
    ''' <param name="ctrl">Le Control à vérifier</param>
    ''' <returns>False si au moins un enfant est non validé.
    ''' True si tous sont validés. </returns>
    Public Shared Function AllControlsIsValid(ByVal ctrl As Control) As Boolean

        If ctrl IsNot Nothing AndAlso ctrl.Enabled AndAlso SetStatus(ctrl) <> StatusType.Valid AndAlso SetStatus(ctrl) <> StatusType.Indetermine Then
            Return False
        Else
            If ctrl IsNot Nothing AndAlso ctrl.HasChildren Then
                For Each subC As Control In ctrl.Controls
                    If Not AllControlsIsValid(subC) Then
                        Return False
                    End If
                Next
            End If
            Return True
        End If
    End Function

    ''' <summary>
    ''' Affecte un status à un control.
    ''' </summary>
    ''' <param name="ctrl">Un control quelconque à traiter. </param>
    ''' <param name="stat">Un statut. </param>
    Public Shared Sub SetStatus(ByVal ctrl As Control, ByVal stat As StatusType)
        ctrl.Tag = stat
    End Sub

    ''' <summary>
    ''' Connaitre le status du control passé en paramètre
    ''' </summary>
    ''' <param name="ctrl">Le control à tester</param>
    ''' <returns>Le Status correspondant. </returns>
    Public Shared Function SetStatus(ByVal ctrl As Control) As StatusType

        If ctrl.Tag IsNot Nothing Then
            Return CType(ctrl.Tag, StatusType)
        Else
            Return StatusType.Indetermine
        End If

    End Function

    ''' <summary>
    ''' Le control qui a le focus : ctrl lui-même ou l'un de ses enfants.
    ''' </summary>
    ''' <param name="ctrl">Le control où chercher</param>
    ''' <returns>Le control qui a le focus, Nothing si aucun. </returns>
    Public Shared Function ControlFocused(ByVal ctrl As Control) As Control
        If ctrl.Focused Then
            Return ctrl
        End If
        For Each subC As Control In ctrl.Controls
            If subC.ContainsFocus Then
                Return ControlFocused(subC)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Format Français d'une date, jj/mm/yyyy
    ''' </summary>
    ''' <param name="value">la date</param>
    ''' <returns>la date en texte</returns>
    Public Shared Function DateToString(ByVal value As Date) As String
        If (value <> Nothing) Then
            Return value.Day.ToString("00") & "/" & _
                value.Month.ToString("00") & "/" & _
                value.Year.ToString("0000")
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Chaine correspondant à une date en format français 
    ''' </summary>
    ''' <param name="value">Chaine de caractère d'entrée</param>
    ''' <returns>Date au format dd/mm/yyyy</returns>
    Public Shared Function StringToDate(ByVal value As String) As Date
        If (value <> String.Empty) AndAlso (value.Length >= 10) Then
            Try
                Return New Date(value.Substring(6, 4), _
                    value.Substring(3, 2), _
                    value.Substring(0, 2))
            Catch ex1 As Exception
                Try
                    Return New Date(value.Substring(0, 4), _
                        value.Substring(5, 2), _
                        value.Substring(8, 2))
                Catch ex2 As Exception
                    Return StringToDate(DateToString(Date.Now))
                End Try
            End Try
        Else
            Return New Date(1800, 1, 1)
        End If
    End Function

    ''' <summary>
    ''' Date de la forme jj/mm/yyyy
    ''' </summary>
    ''' <param name="value">saisie de la date sous la forme jj/mm/yyyy ou yyyy-mm-jj</param>
    ''' <returns>renvoie la date </returns>
    Public Shared Function SetDate(ByVal value As String, ByVal culture As CultureInfo) As String

        If (value <> String.Empty) AndAlso (value.Length >= 10) Then
            Try
                Return CDate(New Date( _
                value.Substring(6, 4), _
                value.Substring(3, 2), _
                value.Substring(0, 2))).ToString("d", culture)
            Catch ex1 As Exception
                Try
                    Return CDate(New Date( _
                    value.Substring(0, 4), _
                    value.Substring(5, 2), _
                    value.Substring(8, 2))).ToString("d", culture)
                Catch ex2 As Exception
                    Return String.Empty
                End Try
            End Try
        Else
            Return String.Empty
        End If

    End Function

    ''' <summary>
    ''' Date sous le format culturel de la langue sélectionnée
    ''' </summary>
    ''' <param name="value">la date</param>
    ''' <param name="culture">les informations sur la culture</param>
    ''' <returns>date au format "d"</returns>
    Public Shared Function SetDate(ByVal value As Date, ByVal culture As CultureInfo) As String

        If (value <> Nothing) Then
            Return value.ToString("d", culture)
        Else
            Return String.Empty
        End If

    End Function

    ''' <summary>
    ''' Date sous le format culturel de la langue sélectionnée
    ''' </summary>
    ''' <param name="value">la date</param>
    ''' <param name="culture">les informations sur la culture</param>
    ''' <returns>date au format "T"</returns>
    Public Shared Function SetTime(ByVal value As Date, ByVal culture As CultureInfo) As String

        If (value <> Nothing) Then
            Return value.ToString("T", culture)
        Else
            Return String.Empty
        End If

    End Function

    ''' <summary>
    ''' Dessine un rectangle autour du control passé en paramètre
    ''' N'EST PAS AUTOMATIQUE: mettre une clause IF dans le formulaire
    ''' </summary>
    ''' <param name="graphique">Objet Graphique du formulaire</param>
    ''' <param name="ctrl">Control sur lequel ajouter un rectangle</param>
    ''' <param name="couleur">Couleur du rectangle</param>
    ''' <param name="largeur">largeur du trait du rectangle</param>
    Public Shared Sub SetRectangle(ByVal graphique As Graphics, ByVal ctrl As Control, ByVal couleur As Color, ByVal largeur As Single)

        Dim plm As New Pen(couleur, largeur)
        Try
            graphique.DrawRectangle(plm, Rectangle.FromLTRB(ctrl.Left - 2, ctrl.Top - 2, ctrl.Right + 1, ctrl.Bottom + 1))
        Finally
            plm.Dispose()
            plm = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Mettre à jour les rectangles de tout l'écran.
    ''' (En fonction de son status)
    ''' RECURSIVITE
    ''' </summary>
    ''' <param name="graphique">Objet graphique du dessin. On peut utiliser FormCreationModificationDuplication.CreateGraphics</param>
    ''' <param name="ctrl">Le control _DIRECTEMENT enfant de la Form</param>
    Public Shared Sub UpdateRectangle(ByVal graphique As Graphics, ByVal ctrl As Control)

        'Pour api, je rajoute Isnot Label
        If Not TypeOf ctrl Is Label AndAlso ctrl.Enabled AndAlso ctrl.Visible Then

            Select Case SetStatus(ctrl)
                Case StatusType.Incomplet
                    Using g As Graphics = ctrl.Parent.CreateGraphics
                        SetRectangle(g, ctrl, COULEUR_INCOMPLET, LARGEUR_TRAITS)
                    End Using
                Case StatusType.Invalid
                    Using g As Graphics = ctrl.Parent.CreateGraphics
                        SetRectangle(g, ctrl, COULEUR_INVALID, LARGEUR_TRAITS)
                    End Using
                Case StatusType.Valid
                    Using g As Graphics = ctrl.Parent.CreateGraphics
                        SetRectangle(g, ctrl, COULEUR_VALID, LARGEUR_TRAITS)
                    End Using
            End Select

            If ctrl.HasChildren Then
                For Each c As Control In ctrl.Controls
                    UpdateRectangle(graphique, c)
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Convertir une image en tableau de bytes pour l'enregistrer dans la BDD
    ''' </summary>
    ''' <param name="img">L'image</param>
    ''' <returns>le tableau d'octets</returns>
    Public Shared Function ImageToByteArray(ByVal img As Image) As Byte()
        Dim ms As New MemoryStream

        img.Save(ms, ImageFormat.Gif)

        Return ms.ToArray
    End Function

    ''' <summary>
    ''' Convertir un tableau de bytes en image
    ''' </summary>
    ''' <param name="ba">le tableau d'octets</param>
    ''' <returns>l'image</returns>
    Public Shared Function ByteArrayToImage(ByVal ba() As Byte) As Image
        Dim ms As New MemoryStream(ba)
        Try
            Return Image.FromStream(ms)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Me mailer en cliquant sur un lien
    ''' </summary>
    Public Shared Sub MailMe()
        Try
            ExecuteShell("mailto:contact@site.example", String.Empty)
        Catch ex As Exception
            MessageBox.Show("Erreur lors du lancement de votre client email...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Me visiter en cliquant sur un lien
    ''' </summary>
    Public Shared Sub VisitMe()
        Try
            ExecuteShell("http://www.site.example", String.Empty)
        Catch ex As Exception
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Retourne la langue système en Texte
    ''' </summary>
    Public Shared Function GetLangueWindowsEnTexte() As String
        Dim langue As String = String.Empty
        Try

            Select Case Thread.CurrentThread.CurrentCulture.IetfLanguageTag.Substring(0, 2).ToLower
                Case "fr"
                    langue = "Français"
                Case "en"
                    langue = "Anglais"
                Case "pt"
                    langue = "Portugais"
                Case "es"
                    langue = "Espagnol"
                Case Else
                    langue = "Français"
            End Select
        Catch
            langue = "Français"
        End Try
        Return langue
    End Function

    ''' <summary>
    ''' Permet de récupérer le code à cinq caractère langue en fonction d'un texte 
    ''' </summary>
    ''' <param name="langue">la langue qui représente nos fichiers de trad</param>
    ''' <returns>un champs string au format iso</returns>
    Public Shared Function GetLangueEnISO(ByVal langue As String) As String
        Select Case langue.ToLower
            Case "anglais"
                Return "en-US"
            Case "français"
                Return "fr-FR"
            Case "portugais"
                Return "pt-PT"
            Case "espagnol"
                Return "es-ES"
            Case Else
                Return "fr-FR"
        End Select
    End Function

    ''' <summary>
    ''' Sélectionne la langue courante à traduire et l'ensemble du programme
    ''' </summary>
    ''' <param name="langue">La langue à traduire</param>
    Public Shared Sub SetThreadCulture(ByVal langue As String)

        Dim typeLangue As String = String.Empty

        'Récuperer la langue du système
        If langue = String.Empty Then
            langue = GetLangueWindowsEnTexte()
        End If

        typeLangue = GetLangueEnISO(langue)

        'Passage de la langue à l'ensemble de l'APPLICATION
        Dim objetCulture As New CultureInfo(typeLangue)

        CURRENT_CULTURE_UI = objetCulture

        objetCulture.NumberFormat.NumberGroupSizes = New Integer() {3}
        objetCulture.NumberFormat.NumberDecimalSeparator = ","
        objetCulture.NumberFormat.CurrencyDecimalSeparator = ","
        objetCulture.NumberFormat.PercentDecimalSeparator = ","
        objetCulture.NumberFormat.NumberGroupSeparator = " "
        objetCulture.NumberFormat.CurrencyGroupSeparator = " "
        objetCulture.NumberFormat.PercentGroupSeparator = " "

        Thread.CurrentThread.CurrentUICulture = objetCulture
        Thread.CurrentThread.CurrentCulture = objetCulture

        objetCulture = Nothing
    End Sub

    ''' <summary>
    ''' Retourne une image (carré 128x128) sur la couleur du thème à set.
    ''' </summary>
    ''' <returns>Image 32bit </returns>
    Public Shared Function ImgTheme() As Bitmap

        Dim img As New Bitmap(128, 128, System.Drawing.Imaging.PixelFormat.Format32bppPArgb)
        img.SetResolution(96, 96)
        Dim gr As Graphics = Graphics.FromImage(img)
        gr.Clear(GetColorTheme)
        gr.Dispose()

        Return img
    End Function


    ''' <summary>
    ''' Retourne une image (carré 128x128) sur la couleur du thème à set, avec un trait noir en haut
    ''' </summary>
    ''' <returns>Image 32bit </returns>
    Public Shared Function ImgThemeStatusBar() As Bitmap

        Dim img As New Bitmap(128, 128, System.Drawing.Imaging.PixelFormat.Format32bppPArgb)
        img.SetResolution(96, 96)
        Dim gr As Graphics = Graphics.FromImage(img)
        gr.Clear(GetColorTheme)
        gr.DrawLine(Pens.Black, 0, 0, 128, 0)
        gr.Dispose()
        Return img
    End Function

    ''' <summary>
    ''' Retourne la couleur choisie dans le registre. 
    ''' </summary>
    Public Shared Function GetColorTheme() As Color

        If COULEUR_THEME = Color.Transparent Then
            Return Color.LightBlue
        Else

            If COULEUR_THEME.Name = "Thème Original gris" Then
                COULEUR_THEME = Color.FromKnownColor(KnownColor.Control)
                Return COULEUR_THEME
            Else

                Return COULEUR_THEME

            End If

        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Met la première lettre en majuscule
    ''' </summary>
    ''' <param name="c">La chaine de caractère</param>
    ''' <returns>Chaine de caractère corrigée</returns>
    Public Shared Function MajusculePremierCaractere(ByVal c As String) As String
        Try
            Return c.Substring(0, 1).ToUpper() & _
                c.Substring(1, c.Length - 1)
        Catch
        End Try
        Return c
    End Function

    ''' <summary>
    ''' Met à jour l'ensemble des constantes string
    ''' </summary>
    Public Shared Sub RefreshConstantesString()

        MODE_CREATION = My.Resources.creation
        MODE_MODIFICATION = My.Resources.modification
        MODE_DUPLICATION = My.Resources.duplication
        MODE_VISUALISATION = My.Resources.visualisation
        MODE_FAVORIS = My.Resources.favoris
        MODE_SELECTION = My.Resources.selection
        MODE_SUPPRESSION = My.Resources.suppression
        MODE_SUPPRESSION_MULTIPLE = My.Resources.suppressionMultiple
        MODE_EFFECTUE = My.Resources.effectue
        MODE_SAUVEGARDE = My.Resources.sauvegarde
        MODE_RESTAURATION = My.Resources.restauration

        MODE_INVENTAIRE_POISSONS = My.Resources.inventairePoissons
        MODE_INVENTAIRE_PLANTES = My.Resources.inventairePlantes
        MODE_INVENTAIRE_ESCARGOTS = My.Resources.inventaireEscargots
        MODE_INVENTAIRE_CRUSTACES = My.Resources.inventaireCrustaces
        MODE_INVENTAIRE_MATERIEL = My.Resources.inventaireMateriel
        MODE_INVENTAIRE_PRODUITS = My.Resources.inventaireProduits

        MODE_INVENTAIRE_CORAUX = My.Resources.inventaireCoraux

        MODE_INVENTAIRE_PARAMETRE_EAU = My.Resources.inventaireParametreEau

        MODE_DERNIERE_NEWS = My.Resources.nouveautes
        ERREUR_TECHNIQUE = My.Resources.erreurTechnique
        ACTION_EFFECTUEE = My.Resources.actionEffectuee

    End Sub

    ''' <summary>
    ''' Méthode permettant de chiffrer un fichier à partir d'un string, selon une clé
    ''' </summary>
    ''' <param name="chaine">le string à chiffrer</param>
    ''' <param name="sOutputFilename">le fichier de destination</param>
    ''' <param name="sKey">la clé de cryptage</param>
    Public Shared Sub EncryptStringToFile( _
        ByVal chaine As String, _
            ByVal sOutputFilename As String, _
            ByVal sKey As String)
        Dim fsOutput As New FileStream(sOutputFilename, _
            FileMode.Create, FileAccess.Write)
        Dim desCrypto As DES = New DESCryptoServiceProvider()

        'Use the Key And IV provided by the user.
        desCrypto.Key = ASCIIEncoding.ASCII.GetBytes(sKey)
        desCrypto.IV = ASCIIEncoding.ASCII.GetBytes(sKey)

        ' Create an encryptor to perform the stream transform.
        Dim desencrypt As ICryptoTransform = desCrypto.CreateEncryptor
        ' Create the streams used for encryption.
        Dim csEncrypt As New CryptoStream(fsOutput, _
            desencrypt, CryptoStreamMode.Write)

        ' Convert the passed string to a byte array.
        Dim bytearrayinput() As Byte = ASCIIEncoding.ASCII.GetBytes(chaine)

        ''Write the byte array to the crypto stream And flush it.
        csEncrypt.Write(bytearrayinput, 0, bytearrayinput.Length)
        csEncrypt.Close()

        fsOutput = Nothing
    End Sub

    ''' <summary>
    ''' Méthode permettant de déchiffrer un fichier à partir d'une clé
    ''' </summary>
    ''' <param name="sInputFilename">le fichier à déchiffrer</param>
    ''' <param name="sKey">la clé de déchiffrement</param>
    ''' <returns>le string déchiffré</returns>
    Public Shared Function DecryptFileToString( _
            ByVal sInputFilename As String, _
            ByVal sKey As String) As String
        Dim desCrypto As New DESCryptoServiceProvider()
        'U use the Key And IV specified by the user.

        desCrypto.Key = ASCIIEncoding.ASCII.GetBytes(sKey)
        desCrypto.IV = ASCIIEncoding.ASCII.GetBytes(sKey)

        If File.Exists(sInputFilename) Then
            'Create a file stream To read the encrypted file back.
            Dim fsEncrypted As New FileStream(sInputFilename, _
                FileMode.Open, FileAccess.Read)
            'Create a DES decryptor from the DES instance.
            Dim desdencrypt As ICryptoTransform = desCrypto.CreateDecryptor
            'Create a decryption stream To read the encrypted file data in.
            Dim csDecrypt As New CryptoStream(fsEncrypted, _
                desdencrypt, CryptoStreamMode.Read)
            'Read the Decrypted data out Of the crypto stream.
            desCrypto = Nothing
            Try
                Return New System.IO.StreamReader(csDecrypt).ReadToEnd
            Catch ex As Exception
                Return String.Empty
            End Try
        Else
            Return String.Empty
        End If

    End Function

    ''' <summary>
    ''' préformate une chaine contenant le nom, le prénom, le montant et la date dans un champs unique
    ''' </summary>
    ''' <param name="Nom">Nom du donateur</param>
    ''' <param name="prenom">Prénom du donateur</param>
    ''' <param name="email">Email du donateur</param>
    ''' <returns>info formatté</returns>
    Public Shared Function FormatLblMerci( _
            ByVal Nom As String, _
            ByVal prenom As String, _
            ByVal email As String, _
            ByVal serial As String, _
            ByVal montant As String, _
            ByVal dt As String) As String
        Dim info As String = String.Empty
        info += "Merci" & ControlChars.NewLine & ControlChars.NewLine
        info += prenom & " " & Nom & ControlChars.NewLine
        info += "Don de " & montant & " EUR" & ControlChars.NewLine
        info += "Date: " & dt
        Return info
    End Function

    ''' <summary>
    ''' Découpe une chaine dans plusieurs champs. 
    ''' </summary>
    ''' <param name="info">L'info à découper</param>
    ''' <param name="Nom">Le Nom</param>
    ''' <param name="prenom">Le prénom</param>
    ''' <param name="email">L'Email</param>
    ''' <param name="serial">Le n° Série</param>
    ''' <param name="montant">Montant du don</param>
    ''' <param name="dt">Date du Don</param>
    ''' <returns>True si l'opération a réussi, False dans les autres cas. </returns>
    Public Shared Function DecoupChampsVersion( _
            ByVal info As String, _
            ByRef Nom As String, _
            ByRef prenom As String, _
            ByRef email As String, _
            ByRef serial As String, _
            ByRef montant As String, _
            ByRef dt As String) As Boolean
        If info = String.Empty Then
            Return False
        Else
            Nom = info.Substring(info.IndexOf("N=") + 2, info.IndexOf("E=") - info.IndexOf("N=") - 2)
            prenom = info.Substring(info.IndexOf("P=") + 2, info.IndexOf("N=") - info.IndexOf("P=") - 2)
            email = info.Substring(info.IndexOf("E=") + 2, info.IndexOf("S=") - info.IndexOf("E=") - 2)
            serial = info.Substring(info.IndexOf("S=") + 2, info.IndexOf("M=") - info.IndexOf("S=") - 2)
            montant = info.Substring(info.IndexOf("M=") + 2, info.IndexOf("T=") - info.IndexOf("M=") - 2)
            dt = info.Substring(info.IndexOf("T=") + 2, info.IndexOf("EOF") - info.IndexOf("T=") - 2)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Convertir un texte RTF en texte normal
    ''' Utilisé dans la gestion des notes d'une tortue
    ''' </summary>
    ''' <param name="rtf">le champs rtf à convertir</param>
    ''' <returns>le texte brut de l'ancien rtf</returns>
    Public Shared Function RtfToTxt(ByVal rtf As String) As String
        Dim src As String = String.Empty

        Using txt As New RichTextBox

            Try

                ' .NET refuses plain text as RTF (and it is returned as is below); Mono takes it and
                ' drops its accented letters.
                If IsMonoExec() AndAlso Not rtf.StartsWith("{\rtf", StringComparison.Ordinal) Then Return rtf
                txt.Rtf = rtf
                src = txt.Text
                Return src

            Catch ex As Exception
                Return rtf
            End Try

        End Using

        Return src

    End Function


    ''' <summary>
    ''' Détermine si le programme travaille sur Mono ou sur un .net natif
    ''' </summary>
    ''' <returns>True si on est avec Mono Exec; False dans les autres cas
    ''' </returns>
    Public Shared Function IsMonoExec() As Boolean

        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Under Mono, readies every spin box of a window, those of its panels, tab pages and user
    ''' controls included, for typing as under .NET: each key frees the box first
    ''' (LibererSaisieNumerique), and a box entered from the keyboard selects its text
    ''' (SelectionnerSaisieNumerique), so that the number typed replaces its value.
    ''' </summary>
    Public Shared Sub PreparerSaisiesNumeriques(ByVal conteneur As Control)
        For Each enfant As Control In conteneur.Controls
            If TypeOf enfant Is UpDownBase Then
                AddHandler enfant.KeyDown, AddressOf LibererSaisieNumerique
                AddHandler enfant.Enter, AddressOf SelectionnerSaisieNumerique
            Else
                PreparerSaisiesNumeriques(enfant)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mono's NumericUpDown leaves ChangingText set when it writes its own text unchanged (when it is
    ''' made, given the value it shows, or when a typed value is taken), and then takes the next
    ''' keystroke for its own change, so a lone digit typed then is lost. Run before each key under
    ''' Mono, this clears it, as .NET does once the text is written.
    ''' </summary>
    Private Shared Sub LibererSaisieNumerique(ByVal sender As Object, ByVal e As KeyEventArgs)
        GetType(UpDownBase).GetProperty("ChangingText", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(sender, False, Nothing)
    End Sub

    ''' <summary>
    ''' Mono's spin box keeps its caret when Tab enters it, so the digits typed went in beside the
    ''' old value: its text is selected, as .NET does. A click places the caret where it falls.
    ''' </summary>
    Private Shared Sub SelectionnerSaisieNumerique(ByVal sender As Object, ByVal e As EventArgs)
        If Control.MouseButtons = MouseButtons.None Then
            Dim boite As UpDownBase = CType(sender, UpDownBase)
            boite.Select(0, boite.Text.Length)
        End If
    End Sub

    ''' <summary>
    ''' Identifie la plateforme installée (Windows / Linux / MacOs)
    ''' </summary>
    ''' <returns>True si on est en train de travailler sous mono du côté windows; False dans les autres cas
    ''' </returns>
    Public Shared Function IsMonoWindows() As Boolean

        If FonctionsCommunes.RunningPlatform() = PlatformID.Win32Windows Then
            Return True
        End If

        Return False

    End Function


    ''' <summary>
    ''' Identifie la plateforme installée (Windows / Linux / MacOs)
    ''' </summary>
    ''' <returns>True si on est en train de travailler sous mono du côté Mac; False dans les autres cas
    ''' </returns>
    Public Shared Function IsMonoMacOS() As Boolean

        If FonctionsCommunes.RunningPlatform() = PlatformID.MacOSX Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Identifie la plateforme installée (Windows / Linux / MacOs)
    ''' </summary>
    ''' <returns>True si on est en train de travailler sous mono du côté Lunix; False dans les autres cas
    ''' </returns>
    Public Shared Function IsMonoLinux() As Boolean

        If FonctionsCommunes.RunningPlatform() = PlatformID.Unix Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Identifie le système d'exploitation sous lequel est lancé le programme
    ''' </summary>
    ''' <returns>le type de système</returns>
    Public Shared Function RunningPlatform() As PlatformID

        'Mode autoidentification NET / CLR
        Select Case Environment.OSVersion.Platform
            Case PlatformID.Unix
                ' Well, there are chances MacOSX is reported as Unix instead of MacOSX.
                ' Instead of platform check, we'll do a feature checks (Mac specific root folders)
                If IO.Directory.Exists("/Applications") _
                    AndAlso IO.Directory.Exists("/System") _
                    AndAlso IO.Directory.Exists("/Users") _
                    AndAlso IO.Directory.Exists("/Volumes") Then
                    Return PlatformID.MacOSX
                Else
                    Return PlatformID.Unix
                End If
            Case PlatformID.MacOSX
                Return PlatformID.MacOSX
            Case Else
                Return PlatformID.Win32Windows
        End Select

    End Function

    ''' <summary>
    ''' Ecrire une trace dans le fichier de Log. 
    ''' </summary>
    ''' <param name="method">le type de log</param>
    ''' <param name="param">le paramètre</param>
    Public Shared Sub LogTrace(ByVal method As String, _
                               ByVal param As String)

        Try

            IO.File.AppendAllText(Application.StartupPath & Path.DirectorySeparatorChar & "log.txt", _
                                  Date.Now.Hour.ToString & ":" & _
                                  Date.Now.Minute.ToString & ":" & _
                                  Date.Now.Second.ToString & "-" & _
                                  Date.Now.Millisecond & vbTab & vbTab & _
                                  method & vbTab & vbTab & _
                                  param & vbNewLine)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Retourne une image à partir d'un objet Image.FromFile("fichier"); 
    ''' L'image n'a pas de lien avec le fichier.
    ''' </summary>
    ''' <param name="pathAndFile">Chemin et nom du fichier</param>
    ''' <returns>image</returns>
    Public Shared Function FromFile(ByVal pathAndFile As String) As Image

        Dim mStream As New MemoryStream(File.ReadAllBytes(pathAndFile))

        Return FromStream(mStream)

    End Function

    ''' <summary>
    ''' Ouvre une page du wiki
    ''' </summary>
    ''' <param name="pathAndFile">titre de la page</param>
    ''' <param name="arg">arguments</param>
    Public Shared Sub ExecuteShellWiki(ByVal pathAndFile As String, ByVal arg As String)
        ExecuteShell("http://wiki.site.example/wiki/index.php?title=" & pathAndFile, arg)
    End Sub

    ''' <summary>
    ''' F1 sous Mono : Mono ne lève HelpRequested que sur le contrôle qui a le focus, là où .NET le
    ''' fait monter de parent en parent jusqu'au premier qui le traite (la fenêtre, qui ouvre sa page
    ''' du wiki). Appelée par ProcessCmdKey des fenêtres, où la touche arrive après l'aide : si le
    ''' contrôle visé n'a pas de gestionnaire, son premier parent qui en a un reçoit l'aide.
    ''' </summary>
    ''' <returns>True pour F1 sous Mono : la touche est prise, pour qu'une fenêtre placée dans une
    ''' autre (les onglets de la fenêtre principale) ne la fasse pas monter une seconde fois.</returns>
    Public Shared Function TransmettreAideF1(ByVal msg As Message, ByVal keyData As Keys) As Boolean
        If keyData <> Keys.F1 OrElse Not IsMonoExec() Then Return False
        Dim prive As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Dim evenements = GetType(System.ComponentModel.Component).GetProperty("Events", prive)
        Dim cle = GetType(Control).GetField("HelpRequestedEvent", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing)
        Dim traite = Function(c As Control) CType(evenements.GetValue(c, Nothing), System.ComponentModel.EventHandlerList)(cle) IsNot Nothing
        Dim controle As Control = Control.FromChildHandle(msg.HWnd)
        ' Un contrôle qui a son propre gestionnaire l'a déjà vu lever par Mono : l'aide ne monte pas.
        If controle Is Nothing OrElse traite(controle) Then Return True
        Do
            controle = controle.Parent
        Loop Until controle Is Nothing OrElse traite(controle)
        If controle IsNot Nothing Then GetType(Control).GetMethod("OnHelpRequested", prive).Invoke(controle, {New HelpEventArgs(Control.MousePosition)})
        Return True
    End Function


    ''' <summary>
    ''' Permet d'exécuter un programme sous mono
    ''' </summary>
    ''' <param name="pathAndFile">programme, fichier ou lien à lancer</param>
    ''' <param name="arg">arguments</param>
    Public Shared Sub ExecuteShell(ByVal pathAndFile As String, ByVal arg As String)
        Try
            System.Diagnostics.Process.Start(pathAndFile, arg)
        Catch ex As Exception
            If IsMonoExec() Then
                ' Mono n'ouvre pas un lien : xdg-open (xdg-utils) l'ouvre dans le navigateur
                System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo("xdg-open", """" & pathAndFile & """") With {.UseShellExecute = False})
            Else
                System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo(pathAndFile, arg))
            End If
        End Try
    End Sub

End Class
