' Handles the main window's Edit, View, Window, Tools, Reports and Help menu items. Clipboard and
' select-all items act on the focused editor, either inside the active MDI child or, when no child
' is active and the recap control is active, on the control returned by ControlFocused. Most tool
' and report items share one pattern on a form reference: close and hide it, set its inputs, show
' it modally, then dispose it and clear the reference. Every report item first calls
' ReportViewerExist, which can end the application when the report library is missing. The quit
' item and ReportViewerExist both set quitter before calling Close.
Imports System.IO
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common.FonctionsCommunes
Imports VelteMex

Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects all text in the focused editor. With an MDI child active, the only target is a
    ''' TextBox that is the child's active control. Otherwise, if the main form's active control has
    ''' the same Name as FrmRecapitulatif, the target is the control returned by ControlFocused,
    ''' which may be a TextBox or a RichTextBox. Any other focus does nothing.
    ''' </summary>
    Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem.Click
        'Une fiche est active
        If Me.ActiveMdiChild IsNot Nothing Then
            If TypeOf Me.ActiveMdiChild.ActiveControl Is TextBox Then
                Dim txt As TextBox = CType(Me.ActiveMdiChild.ActiveControl, TextBox)

                ' SelectedText is an empty string, not Nothing, when nothing is selected. This
                ' test therefore passes for any focused TextBox, and the whole text is selected
                ' even when there is only a caret.
                If txt.SelectedText IsNot Nothing Then
                    txt.SelectAll()
                End If
            End If
            'Par défaut, on est sur le récapitulatif
        ElseIf Me.ActiveControl IsNot Nothing _
            AndAlso Me.ActiveControl.Name = FrmRecapitulatif.Name Then
            ' Reached only when no MDI child is active. RichTextBox does not derive from TextBox,
            ' so at most one of the two type tests below matches a given control.
            Dim ctrl As Control = ControlFocused(Me.ActiveControl)

            If ctrl IsNot Nothing Then
                If TypeOf ctrl Is TextBox Then
                    Dim txt As TextBox = CType(ctrl, TextBox)

                    If txt.SelectedText IsNot Nothing Then
                        txt.SelectAll()
                    End If
                End If

                If TypeOf ctrl Is RichTextBox Then
                    Dim rtxt As RichTextBox = CType(ctrl, RichTextBox)

                    If rtxt.SelectedText IsNot Nothing Then
                        rtxt.SelectAll()
                    End If
                End If
            End If

            ctrl = Nothing
        End If
    End Sub

    'Rappel : dans un dock, sous tout Windows, les touches Suppr / Ctrl+X / Ctrl+C / Ctrl+V ne fonctionnent pas.
    'Impossible dans ce cas de gérer cela autrement que par des boutons (presse-papier).
    Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem.Click
        'Une fiche est active
        If Me.ActiveMdiChild IsNot Nothing Then
            ' Uses the same routing as the select-all handler. Cut removes the selected text and
            ' puts it on the clipboard; with an empty selection the text is left unchanged.
            If TypeOf Me.ActiveMdiChild.ActiveControl Is TextBox Then
                Dim txt As TextBox = CType(Me.ActiveMdiChild.ActiveControl, TextBox)

                If txt.SelectedText IsNot Nothing Then
                    txt.Cut()
                End If
            End If
            'Par défaut, on est sur le récapitulatif
        ElseIf Me.ActiveControl IsNot Nothing _
            AndAlso Me.ActiveControl.Name = FrmRecapitulatif.Name Then
            Dim ctrl As Control = ControlFocused(Me.ActiveControl)

            If ctrl IsNot Nothing Then
                If TypeOf ctrl Is TextBox Then
                    Dim txt As TextBox = CType(ctrl, TextBox)

                    If txt.SelectedText IsNot Nothing Then
                        txt.Cut()
                    End If
                End If

                If TypeOf ctrl Is RichTextBox Then
                    Dim rtxt As RichTextBox = CType(ctrl, RichTextBox)

                    If rtxt.SelectedText IsNot Nothing Then
                        rtxt.Cut()
                    End If
                End If
            End If

            ctrl = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Copies the selection of the focused editor to the clipboard, using the same routing as the
    ''' select-all handler. Inside an MDI child only a TextBox is served; a focused RichTextBox
    ''' there gets no action.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        'Une fiche est active
        If Me.ActiveMdiChild IsNot Nothing Then
            If TypeOf Me.ActiveMdiChild.ActiveControl Is TextBox Then
                Dim txt As TextBox = CType(Me.ActiveMdiChild.ActiveControl, TextBox)

                If txt.SelectedText IsNot Nothing Then
                    txt.Copy()
                End If
            End If
            'Par défaut, on est sur le récapitulatif
        ElseIf Me.ActiveControl IsNot Nothing _
            AndAlso Me.ActiveControl.Name = FrmRecapitulatif.Name Then
            Dim ctrl As Control = ControlFocused(Me.ActiveControl)

            If ctrl IsNot Nothing Then
                If TypeOf ctrl Is TextBox Then
                    Dim txt As TextBox = CType(ctrl, TextBox)

                    If txt.SelectedText IsNot Nothing Then
                        txt.Copy()
                    End If
                End If

                If TypeOf ctrl Is RichTextBox Then
                    Dim rtxt As RichTextBox = CType(ctrl, RichTextBox)

                    If rtxt.SelectedText IsNot Nothing Then
                        rtxt.Copy()
                    End If
                End If
            End If

            ctrl = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Pastes clipboard text into the focused editor with the same routing. Because SelectedText is
    ''' never Nothing, pasting also works with no selection: the text goes in at the caret, or
    ''' replaces the selected text.
    ''' </summary>
    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        'Une fiche est active
        If Me.ActiveMdiChild IsNot Nothing Then
            If TypeOf Me.ActiveMdiChild.ActiveControl Is TextBox Then
                Dim txt As TextBox = CType(Me.ActiveMdiChild.ActiveControl, TextBox)

                If txt.SelectedText IsNot Nothing Then
                    txt.Paste()
                End If
            End If
            'Par défaut, on est sur le récapitulatif
        ElseIf Me.ActiveControl IsNot Nothing _
            AndAlso Me.ActiveControl.Name = FrmRecapitulatif.Name Then
            Dim ctrl As Control = ControlFocused(Me.ActiveControl)

            If ctrl IsNot Nothing Then
                If TypeOf ctrl Is TextBox Then
                    Dim txt As TextBox = CType(ctrl, TextBox)

                    If txt.SelectedText IsNot Nothing Then
                        txt.Paste()
                    End If
                End If

                If TypeOf ctrl Is RichTextBox Then
                    Dim rtxt As RichTextBox = CType(ctrl, RichTextBox)

                    If rtxt.SelectedText IsNot Nothing Then
                        rtxt.Paste()
                    End If
                End If
            End If

            ctrl = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Visibility follows the item's Checked state as read when the click is handled. The item must
    ''' therefore toggle its own check mark for this to hide and show the toolbar.
    ''' </summary>
    Private Sub ToolBarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolBarToolStripMenuItem.Click
        ToolStrip.Visible = ToolBarToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' Same rule as the toolbar item, applied to the status strip.
    ''' </summary>
    Private Sub StatusBarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatusBarToolStripMenuItem.Click
        StatusStrip.Visible = StatusBarToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' The Window menu items hand the arrangement of the open MDI children to LayoutMdi.
    ''' </summary>
    Private Sub CascadeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CascadeToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' MdiChildren returns an array of the children taken at the time of the call, so closing
        ' each child does not disturb the loop. A child that cancels its own closing stays open.
        For Each frmChild As Form In Me.MdiChildren
            frmChild.Close()
        Next frmChild
    End Sub

    ''' <summary>
    ''' Runs the wizard as a modal dialog. The menu item is disabled for the whole time the dialog
    ''' is open and enabled again once it returns.
    ''' </summary>
    Private Sub AssistantToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AssistantToolStripMenuItem.Click
        AssistantToolStripMenuItem.Enabled = False

        ' ShowDialog refuses a form that is already visible, so any shown instance is first closed
        ' and hidden.
        WizardForm.Close()
        WizardForm.Visible = False

        WizardForm.ShowDialog()
        ' After the dialog returns, the form is disposed and the reference cleared, so the
        ' disposed object is not reached through it again.
        WizardForm.Dispose()
        WizardForm = Nothing

        AssistantToolStripMenuItem.Enabled = True
    End Sub

    Private Sub QuitterMainToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterMainToolStripMenuItem.Click
        ' The window goes fully transparent before Close so it disappears at once. The taskbar
        ' entry is kept under Mono: changing ShowInTaskbar there recreates the window and runs Load
        ' again (the wizard, a second tab for each aquarium).
        Me.Opacity = 0
        If Not IsMonoExec() Then
            Me.ShowInTaskbar = False
        End If
        ' quitter is set before Close, so any handler that runs during closing already sees it
        ' set.
        quitter = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Wipes all user data after a Yes to the confirmation: the XML database file, the loaded data
    ''' and the image folder. The main form is disabled for the whole operation and enabled again in
    ''' Finally, even when an exception escapes.
    ''' </summary>
    Private Sub SupprimerToutesLesDonneesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupprimerToutesLesDonneesToolStripMenuItem.Click
        If MsgBox(My.Resources.etesSurSupprimerTotalement, vbQuestion + vbYesNo, My.Resources.suppressionTotaleDonnees) = vbYes Then
            Try
                Me.Enabled = False

                ' Fermeture de tous les formulaires
                For Each frmChild As Form In Me.MdiChildren
                    frmChild.Close()
                    ' DoEvents lets each child's closing be processed before the next child is
                    ' closed and before any file is deleted.
                    Application.DoEvents()
                Next

                ' Only a failure while deleting the database file or reloading reaches the error
                ' message below. File.Delete does not throw when the file is already missing.
                Try
                    ' Suppression physique de toutes les données
                    File.Delete(CHEMIN_LOCAL_BDD_XML)

                    ' The success message is shown before the reload. If a reload step then fails,
                    ' the user sees the success message followed by the error message.
                    MsgBox(My.Resources.DonneesSupprimeesSucces, vbInformation, My.Resources.suppressionTotaleDonnees)
                    ' Empties the loaded data, then runs ChargeBdd(False) with the file already
                    ' deleted. It refreshes the views, sets the default aquarium id back to "0",
                    ' and finally updates the status bar and counters.
                    VideBdd()
                    ChargeBdd(False)
                    RefreshPro()
                    NUMID_AQUARIUM_PAR_DEFAUT = "0"
                    RefreshBarreDeStatut()
                    MiseAJourCompteurs()

                    Try
                        ' Suppression de toutes les images
                        Dim dir_Info As New IO.DirectoryInfo(CHEMIN_LOCAL_IMAGES)
                        ' AllDirectories lists the files in every subfolder. Each deletion is
                        ' tried on its own, so a locked file is skipped and the rest are still
                        ' removed. A missing image folder makes GetFiles throw, and the
                        ' surrounding Catch ignores that.
                        Dim rgFiles As IO.FileInfo() = dir_Info.GetFiles("*", IO.SearchOption.AllDirectories)
                        For Each fi As IO.FileInfo In rgFiles
                            Try
                                File.Delete(fi.FullName)
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try

                    ' Directory.Delete without the recursive flag only removes an empty folder.
                    ' Subfolders left after the file loop, or any file that could not be deleted,
                    ' make it fail, and that failure is ignored.
                    Try
                        ' Suppression du répertoire images
                        Directory.Delete(CHEMIN_LOCAL_IMAGES)
                    Catch ex As Exception
                    End Try

                Catch ex As Exception
                    MsgBox(My.Resources.erreurSuppressionTotale, vbCritical, My.Resources.suppressionTotaleDonnees)
                End Try

            Finally
                Me.Enabled = True
            End Try
        End If
    End Sub

    Private Sub VelreTraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VelreTraToolStripMenuItem.Click
        ' A new instance is created on each click and disposed once its modal dialog returns.
        Dim appVelreTra As New VelreTra.mainFormVelreTra()
        ' Visible is set to False first because ShowDialog cannot show a form that is already
        ' visible.
        appVelreTra.Visible = False
        appVelreTra.ShowDialog()
        appVelreTra.Dispose()
    End Sub

    Private Sub VelteMexToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VelteMexToolStripMenuItem.Click
        ' Same pattern for VelteMex.MainForm: new instance, hidden, shown modally, then disposed.
        Dim appVelteMex As New VelteMex.MainForm()
        appVelteMex.Visible = False
        appVelteMex.ShowDialog()
        appVelteMex.Dispose()
    End Sub

    Private Sub IndexToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IndexToolStripMenuItem.Click
        ' Opens help through ExecuteShellWiki with the page name Accueil and an empty second
        ' argument.
        ExecuteShellWiki("Accueil", String.Empty)
    End Sub

    Private Sub SearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SearchToolStripMenuItem.Click

    End Sub

    Private Sub AideToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AideToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Looks for an open budget form among the MDI children by Name. If one is found, it is
    ''' activated and brought to the front. Otherwise a fresh dialog is shown modally, with
    ''' inputValeur taken from the recap form in the selected tab.
    ''' </summary>
    Private Sub BudgetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BudgetToolStripMenuItem.Click
        Dim ouvert As Boolean = False

        For Each frmChild As Form In Me.MdiChildren
            If frmChild.Name = FrmBudget.Name Then
                ouvert = True
                ' Activer l'interface
                ActivateMdiChild(FrmBudget)
                FrmBudget.BringToFront()
                Exit For
            End If
        Next

        If Not ouvert Then
            FrmBudget.Close()
            FrmBudget.Visible = False

            Try
                ' Throws when no tab is selected or when the selected tab's form is not a
                ' FrmRecapitulatif. The exception is ignored, and inputValeur keeps whatever value
                ' FrmBudget already held.
                FrmBudget.inputValeur = CType(MdiTabControl.TabPages.SelectedTab().Form, FrmRecapitulatif).inputValeur
            Catch ex As Exception
            End Try

            ' ShowDialog blocks until the budget form closes; the form is then disposed and its
            ' reference cleared.
            FrmBudget.ShowDialog()
            FrmBudget.Dispose()
            FrmBudget = Nothing
        Else
            ' Reached only when the form was found among the children, after ActivateMdiChild and
            ' BringToFront have already run on it.
            FrmBudget.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Same open-or-activate pattern as the budget item, but no input value is passed to the form.
    ''' </summary>
    Private Sub CalculDeQuantiteDeauOsmoseeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculDeQuantiteDeauOsmoseeToolStripMenuItem.Click
        Dim ouvert As Boolean = False

        For Each frmChild As Form In Me.MdiChildren
            If frmChild.Name = frmCalculEauOsmosee.Name Then
                ouvert = True
                ' Activer l'interface
                ActivateMdiChild(frmCalculEauOsmosee)
                frmCalculEauOsmosee.BringToFront()
                Exit For
            End If
        Next

        If Not ouvert Then
            frmCalculEauOsmosee.Close()
            frmCalculEauOsmosee.Visible = False

            frmCalculEauOsmosee.ShowDialog()
            frmCalculEauOsmosee.Dispose()
            frmCalculEauOsmosee = Nothing
        Else
            frmCalculEauOsmosee.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Same open-or-activate pattern, applied to frmMaladie.
    ''' </summary>
    Private Sub DiagnosticsDeMaladiesPoissonsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagnosticsDeMaladiesPoissonsToolStripMenuItem.Click
        Dim ouvert As Boolean = False

        For Each frmChild As Form In Me.MdiChildren
            If frmChild.Name = frmMaladie.Name Then
                ouvert = True
                ' Activer l'interface
                ActivateMdiChild(frmMaladie)
                frmMaladie.BringToFront()
                Exit For
            End If
        Next

        If Not ouvert Then
            frmMaladie.Close()
            frmMaladie.Visible = False

            frmMaladie.ShowDialog()
            frmMaladie.Dispose()
            frmMaladie = Nothing
        Else
            frmMaladie.Activate()
        End If
    End Sub
    'inventaire des plantes aquariophiles
    Private Sub InventairePlantesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventairePlantesToolStripMenuItem.Click
        ' Nothing is shown unless the report library is found. Before returning False,
        ' ReportViewerExist may also have offered the download and closed the main form.
        If ReportViewerExist() Then
            FrmPreviewRapportsInventaire.Close()
            FrmPreviewRapportsInventaire.Visible = False
            ' The opening mode selects the plant inventory report. inputValeur is set to an empty
            ' string here and in every other inventory item.
            FrmPreviewRapportsInventaire.inputModeOuverture = MODE_INVENTAIRE_PLANTES
            FrmPreviewRapportsInventaire.inputValeur = ""
            FrmPreviewRapportsInventaire.ShowDialog()
            ' The preview is disposed and its reference cleared after it closes. Every report item
            ' sets both the mode and the value before showing it again.
            FrmPreviewRapportsInventaire.Dispose()
            FrmPreviewRapportsInventaire = Nothing
        End If
    End Sub

    ' Vérifie si Report Viewer de Microsoft est bien installé.
    ' Sinon propose de le télécharger.
    Private Function ReportViewerExist() As Boolean
        ' Returns True if the WinForms report DLL exists at a fixed GAC_MSIL path, built from the
        ' parent of the system folder. It also returns True if every file checked by
        ' ReportViewerExistInCurrentDirectory is present. Otherwise it asks the user, and on Yes
        ' it opens the download page, hides the window and closes it with quitter set.
        If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.System) & Path.DirectorySeparatorChar & ".." & Path.DirectorySeparatorChar & "assembly" & Path.DirectorySeparatorChar & "GAC_MSIL" & Path.DirectorySeparatorChar & "Microsoft.ReportViewer.WinForms" & Path.DirectorySeparatorChar & "10.0.0.0__b03f5f7f11d50a3a" & Path.DirectorySeparatorChar & "Microsoft.ReportViewer.WinForms.dll") OrElse
                ReportViewerExistInCurrentDirectory() Then
            Return True
        Else
            If MsgBox("PrideLio n'est pas installé correctement sur votre ordinateur. Il manque Microsoft Report Viewer 2015." & vbCrLf & vbCrLf & "Voulez-vous le télécharger ?" & vbCrLf & "Après téléchargement, veuillez l'installer puis redémarrer PrideLio.", vbQuestion + vbYesNo, ERREUR_TECHNIQUE) = vbYes Then
                ExecuteShell("https://www.microsoft.com/fr-fr/download/details.aspx?id=45496", "")

                Me.Opacity = 0
                Me.Visible = False
                ' The taskbar entry is kept only when IsMonoExec and IsMonoWindows are both true.
                ' Outside Mono, or under Mono on another system, the entry is removed. This
                ' differs from the quit item, which keeps it under any Mono.
                If Not IsMonoExec() OrElse Not IsMonoWindows() Then
                    Me.ShowInTaskbar = False
                End If
                quitter = True
                Me.Close()
            End If

            ' Also returned after a Yes, so the calling report item shows nothing while the main
            ' form closes.
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks the ReportViewer folder under CHEMIN_LOCAL_INSTALLATION, not the process's current
    ''' directory. All six DLLs must be present, and AndAlso stops at the first one missing.
    ''' </summary>
    Private Function ReportViewerExistInCurrentDirectory() As Boolean
        ' Fichiers obligatoires (selon la documentation)
        ' https://docs.microsoft.com/fr-fr/previous-versions/visualstudio/visual-studio-2015/what-s-new-for-visual-studio-2015-sp1

#Disable Warning BC42016 ' Conversion de 'String' en 'Char'.
        If File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "ReportViewer" & Path.DirectorySeparatorChar & "Microsoft.ReportViewer.Common.dll") AndAlso
                File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "ReportViewer" & Path.DirectorySeparatorChar & "Microsoft.ReportViewer.DataVisualization.dll") AndAlso
                File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "ReportViewer" & Path.DirectorySeparatorChar & "Microsoft.ReportViewer.ProcessingObjectModel.dll") AndAlso
                File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "ReportViewer" & Path.DirectorySeparatorChar & "Microsoft.ReportViewer.WebForms.dll") AndAlso
                File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "ReportViewer" & Path.DirectorySeparatorChar & "Microsoft.ReportViewer.WinForms.dll") AndAlso
                File.Exists(CHEMIN_LOCAL_INSTALLATION & Path.DirectorySeparatorChar & "ReportViewer" & Path.DirectorySeparatorChar & "Microsoft.SqlServer.Types.dll") Then
            Return True
        Else
            Return False
        End If
#Enable Warning BC42016 ' Conversion de 'String' en 'Char'.
    End Function

    ''' <summary>
    ''' Same as the plant inventory item, with MODE_INVENTAIRE_POISSONS as the opening mode.
    ''' </summary>
    Private Sub InventairePoissonsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventairePoissonsToolStripMenuItem.Click
        If ReportViewerExist() Then
            FrmPreviewRapportsInventaire.Close()
            FrmPreviewRapportsInventaire.Visible = False
            FrmPreviewRapportsInventaire.inputModeOuverture = MODE_INVENTAIRE_POISSONS
            FrmPreviewRapportsInventaire.inputValeur = ""
            FrmPreviewRapportsInventaire.ShowDialog()
            FrmPreviewRapportsInventaire.Dispose()
            FrmPreviewRapportsInventaire = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, with MODE_INVENTAIRE_ESCARGOTS.
    ''' </summary>
    Private Sub InventaireEscargotsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventaireEscargotsToolStripMenuItem.Click
        If ReportViewerExist() Then
            FrmPreviewRapportsInventaire.Close()
            FrmPreviewRapportsInventaire.Visible = False
            FrmPreviewRapportsInventaire.inputModeOuverture = MODE_INVENTAIRE_ESCARGOTS
            FrmPreviewRapportsInventaire.inputValeur = ""
            FrmPreviewRapportsInventaire.ShowDialog()
            FrmPreviewRapportsInventaire.Dispose()
            FrmPreviewRapportsInventaire = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, with MODE_INVENTAIRE_CRUSTACES.
    ''' </summary>
    Private Sub InventaireCrustacesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventaireCrustacesToolStripMenuItem.Click
        If ReportViewerExist() Then
            FrmPreviewRapportsInventaire.Close()
            FrmPreviewRapportsInventaire.Visible = False
            FrmPreviewRapportsInventaire.inputModeOuverture = MODE_INVENTAIRE_CRUSTACES
            FrmPreviewRapportsInventaire.inputValeur = ""
            FrmPreviewRapportsInventaire.ShowDialog()
            FrmPreviewRapportsInventaire.Dispose()
            FrmPreviewRapportsInventaire = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, with MODE_INVENTAIRE_MATERIEL.
    ''' </summary>
    Private Sub InventaireMatérielToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventaireMatérielToolStripMenuItem.Click
        If ReportViewerExist() Then
            FrmPreviewRapportsInventaire.Close()
            FrmPreviewRapportsInventaire.Visible = False
            FrmPreviewRapportsInventaire.inputModeOuverture = MODE_INVENTAIRE_MATERIEL
            FrmPreviewRapportsInventaire.inputValeur = ""
            FrmPreviewRapportsInventaire.ShowDialog()
            FrmPreviewRapportsInventaire.Dispose()
            FrmPreviewRapportsInventaire = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, with MODE_INVENTAIRE_PRODUITS.
    ''' </summary>
    Private Sub InventaireProduitsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventaireProduitsToolStripMenuItem.Click
        If ReportViewerExist() Then
            FrmPreviewRapportsInventaire.Close()
            FrmPreviewRapportsInventaire.Visible = False
            FrmPreviewRapportsInventaire.inputModeOuverture = MODE_INVENTAIRE_PRODUITS
            FrmPreviewRapportsInventaire.inputValeur = ""
            FrmPreviewRapportsInventaire.ShowDialog()
            FrmPreviewRapportsInventaire.Dispose()
            FrmPreviewRapportsInventaire = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, with MODE_INVENTAIRE_DECORATION.
    ''' </summary>
    Private Sub InventaireDecorationsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventaireDecorationsToolStripMenuItem.Click
        If ReportViewerExist() Then
            FrmPreviewRapportsInventaire.Close()
            FrmPreviewRapportsInventaire.Visible = False
            FrmPreviewRapportsInventaire.inputModeOuverture = MODE_INVENTAIRE_DECORATION
            FrmPreviewRapportsInventaire.inputValeur = ""
            FrmPreviewRapportsInventaire.ShowDialog()
            FrmPreviewRapportsInventaire.Dispose()
            FrmPreviewRapportsInventaire = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, with MODE_INVENTAIRE_ENTRETIEN. It uses the same inventory preview form as the
    ''' other report items.
    ''' </summary>
    Private Sub EntretienToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EntretienToolStripMenuItem.Click
        If ReportViewerExist() Then
            FrmPreviewRapportsInventaire.Close()
            FrmPreviewRapportsInventaire.Visible = False
            FrmPreviewRapportsInventaire.inputModeOuverture = MODE_INVENTAIRE_ENTRETIEN
            FrmPreviewRapportsInventaire.inputValeur = ""
            FrmPreviewRapportsInventaire.ShowDialog()
            FrmPreviewRapportsInventaire.Dispose()
            FrmPreviewRapportsInventaire = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, with MODE_INVENTAIRE_CORAUX.
    ''' </summary>
    Private Sub InventaireCorauxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventaireCorauxToolStripMenuItem.Click
        If ReportViewerExist() Then
            FrmPreviewRapportsInventaire.Close()
            FrmPreviewRapportsInventaire.Visible = False
            FrmPreviewRapportsInventaire.inputModeOuverture = MODE_INVENTAIRE_CORAUX
            FrmPreviewRapportsInventaire.inputValeur = ""
            FrmPreviewRapportsInventaire.ShowDialog()
            FrmPreviewRapportsInventaire.Dispose()
            FrmPreviewRapportsInventaire = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, with MODE_INVENTAIRE_INVERTEBRES. A missing report library stops it the same
    ''' way as every other inventory item.
    ''' </summary>
    Private Sub InventaireInvertebresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventaireInvertebresToolStripMenuItem.Click
        If ReportViewerExist() Then
            FrmPreviewRapportsInventaire.Close()
            FrmPreviewRapportsInventaire.Visible = False
            FrmPreviewRapportsInventaire.inputModeOuverture = MODE_INVENTAIRE_INVERTEBRES
            FrmPreviewRapportsInventaire.inputValeur = ""
            FrmPreviewRapportsInventaire.ShowDialog()
            FrmPreviewRapportsInventaire.Dispose()
            FrmPreviewRapportsInventaire = Nothing
        End If
    End Sub
End Class
