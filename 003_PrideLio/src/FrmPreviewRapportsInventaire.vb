' Builds and shows inventory reports, mostly one aquarium at a time, in a window that holds eleven
' report viewers, one per category; only the viewer that matches inputModeOuverture is shown. Each
' category builder reads rows from mainForm.Bdd1 and filters them by the chosen aquarium and the
' checked status button. It then rewrites that category's scratch table in mainForm.BddTemp1,
' binds the table to its viewer and loads a report definition from Obmetor.Reports.dll.
' AfficheInventaire is the dispatcher called on load, on refresh and on every radio change, while
' the aquarium list and the date controls call a builder directly. BindingAquarium must run first,
' because a builder fills no data while no aquarium is selected.
Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports Microsoft.Reporting.WinForms
Imports Obmetor.Common
Imports Obmetor.Common.Gzip

''' <summary>
''' Implements IFormBase so the host can call RefreshData. The state used across calls is the mode
''' string, the combo selection, the radio and date controls, and the scratch tables in
''' mainForm.BddTemp1, which each builder empties and refills before its viewer is refreshed.
''' </summary>
Public Class FrmPreviewRapportsInventaire
    Implements PrideLio.Presentation.IFormBase

    ''' <summary>
    ''' Set by the caller before the form loads. It becomes the window title and is matched against
    ''' the MODE_INVENTAIRE_ constants by AfficheInventaire, BindingAquarium and the aquarium list
    ''' handler. A value that matches none of them leaves every builder uncalled, so the viewers
    ''' keep whatever visibility they already had.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    Public inputValeur As String = String.Empty

    ''' <summary>
    ''' Pressing F1 raises HelpRequested; the handler passes the topic key Rapports_inventaires and
    ''' an empty second argument to ExecuteShellWiki.
    ''' </summary>
    Private Sub FrmPreviewRapportsInventaire_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Rapports_inventaires", String.Empty)
    End Sub
    ''' <summary>
    ''' The aquarium list is bound before anything else so that a selection can exist when
    ''' AfficheInventaire runs the category builder; the builders test SelectedValue and skip all
    ''' data work while it is Nothing.
    ''' </summary>
    Private Sub FrmPreviewRapports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        BindingAquarium()
        Me.Text = Me.inputModeOuverture

        ' Every report definition is read from Obmetor.Reports.dll. Without that file, the window
        ' closes instead of building anything.
        If Not File.Exists(CHEMIN_LOCAL_INSTALLATION & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll") Then
            MessageBox.Show("L'installation de PrideLio n'est pas complète. Le fichier de rapports n'est plus présent." & vbNewLine & "Veuillez réinstaller PrideLio.", "PrideLio Rapports", MessageBoxButtons.OK, MessageBoxIcon.Error)
            'Ne pas charger le rapport
            Me.Opacity = 0
            Visible = False
            ' Close is posted through BeginInvoke so that it runs from the message loop after Load
            ' has returned. The zero opacity and the hidden state set just before keep the empty
            ' window from being drawn in the meantime.
            Me.BeginInvoke(New MethodInvoker(AddressOf [Close]))
        Else
            ' Reached only when the report assembly file exists. AfficheInventaire then sets up
            ' every viewer and builds the category chosen by inputModeOuverture.
            AfficheInventaire()
        End If
    End Sub
    ''' <summary>
    ''' A new aquarium rebuilds only the active category, by calling its builder directly rather
    ''' than going through AfficheInventaire, so viewer visibility and radio labels stay as they
    ''' are. BindingAquarium detaches this handler while it replaces the list's data source, so
    ''' rebinding does not run a builder.
    ''' </summary>
    Private Sub CbxAquarium_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxAquarium.SelectedIndexChanged
        Select Case Me.inputModeOuverture
            Case MODE_INVENTAIRE_POISSONS
                AfficheInventairePoisson()
            Case MODE_INVENTAIRE_PLANTES
                AfficheInventairePlantes()
            Case MODE_INVENTAIRE_ESCARGOTS
                AfficheInventaireEscargots()
            Case MODE_INVENTAIRE_CRUSTACES
                AfficheInventaireCrustaces()
            Case MODE_INVENTAIRE_MATERIEL
                AfficheInventaireMateriel()
            Case MODE_INVENTAIRE_PRODUITS
                AfficheInventaireProduits()
            Case MODE_INVENTAIRE_CORAUX
                AfficheInventaireCoraux()
            Case MODE_INVENTAIRE_PARAMETRE_EAU
                AfficheInventaireParametreEau()
            Case MODE_INVENTAIRE_INVERTEBRES
                AfficheInventaireInvertebresMarins()
            Case MODE_INVENTAIRE_DECORATION
                AfficheInventaireDecoration()
            Case MODE_INVENTAIRE_ENTRETIEN
                AfficheInventaireEntretien()
        End Select
    End Sub
    ''' <summary>
    ''' Loads the assembly at pathAssembly with Assembly.LoadFile and reads the named manifest
    ''' resource as text in Encoding.Default. That text goes to DecompresserChaine, which returns a
    ''' Boolean and fills retour. The result is String.Empty when the resource name is not found or
    ''' when DecompresserChaine returns False. A missing assembly file makes LoadFile throw instead
    ''' of returning empty.
    ''' </summary>
    Public Shared Function ChargerRessouce(ByVal pathAssembly As String, ByVal ressource As String) As String
        Dim assembly As System.Reflection.Assembly = System.Reflection.Assembly.LoadFile(pathAssembly)
        Dim stream As Stream
        stream = assembly.GetManifestResourceStream(ressource)
        If stream Is Nothing Then
            Return String.Empty
        Else
            Dim retour As String = String.Empty
            Dim contenu As String
            Using reader As New StreamReader(stream, System.Text.Encoding.Default)
                contenu = reader.ReadToEnd
            End Using
            If DecompresserChaine(contenu, retour) Then
                Return retour
            Else
                Return String.Empty
            End If
        End If
    End Function
    ''' <summary>
    ''' Adds the data source unless one with the same name and value is already there.
    ''' </summary>
    Private Shared Sub AjouterSource(ByVal sources As IList(Of ReportDataSource), ByVal source As ReportDataSource)
        ' Value is compared by reference. Each builder creates a new ReportDataSource but always
        ' wraps the same BindingSource field, so the first build adds one source and each later
        ' rebuild finds it already present. Without this check every rebuild would append another
        ' entry to DataSources.
        If Not sources.Any(Function(d) d.Value Is source.Value AndAlso d.Name = source.Name) Then sources.Add(source)
    End Sub
    ''' <summary>
    ''' Builds the fish report for the selected aquarium. It binds the InventairePoissons scratch
    ''' table, loads the definition, sets the afficherEtat parameter, then refills
    ''' InventairePoissons and donneesInventaire from Bdd1. The display settings and the refresh at
    ''' the end run even when no aquarium is selected, showing whatever the scratch tables still
    ''' hold.
    ''' </summary>
    Public Sub AfficheInventairePoisson()
        'L'affichage est lancé lors du chargement du cbx entrainant un plantage : Donc on teste si null
        If Not cbxAquarium.SelectedValue Is Nothing Then
            'Lier la source de données
            Dim datasource As ReportDataSource = New ReportDataSource()
            ' The BindingSource points at the InventairePoissons table object of BddTemp1. That
            ' object stays the same across rebuilds, so clearing and refilling it later is enough
            ' for the viewer to see the new rows on refresh.
            InventairePoissonsBindingSource.DataMember = "InventairePoissons"
            InventairePoissonsBindingSource.DataSource = mainForm.BddTemp1
            datasource.Value = InventairePoissonsBindingSource
            AjouterSource(ReportViewerPoissons.LocalReport.DataSources, datasource)

            'File permettant l'affichage des images dans le rapport
            ReportViewerPoissons.LocalReport.EnableExternalImages = True

            'Tentative d'affichage du rapport spécifique au navigateur
            Try
                ' Clearing ReportEmbeddedResource makes the LocalReport take its definition from
                ' the stream loaded next, not from a resource named on the viewer.
                ReportViewerPoissons.LocalReport.ReportEmbeddedResource = String.Empty
                Dim s As System.IO.Stream
                ' The definition comes from Obmetor.Reports.dll beside the executable. The
                ' resource name is InventairePoissons, then the suffix from
                ' GetLangueWindowsEnTexte, then .rdlc. If the assembly or resource cannot be
                ' loaded, the exception is swallowed and no new definition is loaded.
                s = System.Reflection.Assembly.LoadFrom(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll").GetManifestResourceStream("Obmetor.Reports.InventairePoissons" & GetLangueWindowsEnTexte() & ".rdlc")
                ReportViewerPoissons.LocalReport.LoadReportDefinition(s)
                ' LoadReportDefinition reads the definition from the stream, so the stream can be
                ' released right after.
                s.Dispose()
            Catch ex As Exception
            End Try

            ' Parameter prompts are hidden because afficherEtat is supplied by code below.
            ReportViewerPoissons.ShowParameterPrompts = False

            'Paramètre
            Dim param1 As ReportParameter = Nothing
            Dim rowToutAquarium() As DataRow
            Dim rowPoissons() As DataRow = Nothing

            ' Select Case True takes the first checked radio button. En service keeps statut
            ' 'Actif', hors service keeps 'Mort' and tous keeps both, so rows with any other
            ' statut are never listed. Rows are sorted by scientific name, then common name.
            ' AfficheInventaire hides the en-stock button in this mode, so it is not tested here.
            Select Case True
                Case radEnService.Checked
                    'Affiche les poissons en service
                    rowPoissons = mainForm.Bdd1.Poisson.Select("statut ='Actif' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                    ' The parameter is the text "False" when a single statut is listed and "True"
                    ' only for the mixed list, as the tous case below sets it.
                    param1 = New ReportParameter("afficherEtat", "False")
                Case radHorsService.Checked
                    'Affiche les poissons hors service
                    rowPoissons = mainForm.Bdd1.Poisson.Select("statut ='Mort' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                    param1 = New ReportParameter("afficherEtat", "False")
                Case radTous.Checked
                    'Affiche tous les poissons
                    rowPoissons = mainForm.Bdd1.Poisson.Select("(statut ='Actif' or statut='Mort') and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                    param1 = New ReportParameter("afficherEtat", "True")
            End Select
            ' Applied only after the definition has been loaded, because the afficherEtat
            ' parameter belongs to that definition.
            ReportViewerPoissons.LocalReport.SetParameters(param1)

            'Vide les tables 
            mainForm.BddTemp1.InventairePoissons.Clear()
            ' Both scratch tables are shared through mainForm and reused by every rebuild. Without
            ' emptying them first, rows from the previous aquarium or filter would remain in the
            ' report.
            mainForm.BddTemp1.donneesInventaire.Clear()

            ' The selected id must match an aquarium row, since element 0 of this result is read
            ' just below for the aquarium name.
            rowToutAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString)
            'Ecriture aqua (début)
            Dim rowAqua As DataRow = mainForm.BddTemp1.donneesInventaire.NewRow
            ' donneesInventaire receives one row, whose nomAqua is the AquariumNom resource format
            ' filled with the aquarium name.
            rowAqua("nomAqua") = String.Format(My.Resources.Resources.AquariumNom, rowToutAquarium(0).Item("nom").ToString)
            mainForm.BddTemp1.donneesInventaire.Rows.Add(rowAqua)

            'Remplissage de la base   
            Dim prix As Decimal = 0
            Dim uriPhoto As Uri = Nothing
            For index = 0 To rowPoissons.Length - 1
                ' Element 0 of the store lookup is read when the row is added, so every listed
                ' fish must reference an existing Magasin row through numIdMag.
                Dim rowMagasin() As DataRow = mainForm.Bdd1.Magasin.Select("numIdMag=" & rowPoissons(index).Item("numIdMag").ToString)
                Try
                    ' CDec throws on a DBNull or non-numeric cell, and the catch turns that into
                    ' 0. A fish with no price therefore shows 0, while a numeric cell keeps its
                    ' value.
                    prix = CDec(rowPoissons(index).Item("prix"))
                Catch ex As Exception
                    prix = 0
                End Try
                ' The photo path is CHEMIN_LOCAL_IMAGES, then the poissons folder, then
                ' numIdPoisson and .gif; for example, id 42 gives poissons, separator, 42.gif
                ' under that root. New Uri needs an absolute path, and AbsoluteUri turns it into
                ' the file URI form that the report uses for an external image.
                uriPhoto = New Uri(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "poissons" & System.IO.Path.DirectorySeparatorChar & rowPoissons(index).Item("numIdPoisson").ToString & ".gif")

                ' OriginalString is the plain path passed to the Uri, so File.Exists tests the
                ' file itself. When the file is missing, the photo column receives an empty string
                ' instead of a URI.
                If File.Exists(uriPhoto.OriginalString) Then
                    ' Values fill the InventairePoissons columns by position: store, aquarium,
                    ' name, translated scientific name, translated sex, size, price, purchase
                    ' date, comment converted by RtfToTxt, statut, death date, death cause, photo.
                    ' Any change to that table's column order must be made here and in the branch
                    ' below.
                    mainForm.BddTemp1.InventairePoissons.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowPoissons(index).Item("nom").ToString(), IndetermineeTraduction(rowPoissons(index).Item("nomSci").ToString), SexeTraduction(rowPoissons(index).Item("sexe").ToString), rowPoissons(index).Item("taille").ToString(), prix, rowPoissons(index).Item("dateAchat").ToString, RtfToTxt(rowPoissons(index).Item("commentaire").ToString()), rowPoissons(index).Item("statut").ToString(), rowPoissons(index).Item("dateDeces").ToString(), rowPoissons(index).Item("causeDeces").ToString(), uriPhoto.AbsoluteUri})
                Else
                    mainForm.BddTemp1.InventairePoissons.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowPoissons(index).Item("nom").ToString(), IndetermineeTraduction(rowPoissons(index).Item("nomSci").ToString), SexeTraduction(rowPoissons(index).Item("sexe").ToString), rowPoissons(index).Item("taille").ToString(), prix, rowPoissons(index).Item("dateAchat").ToString, RtfToTxt(rowPoissons(index).Item("commentaire").ToString()), rowPoissons(index).Item("statut").ToString(), rowPoissons(index).Item("dateDeces").ToString(), rowPoissons(index).Item("causeDeces").ToString(), ""})
                End If
            Next
            uriPhoto = Nothing
        End If

        ' These settings and the refresh sit outside the selection guard, so the viewer is redrawn
        ' in print layout at page width even with no aquarium selected.
        ReportViewerPoissons.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewerPoissons.ZoomMode = ZoomMode.PageWidth
        ReportViewerPoissons.RefreshReport()
    End Sub
    ''' <summary>
    ''' Runs the same pipeline as the fish builder, over Bdd1.Plante and the InventairePlantes
    ''' scratch table. No report parameter is sent, and the fifth column holds the position
    ''' translated by PositionTraduction instead of the sex.
    ''' </summary>
    Public Sub AfficheInventairePlantes()
        'L'affichage est lancé lors du chargement du cbx entrainant un plantage : Donc on teste si null
        If Not cbxAquarium.SelectedValue Is Nothing Then
            'Lier la source de données
            Dim datasource As ReportDataSource = New ReportDataSource()
            InventairePlantesBindingSource.DataMember = "InventairePlantes"
            InventairePlantesBindingSource.DataSource = mainForm.BddTemp1
            datasource.Value = InventairePlantesBindingSource
            AjouterSource(ReportViewerPlantes.LocalReport.DataSources, datasource)

            'File permettant l'affichage des images dans le rapport
            ReportViewerPlantes.LocalReport.EnableExternalImages = True

            'Tentative d'affichage du rapport spécifique au navigateur
            Try
                ReportViewerPlantes.LocalReport.ReportEmbeddedResource = String.Empty
                Dim s As System.IO.Stream
                ' The definition name is InventairePlantes plus the GetLangueWindowsEnTexte suffix
                ' plus .rdlc. Any failure while loading it is absorbed by the empty Catch.
                s = System.Reflection.Assembly.LoadFrom(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll").GetManifestResourceStream("Obmetor.Reports.InventairePlantes" & GetLangueWindowsEnTexte() & ".rdlc")
                ReportViewerPlantes.LocalReport.LoadReportDefinition(s)
                s.Dispose()
            Catch ex As Exception
            End Try

            Dim rowToutAquarium() As DataRow = Nothing
            Dim rowPlantes() As DataRow = Nothing

            ' Statut 'Actif' for en service, 'Mort' for hors service and both for tous, ordered by
            ' nomSci then nom, as for fish. Because no afficherEtat parameter is set here,
            ' ShowParameterPrompts keeps whatever value the viewer already has.
            Select Case True
                Case radEnService.Checked
                    'Affiche les planteons en service
                    rowPlantes = mainForm.Bdd1.Plante.Select("statut ='Actif' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                Case radHorsService.Checked
                    'Affiche les planteons hors service
                    rowPlantes = mainForm.Bdd1.Plante.Select("statut ='Mort' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                Case radTous.Checked
                    'Affiche tous les planteons
                    rowPlantes = mainForm.Bdd1.Plante.Select("(statut ='Actif' or statut='Mort') and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
            End Select

            'Vide les tables
            mainForm.BddTemp1.InventairePlantes.Clear()
            ' Emptied before refilling for the same reason as in the fish builder: the scratch
            ' tables are shared and would otherwise keep the previous aquarium's rows.
            mainForm.BddTemp1.donneesInventaire.Clear()

            rowToutAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString)
            'Ecriture aqua (début)
            Dim rowAqua As DataRow = mainForm.BddTemp1.donneesInventaire.NewRow
            rowAqua("nomAqua") = String.Format(My.Resources.Resources.AquariumNom, rowToutAquarium(0).Item("nom").ToString)
            mainForm.BddTemp1.donneesInventaire.Rows.Add(rowAqua)

            'Remplissage de la base  
            Dim prix As Decimal = 0
            Dim uriPhoto As Uri = Nothing

            ' Each plant must reference an existing Magasin row, since element 0 of the store
            ' lookup is read when the row is added; a missing price becomes 0 through the catch.
            For index = 0 To rowPlantes.Length - 1
                Dim rowMagasin() As DataRow = mainForm.Bdd1.Magasin.Select("numIdMag=" & rowPlantes(index).Item("numIdMag").ToString)
                Try
                    prix = CDec(rowPlantes(index).Item("prix"))
                Catch ex As Exception
                    prix = 0
                End Try
                ' Plant photos are looked up in the plantes folder, named after numIdPlante with a
                ' .gif extension.
                uriPhoto = New Uri(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "plantes" & System.IO.Path.DirectorySeparatorChar & rowPlantes(index).Item("numIdPlante").ToString & ".gif")

                If File.Exists(uriPhoto.OriginalString) Then
                    ' Column order matches the fish table except for the fifth value, the
                    ' translated position; the last value is the photo URI or an empty string.
                    mainForm.BddTemp1.InventairePlantes.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowPlantes(index).Item("nom").ToString(), IndetermineeTraduction(rowPlantes(index).Item("nomSci").ToString), PositionTraduction(rowPlantes(index).Item("position").ToString), rowPlantes(index).Item("taille").ToString(), prix, rowPlantes(index).Item("dateAchat").ToString, RtfToTxt(rowPlantes(index).Item("commentaire").ToString), rowPlantes(index).Item("statut").ToString(), rowPlantes(index).Item("dateDeces").ToString(), rowPlantes(index).Item("causeDeces").ToString(), uriPhoto.AbsoluteUri})
                Else
                    mainForm.BddTemp1.InventairePlantes.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowPlantes(index).Item("nom").ToString(), IndetermineeTraduction(rowPlantes(index).Item("nomSci").ToString), PositionTraduction(rowPlantes(index).Item("position").ToString), rowPlantes(index).Item("taille").ToString(), prix, rowPlantes(index).Item("dateAchat").ToString, RtfToTxt(rowPlantes(index).Item("commentaire").ToString), rowPlantes(index).Item("statut").ToString(), rowPlantes(index).Item("dateDeces").ToString(), rowPlantes(index).Item("causeDeces").ToString(), ""})
                End If
            Next
            uriPhoto = Nothing
        End If

        ' Display settings are applied even when the guard above skipped all data work.
        ReportViewerPlantes.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewerPlantes.ZoomMode = ZoomMode.PageWidth
        ReportViewerPlantes.RefreshReport()

    End Sub
    ''' <summary>
    ''' Snail builder, shaped like the fish builder but reading Bdd1.Escargot, filling
    ''' InventaireEscargots and looking for photos in the escargots folder. Unlike the fish report,
    ''' it sends no afficherEtat parameter.
    ''' </summary>
    Public Sub AfficheInventaireEscargots()
        'L'affichage est lancé lors du chargement du cbx entrainant un plantage : Donc on teste si null
        If Not cbxAquarium.SelectedValue Is Nothing Then
            'Lier la source de données
            Dim datasource As ReportDataSource = New ReportDataSource()
            InventaireEscargotsBindingSource.DataMember = "InventaireEscargots"
            InventaireEscargotsBindingSource.DataSource = mainForm.BddTemp1
            datasource.Value = InventaireEscargotsBindingSource
            AjouterSource(ReportViewerEscargots.LocalReport.DataSources, datasource)

            'File permettant l'affichage des images dans le rapport
            ReportViewerEscargots.LocalReport.EnableExternalImages = True

            'Tentative d'affichage du rapport spécifique au navigateur
            Try
                ReportViewerEscargots.LocalReport.ReportEmbeddedResource = String.Empty
                Dim s As System.IO.Stream
                ' The name is built as InventaireEscargots plus the language suffix plus .rdlc
                ' inside Obmetor.Reports; a missing resource ends in the empty Catch.
                s = System.Reflection.Assembly.LoadFrom(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll").GetManifestResourceStream("Obmetor.Reports.InventaireEscargots" & GetLangueWindowsEnTexte() & ".rdlc")
                ReportViewerEscargots.LocalReport.LoadReportDefinition(s)
                s.Dispose()
            Catch ex As Exception
            End Try

            Dim rowToutAquarium() As DataRow = Nothing
            Dim rowEscargots() As DataRow = Nothing

            ' Only the three status buttons are tested; en stock is hidden in this mode, so the
            ' first checked of the other three decides the filter.
            Select Case True
                Case radEnService.Checked
                    'Affiche les escargots en service
                    rowEscargots = mainForm.Bdd1.Escargot.Select("statut ='Actif' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                Case radHorsService.Checked
                    'Affiche les escargots hors service
                    rowEscargots = mainForm.Bdd1.Escargot.Select("statut ='Mort' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                Case radTous.Checked
                    'Affiche tous les escargots
                    rowEscargots = mainForm.Bdd1.Escargot.Select("(statut ='Actif' or statut='Mort') and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
            End Select

            'Vide les tables
            mainForm.BddTemp1.InventaireEscargots.Clear()
            mainForm.BddTemp1.donneesInventaire.Clear()

            rowToutAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString)
            'Ecriture aqua (début)
            Dim rowAqua As DataRow = mainForm.BddTemp1.donneesInventaire.NewRow
            rowAqua("nomAqua") = String.Format(My.Resources.Resources.AquariumNom, rowToutAquarium(0).Item("nom").ToString)
            mainForm.BddTemp1.donneesInventaire.Rows.Add(rowAqua)

            'Remplissage de la base  
            Dim prix As Decimal = 0
            Dim uriPhoto As Uri = Nothing

            ' Each snail needs a matching Magasin row, and a price CDec cannot convert falls back
            ' to 0.
            For index = 0 To rowEscargots.Length - 1
                Dim rowMagasin() As DataRow = mainForm.Bdd1.Magasin.Select("numIdMag=" & rowEscargots(index).Item("numIdMag").ToString)
                Try
                    prix = CDec(rowEscargots(index).Item("prix"))
                Catch ex As Exception
                    prix = 0
                End Try
                ' The photo file is numIdEscargot plus .gif in the escargots folder under
                ' CHEMIN_LOCAL_IMAGES.
                uriPhoto = New Uri(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "escargots" & System.IO.Path.DirectorySeparatorChar & rowEscargots(index).Item("numIdEscargot").ToString & ".gif")

                If File.Exists(uriPhoto.OriginalString) Then
                    ' Same thirteen-column layout as the fish table, with SexeTraduction applied
                    ' to the sex value and the photo URI last.
                    mainForm.BddTemp1.InventaireEscargots.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowEscargots(index).Item("nom").ToString(), IndetermineeTraduction(rowEscargots(index).Item("nomSci").ToString), SexeTraduction(rowEscargots(index).Item("sexe").ToString), rowEscargots(index).Item("taille").ToString(), prix, rowEscargots(index).Item("dateAchat").ToString, RtfToTxt(rowEscargots(index).Item("commentaire").ToString), rowEscargots(index).Item("statut").ToString(), rowEscargots(index).Item("dateDeces").ToString(), rowEscargots(index).Item("causeDeces").ToString(), uriPhoto.AbsoluteUri})
                Else
                    mainForm.BddTemp1.InventaireEscargots.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowEscargots(index).Item("nom").ToString(), IndetermineeTraduction(rowEscargots(index).Item("nomSci").ToString), SexeTraduction(rowEscargots(index).Item("sexe").ToString), rowEscargots(index).Item("taille").ToString(), prix, rowEscargots(index).Item("dateAchat").ToString, RtfToTxt(rowEscargots(index).Item("commentaire").ToString), rowEscargots(index).Item("statut").ToString(), rowEscargots(index).Item("dateDeces").ToString(), rowEscargots(index).Item("causeDeces").ToString(), ""})
                End If
            Next
            uriPhoto = Nothing
        End If

        ' The refresh shows the refilled InventaireEscargots rows through the BindingSource bound
        ' above.
        ReportViewerEscargots.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewerEscargots.ZoomMode = ZoomMode.PageWidth
        ReportViewerEscargots.RefreshReport()

    End Sub
    ''' <summary>
    ''' Crustacean builder following the fish pattern over Bdd1.Crustace and the InventaireCrustaces
    ''' scratch table, with photos in the crustaces folder and no report parameter.
    ''' </summary>
    Public Sub AfficheInventaireCrustaces()
        'L'affichage est lancé lors du chargement du cbx entrainant un plantage : Donc on teste si null
        If Not cbxAquarium.SelectedValue Is Nothing Then
            'Lier la source de données
            Dim datasource As ReportDataSource = New ReportDataSource()
            InventaireCrustacesBindingSource.DataMember = "InventaireCrustaces"
            InventaireCrustacesBindingSource.DataSource = mainForm.BddTemp1
            datasource.Value = InventaireCrustacesBindingSource
            AjouterSource(ReportViewerCrustaces.LocalReport.DataSources, datasource)

            'File permettant l'affichage des images dans le rapport
            ReportViewerCrustaces.LocalReport.EnableExternalImages = True

            'Tentative d'affichage du rapport spécifique au navigateur
            Try
                ReportViewerCrustaces.LocalReport.ReportEmbeddedResource = String.Empty
                Dim s As System.IO.Stream
                ' The definition name is InventaireCrustaces plus the GetLangueWindowsEnTexte
                ' suffix plus .rdlc.
                s = System.Reflection.Assembly.LoadFrom(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll").GetManifestResourceStream("Obmetor.Reports.InventaireCrustaces" & GetLangueWindowsEnTexte() & ".rdlc")
                ReportViewerCrustaces.LocalReport.LoadReportDefinition(s)
                s.Dispose()
            Catch ex As Exception
            End Try

            Dim rowToutAquarium() As DataRow = Nothing
            Dim rowCrustaces() As DataRow = Nothing

            ' Statut filter as for the other living categories: 'Actif', 'Mort' or both, sorted by
            ' nomSci then nom.
            Select Case True
                Case radEnService.Checked
                    'Affiche les crustacesons en service
                    rowCrustaces = mainForm.Bdd1.Crustace.Select("statut ='Actif' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                Case radHorsService.Checked
                    'Affiche les crustacesons hors service
                    rowCrustaces = mainForm.Bdd1.Crustace.Select("statut ='Mort' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                Case radTous.Checked
                    'Affiche tous les crustacesons
                    rowCrustaces = mainForm.Bdd1.Crustace.Select("(statut ='Actif' or statut='Mort') and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
            End Select

            'Vide les tables
            mainForm.BddTemp1.InventaireCrustaces.Clear()
            mainForm.BddTemp1.donneesInventaire.Clear()

            rowToutAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString)
            'Ecriture aqua (début)
            Dim rowAqua As DataRow = mainForm.BddTemp1.donneesInventaire.NewRow
            rowAqua("nomAqua") = String.Format(My.Resources.Resources.AquariumNom, rowToutAquarium(0).Item("nom").ToString)
            mainForm.BddTemp1.donneesInventaire.Rows.Add(rowAqua)

            'Remplissage de la base  
            Dim prix As Decimal = 0
            Dim uriPhoto As Uri = Nothing

            ' Each crustacean must reference an existing store through numIdMag; an unreadable
            ' price becomes 0.
            For index = 0 To rowCrustaces.Length - 1
                Dim rowMagasin() As DataRow = mainForm.Bdd1.Magasin.Select("numIdMag=" & rowCrustaces(index).Item("numIdMag").ToString)
                Try
                    prix = CDec(rowCrustaces(index).Item("prix"))
                Catch ex As Exception
                    prix = 0
                End Try
                ' The photo is found by numIdCrustace in the crustaces folder; a missing file
                ' leaves the photo column empty.
                uriPhoto = New Uri(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "crustaces" & System.IO.Path.DirectorySeparatorChar & rowCrustaces(index).Item("numIdCrustace").ToString & ".gif")

                If File.Exists(uriPhoto.OriginalString) Then
                    ' Values fill InventaireCrustaces by position, in the same order as the fish
                    ' table, ending with the photo URI.
                    mainForm.BddTemp1.InventaireCrustaces.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowCrustaces(index).Item("nom").ToString(), IndetermineeTraduction(rowCrustaces(index).Item("nomSci").ToString), SexeTraduction(rowCrustaces(index).Item("sexe").ToString), rowCrustaces(index).Item("taille").ToString(), prix, rowCrustaces(index).Item("dateAchat").ToString, RtfToTxt(rowCrustaces(index).Item("commentaire").ToString), rowCrustaces(index).Item("statut").ToString(), rowCrustaces(index).Item("dateDeces").ToString(), rowCrustaces(index).Item("causeDeces").ToString(), uriPhoto.AbsoluteUri})
                Else
                    mainForm.BddTemp1.InventaireCrustaces.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowCrustaces(index).Item("nom").ToString(), IndetermineeTraduction(rowCrustaces(index).Item("nomSci").ToString), SexeTraduction(rowCrustaces(index).Item("sexe").ToString), rowCrustaces(index).Item("taille").ToString(), prix, rowCrustaces(index).Item("dateAchat").ToString, RtfToTxt(rowCrustaces(index).Item("commentaire").ToString), rowCrustaces(index).Item("statut").ToString(), rowCrustaces(index).Item("dateDeces").ToString(), rowCrustaces(index).Item("causeDeces").ToString(), ""})
                End If
            Next
            uriPhoto = Nothing
        End If

        ' Print layout and page-width zoom are set before the refresh, whether or not data was
        ' rebuilt.
        ReportViewerCrustaces.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewerCrustaces.ZoomMode = ZoomMode.PageWidth
        ReportViewerCrustaces.RefreshReport()

    End Sub
    ''' <summary>
    ''' Equipment builder. Unlike the living categories, it keeps only rows with statut 'Actif' and
    ''' filters on the etat column instead. It offers four radio choices including en stock, shows
    ''' no photos, and resolves both a store and a brand for each row.
    ''' </summary>
    Public Sub AfficheInventaireMateriel()
        'L'affichage est lancé lors du chargement du cbx entrainant un plantage : Donc on teste si null
        If Not cbxAquarium.SelectedValue Is Nothing Then


            'Lier la source de données
            Dim datasource As ReportDataSource = New ReportDataSource()
            InventaireMaterielBindingSource.DataMember = "InventaireMateriel"
            InventaireMaterielBindingSource.DataSource = mainForm.BddTemp1
            datasource.Value = InventaireMaterielBindingSource
            ' Same deduplicated binding as the other builders; because the BindingSource object is
            ' reused, repeated rebuilds keep a single data source on this viewer.
            AjouterSource(ReportViewerMateriel.LocalReport.DataSources, datasource)

            'Tentative d'affichage du rapport spécifique au navigateur
            Try
                ReportViewerMateriel.LocalReport.ReportEmbeddedResource = String.Empty
                Dim s As System.IO.Stream
                ' The definition name is InventaireMateriel plus the language suffix plus .rdlc.
                ' External images are not enabled for this report.
                s = System.Reflection.Assembly.LoadFrom(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll").GetManifestResourceStream("Obmetor.Reports.InventaireMateriel" & GetLangueWindowsEnTexte() & ".rdlc")
                ReportViewerMateriel.LocalReport.LoadReportDefinition(s)
                s.Dispose()
            Catch ex As Exception
            End Try

            Dim rowToutAquarium() As DataRow = Nothing
            Dim rowMateriel() As DataRow = Nothing

            ' En service also accepts rows whose etat is NULL, so equipment with no recorded state
            ' counts as in service. Hors service and en stock need the exact texts 'Hors Service'
            ' and 'En stock'. Tous takes every active row whatever its etat, and sorting is by
            ' name only.
            Select Case True
                Case radEnService.Checked
                    'Affiche le materieloisson en service
                    rowMateriel = mainForm.Bdd1.Materiel.Select("statut ='Actif' and (etat='En Service' or etat is NULL) and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nom ASC")
                Case radHorsService.Checked
                    'Affiche le materieloisson hors service
                    rowMateriel = mainForm.Bdd1.Materiel.Select("statut ='Actif' and etat='Hors Service' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nom ASC")
                Case radEnStock.Checked
                    'Affiche le materieloisson en stock
                    rowMateriel = mainForm.Bdd1.Materiel.Select("statut ='Actif' and etat='En stock' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nom ASC")
                Case radTous.Checked
                    'Affiche tous les materieloissons
                    rowMateriel = mainForm.Bdd1.Materiel.Select("statut ='Actif' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nom ASC")
            End Select

            'Vide les tables
            mainForm.BddTemp1.InventaireMateriel.Clear()
            ' Emptied first because these scratch tables are shared through mainForm and reused on
            ' every rebuild.
            mainForm.BddTemp1.donneesInventaire.Clear()

            rowToutAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString)
            'Ecriture aqua (début)
            Dim rowAqua As DataRow = mainForm.BddTemp1.donneesInventaire.NewRow
            rowAqua("nomAqua") = String.Format(My.Resources.Resources.AquariumNom, rowToutAquarium(0).Item("nom").ToString)
            mainForm.BddTemp1.donneesInventaire.Rows.Add(rowAqua)

            'Remplissage de la base
            Dim prix As Decimal = 0
            ' dureeVie is the out target of both TryParse calls in the row below. Each If reads it
            ' right after its own TryParse, so sharing one variable does not mix the two
            ' durations.
            Dim dureeVie As Decimal = 0

            ' Each equipment row needs matching Magasin and Marque rows, because element 0 of both
            ' lookups is read without a check.
            For index = 0 To rowMateriel.Length - 1
                Dim rowMagasin() As DataRow = mainForm.Bdd1.Magasin.Select("numIdMag=" & rowMateriel(index).Item("numIdMag").ToString)
                Dim rowMarque() As DataRow = mainForm.Bdd1.Marque.Select("numIdMarque=" & rowMateriel(index).Item("numIdMarque").ToString)

                Try
                    prix = CDec(rowMateriel(index).Item("prix"))
                Catch ex As Exception
                    prix = 0
                End Try

                ' Columns by position: store, aquarium, translated brand, name, translated type,
                ' purchase date, price, notePerso, plain-text comment, lifetime, lifetime unit,
                ' date of use, duration of use. Both durations go through Decimal.TryParse, so a
                ' cell of "12" gives 12, while an empty or non-numeric cell gives 0.
                mainForm.BddTemp1.InventaireMateriel.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), IndetermineeTraduction(rowMarque(0).Item("nom").ToString), rowMateriel(index).Item("nom").ToString(), IndetermineeTraduction(rowMateriel(index).Item("type").ToString), rowMateriel(index).Item("dateAchat").ToString, prix, rowMateriel(index).Item("notePerso").ToString, RtfToTxt(rowMateriel(index).Item("commentaire").ToString), If(Decimal.TryParse(rowMateriel(index).Item("dureeDeVie").ToString, dureeVie), dureeVie, Decimal.Zero), rowMateriel(index).Item("uniteDeVie").ToString, rowMateriel(index).Item("dateUtilisation").ToString, If(Decimal.TryParse(rowMateriel(index).Item("dureeUtilisation").ToString, dureeVie), dureeVie, Decimal.Zero)})
            Next
        End If

        ' The viewer is refreshed after the guard, even when no aquarium is selected.
        ReportViewerMateriel.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewerMateriel.ZoomMode = ZoomMode.PageWidth
        ReportViewerMateriel.RefreshReport()

    End Sub
    ''' <summary>
    ''' Product builder, the same as the equipment builder but over Bdd1.Produit and the
    ''' InventaireProduits scratch table, with the same etat-based filters and the same
    ''' thirteen-column layout.
    ''' </summary>
    Public Sub AfficheInventaireProduits()
        'L'affichage est lancé lors du chargement du cbx entrainant un plantage : Donc on teste si null
        If Not cbxAquarium.SelectedValue Is Nothing Then
            'Lier la source de données
            Dim datasource As ReportDataSource = New ReportDataSource()
            InventaireProduitsBindingSource.DataMember = "InventaireProduits"
            InventaireProduitsBindingSource.DataSource = mainForm.BddTemp1
            datasource.Value = InventaireProduitsBindingSource
            AjouterSource(ReportViewerProduits.LocalReport.DataSources, datasource)

            'Tentative d'affichage du rapport spécifique au navigateur
            Try
                ReportViewerProduits.LocalReport.ReportEmbeddedResource = String.Empty
                Dim s As System.IO.Stream
                ' The definition name is InventaireProduits plus the GetLangueWindowsEnTexte
                ' suffix plus .rdlc; failures are absorbed by the empty Catch.
                s = System.Reflection.Assembly.LoadFrom(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll").GetManifestResourceStream("Obmetor.Reports.InventaireProduits" & GetLangueWindowsEnTexte() & ".rdlc")
                ReportViewerProduits.LocalReport.LoadReportDefinition(s)
                s.Dispose()
            Catch ex As Exception
            End Try

            Dim rowToutAquarium() As DataRow = Nothing
            Dim rowProduit() As DataRow = Nothing

            ' En service includes rows whose etat is NULL; hors service and en stock need the
            ' exact etat texts; tous keeps every active product. All results are sorted by name.
            Select Case True
                Case radEnService.Checked
                    'Affiche les produitsons en service
                    rowProduit = mainForm.Bdd1.Produit.Select("statut ='Actif' and (etat='En Service' or etat is NULL) and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nom ASC")
                Case radHorsService.Checked
                    'Affiche les produitsons hors service
                    rowProduit = mainForm.Bdd1.Produit.Select("statut ='Actif' and etat='Hors Service' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nom ASC")
                Case radEnStock.Checked
                    'Affiche le produitoisson en stock
                    rowProduit = mainForm.Bdd1.Produit.Select("statut ='Actif' and etat='En stock' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nom ASC")
                Case radTous.Checked
                    'Affiche tous les produitsons
                    rowProduit = mainForm.Bdd1.Produit.Select("statut ='Actif' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nom ASC")
            End Select

            'Vide les tables
            mainForm.BddTemp1.InventaireProduits.Clear()
            mainForm.BddTemp1.donneesInventaire.Clear()

            rowToutAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString)
            'Ecriture aqua (début)
            Dim rowAqua As DataRow = mainForm.BddTemp1.donneesInventaire.NewRow
            rowAqua("nomAqua") = String.Format(My.Resources.Resources.AquariumNom, rowToutAquarium(0).Item("nom").ToString)
            mainForm.BddTemp1.donneesInventaire.Rows.Add(rowAqua)

            'Remplissage de la base
            Dim prix As Decimal = 0
            Dim dureeVie As Decimal = 0

            ' Each product must reference existing Magasin and Marque rows; an unreadable price
            ' becomes 0.
            For index = 0 To rowProduit.Length - 1
                Dim rowMagasin() As DataRow = mainForm.Bdd1.Magasin.Select("numIdMag=" & rowProduit(index).Item("numIdMag").ToString)
                Dim rowMarque() As DataRow = mainForm.Bdd1.Marque.Select("numIdMarque=" & rowProduit(index).Item("numIdMarque").ToString)

                Try
                    prix = CDec(rowProduit(index).Item("prix"))
                Catch ex As Exception
                    prix = 0
                End Try

                ' Same column order as the equipment table. Both durations fall back to 0 when
                ' Decimal.TryParse fails, with dureeVie reused as the out target.
                mainForm.BddTemp1.InventaireProduits.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), IndetermineeTraduction(rowMarque(0).Item("nom").ToString), rowProduit(index).Item("nom").ToString(), IndetermineeTraduction(rowProduit(index).Item("type").ToString), rowProduit(index).Item("dateAchat").ToString, prix, rowProduit(index).Item("notePerso").ToString, RtfToTxt(rowProduit(index).Item("commentaire").ToString), If(Decimal.TryParse(rowProduit(index).Item("dureeDeVie").ToString, dureeVie), dureeVie, Decimal.Zero), rowProduit(index).Item("uniteDeVie").ToString, rowProduit(index).Item("dateUtilisation").ToString, If(Decimal.TryParse(rowProduit(index).Item("dureeUtilisation").ToString, dureeVie), dureeVie, Decimal.Zero)})
            Next
        End If

        ReportViewerProduits.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewerProduits.ZoomMode = ZoomMode.PageWidth
        ReportViewerProduits.RefreshReport()

    End Sub
    ''' <summary>
    ''' Coral builder following the fish pattern over Bdd1.Coraux. In this mode the aquarium list
    ''' offers only active saltwater tanks, and the fifth column is the position translated by
    ''' PositionCorauxTraduction.
    ''' </summary>
    Public Sub AfficheInventaireCoraux()
        'L'affichage est lancé lors du chargement du cbx entrainant un plantage : Donc on teste si null
        If Not cbxAquarium.SelectedValue Is Nothing Then
            'Lier la source de données
            Dim datasource As ReportDataSource = New ReportDataSource()
            InventaireCorauxBindingSource.DataMember = "InventaireCoraux"
            InventaireCorauxBindingSource.DataSource = mainForm.BddTemp1
            datasource.Value = InventaireCorauxBindingSource
            AjouterSource(ReportViewerCoraux.LocalReport.DataSources, datasource)

            'File permettant l'affichage des images dans le rapport
            ReportViewerCoraux.LocalReport.EnableExternalImages = True

            Try
                'Tentative d'affichage du rapport spécifique au navigateur
                ReportViewerCoraux.LocalReport.ReportEmbeddedResource = String.Empty
                Dim s As System.IO.Stream
                ' The definition name is InventaireCoraux plus the language suffix plus .rdlc,
                ' taken from Obmetor.Reports.dll next to the executable.
                s = System.Reflection.Assembly.LoadFrom(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll").GetManifestResourceStream("Obmetor.Reports.InventaireCoraux" & GetLangueWindowsEnTexte() & ".rdlc")
                ReportViewerCoraux.LocalReport.LoadReportDefinition(s)
                s.Dispose()
            Catch ex As Exception
            End Try

            Dim rowToutAquarium() As DataRow = Nothing
            Dim rowCoraux() As DataRow = Nothing

            ' Statut filter as for the other living categories, sorted by nomSci then nom; no
            ' afficherEtat parameter is set.
            Select Case True
                Case radEnService.Checked
                    'Affiche les corauxons en service
                    rowCoraux = mainForm.Bdd1.Coraux.Select("statut ='Actif' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                Case radHorsService.Checked
                    'Affiche les corauxons hors service
                    rowCoraux = mainForm.Bdd1.Coraux.Select("statut ='Mort' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                Case radTous.Checked
                    'Affiche tous les corauxons
                    rowCoraux = mainForm.Bdd1.Coraux.Select("(statut ='Actif' or statut='Mort') and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
            End Select

            'Vide les tables
            mainForm.BddTemp1.InventaireCoraux.Clear()
            mainForm.BddTemp1.donneesInventaire.Clear()

            rowToutAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString)
            'Ecriture aqua (début)
            Dim rowAqua As DataRow = mainForm.BddTemp1.donneesInventaire.NewRow
            rowAqua("nomAqua") = String.Format(My.Resources.Resources.AquariumNom, rowToutAquarium(0).Item("nom").ToString)
            mainForm.BddTemp1.donneesInventaire.Rows.Add(rowAqua)

            'Remplissage de la base  
            Dim prix As Decimal = 0
            Dim uriPhoto As Uri = Nothing

            ' Each coral must reference an existing store row; a price that CDec rejects becomes
            ' 0.
            For index = 0 To rowCoraux.Length - 1
                Dim rowMagasin() As DataRow = mainForm.Bdd1.Magasin.Select("numIdMag=" & rowCoraux(index).Item("numIdMag").ToString)
                Try
                    prix = CDec(rowCoraux(index).Item("prix"))
                Catch ex As Exception
                    prix = 0
                End Try
                ' Coral photos are looked up in the coraux folder under the numIdCoraux value with
                ' a .gif extension.
                uriPhoto = New Uri(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "coraux" & System.IO.Path.DirectorySeparatorChar & rowCoraux(index).Item("numIdCoraux").ToString & ".gif")

                If File.Exists(uriPhoto.OriginalString) Then
                    ' The photo URI is the last of the thirteen values; when the file is missing,
                    ' the branch below passes an empty string there.
                    mainForm.BddTemp1.InventaireCoraux.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowCoraux(index).Item("nom").ToString(), IndetermineeTraduction(rowCoraux(index).Item("nomSci").ToString), PositionCorauxTraduction(rowCoraux(index).Item("position").ToString), rowCoraux(index).Item("taille").ToString(), prix, rowCoraux(index).Item("dateAchat").ToString, RtfToTxt(rowCoraux(index).Item("commentaire").ToString), rowCoraux(index).Item("statut").ToString(), rowCoraux(index).Item("dateDeces").ToString(), rowCoraux(index).Item("causeDeces").ToString(), uriPhoto.AbsoluteUri})
                Else
                    mainForm.BddTemp1.InventaireCoraux.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowCoraux(index).Item("nom").ToString(), IndetermineeTraduction(rowCoraux(index).Item("nomSci").ToString), PositionCorauxTraduction(rowCoraux(index).Item("position").ToString), rowCoraux(index).Item("taille").ToString(), prix, rowCoraux(index).Item("dateAchat").ToString, RtfToTxt(rowCoraux(index).Item("commentaire").ToString), rowCoraux(index).Item("statut").ToString(), rowCoraux(index).Item("dateDeces").ToString(), rowCoraux(index).Item("causeDeces").ToString(), ""})
                End If
            Next
            uriPhoto = Nothing
        End If

        ' The refresh runs even when the guard skipped the rebuild.
        ReportViewerCoraux.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewerCoraux.ZoomMode = ZoomMode.PageWidth
        ReportViewerCoraux.RefreshReport()
    End Sub
    ''' <summary>
    ''' Water-parameter builder. It has no status radio filter but can restrict measurements to a
    ''' date range. It loads the data in two passes, so the date filter runs against the columns of
    ''' the scratch table layout rather than against Bdd1.
    ''' </summary>
    Public Sub AfficheInventaireParametreEau()
        'L'affichage est lancé lors du chargement du cbx entrainant un plantage : Donc on teste si null
        If Not cbxAquarium.SelectedValue Is Nothing Then
            'Lier la source de données
            Dim datasource As ReportDataSource = New ReportDataSource()
            ParametreEauBindingSource.DataMember = "ParametreEau"
            ParametreEauBindingSource.DataSource = mainForm.BddTemp1
            datasource.Value = ParametreEauBindingSource
            AjouterSource(ReportViewerParametreEau.LocalReport.DataSources, datasource)

            Try
                Dim s As System.IO.Stream

                'Tentative d'affichage du rapport spécifique
                ReportViewerParametreEau.LocalReport.ReportEmbeddedResource = String.Empty
                ' The definition name is InventaireParametreEau plus the language suffix plus
                ' .rdlc. External images are not enabled for this report.
                s = System.Reflection.Assembly.LoadFrom(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll").GetManifestResourceStream("Obmetor.Reports.InventaireParametreEau" & GetLangueWindowsEnTexte() & ".rdlc")
                ReportViewerParametreEau.LocalReport.LoadReportDefinition(s)
                s.Dispose()

            Catch ex As Exception
            End Try

            ' Only donneesInventaire is emptied here; the ParametreEau scratch table is filled
            ' later through ChargeParametreEauTemp.
            mainForm.BddTemp1.donneesInventaire.Clear()

            Dim rowToutAquarium() As DataRow = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString)
            Dim copieTableParamEau As DataTable = New DataTable
            ' Clone copies the column layout of the ParametreEau scratch table without any rows,
            ' giving an empty staging table. The DataTable created on the line above is replaced
            ' by it.
            copieTableParamEau = mainForm.BddTemp1.ParametreEau.Clone
            ' First pass: every active measurement of the aquarium, oldest first, with no date
            ' limit yet.
            Dim rowParamEau() = mainForm.Bdd1.ParametreEau.Select("statut ='Actif' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "date ASC")
            ' The last argument is True only when the aquarium's type equals the text
            ' TypeAquaEnFrancais returns for the saltwater resource; any other type passes False.
            If rowToutAquarium(0).Item("type").ToString = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then
                ChargeParametreEauTemp(copieTableParamEau, rowParamEau, rowToutAquarium(0).Item("nom").ToString, True)
            Else
                ChargeParametreEauTemp(copieTableParamEau, rowParamEau, rowToutAquarium(0).Item("nom").ToString, False)
            End If

            'Ajout du filtre sur les dates
            Dim filtre As String = "statut ='Actif' and numIdAqua=" & cbxAquarium.SelectedValue.ToString
            ' Each bound applies only when its checkbox is ticked, and both are inclusive. The
            ' picker value is written month, day, four-digit year between # marks, the date
            ' literal form of a DataTable filter expression.
            If chkDateDebut.Checked Then
                filtre &= " and date >= #" & Me.dtpDebut.Value.ToString("MM/dd/yyyy") & "#"
            End If
            If chkDateFin.Checked Then
                filtre &= " and date <= #" & Me.dtpFin.Value.ToString("MM/dd/yyyy") & "#"
            End If
            ' Second pass: the filter runs on the staging copy, not on Bdd1, so statut, aquarium
            ' and date conditions apply to the rows ChargeParametreEauTemp put there.
            rowParamEau = copieTableParamEau.Select(filtre, "date ASC")

            'Ecriture aqua (début)
            Dim rowAqua As DataRow = mainForm.BddTemp1.donneesInventaire.NewRow
            rowAqua("nomAqua") = String.Format(My.Resources.Resources.AquariumNom, rowToutAquarium(0).Item("nom").ToString)
            mainForm.BddTemp1.donneesInventaire.Rows.Add(rowAqua)

            'Remplissage de la base
            With mainForm.BddTemp1
                ' The saltwater test is repeated to fill the real ParametreEau scratch table from
                ' the date-filtered rows.
                If rowToutAquarium(0).Item("type").ToString = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then
                    ChargeParametreEauTemp(.ParametreEau, rowParamEau, rowToutAquarium(0).Item("nom").ToString, True)
                Else
                    ChargeParametreEauTemp(.ParametreEau, rowParamEau, rowToutAquarium(0).Item("nom").ToString, False)
                End If
            End With

        End If

        ' Refreshing here shows the rows written by the second ChargeParametreEauTemp call.
        ReportViewerParametreEau.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewerParametreEau.ZoomMode = ZoomMode.PageWidth
        ReportViewerParametreEau.RefreshReport()
    End Sub
    ''' <summary>
    ''' Marine-invertebrate builder following the fish pattern over Bdd1.Invertebre. Its rows carry
    ''' no sex or position value, so they have one column fewer than fish rows.
    ''' </summary>
    Public Sub AfficheInventaireInvertebresMarins()
        'L'affichage est lancé lors du chargement du cbx entrainant un plantage : Donc on teste si null
        If Not cbxAquarium.SelectedValue Is Nothing Then
            'Lier la source de données
            Dim datasource As ReportDataSource = New ReportDataSource()
            InventaireInvertebresBindingSource.DataMember = "InventaireInvertebres"
            InventaireInvertebresBindingSource.DataSource = mainForm.BddTemp1
            datasource.Value = InventaireInvertebresBindingSource
            AjouterSource(ReportViewerInvertebresMarins.LocalReport.DataSources, datasource)

            'File permettant l'affichage des images dans le rapport
            ReportViewerInvertebresMarins.LocalReport.EnableExternalImages = True

            'Tentative d'affichage du rapport spécifique au navigateur
            Try
                ReportViewerInvertebresMarins.LocalReport.ReportEmbeddedResource = String.Empty
                Dim s As System.IO.Stream
                ' The definition name ends in InventaireInvertebresMarins while the bound table is
                ' InventaireInvertebres; the name is built with the language suffix and .rdlc.
                s = System.Reflection.Assembly.LoadFrom(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll").GetManifestResourceStream("Obmetor.Reports.InventaireInvertebresMarins" & GetLangueWindowsEnTexte() & ".rdlc")
                ReportViewerInvertebresMarins.LocalReport.LoadReportDefinition(s)
                s.Dispose()
            Catch ex As Exception
            End Try

            'Réinitialise la table
            mainForm.BddTemp1.donneesInventaire.Clear()

            Dim rowToutAquarium() As DataRow = Nothing
            Dim rowInvertebres() As DataRow = Nothing

            ' Statut 'Actif', 'Mort' or both, according to the first checked status button, sorted
            ' by nomSci then nom.
            Select Case True
                Case radEnService.Checked
                    'Affiche les invertebres marins en service
                    rowInvertebres = mainForm.Bdd1.Invertebre.Select("statut ='Actif' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                Case radHorsService.Checked
                    'Affiche les invertebres marins hors service
                    rowInvertebres = mainForm.Bdd1.Invertebre.Select("statut ='Mort' and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
                Case radTous.Checked
                    'Affiche tous les invertebres marins
                    rowInvertebres = mainForm.Bdd1.Invertebre.Select("(statut ='Actif' or statut='Mort') and numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nomSci ASC, nom ASC")
            End Select

            'Vide les tables
            mainForm.BddTemp1.InventaireInvertebres.Clear()
            mainForm.BddTemp1.donneesInventaire.Clear()

            rowToutAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString)
            'Ecriture aqua (début)
            Dim rowAqua As DataRow = mainForm.BddTemp1.donneesInventaire.NewRow
            rowAqua("nomAqua") = String.Format(My.Resources.Resources.AquariumNom, rowToutAquarium(0).Item("nom").ToString)
            mainForm.BddTemp1.donneesInventaire.Rows.Add(rowAqua)

            'Nombre à virgule flottante
            Dim prix As Decimal = 0
            Dim uriPhoto As Uri = Nothing

            'Remplissage de la base
            For index As Integer = 0 To rowInvertebres.Length - 1
                ' Each invertebrate must reference an existing Magasin row; a price that cannot be
                ' converted becomes 0.
                Dim rowMagasin() As DataRow = mainForm.Bdd1.Magasin.Select("numIdMag=" & rowInvertebres(index).Item("numIdMag").ToString)
                Try
                    prix = CDec(rowInvertebres(index).Item("prix"))
                Catch ex As Exception
                    prix = 0
                End Try

                ' Photos are looked up in the invertebres folder, named after numIdInvertebre with
                ' .gif.
                uriPhoto = New Uri(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "invertebres" & System.IO.Path.DirectorySeparatorChar & rowInvertebres(index).Item("numIdInvertebre").ToString & ".gif")

                If File.Exists(uriPhoto.OriginalString) Then
                    ' Columns by position: store, aquarium, name, translated scientific name,
                    ' size, price, purchase date, plain-text comment, statut, death date, death
                    ' cause, photo.
                    mainForm.BddTemp1.InventaireInvertebres.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowInvertebres(index).Item("nom").ToString(), IndetermineeTraduction(rowInvertebres(index).Item("nomSci").ToString), rowInvertebres(index).Item("taille").ToString(), prix, rowInvertebres(index).Item("dateAchat").ToString, RtfToTxt(rowInvertebres(index).Item("commentaire").ToString), rowInvertebres(index).Item("statut").ToString(), rowInvertebres(index).Item("dateDeces").ToString(), rowInvertebres(index).Item("causeDeces").ToString(), uriPhoto.AbsoluteUri})
                Else
                    mainForm.BddTemp1.InventaireInvertebres.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowInvertebres(index).Item("nom").ToString(), IndetermineeTraduction(rowInvertebres(index).Item("nomSci").ToString), rowInvertebres(index).Item("taille").ToString(), prix, rowInvertebres(index).Item("dateAchat").ToString, RtfToTxt(rowInvertebres(index).Item("commentaire").ToString), rowInvertebres(index).Item("statut").ToString(), rowInvertebres(index).Item("dateDeces").ToString(), rowInvertebres(index).Item("causeDeces").ToString(), ""})
                End If
            Next
            uriPhoto = Nothing

        End If

        ' Display mode and zoom are set, then the viewer is refreshed from the refilled table.
        ReportViewerInvertebresMarins.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewerInvertebresMarins.ZoomMode = ZoomMode.PageWidth
        ReportViewerInvertebresMarins.RefreshReport()
    End Sub
    ''' <summary>
    ''' Decoration builder. It lists every decoration of the aquarium in name order with no status
    ''' filter, since AfficheInventaire hides the status panel in this mode. Statut and etat are
    ''' copied into the report as plain text.
    ''' </summary>
    Public Sub AfficheInventaireDecoration()
        'L'affichage est lancé lors du chargement du cbx entrainant un plantage : Donc on teste si null
        If Not cbxAquarium.SelectedValue Is Nothing Then
            'Lier la source de données
            Dim datasource As ReportDataSource = New ReportDataSource()
            InventaireDecorationsBindingSource.DataMember = "InventaireDecorations"
            InventaireDecorationsBindingSource.DataSource = mainForm.BddTemp1
            datasource.Value = InventaireDecorationsBindingSource
            AjouterSource(ReportViewerDecorations.LocalReport.DataSources, datasource)

            'File permettant l'affichage des images dans le rapport
            ReportViewerDecorations.LocalReport.EnableExternalImages = True

            'Tentative d'affichage du rapport spécifique au navigateur
            Try
                ReportViewerDecorations.LocalReport.ReportEmbeddedResource = String.Empty
                Dim s As System.IO.Stream
                ' The definition name is InventaireDecorations plus the language suffix plus
                ' .rdlc.
                s = System.Reflection.Assembly.LoadFrom(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll").GetManifestResourceStream("Obmetor.Reports.InventaireDecorations" & GetLangueWindowsEnTexte() & ".rdlc")
                ReportViewerDecorations.LocalReport.LoadReportDefinition(s)
                s.Dispose()
            Catch ex As Exception
            End Try

            'Réinitialise la table
            mainForm.BddTemp1.donneesInventaire.Clear()

            Dim rowToutAquarium() As DataRow
            Dim rowDecoration() As DataRow = Nothing
            ' Selected before the scratch tables are cleared; the order does not matter because
            ' these rows come from Bdd1, not from BddTemp1.
            rowDecoration = mainForm.Bdd1.Decoration.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString, "nom ASC")

            'Vide les tables
            mainForm.BddTemp1.InventaireDecorations.Clear()
            mainForm.BddTemp1.donneesInventaire.Clear()

            rowToutAquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString)
            'Ecriture aqua (début)
            Dim rowAqua As DataRow = mainForm.BddTemp1.donneesInventaire.NewRow
            rowAqua("nomAqua") = String.Format(My.Resources.Resources.AquariumNom, rowToutAquarium(0).Item("nom").ToString)
            mainForm.BddTemp1.donneesInventaire.Rows.Add(rowAqua)

            'Remplissage de la base
            Dim prix As Decimal = 0
            Dim uriPhoto As Uri = Nothing

            For index = 0 To rowDecoration.Length - 1
                ' Each decoration must reference an existing store row; an unreadable price
                ' becomes 0.
                Dim rowMagasin() As DataRow = mainForm.Bdd1.Magasin.Select("numIdMag=" & rowDecoration(index).Item("numIdMag").ToString)
                Try
                    prix = CDec(rowDecoration(index).Item("prix"))
                Catch ex As Exception
                    prix = 0
                End Try
                ' Decoration photos are looked up in the decorations folder, named after
                ' numIdDecoration with .gif.
                uriPhoto = New Uri(CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "decorations" & System.IO.Path.DirectorySeparatorChar & rowDecoration(index).Item("numIdDecoration").ToString & ".gif")

                If File.Exists(uriPhoto.OriginalString) Then
                    ' Here the photo value is ninth, between position and comment, not last as in
                    ' the animal tables; type and position are copied without translation.
                    mainForm.BddTemp1.InventaireDecorations.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowDecoration(index).Item("nom").ToString(), rowDecoration(index).Item("type").ToString, rowDecoration(index).Item("taille").ToString(), prix, rowDecoration(index).Item("dateAchat").ToString, rowDecoration(index).Item("position").ToString, uriPhoto.AbsoluteUri, RtfToTxt(rowDecoration(index).Item("commentaire").ToString()), rowDecoration(index).Item("statut").ToString(), rowDecoration(index).Item("etat").ToString()})
                Else
                    mainForm.BddTemp1.InventaireDecorations.Rows.Add(New Object() {rowMagasin(0).Item("nom"), rowToutAquarium(0).Item("nom"), rowDecoration(index).Item("nom").ToString(), rowDecoration(index).Item("type").ToString, rowDecoration(index).Item("taille").ToString(), prix, rowDecoration(index).Item("dateAchat").ToString, rowDecoration(index).Item("position").ToString, "", RtfToTxt(rowDecoration(index).Item("commentaire").ToString()), rowDecoration(index).Item("statut").ToString(), rowDecoration(index).Item("etat").ToString()})
                End If
            Next
            uriPhoto = Nothing
        End If

        ' Refreshed after the guard, like every other builder.
        ReportViewerDecorations.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewerDecorations.ZoomMode = ZoomMode.PageWidth
        ReportViewerDecorations.RefreshReport()
    End Sub
    ''' <summary>
    ''' Maintenance builder. It lists every task whose statut is 'A faire' in Entretien across all
    ''' aquariums, ordered by date, with the names of its aquarium, equipment and product taken from
    ''' Bdd1. The selected aquarium only decides whether the list is built at all.
    ''' </summary>
    Public Sub AfficheInventaireEntretien()
        'L'affichage est lancé lors du chargement du cbx entrainant un plantage : Donc on teste si null
        If Not cbxAquarium.SelectedValue Is Nothing Then
            'Lier la source de données
            Dim datasource As ReportDataSource = New ReportDataSource()
            InventaireEntretiensBindingSource.DataMember = "InventaireEntretien"
            InventaireEntretiensBindingSource.DataSource = mainForm.BddTemp1
            datasource.Value = InventaireEntretiensBindingSource
            AjouterSource(ReportViewerEntretien.LocalReport.DataSources, datasource)

            'File permettant l'affichage des images dans le rapport
            ReportViewerEntretien.LocalReport.EnableExternalImages = True

            'Tentative d'affichage du rapport spécifique au navigateur
            Try
                ReportViewerEntretien.LocalReport.ReportEmbeddedResource = String.Empty
                Dim s As System.IO.Stream
                ' The definition name is InventaireEntretien plus the language suffix plus .rdlc.
                s = System.Reflection.Assembly.LoadFrom(Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "Obmetor.Reports.dll").GetManifestResourceStream("Obmetor.Reports.InventaireEntretien" & GetLangueWindowsEnTexte() & ".rdlc")
                ReportViewerEntretien.LocalReport.LoadReportDefinition(s)
                s.Dispose()
            Catch ex As Exception
            End Try

            'Réinitialise la table
            mainForm.BddTemp1.donneesInventaire.Clear()

            ' The query is deferred and runs when the For Each below enumerates it, after the
            ' scratch tables are cleared. Dates are stored as text, so StringToDate converts each
            ' one and the order uses the converted value. A null statut is compared as an empty
            ' string in Visual Basic and is left out.
            Dim rowEntretiens As EnumerableRowCollection = From row In mainForm.Bdd1.Entretien
                                                           Select row, billDate = StringToDate(row.Field(Of String)("date"))
                                                           Where row.Field(Of String)("statut") = "A faire"
                                                           Order By billDate
                                                           Select row

            'Vide les tables
            mainForm.BddTemp1.InventaireEntretien.Clear()
            mainForm.BddTemp1.donneesInventaire.Clear()


            ' These hold the resolved names for the current task. Each iteration assigns all three
            ' in one branch or the other, so a name never carries over from the previous task.
            Dim aquarium As String = String.Empty
            Dim materiel As String = String.Empty
            Dim produit As String = String.Empty

            For Each dataRow As DataRow In rowEntretiens

                ' Each link column is optional: an empty id gives an empty name, while a non-empty
                ' id must match an aquarium row, because element 0 of the lookup is read.
                If Not dataRow.Item("numIdAqua").ToString = String.Empty Then
                    aquarium = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & dataRow.Item("numIdAqua").ToString)(0).Item("nom").ToString
                Else
                    aquarium = String.Empty
                End If

                If Not dataRow.Item("numIdMat").ToString = String.Empty Then
                    ' A non-empty numIdMat must match a Materiel row; element 0 is read without a
                    ' check.
                    materiel = mainForm.Bdd1.Materiel.Select("numIdMat=" & dataRow.Item("numIdMat").ToString)(0).Item("nom").ToString
                Else
                    materiel = String.Empty
                End If

                If Not dataRow.Item("numIdProduit").ToString = String.Empty Then
                    ' A non-empty numIdProduit must match a Produit row; element 0 is read without
                    ' a check.
                    produit = mainForm.Bdd1.Produit.Select("numIdProduit=" & dataRow.Item("numIdProduit").ToString)(0).Item("nom").ToString
                Else
                    produit = String.Empty
                End If

                ' Columns by position: typeAquaMat, aquarium name, equipment name, product name,
                ' type, date text, periodicite, nbJours, plain-text comment, statut, numIdVoie,
                ' all passed as text.
                mainForm.BddTemp1.InventaireEntretien.Rows.Add(New Object() {dataRow.Item("typeAquaMat").ToString, aquarium, materiel, produit, dataRow.Item("type").ToString, dataRow.Item("date").ToString, dataRow.Item("periodicite").ToString, dataRow.Item("nbJours").ToString, RtfToTxt(dataRow.Item("commentaire").ToString), dataRow.Item("statut").ToString, dataRow.Item("numIdVoie").ToString})
            Next
            aquarium = String.Empty
            materiel = String.Empty
            produit = String.Empty

        End If

        ' The viewer is shown in print layout at page width even when nothing was rebuilt.
        ReportViewerEntretien.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewerEntretien.ZoomMode = ZoomMode.PageWidth
        ReportViewerEntretien.RefreshReport()
    End Sub
    ''' <summary>
    ''' IFormBase entry point. The argument is ignored; the aquarium list is rebound from Bdd1 and
    ''' the current category rebuilt through AfficheInventaire, the same sequence Load runs.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData
        BindingAquarium()
        AfficheInventaire()
    End Sub
    ''' <summary>
    ''' Dispatcher. It assigns a new FrenchReportViewerMessages to every viewer and refreshes each
    ''' one. Then, for the current mode, it hides the other viewers, shows its own, adjusts the
    ''' filter controls and calls that category's builder. The radio handlers call it, so every
    ''' filter change repeats the whole sequence.
    ''' </summary>
    Public Sub AfficheInventaire()
        'Traduction interface rapport
        Me.ReportViewerPoissons.Messages = New FrenchReportViewerMessages()
        ReportViewerPoissons.RefreshReport()
        Me.ReportViewerCrustaces.Messages = New FrenchReportViewerMessages()
        ReportViewerCrustaces.RefreshReport()
        Me.ReportViewerEscargots.Messages = New FrenchReportViewerMessages()
        ReportViewerEscargots.RefreshReport()
        Me.ReportViewerPlantes.Messages = New FrenchReportViewerMessages()
        ReportViewerPlantes.RefreshReport()
        Me.ReportViewerMateriel.Messages = New FrenchReportViewerMessages()
        ReportViewerMateriel.RefreshReport()
        Me.ReportViewerProduits.Messages = New FrenchReportViewerMessages()
        ReportViewerProduits.RefreshReport()
        Me.ReportViewerCoraux.Messages = New FrenchReportViewerMessages()
        ReportViewerCoraux.RefreshReport()
        Me.ReportViewerParametreEau.Messages = New FrenchReportViewerMessages()
        ReportViewerParametreEau.RefreshReport()
        Me.ReportViewerInvertebresMarins.Messages = New FrenchReportViewerMessages()
        ReportViewerInvertebresMarins.RefreshReport()
        Me.ReportViewerDecorations.Messages = New FrenchReportViewerMessages()
        ReportViewerDecorations.RefreshReport()
        Me.ReportViewerEntretien.Messages = New FrenchReportViewerMessages()
        ReportViewerEntretien.RefreshReport()

        ' A mode that matches none of these cases leaves viewer visibility and the filter controls
        ' unchanged and builds nothing.
        Select Case Me.inputModeOuverture
            Case MODE_INVENTAIRE_POISSONS
                'Dans cette catégorie, pas de objets hors services.
                'En stock/en service
                Me.ReportViewerCrustaces.Visible = False
                Me.ReportViewerEscargots.Visible = False
                Me.ReportViewerPlantes.Visible = False
                Me.ReportViewerMateriel.Visible = False
                Me.ReportViewerProduits.Visible = False
                Me.ReportViewerCoraux.Visible = False
                Me.ReportViewerParametreEau.Visible = False
                Me.ReportViewerInvertebresMarins.Visible = False
                Me.ReportViewerDecorations.Visible = False
                Me.ReportViewerEntretien.Visible = False
                Me.ReportViewerPoissons.Visible = True
                Me.panelEnHorsService.Visible = True
                ' Living categories relabel the two status buttons as Vivant and Mort/retiré, hide
                ' En stock and move Tous into its left position, since their builders test only
                ' three buttons.
                Me.radEnService.Text = "Vivant"
                Me.radHorsService.Text = "Mort/retiré"
                Me.radTous.Left = Me.radEnStock.Left
                Me.radEnStock.Visible = False
                AfficheInventairePoisson()

            Case MODE_INVENTAIRE_PLANTES
                'Dans cette catégorie, pas de objets hors services.
                'En stock/en service
                Me.ReportViewerPoissons.Visible = False
                Me.ReportViewerCrustaces.Visible = False
                Me.ReportViewerEscargots.Visible = False
                Me.ReportViewerMateriel.Visible = False
                Me.ReportViewerProduits.Visible = False
                Me.ReportViewerCoraux.Visible = False
                Me.ReportViewerParametreEau.Visible = False
                Me.ReportViewerInvertebresMarins.Visible = False
                Me.ReportViewerDecorations.Visible = False
                Me.ReportViewerEntretien.Visible = False
                Me.ReportViewerPlantes.Visible = True
                Me.panelEnHorsService.Visible = True
                Me.radEnService.Text = "Vivant"
                Me.radHorsService.Text = "Mort/retiré"
                Me.radTous.Left = Me.radEnStock.Left
                Me.radEnStock.Visible = False
                AfficheInventairePlantes()

            Case MODE_INVENTAIRE_ESCARGOTS
                'Dans cette catégorie, pas de objets hors services.
                'En stock/en service
                Me.ReportViewerPoissons.Visible = False
                Me.ReportViewerPlantes.Visible = False
                Me.ReportViewerCrustaces.Visible = False
                Me.ReportViewerMateriel.Visible = False
                Me.ReportViewerProduits.Visible = False
                Me.ReportViewerCoraux.Visible = False
                Me.ReportViewerParametreEau.Visible = False
                Me.ReportViewerInvertebresMarins.Visible = False
                Me.ReportViewerDecorations.Visible = False
                Me.ReportViewerEntretien.Visible = False
                Me.ReportViewerEscargots.Visible = True
                Me.panelEnHorsService.Visible = True
                Me.radEnService.Text = "Vivant"
                Me.radHorsService.Text = "Mort/retiré"
                Me.radTous.Left = Me.radEnStock.Left
                Me.radEnStock.Visible = False
                AfficheInventaireEscargots()

            Case MODE_INVENTAIRE_CRUSTACES
                'Dans cette catégorie, pas de objets hors services.
                'En stock/en service
                Me.ReportViewerPoissons.Visible = False
                Me.ReportViewerPlantes.Visible = False
                Me.ReportViewerEscargots.Visible = False
                Me.ReportViewerMateriel.Visible = False
                Me.ReportViewerProduits.Visible = False
                Me.ReportViewerCoraux.Visible = False
                Me.ReportViewerParametreEau.Visible = False
                Me.ReportViewerInvertebresMarins.Visible = False
                Me.ReportViewerDecorations.Visible = False
                Me.ReportViewerEntretien.Visible = False
                Me.ReportViewerCrustaces.Visible = True
                Me.panelEnHorsService.Visible = True
                Me.radEnService.Text = "Vivant"
                Me.radHorsService.Text = "Mort/retiré"
                Me.radTous.Left = Me.radEnStock.Left
                Me.radEnStock.Visible = False
                AfficheInventaireCrustaces()

            Case MODE_INVENTAIRE_MATERIEL
                'Dans cette catégorie, pas de objets hors services.
                'En stock/en service
                Me.ReportViewerPoissons.Visible = False
                Me.ReportViewerPlantes.Visible = False
                Me.ReportViewerEscargots.Visible = False
                Me.ReportViewerCrustaces.Visible = False
                Me.ReportViewerProduits.Visible = False
                Me.ReportViewerCoraux.Visible = False
                Me.ReportViewerParametreEau.Visible = False
                Me.ReportViewerInvertebresMarins.Visible = False
                Me.ReportViewerDecorations.Visible = False
                Me.ReportViewerEntretien.Visible = False
                Me.ReportViewerMateriel.Visible = True
                ' Equipment keeps the En stock button and the button labels as they are, because
                ' its builder filters on etat with four choices.
                Me.panelEnHorsService.Visible = True
                AfficheInventaireMateriel()

            Case MODE_INVENTAIRE_PRODUITS
                'Dans cette catégorie, pas de objets hors services.
                'En stock/en service
                Me.ReportViewerPoissons.Visible = False
                Me.ReportViewerPlantes.Visible = False
                Me.ReportViewerEscargots.Visible = False
                Me.ReportViewerCrustaces.Visible = False
                Me.ReportViewerMateriel.Visible = False
                Me.ReportViewerCoraux.Visible = False
                Me.ReportViewerParametreEau.Visible = False
                Me.ReportViewerInvertebresMarins.Visible = False
                Me.ReportViewerDecorations.Visible = False
                Me.ReportViewerEntretien.Visible = False
                Me.ReportViewerProduits.Visible = True
                ' Products keep the same four status choices as equipment.
                Me.panelEnHorsService.Visible = True
                AfficheInventaireProduits()

            Case MODE_INVENTAIRE_CORAUX
                'Dans cette catégorie, pas de objets hors services.
                'En stock/en service
                Me.ReportViewerPoissons.Visible = False
                Me.ReportViewerPlantes.Visible = False
                Me.ReportViewerEscargots.Visible = False
                Me.ReportViewerCrustaces.Visible = False
                Me.ReportViewerMateriel.Visible = False
                Me.ReportViewerProduits.Visible = False
                Me.ReportViewerParametreEau.Visible = False
                Me.ReportViewerInvertebresMarins.Visible = False
                Me.ReportViewerDecorations.Visible = False
                Me.ReportViewerEntretien.Visible = False
                Me.ReportViewerCoraux.Visible = True
                Me.panelEnHorsService.Visible = True
                Me.radEnService.Text = "Vivant"
                Me.radHorsService.Text = "Mort/retiré"
                Me.radTous.Left = Me.radEnStock.Left
                Me.radEnStock.Visible = False
                AfficheInventaireCoraux()

            Case MODE_INVENTAIRE_PARAMETRE_EAU
                'Dates
                Me.ReportViewerPoissons.Visible = False
                Me.ReportViewerPlantes.Visible = False
                Me.ReportViewerEscargots.Visible = False
                Me.ReportViewerCrustaces.Visible = False
                Me.ReportViewerMateriel.Visible = False
                Me.ReportViewerProduits.Visible = False
                Me.ReportViewerCoraux.Visible = False
                Me.ReportViewerInvertebresMarins.Visible = False
                Me.ReportViewerDecorations.Visible = False
                Me.ReportViewerEntretien.Visible = False
                Me.ReportViewerParametreEau.Visible = True
                ' Water parameters use the date checkboxes and pickers instead of status buttons;
                ' the status panel's visibility is not changed in this case.
                Me.chkDateDebut.Visible = True
                Me.dtpDebut.Visible = True
                Me.chkDateFin.Visible = True
                Me.dtpFin.Visible = True
                AfficheInventaireParametreEau()

            Case MODE_INVENTAIRE_INVERTEBRES
                'Dans cette catégorie, pas de objets hors services.
                'En stock/en service
                Me.ReportViewerPoissons.Visible = False
                Me.ReportViewerPlantes.Visible = False
                Me.ReportViewerEscargots.Visible = False
                Me.ReportViewerCrustaces.Visible = False
                Me.ReportViewerMateriel.Visible = False
                Me.ReportViewerProduits.Visible = False
                Me.ReportViewerParametreEau.Visible = False
                Me.ReportViewerCoraux.Visible = False
                Me.ReportViewerDecorations.Visible = False
                Me.ReportViewerEntretien.Visible = False
                Me.ReportViewerInvertebresMarins.Visible = True
                Me.panelEnHorsService.Visible = True
                Me.radEnService.Text = "Vivant"
                Me.radHorsService.Text = "Mort/retiré"
                Me.radTous.Left = Me.radEnStock.Left
                Me.radEnStock.Visible = False
                AfficheInventaireInvertebresMarins()

            Case MODE_INVENTAIRE_DECORATION
                Me.ReportViewerPoissons.Visible = False
                Me.ReportViewerPlantes.Visible = False
                Me.ReportViewerEscargots.Visible = False
                Me.ReportViewerCrustaces.Visible = False
                Me.ReportViewerMateriel.Visible = False
                Me.ReportViewerProduits.Visible = False
                Me.ReportViewerParametreEau.Visible = False
                Me.ReportViewerCoraux.Visible = False
                Me.ReportViewerInvertebresMarins.Visible = False
                Me.ReportViewerEntretien.Visible = False
                Me.ReportViewerDecorations.Visible = True
                ' Decorations have no status filter in their builder, so the whole status panel is
                ' hidden.
                Me.panelEnHorsService.Visible = False
                Me.radEnStock.Visible = False
                AfficheInventaireDecoration()

            Case MODE_INVENTAIRE_ENTRETIEN
                Me.ReportViewerPoissons.Visible = False
                Me.ReportViewerPlantes.Visible = False
                Me.ReportViewerEscargots.Visible = False
                Me.ReportViewerCrustaces.Visible = False
                Me.ReportViewerMateriel.Visible = False
                Me.ReportViewerProduits.Visible = False
                Me.ReportViewerParametreEau.Visible = False
                Me.ReportViewerCoraux.Visible = False
                Me.ReportViewerInvertebresMarins.Visible = False
                Me.ReportViewerDecorations.Visible = False
                Me.ReportViewerEntretien.Visible = True
                ' Maintenance tasks are filtered on 'A faire' alone, so the status panel is hidden
                ' as well.
                Me.panelEnHorsService.Visible = False
                Me.radEnStock.Visible = False
                AfficheInventaireEntretien()

        End Select
    End Sub
    ''' <summary>
    ''' Fills the aquarium list for the current mode. Equipment and products accept any aquarium
    ''' whose statut is not 'Inactif', corals and invertebrates only active saltwater tanks, and the
    ''' other modes only active tanks; all lists are sorted by name.
    ''' </summary>
    Private Sub BindingAquarium()
        Me.cbxAquarium.DisplayMember = "nom"
        Me.cbxAquarium.ValueMember = "numIdAqua"
        ' The selection handler is detached while DataSource is replaced, because assigning it can
        ' change the selected index and run a builder while the list is still being set up. It is
        ' attached again at the end, leaving a single subscription.
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Me.CbxAquarium_SelectedIndexChanged

        If Me.inputModeOuverture = MODE_INVENTAIRE_MATERIEL OrElse Me.inputModeOuverture = MODE_INVENTAIRE_PRODUITS Then
            Me.cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut<>'Inactif'", "nom ASC")
        Else
            If Me.inputModeOuverture = MODE_INVENTAIRE_CORAUX OrElse Me.inputModeOuverture = MODE_INVENTAIRE_INVERTEBRES Then
                'Charge uniquement les aqua d'eau de mer
                Me.cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif' and type='" & FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) & "'", "nom ASC")
            Else
                Me.cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
            End If
        End If
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Me.CbxAquarium_SelectedIndexChanged
    End Sub
    ''' <summary>
    ''' Both pickers rebuild the water-parameter report directly; AfficheInventaire makes them
    ''' visible only in that mode.
    ''' </summary>
    Private Sub DtpDebut_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDebut.ValueChanged
        AfficheInventaireParametreEau()
    End Sub
    Private Sub DtpFin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFin.ValueChanged
        AfficheInventaireParametreEau()
    End Sub
    ''' <summary>
    ''' Ticking the box enables the picker, and the rebuild then adds the inclusive start bound.
    ''' Unticking disables the picker and drops the bound from the filter.
    ''' </summary>
    Private Sub ChkDateDebut_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDateDebut.CheckedChanged
        If chkDateDebut.Checked Then
            dtpDebut.Enabled = True
        Else
            dtpDebut.Enabled = False
        End If
        'Filtre
        AfficheInventaireParametreEau()
    End Sub
    ''' <summary>
    ''' Works like the start-date box, for the inclusive upper bound on the measurement date.
    ''' </summary>
    Private Sub ChkDateFin_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDateFin.CheckedChanged
        If chkDateFin.Checked Then
            dtpFin.Enabled = True
        Else
            dtpFin.Enabled = False
        End If
        'Filtre
        AfficheInventaireParametreEau()
    End Sub
    ''' <summary>
    ''' Switching buttons raises CheckedChanged on both the button losing the check and the one
    ''' gaining it, so each switch runs AfficheInventaire twice.
    ''' </summary>
    Private Sub RadEnService_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radEnService.CheckedChanged
        AfficheInventaire()
    End Sub
    Private Sub RadHorsService_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radHorsService.CheckedChanged
        AfficheInventaire()
    End Sub
    Private Sub RadTous_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radTous.CheckedChanged
        AfficheInventaire()
    End Sub
    ''' <summary>
    ''' En stock is tested only by the equipment and product builders, the only modes that leave
    ''' this button visible.
    ''' </summary>
    Private Sub RadEnStock_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radEnStock.CheckedChanged
        AfficheInventaire()
    End Sub
End Class
