' The code moves images stored as bytes in the in-memory tables into GIF files and puts each
' file's relative path in place of the bytes. It also records the order of the MDI tabs and opens
' list and detail windows from menu items. MigrationImages builds the folder tree and then calls
' MigrationImagesSpecifique once for each table, passing the subfolder name and the identifier
' column that names each file. SaveOrderTabPages rebuilds the tabPagesOrder table from the open
' FrmRecapitulatif tabs and then saves through EnregistrerBaseDeDonnees. The menu handlers bring
' an open MDI child to the front if there is one; otherwise they show the form as a modal dialog
' and dispose of it afterwards.
Imports System.Net.Sockets
Imports System.Text
Imports System.IO
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common
Imports DalmeNia
Imports Obmetor.Database
Imports System.Runtime.CompilerServices
Imports PrideLio.FonctionsPrideLio
Imports System.Data.OleDb
Imports System.Web

Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    Public Delegate Sub AfficherMiseAJourObligatoireCallback(ByVal nouvelleVersion As String, ByVal desactivationVersion As String, ByVal rappelMajVersion As String)
    Public Delegate Sub AfficherNewsCallback(ByVal url As String, ByVal newsVersion As String)
    Public Delegate Sub AfficherBulleMiseAJourCallback(ByVal texteAfficher As String, ByVal largeurNotifyWindow As Integer, ByVal hauteurNotifyWindow As Integer)


#Region "Images"

    ''' <summary>
    ''' Effectue l'import des photos en base de données dans des fichiers stockés dans le répertoire images de obmetor
    ''' </summary>
    Public Sub MigrationImages()
        ' Set to True by any failed step. If the root folder cannot be created, nothing else runs.
        ' Otherwise the flag gathers failures across all categories so that the closing summary
        ' message is shown once.
        Dim erreurMigration As Boolean = False

        Try
            ' CreateDirectory does nothing when the folder already exists, so running the
            ' migration again does not fail at this step.
            Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images")
        Catch ex As Exception
            MsgBox("Erreur lors de la création du répertoire " + CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + vbCrLf + vbCrLf +
                   ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
            erreurMigration = True
        End Try

        ' Each category below has its own Try, so one failing table or folder still lets the later
        ' categories run. Each failure shows its own message before the summary.
        If Not erreurMigration Then
            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "poissons")
                ' The identifier column names each file. For example, a fish row whose
                ' numIdPoisson is 12 gives the file poissons\12.gif and the stored path
                ' poissons\12.gif, with the separator taken from Path.DirectorySeparatorChar.
                MigrationImagesSpecifique(Bdd1.Poisson, "poissons", "numIdPoisson")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des poissons" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "plantes")
                MigrationImagesSpecifique(Bdd1.Plante, "plantes", "numIdPlante")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des plantes" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "alevins")
                MigrationImagesSpecifique(Bdd1.Alevin, "alevins", "numIdAlevin")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des alevins" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "aquariums")
                MigrationImagesSpecifique(Bdd1.Aquarium, "aquariums", "numIdAqua")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des aquariums" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "coraux")
                MigrationImagesSpecifique(Bdd1.Coraux, "coraux", "numIdCoraux")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des coraux" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "crustaces")
                MigrationImagesSpecifique(Bdd1.Crustace, "crustaces", "numIdCrustace")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des crustacés" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "escargots")
                MigrationImagesSpecifique(Bdd1.Escargot, "escargots", "numIdEscargot")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des escargots" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "invertebres")
                MigrationImagesSpecifique(Bdd1.Invertebre, "invertebres", "numIdInvertebre")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des invertébrés marins" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "materiels")
                MigrationImagesSpecifique(Bdd1.Materiel, "materiels", "numIdMat")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des matériels" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "produits")
                MigrationImagesSpecifique(Bdd1.Produit, "produits", "numIdProduit")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des produits" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "reproductions")
                MigrationImagesSpecifique(Bdd1.Reproduction, "reproductions", "numIdReproduction")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des reproductions" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                ' For diaporamas and decorations only the folder is created. No table is passed to
                ' MigrationImagesSpecifique for them.
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "diaporamas")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des diaporamas" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "decorations")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des décorations" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            Try
                Directory.CreateDirectory(CHEMIN_LOCAL_INSTALLATION + Path.DirectorySeparatorChar + "images" + Path.DirectorySeparatorChar + "axolotls")
                MigrationImagesSpecifique(Bdd1.Axolotl, "axolotls", "numIdAxolotl")
            Catch ex As Exception
                MsgBox("Erreur lors de la migration des images des axolotls" + vbCrLf + vbCrLf +
                       ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
                erreurMigration = True
            End Try

            ' The summary is shown after every category has been attempted, no matter how many of
            ' them failed.
            If erreurMigration Then
                MsgBox("Erreur lors de la migration des images." + vbCrLf + "Veuillez redémarrer prideLio. Si le problème persiste, merci de me contacter.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ERREUR_TECHNIQUE)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Après le formatage du champ, l'import des photos en base de données dans des fichiers stockés dans le répertoire images de obmetor
    ''' </summary>
    Private Sub MigrationImagesSpecifique(ByVal dt As DataTable, ByVal chemin As String, ByVal numId As String)

        ' One variable is reused for every row. It is reset to Nothing after each row, so an image
        ' from an earlier row is never saved under a later row's name.
        Dim out As Image = Nothing

        For Each dr As DataRow In dt.Rows
            ' Rows with a DBNull photo are skipped and keep their DBNull value.
            If Not Convert.IsDBNull(dr("photo")) Then
                ' The DirectCast requires the column to hold a Byte array. Any other non-null type
                ' throws, which aborts the whole table and is caught by the caller's Try for that
                ' category.
                out = ByteArrayToImage(DirectCast(dr("photo"), Byte()))
                If out IsNot Nothing Then
                    ' The image is always written as GIF, whatever format the bytes came in. Two
                    ' rows with the same identifier would target the same file name.
                    out.Save(CHEMIN_LOCAL_IMAGES + Path.DirectorySeparatorChar + chemin + Path.DirectorySeparatorChar + dr(numId).ToString + ".gif", Imaging.ImageFormat.Gif)
                    ' The column keeps its byte type but now holds the ASCII bytes of the relative
                    ' path instead of image data. A later pass over the same rows would hand these
                    ' path bytes to ByteArrayToImage.
                    dr("photo") = System.Text.Encoding.ASCII.GetBytes(chemin + Path.DirectorySeparatorChar + dr(numId).ToString + ".gif")
                    ' Disposing after the save frees the image's resources and its hold on the
                    ' written file. A row where ByteArrayToImage returned Nothing keeps its
                    ' original bytes.
                    out.Dispose()
                End If
                out = Nothing
            End If
        Next

    End Sub

#End Region

#Region "Autres"

    Private Sub MdiTabControl_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles MdiTabControl.DragDrop
    End Sub
    Private Sub MdiTabControl_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles MdiTabControl.DragEnter
    End Sub
    Private Sub MdiTabControl_DragLeave(sender As Object, e As System.EventArgs) Handles MdiTabControl.DragLeave
    End Sub

    Private Sub MdiTabControl_LocationChanged(sender As Object, e As System.EventArgs) Handles MdiTabControl.LocationChanged
    End Sub

    Private Sub MdiTabControl_SelectedTabChanged(sender As Object, e As System.EventArgs) Handles MdiTabControl.SelectedTabChanged
        ' Changing the selected tab refreshes the counters so that they follow the newly shown
        ' tab.
        MiseAJourCompteurs()
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only where it is attached at run time. Each
    ''' time it fires it rewrites the saved tab order and the database.
    ''' </summary>
    Private Sub TabPage_Dragging(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        SaveOrderTabPages()
    End Sub

    ''' <summary>
    ''' The table is cleared first, so it always mirrors the current tabs; with no tabs open, an
    ''' empty table is saved. The loop walks from the last tab to the first, so the first row
    ''' belongs to the rightmost tab. For example, tabs whose inputValeur values are 5, 3 and 8 in
    ''' index order are stored as 8, 3, 5.
    ''' </summary>
    Public Sub SaveOrderTabPages()

        'Enregistrement de l'ordre des onglets

        Bdd1.tabPagesOrder.Rows.Clear()
        For i As Integer = MdiTabControl.TabPages.Count - 1 To 0 Step -1

            ' Every tab's form must be a FrmRecapitulatif whose inputValeur converts with CInt.
            ' Any other form makes DirectCast throw, and a non-numeric value makes CInt throw,
            ' leaving the table partly filled and unsaved.
            Bdd1.tabPagesOrder.Rows.Add(CInt(DirectCast(MdiTabControl.TabPages(i).Form, FrmRecapitulatif).inputValeur))
        Next

        ' The database is saved as a whole, not just the tab order table, so every call writes all
        ' pending changes.
        EnregistrerBaseDeDonnees()

    End Sub

#End Region

#Region "Menu"

    Private Sub ListeMagasinsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeMagasinsToolStripMenuItem.Click
        ' Both list entries forward to their modify entries through PerformClick, so each pair
        ' shares one handler.
        ModifierMagasinToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ListeMarquesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeMarquesToolStripMenuItem.Click
        ModifierMarqueToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' The open MDI children are matched to the list form by Name. An open form is activated and
    ''' brought to the front instead of being opened a second time.
    ''' </summary>
    Private Sub ListeDesAlimentationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeDesAlimentationsToolStripMenuItem.Click
        Dim dejaOuvert As Boolean = False

        For Each MDIChild As Form In Me.MdiChildren()
            If MDIChild.Name = FrmNourritureListe.Name Then
                dejaOuvert = True
                ActivateMdiChild(FrmNourritureListe)
                FrmNourritureListe.BringToFront()
                Exit For
            End If
        Next

        If Not dejaOuvert Then
            ' Close and Visible = False come before ShowDialog because ShowDialog throws on a form
            ' that is already visible. After the dialog returns, the form is disposed and the
            ' reference cleared so the disposed form is not shown again.
            FrmNourritureListe.Close()
            FrmNourritureListe.Visible = False
            FrmNourritureListe.ShowDialog()
            FrmNourritureListe.Dispose()
            FrmNourritureListe = Nothing
        Else
            ' This branch activates a form that was already activated and brought forward in the
            ' loop.
            FrmNourritureListe.Activate()
        End If

    End Sub

    Private Sub ParametresDeLeauDeConduiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParametresDeLeauDeConduiteToolStripMenuItem.Click
        ' Unlike the list handlers, this one does not check the MDI children and always shows the
        ' form as a modal dialog.
        frmParametresEauConduiteListe.Close()
        frmParametresEauConduiteListe.Visible = False
        frmParametresEauConduiteListe.ShowDialog()
        frmParametresEauConduiteListe.Dispose()
        frmParametresEauConduiteListe = Nothing
    End Sub

#End Region

    Private Sub AjouterAxolotlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterAxolotlToolStripMenuItem.Click

        FrmAxolotlDetail.Close()
        ' The creation mode is set after Close and before ShowDialog, so the detail form opens
        ' ready to add a new record rather than edit one.
        FrmAxolotlDetail.inputModeOuverture = MODE_CREATION
        FrmAxolotlDetail.Visible = False
        FrmAxolotlDetail.ShowDialog()
        FrmAxolotlDetail.Dispose()
        FrmAxolotlDetail = Nothing


    End Sub

    Private Sub ModifierAxolotlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierAxolotlToolStripMenuItem.Click

        ' This uses the same open-or-reuse pattern as the food list, with one extra step that
        ' filters by aquarium before showing the form.
        Dim dejaOuvert As Boolean = False

        For Each MDIChild As Form In Me.MdiChildren()
            If MDIChild.Name = FrmAxolotlListe.Name Then
                dejaOuvert = True
                ActivateMdiChild(FrmAxolotlListe)
                FrmAxolotlListe.BringToFront()
                Exit For
            End If
        Next

        If Not dejaOuvert Then
            FrmAxolotlListe.Close()
            FrmAxolotlListe.Visible = False
            ' When listeGlobale is False and a tab is selected, the list is limited to the
            ' selected tab's aquarium. The inputValeur passed here is the same value that
            ' SaveOrderTabPages stores as the tab order. With no selected tab, inputNumIdAqua is
            ' not set here.
            If Not listeGlobale _
                AndAlso MdiTabControl.TabPages.SelectedTab IsNot Nothing Then
                FrmAxolotlListe.inputNumIdAqua = DirectCast(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur
            End If
            FrmAxolotlListe.ShowDialog()
            FrmAxolotlListe.Dispose()
            FrmAxolotlListe = Nothing
        Else
            FrmAxolotlListe.Activate()
        End If


    End Sub

End Class
