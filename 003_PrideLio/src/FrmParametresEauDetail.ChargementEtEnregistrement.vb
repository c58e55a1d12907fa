' Loads one water-parameter record into the detail form according to the opening mode, and writes
' the form back into the ParametreEau table of mainForm.Bdd1 when the user saves. Form_Load
' prepares the unit lists and the aquarium list, then reads the row identified by inputValeur into
' the fields; for multiple deletion it instead marks the row inactive and saves at once.
' BtnEnregistrer_Click and the multiple-deletion path both go through AlimDataRowAvecChamps, which
' turns each checkbox into a value plus an Actif/Inactif status column. Deletion is logical: the
' shared statut field, set during loading, is what AlimDataRowAvecChamps writes into the row's
' statut column.
Imports Obmetor.Common
Imports Obmetor.Database
Imports PrideLio.Presentation

Partial Class FrmParametresEauDetail
    Inherits FormBase
    Implements IFormBase

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The window title gets the opening mode as a suffix.
        MyBase.Text = MyBase.Text & " - " & inputModeOuverture

        ' Cleared before filling so a repeated load does not duplicate the unit entries.
        cbxUnitGH.Items.Clear()
        cbxUnitGH.Items.Add(ConstantesCommunes.DGH)
        cbxUnitGH.Items.Add(ConstantesCommunes.TH)
        cbxUnitGH.Items.Add(ConstantesCommunes.MGL)

        cbxUnitKH.Items.Clear()
        cbxUnitKH.Items.Add(ConstantesCommunes.DKH)
        cbxUnitKH.Items.Add(ConstantesCommunes.TAC)
        cbxUnitKH.Items.Add(ConstantesCommunes.MGL)

        ' Defaults for a new record; they are set again in the creation branch below, after
        ' ChangeAqua has run.
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION Then
            cbxUnitGH.SelectedItem = ConstantesCommunes.UNIT_GH
            cbxUnitKH.SelectedItem = ConstantesCommunes.UNIT_KH
        End If

        ' Every measure other than GH and KH shares the single UNIT_AUTRES label; only GH and KH
        ' have selectable units.
        lblUniteO2.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteCO2.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteFe.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteCuivre.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteChlore.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteCalcium.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteIode.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteNH3.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteNO2.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteNO3.Text = ConstantesCommunes.UNIT_AUTRES
        lblUnitePO4.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteSilicate.Text = ConstantesCommunes.UNIT_AUTRES
        lblUnitePotassium.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteMagnesium.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteStrontium.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteBore.Text = ConstantesCommunes.UNIT_AUTRES

        'alim combo aquarium
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        ' The handler is detached while DataSource is assigned, so binding the list does not raise
        ' SelectedIndexChanged for the first row. It is reattached before SelectedValue is set, so
        ' selecting inputNumIdAqua can go through the handler.
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Me.CbxAquarium_SelectedIndexChanged
        ' Only aquariums whose statut is 'Actif' are listed, sorted by name.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Me.CbxAquarium_SelectedIndexChanged
        ' CInt requires inputNumIdAqua to be convertible to an integer, otherwise this throws.
        cbxAquarium.SelectedValue = CInt(inputNumIdAqua)

        ' ChangeAqua runs whether or not the handler above already fired.
        ChangeAqua()

        'alim des champs
        Select Case inputModeOuverture
            Case ConstantesCommunes.MODE_CREATION
                cbxUnitGH.SelectedItem = ConstantesCommunes.UNIT_GH
                cbxUnitKH.SelectedItem = ConstantesCommunes.UNIT_KH
                FonctionsCommunes.SetStatus(dtpDate, ConstantesCommunes.StatusType.Modifie)
                ' statut is the value AlimDataRowAvecChamps later writes into the row's statut
                ' column; a new record starts active.
                statut = "Actif"
            Case ConstantesCommunes.MODE_MODIFICATION
                ' Modification, duplication and visualisation all read the same row by
                ' inputValeur. They differ only afterwards: a duplicate is saved as a new row by
                ' BtnEnregistrer_Click, and visualisation disables every control.
                Dim drModif = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", inputValeur)
                AlimChampsAvecDataRow(drModif)
            Case ConstantesCommunes.MODE_DUPLICATION
                Dim drDuplic = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", inputValeur)
                AlimChampsAvecDataRow(drDuplic)
            Case ConstantesCommunes.MODE_VISUALISATION
                Dim drVisu = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", inputValeur)
                AlimChampsAvecDataRow(drVisu)
                FonctionsCommunes.AllControlsDisabled(Me)
            Case ConstantesCommunes.MODE_SUPPRESSION
                Dim drSuppr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", inputValeur)
                AlimChampsAvecDataRow(drSuppr)
                ' Only GroupBox1 is locked, so the measures cannot change while the comment
                ' control stays editable. The save button becomes the delete button, and statut
                ' Inactif is what that save will write.
                FonctionsCommunes.AllControlsDisabled(GroupBox1)
                UcCommentaires.Enabled = True
                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                statut = "Inactif"
            Case ConstantesCommunes.MODE_SUPPRESSION_MULTIPLE
                'Suppression multiple
                Dim drSupprMult = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", inputValeur)
                AlimChampsAvecDataRow(drSupprMult)

                drSupprMult = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", inputValeur)
                drSupprMult.BeginEdit()
                statut = "Inactif"
                AlimDataRowAvecChamps(drSupprMult)

                drSupprMult.EndEdit()
                drSupprMult.AcceptChanges()
                Call FonctionsPrideLio.EnregistrerBaseDeDonnees()
                ' Close does not end Form_Load, so the checkbox handling below still runs.
                Me.Close()
            Case Else
                Call MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
        End Select

        ' The check-all box is unchecked with its handler detached, so
        ' ChkToutCocher_CheckedChanged does not run.
        If FonctionsCommunes.AllCheckBoxChecked(Me) = False Then
            RemoveHandler chkToutCocher.CheckedChanged, AddressOf ChkToutCocher_CheckedChanged
            chkToutCocher.Checked = False
            AddHandler chkToutCocher.CheckedChanged, AddressOf ChkToutCocher_CheckedChanged
        ElseIf typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then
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

        Me.Visible = True
        Design(ConstantesCommunes.EventType.Load)
    End Sub

    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click
        ' The button is disabled again at the end of this method, so after a save it stays off
        ' until other code re-enables it.
        btnEnregistrer.Enabled = False

        If inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            'Ajout du DataRow nouveau dans la table Paramètre Eau
            Dim drAjout As DataRow = mainForm.Bdd1.ParametreEau.NewRow()
            AlimDataRowAvecChamps(drAjout)
            ' The id is taken from the new row before it is added, so the reload at the end finds
            ' the new record rather than the one it was duplicated from.
            inputValeur = drAjout("numIdParametreEau").ToString
            ' A failed Add only shows the message; execution continues to Close and to the save
            ' below.
            Try
                mainForm.Bdd1.ParametreEau.Rows.Add(drAjout)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try
            ' Close does not return from this method, so the save and the reload below still run.
            Me.Close()
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION Then
            'Modif du DataRow dans la table Paramètre Eau
            Dim drModif = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", inputValeur)
            ' BeginEdit and EndEdit group the column writes. AcceptChanges then sets the row's
            ' state to Unchanged before EnregistrerBaseDeDonnees is called.
            drModif.BeginEdit()
            AlimDataRowAvecChamps(drModif)
            drModif.EndEdit()
            drModif.AcceptChanges()
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            'Suppression logique du DataRow dans la table Paramètre Eau
            Dim drSuppr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", inputValeur)
            ' statut was set to Inactif in Form_Load, so rewriting the row is the logical
            ' deletion; the row stays in the table.
            drSuppr.BeginEdit()
            AlimDataRowAvecChamps(drSuppr)
            drSuppr.EndEdit()
            drSuppr.AcceptChanges()
            Me.Close()
        End If

        ' Reached in every mode, including ones the If above does not handle.
        Call FonctionsPrideLio.EnregistrerBaseDeDonnees()

        Dim dr As DataRow
        ' The record is reloaded into the fields after saving. The Nothing check covers an
        ' inputValeur that matches no row.
        dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", inputValeur)
        If dr IsNot Nothing Then
            AlimChampsAvecDataRow(dr)
        End If

        btnEnregistrer.Enabled = False
    End Sub

    ''' <summary>
    ''' Deletes by id without reading any form field: only statut becomes Inactif, and the database
    ''' is saved immediately.
    ''' </summary>
    Public Sub SupprimerParametresEau(numIdParametreEau As Integer)
        Dim drSuppr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEau, "numIdParametreEau", numIdParametreEau.ToString)
        drSuppr.BeginEdit()
        drSuppr("statut") = "Inactif"
        drSuppr.EndEdit()
        drSuppr.AcceptChanges()
        Call FonctionsPrideLio.EnregistrerBaseDeDonnees()
    End Sub

    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each measure follows one rule. If its checkbox is checked, the control value is stored with
    ''' status "Actif"; otherwise DBNull is stored with "Inactif". For example, PH unchecked gives
    ''' PH = DBNull and PHStatut = "Inactif".
    ''' </summary>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)
        ' The aquarium id comes from inputNumIdAqua, not from the combo's current selection.
        dr("numIdAqua") = inputNumIdAqua
        ' The date is stored as the string produced by DateToString, not as a DateTime.
        dr("date") = FonctionsCommunes.DateToString(dtpDate.Value)

        If temp.Checked = True Then
            dr("temp") = txtTemp.Value
            dr("tempStatut") = "Actif"
        Else
            dr("temp") = System.DBNull.Value
            dr("tempStatut") = "Inactif"
        End If
        If PH.Checked = True Then
            dr("PH") = txtPH.Value
            dr("PHStatut") = "Actif"
        Else
            dr("PH") = System.DBNull.Value
            dr("PHStatut") = "Inactif"
        End If
        ' GH and KH also store the unit picked in their combo. The unit is cleared together with
        ' the value when the box is unchecked.
        If GH.Checked = True Then
            dr("GH") = txtGH.Value
            dr("unitGH") = cbxUnitGH.SelectedItem
            dr("GHStatut") = "Actif"
        Else
            dr("GH") = System.DBNull.Value
            dr("unitGH") = System.DBNull.Value
            dr("GHStatut") = "Inactif"
        End If
        If KH.Checked = True Then
            dr("KH") = txtKH.Value
            dr("unitKH") = cbxUnitKH.SelectedItem
            dr("KHStatut") = "Actif"
        Else
            dr("KH") = System.DBNull.Value
            dr("unitKH") = System.DBNull.Value
            dr("KHStatut") = "Inactif"
        End If
        If NH3.Checked = True Then
            dr("NH3") = txtNH3.Value
            dr("NH3Statut") = "Actif"
        Else
            dr("NH3") = System.DBNull.Value
            dr("NH3Statut") = "Inactif"
        End If
        If NO2.Checked = True Then
            dr("NO2") = txtNO2.Value
            dr("NO2Statut") = "Actif"
        Else
            dr("NO2") = System.DBNull.Value
            dr("NO2Statut") = "Inactif"
        End If
        If NO3.Checked = True Then
            dr("NO3") = txtNO3.Value
            dr("NO3Statut") = "Actif"
        Else
            dr("NO3") = System.DBNull.Value
            dr("NO3Statut") = "Inactif"
        End If
        If CO2.Checked = True Then
            dr("CO2") = txtCO2.Value
            dr("CO2Statut") = "Actif"
        Else
            dr("CO2") = System.DBNull.Value
            dr("CO2Statut") = "Inactif"
        End If
        If Fe.Checked = True Then
            dr("Fe") = txtFe.Value
            dr("FeStatut") = "Actif"
        Else
            dr("Fe") = System.DBNull.Value
            dr("FeStatut") = "Inactif"
        End If
        If PO4.Checked = True Then
            dr("PO4") = txtPO4.Value
            dr("PO4Statut") = "Actif"
        Else
            dr("PO4") = System.DBNull.Value
            dr("PO4Statut") = "Inactif"
        End If
        If O2.Checked = True Then
            dr("O2") = txtO2.Value
            dr("O2Statut") = "Actif"
        Else
            dr("O2") = System.DBNull.Value
            dr("O2Statut") = "Inactif"
        End If
        If cuivre.Checked = True Then
            dr("Cuivre") = txtCuivre.Value
            dr("CuivreStatut") = "Actif"
        Else
            dr("Cuivre") = System.DBNull.Value
            dr("CuivreStatut") = "Inactif"
        End If
        If conductivite.Checked = True Then
            dr("Conductivite") = txtConductivite.Value
            dr("ConductiviteStatut") = "Actif"
        Else
            dr("Conductivite") = System.DBNull.Value
            dr("ConductiviteStatut") = "Inactif"
        End If
        If silicate.Checked = True Then
            dr("Silicate") = txtSilicate.Value
            dr("SilicateStatut") = "Actif"
        Else
            dr("Silicate") = System.DBNull.Value
            dr("SilicateStatut") = "Inactif"
        End If

        If chlore.Checked = True Then
            dr("Chlore") = txtChlore.Value
            dr("ChloreStatut") = "Actif"
        Else
            dr("Chlore") = System.DBNull.Value
            dr("ChloreStatut") = "Inactif"
        End If

        If magnesium.Checked = True Then
            dr("Magnesium") = txtMagnesium.Value
            dr("MagnesiumStatut") = "Actif"
        Else
            dr("Magnesium") = System.DBNull.Value
            dr("MagnesiumStatut") = "Inactif"
        End If

        If Redox.Checked = True Then
            dr("Redox") = txtRedox.Value
            dr("RedoxStatut") = "Actif"
        Else
            dr("Redox") = System.DBNull.Value
            dr("RedoxStatut") = "Inactif"
        End If
        ' The comment is stored as RTF text from the comment control.
        dr("commentaire") = UcCommentaires.GetRtf
        dr("statut") = statut

        ' The aquarium type is read again from the Aquarium table, and the shared typeAqua is
        ' updated. Index (0) requires a row with this numIdAqua; with none, it throws.
        typeAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0)("type").ToString

        ' Sea-water aquariums take densité, salinité, calcium, alcalin, strontium, iode and bore
        ' from their checkboxes. Chlore, written above, is overwritten here together with
        ' potassium. For example, a sea tank with chlore checked at 0.1 ends with Chlore = DBNull
        ' and ChloreStatut = "Inactif".
        If typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then
            If densite.Checked = True Then
                dr("Densite") = txtDensite.Value
                dr("DensiteStatut") = "Actif"
            Else
                dr("Densite") = System.DBNull.Value
                dr("DensiteStatut") = "Inactif"
            End If
            If salinite.Checked = True Then
                dr("Salinite") = txtSalinite.Value
                dr("SaliniteStatut") = "Actif"
            Else
                dr("Salinite") = System.DBNull.Value
                dr("SaliniteStatut") = "Inactif"
            End If
            If calcium.Checked = True Then
                dr("Calcium") = txtCalcium.Value
                dr("CalciumStatut") = "Actif"
            Else
                dr("Calcium") = System.DBNull.Value
                dr("CalciumStatut") = "Inactif"
            End If
            If alcalin.Checked = True Then
                dr("Alcalin") = txtAlcalin.Value
                dr("AlcalinStatut") = "Actif"
            Else
                dr("Alcalin") = System.DBNull.Value
                dr("AlcalinStatut") = "Inactif"
            End If

            If Strontium.Checked = True Then
                dr("Strontium") = txtStrontium.Value
                dr("StrontiumStatut") = "Actif"
            Else
                dr("Strontium") = System.DBNull.Value
                dr("StrontiumStatut") = "Inactif"
            End If

            If Iode.Checked = True Then
                dr("Iode") = txtIode.Value
                dr("IodeStatut") = "Actif"
            Else
                dr("Iode") = System.DBNull.Value
                dr("IodeStatut") = "Inactif"
            End If

            If Bore.Checked = True Then
                dr("Bore") = txtBore.Value
                dr("BoreStatut") = "Actif"
            Else
                dr("Bore") = System.DBNull.Value
                dr("BoreStatut") = "Inactif"
            End If

            dr("Chlore") = System.DBNull.Value
            dr("ChloreStatut") = "Inactif"

            dr("Potassium") = System.DBNull.Value
            dr("PotassiumStatut") = "Inactif"
        Else
            ' Any other aquarium type keeps potassium from its checkbox. The seven sea-only
            ' measures are cleared whatever their checkboxes show.
            If potassium.Checked = True Then
                dr("Potassium") = txtPotassium.Value
                dr("PotassiumStatut") = "Actif"
            Else
                dr("Potassium") = System.DBNull.Value
                dr("PotassiumStatut") = "Inactif"
            End If

            dr("Densite") = System.DBNull.Value
            dr("DensiteStatut") = "Inactif"
            dr("Salinite") = System.DBNull.Value
            dr("SaliniteStatut") = "Inactif"
            dr("Calcium") = System.DBNull.Value
            dr("CalciumStatut") = "Inactif"
            dr("Alcalin") = System.DBNull.Value
            dr("AlcalinStatut") = "Inactif"
            dr("Strontium") = System.DBNull.Value
            dr("StrontiumStatut") = "Inactif"
            dr("Iode") = System.DBNull.Value
            dr("IodeStatut") = "Inactif"
            dr("Bore") = System.DBNull.Value
            dr("BoreStatut") = "Inactif"
        End If
    End Sub

End Class
