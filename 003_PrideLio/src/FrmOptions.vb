Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes

''' <summary>
''' Options du logiciel : chaque ligne édite une colonne de la ligne Options (son nom est dans le
''' Tag du contrôle). Enregistrer écrit la base puis applique les valeurs par ChargeBdd et les
''' méthodes de rafraîchissement de la fenêtre principale ; elle change de langue une fois la
''' fiche fermée.
''' </summary>
Public Class FrmOptions

    ''' <summary>
    ''' Each option adds a label followed by its field to tlpOptions, so the rows appear in the
    ''' order of these calls. Initial values come from the shared constants, or straight from the
    ''' first Options row.
    ''' </summary>
    Private Sub FrmOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AjouterChoix("langue", "Langue", LANGUE, False, "Français", "Anglais", "Espagnol", "Portugais")
        AjouterChoix("devise", "Devise", DEVISE, True, "€ Euros", "$ Dollars", "£ Livres", "CHF Francs suisses")
        AjouterChoix("unitGH", "Unité de la dureté totale", UNIT_GH, False, DGH, TH)
        AjouterChoix("unitKH", "Unité de la dureté carbonatée", UNIT_KH, False, DKH, TAC)
        AjouterChoix("unitAutres", "Unité des autres paramètres", UNIT_AUTRES, False, MGL, PPM)
        ' The theme is read from the row rather than from a constant. The combo is editable, so a
        ' stored value missing from the list still shows as text.
        AjouterChoix("couleurTheme", "Couleur du thème", mainForm.Bdd1.Options.Rows(0)("couleurTheme").ToString, True, "LightBlue", "Thème Original gris", "LightGreen", "LightSteelBlue", "Wheat")
        AjouterCase("pro", "Mode professionnel")
        AjouterCase("envoiDonnees", "Envoi des données (fiches magasins, marques, alimentations)")

        ' The range is 0 to 365. Val turns non-numeric text into 0, and a stored value above 365
        ' makes the Value assignment throw.
        Dim nbJours As New NumericUpDown
        nbJours.Maximum = 365
        nbJours.Value = CInt(Val(mainForm.Bdd1.Options.Rows(0)("nbJoursAvantRappels").ToString))
        Ajouter("nbJoursAvantRappels", "Jours avant le rappel des entretiens", nbJours)

        ' No values are passed, so AjouterChoix builds a plain TextBox.
        AjouterChoix("proxyAdr", "Proxy : adresse", PROXY_ADR, True)
        ' A port of 0 shows as an empty box. On save, empty or non-numeric text becomes DBNull.
        AjouterChoix("proxyPort", "Proxy : port", If(PROXY_PORT = 0, String.Empty, PROXY_PORT.ToString), True)
        AjouterChoix("proxyUser", "Proxy : utilisateur", PROXY_USER, True)
        AjouterMotDePasse("proxyPwd", "Proxy : mot de passe", PROXY_PWD)
        AjouterCase("motDePasseActif", "Protéger par mot de passe")
        AjouterMotDePasse("motDePasse", "Mot de passe", MOT_DE_PASSE)

        ' Each name forms a column name such as "grouperListePoissons". Every such column must
        ' exist in Options, or the row lookup in AjouterCase throws.
        For Each liste As String In {"Poissons", "Plantes", "Escargots", "Crustaces", "Coraux", "InvertebresMarins", "Axolotls", "Alevins", "Reproductions", "Materiels", "Produits", "Decorations", "Marques", "Magasins"}
            AjouterCase("grouperListe" & liste, "Grouper la liste : " & liste)
        Next
    End Sub

    ''' <summary>
    ''' The column name goes in the field's Tag. The labels get no Tag, which is how
    ''' BtnEnregistrer_Click tells fields from labels.
    ''' </summary>
    Private Sub Ajouter(ByVal colonne As String, ByVal libelle As String, ByVal champ As Control)
        Dim lbl As New Label
        lbl.Text = libelle
        lbl.AutoSize = True
        lbl.Anchor = AnchorStyles.Left
        champ.Tag = colonne
        champ.Dock = DockStyle.Fill
        tlpOptions.Controls.Add(lbl)
        tlpOptions.Controls.Add(champ)
    End Sub

    ''' <summary>Une liste de valeurs ; modifiable, elle accepte aussi un texte libre.</summary>
    Private Sub AjouterChoix(ByVal colonne As String, ByVal libelle As String, ByVal valeur As String, ByVal modifiable As Boolean, ByVal ParamArray valeurs As String())
        Dim champ As Control
        If valeurs.Length = 0 Then
            champ = New TextBox
        Else
            Dim cbx As New ComboBox
            cbx.DropDownStyle = If(modifiable, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            cbx.Items.AddRange(valeurs)
            ' A fixed list cannot show an unknown value. A stored langue missing from the items
            ' therefore displays, and is saved as, "Français".
            If Not modifiable AndAlso Not cbx.Items.Contains(valeur) Then
                valeur = valeurs(0)
            End If
            champ = cbx
        End If
        champ.Text = valeur
        Ajouter(colonne, libelle, champ)
    End Sub

    Private Sub AjouterCase(ByVal colonne As String, ByVal libelle As String)
        Dim chk As New CheckBox
        ' Only the exact text "True" ticks the box. DBNull or any other text leaves it unticked.
        chk.Checked = (mainForm.Bdd1.Options.Rows(0)(colonne).ToString = "True")
        Ajouter(colonne, libelle, chk)
    End Sub

    Private Sub AjouterMotDePasse(ByVal colonne As String, ByVal libelle As String, ByVal valeur As String)
        Dim txt As New TextBox
        txt.UseSystemPasswordChar = True
        txt.Text = valeur
        Ajouter(colonne, libelle, txt)
    End Sub

    Private Sub BtnEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click
        Dim options As DataRow = mainForm.Bdd1.Options.Rows(0)
        For Each champ As Control In tlpOptions.Controls
            If champ.Tag Is Nothing Then Continue For
            Dim colonne As String = champ.Tag.ToString
            If TypeOf champ Is CheckBox Then
                options(colonne) = DirectCast(champ, CheckBox).Checked.ToString
            ElseIf TypeOf champ Is NumericUpDown Then
                options(colonne) = DirectCast(champ, NumericUpDown).Value.ToString
            ElseIf colonne = "motDePasse" Then
                ' An empty box stays empty instead of being encrypted, so clearing it removes the
                ' password.
                options(colonne) = If(champ.Text = String.Empty, String.Empty, FonctionsPrideLio.EncryptMdp(champ.Text, "motDePasse"))
            ElseIf colonne = "proxyPort" Then
                Dim port As Integer
                ' CObj gives both branches the type Object. For example, "8080" is stored as 8080,
                ' while "abc" is stored as DBNull.
                options(colonne) = If(Integer.TryParse(champ.Text, port), CObj(port), DBNull.Value)
            Else
                options(colonne) = champ.Text
            End If
        Next
        ' When the password is cleared, the in-memory MOT_DE_PASSE is cleared as well.
        If options("motDePasse").ToString = String.Empty Then
            MOT_DE_PASSE = String.Empty
        End If

        ' The save comes first, then ChargeBdd reloads the values. Only after that do the main
        ' form's refresh methods run.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
        FonctionsPrideLio.ChargeBdd(False)
        mainForm.RefreshPro()
        mainForm.RefreshTheme()
        Me.Close()
    End Sub

    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        ' Closing here writes nothing, so the Options row keeps its earlier values.
        Me.Close()
    End Sub

End Class
