' Edits one water measurement record, a row of mainForm.Bdd1.ParametreEauConduite keyed by
' numIdParametreEau, in a form whose behaviour the caller picks through inputModeOuverture before
' Load runs. Form_Load fills the unit lists and lays out the controls in ChangeAqua. Except in
' creation, it then reads the row and copies it into the controls with AlimChampsAvecDataRow. Each
' measured value has a checkbox whose handler shows or hides its input, and every change goes
' through Design, which enables the save button from the mode and the validity of the controls.
' BtnEnregistrer_Click copies the controls back with AlimDataRowAvecChamps, writing null and
' "Inactif" for unchecked values, then saves through FonctionsPrideLio.EnregistrerBaseDeDonnees
' and reloads the row; deletion only sets the statut column to "Inactif".
Imports Obmetor.Common
Imports VelteMex

''' <summary>
''' Detail form for one record; the caller sets the three public fields below before showing it,
''' because Form_Load reads them immediately.
''' </summary>
Public Class FrmParametresEauConduiteDetail
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Opening mode, compared against the ConstantesCommunes.MODE_* values in Form_Load,
    ''' BtnEnregistrer_Click and Design; an unknown value only produces an error message at load.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Key of the record as text, passed to LectureDonnees for the numIdParametreEau column; after
    ''' a creation or duplication it is replaced by the key of the new row so the reload at the end
    ''' of the save reads that row.
    ''' </summary>
    Public inputValeur As String = String.Empty
    ''' <summary>
    ''' Value written to the row's statut column by AlimDataRowAvecChamps: "Actif" on creation,
    ''' "Inactif" for the deletion modes, otherwise the value copied from the loaded row.
    ''' </summary>
    Public statut As String = String.Empty
    ''' <summary>
    ''' Passed to AlimTooltip whenever the tooltips are rebuilt.
    ''' </summary>
    Private typeAqua As String = String.Empty

    ''' <summary>
    ''' The help request opens the shared wiki page for this screen through FonctionsCommunes.
    ''' </summary>
    Private Sub FrmParametresEauConduiteDetail_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles MyBase.HelpRequested
        FonctionsCommunes.ExecuteShellWiki("Parametre_de_l'eau_conduite", String.Empty)

    End Sub

    ''' <summary>
    ''' Builds the form for the chosen mode. The order matters: the unit lists must be filled before
    ''' any SelectedItem is assigned, and ChangeAqua must set ranges and checkboxes before stored
    ''' values are loaded and range-checked. Design runs last so the save button reflects the final
    ''' state.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The mode text is appended to the designer title, so the same form shows which operation
        ' it is doing.
        Me.Text = Me.Text & " - " & inputModeOuverture

        'PopulateComboGH
        cbxUnitGH.Items.Clear()
        ' The three GH units offered; CbxUnitGH_SelectedIndexChanged maps each of them to a range
        ' and step for txtGH.
        cbxUnitGH.Items.Add(ConstantesCommunes.DGH)
        cbxUnitGH.Items.Add(ConstantesCommunes.TH)
        cbxUnitGH.Items.Add(ConstantesCommunes.MGL)

        'PopulateComboKH
        cbxUnitKH.Items.Clear()
        ' The three KH units offered; MGL is shared with the GH list, and
        ' CbxUnitKH_SelectedIndexChanged maps each unit to a range for txtKH.
        cbxUnitKH.Items.Add(ConstantesCommunes.DKH)
        cbxUnitKH.Items.Add(ConstantesCommunes.TAC)
        cbxUnitKH.Items.Add(ConstantesCommunes.MGL)

        'cbx si création
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION Then
            cbxUnitGH.SelectedItem = ConstantesCommunes.UNIT_GH
            cbxUnitKH.SelectedItem = ConstantesCommunes.UNIT_KH
        End If

        'Initialisation controls
        lblUniteO2.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteCO2.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteFe.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteCuivre.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteChlore.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteNH3.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteNO2.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteNO3.Text = ConstantesCommunes.UNIT_AUTRES
        lblUnitePO4.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteSilicate.Text = ConstantesCommunes.UNIT_AUTRES
        lblUnitePotassium.Text = ConstantesCommunes.UNIT_AUTRES
        lblUniteMagnesium.Text = ConstantesCommunes.UNIT_AUTRES

        ' Checks magnesium, silicate, chlorine and potassium, which raises their CheckedChanged
        ' handlers and shows their inputs; a loaded row can uncheck them again afterwards.
        ChangeAqua()

        ' Every branch except creation starts by reading the row whose numIdParametreEau equals
        ' inputValeur and copying it into the controls.
        Select Case inputModeOuverture
            Case ConstantesCommunes.MODE_CREATION
                cbxUnitGH.SelectedItem = ConstantesCommunes.UNIT_GH
                cbxUnitKH.SelectedItem = ConstantesCommunes.UNIT_KH

                'Status Date
                FonctionsCommunes.SetStatus(dtpDate, ConstantesCommunes.StatusType.StatusActif)

                ' New records start active; AlimDataRowAvecChamps writes this value to the statut
                ' column on save.
                statut = "Actif"
            Case ConstantesCommunes.MODE_MODIFICATION
                'récupération des valeur de la BDD
                Dim dr1 As DataRow
                ' Modification loads the stored row; the save button then stays disabled until a
                ' control change lets Design check validity.
                dr1 = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauConduite, "numIdParametreEau", inputValeur)

                'Alimentation des champs avec le DataRow reçu
                AlimChampsAvecDataRow(dr1)
            ' Duplication shows an existing row, but saving adds a new row, so the source record
            ' is left as it was.
            Case ConstantesCommunes.MODE_DUPLICATION
                Dim dr1 As DataRow
                dr1 = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauConduite, "numIdParametreEau", inputValeur)

                AlimChampsAvecDataRow(dr1)
            Case ConstantesCommunes.MODE_VISUALISATION
                Dim dr1 As DataRow
                dr1 = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauConduite, "numIdParametreEau", inputValeur)

                AlimChampsAvecDataRow(dr1)


                ' Called with the whole form here, whereas deletion passes only GroupBox1 and
                ' re-enables the comments editor.
                FonctionsCommunes.AllControlsDisabled(Me)
            Case ConstantesCommunes.MODE_SUPPRESSION
                Dim dr1 As DataRow
                dr1 = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauConduite, "numIdParametreEau", inputValeur)
                AlimChampsAvecDataRow(dr1)
                ' Only the measurement group is passed, so the comment can still be edited, and
                ' the save button is relabelled and given the delete image.
                FonctionsCommunes.AllControlsDisabled(GroupBox1)
                UcCommentaires.Enabled = True
                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer

                ' Saving in this mode rewrites the row with this status, which is how deletion is
                ' expressed: the row itself stays in the table.
                statut = "Inactif"
            ' Runs with no user action: the row is loaded, its status set to "Inactif", every
            ' field rewritten from the controls just filled from it, the database saved and the
            ' form closed while still loading.
            Case ConstantesCommunes.MODE_SUPPRESSION_MULTIPLE
                Dim dr1 As DataRow
                dr1 = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauConduite, "numIdParametreEau", inputValeur)
                AlimChampsAvecDataRow(dr1)

                ' The row is read again and edited in place; because the controls were just filled
                ' from it, values written back match it except where loading clamped a value to a
                ' control's Minimum or unchecked a box.
                dr1 = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauConduite, "numIdParametreEau", inputValeur)
                dr1.BeginEdit()
                statut = "Inactif"
                AlimDataRowAvecChamps(dr1)

                ' EndEdit commits the edit and AcceptChanges then marks the row Unchanged in the
                ' DataTable before the database is saved.
                dr1.EndEdit()
                dr1.AcceptChanges()

                FonctionsPrideLio.EnregistrerBaseDeDonnees()

                Close()
            Case Else
                ' Any other mode only shows a technical error; the form still opens with whatever
                ' the earlier steps set.
                MsgBox(My.Resources.erreurModeOuverture, vbCritical, ConstantesCommunes.ERREUR_TECHNIQUE)
        End Select

        'Gestion du tout cocher
        If Not FonctionsCommunes.AllCheckBoxChecked(Me) Then
            RemoveHandler chkToutCocher.CheckedChanged, AddressOf ChkToutCocher_CheckedChanged
            chkToutCocher.Checked = False
            AddHandler chkToutCocher.CheckedChanged, AddressOf ChkToutCocher_CheckedChanged
        End If

        Me.Visible = True

        ' StatusSeulementDesign leaves the save button disabled in creation, modification and
        ' viewing until the first change; duplication and deletion instead enable it when all
        ' controls are valid.
        Design(ConstantesCommunes.EventType.StatusSeulementDesign)
    End Sub

    ''' <summary>
    ''' Saves according to the mode, then writes the data to the database and reloads the row into
    ''' the controls. The button is disabled first so a second click cannot run the save again.
    ''' </summary>
    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click
        btnEnregistrer.Enabled = False

        ' Creation and duplication both build a new row from the controls, so a duplicated record
        ' never alters its source.
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            Dim dt As DataRow
            ' NewRow creates a detached row carrying the table's column defaults; its key is read
            ' before the row is added.
            dt = mainForm.Bdd1.ParametreEauConduite.NewRow()

            'Alimentation des champs avec le DataRow reçu
            AlimDataRowAvecChamps(dt)

            ' The new key is kept so the reload after saving reads back the row just added.
            inputValeur = dt("numIdParametreEau").ToString
            Try
                ' Add can throw, for example on a constraint violation; the message is shown and
                ' the method still continues to the save and reload below.
                mainForm.Bdd1.ParametreEauConduite.Rows.Add(dt)
            Catch exception As System.Exception
                MsgBox(exception.Message, vbCritical, ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try

            ' Close does not end this method: the database save and the reload below still run.
            Me.Close()

        ElseIf inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION Then
            Dim dr1 As DataRow

            ' Modification edits the stored row in place and leaves the form open, so the user
            ' sees the reloaded values.
            dr1 = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauConduite, "numIdParametreEau", inputValeur)
            dr1.BeginEdit()
            AlimDataRowAvecChamps(dr1)

            dr1.EndEdit()
            dr1.AcceptChanges()

        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            Dim dr1 As DataRow

            ' The row keeps its values, but statut, set to "Inactif" at load, is written together
            ' with them.
            dr1 = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauConduite, "numIdParametreEau", inputValeur)
            dr1.BeginEdit()
            AlimDataRowAvecChamps(dr1)
            dr1.EndEdit()
            dr1.AcceptChanges()

            Me.Close()
        End If

        ' Runs for every mode, including one that matched none of the branches above.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()

        'Recharge fiche après insertion
        Dim dr2 As DataRow
        ' Reading by key can return Nothing, for instance after a failed Add for a new row, so the
        ' reload is guarded.
        dr2 = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauConduite, "numIdParametreEau", inputValeur)

        If Not dr2 Is Nothing Then
            AlimChampsAvecDataRow(dr2)
        End If

        ' Disabled again because reloading the values raises ValueChanged events whose Design
        ' calls may have enabled it.
        btnEnregistrer.Enabled = False
    End Sub
    ''' <summary>
    ''' Marks one record inactive by key without using the form's fields: only statut changes, the
    ''' row is accepted, then the database is saved.
    ''' </summary>
    Public Sub SupprimerParametresEau(numIdParametreEau As Integer)
        Dim dr As DataRow
        dr = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauConduite, "numIdParametreEau", numIdParametreEau.ToString)

        dr.BeginEdit()
        dr("statut") = "Inactif"
        dr.EndEdit()
        dr.AcceptChanges()

        FonctionsPrideLio.EnregistrerBaseDeDonnees()

    End Sub
    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies every control into the row. Each parameter follows one rule: checked means its value
    ''' plus a status of "Actif", unchecked means DBNull plus "Inactif", and for GH and KH the unit
    ''' column is cleared too. The date goes through DateToString, which StringToDate reverses when
    ''' loading.
    ''' </summary>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)
        dr("date") = FonctionsCommunes.DateToString(dtpDate.Value)

        If PH.Checked Then
            dr("PH") = txtPH.Value
            dr("PHStatut") = "Actif"
        Else
            dr("PH") = DBNull.Value
            dr("PHStatut") = "Inactif"
        End If

        If GH.Checked Then
            dr("GH") = txtGH.Value
            ' The unit is stored with the value because the same number means a different amount
            ' per unit; AlimChampsAvecDataRow restores it before the value.
            dr("unitGH") = cbxUnitGH.SelectedItem
            dr("GHStatut") = "Actif"
        Else
            dr("GH") = DBNull.Value
            dr("unitGH") = DBNull.Value
            dr("GHStatut") = "Inactif"
        End If

        If KH.Checked Then
            dr("KH") = txtKH.Value
            dr("unitKH") = cbxUnitKH.SelectedItem
            dr("KHStatut") = "Actif"
        Else
            dr("KH") = DBNull.Value
            dr("unitKH") = DBNull.Value
            dr("KHStatut") = "Inactif"
        End If

        If NH3.Checked Then
            dr("NH3") = txtNH3.Value
            dr("NH3Statut") = "Actif"
        Else
            dr("NH3") = DBNull.Value
            dr("NH3Statut") = "Inactif"
        End If

        If NO2.Checked Then
            dr("NO2") = txtNO2.Value
            dr("NO2Statut") = "Actif"
        Else
            dr("NO2") = DBNull.Value
            dr("NO2Statut") = "Inactif"
        End If

        If NO3.Checked Then
            dr("NO3") = txtNO3.Value
            dr("NO3Statut") = "Actif"
        Else
            dr("NO3") = DBNull.Value
            dr("NO3Statut") = "Inactif"
        End If

        If CO2.Checked Then
            dr("CO2") = txtCO2.Value
            dr("CO2Statut") = "Actif"
        Else
            dr("CO2") = DBNull.Value
            dr("CO2Statut") = "Inactif"
        End If

        If Fe.Checked Then
            dr("Fe") = txtFe.Value
            dr("FeStatut") = "Actif"
        Else
            dr("Fe") = DBNull.Value
            dr("FeStatut") = "Inactif"
        End If

        If PO4.Checked Then
            dr("PO4") = txtPO4.Value
            dr("PO4Statut") = "Actif"
        Else
            dr("PO4") = DBNull.Value
            dr("PO4Statut") = "Inactif"
        End If

        If O2.Checked Then
            dr("O2") = txtO2.Value
            dr("O2Statut") = "Actif"
        Else
            dr("O2") = DBNull.Value
            dr("O2Statut") = "Inactif"
        End If

        If cuivre.Checked Then
            dr("Cuivre") = txtCuivre.Value
            dr("CuivreStatut") = "Actif"
        Else
            dr("Cuivre") = DBNull.Value
            dr("CuivreStatut") = "Inactif"
        End If

        If conductivite.Checked Then
            dr("Conductivite") = txtConductivite.Value
            dr("ConductiviteStatut") = "Actif"
        Else
            dr("Conductivite") = DBNull.Value
            dr("ConductiviteStatut") = "Inactif"
        End If

        If silicate.Checked Then
            dr("Silicate") = txtSilicate.Value
            dr("SilicateStatut") = "Actif"
        Else
            dr("Silicate") = DBNull.Value
            dr("SilicateStatut") = "Inactif"
        End If

        If chlore.Checked Then
            dr("Chlore") = txtChlore.Value
            dr("ChloreStatut") = "Actif"
        Else
            dr("Chlore") = DBNull.Value
            dr("ChloreStatut") = "Inactif"
        End If

        If magnesium.Checked Then
            dr("Magnesium") = txtMagnesium.Value
            dr("MagnesiumStatut") = "Actif"
        Else
            dr("Magnesium") = DBNull.Value
            dr("MagnesiumStatut") = "Inactif"
        End If

        ' The comment is stored as RTF text and read back with SetRtf.
        dr("commentaire") = UcCommentaires.GetRtf

        ' statut comes from the field rather than a control, so the opening mode decides it.
        dr("statut") = statut

        If potassium.Checked Then
            dr("Potassium") = txtPotassium.Value
            dr("PotassiumStatut") = "Actif"
        Else
            dr("Potassium") = DBNull.Value
            dr("PotassiumStatut") = "Inactif"
        End If
    End Sub

    ''' <summary>
    ''' Copies a row into the controls. For each parameter, a status of "Actif" or a null status
    ''' keeps the checkbox as it is and loads the value; any other status unchecks it. AndAlso binds
    ''' tighter than OrElse, so each test reads (status not null and "Actif") or status null.
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(dr As DataRow)
        ' A null date leaves the picker at its current value.
        If Not Convert.IsDBNull(dr("date")) Then
            dtpDate.Value = FonctionsCommunes.StringToDate(dr("date").ToString)
        End If

        '--PH--'
        If Not Convert.IsDBNull(dr("PHStatut")) AndAlso dr("PHStatut").ToString = "Actif" OrElse Convert.IsDBNull(dr("PHStatut")) Then
            ' A null value keeps the control's current value; a value outside Minimum..Maximum, or
            ' one CDec cannot convert, becomes Minimum.
            If Not Convert.IsDBNull(dr("PH")) Then
                Try
                    If CDec(dr("PH")) >= txtPH.Minimum AndAlso CDec(dr("PH")) <= txtPH.Maximum Then
                        txtPH.Value = CDec(dr("PH"))
                    Else
                        txtPH.Value = txtPH.Minimum
                    End If
                Catch ex As Exception
                    txtPH.Value = txtPH.Minimum
                End Try
            End If
        Else
            PH.Checked = False
        End If

        '--GH--'
        If Not Convert.IsDBNull(dr("GHStatut")) AndAlso dr("GHStatut").ToString = "Actif" OrElse Convert.IsDBNull(dr("GHStatut")) Then
            If Not Convert.IsDBNull(dr("GH")) Then
                ' The unit is selected before the value is checked because choosing it raises
                ' CbxUnitGH_SelectedIndexChanged, which sets txtGH's range. Example: a stored 300
                ' in mg/L fits the 0-900 range and loads as 300, but checked against the dGH range
                ' of 0-50 it would load as 0.
                If Not Convert.IsDBNull(dr("unitGH")) Then
                    cbxUnitGH.SelectedItem = dr("unitGH")
                Else
                    ' A null unit falls back to dGH.
                    cbxUnitGH.SelectedItem = ConstantesCommunes.DGH
                End If

                Try
                    If CDec(dr("GH")) >= txtGH.Minimum AndAlso CDec(dr("GH")) <= txtGH.Maximum Then
                        txtGH.Value = CDec(dr("GH"))
                    Else
                        txtGH.Value = txtGH.Minimum
                    End If
                Catch ex As Exception
                    txtGH.Value = txtGH.Minimum
                End Try
            End If
        Else
            GH.Checked = False
        End If

        '--KH--'
        If Not Convert.IsDBNull(dr("KHStatut")) AndAlso dr("KHStatut").ToString = "Actif" OrElse Convert.IsDBNull(dr("KHStatut")) Then
            ' KH selects its unit even when its value is null, with dKH as the fallback, and again
            ' before the range check.
            If Not Convert.IsDBNull(dr("unitKH")) Then
                cbxUnitKH.SelectedItem = dr("unitKH")
            Else
                cbxUnitKH.SelectedItem = ConstantesCommunes.DKH
            End If
            If Not Convert.IsDBNull(dr("KH")) Then
                Try
                    If CDec(dr("KH")) >= txtKH.Minimum AndAlso CDec(dr("KH")) <= txtKH.Maximum Then
                        txtKH.Value = CDec(dr("KH"))
                    Else
                        txtKH.Value = txtKH.Minimum
                    End If
                Catch ex As Exception
                    txtKH.Value = txtKH.Minimum
                End Try
            End If
        Else
            KH.Checked = False
        End If

        '--NH3--'
        If Not Convert.IsDBNull(dr("NH3Statut")) AndAlso dr("NH3Statut").ToString = "Actif" OrElse Convert.IsDBNull(dr("NH3Statut")) Then
            If Not Convert.IsDBNull(dr("NH3")) Then
                Try
                    If CDec(dr("NH3")) >= txtNH3.Minimum AndAlso CDec(dr("NH3")) <= txtNH3.Maximum Then
                        txtNH3.Value = CDec(dr("NH3"))
                    Else
                        txtNH3.Value = txtNH3.Minimum
                    End If
                Catch ex As Exception
                    txtNH3.Value = txtNH3.Minimum
                End Try
            End If
        Else
            NH3.Checked = False
        End If

        '--NO2--'
        If Not Convert.IsDBNull(dr("NO2Statut")) AndAlso dr("NO2Statut").ToString = "Actif" OrElse Convert.IsDBNull(dr("NO2Statut")) Then
            If Not Convert.IsDBNull(dr("NO2")) Then
                Try
                    If CDec(dr("NO2")) >= txtNO2.Minimum AndAlso CDec(dr("NO2")) <= txtNO2.Maximum Then
                        txtNO2.Value = CDec(dr("NO2"))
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

        '--NO3--'
        If Not Convert.IsDBNull(dr("NO3Statut")) AndAlso dr("NO3Statut").ToString = "Actif" OrElse Convert.IsDBNull(dr("NO3Statut")) Then
            If Not Convert.IsDBNull(dr("NO3")) Then
                Try
                    If CDec(dr("NO3")) >= txtNO3.Minimum AndAlso CDec(dr("NO3")) <= txtNO3.Maximum Then
                        txtNO3.Value = CDec(dr("NO3"))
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

        '--CO2--'
        If Not Convert.IsDBNull(dr("CO2Statut")) AndAlso dr("CO2Statut").ToString = "Actif" OrElse Convert.IsDBNull(dr("CO2Statut")) Then
            If Not Convert.IsDBNull(dr("CO2")) Then
                Try
                    If CDec(dr("CO2")) >= txtCO2.Minimum AndAlso CDec(dr("CO2")) <= txtCO2.Maximum Then
                        txtCO2.Value = CDec(dr("CO2"))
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

        '--Fe--'
        If Not Convert.IsDBNull(dr("FeStatut")) AndAlso dr("FeStatut").ToString = "Actif" OrElse Convert.IsDBNull(dr("FeStatut")) Then
            If Not Convert.IsDBNull(dr("Fe")) Then
                Try
                    If CDec(dr("Fe")) >= txtFe.Minimum AndAlso CDec(dr("Fe")) <= txtFe.Maximum Then
                        txtFe.Value = CDec(dr("Fe"))
                    Else
                        txtFe.Value = txtFe.Minimum
                    End If
                Catch ex As Exception
                    txtFe.Value = txtFe.Minimum
                End Try
            End If
        Else
            Fe.Checked = False
        End If

        '--PO4--'
        If Not Convert.IsDBNull(dr("PO4Statut")) AndAlso dr("PO4Statut").ToString = "Actif" OrElse Convert.IsDBNull(dr("PO4Statut")) Then
            If Not Convert.IsDBNull(dr("PO4")) Then
                Try
                    If CDec(dr("PO4")) >= txtPO4.Minimum AndAlso CDec(dr("PO4")) <= txtPO4.Maximum Then
                        txtPO4.Value = CDec(dr("PO4"))
                    Else
                        txtPO4.Value = txtPO4.Minimum
                    End If
                Catch ex As Exception
                    txtPO4.Value = txtPO4.Minimum
                End Try
            End If
        Else
            PO4.Checked = False
        End If

        '--O2--'
        If Not Convert.IsDBNull(dr("O2Statut")) AndAlso dr("O2Statut").ToString = "Actif" OrElse Convert.IsDBNull(dr("O2Statut")) Then
            If Not Convert.IsDBNull(dr("O2")) Then
                Try
                    If CDec(dr("O2")) >= txtO2.Minimum AndAlso CDec(dr("O2")) <= txtO2.Maximum Then
                        txtO2.Value = CDec(dr("O2"))
                    Else
                        txtO2.Value = txtO2.Minimum
                    End If
                Catch ex As Exception
                    txtO2.Value = txtO2.Minimum
                End Try
            End If
        Else
            O2.Checked = False
        End If

        '--COMMENTAIRES--'
        If Not Convert.IsDBNull(dr("commentaire")) Then
            UcCommentaires.SetRtf(dr("commentaire").ToString)
        End If

        '--Statut--'
        If Not Convert.IsDBNull(dr("statut")) Then
            ' Taking the stored status means a later save in modification keeps it; the deletion
            ' modes overwrite it after this call in Form_Load.
            statut = dr("statut").ToString
        End If

        '--Magnesium--'
        If Not Convert.IsDBNull(dr("MagnesiumStatut")) AndAlso dr("MagnesiumStatut").ToString = "Actif" OrElse Convert.IsDBNull(dr("MagnesiumStatut")) Then
            If Not Convert.IsDBNull(dr("Magnesium")) Then
                Try
                    If CDec(dr("Magnesium")) >= txtMagnesium.Minimum AndAlso CDec(dr("Magnesium")) <= txtMagnesium.Maximum Then
                        txtMagnesium.Value = CDec(dr("Magnesium"))
                    Else
                        txtMagnesium.Value = txtMagnesium.Minimum
                    End If
                Catch ex As Exception
                    txtMagnesium.Value = txtMagnesium.Minimum
                End Try
            End If
        Else
            ' For magnesium, potassium, silicate and chlorine an inactive status also resets the
            ' value to Minimum.
            magnesium.Checked = False
            txtMagnesium.Value = txtMagnesium.Minimum
        End If

        '--Potassium--'
        If Not Convert.IsDBNull(dr("PotassiumStatut")) AndAlso dr("PotassiumStatut").ToString = "Actif" OrElse Convert.IsDBNull(dr("PotassiumStatut")) Then
            If Not Convert.IsDBNull(dr("Potassium")) Then
                Try
                    If CDec(dr("Potassium")) >= txtPotassium.Minimum AndAlso CDec(dr("Potassium")) <= txtPotassium.Maximum Then
                        txtPotassium.Value = CDec(dr("Potassium"))
                    Else
                        txtPotassium.Value = txtPotassium.Minimum
                    End If
                Catch ex As Exception
                    txtPotassium.Value = txtPotassium.Minimum
                End Try
            End If
        Else
            potassium.Checked = False
            txtPotassium.Value = txtPotassium.Minimum
        End If

        '--Silicate--'
        If Not Convert.IsDBNull(dr("SilicateStatut")) AndAlso dr("SilicateStatut").ToString = "Actif" OrElse Convert.IsDBNull(dr("SilicateStatut")) Then
            If Not Convert.IsDBNull(dr("Silicate")) Then
                Try
                    If CDec(dr("Silicate")) >= txtSilicate.Minimum AndAlso CDec(dr("Silicate")) <= txtSilicate.Maximum Then
                        txtSilicate.Value = CDec(dr("Silicate"))
                    Else
                        txtSilicate.Value = txtSilicate.Minimum
                    End If
                Catch ex As Exception
                    txtSilicate.Value = txtSilicate.Minimum
                End Try
            End If
        Else
            silicate.Checked = False
            txtSilicate.Value = txtSilicate.Minimum
        End If

        '--Chlore--'
        If Not Convert.IsDBNull(dr("ChloreStatut")) AndAlso dr("ChloreStatut").ToString = "Actif" OrElse Convert.IsDBNull(dr("ChloreStatut")) Then
            If Not Convert.IsDBNull(dr("Chlore")) Then
                Try
                    If CDec(dr("Chlore")) >= txtChlore.Minimum AndAlso CDec(dr("Chlore")) <= txtChlore.Maximum Then
                        txtChlore.Value = CDec(dr("Chlore"))
                    Else
                        txtChlore.Value = txtChlore.Minimum
                    End If
                Catch ex As Exception
                    txtChlore.Value = txtChlore.Minimum
                End Try
            Else
                ' Chlorine alone is also unchecked when its status is active or null but its value
                ' is null.
                chlore.Checked = False
                txtChlore.Value = txtChlore.Minimum
            End If
        Else
            chlore.Checked = False
            txtChlore.Value = txtChlore.Minimum
        End If

        '--Cuivre--'
        If Not Convert.IsDBNull(dr("CuivreStatut")) AndAlso dr("CuivreStatut").ToString = "Actif" OrElse Convert.IsDBNull(dr("CuivreStatut")) Then
            If Not Convert.IsDBNull(dr("Cuivre")) Then
                Try
                    If CDec(dr("Cuivre")) >= txtCuivre.Minimum AndAlso CDec(dr("Cuivre")) <= txtCuivre.Maximum Then
                        txtCuivre.Value = CDec(dr("Cuivre"))
                    Else
                        txtCuivre.Value = txtCuivre.Minimum
                    End If
                Catch ex As Exception
                    txtCuivre.Value = txtCuivre.Minimum
                End Try
            End If
        Else
            cuivre.Checked = False
        End If

        '--Conductivité--'
        If Not Convert.IsDBNull(dr("ConductiviteStatut")) AndAlso dr("ConductiviteStatut").ToString = "Actif" OrElse Convert.IsDBNull(dr("ConductiviteStatut")) Then
            If Not Convert.IsDBNull(dr("Conductivite")) Then
                Try
                    If CDec(dr("Conductivite")) >= txtConductivite.Minimum AndAlso CDec(dr("Conductivite")) <= txtConductivite.Maximum Then
                        txtConductivite.Value = CDec(dr("Conductivite"))
                    Else
                        txtConductivite.Value = txtConductivite.Minimum
                    End If
                Catch ex As Exception
                    txtConductivite.Value = txtConductivite.Minimum
                End Try
            End If
        Else
            conductivite.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Each repaint hands the Graphics to FonctionsCommunes.UpdateRectangle; the Refresh call in
    ''' Design triggers it after every state change.
    ''' </summary>
    Private Sub Frm_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

    ''' <summary>
    ''' Recomputes the date status and the save button. Duplication and deletion enable the button
    ''' whenever all controls are valid, even on the first pass; in the other modes the
    ''' StatusSeulementDesign pass from Form_Load disables it, and later ControlDesign passes enable
    ''' it when AllControlsIsValid succeeds.
    ''' </summary>
    Private Sub Design(evenenement As ConstantesCommunes.EventType)
        ' Date.MinValue is the only date treated as empty.
        If dtpDate.Value <> Date.MinValue Then
            FonctionsCommunes.SetStatus(dtpDate, ConstantesCommunes.StatusType.StatusAvecValeur)
        Else
            FonctionsCommunes.SetStatus(dtpDate, ConstantesCommunes.StatusType.StatusActif)
        End If

        If inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            If Not FonctionsCommunes.AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            If Not FonctionsCommunes.AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        ElseIf evenenement = ConstantesCommunes.EventType.StatusSeulementDesign Then
            btnEnregistrer.Enabled = False
        ElseIf Not FonctionsCommunes.AllControlsIsValid(Me) Then
            btnEnregistrer.Enabled = False
        Else
            btnEnregistrer.Enabled = True
        End If

        ' Refresh forces an immediate repaint so Frm_Paint redraws with the new statuses.
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Shared handler for every value control and the comments editor: pH and KH changes recompute
    ''' the derived value, and every change re-runs Design with ControlDesign.
    ''' </summary>
    Private Sub Field_TextChanged(sender As Object, e As EventArgs) Handles dtpDate.ValueChanged,
                                                                    txtPH.ValueChanged, txtGH.ValueChanged, txtKH.ValueChanged, txtNH3.ValueChanged, txtNO2.ValueChanged,
                                                                    txtNO3.ValueChanged, txtCO2.ValueChanged, txtPO4.ValueChanged, txtFe.ValueChanged, txtO2.ValueChanged,
                                                                    txtConductivite.ValueChanged, txtCuivre.ValueChanged, txtChlore.ValueChanged, txtMagnesium.ValueChanged,
                                                                    txtSilicate.ValueChanged, txtPotassium.ValueChanged, UcCommentaires.RichtextChanged, UcCommentaires.ToolBarClick
        Try
            ' For senders that are not a NumericUpDown, such as dtpDate or the comments editor,
            ' TryCast returns Nothing and reading Name throws; the empty Catch absorbs this so
            ' Design below still runs.
            If (TryCast(sender, NumericUpDown)).Name = txtPH.Name OrElse (TryCast(sender, NumericUpDown)).Name = txtKH.Name Then
                CalculValeurs()
            End If
        Catch ex As Exception
        End Try


        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    ''' <summary>
    ''' Shows a value derived from pH and KH in lblValeursCalculees, formatted into the
    ''' valeursCalculees resource after a line break. KH is brought to dKH first (mg/L divided by
    ''' 17.85714, any other unit by 1.7848), then the result is 3 × KH × 10^(7 − pH), so each pH
    ''' unit below 7 multiplies it by ten.
    ''' </summary>
    Private Sub CalculValeurs()
        ' Visible reports whether the control is really displayed, so nothing is computed while pH
        ' or KH is unchecked or the form is not yet shown.
        If txtPH.Visible AndAlso txtKH.Visible Then

            If cbxUnitKH.SelectedItem IsNot Nothing Then
                If cbxUnitKH.SelectedItem.ToString = ConstantesCommunes.DKH Then
                    ' Example in dKH: KH 4 at pH 7 gives 3 × 4 × 1 = 12, and at pH 6.5 gives 3 × 4
                    ' × 10^0.5 ≈ 37.95, shown with the "F" fixed-point format.
                    lblValeursCalculees.Text = String.Format(My.Resources.valeursCalculees, Environment.NewLine,
                                                         (3 * txtKH.Value * 10 ^ (7 - txtPH.Value)).ToString("F"))
                ElseIf cbxUnitKH.SelectedItem.ToString = ConstantesCommunes.MGL Then
                    ' Example in mg/L: KH 100 / 17.85714 = 5.6, so at pH 7 the result is 3 × 5.6 =
                    ' 16.80.
                    lblValeursCalculees.Text = String.Format(My.Resources.valeursCalculees, Environment.NewLine,
                                                         (3 * (CDbl(txtKH.Value) / 17.85714) * 10 ^ (7 - txtPH.Value)).ToString("F"))
                Else
                    ' Reached for TAC or any other unit: KH 7 / 1.7848 ≈ 3.922, so at pH 7 the
                    ' result is about 11.77.
                    lblValeursCalculees.Text = String.Format(My.Resources.valeursCalculees, Environment.NewLine,
                                                         (3 * ((CDbl(txtKH.Value) / 1.7848)) * 10 ^ (7 - txtPH.Value)).ToString("F"))
                End If

            End If

            ' The label is shown even when no KH unit is selected, in which case it keeps its
            ' previous text.
            lblValeursCalculees.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Unchecking pH or KH hides the derived value, since CalculValeurs only updates and shows it
    ''' while both inputs are visible.
    ''' </summary>
    Private Sub PH_CheckedChanged(sender As Object, e As EventArgs) Handles PH.CheckedChanged
        If PH.Checked Then
            txtPH.Visible = True
        Else
            txtPH.Visible = False
            lblValeursCalculees.Visible = False
        End If
        CalculValeurs()

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    ''' <summary>
    ''' GH hides its unit list along with its value; the selection is kept and reused when the box
    ''' is checked again, while a save with the box unchecked writes null for both.
    ''' </summary>
    Private Sub GH_CheckedChanged(sender As Object, e As EventArgs) Handles GH.CheckedChanged
        If GH.Checked Then
            txtGH.Visible = True
            cbxUnitGH.Visible = True
        Else
            txtGH.Visible = False
            cbxUnitGH.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    Private Sub KH_CheckedChanged(sender As Object, e As EventArgs) Handles KH.CheckedChanged
        If KH.Checked Then
            txtKH.Visible = True
            cbxUnitKH.Visible = True
        Else
            txtKH.Visible = False
            cbxUnitKH.Visible = False
            lblValeursCalculees.Visible = False
        End If

        CalculValeurs()

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    ''' <summary>
    ''' The single-value parameters from here on share one pattern: the checkbox shows or hides the
    ''' input and its unit label, then Design re-checks the save button.
    ''' </summary>
    Private Sub NH3_CheckedChanged(sender As Object, e As EventArgs) Handles NH3.CheckedChanged
        If NH3.Checked Then
            txtNH3.Visible = True
            lblUniteNH3.Visible = True
        Else
            txtNH3.Visible = False
            lblUniteNH3.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    Private Sub NO2_CheckedChanged(sender As Object, e As EventArgs) Handles NO2.CheckedChanged
        If NO2.Checked Then
            txtNO2.Visible = True
            lblUniteNO2.Visible = True
        Else
            txtNO2.Visible = False
            lblUniteNO2.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    Private Sub NO3_CheckedChanged(sender As Object, e As EventArgs) Handles NO3.CheckedChanged
        If NO3.Checked Then
            txtNO3.Visible = True
            lblUniteNO3.Visible = True
        Else
            txtNO3.Visible = False
            lblUniteNO3.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    Private Sub O2_CheckedChanged(sender As Object, e As EventArgs) Handles O2.CheckedChanged
        If O2.Checked Then
            txtO2.Visible = True
            lblUniteO2.Visible = True
        Else
            txtO2.Visible = False
            lblUniteO2.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    Private Sub CO2_CheckedChanged(sender As Object, e As EventArgs) Handles CO2.CheckedChanged
        If CO2.Checked Then
            txtCO2.Visible = True
            lblUniteCO2.Visible = True
        Else
            txtCO2.Visible = False
            lblUniteCO2.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    Private Sub Fe_CheckedChanged(sender As Object, e As EventArgs) Handles Fe.CheckedChanged
        If Fe.Checked Then
            txtFe.Visible = True
            lblUniteFe.Visible = True
        Else
            txtFe.Visible = False
            lblUniteFe.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    Private Sub PO4_CheckedChanged(sender As Object, e As EventArgs) Handles PO4.CheckedChanged
        If PO4.Checked Then
            txtPO4.Visible = True
            lblUnitePO4.Visible = True
        Else
            txtPO4.Visible = False
            lblUnitePO4.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    Private Sub Magnesium_CheckedChanged(sender As Object, e As EventArgs) Handles magnesium.CheckedChanged
        If magnesium.Checked Then
            txtMagnesium.Visible = True
            lblUniteMagnesium.Visible = True
        Else
            txtMagnesium.Visible = False
            lblUniteMagnesium.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    Private Sub Potassium_CheckedChanged(sender As Object, e As EventArgs) Handles potassium.CheckedChanged
        If potassium.Checked Then
            txtPotassium.Visible = True
            lblUnitePotassium.Visible = True
        Else
            txtPotassium.Visible = False
            lblUnitePotassium.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    Private Sub Silicate_CheckedChanged(sender As Object, e As EventArgs) Handles silicate.CheckedChanged
        If silicate.Checked Then
            txtSilicate.Visible = True
            lblUniteSilicate.Visible = True
        Else
            txtSilicate.Visible = False
            lblUniteSilicate.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    Private Sub Chlore_CheckedChanged(sender As Object, e As EventArgs) Handles chlore.CheckedChanged
        If chlore.Checked Then
            txtChlore.Visible = True
            lblUniteChlore.Visible = True
        Else
            txtChlore.Visible = False
            lblUniteChlore.Visible = False

        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub
    Private Sub Cuivre_CheckedChanged(sender As Object, e As EventArgs) Handles cuivre.CheckedChanged
        If cuivre.Checked Then
            txtCuivre.Visible = True
            lblUniteCuivre.Visible = True
        Else
            txtCuivre.Visible = False
            lblUniteCuivre.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    ''' <summary>
    ''' Conductivity uses its own unit label, set to µS/cm in ChangeAqua.
    ''' </summary>
    Private Sub Conductivite_CheckedChanged(sender As Object, e As EventArgs) Handles conductivite.CheckedChanged
        If conductivite.Checked Then
            txtConductivite.Visible = True
            lblUniteConductivite.Visible = True
        Else
            txtConductivite.Visible = False
            lblUniteConductivite.Visible = False
        End If

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    ''' <summary>
    ''' Checks or unchecks all sixteen parameter boxes; each assignment that changes a box raises
    ''' that box's CheckedChanged handler, so inputs are shown or hidden and Design runs once per
    ''' change.
    ''' </summary>
    Private Sub ChkToutCocher_CheckedChanged(sender As Object, e As EventArgs) Handles chkToutCocher.CheckedChanged
        If chkToutCocher.Checked Then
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
            magnesium.Checked = True
            silicate.Checked = True
            chlore.Checked = True
            potassium.Checked = True
        Else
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
            magnesium.Checked = False
            potassium.Checked = False
            silicate.Checked = False
            chlore.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Required by IFormBase; this form gives it no body.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData

    End Sub

    ''' <summary>
    ''' Sets the fixed layout (group height, positions of the comment editor and buttons, form
    ''' height) and turns on magnesium, silicate, chlorine and potassium. Checking these boxes
    ''' raises their CheckedChanged handlers, which show the matching inputs and call Design.
    ''' </summary>
    Private Sub ChangeAqua()
        AlimTooltip(typeAqua)
        lblUniteConductivite.Text = "µS/cm"

        GroupBox1.Height = 370

        lblCommentaires.Top = 394
        UcCommentaires.Top = 391

        btnEnregistrer.Top = 466
        btnQuitter.Top = 466

        Me.Height = 565
        magnesium.Visible = True
        magnesium.Checked = True
        lblUniteMagnesium.Visible = True
        txtMagnesium.Visible = True
        ' Magnesium gets a 0-30 range with step 1 before any stored value is loaded, so
        ' AlimChampsAvecDataRow range-checks magnesium against these bounds.
        txtMagnesium.Minimum = 0
        txtMagnesium.Maximum = 30
        txtMagnesium.Increment = 1

        silicate.Visible = True
        silicate.Checked = True
        lblUniteSilicate.Visible = True

        chlore.Visible = True
        chlore.Checked = True
        lblUniteChlore.Visible = True

        potassium.Visible = True
        potassium.Checked = True
        lblUnitePotassium.Visible = True

    End Sub

    ''' <summary>
    ''' Rebuilds every tooltip; the GH and KH texts depend on the selected unit, so the unit
    ''' handlers call this again after each change, and no selection is treated like dGH and dKH.
    ''' </summary>
    Private Sub AlimTooltip(type As String)
        ToolTip1.SetToolTip(txtPH, "La valeur de pH indique l'acidité de l'eau" & vbCrLf &
            "plus le pH est élevé, moins l'eau contient d'acide et plus la quantité de bases" & vbCrLf &
            "(capables de neutraliser les acides) est importante." & vbCrLf &
            "A l'inverse, plus le pH est faible, plus l'eau est acide." & vbCrLf & vbCrLf &
            "Bacs classiques : pH compris entre 6,5 et 7,5" & vbCrLf &
            "Bassins : pH compris entre 7,5 et 8,5" & vbCrLf &
            "Aquariums d'eau des lacs de Malawi et de Tanganyika : pH compris entre 7,5 et 8,5")

        ' A GH unit that is neither dGH nor mg/L, such as TH, gets the TH text in the last branch.
        If cbxUnitGH.SelectedItem Is Nothing OrElse cbxUnitGH.SelectedItem.ToString = ConstantesCommunes.DGH Then
            ToolTip1.SetToolTip(txtGH, "En aquarium, la dureté totale doit être comprise entre 5 et 20°dGH" & vbCrLf &
                                "Pour les bassins de jardins au moins entre 8 et 10°dGH")
        ElseIf cbxUnitGH.SelectedItem Is Nothing OrElse cbxUnitGH.SelectedItem.ToString = ConstantesCommunes.MGL Then
            ToolTip1.SetToolTip(txtGH, "En aquarium, la dureté totale doit être comprise entre 90 et 350 mg/L" & vbCrLf &
                                "Pour les bassins de jardins au moins entre 140 et 180 mg/L")
        Else
            ToolTip1.SetToolTip(txtGH, "En aquarium, la dureté totale doit être comprise entre 9 et 35 TH" & vbCrLf &
                                "Pour les bassins de jardins au moins entre 14 et 18 TH")
        End If

        If cbxUnitKH.SelectedItem Is Nothing OrElse cbxUnitKH.SelectedItem.ToString = ConstantesCommunes.DKH Then
            ToolTip1.SetToolTip(txtKH, "Valeur recommandée : 4-8 °dKH" & vbCrLf & vbCrLf &
            "Le KH est l'un des paramètres les plus importants de l'eau des aquariums." & vbCrLf &
            "Le KH stabilise le pH et empêche ainsi la chute redoutée du pH, ainsi qu'une" & vbCrLf &
            "élévation soudaine et importante du pH qui s'avère tout aussi dangereuse")
        ElseIf cbxUnitKH.SelectedItem Is Nothing OrElse cbxUnitKH.SelectedItem.ToString = ConstantesCommunes.MGL Then
            ToolTip1.SetToolTip(txtKH, "Valeur recommandée : 70-150 mg/L" & vbCrLf & vbCrLf &
            "Le KH est l'un des paramètres les plus importants de l'eau des aquariums." & vbCrLf &
            "Le KH stabilise le pH et empêche ainsi la chute redoutée du pH, ainsi qu'une" & vbCrLf &
            "élévation soudaine et importante du pH qui s'avère tout aussi dangereuse")
        Else
            ToolTip1.SetToolTip(txtKH, "Valeur recommandée : 7-15 TAC" & vbCrLf & vbCrLf &
            "Le KH est l'un des paramètres les plus importants de l'eau des aquariums." & vbCrLf &
            "Le KH stabilise le pH et empêche ainsi la chute redoutée du pH, ainsi qu'une" & vbCrLf &
            "élévation soudaine et importante du pH qui s'avère tout aussi dangereuse")
        End If

        ToolTip1.SetToolTip(txtNH3, "Selon le pH, l'ion d'ammonium NH4+ peut se transformer en ammoniaque (NH3) toxique pour les poissons." & vbCrLf &
        "L'ammonium et le nitrite ne doivent normalement pas dépasser une concentration de 0,2 mg/L")

        ToolTip1.SetToolTip(txtO2, "Teneur en oxygène recommandée : 8 mg/L à 25° C" & vbCrLf &
            "Plus la température est froide, plus ces valeurs sont élevées.")

        ToolTip1.SetToolTip(txtCO2, "Le taux de CO2 optimal en aquarium est de 20-25 mg/L")

        ToolTip1.SetToolTip(txtFe, "Valeur maximale recommandée : 0,05-0,2 mg/L de fer")

        ToolTip1.SetToolTip(txtCuivre, "Pour les bactéries filtrantes, il faut par exemple s'attendre à des dommages à long terme à partir de 0,03 mg/L" & vbCrLf &
                            "Selon leur espèce, les algues peuvent être affectées lorsque la teneur en cuivre est comprise entre 0,1 et 10 mg/L")

        ToolTip1.SetToolTip(txtSilicate, "Permet d'identifier la cause de l'apparition des diatomées qui poussent en " & vbCrLf &
                            "cas d'élévation de la concentration en acide silicique (silicates) dans l'eau" & vbCrLf & vbCrLf &
                            "Valeurs Recommandées :" & vbCrLf &
                            "Valeur maximum : 0,4 mg/L" & vbCrLf &
                            "Valeur optimale : < 0,2 mg/L")

        ToolTip1.SetToolTip(txtNO2, "Valeur maximale recommandée : 0,1 mg/l de nitrite")

        ToolTip1.SetToolTip(txtNO3, "Valeur maximale recommandée : 50 mg/L de nitrate")

        ToolTip1.SetToolTip(txtPO4, "Valeur maximale recommandée : 1 mg/L " & vbCrLf &
                            "Indique la teneur en phosphates qui, avec les nitrates, sont responsables de la multiplication indésirable des algues")

        ToolTip1.SetToolTip(txtConductivite, "de 10 à 2000 µS/cm" & vbCrLf & vbCrLf &
                            "Pour les discus :" & vbCrLf &
                            "de 80 à 150µs (pour le reproduction)" & vbCrLf &
                            "de 200 à 250µs (pour des discus adultes)" & vbCrLf &
                            "de 350 à 400µs (pour des sub-adultes)")

        ToolTip1.SetToolTip(txtChlore, "Souvent présent dans l'eau du robinet utilisée lors des changements d'eau." & vbCrLf &
                            "Il est indispensable de vérifier régulièrement la teneur en chlore de l'aquarium." & vbCrLf &
                            "Le taux doit être à zéro. Le chlore irrite et brûle les branchies, entraînant l'asphyxie des poissons.")
        ToolTip1.SetToolTip(txtMagnesium, "Le magnésium forme avec le calcium la dureté totale de l’eau." & vbCrLf &
                            "À côté du potassium, le magnésium est l’un des macro-éléments nécessaires aux plantes pour une croissance saine et vigoureuse." & vbCrLf &
                            "Une carence en magnésium est similaire à une carence en fer. Des décolorations jaunâtres (chloroses) apparaissent entre les nervures des feuilles." & vbCrLf & vbCrLf &
                            "Valeurs Recommandées :" & vbCrLf &
                            "Valeur optimale : entre 5 et 10 mg/L")
        ToolTip1.SetToolTip(txtPotassium, "Le potassium est un nutriment essentiel pour les plantes qui est consommé rapidement." & vbCrLf &
                            "Une carence en potassium est synonyme d'une croissance végétale stagnante et l’apparition de trous dans les feuilles." & vbCrLf &
                            "Un excès de potassium entraine des algues filamenteuses vertes." & vbCrLf & vbCrLf &
                            "Valeurs Recommandées :" & vbCrLf &
                            "Valeur de base : entre 5 et 10 mg/L" & vbCrLf &
                            "Valeur pour un aquarium fortement éclairé : entre 10 et 20 mg/L")
    End Sub

    ''' <summary>
    ''' Sets txtGH's bounds and step for the chosen unit without converting the number already
    ''' entered; if the new Maximum is below the current Value, NumericUpDown lowers the Value to
    ''' it. Example: 300 entered in mg/L becomes 50 after switching to dGH.
    ''' </summary>
    Private Sub CbxUnitGH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxUnitGH.SelectedIndexChanged
        Select Case cbxUnitGH.SelectedItem.ToString
            Case ConstantesCommunes.DGH
                txtGH.Minimum = 0
                txtGH.Maximum = 50
                txtGH.Increment = 1

            Case ConstantesCommunes.MGL
                txtGH.Minimum = 0
                txtGH.Maximum = 900
                txtGH.Increment = 50

            Case ConstantesCommunes.TH
                txtGH.Minimum = 0
                txtGH.Maximum = 90
                txtGH.Increment = 5
        End Select

        AlimTooltip(typeAqua)

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

    ''' <summary>
    ''' KH ranges: dKH 0-25 step 1, mg/L 0-450 step 50, TAC 0-45 step 5; the derived value is then
    ''' recomputed with the new unit's divisor, and the tooltips and save button are refreshed.
    ''' </summary>
    Private Sub CbxUnitKH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxUnitKH.SelectedIndexChanged
        Select Case cbxUnitKH.SelectedItem.ToString
            Case ConstantesCommunes.DKH
                txtKH.Minimum = 0
                txtKH.Maximum = 25
                txtKH.Increment = 1

            Case ConstantesCommunes.MGL
                txtKH.Minimum = 0
                txtKH.Maximum = 450
                txtKH.Increment = 50

            Case ConstantesCommunes.TAC
                txtKH.Minimum = 0
                txtKH.Maximum = 45
                txtKH.Increment = 5
        End Select

        ' Errors from CalculValeurs are ignored here so that a unit change always reaches
        ' AlimTooltip and Design.
        Try
            CalculValeurs()
        Catch ex As Exception

        End Try

        AlimTooltip(typeAqua)

        Design(ConstantesCommunes.EventType.ControlDesign)
    End Sub

End Class
