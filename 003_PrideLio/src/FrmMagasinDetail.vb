' Edits one shop row of the mainForm.Bdd1.Magasin table, in a mode the caller sets in
' inputModeOuverture, with inputValeur holding the numIdMag of the row to read. Load fills the
' controls from that row through AlimChampsAvecDataRowMagasin, then either locks the controls, or
' in favourite mode flips the favourite flag, saves and closes without showing the form. The save
' button writes the controls back through AlimDataRowMagasinAvecChamps, which also sets the row's
' statut and may send an XML record of the shop to the central base, and then calls
' EnregistrerBaseDeDonnees. Design enables the save button from control validity after loading and
' after each field change, and the favoris field carries the favourite flag from loading to
' writing.
Imports VelreTra
Imports DalmeNia
Imports Obmetor.Common
Imports System.Reflection


Public Class FrmMagasinDetail
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Both must be set before the form is shown, because Load reads them; every mode except
    ''' creation looks the row up by inputValeur as a numIdMag string.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    Public inputValeur As String = String.Empty

    ''' <summary>
    ''' Set from the row's statut column ("Initial" when it is DBNull) and forced to "Inactif" in
    ''' deletion mode; the column written back is chosen by mode in AlimDataRowMagasinAvecChamps,
    ''' not read from this field.
    ''' </summary>
    Private statut As String = String.Empty
    ''' <summary>
    ''' Filled from the row's favoris column ("O" gives True), inverted in favourite mode, and
    ''' written back as "O" or "N".
    ''' </summary>
    Private favoris As Boolean = False

    Private Sub FrmMagasinDetail_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Magasins", String.Empty)
    End Sub

    Private Sub FrmMagasinDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The three entries must stay the same values that AlimChampsAvecDataRowMagasin selects;
        ' on save, any selection that matches neither translated yes nor no is stored as "?".
        cbxVenteParCorrespondance.Items.Clear()
        cbxVenteParCorrespondance.Items.Add(My.Resources.oui)
        cbxVenteParCorrespondance.Items.Add(My.Resources.non)
        cbxVenteParCorrespondance.Items.Add("???")

        Me.Text = Me.Text & " - " & inputModeOuverture

        Select Case inputModeOuverture
            Case ConstantesCommunes.MODE_CREATION
                ' A new shop reads no row; only the name is flagged mandatory, so the save button
                ' waits for a valid name.
                SetStatus(txtNom, ConstantesCommunes.StatusType.mandatory)

            Case ConstantesCommunes.MODE_MODIFICATION
                Dim drMag As DataRow = LectureDonnees(mainForm.Bdd1.Magasin, "numIdMag", inputValeur)
                AlimChampsAvecDataRowMagasin(drMag)

            Case ConstantesCommunes.MODE_DUPLICATION
                Dim drMag As DataRow = LectureDonnees(mainForm.Bdd1.Magasin, "numIdMag", inputValeur)
                AlimChampsAvecDataRowMagasin(drMag)

            Case ConstantesCommunes.MODE_FAVORIS
                ' Favourite mode never shows the form: it toggles, saves and closes within Load.
                Visible = False
                Opacity = 0
                ' Sous Mono, changer ShowInTaskbar recrée la fenêtre et relance Load : le favori serait basculé deux fois.
                If Not FonctionsCommunes.IsMonoExec() Then ShowInTaskbar = False

                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Magasin, "numIdMag", inputValeur)
                AlimChampsAvecDataRowMagasin(dr)

                If Not Convert.IsDBNull(dr("favoris")) Then
                    If dr("favoris").ToString = "O" Then
                        favoris = False
                    Else
                        favoris = True
                    End If
                Else
                    favoris = True
                End If

                ' Since the mode is neither creation, duplication nor deletion, the write also
                ' sets statut to "Modifié" or "Noté/Commenté"; AcceptChanges commits the edit in
                ' the DataTable before EnregistrerBaseDeDonnees runs.
                dr.BeginEdit()
                AlimDataRowMagasinAvecChamps(dr)
                dr.EndEdit()
                dr.AcceptChanges()

                EnregistrerBaseDeDonnees()
                Close()

            Case ConstantesCommunes.MODE_SUPPRESSION
                Dim drMag As DataRow = LectureDonnees(mainForm.Bdd1.Magasin, "numIdMag", inputValeur)
                AlimChampsAvecDataRowMagasin(drMag)

                ' Only the comment control stays editable; the save button is relabelled as
                ' delete, and saving writes statut "Inactif".
                AllControlsDisabled(Me)
                UcCommentaires.Enabled = True

                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                statut = "Inactif"

            Case ConstantesCommunes.MODE_VISUALISATION
                Dim drMag As DataRow = LectureDonnees(mainForm.Bdd1.Magasin, "numIdMag", inputValeur)
                AlimChampsAvecDataRowMagasin(drMag)

                AllControlsDisabled(Me)

            Case Else
                ' An unknown mode only shows an error; Design still runs below.
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)

        End Select

        ' In creation, modification and visualisation the save button starts disabled, while
        ' duplication and deletion check validity at once so they can be saved with no edit.
        Design(ConstantesCommunes.EventType.Loading)

    End Sub

    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click
        ' Disabled to stop a second click; in modification mode the form stays open and the button
        ' stays off until a field change calls Design again.
        btnEnregistrer.Enabled = False
        ' Duplication adds a new row filled from the loaded values, leaving the source row
        ' unchanged.
        If (inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION) Then
            'Il faut créer 1 nouvo data row.
            Dim dr As DataRow = mainForm.Bdd1.Magasin.NewRow

            AlimDataRowMagasinAvecChamps(dr)
            'On ajoute l'enregistrement en bdd.
            Try
                ' If Add throws, the message is shown but the form still closes and
                ' EnregistrerBaseDeDonnees still runs.
                mainForm.Bdd1.Magasin.Rows.Add(dr)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try
            Close()

        ElseIf inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION Then
            Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Magasin, "numIdMag", inputValeur)
            dr.BeginEdit()

            AlimDataRowMagasinAvecChamps(dr)

            dr.EndEdit()
            dr.AcceptChanges()

        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Magasin, "numIdMag", inputValeur)
            dr.BeginEdit()

            AlimDataRowMagasinAvecChamps(dr)

            dr.EndEdit()
            dr.AcceptChanges()
            Close()

        End If
        ' Reached in every mode, even after Close, since Close does not end this handler.
        EnregistrerBaseDeDonnees()
    End Sub

    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click
        Close()
    End Sub

    Private Sub TxtNom_TextChanged(sender As Object, e As EventArgs) Handles txtNom.TextChanged
        Dim contains As Boolean = False
        ' Duplicate names are only checked when creating, case-insensitively and without trimming,
        ' against rows whose statut is exactly "Actif": with "Shop" active, "shop" is rejected but
        ' "shop " and names whose rows are "Ajouté" or "Modifié" pass.
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION Then
            For i As Integer = 0 To mainForm.Bdd1.Magasin.Rows.Count - 1 Step 1
                If mainForm.Bdd1.Magasin.Rows(i).Item("nom").ToString.ToLower = txtNom.Text.ToLower AndAlso mainForm.Bdd1.Magasin.Rows(i).Item("statut").ToString = "Actif" Then
                    ErrorProvider.SetError(txtNom, My.Resources.nomPresentBase)
                    contains = True
                    Exit For
                End If
            Next
        End If
        If txtNom.Text.Trim.Length > 0 AndAlso contains = False Then
            ErrorProvider.SetError(txtNom, String.Empty)
            SetStatus(txtNom, ConstantesCommunes.StatusType.correct)
        ElseIf txtNom.Text.Trim.Length = 0 Then
            SetStatus(txtNom, ConstantesCommunes.StatusType.mandatory)
        Else
            SetStatus(txtNom, ConstantesCommunes.StatusType.incorrect)
        End If
        ' Repaints so the new status mark shows before Design re-evaluates the button.
        Update()
        Refresh()

        Design(ConstantesCommunes.EventType.ControlTextChanged)

    End Sub

    Private Sub AlimDataRowMagasinAvecChamps(ByRef dr As DataRow)

        ' Holds the row's name before it is overwritten; it goes into the header of the sent
        ' record as "mode de name", and is empty for a new row.
        Dim ancienStatut As String = String.Empty

        Try
            ancienStatut = dr("nom").ToString
        Catch ex As Exception
            'OK car c'est une création
        End Try

        dr("nom") = txtNom.Text
        dr("adresse1") = txtAdresse.Text
        dr("adresse2") = txtAdresseSuite.Text
        dr("codePostal") = txtCodePostal.Text
        dr("ville") = txtVille.Text
        dr("pays") = txtPays.Text
        dr("telephone") = txtTelephone.Text
        dr("fax") = txtFax.Text
        dr("url") = txtAdresseInternet.Text
        ' Stored codes are "O", "N" or "?", with "?" also when nothing is selected.
        If Not cbxVenteParCorrespondance.SelectedItem Is Nothing Then
            If cbxVenteParCorrespondance.SelectedItem.ToString = FonctionsPrideLio.OuiNonTraduction("Oui") Then
                dr("vpc") = "O"
            ElseIf cbxVenteParCorrespondance.SelectedItem.ToString = FonctionsPrideLio.OuiNonTraduction("Non") Then
                dr("vpc") = "N"
            Else
                dr("vpc") = "?"
            End If
        Else
            dr("vpc") = "?"
        End If
        dr("horaire") = txtHoraires.Text

        'Gestion du statut et du champ déclenchant l'envoi du mail aux développeurs.
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            dr("statut") = "Ajouté"
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            dr("statut") = "Inactif"
        Else
            dr("statut") = "Modifié"
            If Not cbxNotePerso.SelectedItem Is Nothing Then
                If (Convert.IsDBNull(dr("notePerso")) AndAlso Not cbxNotePerso.SelectedItem Is Nothing) OrElse (Not Convert.IsDBNull(dr("notePerso")) AndAlso dr("notePerso").ToString <> cbxNotePerso.SelectedItem.ToString) Then
                    dr("statut") = "Noté/Commenté"
                End If
                ' A stored comment counts as changed only if it differs from both the RTF and the
                ' plain text of the editor.
                If (Convert.IsDBNull(dr("commentaire")) AndAlso Not cbxNotePerso.SelectedItem.ToString = String.Empty) OrElse (Not Convert.IsDBNull(dr("commentaire")) AndAlso (dr("commentaire").ToString <> UcCommentaires.GetRtf AndAlso dr("commentaire").ToString <> UcCommentaires.GetText)) Then
                    dr("statut") = "Noté/Commenté"
                End If
            End If
        End If
        ' No selection stores an empty string rather than DBNull.
        If cbxNotePerso.SelectedItem Is Nothing Then
            dr("notePerso") = String.Empty
        Else
            dr("notePerso") = cbxNotePerso.SelectedItem
        End If
        dr("commentaire") = UcCommentaires.GetRtf()

        If favoris Then
            If favoris = True Then
                dr("favoris") = "O"
            Else
                dr("favoris") = "N"
            End If
        Else
            dr("favoris") = "N"
        End If

        ''On s'occupe des envois dans la base centrale
        Try
            ' Sends only when ENVOI_DONNEES is the string "True" and a connection exists, and only
            ' for "Ajouté", "Inactif" or "Modifié" in modification mode, so "Noté/Commenté" rows
            ' and favourite toggles are not sent; any exception is swallowed so the local save
            ' goes on.
            If ConstantesCommunes.ENVOI_DONNEES = "True" AndAlso DalmeNia.FonctionsDalmeNia.IsConnected() Then
                If dr("statut").ToString = "Ajouté" OrElse dr("statut").ToString = "Inactif" OrElse (dr("statut").ToString = "Modifié" AndAlso inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION) Then

                    Dim version As String = String.Empty
                    Try
                        ' The version is the AssemblyFileVersionAttribute of the FICHIER_DATABASE
                        ' assembly; if loading fails it stays empty and the header reads just "V".
                        Dim attributes As Object() = [Assembly].LoadFile(ConstantesCommunes.FICHIER_DATABASE).GetCustomAttributes(True)
                        Dim i As Integer

                        For i = 0 To attributes.Length - 1
                            If TypeOf attributes(i) Is AssemblyFileVersionAttribute Then
                                version = CType(attributes(i), AssemblyFileVersionAttribute).Version
                            End If
                        Next

                    Catch ex As Exception
                        'Rien : pas d'information de version.
                    End Try

                    ' The header lines are followed by an XML fragment of the address fields, each
                    ' passed through XmlTexte; note, comment and favourite are not sent.
                    FonctionsPrideLio.EnvoiFiche("FICHE magasins V" & version & vbCrLf & inputModeOuverture & " de " & ancienStatut & vbCrLf & vbCrLf & "<magasins><Nom>" & XmlTexte(dr("nom")) & "</Nom><Adresse1>" & XmlTexte(dr("adresse1")) & "</Adresse1><Adresse2>" & XmlTexte(dr("adresse2")) & "</Adresse2><CodePostal>" & XmlTexte(dr("codePostal")) & "</CodePostal><Ville>" & XmlTexte(dr("ville")) & "</Ville><Pays>" & XmlTexte(dr("pays")) & "</Pays><Telephone>" & XmlTexte(dr("telephone")) & "</Telephone><Fax>" & XmlTexte(dr("fax")) & "</Fax><URL>" & XmlTexte(dr("url")) & "</URL><VPC>" & XmlTexte(dr("vpc")) & "</VPC><Horaire>" & XmlTexte(dr("horaire")) & "</Horaire><auteurAquabase /><urlAquabase /></magasins>", "magasin", version)

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' DBNull columns leave the control as it was, except the name, which is always assigned; the
    ''' vpc code is matched without regard to case, and a DBNull favoris leaves both the image and
    ''' the favoris field untouched.
    ''' </summary>
    Private Sub AlimChampsAvecDataRowMagasin(ByVal dr As DataRow)
        txtNom.Text = dr("nom").ToString
        If Not Convert.IsDBNull(dr("adresse1")) Then txtAdresse.Text = dr("adresse1").ToString
        If Not Convert.IsDBNull(dr("adresse2")) Then txtAdresseSuite.Text = dr("adresse2").ToString
        If Not Convert.IsDBNull(dr("codePostal")) Then txtCodePostal.Text = dr("codePostal").ToString
        If Not Convert.IsDBNull(dr("ville")) Then txtVille.Text = dr("ville").ToString
        If Not Convert.IsDBNull(dr("pays")) Then txtPays.Text = dr("pays").ToString
        If Not Convert.IsDBNull(dr("telephone")) Then txtTelephone.Text = dr("telephone").ToString
        If Not Convert.IsDBNull(dr("fax")) Then txtFax.Text = dr("fax").ToString
        If Not Convert.IsDBNull(dr("url")) Then txtAdresseInternet.Text = dr("url").ToString

        If Not Convert.IsDBNull(dr("vpc")) Then
            If dr("vpc").ToString.ToUpper = "O" Then
                cbxVenteParCorrespondance.SelectedItem = My.Resources.oui
            ElseIf dr("vpc").ToString.ToUpper = "N" Then
                cbxVenteParCorrespondance.SelectedItem = My.Resources.non
            Else
                cbxVenteParCorrespondance.SelectedItem = "???"
            End If
        End If
        If Not Convert.IsDBNull(dr("horaire")) Then txtHoraires.Text = dr("horaire").ToString

        If Not Convert.IsDBNull(dr("statut")) Then
            statut = dr("statut").ToString
        Else
            statut = "Initial"
        End If

        If Not Convert.IsDBNull(dr("notePerso")) Then cbxNotePerso.SelectedItem = dr("notePerso")
        If Not Convert.IsDBNull(dr("commentaire")) Then UcCommentaires.SetRtf(dr("commentaire").ToString)

        'Gestion des favoris.
        If Not Convert.IsDBNull(dr("favoris")) Then
            If dr("favoris").ToString = "O" Then
                pbFavoris.Image = My.Resources.favoris
                favoris = True
            Else
                pbFavoris.Image = My.Resources.favorisVide
                favoris = False
            End If
        End If

    End Sub

    Private Sub FrmAqua_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

    Private Sub Design(ByVal evenenement As ConstantesCommunes.EventType)
        ' Duplication and deletion always follow control validity; other modes keep the button off
        ' on Loading and follow validity after any change.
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
        Else

            If evenenement = ConstantesCommunes.EventType.Loading Then
                btnEnregistrer.Enabled = False
            Else
                If Not FonctionsCommunes.AllControlsIsValid(Me) Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If
            End If
        End If
    End Sub

    Private Sub Field_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxNotePerso.SelectedIndexChanged, cbxVenteParCorrespondance.SelectedIndexChanged, txtAdresse.TextChanged, txtAdresseInternet.TextChanged, txtAdresseSuite.TextChanged, txtCodePostal.TextChanged, txtFax.TextChanged, txtHoraires.TextChanged, txtPays.TextChanged, txtTelephone.TextChanged, txtVille.TextChanged, UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged
        ' Every editable field besides the name only re-evaluates the save button; the name also
        ' updates its own status first.
        Design(ConstantesCommunes.EventType.ControlTextChanged)
    End Sub

    ''' <summary>
    ''' Marks the row "Inactif" directly, without reading the form's fields and without sending
    ''' anything to the central base.
    ''' </summary>
    Public Sub SupprimerMagasin(ByVal numIdMag As Integer)
        Dim row As DataRow = LectureDonnees(mainForm.Bdd1.Magasin, "numIdMag", numIdMag.ToString)
        row.BeginEdit()
        row.Item("statut") = "Inactif"
        row.EndEdit()
        row.AcceptChanges()

        EnregistrerBaseDeDonnees()

    End Sub

    ''' <summary>
    ''' The interface refresh does nothing for this form.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData

    End Sub

End Class
