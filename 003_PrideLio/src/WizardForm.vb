' A six-page creation wizard in which one page index decides which resource texts fill three
' labels and which detail form the add button opens in creation mode. The previous and next
' handlers change the index, call Affichage to redraw the page, then set the navigation buttons.
' On the last page the next button is replaced by the finish button, which closes the form. Help
' requests open a wiki page through a shared helper.
Imports Obmetor.Common

Public NotInheritable Class WizardForm
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Starts at 0 but Load sets it to INDEX_PAGE_MIN before the first redraw; a value outside 1 to
    ''' 6 hits Case Else in Affichage and leaves the labels unchanged.
    ''' </summary>
    Private indexPage As Integer = 0
    Private [INDEX_PAGE_MIN] As Integer = 1
    Private [INDEX_PAGE_MAX] As Integer = 6

    Private Sub WizardForm_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        FonctionsCommunes.ExecuteShellWiki("Assistant_de_création", String.Empty)
    End Sub

    Private Sub WizardForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Page 1 has nothing before it, so previous starts disabled; finish stays hidden until the
        ' index reaches INDEX_PAGE_MAX.
        indexPage = INDEX_PAGE_MIN
        btnPrecedent.Enabled = False
        btnTerminer.Visible = False
        Affichage()
    End Sub

    Private Sub BtnPrecedent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrecedent.Click
        ' There is no lower-bound check here; going below page 1 is prevented only because the
        ' previous button is disabled at INDEX_PAGE_MIN. For example, going back from page 2 gives
        ' 1, which disables previous below.
        indexPage = indexPage - 1
        btnTerminer.Visible = False
        btnSuivant.Visible = True
        Affichage()
        If (indexPage <= [INDEX_PAGE_MIN]) Then
            btnPrecedent.Enabled = False
        End If
        btnSuivant.Enabled = True
    End Sub

    Private Sub Affichage()
        Select Case indexPage
            Case 1
                lbl1.Text = My.Resources.lbl1page1
                ' Six line-break arguments are supplied, so placeholders {0} to {5} in the
                ' resource text are filled, and {0} is a double break; String.Format throws if the
                ' text uses a higher index.
                lbl2.Text = String.Format(My.Resources.lbl2page1, vbNewLine & vbNewLine, vbNewLine, vbNewLine, vbNewLine, vbNewLine, vbNewLine)
                lbl3.Text = My.Resources.lbl3page1
                ' The introduction page has no add action, which matches the empty Case 1 in
                ' BtnAjouter_Click.
                btnAjouter.Visible = False
            Case 2
                lbl1.Text = My.Resources.lbl1page2
                lbl2.Text = String.Format(My.Resources.lbl2page2, vbNewLine & vbNewLine)
                lbl3.Text = String.Format(My.Resources.lbl3page2, vbNewLine)
                btnAjouter.Visible = True
                btnAjouter.Text = My.Resources.btnAjouterPage2
            Case 3
                lbl1.Text = My.Resources.lbl1page3
                lbl2.Text = String.Format(My.Resources.lbl2page3, vbNewLine & vbNewLine)
                lbl3.Text = String.Format(My.Resources.lbl3page3, vbNewLine)
                btnAjouter.Visible = True
                btnAjouter.Text = My.Resources.btnAjouterPage3
            Case 4
                lbl1.Text = My.Resources.lbl1page4
                lbl2.Text = String.Format(My.Resources.lbl2page4, vbNewLine & vbNewLine)
                lbl3.Text = String.Format(My.Resources.lbl3page4, vbNewLine)
                btnAjouter.Visible = True
                btnAjouter.Text = My.Resources.btnAjouterPage4
            Case 5
                lbl1.Text = My.Resources.lbl1page5
                lbl2.Text = String.Format(My.Resources.lbl2page5, vbNewLine & vbNewLine)
                lbl3.Text = String.Format(My.Resources.lbl3page5, vbNewLine)
                btnAjouter.Visible = True
                btnAjouter.Text = My.Resources.btnAjouterPage5
            Case 6
                lbl1.Text = My.Resources.lbl1page6
                lbl2.Text = String.Format(My.Resources.lbl2page6, vbNewLine & vbNewLine)
                lbl3.Text = String.Format(My.Resources.lbl3page6, vbNewLine)
                btnAjouter.Visible = True
                btnAjouter.Text = My.Resources.btnAjouterPage6
            ' Any other index leaves the labels and the add button as they were.
            Case Else
        End Select
    End Sub

    Private Sub BtnSuivant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuivant.Click
        btnTerminer.Visible = False
        btnSuivant.Visible = True
        ' The index is raised before the redraw and before the bound check, so the check at
        ' INDEX_PAGE_MAX sees the new page.
        indexPage = indexPage + 1
        Affichage()
        'manage button
        If (indexPage >= [INDEX_PAGE_MAX]) Then
            ' For example, going forward from page 5 gives 6, which meets INDEX_PAGE_MAX, so next
            ' is disabled and hidden and finish is shown.
            btnSuivant.Enabled = False
            btnSuivant.Visible = False
            btnTerminer.Visible = True
        End If
        ' Any forward move leaves at least one page behind, so previous is always available after
        ' it.
        btnPrecedent.Enabled = True
    End Sub

    Private Sub BtnAjouter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAjouter.Click
        Select Case indexPage
            Case 1
            Case 2
                ' Outside the donor version, only one active aquarium is allowed: if any row in
                ' the Aquarium table has statut 'Actif', a message is shown and no form opens.
                If Not ConstantesCommunes.VERSION_DONATEUR Then
                    If (MainForm.Bdd1.Aquarium.Select("statut ='Actif'").Length >= 1) Then
                        MsgBox("Seule la version donateur permet l'ajout d'un autre aquarium." & vbNewLine & "Veuillez effectuer un don à partir du menu Aide puis A propos. Vous recevrez automatiquement, dès réception du don, un email contenant votre numéro de série à saisir dans le menu Aide puis version donateur.", MsgBoxStyle.Information, "Version Donateur")
                        Return
                    End If
                End If
                FrmAquaDetail.Close()
                ' The mode is set before ShowDialog so the detail form opens for creation;
                ' ShowDialog blocks until it closes, and only then is the form disposed and set to
                ' Nothing.
                FrmAquaDetail.inputModeOuverture = ConstantesCommunes.MODE_CREATION
                FrmAquaDetail.ShowDialog()
                FrmAquaDetail.Dispose()
                FrmAquaDetail = Nothing
            Case 3
                ' Pages 3 to 6 each repeat the page 2 sequence with their own detail form and
                ' without the donor check.
                FrmMaterielDetail.Close()
                FrmMaterielDetail.inputModeOuverture = ConstantesCommunes.MODE_CREATION
                FrmMaterielDetail.ShowDialog()
                FrmMaterielDetail.Dispose()
                FrmMaterielDetail = Nothing
            Case 4
                FrmPoissonDetail.Close()
                FrmPoissonDetail.inputModeOuverture = ConstantesCommunes.MODE_CREATION
                FrmPoissonDetail.ShowDialog()
                FrmPoissonDetail.Dispose()
                FrmPoissonDetail = Nothing
            Case 5
                FrmPlanteDetail.Close()
                FrmPlanteDetail.inputModeOuverture = ConstantesCommunes.MODE_CREATION
                FrmPlanteDetail.ShowDialog()
                FrmPlanteDetail.Dispose()
                FrmPlanteDetail = Nothing
            Case 6
                FrmEntretienDetail.Close()
                FrmEntretienDetail.inputModeOuverture = ConstantesCommunes.MODE_CREATION
                FrmEntretienDetail.ShowDialog()
                FrmEntretienDetail.Dispose()
                FrmEntretienDetail = Nothing
            Case Else
        End Select
    End Sub

    Private Sub BtnTerminer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTerminer.Click
        ' Only reachable on the last page, where the finish button is visible.
        Close()
    End Sub

    ''' <summary>
    ''' Part of IFormBase; the wizard keeps no data to reload, so the call has no effect.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
        ' nothing
    End Sub
End Class
