' Shows one brand record from the Marque table of mainForm.Bdd1 in a detail form whose behaviour
' depends on inputModeOuverture, which the caller sets together with the key inputValeur before
' the form loads. Load fills the controls from the row through AlimChampsAvecDataRowMarque. In
' favourite mode it instead flips the favourite flag, writes the row back and closes without
' showing anything. The save button copies the controls into a new or existing row through
' AlimDataRowMarqueAvecChamps, which also sets the row's statut and may send an XML record of the
' brand through FonctionsPrideLio.EnvoiFiche, and then the database is saved. Design and the
' change handlers keep the save button enabled only while the controls are valid.
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.ConstantesCommunes
Imports DalmeNia.FonctionsDalmeNia

Public Class FrmMarqueDetail
    Implements Presentation.IFormBase


#Region "Déclaration des variables"
    ''' <summary>
    ''' Must be set before the form is shown, to one of the MODE_* values; any other value reaches
    ''' the Case Else message and the form stays open with empty fields.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' numIdMarque of the row to load, as text; it is not read in creation mode.
    ''' </summary>
    Public inputValeur As String = String.Empty
    Private statut As String = String.Empty
    ''' <summary>
    ''' Written as O or N into the favoris column by AlimDataRowMarqueAvecChamps; it is loaded from
    ''' the row and, in favourite mode, inverted before being written back.
    ''' </summary>
    Private favoris As Boolean = False
#End Region

    Private Sub FrmMarqueDetail_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Marques", String.Empty)
    End Sub

#Region "Evènements sur le form"

    Private Sub FrmMarqueDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Me.Text & " - " & inputModeOuverture

        Select Case inputModeOuverture
            Case MODE_CREATION
                SetStatus(txtNom, StatusType.MANDATORY)

            Case MODE_MODIFICATION
                Dim dr As DataRow
                dr = LectureDonnees(mainForm.Bdd1.Marque, "numIdMarque", inputValeur)
                AlimChampsAvecDataRowMarque(dr)

            ' Duplication loads the source row only to prefill the controls; saving adds a new row
            ' and leaves the source row as it was.
            Case MODE_DUPLICATION
                Dim dr As DataRow
                dr = LectureDonnees(mainForm.Bdd1.Marque, "numIdMarque", inputValeur)
                AlimChampsAvecDataRowMarque(dr)

            Case MODE_FAVORIS
                Me.Visible = False
                Me.Opacity = 0
                ' Sous Mono, changer ShowInTaskbar recrée la fenêtre et relance Load : le favori serait basculé deux fois.
                If Not FonctionsCommunes.IsMonoExec() Then Me.ShowInTaskbar = False

                Dim dr As DataRow
                dr = LectureDonnees(mainForm.Bdd1.Marque, "numIdMarque", inputValeur)
                AlimChampsAvecDataRowMarque(dr)

                ' Inverts the stored flag: O gives False, so N is written, and anything else,
                ' DBNull included, gives True, so O is written. This overrides the value
                ' AlimChampsAvecDataRowMarque has just set.
                If Not Convert.IsDBNull(dr.Item("favoris")) Then
                    If dr.Item("favoris").ToString = "O" Then
                        favoris = False
                    Else
                        favoris = True
                    End If
                Else
                    favoris = True
                End If

                ' In this mode the statut becomes Modifié or Noté/Commenté, and neither triggers
                ' EnvoiFiche, because that send needs MODE_MODIFICATION for Modifié rows.
                dr.BeginEdit()
                AlimDataRowMarqueAvecChamps(dr)
                dr.EndEdit()
                dr.AcceptChanges()

                FonctionsPrideLio.EnregistrerBaseDeDonnees()
                Me.Close()

            ' Controls are locked but the comments control stays editable; saving then marks the
            ' row Inactif rather than removing it.
            Case MODE_SUPPRESSION
                Dim dr As DataRow
                dr = LectureDonnees(mainForm.Bdd1.Marque, "numIdMarque", inputValeur)
                AlimChampsAvecDataRowMarque(dr)
                AllControlsDisabled(Me)
                UcCommentaires.Enabled = True
                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                statut = "Inactif"

            Case MODE_VISUALISATION
                Dim dr As DataRow
                dr = LectureDonnees(mainForm.Bdd1.Marque, "numIdMarque", inputValeur)
                AlimChampsAvecDataRowMarque(dr)
                AllControlsDisabled(Me)

            Case Else
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)

        End Select

        ' Runs for every mode, including favourite mode after Close has been called.
        Design(EventType.INIT)

    End Sub

    Private Sub BtnEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click

        ' Disabled at once to block a second click; in modification mode the form stays open, and
        ' the button comes back only when the next field change calls Design.
        btnEnregistrer.Enabled = False

        If inputModeOuverture = MODE_CREATION OrElse inputModeOuverture = MODE_DUPLICATION Then
            Dim dr As DataRow = mainForm.Bdd1.Marque.NewRow
            AlimDataRowMarqueAvecChamps(dr)

            Try
                ' If Add fails, the message is shown, but the form still closes and the database
                ' save below still runs.
                mainForm.Bdd1.Marque.Rows.Add(dr)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
            Me.Close()

        ElseIf inputModeOuverture = MODE_MODIFICATION Then
            Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Marque, "numIdMarque", inputValeur)
            dr.BeginEdit()
            AlimDataRowMarqueAvecChamps(dr)
            dr.EndEdit()
            ' AcceptChanges sets the row state to Unchanged, so the edit is no longer tracked as
            ' pending in the DataSet.
            dr.AcceptChanges()

        ElseIf inputModeOuverture = MODE_SUPPRESSION Then
            Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Marque, "numIdMarque", inputValeur)
            dr.BeginEdit()
            AlimDataRowMarqueAvecChamps(dr)
            dr.EndEdit()
            dr.AcceptChanges()
            Me.Close()
        End If

        ' Reached whatever the mode, including an unrecognised one where no row was touched.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()

    End Sub

    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

#End Region

#Region "Evènements sur le txtNom"

    Private Sub TxtNom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNom.TextChanged

        Dim exist As Boolean = False

        ' Duplicate names are checked only in creation mode, case-insensitively, and only against
        ' rows whose statut is actif in any case; for example, typing ACME while an Acme row is
        ' Actif sets the error.
        If inputModeOuverture = MODE_CREATION Then
            For i As Integer = 0 To mainForm.Bdd1.Marque.Rows.Count - 1
                If mainForm.Bdd1.Marque.Rows(i).Item("nom").ToString.ToLower = txtNom.Text.ToLower AndAlso mainForm.Bdd1.Marque.Rows(i).Item("statut").ToString.ToLower = "actif" Then
                    ErrorProvider.SetError(txtNom, My.Resources.nomPresentBase)
                    exist = True
                    Exit For
                End If

            Next
        End If

        ' A non-blank unique name is VALID and clears the error; a blank or whitespace-only name
        ' is MANDATORY; a non-blank duplicate is NORMAL and keeps the error text.
        If txtNom.Text.Trim.Length > 0 AndAlso exist = False Then
            ErrorProvider.SetError(txtNom, String.Empty)
            SetStatus(txtNom, StatusType.VALID)

        ElseIf txtNom.Text.Trim.Length = 0 Then
            SetStatus(txtNom, StatusType.MANDATORY)

        Else
            SetStatus(txtNom, StatusType.NORMAL)

        End If

        Me.Update()
        Me.Refresh()

        Design(EventType.FIELD_CHANGED)

    End Sub

#End Region

#Region "Design"

    Private Sub AlimDataRowMarqueAvecChamps(ByRef dr As DataRow)

        ' Holds the name before it is overwritten, for the EnvoiFiche header; it stays empty if
        ' reading it throws.
        Dim nom_old As String = String.Empty

        Try
            nom_old = dr.Item("nom").ToString
        Catch ex As Exception
        End Try

        dr.Item("nom") = txtNom.Text
        dr.Item("adresse1") = txtAdresse.Text
        dr.Item("adresse2") = txtAdresseSuite.Text
        dr.Item("codePostal") = txtCodePostal.Text
        dr.Item("ville") = txtVille.Text
        dr.Item("pays") = txtPays.Text
        dr.Item("telephone") = txtTelephone.Text
        dr.Item("fax") = txtFax.Text
        dr.Item("url") = txtAdresseInternet.Text

        ' Creation or duplication gives Ajouté and suppression gives Inactif. Modification and
        ' favourite modes give Modifié, which is raised to Noté/Commenté when a note is selected
        ' and the note or comment differs from the row.
        If inputModeOuverture = MODE_CREATION OrElse inputModeOuverture = MODE_DUPLICATION Then
            dr.Item("statut") = "Ajouté"
        ElseIf inputModeOuverture = MODE_SUPPRESSION Then
            dr.Item("statut") = "Inactif"
        Else

            dr.Item("statut") = "Modifié"

            If cbxNotePerso.SelectedItem Is Nothing = False Then
                ' These comparisons run before notePerso and commentaire are overwritten below, so
                ' they test the stored values against the controls.
                If (Convert.IsDBNull(dr.Item("notePerso")) = True AndAlso cbxNotePerso.SelectedItem Is Nothing = False) OrElse (Convert.IsDBNull(dr.Item("notePerso")) = False AndAlso dr.Item("notePerso").ToString <> cbxNotePerso.SelectedItem.ToString) Then
                    dr.Item("statut") = "Noté/Commenté"
                End If
                If (Convert.IsDBNull(dr.Item("commentaire")) = True AndAlso cbxNotePerso.SelectedItem.ToString <> String.Empty) OrElse (Convert.IsDBNull(dr.Item("commentaire")) = False AndAlso (dr.Item("commentaire").ToString <> UcCommentaires.GetRtf AndAlso dr.Item("commentaire").ToString <> UcCommentaires.GetText)) Then
                    dr.Item("statut") = "Noté/Commenté"
                End If
            End If

        End If

        'Note personnelle
        If cbxNotePerso.SelectedItem Is Nothing Then
            ' With no selection an empty string is stored, not DBNull.
            dr.Item("notePerso") = String.Empty
        Else
            dr.Item("notePerso") = cbxNotePerso.SelectedItem
        End If

        'Commentaire
        dr.Item("commentaire") = UcCommentaires.GetRtf

        If favoris = True Then
            If favoris = True Then
                dr.Item("favoris") = "O"
            Else
                dr.Item("favoris") = "N"
            End If
        Else
            dr.Item("favoris") = "N"
        End If

        Try
            ' Sending needs ENVOI_DONNEES to be the text True and a live connection; any exception
            ' in this block is swallowed, so the row update already made is not interrupted.
            If ENVOI_DONNEES = "True" AndAlso IsConnected() = True Then
                ' Sent for Ajouté and Inactif rows, and for Modifié only in modification mode;
                ' Noté/Commenté rows are never sent.
                If dr.Item("statut").ToString = "Ajouté" OrElse dr.Item("statut").ToString = "Inactif" OrElse (dr.Item("statut").ToString = "Modifié" AndAlso inputModeOuverture = MODE_MODIFICATION) Then
                    Dim version As String = String.Empty

                    Try
                        ' The version is the file version attribute of the assembly at
                        ' FICHIER_DATABASE; if loading fails it stays empty and the header reads
                        ' only V.
                        For Each att As Object In Reflection.Assembly.LoadFile(FICHIER_DATABASE).GetCustomAttributes(True)
                            If TypeOf att Is Reflection.AssemblyFileVersionAttribute Then
                                version = CType(att, Reflection.AssemblyFileVersionAttribute).Version
                            End If
                        Next
                    Catch ex As Exception
                    End Try

                    ' The message is a header line with the mode and the old name, a blank line,
                    ' then a fabricants XML element built from the row's values passed through
                    ' XmlTexte.
                    FonctionsPrideLio.EnvoiFiche("FICHE marques V" & version & vbCrLf & inputModeOuverture & " de " & nom_old & vbCrLf + vbCrLf + "<fabricants><Nom>" + XmlTexte(dr.Item("nom")) + "</Nom><Adresse1>" + XmlTexte(dr.Item("adresse1")) + "</Adresse1><Adresse2>" + XmlTexte(dr.Item("adresse2")) + "</Adresse2><CodePostal>" + XmlTexte(dr.Item("codePostal")) + "</CodePostal><Ville>" + XmlTexte(dr.Item("ville")) + "</Ville><Pays>" + XmlTexte(dr.Item("pays")) + "</Pays><Telephone>" + XmlTexte(dr.Item("telephone")) + "</Telephone><Fax>" + XmlTexte(dr.Item("fax")) + "</Fax><URL>" + XmlTexte(dr.Item("url")) + "</URL><Produits /><auteurAquabase /><urlAquabase /></fabricants>", "marque", version)
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub AlimChampsAvecDataRowMarque(ByVal dr As DataRow)

        ' The name is always copied, so DBNull gives empty text; the other fields are copied only
        ' when not DBNull, otherwise the control keeps its current text.
        txtNom.Text = dr.Item("nom").ToString

        If Convert.IsDBNull(dr.Item("adresse1")) = False Then
            txtAdresse.Text = dr.Item("adresse1").ToString
        End If
        If Convert.IsDBNull(dr.Item("adresse2")) = False Then
            txtAdresseSuite.Text = dr.Item("adresse2").ToString
        End If
        If Convert.IsDBNull(dr.Item("codePostal")) = False Then
            txtCodePostal.Text = dr.Item("codePostal").ToString
        End If
        If Convert.IsDBNull(dr.Item("ville")) = False Then
            txtVille.Text = dr.Item("ville").ToString
        End If
        If Convert.IsDBNull(dr.Item("pays")) = False Then
            txtPays.Text = dr.Item("pays").ToString
        End If
        If Convert.IsDBNull(dr.Item("telephone")) = False Then
            txtTelephone.Text = dr.Item("telephone").ToString
        End If
        If Convert.IsDBNull(dr.Item("fax")) = False Then
            txtFax.Text = dr.Item("fax").ToString
        End If
        If Convert.IsDBNull(dr.Item("url")) = False Then
            txtAdresseInternet.Text = dr.Item("url").ToString
        End If

        'Statut
        If Convert.IsDBNull(dr.Item("statut")) = False Then
            statut = dr.Item("statut").ToString
        Else
            ' A missing statut falls back to Initial.
            statut = "Initial"
        End If

        'Note persos
        If Convert.IsDBNull(dr.Item("notePerso")) = False Then
            cbxNotePerso.SelectedItem = dr.Item("notePerso")
        End If

        'Commentaire
        If Convert.IsDBNull(dr.Item("commentaire")) = False Then
            UcCommentaires.SetRtf(dr.Item("commentaire").ToString)
        End If

        'Favoris
        If Convert.IsDBNull(dr.Item("favoris")) = False Then
            ' A DBNull favoris leaves both the icon and the flag unchanged, so favoris keeps its
            ' previous value, False on a fresh form.
            If dr.Item("favoris").ToString = "O" Then
                pbFavoris.Image = My.Resources.favoris
                favoris = True
            Else
                pbFavoris.Image = My.Resources.favorisVide
                favoris = False
            End If
        End If

    End Sub

    Private Sub FrmAqua_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        UpdateRectangle(e.Graphics, Me)
    End Sub

    Private Sub Design(ByVal evenenement As EventType)

        ' In duplication and suppression, validity is checked even at INIT, so a prefilled valid
        ' form can be saved at once. In the other modes the button starts disabled and is enabled
        ' only after a field change leaves AllControlsIsValid true.
        If inputModeOuverture = MODE_DUPLICATION Then
            If AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
            Exit Sub
        ElseIf inputModeOuverture = MODE_SUPPRESSION Then
            If AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
            Exit Sub
        End If

        If evenenement = EventType.INIT Then
            btnEnregistrer.Enabled = False
        Else
            If AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Covers every editable field except txtNom, which calls Design from its own handler after
    ''' updating its status.
    ''' </summary>
    Private Sub Field_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtAdresse.TextChanged, txtAdresseSuite.TextChanged, txtVille.TextChanged,
        txtCodePostal.TextChanged, txtFax.TextChanged, txtPays.TextChanged, txtTelephone.TextChanged,
        txtAdresseInternet.TextChanged, cbxNotePerso.SelectedIndexChanged, UcCommentaires.ToolBarClick,
        UcCommentaires.RichtextChanged

        Design(EventType.FIELD_CHANGED)
    End Sub

#End Region

#Region "Fonctions annexes"
    ''' <summary>
    ''' Marks the row Inactif and saves without opening the form or calling EnvoiFiche, unlike the
    ''' save in suppression mode.
    ''' </summary>
    Public Sub SupprimerMarque(ByVal numIdMarque As Integer)
        Dim dr As DataRow
        dr = LectureDonnees(mainForm.Bdd1.Marque, "numIdMarque", numIdMarque.ToString)
        dr.BeginEdit()
        dr.Item("statut") = "Inactif"
        dr.EndEdit()
        dr.AcceptChanges()

        FonctionsPrideLio.EnregistrerBaseDeDonnees()
    End Sub
#End Region

    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub

End Class
