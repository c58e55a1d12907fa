' Computes aquarium figures from tank dimensions, temperatures, glass thickness and decoration
' weight, and converts water hardness between three linked boxes each for total and carbonate
' hardness. Every input event on the dimension boxes ends in DonneesChange, which fills the result
' boxes and then builds a French summary from their text, so later figures depend on earlier ones
' being written first. In each hardness group a change to one box writes the other two, and the
' middle box (numFTH or numFTAC) also moves a progress bar, a text label and an arrow picture. On
' the DGH and DKH paths the ValueChanged handlers are removed during the writes so they do not
' bounce back. Plafond supplies the round-up to multiples of 25 used for heater wattages.
Option Explicit On
Option Strict On
Imports Obmetor.Common
Imports DalmeNia

Public Class MainForm


    ''' <summary>
    ''' Rounds Nombre up to a multiple of multiple and returns it as text, e.g. (140.8, 25)
    ''' gives "150". The step up happens whenever the remainder is above zero: (100.3, 25)
    ''' gives "125".
    ''' </summary>
    Public Function Plafond(ByVal Nombre As Double, ByVal multiple As Integer) As String

        ' Int floors the quotient before CInt, so 140.8 / 25 = 5.632 gives 5. An exact multiple
        ' such as 150 has remainder 0 and stays at 6 × 25 = 150.
        Dim multiplebis As Integer = CInt(Int(Nombre / multiple))
        If (Nombre Mod multiple) > 0 Then multiplebis += 1

        Return (multiplebis * multiple).ToString
    End Function

#Region "Données"

    ''' <summary>
    ''' Every key event and value change on any input reruns DonneesChange, so the results stay
    ''' current while typing. Under Mono, reading a NumericUpDown's Value while the user types
    ''' takes the half-typed text and rewrites the box, so the next digits land in the wrong place:
    ''' there the keys (Mono's NumericUpDown raises no KeyUp) leave it to the value change, which
    ''' comes once the box is left. The hardness boxes below do the same.
    ''' </summary>
    Private Sub NumDonnee_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numLongueur.KeyDown, numLargeur.KeyDown, numTempPiece.KeyDown, numTempAqua.KeyDown, numPoidsDeco.KeyDown, numHauteur.KeyDown, numHauteurGravier.KeyDown, numEpaisseurVerre.KeyDown, ckbAquaOuvert.KeyDown
        If Not FonctionsCommunes.IsMonoExec() Then Me.DonneesChange()
    End Sub

    ''' <summary>
    ''' KeyDown and KeyPress arrive before the key reaches the box, so on .NET they recompute from
    ''' the previous text and only KeyUp sees the new digits.
    ''' </summary>
    Private Sub NumDonnee_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles numLongueur.KeyPress, numLargeur.KeyPress, numTempPiece.KeyPress, numTempAqua.KeyPress, numPoidsDeco.KeyPress, numHauteur.KeyPress, numHauteurGravier.KeyPress, numEpaisseurVerre.KeyPress, ckbAquaOuvert.KeyPress
        If Not FonctionsCommunes.IsMonoExec() Then Me.DonneesChange()
    End Sub

    Private Sub NumDonnee_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numLongueur.KeyUp, numLargeur.KeyUp, numTempPiece.KeyUp, numTempAqua.KeyUp, numPoidsDeco.KeyUp, numHauteur.KeyUp, numHauteurGravier.KeyUp, numEpaisseurVerre.KeyUp, ckbAquaOuvert.KeyUp
        Me.DonneesChange()
    End Sub

    ''' <summary>
    ''' Also handles the open-tank checkbox's CheckedChanged. The sender is unused, which lets
    ''' BtnCalculer_Click call this directly with the button as sender.
    ''' </summary>
    Private Sub NumDonnee_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLongueur.ValueChanged, numLargeur.ValueChanged, numTempPiece.ValueChanged, numTempAqua.ValueChanged, numPoidsDeco.ValueChanged, numHauteur.ValueChanged, numHauteurGravier.ValueChanged, numEpaisseurVerre.ValueChanged, ckbAquaOuvert.CheckedChanged
        Me.DonneesChange()
    End Sub

    ''' <summary>
    ''' Fills the five result boxes from the inputs and then writes the summary. The total weight
    ''' reads the gravel weight and useful volume back from their text boxes, so those two must be
    ''' assigned before it.
    ''' </summary>
    Public Sub DonneesChange()
        'VOLUME BRUT
        Try
            ' Dimensions are in cm, so cm³ / 1000 gives litres. The default 100×40×40 tank gives
            ' 160, and the useful volume below keeps 85 % of that, 136.
            Me.txtResVolumeBrut.Text = ((Me.numLongueur.Value * Me.numLargeur.Value * Me.numHauteur.Value) / 1000).ToString

            'VOLUME UTILE
            Me.txtResVolumeUtile.Text = ((Me.numLongueur.Value * Me.numLargeur.Value * Me.numHauteur.Value / 1000 * 0.85)).ToString

            'PUISSANCE DE LA RESISTANCE EN WATT
            If Me.ckbAquaOuvert.Checked Then
                ' Dimensions go from cm to dm before the areas are formed. The 0.06 × (water −
                ' room temperature) factor applies to the whole sum. With the default
                ' 100×40×40 tank at 26/20 °C: (80 + 32 + 80) × 0.36 = 69.12, which
                ' Plafond turns into 75.
                Me.txtResPuissanceWatt.Text = Plafond(((((Me.numLongueur.Value / 10) * (Me.numHauteur.Value / 10) * 2) + ((Me.numLargeur.Value / 10) * (Me.numHauteur.Value / 10) * 2)) + (((Me.numLongueur.Value / 10) * (Me.numLargeur.Value / 10) * 2))) * 0.06 * (Me.numTempAqua.Value - Me.numTempPiece.Value), 25)
            Else
                ' With a lid and the same defaults: (80 + 32 × 2) × 0.36 = 51.84, rounded up to
                ' 75.
                Me.txtResPuissanceWatt.Text = Plafond(((((Me.numLongueur.Value / 10) * (Me.numLargeur.Value / 10) * 2)) + (((Me.numLargeur.Value / 10) * (Me.numHauteur.Value / 10) * 2) * 2)) * 0.06 * (Me.numTempAqua.Value - Me.numTempPiece.Value), 25)
            End If


            'POIDS DU GRAVIER
            Me.txtPoidsGravier.Text = (((Me.numLongueur.Value * Me.numLargeur.Value * Me.numHauteurGravier.Value) / 1000) * 1.5).ToString

            'POIDS TOTAL (Densité du verre = 2.5)
            Me.txtPoidsTotal.Text = ((((Me.numLongueur.Value / 100 * Me.numLargeur.Value / 100) + ((2 * Me.numLargeur.Value) / 100 * Me.numHauteur.Value / 100) + ((2 * Me.numLongueur.Value) / 100 * Me.numHauteur.Value / 100)) * 2.5 * Me.numEpaisseurVerre.Value) + Me.numPoidsDeco.Value + CDbl(Me.txtPoidsGravier.Text) + CDbl(Me.txtResVolumeUtile.Text)).ToString


        Catch ex As Exception
            ' Any failure in the block marks all five boxes "Erreur", including those already
            ' filled in this pass.
            Me.txtResVolumeBrut.Text = "Erreur"
            Me.txtResVolumeUtile.Text = "Erreur"
            Me.txtResPuissanceWatt.Text = "Erreur"
            Me.txtPoidsGravier.Text = "Erreur"
            Me.txtPoidsTotal.Text = "Erreur"
        End Try

        'Resume
        Dim PuissanceReel As Integer = CInt(Me.txtResPuissanceWatt.Text)


        ' The summary is rebuilt from scratch on each call: this first assignment replaces the old
        ' text and the following lines append to it.
        Me.TextBoxResume.Text = "Votre aquarium de dimension " & Me.numLongueur.Value.ToString & "x" & Me.numLargeur.Value.ToString & "x" & Me.numHauteur.Value.ToString & " (Longueur x largeur x hauteur)"
        Me.TextBoxResume.Text &= " a un volume théorique de " & Me.txtResVolumeBrut.Text & " Litres. Le volume utilisable est de " & Me.txtResVolumeUtile.Text & " Litres." & vbCrLf

        ' The gravel figure is length × width × gravel height / 1000 × 1.5. With the 100×40 tank
        ' and 5 cm of gravel that is 20 × 1.5 = 30.
        Me.TextBoxResume.Text &= "Pour mettre " & Me.numHauteurGravier.Value.ToString & " Cm de gravier, il vous faudra acheter " & Me.txtPoidsGravier.Text & " Kg de gravier." & vbCrLf

        ' The total adds the glass weight to the decoration, the gravel and the useful volume,
        ' which counts one kg per litre. The glass area is in m²: bottom 0.4 + two ends 0.32 +
        ' front and back 0.8 = 1.52 for 100×40×40, then × 2.5 × glass thickness.
        Me.TextBoxResume.Text &= "Au final, votre aquarium pèsera " & Me.txtPoidsTotal.Text & " Kg en comptant le poids de l'aquarium nu, les décorations, le gravier, l'eau, etc..." & vbCrLf

        ' The margin is 125 % of the rounded wattage, rounded again by Plafond. For 75 W: 75 × 125
        ' / 100 = 93.75, and Plafond gives 100.
        Me.TextBoxResume.Text &= "Pour ce qui est de la résistance chauffante, il faudra acheter une résistance d'au moins " & Me.txtResPuissanceWatt.Text & " Watts mais il est toujours bon de rajouter 25% de marge, ce qui donnerait une résistance de " & Plafond(((PuissanceReel * 125) / 100), 25) & " Watts. (le nombre de Watts des résistances étant toujours un multiple de 25)"
    End Sub

#End Region

#Region "Conversion"


    ''' <summary>
    ''' Entering the tab reruns both middle-box handlers, so the derived boxes, bars, labels and
    ''' arrows match the current values.
    ''' </summary>
    Private Sub TabConversions_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabConversions.Enter
        Me.NumFTH_ValueChanged(sender, e)
        Me.NumFTAC_ValueChanged(sender, e)
    End Sub


#End Region

#Region "Menu"

    Private Sub PictureBoxSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSite.Click, lblHttp.Click
        FonctionsCommunes.VisitMe()
    End Sub

    ''' <summary>
    ''' Recomputes the results before switching to the results tab, so the tab never shows figures
    ''' from before the last edit.
    ''' </summary>
    Private Sub BtnCalculer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculer.Click
        Me.NumDonnee_ValueChanged(sender, e)
        Me.TabControl.SelectTab(Me.TabResultats)
    End Sub

    Private Sub LblEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEmail.Click
        FonctionsCommunes.MailMe()
    End Sub

    Private Sub FormVelteMex_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        UnhandledExceptionManager.AddHandler()

        Me.lblVersion.Text = "VelteMex Version 1.0" & vbCrLf & vbCrLf
        Me.lblVersion.Text &= "Obmetor copyright ©" & vbCrLf
        Me.lblVersion.Text &= "2010-2017"

        Me.lblAPropos.Text = "Ce petit logiciel vous permettra de calculer toutes sortes de données liées à l'aquariophilie." & vbCrLf & vbCrLf
        Me.lblAPropos.Text &= "Vous pouvez m'envoyer d'autres calculs à intégrer dans le logiciel, me signaler un bugs, etc... à l'adresse suivante : " & vbCrLf
        Me.lblVisit.Text = "Venez découvrir sur mon site internet http://www.calcul-aquarium.example toutes sortes d'informations liées à l'aquariophilie telles que la reproduction d'ancistrus, de ramirezi, les poissons, les plantes, les algues, les maladies, etc.."

        ' The form opens on the about tab rather than the inputs.
        Me.TabControl.SelectTab(Me.TabAPropos)

        ' Under Mono its spin boxes take typed numbers as under .NET.
        If FonctionsCommunes.IsMonoExec() Then FonctionsCommunes.PreparerSaisiesNumeriques(Me)
    End Sub

#End Region

#Region "Dureté carbonate équivalence"

    Private Sub NumDGH_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numDGH.KeyDown
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumDGH_ValueChanged(sender, e)
    End Sub

    Private Sub NumDGH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles numDGH.KeyPress
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumDGH_ValueChanged(sender, e)
    End Sub

    Private Sub NumDGH_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numDGH.KeyUp
        Me.NumDGH_ValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The DGH value × 1.785 goes into numFTH, and numFTH / 0.1 (× 10) goes into numPPMT. For
    ''' example 10 gives 17.85 and then 178.5.
    ''' </summary>
    Private Sub NumDGH_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numDGH.ValueChanged


        Dim tempValue As Double = CDbl(Me.numDGH.Value) * 1.785

        Try

            ' While both handlers are detached, setting numFTH and numPPMT cannot run their
            ' handlers, which would write numDGH back from the converted value while the user is
            ' editing it.
            RemoveHandler numFTH.ValueChanged, AddressOf Me.NumFTH_ValueChanged
            RemoveHandler numPPMT.ValueChanged, AddressOf Me.NumPPMT_ValueChanged


            'Passage de degree dureté allemande à degree dureté totale
            If tempValue <= CDbl(Me.numFTH.Maximum) AndAlso tempValue >= CDbl(Me.numFTH.Minimum) Then
                ' A converted value outside numFTH's bounds, whether too high or below Minimum, is
                ' replaced by Maximum.
                Me.numFTH.Value = CDec(tempValue)
            Else
                Me.numFTH.Value = Me.numFTH.Maximum
            End If

            'Passage de degree dureté allemande à PPM dureté totale
            Dim tempValue2 As Double = CDbl(Me.numFTH.Value) / 0.1
            ' The ppm figure comes from numFTH.Value after clamping, not from tempValue, so it
            ' matches what numFTH shows.
            If tempValue2 <= CDbl(Me.numPPMT.Maximum) AndAlso tempValue2 >= CDbl(Me.numPPMT.Minimum) Then
                Me.numPPMT.Value = CDec(tempValue2)
            Else
                Me.numPPMT.Value = Me.numPPMT.Maximum
            End If

        Finally

            ' Re-attached in Finally so the boxes stay linked even if a Value assignment throws.
            AddHandler Me.numFTH.ValueChanged, AddressOf Me.NumFTH_ValueChanged
            AddHandler Me.numPPMT.ValueChanged, AddressOf Me.NumPPMT_ValueChanged

        End Try
        ' Called with the handlers back in place to refresh the bar, label and arrow. It also
        ' writes numDGH from numFTH / 1.785, and 17.85 / 1.785 gives 10 again.
        Me.NumFTH_ValueChanged(sender, e)

    End Sub

    Private Sub NumFTH_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numFTH.KeyDown
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumFTH_ValueChanged(sender, e)
    End Sub

    Private Sub NumFTH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles numFTH.KeyPress
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumFTH_ValueChanged(sender, e)
    End Sub

    Private Sub NumFTH_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numFTH.KeyUp
        Me.NumFTH_ValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Nothing is detached here, so setting numDGH or numPPMT runs their handlers, which write
    ''' numFTH back. The loop ends because a NumericUpDown raises ValueChanged only when its value
    ''' actually changes.
    ''' </summary>
    Private Sub NumFTH_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numFTH.ValueChanged

        'Passage de degree dureté totale à degree dureté allemande
        Dim tempValue As Double = CDbl(Me.numFTH.Value) / 1.785
        If tempValue <= CDbl(Me.numDGH.Maximum) AndAlso tempValue >= CDbl(Me.numDGH.Minimum) Then
            Me.numDGH.Value = CDec(tempValue)
        Else
            Me.numDGH.Value = Me.numDGH.Maximum
        End If

        'Passage de degree dureté totale à PPM dureté totale
        Dim tempValue2 As Double = CDbl(Me.numFTH.Value) / 0.1
        If tempValue2 <= CDbl(Me.numPPMT.Maximum) AndAlso tempValue2 >= CDbl(Me.numPPMT.Minimum) Then
            Me.numPPMT.Value = CDec(tempValue2)
        Else
            Me.numPPMT.Value = Me.numPPMT.Maximum
        End If

        'Progress BAR
        Try
            ' CInt rounds the hardness to a whole number. A value above the bar's Maximum makes
            ' ProgressBar throw, and the Catch pins the bar at full.
            Me.ProgressBarTotale.Value = CInt(Me.numFTH.Value)

        Catch ex As Exception
            Me.ProgressBarTotale.Value = Me.ProgressBarTotale.Maximum
        End Try

        'Résumé en Texte
        Select Case Me.numFTH.Value
            Case 0 To 5.9999999999999D
                Me.lblResumeDureteTotale.Text = "Eau très douce" & vbCrLf & "(eau distillée ou osmosée)"
            Case 6 To 10.9999999999999D
                Me.lblResumeDureteTotale.Text = "Eau douce"
            Case 11 To 15.9999999999999D
                Me.lblResumeDureteTotale.Text = "Eau moyennement dure"
            Case 16 To 30.9999999999999D
                Me.lblResumeDureteTotale.Text = "Eau dure"
            Case 31 To 56.9999999999999D
                Me.lblResumeDureteTotale.Text = "Eau très dure" & vbCrLf & "(eau impropre à l'aquariophilie)"
            Case Is >= 57
                Me.lblResumeDureteTotale.Text = "Eau extrèmement dure" & vbCrLf & "(eau impropre à tout usage)"
            Case Else
                Me.lblResumeDureteTotale.Text = "Eau inconnue"
        End Select

        'PictureBox
        Dim positionAuPoucentageDeLaBarre As Decimal = Me.numFTH.Value
        ' Clamped so the arrow never goes past the right end of the bar picture.
        If positionAuPoucentageDeLaBarre >= CDec(ProgressBarTotale.Maximum) Then positionAuPoucentageDeLaBarre = CDec(ProgressBarTotale.Maximum)

        ' Maps the value linearly onto the bar picture. For example, with Maximum 60, value 30,
        ' width 300 and left 10: 30 / 60 × 300 + 10 = 160 pixels.
        Dim positionEnPixels As Decimal = positionAuPoucentageDeLaBarre / CDec(ProgressBarTotale.Maximum) * CDec(PictureBoxBarreTotale.Width) + CDec(PictureBoxBarreTotale.Left)

        ' If the arrow and label would run past the bar's right edge, the label goes to the left
        ' of the point with a right-hand arrow; otherwise it goes to the right with a left-hand
        ' arrow. The ±3 shifts the arrow's centre toward the label side.
        If (positionEnPixels + CDec(PictureBoxFlecheTotale.Width) + CDec(lblResumeDureteTotale.Width)) > PictureBoxBarreTotale.Right Then
            Me.lblResumeDureteTotale.Left = CInt(positionEnPixels - CDec(lblResumeDureteTotale.Width) - CDec(PictureBoxFlecheTotale.Width))
            Me.PictureBoxFlecheTotale.BackgroundImage = My.Resources.flecheDroite
            Me.PictureBoxFlecheTotale.Left = CInt((positionEnPixels - ((Me.PictureBoxFlecheTotale.Width) / 2) - 3))
        Else
            Me.lblResumeDureteTotale.Left = CInt(positionEnPixels + CDec(PictureBoxFlecheTotale.Width))
            Me.PictureBoxFlecheTotale.BackgroundImage = My.Resources.flecheGauche
            Me.PictureBoxFlecheTotale.Left = CInt((positionEnPixels - ((Me.PictureBoxFlecheTotale.Width) / 2) + 3))
        End If

    End Sub

    Private Sub NumPPMT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numPPMT.KeyDown
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumPPMT_ValueChanged(sender, e)
    End Sub

    Private Sub NumPPMT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles numPPMT.KeyPress
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumPPMT_ValueChanged(sender, e)
    End Sub

    Private Sub NumPPMT_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numPPMT.KeyUp
        Me.NumPPMT_ValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The ppm value × 0.1 becomes numFTH, e.g. 175 gives 17.5. Setting numFTH runs
    ''' NumFTH_ValueChanged, which updates the bar and label and writes numPPMT back as 17.5 / 0.1 =
    ''' 175.
    ''' </summary>
    Private Sub NumPPMT_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numPPMT.ValueChanged

        Dim tempValue As Double = CDbl(Me.numPPMT.Value) * 0.1


        'Passage de PPM dureté totale à degree dureté totale
        If tempValue <= CDbl(Me.numFTH.Maximum) AndAlso tempValue >= CDbl(Me.numFTH.Minimum) Then
            Me.numFTH.Value = CDec(tempValue)
        Else
            Me.numFTH.Value = Me.numFTH.Maximum
        End If

        'Passage de PPM dureté totale à degree dureté allemande
        Dim tempValue2 As Double = CDbl(Me.numFTH.Value) / 1.785
        If tempValue2 <= CDbl(Me.numDGH.Maximum) AndAlso tempValue2 >= CDbl(Me.numDGH.Minimum) Then
            Me.numDGH.Value = CDec(tempValue2)
        Else
            Me.numDGH.Value = Me.numDGH.Maximum
        End If

    End Sub

    Private Sub NumDKH_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numDKH.KeyDown
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumDKH_ValueChanged(sender, e)
    End Sub

    Private Sub NumDKH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles numDKH.KeyPress
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumDKH_ValueChanged(sender, e)
    End Sub

    Private Sub NumDKH_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numDKH.KeyUp
        Me.NumDKH_ValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Same steps as NumDGH_ValueChanged, but for the carbonate boxes: × 1.785 into numFTAC, then ×
    ''' 10 into numPPMC. For example 4 gives 7.14 and then 71.4.
    ''' </summary>
    Private Sub NumDKH_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numDKH.ValueChanged

        Dim tempValue As Double = CDbl(Me.numDKH.Value) * 1.785

        Try
            ' Detached for the same reason as on the total-hardness path, so the writes to numFTAC
            ' and numPPMC do not rewrite numDKH.
            RemoveHandler numFTAC.ValueChanged, AddressOf Me.NumFTAC_ValueChanged
            RemoveHandler numPPMC.ValueChanged, AddressOf Me.NumPPMC_ValueChanged

            'Passage de degree dureté allemande carbonatée à degree dureté française carbonatée
            If tempValue <= CDbl(Me.numFTAC.Maximum) AndAlso tempValue >= CDbl(Me.numFTAC.Minimum) Then
                Me.numFTAC.Value = CDec(tempValue)
            Else
                Me.numFTAC.Value = Me.numFTAC.Maximum
            End If

            'Passage de degree dureté française carbonatée à PPM dureté carbonatée
            Dim tempValue2 As Double = CDbl(Me.numFTAC.Value) / 0.1
            If tempValue2 <= CDbl(Me.numPPMC.Maximum) AndAlso tempValue2 >= CDbl(Me.numPPMC.Minimum) Then
                Me.numPPMC.Value = CDec(tempValue2)
            Else
                Me.numPPMC.Value = Me.numPPMC.Maximum
            End If
        Finally

            AddHandler Me.numFTAC.ValueChanged, AddressOf Me.NumFTAC_ValueChanged
            AddHandler Me.numPPMC.ValueChanged, AddressOf Me.NumPPMC_ValueChanged

        End Try
        ' Refreshes the carbonate bar, label and arrow once the handlers are back. It also writes
        ' numDKH back as numFTAC / 1.785.
        Me.NumFTAC_ValueChanged(sender, e)

    End Sub

    Private Sub NumFTAC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numFTAC.KeyDown
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumFTAC_ValueChanged(sender, e)
    End Sub

    Private Sub NumFTAC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles numFTAC.KeyPress
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumFTAC_ValueChanged(sender, e)
    End Sub

    Private Sub NumFTAC_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numFTAC.KeyUp
        Me.NumFTAC_ValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Like NumFTH_ValueChanged, it writes numDKH and numPPMC without detaching their handlers.
    ''' Those handlers write numFTAC back until no value changes.
    ''' </summary>
    Private Sub NumFTAC_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numFTAC.ValueChanged

        'Passage de degree dureté française carbonatée à degree dureté allemande
        Dim tempValue As Double = CDbl(Me.numFTAC.Value) / 1.785
        If tempValue <= CDbl(Me.numDKH.Maximum) AndAlso tempValue >= CDbl(Me.numDKH.Minimum) Then
            Me.numDKH.Value = CDec(tempValue)
        Else
            Me.numDKH.Value = Me.numDKH.Maximum
        End If

        'Passage de degree dureté française carbonatée à PPM dureté carbonatée
        Dim tempValue2 As Double = CDbl(Me.numFTAC.Value) / 0.1
        If tempValue2 <= CDbl(Me.numPPMC.Maximum) AndAlso tempValue2 >= CDbl(Me.numPPMC.Minimum) Then
            Me.numPPMC.Value = CDec(tempValue2)
        Else
            Me.numPPMC.Value = Me.numPPMC.Maximum
        End If

        'Progress BAR
        Try
            Me.ProgressBarCarbonatee.Value = CInt(Me.numFTAC.Value)
        Catch ex As Exception
            Me.ProgressBarCarbonatee.Value = Me.ProgressBarCarbonatee.Maximum
        End Try

        'Résumé en Texte
        Select Case Me.numFTAC.Value
            Case 0 To 2.99999999999999D
                Me.lblResumeDureteCarbonatee.Text = "Eau très très douce" & vbCrLf & "(pH fortement instable)"
            Case 3 To 8.99999999999999D
                Me.lblResumeDureteCarbonatee.Text = "Eau très douce" & vbCrLf & "(pH instable)"
            Case 9 To 13.99999999999999D
                Me.lblResumeDureteCarbonatee.Text = "Eau douce" & vbCrLf & "(pH stable)"
            Case 14 To 16.99999999999999D
                Me.lblResumeDureteCarbonatee.Text = "Eau moyennement dure" & vbCrLf & "(pH stable)"
            Case 17 To 17.99999999999999D
                Me.lblResumeDureteCarbonatee.Text = "Eau moyennement dure" & vbCrLf & "(pH très stable)"
            Case 18 To 20.99999999999999D
                Me.lblResumeDureteCarbonatee.Text = "Eau dure" & vbCrLf & "(pH très stable)"
            Case Is >= 21
                Me.lblResumeDureteCarbonatee.Text = "Eau dure" & vbCrLf & "(pH très stable)"
            Case Else
                Me.lblResumeDureteCarbonatee.Text = "Eau inconnue"
        End Select

        'PictureBox
        Dim positionAuPoucentageDeLaBarre As Decimal = Me.numFTAC.Value
        ' Uses > where the total-hardness path uses >=. Both leave the position at most at
        ' Maximum.
        If positionAuPoucentageDeLaBarre > CDec(ProgressBarCarbonatee.Maximum) Then positionAuPoucentageDeLaBarre = CDec(ProgressBarCarbonatee.Maximum)

        Dim positionEnPixels As Decimal = positionAuPoucentageDeLaBarre / CDec(ProgressBarCarbonatee.Maximum) * CDec(PictureBoxBarreCarbonatee.Width) + CDec(PictureBoxBarreCarbonatee.Left)

        If (positionEnPixels + CDec(PictureBoxFlecheCarbonatee.Width) + CDec(lblResumeDureteCarbonatee.Width)) > PictureBoxBarreCarbonatee.Right Then
            Me.lblResumeDureteCarbonatee.Left = CInt(positionEnPixels - CDec(lblResumeDureteCarbonatee.Width) - CDec(PictureBoxFlecheCarbonatee.Width))
            Me.PictureBoxFlecheCarbonatee.BackgroundImage = My.Resources.flecheDroite
            Me.PictureBoxFlecheCarbonatee.Left = CInt((positionEnPixels - ((PictureBoxFlecheCarbonatee.Width) / 2) - 3))
        Else
            Me.lblResumeDureteCarbonatee.Left = CInt(positionEnPixels + CDec(PictureBoxFlecheCarbonatee.Width))
            Me.PictureBoxFlecheCarbonatee.BackgroundImage = My.Resources.flecheGauche
            Me.PictureBoxFlecheCarbonatee.Left = CInt((positionEnPixels - ((PictureBoxFlecheCarbonatee.Width) / 2) + 3))
        End If

    End Sub

    Private Sub NumPPMC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numPPMC.KeyDown
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumPPMC_ValueChanged(sender, e)
    End Sub

    Private Sub NumPPMC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles numPPMC.KeyPress
        If Not FonctionsCommunes.IsMonoExec() Then Me.NumPPMC_ValueChanged(sender, e)
    End Sub

    Private Sub NumPPMC_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numPPMC.KeyUp
        Me.NumPPMC_ValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Only numFTAC is written here. When its value changes, NumFTAC_ValueChanged then fills numDKH
    ''' and numPPMC, e.g. 150 ppm gives 15 and about 8.40.
    ''' </summary>
    Private Sub NumPPMC_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numPPMC.ValueChanged

        'Passage de PPM dureté carbonatée vers degree dureté carbonatée française
        Dim tempValue As Double = CDbl(Me.numPPMC.Value) * 0.1
        If tempValue <= CDbl(Me.numFTAC.Maximum) AndAlso tempValue >= CDbl(Me.numFTAC.Minimum) Then
            Me.numFTAC.Value = CDec(tempValue)
        Else
            Me.numFTAC.Value = Me.numFTAC.Maximum
        End If

    End Sub

#End Region

End Class
