' Periodicity labels (one to three weeks, one to twelve months, or none) are converted between
' languages using strings fetched through rm for French, English, Portuguese and Spanish.
' PeriodiciteEnFrancais turns a label written in any of these four languages into its French form.
' PeriodiciteTraduction turns a French label into the text My.Resources gives for its current
' culture. Chaining the two takes a label from any of the four languages to the current one. Both
' match without regard to case, return their input unchanged when nothing matches, and keep no
' state between calls.
Imports System.Resources
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes

Partial Public Class FonctionsPrideLio

    ''' <summary>
    ''' Normalizes a periodicity label to French. The input must not be Nothing, because ToLower is
    ''' called on it directly.
    ''' </summary>
    Public Shared Function PeriodiciteEnFrancais(periodicite As String) As String

        ' Holds the French text of the matched key, or the input itself when no key matches.
        Dim tmp As String

        ' Each of the sixteen keys is fetched in all four cultures, 64 lookups in all, on every
        ' call and before any matching, so the work done does not depend on which label is passed.
        Dim uneSemaineFR = rm.GetString("uneSemaine", CULTURE_FRENCH)
        Dim uneSemaineEN = rm.GetString("uneSemaine", CULTURE_ENGLISH)
        Dim uneSemainePT = rm.GetString("uneSemaine", CULTURE_PORTUGUESE)
        Dim uneSemaineES = rm.GetString("uneSemaine", CULTURE_SPANISH)
        Dim deuxSemainesFR = rm.GetString("deuxSemaines", CULTURE_FRENCH)
        Dim deuxSemainesEN = rm.GetString("deuxSemaines", CULTURE_ENGLISH)
        Dim deuxSemainesPT = rm.GetString("deuxSemaines", CULTURE_PORTUGUESE)
        Dim deuxSemainesES = rm.GetString("deuxSemaines", CULTURE_SPANISH)
        Dim troisSemainesFR = rm.GetString("troisSemaines", CULTURE_FRENCH)
        Dim troisSemainesEN = rm.GetString("troisSemaines", CULTURE_ENGLISH)
        Dim troisSemainesPT = rm.GetString("troisSemaines", CULTURE_PORTUGUESE)
        Dim troisSemainesES = rm.GetString("troisSemaines", CULTURE_SPANISH)
        Dim unMoisFR = rm.GetString("unMois", CULTURE_FRENCH)
        Dim unMoisEN = rm.GetString("unMois", CULTURE_ENGLISH)
        Dim unMoisPT = rm.GetString("unMois", CULTURE_PORTUGUESE)
        Dim unMoisES = rm.GetString("unMois", CULTURE_SPANISH)
        Dim deuxMoisFR = rm.GetString("deuxMois", CULTURE_FRENCH)
        Dim deuxMoisEN = rm.GetString("deuxMois", CULTURE_ENGLISH)
        Dim deuxMoisPT = rm.GetString("deuxMois", CULTURE_PORTUGUESE)
        Dim deuxMoisES = rm.GetString("deuxMois", CULTURE_SPANISH)
        Dim troisMoisFR = rm.GetString("troisMois", CULTURE_FRENCH)
        Dim troisMoisEN = rm.GetString("troisMois", CULTURE_ENGLISH)
        Dim troisMoisPT = rm.GetString("troisMois", CULTURE_PORTUGUESE)
        Dim troisMoisES = rm.GetString("troisMois", CULTURE_SPANISH)
        Dim quatreMoisFR = rm.GetString("quatreMois", CULTURE_FRENCH)
        Dim quatreMoisEN = rm.GetString("quatreMois", CULTURE_ENGLISH)
        Dim quatreMoisPT = rm.GetString("quatreMois", CULTURE_PORTUGUESE)
        Dim quatreMoisES = rm.GetString("quatreMois", CULTURE_SPANISH)
        Dim cinqMoisFR = rm.GetString("cinqMois", CULTURE_FRENCH)
        Dim cinqMoisEN = rm.GetString("cinqMois", CULTURE_ENGLISH)
        Dim cinqMoisPT = rm.GetString("cinqMois", CULTURE_PORTUGUESE)
        Dim cinqMoisES = rm.GetString("cinqMois", CULTURE_SPANISH)
        Dim sixMoisFR = rm.GetString("sixMois", CULTURE_FRENCH)
        Dim sixMoisEN = rm.GetString("sixMois", CULTURE_ENGLISH)
        Dim sixMoisPT = rm.GetString("sixMois", CULTURE_PORTUGUESE)
        Dim sixMoisES = rm.GetString("sixMois", CULTURE_SPANISH)
        Dim septMoisFR = rm.GetString("septMois", CULTURE_FRENCH)
        Dim septMoisEN = rm.GetString("septMois", CULTURE_ENGLISH)
        Dim septMoisPT = rm.GetString("septMois", CULTURE_PORTUGUESE)
        Dim septMoisES = rm.GetString("septMois", CULTURE_SPANISH)
        Dim huitMoisFR = rm.GetString("huitMois", CULTURE_FRENCH)
        Dim huitMoisEN = rm.GetString("huitMois", CULTURE_ENGLISH)
        Dim huitMoisPT = rm.GetString("huitMois", CULTURE_PORTUGUESE)
        Dim huitMoisES = rm.GetString("huitMois", CULTURE_SPANISH)
        Dim neufMoisFR = rm.GetString("neufMois", CULTURE_FRENCH)
        Dim neufMoisEN = rm.GetString("neufMois", CULTURE_ENGLISH)
        Dim neufMoisPT = rm.GetString("neufMois", CULTURE_PORTUGUESE)
        Dim neufMoisES = rm.GetString("neufMois", CULTURE_SPANISH)
        Dim dixMoisFR = rm.GetString("dixMois", CULTURE_FRENCH)
        Dim dixMoisEN = rm.GetString("dixMois", CULTURE_ENGLISH)
        Dim dixMoisPT = rm.GetString("dixMois", CULTURE_PORTUGUESE)
        Dim dixMoisES = rm.GetString("dixMois", CULTURE_SPANISH)
        Dim onzeMoisFR = rm.GetString("onzeMois", CULTURE_FRENCH)
        Dim onzeMoisEN = rm.GetString("onzeMois", CULTURE_ENGLISH)
        Dim onzeMoisPT = rm.GetString("onzeMois", CULTURE_PORTUGUESE)
        Dim onzeMoisES = rm.GetString("onzeMois", CULTURE_SPANISH)
        Dim douzeMoisFR = rm.GetString("douzeMois", CULTURE_FRENCH)
        Dim douzeMoisEN = rm.GetString("douzeMois", CULTURE_ENGLISH)
        Dim douzeMoisPT = rm.GetString("douzeMois", CULTURE_PORTUGUESE)
        Dim douzeMoisES = rm.GetString("douzeMois", CULTURE_SPANISH)
        ' The key aucune stands for no periodicity. It is matched like the period keys and mapped
        ' to its own French text.
        Dim aucuneFR = rm.GetString("aucune", CULTURE_FRENCH)
        Dim aucuneEN = rm.GetString("aucune", CULTURE_ENGLISH)
        Dim aucunePT = rm.GetString("aucune", CULTURE_PORTUGUESE)
        Dim aucuneES = rm.GetString("aucune", CULTURE_SPANISH)

        ' Both the input and every candidate are lowered with ToLower, so only letter case is
        ' ignored, under the current culture's casing rules. Anything else must match exactly:
        ' extra spaces or different accents send the input to Case Else.
        Select Case periodicite.ToLower()

            ' Any of the four language variants selects this branch. For example, an input equal,
            ' ignoring case, to the Spanish text of uneSemaine returns the French text of
            ' uneSemaine. If two keys shared the same text in some language, the earlier Case
            ' would win.
            Case uneSemaineFR.ToLower(), uneSemaineEN.ToLower(), uneSemaineES.ToLower(), uneSemainePT.ToLower()
                ' The unlowered French string is returned, so the result keeps its stored casing
                ' rather than the lowered form used for matching.
                tmp = uneSemaineFR

            Case deuxSemainesFR.ToLower(), deuxSemainesEN.ToLower(), deuxSemainesES.ToLower(), deuxSemainesPT.ToLower()
                tmp = deuxSemainesFR

            Case troisSemainesFR.ToLower(), troisSemainesEN.ToLower(), troisSemainesES.ToLower(), troisSemainesPT.ToLower()
                tmp = troisSemainesFR

            Case unMoisFR.ToLower(), unMoisEN.ToLower(), unMoisES.ToLower(), unMoisPT.ToLower()
                tmp = unMoisFR

            Case deuxMoisFR.ToLower(), deuxMoisEN.ToLower(), deuxMoisES.ToLower(), deuxMoisPT.ToLower()
                tmp = deuxMoisFR

            Case troisMoisFR.ToLower(), troisMoisEN.ToLower(), troisMoisES.ToLower(), troisMoisPT.ToLower()
                tmp = troisMoisFR

            Case quatreMoisFR.ToLower(), quatreMoisEN.ToLower(), quatreMoisES.ToLower(), quatreMoisPT.ToLower()
                tmp = quatreMoisFR

            Case cinqMoisFR.ToLower(), cinqMoisEN.ToLower(), cinqMoisES.ToLower(), cinqMoisPT.ToLower()
                tmp = cinqMoisFR

            Case sixMoisFR.ToLower(), sixMoisEN.ToLower(), sixMoisES.ToLower(), sixMoisPT.ToLower()
                tmp = sixMoisFR

            Case septMoisFR.ToLower(), septMoisEN.ToLower(), septMoisES.ToLower(), septMoisPT.ToLower()
                tmp = septMoisFR

            Case huitMoisFR.ToLower(), huitMoisEN.ToLower(), huitMoisES.ToLower(), huitMoisPT.ToLower()
                tmp = huitMoisFR

            Case neufMoisFR.ToLower(), neufMoisEN.ToLower(), neufMoisES.ToLower(), neufMoisPT.ToLower()
                tmp = neufMoisFR

            Case dixMoisFR.ToLower(), dixMoisEN.ToLower(), dixMoisES.ToLower(), dixMoisPT.ToLower()
                tmp = dixMoisFR

            Case onzeMoisFR.ToLower(), onzeMoisEN.ToLower(), onzeMoisES.ToLower(), onzeMoisPT.ToLower()
                tmp = onzeMoisFR

            Case douzeMoisFR.ToLower(), douzeMoisEN.ToLower(), douzeMoisES.ToLower(), douzeMoisPT.ToLower()
                tmp = douzeMoisFR

            ' A label added to the resources needs its own Case here and in PeriodiciteTraduction;
            ' without one it is passed through untouched by both methods.
            Case aucuneFR.ToLower(), aucuneEN.ToLower(), aucuneES.ToLower(), aucunePT.ToLower()
                tmp = aucuneFR

            ' Unrecognized text is returned as passed, with its original casing.
            Case Else
                tmp = periodicite

        End Select

        ' An input that was already French comes back as the stored French text, which may differ
        ' from the input only in letter case.
        Return tmp

    End Function


    ''' <summary>
    ''' Traduit le texte français de la périodicité
    ''' dans la langue courante de l'application
    ''' </summary>
    Public Shared Function PeriodiciteTraduction(periodiciteTexte As String) As String

        ' Only the French text of each key is recognized here, so an English, Portuguese or
        ' Spanish label falls through to Case Else unchanged. Passing it through
        ' PeriodiciteEnFrancais first gives this method the French form it expects.
        Select Case periodiciteTexte.ToLower()

            Case rm.GetString("uneSemaine", CULTURE_FRENCH).ToLower()
                ' My.Resources picks the string for its own culture setting, so the language of
                ' the result follows that setting and not the input. When that culture is French,
                ' the result is the French text with its stored casing.
                Return My.Resources.uneSemaine

            Case rm.GetString("deuxSemaines", CULTURE_FRENCH).ToLower()
                Return My.Resources.deuxSemaines

            Case rm.GetString("troisSemaines", CULTURE_FRENCH).ToLower()
                Return My.Resources.troisSemaines

            Case rm.GetString("unMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.unMois

            Case rm.GetString("deuxMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.deuxMois

            Case rm.GetString("troisMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.troisMois

            Case rm.GetString("quatreMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.quatreMois

            Case rm.GetString("cinqMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.cinqMois

            Case rm.GetString("sixMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.sixMois

            Case rm.GetString("septMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.septMois

            Case rm.GetString("huitMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.huitMois

            Case rm.GetString("neufMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.neufMois

            Case rm.GetString("dixMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.dixMois

            Case rm.GetString("onzeMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.onzeMois

            Case rm.GetString("douzeMois", CULTURE_FRENCH).ToLower()
                Return My.Resources.douzeMois

            Case rm.GetString("aucune", CULTURE_FRENCH).ToLower()
                Return My.Resources.aucune

            ' Unmatched text comes back exactly as given, casing included.
            Case Else
                Return periodiciteTexte

        End Select

    End Function


End Class
