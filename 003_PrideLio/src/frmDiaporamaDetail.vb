' Edits one slideshow photo record of an aquarium, stored as a row of mainForm.Bdd1.DiaporamaAqua.
' Before the form loads, the caller sets inputModeOuverture to a MODE_ constant and inputValeur to
' the row's numIdPhoto. Form_Load picks the work by mode and fills controls from the row through
' AlimChampsAvecDataRow. The save button writes the controls back through AlimDataRowAvecChamps
' and then calls EnregistrerBaseDeDonnees. Deletion is soft: the row's statut column is set to
' "Inactif", carried by the form-level statut field, and Design enables or disables the save
' button after each field change.
Imports Obmetor.Common

Public Class frmDiaporamaDetail
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    Public inputModeOuverture As String = String.Empty
    Public inputValeur As String = String.Empty
    Public inputNumIdAqua As String = String.Empty
    Public outputImageGoogle As Bitmap = Nothing

    Private compteur As Integer = 0
    Private rechercheAvant As String = String.Empty

    ''' <summary>
    ''' Written into the row's statut column by AlimDataRowAvecChamps. Creation sets it to "Actif",
    ''' the deletion modes set it to "Inactif", and the other modes copy it from the loaded row.
    ''' </summary>
    Public statut As String = String.Empty

    Private Sub FrmDiaporamaDetail_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Diaporama", String.Empty)
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        ' The handler is detached while DataSource is bound, so the selection changes raised by
        ' binding do not run Design before the mode is applied. It is reattached right after.
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut='Actif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_TextChanged

        Text = Text & " - " & inputModeOuverture

        Select Case inputModeOuverture

            Case MODE_CREATION

                ' An explicit inputNumIdAqua wins and locks the combo; otherwise the default
                ' constant only preselects. CInt throws on a non-numeric string.
                If inputNumIdAqua <> String.Empty Then
                    cbxAquarium.SelectedValue = CInt(inputNumIdAqua)
                    cbxAquarium.Enabled = False
                ElseIf NUMID_AQUARIUM_PAR_DEFAUT <> String.Empty Then
                    cbxAquarium.SelectedValue = CInt(NUMID_AQUARIUM_PAR_DEFAUT)
                End If

                ' If the preset id is not among the active aquariums, SelectedValue stays Nothing
                ' and the combo is flagged KO.
                If cbxAquarium.SelectedValue Is Nothing Then
                    SetStatus(cbxAquarium, StatusType.KO)
                End If

                statut = "Actif"

            Case MODE_MODIFICATION

                ' Modification, duplication and visualisation load the same way; duplication
                ' differs only at save, where it adds a new row.
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.DiaporamaAqua, "numIdPhoto", inputValeur)
                AlimChampsAvecDataRow(dr)

            Case MODE_DUPLICATION

                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.DiaporamaAqua, "numIdPhoto", inputValeur)
                AlimChampsAvecDataRow(dr)

            Case MODE_VISUALISATION

                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.DiaporamaAqua, "numIdPhoto", inputValeur)
                AlimChampsAvecDataRow(dr)

                ' Visualisation freezes every control. Suppression then re-enables only the
                ' comment editor and turns the save button into a delete button.
                AllControlsDisabled(Me)

            Case MODE_SUPPRESSION

                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.DiaporamaAqua, "numIdPhoto", inputValeur)
                AlimChampsAvecDataRow(dr)

                AllControlsDisabled(Me)
                UcCommentaires.Enabled = True

                btnEnregistrer.Text = My.Resources.boutonSupprimer
                btnEnregistrer.Image = My.Resources.supprimer

                ' Set after AlimChampsAvecDataRow, so it overrides the status copied from the row.
                statut = "Inactif"

            Case MODE_SUPPRESSION_MULTIPLE

                ' Runs with no user action: fills the controls from the row, writes them back with
                ' statut "Inactif", saves, and closes the form from inside Load.
                Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.DiaporamaAqua, "numIdPhoto", inputValeur)
                AlimChampsAvecDataRow(dr)

                dr = LectureDonnees(mainForm.Bdd1.DiaporamaAqua, "numIdPhoto", inputValeur)
                dr.BeginEdit()
                statut = "Inactif"
                AlimDataRowAvecChamps(dr)

                dr.EndEdit()
                ' AcceptChanges commits the edit in memory, leaving the row Unchanged, before the
                ' database is saved.
                dr.AcceptChanges()

                '  Enregistrer la base de données
                EnregistrerBaseDeDonnees()

                Close()

            Case Else

                MsgBox(My.Resources.erreurModeOuverture, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)

        End Select

        Visible = True

        ' With EventType.Load, creation and modification keep the save button disabled until a
        ' field changes.
        Design(EventType.Load)

    End Sub

    Private Sub BtnEnregistrer_Click(sender As Object, e As EventArgs) Handles btnEnregistrer.Click

        ' Disabled first so a second click cannot add the row twice; Design enables it again on a
        ' later field change.
        btnEnregistrer.Enabled = False

        If inputModeOuverture = MODE_CREATION OrElse inputModeOuverture = MODE_DUPLICATION Then

            ' NewRow returns a Detached row until Rows.Add, which is the state
            ' AlimDataRowAvecChamps tests for the aquarium default.
            Dim dr As DataRow = mainForm.Bdd1.DiaporamaAqua.NewRow

            AlimDataRowAvecChamps(dr)
            Try
                ' If Add throws, for example on a constraint, the message is shown and the form
                ' still closes.
                mainForm.Bdd1.DiaporamaAqua.Rows.Add(dr)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try

            Close()

        ElseIf inputModeOuverture = MODE_MODIFICATION Then

            ' Unlike the other modes, modification leaves the form open after saving.
            Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.DiaporamaAqua, "numIdPhoto", inputValeur)
            dr.BeginEdit()

            AlimDataRowAvecChamps(dr)

            dr.EndEdit()
            dr.AcceptChanges()

        ElseIf inputModeOuverture = MODE_SUPPRESSION Then

            Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.DiaporamaAqua, "numIdPhoto", inputValeur)
            dr.BeginEdit()

            AlimDataRowAvecChamps(dr)

            dr.EndEdit()
            dr.AcceptChanges()

            Close()

        End If


        '  Enregistrer la base de données
        EnregistrerBaseDeDonnees()

    End Sub

    ''' <summary>
    ''' Soft-deletes a row by id without showing the form. Only statut changes, whereas
    ''' MODE_SUPPRESSION also rewrites the other columns from the controls.
    ''' </summary>
    Public Sub SupprimerDiaporama(numIdDiapo As Integer)

        Dim dr As DataRow = LectureDonnees(mainForm.Bdd1.DiaporamaAqua, "numIdPhoto", numIdDiapo.ToString)
        dr.BeginEdit()

        dr("statut") = "Inactif"

        dr.EndEdit()
        dr.AcceptChanges()

        '  Enregistrer la base de données
        EnregistrerBaseDeDonnees()

    End Sub

    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click
        Close()
    End Sub

    ''' <summary>
    ''' The photo step reads numIdPhoto from the row, so that column must already be set when this
    ''' runs.
    ''' </summary>
    Private Sub AlimDataRowAvecChamps(ByRef dr As DataRow)

        '  Alimentation des champs
        If cbxAquarium.SelectedValue Is Nothing Then
            ' With no aquarium selected, 0 is stored on a new row; an existing row keeps its own.
            If dr.RowState = DataRowState.Detached Then
                dr("numIdAqua") = 0
            End If
        Else
            dr("numIdAqua") = cbxAquarium.SelectedValue
        End If

        ' Nothing for a DateTime is DateTime.MinValue. The date goes through a string round trip
        ' via StringToDate.
        If dtpDate.Value <> Nothing Then
            dr("date") = StringToDate(dtpDate.Value.ToString)
        End If

        ' The image is re-encoded as GIF under CHEMIN_LOCAL_IMAGES. For numIdPhoto 42 the file is
        ' diaporamas/42.gif, and that relative path is stored in photo. If saving fails, a message
        ' is shown and photo keeps its old value.
        If btnPhoto.BackgroundImage IsNot Nothing Then
            Try
                Using toto As New Bitmap(btnPhoto.BackgroundImage)
                    toto.Save(ConstantesCommunes.CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & "diaporamas" & System.IO.Path.DirectorySeparatorChar & dr.Item("numIdPhoto").ToString & ".gif", System.Drawing.Imaging.ImageFormat.Gif)
                End Using
                dr("photo") = "diaporamas" & System.IO.Path.DirectorySeparatorChar & dr.Item("numIdPhoto").ToString & ".gif"
            Catch ex As Exception
                MsgBox("Erreur lors de l'enregistrement de l'image" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
            End Try
        End If

        dr("commentaire") = UcCommentaires.GetRtf

        dr("statut") = statut

    End Sub

    ''' <summary>
    ''' Mirror of AlimDataRowAvecChamps, from the row to the controls.
    ''' </summary>
    Private Sub AlimChampsAvecDataRow(dr As DataRow)
        cbxAquarium.SelectedValue = dr("numIdAqua")

        Dim dateFile As DateTime = Nothing
        ' An unparsable date falls back to the picker's MinDate. The second Try catches a date
        ' outside the picker's range.
        Try
            dateFile = StringToDate(dr("date").ToString)
        Catch ex As Exception
            dateFile = dtpDate.MinDate
        End Try

        Try
            dtpDate.Value = dateFile
        Catch ex As Exception
            dtpDate.Value = dtpDate.MinDate
        End Try


        If Not Convert.IsDBNull(dr("photo")) Then
            Try
                ' The previous image is disposed before it is replaced. A load failure is
                ' swallowed and leaves the button without an image.
                If btnPhoto.BackgroundImage IsNot Nothing Then
                    btnPhoto.BackgroundImage.Dispose()
                    btnPhoto.BackgroundImage = Nothing
                End If
                ' Stored paths may use a backslash; Replace turns it into the platform separator.
                btnPhoto.BackgroundImage = FonctionsCommunes.FromFile(ConstantesCommunes.CHEMIN_LOCAL_IMAGES & System.IO.Path.DirectorySeparatorChar & dr("photo").ToString.Replace("\", System.IO.Path.DirectorySeparatorChar))

            Catch ex As Exception

            End Try

            ' The button caption moves to the tooltip before it is cleared, so it stays readable
            ' over the picture.
            ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
            btnPhoto.Text = String.Empty

        End If

        If Not Convert.IsDBNull(dr("commentaire")) Then
            UcCommentaires.SetRtf(dr("commentaire").ToString)
        End If

        If Not Convert.IsDBNull(dr("statut")) Then
            statut = dr("statut").ToString
        End If

    End Sub

    Private Sub Frm_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        UpdateRectangle(e.Graphics, Me)
    End Sub

    ''' <summary>
    ''' The aquarium combo shows as read-only once a value is selected. Duplication and suppression
    ''' enable saving as soon as all controls are valid, even on Load; the other modes check
    ''' validity only on later events.
    ''' </summary>
    Private Sub Design(evenenement As EventType)

        If cbxAquarium.SelectedValue IsNot Nothing Then
            SetStatus(cbxAquarium, StatusType.READONLY)
        End If

        If inputModeOuverture = MODE_DUPLICATION Then
            If AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        ElseIf inputModeOuverture = MODE_SUPPRESSION Then
            If AllControlsIsValid(Me) = False Then
                btnEnregistrer.Enabled = False
            Else
                btnEnregistrer.Enabled = True
            End If
        Else
            If evenenement = EventType.Load Then
                btnEnregistrer.Enabled = False
            Else

                If AllControlsIsValid(Me) = False Then
                    btnEnregistrer.Enabled = False
                Else
                    btnEnregistrer.Enabled = True
                End If

            End If
        End If

        ' Refresh repaints the form, which runs Frm_Paint.
        Refresh()

    End Sub

    ''' <summary>
    ''' Loads the chosen picture into the button and replaces the comment with the file name without
    ''' its extension, so C:\x\poisson.jpg gives "poisson".
    ''' </summary>
    Private Sub BtnPhoto_Click(sender As Object, e As EventArgs) Handles btnPhoto.Click

        ofdPhoto.Filter = My.Resources.fichiersImagesBmpJpg
        ofdPhoto.FileName = String.Empty
        If ofdPhoto.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim img As Image = FonctionsCommunes.FromFile(ofdPhoto.FileName)
                img.GetThumbnailImage(btnPhoto.Width, btnPhoto.Height, Nothing, Nothing).Dispose()
                If btnPhoto.BackgroundImage IsNot Nothing Then btnPhoto.BackgroundImage.Dispose()
                btnPhoto.BackgroundImage = img
                ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                btnPhoto.Text = String.Empty
                UcCommentaires.SetRtf(IO.Path.GetFileNameWithoutExtension(ofdPhoto.FileName))
            Catch ex As Exception
                Try
                    ' If the first attempt throws, the file is loaded once more without touching
                    ' the comment; a second failure shows a message.
                    btnPhoto.BackgroundImage = FonctionsCommunes.FromFile(ofdPhoto.FileName)
                    ToolTip.SetToolTip(btnPhoto, btnPhoto.Text)
                    btnPhoto.Text = String.Empty
                Catch ex1 As Exception
                    MsgBox(My.Resources.problemeAjoutImage, MsgBoxStyle.Critical, ERREUR_TECHNIQUE)
                End Try
            End Try

            '  Rafraichir l'affichage
            Design(EventType.SelectedIndexChanged)

        End If

    End Sub

    ''' <summary>
    ''' One handler for every editable field, so any change re-evaluates the save button.
    ''' </summary>
    Private Sub Field_TextChanged(sender As Object, e As EventArgs) Handles UcCommentaires.RichtextChanged, UcCommentaires.ToolBarClick, dtpDate.ValueChanged, cbxAquarium.SelectedIndexChanged

        Design(EventType.SelectedIndexChanged)

    End Sub

    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData

    End Sub

End Class
