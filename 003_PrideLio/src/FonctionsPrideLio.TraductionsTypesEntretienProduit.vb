' Maps maintenance-type and product-type labels between the four cultures the application handles:
' French, English, Portuguese and Spanish. The two EnFrancais functions compare a label, ignoring
' case, with the four strings rm returns for each known key, and hand back that key's French
' string. The two Traduction functions work the other way. They recognise only a key's French
' string and return the value of the My.Resources property with the same name, which follows the
' current UI culture unless My.Resources.Culture has been set. All four return unmatched text
' unchanged, so a label in any of the four languages has to pass through the EnFrancais step
' before the Traduction step.
Imports Obmetor.Common

Partial Public Class FonctionsPrideLio

    ''' <summary>
    ''' Renvoi le type d'entretien passé en paramètre en français
    ''' </summary>
    ''' <param name="typeEntretien"></param>
    ''' <returns></returns>
    Public Shared Function TypeEntretienEnFrancais(ByVal typeEntretien As String) As String
        ' The result is either the French resource string, with the casing it has in the
        ' resources, or the argument itself. Lowercasing is used only for comparing, so a
        ' lowercased value is never returned.
        Dim result As String

        ' All 52 lookups (13 keys, each in four cultures) run before the Select Case on every
        ' call. This happens even when the first clause would match or the input matches nothing.
        ' Each key's four strings feed one Case clause below, so a new maintenance type needs its
        ' four lookups here plus a clause that returns its French variable.
        Dim typeEntretienChangementEau As String = rm.GetString("entretienChangementEau", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienChangementEauEn As String = rm.GetString("entretienChangementEau", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienChangementEauPt As String = rm.GetString("entretienChangementEau", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienChangementEauEs As String = rm.GetString("entretienChangementEau", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienNettoyage As String = rm.GetString("entretienNettoyage", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienNettoyageEn As String = rm.GetString("entretienNettoyage", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienNettoyagePt As String = rm.GetString("entretienNettoyage", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienNettoyageEs As String = rm.GetString("entretienNettoyage", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienNettoyageVitre As String = rm.GetString("entretienNettoyageVitre", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienNettoyageVitreEn As String = rm.GetString("entretienNettoyageVitre", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienNettoyageVitrePt As String = rm.GetString("entretienNettoyageVitre", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienNettoyageVitreEs As String = rm.GetString("entretienNettoyageVitre", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienNettoyageGravier As String = rm.GetString("entretienNettoyageGravier", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienNettoyageGravierEn As String = rm.GetString("entretienNettoyageGravier", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienNettoyageGravierPt As String = rm.GetString("entretienNettoyageGravier", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienNettoyageGravierEs As String = rm.GetString("entretienNettoyageGravier", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienNettoyageComplet As String = rm.GetString("entretienNettoyageComplet", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienNettoyageCompletEn As String = rm.GetString("entretienNettoyageComplet", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienNettoyageCompletPt As String = rm.GetString("entretienNettoyageComplet", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienNettoyageCompletEs As String = rm.GetString("entretienNettoyageComplet", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienRemplacement As String = rm.GetString("entretienRemplacement", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienRemplacementEn As String = rm.GetString("entretienRemplacement", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienRemplacementPt As String = rm.GetString("entretienRemplacement", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienRemplacementEs As String = rm.GetString("entretienRemplacement", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienComplementAlimentaire As String = rm.GetString("entretienComplementAlimentaire", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienComplementAlimentaireEn As String = rm.GetString("entretienComplementAlimentaire", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienComplementAlimentairePt As String = rm.GetString("entretienComplementAlimentaire", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienComplementAlimentaireEs As String = rm.GetString("entretienComplementAlimentaire", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienAjout As String = rm.GetString("entretienAjout", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienAjoutEn As String = rm.GetString("entretienAjout", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienAjoutPt As String = rm.GetString("entretienAjout", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienAjoutEs As String = rm.GetString("entretienAjout", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienJardinage As String = rm.GetString("entretienJardinage", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienJardinageEn As String = rm.GetString("entretienJardinage", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienJardinagePt As String = rm.GetString("entretienJardinage", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienJardinageEs As String = rm.GetString("entretienJardinage", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienEtalonnage As String = rm.GetString("entretienEtalonnage", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienEtalonnageEn As String = rm.GetString("entretienEtalonnage", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienEtalonnagePt As String = rm.GetString("entretienEtalonnage", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienEtalonnageEs As String = rm.GetString("entretienEtalonnage", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienTraitement As String = rm.GetString("entretienTraitement", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienTraitementEn As String = rm.GetString("entretienTraitement", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienTraitementPt As String = rm.GetString("entretienTraitement", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienTraitementEs As String = rm.GetString("entretienTraitement", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienTestParametresEau As String = rm.GetString("entretienTestParametresEau", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienTestParametresEauEn As String = rm.GetString("entretienTestParametresEau", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienTestParametresEauPt As String = rm.GetString("entretienTestParametresEau", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienTestParametresEauEs As String = rm.GetString("entretienTestParametresEau", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeEntretienFertilisation As String = rm.GetString("entretienFertilisation", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeEntretienFertilisationEn As String = rm.GetString("entretienFertilisation", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeEntretienFertilisationPt As String = rm.GetString("entretienFertilisation", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeEntretienFertilisationEs As String = rm.GetString("entretienFertilisation", ConstantesCommunes.CULTURE_SPANISH)
        ' ToLower applies the current culture's casing rules to both sides, so matching ignores
        ' case. An argument of Nothing throws NullReferenceException here. A lookup above that
        ' yielded Nothing throws in the same way when its clause's ToLower is reached.
        Select Case typeEntretien.ToLower
            ' Clauses are tried top to bottom and the first match wins. If two keys shared the
            ' same text in some culture, the earlier key's French string would be returned.
            Case typeEntretienChangementEau.ToLower, typeEntretienChangementEauEn.ToLower, typeEntretienChangementEauEs.ToLower, typeEntretienChangementEauPt.ToLower
                result = typeEntretienChangementEau
            Case typeEntretienNettoyage.ToLower, typeEntretienNettoyageEn.ToLower, typeEntretienNettoyageEs.ToLower, typeEntretienNettoyagePt.ToLower
                result = typeEntretienNettoyage
            Case typeEntretienNettoyageVitre.ToLower, typeEntretienNettoyageVitreEn.ToLower, typeEntretienNettoyageVitreEs.ToLower, typeEntretienNettoyageVitrePt.ToLower
                result = typeEntretienNettoyageVitre
            Case typeEntretienNettoyageGravier.ToLower, typeEntretienNettoyageGravierEn.ToLower, typeEntretienNettoyageGravierEs.ToLower, typeEntretienNettoyageGravierPt.ToLower
                result = typeEntretienNettoyageGravier
            Case typeEntretienNettoyageComplet.ToLower, typeEntretienNettoyageCompletEn.ToLower, typeEntretienNettoyageCompletEs.ToLower, typeEntretienNettoyageCompletPt.ToLower
                result = typeEntretienNettoyageComplet
            Case typeEntretienRemplacement.ToLower, typeEntretienRemplacementEn.ToLower, typeEntretienRemplacementEs.ToLower, typeEntretienRemplacementPt.ToLower
                result = typeEntretienRemplacement
            Case typeEntretienComplementAlimentaire.ToLower, typeEntretienComplementAlimentaireEn.ToLower, typeEntretienComplementAlimentaireEs.ToLower, typeEntretienComplementAlimentairePt.ToLower
                result = typeEntretienComplementAlimentaire
            Case typeEntretienAjout.ToLower, typeEntretienAjoutEn.ToLower, typeEntretienAjoutEs.ToLower, typeEntretienAjoutPt.ToLower
                result = typeEntretienAjout
            Case typeEntretienJardinage.ToLower, typeEntretienJardinageEn.ToLower, typeEntretienJardinageEs.ToLower, typeEntretienJardinagePt.ToLower
                result = typeEntretienJardinage
            ' Example: the Spanish string of entretienEtalonnage typed entirely in capitals
            ' lowercases to typeEntretienEtalonnageEs.ToLower. The clauses above fail, this one
            ' matches, and the French string typeEntretienEtalonnage is returned.
            Case typeEntretienEtalonnage.ToLower, typeEntretienEtalonnageEn.ToLower, typeEntretienEtalonnageEs.ToLower, typeEntretienEtalonnagePt.ToLower
                result = typeEntretienEtalonnage
            Case typeEntretienTraitement.ToLower, typeEntretienTraitementEn.ToLower, typeEntretienTraitementEs.ToLower, typeEntretienTraitementPt.ToLower
                result = typeEntretienTraitement
            Case typeEntretienTestParametresEau.ToLower, typeEntretienTestParametresEauEn.ToLower, typeEntretienTestParametresEauEs.ToLower, typeEntretienTestParametresEauPt.ToLower
                result = typeEntretienTestParametresEau
            Case typeEntretienFertilisation.ToLower, typeEntretienFertilisationEn.ToLower, typeEntretienFertilisationEs.ToLower, typeEntretienFertilisationPt.ToLower
                result = typeEntretienFertilisation
            ' Unmatched text comes back exactly as passed, with the caller's casing. A caller
            ' cannot tell from the result alone whether a key matched, and French input that
            ' matched also comes back as a French label.
            Case Else
                result = typeEntretien
        End Select
        Return result
    End Function

    ''' <summary>
    ''' Retourne la traduction du type d'entretien passé en paramètre.
    ''' </summary>
    ''' <param name="typeEntretienTexte">Type d'entretien à traduire.</param>
    ''' <returns>Traduction du type d'entretien passé en paramètre.</returns>
    Public Shared Function TypeEntretienTraduction(ByVal typeEntretienTexte As String) As String
        ' Unlike TypeEntretienEnFrancais, this function does no lookups up front. Each Case
        ' expression calls rm only when every clause before it has failed. A match on the first
        ' key therefore costs one lookup, and unknown text costs all 13.
        Dim result As String
        ' Only French strings are compared here, so an English, Portuguese or Spanish label falls
        ' through to Case Else untranslated. Such input must go through TypeEntretienEnFrancais
        ' first. A Nothing argument throws NullReferenceException at this ToLower.
        Select Case typeEntretienTexte.ToLower
            ' The French string is fetched again each time this clause is reached. If it comes
            ' back as Nothing, the ToLower call throws and the whole function fails rather than
            ' falling through.
            Case rm.GetString("entretienChangementEau", ConstantesCommunes.CULTURE_FRENCH).ToLower
                ' The My.Resources property is read without an explicit culture, so the output
                ' language depends on the culture in effect at call time. When that culture is
                ' French, the output is the same French label the input matched, in its resource
                ' casing.
                result = My.Resources.entretienChangementEau
            Case rm.GetString("entretienNettoyage", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienNettoyage
            Case rm.GetString("entretienNettoyageVitre", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienNettoyageVitre
            Case rm.GetString("entretienNettoyageGravier", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienNettoyageGravier
            Case rm.GetString("entretienNettoyageComplet", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienNettoyageComplet
            Case rm.GetString("entretienRemplacement", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienRemplacement
            Case rm.GetString("entretienComplementAlimentaire", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienComplementAlimentaire
            Case rm.GetString("entretienAjout", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienAjout
            Case rm.GetString("entretienJardinage", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienJardinage
            Case rm.GetString("entretienEtalonnage", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienEtalonnage
            Case rm.GetString("entretienTraitement", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienTraitement
            Case rm.GetString("entretienTestParametresEau", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienTestParametresEau
            Case rm.GetString("entretienFertilisation", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.entretienFertilisation
            ' Text that is not a French maintenance label is returned untouched, casing included.
            Case Else
                result = typeEntretienTexte
        End Select
        Return result
    End Function


    ''' <summary>
    ''' Product-type counterpart of TypeEntretienEnFrancais. It resolves a label in any of the four
    ''' cultures to the French string of one of 8 product keys. It uses the same eager lookups (32
    ''' per call) and the same case-insensitive, first-match-wins Select Case, and returns unmatched
    ''' text as passed.
    ''' </summary>
    Public Shared Function TypeProduitEnFrancais(ByVal typeProduit As String) As String
        Dim result As String

        ' Each block of four lookups belongs to one key and feeds one Case clause below. Adding a
        ' product type means adding its block here and a clause that returns its French variable.
        Dim typeProduitAutre As String = rm.GetString("typeProduitAutre", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeProduitAutreEn As String = rm.GetString("typeProduitAutre", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeProduitAutrePt As String = rm.GetString("typeProduitAutre", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeProduitAutreEs As String = rm.GetString("typeProduitAutre", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeProduitCO2 As String = rm.GetString("typeProduitCO2", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeProduitCO2En As String = rm.GetString("typeProduitCO2", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeProduitCO2Pt As String = rm.GetString("typeProduitCO2", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeProduitCO2Es As String = rm.GetString("typeProduitCO2", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeProduitComplementAlimentaire As String = rm.GetString("typeProduitComplementAlimentaire", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeProduitComplementAlimentaireEn As String = rm.GetString("typeProduitComplementAlimentaire", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeProduitComplementAlimentairePt As String = rm.GetString("typeProduitComplementAlimentaire", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeProduitComplementAlimentaireEs As String = rm.GetString("typeProduitComplementAlimentaire", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeProduitEngrais As String = rm.GetString("typeProduitEngrais", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeProduitEngraisEn As String = rm.GetString("typeProduitEngrais", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeProduitEngraisPt As String = rm.GetString("typeProduitEngrais", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeProduitEngraisEs As String = rm.GetString("typeProduitEngrais", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeProduitNourriture As String = rm.GetString("typeProduitNourriture", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeProduitNourritureEn As String = rm.GetString("typeProduitNourriture", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeProduitNourriturePt As String = rm.GetString("typeProduitNourriture", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeProduitNourritureEs As String = rm.GetString("typeProduitNourriture", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeProduitTestDeLeau As String = rm.GetString("typeProduitTestDeLeau", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeProduitTestDeLeauEn As String = rm.GetString("typeProduitTestDeLeau", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeProduitTestDeLeauPt As String = rm.GetString("typeProduitTestDeLeau", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeProduitTestDeLeauEs As String = rm.GetString("typeProduitTestDeLeau", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeProduitTraitementDeLeau As String = rm.GetString("typeProduitTraitementDeLeau", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeProduitTraitementDeLeauEn As String = rm.GetString("typeProduitTraitementDeLeau", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeProduitTraitementDeLeauPt As String = rm.GetString("typeProduitTraitementDeLeau", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeProduitTraitementDeLeauEs As String = rm.GetString("typeProduitTraitementDeLeau", ConstantesCommunes.CULTURE_SPANISH)

        Dim typeProduitTraitementDesMaladies As String = rm.GetString("typeProduitTraitementDesMaladies", ConstantesCommunes.CULTURE_FRENCH)
        Dim typeProduitTraitementDesMaladiesEn As String = rm.GetString("typeProduitTraitementDesMaladies", ConstantesCommunes.CULTURE_ENGLISH)
        Dim typeProduitTraitementDesMaladiesPt As String = rm.GetString("typeProduitTraitementDesMaladies", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim typeProduitTraitementDesMaladiesEs As String = rm.GetString("typeProduitTraitementDesMaladies", ConstantesCommunes.CULTURE_SPANISH)

        ' A Nothing typeProduit throws NullReferenceException here. Any other string is lowercased
        ' with current-culture rules before it is compared with the lowercased resource strings.
        Select Case typeProduit.ToLower
            Case typeProduitAutre.ToLower, typeProduitAutreEn.ToLower, typeProduitAutreEs.ToLower, typeProduitAutrePt.ToLower
                result = typeProduitAutre
            Case typeProduitCO2.ToLower, typeProduitCO2En.ToLower, typeProduitCO2Es.ToLower, typeProduitCO2Pt.ToLower
                result = typeProduitCO2
            Case typeProduitComplementAlimentaire.ToLower, typeProduitComplementAlimentaireEn.ToLower, typeProduitComplementAlimentaireEs.ToLower, typeProduitComplementAlimentairePt.ToLower
                result = typeProduitComplementAlimentaire
            ' Example: the Portuguese string of typeProduitEngrais written in mixed case
            ' lowercases to typeProduitEngraisPt.ToLower. It skips the three clauses above and
            ' returns typeProduitEngrais, the French text.
            Case typeProduitEngrais.ToLower, typeProduitEngraisEn.ToLower, typeProduitEngraisEs.ToLower, typeProduitEngraisPt.ToLower
                result = typeProduitEngrais
            Case typeProduitNourriture.ToLower, typeProduitNourritureEn.ToLower, typeProduitNourritureEs.ToLower, typeProduitNourriturePt.ToLower
                result = typeProduitNourriture
            Case typeProduitTestDeLeau.ToLower, typeProduitTestDeLeauEn.ToLower, typeProduitTestDeLeauEs.ToLower, typeProduitTestDeLeauPt.ToLower
                result = typeProduitTestDeLeau
            Case typeProduitTraitementDeLeau.ToLower, typeProduitTraitementDeLeauEn.ToLower, typeProduitTraitementDeLeauEs.ToLower, typeProduitTraitementDeLeauPt.ToLower
                result = typeProduitTraitementDeLeau
            Case typeProduitTraitementDesMaladies.ToLower, typeProduitTraitementDesMaladiesEn.ToLower, typeProduitTraitementDesMaladiesEs.ToLower, typeProduitTraitementDesMaladiesPt.ToLower
                result = typeProduitTraitementDesMaladies
            ' Unknown product text is returned as passed. The extra CO2 spelling accepted by
            ' TypeProduitTraduction is not listed here, so it also leaves this function unchanged
            ' and reaches that function in its raw form.
            Case Else
                result = typeProduit
        End Select
        Return result
    End Function


    ''' <summary>
    ''' Retourne la traduction du type de produit passé en paramètre.
    ''' </summary>
    ''' <param name="typeProduitTexte">Type de produit à traduire.</param>
    ''' <returns>Traduction du type de produit passé en paramètre.</returns>
    Public Shared Function TypeProduitTraduction(ByVal typeProduitTexte As String) As String
        ' Case expressions are evaluated in order and evaluation stops at the first match. A known
        ' product costs one to eight French lookups, and unknown text costs all eight.
        Dim result As String
        ' Only the French strings, plus one fixed literal, can match here. Labels in the other
        ' three cultures must go through TypeProduitEnFrancais first, or they come back
        ' untranslated. A Nothing argument throws at ToLower.
        Select Case typeProduitTexte.ToLower
            Case rm.GetString("typeProduitAutre", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.typeProduitAutre
            ' Besides the French resource string of typeProduitCO2, this clause accepts the fixed
            ' text "Bonbonne CO2" in any casing, and both map to the same output. The literal is
            ' lowercased at call time, so its capital letters in the source do not affect
            ' matching.
            Case rm.GetString("typeProduitCO2", ConstantesCommunes.CULTURE_FRENCH).ToLower, "Bonbonne CO2".ToLower
                ' The output depends on the culture My.Resources resolves at call time, as with
                ' the maintenance translations. In French it reproduces the French label, so the
                ' literal above is turned into the resource label.
                result = My.Resources.typeProduitCO2
            Case rm.GetString("typeProduitComplementAlimentaire", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.typeProduitComplementAlimentaire
            Case rm.GetString("typeProduitEngrais", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.typeProduitEngrais
            Case rm.GetString("typeProduitNourriture", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.typeProduitNourriture
            Case rm.GetString("typeProduitTestDeLeau", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.typeProduitTestDeLeau
            Case rm.GetString("typeProduitTraitementDeLeau", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.typeProduitTraitementDeLeau
            ' This is the last known product key. Text that misses every clause, including labels
            ' already translated into the current UI language, drops to Case Else.
            Case rm.GetString("typeProduitTraitementDesMaladies", ConstantesCommunes.CULTURE_FRENCH).ToLower
                result = My.Resources.typeProduitTraitementDesMaladies
            ' Unmatched text is returned with the caller's original casing, not the lowercased
            ' form used for comparison.
            Case Else
                result = typeProduitTexte
        End Select
        Return result
    End Function

End Class
