' Runs as an invisible form whose only visible part is a tray icon that reminds the user of
' pending maintenance entries. On construction, and again on each left click of the icon, it
' reloads the stored data, applies the saved language to the thread culture, and then rechecks the
' entries. Entries with status "A faire" that fall before today plus a configured number of days
' switch the icon to an error image and are listed in a balloon. Otherwise the icon shows the
' accept image. The menu items either launch PrideLio.exe from the install folder, with or without
' the "ENTRETIENS" argument, or close the form.
Imports System.IO
Imports Obmetor
Imports Obmetor.Common
Imports PrideLio
Imports DalmeNia

Public Class TorroLor

#Region "Utils"
    ''' <summary>
    ''' Registers the unhandled-exception handler before the first data load, so that it is already
    ''' in place when ChargeLoad runs.
    ''' </summary>
    Private Sub PrideLioRappel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Retient les exceptions non catchés
        UnhandledExceptionManager.AddHandler()
        'Charge la trace de log
        ChargeLoad()
    End Sub

    'Lors de l'ouverture de l'application ou de son réactivation
    Public Sub Rafraichit()
        'Charge la trace de log
        ChargeNew()
        'Charge le formulaire principal
        ChargeLoad()
    End Sub

    ''' <summary>
    ''' Reloads the data, then recomputes the reminders so that the icon and balloon reflect that
    ''' fresh data.
    ''' </summary>
    Private Sub ChargeLoad()
        'Lecture du XML en Bdd
        FonctionsPrideLio.ChargeBdd(True)
        'Notifications
        RechercheEntretien()

        ' Keeps the form out of sight: it has zero opacity, no taskbar entry, an 11x11 size and a
        ' position off-screen at (-100,-100). This is reapplied on every load and refresh.
        Opacity = 0D
        ShowInTaskbar = False
        Visible = False
        Size = New Drawing.Size(11, 11)
        Location = New Drawing.Point(-100, -100)

        'Libère la mémoire inutilisée
        GC.Collect()
    End Sub
#End Region

#Region "Recherche et affichage des entretiens à venir"
    ''' <summary>
    ''' Filters to entries marked "A faire" and sorts them by ascending date, so the balloon lists
    ''' the earliest entries first.
    ''' </summary>
    Private Sub RechercheEntretien()
        Dim searchExpression As String = "statut='A faire'"
        Dim sortOrder As String = "date ASC"

        ' Find the rows after filtering the data table.
        Dim foundRows As DataRow() = mainForm.Bdd1.Entretien.Select(searchExpression, sortOrder)
        ' Starts empty; RechercheEntretienForEach appends one block to it through ByRef for each
        ' due entry.
        Dim MessageAfficher As String = String.Empty
        If RechercheEntretienForEach(foundRows, MessageAfficher) Then
            If NotifyIcon IsNot Nothing Then
                NotifyIcon.Icon = My.Resources.calendar1_error

                'Bulle d'information motivée
                NotifyIcon.BalloonTipIcon = ToolTipIcon.Warning
                ' Caps the text at 255 characters. For example, a 300-character text keeps its
                ' first 247 characters, then gets "...", a CRLF and "...", giving 247+3+2+3 = 255.
                If MessageAfficher.Length > 255 Then
                    MessageAfficher = MessageAfficher.Substring(0, 247) + "..." + vbNewLine + "..."
                End If
                NotifyIcon.BalloonTipText = MessageAfficher
                NotifyIcon.BalloonTipTitle = "Rappels"
                If NotifyIcon.BalloonTipText <> String.Empty Then
                    ' Shows the balloon with a 15000 ms timeout.
                    NotifyIcon.ShowBalloonTip(15000)
                End If
            End If
        Else
            If NotifyIcon IsNot Nothing Then
                NotifyIcon.Icon = My.Resources.calendar1_accept
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True if at least one row is due, and appends each due row's description to
    ''' texteAfficherBulle. A failure on one row is swallowed by the outer Try, so the loop moves on
    ''' to the next row.
    ''' </summary>
    Private Function RechercheEntretienForEach(foundRows As DataRow(), ByRef texteAfficherBulle As String) As Boolean
        Dim EntretienTrouve As Boolean = False
        Dim messageAfficher As String = String.Empty
        Dim nbJoursAvantRappels As Integer = 0
        'date préparer le formulaire d'entretien
        Dim dateEntretien As DateTime = DateTime.MinValue
        Dim typeEntretien As String = String.Empty
        For Each tmpDtRow As DataRow In foundRows
            If tmpDtRow Is Nothing = False Then
                Try
                    ' Rechecks the status even though the rows were already filtered, and guards
                    ' against Nothing and DBNull before comparing.
                    If tmpDtRow.Item("statut") IsNot Nothing AndAlso Convert.IsDBNull(tmpDtRow.Item("statut")) = False AndAlso tmpDtRow.Item("statut").ToString = "A faire" Then
                        typeEntretien = String.Empty
                        Try
                            typeEntretien = tmpDtRow.Item("type").ToString
                        Catch ex As Exception
                            ' Falls back to "Entretien" when the type column cannot be read.
                            typeEntretien = "Entretien"
                        End Try

                        'date de l'entretien
                        dateEntretien = DateTime.MinValue
                        Try
                            dateEntretien = Common.FonctionsCommunes.StringToDate(tmpDtRow.Item("date").ToString)
                        Catch ex As Exception
                            ' An unreadable date becomes 1/1/0001, which is earlier than any
                            ' ordinary threshold, so the row is reported as due.
                            dateEntretien = New DateTime(1, 1, 1)
                        End Try

                        'afficher les rappels X jours avant l'entretien
                        Try
                            ' Reads the day count from the first Options row on every iteration.
                            ' If the value is missing, empty or not an integer, CInt fails or the
                            ' check falls through, and 3 is used.
                            If mainForm.Bdd1.Options.Rows(0).Item("nbJoursAvantRappels") Is Nothing = False Then
                                nbJoursAvantRappels = CInt(mainForm.Bdd1.Options.Rows(0).Item("nbJoursAvantRappels").ToString)
                            Else
                                nbJoursAvantRappels = 3
                            End If
                        Catch ex As Exception
                            nbJoursAvantRappels = 3
                        End Try

                        ' With 3 days, the threshold is midnight three days after today. Overdue
                        ' entries, and entries dated today, tomorrow or the day after, qualify; an
                        ' entry dated exactly at that midnight does not.
                        If dateEntretien < Now.Date.AddDays(nbJoursAvantRappels) Then
                            EntretienTrouve = True
                            ' The first line holds the resource label, the date formatted for the
                            ' UI culture, a tab, and the translated type.
                            messageAfficher = My.Resources.EntretienLe & " " & Common.FonctionsCommunes.SetDate(dateEntretien, ConstantesCommunes.CURRENT_CULTURE_UI) & " :" & vbTab & FonctionsPrideLio.TypeEntretienTraduction(typeEntretien)

                            Try
                                ' The letters A, M and P in typeAquaMat each add a detail line.
                                ' Each lookup sits in its own Try, so a missing row (index 0
                                ' absent) drops only that detail.
                                If tmpDtRow.Item("typeAquaMat").ToString.Contains("A") Then
                                    messageAfficher = messageAfficher & vbNewLine + vbTab + vbTab + String.Format(My.Resources.aquariumNom, mainForm.Bdd1.Aquarium.Select("numIdAqua=" + tmpDtRow.Item("numIdAqua").ToString())(0).Item("nom").ToString)
                                End If
                            Catch ex As Exception
                            End Try

                            Try
                                If tmpDtRow.Item("typeAquaMat").ToString.Contains("M") Then
                                    ' When the entry has no aquarium id but its equipment row
                                    ' points to an aquarium other than "0", the aquarium name is
                                    ' found through that equipment row.
                                    If tmpDtRow.Item("numIdAqua").ToString = String.Empty AndAlso mainForm.Bdd1.Materiel.Select("numIdMat=" + tmpDtRow.Item("numIdMat").ToString())(0).Item("numIdAqua").ToString <> "0" Then
                                        messageAfficher = messageAfficher & vbNewLine + vbTab + vbTab + String.Format(My.Resources.aquariumNom, mainForm.Bdd1.Aquarium.Select("numIdAqua=" + mainForm.Bdd1.Materiel.Select("numIdMat=" + tmpDtRow.Item("numIdMat").ToString())(0).Item("numIdAqua").ToString)(0).Item("nom").ToString)
                                    End If
                                    messageAfficher = messageAfficher & vbNewLine + vbTab + vbTab + My.Resources.materielSingulier & " : " & mainForm.Bdd1.Materiel.Select("numIdMat=" + tmpDtRow.Item("numIdMat").ToString())(0).Item("nom").ToString
                                End If
                            Catch ex As Exception
                            End Try

                            Try
                                If tmpDtRow.Item("typeAquaMat").ToString.Contains("P") Then
                                    ' Same indirection as for equipment, this time resolving the
                                    ' aquarium through the product row.
                                    If tmpDtRow.Item("numIdAqua").ToString = String.Empty AndAlso mainForm.Bdd1.Produit.Select("numIdProduit=" + tmpDtRow.Item("numIdProduit").ToString())(0).Item("numIdAqua").ToString <> "0" Then
                                        messageAfficher = messageAfficher & vbNewLine + vbTab + vbTab + String.Format(My.Resources.aquariumNom, mainForm.Bdd1.Aquarium.Select("numIdAqua=" + mainForm.Bdd1.Produit.Select("numIdProduit=" + tmpDtRow.Item("numIdProduit").ToString())(0).Item("numIdAqua").ToString)(0).Item("nom").ToString)
                                    End If
                                    messageAfficher = messageAfficher & vbNewLine + vbTab + vbTab + My.Resources.produitSingulier & " : " & mainForm.Bdd1.Produit.Select("numIdProduit=" + tmpDtRow.Item("numIdProduit").ToString())(0).Item("nom").ToString
                                End If
                            Catch ex As Exception
                            End Try

                            ' Each due entry is framed by line breaks inside the accumulated text.
                            texteAfficherBulle = texteAfficherBulle + vbNewLine + messageAfficher + vbNewLine
                        End If

                    End If
                Catch ex As Exception
                End Try
                ' Pumps pending window messages between rows, so that the form keeps responding
                ' during a long scan.
                Application.DoEvents()
            End If
        Next
        foundRows = Nothing
        Return EntretienTrouve
    End Function

    Private Sub NotifyIcon_BalloonTipClicked(sender As Object, e As EventArgs) Handles NotifyIcon.BalloonTipClicked
    End Sub
#End Region


#Region "Lecture XML en bdd"
    ''' <summary>
    ''' Loads the XML data and takes the language from the first Options row. It falls back to
    ''' "Français" when that value is empty or unreadable, then applies the result as the thread
    ''' culture.
    ''' </summary>
    Private Sub ChargeNew()
        'Lecture du XML en Bdd (pour la langue car le main ne l'est pas encore chargé...)
        FonctionsPrideLio.LectureXmlEnBdd()

        Try
            ConstantesCommunes.LANGUE = mainForm.Bdd1.Options.Rows(0).Item("langue").ToString
            If ConstantesCommunes.LANGUE = String.Empty Then
                ConstantesCommunes.LANGUE = "Français"
            End If
        Catch ex As Exception
            ConstantesCommunes.LANGUE = "Français"
        End Try
        Common.FonctionsCommunes.SetThreadCulture(ConstantesCommunes.LANGUE)
    End Sub
#End Region

    ''' <summary>
    ''' ChargeNew runs before InitializeComponent, so the culture is already set when the
    ''' designer-built components are created.
    ''' </summary>
    Public Sub New()
        ChargeNew()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Does nothing if PrideLio.exe is missing from the install folder; otherwise it launches it
    ''' without arguments.
    ''' </summary>
    Private Sub AfficherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfficherToolStripMenuItem.Click
        If File.Exists(ConstantesCommunes.CHEMIN_LOCAL_INSTALLATION & System.IO.Path.DirectorySeparatorChar & "PrideLio.exe") Then
            Common.FonctionsCommunes.ExecuteShell(ConstantesCommunes.CHEMIN_LOCAL_INSTALLATION & System.IO.Path.DirectorySeparatorChar & "PrideLio.exe", String.Empty)
        End If
    End Sub

    Private Sub ConsulterLesentretiensToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConsulterLesentretiensToolStripMenuItem.Click
        If File.Exists(ConstantesCommunes.CHEMIN_LOCAL_INSTALLATION & System.IO.Path.DirectorySeparatorChar & "PrideLio.exe") Then
            ' Launches the same executable, passing "ENTRETIENS" as its argument.
            Common.FonctionsCommunes.ExecuteShell(ConstantesCommunes.CHEMIN_LOCAL_INSTALLATION & System.IO.Path.DirectorySeparatorChar & "PrideLio.exe", "ENTRETIENS")
        End If
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        Close()
    End Sub

    ''' <summary>
    ''' Only the left button triggers a full reload and recheck; other buttons are ignored by this
    ''' handler.
    ''' </summary>
    Private Sub NotifyIcon_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon.MouseClick
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Rafraichit()
        End Select
    End Sub
End Class
