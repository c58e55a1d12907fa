' Converts aquarium type and shape labels between languages by looking up the same resource keys
' under different cultures. TypeAquaEnFrancais and FormeAquaEnFrancais accept a label written in
' the French, English, Portuguese or Spanish culture. They compare it, ignoring case, with every
' translation of each known key and return the French entry of the key that matches.
' TypeAquaTraduction works the other way, for types only: it recognizes French labels alone and
' returns the My.Resources property of the same key. A type label in another language must
' therefore go through TypeAquaEnFrancais before TypeAquaTraduction. Every method returns its
' input unchanged when nothing matches, and none keeps state between calls.
Imports System.Resources
Imports Obmetor.Common

Partial Public Class FonctionsPrideLio

#Region "Fonctions Textes"


    ''' <summary>
    ''' Renvoie le libellé français du type d'aquarium si typeAqua est égal à l'une de ses traductions
    ''' </summary>
    Public Shared Function TypeAquaEnFrancais(typeAqua As String) As String
        ' Ends up holding either the French entry of the matched key, with the casing stored in
        ' the resources, or the input exactly as received when no key matches.
        Dim res As String
        ' All 52 strings (13 type keys times four cultures) are fetched on every call, before any
        ' comparison and even when the first Case matches. Each lookup must return a real string,
        ' because ToLower is called on every one of these locals in the Select Case below.
        Dim aquaAmazonienFR As String = rm.GetString("aquaAmazonien", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaAmazonienEN As String = rm.GetString("aquaAmazonien", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaAmazonienPT As String = rm.GetString("aquaAmazonien", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaAmazonienES As String = rm.GetString("aquaAmazonien", ConstantesCommunes.CULTURE_SPANISH)

        Dim aquaAsieFR As String = rm.GetString("aquaAsie", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaAsieEN As String = rm.GetString("aquaAsie", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaAsiePT As String = rm.GetString("aquaAsie", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaAsieES As String = rm.GetString("aquaAsie", ConstantesCommunes.CULTURE_SPANISH)

        Dim aquaAutreFR As String = rm.GetString("aquaAutre", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaAutreEN As String = rm.GetString("aquaAutre", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaAutrePT As String = rm.GetString("aquaAutre", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaAutreES As String = rm.GetString("aquaAutre", ConstantesCommunes.CULTURE_SPANISH)

        Dim aquaCommunautaireFR As String = rm.GetString("aquaCommunautaire", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaCommunautaireEN As String = rm.GetString("aquaCommunautaire", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaCommunautairePT As String = rm.GetString("aquaCommunautaire", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaCommunautaireES As String = rm.GetString("aquaCommunautaire", ConstantesCommunes.CULTURE_SPANISH)

        Dim aquaDiscusFR As String = rm.GetString("aquaDiscus", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaDiscusEN As String = rm.GetString("aquaDiscus", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaDiscusPT As String = rm.GetString("aquaDiscus", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaDiscusES As String = rm.GetString("aquaDiscus", ConstantesCommunes.CULTURE_SPANISH)

        Dim aquaEauDeMerFR As String = rm.GetString("aquaEauDeMer", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaEauDeMerEN As String = rm.GetString("aquaEauDeMer", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaEauDeMerPT As String = rm.GetString("aquaEauDeMer", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaEauDeMerES As String = rm.GetString("aquaEauDeMer", ConstantesCommunes.CULTURE_SPANISH)

        Dim aquaHopitalFR As String = rm.GetString("aquaHopital", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaHopitalEN As String = rm.GetString("aquaHopital", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaHopitalPT As String = rm.GetString("aquaHopital", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaHopitalES As String = rm.GetString("aquaHopital", ConstantesCommunes.CULTURE_SPANISH)

        Dim aquaMalawiFR As String = rm.GetString("aquaMalawi", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaMalawiEN As String = rm.GetString("aquaMalawi", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaMalawiPT As String = rm.GetString("aquaMalawi", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaMalawiES As String = rm.GetString("aquaMalawi", ConstantesCommunes.CULTURE_SPANISH)

        Dim aquaReproductionFR As String = rm.GetString("aquaReproduction", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaReproductionEN As String = rm.GetString("aquaReproduction", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaReproductionPT As String = rm.GetString("aquaReproduction", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaReproductionES As String = rm.GetString("aquaReproduction", ConstantesCommunes.CULTURE_SPANISH)

        Dim aquaSpecifiqueFR As String = rm.GetString("aquaSpecifique", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaSpecifiqueEN As String = rm.GetString("aquaSpecifique", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaSpecifiquePT As String = rm.GetString("aquaSpecifique", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaSpecifiqueES As String = rm.GetString("aquaSpecifique", ConstantesCommunes.CULTURE_SPANISH)

        Dim aquaTanganikaFR As String = rm.GetString("aquaTanganika", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaTanganikaEN As String = rm.GetString("aquaTanganika", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaTanganikaPT As String = rm.GetString("aquaTanganika", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaTanganikaES As String = rm.GetString("aquaTanganika", ConstantesCommunes.CULTURE_SPANISH)

        Dim aquaNanoAquariumFR As String = rm.GetString("aquaNanoAquarium", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaNanoAquariumEN As String = rm.GetString("aquaNanoAquarium", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaNanoAquariumPT As String = rm.GetString("aquaNanoAquarium", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaNanoAquariumES As String = rm.GetString("aquaNanoAquarium", ConstantesCommunes.CULTURE_SPANISH)

        ' aquaElevage is the last type key handled. A new type needs its four lookups here and a
        ' Case below that returns its French variable. Without both, its translations fall through
        ' to Case Else and come back untranslated.
        Dim aquaElevageFR As String = rm.GetString("aquaElevage", ConstantesCommunes.CULTURE_FRENCH)
        Dim aquaElevageEN As String = rm.GetString("aquaElevage", ConstantesCommunes.CULTURE_ENGLISH)
        Dim aquaElevagePT As String = rm.GetString("aquaElevage", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim aquaElevageES As String = rm.GetString("aquaElevage", ConstantesCommunes.CULTURE_SPANISH)

        ' Lowercasing both the input and every candidate makes the match ignore case, but ToLower
        ' without arguments follows the current culture's casing rules. A Nothing typeAqua throws
        ' NullReferenceException here, before any Case is tested. Surrounding spaces are not
        ' trimmed, so a label with a trailing blank differs from its stored translation and ends
        ' in Case Else.
        Select Case typeAqua.ToLower()
            ' Each Case lists the French, English, Spanish and Portuguese entries of one key, and
            ' the first Case holding an equal string wins. If two keys ever shared a translation,
            ' the key tested earlier would take it. Example: if aquaAmazonienES is stored in mixed
            ' case, the same word typed entirely in capitals lowercases to identical text, matches
            ' here, and yields aquaAmazonienFR.
            Case Is = aquaAmazonienFR.ToLower(), aquaAmazonienEN.ToLower(), aquaAmazonienES.ToLower(), aquaAmazonienPT.ToLower()
                ' The French string is returned as stored, not in its lowercased form, so callers
                ' always receive the resource's own casing whatever casing they passed in.
                res = aquaAmazonienFR
            Case Is = aquaAsieFR.ToLower(), aquaAsieEN.ToLower(), aquaAsieES.ToLower(), aquaAsiePT.ToLower()
                res = aquaAsieFR
            Case Is = aquaAutreFR.ToLower(), aquaAutreEN.ToLower(), aquaAutreES.ToLower(), aquaAutrePT.ToLower()
                res = aquaAutreFR
            Case Is = aquaCommunautaireFR.ToLower(), aquaCommunautaireEN.ToLower(), aquaCommunautaireES.ToLower(), aquaCommunautairePT.ToLower()
                res = aquaCommunautaireFR
            Case Is = aquaDiscusFR.ToLower(), aquaDiscusEN.ToLower(), aquaDiscusES.ToLower(), aquaDiscusPT.ToLower()
                res = aquaDiscusFR
            Case Is = aquaEauDeMerFR.ToLower(), aquaEauDeMerEN.ToLower(), aquaEauDeMerES.ToLower(), aquaEauDeMerPT.ToLower()
                res = aquaEauDeMerFR
            Case Is = aquaHopitalFR.ToLower(), aquaHopitalEN.ToLower(), aquaHopitalES.ToLower(), aquaHopitalPT.ToLower()
                res = aquaHopitalFR
            Case Is = aquaMalawiFR.ToLower(), aquaMalawiEN.ToLower(), aquaMalawiES.ToLower(), aquaMalawiPT.ToLower()
                res = aquaMalawiFR
            Case Is = aquaReproductionFR.ToLower(), aquaReproductionEN.ToLower(), aquaReproductionES.ToLower(), aquaReproductionPT.ToLower()
                res = aquaReproductionFR
            Case Is = aquaSpecifiqueFR.ToLower(), aquaSpecifiqueEN.ToLower(), aquaSpecifiqueES.ToLower(), aquaSpecifiquePT.ToLower()
                res = aquaSpecifiqueFR
            Case Is = aquaTanganikaFR.ToLower(), aquaTanganikaEN.ToLower(), aquaTanganikaES.ToLower(), aquaTanganikaPT.ToLower()
                res = aquaTanganikaFR
            Case Is = aquaNanoAquariumFR.ToLower(), aquaNanoAquariumEN.ToLower(), aquaNanoAquariumES.ToLower(), aquaNanoAquariumPT.ToLower()
                res = aquaNanoAquariumFR
            Case Is = aquaElevageFR.ToLower(), aquaElevageEN.ToLower(), aquaElevageES.ToLower(), aquaElevagePT.ToLower()
                res = aquaElevageFR
            ' Free text and labels in any language other than the four compared pass through with
            ' their original casing, so an unrecognized type is kept rather than blanked.
            Case Else
                res = typeAqua
        End Select
        Return res
    End Function

    ''' <summary>
    ''' Turns a French type label into the value that My.Resources exposes for the same key. That
    ''' value follows the culture set on the generated resource class or, when none is set, the
    ''' current UI culture. Only the French entries are compared, so English, Spanish or Portuguese
    ''' input falls to Case Else unchanged. Normalize with TypeAquaEnFrancais first when the source
    ''' language is not known.
    ''' </summary>
    Public Shared Function TypeAquaTraduction(typeAquaTexte As String) As String
        Dim res As String
        ' ToLower without parentheses is still a call. The comparison ignores case under the
        ' current culture, and a Nothing argument throws here. Unlike TypeAquaEnFrancais, this
        ' method fetches each French string inside its Case expression instead of loading all keys
        ' into locals first.
        Select Case typeAquaTexte.ToLower
            Case Is = rm.GetString("aquaAmazonien", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                ' The key order mirrors TypeAquaEnFrancais. A new type also needs a Case here, or
                ' its French label is returned without translation.
                res = My.Resources.aquaAmazonien
            Case Is = rm.GetString("aquaAsie", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaAsie
            Case Is = rm.GetString("aquaAutre", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaAutre
            Case Is = rm.GetString("aquaCommunautaire", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaCommunautaire
            Case Is = rm.GetString("aquaDiscus", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaDiscus
            Case Is = rm.GetString("aquaEauDeMer", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaEauDeMer
            Case Is = rm.GetString("aquaHopital", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaHopital
            Case Is = rm.GetString("aquaMalawi", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaMalawi
            Case Is = rm.GetString("aquaReproduction", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaReproduction
            Case Is = rm.GetString("aquaSpecifique", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaSpecifique
            Case Is = rm.GetString("aquaTanganika", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaTanganika
            Case Is = rm.GetString("aquaNanoAquarium", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaNanoAquarium
            Case Is = rm.GetString("aquaElevage", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                res = My.Resources.aquaElevage
            ' The input comes back unchanged. For example, a label already given in English is
            ' returned as given, even when the display culture is French.
            Case Else
                res = typeAquaTexte
        End Select
        Return res
    End Function

    ''' <summary>
    ''' Renvoie le libellé français de la forme d'aquarium si formeAqua est égal à l'une de ses traductions
    ''' </summary>
    Public Shared Function FormeAquaEnFrancais(formeAqua As String) As String
        ' Holds the French entry of the matched shape key, as stored, or formeAqua untouched when
        ' nothing matches.
        Dim res As String

        ' Follows the same pattern as the types: 12 shape keys times four cultures gives 48
        ' lookups, all performed up front on every call. Each result must be a real string,
        ' because ToLower is applied to it in the Select Case.
        Dim formeClassiqueFR As String = rm.GetString("formeClassique", ConstantesCommunes.CULTURE_FRENCH)
        Dim formeClassiqueEN As String = rm.GetString("formeClassique", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formeClassiquePT As String = rm.GetString("formeClassique", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formeClassiqueES As String = rm.GetString("formeClassique", ConstantesCommunes.CULTURE_SPANISH)

        Dim formeAngleCirculaireFR As String = rm.GetString("formeAngleCirculaire", ConstantesCommunes.CULTURE_FRENCH)
        Dim formeAngleCirculaireEN As String = rm.GetString("formeAngleCirculaire", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formeAngleCirculairePT As String = rm.GetString("formeAngleCirculaire", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formeAngleCirculaireES As String = rm.GetString("formeAngleCirculaire", ConstantesCommunes.CULTURE_SPANISH)

        Dim formeVagueFR As String = rm.GetString("formeVague", ConstantesCommunes.CULTURE_FRENCH)
        Dim formeVagueEN As String = rm.GetString("formeVague", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formeVaguePT As String = rm.GetString("formeVague", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formeVagueES As String = rm.GetString("formeVague", ConstantesCommunes.CULTURE_SPANISH)

        Dim formeBombePanoramiqueFR As String = rm.GetString("formeBombePanoramique", ConstantesCommunes.CULTURE_FRENCH)
        Dim formeBombePanoramiqueEN As String = rm.GetString("formeBombePanoramique", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formeBombePanoramiquePT As String = rm.GetString("formeBombePanoramique", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formeBombePanoramiqueES As String = rm.GetString("formeBombePanoramique", ConstantesCommunes.CULTURE_SPANISH)

        Dim formeScubabayFR As String = rm.GetString("formeScubabay", ConstantesCommunes.CULTURE_FRENCH)
        Dim formeScubabayEN As String = rm.GetString("formeScubabay", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formeScubabayPT As String = rm.GetString("formeScubabay", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formeScubabayES As String = rm.GetString("formeScubabay", ConstantesCommunes.CULTURE_SPANISH)


        Dim formeAnglesCoupesFR As String = rm.GetString("formeAnglesCoupes", ConstantesCommunes.CULTURE_FRENCH)
        Dim formeAnglesCoupesEN As String = rm.GetString("formeAnglesCoupes", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formeAnglesCoupesPT As String = rm.GetString("formeAnglesCoupes", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formeAnglesCoupesES As String = rm.GetString("formeAnglesCoupes", ConstantesCommunes.CULTURE_SPANISH)

        Dim formeNanoRecifFR As String = rm.GetString("formeNanoRecif", ConstantesCommunes.CULTURE_FRENCH)
        Dim formeNanoRecifEN As String = rm.GetString("formeNanoRecif", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formeNanoRecifPT As String = rm.GetString("formeNanoRecif", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formeNanoRecifES As String = rm.GetString("formeNanoRecif", ConstantesCommunes.CULTURE_SPANISH)

        Dim formeLampeFR As String = rm.GetString("formeLampe", ConstantesCommunes.CULTURE_FRENCH)
        Dim formeLampeEN As String = rm.GetString("formeLampe", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formeLampePT As String = rm.GetString("formeLampe", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formeLampeES As String = rm.GetString("formeLampe", ConstantesCommunes.CULTURE_SPANISH)

        Dim formeAngleTriangulaireFR As String = rm.GetString("formeAngleTriangulaire", ConstantesCommunes.CULTURE_FRENCH)
        Dim formeAngleTriangulaireEN As String = rm.GetString("formeAngleTriangulaire", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formeAngleTriangulairePT As String = rm.GetString("formeAngleTriangulaire", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formeAngleTriangulaireES As String = rm.GetString("formeAngleTriangulaire", ConstantesCommunes.CULTURE_SPANISH)

        Dim formePolygonalFR As String = rm.GetString("formePolygonal", ConstantesCommunes.CULTURE_FRENCH)
        Dim formePolygonalEN As String = rm.GetString("formePolygonal", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formePolygonalPT As String = rm.GetString("formePolygonal", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formePolygonalES As String = rm.GetString("formePolygonal", ConstantesCommunes.CULTURE_SPANISH)

        Dim formeAnglePanoramiqueFR As String = rm.GetString("formeAnglePanoramique", ConstantesCommunes.CULTURE_FRENCH)
        Dim formeAnglePanoramiqueEN As String = rm.GetString("formeAnglePanoramique", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formeAnglePanoramiquePT As String = rm.GetString("formeAnglePanoramique", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formeAnglePanoramiqueES As String = rm.GetString("formeAnglePanoramique", ConstantesCommunes.CULTURE_SPANISH)

        ' formeCylindrique is the last shape handled. A new shape needs its four lookups here and
        ' a matching Case below, or its translations are returned as received.
        Dim formeCylindriqueFR As String = rm.GetString("formeCylindrique", ConstantesCommunes.CULTURE_FRENCH)
        Dim formeCylindriqueEN As String = rm.GetString("formeCylindrique", ConstantesCommunes.CULTURE_ENGLISH)
        Dim formeCylindriquePT As String = rm.GetString("formeCylindrique", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim formeCylindriqueES As String = rm.GetString("formeCylindrique", ConstantesCommunes.CULTURE_SPANISH)

        ' The comparison ignores case under the current culture's rules. A Nothing formeAqua
        ' throws NullReferenceException before any Case is evaluated, and blanks around the label
        ' are not trimmed.
        Select Case formeAqua.ToLower()
            ' The first Case with an equal string decides the result, so the order of keys matters
            ' if two shapes ever share a translation. Example: an input that equals
            ' formeClassiqueEN once both are lowercased returns formeClassiqueFR with its stored
            ' casing, whatever casing the caller used.
            Case Is = formeClassiqueFR.ToLower(), formeClassiqueEN.ToLower(), formeClassiqueES.ToLower(), formeClassiquePT.ToLower()
                res = formeClassiqueFR

            Case Is = formeAngleCirculaireFR.ToLower(), formeAngleCirculaireEN.ToLower(), formeAngleCirculaireES.ToLower(), formeAngleCirculairePT.ToLower()
                res = formeAngleCirculaireFR

            Case Is = formeVagueFR.ToLower(), formeVagueEN.ToLower(), formeVagueES.ToLower(), formeVaguePT.ToLower()
                res = formeVagueFR

            Case Is = formeBombePanoramiqueFR.ToLower(), formeBombePanoramiqueEN.ToLower(), formeBombePanoramiqueES.ToLower(), formeBombePanoramiquePT.ToLower()
                res = formeBombePanoramiqueFR

            ' formeScubabay is matched through its four culture entries like every other shape. A
            ' label spelled the same in every language therefore still comes back with the French
            ' entry's exact casing.
            Case Is = formeScubabayFR.ToLower(), formeScubabayEN.ToLower(), formeScubabayES.ToLower(), formeScubabayPT.ToLower()
                res = formeScubabayFR

            Case Is = formeAnglesCoupesFR.ToLower(), formeAnglesCoupesEN.ToLower(), formeAnglesCoupesES.ToLower(), formeAnglesCoupesPT.ToLower()
                res = formeAnglesCoupesFR

            Case Is = formeNanoRecifFR.ToLower(), formeNanoRecifEN.ToLower(), formeNanoRecifES.ToLower(), formeNanoRecifPT.ToLower()
                res = formeNanoRecifFR

            Case Is = formeLampeFR.ToLower(), formeLampeEN.ToLower(), formeLampeES.ToLower(), formeLampePT.ToLower()
                res = formeLampeFR

            Case Is = formeAngleTriangulaireFR.ToLower(), formeAngleTriangulaireEN.ToLower(), formeAngleTriangulaireES.ToLower(), formeAngleTriangulairePT.ToLower()
                res = formeAngleTriangulaireFR

            Case Is = formePolygonalFR.ToLower(), formePolygonalEN.ToLower(), formePolygonalES.ToLower(), formePolygonalPT.ToLower()
                res = formePolygonalFR

            Case Is = formeAnglePanoramiqueFR.ToLower(), formeAnglePanoramiqueEN.ToLower(), formeAnglePanoramiqueES.ToLower(), formeAnglePanoramiquePT.ToLower()
                res = formeAnglePanoramiqueFR

            Case Is = formeCylindriqueFR.ToLower(), formeCylindriqueEN.ToLower(), formeCylindriqueES.ToLower(), formeCylindriquePT.ToLower()
                res = formeCylindriqueFR
            ' A shape with no known translation, including text in another language, is returned
            ' exactly as received.
            Case Else
                res = formeAqua
        End Select

        Return res
    End Function

#End Region

End Class
