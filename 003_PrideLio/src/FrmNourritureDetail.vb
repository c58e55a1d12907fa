' Shows one record of the Nourriture table from mainForm.Bdd1 and lets the user create, duplicate,
' edit, delete, view or favourite it, according to the mode string placed in inputModeOuverture
' before the form loads. Load reads the row whose id is in inputValeur and copies it into the
' controls through AlimChampsAvecDataRowNourriture. Saving copies the controls back through
' AlimDataRowNourritureAvecChamps, which also sets the status and may send a summary to the
' server, and then writes the database. Favourites mode does the whole round trip inside Load and
' closes without being shown. Design recomputes whether the save button is enabled after each
' edit.
Imports Obmetor.Common
Imports System.Reflection

Public Class FrmNourritureDetail
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Must be set by the caller before the form is shown, because Load and every later handler
    ''' branch on it.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Id as text, matched against numIdNourriture by LectureDonnees; creation mode does not read
    ''' it.
    ''' </summary>
    Public inputValeur As String = String.Empty
    Private statut As String = String.Empty
    ''' <summary>
    ''' Loaded from the row's "O"/"N" value and written back as "O" when True and "N" otherwise.
    ''' </summary>
    Private favoris As Boolean = False

    Private Sub FrmNourritureDetail_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        FonctionsCommunes.ExecuteShellWiki("Nourritures", String.Empty)
    End Sub

    Private Sub FrmNourritureDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Text + " - " + inputModeOuverture

        cbxMarque.DataSource = FonctionsPrideLio.GetMarqueTrieeFavorisNom()
        cbxMarque.DisplayMember = "nom"
        cbxMarque.ValueMember = "numIdMarque"
        ' Value 0 leaves the brand unset for a new record; the other modes overwrite it from the
        ' row.
        cbxMarque.SelectedValue = 0

        Select Case inputModeOuverture
            Case ConstantesCommunes.MODE_CREATION
                ' The name starts in its initial state, so the save button stays disabled until
                ' the name becomes valid.
                FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.Initial)

            Case ConstantesCommunes.MODE_MODIFICATION
                Dim drModif As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Nourriture, "numIdNourriture", inputValeur)
                AlimChampsAvecDataRowNourriture(drModif)

            Case ConstantesCommunes.MODE_DUPLICATION
                Dim drDuplic As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Nourriture, "numIdNourriture", inputValeur)
                AlimChampsAvecDataRowNourriture(drDuplic)

            Case ConstantesCommunes.MODE_FAVORIS
                Visible = False
                Opacity = 0
                ' Sous Mono, changer ShowInTaskbar recrée la fenêtre et relance Load : le favori serait basculé deux fois.
                If Not FonctionsCommunes.IsMonoExec() Then ShowInTaskbar = False
                Dim drFav As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Nourriture, "numIdNourriture", inputValeur)
                AlimChampsAvecDataRowNourriture(drFav)
                ' Inverts the stored flag: "O" gives False, and any other value or null gives
                ' True, so the write below toggles the favourite.
                If Not Convert.IsDBNull(drFav.Item("favoris")) Then
                    If drFav.Item("favoris").ToString() = "O" Then
                        favoris = False
                    Else
                        favoris = True
                    End If
                Else
                    favoris = True
                End If
                ' The controls were just filled from this same row, so only the favourite differs;
                ' the status still passes through the non-creation branch and becomes "Modifié" or
                ' "Noté/Commenté".
                drFav.BeginEdit()
                AlimDataRowNourritureAvecChamps(drFav)
                drFav.EndEdit()
                drFav.AcceptChanges()
                FonctionsPrideLio.EnregistrerBaseDeDonnees()
                Me.Close()

            Case ConstantesCommunes.MODE_SUPPRESSION
                Dim drSup As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Nourriture, "numIdNourriture", inputValeur)
                AlimChampsAvecDataRowNourriture(drSup)
                ' Everything is read-only except the comment editor, and the save button is
                ' relabelled as a delete button.
                FonctionsCommunes.AllControlsDisabled(Me)
                UcCommentaires.Enabled = True
                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer
                statut = "Inactif"

            Case ConstantesCommunes.MODE_VISUALISATION
                Dim drVisu As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Nourriture, "numIdNourriture", inputValeur)
                AlimChampsAvecDataRowNourriture(drVisu)
                FonctionsCommunes.AllControlsDisabled(Me)

            Case Else
                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
        End Select

        ' With Activated, creation, modification and visualisation keep save disabled, while
        ' duplication and deletion enable it at once if all controls are valid.
        Design(ConstantesCommunes.EventType.Activated)
    End Sub

    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click
        ' Disabled at the start so a second click cannot repeat the save; in modification mode the
        ' form stays open and Design re-enables it on the next edit.
        btnEnregistrer.Enabled = False
        'True s'il y a besoin d'ajouter une ligne en base
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            Dim dr As DataRow = mainForm.Bdd1.Nourriture.NewRow()
            AlimDataRowNourritureAvecChamps(dr)
            ' If Add throws, the message is shown, but the form still closes and the database
            ' write below still runs.
            Try
                mainForm.Bdd1.Nourriture.Rows.Add(dr)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try
            Me.Close()
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION Then
            ' Modification edits the row in place and leaves the form open.
            Dim drModif As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Nourriture, "numIdNourriture", inputValeur)
            drModif.BeginEdit()
            AlimDataRowNourritureAvecChamps(drModif)
            drModif.EndEdit()
            drModif.AcceptChanges()
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            ' Deletion keeps the row and only sets its status to "Inactif" through
            ' AlimDataRowNourritureAvecChamps.
            Dim drSup As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Nourriture, "numIdNourriture", inputValeur)
            drSup.BeginEdit()
            AlimDataRowNourritureAvecChamps(drSup)
            drSup.EndEdit()
            drSup.AcceptChanges()
            Me.Close()
        End If

        ' Runs after the add or edit in every branch above.
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
    End Sub

    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    Private Sub TxtNom_TextChanged(sender As Object, e As EventArgs) Handles txtNom.TextChanged
        ' Only creation checks for duplicates. It compares names case-insensitively, so
        ' "Croquettes" matches "croquettes", and only against rows whose status reads "actif" in
        ' any case.
        Dim similaire As Boolean = False
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION Then
            For i As Integer = 0 To mainForm.Bdd1.Nourriture.Rows.Count - 1
                If mainForm.Bdd1.Nourriture.Rows(i).Item("nom").ToString().ToLower() = txtNom.Text.ToLower() AndAlso mainForm.Bdd1.Nourriture.Rows(i).Item("statut").ToString().ToLower() = "actif" Then
                    ErrorProvider.SetError(txtNom, My.Resources.nomPresentBase)
                    similaire = True
                    Exit For
                End If
            Next
        End If

        ' A non-blank unique name is valid, a blank name goes back to initial, and a non-blank
        ' duplicate is invalid and keeps the error text.
        If txtNom.Text.Trim.Length > 0 AndAlso Not similaire Then
            ErrorProvider.SetError(txtNom, String.Empty)
            FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.Valid)
        ElseIf txtNom.Text.Trim.Length = 0 Then
            FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.Initial)
        Else
            FonctionsCommunes.SetStatus(txtNom, ConstantesCommunes.StatusType.Invalid)
        End If

        ' Forces an immediate repaint before Design rechecks the save button.
        Update()
        Refresh()
        Design(ConstantesCommunes.EventType.TextChanged)
    End Sub

#Region "Gestion Base et Champs"
    ''' <summary>
    ''' Callers editing an existing row wrap this in BeginEdit and EndEdit.
    ''' </summary>
    Private Sub AlimDataRowNourritureAvecChamps(ByRef dr As DataRow)
        ' A missing brand is stored as 0, the same value Load uses for "no brand".
        If cbxMarque.SelectedValue Is Nothing Then
            dr("numIdMarque") = 0
        Else
            dr("numIdMarque") = cbxMarque.SelectedValue
        End If

        ' Keeps the name from before the overwrite for the server message; if reading it throws,
        ' the name stays empty.
        Dim ancienNom As String = String.Empty
        Try
            ancienNom = dr("nom").ToString()
        Catch ex As Exception
        End Try

        dr("nom") = txtNom.Text

        ' An empty selection is stored as DBNull, which AlimChampsAvecDataRowNourriture skips when
        ' reloading.
        If cbxType.SelectedItem Is Nothing Then
            dr("type") = DBNull.Value
        Else
            dr("type") = cbxType.SelectedItem.ToString()
        End If

        If cbxEspece.SelectedItem Is Nothing Then
            dr("espece") = DBNull.Value
        Else
            dr("espece") = cbxEspece.SelectedItem.ToString()
        End If

        ' The status depends on the mode. Modification and favourite modes give "Modifié", raised
        ' to "Noté/Commenté" only when a note is selected and either the note differs or the
        ' stored comment differs from both the RTF and the plain text.
        If inputModeOuverture = ConstantesCommunes.MODE_CREATION OrElse inputModeOuverture = ConstantesCommunes.MODE_DUPLICATION Then
            dr("statut") = "Ajouté"
        ElseIf inputModeOuverture = ConstantesCommunes.MODE_SUPPRESSION Then
            dr("statut") = "Inactif"
        Else
            dr("statut") = "Modifié"
            If cbxNotePerso.SelectedItem IsNot Nothing Then
                ' Example: a stored note "3" with "4" selected gives "Noté/Commenté"; the same
                ' note and an unchanged comment leave "Modifié".
                If (Convert.IsDBNull(dr("notePerso")) AndAlso cbxNotePerso.SelectedItem IsNot Nothing) OrElse (Not Convert.IsDBNull(dr("notePerso")) AndAlso dr("notePerso").ToString() <> cbxNotePerso.SelectedItem.ToString()) Then
                    dr("statut") = "Noté/Commenté"
                End If
                If (Convert.IsDBNull(dr("commentaire")) AndAlso cbxNotePerso.SelectedItem.ToString() <> String.Empty) OrElse (Not Convert.IsDBNull(dr("commentaire")) AndAlso (dr("commentaire").ToString() <> UcCommentaires.GetRtf() AndAlso dr("commentaire").ToString() <> UcCommentaires.GetText())) Then
                    dr("statut") = "Noté/Commenté"
                End If
            End If
        End If

        ' Must come after the status tests, which read the old notePerso and commentaire; if moved
        ' earlier, the tests would compare the new values with themselves.
        If cbxNotePerso.SelectedItem Is Nothing Then
            ' No note is stored as an empty string, not DBNull.
            dr("notePerso") = String.Empty
        Else
            dr("notePerso") = cbxNotePerso.SelectedItem
        End If
        ' The comment is always saved in RTF form.
        dr("commentaire") = UcCommentaires.GetRtf()
        If favoris Then
            If favoris Then
                dr("favoris") = "O"
            Else
                dr("favoris") = "N"
            End If
        Else
            dr("favoris") = "N"
        End If

        'Envoi vers serveur si param coché, connecté internet et statut specifique
        Try
            ' The summary is sent only when the send setting reads "True" and a connection is
            ' reported.
            If ConstantesCommunes.ENVOI_DONNEES = "True" AndAlso DalmeNia.FonctionsDalmeNia.IsConnected Then
                'Modification par le mainteneur ou création perso deja validée par le mainteneur
                If dr("statut").ToString() = "Ajouté" OrElse dr("statut").ToString() = "Inactif" OrElse (dr("statut").ToString() = "Modifié" AndAlso inputModeOuverture = ConstantesCommunes.MODE_MODIFICATION) Then
                    ' Read from the file-version attribute of the assembly at FICHIER_DATABASE; if
                    ' loading fails, the message carries an empty version.
                    Dim version As String = String.Empty
                    Try
                        For Each att As Object In System.Reflection.Assembly.LoadFile(ConstantesCommunes.FICHIER_DATABASE).GetCustomAttributes(True)
                            If TypeOf (att) Is AssemblyFileVersionAttribute Then
                                version = (CType(att, AssemblyFileVersionAttribute)).Version
                            End If
                        Next
                    Catch ex As Exception
                    End Try

                    ' A text header with version, mode and previous name, followed by an XML
                    ' fragment whose values go through XmlTexte; the brand is the combo's display
                    ' text, not its id.
                    FonctionsPrideLio.EnvoiFiche("FICHE Nourritures V" + version + vbCrLf + inputModeOuverture + " de " + ancienNom + vbCrLf + vbCrLf + "<nourriture><Nom>" + XmlTexte(dr("nom")) + "</Nom><Marque>" + XmlTexte(cbxMarque.Text) + "</Marque><Type>" + XmlTexte(dr("type")) + "</Type><Espece>" + XmlTexte(dr("espece")) + "</Espece><auteurAquabase /><urlAquabase /></nourriture>", "nourriture", version)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Null type, species, note, comment or favourite leave those controls unchanged; statut falls
    ''' back to "Initial".
    ''' </summary>
    Private Sub AlimChampsAvecDataRowNourriture(ByVal dr As DataRow)
        ' Selects the brand by id through the ValueMember set in Load.
        cbxMarque.SelectedValue = CInt(dr("numIdMarque"))
        txtNom.Text = dr("nom").ToString()
        If Not Convert.IsDBNull(dr("type")) Then
            cbxType.SelectedItem = dr("type").ToString()
        End If
        If Not Convert.IsDBNull(dr("espece")) Then
            cbxEspece.SelectedItem = dr("espece").ToString()
        End If

        If Not Convert.IsDBNull(dr("statut")) Then
            statut = dr("statut").ToString()
        Else
            statut = "Initial"
        End If

        If Not Convert.IsDBNull(dr("notePerso")) Then
            cbxNotePerso.SelectedItem = dr("notePerso")
        End If
        If Not Convert.IsDBNull(dr("commentaire")) Then
            UcCommentaires.SetRtf(dr("commentaire").ToString())
        End If

        ' Shows the filled or empty favourite image so that it matches favoris.
        If Not Convert.IsDBNull(dr("favoris")) Then
            If dr("favoris").ToString() = "O" Then
                pbFavoris.Image = My.Resources.favoris
                favoris = True
            Else
                pbFavoris.Image = My.Resources.favorisVide
                favoris = False
            End If
        End If
    End Sub
#End Region

#Region "Gestion Interface"
    Private Sub FrmAqua_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        ' Each repaint hands the drawing of the frame to the shared helper.
        FonctionsCommunes.UpdateRectangle(e.Graphics, Me)
    End Sub

    ''' <summary>
    ''' Duplication and deletion always follow AllControlsIsValid; the other modes keep save
    ''' disabled on Activated and follow validity only after a change.
    ''' </summary>
    Private Sub Design(ByVal evenenement As ConstantesCommunes.EventType)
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
            If evenenement = ConstantesCommunes.EventType.Activated Then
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

    ''' <summary>
    ''' A change to the note or the comment rechecks the save button, as a name change does.
    ''' </summary>
    Private Sub Field_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles cbxNotePerso.SelectedIndexChanged, UcCommentaires.ToolBarClick, UcCommentaires.RichtextChanged
        Design(ConstantesCommunes.EventType.TextChanged)
    End Sub
#End Region

#Region "Interface IFormBase"
    ''' <summary>
    ''' Marks the row "Inactif" and writes the database without the form, the status rules or the
    ''' server summary that deletion through the button uses.
    ''' </summary>
    Public Sub SupprimerNourriture(numIdNourriture As Integer)
        Dim dr As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.Nourriture, "numIdNourriture", numIdNourriture.ToString())
        dr.BeginEdit()
        dr("statut") = "Inactif"
        dr.EndEdit()
        dr.AcceptChanges()
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
    End Sub

    ''' <summary>
    ''' Required by IFormBase; this form reloads nothing here.
    ''' </summary>
    Public Sub RefreshData(ByVal objet As Object) Implements Presentation.IFormBase.RefreshData

    End Sub
#End Region
End Class
