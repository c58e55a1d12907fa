Imports Obmetor.Common
Partial Public Class frmCalculEauOsmosee
    Implements Presentation.IFormBase

    '''<Summary>
    ''' Intitulé sélectionné par l'utilisateur
    '''</Summary>
    Public statut As String = String.Empty
    '''<Summary>
    ''' ID du paramètre sélectionné
    '''</Summary>
    Public outputfFrmParametresEauListe_numIdParametreEau As String = String.Empty

    Private Sub FrmCalculEauOsmosee_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        FonctionsCommunes.ExecuteShellWiki("Quantité_eau_osmosée", String.Empty)
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Initialise l'affichage
        Me.cbxChoix.SelectedIndex = 0
        FonctionsCommunes.SetStatus(Me.txtGHRobinet, ConstantesCommunes.StatusType.IsMandatory)
        FonctionsCommunes.SetStatus(Me.txtGHSouhaite, ConstantesCommunes.StatusType.IsMandatory)
        Me.Visible = True
        ' Setting SelectedIndex above already ran Design and GenereRapport through
        ' CbxChoix_SelectedIndexChanged. This call re-applies the statuses from the current values
        ' after the two IsMandatory calls.
        Me.Design(ConstantesCommunes.EventType.Initializing)
    End Sub

    '''<Summary>
    ''' Ajoute un contour à la fenetre
    '''</Summary>
    ''' <param name="sender">Objet de type Form</param>
    ''' <param name="e">Evénement de l'utilisateur</param>
    Private Sub Frm_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

    '''<Summary>
    ''' Met à jour le design en fonction des valeurs saisies
    '''</Summary>
    ''' <param name="evenenement">Evènement de type ConstantesCommunes.EventType</param>
    Private Sub Design(evenenement As ConstantesCommunes.EventType)

        ' A value of 0 counts as not entered, so a tap GH of exactly 0 stays marked mandatory.
        ' txtGHOsmosee gets no status, so 0 is accepted there without a mark.
        If (Me.txtGHRobinet.Value <> 0) Then
            FonctionsCommunes.SetStatus(Me.txtGHRobinet, ConstantesCommunes.StatusType.IsValided)
        Else
            FonctionsCommunes.SetStatus(Me.txtGHRobinet, ConstantesCommunes.StatusType.IsMandatory)
        End If

        If (Me.txtGHSouhaite.Value <> 0) Then
            FonctionsCommunes.SetStatus(Me.txtGHSouhaite, ConstantesCommunes.StatusType.IsValided)
        Else
            FonctionsCommunes.SetStatus(Me.txtGHSouhaite, ConstantesCommunes.StatusType.IsMandatory)
        End If

        Me.Refresh()
    End Sub

    Private Sub BtnCalculer_Click(sender As System.Object, e As EventArgs)
    End Sub

    '''<Summary>
    ''' Quitte l'application ou la page
    '''</Summary>
    ''' <param name="sender">Objet de type Button</param>
    ''' <param name="e">Evènement de type EventArgs</param>
    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    '''<Summary>
    ''' Calcule le volume d'eau osmosé à utiliser en fonction des paramètres saisi par l'utilisateur
    '''</Summary>
    ''' <param name="sender">Objet de type Object</param>
    ''' <param name="e">Evènement de type EventArgs</param>
    Private Sub TxtGHOsmosee_ValueChanged(sender As Object, e As EventArgs) Handles txtGHOsmosee.ValueChanged
        Me.Design(ConstantesCommunes.EventType.ValueChanged)
        Me.GenereRapport()
    End Sub

    '''<Summary>
    ''' Calcule le volume d'eau osmosé à utiliser en fonction des paramètres saisi par l'utilisateur
    '''</Summary>
    ''' <param name="sender">Objet de type Object</param>
    ''' <param name="e">Evènement de type EventArgs</param>
    Private Sub TxtGHRobinet_ValueChanged(sender As Object, e As EventArgs) Handles txtGHRobinet.ValueChanged
        Me.Design(ConstantesCommunes.EventType.ValueChanged)
        Me.GenereRapport()
    End Sub

    '''<Summary>
    ''' Calcule le volume d'eau osmosé à utiliser en fonction des paramètres saisi par l'utilisateur
    '''</Summary>
    ''' <param name="sender">Objet de type Object</param>
    ''' <param name="e">Evènement de type EventArgs</param>
    Private Sub TxtParametreDesire_ValueChanged(sender As Object, e As EventArgs) Handles txtGHSouhaite.ValueChanged
        Me.Design(ConstantesCommunes.EventType.ValueChanged)
        Me.GenereRapport()
    End Sub

    '''<Summary>
    ''' Calcule le volume d'eau osmosé à utiliser en fonction des paramètres saisi par l'utilisateur
    '''</Summary>
    ''' <param name="sender">Objet de type Object</param>
    ''' <param name="e">Evènement de type EventArgs</param>
    Private Sub TxtVolume_ValueChanged(sender As Object, e As EventArgs) Handles txtVolume.ValueChanged
        Me.Design(ConstantesCommunes.EventType.ValueChanged)
        Me.GenereRapport()
    End Sub

    '''<Summary>
    ''' Affiche le details des calculs pour passer du parametre actuel au parametre désiré
    '''</Summary>
    Private Sub GenereRapport()
        Dim pourcentageEauRobinet As Decimal = 0
        Dim pourcentageEauOsmosee As Decimal = 0
        ' The wanted GH cancels out, so x is the tap GH minus the RO GH. For example, tap 15, RO 0
        ' and wanted 6 give x = 15, a tap share of 6 × 100 / 15 = 40 % and an RO share of 60 %.
        ' With 200 litres that is 80 L of tap water and 120 L of RO water.
        Dim x As Decimal = (txtGHSouhaite.Value - txtGHOsmosee.Value) + (txtGHRobinet.Value - txtGHSouhaite.Value)
        ' Equal tap and RO GH would divide by zero. Both shares are set to -1 so the "cannot
        ' satisfy" message is shown instead.
        If x = 0 Then
            pourcentageEauRobinet = -1
            pourcentageEauOsmosee = -1
        Else
            Dim sommeEnCPourCent As Decimal = 100 / x
            pourcentageEauRobinet = (txtGHSouhaite.Value - txtGHOsmosee.Value) * sommeEnCPourCent
            pourcentageEauOsmosee = 100 - pourcentageEauRobinet
        End If
        ' A share goes negative when the wanted GH lies outside the range between the two waters.
        ' For example, tap 15, RO 0 and wanted 20 give 133.3 % tap and -33.3 % RO, so the message
        ' is shown.
        If pourcentageEauRobinet < 0 OrElse pourcentageEauOsmosee < 0 Then
            lblTexteExplicatif.Text = My.Resources.parametresEauOsmoseeRobinetPeuventPasSatisfaireBesoins
        Else
            ' These rounded values are only for the displayed percentages. The litres are computed
            ' from the unrounded shares and then rounded, so they may differ slightly from rounded
            ' percent × volume.
            Dim pourcentageEauRobinet0 As Decimal = Math.Round(pourcentageEauRobinet, 1)
            Dim pourcentageEauOsmosee0 As Decimal = Math.Round(pourcentageEauOsmosee, 1)

            Select Case cbxChoix.SelectedIndex
                Case 0
                    ' The trailing space separates this sentence from the text appended below.
                    lblTexteExplicatif.Text = String.Format(My.Resources.effectuerChangementRetirer, txtVolume.Value.ToString()) + " "
                Case 1
                    lblTexteExplicatif.Text = String.Format(My.Resources.effectuerComplementAjouter, txtVolume.Value.ToString()) + " "
                Case 2
                    lblTexteExplicatif.Text = String.Format(My.Resources.remplirAquariumAjouter, txtVolume.Value.ToString()) + " "
                Case 3
                    ' In this mode the tap field holds the aquarium GH, so the RO share of the
                    ' volume is the amount to remove and replace with RO water. The same figure
                    ' fills both format slots.
                    lblTexteExplicatif.Text = String.Format(My.Resources.baisserAquarium, Math.Round((pourcentageEauOsmosee * txtVolume.Value) / 100, 1).ToString(), Math.Round((pourcentageEauOsmosee * txtVolume.Value) / 100, 1).ToString()) + " "
                Case Else
                    lblTexteExplicatif.Text = My.Resources.volume
            End Select

            ' Mode 3 already states its litres, so the tap/RO breakdown is only added for the
            ' first three modes.
            If cbxChoix.SelectedIndex < 3 Then
                lblTexteExplicatif.Text += String.Format(My.Resources.eauRobinetEauOsmosee, pourcentageEauRobinet0.ToString(), pourcentageEauOsmosee0.ToString())
                lblTexteExplicatif.Text += String.Format(My.Resources.soitLitresEauRobinet, vbNewLine, Math.Round((pourcentageEauRobinet * txtVolume.Value) / 100, 1).ToString())
                lblTexteExplicatif.Text += String.Format(My.Resources.litresEauOsmosee, Math.Round((pourcentageEauOsmosee * txtVolume.Value) / 100, 1).ToString())
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mode 3 relabels the tap GH field as the aquarium GH, and the calculation reads that field in
    ''' every mode.
    ''' </summary>
    Private Sub CbxChoix_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxChoix.SelectedIndexChanged
        Select Case cbxChoix.SelectedIndex
            Case 0
                lblVolume.Text = My.Resources.volumeARenouveller
                lblGHRobinet.Text = "GH de l'eau du robinet :"
            Case 1
                lblVolume.Text = My.Resources.volumeAAjouter
                lblGHRobinet.Text = "GH de l'eau du robinet :"
            Case 2
                lblVolume.Text = My.Resources.volumeReelAquarium
                lblGHRobinet.Text = "GH de l'eau du robinet :"
            Case 3
                lblVolume.Text = My.Resources.volumeReelAquarium
                lblGHRobinet.Text = "GH de l'eau de l'aquarium :"
            Case Else
                lblVolume.Text = My.Resources.volume
        End Select
        Me.Design(ConstantesCommunes.EventType.ValueChanged)
        Me.GenereRapport()
    End Sub

    '''<Summary>
    ''' Raffraichit les données
    '''</Summary>
    ''' <param name="objet">Objet de type Object contenant les données à raffraichir</param>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData

    End Sub
End Class
