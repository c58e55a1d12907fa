' Converts position labels and maintenance status labels between languages, in two directions. The
' EnFrancais functions accept a label in French, English, Spanish or Portuguese and return the
' French form. They do this by comparing the lowercased input with the lowercased strings that
' rm.GetString returns for each key in those four cultures. The Traduction functions accept only
' the French form and return the matching My.Resources property, which resolves in the current UI
' culture. Calling an EnFrancais function and then its Traduction counterpart turns a label from
' any of the four languages into the current language. A label that matches no key is returned
' unchanged in both directions.
Imports System.Data.OleDb
Imports Obmetor.Common

Partial Public Class FonctionsPrideLio

#Region "Fonctions passage de fichier Français à autre langue"

    ''' <summary>
    ''' Renvoie la position en français
    ''' </summary>
    ''' <param name="position">position à traduire (en anglais, espagnol, portugais)</param>
    ''' <returns>Renvoie la position en français</returns>
    Public Shared Function PositionCorauxEnFrancais(ByVal position As String) As String
        ' Every lookup below runs on each call, whatever the input: sixteen keys times four
        ' cultures gives sixty-four rm.GetString calls before any comparison is made. The
        ' comparisons then use only these locals.
        Dim positionAvantFrancais As String = rm.GetString("avant", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionAvantAnglais As String = rm.GetString("avant", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionAvantPortugais As String = rm.GetString("avant", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionAvantEspagnol As String = rm.GetString("avant", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionAvantCentreFrancais As String = rm.GetString("avantCentre", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionAvantCentreAnglais As String = rm.GetString("avantCentre", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionAvantCentrePortugais As String = rm.GetString("avantCentre", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionAvantCentreEspagnol As String = rm.GetString("avantCentre", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionAvantBasFrancais As String = rm.GetString("avantBas", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionAvantBasAnglais As String = rm.GetString("avantBas", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionAvantBasPortugais As String = rm.GetString("avantBas", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionAvantBasEspagnol As String = rm.GetString("avantBas", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionAvantMiHauteurFrancais As String = rm.GetString("avantMiHauteur", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionAvantMiHauteurAnglais As String = rm.GetString("avantMiHauteur", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionAvantMiHauteurPortugais As String = rm.GetString("avantMiHauteur", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionAvantMiHauteurEspagnol As String = rm.GetString("avantMiHauteur", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionAvantHautFrancais As String = rm.GetString("avantHaut", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionAvantHautAnglais As String = rm.GetString("avantHaut", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionAvantHautPortugais As String = rm.GetString("avantHaut", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionAvantHautEspagnol As String = rm.GetString("avantHaut", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionMilieuFrancais As String = rm.GetString("milieu", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionMilieuAnglais As String = rm.GetString("milieu", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionMilieuPortugais As String = rm.GetString("milieu", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionMilieuEspagnol As String = rm.GetString("milieu", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionMilieuCentreFrancais As String = rm.GetString("milieuCentre", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionMilieuCentreAnglais As String = rm.GetString("milieuCentre", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionMilieuCentrePortugais As String = rm.GetString("milieuCentre", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionMilieuCentreEspagnol As String = rm.GetString("milieuCentre", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionMilieuBasFrancais As String = rm.GetString("milieuBas", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionMilieuBasAnglais As String = rm.GetString("milieuBas", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionMilieuBasPortugais As String = rm.GetString("milieuBas", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionMilieuBasEspagnol As String = rm.GetString("milieuBas", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionMilieuMiHauteurFrancais As String = rm.GetString("milieuMiHauteur", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionMilieuMiHauteurAnglais As String = rm.GetString("milieuMiHauteur", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionMilieuMiHauteurPortugais As String = rm.GetString("milieuMiHauteur", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionMilieuMiHauteurEspagnol As String = rm.GetString("milieuMiHauteur", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionMilieuHautFrancais As String = rm.GetString("milieuHaut", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionMilieuHautAnglais As String = rm.GetString("milieuHaut", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionMilieuHautPortugais As String = rm.GetString("milieuHaut", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionMilieuHautEspagnol As String = rm.GetString("milieuHaut", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionArriereFrancais As String = rm.GetString("arriere", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionArriereAnglais As String = rm.GetString("arriere", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionArrierePortugais As String = rm.GetString("arriere", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionArriereEspagnol As String = rm.GetString("arriere", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionArriereCentreFrancais As String = rm.GetString("arriereCentre", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionArriereCentreAnglais As String = rm.GetString("arriereCentre", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionArriereCentrePortugais As String = rm.GetString("arriereCentre", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionArriereCentreEspagnol As String = rm.GetString("arriereCentre", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionArriereBasFrancais As String = rm.GetString("arriereBas", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionArriereBasAnglais As String = rm.GetString("arriereBas", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionArriereBasPortugais As String = rm.GetString("arriereBas", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionArriereBasEspagnol As String = rm.GetString("arriereBas", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionArriereMiHauteurFrancais As String = rm.GetString("arriereMiHauteur", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionArriereMiHauteurAnglais As String = rm.GetString("arriereMiHauteur", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionArriereMiHauteurPortugais As String = rm.GetString("arriereMiHauteur", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionArriereMiHauteurEspagnol As String = rm.GetString("arriereMiHauteur", ConstantesCommunes.CULTURE_SPANISH)

        Dim positionArriereHautFrancais As String = rm.GetString("arriereHaut", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionArriereHautAnglais As String = rm.GetString("arriereHaut", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionArriereHautPortugais As String = rm.GetString("arriereHaut", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionArriereHautEspagnol As String = rm.GetString("arriereHaut", ConstantesCommunes.CULTURE_SPANISH)

        ' The indetermine key is looked up in the same four cultures, so an undetermined position
        ' given in any of the languages is also brought back to French.
        Dim positionIndetermineeFrancais As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_FRENCH)
        Dim positionIndetermineeEnglish As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_ENGLISH)
        Dim positionIndeterminePortugais As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim positionIndetermineeEspagnol As String = rm.GetString("indetermine", ConstantesCommunes.CULTURE_SPANISH)



        ' retour is set on every branch, including Case Else, so the function never returns
        ' Nothing for an input that got past ToLower.
        Dim retour As String
        ' The input and every candidate are lowercased with the same parameterless ToLower, which
        ' uses the current culture. This makes the match case-insensitive: "AVANT" and "avant"
        ' land on the same branch. An input of Nothing makes ToLower throw before any branch is
        ' tested.
        Select Case position.ToLower
            ' Select Case tests the Case lines from top to bottom and stops at the first hit. If
            ' one key's text in some culture equals another key's text, the earlier Case decides
            ' the result.
            Case positionAvantFrancais.ToLower, positionAvantAnglais.ToLower, positionAvantEspagnol.ToLower, positionAvantPortugais.ToLower,
                 positionAvantCentreFrancais.ToLower, positionAvantCentreAnglais.ToLower, positionAvantCentreEspagnol.ToLower, positionAvantCentrePortugais.ToLower
                ' The bare avant label and the avantCentre label both fold into the French
                ' avantMiHauteur string, so the output always carries a height qualifier. For
                ' example, the English avantCentre text in upper case is lowercased, matches this
                ' group, and comes back as the French avantMiHauteur text.
                retour = positionAvantMiHauteurFrancais
            Case positionAvantBasFrancais.ToLower, positionAvantBasAnglais.ToLower, positionAvantBasEspagnol.ToLower, positionAvantBasPortugais.ToLower
                retour = positionAvantBasFrancais
            Case positionAvantMiHauteurFrancais.ToLower, positionAvantMiHauteurAnglais.ToLower, positionAvantMiHauteurEspagnol.ToLower, positionAvantMiHauteurPortugais.ToLower
                retour = positionAvantMiHauteurFrancais
            Case positionAvantHautFrancais.ToLower, positionAvantHautAnglais.ToLower, positionAvantHautEspagnol.ToLower, positionAvantHautPortugais.ToLower
                retour = positionAvantHautFrancais
            ' The same folding is applied to the middle zone: milieu and milieuCentre, in any of
            ' the four languages, are grouped with each other.
            Case positionMilieuFrancais.ToLower, positionMilieuAnglais.ToLower, positionMilieuEspagnol.ToLower, positionMilieuPortugais.ToLower,
                     positionMilieuCentreFrancais.ToLower, positionMilieuCentreAnglais.ToLower, positionMilieuCentreEspagnol.ToLower, positionMilieuCentrePortugais.ToLower
                ' Both milieu forms return the French milieuMiHauteur string, the same value the
                ' next Case gives for an explicit milieuMiHauteur input.
                retour = positionMilieuMiHauteurFrancais
            Case positionMilieuMiHauteurFrancais.ToLower, positionMilieuMiHauteurAnglais.ToLower, positionMilieuMiHauteurEspagnol.ToLower, positionMilieuMiHauteurPortugais.ToLower
                retour = positionMilieuMiHauteurFrancais
            Case positionMilieuHautFrancais.ToLower, positionMilieuHautAnglais.ToLower, positionMilieuHautEspagnol.ToLower, positionMilieuHautPortugais.ToLower
                retour = positionMilieuHautFrancais
            Case positionMilieuBasFrancais.ToLower, positionMilieuBasAnglais.ToLower, positionMilieuBasEspagnol.ToLower, positionMilieuBasPortugais.ToLower
                retour = positionMilieuBasFrancais
            ' The back zone follows the same pattern: arriere and arriereCentre in any of the four
            ' languages are grouped together.
            Case positionArriereFrancais.ToLower, positionArriereAnglais.ToLower, positionArriereEspagnol.ToLower, positionArrierePortugais.ToLower,
                         positionArriereCentreFrancais.ToLower, positionArriereCentreAnglais.ToLower, positionArriereCentreEspagnol.ToLower, positionArriereCentrePortugais.ToLower
                ' Both arriere forms become the French arriereMiHauteur string, matching what an
                ' explicit arriereMiHauteur input returns below.
                retour = positionArriereMiHauteurFrancais
            Case positionArriereBasFrancais.ToLower, positionArriereBasAnglais.ToLower, positionArriereBasEspagnol.ToLower, positionArriereBasPortugais.ToLower
                retour = positionArriereBasFrancais
            Case positionArriereMiHauteurFrancais.ToLower, positionArriereMiHauteurAnglais.ToLower, positionArriereMiHauteurEspagnol.ToLower, positionArriereMiHauteurPortugais.ToLower
                retour = positionArriereMiHauteurFrancais
            Case positionArriereHautFrancais.ToLower, positionArriereHautAnglais.ToLower, positionArriereHautEspagnol.ToLower, positionArriereHautPortugais.ToLower
                retour = positionArriereHautFrancais
            ' The indetermine text in any of the four cultures returns its French text, the value
            ' PositionCorauxTraduction and PositionTraduction both recognise.
            Case positionIndetermineeFrancais.ToLower, positionIndetermineeEnglish.ToLower, positionIndetermineeEspagnol.ToLower, positionIndeterminePortugais.ToLower
                retour = positionIndetermineeFrancais
            Case Else
                ' The original argument is returned, with its own casing, not the lowercased copy.
                ' A label outside these sixteen keys, such as the French text of avantGauche,
                ' therefore passes through untouched.
                retour = position
        End Select

        Return retour

    End Function


    ''' <summary>
    ''' Renvoie la position (en français) traduite dans la langue courante
    ''' </summary>
    ''' <param name="positionTexte">position en français</param>
    ''' <returns>position traduite</returns>
    Public Shared Function PositionTraduction(ByVal positionTexte As String) As String
        ' Only the French text of each key is recognised, so the input is expected to be already
        ' French or the output of an EnFrancais function. The Case expressions are evaluated in
        ' order and only until one matches, so lookups after the matching Case do not run.
        Select Case positionTexte.ToLower
            Case rm.GetString("arriereGauche", ConstantesCommunes.CULTURE_FRENCH).ToLower
                ' My.Resources properties return the string for the current UI culture, so the
                ' result follows the application's language, not the language of the input.
                Return My.Resources.arriereGauche
            Case rm.GetString("arriereDroite", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.arriereDroite
            ' The bare arriere label is treated as arriereCentre. The next zones do the same for
            ' milieu and avant. This function knows the Gauche, Droite and Centre variants plus
            ' surface, not the Bas, MiHauteur and Haut keys. A height-qualified French label
            ' therefore falls to Case Else unless its text equals one listed here.
            Case rm.GetString("arriereCentre", ConstantesCommunes.CULTURE_FRENCH).ToLower, rm.GetString("arriere", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.arriereCentre
            Case rm.GetString("milieuGauche", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.milieuGauche
            Case rm.GetString("milieuDroite", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.milieuDroite
            ' As with arriere, the plain milieu text and the milieuCentre text produce the same
            ' localized milieuCentre string.
            Case rm.GetString("milieuCentre", ConstantesCommunes.CULTURE_FRENCH).ToLower, rm.GetString("milieu", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.milieuCentre
            Case rm.GetString("avantGauche", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.avantGauche
            Case rm.GetString("avantDroite", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.avantDroite
            ' The plain avant text and the avantCentre text both produce the localized avantCentre
            ' string, mirroring the two zones above.
            Case rm.GetString("avantCentre", ConstantesCommunes.CULTURE_FRENCH).ToLower, rm.GetString("avant", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.avantCentre
            ' The surface key appears only in this function. Neither PositionCorauxEnFrancais nor
            ' PositionCorauxTraduction tests for it, so it has no four-language normalisation in
            ' this file.
            Case rm.GetString("surface", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.surface
            Case rm.GetString("indetermine", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.indetermine
            Case Else
                ' An unrecognised label is returned as given, keeping its original casing and its
                ' original language.
                Return positionTexte
        End Select
    End Function


    ''' <summary>
    ''' Renvoie la position corale (en français) traduite dans la langue courante
    ''' </summary>
    ''' <param name="positionTexte">position corale en français</param>
    ''' <returns>position corale traduite</returns>
    Public Shared Function PositionCorauxTraduction(ByVal positionTexte As String) As String
        ' Accepts the same groupings that PositionCorauxEnFrancais produces, and also the bare and
        ' Centre forms. A French label gives the same localized result whether or not it went
        ' through PositionCorauxEnFrancais first.
        Select Case positionTexte.ToLower
            Case rm.GetString("avantBas", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.avantBas
            ' Three French texts lead to one result. For example, the French text of avantCentre
            ' in any letter case is lowercased, matches here, and returns the current-culture
            ' avantMiHauteur string, exactly as the French avantMiHauteur text would.
            Case rm.GetString("avantMiHauteur", ConstantesCommunes.CULTURE_FRENCH).ToLower, rm.GetString("avant", ConstantesCommunes.CULTURE_FRENCH).ToLower, rm.GetString("avantCentre", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.avantMiHauteur
            Case rm.GetString("avantHaut", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.avantHaut
            Case rm.GetString("milieuBas", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.milieuBas
            ' The middle zone folds the same way: milieu, milieuCentre and milieuMiHauteur all
            ' return the localized milieuMiHauteur string.
            Case rm.GetString("milieuMiHauteur", ConstantesCommunes.CULTURE_FRENCH).ToLower, rm.GetString("milieu", ConstantesCommunes.CULTURE_FRENCH).ToLower, rm.GetString("milieuCentre", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.milieuMiHauteur
            Case rm.GetString("milieuHaut", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.milieuHaut
            Case rm.GetString("arriereBas", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.arriereBas
            ' The back zone folds the same way: arriere, arriereCentre and arriereMiHauteur all
            ' return the localized arriereMiHauteur string.
            Case rm.GetString("arriereMiHauteur", ConstantesCommunes.CULTURE_FRENCH).ToLower, rm.GetString("arriere", ConstantesCommunes.CULTURE_FRENCH).ToLower, rm.GetString("arriereCentre", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.arriereMiHauteur
            Case rm.GetString("arriereHaut", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.arriereHaut
            ' The indetermine key is shared with PositionTraduction, so an undetermined position
            ' is localized identically by either function.
            Case rm.GetString("indetermine", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.indetermine
            Case Else
                ' Unmatched input, including the Gauche and Droite labels that PositionTraduction
                ' handles, comes back unchanged.
                Return positionTexte
        End Select
    End Function

    ''' <summary>
    ''' Renvoie le statut en français
    ''' </summary>
    ''' <param name="entretienStatut">statut à traduire (en anglais, espagnol, portugais)</param>
    ''' <returns>Renvoie le statut en français</returns>
    Public Shared Function EntretienStatutEnFrancais(ByVal entretienStatut As String) As String

        ' Three keys times four cultures gives twelve rm.GetString calls on every call, made
        ' before the comparison in the same way as in PositionCorauxEnFrancais.
        Dim entretienEffectueFrancais As String = rm.GetString("entretienEffectue", ConstantesCommunes.CULTURE_FRENCH)
        Dim entretienEffectueAnglais As String = rm.GetString("entretienEffectue", ConstantesCommunes.CULTURE_ENGLISH)
        Dim entretienEffectuePortugais As String = rm.GetString("entretienEffectue", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim entretienEffectueEspagnol As String = rm.GetString("entretienEffectue", ConstantesCommunes.CULTURE_SPANISH)


        Dim entretienAFaireFrancais As String = rm.GetString("entretienAFaire", ConstantesCommunes.CULTURE_FRENCH)
        Dim entretienAFaireAnglais As String = rm.GetString("entretienAFaire", ConstantesCommunes.CULTURE_ENGLISH)
        Dim entretienAFairePortugais As String = rm.GetString("entretienAFaire", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim entretienAFaireEspagnol As String = rm.GetString("entretienAFaire", ConstantesCommunes.CULTURE_SPANISH)


        Dim entretienAnnuleFrancais As String = rm.GetString("entretienAnnule", ConstantesCommunes.CULTURE_FRENCH)
        Dim entretienAnnuleAnglais As String = rm.GetString("entretienAnnule", ConstantesCommunes.CULTURE_ENGLISH)
        Dim entretienAnnulePortugais As String = rm.GetString("entretienAnnule", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim entretienAnnuleEspagnol As String = rm.GetString("entretienAnnule", ConstantesCommunes.CULTURE_SPANISH)


        Dim retour As String
        ' Matching is case-insensitive in the same way as for positions: the input and all twelve
        ' candidates go through the same parameterless ToLower. An input of Nothing throws at this
        ' point.
        Select Case entretienStatut.ToLower
            ' Any of the four language forms of entretienEffectue is mapped to its French text.
            ' The two Cases below do the same for entretienAFaire and entretienAnnule.
            Case entretienEffectueFrancais.ToLower, entretienEffectueAnglais.ToLower, entretienEffectueEspagnol.ToLower, entretienEffectuePortugais.ToLower
                retour = entretienEffectueFrancais
            Case entretienAFaireFrancais.ToLower, entretienAFaireAnglais.ToLower, entretienAFaireEspagnol.ToLower, entretienAFairePortugais.ToLower
                retour = entretienAFaireFrancais
            Case entretienAnnuleFrancais.ToLower, entretienAnnuleAnglais.ToLower, entretienAnnuleEspagnol.ToLower, entretienAnnulePortugais.ToLower
                retour = entretienAnnuleFrancais
            Case Else
                ' An unknown status is returned with its original casing and language, so free
                ' text is kept rather than dropped.
                retour = entretienStatut
        End Select

        Return retour

    End Function

    ''' <summary>
    ''' Renvoie le statut (en français) traduit dans la langue courante
    ''' </summary>
    ''' <param name="entretienStatutTexte">statut en français</param>
    ''' <returns>Renvoie le statut traduit</returns>
    Public Shared Function EntretienStatutTraduction(ByVal entretienStatutTexte As String) As String
        ' Recognises only the French texts of the three status keys. It is intended to receive the
        ' output of EntretienStatutEnFrancais, which normalises the other three languages first.
        Select Case entretienStatutTexte.ToLower
            Case rm.GetString("entretienEffectue", ConstantesCommunes.CULTURE_FRENCH).ToLower
                ' The My.Resources value follows the current UI culture, so the same French input
                ' gives different text as the application's language changes.
                Return My.Resources.entretienEffectue
            Case rm.GetString("entretienAFaire", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.entretienAFaire
            Case rm.GetString("entretienAnnule", ConstantesCommunes.CULTURE_FRENCH).ToLower
                Return My.Resources.entretienAnnule
            Case Else
                ' A status outside the three keys is returned untouched, consistent with the Case
                ' Else of EntretienStatutEnFrancais.
                Return entretienStatutTexte
        End Select
    End Function

#End Region

End Class
