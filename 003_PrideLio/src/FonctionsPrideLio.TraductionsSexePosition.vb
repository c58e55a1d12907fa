' Two shared helpers normalise text about an animal's sex and about a position by matching the
' input, case-insensitively, against localized resource strings. SexeTraduction recognises only
' the French spellings, plus one older literal, and returns the matching value from My.Resources.
' PositionEnFrancais recognises any of the French, English, Portuguese or Spanish spellings of
' fifteen position keys and always returns the French spelling. Neither method keeps state between
' calls. Input that matches nothing comes back unchanged, so callers can pass through values that
' are already translated or unknown.
Partial Public Class FonctionsPrideLio

#Region "Traductions"
    ''' <summary>
    ''' traduit le sexe en français même si parfois il est redefinis sous une autre forme en francais
    ''' </summary>
    ''' <param name="sexeTexte"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function SexeTraduction(sexeTexte As String) As String

        Dim UneTraduction As String
        ' Both sides are lowercased with the current culture, so "MALE" and "male" match the same
        ' case. A Nothing argument makes ToLower throw before any comparison.
        Select Case sexeTexte.ToLower
            ' Only the French-culture values are candidates here, whatever culture the caller
            ' uses. The result, however, comes from My.Resources, which follows the project's
            ' resource culture, so a French input can come back in another language.
            Case rm.GetString("male", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower
                UneTraduction = My.Resources.male
            Case rm.GetString("femelle", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower
                UneTraduction = My.Resources.femelle
            ' The old literal is lowercased too, so any casing of it still maps to the current
            ' indetermine resource.
            Case rm.GetString("indetermine", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH).ToLower, "=== Indéterminé(e) ===".ToLower() ' anciennement
                UneTraduction = My.Resources.indetermine
            ' Text that matches no candidate is returned exactly as given, with its original
            ' casing, not lowercased.
            Case Else
                UneTraduction = sexeTexte
        End Select
        ' A matched value is returned with the resource's own casing, not the lowercased form used
        ' for matching.
        Return UneTraduction
    End Function

    ''' <summary>
    ''' Maps a position written in any of four cultures onto its French resource value. For example,
    ''' an upper-case English "milieuGauche" string is lowercased, matches the case for
    ''' milieuGauche, and the French milieuGauche value is returned.
    ''' </summary>
    Public Shared Function PositionEnFrancais(position As String) As String
        Dim traduction As String
        ' Sixty lookups run on every call: fifteen keys for each of the French, English,
        ' Portuguese and Spanish cultures. Adding a position needs four lookups here and a new
        ' Case line below.
        Dim avantFrancais As String = rm.GetString("avant", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim avantEnglish As String = rm.GetString("avant", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim avantPortugais As String = rm.GetString("avant", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim avantEspagnol As String = rm.GetString("avant", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim avantGauchefr As String = rm.GetString("avantGauche", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim avantGaucheen As String = rm.GetString("avantGauche", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim avantGauchept As String = rm.GetString("avantGauche", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim avantGauchees As String = rm.GetString("avantGauche", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim avantDroitefr As String = rm.GetString("avantDroite", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim avantDroiteen As String = rm.GetString("avantDroite", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim avantDroitept As String = rm.GetString("avantDroite", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim avantDroitees As String = rm.GetString("avantDroite", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim avantCentrefr As String = rm.GetString("avantCentre", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim avantCentreen As String = rm.GetString("avantCentre", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim avantCentrept As String = rm.GetString("avantCentre", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim avantCentrees As String = rm.GetString("avantCentre", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim milieuFrancais As String = rm.GetString("milieu", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim milieuEnglish As String = rm.GetString("milieu", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim milieuPortugais As String = rm.GetString("milieu", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim milieuEspagnol As String = rm.GetString("milieu", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim milieuGauchefr As String = rm.GetString("milieuGauche", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim milieuGaucheen As String = rm.GetString("milieuGauche", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim milieuGauchept As String = rm.GetString("milieuGauche", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim milieuGauchees As String = rm.GetString("milieuGauche", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim milieuDroitefr As String = rm.GetString("milieuDroite", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim milieuDroiteen As String = rm.GetString("milieuDroite", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim milieuDroitept As String = rm.GetString("milieuDroite", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim milieuDroitees As String = rm.GetString("milieuDroite", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim milieuCentrefr As String = rm.GetString("milieuCentre", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim milieuCentreen As String = rm.GetString("milieuCentre", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim milieuCentrept As String = rm.GetString("milieuCentre", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim milieuCentrees As String = rm.GetString("milieuCentre", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim arriereFrancais As String = rm.GetString("arriere", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim arriereEnglish As String = rm.GetString("arriere", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim arrierePortugais As String = rm.GetString("arriere", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim arriereEspagnol As String = rm.GetString("arriere", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim arriereGauchefr As String = rm.GetString("arriereGauche", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim arriereGaucheen As String = rm.GetString("arriereGauche", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim arriereGauchept As String = rm.GetString("arriereGauche", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim arriereGauchees As String = rm.GetString("arriereGauche", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim arriereDroitefr As String = rm.GetString("arriereDroite", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim arriereDroiteen As String = rm.GetString("arriereDroite", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim arriereDroitept As String = rm.GetString("arriereDroite", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim arriereDroitees As String = rm.GetString("arriereDroite", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim arriereCentrefr As String = rm.GetString("arriereCentre", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim arriereCentreen As String = rm.GetString("arriereCentre", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim arriereCentrept As String = rm.GetString("arriereCentre", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim arriereCentrees As String = rm.GetString("arriereCentre", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim indeterminefr As String = rm.GetString("indetermine", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim indetermineen As String = rm.GetString("indetermine", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim indeterminept As String = rm.GetString("indetermine", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim indeterminees As String = rm.GetString("indetermine", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim surfacefr As String = rm.GetString("surface", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim surfaceen As String = rm.GetString("surface", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim surfacept As String = rm.GetString("surface", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim surfacees As String = rm.GetString("surface", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        Dim solfr As String = rm.GetString("sol", Obmetor.Common.ConstantesCommunes.CULTURE_FRENCH)
        Dim solen As String = rm.GetString("sol", Obmetor.Common.ConstantesCommunes.CULTURE_ENGLISH)
        Dim solpt As String = rm.GetString("sol", Obmetor.Common.ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim soles As String = rm.GetString("sol", Obmetor.Common.ConstantesCommunes.CULTURE_SPANISH)
        ' Select Case tests the cases top to bottom and stops at the first match. If two keys
        ' share a spelling in any culture, the earlier case decides the result.
        Select Case position.ToLower
            ' The bare avant zone has no side, so it maps to the French avantCentre value rather
            ' than to avant itself. The milieu and arriere cases below follow the same rule.
            Case avantFrancais.ToLower, avantEnglish.ToLower, avantEspagnol.ToLower, avantPortugais.ToLower
                traduction = avantCentrefr
            Case avantGauchefr.ToLower, avantGaucheen.ToLower, avantGauchees.ToLower, avantGauchept.ToLower
                traduction = avantGauchefr
            Case avantDroitefr.ToLower, avantDroiteen.ToLower, avantDroitees.ToLower, avantDroitept.ToLower
                traduction = avantDroitefr
            ' An explicit centre spelling gives the same result as the bare zone above, so both
            ' inputs end up as one French value.
            Case avantCentrefr.ToLower, avantCentreen.ToLower, avantCentrees.ToLower, avantCentrept.ToLower
                traduction = avantCentrefr
            ' The bare milieu zone collapses to the French milieuCentre value, as avant does.
            Case milieuFrancais.ToLower, milieuEnglish.ToLower, milieuEspagnol.ToLower, milieuPortugais.ToLower
                traduction = milieuCentrefr
            Case milieuGauchefr.ToLower, milieuGaucheen.ToLower, milieuGauchees.ToLower, milieuGauchept.ToLower
                traduction = milieuGauchefr
            Case milieuDroitefr.ToLower, milieuDroiteen.ToLower, milieuDroitees.ToLower, milieuDroitept.ToLower
                traduction = milieuDroitefr
            Case milieuCentrefr.ToLower, milieuCentreen.ToLower, milieuCentrees.ToLower, milieuCentrept.ToLower
                traduction = milieuCentrefr
            ' The bare arriere zone collapses to the French arriereCentre value.
            Case arriereFrancais.ToLower, arriereEnglish.ToLower, arriereEspagnol.ToLower, arrierePortugais.ToLower
                traduction = arriereCentrefr
            Case arriereGauchefr.ToLower, arriereGaucheen.ToLower, arriereGauchees.ToLower, arriereGauchept.ToLower
                traduction = arriereGauchefr
            Case arriereDroitefr.ToLower, arriereDroiteen.ToLower, arriereDroitees.ToLower, arriereDroitept.ToLower
                traduction = arriereDroitefr
            Case arriereCentrefr.ToLower, arriereCentreen.ToLower, arriereCentrees.ToLower, arriereCentrept.ToLower
                traduction = arriereCentrefr
            ' The indetermine key is the same one SexeTraduction reads. Here it is checked in all
            ' four cultures, and its French value is returned unchanged.
            Case indeterminefr.ToLower, indetermineen.ToLower, indeterminees.ToLower, indeterminept.ToLower
                traduction = indeterminefr
            ' surface and sol have no side variants, so each simply maps to its own French value.
            Case surfacefr.ToLower, surfaceen.ToLower, surfacept.ToLower, surfacees.ToLower
                traduction = surfacefr
            Case solfr.ToLower, solen.ToLower, soles.ToLower, solpt.ToLower
                traduction = solfr
            ' Unrecognised positions, including text already in French that matched nothing, pass
            ' through unchanged.
            Case Else
                traduction = position
        End Select
        ' A matched result keeps the French resource's casing. An unmatched one keeps the caller's
        ' casing.
        Return traduction
    End Function


#End Region

End Class
