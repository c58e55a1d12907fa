' Loads the water-threshold settings of one DataRow into this form's controls, one water parameter
' after another from temperature to chlorine. For each parameter a status column decides whether
' its check box is ticked: a null status or "Actif" ticks it, and any other value clears it and
' runs that parameter's CheckedChanged handler directly. For a ticked parameter the stored minimum
' and maximum are converted with CDec and copied into the matching numeric controls. Values that
' are rejected or cannot be converted are replaced by a fallback bound. GH and KH also select a
' unit in their combo boxes before their limits are read.
Imports Obmetor.Common

Partial Public Class FrmParametresEauSeuils
    Inherits Presentation.FormBase


    ''' <summary>
    ''' Reads the row and writes only to the form's controls; it returns nothing and keeps no state
    ''' of its own. Every status, Min, Max and unit column named below must exist in the row's
    ''' table. The DataRow indexer throws ArgumentException for an unknown name, and the status
    ''' tests and IsDBNull checks sit outside any Try. Such a row therefore stops the load at that
    ''' parameter, with the earlier ones already filled in.
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(ByVal dr As DataRow)

        'TEMPERATURE EAU
        If (Not Convert.IsDBNull(dr("tempStatut")) AndAlso dr("tempStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("tempStatut"))) Then
            ' Reached when TempStatut is DBNull or its text equals "Actif". Because of the
            ' right-hand OrElse test, a row that never stored a status shows temperature as
            ' monitored, while any other text goes to the Else branch.
            temp.Checked = True
            ' A DBNull minimum skips the assignment entirely, so txtTempMin keeps the value it
            ' held before this call instead of being reset.
            If Not Convert.IsDBNull(dr("tempMin")) Then
                ' When the column holds text, CDec parses it with the current culture's
                ' separators, so the same stored string can give a different number, or end in the
                ' Catch below, under other regional settings.
                Try
                    ' Only values inside the control's own Minimum..Maximum, ends included, are
                    ' kept. Example with Minimum 0 and Maximum 40: a stored 25.5 shows as 25.5 and
                    ' 40 is kept. Both 45 and -3 become 0 rather than being clamped to the nearer
                    ' end, because a rejected minimum always falls back to Minimum.
                    If CDec(dr("tempMin")) >= txtTempMin.Minimum AndAlso CDec(dr("tempMin")) <= txtTempMin.Maximum Then
                        txtTempMin.Value = CDec(dr("tempMin"))
                    Else
                        txtTempMin.Value = txtTempMin.Minimum
                    End If
                Catch ex As Exception
                    ' Reached when CDec fails, or when the assignment itself throws. CDec raises
                    ' InvalidCastException for text that is not a number and OverflowException for
                    ' a number outside Decimal. The outcome is the same as for an out-of-range
                    ' value.
                    txtTempMin.Value = txtTempMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("tempMax")) Then
                Try
                    ' The maximum follows the mirror rule: a rejected value becomes the control's
                    ' Maximum. With Minimum 0 and Maximum 40, a stored 50 and a stored -1 both
                    ' show as 40, so a bad upper limit widens the range instead of narrowing it.
                    If CDec(dr("tempMax")) >= txtTempMax.Minimum AndAlso CDec(dr("tempMax")) <= txtTempMax.Maximum Then
                        txtTempMax.Value = CDec(dr("tempMax"))
                    Else
                        txtTempMax.Value = txtTempMax.Maximum
                    End If
                Catch ex As Exception
                    ' An unconvertible TempMax likewise sets the upper limit to txtTempMax.Maximum
                    ' rather than keeping the previous value.
                    txtTempMax.Value = txtTempMax.Maximum
                End Try
            End If
        Else
            ' Any status other than null or "Actif" clears the box. TempMin and TempMax are not
            ' read in this branch, so both controls keep whatever values they held before the
            ' call.
            temp.Checked = False
            ' The handler is called directly so it runs on every load of an inactive parameter.
            ' Setting Checked to the value it already has is not a change. Without this call, the
            ' handler's work for an unticked parameter would be skipped whenever the box was
            ' already cleared.
            Temp_CheckedChanged(temp, New EventArgs())
        End If

        'PH
        If (Not Convert.IsDBNull(dr("PHStatut")) AndAlso dr("PHStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("PHStatut"))) Then
            ' Unlike the Else branch, ticking a parameter calls no handler directly. Anything
            ' meant to happen for a monitored parameter depends only on Checked actually changing
            ' from False to True.
            PH.Checked = True
            If Not Convert.IsDBNull(dr("PHMin")) Then
                Try
                    ' PHMin and PHMax are each checked only against their own control's bounds.
                    ' Nothing in this method compares a minimum with its maximum, so a row with
                    ' PHMin above PHMax is loaded as stored.
                    If CDec(dr("PHMin")) >= txtPHMin.Minimum AndAlso CDec(dr("PHMin")) <= txtPHMin.Maximum Then
                        txtPHMin.Value = CDec(dr("PHMin"))
                    Else
                        txtPHMin.Value = txtPHMin.Minimum
                    End If
                Catch ex As Exception
                    txtPHMin.Value = txtPHMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("PHMax")) Then
                Try
                    If CDec(dr("PHMax")) >= txtPHMax.Minimum AndAlso CDec(dr("PHMax")) <= txtPHMax.Maximum Then
                        txtPHMax.Value = CDec(dr("PHMax"))
                    Else
                        txtPHMax.Value = txtPHMin.Maximum
                    End If
                Catch ex As Exception
                    txtPHMax.Value = txtPHMin.Maximum
                End Try
            End If
        Else
            PH.Checked = False
            ' The check box is passed as sender, matching what the control would report if it
            ' raised CheckedChanged itself.
            PH_CheckedChanged(PH, New EventArgs())
        End If

        'GH
        If (Not Convert.IsDBNull(dr("GHStatut")) AndAlso dr("GHStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("GHStatut"))) Then
            GH.Checked = True
            ' The unit is set only while GH is monitored. An unmonitored parameter keeps whatever
            ' unit the list already shows. It comes before the limits: it sets the Maximum that they
            ' are checked against (KH likewise).
            If Not Convert.IsDBNull(dr("unitGH")) Then
                ' The raw column value is assigned as the item. The combo box looks it up among
                ' its items by equality, so the stored unit is selected only if it equals one of
                ' the listed items.
                cbxUnitGH.SelectedItem = dr("unitGH")
            Else
                ' A DBNull unitGH selects ConstantesCommunes.UNIT_GH instead of leaving the list
                ' alone. A monitored GH therefore always gets an explicit unit assignment before
                ' GHMin and GHMax are read.
                cbxUnitGH.SelectedItem = ConstantesCommunes.UNIT_GH
            End If
            If Not Convert.IsDBNull(dr("GHMin")) Then
                Try
                    If CDec(dr("GHMin")) >= txtGHMin.Minimum AndAlso CDec(dr("GHMin")) <= txtGHMin.Maximum Then
                        txtGHMin.Value = CDec(dr("GHMin"))
                    Else
                        txtGHMin.Value = txtGHMin.Minimum
                    End If
                Catch ex As Exception
                    txtGHMin.Value = txtGHMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("GHMax")) Then
                Try
                    If CDec(dr("GHMax")) >= txtGHMax.Minimum AndAlso CDec(dr("GHMax")) <= txtGHMax.Maximum Then
                        txtGHMax.Value = CDec(dr("GHMax"))
                    Else
                        txtGHMax.Value = txtGHMax.Maximum
                    End If
                Catch ex As Exception
                    txtGHMax.Value = txtGHMax.Maximum
                End Try
            End If
        Else
            GH.Checked = False
            ' GHMin and GHMax are neither read nor reset for an inactive GH; only the check box
            ' and its handler are touched.
            GH_CheckedChanged(GH, New EventArgs())
        End If

        'KH
        If (Not Convert.IsDBNull(dr("KHStatut")) AndAlso dr("KHStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("KHStatut"))) Then
            KH.Checked = True
            If Not Convert.IsDBNull(dr("unitKH")) Then
                cbxUnitKH.SelectedItem = dr("unitKH")
            Else
                ' KH has its own default, ConstantesCommunes.UNIT_KH, used when unitKH is DBNull;
                ' the GH default is not reused here.
                cbxUnitKH.SelectedItem = ConstantesCommunes.UNIT_KH
            End If
            If Not Convert.IsDBNull(dr("KHMin")) Then
                Try
                    ' With KHMin DBNull this whole Try is skipped. With a value present, the range
                    ' test keeps the assignment within the control's bounds, so the Catch handles
                    ' conversion failures and anything thrown while the new Value is applied.
                    If CDec(dr("KHMin")) >= txtKHMin.Minimum AndAlso CDec(dr("KHMin")) <= txtKHMin.Maximum Then
                        txtKHMin.Value = CDec(dr("KHMin"))
                    Else
                        txtKHMin.Value = txtKHMin.Minimum
                    End If
                Catch ex As Exception
                    txtKHMin.Value = txtKHMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("KHMax")) Then
                Try
                    If CDec(dr("KHMax")) >= txtKHMax.Minimum AndAlso CDec(dr("KHMax")) <= txtKHMax.Maximum Then
                        txtKHMax.Value = CDec(dr("KHMax"))
                    Else
                        txtKHMax.Value = txtKHMax.Maximum
                    End If
                Catch ex As Exception
                    txtKHMax.Value = txtKHMax.Maximum
                End Try
            End If
        Else
            KH.Checked = False
            KH_CheckedChanged(KH, New EventArgs())
        End If

        'NH3
        If (Not Convert.IsDBNull(dr("NH3Statut")) AndAlso dr("NH3Statut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("NH3Statut"))) Then
            ' Each status is compared through ToString, so the column's type does not matter as
            ' long as its text is "Actif".
            NH3.Checked = True
            If Not Convert.IsDBNull(dr("NH3Min")) Then
                Try
                    ' The Try guards only the conversion and the assignment. The IsDBNull test
                    ' above runs outside it, so a row whose table lacks NH3Min throws from that
                    ' test and is not caught here.
                    If CDec(dr("NH3Min")) >= txtNH3Min.Minimum AndAlso CDec(dr("NH3Min")) <= txtNH3Min.Maximum Then
                        txtNH3Min.Value = CDec(dr("NH3Min"))
                    Else
                        txtNH3Min.Value = txtNH3Min.Minimum
                    End If
                Catch ex As Exception
                    ' The Catch takes any Exception. Anything thrown while txtNH3Min.Value is set,
                    ' including from code that reacts to the new value, also leads to this
                    ' fallback.
                    txtNH3Min.Value = txtNH3Min.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("NH3Max")) Then
                Try
                    If CDec(dr("NH3Max")) >= txtNH3Max.Minimum AndAlso CDec(dr("NH3Max")) <= txtNH3Max.Maximum Then
                        txtNH3Max.Value = CDec(dr("NH3Max"))
                    Else
                        txtNH3Max.Value = txtNH3Max.Maximum
                    End If
                Catch ex As Exception
                    txtNH3Max.Value = txtNH3Max.Maximum
                End Try
            End If
        Else
            NH3.Checked = False
            NH3_CheckedChanged(NH3, New EventArgs())
        End If

        'NO2
        If (Not Convert.IsDBNull(dr("NO2Statut")) AndAlso dr("NO2Statut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("NO2Statut"))) Then
            ' Sections are independent: each reads only its own columns, and a fallback or cleared
            ' box for an earlier parameter does not change how NO2 is read.
            NO2.Checked = True
            If Not Convert.IsDBNull(dr("NO2Min")) Then
                Try
                    ' Decimals are kept as CDec returns them: a stored 0.05 passes the range test
                    ' and is assigned as 0.05; how many places are shown is up to the control.
                    If CDec(dr("NO2Min")) >= txtNO2Min.Minimum AndAlso CDec(dr("NO2Min")) <= txtNO2Min.Maximum Then
                        txtNO2Min.Value = CDec(dr("NO2Min"))
                    Else
                        txtNO2Min.Value = txtNO2Min.Minimum
                    End If
                Catch ex As Exception
                    txtNO2Min.Value = txtNO2Min.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("NO2Max")) Then
                Try
                    If CDec(dr("NO2Max")) >= txtNO2Max.Minimum AndAlso CDec(dr("NO2Max")) <= txtNO2Max.Maximum Then
                        txtNO2Max.Value = CDec(dr("NO2Max"))
                    Else
                        ' Assuming Maximum 1, a stored NO2Max of 1 is accepted because it equals
                        ' the bound, while 1.2 is replaced by 1 through this branch.
                        txtNO2Max.Value = txtNO2Max.Maximum
                    End If
                Catch ex As Exception
                    txtNO2Max.Value = txtNO2Max.Maximum
                End Try
            End If
        Else
            NO2.Checked = False
            NO2_CheckedChanged(NO2, New EventArgs())
        End If

        'NO3
        If (Not Convert.IsDBNull(dr("NO3Statut")) AndAlso dr("NO3Statut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("NO3Statut"))) Then
            NO3.Checked = True
            If Not Convert.IsDBNull(dr("NO3Min")) Then
                Try
                    ' The range test uses >= and <=, so a value equal to either bound is kept.
                    ' With Minimum 0, a stored NO3Min of 0 is kept by the first branch; the
                    ' fallback would give the same 0 anyway.
                    If CDec(dr("NO3Min")) >= txtNO3Min.Minimum AndAlso CDec(dr("NO3Min")) <= txtNO3Min.Maximum Then
                        txtNO3Min.Value = CDec(dr("NO3Min"))
                    Else
                        txtNO3Min.Value = txtNO3Min.Minimum
                    End If
                Catch ex As Exception
                    txtNO3Min.Value = txtNO3Min.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("NO3Max")) Then
                Try
                    If CDec(dr("NO3Max")) >= txtNO3Max.Minimum AndAlso CDec(dr("NO3Max")) <= txtNO3Max.Maximum Then
                        txtNO3Max.Value = CDec(dr("NO3Max"))
                    Else
                        txtNO3Max.Value = txtNO3Max.Maximum
                    End If
                Catch ex As Exception
                    txtNO3Max.Value = txtNO3Max.Maximum
                End Try
            End If
        Else
            NO3.Checked = False
            NO3_CheckedChanged(NO3, New EventArgs())
        End If

        'CO2
        If (Not Convert.IsDBNull(dr("CO2Statut")) AndAlso dr("CO2Statut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("CO2Statut"))) Then
            CO2.Checked = True
            If Not Convert.IsDBNull(dr("CO2Min")) Then
                Try
                    If CDec(dr("CO2Min")) >= txtCO2Min.Minimum AndAlso CDec(dr("CO2Min")) <= txtCO2Min.Maximum Then
                        txtCO2Min.Value = CDec(dr("CO2Min"))
                    Else
                        txtCO2Min.Value = txtCO2Min.Minimum
                    End If
                Catch ex As Exception
                    ' A CO2Min that fails to convert is not reported; the form simply shows
                    ' txtCO2Min.Minimum in place of the stored value.
                    txtCO2Min.Value = txtCO2Min.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("CO2Max")) Then
                Try
                    If CDec(dr("CO2Max")) >= txtCO2Max.Minimum AndAlso CDec(dr("CO2Max")) <= txtCO2Max.Maximum Then
                        txtCO2Max.Value = CDec(dr("CO2Max"))
                    Else
                        txtCO2Max.Value = txtCO2Max.Maximum
                    End If
                Catch ex As Exception
                    txtCO2Max.Value = txtCO2Max.Maximum
                End Try
            End If
        Else
            CO2.Checked = False
            CO2_CheckedChanged(CO2, New EventArgs())
        End If

        'FE
        If (Not Convert.IsDBNull(dr("FeStatut")) AndAlso dr("FeStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("FeStatut"))) Then
            Fe.Checked = True
            If Not Convert.IsDBNull(dr("FeMin")) Then
                Try
                    ' Example with Minimum 0 and Maximum 5: a stored FeMin of 0.2 is shown as is,
                    ' while 6 becomes 0.
                    If CDec(dr("FeMin")) >= txtFeMin.Minimum AndAlso CDec(dr("FeMin")) <= txtFeMin.Maximum Then
                        txtFeMin.Value = CDec(dr("FeMin"))
                    Else
                        txtFeMin.Value = txtFeMin.Minimum
                    End If
                Catch ex As Exception
                    txtFeMin.Value = txtFeMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("FeMax")) Then
                Try
                    If CDec(dr("FeMax")) >= txtFeMax.Minimum AndAlso CDec(dr("FeMax")) <= txtFeMax.Maximum Then
                        txtFeMax.Value = CDec(dr("FeMax"))
                    Else
                        txtFeMax.Value = txtFeMin.Maximum
                    End If
                Catch ex As Exception
                    txtFeMax.Value = txtFeMin.Maximum
                End Try
            End If
        Else
            Fe.Checked = False
            Fe_CheckedChanged(Fe, New EventArgs())
        End If

        'PO4
        If (Not Convert.IsDBNull(dr("PO4Statut")) AndAlso dr("PO4Statut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("PO4Statut"))) Then
            ' A null PO4Statut ticks PO4 even when PO4Min and PO4Max are also null. The box is
            ' then checked while both controls keep their earlier values.
            PO4.Checked = True
            If Not Convert.IsDBNull(dr("PO4Min")) Then
                Try
                    If CDec(dr("PO4Min")) >= txtPO4Min.Minimum AndAlso CDec(dr("PO4Min")) <= txtPO4Min.Maximum Then
                        txtPO4Min.Value = CDec(dr("PO4Min"))
                    Else
                        txtPO4Min.Value = txtPO4Min.Minimum
                    End If
                Catch ex As Exception
                    txtPO4Min.Value = txtPO4Min.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("PO4Max")) Then
                Try
                    If CDec(dr("PO4Max")) >= txtPO4Max.Minimum AndAlso CDec(dr("PO4Max")) <= txtPO4Max.Maximum Then
                        txtPO4Max.Value = CDec(dr("PO4Max"))
                    Else
                        txtPO4Max.Value = txtPO4Max.Maximum
                    End If
                Catch ex As Exception
                    txtPO4Max.Value = txtPO4Max.Maximum
                End Try
            End If
        Else
            PO4.Checked = False
            PO4_CheckedChanged(PO4, New EventArgs())
        End If

        'O2
        If (Not Convert.IsDBNull(dr("O2Statut")) AndAlso dr("O2Statut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("O2Statut"))) Then
            O2.Checked = True
            ' Min and max are read separately. A row with O2Min null and O2Max 9 changes only the
            ' maximum control.
            If Not Convert.IsDBNull(dr("O2Min")) Then
                Try
                    If CDec(dr("O2Min")) >= txtO2Min.Minimum AndAlso CDec(dr("O2Min")) <= txtO2Min.Maximum Then
                        txtO2Min.Value = CDec(dr("O2Min"))
                    Else
                        txtO2Min.Value = txtO2Min.Minimum
                    End If
                Catch ex As Exception
                    txtO2Min.Value = txtO2Min.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("O2Max")) Then
                Try
                    If CDec(dr("O2Max")) >= txtO2Max.Minimum AndAlso CDec(dr("O2Max")) <= txtO2Max.Maximum Then
                        txtO2Max.Value = CDec(dr("O2Max"))
                    Else
                        txtO2Max.Value = txtO2Max.Maximum
                    End If
                Catch ex As Exception
                    txtO2Max.Value = txtO2Max.Maximum
                End Try
            End If
        Else
            O2.Checked = False
            O2_CheckedChanged(O2, New EventArgs())
        End If

        'DENSITE
        If (Not Convert.IsDBNull(dr("DensiteStatut")) AndAlso dr("DensiteStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("DensiteStatut"))) Then
            densite.Checked = True
            If Not Convert.IsDBNull(dr("DensiteMin")) Then
                Try
                    ' If DensiteMin is stored as text with several decimals, it is parsed with the
                    ' current culture. The same text can therefore give a different number, or
                    ' fall into the Catch, on a machine with other regional settings.
                    If CDec(dr("DensiteMin")) >= txtDensiteMin.Minimum AndAlso CDec(dr("DensiteMin")) <= txtDensiteMin.Maximum Then
                        txtDensiteMin.Value = CDec(dr("DensiteMin"))
                    Else
                        txtDensiteMin.Value = txtDensiteMin.Minimum
                    End If
                Catch ex As Exception
                    txtDensiteMin.Value = txtDensiteMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("DensiteMax")) Then
                Try
                    If CDec(dr("DensiteMax")) >= txtDensiteMax.Minimum AndAlso CDec(dr("DensiteMax")) <= txtDensiteMax.Maximum Then
                        txtDensiteMax.Value = CDec(dr("DensiteMax"))
                    Else
                        txtDensiteMax.Value = txtDensiteMax.Maximum
                    End If
                Catch ex As Exception
                    txtDensiteMax.Value = txtDensiteMax.Maximum
                End Try
            End If
        Else
            densite.Checked = False
            Densite_CheckedChanged(densite, New EventArgs())
        End If

        'SALINITE
        If (Not Convert.IsDBNull(dr("SaliniteStatut")) AndAlso dr("SaliniteStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("SaliniteStatut"))) Then
            salinite.Checked = True
            If Not Convert.IsDBNull(dr("SaliniteMin")) Then
                Try
                    If CDec(dr("SaliniteMin")) >= txtSaliniteMin.Minimum AndAlso CDec(dr("SaliniteMin")) <= txtSaliniteMin.Maximum Then
                        ' Example with Minimum 0 and Maximum 50: a stored SaliniteMin of 35 is
                        ' kept, and a stored SaliniteMax of 60 would become 50 in the block below.
                        txtSaliniteMin.Value = CDec(dr("SaliniteMin"))
                    Else
                        txtSaliniteMin.Value = txtSaliniteMin.Minimum
                    End If
                Catch ex As Exception
                    txtSaliniteMin.Value = txtSaliniteMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("SaliniteMax")) Then
                Try
                    If CDec(dr("SaliniteMax")) >= txtSaliniteMax.Minimum AndAlso CDec(dr("SaliniteMax")) <= txtSaliniteMax.Maximum Then
                        txtSaliniteMax.Value = CDec(dr("SaliniteMax"))
                    Else
                        txtSaliniteMax.Value = txtSaliniteMax.Maximum
                    End If
                Catch ex As Exception
                    txtSaliniteMax.Value = txtSaliniteMax.Maximum
                End Try
            End If
        Else
            salinite.Checked = False
            Salinite_CheckedChanged(salinite, New EventArgs())
        End If

        'CALCIUM
        If (Not Convert.IsDBNull(dr("CalciumStatut")) AndAlso dr("CalciumStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("CalciumStatut"))) Then
            calcium.Checked = True
            ' A null CalciumMin differs from an invalid one. Null leaves txtCalciumMin as it was,
            ' while text that fails CDec replaces it with txtCalciumMin.Minimum.
            If Not Convert.IsDBNull(dr("CalciumMin")) Then
                Try
                    If CDec(dr("CalciumMin")) >= txtCalciumMin.Minimum AndAlso CDec(dr("CalciumMin")) <= txtCalciumMin.Maximum Then
                        txtCalciumMin.Value = CDec(dr("CalciumMin"))
                    Else
                        txtCalciumMin.Value = txtCalciumMin.Minimum
                    End If
                Catch ex As Exception
                    txtCalciumMin.Value = txtCalciumMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("CalciumMax")) Then
                Try
                    If CDec(dr("CalciumMax")) >= txtCalciumMax.Minimum AndAlso CDec(dr("CalciumMax")) <= txtCalciumMax.Maximum Then
                        txtCalciumMax.Value = CDec(dr("CalciumMax"))
                    Else
                        txtCalciumMax.Value = txtCalciumMax.Maximum
                    End If
                Catch ex As Exception
                    txtCalciumMax.Value = txtCalciumMax.Maximum
                End Try
            End If
        Else
            calcium.Checked = False
            Calcium_CheckedChanged(calcium, New EventArgs())
        End If

        'ALCALIN
        If (Not Convert.IsDBNull(dr("AlcalinStatut")) AndAlso dr("AlcalinStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("AlcalinStatut"))) Then
            alcalin.Checked = True
            If Not Convert.IsDBNull(dr("AlcalinMin")) Then
                Try
                    If CDec(dr("AlcalinMin")) >= txtAlcalinMin.Minimum AndAlso CDec(dr("AlcalinMin")) <= txtAlcalinMin.Maximum Then
                        txtAlcalinMin.Value = CDec(dr("AlcalinMin"))
                    Else
                        txtAlcalinMin.Value = txtAlcalinMin.Minimum
                    End If
                Catch ex As Exception
                    txtAlcalinMin.Value = txtAlcalinMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("AlcalinMax")) Then
                Try
                    If CDec(dr("AlcalinMax")) >= txtAlcalinMax.Minimum AndAlso CDec(dr("AlcalinMax")) <= txtAlcalinMax.Maximum Then
                        txtAlcalinMax.Value = CDec(dr("AlcalinMax"))
                    Else
                        txtAlcalinMax.Value = txtAlcalinMax.Maximum
                    End If
                Catch ex As Exception
                    txtAlcalinMax.Value = txtAlcalinMax.Maximum
                End Try
            End If
        Else
            alcalin.Checked = False
            Alcalin_CheckedChanged(alcalin, New EventArgs())
        End If

        'MAGNESIUM
        If (Not Convert.IsDBNull(dr("MagnesiumStatut")) AndAlso dr("MagnesiumStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("MagnesiumStatut"))) Then
            magnesium.Checked = True
            If Not Convert.IsDBNull(dr("MagnesiumMin")) Then
                Try
                    If CDec(dr("MagnesiumMin")) >= txtMagnesiumMin.Minimum AndAlso CDec(dr("MagnesiumMin")) <= txtMagnesiumMin.Maximum Then
                        txtMagnesiumMin.Value = CDec(dr("MagnesiumMin"))
                    Else
                        ' A MagnesiumMin above the control's Maximum also lands here and becomes
                        ' the lowest value, not the highest. For example, with Minimum 0 and
                        ' Maximum 2000, a stored 2500 shows as 0.
                        txtMagnesiumMin.Value = txtMagnesiumMin.Minimum
                    End If
                Catch ex As Exception
                    txtMagnesiumMin.Value = txtMagnesiumMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("MagnesiumMax")) Then
                Try
                    If CDec(dr("MagnesiumMax")) >= txtMagnesiumMax.Minimum AndAlso CDec(dr("MagnesiumMax")) <= txtMagnesiumMax.Maximum Then
                        txtMagnesiumMax.Value = CDec(dr("MagnesiumMax"))
                    Else
                        txtMagnesiumMax.Value = txtMagnesiumMax.Maximum
                    End If
                Catch ex As Exception
                    txtMagnesiumMax.Value = txtMagnesiumMax.Maximum
                End Try
            End If
        Else
            magnesium.Checked = False
            Magnesium_CheckedChanged(magnesium, New EventArgs())
        End If

        'POTASSIUM
        If (Not Convert.IsDBNull(dr("PotassiumStatut")) AndAlso dr("PotassiumStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("PotassiumStatut"))) Then
            potassium.Checked = True
            If Not Convert.IsDBNull(dr("PotassiumMin")) Then
                Try
                    If CDec(dr("PotassiumMin")) >= txtPotassiumMin.Minimum AndAlso CDec(dr("PotassiumMin")) <= txtPotassiumMin.Maximum Then
                        txtPotassiumMin.Value = CDec(dr("PotassiumMin"))
                    Else
                        txtPotassiumMin.Value = txtPotassiumMin.Minimum
                    End If
                Catch ex As Exception
                    txtPotassiumMin.Value = txtPotassiumMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("PotassiumMax")) Then
                Try
                    If CDec(dr("PotassiumMax")) >= txtPotassiumMax.Minimum AndAlso CDec(dr("PotassiumMax")) <= txtPotassiumMax.Maximum Then
                        txtPotassiumMax.Value = CDec(dr("PotassiumMax"))
                    Else
                        txtPotassiumMax.Value = txtPotassiumMax.Maximum
                    End If
                Catch ex As Exception
                    txtPotassiumMax.Value = txtPotassiumMax.Maximum
                End Try
            End If
        Else
            potassium.Checked = False
            Potassium_CheckedChanged(potassium, New EventArgs())
        End If

        'SILICATE
        If (Not Convert.IsDBNull(dr("SilicateStatut")) AndAlso dr("SilicateStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("SilicateStatut"))) Then
            silicate.Checked = True
            If Not Convert.IsDBNull(dr("SilicateMin")) Then
                Try
                    If CDec(dr("SilicateMin")) >= txtSilicateMin.Minimum AndAlso CDec(dr("SilicateMin")) <= txtSilicateMin.Maximum Then
                        txtSilicateMin.Value = CDec(dr("SilicateMin"))
                    Else
                        txtSilicateMin.Value = txtSilicateMin.Minimum
                    End If
                Catch ex As Exception
                    txtSilicateMin.Value = txtSilicateMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("SilicateMax")) Then
                Try
                    If CDec(dr("SilicateMax")) >= txtSilicateMax.Minimum AndAlso CDec(dr("SilicateMax")) <= txtSilicateMax.Maximum Then
                        txtSilicateMax.Value = CDec(dr("SilicateMax"))
                    Else
                        txtSilicateMax.Value = txtSilicateMax.Maximum
                    End If
                Catch ex As Exception
                    ' This fallback ignores the stored content altogether. The value
                    ' txtSilicateMax held before the call is replaced even though the stored
                    ' SilicateMax was not usable.
                    txtSilicateMax.Value = txtSilicateMax.Maximum
                End Try
            End If
        Else
            silicate.Checked = False
            Silicate_CheckedChanged(silicate, New EventArgs())
        End If

        'STRONTIUM
        If (Not Convert.IsDBNull(dr("StrontiumStatut")) AndAlso dr("StrontiumStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("StrontiumStatut"))) Then
            Strontium.Checked = True
            If Not Convert.IsDBNull(dr("StrontiumMin")) Then
                Try
                    If CDec(dr("StrontiumMin")) >= txtStrontiumMin.Minimum AndAlso CDec(dr("StrontiumMin")) <= txtStrontiumMin.Maximum Then
                        txtStrontiumMin.Value = CDec(dr("StrontiumMin"))
                    Else
                        txtStrontiumMin.Value = txtStrontiumMin.Minimum
                    End If
                Catch ex As Exception
                    txtStrontiumMin.Value = txtStrontiumMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("StrontiumMax")) Then
                Try
                    ' Assuming Minimum 0 and Maximum 20, a stored StrontiumMax of 8 is kept. A
                    ' stored -1 becomes 20, not 0, since every rejected maximum falls back to
                    ' Maximum.
                    If CDec(dr("StrontiumMax")) >= txtStrontiumMax.Minimum AndAlso CDec(dr("StrontiumMax")) <= txtStrontiumMax.Maximum Then
                        txtStrontiumMax.Value = CDec(dr("StrontiumMax"))
                    Else
                        txtStrontiumMax.Value = txtStrontiumMax.Maximum
                    End If
                Catch ex As Exception
                    txtStrontiumMax.Value = txtStrontiumMax.Maximum
                End Try
            End If
        Else
            Strontium.Checked = False
            Strontium_CheckedChanged(Strontium, New EventArgs())
        End If

        'IODE
        If (Not Convert.IsDBNull(dr("IodeStatut")) AndAlso dr("IodeStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("IodeStatut"))) Then
            Iode.Checked = True
            ' This IsDBNull guard keeps CDec from receiving DBNull. CDec(DBNull.Value) throws
            ' InvalidCastException, so without the guard every null IodeMin would turn into
            ' txtIodeMin.Minimum.
            If Not Convert.IsDBNull(dr("IodeMin")) Then
                Try
                    If CDec(dr("IodeMin")) >= txtIodeMin.Minimum AndAlso CDec(dr("IodeMin")) <= txtIodeMin.Maximum Then
                        txtIodeMin.Value = CDec(dr("IodeMin"))
                    Else
                        txtIodeMin.Value = txtIodeMin.Minimum
                    End If
                Catch ex As Exception
                    txtIodeMin.Value = txtIodeMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("IodeMax")) Then
                Try
                    If CDec(dr("IodeMax")) >= txtIodeMax.Minimum AndAlso CDec(dr("IodeMax")) <= txtIodeMax.Maximum Then
                        txtIodeMax.Value = CDec(dr("IodeMax"))
                    Else
                        txtIodeMax.Value = txtIodeMax.Maximum
                    End If
                Catch ex As Exception
                    txtIodeMax.Value = txtIodeMax.Maximum
                End Try
            End If
        Else
            Iode.Checked = False
            Iode_CheckedChanged(Iode, New EventArgs())
        End If

        'Bore
        If (Not Convert.IsDBNull(dr("BoreStatut")) AndAlso dr("BoreStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("BoreStatut"))) Then
            ' Because a null status counts as active, a row where every status column is null ends
            ' with every parameter's box ticked, Bore included.
            Bore.Checked = True
            If Not Convert.IsDBNull(dr("BoreMin")) Then
                Try
                    If CDec(dr("BoreMin")) >= txtBoreMin.Minimum AndAlso CDec(dr("BoreMin")) <= txtBoreMin.Maximum Then
                        txtBoreMin.Value = CDec(dr("BoreMin"))
                    Else
                        txtBoreMin.Value = txtBoreMin.Minimum
                    End If
                Catch ex As Exception
                    txtBoreMin.Value = txtBoreMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("BoreMax")) Then
                Try
                    If CDec(dr("BoreMax")) >= txtBoreMax.Minimum AndAlso CDec(dr("BoreMax")) <= txtBoreMax.Maximum Then
                        txtBoreMax.Value = CDec(dr("BoreMax"))
                    Else
                        txtBoreMax.Value = txtBoreMax.Maximum
                    End If
                Catch ex As Exception
                    txtBoreMax.Value = txtBoreMax.Maximum
                End Try
            End If
        Else
            Bore.Checked = False
            Bore_CheckedChanged(Bore, New EventArgs())
        End If

        'REDOX
        If (Not Convert.IsDBNull(dr("RedoxStatut")) AndAlso dr("RedoxStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("RedoxStatut"))) Then
            Redox.Checked = True
            If Not Convert.IsDBNull(dr("RedoxMin")) Then
                Try
                    ' Negative limits are accepted only if the control's Minimum allows them.
                    ' Assuming Minimum -500 and Maximum 500, a stored RedoxMin of -200 is kept,
                    ' while -600 becomes -500 through the fallback.
                    If CDec(dr("RedoxMin")) >= txtRedoxMin.Minimum AndAlso CDec(dr("RedoxMin")) <= txtRedoxMin.Maximum Then
                        txtRedoxMin.Value = CDec(dr("RedoxMin"))
                    Else
                        txtRedoxMin.Value = txtRedoxMin.Minimum
                    End If
                Catch ex As Exception
                    txtRedoxMin.Value = txtRedoxMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("RedoxMax")) Then
                Try
                    If CDec(dr("RedoxMax")) >= txtRedoxMax.Minimum AndAlso CDec(dr("RedoxMax")) <= txtRedoxMax.Maximum Then
                        txtRedoxMax.Value = CDec(dr("RedoxMax"))
                    Else
                        txtRedoxMax.Value = txtRedoxMax.Maximum
                    End If
                Catch ex As Exception
                    txtRedoxMax.Value = txtRedoxMax.Maximum
                End Try
            End If
        Else
            Redox.Checked = False
            Redox_CheckedChanged(Redox, New EventArgs())
        End If

        'CUIVRE
        If (Not Convert.IsDBNull(dr("CuivreStatut")) AndAlso dr("CuivreStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("CuivreStatut"))) Then
            cuivre.Checked = True
            If Not Convert.IsDBNull(dr("CuivreMin")) Then
                Try
                    If CDec(dr("CuivreMin")) >= txtCuivreMin.Minimum AndAlso CDec(dr("CuivreMin")) <= txtCuivreMin.Maximum Then
                        txtCuivreMin.Value = CDec(dr("CuivreMin"))
                    Else
                        txtCuivreMin.Value = txtCuivreMin.Minimum
                    End If
                Catch ex As Exception
                    txtCuivreMin.Value = txtCuivreMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("CuivreMax")) Then
                Try
                    If CDec(dr("CuivreMax")) >= txtCuivreMax.Minimum AndAlso CDec(dr("CuivreMax")) <= txtCuivreMax.Maximum Then
                        txtCuivreMax.Value = CDec(dr("CuivreMax"))
                    Else
                        txtCuivreMax.Value = txtCuivreMax.Maximum
                    End If
                Catch ex As Exception
                    ' An unconvertible CuivreMax shows as txtCuivreMax.Maximum, which looks the
                    ' same in the form as a stored value equal to that bound.
                    txtCuivreMax.Value = txtCuivreMax.Maximum
                End Try
            End If
        Else
            cuivre.Checked = False
            Cuivre_CheckedChanged(cuivre, New EventArgs())
        End If

        'CONDUCTIVITE
        If (Not Convert.IsDBNull(dr("ConductiviteStatut")) AndAlso dr("ConductiviteStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("ConductiviteStatut"))) Then
            conductivite.Checked = True
            If Not Convert.IsDBNull(dr("ConductiviteMin")) Then
                Try
                    If CDec(dr("ConductiviteMin")) >= txtConductiviteMin.Minimum AndAlso CDec(dr("ConductiviteMin")) <= txtConductiviteMin.Maximum Then
                        txtConductiviteMin.Value = CDec(dr("ConductiviteMin"))
                    Else
                        txtConductiviteMin.Value = txtConductiviteMin.Minimum
                    End If
                Catch ex As Exception
                    txtConductiviteMin.Value = txtConductiviteMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("ConductiviteMax")) Then
                Try
                    ' Large readings pass as long as they fit Decimal and the control's range.
                    ' Assuming Maximum 100000, a stored ConductiviteMax of 150000 shows as 100000.
                    If CDec(dr("ConductiviteMax")) >= txtConductiviteMax.Minimum AndAlso CDec(dr("ConductiviteMax")) <= txtConductiviteMax.Maximum Then
                        txtConductiviteMax.Value = CDec(dr("ConductiviteMax"))
                    Else
                        txtConductiviteMax.Value = txtConductiviteMax.Maximum
                    End If
                Catch ex As Exception
                    txtConductiviteMax.Value = txtConductiviteMax.Maximum
                End Try
            End If
        Else
            conductivite.Checked = False
            Conductivite_CheckedChanged(conductivite, New EventArgs())
        End If

        'CHLORE
        If (Not Convert.IsDBNull(dr("ChloreStatut")) AndAlso dr("ChloreStatut").ToString = "Actif") OrElse (Convert.IsDBNull(dr("ChloreStatut"))) Then
            ' Chlorine is the last section, and nothing after it checks the loaded values as a
            ' whole. Each control ends holding its row value, a fallback bound or its earlier
            ' content.
            chlore.Checked = True
            If Not Convert.IsDBNull(dr("ChloreMin")) Then
                Try
                    If CDec(dr("ChloreMin")) >= txtChloreMin.Minimum AndAlso CDec(dr("ChloreMin")) <= txtChloreMin.Maximum Then
                        txtChloreMin.Value = CDec(dr("ChloreMin"))
                    Else
                        txtChloreMin.Value = txtChloreMin.Minimum
                    End If
                Catch ex As Exception
                    txtChloreMin.Value = txtChloreMin.Minimum
                End Try
            End If
            If Not Convert.IsDBNull(dr("ChloreMax")) Then
                Try
                    If CDec(dr("ChloreMax")) >= txtChloreMax.Minimum AndAlso CDec(dr("ChloreMax")) <= txtChloreMax.Maximum Then
                        txtChloreMax.Value = CDec(dr("ChloreMax"))
                    Else
                        txtChloreMax.Value = txtChloreMax.Maximum
                    End If
                Catch ex As Exception
                    txtChloreMax.Value = txtChloreMax.Maximum
                End Try
            End If
        Else
            chlore.Checked = False
            ' When chlorine is not monitored, this handler call is the method's last action.
            Chlore_CheckedChanged(chlore, New EventArgs())
        End If
    End Sub

End Class
