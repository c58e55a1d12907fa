' Builds the read-only summary of a single aquarium from the in-memory tables in mainForm.Bdd1,
' with every query filtered by the id held in inputValeur. Load calls AfficheDetail, which fills
' the screen in a fixed order: name and photo, volume and population counts (CalculGbxAqua, which
' then calls CalculDensitePopulation through the shared tailleTotalePoissons field), last
' completed maintenance per type, upcoming maintenance, active equipment, latest water analysis,
' and finally the notepad. The previous/next buttons change inputValeur and run AfficheDetail
' again. The list buttons open other forms modally for the same aquarium and then set the shared
' NUMID_AQUARIUM_RECAP back to this aquarium. The notepad is stored as one RTF row per aquarium,
' keyed by the aquarium id.
Imports System.IO
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common.FonctionsCommunes
Public Class FrmRecapitulatif
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Id of the aquarium on screen. It is placed inside every DataTable filter, usually inside
    ''' quotes, and it is also the notepad key. The previous/next buttons overwrite it before they
    ''' refresh the form.
    ''' </summary>
    Public inputValeur As String = String.Empty
    ''' <summary>
    ''' Total fish length in centimetres. CalculGbxAqua resets it to 0 and fills it, and
    ''' CalculDensitePopulation reads it right after, so the density must never be computed before
    ''' that sum.
    ''' </summary>
    Private tailleTotalePoissons As Integer = 0


    ''' <summary>
    ''' Contrôleur de la couleur de fond
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub FrmRecapitulatif_BackColorChanged(sender As Object, e As EventArgs) Handles Me.BackColorChanged
        ' Both text boxes take the theme colour from GetColorTheme rather than the form's new back
        ' colour, so they repaint whenever the form colour changes.
        txtMateriel.BackColor = GetColorTheme()
        txtEntretiensVenir.BackColor = GetColorTheme()
    End Sub


    ''' <summary>
    ''' Chargement du formulaire
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub FrmRecapitulatif_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The theme colours are applied before the first fill, so both text boxes already have the
        ' right background when AfficheDetail writes into them.
        txtMateriel.BackColor = GetColorTheme()
        txtEntretiensVenir.BackColor = GetColorTheme()
        AfficheDetail()
    End Sub

    ''' <summary>
    ''' Affichage du bloc notes
    ''' </summary>
    Public Sub AfficheBlocNotes()
        ' One notepad row per aquarium: the numIdBlocNotes column holds the aquarium id, so
        ' looking it up with inputValeur finds this aquarium's note. When no row exists the result
        ' is Nothing.
        Dim drBlocNotes As DataRow = LectureDonnees(mainForm.Bdd1.blocNotes, "numIdBlocNotes", inputValeur)

        If drBlocNotes IsNot Nothing Then
            ' The stored text is RTF and is passed unchanged to the notepad control.
            UcBlocNotes.SetRtf(drBlocNotes("texte").ToString)
        Else
            ' With no saved note, a French hint is loaded instead. It is not stored until the user
            ' saves.
            UcBlocNotes.SetRtf("Saisissez vos notes ici et enregistrez-les...")
        End If

        ' Save is disabled after the text is loaded, so newly displayed content does not count as
        ' a pending change. Only a later RichtextChanged or ToolBarClick event turns it back on.
        btnEnregistrer.Enabled = False

    End Sub


    ''' <summary>
    ''' Affichage du récapitulatif
    ''' </summary>
    Public Sub AfficheDetail()

        ' Nothing is refreshed unless the form sits in a live parent. With no parent, or a parent
        ' that is disposed or being disposed, the method returns at once and leaves every section
        ' and NUMID_AQUARIUM_RECAP unchanged.
        If Me.Parent Is Nothing OrElse Me.Parent.IsDisposed OrElse Me.Parent.Disposing Then Exit Sub

        Dim rowAquariumDetail() As DataRow
        ' Only an aquarium whose status is 'Actif' matches. The id is compared as a quoted literal
        ' inside the filter expression.
        rowAquariumDetail = mainForm.Bdd1.Aquarium.Select("statut ='Actif' and numIdAqua='" + inputValeur + "'")
        ' Length is used as a Boolean: any non-zero count is True. When no active aquarium
        ' matches, the name, photo and counters keep their previous values, but every section
        ' below is still rebuilt for inputValeur.
        If rowAquariumDetail.Length Then

            lblNomAqua.Text = String.Format(My.Resources.aquariumNom, rowAquariumDetail(0).Item("nom").ToString)
            ' Only the first matching row is used by the image and name code. CalculGbxAqua runs
            ' its own query, and it depends on this block having found a row.
            AfficheImageAqua(rowAquariumDetail)
            CalculGbxAqua()
        End If

        ' The sections below only read inputValeur and the tables, so their order decides only
        ' which labels are filled first. The notepad is loaded last, which disables Save at the
        ' very end.
        AfficheDernierEntretien()

        AfficheProchainsEntretien()

        AfficherMateriel()

        AfficheDerniereAnalyse()

        AfficheBlocNotes()

        ' The shared id is set only after a full refresh, so code that reads it always gets the
        ' aquarium whose details are currently shown.
        NUMID_AQUARIUM_RECAP = inputValeur

    End Sub

    ''' <summary>
    ''' Affichage de l'image de l'aquarium
    ''' </summary>
    ''' <param name="drAqua"></param>
    Private Sub AfficheImageAqua(ByVal drAqua() As DataRow)

        ' The photo column holds bytes that are read as ASCII text forming a path relative to
        ' CHEMIN_LOCAL_IMAGES. Backslashes and slashes are both turned into the platform
        ' separator, so a stored "img\a.jpg" becomes "img/a.jpg" on a system that uses '/'.
        If Not IsDBNull(drAqua(0).Item("photo")) Then
            Try
                ' The old image is disposed before it is replaced, which frees the resources held
                ' by the previously loaded picture.
                If PictureBoxAqua.Image IsNot Nothing Then
                    PictureBoxAqua.Image.Dispose()
                    PictureBoxAqua.Image = Nothing
                End If

                ' The image path is the images folder, a separator and the normalised relative
                ' path. FromFile comes from the imported common modules.
                PictureBoxAqua.Image = FromFile(CHEMIN_LOCAL_IMAGES +
                                        Path.DirectorySeparatorChar +
                                        System.Text.Encoding.ASCII.GetString(drAqua(0).Item("photo")).Replace("\", Path.DirectorySeparatorChar).Replace("/", Path.DirectorySeparatorChar))
            Catch ex As Exception
            End Try
        Else
            ' With no photo recorded, the old picture is disposed and the built-in noPhoto
            ' resource is shown.
            If PictureBoxAqua.Image IsNot Nothing Then
                PictureBoxAqua.Image.Dispose()
            End If
            PictureBoxAqua.Image = My.Resources.noPhoto
        End If

    End Sub

    ''' <summary>
    ''' Affichage du matériel
    ''' </summary>
    Private Sub AfficherMateriel()

        ' Lists active equipment for this aquarium in a fixed order of categories, one "label :
        ' name" line per item. A blank line follows each category that has items, and an empty
        ' category adds nothing. The counter allows an item whenever it is at most nbMaxMateriel.
        ' Starting from 0, items 1 to 51 are written, and the 52nd appends "..." and ends the
        ' method, so all later categories are skipped.
        txtMateriel.Text = String.Empty
        Dim drMateriel() As DataRow
        Dim cptMateriel As Integer = 0
        Dim nbMaxMateriel As Integer = 50

        'Pompe
        drMateriel = mainForm.Bdd1.Materiel.Select("type ='Pompe' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
        If drMateriel.Length Then
            For i As Integer = 0 To drMateriel.Length - 1
                If cptMateriel <= nbMaxMateriel Then
                    ' The CRLF is joined to the name before formatting, so the line break lands
                    ' where the template's {0} is. Some categories use localized resource
                    ' templates, others fixed French labels.
                    txtMateriel.Text += String.Format(My.Resources.pompe, drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                    cptMateriel += 1
                Else
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            Next
            ' Blank line separating this category from the next one.
            txtMateriel.Text += vbCr + vbLf
        End If

        'PompeBrassage
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Pompe de brassage' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        ' The fixed label is used here, as in other categories that have no
                        ' resource template.
                        txtMateriel.Text += String.Format("Pompe de brassage : {0}", drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If


        'Contrôleur de pompe
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Contrôleur de pompe' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format("Contrôleur de pompe : {0}", drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Pompe doseuse
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Pompe doseuse' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format("Pompe doseuse : {0}", drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Filtre
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Filtre' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format(My.Resources.filtre, drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Masse filtrante
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Masse filtrante' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format(My.Resources.masseFiltrante, drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Résistance
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Résistance' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format(My.Resources.resistance, drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'eclairage
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Eclairage' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format(My.Resources.eclairage, drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Aération
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Aération' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format("Aération : {0}", drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Testeau
        If cptMateriel <= nbMaxMateriel Then
            ' The doubled apostrophe escapes the quote inside the filter literal, so the filter
            ' matches the stored type "Test de l'eau".
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Test de l''eau' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format(My.Resources.testDeLeau, drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Ventilation
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Ventilation' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format("Ventilation : {0}", drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Ecumeur
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Ecumeur' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format("Ecumeur : {0}", drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Osmolateur
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Osmolateur' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format("Osmolateur : {0}", drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Reacteurcalcaire
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Réacteur à calcaire' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format("Réacteur à calcaire : {0}", drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'CO2
        If cptMateriel <= nbMaxMateriel Then
            ' Resource template for the CO2 bottle line. Each category keeps its own type literal,
            ' which must match the stored type exactly.
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Bonbonne CO2' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format(My.Resources.bonbonneCO2, drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'InstallationCO2
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Installation CO2' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format("Installation CO2 : {0}", drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Distributeurdenourriture
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Distributeur de nourriture' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format("Distributeur de nourriture : {0}", drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Materielreproduction
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Matériel de reproduction' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format(My.Resources.materielReproduction, drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'PetitMateriel
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Petit matériel' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format("Petit matériel : {0}", drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Aimant
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Aimant' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format(My.Resources.aimant, drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Raclette
        If cptMateriel <= nbMaxMateriel Then
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Raclette' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format(My.Resources.raclette, drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
                txtMateriel.Text += vbCr + vbLf
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

        'Autre
        If cptMateriel <= nbMaxMateriel Then
            ' The last category adds no blank line after its items, so the text ends right after
            ' the last name.
            drMateriel = mainForm.Bdd1.Materiel.Select("type ='Autre' and statut ='Actif' and numIdAqua='" + inputValeur + "'")
            If drMateriel.Length Then
                For i As Integer = 0 To drMateriel.Length - 1
                    If cptMateriel <= nbMaxMateriel Then
                        txtMateriel.Text += String.Format(My.Resources.autre, drMateriel(i).Item("nom").ToString + vbCr + vbLf)
                        cptMateriel += 1
                    Else
                        txtMateriel.Text += "..."
                        Exit Sub
                    End If
                Next
            Else
                If cptMateriel > nbMaxMateriel Then
                    txtMateriel.Text += "..."
                    Exit Sub
                End If
            End If
        Else
            txtMateriel.Text += "..."
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Affichage de la dernière analyse d'eau
    ''' </summary>
    Private Sub AfficheDerniereAnalyse()

        'd'abord avec la table ParametreEau
        Dim drParam() As DataRow
        ' When this flag ends up True, no usable analysis was found, and the placeholder block at
        ' the end overwrites every analysis label with "???" texts.
        Dim data As Boolean = False
        Dim unitKH As String = String.Empty
        Dim unitGH As String = String.Empty
        Dim lstDates As List(Of DateTime)

        'recherche de la date de la dernière analyse
        drParam = mainForm.Bdd1.ParametreEau.Select("statut ='Actif' and numIdAqua='" + inputValeur + "'")
        lstDates = New List(Of DateTime)
        lstDates.Clear()
        If drParam.Length Then
            For i As Integer = 0 To drParam.Length - 1
                ' StringToDate turns each stored date into a DateTime, so the list sorts by time
                ' and not alphabetically.
                lstDates.Add(StringToDate(drParam(i).Item("date").ToString))
            Next
        End If

        ' Either condition means there is no analysis to show, and the placeholders are used.
        If lstDates.Count = 0 OrElse drParam.Length = 0 Then
            data = True
        Else
            ' After an ascending sort the last element is the most recent date. For example, 3
            ' Mar, 1 Jan and 20 Feb sort to 1 Jan, 20 Feb, 3 Mar, and 3 Mar is shown.
            lstDates.Sort()
            lblDateDerniereAnalyse.Text = String.Format(My.Resources.dateDerniereAnalyse, SetDate(lstDates(lstDates.Count - 1), CURRENT_CULTURE_UI))

            'affichage des paramètres
            Dim drParametreEau() As DataRow
            ' Rows are fetched again by converting the latest date back with DateToString. A row
            ' matches only if that text equals the stored string exactly. If several analyses
            ' share that date, the first one returned is displayed.
            drParametreEau = mainForm.Bdd1.ParametreEau.Select("statut ='Actif' and date='" + DateToString(lstDates(lstDates.Count - 1)) + "' and numIdAqua='" + inputValeur + "'")
            If drParametreEau.Length Then
                data = False
                lblTemp.Text = String.Format(My.Resources.temperature, drParametreEau(0).Item("temp").ToString + " °C")
                lblPH.Text = "pH : " + drParametreEau(0).Item("PH").ToString

                'offset pour GH
                If IsDBNull(drParametreEau(0).Item("unitGH")) Then
                    lblGH.Text = "GH : " + drParametreEau(0).Item("GH").ToString + " " + DGH
                    unitGH = DGH
                Else
                    If drParametreEau(0).Item("unitGH").ToString = DGH Then
                        lblGH.Text = "GH : " + drParametreEau(0).Item("GH").ToString + " " + DGH
                        unitGH = DGH
                    ElseIf drParametreEau(0).Item("unitGH").ToString = MGL Then
                        lblGH.Text = "GH : " + drParametreEau(0).Item("GH").ToString + " " + MGL
                        unitGH = MGL
                    Else
                        lblGH.Text = "GH : " + drParametreEau(0).Item("GH").ToString + " " + TH
                        unitGH = TH
                    End If
                End If

                'offset pour KH
                If IsDBNull(drParametreEau(0).Item("unitKH")) Then
                    lblKH.Text = "KH : " + drParametreEau(0).Item("KH").ToString + " " + DKH
                    unitKH = DKH
                Else
                    If drParametreEau(0).Item("unitKH").ToString = DKH Then
                        lblKH.Text = "KH : " + drParametreEau(0).Item("KH").ToString + " " + DKH
                        unitKH = DKH
                    ElseIf drParametreEau(0).Item("unitKH").ToString = MGL Then
                        lblKH.Text = "KH : " + drParametreEau(0).Item("KH").ToString + " " + MGL
                        unitKH = MGL
                    Else
                        lblKH.Text = "KH : " + drParametreEau(0).Item("KH").ToString + " " + TAC
                        unitKH = TAC
                    End If
                End If

                'correction
                If IsDBNull(drParametreEau(0).Item("CO2")) OrElse drParametreEau(0).Item("CO2").ToString = "0" Then
                    ' The computation needs both KH and pH. If either is null, the label shows
                    ' N/A.
                    If Not IsDBNull(drParametreEau(0).Item("KH")) AndAlso Not IsDBNull(drParametreEau(0).Item("PH")) Then
                        'correction avec conversion en valeur °dKH
                        Dim valCO2 As Double

                        If unitKH = DKH Then
                            Try
                                ' Estimated CO2 is 3 × KH in °dKH × 10^(7 − pH). For KH 4 and pH 7
                                ' this gives 3 × 4 × 1 = 12.00. At pH 6.5 it gives 3 × 4 × 10^0.5
                                ' ≈ 37.95. The "F" format prints a fixed-point number.
                                valCO2 = Convert.ToDouble(3 * CDec(drParametreEau(0).Item("KH"))) * (10 ^ (7 - CDec(drParametreEau(0).Item("PH"))))
                                lblCO2.Text = String.Format(My.Resources.CO2calcule, (valCO2.ToString("F") + " " + UNIT_AUTRES))
                            Catch ex As Exception
                                ' If KH or pH cannot be converted to Decimal, the label shows 0
                                ' instead of failing.
                                lblCO2.Text = String.Format(My.Resources.CO2calcule, ("0 " + UNIT_AUTRES))
                            End Try
                        ElseIf unitKH = MGL Then
                            'conversion en °dKH : 17.85714
                            Try
                                ' KH in mg/L is divided by 17.85714 to get °dKH. For example,
                                ' 71.43 mg/L becomes 4 °dKH, which gives 12.00 at pH 7.
                                valCO2 = 3 * (Convert.ToDouble(CDec(drParametreEau(0).Item("KH"))) / 17.85714) * (10 ^ (7 - CDec(drParametreEau(0).Item("PH"))))
                                lblCO2.Text = String.Format(My.Resources.CO2calcule, (valCO2.ToString("F") + " " + UNIT_AUTRES))
                            Catch ex As Exception
                                lblCO2.Text = String.Format(My.Resources.CO2calcule, ("0 " + UNIT_AUTRES))
                            End Try
                        Else
                            'conversion en °dKH : 1.7848
                            Try
                                ' For any other KH unit the value is divided by 1.7848. For
                                ' example, 7.14 becomes about 4 °dKH, which gives about 12.00 at
                                ' pH 7.
                                valCO2 = 3 * (Convert.ToDouble(CDec(drParametreEau(0).Item("KH"))) / 1.7848) * (10 ^ (7 - CDec(drParametreEau(0).Item("PH"))))
                                lblCO2.Text = String.Format(My.Resources.CO2calcule, (valCO2.ToString("F") + " " + UNIT_AUTRES))
                            Catch ex As Exception
                                lblCO2.Text = String.Format(My.Resources.CO2calcule, ("0 " + UNIT_AUTRES))
                            End Try
                        End If

                    Else
                        lblCO2.Text = String.Format(My.Resources.CO2calcule, ("N/A"))
                    End If
                Else
                    If Not IsDBNull(drParametreEau(0).Item("CO2")) Then
                        ' The measured CO2 text is shown as stored, with the general unit and the
                        ' "measured" template.
                        lblCO2.Text = String.Format(My.Resources.CO2mesure, (drParametreEau(0).Item("CO2").ToString + " " + UNIT_AUTRES))
                    Else
                        lblCO2.Text = String.Format(My.Resources.CO2calcule, ("N/A"))
                    End If
                End If

                ' A null column prints as an empty value followed by the unit, because DBNull
                ' converts to an empty string.
                lblNH3.Text = "NH3 : " + drParametreEau(0).Item("NH3").ToString + " " + UNIT_AUTRES
                lblNO2.Text = "NO2 : " + drParametreEau(0).Item("NO2").ToString + " " + UNIT_AUTRES
                lblNO3.Text = "NO3 : " + drParametreEau(0).Item("NO3").ToString + " " + UNIT_AUTRES
                lblO2.Text = "O2 : " + drParametreEau(0).Item("O2").ToString + " " + UNIT_AUTRES
                lblFe.Text = "Fe : " + drParametreEau(0).Item("Fe").ToString + " " + UNIT_AUTRES
                lblPO4.Text = "PO4 : " + drParametreEau(0).Item("PO4").ToString + " " + UNIT_AUTRES

                'affichage de la conductivité
                Dim typeAqua As String = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + inputValeur)(0).Item("type").ToString
                ' The stored type is compared with TypeAquaEnFrancais applied to the sea-water
                ' resource string. The same test is repeated below to pick the labels for sea
                ' water.
                If typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then
                    ' For sea water this conductivity text is always replaced by the calcium line
                    ' further down, so conductivity stays visible only for other aquarium types.
                    lblCalciumConductivite.Text = "Conductivité : " + drParametreEau(0).Item("Conductivite").ToString + " mS/cm"
                Else
                    lblCalciumConductivite.Text = "Conductivité : " + drParametreEau(0).Item("Conductivite").ToString + " µS/cm"
                End If

                'affichage du cuivre/densité, calcium, alcalin, salinité
                lblDensiteCuivre.Text = "Cu : " + drParametreEau(0).Item("Cuivre").ToString + " " + UNIT_AUTRES
                If typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then
                    ' Alkalinity and salinity are shown only for sea water. Each missing value
                    ' shows "???" rather than an empty number.
                    lblAlcalin.Visible = True
                    lblSalinite.Visible = True
                    If Not IsDBNull(drParametreEau(0).Item("Densite")) Then
                        lblDensiteCuivre.Text = "Densité : " + drParametreEau(0).Item("Densite").ToString + " Kg/m3"
                    Else
                        lblDensiteCuivre.Text = "Densité : ???"
                    End If
                    If Not IsDBNull(drParametreEau(0).Item("Calcium")) Then
                        lblCalciumConductivite.Text = "Calcium : " + drParametreEau(0).Item("Calcium").ToString + " " + UNIT_AUTRES
                    Else
                        lblCalciumConductivite.Text = "Calcium : ???"
                    End If
                    If Not IsDBNull(drParametreEau(0).Item("Alcalin")) Then
                        lblAlcalin.Text = "Alcalinité : " + drParametreEau(0).Item("Alcalin").ToString + " mEq/L"
                    Else
                        lblAlcalin.Text = "Alcalinité : ???"
                    End If
                    If Not IsDBNull(drParametreEau(0).Item("Salinite")) Then
                        lblSalinite.Text = "Salinité : " + drParametreEau(0).Item("Salinite").ToString + " ppt"
                    Else
                        lblSalinite.Text = "Salinité : ???"
                    End If
                Else
                    ' For other aquarium types the two sea-water-only labels are hidden. Their
                    ' visibility is set only here, so when no analysis exists they keep whatever
                    ' state the previous display left.
                    lblAlcalin.Visible = False
                    lblSalinite.Visible = False
                End If
            Else
                ' No row matched the latest date, so the date label already written is overwritten
                ' by the placeholders below.
                data = True
            End If
        End If

        ' The placeholder texts cover every analysis label except salinity.
        If data Then
            lblDateDerniereAnalyse.Text = My.Resources.dateDerniereAnalyseNonEffectuee
            lblTemp.Text = My.Resources.temperatureInconnue
            lblPH.Text = "pH : ???"
            lblGH.Text = "GH : ???"
            lblKH.Text = "KH : ???"
            lblNH3.Text = "NH3 : ???"
            lblNO2.Text = "NO2 : ???"
            lblNO3.Text = "NO3 : ???"
            lblO2.Text = "O2 : ???"
            lblCO2.Text = "CO2 : ???"
            lblFe.Text = "Fe : ???"
            lblPO4.Text = "PO4 : ???"
            lblDensiteCuivre.Text = "Densité : ???"
            lblCalciumConductivite.Text = "Calcium : ???"
            lblAlcalin.Text = "Alcalinité : ???"
        End If

        lstDates = Nothing

    End Sub

    ''' <summary>
    ''' Affichage des derniers entretiens
    ''' </summary>
    Private Sub AfficheDernierEntretien()

        Dim drEntretien() As DataRow
        Dim lstDates As List(Of DateTime)

        'ChangementEau
        drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Changement d''eau' and numIdAqua='" + inputValeur + "'")
        lstDates = New List(Of DateTime)
        lstDates.Clear()

        For i As Integer = 0 To drEntretien.Length - 1
            lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
        Next

        ' Products and equipment are selected with an unquoted numIdAqua, while maintenance
        ' entries are matched on quoted ids. Each linked row adds its completed entries of the
        ' same type.
        For Each row As DataRow In mainForm.Bdd1.Produit.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Changement d''eau' and numIdProduit='" + row.Item("numIdProduit").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next

        For Each row As DataRow In mainForm.Bdd1.Materiel.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Changement d''eau' and numIdMat='" + row.Item("numIdMat").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next


        ' Count is used as a Boolean. With no dates, the "not done" resource text is shown instead
        ' of a date.
        If lstDates.Count Then
            ' The list is sorted ascending, so the last element is the most recent completion
            ' across all three sources.
            lstDates.Sort()
            lblChangementEau.Text = String.Format(My.Resources.changementEauLe, SetDate(lstDates(lstDates.Count - 1), CURRENT_CULTURE_UI))
        Else
            lblChangementEau.Text = My.Resources.changementEauLeNonEffectuee
        End If
        lstDates = Nothing

        'Nettoyage
        drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage' and numIdAqua='" + inputValeur + "'")
        lstDates = New List(Of DateTime)
        lstDates.Clear()
        For i As Integer = 0 To drEntretien.Length - 1
            lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
        Next

        For Each row As DataRow In mainForm.Bdd1.Produit.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage' and numIdProduit='" + row.Item("numIdProduit").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next

        For Each row As DataRow In mainForm.Bdd1.Materiel.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage' and numIdMat='" + row.Item("numIdMat").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next


        If lstDates.Count Then
            lstDates.Sort()
            lblNettoyage.Text = String.Format(My.Resources.nettoyageLe, SetDate(lstDates(lstDates.Count - 1), CURRENT_CULTURE_UI))
        Else
            lblNettoyage.Text = My.Resources.nettoyageLeNonEffectue
        End If
        lstDates = Nothing

        'NettoyageVitre
        drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage vitre' and numIdAqua='" + inputValeur + "'")
        lstDates = New List(Of DateTime)
        lstDates.Clear()
        For i As Integer = 0 To drEntretien.Length - 1
            lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
        Next

        For Each row As DataRow In mainForm.Bdd1.Produit.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage vitre' and numIdProduit='" + row.Item("numIdProduit").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next

        For Each row As DataRow In mainForm.Bdd1.Materiel.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage vitre' and numIdMat='" + row.Item("numIdMat").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next

        If lstDates.Count Then
            lstDates.Sort()
            lblNettoyageVitre.Text = String.Format(My.Resources.nettoyageVitreLe, SetDate(lstDates(lstDates.Count - 1), CURRENT_CULTURE_UI))
        Else
            lblNettoyageVitre.Text = My.Resources.nettoyageVitreLeNonEffectuee
        End If
        lstDates = Nothing

        'NettoyageGravier
        drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage gravier' and numIdAqua='" + inputValeur + "'")
        lstDates = New List(Of DateTime)
        lstDates.Clear()
        For i As Integer = 0 To drEntretien.Length - 1
            lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
        Next

        For Each row As DataRow In mainForm.Bdd1.Produit.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage gravier' and numIdProduit='" + row.Item("numIdProduit").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next

        For Each row As DataRow In mainForm.Bdd1.Materiel.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage gravier' and numIdMat='" + row.Item("numIdMat").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next


        If lstDates.Count Then
            lstDates.Sort()
            lblNettoyageGravier.Text = String.Format(My.Resources.nettoyageGravierLe, SetDate(lstDates(lstDates.Count - 1), CURRENT_CULTURE_UI))
        Else
            lblNettoyageGravier.Text = My.Resources.nettoyageGravierLeNonEffectue
        End If
        lstDates = Nothing

        'NettoyageComplet
        drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage complet' and numIdAqua='" + inputValeur + "'")
        lstDates = New List(Of DateTime)
        lstDates.Clear()
        For i As Integer = 0 To drEntretien.Length - 1
            lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
        Next

        For Each row As DataRow In mainForm.Bdd1.Produit.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage complet' and numIdProduit='" + row.Item("numIdProduit").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next

        For Each row As DataRow In mainForm.Bdd1.Materiel.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Nettoyage complet' and numIdMat='" + row.Item("numIdMat").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next


        If lstDates.Count Then
            lstDates.Sort()
            lblNettoyageComplet.Text = String.Format(My.Resources.nettoyageCompletLe, SetDate(lstDates(lstDates.Count - 1), CURRENT_CULTURE_UI))
        Else
            lblNettoyageComplet.Text = My.Resources.nettoyageCompletLeNonEffectue
        End If
        lstDates = Nothing

        'Jardinage
        drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Jardinage' and numIdAqua='" + inputValeur + "'")
        lstDates = New List(Of DateTime)
        lstDates.Clear()
        For i As Integer = 0 To drEntretien.Length - 1
            lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
        Next

        For Each row As DataRow In mainForm.Bdd1.Produit.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Jardinage' and numIdProduit='" + row.Item("numIdProduit").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next

        For Each row As DataRow In mainForm.Bdd1.Materiel.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Jardinage' and numIdMat='" + row.Item("numIdMat").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next


        If lstDates.Count Then
            lstDates.Sort()
            lblJardinage.Text = String.Format(My.Resources.jardinageLe, SetDate(lstDates(lstDates.Count - 1), CURRENT_CULTURE_UI))
        Else
            lblJardinage.Text = My.Resources.jardinageLeNonEffectue
        End If
        lstDates = Nothing

        'Traitement
        drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Traitement' and numIdAqua='" + inputValeur + "'")
        lstDates = New List(Of DateTime)
        lstDates.Clear()
        For i As Integer = 0 To drEntretien.Length - 1
            lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
        Next

        For Each row As DataRow In mainForm.Bdd1.Produit.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Traitement' and numIdProduit='" + row.Item("numIdProduit").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next

        For Each row As DataRow In mainForm.Bdd1.Materiel.Select("statut='Actif' and numIdAqua=" + inputValeur)
            drEntretien = mainForm.Bdd1.Entretien.Select("statut ='Effectué' and type='Traitement' and numIdMat='" + row.Item("numIdMat").ToString + "'")
            For i As Integer = 0 To drEntretien.Length - 1
                lstDates.Add(StringToDate(drEntretien(i).Item("date").ToString))
            Next
        Next

        If lstDates.Count Then
            lstDates.Sort()
            lblTraitement.Text = String.Format(My.Resources.traitementLe, SetDate(lstDates(lstDates.Count - 1), CURRENT_CULTURE_UI))
        Else
            lblTraitement.Text = My.Resources.traitementLeNonEffectue
        End If
        lstDates = Nothing

    End Sub


    ''' <summary>
    ''' Affichage des prochains entretiens
    ''' </summary>
    Private Sub AfficheProchainsEntretien()

        Dim drEntretien() As DataRow
        Dim lstDatesEntretiens As List(Of DataRow)
        Dim drAquarium() As DataRow = Nothing
        Dim drMateriel() As DataRow = Nothing
        Dim drProduit() As DataRow = Nothing
        Dim dateEntretienStr As String = String.Empty
        Dim idAquarium As String = String.Empty
        Dim nomAquarium As String = String.Empty


        ' All pending ('A faire') maintenance is loaded for every aquarium and then filtered in
        ' memory. This is because an entry may reach its aquarium only through a piece of
        ' equipment or a product.
        drEntretien = mainForm.Bdd1.Entretien.Select("statut ='A faire'")
        lstDatesEntretiens = New List(Of DataRow)
        lstDatesEntretiens.Clear()
        If drEntretien IsNot Nothing AndAlso drEntretien.Length > 0 Then
            For i As Integer = 0 To drEntretien.Length - 1
                idAquarium = String.Empty
                nomAquarium = String.Empty
                dateEntretienStr = String.Empty
                drAquarium = Nothing
                'récupération de l'aquarium
                If drEntretien(i).Item("typeAquaMat").ToString.Contains("A") Then
                    drAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + drEntretien(i).Item("numIdAqua").ToString)
                    If drAquarium IsNot Nothing AndAlso drAquarium.Length > 0 Then
                        nomAquarium = drAquarium(0).Item("nom").ToString
                    End If
                End If
                If drEntretien(i).Item("typeAquaMat").ToString.Contains("M") Then
                    ' The equipment row is looked up first. Its aquarium is used only when its
                    ' numIdAqua is not "0", which here means the equipment is not attached to an
                    ' aquarium.
                    drMateriel = mainForm.Bdd1.Materiel.Select("numIdMat=" + drEntretien(i).Item("numIdMat").ToString)
                    If drMateriel IsNot Nothing AndAlso drMateriel.Length > 0 Then
                        nomAquarium = drMateriel(0).Item("nom").ToString
                    End If
                    If drMateriel IsNot Nothing AndAlso drMateriel.Length > 0 AndAlso drMateriel(0).Item("numIdAqua").ToString <> "0" Then
                        drAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + drMateriel(0).Item("numIdAqua").ToString)
                        If drAquarium IsNot Nothing AndAlso drAquarium.Length > 0 Then
                            nomAquarium = drAquarium(0).Item("nom").ToString
                        End If
                    End If
                End If
                If drEntretien(i).Item("typeAquaMat").ToString.Contains("P") Then
                    ' Products are resolved the same way as equipment: the product first, then its
                    ' aquarium when numIdAqua is not "0".
                    drProduit = mainForm.Bdd1.Produit.Select("numIdProduit=" + drEntretien(i).Item("numIdProduit").ToString)
                    If drProduit IsNot Nothing AndAlso drProduit.Length > 0 Then
                        nomAquarium = drProduit(0).Item("nom").ToString
                    End If
                    If drProduit IsNot Nothing AndAlso drProduit.Length > 0 AndAlso drProduit(0).Item("numIdAqua").ToString <> "0" Then
                        drAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" + drProduit(0).Item("numIdAqua").ToString)
                        If drAquarium IsNot Nothing AndAlso drAquarium.Length > 0 Then
                            nomAquarium = drAquarium(0).Item("nom").ToString
                        End If
                    End If
                End If

                ' An entry is kept only when its resolved aquarium's id, as text, equals
                ' inputValeur. Entries whose links do not resolve are dropped.
                If drAquarium IsNot Nothing AndAlso drAquarium.Length > 0 AndAlso
                drAquarium(0).Item("numIdAqua").ToString = inputValeur Then
                    lstDatesEntretiens.Add(drEntretien(i))
                End If
            Next
        End If


        txtEntretiensVenir.Text = String.Empty

        'trier par date
        If lstDatesEntretiens.Count Then
            ' DateEntretienComparer orders entries by parsed date ascending, so the earliest,
            ' overdue ones come first.
            lstDatesEntretiens.Sort(New DateEntretienComparer())
        End If

        Dim dateStr As String = String.Empty

        If lstDatesEntretiens IsNot Nothing AndAlso lstDatesEntretiens.Count > 0 Then
            For i As Integer = 0 To lstDatesEntretiens.Count - 1
                ' Before each entry is appended, the caret moves to the end with an empty
                ' selection and the colour is set. Red means the date is earlier than the current
                ' date and time, black means it is still to come.
                If CDate(StringToDate(lstDatesEntretiens(i).Item("date").ToString)) < Date.Now Then
                    If txtEntretiensVenir.TextLength >= 0 Then
                        txtEntretiensVenir.SelectionStart = txtEntretiensVenir.TextLength
                    End If
                    txtEntretiensVenir.SelectionLength = 0
                    txtEntretiensVenir.SelectionColor = Color.Red
                Else
                    If txtEntretiensVenir.TextLength >= 0 Then
                        txtEntretiensVenir.SelectionStart = txtEntretiensVenir.TextLength
                    End If
                    txtEntretiensVenir.SelectionLength = 0
                    txtEntretiensVenir.SelectionColor = Color.Black
                End If


                dateStr = String.Empty

                ' dateStr repeats exactly the text appended on the next line. It is used
                ' afterwards to find and recolour that text.
                dateStr = "Le " + SetDate(lstDatesEntretiens(i).Item("date").ToString, CURRENT_CULTURE_UI) + " : " + FonctionsPrideLio.TypeEntretienTraduction(lstDatesEntretiens(i).Item("type").ToString) + " "
                txtEntretiensVenir.AppendText("Le " + SetDate(lstDatesEntretiens(i).Item("date").ToString, CURRENT_CULTURE_UI) + " : " + FonctionsPrideLio.TypeEntretienTraduction(lstDatesEntretiens(i).Item("type").ToString) + " ")

                If lstDatesEntretiens(i).Item("typeAquaMat").ToString.Contains("M") Then
                    ' For entries involving equipment, the equipment name is added. The code
                    ' assumes the equipment row exists, since it indexes the first result.
                    dateStr += My.Resources.materielSingulier + " :  " + mainForm.Bdd1.Materiel.Select("numIdMat=" + lstDatesEntretiens(i).Item("numIdMat").ToString)(0).Item("nom").ToString + " "
                    txtEntretiensVenir.AppendText(My.Resources.materielSingulier + " :  " + mainForm.Bdd1.Materiel.Select("numIdMat=" + lstDatesEntretiens(i).Item("numIdMat").ToString)(0).Item("nom").ToString + " ")
                End If
                If lstDatesEntretiens(i).Item("typeAquaMat").ToString.Contains("P") Then
                    ' The product name is added in the same way for entries that involve a
                    ' product.
                    dateStr += My.Resources.produitSingulier + " : " + mainForm.Bdd1.Produit.Select("numIdProduit=" + lstDatesEntretiens(i).Item("numIdProduit").ToString)(0).Item("nom").ToString + " "
                    txtEntretiensVenir.AppendText(My.Resources.produitSingulier + " : " + mainForm.Bdd1.Produit.Select("numIdProduit=" + lstDatesEntretiens(i).Item("numIdProduit").ToString)(0).Item("nom").ToString + " ")
                End If
                ' Two line breaks leave a blank line between entries.
                txtEntretiensVenir.AppendText(vbCr + vbLf + vbCr + vbLf)

                If CDate(StringToDate(lstDatesEntretiens(i).Item("date").ToString)) < Date.Now Then
                    ' Find returns the first occurrence in the whole box. If two entries produce
                    ' identical text, the earlier copy is recoloured. The selection length covers
                    ' the whole of dateStr, including its trailing space.
                    If txtEntretiensVenir.Find(dateStr) >= 0 Then
                        txtEntretiensVenir.SelectionStart = txtEntretiensVenir.Find(dateStr)
                    End If
                    txtEntretiensVenir.SelectionLength = Len(dateStr)
                    txtEntretiensVenir.SelectionColor = Color.Red
                Else
                    If txtEntretiensVenir.Find(dateStr) >= 0 Then
                        txtEntretiensVenir.SelectionStart = txtEntretiensVenir.Find(dateStr)
                    End If
                    txtEntretiensVenir.SelectionLength = Len(dateStr)
                    txtEntretiensVenir.SelectionColor = Color.Black
                End If
            Next
        End If

        lstDatesEntretiens = Nothing
        drEntretien = Nothing
    End Sub


    ''' <summary>
    ''' Calcul et affichage des totaux dans le groupe aquarium
    ''' </summary>
    Private Sub CalculGbxAqua()
        ' The code assumes an active row exists. AfficheDetail calls this method only after its
        ' own identical query has found one.
        Dim rowsAqua() As DataRow = mainForm.Bdd1.Aquarium.Select("statut ='Actif' and numIdAqua='" + inputValeur + "'")
        ' Rows are stacked 25 pixels apart below the plants row. For sea water with plants at Top
        ' 100, the result is corals 125, invertebrates 150, snails 175, crustaceans 200 and the
        ' percentage 225, with axolotls hidden.
        If rowsAqua(0).Item("type").ToString = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then
            lblNbCoraux.Top = lblNbPlantes.Top + 25
            btnListeCoraux.Top = btnListePlantes.Top + 25
            lblNbCoraux.Visible = True
            btnListeCoraux.Visible = True
            lblNbInvertebres.Top = lblNbCoraux.Top + 25
            btnListeInvertebres.Top = btnListeCoraux.Top + 25
            lblNbInvertebres.Visible = True
            btnListeInvertebres.Visible = True
            lblNbEscargots.Top = lblNbInvertebres.Top + 25
            btnListeEscargots.Top = btnListeInvertebres.Top + 25
            lblNbAxolotls.Visible = False
            btnListeAxolotls.Visible = False

            lblNbCrustaces.Top = lblNbEscargots.Top + 25
            btnListeCrustaces.Top = btnListeEscargots.Top + 25
            lblPourcentagePopulation.Top = lblNbCrustaces.Top + 25
        Else
            ' For other types corals and invertebrates are hidden. The stack becomes plants,
            ' snails, crustaceans, axolotls and then the percentage line.
            lblNbCoraux.Visible = False
            btnListeCoraux.Visible = False
            lblNbInvertebres.Visible = False
            btnListeInvertebres.Visible = False
            lblNbEscargots.Top = lblNbPlantes.Top + 25
            btnListeEscargots.Top = btnListePlantes.Top + 25
            lblNbCrustaces.Top = lblNbEscargots.Top + 25
            btnListeCrustaces.Top = btnListeEscargots.Top + 25
            lblNbAxolotls.Top = lblNbCrustaces.Top + 25
            btnListeAxolotls.Top = btnListeCrustaces.Top + 25
            lblNbAxolotls.Visible = True
            btnListeAxolotls.Visible = True
            lblPourcentagePopulation.Top = lblNbAxolotls.Top + 25
        End If

        ' Each count covers only active rows of this aquarium. The counts of hidden categories are
        ' still computed and written.
        Dim rowsPoisson() As DataRow = mainForm.Bdd1.Poisson.Select("statut ='Actif' and numIdAqua='" + inputValeur + "'")
        Dim rowsPlante() As DataRow = mainForm.Bdd1.Plante.Select("statut ='Actif' and numIdAqua='" + inputValeur + "'")
        Dim rowsEscargot() As DataRow = mainForm.Bdd1.Escargot.Select("statut ='Actif' and numIdAqua='" + inputValeur + "'")
        Dim rowsCrustace() As DataRow = mainForm.Bdd1.Crustace.Select("statut ='Actif' and numIdAqua='" + inputValeur + "'")
        Dim rowsCoraux() As DataRow = mainForm.Bdd1.Coraux.Select("statut ='Actif' and numIdAqua='" + inputValeur + "'")
        Dim rowsInvertebre() As DataRow = mainForm.Bdd1.Invertebre.Select("statut ='Actif' and numIdAqua='" + inputValeur + "'")
        Dim rowsAxolotls() As DataRow = mainForm.Bdd1.Axolotl.Select("statut ='Actif' and numIdAqua='" + inputValeur + "'")

        ' The volume shown is the first of volumeCalcReel, volumeCalcBrut and volumeCalc that is
        ' neither empty nor "0", and a null counts as empty. For example, Reel "0" with Brut "120"
        ' shows 120 litres.
        If rowsAqua(0).Item("volumeCalcReel").ToString = String.Empty OrElse
            rowsAqua(0).Item("volumeCalcReel").ToString = "0" Then
            If rowsAqua(0).Item("volumeCalcBrut").ToString = String.Empty OrElse
                rowsAqua(0).Item("volumeCalcBrut").ToString = "0" Then
                If rowsAqua(0).Item("volumeCalc").ToString = String.Empty OrElse
                rowsAqua(0).Item("volumeCalc").ToString = "0" Then
                    lblVolume.Text = My.Resources.volumeInconnuLitres
                Else
                    lblVolume.Text = String.Format(My.Resources.volumeXLitres, rowsAqua(0).Item("volumeCalc").ToString)
                End If
            Else
                lblVolume.Text = String.Format(My.Resources.volumeXLitres, rowsAqua(0).Item("volumeCalcBrut").ToString)
            End If
        Else
            lblVolume.Text = String.Format(My.Resources.volumeXLitres, rowsAqua(0).Item("volumeCalcReel").ToString)
        End If


        lblNbPoissons.Text = String.Format(My.Resources.nombrePoissons, rowsPoisson.Length.ToString)
        lblNbPlantes.Text = String.Format(My.Resources.nombrePlantes, rowsPlante.Length.ToString)
        lblNbEscargots.Text = String.Format(My.Resources.nombreEscargots, rowsEscargot.Length.ToString)
        lblNbCrustaces.Text = String.Format(My.Resources.nombreCrustaces, rowsCrustace.Length.ToString)
        lblNbCoraux.Text = String.Format(My.Resources.nombreCoraux, rowsCoraux.Length.ToString)
        lblNbInvertebres.Text = String.Format(My.Resources.nombreInvertebres, rowsInvertebre.Length.ToString)
        lblNbAxolotls.Text = String.Format(My.Resources.nombreAxolotls, rowsAxolotls.Length.ToString)

        ' Calcul de la taille totale des poissons
        tailleTotalePoissons = 0
        For i As Integer = 0 To rowsPoisson.Length - 1
            If rowsPoisson(i)("taille").ToString <> "0" Then
                Try
                    tailleTotalePoissons += CInt(rowsPoisson(i)("taille"))
                Catch ex As Exception
                    tailleTotalePoissons += 5 ' On considère qu'un poisson de taille inconnue fera 5 cm
                End Try
            Else
                tailleTotalePoissons += 5 ' On considère qu'un poisson de taille inconnue fera 5 cm
            End If
        Next

        ' The density depends on the sum just computed, so it must be called after this loop.
        CalculDensitePopulation()

    End Sub

    ''' <summary>
    ''' Shows fish length per litre as a percentage, coloured by thresholds. It uses
    ''' tailleTotalePoissons as filled by CalculGbxAqua. The aquarium is looked up here without the
    ''' active-status filter.
    ''' </summary>
    Private Sub CalculDensitePopulation()
        Dim rowsAqua() As DataRow = mainForm.Bdd1.Aquarium.Select("numIdAqua='" + inputValeur + "'")
        ' When both volumeCalc and volumeCalcReel are empty or "0", a fixed resource text is shown
        ' and the method returns without changing the label colour.
        If rowsAqua(0).Item("volumeCalc").ToString = String.Empty OrElse
            rowsAqua(0).Item("volumeCalc").ToString = "0" Then
            If rowsAqua(0).Item("volumeCalcReel").ToString = String.Empty OrElse
                rowsAqua(0).Item("volumeCalcReel").ToString = "0" Then
                lblPourcentagePopulation.Text = My.Resources.bacRemplit0
                Exit Sub
            End If
        End If

        Dim pourcentageUtilisation As Integer = 0

        Dim isVolumeCalcReelNumeric As Boolean
        ' "Numeric" here means CInt accepts the text. An empty value fails, so an empty
        ' volumeCalcReel leads to the "please enter the real volume" message even when volumeCalc
        ' is set.
        Try
            Dim tmp As Integer = CInt(rowsAqua(0).Item("volumeCalcReel").ToString)
            isVolumeCalcReelNumeric = True
        Catch ex As Exception
            isVolumeCalcReelNumeric = False
        End Try

        If isVolumeCalcReelNumeric Then
            ' volumecalcreel renseigné
            If rowsAqua(0).Item("volumeCalcReel").ToString <> String.Empty AndAlso
                rowsAqua(0).Item("volumeCalcReel").ToString <> "0" Then
                Try
                    ' The result is total centimetres divided by litres, times 100, rounded by
                    ' CInt. For example, 30 cm in 60 L gives 50. If the result is too large for an
                    ' Integer, Integer.MaxValue is shown instead.
                    pourcentageUtilisation = CInt(tailleTotalePoissons / CDbl(rowsAqua(0).Item("volumeCalcReel").ToString) * 100)
                Catch ex As OverflowException
                    pourcentageUtilisation = Integer.MaxValue
                End Try
            Else
                ' volumecalcreel non renseigné -> estimation
                Try
                    ' This branch runs when volumeCalcReel parses but is "0". The usable volume is
                    ' then estimated as 80% of volumeCalc. For example, 30 cm with volumeCalc 50
                    ' gives 30 / 40 × 100 = 75.
                    pourcentageUtilisation = CInt(tailleTotalePoissons / (CDbl(rowsAqua(0).Item("volumeCalc").ToString) * 80 / 100) * 100)
                Catch ex As OverflowException
                    pourcentageUtilisation = Integer.MaxValue
                End Try
            End If

            lblPourcentagePopulation.Text = String.Format(My.Resources.bacRemplitA, pourcentageUtilisation.ToString)

            ' Above 90 is red, 81 to 90 is orange-red, 71 to 80 is orange, and anything else is
            ' black. For example, 85 is orange-red, exactly 90 is orange-red and 70 is black.
            Select Case (pourcentageUtilisation)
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
            lblPourcentagePopulation.ForeColor = Color.Red
            ' The resource template receives a line break as its argument, so its {0} marks where
            ' the message wraps.
            lblPourcentagePopulation.Text = String.Format(My.Resources.veuillezSaisirChiffresVolumeReel, vbCrLf)
        End If
    End Sub
#Region "onclick"

    Private Sub BtnModifierAqua_Click(sender As Object, e As EventArgs) Handles btnModifierAqua.Click
        ' The detail form is opened modally in modification mode for this aquarium. Setting the
        ' reference to Nothing afterwards makes the next access create a fresh instance.
        FrmAquaDetail.inputModeOuverture = MODE_MODIFICATION
        FrmAquaDetail.inputValeur = inputValeur
        FrmAquaDetail.ShowDialog()
        FrmAquaDetail = Nothing

        ' Counters on the main form are refreshed after the dialog only when running under Mono on
        ' Windows.
        If IsMonoExec() AndAlso IsMonoWindows() Then
            mainForm.MiseAJourCompteurs()
        End If

        ' After the dialog closes the shared id is set again, so it holds this aquarium whatever
        ' the dialog did with it. The summary itself is not rebuilt here.
        NUMID_AQUARIUM_RECAP = inputValeur
    End Sub

    Private Sub BtnListePoissons_Click(sender As Object, e As EventArgs) Handles btnListePoissons.Click
        ' The fish list opens modally, limited to this aquarium. The other list buttons follow the
        ' same open, reset, counters and shared-id steps.
        frmPoissonListe.inputModeOuverture = MODE_MODIFICATION
        frmPoissonListe.inputNumIdAqua = inputValeur
        frmPoissonListe.ShowDialog()
        frmPoissonListe = Nothing

        If IsMonoExec() AndAlso IsMonoWindows() Then
            mainForm.MiseAJourCompteurs()
        End If

        NUMID_AQUARIUM_RECAP = inputValeur
    End Sub

    Private Sub BtnListePlantes_Click(sender As Object, e As EventArgs) Handles btnListePlantes.Click
        ' Plants list for this aquarium, handled with the same modal pattern.
        frmPlanteListe.inputModeOuverture = MODE_MODIFICATION
        frmPlanteListe.inputNumIdAqua = inputValeur
        frmPlanteListe.ShowDialog()
        frmPlanteListe = Nothing

        If IsMonoExec() AndAlso IsMonoWindows() Then
            mainForm.MiseAJourCompteurs()
        End If

        NUMID_AQUARIUM_RECAP = inputValeur
    End Sub

    Private Sub BtnListeCoraux_Click(sender As Object, e As EventArgs) Handles btnListeCoraux.Click
        ' Corals list. This button is visible only for sea-water aquariums.
        frmCorauxListe.inputModeOuverture = MODE_MODIFICATION
        frmCorauxListe.inputNumIdAqua = inputValeur
        frmCorauxListe.ShowDialog()
        frmCorauxListe = Nothing

        If IsMonoExec() AndAlso IsMonoWindows() Then
            mainForm.MiseAJourCompteurs()
        End If

        NUMID_AQUARIUM_RECAP = inputValeur
    End Sub

    Private Sub BtnListeEscargots_Click(sender As Object, e As EventArgs) Handles btnListeEscargots.Click
        ' Snails list, opened modally for this aquarium.
        frmEscargotListe.inputModeOuverture = MODE_MODIFICATION
        frmEscargotListe.inputNumIdAqua = inputValeur
        frmEscargotListe.ShowDialog()
        frmEscargotListe = Nothing

        If IsMonoExec() AndAlso IsMonoWindows() Then
            mainForm.MiseAJourCompteurs()
        End If

        NUMID_AQUARIUM_RECAP = inputValeur
    End Sub

    Private Sub BtnListeCrustaces_Click(sender As Object, e As EventArgs) Handles btnListeCrustaces.Click
        ' Crustaceans list, opened modally for this aquarium.
        frmCrustaceListe.inputModeOuverture = MODE_MODIFICATION
        frmCrustaceListe.inputNumIdAqua = inputValeur
        frmCrustaceListe.ShowDialog()
        frmCrustaceListe = Nothing

        If IsMonoExec() AndAlso IsMonoWindows() Then
            mainForm.MiseAJourCompteurs()
        End If

        NUMID_AQUARIUM_RECAP = inputValeur
    End Sub

    Private Sub btnListeAxolotls_Click(sender As Object, e As EventArgs) Handles btnListeAxolotls.Click
        ' Axolotls list. This button is visible only for aquariums that are not sea water.
        FrmAxolotlListe.inputModeOuverture = MODE_MODIFICATION
        FrmAxolotlListe.inputNumIdAqua = inputValeur
        FrmAxolotlListe.ShowDialog()
        FrmAxolotlListe = Nothing

        If IsMonoExec() AndAlso IsMonoWindows() Then
            mainForm.MiseAJourCompteurs()
        End If

        NUMID_AQUARIUM_RECAP = inputValeur
    End Sub

    Private Sub BtnParametresEau_Click(sender As Object, e As EventArgs) Handles btnParametresEau.Click
        ' Unlike the other lists, the water parameters list is opened without setting an opening
        ' mode.
        FrmParametresEauListe.inputNumIdAqua = inputValeur
        FrmParametresEauListe.ShowDialog()
        FrmParametresEauListe = Nothing

        If IsMonoExec() AndAlso IsMonoWindows() Then
            mainForm.MiseAJourCompteurs()
        End If

        NUMID_AQUARIUM_RECAP = inputValeur
    End Sub

    ''' <summary>
    ''' Both maintenance buttons share this handler and open the same list for this aquarium.
    ''' </summary>
    Private Sub BtnEntretiensListe_Click(sender As Object, e As EventArgs) Handles btnEntretiensListe.Click, btnEntretiensListe2.Click
        FrmEntretienListe.inputModeOuverture = MODE_MODIFICATION
        FrmEntretienListe.inputNumIdAqua = inputValeur
        FrmEntretienListe.ShowDialog()
        FrmEntretienListe = Nothing

        If IsMonoExec() AndAlso IsMonoWindows() Then
            mainForm.MiseAJourCompteurs()
        End If

        NUMID_AQUARIUM_RECAP = inputValeur
    End Sub

    Private Sub BtnMaterielListe_Click(sender As Object, e As EventArgs) Handles btnMaterielListe.Click
        ' Equipment list for this aquarium, opened modally.
        frmMaterielListe.inputModeOuverture = MODE_MODIFICATION
        frmMaterielListe.inputNumIdAqua = inputValeur
        frmMaterielListe.ShowDialog()
        frmMaterielListe = Nothing

        If IsMonoExec() AndAlso IsMonoWindows() Then
            mainForm.MiseAJourCompteurs()
        End If

        NUMID_AQUARIUM_RECAP = inputValeur
    End Sub

    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click

        ' Save is disabled first. Because PerformClick only raises Click on a button that can be
        ' selected, a lost-focus event fired during the save cannot trigger a second save.
        btnEnregistrer.Enabled = False
        'Mise à jour ou création du bloc notes
        Dim drBlocNotes As DataRow = LectureDonnees(mainForm.Bdd1.blocNotes, "numIdBlocNotes", inputValeur)
        If drBlocNotes IsNot Nothing Then 'il y a un bloc notes
            ' An existing note has its RTF replaced, and AcceptChanges marks the row unchanged in
            ' the DataTable right away.
            drBlocNotes.BeginEdit()
            drBlocNotes.Item("texte") = UcBlocNotes.GetRtf

            drBlocNotes.EndEdit()
            drBlocNotes.AcceptChanges()
        Else 'création
            ' With no note yet, a new row keyed by the aquarium id is added to the notepad table.
            Dim drMyBlocNotes As DataRow = mainForm.Bdd1.blocNotes.NewRow
            drMyBlocNotes("numIdBlocNotes") = inputValeur
            drMyBlocNotes("texte") = UcBlocNotes.GetRtf
            mainForm.Bdd1.blocNotes.Rows.Add(drMyBlocNotes)
            drMyBlocNotes = Nothing
        End If

        ' The whole database is persisted after the table is updated. Save stays disabled until
        ' the next edit.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
        btnEnregistrer.Enabled = False
    End Sub


    Private Sub UcBlocNotes_RichtextLostFocus(sender As Object, e As EventArgs) Handles UcBlocNotes.RichtextLostFocus
        ' Leaving the notepad saves automatically, but only when Save is enabled, which means an
        ' unsaved change is pending.
        btnEnregistrer.PerformClick()
    End Sub

    Private Sub UcBlocNotes_TextChanged(sender As Object, e As EventArgs) Handles UcBlocNotes.RichtextChanged, UcBlocNotes.ToolBarClick
        ' Both text edits and toolbar actions mark the note as changed by enabling Save.
        btnEnregistrer.Enabled = True
    End Sub
    Private Sub BtnAquaPrc_Click(sender As Object, e As EventArgs) Handles btnAquaPrc.Click
        ' Moving back means the current aquarium lies ahead, so Next is enabled. The filter takes
        ' active aquariums with a lower id, sorted descending, so the nearest one comes first.
        ' With ids 1, 3 and 7 and 7 current, the result is 3.
        btnAquaSvt.Enabled = True
        Dim rowsAqua() As DataRow = mainForm.Bdd1.Aquarium.Select("statut ='Actif' and numIdAqua < '" + inputValeur + "'", "numIdAqua DESC")
        If rowsAqua.Length Then
            inputValeur = rowsAqua(0).Item("numIdAqua").ToString
        Else
            ' When no lower active aquarium exists, the display falls back to
            ' NUMID_AQUARIUM_PAR_DEFAUT.
            inputValeur = NUMID_AQUARIUM_PAR_DEFAUT
        End If

        AfficheDetail()

        ' After the refresh, Previous stays enabled only if another active aquarium with a lower
        ' id exists.
        rowsAqua = mainForm.Bdd1.Aquarium.Select("statut ='Actif' and numIdAqua < '" + inputValeur + "'")
        If rowsAqua.Length = 0 Then
            btnAquaPrc.Enabled = False
        Else
            btnAquaPrc.Enabled = True
        End If
    End Sub

    Private Sub BtnAquaSvt_Click(sender As Object, e As EventArgs) Handles btnAquaSvt.Click
        ' This mirrors the Previous button: the nearest higher id is chosen through an ascending
        ' sort, with the same default fallback. Next is then disabled when no higher active id
        ' remains.
        btnAquaPrc.Enabled = True

        Dim rowsAqua() As DataRow = mainForm.Bdd1.Aquarium.Select("statut ='Actif' and numIdAqua > '" + inputValeur + "'", "numIdAqua ASC")
        If rowsAqua.Length Then
            inputValeur = rowsAqua(0).Item("numIdAqua").ToString
        Else
            inputValeur = NUMID_AQUARIUM_PAR_DEFAUT
        End If

        AfficheDetail()

        rowsAqua = mainForm.Bdd1.Aquarium.Select("statut ='Actif' and numIdAqua > '" + inputValeur + "'")
        If rowsAqua.Length = 0 Then
            btnAquaSvt.Enabled = False
        Else
            btnAquaSvt.Enabled = True
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Implements IFormBase.RefreshData with an empty body, so calls through the interface leave
    ''' the display as it is.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub

    Private Sub BtnListeInvertebres_Click(sender As Object, e As EventArgs) Handles btnListeInvertebres.Click
        frmInvertebreMarinListe.inputModeOuverture = MODE_MODIFICATION
        frmInvertebreMarinListe.inputNumIdAqua = inputValeur
        frmInvertebreMarinListe.ShowDialog()
        frmInvertebreMarinListe = Nothing

        If IsMonoExec() AndAlso IsMonoWindows() Then
            mainForm.MiseAJourCompteurs()
        End If

        NUMID_AQUARIUM_RECAP = inputValeur
    End Sub

    Private Sub TxtMateriel_GotFocus(sender As Object, e As EventArgs) Handles txtMateriel.GotFocus
        ' Focus is passed to the enclosing group box, so the equipment text box never keeps the
        ' focus.
        gbxMateriel.Focus()
    End Sub

    Private Sub TxtEntretiensVenir_GotFocus(sender As Object, e As EventArgs) Handles txtEntretiensVenir.GotFocus
        ' The upcoming-maintenance text box hands its focus to its group box in the same way.
        gbxProchainsEntretiens.Focus()
    End Sub

    ''' <summary>
    ''' Tri des entretiens par date
    ''' </summary>
    Friend Class DateEntretienComparer
        Implements IComparer(Of DataRow)

        ''' <summary>
        ''' Both date strings are parsed on every comparison, which gives chronological ascending
        ''' order. For example, an entry dated 2 Jan sorts before one dated 15 Mar regardless of how
        ''' the strings would sort as text.
        ''' </summary>
        Public Function Compare(x As DataRow, y As DataRow) As Integer Implements IComparer(Of DataRow).Compare
            Return Date.Compare(StringToDate(x("date").ToString), StringToDate(y("date").ToString))
        End Function
    End Class

End Class
