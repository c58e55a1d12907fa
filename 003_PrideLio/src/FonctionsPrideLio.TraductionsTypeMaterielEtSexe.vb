Imports System.Drawing
Imports System.Web
Imports System.Resources
Imports ZedGraph
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports VelteMex

Partial Public Class FonctionsPrideLio

#Region "Fonctions"
    ''' <summary>
    ''' Converts an equipment type typed in French, English, Portuguese or Spanish into the French
    ''' label kept in the database. All four cultures are read explicitly, so the result does not
    ''' depend on the current UI language. Adding a type means adding its four lookups here, a Case
    ''' below, and a matching Case in TypeMaterielTraduction.
    ''' </summary>
    Public Shared Function TypeMaterielEnFrancais(ByVal typeMateriel As String) As String
        'Traduction pour la base de données (Français)
        Dim sAutre As String = rm.GetString("typeMaterielAutre", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        ' Every key must exist in the resources, at least in the neutral fallback. A lookup that
        ' finds nothing returns Nothing, and the later ToLower calls on these values would then
        ' fail.
        Dim sAutreEN As String = rm.GetString("typeMaterielAutre", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        ' Like the English value, the Portuguese and Spanish values only widen what input is
        ' recognised. Every Case returns the French variable, so a wrong translation can leave a
        ' type unrecognised but never changes what is stored.
        Dim sAutrePT As String = rm.GetString("typeMaterielAutre", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sAutreES As String = rm.GetString("typeMaterielAutre", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        ' Each type follows the same four-line pattern, and every one of these lookups runs on
        ' every call, 88 for the 22 types, before any comparison is made.
        Dim sCO2 As String = rm.GetString("typeMaterielCO2", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sCO2EN As String = rm.GetString("typeMaterielCO2", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sCO2PT As String = rm.GetString("typeMaterielCO2", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sCO2ES As String = rm.GetString("typeMaterielCO2", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        ' The French value is both the match target and the return value. Editing the French
        ' resource text changes what new records store, and records saved under the old text then
        ' fall through to Case Else in TypeMaterielTraduction and display as stored.
        Dim sEclairage As String = rm.GetString("typeMaterielEclairage", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sEclairageEN As String = rm.GetString("typeMaterielEclairage", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sEclairagePT As String = rm.GetString("typeMaterielEclairage", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sEclairageES As String = rm.GetString("typeMaterielEclairage", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sFiltre As String = rm.GetString("typeMaterielFiltre", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sFiltreEN As String = rm.GetString("typeMaterielFiltre", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sFiltrePT As String = rm.GetString("typeMaterielFiltre", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sFiltreES As String = rm.GetString("typeMaterielFiltre", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        ' Matching compares whole strings, with no prefix or substring test, so sFiltre and
        ' sMasseFiltrante cannot be confused even if one label contains the other.
        Dim sMasseFiltrante As String = rm.GetString("typeMaterielMasseFiltrante", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sMasseFiltranteEN As String = rm.GetString("typeMaterielMasseFiltrante", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sMasseFiltrantePT As String = rm.GetString("typeMaterielMasseFiltrante", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sMasseFiltranteES As String = rm.GetString("typeMaterielMasseFiltrante", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        ' Whole-string matching likewise keeps sPompe, sPompeDoseuse, sControleurPompe and
        ' sPompeBrassage apart, although their keys share a word.
        Dim sPompe As String = rm.GetString("typeMaterielPompe", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sPompeEN As String = rm.GetString("typeMaterielPompe", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sPompePT As String = rm.GetString("typeMaterielPompe", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sPompeES As String = rm.GetString("typeMaterielPompe", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sPompeDoseuse As String = rm.GetString("typeMaterielPompeDoseuse", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sPompeDoseuseEN As String = rm.GetString("typeMaterielPompeDoseuse", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sPompeDoseusePT As String = rm.GetString("typeMaterielPompeDoseuse", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sPompeDoseuseES As String = rm.GetString("typeMaterielPompeDoseuse", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sResistance As String = rm.GetString("typeMaterielResistance", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sResistanceEN As String = rm.GetString("typeMaterielResistance", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sResistancePT As String = rm.GetString("typeMaterielResistance", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sResistanceES As String = rm.GetString("typeMaterielResistance", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sAimant As String = rm.GetString("typeMaterielAimant", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sAimantEN As String = rm.GetString("typeMaterielAimant", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sAimantPT As String = rm.GetString("typeMaterielAimant", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sAimantES As String = rm.GetString("typeMaterielAimant", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sRaclette As String = rm.GetString("typeMaterielRaclette", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sRacletteEN As String = rm.GetString("typeMaterielRaclette", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sRaclettePT As String = rm.GetString("typeMaterielRaclette", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sRacletteES As String = rm.GetString("typeMaterielRaclette", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sReacteurCalcaire As String = rm.GetString("typeMaterielReacteurCalcaire", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sReacteurCalcaireEN As String = rm.GetString("typeMaterielReacteurCalcaire", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sReacteurCalcairePT As String = rm.GetString("typeMaterielReacteurCalcaire", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sReacteurCalcaireES As String = rm.GetString("typeMaterielReacteurCalcaire", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        ' The variable name differs from its key: sMateriauReproduction reads
        ' typeMaterielDeReproduction. TypeMaterielTraduction uses that key, not one built from the
        ' variable name.
        Dim sMateriauReproduction As String = rm.GetString("typeMaterielDeReproduction", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sMateriauReproductionEN As String = rm.GetString("typeMaterielDeReproduction", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sMateriauReproductionPT As String = rm.GetString("typeMaterielDeReproduction", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sMateriauReproductionES As String = rm.GetString("typeMaterielDeReproduction", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sTestDeLeau As String = rm.GetString("typeMaterielTestDeLeau", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sTestDeLeauEN As String = rm.GetString("typeMaterielTestDeLeau", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sTestDeLeauPT As String = rm.GetString("typeMaterielTestDeLeau", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sTestDeLeauES As String = rm.GetString("typeMaterielTestDeLeau", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sOsmolateur As String = rm.GetString("typeMaterielOsmolateur", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sOsmolateurEN As String = rm.GetString("typeMaterielOsmolateur", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sOsmolateurPT As String = rm.GetString("typeMaterielOsmolateur", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sOsmolateurES As String = rm.GetString("typeMaterielOsmolateur", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sControleurPompe As String = rm.GetString("typeMaterielControleurPompe", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sControleurPompeEN As String = rm.GetString("typeMaterielControleurPompe", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sControleurPompePT As String = rm.GetString("typeMaterielControleurPompe", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sControleurPompeES As String = rm.GetString("typeMaterielControleurPompe", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        ' Likewise, sPompeBrassage reads the key typeMaterielPompeDeBrassage.
        Dim sPompeBrassage As String = rm.GetString("typeMaterielPompeDeBrassage", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sPompeBrassageEN As String = rm.GetString("typeMaterielPompeDeBrassage", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sPompeBrassagePT As String = rm.GetString("typeMaterielPompeDeBrassage", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sPompeBrassageES As String = rm.GetString("typeMaterielPompeDeBrassage", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sEcumeur As String = rm.GetString("typeMaterielEcumeur", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sEcumeurEN As String = rm.GetString("typeMaterielEcumeur", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sEcumeurPT As String = rm.GetString("typeMaterielEcumeur", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sEcumeurES As String = rm.GetString("typeMaterielEcumeur", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sAeration As String = rm.GetString("typeMaterielAeration", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sAerationEN As String = rm.GetString("typeMaterielAeration", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sAerationPT As String = rm.GetString("typeMaterielAeration", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sAerationES As String = rm.GetString("typeMaterielAeration", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sDistributeurNourriture As String = rm.GetString("typeMaterielDistributeurNourriture", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sDistributeurNourritureEN As String = rm.GetString("typeMaterielDistributeurNourriture", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sDistributeurNourriturePT As String = rm.GetString("typeMaterielDistributeurNourriture", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sDistributeurNourritureES As String = rm.GetString("typeMaterielDistributeurNourriture", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sInstallationCO2 As String = rm.GetString("typeMaterielInstallationCO2", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sInstallationCO2EN As String = rm.GetString("typeMaterielInstallationCO2", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sInstallationCO2PT As String = rm.GetString("typeMaterielInstallationCO2", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sInstallationCO2ES As String = rm.GetString("typeMaterielInstallationCO2", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim sPetitMateriel As String = rm.GetString("typeMaterielPetitMateriel", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sPetitMaterielEN As String = rm.GetString("typeMaterielPetitMateriel", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sPetitMaterielPT As String = rm.GetString("typeMaterielPetitMateriel", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sPetitMaterielES As String = rm.GetString("typeMaterielPetitMateriel", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        ' This is the last group. A new type's four lookups go after it, and its Case goes in the
        ' list below, before Case Else.
        Dim sVentilation As String = rm.GetString("typeMaterielVentilation", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim sVentilationEN As String = rm.GetString("typeMaterielVentilation", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim sVentilationPT As String = rm.GetString("typeMaterielVentilation", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim sVentilationES As String = rm.GetString("typeMaterielVentilation", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        ' Matching ignores letter case: both the input and every label are lowercased, so a type
        ' typed in any case in any of the four languages yields the French label. typeMateriel
        ' must not be Nothing, since ToLower is called on it.
        Select Case typeMateriel.ToLower
            ' For example, an input equal to sAutreEN in any casing lowers to sAutreEN.ToLower and
            ' matches this first Case. The function then returns sAutre with the French resource's
            ' own casing, not the input's.
            Case sAutre.ToLower, sAutreEN.ToLower, sAutreES.ToLower, sAutrePT.ToLower : Return sAutre
            ' Cases are tried from top to bottom, and a value listed in two Cases is caught by the
            ' upper one. So when one word serves two types in some language, the order of these
            ' lines decides which type is stored.
            Case sCO2.ToLower, sCO2EN.ToLower, sCO2ES.ToLower, sCO2PT.ToLower : Return sCO2
            Case sEclairage.ToLower, sEclairageEN.ToLower, sEclairageES.ToLower, sEclairagePT.ToLower : Return sEclairage
            ' ToLower follows the current culture for both the input and the labels, so both sides
            ' are lowered the same way whichever culture is active.
            Case sFiltre.ToLower, sFiltreEN.ToLower, sFiltreES.ToLower, sFiltrePT.ToLower : Return sFiltre
            Case sMasseFiltrante.ToLower, sMasseFiltranteEN.ToLower, sMasseFiltranteES.ToLower, sMasseFiltrantePT.ToLower : Return sMasseFiltrante
            Case sPompe.ToLower, sPompeEN.ToLower, sPompeES.ToLower, sPompePT.ToLower : Return sPompe
            Case sPompeDoseuse.ToLower, sPompeDoseuseEN.ToLower, sPompeDoseuseES.ToLower, sPompeDoseusePT.ToLower : Return sPompeDoseuse
            Case sResistance.ToLower, sResistanceEN.ToLower, sResistanceES.ToLower, sResistancePT.ToLower : Return sResistance
            Case sAimant.ToLower, sAimantEN.ToLower, sAimantES.ToLower, sAimantPT.ToLower : Return sAimant
            Case sRaclette.ToLower, sRacletteEN.ToLower, sRacletteES.ToLower, sRaclettePT.ToLower : Return sRaclette
            Case sReacteurCalcaire.ToLower, sReacteurCalcaireEN.ToLower, sReacteurCalcaireES.ToLower, sReacteurCalcairePT.ToLower : Return sReacteurCalcaire
            Case sMateriauReproduction.ToLower, sMateriauReproductionEN.ToLower, sMateriauReproductionES.ToLower, sMateriauReproductionPT.ToLower : Return sMateriauReproduction
            Case sTestDeLeau.ToLower, sTestDeLeauEN.ToLower, sTestDeLeauES.ToLower, sTestDeLeauPT.ToLower : Return sTestDeLeau
            Case sOsmolateur.ToLower, sOsmolateurEN.ToLower, sOsmolateurES.ToLower, sOsmolateurPT.ToLower : Return sOsmolateur
            Case sControleurPompe.ToLower, sControleurPompeEN.ToLower, sControleurPompeES.ToLower, sControleurPompePT.ToLower : Return sControleurPompe
            Case sPompeBrassage.ToLower, sPompeBrassageEN.ToLower, sPompeBrassageES.ToLower, sPompeBrassagePT.ToLower : Return sPompeBrassage
            Case sEcumeur.ToLower, sEcumeurEN.ToLower, sEcumeurES.ToLower, sEcumeurPT.ToLower : Return sEcumeur
            Case sAeration.ToLower, sAerationEN.ToLower, sAerationES.ToLower, sAerationPT.ToLower : Return sAeration
            Case sDistributeurNourriture.ToLower, sDistributeurNourritureEN.ToLower, sDistributeurNourritureES.ToLower, sDistributeurNourriturePT.ToLower : Return sDistributeurNourriture
            ' sInstallationCO2 is listed below sCO2, so an input matching a label of both would be
            ' stored as sCO2.
            Case sInstallationCO2.ToLower, sInstallationCO2EN.ToLower, sInstallationCO2ES.ToLower, sInstallationCO2PT.ToLower : Return sInstallationCO2
            Case sPetitMateriel.ToLower, sPetitMaterielEN.ToLower, sPetitMaterielES.ToLower, sPetitMaterielPT.ToLower : Return sPetitMateriel
            ' No trimming is done, so text that differs from a label only by a leading or trailing
            ' space matches none of the 88 values and is stored as typed.
            Case sVentilation.ToLower, sVentilationEN.ToLower, sVentilationES.ToLower, sVentilationPT.ToLower : Return sVentilation
            ' A text matching no known label is returned unchanged, so a type the user typed
            ' freely is stored as written rather than being rejected or mapped to the "other"
            ' type.
            Case Else : Return typeMateriel
        End Select
    End Function
    ''' <summary>
    ''' Reverse of TypeMaterielEnFrancais: turns a French label read from the database into the
    ''' label in the current UI language. Only the French label is recognised here, so a text that
    ''' is already translated is returned unchanged.
    ''' </summary>
    Public Shared Function TypeMaterielTraduction(ByVal typeMaterielTexte As String) As String
        ' The Case expressions are evaluated one after another only until one matches, so a label
        ' near the top costs fewer resource lookups than one near the bottom.
        Select Case typeMaterielTexte.ToLower
            ' The text is compared with the French label, but the value returned comes from
            ' My.Resources, which resolves in the current UI culture. This Case list must use the
            ' same keys as TypeMaterielEnFrancais, or a stored type will show in French.
            Case rm.GetString("typeMaterielAutre", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielAutre
            ' typeMaterielTexte must not be Nothing, since ToLower is called on it. Because sAutre
            ' is tested first, a stored "other" label costs a single lookup.
            Case rm.GetString("typeMaterielCO2", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielCO2
            Case rm.GetString("typeMaterielEclairage", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielEclairage
            Case rm.GetString("typeMaterielFiltre", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielFiltre
            Case rm.GetString("typeMaterielMasseFiltrante", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielMasseFiltrante
            ' Both sides are lowered, so a stored label whose casing differs from the French
            ' resource still translates. The text returned keeps the casing of the resource in the
            ' UI language.
            Case rm.GetString("typeMaterielPompe", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielPompe
            Case rm.GetString("typeMaterielPompeDoseuse", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielPompeDoseuse
            Case rm.GetString("typeMaterielResistance", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielResistance
            Case rm.GetString("typeMaterielAimant", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielAimant
            Case rm.GetString("typeMaterielRaclette", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielRaclette
            Case rm.GetString("typeMaterielReacteurCalcaire", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielReacteurCalcaire
            ' This uses typeMaterielDeReproduction, the same key that TypeMaterielEnFrancais reads
            ' into sMateriauReproduction, which keeps the two functions paired.
            Case rm.GetString("typeMaterielDeReproduction", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielDeReproduction
            Case rm.GetString("typeMaterielTestDeLeau", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielTestDeLeau
            Case rm.GetString("typeMaterielOsmolateur", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielOsmolateur
            Case rm.GetString("typeMaterielControleurPompe", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielControleurPompe
            ' The same pairing holds for typeMaterielPompeDeBrassage and sPompeBrassage.
            Case rm.GetString("typeMaterielPompeDeBrassage", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielPompeDeBrassage
            Case rm.GetString("typeMaterielEcumeur", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielEcumeur
            Case rm.GetString("typeMaterielAeration", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielAeration
            Case rm.GetString("typeMaterielDistributeurNourriture", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielDistributeurNourriture
            ' The values returned here are display text. Passing one back to
            ' TypeMaterielEnFrancais yields the French label only if it equals one of the four
            ' values read there.
            Case rm.GetString("typeMaterielInstallationCO2", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielInstallationCO2
            Case rm.GetString("typeMaterielPetitMateriel", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielPetitMateriel
            ' Ventilation is listed last, so its stored label runs all 22 French lookups before
            ' matching, and an unknown text runs the same 22 before reaching Case Else.
            Case rm.GetString("typeMaterielVentilation", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower : Return My.Resources.typeMaterielVentilation
            ' Free-text types saved by TypeMaterielEnFrancais come back here untouched, so they
            ' are shown exactly as they were stored.
            Case Else : Return typeMaterielTexte
        End Select
    End Function
    ''' <summary>
    ''' Fills a sex combo box with its three choices, in the current UI language.
    ''' </summary>
    Public Shared Sub ChargeSexe(ByRef cbxSexe As ComboBox)
        ' Clearing first lets this run again on the same box, for example after a language change,
        ' without duplicating entries.
        cbxSexe.Items.Clear()
        ' The insertion order fixes each choice's index: 0 male, 1 female, 2 undetermined. The
        ' items are localized display strings, so their text changes with the UI language while
        ' their index stays the same.
        cbxSexe.Items.Add(My.Resources.male)
        ' Items.Clear above also drops any selection, so a caller restoring a saved choice sets
        ' SelectedIndex after this call, using 0, 1 or 2.
        cbxSexe.Items.Add(My.Resources.femelle)
        ' With three items, a valid SelectedIndex is 0 to 2, and -1 means nothing is chosen. A new
        ' choice appended after this line keeps the existing indices, while inserting it earlier
        ' would change what each later index means.
        cbxSexe.Items.Add(My.Resources.indetermine)
    End Sub
#End Region

End Class
