' Loads one saved water-parameter row into the detail form's controls, after first writing the
' form's aquarium id into that row. Each parameter follows the same sequence. A status column
' decides whether the parameter is active. An active parameter's value is converted to Decimal and
' loaded into its numeric control when it lies inside that control's Minimum..Maximum. An inactive
' parameter has its check box cleared. The blocks run in a fixed order, and the Alcalin block
' reads KH.Checked as the KH block left it, so KH must stay ahead of Alcalin.
Imports Obmetor.Common

Partial Class FrmParametresEauDetail
    Inherits Presentation.FormBase

    ''' <summary>
    ''' Expects a row that holds every column named below, since DataRow.Item throws
    ''' ArgumentException for an unknown column. Only the Alcalin block ever sets a check box to
    ''' True. When a value column is DBNull, the control is left untouched. So much of the result
    ''' depends on the state the form was in before the call.
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(ByVal dr As DataRow)
        ' The row is written to here, not read: the form's inputNumIdAqua replaces whatever id the
        ' row held, so the caller's row is modified. For a row attached to a table and still
        ' Unchanged, this also moves its RowState to Modified.
        dr.Item("numIdAqua") = inputNumIdAqua
        ' le champs date est renseigné

        If Not Convert.IsDBNull(dr.Item("date")) Then
            ' A DBNull date leaves the picker on its current value; otherwise the column's text
            ' form goes through FonctionsCommunes.StringToDate before being assigned.
            Me.dtpDate.Value = FonctionsCommunes.StringToDate(dr.Item("date").ToString)
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation temp
        ' --------------------------------------------------------------------------------

        If (Not Convert.IsDBNull(dr.Item("tempStatut")) AndAlso dr.Item("tempStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("tempStatut")) Then

            ' Temperature counts as active when its status column is DBNull or holds the text
            ' Actif; any other status text leads to the Else branch. Inside the active branch, a
            ' DBNull value skips everything: txtTemp keeps its previous value and the temp check
            ' box is not touched.
            If Not Convert.IsDBNull(dr.Item("temp")) Then
                Try
                    ' The value is accepted only inside the control's own bounds, both ends
                    ' inclusive. With, say, Minimum 0 and Maximum 40, a stored 25.5 is loaded as
                    ' is, 40 is loaded too, and 41 falls to the Else branch.
                    If CDec(dr.Item("temp")) >= txtTemp.Minimum AndAlso CDec(dr.Item("temp")) <= txtTemp.Maximum Then
                        txtTemp.Value = CDec(dr.Item("temp"))
                    Else
                        ' Out-of-range data is not clamped to the nearer bound; it falls back to
                        ' Minimum. With the bounds above, a stored 41 shows as 0, not 40.
                        txtTemp.Value = txtTemp.Minimum
                    End If

                Catch ex As Exception
                    ' Reached when CDec cannot convert the stored value, for example text such as
                    ' abc, which raises InvalidCastException. The control then gets Minimum, the
                    ' same as an out-of-range number, and loading carries on with the next
                    ' parameter.
                    txtTemp.Value = txtTemp.Minimum
                End Try
            End If
        Else
            ' An inactive temperature only clears its check box, and txtTemp keeps the value it
            ' already held. PH, GH, KH, NH3, NO2, NO3, CO2, Fe, PO4, O2, Cuivre and Conductivite
            ' do the same. Most blocks from Densite to Redox also reset the value to Minimum.
            temp.Checked = False
        End If

        ' --------------------------------------------------------------------------------
        ' Affectation  PH
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("PHStatut")) AndAlso dr.Item("PHStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("PHStatut")) Then
            ' PH uses the same active test, bounds check and Minimum fallback as temperature,
            ' against txtPH's own Minimum and Maximum.
            If Not Convert.IsDBNull(dr.Item("PH")) Then
                Try
                    If CDec(dr.Item("PH")) >= txtPH.Minimum AndAlso CDec(dr.Item("PH")) <= txtPH.Maximum Then
                        txtPH.Value = CDec(dr.Item("PH"))
                    Else
                        txtPH.Value = txtPH.Minimum
                    End If
                Catch ex As Exception
                    txtPH.Value = txtPH.Minimum
                End Try
            End If
        Else
            ' Unchecking PH leaves txtPH holding whatever it showed before this call.
            PH.Checked = False
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation    GH
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("GHStatut")) AndAlso dr.Item("GHStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("GHStatut")) Then
            ' GH's unit is chosen only when a GH value exists; with a DBNull GH value, both
            ' cbxUnitGH and txtGH stay as they were.
            If Not Convert.IsDBNull(dr.Item("GH")) Then
                If Not Convert.IsDBNull(dr.Item("unitGH")) Then
                    Me.cbxUnitGH.SelectedItem = dr.Item("unitGH")
                Else
                    ' A row that has a GH value but no stored unit falls back to
                    ' ConstantesCommunes.DGH.
                    Me.cbxUnitGH.SelectedItem = ConstantesCommunes.DGH
                End If
                Try
                    If CDec(dr.Item("GH")) >= txtGH.Minimum AndAlso CDec(dr.Item("GH")) <= txtGH.Maximum Then
                        txtGH.Value = CDec(dr.Item("GH"))
                    Else
                        txtGH.Value = txtGH.Minimum
                    End If
                Catch ex As Exception
                    txtGH.Value = txtGH.Minimum
                End Try
            End If
        Else
            ' Unchecking GH changes neither txtGH nor cbxUnitGH.
            GH.Checked = False
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation    KH
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("KHStatut")) AndAlso dr.Item("KHStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("KHStatut")) Then
            ' Unlike GH, the KH unit is set whenever KH is active, even when the KH value itself
            ' is DBNull.
            If Not Convert.IsDBNull(dr.Item("unitKH")) Then
                Me.cbxUnitKH.SelectedItem = dr.Item("unitKH")
            Else
                ' With no stored unit, the KH combo box falls back to ConstantesCommunes.DKH, in
                ' the same way GH uses DGH.
                Me.cbxUnitKH.SelectedItem = ConstantesCommunes.DKH
            End If
            If Not Convert.IsDBNull(dr.Item("KH")) Then
                Try
                    If CDec(dr.Item("KH")) >= txtKH.Minimum AndAlso CDec(dr.Item("KH")) <= txtKH.Maximum Then
                        txtKH.Value = CDec(dr.Item("KH"))
                    Else
                        txtKH.Value = txtKH.Minimum
                    End If
                Catch ex As Exception
                    txtKH.Value = txtKH.Minimum
                End Try

            End If
        Else
            ' This is the only place the method sets KH.Checked, and the Alcalin block further
            ' down reads it. An active KH leaves KH.Checked as it was before the call.
            KH.Checked = False

        End If
        ' --------------------------------------------------------------------------------
        ' Affectation    NH3
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("NH3Statut")) AndAlso dr.Item("NH3Statut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("NH3Statut")) Then

            ' NH3, NO2, NO3, CO2, Fe, PO4 and O2 repeat the temperature pattern unchanged, each
            ' checked against its own control's bounds.
            If Not Convert.IsDBNull(dr.Item("NH3")) Then
                Try
                    If CDec(dr.Item("NH3")) >= txtNH3.Minimum AndAlso CDec(dr.Item("NH3")) <= txtNH3.Maximum Then
                        txtNH3.Value = CDec(dr.Item("NH3"))
                    Else
                        txtNH3.Value = txtNH3.Minimum
                    End If
                Catch ex As Exception
                    txtNH3.Value = txtNH3.Minimum
                End Try
            End If
        Else
            ' As with temperature, an inactive NH3 leaves txtNH3 unchanged.
            NH3.Checked = False
        End If

        ' --------------------------------------------------------------------------------
        ' Affectation    NO2
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("NO2Statut")) AndAlso dr.Item("NO2Statut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("NO2Statut")) Then

            If Not Convert.IsDBNull(dr.Item("NO2")) Then
                Try
                    If CDec(dr.Item("NO2")) >= txtNO2.Minimum AndAlso CDec(dr.Item("NO2")) <= txtNO2.Maximum Then
                        txtNO2.Value = CDec(dr.Item("NO2"))
                    Else
                        txtNO2.Value = txtNO2.Minimum
                    End If
                Catch ex As Exception
                    txtNO2.Value = txtNO2.Minimum
                End Try
            End If
        Else
            NO2.Checked = False
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation    NO3
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("NO3Statut")) AndAlso dr.Item("NO3Statut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("NO3Statut")) Then

            If Not Convert.IsDBNull(dr.Item("NO3")) Then
                Try
                    If CDec(dr.Item("NO3")) >= txtNO3.Minimum AndAlso CDec(dr.Item("NO3")) <= txtNO3.Maximum Then
                        txtNO3.Value = CDec(dr.Item("NO3"))
                    Else
                        txtNO3.Value = txtNO3.Minimum
                    End If
                Catch ex As Exception
                    txtNO3.Value = txtNO3.Minimum
                End Try

            End If
        Else
            NO3.Checked = False

        End If
        ' --------------------------------------------------------------------------------
        ' Affectation    CO2
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("CO2Statut")) AndAlso dr.Item("CO2Statut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("CO2Statut")) Then

            ' The stored value is converted by CDec up to three times: once per bound and once
            ' more for the assignment. If the first conversion fails, control jumps straight to
            ' the Catch without touching txtCO2 first.
            If Not Convert.IsDBNull(dr.Item("CO2")) Then
                Try
                    If CDec(dr.Item("CO2")) >= txtCO2.Minimum AndAlso CDec(dr.Item("CO2")) <= txtCO2.Maximum Then
                        txtCO2.Value = CDec(dr.Item("CO2"))
                    Else
                        txtCO2.Value = txtCO2.Minimum
                    End If
                Catch ex As Exception
                    txtCO2.Value = txtCO2.Minimum
                End Try
            End If
        Else
            CO2.Checked = False
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation    Fe
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("FeStatut")) AndAlso dr.Item("FeStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("FeStatut")) Then

            If Not Convert.IsDBNull(dr.Item("Fe")) Then
                Try
                    If CDec(dr.Item("Fe")) >= txtFe.Minimum AndAlso CDec(dr.Item("Fe")) <= txtFe.Maximum Then
                        txtFe.Value = CDec(dr.Item("Fe"))
                    Else
                        txtFe.Value = txtFe.Minimum
                    End If
                Catch ex As Exception
                    txtFe.Value = txtFe.Minimum
                End Try

            End If
        Else
            ' An inactive Fe only clears the check box, so txtFe may still hold a value from
            ' before the call.
            Fe.Checked = False
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation     PO4
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("PO4Statut")) AndAlso dr.Item("PO4Statut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("PO4Statut")) Then
            If Not Convert.IsDBNull(dr.Item("PO4")) Then
                Try
                    If CDec(dr.Item("PO4")) >= txtPO4.Minimum AndAlso CDec(dr.Item("PO4")) <= txtPO4.Maximum Then
                        txtPO4.Value = CDec(dr.Item("PO4"))
                    Else
                        txtPO4.Value = txtPO4.Minimum
                    End If
                Catch ex As Exception
                    txtPO4.Value = txtPO4.Minimum
                End Try

            End If
        Else
            ' Same rule as Fe: an inactive PO4 leaves txtPO4 as it was.
            PO4.Checked = False
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation   O2
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("O2Statut")) AndAlso dr.Item("O2Statut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("O2Statut")) Then
            If Not Convert.IsDBNull(dr.Item("O2")) Then
                Try
                    If CDec(dr.Item("O2")) >= txtO2.Minimum AndAlso CDec(dr.Item("O2")) <= txtO2.Maximum Then
                        txtO2.Value = CDec(dr.Item("O2"))
                    Else
                        txtO2.Value = txtO2.Minimum
                    End If
                Catch ex As Exception
                    txtO2.Value = txtO2.Minimum
                End Try
            End If
        Else
            ' An inactive O2 only clears its box; the reset-to-Minimum behaviour starts with
            ' Densite below.
            O2.Checked = False
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation   commentaire
        ' --------------------------------------------------------------------------------
        If Not Convert.IsDBNull(dr.Item("commentaire")) Then
            ' The comment column is passed as text to UcCommentaires.SetRtf; a DBNull comment
            ' leaves the control's current content in place.
            Me.UcCommentaires.SetRtf(dr.Item("commentaire").ToString)
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation   statut
        ' --------------------------------------------------------------------------------
        If Not Convert.IsDBNull(dr.Item("statut")) Then
            ' Copies the row's status into the form's statut field; a DBNull status keeps the
            ' field's earlier value rather than clearing it.
            statut = dr.Item("statut").ToString
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation      densite
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("DensiteStatut")) AndAlso dr.Item("DensiteStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("DensiteStatut")) Then
            ' Densite is active under the same test as temperature: DBNull status or Actif.
            If Not Convert.IsDBNull(dr.Item("Densite")) Then
                Try
                    If CDec(dr.Item("Densite")) >= txtDensite.Minimum AndAlso CDec(dr.Item("Densite")) <= txtDensite.Maximum Then
                        txtDensite.Value = CDec(dr.Item("Densite"))
                    Else
                        txtDensite.Value = txtDensite.Minimum
                    End If

                Catch ex As Exception
                    txtDensite.Value = txtDensite.Minimum
                End Try
            End If
        Else
            ' From Densite onward, an inactive parameter also has its value set to Minimum, so the
            ' control no longer holds a value from before the call.
            densite.Checked = False
            txtDensite.Value = txtDensite.Minimum
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation       Salinite
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("SaliniteStatut")) AndAlso dr.Item("SaliniteStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("SaliniteStatut")) Then

            If Not Convert.IsDBNull(dr.Item("Salinite")) Then
                Try
                    If CDec(dr.Item("Salinite")) >= txtSalinite.Minimum AndAlso CDec(dr.Item("Salinite")) <= txtSalinite.Maximum Then
                        txtSalinite.Value = CDec(dr.Item("Salinite"))
                    Else
                        txtSalinite.Value = txtSalinite.Minimum
                    End If
                Catch ex As Exception
                    txtSalinite.Value = txtSalinite.Minimum
                End Try
            Else
                ' Apart from Chlore, this is the only block that also clears its box when the
                ' status is active but the value is DBNull. txtSalinite keeps its previous value
                ' here, whereas Chlore also resets to Minimum.
                salinite.Checked = False
            End If
        Else
            ' An inactive salinity clears the box and resets txtSalinite, as Densite does.
            salinite.Checked = False
            txtSalinite.Value = txtSalinite.Minimum
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation Calcium
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("CalciumStatut")) AndAlso dr.Item("CalciumStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("CalciumStatut")) Then

            If Not Convert.IsDBNull(dr.Item("Calcium")) Then
                Try
                    If CDec(dr.Item("Calcium")) >= txtCalcium.Minimum AndAlso CDec(dr.Item("Calcium")) <= txtCalcium.Maximum Then
                        txtCalcium.Value = CDec(dr.Item("Calcium"))
                    Else
                        txtCalcium.Value = txtCalcium.Minimum
                    End If
                Catch ex As Exception
                    txtCalcium.Value = txtCalcium.Minimum
                End Try
            End If
        Else
            ' An inactive calcium clears the box and also sets txtCalcium to its Minimum.
            calcium.Checked = False
            txtCalcium.Value = txtCalcium.Minimum

        End If
        ' --------------------------------------------------------------------------------
        ' Affectation       Alcalin
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("AlcalinStatut")) AndAlso dr.Item("AlcalinStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("AlcalinStatut")) Then

            If Not Convert.IsDBNull(dr.Item("Alcalin")) Then
                Try
                    If CDec(dr.Item("Alcalin")) >= txtAlcalin.Minimum AndAlso CDec(dr.Item("Alcalin")) <= txtAlcalin.Maximum Then
                        txtAlcalin.Value = CDec(dr.Item("Alcalin"))
                    Else
                        txtAlcalin.Value = txtAlcalin.Minimum
                    End If
                Catch ex As Exception
                    txtAlcalin.Value = txtAlcalin.Minimum
                End Try
            End If
        Else
            ' For an inactive Alcalin, the outcome depends on KH.Checked, already settled by the
            ' KH block above. An inactive KH has made it False, so Alcalin is cleared and reset.
            ' Otherwise KH.Checked is whatever it was before this call.
            If KH.Checked Then
                ' This is the only branch where the method sets a check box to True. txtAlcalin is
                ' not reset here, so it keeps its prior value.
                alcalin.Checked = True
            Else
                alcalin.Checked = False
                ' Reached only when both Alcalin is inactive and KH ended up unchecked; then
                ' Alcalin is cleared and reset like the neighbouring blocks.
                txtAlcalin.Value = txtAlcalin.Minimum
            End If
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation       Magnesium
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("MagnesiumStatut")) AndAlso dr.Item("MagnesiumStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("MagnesiumStatut")) Then
            If Not Convert.IsDBNull(dr.Item("Magnesium")) Then
                Try
                    If CDec(dr.Item("Magnesium")) >= txtMagnesium.Minimum AndAlso CDec(dr.Item("Magnesium")) <= txtMagnesium.Maximum Then
                        txtMagnesium.Value = CDec(dr.Item("Magnesium"))
                    Else
                        txtMagnesium.Value = txtMagnesium.Minimum
                    End If
                Catch ex As Exception
                    txtMagnesium.Value = txtMagnesium.Minimum
                End Try
            End If
        Else
            ' An inactive magnesium clears its box and resets txtMagnesium to Minimum.
            magnesium.Checked = False
            txtMagnesium.Value = txtMagnesium.Minimum
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation        Potassium
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("PotassiumStatut")) AndAlso dr.Item("PotassiumStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("PotassiumStatut")) Then

            If Not Convert.IsDBNull(dr.Item("Potassium")) Then
                Try
                    If CDec(dr.Item("Potassium")) >= txtPotassium.Minimum AndAlso CDec(dr.Item("Potassium")) <= txtPotassium.Maximum Then
                        txtPotassium.Value = CDec(dr.Item("Potassium"))
                    Else
                        txtPotassium.Value = txtPotassium.Minimum
                    End If
                Catch ex As Exception
                    txtPotassium.Value = txtPotassium.Minimum
                End Try

            End If
        Else
            ' An inactive potassium clears its box and resets txtPotassium to Minimum.
            potassium.Checked = False
            txtPotassium.Value = txtPotassium.Minimum
        End If

        ' --------------------------------------------------------------------------------
        ' Affectation         Silicate
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("SilicateStatut")) AndAlso dr.Item("SilicateStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("SilicateStatut")) Then

            If Not Convert.IsDBNull(dr.Item("Silicate")) Then
                Try
                    If CDec(dr.Item("Silicate")) >= txtSilicate.Minimum AndAlso CDec(dr.Item("Silicate")) <= txtSilicate.Maximum Then
                        txtSilicate.Value = CDec(dr.Item("Silicate"))
                    Else
                        txtSilicate.Value = txtSilicate.Minimum
                    End If
                Catch ex As Exception
                    txtSilicate.Value = txtSilicate.Minimum
                End Try
            End If
        Else
            ' An inactive silicate clears its box and resets txtSilicate to Minimum.
            silicate.Checked = False
            txtSilicate.Value = txtSilicate.Minimum
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation          Chlore
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("ChloreStatut")) AndAlso dr.Item("ChloreStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("ChloreStatut")) Then

            If Not Convert.IsDBNull(dr.Item("Chlore")) Then
                Try
                    If CDec(dr.Item("Chlore")) >= txtChlore.Minimum AndAlso CDec(dr.Item("Chlore")) <= txtChlore.Maximum Then
                        txtChlore.Value = CDec(dr.Item("Chlore"))
                    Else
                        txtChlore.Value = txtChlore.Minimum
                    End If
                Catch ex As Exception
                    txtChlore.Value = txtChlore.Minimum
                End Try
            Else
                ' An active Chlore with a DBNull value is handled like an inactive one: the box is
                ' cleared and txtChlore goes to Minimum.
                chlore.Checked = False
                txtChlore.Value = txtChlore.Minimum
            End If
        Else
            chlore.Checked = False
            txtChlore.Value = txtChlore.Minimum
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation       Strontium
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("StrontiumStatut")) AndAlso dr.Item("StrontiumStatut").ToString = "Actif") Then

            ' From Strontium through Redox the status must hold Actif. A DBNull status is not
            ' treated as active in these four blocks, so it leads to the Else branch.
            If Not Convert.IsDBNull(dr.Item("Strontium")) Then
                Try
                    If CDec(dr.Item("Strontium")) >= txtStrontium.Minimum AndAlso CDec(dr.Item("Strontium")) <= txtStrontium.Maximum Then
                        txtStrontium.Value = CDec(dr.Item("Strontium"))
                    Else
                        txtStrontium.Value = txtStrontium.Minimum
                    End If
                Catch ex As Exception
                    txtStrontium.Value = txtStrontium.Minimum
                End Try
            End If
        Else
            ' Reached both for a DBNull status and for any text other than Actif. For example, a
            ' row with StrontiumStatut DBNull and Strontium 5 ends with the box cleared and
            ' txtStrontium at Minimum; the 5 is ignored.
            Strontium.Checked = False
            txtStrontium.Value = txtStrontium.Minimum
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation Iode
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("IodeStatut")) AndAlso dr.Item("IodeStatut").ToString = "Actif") Then
            ' Iode uses the same strict test as Strontium, so a DBNull IodeStatut unchecks it.
            If Not Convert.IsDBNull(dr.Item("Iode")) Then
                Try
                    If CDec(dr.Item("Iode")) >= txtIode.Minimum AndAlso CDec(dr.Item("Iode")) <= txtIode.Maximum Then
                        txtIode.Value = CDec(dr.Item("Iode"))
                    Else
                        txtIode.Value = txtIode.Minimum
                    End If
                Catch ex As Exception
                    txtIode.Value = txtIode.Minimum
                End Try
            End If
        Else
            ' Unchecking also sets txtIode to Minimum, whatever the Iode column holds.
            Iode.Checked = False
            txtIode.Value = txtIode.Minimum
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation       Bore
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("BoreStatut")) AndAlso dr.Item("BoreStatut").ToString = "Actif") Then
            ' Bore also needs an explicit Actif status to load its value.
            If Not Convert.IsDBNull(dr.Item("Bore")) Then
                Try
                    If CDec(dr.Item("Bore")) >= txtBore.Minimum AndAlso CDec(dr.Item("Bore")) <= txtBore.Maximum Then
                        txtBore.Value = CDec(dr.Item("Bore"))
                    Else
                        txtBore.Value = txtBore.Minimum
                    End If
                Catch ex As Exception
                    txtBore.Value = txtBore.Minimum
                End Try
            End If
        Else
            ' A DBNull or other status clears Bore and sets txtBore to Minimum.
            Bore.Checked = False
            txtBore.Value = txtBore.Minimum
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation      Redox
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("RedoxStatut")) AndAlso dr.Item("RedoxStatut").ToString = "Actif") Then
            ' Redox is the last block with the strict status test; a DBNull RedoxStatut counts as
            ' inactive.
            If Not Convert.IsDBNull(dr.Item("Redox")) Then
                Try
                    If CDec(dr.Item("Redox")) >= txtRedox.Minimum AndAlso CDec(dr.Item("Redox")) <= txtRedox.Maximum Then
                        txtRedox.Value = CDec(dr.Item("Redox"))
                    Else
                        txtRedox.Value = txtRedox.Minimum
                    End If
                Catch ex As Exception
                    txtRedox.Value = txtRedox.Minimum
                End Try
            End If
        Else
            ' An inactive Redox clears its box and resets txtRedox to Minimum.
            Redox.Checked = False
            txtRedox.Value = txtRedox.Minimum
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation      Cuivre
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("CuivreStatut")) AndAlso dr.Item("CuivreStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("CuivreStatut")) Then
            ' Cuivre goes back to the earlier test, in which a DBNull status counts as active.
            If Not Convert.IsDBNull(dr.Item("Cuivre")) Then
                Try
                    If CDec(dr.Item("Cuivre")) >= txtCuivre.Minimum AndAlso CDec(dr.Item("Cuivre")) <= txtCuivre.Maximum Then
                        txtCuivre.Value = CDec(dr.Item("Cuivre"))
                    Else
                        txtCuivre.Value = txtCuivre.Minimum
                    End If
                Catch ex As Exception
                    txtCuivre.Value = txtCuivre.Minimum
                End Try
            End If
        Else
            ' Only the check box is cleared; txtCuivre keeps its value, as in the first group of
            ' parameters.
            cuivre.Checked = False
        End If
        ' --------------------------------------------------------------------------------
        ' Affectation       Conductivite
        ' --------------------------------------------------------------------------------
        If (Not Convert.IsDBNull(dr.Item("ConductiviteStatut")) AndAlso dr.Item("ConductiviteStatut").ToString = "Actif") OrElse Convert.IsDBNull(dr.Item("ConductiviteStatut")) Then
            ' Conductivite is the last block, using the lenient status test and the usual bounds
            ' check.
            If Not Convert.IsDBNull(dr.Item("Conductivite")) Then
                Try
                    If CDec(dr.Item("Conductivite")) >= txtConductivite.Minimum AndAlso CDec(dr.Item("Conductivite")) <= txtConductivite.Maximum Then
                        txtConductivite.Value = CDec(dr.Item("Conductivite"))
                    Else
                        txtConductivite.Value = txtConductivite.Minimum
                    End If
                Catch ex As Exception
                    txtConductivite.Value = txtConductivite.Minimum
                End Try

            End If
        Else
            ' As with Cuivre, unchecking leaves txtConductivite unchanged, and nothing on the form
            ' is set after this point.
            conductivite.Checked = False
        End If
    End Sub

End Class
