' Keeps the main window's tab strip in step with the active rows of the Aquarium table, draws
' count badges onto the toolbar icons, and opens the news dialog. MiseAJourCompteurs drives the
' work: it reconciles the tabs against the active aquariums, refreshes the selected tab, saves the
' tab order, then gives each toolbar button its caption and a badge from AddIcon. Each tab hosts a
' FrmRecapitulatif whose inputValeur holds an aquarium's numIdAqua. Most counts are filtered on
' the selected tab's inputValeur, so the current tab selection decides what every per-aquarium
' badge shows.
Imports System.Drawing.Imaging
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.ConstantesCommunes
Imports System.Runtime.InteropServices
Imports Obmetor.Common
Imports DalmeNia
Imports PrideLio.ConstantesPrideLio

Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns a new 48x48 bitmap: the source image stretched to fill it, with the number written
    ''' inside a sky-blue, black-outlined ellipse in the bottom-right corner. The caller owns the
    ''' returned bitmap; every temporary GDI object used to build it is released in the Finally
    ''' block.
    ''' </summary>
    Public Function AddIcon(ByVal image As System.Drawing.Image, ByVal number As Integer) As System.Drawing.Image

        ' Every badge position is measured from this size; the badge always starts at y = 48 - 16
        ' = 32 and is 15 pixels high.
        Const TAILLE_IMAGE As Integer = 48
        Dim bmp As Bitmap = New Bitmap(TAILLE_IMAGE, TAILLE_IMAGE)
        Dim gfx As Graphics = Graphics.FromImage(bmp)
        Dim verte As Brush = Brushes.SkyBlue
        Dim noir As Pen = Pens.Black
        Dim textbrush As Color = Color.Black
        Dim Icone As Icon = Nothing
        Dim brosseTexte As New SolidBrush(textbrush)
        Dim police8 As New Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Dim police7 As New Font("Arial", 7, System.Drawing.FontStyle.Bold)
        Try

            With gfx

                .TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixel
                .DrawImage(image, 0, 0, TAILLE_IMAGE, TAILLE_IMAGE)
                .SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality
                .TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
                .CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighQuality

                ' The badge widens and moves left as the digit count grows, so wider numbers stay
                ' inside the image. For example, 250 falls into the 999 case: the ellipse starts
                ' at x = 48 - 16 - 7 = 25 and is 22 wide, and the text is drawn at (27, 35). Zero
                ' and negative values use the first case.
                Select Case number
                    ' One digit fits a 15x15 circle at (32, 32) in the 8-point font. Two digits
                    ' use the 7-point font, nudged 2 pixels down.
                    Case Is <= 9
                        .FillEllipse(verte, TAILLE_IMAGE - 16, TAILLE_IMAGE - 16, 15, 15)
                        .DrawEllipse(noir, TAILLE_IMAGE - 16, TAILLE_IMAGE - 16, 15, 15)
                        .DrawString(number.ToString, police8, brosseTexte, TAILLE_IMAGE - 16 + 3, TAILLE_IMAGE - 16 + 1)
                    Case Is <= 99
                        .FillEllipse(verte, TAILLE_IMAGE - 16, TAILLE_IMAGE - 16, 15, 15)
                        .DrawEllipse(noir, TAILLE_IMAGE - 16, TAILLE_IMAGE - 16, 15, 15)
                        .DrawString(number.ToString, police7, brosseTexte, TAILLE_IMAGE - 16 + 1, TAILLE_IMAGE - 16 + 3)
                    Case Is <= 999
                        .FillEllipse(verte, TAILLE_IMAGE - 16 - 7, TAILLE_IMAGE - 16, 22, 15)
                        .DrawEllipse(noir, TAILLE_IMAGE - 16 - 7, TAILLE_IMAGE - 16, 22, 15)
                        .DrawString(number.ToString, police7, brosseTexte, TAILLE_IMAGE - 16 - 5, TAILLE_IMAGE - 16 + 3)
                    Case Is <= 9999
                        .FillEllipse(verte, TAILLE_IMAGE - 16 - 10, TAILLE_IMAGE - 16, 25, 15)
                        .DrawEllipse(noir, TAILLE_IMAGE - 16 - 10, TAILLE_IMAGE - 16, 25, 15)
                        .DrawString(number.ToString, police7, brosseTexte, TAILLE_IMAGE - 16 - 9, TAILLE_IMAGE - 16 + 3)
                    ' Five or more digits use the widest ellipse, 28 pixels starting at x = 19.
                    ' Its right edge stays at 47, just inside the image.
                    Case Else
                        .FillEllipse(verte, TAILLE_IMAGE - 16 - 13, TAILLE_IMAGE - 16, 28, 15)
                        .DrawEllipse(noir, TAILLE_IMAGE - 16 - 13, TAILLE_IMAGE - 16, 28, 15)
                        .DrawString(number.ToString, police7, brosseTexte, TAILLE_IMAGE - 16 - 12, TAILLE_IMAGE - 16 + 3)
                End Select
            End With
            ' GetHicon creates a native icon handle from the drawing. ToBitmap then copies it into
            ' a managed bitmap that is independent of bmp and of the handle, so both can be
            ' released in the Finally block.
            Icone = Icon.FromHandle(bmp.GetHicon)
            AddIcon = Icone.ToBitmap

        Finally

            brosseTexte.Dispose()
            police8.Dispose()
            police7.Dispose()

            ' The native handle from GetHicon is freed with DestroyIcon only when IsMonoExec
            ' reports false.
            If Not IsMonoExec() Then
                If Icone IsNot Nothing Then
                    DestroyIcon(Icone.Handle)
                End If
            End If

            Icone.Dispose()
            Icone = Nothing
            ' Brushes.SkyBlue and Pens.Black are shared system objects, so they are only dropped
            ' here, not disposed.
            verte = Nothing
            noir = Nothing

            ' The Graphics is disposed before the bitmap it draws on.
            gfx.Dispose()
            gfx = Nothing

            bmp.Dispose()
            bmp = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Rebuilds the tab strip and all toolbar counters from the current data. Call it after any
    ''' change to aquariums or their contents. Tab titles are refreshed first, then missing active
    ''' aquariums get a tab, then tabs of aquariums that are no longer active are removed. Only
    ''' after that are the detail view, the saved tab order and the badges updated, because the
    ''' badges read the final selected tab.
    ''' </summary>
    Public Sub MiseAJourCompteurs()

        Dim Resultat As DataRow() = Nothing

        'Pour éviter de faire un refresh de l'affichage pour chaque appel d'onglet
        RemoveHandler MdiTabControl.SelectedTabChanged, AddressOf MdiTabControl_SelectedTabChanged

        'Mise à jour des noms si modifiés
        '################################
        For Each LeTab As MdiTabPage In MdiTabControl.TabPages
            ' Looks up the tab's aquarium among the active rows. If it is absent, the title is
            ' left alone here and the tab is removed further down.
            Resultat = Bdd1.Aquarium.Select("statut ='Actif' and numIdAqua='" & CType(LeTab.Form, FrmRecapitulatif).inputValeur & "'")

            If Resultat.Length = 0 Then
                'Rien a faire
            Else
                'Met à jour si modifié
                LeTab.Form.Text = Resultat(0)("nom").ToString
            End If
        Next

        '################################

        'Mise à jour de la liste des Tab à afficher
        Dim blnOk As Boolean = False
        Dim LeFormRecap As FrmRecapitulatif = Nothing
        ' Every active aquarium is matched against the existing tabs by numIdAqua. This check
        ' stops a second tab from being opened for the same aquarium when the method runs again.
        For Each LaLigneAquariumActif As DataRow In Bdd1.Aquarium.Select("statut ='Actif'")
            blnOk = False
            For Each LeTab As MdiTabPage In MdiTabControl.TabPages
                If LaLigneAquariumActif("numIdAqua").ToString = CType(LeTab.Form, FrmRecapitulatif).inputValeur Then
                    blnOk = True
                    Exit For
                End If
            Next

            'On ajoute un TAB uniquement un Aquarium Actif
            If Not blnOk Then

                ' Each new tab hosts a read-only recap form bound to the aquarium's numIdAqua and
                ' titled with its name.
                LeFormRecap = New FrmRecapitulatif
                LeFormRecap.Dock = DockStyle.Fill
                LeFormRecap.BringToFront()
                LeFormRecap.inputModeOuverture = MODE_VISUALISATION
                LeFormRecap.inputValeur = LaLigneAquariumActif("numIdAqua").ToString
                LeFormRecap.Text = LaLigneAquariumActif("nom").ToString
                MdiTabControl.TabPages.Add(LeFormRecap)
                ' The tab page is fetched by its form so its Dragging event can be wired. The
                ' handler is detached again when the tab is removed below.
                AddHandler MdiTabControl.TabPages(LeFormRecap).Dragging, AddressOf TabPage_Dragging 'on ajoute une méthode pour ce nouveau tab

                LeFormRecap = Nothing
            End If
        Next

        'On n'affiche pas les aquarium inactif via le tableau de bord
        '############################################################
        Dim LstTabACloturer As New List(Of MdiTabPage)

        ' Tabs are only collected here and removed in the next loop, because removing items from
        ' TabPages while For Each walks it would break the enumeration.
        LstTabACloturer.Clear()

        For Each LeTab As MdiTabPage In MdiTabControl.TabPages
            ' A tab is marked for closing when no active row has its numIdAqua, for example after
            ' its aquarium was set inactive or deleted.
            If Bdd1.Aquarium.Select("numIdAqua=" & CType(LeTab.Form, FrmRecapitulatif).inputValeur & " and statut ='Actif'").Length = 0 Then
                'Ajout à la liste d'attente des tabs à cloturer
                LstTabACloturer.Add(LeTab)
            End If
        Next

        'Fermeture des tabs déjà présent
        '################################
        For Each LeTabACloturer As MdiTabPage In LstTabACloturer
            MdiTabControl.TabPages.Remove(LeTabACloturer)
            RemoveHandler LeTabACloturer.Dragging, AddressOf TabPage_Dragging 'on retire la méthode pour le tab
        Next
        LstTabACloturer = Nothing

        For Each LeTab As MdiTabPage In MdiTabControl.TabPages
            ' Tabs here follow the data, so users cannot close them by hand.
            LeTab.CloseButtonVisible = False
        Next

        ' The selection-change handler is detached during the rebuild, so the selected tab's
        ' detail is refreshed once here instead.
        If MdiTabControl.TabPages.SelectedTab IsNot Nothing Then
            CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).AfficheDetail()
        End If

        ' The handler is reattached only after the tab set is final, so selection changes caused
        ' by adding or removing tabs above did not trigger it.
        AddHandler MdiTabControl.SelectedTabChanged, AddressOf MdiTabControl_SelectedTabChanged

        'Enregistre l'ordre des Tabs (utile si un aquarium est remonté, les autres tabs restent dans le bon ordre affichés)
        SaveOrderTabPages()

        'Mise à jour des menus
        '##########################################

        tsListeAqua.Text = MajusculePremierCaractere(My.Resources.Resources.aquariumPluriel)
        Try
            ' The badge shows the number of active aquariums across all of them. If drawing or the
            ' count fails, the Catch falls back to the plain icon, and every counter below does
            ' the same.
            tsListeAqua.Image = AddIcon(My.Resources.Resources.aquariums, Bdd1.Aquarium.Select("statut ='Actif'").Length)
        Catch ex As Exception
            tsListeAqua.Image = My.Resources.Resources.aquariums
        End Try

        tsListeMateriel.Text = MajusculePremierCaractere(My.Resources.Resources.materielPluriel)
        Try
            ' With no tab selected there is no aquarium to count for, so the plain icon is shown
            ' without a badge.
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsListeMateriel.Image = My.Resources.Resources.materiels
            Else
                ' Counts active equipment rows whose numIdAqua equals the selected tab's
                ' inputValeur. The counters below use the same pattern for their own tables.
                tsListeMateriel.Image = AddIcon(My.Resources.Resources.materiels, Bdd1.Materiel.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If
        Catch ex As Exception
            tsListeMateriel.Image = My.Resources.Resources.materiels
        End Try

        tsListeProduits.Text = MajusculePremierCaractere(My.Resources.Resources.produitPluriel)
        Try
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsListeProduits.Image = My.Resources.Resources.Produits
            Else
                tsListeProduits.Image = AddIcon(My.Resources.Resources.Produits, Bdd1.Produit.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If
        Catch ex As Exception
            tsListeProduits.Image = My.Resources.Resources.Produits
        End Try

        tsListePoissons.Text = MajusculePremierCaractere(My.Resources.Resources.poissonPluriel)
        Try
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsListePoissons.Image = My.Resources.Resources.poissons
            Else
                tsListePoissons.Image = AddIcon(My.Resources.Resources.poissons, Bdd1.Poisson.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If
        Catch ex As Exception
            tsListePoissons.Image = My.Resources.Resources.poissons
        End Try

        tsListePlantes.Text = MajusculePremierCaractere(My.Resources.Resources.plantePluriel)
        Try
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsListePlantes.Image = My.Resources.Resources.plantes
            Else
                tsListePlantes.Image = AddIcon(My.Resources.Resources.plantes, Bdd1.Plante.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If
        Catch ex As Exception
            tsListePlantes.Image = My.Resources.Resources.plantes
        End Try

        tsListeDecorations.Text = MajusculePremierCaractere(My.Resources.Resources.DecorationPluriel)
        Try
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsListeDecorations.Image = My.Resources.Resources.decoration
            Else
                tsListeDecorations.Image = AddIcon(My.Resources.Resources.decoration, Bdd1.Decoration.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If
        Catch ex As Exception
            tsListeDecorations.Image = My.Resources.Resources.decoration
        End Try

        tsListeAxolotls.Text = MajusculePremierCaractere(My.Resources.Resources.axolotlPluriel)
        Try
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsListeAxolotls.Image = My.Resources.Resources.axolotls
            Else
                tsListeAxolotls.Image = AddIcon(My.Resources.Resources.axolotls, Bdd1.Axolotl.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If
        Catch ex As Exception
            tsListeAxolotls.Image = My.Resources.Resources.axolotls
        End Try

        ' The coral and marine-invertebrate buttons start hidden. They become visible only when a
        ' tab is selected and its aquarium's type matches the sea-water label passed through
        ' TypeAquaEnFrancais.
        tsListeCoraux.Visible = False
        tsListeInvertebresMarins.Visible = False
        If MdiTabControl.TabPages.SelectedTab IsNot Nothing Then

            ' The type is compared against TypeAquaEnFrancais of the resource text, so the match
            ' does not depend on the language the resource is shown in.
            If Bdd1.Aquarium.Select("type='" & TypeAquaEnFrancais(My.Resources.Resources.aquaEauDeMer) & "' and statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length >= 1 Then
                tsListeCoraux.Visible = True
                tsListeCoraux.Text = MajusculePremierCaractere(My.Resources.Resources.corauxPluriel)
                Try
                    If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                        tsListeCoraux.Image = My.Resources.Resources.coraux
                    Else
                        tsListeCoraux.Image = AddIcon(My.Resources.Resources.coraux, Bdd1.Coraux.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
                    End If
                Catch ex As Exception
                    tsListeCoraux.Image = My.Resources.Resources.coraux
                End Try

                tsListeInvertebresMarins.Visible = True
                tsListeInvertebresMarins.Text = MajusculePremierCaractere(My.Resources.Resources.invertebrePluriel)
                Try
                    If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                        tsListeInvertebresMarins.Image = My.Resources.Resources.invertebresMarins
                    Else
                        tsListeInvertebresMarins.Image = AddIcon(My.Resources.Resources.invertebresMarins, Bdd1.Invertebre.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
                    End If
                Catch ex As Exception
                    tsListeInvertebresMarins.Image = My.Resources.Resources.invertebresMarins
                End Try
            Else
                tsListeCoraux.Visible = False
                tsListeInvertebresMarins.Visible = False
            End If
        End If

        ' Unlike the toolbar buttons above, the coral and invertebrate menu items depend on
        ' whether any active aquarium is sea-water, not on the selected tab.
        If Bdd1.Aquarium.Select("type='" & TypeAquaEnFrancais(My.Resources.Resources.aquaEauDeMer) & "' and statut ='Actif'").Length >= 1 Then
            AjouterCorauxToolStripMenuItem.Visible = True
            ModifierCorauxToolStripMenuItem.Visible = True
            InventaireCorauxToolStripMenuItem.Visible = True

            AjouterInvertebreMarinToolStripMenuItem.Visible = True
            ModifierInvertebreMarinToolStripMenuItem.Visible = True
            InventaireInvertebresToolStripMenuItem.Visible = True
        Else
            AjouterCorauxToolStripMenuItem.Visible = False
            ModifierCorauxToolStripMenuItem.Visible = False
            InventaireCorauxToolStripMenuItem.Visible = False

            AjouterInvertebreMarinToolStripMenuItem.Visible = False
            ModifierInvertebreMarinToolStripMenuItem.Visible = False
            InventaireInvertebresToolStripMenuItem.Visible = False
        End If

        tsListeEscargots.Text = MajusculePremierCaractere(My.Resources.Resources.escargotPluriel)
        Try
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsListeEscargots.Image = My.Resources.Resources.escargots
            Else
                tsListeEscargots.Image = AddIcon(My.Resources.Resources.escargots, Bdd1.Escargot.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If

        Catch ex As Exception
            tsListeEscargots.Image = My.Resources.Resources.escargots
        End Try

        tsListeCrustaces.Text = MajusculePremierCaractere(My.Resources.Resources.crustacePluriel)
        Try
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsListeCrustaces.Image = My.Resources.Resources.crevettes
            Else
                tsListeCrustaces.Image = AddIcon(My.Resources.Resources.crevettes, Bdd1.Crustace.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If
        Catch ex As Exception
            tsListeCrustaces.Image = My.Resources.Resources.crevettes
        End Try

        tsListeEntretien.Text = MajusculePremierCaractere(My.Resources.Resources.entretienPluriel)
        Try
            ' Maintenance counts every row with status 'A faire' across all aquariums, whatever
            ' tab is selected.
            tsListeEntretien.Image = AddIcon(My.Resources.Resources.entretiens, Bdd1.Entretien.Select("statut ='A faire'").Length)
        Catch ex As Exception
            tsListeEntretien.Image = My.Resources.Resources.entretiens
        End Try

        tsListeMarque.Text = MajusculePremierCaractere(My.Resources.Resources.marquePluriel)
        Try
            ' Brands are counted across all aquariums. The count takes every row whose status is
            ' neither 'Inactif' nor blank, so any other status value counts. Shops below use the
            ' same rule.
            tsListeMarque.Image = AddIcon(My.Resources.Resources.marques, Bdd1.Marque.Select("statut<>'Inactif' and statut<>'" & String.Empty & "'").Length)
        Catch ex As Exception
            tsListeMarque.Image = My.Resources.Resources.marques
        End Try

        tsListeMagasin.Text = MajusculePremierCaractere(My.Resources.Resources.magasinPluriel)
        Try
            tsListeMagasin.Image = AddIcon(My.Resources.Resources.magasins, Bdd1.Magasin.Select("statut<>'Inactif' and statut<>'" & String.Empty & "'").Length)
        Catch ex As Exception
            tsListeMagasin.Image = My.Resources.Resources.magasins
        End Try

        tsListeAlevin.Text = MajusculePremierCaractere(My.Resources.Resources.alevinPluriel)
        Try
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsListeAlevin.Image = My.Resources.Resources.alevins
            Else
                tsListeAlevin.Image = AddIcon(My.Resources.Resources.alevins, Bdd1.Alevin.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If
        Catch ex As Exception
            tsListeAlevin.Image = My.Resources.Resources.alevins
        End Try

        ' The photo button keeps its existing caption; only its badge is refreshed, from the
        ' selected aquarium's active slideshow rows.
        Try
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsListePhotos.Image = My.Resources.Resources.film128
            Else
                tsListePhotos.Image = AddIcon(My.Resources.Resources.film128, Bdd1.DiaporamaAqua.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If

        Catch ex As Exception
            tsListePhotos.Image = My.Resources.Resources.film128
        End Try

        tsListeReproduction.Text = MajusculePremierCaractere(My.Resources.Resources.reproductionPluriel)
        Try
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsListeReproduction.Image = My.Resources.Resources.reproductions
            Else
                tsListeReproduction.Image = AddIcon(My.Resources.Resources.reproductions, Bdd1.Reproduction.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If
        Catch ex As Exception
            tsListeReproduction.Image = My.Resources.Resources.reproductions
        End Try

        tsParametresEau.Text = MajusculePremierCaractere(My.Resources.Resources.analyseEauPluriel)
        Try
            If MdiTabControl.TabPages.SelectedTab Is Nothing Then
                tsParametresEau.Image = My.Resources.Resources.analyseEau
            Else
                tsParametresEau.Image = AddIcon(My.Resources.Resources.analyseEau, Bdd1.ParametreEau.Select("statut ='Actif' and numIdAqua=" & CType(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur).Length)
            End If
        Catch ex As Exception
            tsParametresEau.Image = My.Resources.Resources.analyseEau
        End Try


    End Sub

#Region "Nouveautés"
    ''' <summary>
    ''' Opens the news form as a modal dialog, then discards it so the next click starts from a
    ''' fresh instance.
    ''' </summary>
    Private Sub NouveautesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveautesToolStripMenuItem.Click
        ' Disabling the menu item stops the dialog from being requested again while it is being
        ' set up or shown.
        NouveautesToolStripMenuItem.Enabled = False

        ' The form is closed and hidden first because ShowDialog throws when the form is already
        ' visible.
        My.Forms.NewsForm.Close()
        My.Forms.NewsForm.Visible = False
        My.Forms.NewsForm.ShowDialog()
        ' Setting the My.Forms default instance to Nothing after disposal makes the next access
        ' create a new NewsForm instead of reusing the disposed one.
        My.Forms.NewsForm.Dispose()
        My.Forms.NewsForm = Nothing

        NouveautesToolStripMenuItem.Enabled = True

    End Sub
#End Region

End Class
