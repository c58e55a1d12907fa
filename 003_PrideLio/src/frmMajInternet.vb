Imports System.IO
Imports System.Xml
Imports System.Reflection
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common.FonctionsCommunes
Imports DalmeNia.FonctionsDalmeNia
Imports PrideLio.Presentation

Public Class frmMajInternet
    Implements IFormBase

#Region "Attributs"
    Private isBusyDonnees As Boolean = False
    Private flgAnnullationDonnees As Boolean = False
    Private flgErreurDonnees As Boolean = False
#End Region

#Region "Evènements"
    ''' <summary>
    ''' Pressing F1 opens the "Mise_a_jour" wiki page through ExecuteShellWiki, with an empty second
    ''' argument.
    ''' </summary>
    Private Sub FrmMajInternet_HelpRequested(ByVal sender As Object, ByVal hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Mise_a_jour", String.Empty)
    End Sub

    ''' <summary>
    ''' A missing connection only changes the status text; GestionBouton still runs afterwards, so
    ''' the version checks are attempted either way.
    ''' </summary>
    Private Sub FrmMajInternet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not IsConnected() Then
            lblEtat.Text = My.Resources.aucunAccesInternet
        End If
        GestionBouton()
    End Sub
    
    ''' <summary>
    ''' Compares the installed software against the "LOGICIEL" entry of the remote update list. Only
    ''' the returned count and the latest-version string are used here. The file list, size and URL
    ''' returned alongside them are ignored.
    ''' </summary>
    Private Sub MajLogicielOk()
        Dim lstDWLLogiciel As New List(Of String)
        Dim vdernièreVersionLogiciel As String = String.Empty
        Dim taille As String = String.Empty
        Dim url As String = String.Empty

        Dim nbFichiersDWL As Integer = NbFichierAMettreAJourV2("LOGICIEL", False, CHEMIN_LOCAL_INSTALLATION, "http://www.editeur.example/maj/lstMaj.xml", lstDWLLogiciel, vdernièreVersionLogiciel, taille, url)

        ' A count of 0 means nothing to download: the new version appears in regular weight and
        ' the update button stays disabled. Any positive count bolds it and enables the button.
        If nbFichiersDWL > 0 Then
            ' The new font copies the caption label's font and changes only its style, so both
            ' labels keep the same family and size.
            lblValNouvelleVersionLogiciel.Font = New Font(lblNouvelleVersionLogiciel.Font, FontStyle.Bold)
            btnMajLogiciel.Enabled = True
        Else
            lblValNouvelleVersionLogiciel.Font = New Font(lblNouvelleVersionLogiciel.Font, FontStyle.Regular)
            btnMajLogiciel.Enabled = False
        End If

        ' The current version is the running application's ProductVersion, not a value from the
        ' update list.
        lblValVersionActuelleLogiciel.Text = Application.ProductVersion
        lblValNouvelleVersionLogiciel.Text = vdernièreVersionLogiciel
    End Sub
    ''' <summary>
    ''' Works like MajLogicielOk but for the "BDD" entry. The current data version is read from the
    ''' database assembly's file-version attribute rather than from the application.
    ''' </summary>
    Private Sub MajDonneesOk()
        Dim vVersionActuelleDonnees As String = String.Empty
        Dim lstDWLDonnees As New List(Of String)
        Dim vdernièreVersionDonnees As String = String.Empty

        Dim taille As String = String.Empty
        Dim url As String = String.Empty

        Dim nbFichiersDWL As Integer = NbFichierAMettreAJourV2("BDD", False, CHEMIN_LOCAL_INSTALLATION, "http://www.editeur.example/maj/lstMaj.xml", lstDWLDonnees, vdernièreVersionDonnees, taille, url)

        If nbFichiersDWL > 0 Then
            lblValNouvelleVersionDonnees.Font = New Font(lblNouvelleVersionDonnees.Font, FontStyle.Bold)
            btnMajDonnees.Enabled = True
        Else
            lblValNouvelleVersionDonnees.Font = New Font(lblNouvelleVersionDonnees.Font, FontStyle.Regular)
            btnMajDonnees.Enabled = False
        End If

        ' LoadFile loads the assembly at FICHIER_DATABASE into this process just to read its
        ' attributes. If no AssemblyFileVersionAttribute is present, the version stays empty and
        ' the label shows nothing. If several are present, the last one wins.
        Dim attributes As Object() = Assembly.LoadFile(FICHIER_DATABASE).GetCustomAttributes(True)
        For k As Integer = 0 To attributes.Length - 1
            If TypeOf attributes(k) Is AssemblyFileVersionAttribute Then
                vVersionActuelleDonnees = CType(attributes(k), AssemblyFileVersionAttribute).Version
            End If
        Next k

        lblValVersionActuelleDonnees.Text = vVersionActuelleDonnees
        lblValNouvelleVersionDonnees.Text = vdernièreVersionDonnees
    End Sub
    Private Sub BtnMajLogiciel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMajLogiciel.Click
        ' All three update buttons are disabled first, so a second update cannot be started while
        ' this one is being launched. They stay disabled if the launch fails, until GestionBouton
        ' runs again.
        btnToutMettreAJour.Enabled = False
        btnMajDonnees.Enabled = False
        btnMajLogiciel.Enabled = False

        MsgBox("PrideLio va réaliser une sauvegarde de vos données avant mise à jour...", MsgBoxStyle.Information, "Sauvegarde")
        ' The automatic backup is taken before the updater starts, because the application exits
        ' right after launching it.
        FrmBackup.Sauvegarder_fichiers(Me, "SAUVEGARDE_AUTO")

        If File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "DalmeNia.exe") Then
            Try
                ' The updater DalmeNia.exe must sit in the installation folder. It receives the
                ' update kind as its argument, and PrideLio exits immediately so its files can be
                ' replaced.
                ExecuteShell(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "DalmeNia.exe", "LOGICIEL")
                Application.Exit()
            Catch ex As Exception
                MsgBox(My.Resources.logicielMajNonInstalle & vbCrLf & vbCrLf & "Il arrive parfois que l'antivirus détecte le logiciel de mise à jour comme virus. Si tel est le cas, le fichier nommé 'DalmeNia.exe' se trouve peut être dans les fichiers de quarantaine.", MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        Else
            MsgBox(My.Resources.logicielMajNonInstalle, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
        End If
    End Sub
    ''' <summary>
    ''' Same launch sequence as the software update, but with the "BDD" argument and without the
    ''' prior backup.
    ''' </summary>
    Private Sub BtnMajDonnees_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMajDonnees.Click
        btnToutMettreAJour.Enabled = False
        btnMajLogiciel.Enabled = False
        btnMajDonnees.Enabled = False

        If File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "DalmeNia.exe") Then
            Try
                ExecuteShell(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "DalmeNia.exe", "BDD")
                Application.Exit()
            Catch ex As Exception
                MsgBox(My.Resources.logicielMajNonInstalle & vbCrLf & vbCrLf & "Il arrive parfois que l'antivirus détecte le logiciel de mise à jour comme virus. Si tel est le cas, le fichier nommé 'DalmeNia.exe' se trouve peut être dans les fichiers de quarantaine.", MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        Else
            MsgBox(My.Resources.logicielMajNonInstalle, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
        End If
    End Sub
    Private Sub BtnQuitter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQuitter.Click
        Close()
    End Sub
    ''' <summary>
    ''' Launches the updater with "TOUT". Unlike the single updates, it neither disables the buttons
    ''' nor takes a backup first. It warns the user that PrideLio will close and restart.
    ''' </summary>
    Private Sub BtnToutMettreAJour_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnToutMettreAJour.Click
        If File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "DalmeNia.exe") Then

            Dim msg As String = My.Resources.prideLioVaFermer & vbCrLf & My.Resources.apresMAJprideLioRedemarrera
            MsgBox(msg, MsgBoxStyle.Information)

            Try

                ExecuteShell(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "DalmeNia.exe", "TOUT")
                Application.Exit()
            Catch ex As Exception
                MsgBox(My.Resources.logicielMajNonInstalle & vbCrLf & vbCrLf & "Il arrive parfois que l'antivirus détecte le logiciel de mise à jour comme virus. Si tel est le cas, le fichier nommé 'DalmeNia.exe' se trouve peut être dans les fichiers de quarantaine.", MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        Else
            ' This branch titles the error with the application name instead of ERREUR_TECHNIQUE.
            MsgBox(My.Resources.logicielMajNonInstalle, MsgBoxStyle.Critical, My.Resources.PrideLioNom)
        End If

    End Sub
#End Region

#Region "Fonctions"
    ''' <summary>
    ''' Chooses the layout from the runtime. On .NET, or on Mono under Windows, only the software
    ''' check runs: the data section and the update-all button are hidden and the form shrinks to
    ''' 235 pixels. Under Mono elsewhere (e.g. Mono on Linux), both checks run.
    ''' </summary>
    Public Sub GestionBouton()

        If (Not FonctionsCommunes.IsMonoExec()) OrElse (FonctionsCommunes.IsMonoExec() AndAlso FonctionsCommunes.IsMonoWindows()) Then
            MajLogicielOk()
            gbxMajDonnées.Visible = False
            btnToutMettreAJour.Visible = False
            Me.Height = 235
        Else
            MajLogicielOk()
            MajDonneesOk()
            ' Update-all is offered only when both the software and the data have something to
            ' download. If either count is 0, it stays disabled.
            If btnMajLogiciel.Enabled AndAlso btnMajDonnees.Enabled Then
                btnToutMettreAJour.Enabled = True
            Else
                btnToutMettreAJour.Enabled = False
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Required by IFormBase. The form has nothing to refresh from an external object, so it does
    ''' nothing.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements IFormBase.RefreshData
    End Sub

End Class
