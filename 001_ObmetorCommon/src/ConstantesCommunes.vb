' Holds the shared constants and process-wide settings that the rest of the application reads: the
' date format, update server locations, localized mode labels, install-relative file paths, form
' status enums with their highlight colours, and user preferences such as units, list grouping and
' proxy details. Every member is Shared or Const, so one copy exists per process. Any code that
' assigns a Shared field changes it for every reader. The Shared initializers run once, in textual
' order, when the class is first touched, and that fixes the localized labels and paths at that
' moment. The two enums map many per-form names onto a few base values, so statuses and events
' from different forms can be compared directly.
Option Explicit On
Option Strict On
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms
Imports System.Xml
Imports System.IO

Public Class ConstantesCommunes

#Region "Propriétés"
    ''' <summary>
    ''' Format de date
    ''' </summary>
    Public Const DATE_FORMAT As String = "dd/MM/yyyy"

    ''' <summary>
    ''' ID minimum pour un enregistrement de la base de données
    ''' </summary>
    Public Const MIN_ID As Integer = 0

#Region "Adresses serveurs"
    ''' <summary>
    ''' Const values are compiled into each assembly that references them, so changing these
    ''' addresses means rebuilding the callers, unlike the Shared fields below.
    ''' </summary>
    Public Const CHEMIN_SERVEUR_FICHIER_XML_MAJ As String = "http://updates.example/pridelio/PrideLio/lstMaj.xml"
    Public Const CHEMIN_SERVEUR_MAJ As String = "http://updates.example/pridelio/PrideLio/Maj/"
    Public Const CHEMIN_SERVEUR_FICHIER_XML_NEWS As String = "http://updates.example/pridelio/PrideLio/News/news_v3.20.4.1.xml"
#End Region

#Region "Modes du formulaire de détail"

    ''' <summary>
    ''' Each label is read from the resources once, at type initialization, using the UI culture in
    ''' effect at that moment. Changing the culture or CURRENT_CULTURE_UI afterwards does not
    ''' re-translate these fields unless they are reassigned.
    ''' </summary>
    Public Shared MODE_CREATION As String = My.Resources.creation
    Public Shared MODE_MODIFICATION As String = My.Resources.modification
    Public Shared MODE_DUPLICATION As String = My.Resources.duplication
    Public Shared MODE_VISUALISATION As String = My.Resources.visualisation
    Public Shared MODE_FAVORIS As String = My.Resources.favoris
    Public Shared MODE_SELECTION As String = My.Resources.selection
    Public Shared MODE_SUPPRESSION As String = My.Resources.suppression
    Public Shared MODE_SUPPRESSION_MULTIPLE As String = My.Resources.suppressionMultiple
    Public Shared MODE_EFFECTUE As String = My.Resources.effectue
    Public Shared MODE_SAUVEGARDE As String = My.Resources.sauvegarde
    Public Shared MODE_RESTAURATION As String = My.Resources.restauration

    Public Shared MODE_INVENTAIRE_POISSONS As String = My.Resources.inventairePoissons
    Public Shared MODE_INVENTAIRE_PLANTES As String = My.Resources.inventairePlantes
    Public Shared MODE_INVENTAIRE_ESCARGOTS As String = My.Resources.inventaireEscargots
    Public Shared MODE_INVENTAIRE_CRUSTACES As String = My.Resources.inventaireCrustaces
    Public Shared MODE_INVENTAIRE_MATERIEL As String = My.Resources.inventaireMateriel
    Public Shared MODE_INVENTAIRE_PRODUITS As String = My.Resources.inventaireProduits
    Public Shared MODE_INVENTAIRE_CORAUX As String = My.Resources.inventaireCoraux
    Public Shared MODE_INVENTAIRE_PARAMETRE_EAU As String = My.Resources.inventaireParametreEau
    Public Shared MODE_INVENTAIRE_INVERTEBRES As String = My.Resources.inventaireInvertebres
    Public Shared MODE_INVENTAIRE_DECORATION As String = My.Resources.inventaireDecoration
    Public Shared MODE_INVENTAIRE_ENTRETIEN As String = My.Resources.Entretien


    Public Shared MODE_DERNIERE_NEWS As String = My.Resources.nouveautes

#End Region

#Region "Intitulés de résultat d'action"
    Public Shared ACTION_EFFECTUEE As String = My.Resources.actionEffectuee
    Public Shared ERREUR_TECHNIQUE As String = My.Resources.erreurTechnique
#End Region

#Region "Chemins du projet"
    ''' <summary>
    ''' StartupPath is captured once when the class initializes, and every path below is built from
    ''' it by plain concatenation with the platform separator.
    ''' </summary>
    Public Shared CHEMIN_LOCAL_INSTALLATION As String = Application.StartupPath
    Public Shared CHEMIN_LOCAL_IMAGES As String = Application.StartupPath & Path.DirectorySeparatorChar & "images"
    Public Shared CHEMIN_LOCAL_BDD_XML As String = Application.StartupPath & Path.DirectorySeparatorChar & "bdd.xml"
    Public Shared CHEMIN_LOCAL_LICENCE As String = Application.StartupPath & Path.DirectorySeparatorChar & "licence.key"
    ''' <summary>
    ''' Unlike the file paths above, these two directory paths end with a separator, so a file name
    ''' can be appended directly; adding another separator would double it.
    ''' </summary>
    Public Shared CHEMIN_LOCAL_SAUVEGARDE As String = Application.StartupPath & Path.DirectorySeparatorChar & "Backup" & Path.DirectorySeparatorChar
    Public Shared CHEMIN_LOCAL_FICHIERS_BDD As String = Application.StartupPath & Path.DirectorySeparatorChar & "Fichiers_BDD" & Path.DirectorySeparatorChar

    Public Shared FICHIER_DATABASE As String = Application.StartupPath & Path.DirectorySeparatorChar & "Obmetor.Database.dll"
#End Region

#Region "Identifiants parents"
    ''' <summary>
    ''' Both start as an empty string and keep that value until some code assigns them.
    ''' </summary>
    Public Shared NUMID_AQUARIUM_PAR_DEFAUT As String = String.Empty

    Public Shared NUMID_AQUARIUM_RECAP As String = String.Empty
#End Region

#Region "Statuts de fiche"

    ''' <summary>
    ''' Load and Changed start at 1, so an unassigned EventType (0, Undefined) matches no event.
    ''' Each form names its own events: the names of a form's loading join Load, those of a change
    ''' join Changed.
    ''' </summary>
    Public Enum EventType
        ''' <summary>
        ''' Aliases share the value of Load or Changed, so comparing with = treats them as the same
        ''' event. Enum.ToString or a Parse round trip may return a different alias than the one
        ''' written, so code should compare values, not names.
        ''' </summary>
        Undefined = 0
        Load = 1
        Changed = 2
        Population1 = Load
        Chargement = Load
        Loading = Load
        Initialisation = Load
        LoadScreen = Load
        INIT = Load
        FORM_LOAD = Load
        FormLoad = Load
        DisplayForm = Load
        Activated = Load
        Initializing = Load
        StatusSeulementDesign = Load
        Validating = Load
        Aquarium = Load
        Resize = Load
        Quitter = Load
        Display = Load
        Population2 = Changed
        ControlDesign = Changed
        Change = Changed
        ValueChanged = Changed
        Modification = Changed
        Click = Changed
        materiel = Changed
        ButtonClick = Changed
        ChangementChamp = Changed
        saisie = Changed
        ControlChanged = Changed
        Ecriture = Changed
        FORM_FIELD_TEXTCHANGED = Changed
        Input = Changed
        ControlEvent = Changed
        Changing = Changed
        ControlTextChanged = Changed
        FIELD_CHANGED = Changed
        TextChanged = Changed
        SelectedIndexChanged = Changed
        Form = Changed
        FieldUpdate = Changed
        ChangementValeur = Changed
    End Enum

    ''' <summary>
    ''' Members start at 1, so an unassigned StatusType (0) matches no status.
    ''' Each form names its own statuses: a good entry joins Valid, an empty mandatory field
    ''' Incomplet and a wrong entry Invalid.
    ''' </summary>
    Public Enum StatusType
        ''' <summary>
        ''' Aliases compare equal to their base value, whatever the name suggests: NORMAL and
        ''' Warning equal Invalid (1), while Locked and Initial equal Incomplet (3). Indetermine (4)
        ''' has no aliases.
        ''' </summary>
        Invalid = 1
        Valid = 2
        Incomplet = 3
        Indetermine = 4
        Saisi = Valid
        Valide = Valid
        Correct = Valid
        OK = Valid
        Filled = Valid
        Standard = Valid
        [READONLY] = Valid
        Initialised = Valid
        StatusAvecValeur = Valid
        IsValided = Valid
        Erreur_Pas_Erreur = Valid
        Modif = Valid
        Modifie = Valid
        Obligatoire = Incomplet
        Mandatory = Incomplet
        Request = Incomplet
        Required = Incomplet
        IsMandatory = Incomplet
        MANDATORY_ERROR = Incomplet
        Erreur_Obligatoire = Incomplet
        E_Null = Incomplet
        Null = Incomplet
        None = Incomplet
        Locked = Incomplet
        Initial = Incomplet
        StatusActif = Incomplet
        KO = Incomplet
        Invalide = Invalid
        Erreur = Invalid
        Incorrect = Invalid
        NORMAL = Invalid
        Warning = Invalid
    End Enum

    ''' <summary>
    ''' Three of the four base statuses get a colour here. Transparent for Valid leaves a control's
    ''' own background visible, and Indetermine has no entry.
    ''' </summary>
    Public Shared COULEUR_VALID As Color = Color.Transparent
    Public Shared COULEUR_INCOMPLET As Color = Color.Yellow
    Public Shared COULEUR_INVALID As Color = Color.Red
    Public Shared COULEUR_THEME As Color = Color.LightBlue
    ''' <summary>
    ''' Declared as Single, which matches the width type that System.Drawing pens take.
    ''' </summary>
    Public Shared LARGEUR_TRAITS As Single = 3

#End Region

#Region "Paramètres utilisateur"
    Public Shared DEVISE As String = "€ Euros"

    ''' <summary>
    ''' PRO and ENVOI_DONNEES hold "True" or "False" as text rather than Boolean, so readers must
    ''' compare or parse the string. A case difference such as "true" fails an ordinal comparison,
    ''' while Boolean.Parse accepts it.
    ''' </summary>
    Public Shared PRO As String = "False"

    Public Shared LANGUE As String = String.Empty

    'Unités de mesure                    
    Public Shared DGH As String = "dGH"
    Public Shared TH As String = "TH"
    Public Shared DKH As String = "dKH"
    Public Shared TAC As String = "TAC"
    Public Shared MGL As String = "mg/L"
    Public Shared PPM As String = "ppm"

    ''' <summary>
    ''' Shared initializers run top to bottom, so DGH, DKH and MGL are already set here. UNIT_GH
    ''' copies DGH's current value, and reassigning DGH later leaves UNIT_GH unchanged. Moving these
    ''' lines above the unit strings would leave them Nothing.
    ''' </summary>
    Public Shared UNIT_GH As String = DGH
    Public Shared UNIT_KH As String = DKH
    Public Shared UNIT_AUTRES As String = MGL

    Public Shared VERSION_DONATEUR As Boolean = False

    Public Shared MOT_DE_PASSE_ACTIF As String = String.Empty

    Public Shared MOT_DE_PASSE As String = String.Empty

    ''' <summary>
    ''' The grouping flags default to True, except shops and brands, which start ungrouped.
    ''' </summary>
    Public Shared GROUPER_LISTES_ALEVINS As Boolean = True

    Public Shared GROUPER_LISTES_CORAUX As Boolean = True

    Public Shared GROUPER_LISTES_CRUSTACES As Boolean = True

    Public Shared GROUPER_LISTES_ESCARGOTS As Boolean = True

    Public Shared GROUPER_LISTES_INVERTEBRES_MARINS As Boolean = True

    Public Shared GROUPER_LISTES_MAGASINS As Boolean = False

    Public Shared GROUPER_LISTES_MARQUES As Boolean = False

    Public Shared GROUPER_LISTES_MATERIELS As Boolean = True

    Public Shared GROUPER_LISTES_PLANTES As Boolean = True

    Public Shared GROUPER_LISTES_DECORATIONS As Boolean = True

    Public Shared GROUPER_LISTES_POISSONS As Boolean = True

    Public Shared GROUPER_LISTES_AXOLOTLS As Boolean = True

    Public Shared GROUPER_LISTES_PRODUITS As Boolean = True

    Public Shared GROUPER_LISTES_REPRODUCTIONS As Boolean = True

    ''' <summary>
    ''' The proxy fields start with an empty address, port 0 and empty credentials until they are
    ''' assigned.
    ''' </summary>
    Public Shared PROXY_ADR As String = String.Empty
    Public Shared PROXY_PORT As Integer = 0
    Public Shared PROXY_USER As String = String.Empty
    Public Shared PROXY_PWD As String = String.Empty

    Public Shared ENVOI_DONNEES As String = "True"
#End Region

#Region "CurrentCultureUI"
    ''' <summary>
    ''' This is Nothing until assigned, so any reader must handle a missing culture before using it.
    ''' </summary>
    Public Shared CURRENT_CULTURE_UI As CultureInfo = Nothing

    ''' <summary>
    ''' Each CultureInfo is built once at initialization from a fixed culture name. An Is check
    ''' against CURRENT_CULTURE_UI matches only if that field was assigned one of these same
    ''' instances.
    ''' </summary>
    Public Shared CULTURE_FRENCH As CultureInfo = New System.Globalization.CultureInfo("fr-FR")
    Public Shared CULTURE_ENGLISH As CultureInfo = New System.Globalization.CultureInfo("en-US")
    Public Shared CULTURE_SPANISH As CultureInfo = New System.Globalization.CultureInfo("es-ES")
    Public Shared CULTURE_PORTUGUESE As CultureInfo = New System.Globalization.CultureInfo("pt-PT")
#End Region

#End Region

End Class
