' Drives a water-parameter entry form: checkboxes choose which measurements are shown, the
' selected aquarium switches the layout between sea water and other water, and pH or KH edits feed
' a derived figure and, on sea water, the alkalinity box. Nearly every handler ends in Design,
' which decides whether save is enabled and then repaints through Frm_Paint. The fields typeAqua
' and inputNumIdAqua are shared: ChangeAqua and the select-all handler reload them from the
' aquarium table, and each sea-water test compares typeAqua with the translated sea-water label.
' Setting Checked in code raises the matching handler when the state changes, so bulk changes
' cascade.
Imports PrideLio.Presentation
Imports Obmetor.Common
Partial Public Class FrmParametresEauDetail

    Inherits FormBase
    Implements IFormBase


#Region "Forme"

    ''' <summary>
    ''' Design ends with Me.Refresh, which repaints at once, so this handler runs after every Design
    ''' call as well as on ordinary repaints.
    ''' </summary>
    Private Sub Frm_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

#End Region

#Region "Design"

    ''' <summary>
    ''' The evenenement argument matters only outside duplication and deletion modes. There,
    ''' Population1 turns save off whatever the fields hold, and any other event enables save
    ''' exactly when AllControlsIsValid accepts the form. In duplication or deletion mode the button
    ''' follows validity alone, so a Population1 call cannot block it.
    ''' </summary>
    Private Sub Design(evenenement As ConstantesCommunes.EventType)

        ' A date equal to Date.MinValue is marked KO and any other date OK; there is no range
        ' check beyond that, and the status is refreshed on each call before validity is tested.
        If dtpDate.Value <> Date.MinValue Then
            Call FonctionsCommunes.SetStatus(dtpDate, ConstantesCommunes.StatusType.OK)
        Else
            Call FonctionsCommunes.SetStatus(dtpDate, ConstantesCommunes.StatusType.KO)
        End If

        If inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            If FonctionsCommunes.AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            If FonctionsCommunes.AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If

        ElseIf evenenement = ConstantesCommunes.EventType.Population1 Then
            btnEnregistrer.Enabled = False
        ElseIf FonctionsCommunes.AllControlsIsValid(Me) = False Then
            btnEnregistrer.Enabled = False
        Else
            btnEnregistrer.Enabled = True
        End If

        ' The repaint is synchronous, so Frm_Paint runs again before Design returns.
        Me.Refresh()

    End Sub

#End Region

#Region "Events"

    ''' <summary>
    ''' One handler serves every value box, the date, the aquarium combo and both comment-editor
    ''' events. Only a pH or KH change triggers the calculation, while every event ends in a Design
    ''' pass with Population2, so save availability tracks each edit.
    ''' </summary>
    Private Sub Field_TextChanged(sender As Object, e As EventArgs) Handles dtpDate.ValueChanged, txtPH.ValueChanged, txtGH.ValueChanged, txtKH.ValueChanged, txtCO2.ValueChanged, txtNO3.ValueChanged, txtNO2.ValueChanged, txtPO4.ValueChanged, txtNH3.ValueChanged, txtFe.ValueChanged, txtO2.ValueChanged, txtTemp.ValueChanged, txtDensite.ValueChanged, txtCalcium.ValueChanged, txtAlcalin.ValueChanged, txtConductivite.ValueChanged, txtCuivre.ValueChanged, txtSilicate.ValueChanged, txtMagnesium.ValueChanged, txtSalinite.ValueChanged, cbxAquarium.SelectedIndexChanged, txtStrontium.ValueChanged, txtBore.ValueChanged, txtIode.ValueChanged, UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged, txtChlore.ValueChanged, txtPotassium.ValueChanged, txtRedox.ValueChanged
        Try
            ' TryCast yields Nothing for senders that are not a NumericUpDown (the date picker,
            ' the combo, the comment control), and reading Name on Nothing throws; the empty Catch
            ' absorbs that so Design below still runs.
            If TryCast(sender, NumericUpDown).Name = txtPH.Name OrElse TryCast(sender, NumericUpDown).Name = txtKH.Name Then 'Le calcul est seulement pour le PH ou le KH, c'est la meilleure façon que j'ai trouvé pour ne pas laisser d'accoups dans les modifications KH ou PH.
                CalculValeurs()
            End If
        Catch ex As Exception
            'C'est normale, evènement sur controle dont je ne m'occupe pas
        End Try
        ' Population2 lets Design enable save as soon as all controls are valid.
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' Computes two things from the current pH and KH. The label shows 3 × KH × 10^(7 − pH), with
    ''' KH first brought to dKH by dividing by 17.85714 for mg/l or by 1.7848 for ppm; any unit
    ''' other than dKH or mg/l is treated as ppm. Example: 6 dKH at pH 7 gives 3 × 6 × 1 = 18.00,
    ''' and at pH 7.5 it gives 18 × 10^−0.5 ≈ 5.69. The label is refreshed only while both input
    ''' boxes are visible.
    ''' </summary>
    Private Sub CalculValeurs()
        If txtPH.Visible = True AndAlso txtKH.Visible = True Then
            'Si PH et Kh sont visibles
            If cbxUnitKH.SelectedItem IsNot Nothing Then
                ' The decimal values are converted to Double so the power can be taken with the ^
                ' operator; the result is shown in fixed-point format.
                If cbxUnitKH.SelectedItem.ToString = ConstantesCommunes.DKH Then
                    'dKH
                    lblValeursCalculees.Text = String.Format(My.Resources.Resources.valeursCalculees, Environment.NewLine, (CType(3 * txtKH.Value, Double) * 10 ^ CType(7 - txtPH.Value, Double)).ToString("F"))
                ElseIf cbxUnitKH.SelectedItem.ToString = ConstantesCommunes.MGL Then
                    'mg/l
                    lblValeursCalculees.Text = String.Format(My.Resources.Resources.valeursCalculees, Environment.NewLine, (3 * (CType(txtKH.Value, Double) / 17.85714) * 10 ^ CType(7 - txtPH.Value, Double)).ToString("F"))
                Else
                    'ppm
                    lblValeursCalculees.Text = String.Format(My.Resources.Resources.valeursCalculees, Environment.NewLine, (3 * (CType(txtKH.Value, Double) / 1.7848) * 10 ^ CType(7 - txtPH.Value, Double)).ToString("F"))
                End If
            End If
            ' The label is made visible even when no KH unit is selected, and in that case it
            ' keeps whatever text it held before.
            lblValeursCalculees.Visible = True
        End If
        ' On sea water the alkalinity box is derived from KH, converted to dKH as above and then
        ' divided by 2.8, rounded to two decimals. Example: 8 dKH gives 8 / 2.8 = 2.857, stored as
        ' 2.86; 142.86 mg/l gives 142.86 / 17.85714 = 8.0 and the same 2.86. Any value typed into
        ' the alkalinity box is overwritten.
        If typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.Resources.aquaEauDeMer) AndAlso txtKH.Visible = True AndAlso cbxUnitKH.SelectedItem IsNot Nothing Then
            'Si On eau de mer KH is visible alors on calcule l'alcalin en division par 2.8
            If cbxUnitKH.SelectedItem.ToString = ConstantesCommunes.DKH Then
                'Si Unité en Dkh alors valeur/2.8
                Try
                    ' Assigning a NumericUpDown value outside its Minimum–Maximum range throws
                    ' ArgumentOutOfRangeException; the catch then falls back to the box's minimum
                    ' rather than to the nearest bound.
                    txtAlcalin.Value = CDec(Math.Round(CType(txtKH.Value, Double) / 2.8, 2))
                Catch ex As Exception
                    txtAlcalin.Value = txtAlcalin.Minimum
                End Try
            ElseIf cbxUnitKH.SelectedItem.ToString = ConstantesCommunes.MGL Then
                'Si Unité en mg/l alors valeur/17.85714/2.8
                Try
                    ' Same fallback as for dKH: an out-of-range result resets the box to its
                    ' minimum.
                    txtAlcalin.Value = CDec(Math.Round(CType(txtKH.Value, Double) / 17.85714 / 2.8, 2))
                Catch ex As Exception
                    txtAlcalin.Value = txtAlcalin.Minimum
                End Try
            Else
                'Si Unité en ppm alors valeur/1.7848/2.8
                Try
                    ' Same fallback for the ppm branch, which is also reached for any unit text
                    ' other than dKH or mg/l.
                    txtAlcalin.Value = CDec(Math.Round(CType(txtKH.Value, Double) / 1.7848 / 2.8, 2))
                Catch ex As Exception
                    txtAlcalin.Value = txtAlcalin.Minimum
                End Try
            End If
        End If
    End Sub

#Region "Paramètres"

    ''' <summary>
    ''' Each parameter handler below follows this pattern: the checkbox shows or hides its input box
    ''' and unit label together, then Design re-evaluates the save button.
    ''' </summary>
    Private Sub Temp_CheckedChanged(sender As Object, e As EventArgs) Handles temp.CheckedChanged
        If temp.Checked = True Then
            txtTemp.Visible = True
            lblTemp.Visible = True
        Else
            txtTemp.Visible = False
            lblTemp.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' Unticking pH also hides the derived label, because CalculValeurs only updates or shows it
    ''' while both pH and KH are visible and never hides it itself.
    ''' </summary>
    Private Sub PH_CheckedChanged(sender As Object, e As EventArgs) Handles PH.CheckedChanged
        If PH.Checked = True Then
            txtPH.Visible = True
        Else
            txtPH.Visible = False
            lblValeursCalculees.Visible = False
        End If
        ' CalculValeurs runs after the visibility change, so ticking pH while KH is already
        ' visible fills the label at once.
        CalculValeurs()
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' GH has a unit combo instead of a fixed unit label, so that combo is shown and hidden
    ''' alongside the box.
    ''' </summary>
    Private Sub GH_CheckedChanged(sender As Object, e As EventArgs) Handles GH.CheckedChanged
        If GH.Checked = True Then
            txtGH.Visible = True
            cbxUnitGH.Visible = True
        Else
            txtGH.Visible = False
            cbxUnitGH.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' KH also governs alkalinity: on sea water, ticking KH ticks and shows alkalinity because
    ''' CalculValeurs derives it from KH; on other water the alkalinity checkbox, box and label are
    ''' hidden and unticked.
    ''' </summary>
    Private Sub KH_CheckedChanged(sender As Object, e As EventArgs) Handles KH.CheckedChanged
        If KH.Checked = True Then
            txtKH.Visible = True
            cbxUnitKH.Visible = True
            If typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.Resources.aquaEauDeMer) Then
                alcalin.Checked = True
                alcalin.Visible = True
                txtAlcalin.Visible = True
                lblUniteAlcalin.Visible = True
            Else
                alcalin.Checked = False
                alcalin.Visible = False
                txtAlcalin.Visible = False
                lblUniteAlcalin.Visible = False
            End If

        Else
            ' Unticking KH hides the derived label and the alkalinity input and unticks alkalinity
            ' for any water type, but keeps the alkalinity checkbox itself visible on sea water so
            ' it still appears in that layout.
            txtKH.Visible = False
            cbxUnitKH.Visible = False
            lblValeursCalculees.Visible = False
            If typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.Resources.aquaEauDeMer) Then
                alcalin.Visible = True
            Else
                alcalin.Visible = False
            End If
            alcalin.Checked = False
            txtAlcalin.Visible = False
            lblUniteAlcalin.Visible = False
        End If
        ' With KH now visible this recomputes the label and, on sea water, the alkalinity value;
        ' with KH hidden neither branch of CalculValeurs applies, since both require
        ' txtKH.Visible.
        CalculValeurs()
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub NH3_CheckedChanged(sender As Object, e As EventArgs) Handles NH3.CheckedChanged
        If NH3.Checked = True Then
            txtNH3.Visible = True
            lblUniteNH3.Visible = True
        Else
            txtNH3.Visible = False
            lblUniteNH3.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub NO2_CheckedChanged(sender As Object, e As EventArgs) Handles NO2.CheckedChanged
        If NO2.Checked = True Then
            txtNO2.Visible = True
            lblUniteNO2.Visible = True
        Else
            txtNO2.Visible = False
            lblUniteNO2.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub NO3_CheckedChanged(sender As Object, e As EventArgs) Handles NO3.CheckedChanged
        If NO3.Checked = True Then
            txtNO3.Visible = True
            lblUniteNO3.Visible = True
        Else
            txtNO3.Visible = False
            lblUniteNO3.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub O2_CheckedChanged(sender As Object, e As EventArgs) Handles O2.CheckedChanged
        If O2.Checked = True Then
            txtO2.Visible = True
            lblUniteO2.Visible = True
        Else
            txtO2.Visible = False
            lblUniteO2.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub CO2_CheckedChanged(sender As Object, e As EventArgs) Handles CO2.CheckedChanged
        If CO2.Checked = True Then
            txtCO2.Visible = True
            lblUniteCO2.Visible = True
        Else
            txtCO2.Visible = False
            lblUniteCO2.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Fe_CheckedChanged(sender As Object, e As EventArgs) Handles Fe.CheckedChanged
        If Fe.Checked = True Then
            txtFe.Visible = True
            lblUniteFe.Visible = True
        Else
            txtFe.Visible = False
            lblUniteFe.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub PO4_CheckedChanged(sender As Object, e As EventArgs) Handles PO4.CheckedChanged
        If PO4.Checked = True Then
            txtPO4.Visible = True
            lblUnitePO4.Visible = True
        Else
            txtPO4.Visible = False
            lblUnitePO4.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Densite_CheckedChanged(sender As Object, e As EventArgs) Handles densite.CheckedChanged
        If densite.Checked = True Then
            txtDensite.Visible = True
            lblUniteDensite.Visible = True
        Else
            txtDensite.Visible = False
            lblUniteDensite.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Salinite_CheckedChanged(sender As Object, e As EventArgs) Handles salinite.CheckedChanged
        If salinite.Checked = True Then
            txtSalinite.Visible = True
            lblUniteSalinite.Visible = True
        Else
            txtSalinite.Visible = False
            lblUniteSalinite.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Calcium_CheckedChanged(sender As Object, e As EventArgs) Handles calcium.CheckedChanged
        If calcium.Checked = True Then
            txtCalcium.Visible = True
            lblUniteCalcium.Visible = True
        Else
            txtCalcium.Visible = False
            lblUniteCalcium.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub


    Private Sub Alcalin_CheckedChanged(sender As Object, e As EventArgs) Handles alcalin.CheckedChanged

    End Sub

    Private Sub Magnesium_CheckedChanged(sender As Object, e As EventArgs) Handles magnesium.CheckedChanged
        If magnesium.Checked = True Then
            txtMagnesium.Visible = True
            lblUniteMagnesium.Visible = True
        Else
            txtMagnesium.Visible = False
            lblUniteMagnesium.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Potassium_CheckedChanged(sender As Object, e As EventArgs) Handles potassium.CheckedChanged
        If potassium.Checked = True Then
            txtPotassium.Visible = True
            lblUnitePotassium.Visible = True
        Else
            txtPotassium.Visible = False
            lblUnitePotassium.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Silicate_CheckedChanged(sender As Object, e As EventArgs) Handles silicate.CheckedChanged
        If silicate.Checked = True Then
            txtSilicate.Visible = True
            lblUniteSilicate.Visible = True
        Else
            txtSilicate.Visible = False
            lblUniteSilicate.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Chlore_CheckedChanged(sender As Object, e As EventArgs) Handles chlore.CheckedChanged
        If chlore.Checked = True Then
            txtChlore.Visible = True
            lblUniteChlore.Visible = True
        Else
            txtChlore.Visible = False
            lblUniteChlore.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Strontium_CheckedChanged(sender As Object, e As EventArgs) Handles Strontium.CheckedChanged
        If Strontium.Checked = True Then
            txtStrontium.Visible = True
            lblUniteStrontium.Visible = True
        Else
            txtStrontium.Visible = False
            lblUniteStrontium.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Iode_CheckedChanged(sender As Object, e As EventArgs) Handles Iode.CheckedChanged
        If Iode.Checked = True Then
            txtIode.Visible = True
            lblUniteIode.Visible = True
        Else
            txtIode.Visible = False
            lblUniteIode.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Bore_CheckedChanged(sender As Object, e As EventArgs) Handles Bore.CheckedChanged
        If Bore.Checked = True Then
            txtBore.Visible = True
            lblUniteBore.Visible = True
        Else
            txtBore.Visible = False
            lblUniteBore.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Redox_CheckedChanged(sender As Object, e As EventArgs) Handles Redox.CheckedChanged
        If Redox.Checked = True Then
            txtRedox.Visible = True
            lblUniteRedox.Visible = True
        Else
            txtRedox.Visible = False
            lblUniteRedox.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Cuivre_CheckedChanged(sender As Object, e As EventArgs) Handles cuivre.CheckedChanged
        If cuivre.Checked = True Then
            txtCuivre.Visible = True
            lblUniteCuivre.Visible = True
        Else
            txtCuivre.Visible = False
            lblUniteCuivre.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Conductivite_CheckedChanged(sender As Object, e As EventArgs) Handles conductivite.CheckedChanged
        If conductivite.Checked = True Then
            txtConductivite.Visible = True
            lblUniteConductivite.Visible = True
        Else
            txtConductivite.Visible = False
            lblUniteConductivite.Visible = False
        End If
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' Ticking or unticking the master box sets every parameter checkbox, and each change raises
    ''' that parameter's handler, so visibility updates, CalculValeurs and Design run once per box
    ''' that actually changes; boxes already in the target state raise nothing.
    ''' </summary>
    Private Sub ChkToutCocher_CheckedChanged(sender As Object, e As EventArgs) Handles chkToutCocher.CheckedChanged
        If chkToutCocher.Checked Then
            temp.Checked = True
            PH.Checked = True
            GH.Checked = True
            KH.Checked = True
            NH3.Checked = True
            NO2.Checked = True
            O2.Checked = True
            NO3.Checked = True
            CO2.Checked = True
            PO4.Checked = True
            Fe.Checked = True
            conductivite.Checked = True
            cuivre.Checked = True
            ' Density, salinity and calcium are ticked only on sea water; this test uses typeAqua
            ' as it stands before the reload just below.
            If typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.Resources.aquaEauDeMer) Then
                densite.Checked = True
                salinite.Checked = True
                calcium.Checked = True
            End If
            magnesium.Checked = True
            silicate.Checked = True

            ' With an aquarium id, the water type is reread from the aquarium table; the filter
            ' must match a row, since its first result is read without a check. Chlorine and
            ' potassium are then unticked for sea water and ticked otherwise.
            If inputNumIdAqua <> String.Empty Then
                typeAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0)("type").ToString
                If typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.Resources.aquaEauDeMer) Then
                    chlore.Checked = False
                    potassium.Checked = False
                Else
                    chlore.Checked = True
                    potassium.Checked = True
                End If
            End If

            ' Strontium, iodine and boron are ticked on sea water only. Redox is ticked whatever
            ' the water type.
            If typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.Resources.aquaEauDeMer) Then
                Strontium.Checked = True
                Iode.Checked = True
                Bore.Checked = True
            End If
            Redox.Checked = True
        Else
            ' Unticking clears every box whatever the water type, including those the ticking
            ' branch sets for one water type only.
            temp.Checked = False
            PH.Checked = False
            GH.Checked = False
            KH.Checked = False
            NH3.Checked = False
            NO2.Checked = False
            O2.Checked = False
            NO3.Checked = False
            CO2.Checked = False
            PO4.Checked = False
            Fe.Checked = False
            conductivite.Checked = False
            cuivre.Checked = False
            densite.Checked = False
            salinite.Checked = False
            calcium.Checked = False
            magnesium.Checked = False
            potassium.Checked = False
            silicate.Checked = False
            chlore.Checked = False
            Strontium.Checked = False
            Iode.Checked = False
            Bore.Checked = False
            Redox.Checked = False
        End If
    End Sub

    Public Sub RefreshData(objet As Object) Implements IFormBase.RefreshData
    End Sub

#End Region

#Region "Sélection d'un aquarium"

    ''' <summary>
    ''' Picking another aquarium re-applies the layout for its water type.
    ''' </summary>
    Private Sub CbxAquarium_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxAquarium.SelectedIndexChanged
        ChangeAqua()
    End Sub

    ''' <summary>
    ''' Does nothing while the combo has no selected value. Otherwise it stores the aquarium id,
    ''' reads its water type, passes that type to AlimTooltip, then switches between two fixed
    ''' layouts: a taller one (form height 680) with the sea-water parameters and a shorter one
    ''' (565) without them. Ticking checkboxes here raises their handlers, which also call Design.
    ''' </summary>
    Private Sub ChangeAqua()
        If cbxAquarium.SelectedValue IsNot Nothing Then
            inputNumIdAqua = cbxAquarium.SelectedValue.ToString
            ' The selected value must match a row in the aquarium table, because the first row of
            ' the filter result is read directly.
            typeAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0)("type").ToString
            AlimTooltip(typeAqua)
            If typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.Resources.aquaEauDeMer) Then
                ' Conductivity is labelled mS/cm for sea water and µS/cm otherwise; only the label
                ' changes, and txtConductivite's value is left as it is.
                lblUniteConductivite.Text = "mS/cm"
                ' The group box, comment area, buttons and form grow together; the other-water
                ' branch uses the same positions shifted up by 115 pixels, except the comment
                ' area, which moves by 112.
                GroupBox1.Height = 485
                lblCommentaires.Top = 506
                UcCommentaires.Top = 503
                btnEnregistrer.Top = 581
                btnQuitter.Top = 581
                Me.Height = 680
                ' Alkalinity follows KH as in KH_CheckedChanged: its checkbox is always visible on
                ' sea water, but it is ticked and its input shown only when KH is ticked.
                If KH.Checked Then
                    alcalin.Checked = True
                    alcalin.Visible = True
                    txtAlcalin.Visible = True
                    lblUniteAlcalin.Visible = True
                Else
                    alcalin.Checked = False
                    alcalin.Visible = True
                    txtAlcalin.Visible = False
                    lblUniteAlcalin.Visible = False
                End If
                densite.Visible = True
                densite.Checked = True
                lblUniteDensite.Visible = True
                txtDensite.Visible = True
                salinite.Visible = True
                salinite.Checked = True
                lblUniteSalinite.Visible = True
                txtSalinite.Visible = True
                calcium.Visible = True
                calcium.Checked = True
                lblUniteCalcium.Visible = True
                txtCalcium.Visible = True
                magnesium.Visible = True
                magnesium.Checked = True
                lblUniteMagnesium.Visible = True
                txtMagnesium.Visible = True

                ' Magnesium uses 0–1600 in steps of 10 on sea water and 0–30 in steps of 1
                ' otherwise. Setting Maximum below the current Value makes the NumericUpDown lower
                ' the value to the new maximum, so a sea-water reading of 1300 becomes 30 after
                ' switching to another water type.
                txtMagnesium.Minimum = 0
                txtMagnesium.Maximum = 1600
                txtMagnesium.Increment = 10

                silicate.Visible = True
                silicate.Checked = True
                lblUniteSilicate.Visible = True
                txtSilicate.Visible = True
                ' Chlorine and potassium are hidden and unticked on sea water, and shown and
                ' ticked on other water.
                chlore.Visible = False
                chlore.Checked = False
                lblUniteChlore.Visible = False
                txtChlore.Visible = False
                Strontium.Visible = True
                Strontium.Checked = True
                lblUniteStrontium.Visible = True
                txtStrontium.Visible = True
                Iode.Visible = True
                Iode.Checked = True
                lblUniteIode.Visible = True
                txtIode.Visible = True
                Bore.Visible = True
                Bore.Checked = True
                lblUniteBore.Visible = True
                txtBore.Visible = True
                Redox.Visible = True
                Redox.Checked = True
                lblUniteRedox.Visible = True
                txtRedox.Visible = True
                potassium.Visible = False
                potassium.Checked = False
                lblUnitePotassium.Visible = False
                txtPotassium.Visible = False
                'Repositionner pour éviter le "clignotement"
                magnesium.Location = New Point(291, 340)
                txtMagnesium.Location = New Point(437, 339)
                lblUniteMagnesium.Location = New Point(492, 343)
                ' On sea water Redox gets a row of its own at y 444, while on other water it takes
                ' over the slot (291, 340) that magnesium uses here; magnesium in turn moves into
                ' the hidden density slot.
                Redox.Location = New Point(15, 444)
                txtRedox.Location = New Point(163, 443)
                lblUniteRedox.Location = New Point(218, 445)
            Else
                ' The sea-only parameters are hidden here without changing their Checked state;
                ' the sea-water branch ticks them again anyway when an aquarium of that type is
                ' picked.
                lblUniteConductivite.Text = "µS/cm"
                GroupBox1.Height = 370
                lblCommentaires.Top = 394
                UcCommentaires.Top = 391
                btnEnregistrer.Top = 466
                btnQuitter.Top = 466
                Me.Height = 565
                alcalin.Visible = False
                lblUniteAlcalin.Visible = False
                txtAlcalin.Visible = False
                densite.Visible = False
                lblUniteDensite.Visible = False
                txtDensite.Visible = False
                salinite.Visible = False
                lblUniteSalinite.Visible = False
                txtSalinite.Visible = False
                calcium.Visible = False
                lblUniteCalcium.Visible = False
                txtCalcium.Visible = False
                Redox.Location = New Point(291, 340)
                lblUniteRedox.Location = New Point(492, 343)
                txtRedox.Location = New Point(437, 339)
                magnesium.Visible = True
                magnesium.Checked = True
                lblUniteMagnesium.Visible = True
                txtMagnesium.Visible = True

                txtMagnesium.Minimum = 0
                txtMagnesium.Maximum = 30
                txtMagnesium.Increment = 1

                ' Magnesium copies the current Location of the hidden density controls, so it
                ' follows wherever density is placed.
                magnesium.Location = densite.Location
                lblUniteMagnesium.Location = lblUniteDensite.Location
                txtMagnesium.Location = txtDensite.Location

                ' Silicate, chlorine and potassium are ticked here, which raises their handlers to
                ' show their input boxes when the state changes; this branch does not make those
                ' input boxes visible directly.
                silicate.Visible = True
                silicate.Checked = True
                lblUniteSilicate.Visible = True
                chlore.Visible = True
                chlore.Checked = True
                lblUniteChlore.Visible = True
                potassium.Visible = True
                potassium.Checked = True
                lblUnitePotassium.Visible = True
                Strontium.Visible = False
                lblUniteStrontium.Visible = False
                txtStrontium.Visible = False
                Iode.Visible = False
                lblUniteIode.Visible = False
                txtIode.Visible = False
                Bore.Visible = False
                lblUniteBore.Visible = False
                txtBore.Visible = False
                Redox.Visible = True
                lblUniteRedox.Visible = True
                txtRedox.Visible = True
            End If
        End If
    End Sub

#End Region

#End Region
End Class
