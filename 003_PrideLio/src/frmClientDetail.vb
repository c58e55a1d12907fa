' Shows one client record from mainForm.Bdd1.Client in a form whose behaviour depends on
' inputModeOuverture: create, modify, duplicate, delete or view. On load, the form looks up the
' row whose numIdClient equals inputValeur and copies its columns into the controls through
' AlimChampsAvecDataRowClient. The save button copies the controls back into a row through
' AlimDataRowClientAvecChamps and then calls EnregistrerBaseDeDonnees. Every change to a field or
' to the civility box ends in Design, which enables the save button only while AllControlsIsValid
' accepts the form. Deletion never removes a row; it sets its statut column to "Inactif".
Imports Obmetor.Common
Public Class frmClientDetail
    Implements Presentation.IFormBase

    ''' <summary>
    ''' The caller must set this before the form loads, because the Load handler chooses its branch
    ''' from it and appends it to the window title.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' The numIdClient value, as text, of the client to read; it is not used in creation mode.
    ''' </summary>
    Public inputValeur As String = String.Empty
    Dim statut As String = String.Empty
    Dim favoris As Boolean = False

    ''' <summary>
    ''' Runs once. Each mode fills or locks the controls first, and Design(EventType.Load) then sets
    ''' the save button's initial state from that result.
    ''' </summary>
    Private Sub FrmClientDetail_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " - " & inputModeOuverture

        Select Case inputModeOuverture
            ''''''''''''''''
            ' Mode création
            ''''''''''''''''
            Case MODE_CREATION
                ' A new record starts with the two checked controls marked Null, so the form
                ' cannot be valid until both are filled.
                SetStatus(Me.txtNom, StatusType.Null)
                SetStatus(Me.cbxCivilite, StatusType.Null)
            ''''''''''''''''''
            ' Mode modification
            ''''''''''''''''''
            Case MODE_MODIFICATION
                ' The civility status is set after the fields are filled, because whether the
                ' loaded row had a civility is only known at that point.
                Dim lookup As DataRow = LectureDonnees(mainForm.Bdd1.Client, "numIdClient", inputValeur)
                AlimChampsAvecDataRowClient(lookup)
                If Me.cbxCivilite.SelectedItem Is Nothing Then
                    SetStatus(Me.cbxCivilite, StatusType.Null)
                Else
                    SetStatus(Me.cbxCivilite, StatusType.Valid)
                End If
            ''''''''''''''''''
            ' Mode duplication
            ''''''''''''''''''
            Case MODE_DUPLICATION
                ' Duplication loads the source client like modification does, but saving adds a
                ' new row instead of editing this one.
                Dim lookup As DataRow = LectureDonnees(mainForm.Bdd1.Client, "numIdClient", inputValeur)
                AlimChampsAvecDataRowClient(lookup)
                If Me.cbxCivilite.SelectedItem Is Nothing Then
                    SetStatus(Me.cbxCivilite, StatusType.Null)
                Else
                    SetStatus(Me.cbxCivilite, StatusType.Valid)
                End If
            ''''''''''''''''''
            ' Mode suppression
            ''''''''''''''''''
            Case MODE_SUPPRESSION
                Dim lookup As DataRow = LectureDonnees(mainForm.Bdd1.Client, "numIdClient", inputValeur)
                AlimChampsAvecDataRowClient(lookup)
                ' Every control is locked except the comment box, so a comment can still be added
                ' to the deletion.
                AllControlsDisabled(Me)
                UcCommentaires.Enabled = True
                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                statut = "Inactif"
            ''''''''''''''''''''
            ' Mode visualisation
            ''''''''''''''''''''
            Case MODE_VISUALISATION
                Dim lookup As DataRow = LectureDonnees(mainForm.Bdd1.Client, "numIdClient", inputValeur)
                AlimChampsAvecDataRowClient(lookup)
                AllControlsDisabled(Me)
            ''''''
            ' Reste
            ''''''
            Case Else
                ' An unknown mode still reaches Design below, which leaves the save button
                ' disabled, because such a mode falls into the Load branch.
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
        End Select
        Design(EventType.Load)
    End Sub

    Private Sub BtnEnregistrer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEnregistrer.Click
        ' The button is disabled at once to block a second click. In modification mode the form
        ' stays open, and the button only comes back when a later input runs Design.
        btnEnregistrer.Enabled = False
        Select Case inputModeOuverture
            ''''''''''''''''''''''''''''''''''''
            ' Mode création, mode duplication
            ''''''''''''''''''''''''''''''''''''
            Case MODE_CREATION, MODE_DUPLICATION
                Dim dr_suivant As DataRow = mainForm.Bdd1.Client.NewRow
                AlimDataRowClientAvecChamps(dr:=dr_suivant)
                Try
                    ' Rows.Add can throw, for example on a constraint violation; the message is
                    ' shown and the form still closes.
                    mainForm.Bdd1.Client.Rows.Add(dr_suivant)
                Catch ex As Exception
                    MsgBox(Prompt:=ex.Message, Buttons:=MsgBoxStyle.Critical, Title:=ERREUR_TECHNIQUE)
                End Try
                Me.Close()
            ''''''''''''''''''''''''''
            ' Mode modification
            ''''''''''''''''''''''''''
            Case MODE_MODIFICATION
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Client, "numIdClient", inputValeur)
                dr.BeginEdit()
                AlimDataRowClientAvecChamps(dr:=dr)
                dr.EndEdit()
                ' AcceptChanges makes the edited values the row's original values and sets its
                ' RowState back to Unchanged.
                dr.AcceptChanges()
            ''''''''''''''''''''''
            ' Mode Suppression
            ''''''''''''''''''''''
            Case MODE_SUPPRESSION
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Client, "numIdClient", inputValeur)
                dr.BeginEdit()
                AlimDataRowClientAvecChamps(dr:=dr)
                dr.EndEdit()
                dr.AcceptChanges()
                Me.Close()
        End Select
        ' Runs after every branch, including modification, where the form stays open.
        EnregistrerBaseDeDonnees()
    End Sub
    Private Sub BtnQuitter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs together with Field_Changed on the same TextChanged event, so Design is evaluated twice
    ''' for each keystroke in the name.
    ''' </summary>
    Private Sub TxtNom_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtNom.TextChanged
        Dim modif_same_client As Boolean = False
        Select Case inputModeOuverture
            Case MODE_CREATION
        End Select
        ' A name made only of spaces counts as empty and gets Null status, not Valid.
        If Me.txtNom.Text.Trim.Length > 0 AndAlso Not modif_same_client Then
            ErrorProvider.SetError(Me.txtNom, String.Empty)
            SetStatus(Me.txtNom, StatusType.Valid)
        Else
            If Me.txtNom.Text.Trim.Length = 0 Then
                SetStatus(Me.txtNom, StatusType.Null)
            Else
                SetStatus(Me.txtNom, StatusType.Invalid)
            End If
        End If
        Me.Update()
        Me.Refresh()
        Design(EventType.Input)
    End Sub

    ''' <summary>
    ''' Writes every editable column. Empty text boxes are stored as empty strings, while only an
    ''' unselected civility becomes DBNull.
    ''' </summary>
    Private Sub AlimDataRowClientAvecChamps(ByRef dr As DataRow)
        If Me.cbxCivilite.SelectedItem Is Nothing Then
            dr("civilite") = DBNull.Value
        Else
            dr("civilite") = Me.cbxCivilite.SelectedItem.ToString
        End If
        dr("nom") = Me.txtNom.Text
        dr("prenom") = Me.txtPrenom.Text

        dr("adresse") = Me.txtAdresse.Text
        dr("adresseSuite") = Me.txtAdresseSuite.Text
        dr("codePostal") = Me.txtCodePostal.Text
        dr("ville") = Me.txtVille.Text
        dr("pays") = Me.txtPays.Text

        dr("telFixe") = Me.txtTelFixe.Text
        dr("telMobile") = Me.txtTelMobile.Text
        dr("fax") = Me.txtFax.Text
        dr("email") = Me.txtAdresseEmail.Text
        ' The status column follows the open mode rather than the loaded statut field, so saving
        ' from any mode except deletion stores "Actif".
        If inputModeOuverture = MODE_SUPPRESSION Then
            dr("statut") = "Inactif"
        Else
            dr("statut") = "Actif"
        End If
        dr("commentaire") = Me.UcCommentaires.GetRtf
    End Sub

    ''' <summary>
    ''' Nom and prenom are copied even when null, and DBNull.ToString gives an empty string. The
    ''' other columns are copied only when not null, so their controls keep whatever text they
    ''' already had.
    ''' </summary>
    Private Sub AlimChampsAvecDataRowClient(ByVal dr As DataRow)
        If Not Convert.IsDBNull(dr("civilite")) Then
            Me.cbxCivilite.SelectedItem = dr("civilite").ToString
        End If
        Me.txtNom.Text = dr("nom").ToString
        Me.txtPrenom.Text = dr("prenom").ToString

        If Not Convert.IsDBNull(dr("adresse")) Then Me.txtAdresse.Text = dr("adresse").ToString
        If Not Convert.IsDBNull(dr("adresseSuite")) Then Me.txtAdresseSuite.Text = dr("adresseSuite").ToString
        If Not Convert.IsDBNull(dr("codePostal")) Then Me.txtCodePostal.Text = dr("codePostal").ToString
        If Not Convert.IsDBNull(dr("ville")) Then Me.txtVille.Text = dr("ville").ToString
        If Not Convert.IsDBNull(dr("pays")) Then Me.txtPays.Text = dr("pays").ToString

        If Not Convert.IsDBNull(dr("telFixe")) Then Me.txtTelFixe.Text = dr("telFixe").ToString
        If Not Convert.IsDBNull(dr("telMobile")) Then Me.txtTelMobile.Text = dr("telMobile").ToString
        If Not Convert.IsDBNull(dr("fax")) Then Me.txtFax.Text = dr("fax").ToString
        If Not Convert.IsDBNull(dr("email")) Then Me.txtAdresseEmail.Text = dr("email").ToString

        If Not Convert.IsDBNull(dr("statut")) Then
            Me.statut = dr("statut").ToString
        Else
            ' A client with no stored status is treated as active.
            Me.statut = "Actif"
        End If

        If Not Convert.IsDBNull(dr("commentaire")) Then UcCommentaires.SetRtf(dr("commentaire").ToString)
    End Sub

    Private Sub FrmAqua_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        UpdateRectangle(e.Graphics, Me)
    End Sub

    ''' <summary>
    ''' Duplication and deletion judge validity straight away, because their fields come prefilled
    ''' from an existing row. In the other modes the button stays off on first display and waits for
    ''' the first input. For example, in creation mode the button is off after load and turns on
    ''' only when a later change leaves AllControlsIsValid true.
    ''' </summary>
    Private Sub Design(ByVal evenenement As EventType)
        If Me.inputModeOuverture = MODE_DUPLICATION Then
            If Not AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        ElseIf Me.inputModeOuverture = MODE_SUPPRESSION Then
            If Not AllControlsIsValid(Me) Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        Else
            If evenenement = EventType.Load Then
                ' Formulaire affiché pour la première fois
                btnEnregistrer.Enabled = False
            Else
                If Not AllControlsIsValid(Me) Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any change to a text box or the comment box re-evaluates the save button without changing
    ''' field statuses.
    ''' </summary>
    Private Sub Field_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles txtNom.TextChanged, txtAdresseSuite.TextChanged, txtAdresse.TextChanged, txtVille.TextChanged, txtCodePostal.TextChanged, txtFax.TextChanged, txtPays.TextChanged, txtTelFixe.TextChanged, txtAdresseEmail.TextChanged, txtTelMobile.TextChanged, txtPrenom.TextChanged, UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged
        Design(EventType.Input)
    End Sub
    ''' <summary>
    ''' Marks the client with the given numIdClient as inactive and saves at once, without needing
    ''' the form's controls or its open mode.
    ''' </summary>
    Public Sub SupprimerClient(ByVal numIdClient As Integer)
        Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.Client, "numIdClient", numIdClient.ToString)
        dr.BeginEdit()
        dr("statut") = "Inactif"
        dr.EndEdit()
        dr.AcceptChanges()
        EnregistrerBaseDeDonnees()
    End Sub

    ''' <summary>
    ''' Required by IFormBase; this form has nothing to reload.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub

    '''''''''''''''''''''
    ' FIN Gestion events
    '''''''''''''''''''''

    Private Sub CbxCivilite_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbxCivilite.SelectedIndexChanged
        ' Clearing the selection sets the civility back to Null, which blocks saving in the same
        ' way an empty name does.
        If Me.cbxCivilite.SelectedItem Is Nothing Then
            SetStatus(Me.cbxCivilite, StatusType.Null)
        Else
            SetStatus(Me.cbxCivilite, StatusType.Valid)
        End If
        Me.Update()
        Me.Refresh()
        Design(EventType.Input)
    End Sub

End Class
