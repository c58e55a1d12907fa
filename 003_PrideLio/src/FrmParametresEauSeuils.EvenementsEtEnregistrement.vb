Option Explicit On
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common.FonctionsCommunes

Partial Public Class FrmParametresEauSeuils
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Pressing F1 anywhere on the form lands here and passes the wiki page name for water analyses
    ''' to ExecuteShellWiki, with an empty second argument; the event is not marked handled here.
    ''' </summary>
    Private Sub FrmParametresEauSeuils_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Call ExecuteShellWiki("Analyses_de_l'eau", String.Empty)
    End Sub

    ''' <summary>
    ''' Load order matters: the unit lists are filled, the tank list is bound and the tank selected
    ''' (which sets inputNumIdAqua and eauDeMer and shows or hides the sea or fresh controls), then
    ''' limits are loaded or defaulted, labels set, and Save disabled last. Many of these steps
    ''' raise handlers that call Design, so Save only ends disabled because the last line runs after
    ''' all of them.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clearing first keeps a second run of Load from adding the three units again.
        cbxUnitGH.Items.Clear()
        ' Filled before the defaults below so UNIT_GH and UNIT_KH can be selected; SelectedItem
        ' only takes a value already in Items.
        cbxUnitGH.Items.Add(DGH)
        cbxUnitGH.Items.Add(TH)
        cbxUnitGH.Items.Add(MGL)
        ' The KH list holds the same MGL constant as the GH list, so MGL appears as a case in both
        ' unit handlers.
        cbxUnitKH.Items.Clear()
        cbxUnitKH.Items.Add(DKH)
        cbxUnitKH.Items.Add(TAC)
        cbxUnitKH.Items.Add(MGL)
        ' Set before DataSource so the list shows nom and returns numIdAqua from the moment it is
        ' bound.
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        ' The handler is detached while the list is bound, so filling the list does not run it for
        ' whichever row binding selects first. It is reattached before the intended tank is
        ' selected.
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf CbxAquarium_SelectedIndexChanged
        ' Only tanks whose statut is 'Actif' are offered, ordered by nom. The list is a snapshot
        ' of the matching rows, so a tank added or deactivated later shows up only when Load runs
        ' again.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom" & " ASC")
        ' From here on, every selection change, including the two assignments below, runs
        ' CbxAquarium_SelectedIndexChanged.
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf CbxAquarium_SelectedIndexChanged
        ' Setting a value that no row carries first clears the selection. The next assignment is
        ' then a real change and raises SelectedIndexChanged, even when that tank is already the
        ' first row.
        cbxAquarium.SelectedValue = String.Empty
        ' CInt makes the value an Integer before it is looked up among the numIdAqua values.
        cbxAquarium.SelectedValue = CInt(inputNumIdAqua)

        ' When the selection above found the tank, its handler has already rewritten
        ' inputNumIdAqua from the list value, so this lookup and the later save use the same tank.
        ' LectureDonnees is given the threshold table, the column to match and the tank id; a
        ' result of Nothing means the tank has no threshold row yet.
        Dim ligne As DataRow = LectureDonnees(mainForm.Bdd1.ParametreEauSeuils, "numIdAqua", inputNumIdAqua)
        If Not ligne Is Nothing Then
            ' An existing row fills every field from the stored limits, units and statuses instead
            ' of the defaults below.
            Call AlimChampsAvecDataRow(ligne)
        Else
            ' Selecting a unit raises CbxUnitGH_SelectedIndexChanged, which sets the maximum and
            ' step of both GH boxes before any value is typed.
            cbxUnitGH.SelectedItem = UNIT_GH
            ' Same for KH through CbxUnitKH_SelectedIndexChanged.
            cbxUnitKH.SelectedItem = UNIT_KH
            ' Checking then unchecking forces CheckedChanged to run with Checked False, so every
            ' measurement box starts unchecked whatever its designer state. A single False
            ' assignment would not raise the event when the box is already unchecked.
            chkToutCocher.Checked = True
            ' The True assignment checks all 25 boxes, so this False assignment changes every one
            ' of them. Each box's own CheckedChanged handler therefore runs and disables its Min
            ' and Max fields, and for GH and KH the unit list as well. A box left unchecked by the
            ' designer would otherwise never raise its handler and its fields would stay enabled.
            chkToutCocher.Checked = False
        End If

        ' Fixed unit labels; only GH and KH have a selectable unit, and that unit is stored with
        ' the row.
        lblUniteO2.Text = UNIT_AUTRES
        ' Units are the same constant for every measure except GH and KH, including labels of
        ' measures that the tank type hides.
        lblUniteCO2.Text = UNIT_AUTRES
        lblUniteFe.Text = UNIT_AUTRES
        lblUniteCuivre.Text = UNIT_AUTRES
        lblUniteChlore.Text = UNIT_AUTRES
        lblUniteCalcium.Text = UNIT_AUTRES
        lblUniteIode.Text = UNIT_AUTRES
        lblUniteNH3.Text = UNIT_AUTRES
        lblUniteNO2.Text = UNIT_AUTRES
        lblUniteNO3.Text = UNIT_AUTRES
        lblUnitePO4.Text = UNIT_AUTRES
        lblUniteSilicate.Text = UNIT_AUTRES
        lblUnitePotassium.Text = UNIT_AUTRES
        lblUniteMagnesium.Text = UNIT_AUTRES
        lblUniteStrontium.Text = UNIT_AUTRES
        lblUniteBore.Text = UNIT_AUTRES

        ' The form is shown before Design and the Save disable, so it opens already in its final
        ' state.
        Me.Visible = True
        ' Every handler below also calls Design, so any later edit of a value, checkbox, unit or
        ' tank enables Save again. The handlers raised during this Load run before this call and
        ' the line after it, which is why Save still opens disabled.
        Call Design(ConstantesCommunes.EventType.LOAD)
        ' Design enables Save unconditionally, so this line has to come after it for the form to
        ' open with Save disabled.
        btnEnregistrer.Enabled = False

    End Sub
    ''' <summary>
    ''' The event argument is not read; every call enables Save.
    ''' </summary>
    Private Sub Design(ByVal evenenement As EventType)

        '    Enable du bouton enregistrer
        '    --------------------------------------------------
        btnEnregistrer.Enabled = True

    End Sub

    ''' <summary>
    ''' Required by IFormBase; a refresh has no effect on this form.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData

    End Sub

    ''' <summary>
    ''' Sets all 25 boxes, including those of the other water type. AlimDataRowAvecChamps ignores
    ''' boxes that do not apply to the tank type, so they have no effect on what is saved.
    ''' </summary>
    Private Sub ChkToutCocher_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkToutCocher.CheckedChanged
        ' Each assignment raises that box's CheckedChanged only when its state actually changes;
        ' that handler then sets the Enabled state of the matching fields and calls Design, so
        ' toggling this box enables Save.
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
            alcalin.Checked = True
            densite.Checked = True
            salinite.Checked = True
            calcium.Checked = True
            magnesium.Checked = True
            potassium.Checked = True
            silicate.Checked = True
            Strontium.Checked = True
            Iode.Checked = True
            Bore.Checked = True
            Redox.Checked = True
            chlore.Checked = True
        Else
            ' Unchecked boxes keep their Min and Max values on screen; only their Enabled state
            ' changes through the per-box handlers.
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
            alcalin.Checked = False
            densite.Checked = False
            salinite.Checked = False
            calcium.Checked = False
            magnesium.Checked = False
            potassium.Checked = False
            silicate.Checked = False
            Strontium.Checked = False
            Iode.Checked = False
            Bore.Checked = False
            Redox.Checked = False
            chlore.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Save path: look up the threshold row for the selected tank, insert a new row or update the
    ''' existing one from the form fields, then write the store.
    ''' </summary>
    Private Sub BtnEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click

        ' Save stays disabled after a click; nothing in this method enables it again.
        btnEnregistrer.Enabled = False
        ' With no tank selected nothing is inserted or updated, but the store is still written
        ' below.
        If Not cbxAquarium.SelectedValue Is Nothing Then
            ' The filter is built by concatenation, e.g. tank 12 gives "numIdAqua=12", compared
            ' against the numeric column. The tank chosen here and the inputNumIdAqua written into
            ' the row by AlimDataRowAvecChamps agree because CbxAquarium_SelectedIndexChanged
            ' copies the selection into inputNumIdAqua on every change.
            Dim dataRows() As DataRow = mainForm.Bdd1.ParametreEauSeuils.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString)

            ' Only the first row matching the tank is ever updated; with no match a new row is
            ' added.
            If dataRows.Length = 0 Then '   Aq pas encore dans la table => insertion
                ' NewRow gives a row with the table's columns that is not in the table until
                ' Rows.Add, so all its values are set before the table's constraints are checked.
                Dim ligne As DataRow = mainForm.Bdd1.ParametreEauSeuils.NewRow
                Call AlimDataRowAvecChamps(ligne)
                Try
                    ' Rows.Add raises when a table constraint is broken, for example a duplicate
                    ' key or a null in a column that does not allow nulls; that is the case
                    ' reported by the Catch below.
                    Call mainForm.Bdd1.ParametreEauSeuils.Rows.Add(ligne)
                Catch ex As Exception
                    ' A failed add is only reported, and the store is still written afterwards.
                    Call MsgBox(ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try
            Else '  Aq déjà insérée => MAJ

                ' The row is fetched again by its numIdParametreEauSeuil, taken from the first
                ' match.
                Dim ligne As DataRow = LectureDonnees(mainForm.Bdd1.ParametreEauSeuils, "numIdParametreEauSeuil", dataRows(0)("numIdParametreEauSeuil").ToString)
                ' BeginEdit holds the new values as proposed values and suspends row events until
                ' EndEdit, so the many column writes below are committed together.
                ligne.BeginEdit()
                Call AlimDataRowAvecChamps(ligne)
                ' EndEdit validates and commits the proposed values; an exception here is not
                ' caught by this method.
                ligne.EndEdit()
                ' AcceptChanges commits the edit in the table and sets the row state back to
                ' Unchanged.
                ligne.AcceptChanges()
            End If

        End If
        ' Runs after the insert or update on every path, so whatever the table now holds is what
        ' gets written.
        Call EnregistrerBaseDeDonnees()

    End Sub

    ''' <summary>
    ''' Writes Min, Max and Statut for every measurement on each call. An unchecked or
    ''' non-applicable measurement always gets null limits and "Inactif". GH and KH also store the
    ''' chosen unit, or null when unchecked.
    ''' </summary>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)

        ' The tank id always comes from inputNumIdAqua, not from the tank chosen in cbxAquarium.
        dr("numIdAqua") = inputNumIdAqua

        'temp
        If temp.Checked Then
            ' Limits are copied from the numeric boxes exactly as shown; nothing in this method
            ' compares Min with Max, so a Min above Max is stored as entered.
            dr("tempMin") = txtTempMin.Value
            dr("tempMax") = txtTempMax.Value
            dr("tempStatut") = "Actif"
        Else
            ' DBNull.Value is the null a DataRow column accepts; the Statut column carries the on
            ' or off state, not the limits.
            dr("tempMin") = DBNull.Value
            dr("tempMax") = DBNull.Value
            dr("tempStatut") = "Inactif"
        End If

        'pH
        If PH.Checked Then
            dr("PHMin") = txtPHMin.Value
            dr("PHMax") = txtPHMax.Value
            dr("PHStatut") = "Actif"
        Else
            dr("PHMin") = DBNull.Value
            dr("PHMax") = DBNull.Value
            dr("PHStatut") = "Inactif"
        End If

        'GH
        If GH.Checked Then
            dr("GHMin") = txtGHMin.Value
            dr("GHMax") = txtGHMax.Value
            ' Stores the selected unit item, one of the DGH, TH and MGL constants placed in the
            ' list by Form_Load, so a stored unit always matches one of the list entries.
            dr("unitGH") = cbxUnitGH.SelectedItem
            dr("GHStatut") = "Actif"
        Else
            dr("GHMin") = DBNull.Value
            dr("GHMax") = DBNull.Value
            dr("unitGH") = DBNull.Value
            dr("GHStatut") = "Inactif"
        End If

        'KH
        If KH.Checked Then
            dr("KHMin") = txtKHMin.Value
            dr("KHMax") = txtKHMax.Value
            ' Same for KH, one of DKH, TAC and MGL.
            dr("unitKH") = cbxUnitKH.SelectedItem
            dr("KHStatut") = "Actif"
        Else
            dr("KHMin") = DBNull.Value
            dr("KHMax") = DBNull.Value
            dr("unitKH") = DBNull.Value
            dr("KHStatut") = "Inactif"
        End If

        'NH3
        If NH3.Checked Then
            dr("NH3Min") = txtNH3Min.Value
            dr("NH3Max") = txtNH3Max.Value
            dr("NH3Statut") = "Actif"
        Else
            dr("NH3Min") = DBNull.Value
            dr("NH3Max") = DBNull.Value
            dr("NH3Statut") = "Inactif"
        End If

        'NO2
        If NO2.Checked Then
            dr("NO2Min") = txtNO2Min.Value
            dr("NO2Max") = txtNO2Max.Value
            dr("NO2Statut") = "Actif"
        Else
            dr("NO2Min") = DBNull.Value
            dr("NO2Max") = DBNull.Value
            dr("NO2Statut") = "Inactif"
        End If

        'NO3
        If NO3.Checked Then
            dr("NO3Min") = txtNO3Min.Value
            dr("NO3Max") = txtNO3Max.Value
            dr("NO3Statut") = "Actif"
        Else
            dr("NO3Min") = DBNull.Value
            dr("NO3Max") = DBNull.Value
            dr("NO3Statut") = "Inactif"
        End If

        'CO2
        If CO2.Checked Then
            dr("CO2Min") = txtCO2Min.Value
            dr("CO2Max") = txtCO2Max.Value
            dr("CO2Statut") = "Actif"
        Else
            dr("CO2Min") = DBNull.Value
            dr("CO2Max") = DBNull.Value
            dr("CO2Statut") = "Inactif"
        End If

        'Fe
        If Fe.Checked Then
            dr("FeMin") = txtFeMin.Value
            dr("FeMax") = txtFeMax.Value
            dr("FeStatut") = "Actif"
        Else
            dr("FeMin") = DBNull.Value
            dr("FeMax") = DBNull.Value
            dr("FeStatut") = "Inactif"
        End If

        'PO4
        If PO4.Checked Then
            dr("PO4Min") = txtPO4Min.Value
            dr("PO4Max") = txtPO4Max.Value
            dr("PO4Statut") = "Actif"
        Else
            dr("PO4Min") = DBNull.Value
            dr("PO4Max") = DBNull.Value
            dr("PO4Statut") = "Inactif"
        End If

        'O2
        If O2.Checked Then
            dr("O2Min") = txtO2Min.Value
            dr("O2Max") = txtO2Max.Value
            dr("O2Statut") = "Actif"
        Else
            dr("O2Min") = DBNull.Value
            dr("O2Max") = DBNull.Value
            dr("O2Statut") = "Inactif"
        End If

        'cuivre
        If cuivre.Checked Then
            dr("CuivreMin") = txtCuivreMin.Value
            dr("CuivreMax") = txtCuivreMax.Value
            dr("CuivreStatut") = "Actif"
        Else
            dr("CuivreMin") = DBNull.Value
            dr("CuivreMax") = DBNull.Value
            dr("CuivreStatut") = "Inactif"
        End If

        'conductivite
        If conductivite.Checked Then
            dr("ConductiviteMin") = txtConductiviteMin.Value
            dr("ConductiviteMax") = txtConductiviteMax.Value
            dr("ConductiviteStatut") = "Actif"
        Else
            dr("ConductiviteMin") = DBNull.Value
            dr("ConductiviteMax") = DBNull.Value
            dr("ConductiviteStatut") = "Inactif"
        End If

        'silicate
        If silicate.Checked Then
            dr("SilicateMin") = txtSilicateMin.Value
            dr("SilicateMax") = txtSilicateMax.Value
            dr("SilicateStatut") = "Actif"
        Else
            dr("SilicateMin") = DBNull.Value
            dr("SilicateMax") = DBNull.Value
            dr("SilicateStatut") = "Inactif"
        End If

        ' Only the sea-water type gets density, salinity, calcium, alkalinity, strontium, iodine
        ' and boron. Every other type gets chlorine and potassium instead. Magnesium and redox are
        ' handled in both branches. The lookup expects the tank row to exist, since an empty
        ' Select result throws IndexOutOfRangeException.
        If mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0)("type").ToString = TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then

            'densite
            If densite.Checked Then
                ' This branch is taken when the tank row's type text equals the sea-water type
                ' name, the same test that sets eauDeMer when the tank is selected, so the boxes
                ' read here are the ones the form shows for that tank.
                dr("DensiteMin") = txtDensiteMin.Value
                dr("DensiteMax") = txtDensiteMax.Value
                dr("DensiteStatut") = "Actif"
            Else
                dr("DensiteMin") = DBNull.Value
                dr("DensiteMax") = DBNull.Value
                dr("DensiteStatut") = "Inactif"
            End If

            'salinite
            If salinite.Checked Then
                dr("SaliniteMin") = txtSaliniteMin.Value
                dr("SaliniteMax") = txtSaliniteMax.Value
                dr("SaliniteStatut") = "Actif"
            Else
                dr("SaliniteMin") = DBNull.Value
                dr("SaliniteMax") = DBNull.Value
                dr("SaliniteStatut") = "Inactif"
            End If

            'calcium
            If calcium.Checked Then
                dr("CalciumMin") = txtCalciumMin.Value
                dr("CalciumMax") = txtCalciumMax.Value
                dr("CalciumStatut") = "Actif"
            Else
                dr("CalciumMin") = DBNull.Value
                dr("CalciumMax") = DBNull.Value
                dr("CalciumStatut") = "Inactif"
            End If

            'alcalin
            If alcalin.Checked Then
                dr("AlcalinMin") = txtAlcalinMin.Value
                dr("AlcalinMax") = txtAlcalinMax.Value
                dr("AlcalinStatut") = "Actif"
            Else
                dr("AlcalinMin") = DBNull.Value
                dr("AlcalinMax") = DBNull.Value
                dr("AlcalinStatut") = "Inactif"
            End If

            'magnesium
            If magnesium.Checked Then
                ' The magnesium and redox blocks are repeated word for word in the Else branch; a
                ' change to how either is saved has to be made in both places.
                dr("MagnesiumMin") = txtMagnesiumMin.Value
                dr("MagnesiumMax") = txtMagnesiumMax.Value
                dr("MagnesiumStatut") = "Actif"
            Else
                dr("MagnesiumMin") = DBNull.Value
                dr("MagnesiumMax") = DBNull.Value
                dr("MagnesiumStatut") = "Inactif"
            End If

            'Strontium
            If Strontium.Checked Then
                dr("StrontiumMin") = txtStrontiumMin.Value
                dr("StrontiumMax") = txtStrontiumMax.Value
                dr("StrontiumStatut") = "Actif"
            Else
                dr("StrontiumMin") = DBNull.Value
                dr("StrontiumMax") = DBNull.Value
                dr("StrontiumStatut") = "Inactif"
            End If

            'Iode
            If Iode.Checked Then
                dr("IodeMin") = txtIodeMin.Value
                dr("IodeMax") = txtIodeMax.Value
                dr("IodeStatut") = "Actif"
            Else
                dr("IodeMin") = DBNull.Value
                dr("IodeMax") = DBNull.Value
                dr("IodeStatut") = "Inactif"
            End If

            'Bore
            If Bore.Checked Then
                dr("BoreMin") = txtBoreMin.Value
                dr("BoreMax") = txtBoreMax.Value
                dr("BoreStatut") = "Actif"
            Else
                dr("BoreMin") = DBNull.Value
                dr("BoreMax") = DBNull.Value
                dr("BoreStatut") = "Inactif"
            End If

            'Redox
            If Redox.Checked Then
                ' Same redox code as in the other branch.
                dr("RedoxMin") = txtRedoxMin.Value
                dr("RedoxMax") = txtRedoxMax.Value
                dr("RedoxStatut") = "Actif"
            Else
                dr("RedoxMin") = DBNull.Value
                dr("RedoxMax") = DBNull.Value
                dr("RedoxStatut") = "Inactif"
            End If

            'chlore
            dr("ChloreMin") = DBNull.Value
            ' Measures not tracked for sea water are always written as null and Inactif, so saving
            ' replaces any limits stored earlier for them.
            dr("ChloreMax") = DBNull.Value
            dr("ChloreStatut") = "Inactif"

            'potassium
            dr("PotassiumMin") = DBNull.Value
            dr("PotassiumMax") = DBNull.Value
            dr("PotassiumStatut") = "Inactif"

        Else

            'chlore
            If chlore.Checked Then
                ' Chlorine is read from its box only in this branch; for a sea tank its box is
                ' hidden and its value is replaced by null.
                dr("ChloreMin") = txtChloreMin.Value
                dr("ChloreMax") = txtChloreMax.Value
                dr("ChloreStatut") = "Actif"
            Else
                dr("ChloreMin") = DBNull.Value
                dr("ChloreMax") = DBNull.Value
                dr("ChloreStatut") = "Inactif"
            End If

            'densite
            dr("DensiteMin") = DBNull.Value
            ' Measures not tracked for this type are always written as null and Inactif, so saving
            ' replaces any limits stored earlier for them.
            dr("DensiteMax") = DBNull.Value
            dr("DensiteStatut") = "Inactif"

            'salinite
            dr("SaliniteMin") = DBNull.Value
            dr("SaliniteMax") = DBNull.Value
            dr("SaliniteStatut") = "Inactif"

            'calcium
            dr("CalciumMin") = DBNull.Value
            dr("CalciumMax") = DBNull.Value
            dr("CalciumStatut") = "Inactif"

            'alcalin
            dr("AlcalinMin") = DBNull.Value
            dr("AlcalinMax") = DBNull.Value
            dr("AlcalinStatut") = "Inactif"

            'magnesium
            If magnesium.Checked Then
                ' Identical to the sea branch's magnesium block.
                dr("MagnesiumMin") = txtMagnesiumMin.Value
                dr("MagnesiumMax") = txtMagnesiumMax.Value
                dr("MagnesiumStatut") = "Actif"
            Else
                dr("MagnesiumMin") = DBNull.Value
                dr("MagnesiumMax") = DBNull.Value
                dr("MagnesiumStatut") = "Inactif"
            End If

            'potassium
            If potassium.Checked Then
                ' Potassium, like chlorine, is read only when the tank is not of the sea-water
                ' type.
                dr("PotassiumMin") = txtPotassiumMin.Value
                dr("PotassiumMax") = txtPotassiumMax.Value
                dr("PotassiumStatut") = "Actif"
            Else
                dr("PotassiumMin") = DBNull.Value
                dr("PotassiumMax") = DBNull.Value
                dr("PotassiumStatut") = "Inactif"
            End If

            'Strontium
            dr("StrontiumMin") = DBNull.Value
            dr("StrontiumMax") = DBNull.Value
            dr("StrontiumStatut") = "Inactif"

            'Iode
            dr("IodeMin") = DBNull.Value
            dr("IodeMax") = DBNull.Value
            dr("IodeStatut") = "Inactif"

            'Bore
            dr("BoreMin") = DBNull.Value
            dr("BoreMax") = DBNull.Value
            dr("BoreStatut") = "Inactif"

            'Redox
            If Redox.Checked Then
                ' Identical to the sea branch's redox block.
                dr("RedoxMin") = txtRedoxMin.Value
                dr("RedoxMax") = txtRedoxMax.Value
                dr("RedoxStatut") = "Actif"
            Else
                dr("RedoxMin") = DBNull.Value
                dr("RedoxMax") = DBNull.Value
                dr("RedoxStatut") = "Inactif"
            End If

        End If

    End Sub

    ''' <summary>
    ''' Attached in Form_Load rather than with Handles, so it does not run while the list is being
    ''' bound. It updates the shared fields inputNumIdAqua and eauDeMer that the save path reads.
    ''' Changing tank only changes which tank is saved to and which controls are visible; the limit
    ''' fields keep their current values.
    ''' </summary>
    Private Sub CbxAquarium_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With no selection, the tank, its water type and the rows shown stay as they were.
        If cbxAquarium.SelectedValue IsNot Nothing Then
            ' ToString of the bound value, e.g. tank 12 becomes "12", is the form in which the
            ' filters in this class use the id.
            inputNumIdAqua = cbxAquarium.SelectedValue.ToString
            ' The value comes from a row of the Aquarium table, so the lookup finds that row. A
            ' sea-water tank gives True: the 28 sea-only controls (7 measures with checkbox, two
            ' fields and a unit label) are shown and the 8 fresh-only controls hidden; any other
            ' type gives the reverse.
            eauDeMer = (mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0)("type").ToString = TypeAquaEnFrancais(My.Resources.aquaEauDeMer))
            ' Sea water only: alkalinity, density, salinity, calcium, strontium, iodine, boron.
            ' Fresh water only: chlorine and potassium.
            alcalin.Visible = eauDeMer
            txtAlcalinMin.Visible = eauDeMer
            txtAlcalinMax.Visible = eauDeMer
            lblUniteAlcalin.Visible = eauDeMer
            densite.Visible = eauDeMer
            txtDensiteMin.Visible = eauDeMer
            txtDensiteMax.Visible = eauDeMer
            lblUniteDensite.Visible = eauDeMer
            salinite.Visible = eauDeMer
            txtSaliniteMin.Visible = eauDeMer
            txtSaliniteMax.Visible = eauDeMer
            lblUniteSalinite.Visible = eauDeMer
            calcium.Visible = eauDeMer
            txtCalciumMin.Visible = eauDeMer
            txtCalciumMax.Visible = eauDeMer
            lblUniteCalcium.Visible = eauDeMer
            Strontium.Visible = eauDeMer
            txtStrontiumMin.Visible = eauDeMer
            txtStrontiumMax.Visible = eauDeMer
            lblUniteStrontium.Visible = eauDeMer
            Iode.Visible = eauDeMer
            txtIodeMin.Visible = eauDeMer
            txtIodeMax.Visible = eauDeMer
            lblUniteIode.Visible = eauDeMer
            Bore.Visible = eauDeMer
            txtBoreMin.Visible = eauDeMer
            txtBoreMax.Visible = eauDeMer
            lblUniteBore.Visible = eauDeMer
            ' The fresh-only controls use the negated flag, so exactly one of the two groups is
            ' visible for any selected tank.
            chlore.Visible = Not eauDeMer
            txtChloreMin.Visible = Not eauDeMer
            txtChloreMax.Visible = Not eauDeMer
            lblUniteChlore.Visible = Not eauDeMer
            potassium.Visible = Not eauDeMer
            txtPotassiumMin.Visible = Not eauDeMer
            txtPotassiumMax.Visible = Not eauDeMer
            lblUnitePotassium.Visible = Not eauDeMer
        End If
        ' Called whether or not a tank is selected, so any selection change enables Save,
        ' including the programmatic ones in Form_Load that happen before Save is disabled there.
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' An unchecked parameter keeps its values on screen but they cannot be changed; AlimDataRowAvecChamps
    ''' saves it as Inactif.
    ''' </summary>
    Private Sub Temp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles temp.CheckedChanged
        ' Runs for a click on the box and for every change made through chkToutCocher; the Design
        ' call means either one enables Save.
        txtTempMin.Enabled = temp.Checked
        txtTempMax.Enabled = temp.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub PH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PH.CheckedChanged
        txtPHMin.Enabled = PH.Checked
        txtPHMax.Enabled = PH.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' GH also locks its unit list when unchecked, matching the null unit saved for an unchecked
    ''' GH.
    ''' </summary>
    Private Sub GH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GH.CheckedChanged
        txtGHMin.Enabled = GH.Checked
        txtGHMax.Enabled = GH.Checked
        cbxUnitGH.Enabled = GH.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' Same as GH for the KH fields and unit list.
    ''' </summary>
    Private Sub KH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KH.CheckedChanged
        txtKHMin.Enabled = KH.Checked
        txtKHMax.Enabled = KH.Checked
        cbxUnitKH.Enabled = KH.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub NH3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NH3.CheckedChanged
        txtNH3Min.Enabled = NH3.Checked
        txtNH3Max.Enabled = NH3.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub NO2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NO2.CheckedChanged
        txtNO2Min.Enabled = NO2.Checked
        txtNO2Max.Enabled = NO2.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub NO3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NO3.CheckedChanged
        txtNO3Min.Enabled = NO3.Checked
        txtNO3Max.Enabled = NO3.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub O2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O2.CheckedChanged
        txtO2Min.Enabled = O2.Checked
        txtO2Max.Enabled = O2.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub CO2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CO2.CheckedChanged
        txtCO2Min.Enabled = CO2.Checked
        txtCO2Max.Enabled = CO2.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Fe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fe.CheckedChanged
        txtFeMin.Enabled = Fe.Checked
        txtFeMax.Enabled = Fe.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub PO4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PO4.CheckedChanged
        txtPO4Min.Enabled = PO4.Checked
        txtPO4Max.Enabled = PO4.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Cuivre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuivre.CheckedChanged
        txtCuivreMin.Enabled = cuivre.Checked
        txtCuivreMax.Enabled = cuivre.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Conductivite_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles conductivite.CheckedChanged
        txtConductiviteMin.Enabled = conductivite.Checked
        txtConductiviteMax.Enabled = conductivite.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Silicate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles silicate.CheckedChanged
        txtSilicateMin.Enabled = silicate.Checked
        txtSilicateMax.Enabled = silicate.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' Densite, salinite, calcium, alcalin, strontium, iode and bore handlers still run while their
    ''' controls are hidden for a non-sea tank, for example when chkToutCocher changes them.
    ''' </summary>
    Private Sub Densite_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles densite.CheckedChanged
        txtDensiteMin.Enabled = densite.Checked
        txtDensiteMax.Enabled = densite.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Salinite_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salinite.CheckedChanged
        txtSaliniteMin.Enabled = salinite.Checked
        txtSaliniteMax.Enabled = salinite.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Calcium_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calcium.CheckedChanged
        txtCalciumMin.Enabled = calcium.Checked
        txtCalciumMax.Enabled = calcium.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Alcalin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alcalin.CheckedChanged
        txtAlcalinMin.Enabled = alcalin.Checked
        txtAlcalinMax.Enabled = alcalin.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Magnesium_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles magnesium.CheckedChanged
        txtMagnesiumMin.Enabled = magnesium.Checked
        txtMagnesiumMax.Enabled = magnesium.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' Potassium and chlore handlers likewise run while hidden for a sea tank.
    ''' </summary>
    Private Sub Potassium_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles potassium.CheckedChanged
        txtPotassiumMin.Enabled = potassium.Checked
        txtPotassiumMax.Enabled = potassium.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Chlore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chlore.CheckedChanged
        txtChloreMin.Enabled = chlore.Checked
        txtChloreMax.Enabled = chlore.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Strontium_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Strontium.CheckedChanged
        txtStrontiumMin.Enabled = Strontium.Checked
        txtStrontiumMax.Enabled = Strontium.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Iode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Iode.CheckedChanged
        txtIodeMin.Enabled = Iode.Checked
        txtIodeMax.Enabled = Iode.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Bore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bore.CheckedChanged
        txtBoreMin.Enabled = Bore.Checked
        txtBoreMax.Enabled = Bore.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    Private Sub Redox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Redox.CheckedChanged
        txtRedoxMin.Enabled = Redox.Checked
        txtRedoxMax.Enabled = Redox.Checked
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' One handler serves all 50 numeric boxes, two per measure for 25 measures. Values set while
    ''' loading and values clamped by a unit change raise it too, so each of these enables Save.
    ''' </summary>
    Private Sub Field_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTempMin.ValueChanged, txtTempMax.ValueChanged, txtPHMin.ValueChanged, txtPHMax.ValueChanged, txtGHMin.ValueChanged, txtGHMax.ValueChanged, txtKHMin.ValueChanged, txtKHMax.ValueChanged, txtNH3Min.ValueChanged, txtNH3Max.ValueChanged, txtNO2Min.ValueChanged, txtNO2Max.ValueChanged, txtNO3Min.ValueChanged, txtNO3Max.ValueChanged, txtO2Min.ValueChanged, txtO2Max.ValueChanged, txtCO2Min.ValueChanged, txtCO2Max.ValueChanged, txtFeMin.ValueChanged, txtFeMax.ValueChanged, txtPO4Min.ValueChanged, txtPO4Max.ValueChanged, txtCuivreMin.ValueChanged, txtCuivreMax.ValueChanged, txtConductiviteMin.ValueChanged, txtConductiviteMax.ValueChanged, txtSilicateMin.ValueChanged, txtSilicateMax.ValueChanged, txtDensiteMin.ValueChanged, txtDensiteMax.ValueChanged, txtSaliniteMin.ValueChanged, txtSaliniteMax.ValueChanged, txtCalciumMin.ValueChanged, txtCalciumMax.ValueChanged, txtAlcalinMin.ValueChanged, txtAlcalinMax.ValueChanged, txtMagnesiumMin.ValueChanged, txtMagnesiumMax.ValueChanged, txtPotassiumMin.ValueChanged, txtPotassiumMax.ValueChanged, txtChloreMin.ValueChanged, txtChloreMax.ValueChanged, txtStrontiumMin.ValueChanged, txtStrontiumMax.ValueChanged, txtIodeMin.ValueChanged, txtIodeMax.ValueChanged, txtBoreMin.ValueChanged, txtBoreMax.ValueChanged, txtRedoxMin.ValueChanged, txtRedoxMax.ValueChanged
        ' The argument is ignored by Design; the call only enables Save.
        Design(ConstantesCommunes.EventType.Population2)
    End Sub

    ''' <summary>
    ''' Changing the GH unit changes only the allowed range and step of both boxes. Lowering Maximum
    ''' below the current value makes a numeric box clamp it: a GH of 300 in mg/L becomes 50 after
    ''' switching to the degree unit, and the clamp raises Field_ValueChanged.
    ''' </summary>
    Private Sub CbxUnitGH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxUnitGH.SelectedIndexChanged
        ' Same limits as the analysis form: 50 °dGH, 900 mg/L and 90 TH. The values are not converted.
        Select Case cbxUnitGH.SelectedItem.ToString
            Case DGH
                txtGHMin.Maximum = 50
                txtGHMax.Maximum = 50
                txtGHMin.Increment = 1
                txtGHMax.Increment = 1
            Case MGL
                ' Example of stepping: with a step of 50 and a maximum of 900, the arrows move 0,
                ' 50, 100 and so on up to 900.
                txtGHMin.Maximum = 900
                txtGHMax.Maximum = 900
                txtGHMin.Increment = 50
                txtGHMax.Increment = 50
            Case TH
                ' Here the range is 0 to 90 in steps of 5.
                txtGHMin.Maximum = 90
                txtGHMax.Maximum = 90
                txtGHMin.Increment = 5
                txtGHMax.Increment = 5
        End Select
        ' Reached after every GH unit change, including the default selection in Form_Load, which
        ' comes before Save is disabled there.
        Design(ConstantesCommunes.EventType.Form)
    End Sub

    ''' <summary>
    ''' Works like the GH unit handler, with half its limits.
    ''' </summary>
    Private Sub CbxUnitKH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxUnitKH.SelectedIndexChanged
        ' Same limits as the analysis form: 25 °dKH, 450 mg/L and 45 TAC.
        Select Case cbxUnitKH.SelectedItem.ToString
            Case DKH
                txtKHMin.Maximum = 25
                txtKHMax.Maximum = 25
                txtKHMin.Increment = 1
                txtKHMax.Increment = 1
            Case MGL
                ' With a step of 50 and a maximum of 450, the arrows move through 0, 50, 100 and
                ' so on up to 450.
                txtKHMin.Maximum = 450
                txtKHMax.Maximum = 450
                txtKHMin.Increment = 50
                txtKHMax.Increment = 50
            Case TAC
                txtKHMin.Maximum = 45
                txtKHMax.Maximum = 45
                txtKHMin.Increment = 5
                txtKHMax.Increment = 5
        End Select
        ' Enables Save after any KH unit change.
        Design(ConstantesCommunes.EventType.Form)
    End Sub

    ''' <summary>
    ''' Closes the form without calling the save path; this handler writes nothing to the threshold
    ''' table or the store.
    ''' </summary>
    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

End Class
