' Creates, edits, duplicates, views or deletes one row of the shared Aquarium table. The mode
' string and the record id passed through the two public fields before loading decide which.
' Loading fills the combos, then either sets defaults, copies the stored row into the controls,
' or, in deletion mode, asks about each kind of linked record, marks the accepted ones inactive
' and saves at once. Dimension and shape changes recompute the volume and the stocking percentage,
' and every field change ends in Design, which re-checks the fields and decides whether saving is
' allowed. Saving copies the controls back into a row and writes the whole dataset through the
' shared save helper.
Imports Obmetor.Common
Imports System.IO

Partial Public Class FrmAquaDetail

    'variables publiques de réception
    Public inputModeOuverture As String = String.Empty 'réception du mode d'ouverture (création ou modification)
    ''' <summary>
    ''' Aquarium id held as a string, whatever the trailing comment says. Every lookup and row
    ''' filter uses it as the numIdAqua key, and the deletion path also uses it as the key of the
    ''' linked notepad row.
    ''' </summary>
    Public inputValeur As String = String.Empty 'réception du numIdPoisson

    'variables générales
    Private erreur As Boolean = False
    ''' <summary>
    ''' Sum of the active fish sizes, built by CalculDensitePopulation and read by
    ''' RecalculDensitePopulation. Creation mode never fills it, so the percentage there is computed
    ''' from 0.
    ''' </summary>
    Private tailleTotalePoissons As Integer = 0
    ''' <summary>
    ''' False while Load fills the controls and True afterwards. CbxForme_SelectedIndexChanged pops
    ''' up the shape preview only once it is True, so setting the shape during loading shows no
    ''' preview.
    ''' </summary>
    Private loaded As Boolean = False

#Region "Chargement de la fenetre"
    'chargement du formulaire
    Private Sub FrmAquaDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset first so that shape changes made while filling the controls below skip the preview
        ' tooltip.
        loaded = False
        'chargements des combos
        RemoveHandler cbxMag.SelectedIndexChanged, AddressOf FieldChanged_TextChanged
        ' The store combo's change handler is detached while the list is bound, so the binding
        ' itself does not run Design; the handler is reattached right after.
        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        AddHandler cbxMag.SelectedIndexChanged, AddressOf FieldChanged_TextChanged
        ' DisplayMember, ValueMember and SelectedValue are set after the handler is back, so these
        ' lines can already run Design. The Design call at the very end of Load is the one that
        ' sets the save button last.
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        ' Id 0 means no store. AlimDataRowAquariumAvecChamps writes the same 0 when nothing is
        ' selected.
        cbxMag.SelectedValue = 0

        ' Nothing is detached for the brand combo. Its SelectedIndexChanged is wired to
        ' FieldChanged_TextChanged through Handles, so binding here may run Design too.
        cbxMarque.DataSource = FonctionsPrideLio.GetMarqueTrieeFavorisNom()
        cbxMarque.DisplayMember = "nom"
        cbxMarque.ValueMember = "numIdMarque"
        cbxMarque.SelectedValue = 0

        'Affichage de la devise
        lblEuro.Text = DEVISE
        'alimentation des combos
        'formes
        cbxForme.Items.Clear()
        ' Shape items are the localized resource strings themselves. CalculVolume, the
        ' shape-change handler and both tooltip handlers compare the selected item against these
        ' same resources, so this list and their Select Case branches must stay in step.
        cbxForme.Items.Add(My.Resources.formeClassique)
        cbxForme.Items.Add(My.Resources.formeBombePanoramique)
        cbxForme.Items.Add(My.Resources.formeScubabay)
        cbxForme.Items.Add(My.Resources.formeAnglesCoupes)
        cbxForme.Items.Add(My.Resources.formeNanoRecif)
        cbxForme.Items.Add(My.Resources.formeVague)
        cbxForme.Items.Add(My.Resources.formeLampe)
        cbxForme.Items.Add(My.Resources.formeAngleCirculaire)
        cbxForme.Items.Add(My.Resources.formeAngleTriangulaire)
        cbxForme.Items.Add(My.Resources.formePolygonal)
        cbxForme.Items.Add(My.Resources.formeAnglePanoramique)
        cbxForme.Items.Add(My.Resources.formeCylindrique)

        'types  
        cbxTypeAqua.Items.Clear()
        ' Type items are localized as well. The stored value goes through TypeAquaEnFrancais on
        ' save and TypeAquaTraduction on load, so only the displayed text depends on the language.
        cbxTypeAqua.Items.Add(My.Resources.aquaAmazonien)
        cbxTypeAqua.Items.Add(My.Resources.aquaAsie)
        cbxTypeAqua.Items.Add(My.Resources.aquaAutre)
        cbxTypeAqua.Items.Add(My.Resources.aquaCommunautaire)
        cbxTypeAqua.Items.Add(My.Resources.aquaDiscus)
        cbxTypeAqua.Items.Add(My.Resources.aquaEauDeMer)
        cbxTypeAqua.Items.Add(My.Resources.aquaElevage)
        cbxTypeAqua.Items.Add(My.Resources.aquaHopital)
        cbxTypeAqua.Items.Add(My.Resources.aquaMalawi)
        cbxTypeAqua.Items.Add(My.Resources.aquaNanoAquarium)
        cbxTypeAqua.Items.Add(My.Resources.aquaReproduction)
        cbxTypeAqua.Items.Add(My.Resources.aquaSpecifique)
        cbxTypeAqua.Items.Add(My.Resources.aquaTanganika)

        Text &= " - " & inputModeOuverture
        ' Exit Select in the deletion branch only leaves this Select. The lines after it,
        ' including setting loaded and the final Design call, still run in every mode.
        Select Case inputModeOuverture
            Case MODE_CREATION
                ' A new record starts with an empty name, so the name is flagged invalid until
                ' TxtNomAqua_TextChanged sees non-blank text. Setting the shape below also runs
                ' the shape handler, which lays out the dimension fields.
                SetStatus(txtNomAqua, ConstantesCommunes.StatusType.Invalid)

                'autovalorisation de la combo de forme
                cbxForme.SelectedItem = My.Resources.formeClassique
                'autovalorisation de la combo de type d'aquarium
                cbxTypeAqua.SelectedItem = My.Resources.aquaAutre

                ' No record exists yet, so the fish count, plant count and stocking labels are
                ' hidden rather than showing zeros.
                lblNbPoissons.Visible = False
                lblNbPlantes.Visible = False
                lblPourcentagePopulation.Visible = False
            Case MODE_MODIFICATION
                ' Modification copies the stored row into the controls and then counts fish and
                ' plants to fill the population labels.
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Aquarium, "numIdAqua", inputValeur)
                AlimChampsAvecDataRowAquarium(dr)
                CalculDensitePopulation()

            Case MODE_DUPLICATION
                ' Duplication fills the form from the source row exactly like modification. The
                ' difference comes at save time, where a new row is added instead of this one
                ' being edited.
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Aquarium, "numIdAqua", inputValeur)
                AlimChampsAvecDataRowAquarium(dr)
                CalculDensitePopulation()

            Case MODE_SUPPRESSION
                ' One answer per kind of linked record, each starting at Ignore. Only kinds
                ' answered Yes get the matching cleanup loop further down. Kinds with no linked
                ' rows are never asked and stay Ignore.
                Dim StatutResultPoisson As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultReprod As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultAlevin As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultPlante As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultDecoration As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultEscargot As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultCrustace As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultEntretien As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultMateriel As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultAnalyseEau As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultProduit As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultCoraux As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultInvertebre As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultAttribution As MsgBoxResult = MsgBoxResult.Ignore
                Dim StatutResultDiaporama As MsgBoxResult = MsgBoxResult.Ignore

                'verifie d'abord s'il y a des poissons rattachés
                Dim poissonarow() As DataRow = mainForm.Bdd1.Poisson.Select("(statut='Actif'or statut ='Mort') and numIdAqua='" & inputValeur & "'")

                ' Fish match both living and dead ones, while most other kinds match only 'Actif'.
                ' The cleanup loop reuses the same filter.
                If poissonarow.Length > 0 Then

                    Dim nb As String = poissonarow.Length.ToString
                    ' The count fills the resource message's placeholder. All questions are asked
                    ' before any row is touched, so refusing one cancels the whole deletion with
                    ' nothing changed.
                    StatutResultPoisson = MsgBox(String.Format(My.Resources.supprimerAussiPoissons, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    ' On refusal the form is made transparent and invisible, then closed from
                    ' inside Load, and the remaining questions are skipped.
                    If StatutResultPoisson <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                'verifie s'il y a des reproductions rattachés
                Dim reprodarow() As DataRow = mainForm.Bdd1.Reproduction.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                ' Reproductions, fry, plants, decorations, snails and crustaceans below follow the
                ' same ask-or-cancel pattern, each filtered on 'Actif' for this aquarium.
                If reprodarow.Length > 0 Then

                    Dim nb As String = reprodarow.Length.ToString
                    StatutResultReprod = MsgBox(String.Format(My.Resources.supprimerAussiReproductions, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultReprod <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                'verifie s'il y a des alevins rattachés
                Dim alevinArow() As DataRow = mainForm.Bdd1.Alevin.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                If alevinArow.Length > 0 Then

                    Dim nb As String = alevinArow.Length.ToString
                    StatutResultAlevin = MsgBox(String.Format(My.Resources.supprimerAussiAlevins, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultAlevin <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                'verifie s'il y a des plantes rattachés
                Dim plantearow() As DataRow = mainForm.Bdd1.Plante.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                If plantearow.Length > 0 Then

                    Dim nb As String = plantearow.Length.ToString
                    StatutResultPlante = MsgBox(String.Format(My.Resources.supprimerAussiPlantes, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultPlante <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                'verifie s'il y a des décorations rattachés
                Dim decorationarow() As DataRow = mainForm.Bdd1.Decoration.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                If decorationarow.Length > 0 Then

                    Dim nb As String = decorationarow.Length.ToString
                    StatutResultDecoration = MsgBox(String.Format(My.Resources.SupprimerAussiDecorations, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultDecoration <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                Dim reproarow() As DataRow = mainForm.Bdd1.Escargot.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                ' Snail rows, despite the variable name.
                If reproarow.Length > 0 Then

                    Dim nb As String = reproarow.Length.ToString
                    StatutResultEscargot = MsgBox(String.Format(My.Resources.supprimerAussiEscargots, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultEscargot <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                Dim crustarow() As DataRow = mainForm.Bdd1.Crustace.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                If crustarow.Length > 0 Then

                    Dim nb As String = crustarow.Length.ToString
                    StatutResultCrustace = MsgBox(String.Format(My.Resources.supprimerAussiCrustaces, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultCrustace <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                'verifie s'il y a des parametres d'eau
                Dim parametreeauarow() As DataRow = mainForm.Bdd1.ParametreEau.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                ' Water analyses are counted on ParametreEau. The threshold row for the aquarium
                ' is handled separately at the end and is removed without asking.
                If parametreeauarow.Length > 0 Then

                    Dim nb As String = parametreeauarow.Length.ToString
                    StatutResultAnalyseEau = MsgBox(String.Format(My.Resources.supprimerAussiAnalyses, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultAnalyseEau <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                'verifie s'il y a des entretiens à faire
                Dim entretienarow() As DataRow = mainForm.Bdd1.Entretien.Select("statut='A faire' and numIdAqua='" & inputValeur & "'")

                ' Maintenance tasks match 'A faire' rather than 'Actif'. Only pending tasks are
                ' counted and later set to 'Inactif'; completed ones are left alone.
                If entretienarow.Length > 0 Then

                    Dim nb As String = entretienarow.Length.ToString
                    StatutResultEntretien = MsgBox(String.Format(My.Resources.supprimerAussiEntretiens, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultEntretien <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                'verifie s'il y a des matériels rattachés
                Dim materielarow() As DataRow = mainForm.Bdd1.Materiel.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                ' Equipment, products, corals, invertebrates, client attribution and slideshow
                ' photos complete the list of checks. Each can still cancel the deletion.
                If materielarow.Length > 0 Then

                    Dim nb As String = materielarow.Length.ToString
                    StatutResultMateriel = MsgBox(String.Format(My.Resources.supprimerAussiMateriels, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultMateriel <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                'verifie s'il y a des produits rattachés
                Dim produitarow() As DataRow = mainForm.Bdd1.Produit.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                If produitarow.Length > 0 Then

                    Dim nb As String = produitarow.Length.ToString
                    StatutResultProduit = MsgBox(String.Format(My.Resources.supprimerAussiProduits, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultProduit <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                'verifie s'il y a des coraux  rattachés
                Dim coraurow() As DataRow = mainForm.Bdd1.Coraux.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                If coraurow.Length > 0 Then

                    Dim nb As String = coraurow.Length.ToString
                    StatutResultCoraux = MsgBox(String.Format(My.Resources.supprimerAussiCoraux, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultCoraux <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If


                'verifie s'il y a des invertebres  rattachés
                Dim invertebrerow() As DataRow = mainForm.Bdd1.Invertebre.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                If invertebrerow.Length > 0 Then

                    Dim nb As String = invertebrerow.Length.ToString
                    StatutResultInvertebre = MsgBox(String.Format(My.Resources.supprimerAussiInvertebres, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultInvertebre <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                'verifie s'il y a une attribution  rattachés
                Dim attribarow() As DataRow = mainForm.Bdd1.AttributionClient.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                If attribarow.Length > 0 Then

                    ' The attribution message gets no count, since String.Format is called with
                    ' the resource alone.
                    StatutResultAttribution = MsgBox(String.Format(My.Resources.supprimerAussiAttribution), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultAttribution <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If


                ''verifie s'il y a un diaporama  rattachés
                Dim diaporamaarow() As DataRow = mainForm.Bdd1.DiaporamaAqua.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                If diaporamaarow.Length > 0 Then

                    Dim nb As String = diaporamaarow.Length.ToString
                    StatutResultDiaporama = MsgBox(String.Format(My.Resources.supprimerAussiDiaporama, nb), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    If StatutResultDiaporama <> MsgBoxResult.Yes Then
                        MsgBox(My.Resources.suppressionAnnulee)
                        Me.Opacity = 0
                        Me.Visible = False
                        Me.Close()
                        Exit Select
                    End If
                End If

                'Suppression de l'aquarium
                If StatutResultPoisson = MsgBoxResult.Yes Then
                    ' The cleanup only runs once every question was answered Yes or skipped. Most
                    ' kinds are soft-deleted by setting their status to 'Inactif' and committing
                    ' the row with AcceptChanges.
                    For Each dr1 As DataRow In mainForm.Bdd1.Poisson.Select("(statut='Actif'or statut ='Mort') and numIdAqua='" & inputValeur & "'")

                        ' Each selected row is fetched again by its id before editing. The Select
                        ' result is an array taken before the edits, so changing statuses inside
                        ' the loop does not disturb the iteration.
                        Dim drPoisson As DataRow = LectureDonnees(mainForm.Bdd1.Poisson, "numIdPoisson", dr1("numIdPoisson").ToString)
                        drPoisson.BeginEdit()
                        drPoisson("statut") = "Inactif"
                        drPoisson.EndEdit()
                        drPoisson.AcceptChanges()
                    Next
                End If

                If StatutResultReprod = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.Reproduction.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                        ' Reproductions are not edited here. Each id is handed to the reproduction
                        ' form's own delete routine, and fry at the next loop go the same way
                        ' through the fry form.
                        frmReproductionDetail.SupprimerReproduction(CInt(dr1("numIdReproduction")))
                    Next
                End If

                If StatutResultAlevin = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.Alevin.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")


                        frmAlevinDetail.SupprimerAlevin(CInt(dr1("numIdAlevin")))
                    Next
                End If

                ' Plants, decorations, snails, crustaceans and analyses are soft-deleted in place,
                ' each fetched by its own id column.
                If StatutResultPlante = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.Plante.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                        Dim drPlante As DataRow = LectureDonnees(mainForm.Bdd1.Plante, "numIdPlante", dr1("numIdPlante").ToString)
                        drPlante.BeginEdit()
                        drPlante("statut") = "Inactif"
                        drPlante.EndEdit()
                        drPlante.AcceptChanges()

                    Next
                End If

                If StatutResultDecoration = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.Decoration.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                        Dim drDecoration As DataRow = LectureDonnees(mainForm.Bdd1.Decoration, "numIdDecoration", dr1("numIdDecoration").ToString)
                        drDecoration.BeginEdit()
                        drDecoration("statut") = "Inactif"
                        drDecoration.EndEdit()
                        drDecoration.AcceptChanges()

                    Next
                End If

                If StatutResultEscargot = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.Escargot.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                        Dim drEscargot As DataRow = LectureDonnees(mainForm.Bdd1.Escargot, "numIdEscargot", dr1("numIdEscargot").ToString)
                        drEscargot.BeginEdit()
                        drEscargot("statut") = "Inactif"
                        drEscargot.EndEdit()
                        drEscargot.AcceptChanges()

                    Next
                End If

                If StatutResultCrustace = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.Crustace.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                        Dim drCrustace As DataRow = LectureDonnees(mainForm.Bdd1.Crustace, "numIdCrustace", dr1("numIdCrustace").ToString)
                        drCrustace.BeginEdit()
                        drCrustace("statut") = "Inactif"
                        drCrustace.EndEdit()
                        drCrustace.AcceptChanges()

                    Next
                End If

                If StatutResultAnalyseEau = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.ParametreEau.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")


                        Dim drParametreEau As DataRow = LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", dr1("numIdParametreEau").ToString)
                        drParametreEau.BeginEdit()
                        drParametreEau("statut") = "Inactif"
                        drParametreEau.EndEdit()
                        drParametreEau.AcceptChanges()

                    Next
                End If

                ' Uses the same 'A faire' filter as the question, so exactly the counted tasks
                ' become 'Inactif'.
                If StatutResultEntretien = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.Entretien.Select("statut='A faire' and numIdAqua='" & inputValeur & "'")


                        Dim drEntretien As DataRow = LectureDonnees(mainForm.Bdd1.Entretien, "numIdEntretien", dr1("numIdEntretien").ToString)
                        drEntretien.BeginEdit()
                        drEntretien("statut") = "Inactif"
                        drEntretien.EndEdit()
                        drEntretien.AcceptChanges()

                    Next
                End If

                If StatutResultMateriel = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.Materiel.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")


                        ' Equipment goes through the equipment form's delete routine with both
                        ' flags False. Products below use the same call shape.
                        FrmMaterielDetail.SupprimerMateriel(CInt(dr1("numIdMat")), False, False)
                    Next
                End If

                If StatutResultProduit = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.Produit.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")


                        FrmProduitDetail.SupprimerProduit(CInt(dr1("numIdProduit")), False, False)

                    Next
                End If

                ' Corals, invertebrates, attributions and slideshow photos are soft-deleted in
                ' place. The slideshow rows are keyed by numIdPhoto.
                If StatutResultCoraux = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.Coraux.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                        Dim drCoraux As DataRow = LectureDonnees(mainForm.Bdd1.Coraux, "numIdCoraux", dr1("numIdCoraux").ToString)
                        drCoraux.BeginEdit()
                        drCoraux("statut") = "Inactif"
                        drCoraux.EndEdit()
                        drCoraux.AcceptChanges()

                    Next
                End If

                If StatutResultInvertebre = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.Invertebre.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                        Dim drInvertebre As DataRow = LectureDonnees(mainForm.Bdd1.Invertebre, "numIdInvertebre", dr1("numIdInvertebre").ToString)
                        drInvertebre.BeginEdit()
                        drInvertebre("statut") = "Inactif"
                        drInvertebre.EndEdit()
                        drInvertebre.AcceptChanges()

                    Next
                End If

                If StatutResultAttribution = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.AttributionClient.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                        Dim drAttribution As DataRow = LectureDonnees(mainForm.Bdd1.AttributionClient, "numIdAttribution", dr1("numIdAttribution").ToString)
                        drAttribution.BeginEdit()
                        drAttribution("statut") = "Inactif"
                        drAttribution.EndEdit()
                        drAttribution.AcceptChanges()

                    Next
                End If

                If StatutResultDiaporama = MsgBoxResult.Yes Then
                    For Each dr1 As DataRow In mainForm.Bdd1.DiaporamaAqua.Select("statut='Actif' and numIdAqua='" & inputValeur & "'")

                        Dim drDiaporama As DataRow = LectureDonnees(mainForm.Bdd1.DiaporamaAqua, "numIdPhoto", dr1("numIdPhoto").ToString)
                        drDiaporama.BeginEdit()
                        drDiaporama("statut") = "Inactif"
                        drDiaporama.EndEdit()
                        drDiaporama.AcceptChanges()

                    Next
                End If


                ' The aquarium row is loaded into the controls so that the save triggered below
                ' rebuilds the row from them. In deletion mode that rebuild writes 'Inactif'.
                Dim drAquarium As DataRow = LectureDonnees(mainForm.Bdd1.Aquarium, "numIdAqua", inputValeur)
                AlimChampsAvecDataRowAquarium(drAquarium)

                'supprime l'aquarium par défaut

                If inputValeur = mainForm.Bdd1.Options.Rows(0)("aquariumParDefaut").ToString Then
                    ' If this aquarium was the default one in the single options row, the default
                    ' is reset to "0", the same value used elsewhere for no selection.
                    mainForm.Bdd1.Options.Rows(0)("aquariumParDefaut") = "0"
                End If

                'supprime le bloc notes associe
                Dim drBlocNotes As DataRow = LectureDonnees(mainForm.Bdd1.blocNotes, "numIdBlocNotes", inputValeur)

                ' The notepad row is keyed by the aquarium id itself. It is hard-deleted rather
                ' than marked inactive, and any exception from AcceptChanges is swallowed.
                If drBlocNotes IsNot Nothing Then

                    drBlocNotes.Delete()
                    Try
                        mainForm.Bdd1.blocNotes.AcceptChanges()
                    Catch ex As Exception

                    End Try
                End If

                'supprime les parametres d'eau associe
                Dim drParamEau As DataRow = LectureDonnees(mainForm.Bdd1.ParametreEauSeuils, "numIdAqua", inputValeur)

                ' The threshold row returned for this aquarium is hard-deleted in the same way,
                ' with the same swallowed exception.
                If drParamEau IsNot Nothing Then

                    drParamEau.Delete()
                    Try
                        mainForm.Bdd1.ParametreEauSeuils.AcceptChanges()
                    Catch ex As Exception

                    End Try
                End If

                ' Saving is reached through the button, so the deletion branch of
                ' BtnEnregistrer_Click rewrites the aquarium row and persists the whole dataset,
                ' including every status change above.
                btnEnregistrer.PerformClick() 'enregistrement de la suppression dans dataset

                ' erreur is set only when adding a new row fails, which the deletion branch never
                ' does.
                If Not erreur Then
                    'fermer les fenetres modales ouvertes apres suppression espece
                    For Each frm As Form In mainForm.MdiChildren
                        ' Every MDI child except the aquarium list and this form is closed, so no
                        ' open detail window keeps showing records that have just become inactive.
                        If frm.Name <> frmAquaListe.Name AndAlso frm.Name <> Me.Name Then
                            frm.Close()
                        End If
                    Next
                    MsgBox(My.Resources.suppressionEffectuee)
                End If

                ' Opacity 0 keeps the window from flashing while Load finishes after Close.
                Me.Opacity = 0
                Me.Close()

            Case MODE_VISUALISATION



                ' View mode fills the controls like modification, then hands the whole form to
                ' AllControlsDisabled.
                Dim drAquarium As DataRow = LectureDonnees(mainForm.Bdd1.Aquarium, "numIdAqua", inputValeur)
                AlimChampsAvecDataRowAquarium(drAquarium)
                CalculDensitePopulation()
                AllControlsDisabled(Me)
            Case Else
                ' For an unknown mode only the error box appears. The combos are filled but no
                ' record is loaded.
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
        End Select

        ' Loading is over, so later shape changes show the preview. Design(Load) leaves saving
        ' disabled except in duplication and deletion, where it follows field validity.
        loaded = True
        Design(ConstantesCommunes.EventType.Load)


    End Sub


#End Region

#Region "Enregistrement"
    ''' <summary>
    ''' Writes the controls back into the Aquarium table according to the mode, then saves the whole
    ''' dataset. Creation and duplication add a fresh row and close the form. Modification and
    ''' deletion edit the existing row in place, commit it with AcceptChanges and leave the form
    ''' open. The button is disabled first so a second click cannot add the same aquarium twice;
    ''' Design enables it again on the next field change.
    ''' </summary>
    Private Sub BtnEnregistrer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click
        'On empeche ainsi le double clic sur l'enregistrement
        btnEnregistrer.Enabled = False

        'enregistrement
        If inputModeOuverture = MODE_CREATION OrElse inputModeOuverture = MODE_DUPLICATION Then

            ' NewRow gives a detached row carrying the table's defaults. The photo file name built
            ' in AlimDataRowAquariumAvecChamps uses this row's numIdAqua, so it takes whatever
            ' value the row holds before it is added.
            Dim drAquarium As DataRow = mainForm.Bdd1.Aquarium.NewRow
            AlimDataRowAquariumAvecChamps(drAquarium)
            Try
                ' Adding can throw, for example on a constraint violation. The message is shown
                ' and erreur is set, but the form still closes and the dataset is still saved
                ' below.
                mainForm.Bdd1.Aquarium.Rows.Add(drAquarium)
            Catch ex As Exception

                MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                erreur = True
            End Try
            Me.Close()
        ElseIf inputModeOuverture = MODE_MODIFICATION Then
            ' The row is edited between BeginEdit and EndEdit. AcceptChanges then marks it
            ' unchanged in memory before the save below.
            Dim drAquarium As DataRow = LectureDonnees(mainForm.Bdd1.Aquarium, "numIdAqua", inputValeur)
            drAquarium.BeginEdit()
            AlimDataRowAquariumAvecChamps(drAquarium)

            drAquarium.EndEdit()
            drAquarium.AcceptChanges()

        ElseIf inputModeOuverture = MODE_SUPPRESSION Then
            ' Same sequence as modification. Only the status differs, because
            ' AlimDataRowAquariumAvecChamps writes 'Inactif' in this mode.
            Dim drAquarium As DataRow = LectureDonnees(mainForm.Bdd1.Aquarium, "numIdAqua", inputValeur)
            drAquarium.BeginEdit()
            AlimDataRowAquariumAvecChamps(drAquarium)
            drAquarium.EndEdit()
            drAquarium.AcceptChanges()
        End If

        ' Runs for every mode, including after a failed add.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()

    End Sub

    'quitter fenetre
    Private Sub BtnQuitter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

#End Region

    Private Sub TxtNomAqua_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNomAqua.Leave


    End Sub

    ''' <summary>
    ''' Keeps the name's status in step with its content. Text that is non-blank after trimming is
    ''' correct; empty or spaces-only text is invalid. The status is rewritten to correct only when
    ''' it is not already correct. Design then runs on every keystroke, so the save button follows
    ''' the name's validity.
    ''' </summary>
    Private Sub TxtNomAqua_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNomAqua.TextChanged

        If txtNomAqua.Text.Trim <> String.Empty Then
            If SetStatus(txtNomAqua) <> ConstantesCommunes.StatusType.Correct Then SetStatus(txtNomAqua, ConstantesCommunes.StatusType.Correct)
        Else
            SetStatus(txtNomAqua, ConstantesCommunes.StatusType.Invalid)
        End If

        Design(ConstantesCommunes.EventType.ValueChanged)
    End Sub

    ''' <summary>
    ''' Copies every control into the given row and serves adding, editing and soft-deleting. Empty
    ''' combo selections become 0 for the store and brand ids and DBNull for type and shape. Type
    ''' and shape are stored through their French-name converters, so the stored value does not
    ''' depend on the display language.
    ''' </summary>
    Private Sub AlimDataRowAquariumAvecChamps(ByRef dr As DataRow)

        If cbxMag.SelectedValue Is Nothing Then
            dr("numIdMag") = 0
        Else

            dr("numIdMag") = cbxMag.SelectedValue
        End If

        If cbxMarque.SelectedValue Is Nothing Then
            dr("numIdMarque") = 0
        Else
            dr("numIdMarque") = cbxMarque.SelectedValue
        End If

        dr("nom") = txtNomAqua.Text

        If cbxTypeAqua.SelectedItem Is Nothing Then
            dr("type") = DBNull.Value
        Else

            dr("type") = TypeAquaEnFrancais(cbxTypeAqua.SelectedItem.ToString)
        End If

        If cbxForme.SelectedItem Is Nothing Then
            dr("forme") = DBNull.Value
        Else
            dr("forme") = FormeAquaEnFrancais(cbxForme.SelectedItem.ToString)
        End If

        dr("longueur") = txtLongueurAqua.Value
        dr("largeur") = txtLargeurAqua.Value
        dr("hauteur") = txtHauteurAqua.Value
        dr("dimSuppl1") = txtDimSuppl1.Value
        dr("dimSuppl2") = txtDimSuppl2.Value
        ' The three volumes are stored as the text shown in their boxes, not as parsed numbers.
        dr("volumeCalc") = txtVolumeCalcAqua.Text
        dr("volumeCalcBrut") = txtVolumeCalcBrutAqua.Text
        dr("volumeCalcReel") = txtVolumeCalcReelAqua.Text
        ' Dates go through DateToString, the counterpart of the StringToDate calls used when
        ' loading.
        dr("dateMiseEnEau") = DateToString(dtpDateMiseEnEauAqua.Value)
        dr("dateAchat") = DateToString(dtpDateAchat.Value)
        dr("prix") = txtPrixAqua.Value
        ' Keeps the selected rating, or DBNull when nothing is selected.
        dr("notePerso") = If(cbxNotePersoAqua.SelectedItem, DBNull.Value)

        ' A picture is re-encoded as GIF under the images folder as aquariums, separator, id,
        ' .gif; for id 12 that is aquariums\12.gif on Windows. The row stores that relative path
        ' as ASCII bytes, not the image, and loading decodes the same bytes. If writing fails,
        ' only a message is shown and the row keeps its previous photo value.
        If btnPhoto.BackgroundImage IsNot Nothing Then
            Try
                Using objBitmap As New Bitmap(btnPhoto.BackgroundImage)
                    objBitmap.Save(CHEMIN_LOCAL_IMAGES & IO.Path.DirectorySeparatorChar & "aquariums" & IO.Path.DirectorySeparatorChar & dr("numIdAqua").ToString & ".gif", Imaging.ImageFormat.Gif)
                End Using
                dr("photo") = System.Text.Encoding.ASCII.GetBytes("aquariums" & IO.Path.DirectorySeparatorChar & dr("numIdAqua").ToString & ".gif")
            Catch ex As Exception

                MsgBox("Erreur lors de l'enregistrement de l'image" & ControlChars.NewLine & ControlChars.NewLine & ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        End If

        ' The comment is stored as the RTF text of the comments control.
        dr("commentaire") = UcCommentaires.GetRtf()

        ' Deletion is the only mode that writes 'Inactif'. Every other mode writes 'Actif', even
        ' when editing a row that was inactive.
        If inputModeOuverture = MODE_SUPPRESSION Then
            dr("statut") = "Inactif"
        Else
            dr("statut") = "Actif"
        End If

    End Sub

    ''' <summary>
    ''' The reverse of AlimDataRowAquariumAvecChamps: fills the controls from a stored row. Numeric
    ''' fields that CDec cannot convert, such as DBNull, fall back to 0. Setting the shape fires the
    ''' shape handler, which hides and zeroes every dimension, so the shape must be set before the
    ''' dimensions, as done here.
    ''' </summary>
    Private Sub AlimChampsAvecDataRowAquarium(ByVal dr As DataRow)

        cbxMag.SelectedValue = dr("numIdMag")
        cbxMarque.SelectedValue = dr("numIdMarque")
        txtNomAqua.Text = dr("nom").ToString

        ' A null type leaves the type combo as it is.
        If Not Convert.IsDBNull(dr("type")) Then
            cbxTypeAqua.SelectedItem = TypeAquaTraduction(dr("type").ToString)
        End If

        ' A null shape falls back to the classic shape, so the length, width and height fields
        ' still appear.
        If Convert.IsDBNull(dr("forme")) Then
            cbxForme.SelectedItem = My.Resources.formeClassique
        Else
            cbxForme.SelectedItem = FormeAquaTraduction(dr("forme").ToString)
        End If

        Try
            txtLongueurAqua.Value = CDec(dr("longueur"))
        Catch ex As Exception
            txtLongueurAqua.Value = 0
        End Try

        Try
            txtLargeurAqua.Value = CDec(dr("largeur"))
        Catch ex As Exception
            txtLargeurAqua.Value = 0
        End Try

        Try
            txtHauteurAqua.Value = CDec(dr("hauteur"))
        Catch ex As Exception
            txtHauteurAqua.Value = 0
        End Try

        ' A null extra dimension is skipped and keeps the 0 left by the shape handler.
        If Not Convert.IsDBNull(dr("dimSuppl1")) Then
            Try
                txtDimSuppl1.Value = CDec(dr("dimSuppl1"))
            Catch ex As Exception
                txtDimSuppl1.Value = 0
            End Try
        End If

        If Not Convert.IsDBNull(dr("dimSuppl2")) Then
            Try
                txtDimSuppl2.Value = CDec(dr("dimSuppl2"))
            Catch ex As Exception
                txtDimSuppl2.Value = 0
            End Try
        End If

        ' Volumes are copied after the dimensions because each dimension change rewrites
        ' txtVolumeCalcAqua through CalculVolume. Loading them last keeps the stored values on
        ' screen.
        txtVolumeCalcAqua.Text = dr("volumeCalc").ToString
        txtVolumeCalcBrutAqua.Text = dr("volumeCalcBrut").ToString
        txtVolumeCalcReelAqua.Text = dr("volumeCalcReel").ToString

        ' A stored date outside the picker's MinDate to MaxDate range is ignored and the picker
        ' keeps its current value, because assigning an out-of-range date would throw.
        If Not Convert.IsDBNull(dr("dateMiseEnEau")) AndAlso StringToDate(dr("dateMiseEnEau").ToString) >= dtpDateMiseEnEauAqua.MinDate AndAlso StringToDate(dr("dateMiseEnEau").ToString) <= dtpDateMiseEnEauAqua.MaxDate Then
            dtpDateMiseEnEauAqua.Value = StringToDate(dr("dateMiseEnEau").ToString)
        End If

        If Not Convert.IsDBNull(dr("dateAchat")) AndAlso StringToDate(dr("dateAchat").ToString) >= dtpDateAchat.MinDate AndAlso StringToDate(dr("dateAchat").ToString) <= dtpDateAchat.MaxDate Then
            dtpDateAchat.Value = StringToDate(dr("dateAchat").ToString)
        End If

        Try
            txtPrixAqua.Value = CDec(dr("prix"))
        Catch ex As Exception
            txtPrixAqua.Value = 0
        End Try

        If Not Convert.IsDBNull(dr("notePerso")) Then
            cbxNotePersoAqua.SelectedItem = dr("notePerso").ToString
        End If

        ' The photo bytes hold a relative path, and backslashes become the platform separator
        ' before it is joined to the images folder. The old image is disposed first, and an
        ' unreadable file is silently ignored. The button text still moves into the tooltip and is
        ' cleared either way.
        If Not Convert.IsDBNull(dr("photo")) Then
            Try
                If btnPhoto.BackgroundImage IsNot Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                btnPhoto.BackgroundImage = FromFile(CHEMIN_LOCAL_IMAGES & IO.Path.DirectorySeparatorChar & System.Text.Encoding.ASCII.GetString(CType(dr("photo"), Byte())).Replace("\", IO.Path.DirectorySeparatorChar))
            Catch ex As Exception

            End Try

            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)

            btnPhoto.Text = String.Empty

        End If


        ' DBNull converts to an empty string, so a missing comment clears the editor.
        UcCommentaires.SetRtf(dr("commentaire").ToString)


    End Sub

    Private Sub FrmAqua_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint


        UpdateRectangle(e.Graphics, Me)

    End Sub

    ''' <summary>
    ''' Central re-check run at load and after every field change. It refreshes the stocking label,
    ''' checks the type and shape combos, then sets the save button. Duplication and deletion follow
    ''' AllControlsIsValid even at load, so a duplicate can be saved unchanged. Other modes keep
    ''' saving disabled on load and follow validity only after a change. The final Refresh repaints
    ''' so status marks show at once.
    ''' </summary>
    Private Sub Design(ByVal evenenement As ConstantesCommunes.EventType)

        'calcul de la nouvelle densite de population
        RecalculDensitePopulation()

        'Controle format type d'aquarium 
        If cbxTypeAqua.SelectedItem IsNot Nothing Then

            ' The stored type is read from the table, not from the controls, and compared with the
            ' current selection. Switching a saltwater aquarium to another type is flagged while
            ' active corals, or failing that active invertebrates, are linked to it. The box
            ' appears only when the combo is not already in warning, so repeated Design calls do
            ' not repeat it. The IsNot Nothing test covers ids with no row, such as a new record.
            Dim drAquarium As DataRow = LectureDonnees(mainForm.Bdd1.Aquarium, "numIdAqua", inputValeur)

            If drAquarium IsNot Nothing AndAlso drAquarium("type").ToString = TypeAquaEnFrancais(My.Resources.aquaEauDeMer) AndAlso TypeAquaEnFrancais(cbxTypeAqua.SelectedItem.ToString) <> TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then
                If mainForm.Bdd1.Coraux.Select("statut ='Actif' and numIdAqua ='" & inputValeur & "'").Length >= 1 Then
                    If SetStatus(cbxTypeAqua) <> ConstantesCommunes.StatusType.Warning Then MsgBox(My.Resources.corauxRattacheAquaImpossible, MsgBoxStyle.Exclamation, My.Resources.corauxRattacheAqua)
                    SetStatus(cbxTypeAqua, ConstantesCommunes.StatusType.Warning)


                ElseIf mainForm.Bdd1.Invertebre.Select("statut ='Actif' and numIdAqua ='" & inputValeur & "'").Length >= 1 Then
                    If SetStatus(cbxTypeAqua) <> ConstantesCommunes.StatusType.Warning Then MsgBox(My.Resources.InvertebreRattacheAquaImpossible, MsgBoxStyle.Exclamation, My.Resources.InvertebreRattacheAqua)
                    SetStatus(cbxTypeAqua, ConstantesCommunes.StatusType.Warning)
                Else
                    SetStatus(cbxTypeAqua, ConstantesCommunes.StatusType.Correct)
                End If
            Else
                SetStatus(cbxTypeAqua, ConstantesCommunes.StatusType.Correct)
            End If
        End If

        'Controle format forme d'aquarium 
        If Me.cbxForme.SelectedItem Is Nothing Then
            ' A missing shape marks the combo Invalid; any selected shape is Correct.
            SetStatus(Me.cbxForme, ConstantesCommunes.StatusType.Invalid)
        Else
            SetStatus(Me.cbxForme, ConstantesCommunes.StatusType.Correct)
        End If

        ' Duplication and deletion enable saving whenever all controls are valid, at load as well
        ' as after changes.
        If inputModeOuverture = MODE_DUPLICATION Then

            If Not AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If

        ElseIf inputModeOuverture = MODE_SUPPRESSION Then

            If Not AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If

        ElseIf evenenement = ConstantesCommunes.EventType.Load Then

            ' For other modes a load never enables saving; only a later change can.
            btnEnregistrer.Enabled = False
        Else

            If Not AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        End If


        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Counts the active fish and plants for the labels and sums the fish sizes into
    ''' tailleTotalePoissons. A size of "0", or one CInt cannot convert, counts as 5. Example: fish
    ''' of sizes 4, 0 and empty give 4 + 5 + 5 = 14. Only 'Actif' fish are counted here, unlike the
    ''' deletion check, which also includes dead ones.
    ''' </summary>
    Private Sub CalculDensitePopulation()
        Dim drsPoisson() As DataRow = mainForm.Bdd1.Poisson.Select("statut ='Actif' and numIdAqua='" & inputValeur & "'")
        Dim drsPlante() As DataRow = mainForm.Bdd1.Plante.Select("statut ='Actif' and numIdAqua='" & inputValeur & "'")
        lblNbPoissons.Text = String.Format(My.Resources.nombrePoissons, drsPoisson.Length.ToString)
        lblNbPlantes.Text = String.Format(My.Resources.nombrePlantes, drsPlante.Length.ToString)

        tailleTotalePoissons = 0
        For i = 0 To drsPoisson.Length - 1
            If drsPoisson(i)("taille").ToString <> "0" Then
                Try
                    tailleTotalePoissons += CInt(drsPoisson(i)("taille"))
                Catch ex As Exception
                    tailleTotalePoissons += 5
                End Try
            Else
                tailleTotalePoissons += 5
            End If
        Next

        ' The percentage is refreshed at once with the new total.
        RecalculDensitePopulation()

    End Sub
    ''' <summary>
    ''' Turns tailleTotalePoissons into a percentage of the volume. With a non-zero integer real
    ''' volume, the ratio uses it directly: 15 size units in 60 give 25. When the real volume reads
    ''' exactly "0", 80% of the computed volume is used instead: 15 over 80% of 100 gives 18.75,
    ''' which CInt rounds to 19. An empty real volume fails the integer test and ends with a blank
    ''' label.
    ''' </summary>
    Private Sub RecalculDensitePopulation()

        ' The empty-tank text is shown only when both the computed and the real volume are empty
        ' or "0".
        If txtVolumeCalcAqua.Text = String.Empty OrElse txtVolumeCalcAqua.Text = "0" Then
            If txtVolumeCalcReelAqua.Text = String.Empty OrElse txtVolumeCalcReelAqua.Text = "0" Then
                lblPourcentagePopulation.Text = My.Resources.bacRemplit0
                Exit Sub
            End If

        End If

        Dim pourcentage As Integer = 0
        Dim typeOk As Boolean = False

        Try
            ' The conversion only tests that the real volume reads as an Integer; the value itself
            ' is discarded.
            Dim zInt As Integer = CInt(txtVolumeCalcReelAqua.Text)
            typeOk = True
        Catch ex As Exception
            typeOk = False
        End Try

        If typeOk Then

            If txtVolumeCalcReelAqua.Text <> String.Empty AndAlso txtVolumeCalcReelAqua.Text <> "0" Then
                Try
                    pourcentage = CInt(tailleTotalePoissons / CDbl(txtVolumeCalcReelAqua.Text) * 100)
                Catch ex As OverflowException
                    ' A ratio too large for CInt is capped at Integer.MaxValue, which shows red.
                    ' Any other failure, such as a computed volume that is not numeric, gives 0.
                    pourcentage = Integer.MaxValue
                Catch ex As Exception
                    pourcentage = 0
                End Try

            Else
                Try
                    pourcentage = CInt(tailleTotalePoissons / (CDbl(txtVolumeCalcAqua.Text) * 80 / 100) * 100)
                Catch ex As OverflowException
                    pourcentage = Integer.MaxValue
                Catch ex As Exception
                    pourcentage = 0
                End Try
            End If

            lblPourcentagePopulation.Text = String.Format(My.Resources.bacRemplitA, pourcentage.ToString)

            ' Thresholds apply from the top down: above 90 is red, 81 to 90 orange-red, 71 to 80
            ' orange, and 70 or below black. For example, 85 is orange-red.
            Select Case pourcentage

                Case Is > 90
                    lblPourcentagePopulation.ForeColor = Color.Red
                Case Is > 80
                    lblPourcentagePopulation.ForeColor = Color.OrangeRed
                Case Is > 70
                    lblPourcentagePopulation.ForeColor = Color.Orange
                Case Else
                    lblPourcentagePopulation.ForeColor = Color.Black
            End Select


        Else
            ' A non-numeric real volume turns the label into a red prompt. The resource receives a
            ' line break as its argument.
            If txtVolumeCalcReelAqua.Text.Trim <> String.Empty Then
                lblPourcentagePopulation.ForeColor = Color.Red
                lblPourcentagePopulation.Text = String.Format(My.Resources.veuillezSaisirChiffresVolumeReel, vbCrLf)
            Else
                lblPourcentagePopulation.ForeColor = Color.Black
                lblPourcentagePopulation.Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a picture for the aquarium button. The file is loaded with FromFile and a
    ''' thumbnail is built and disposed at once, only as a check. If that step throws, the file is
    ''' loaded again with Image.FromFile. In both paths the old image is disposed only after the new
    ''' one is assigned. Nothing is written to disk here; the file is saved as GIF when the record
    ''' is saved.
    ''' </summary>
    Private Sub BtnPhoto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPhoto.Click
        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty

        If ofdPhoto.ShowDialog() = DialogResult.OK Then

            Dim thumb As Image
            Try

                thumb = FromFile(ofdPhoto.FileName)
                ' The thumbnail is never kept; the full image becomes the button background.
                thumb.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()

                Dim ancienne As Image = btnPhoto.BackgroundImage
                btnPhoto.BackgroundImage = thumb
                If ancienne IsNot Nothing Then ancienne.Dispose()
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty

            Catch ex As Exception

                'les images .wmf ne sont pas supportees dans getthumbnail
                'on code provisoirement ainsi cette erreur
                Try
                    ' The fallback skips the thumbnail test. If it fails too, only an error box is
                    ' shown and the previous picture stays.
                    Dim ancienne As Image = btnPhoto.BackgroundImage
                    btnPhoto.BackgroundImage = Image.FromFile(ofdPhoto.FileName)
                    If ancienne IsNot Nothing Then ancienne.Dispose()
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch exp As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try


            End Try

            ' Runs after any confirmed choice, so a new picture can enable saving.
            Design(ConstantesCommunes.EventType.ValueChanged)
        End If

    End Sub


    ''' <summary>
    ''' Each dimension change recomputes the volume text and then runs Design, which also refreshes
    ''' the stocking percentage. The other four dimension handlers below do the same.
    ''' </summary>
    Private Sub TxtLongueurAqua_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLongueurAqua.ValueChanged
        txtVolumeCalcAqua.Text = CalculVolume().ToString
        Design(ConstantesCommunes.EventType.ValueChanged)
    End Sub
    Private Sub TxtLargeurAqua_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLargeurAqua.ValueChanged
        txtVolumeCalcAqua.Text = CalculVolume().ToString
        Design(ConstantesCommunes.EventType.ValueChanged)
    End Sub

    Private Sub TxtHauteurAqua_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHauteurAqua.ValueChanged
        txtVolumeCalcAqua.Text = CalculVolume().ToString
        Design(ConstantesCommunes.EventType.ValueChanged)
    End Sub

    Private Sub TxtDimSuppl1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDimSuppl1.ValueChanged
        txtVolumeCalcAqua.Text = CalculVolume().ToString
        Design(ConstantesCommunes.EventType.ValueChanged)
    End Sub

    Private Sub TxtDimSuppl2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDimSuppl2.ValueChanged
        txtVolumeCalcAqua.Text = CalculVolume().ToString
        Design(ConstantesCommunes.EventType.ValueChanged)
    End Sub

    ''' <summary>
    ''' Computes a volume for the selected shape from the fields that shape shows, dividing the
    ''' result by 1000. No shape, or a selection matching no case, gives 0. Every branch except
    ''' classic and wave rounds to a whole number. A NaN result becomes 0. Incoherent dimensions
    ''' show a warning tooltip on the volume box and return 0.
    ''' </summary>
    Private Function CalculVolume() As Double

        ' The warning is cleared first, so it stays only while the current input is incoherent.
        ToolTip1.SetToolTip(txtVolumeCalcAqua, String.Empty)

        If cbxForme.SelectedItem Is Nothing Then

            Return 0
        Else


            Select Case cbxForme.SelectedItem.ToString
                Case My.Resources.formeClassique, My.Resources.formeVague
                    ' The only unrounded branch: L 100, l 40, h 50 give 100 × 40 × 50 / 1000 =
                    ' 200.
                    Return txtLongueurAqua.Value * txtLargeurAqua.Value * txtHauteurAqua.Value / 1000

                Case My.Resources.formeAngleCirculaire
                    ' A circle of diameter L times the height: L 60, h 50 give π × 3600 / 4 × 50 /
                    ' 1000 = 141.37, rounded to 141.
                    Dim vol As Double = Math.Round(Math.PI * CDbl(txtLongueurAqua.Value) * CDbl(txtLongueurAqua.Value) / 4 * CDbl(txtHauteurAqua.Value) / 1000)
                    If Double.IsNaN(vol) Then
                        ToolTip1.Show(My.Resources.dimensionsIncoherentes, txtVolumeCalcAqua)
                        Return 0

                    Else
                        Return vol
                    End If

                Case My.Resources.formeBombePanoramique
                    Dim h As Double = CDbl(txtHauteurAqua.Value)
                    Dim L As Double = CDbl(txtLongueurAqua.Value)
                    Dim l1 As Double = CDbl(txtDimSuppl1.Value)
                    Dim l2 As Double = CDbl(txtDimSuppl2.Value)
                    ' The second width must exceed the first; equal widths also count as
                    ' incoherent.
                    If l2 <= l1 Then
                        ToolTip1.Show(My.Resources.dimensionsIncoherentes & vbCrLf & "l1 doit être plus petit que l2", txtVolumeCalcAqua)
                        Return 0

                    End If

                    ' a is the bulge depth l2 − l1, and r is the radius of the circle through a
                    ' chord L with that depth: a 10 and L 100 give r = (100 + 2500) / 20 = 130.
                    ' The segment area is added to the rectangle L × l1 before multiplying by h.
                    Dim a = l2 - l1
                    Dim r = (a * a + L * L / 4) / (2 * a)
                    Dim tangence = (2 * Math.PI - 4 * Math.Acos(a / Math.Sqrt(a * a + L * L / 4)))
                    Dim vol = Math.Round((L * l1 + 0.5 * (tangence * r * r - L * (r - a))) * h / 1000)

                    If Double.IsNaN(vol) Then
                        Return 0
                    Else
                        Return vol
                    End If

                Case My.Resources.formeScubabay
                    Dim h As Double = CDbl(txtHauteurAqua.Value)
                    Dim l As Double = CDbl(txtLargeurAqua.Value)
                    Dim l1 As Double = CDbl(txtDimSuppl1.Value)
                    Dim l2 As Double = CDbl(txtDimSuppl2.Value)
                    ' Same rule: the second field labelled L2 must exceed the first, labelled L1.
                    If l2 <= l1 Then
                        ToolTip1.Show(My.Resources.dimensionsIncoherentes & vbCrLf & "L1 doit être plus petit que L2", txtVolumeCalcAqua)
                        Return 0

                    End If

                    ' The rectangle h × l1, the triangle h × a / 2 and a circular segment of
                    ' radius r are summed, then multiplied by the width l.
                    Dim a = l2 - l1
                    Dim tangence = (Math.PI - 2 * Math.Atan(2 * h / a))
                    Dim r = 0.5 * (Math.Sqrt(h * h + a * a / 4) / Math.Sin(tangence / 2))
                    Dim vol = Math.Round((h * l1 + h * a / 2 + r * r * (tangence - Math.Sin(tangence))) * l / 1000)
                    If Double.IsNaN(vol) Then
                        Return 0
                    Else
                        Return vol
                    End If

                Case My.Resources.formeAnglesCoupes
                    Dim h As Double = CDbl(txtHauteurAqua.Value)
                    Dim larg As Double = CDbl(txtLargeurAqua.Value)
                    Dim L2 As Double = CDbl(txtDimSuppl2.Value)
                    Dim L As Double = CDbl(txtLongueurAqua.Value)
                    Dim l1 As Double = CDbl(txtDimSuppl1.Value)

                    ' The variable names differ from the labels. L holds L1 and l1 holds the field
                    ' labelled L2; larg holds l1 and L2 holds the field labelled l2. So the field
                    ' labelled L2 must exceed L1, and l2 must exceed l1.
                    If l1 <= L Then
                        ToolTip1.Show(My.Resources.dimensionsIncoherentes & vbCrLf & "L1 doit être plus petit que L2", txtVolumeCalcAqua)
                        Return 0

                    End If

                    If L2 <= larg Then
                        ToolTip1.Show(My.Resources.dimensionsIncoherentes & vbCrLf & "l1 doit être plus petit que l2", txtVolumeCalcAqua)
                        Return 0
                    End If

                    ' The rectangle larg × l1 plus a trapezoid: L 80, l1 100, larg 40, L2 60, h 50
                    ' give (4000 + 0.5 × 180 × 20) × 50 / 1000 = 290.
                    Dim vol = Math.Round((larg * l1 + 0.5 * (L + l1) * (L2 - larg)) * h / 1000)
                    If Double.IsNaN(vol) Then
                        Return 0
                    Else
                        Return vol
                    End If

                Case My.Resources.formeNanoRecif
                    Dim h As Double = CDbl(txtHauteurAqua.Value)
                    Dim L As Double = CDbl(txtLongueurAqua.Value)
                    Dim l1 As Double = CDbl(txtDimSuppl1.Value)
                    Dim l2 As Double = CDbl(txtDimSuppl2.Value)

                    ' The second width must exceed the first. The segment built on h and a is
                    ' added to h × l1 and h × a / 2, then multiplied by L.
                    If l2 <= l1 Then
                        ToolTip1.Show(My.Resources.dimensionsIncoherentes & vbCrLf & "l1 doit être plus petit que l2", txtVolumeCalcAqua)
                        Return 0
                    End If

                    Dim a = l2 - l1
                    Dim tangence = (Math.PI - 2 * Math.Atan(h / a))
                    Dim r = 0.5 * Math.Sqrt(h * h + a * a) / Math.Sin(tangence / 2)

                    Dim vol = Math.Round((h * l1 + h * a / 2 + 0.5 * r * r * (tangence - Math.Sin(tangence))) * L / 1000)
                    If Double.IsNaN(vol) Then
                        Return 0
                    Else
                        Return vol
                    End If

                Case My.Resources.formeLampe
                    Dim h = CDbl(txtHauteurAqua.Value)
                    Dim L = CDbl(txtLongueurAqua.Value)
                    Dim demiLarg = CDbl(txtLargeurAqua.Value) / 2
                    ' demiLarg plays the bulge depth. L 100 and width 20 give r = (100 + 2500) /
                    ' 20 = 130. A zero width makes r infinite and the product NaN, so the result
                    ' is 0 with no warning.
                    Dim r = (demiLarg * demiLarg + L * L / 4) / (2 * demiLarg)
                    Dim vol = Math.Round(((2 * Math.PI - 4 * Math.Acos(demiLarg / Math.Sqrt(demiLarg * demiLarg + L * L / 4))) * r * r - L * (r - demiLarg)) * h / 1000)
                    If Double.IsNaN(vol) Then
                        Return 0
                    Else
                        Return vol
                    End If


                Case My.Resources.formeAngleTriangulaire
                    Dim h = CDbl(txtHauteurAqua.Value)
                    Dim L = CDbl(txtLongueurAqua.Value)
                    Dim larg = CDbl(txtLargeurAqua.Value)
                    ' Half a box: L 60, l 60, h 50 give 0.5 × 180 = 90.
                    Dim vol = Math.Round(0.5 * (L * larg * h / 1000))
                    If Double.IsNaN(vol) Then
                        Return 0
                    Else
                        Return vol
                    End If

                Case My.Resources.formePolygonal
                    Dim h As Double = CDbl(txtHauteurAqua.Value)
                    Dim d As Double = CDbl(txtDimSuppl2.Value)
                    Dim n As Double = CDbl(txtDimSuppl1.Value)

                    ' n comes from the first extra field and d from the second. A fractional n is
                    ' accepted as long as it is at least 3.
                    If n < 3 Then
                        ToolTip1.Show(My.Resources.dimensionsIncoherentes & vbCrLf & "n doit être supérieur ou égal à 3", txtVolumeCalcAqua)
                        Return 0
                    End If

                    ' Area of a regular n-sided polygon inscribed in a circle of diameter d: n 6,
                    ' d 60, h 50 give 3 × 900 × 0.866 × 50 / 1000 = 116.9, rounded to 117.
                    Dim vol = Math.Round(((n / 2) * (d / 2) * (d / 2) * Math.Sin(2 * Math.PI / n)) * h / 1000)
                    If Double.IsNaN(vol) Then
                        Return 0
                    Else
                        Return vol
                    End If

                Case My.Resources.formeAnglePanoramique
                    Dim h = CDbl(txtHauteurAqua.Value)
                    Dim L = CDbl(txtLongueurAqua.Value)
                    Dim larg = CDbl(txtLargeurAqua.Value)
                    Dim c = CDbl(txtDimSuppl1.Value)
                    ' c must be long enough for the square root. When c² is below (l√2 − L)² / 4,
                    ' the root is NaN, so the warning is shown and 0 is returned.
                    Dim vol = Math.Round(((larg * larg / 2 + (larg * Math.Sqrt(2) + L) / 2 * Math.Sqrt(c * c - (larg * Math.Sqrt(2) - L) * (larg * Math.Sqrt(2) - L) / 4))) * h / 1000)
                    If Double.IsNaN(vol) Then
                        ToolTip1.Show(My.Resources.dimensionsIncoherentes, txtVolumeCalcAqua)
                        Return 0
                    Else
                        Return vol
                    End If


                Case My.Resources.formeCylindrique
                    Dim larg As Double = CDbl(txtLargeurAqua.Value)
                    Dim L As Double = CDbl(txtLongueurAqua.Value)
                    ' The length field holds the diameter and the width field the height: d 40, h
                    ' 60 give π × 400 × 60 / 1000 = 75.4, rounded to 75.
                    Dim vol = Math.Round(Math.PI * (L / 2) * (L / 2) * larg / 1000)
                    If Double.IsNaN(vol) Then
                        Return 0
                    Else
                        Return vol
                    End If


            End Select
        End If
    End Function

    ''' <summary>
    ''' Shared handler for fields with no logic of their own; it only re-runs Design. During Load
    ''' the store combo is also detached and reattached by hand around its data binding.
    ''' </summary>
    Private Sub FieldChanged_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtVolumeCalcBrutAqua.TextChanged, txtPrixAqua.ValueChanged, cbxNotePersoAqua.SelectedIndexChanged, cbxTypeAqua.SelectedIndexChanged, dtpDateMiseEnEauAqua.ValueChanged, cbxMarque.SelectedIndexChanged, cbxMag.SelectedIndexChanged, UcCommentaires.RichtextChanged, UcCommentaires.ToolBarClick, txtVolumeCalcReelAqua.TextChanged, dtpDateAchat.ValueChanged
        Design(ConstantesCommunes.EventType.ValueChanged)
    End Sub

    Public Sub RefreshData(ByVal objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData
    End Sub

#Region "Gestion de la combo forme"
    ''' <summary>
    ''' Lays out the dimension fields for the selected shape. Every label and field first goes back
    ''' to its default row and tab order, hidden and zeroed. Each shape then relabels, moves and
    ''' shows only the fields its CalculVolume branch reads. The group height follows the number of
    ''' visible fields and the controls below are stacked under it. Because values are zeroed,
    ''' changing shape discards entered dimensions.
    ''' </summary>
    Private Sub CbxForme_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbxForme.SelectedIndexChanged
        'On décide d'abord de l'ordre de visibilité ou non des objets
        lblDim1.Location = New System.Drawing.Point(110, 23)
        lblDim2.Location = New System.Drawing.Point(110, 49)
        lblDim3.Location = New System.Drawing.Point(110, 75)
        lblDim4.Location = New System.Drawing.Point(110, 101)
        lblDim5.Location = New System.Drawing.Point(110, 127)

        txtLongueurAqua.Location = New System.Drawing.Point(258, 21)
        txtLargeurAqua.Location = New System.Drawing.Point(258, 47)
        txtHauteurAqua.Location = New System.Drawing.Point(258, 73)
        txtDimSuppl1.Location = New System.Drawing.Point(258, 99)
        txtDimSuppl2.Location = New System.Drawing.Point(258, 125)

        txtLongueurAqua.TabIndex = 1
        txtLargeurAqua.TabIndex = 2
        txtHauteurAqua.TabIndex = 3
        txtDimSuppl1.TabIndex = 4
        txtDimSuppl2.TabIndex = 5

        lblDim1.Visible = False
        txtLongueurAqua.Visible = False
        ' Zeroing fires each field's ValueChanged handler, so the volume and Design run several
        ' times during one shape change.
        txtLongueurAqua.Value = 0

        lblDim2.Visible = False
        txtLargeurAqua.Visible = False
        txtLargeurAqua.Value = 0

        lblDim3.Visible = False
        txtHauteurAqua.Visible = False
        txtHauteurAqua.Value = 0

        lblDim4.Visible = False
        txtDimSuppl1.Visible = False
        txtDimSuppl1.Value = 0

        lblDim5.Visible = False
        txtDimSuppl2.Visible = False
        txtDimSuppl2.Value = 0

        If cbxForme.SelectedItem IsNot Nothing Then

            ToolTipImage.SetToolTip(cbxForme, cbxForme.SelectedItem.ToString)

            Select Case cbxForme.SelectedItem.ToString
                ' These four shapes read only L, l and h at their default rows.
                Case My.Resources.formeClassique, My.Resources.formeVague, My.Resources.formeLampe, My.Resources.formeAngleTriangulaire
                    lblDim1.Text = My.Resources.longueur & " : (L)"
                    lblDim2.Text = My.Resources.largeur & " : (l)"
                    lblDim3.Text = My.Resources.hauteur & " : (h)"
                    lblDim1.Visible = True
                    txtLongueurAqua.Visible = True
                    lblDim2.Visible = True
                    txtLargeurAqua.Visible = True
                    lblDim3.Visible = True
                    txtHauteurAqua.Visible = True

                Case My.Resources.formeBombePanoramique, My.Resources.formeNanoRecif
                    lblDim1.Text = My.Resources.longueur & " : (L)"
                    lblDim3.Text = My.Resources.hauteur & " : (h)"
                    lblDim4.Text = My.Resources.largeur & "1 : (l1)"
                    lblDim5.Text = My.Resources.largeur & "2 : (l2)"

                    ' Widths l1 and l2 move into rows two and three and the height into row four.
                    ' The order on screen is L, l1, l2, h, and the tab order matches.
                    lblDim4.Location = New System.Drawing.Point(110, 49)
                    lblDim5.Location = New System.Drawing.Point(110, 75)
                    lblDim3.Location = New System.Drawing.Point(110, 101)

                    txtDimSuppl1.Location = New System.Drawing.Point(258, 47)
                    txtDimSuppl2.Location = New System.Drawing.Point(258, 73)
                    txtHauteurAqua.Location = New System.Drawing.Point(258, 99)

                    txtLongueurAqua.TabIndex = 1
                    txtDimSuppl1.TabIndex = 2
                    txtDimSuppl2.TabIndex = 3
                    txtHauteurAqua.TabIndex = 4

                    lblDim1.Visible = True
                    txtLongueurAqua.Visible = True
                    lblDim3.Visible = True
                    txtHauteurAqua.Visible = True
                    lblDim4.Visible = True
                    txtDimSuppl1.Visible = True
                    lblDim5.Visible = True
                    txtDimSuppl2.Visible = True
                Case My.Resources.formeScubabay

                    lblDim2.Text = My.Resources.largeur & " : (l)"
                    lblDim3.Text = My.Resources.hauteur & " : (h)"
                    lblDim4.Text = My.Resources.longueur & "1 : (L1)"
                    lblDim5.Text = My.Resources.longueur & "2 : (L2)"

                    ' L1 and L2 take the first two rows, then l and h. The length field stays
                    ' hidden.
                    lblDim4.Location = New System.Drawing.Point(110, 23)
                    lblDim5.Location = New System.Drawing.Point(110, 49)
                    lblDim2.Location = New System.Drawing.Point(110, 75)
                    lblDim3.Location = New System.Drawing.Point(110, 101)

                    txtDimSuppl1.Location = New System.Drawing.Point(258, 21)
                    txtDimSuppl2.Location = New System.Drawing.Point(258, 47)
                    txtLargeurAqua.Location = New System.Drawing.Point(258, 73)
                    txtHauteurAqua.Location = New System.Drawing.Point(258, 99)

                    txtDimSuppl1.TabIndex = 1
                    txtDimSuppl2.TabIndex = 2
                    txtLargeurAqua.TabIndex = 3
                    txtHauteurAqua.TabIndex = 4

                    lblDim2.Visible = True
                    txtLargeurAqua.Visible = True
                    lblDim3.Visible = True
                    txtHauteurAqua.Visible = True
                    lblDim4.Visible = True
                    txtDimSuppl1.Visible = True
                    lblDim5.Visible = True
                    txtDimSuppl2.Visible = True

                Case My.Resources.formeAnglesCoupes

                    lblDim1.Text = My.Resources.longueur & "1 : (L1)"
                    lblDim2.Text = My.Resources.largeur & "1 : (l1)"
                    lblDim3.Text = My.Resources.hauteur & " : (h)"
                    lblDim4.Text = My.Resources.longueur & "2 : (L2)"
                    lblDim5.Text = My.Resources.largeur & "2 : (l2)"

                    ' Only L2 and l1 swap rows, giving L1, L2, h, l1, l2 from top to bottom, with
                    ' the tab order following.
                    lblDim4.Location = New System.Drawing.Point(110, 49)
                    lblDim2.Location = New System.Drawing.Point(110, 101)

                    txtDimSuppl1.Location = New System.Drawing.Point(258, 47)
                    txtLargeurAqua.Location = New System.Drawing.Point(258, 99)

                    txtLongueurAqua.TabIndex = 1
                    txtLargeurAqua.TabIndex = 4
                    txtHauteurAqua.TabIndex = 3
                    txtDimSuppl1.TabIndex = 2
                    txtDimSuppl2.TabIndex = 5

                    lblDim1.Visible = True
                    txtLongueurAqua.Visible = True
                    lblDim2.Visible = True
                    txtLargeurAqua.Visible = True
                    lblDim3.Visible = True
                    txtHauteurAqua.Visible = True
                    lblDim4.Visible = True
                    txtDimSuppl1.Visible = True
                    lblDim5.Visible = True
                    txtDimSuppl2.Visible = True

                Case My.Resources.formePolygonal
                    lblDim3.Text = My.Resources.hauteur & " : (h)"
                    lblDim4.Text = My.Resources.faces & " : (n)"
                    lblDim5.Text = My.Resources.diametre & " : (d)"

                    ' n and d take the first two rows. The height keeps its default third row.
                    lblDim4.Location = New System.Drawing.Point(110, 23)
                    lblDim5.Location = New System.Drawing.Point(110, 49)

                    txtDimSuppl1.Location = New System.Drawing.Point(258, 21)
                    txtDimSuppl2.Location = New System.Drawing.Point(258, 47)

                    txtHauteurAqua.TabIndex = 3
                    txtDimSuppl1.TabIndex = 1
                    txtDimSuppl2.TabIndex = 2

                    lblDim3.Visible = True
                    txtHauteurAqua.Visible = True
                    lblDim4.Visible = True
                    txtDimSuppl1.Visible = True
                    lblDim5.Visible = True
                    txtDimSuppl2.Visible = True

                Case My.Resources.formeAngleCirculaire
                    lblDim1.Text = My.Resources.longueur & " : (L)"
                    lblDim3.Text = My.Resources.hauteur & " : (h)"

                    ' The height moves up to the second row, so the two visible fields sit
                    ' together.
                    lblDim3.Location = New System.Drawing.Point(110, 49)
                    txtHauteurAqua.Location = New System.Drawing.Point(258, 47)

                    txtLongueurAqua.TabIndex = 1
                    txtHauteurAqua.TabIndex = 2

                    lblDim1.Visible = True
                    txtLongueurAqua.Visible = True
                    lblDim3.Visible = True
                    txtHauteurAqua.Visible = True
                ' Default rows are kept. Four fields show and the second extra field stays hidden.
                Case My.Resources.formeAnglePanoramique
                    lblDim1.Text = My.Resources.longueur & " : (L)"
                    lblDim2.Text = My.Resources.largeur & " : (l)"
                    lblDim3.Text = My.Resources.hauteur & " : (h)"
                    lblDim4.Text = My.Resources.cote & " : (c)"

                    txtLongueurAqua.TabIndex = 1
                    txtLargeurAqua.TabIndex = 2
                    txtHauteurAqua.TabIndex = 3
                    txtDimSuppl1.TabIndex = 4
                    txtDimSuppl2.TabIndex = 5

                    lblDim1.Visible = True
                    txtLongueurAqua.Visible = True
                    lblDim2.Visible = True
                    txtLargeurAqua.Visible = True
                    lblDim3.Visible = True
                    txtHauteurAqua.Visible = True
                    lblDim4.Visible = True
                    txtDimSuppl1.Visible = True

                Case My.Resources.formeCylindrique
                    ' The cylinder reuses the length field for the diameter and the width field
                    ' for the height, matching CalculVolume.
                    lblDim1.Text = My.Resources.diametre & " : (d)"
                    lblDim2.Text = My.Resources.hauteur & " : (h)"

                    txtLongueurAqua.TabIndex = 1
                    txtLargeurAqua.TabIndex = 2

                    lblDim1.Visible = True
                    txtLongueurAqua.Visible = True
                    lblDim2.Visible = True
                    txtLargeurAqua.Visible = True
            End Select
        End If

#Region "Réajustement des ctrukes de dimension"
        ' The count of visible fields picks the group height. The classic shape shows 3 fields and
        ' gets 100; five fields get 153; no shape gets 28.
        Dim nbDimVisible As Integer = 0
        If txtLongueurAqua.Visible Then nbDimVisible += 1
        If txtLargeurAqua.Visible Then nbDimVisible += 1
        If txtHauteurAqua.Visible Then nbDimVisible += 1
        If txtDimSuppl1.Visible Then nbDimVisible += 1
        If txtDimSuppl2.Visible Then nbDimVisible += 1

        Select Case nbDimVisible
            Case 0
                gbxDimensions.Height = 28
            Case 1
                gbxDimensions.Height = 50
            Case 2
                gbxDimensions.Height = 75
            Case 3
                gbxDimensions.Height = 100
            Case 4
                gbxDimensions.Height = 125
            Case 5
                gbxDimensions.Height = 153
        End Select

        ' The volume box, comments and buttons are stacked 6 pixels (9 for the label) under the
        ' previous control. The form height ends 67 pixels below the buttons.
        gbxVolume.Top = gbxDimensions.Location.Y + gbxDimensions.Height + 6
        lblCommentaires.Top = gbxVolume.Location.Y + gbxVolume.Height + 9
        UcCommentaires.Top = gbxVolume.Location.Y + gbxVolume.Height + 6
        btnEnregistrer.Top = UcCommentaires.Location.Y + UcCommentaires.Height + 6
        btnQuitter.Top = UcCommentaires.Location.Y + UcCommentaires.Height + 6
        Me.Height = btnQuitter.Location.Y + btnQuitter.Height + 67

#End Region

        ' Computed on the freshly zeroed fields, so the result is 0 for every shape right after
        ' the reset.
        txtVolumeCalcAqua.Text = CalculVolume().ToString
        ' The preview appears only after loading, to the right of the combo at half its height,
        ' for 3.5 seconds.
        If cbxForme.SelectedItem IsNot Nothing AndAlso loaded = True Then
            ToolTipImage.Hide(cbxForme)
            ToolTipImage.Show(cbxForme.SelectedItem.ToString, cbxForme, cbxForme.Width, cbxForme.Height \ 2, 3500)
        End If

        Design(ConstantesCommunes.EventType.ValueChanged)
    End Sub
    Private Sub GbxDimensions_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles gbxDimensions.Enter

    End Sub

    ''' <summary>
    ''' Draws the shape preview tooltip. The shape name is centred in red in a strip 50 pixels
    ''' narrower than the tip, then the preview image is drawn at (1, 20) below it. The image is
    ''' chosen by comparing the selected item, not the tooltip text, with each shape resource.
    ''' </summary>
    Private Sub ToolTipImage_Draw(ByVal sender As Object, ByVal e As DrawToolTipEventArgs) Handles ToolTipImage.Draw

        e.DrawBackground()
        e.DrawBorder()

        'image
        Using sf As New StringFormat()
            sf.Alignment = StringAlignment.Center
            sf.LineAlignment = StringAlignment.Near


            'dessine le texte
            Dim r As New Rectangle(10, 0, e.Bounds.Width - 50, e.Bounds.Height)
            e.Graphics.DrawString(e.ToolTipText, e.Font, Brushes.Red, r, sf)

        End Using
        If cbxForme.SelectedItem IsNot Nothing Then

            Select Case cbxForme.SelectedItem.ToString
                Case My.Resources.formeClassique
                    e.Graphics.DrawImage(My.Resources.formeClassique1, 1, 20)
                Case My.Resources.formeVague
                    e.Graphics.DrawImage(My.Resources.formeVague1, 1, 20)
                Case My.Resources.formeLampe
                    e.Graphics.DrawImage(My.Resources.formeLampe1, 1, 20)
                Case My.Resources.formeAngleTriangulaire
                    e.Graphics.DrawImage(My.Resources.formeAngleTriangulaire1, 1, 20)
                Case My.Resources.formeBombePanoramique
                    e.Graphics.DrawImage(My.Resources.formeBombePanoramique1, 1, 20)
                Case My.Resources.formeNanoRecif
                    e.Graphics.DrawImage(My.Resources.formeNanoRecif1, 1, 20)
                Case My.Resources.formeScubabay
                    e.Graphics.DrawImage(My.Resources.formeScubabay1, 1, 20)
                Case My.Resources.formeAnglesCoupes
                    e.Graphics.DrawImage(My.Resources.formeAnglesCoupes1, 1, 20)
                Case My.Resources.formePolygonal
                    e.Graphics.DrawImage(My.Resources.formePolygonal1, 1, 20)
                Case My.Resources.formeAngleCirculaire
                    e.Graphics.DrawImage(My.Resources.formeAngleCirculaire1, 1, 20)
                Case My.Resources.formeAnglePanoramique
                    e.Graphics.DrawImage(My.Resources.formeAnglePanoramique1, 1, 20)
                Case My.Resources.formeCylindrique
                    e.Graphics.DrawImage(My.Resources.formeCylindrique1, 1, 20)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Sizes the tooltip to the preview image, adding 4 pixels of width and 24 of height for the
    ''' text line, with a minimum height of 50. A 200 × 150 image gives a 204 × 174 tip. With no
    ''' matching shape, the default size plus the same padding is used.
    ''' </summary>
    Private Sub ToolTipImage_Popup(ByVal sender As Object, ByVal e As PopupEventArgs) Handles ToolTipImage.Popup

        Dim iwidth = e.ToolTipSize.Width
        Dim iheight = e.ToolTipSize.Height

        If cbxForme.SelectedItem IsNot Nothing Then

            Select Case cbxForme.SelectedItem.ToString
                Case My.Resources.formeClassique
                    iwidth = My.Resources.formeClassique1.Width
                    iheight = My.Resources.formeClassique1.Height
                Case My.Resources.formeVague
                    iwidth = My.Resources.formeVague1.Width
                    iheight = My.Resources.formeVague1.Height
                Case My.Resources.formeLampe
                    iwidth = My.Resources.formeLampe1.Width
                    iheight = My.Resources.formeLampe1.Height
                Case My.Resources.formeAngleTriangulaire
                    iwidth = My.Resources.formeAngleTriangulaire1.Width
                    iheight = My.Resources.formeAngleTriangulaire1.Height
                Case My.Resources.formeBombePanoramique
                    iwidth = My.Resources.formeBombePanoramique1.Width
                    iheight = My.Resources.formeBombePanoramique1.Height
                Case My.Resources.formeNanoRecif
                    iwidth = My.Resources.formeNanoRecif1.Width
                    iheight = My.Resources.formeNanoRecif1.Height
                Case My.Resources.formeScubabay
                    iwidth = My.Resources.formeScubabay1.Width
                    iheight = My.Resources.formeScubabay1.Height
                Case My.Resources.formeAnglesCoupes
                    iwidth = My.Resources.formeAnglesCoupes1.Width
                    iheight = My.Resources.formeAnglesCoupes1.Height
                Case My.Resources.formePolygonal
                    iwidth = My.Resources.formePolygonal1.Width
                    iheight = My.Resources.formePolygonal1.Height
                Case My.Resources.formeAngleCirculaire
                    iwidth = My.Resources.formeAngleCirculaire1.Width
                    iheight = My.Resources.formeAngleCirculaire1.Height
                Case My.Resources.formeAnglePanoramique
                    iwidth = My.Resources.formeAnglePanoramique1.Width
                    iheight = My.Resources.formeAnglePanoramique1.Height
                Case My.Resources.formeCylindrique
                    iwidth = My.Resources.formeCylindrique1.Width
                    iheight = My.Resources.formeCylindrique1.Height

            End Select

        End If

        ' Add padding.
        iwidth += 4
        iheight += 24
        If iheight < 50 Then iheight = 50
        e.ToolTipSize = New Size(iwidth, iheight)


    End Sub

#End Region

   
    ''' <summary>
    ''' Shows the store list as a modal dialog, then rebinds the store combo so added or renamed
    ''' stores appear. The earlier selection is restored by id, or 0 when nothing was selected. The
    ''' default instance is closed first; after the dialog it is disposed and set to Nothing, so the
    ''' next access builds a fresh one. The handler is not detached here, so rebinding also runs
    ''' Design.
    ''' </summary>
    Private Sub BtnMagasin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMagasin.Click
        Dim magasinPrecedent As Integer = 0

        If cbxMag.SelectedValue IsNot Nothing Then
            magasinPrecedent = cbxMag.SelectedValue
        End If


        frmMagasinListe.Close()
        frmMagasinListe.ShowDialog()
        frmMagasinListe.Dispose()
        My.Forms.frmMagasinListe = Nothing
        cbxMag.DataSource = FonctionsPrideLio.GetMagasinTrieeFavorisNom()
        cbxMag.DisplayMember = "nom"
        cbxMag.ValueMember = "numIdMag"
        cbxMag.SelectedValue = magasinPrecedent
    End Sub

    ' handles the HelpRequested event
    Private Sub FrmAquaDetail_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        ' F1 passes the "Aquariums" topic and an empty second argument to ExecuteShellWiki.
        FonctionsCommunes.ExecuteShellWiki("Aquariums", String.Empty)
    End Sub

End Class
