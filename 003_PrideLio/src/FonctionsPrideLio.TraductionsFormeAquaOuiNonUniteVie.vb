Imports Obmetor.Common
Imports Microsoft.Reporting.WinForms


Partial Public Class FonctionsPrideLio

#Region "Fonctions de traduction"
    ''' <summary>Convertit un texte in fine traduit en français en vue de l'afichage d'un valeur issu de la BDD
    ''' (ce texte est à priori dans la langue du pays paramétré)</summary>
    Public Shared Function FormeAquaTraduction(formeAquaTexte As String) As String
        Dim Resultat As String
        ' The match ignores case and compares against the French resource texts. A Nothing
        ' argument throws here. The first Case that matches wins, so two shapes sharing one French
        ' text would both show the earlier one.
        Select Case formeAquaTexte.ToLower()
            Case rm.GetString("formeClassique", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formeClassique
            Case rm.GetString("formeBombePanoramique", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formeBombePanoramique
            Case rm.GetString("formeScubabay", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formeScubabay
            Case rm.GetString("formeAnglesCoupes", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formeAnglesCoupes
            Case rm.GetString("formeNanoRecif", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formeNanoRecif
            Case rm.GetString("formeVague", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formeVague
            Case rm.GetString("formeLampe", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formeLampe
            Case rm.GetString("formeAngleCirculaire", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formeAngleCirculaire
            Case rm.GetString("formeAngleTriangulaire", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formeAngleTriangulaire
            Case rm.GetString("formePolygonal", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formePolygonal
            Case rm.GetString("formeAnglePanoramique", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formeAnglePanoramique
            Case rm.GetString("formeCylindrique", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.formeCylindrique
            ' A value that is not a known French shape name is shown unchanged, so free text
            ' already in the database still displays.
            Case Else
                Resultat = formeAquaTexte
        End Select
        Return Resultat
    End Function


    ''' <summary>Convertit en français un texte à priori "oui" ou "non" présumé dans la langue du pays paramétré
    ''' (l'inverse de la fonction OuiNonTraduction) 
    ''' .>> en vue de la sauvegarde dans la BDD</summary>
    Public Shared Function OuiNonEnFrancais(ouiNon As String) As String
        Dim Resultat As String
        ' All eight texts are read on every call, from the four supported cultures only. A yes or
        ' no in any other language is not recognised.
        Dim OuiFR As String = rm.GetString("oui", ConstantesCommunes.CULTURE_FRENCH)
        Dim OuiEN As String = rm.GetString("oui", ConstantesCommunes.CULTURE_ENGLISH)
        Dim OuiPT As String = rm.GetString("oui", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim OuiES As String = rm.GetString("oui", ConstantesCommunes.CULTURE_SPANISH)
        Dim NonFR As String = rm.GetString("non", ConstantesCommunes.CULTURE_FRENCH)
        Dim NonEN As String = rm.GetString("non", ConstantesCommunes.CULTURE_ENGLISH)
        Dim NonPT As String = rm.GetString("non", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim NonES As String = rm.GetString("non", ConstantesCommunes.CULTURE_SPANISH)
        ' Yes is tested before no, so a word meaning yes in one language and no in another is
        ' saved as the French yes. The result is the French resource text exactly as stored,
        ' whatever the casing of the input.
        Select Case ouiNon.ToLower
            Case OuiFR.ToLower, OuiEN.ToLower, OuiES.ToLower, OuiPT.ToLower
                Resultat = OuiFR
            Case NonFR.ToLower, NonEN.ToLower, NonES.ToLower, NonPT.ToLower
                Resultat = NonFR
            ' Unrecognised text is saved exactly as entered.
            Case Else
                Resultat = ouiNon
        End Select
        Return Resultat
    End Function

    ''' <summary>Convertit un texte (à priori en français d'apres BDD) en vue de l'afichage d'une valeur
    ''' en oui ou non dans la langue du pays paramétré
    ''' (l'inverse de la fonction OuiNonEnFrancais)</summary>
    Public Shared Function OuiNonTraduction(ouiNonTexte As String) As String
        Dim Resultat As String
        ' Only the French texts are matched. The result comes from the culture My.Resources
        ' currently uses, so an English or Spanish value already in the database is returned
        ' unchanged.
        Select Case ouiNonTexte.ToLower()
            Case rm.GetString("oui", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.oui
            Case rm.GetString("non", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.non
            Case Else
                Resultat = ouiNonTexte
        End Select
        Return Resultat
    End Function

    ''' <summary>Convertit en français un texte à priori relatif à une unité de vie contenu lors de l'autocomplétion 
    ''' (à priori "heures", "litres" ou "millilitres") 
    ''' dans la langue du pays paramétré
    ''' (l'inverse de la fonction UniteVieTraduction)
    ''' >> en vue de la sauvegarde dans la BDD</summary>
    Public Shared Function UniteVieEnFrancais(uniteVie As String) As String
        Dim Resultat As String
        ' Hours, litres and millilitres in any of the four cultures are mapped back to the French
        ' resource text, which is the form saved to the database.
        Dim HeuresFR As String = rm.GetString("uniteVieHeures", ConstantesCommunes.CULTURE_FRENCH)
        Dim HeuresEN As String = rm.GetString("uniteVieHeures", ConstantesCommunes.CULTURE_ENGLISH)
        Dim HeuresPT As String = rm.GetString("uniteVieHeures", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim HeuresES As String = rm.GetString("uniteVieHeures", ConstantesCommunes.CULTURE_SPANISH)
        Dim LitresFR As String = rm.GetString("uniteVieLitres", ConstantesCommunes.CULTURE_FRENCH)
        Dim LitresEN As String = rm.GetString("uniteVieLitres", ConstantesCommunes.CULTURE_ENGLISH)
        Dim LitresPT As String = rm.GetString("uniteVieLitres", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim LitresES As String = rm.GetString("uniteVieLitres", ConstantesCommunes.CULTURE_SPANISH)
        Dim MilliLitresFR As String = rm.GetString("uniteVieMilliLitres", ConstantesCommunes.CULTURE_FRENCH)
        Dim MilliLitresEN As String = rm.GetString("uniteVieMilliLitres", ConstantesCommunes.CULTURE_ENGLISH)
        Dim MilliLitresPT As String = rm.GetString("uniteVieMilliLitres", ConstantesCommunes.CULTURE_PORTUGUESE)
        Dim MilliLitresES As String = rm.GetString("uniteVieMilliLitres", ConstantesCommunes.CULTURE_SPANISH)
        ' Hours are tested first, then litres, then millilitres. A text matching two units in
        ' different languages takes the earlier unit.
        Select Case uniteVie.ToLower()
            Case HeuresFR.ToLower(), HeuresEN.ToLower(), HeuresES.ToLower(), HeuresPT.ToLower()
                Resultat = HeuresFR
            Case LitresFR.ToLower(), LitresEN.ToLower(), LitresES.ToLower(), LitresPT.ToLower()
                Resultat = LitresFR
            Case MilliLitresFR.ToLower(), MilliLitresEN.ToLower(), MilliLitresES.ToLower(), MilliLitresPT.ToLower()
                Resultat = MilliLitresFR
            ' A unit outside the three known ones, such as one typed freely, is saved as entered.
            Case Else
                Resultat = uniteVie
        End Select
        Return Resultat
    End Function

    ''' <summary>Convertit un texte à priori relatif à une unité de vie en vue de l'affichage 
    ''' dans la langue du pays paramétré
    ''' (l'inverse de la fonction UniteVieEnFrancais)</summary>
    Public Shared Function UniteVieTraduction(uniteVieTexte As String) As String
        Dim Resultat As String
        Select Case uniteVieTexte.ToLower()
            Case rm.GetString("uniteVieHeures", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.uniteVieHeures
            Case rm.GetString("uniteVieLitres", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.uniteVieLitres
            Case rm.GetString("uniteVieMilliLitres", ConstantesCommunes.CULTURE_FRENCH).ToLower()
                Resultat = My.Resources.uniteVieMilliLitres
            Case Else
                Resultat = uniteVieTexte
        End Select
        Return Resultat
    End Function


#End Region
End Class
