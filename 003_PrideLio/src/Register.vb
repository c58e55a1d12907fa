' Windows form for registering the donor version of the application. On load it fills the email
' and serial boxes from locally stored registration data, then enables or locks the controls
' depending on Internet connectivity. The register button checks those values online and sets the
' global donor flag on success. Clicking the picture opens a donation page carrying a random
' 20-character reference and the chosen amount. When the form was opened to show the latest news,
' closing it records that news version and saves the database.
Imports System.Drawing.Imaging
Imports Obmetor.Common

Public NotInheritable Class Register
    Implements PrideLio.Presentation.IFormBase

#Region "Variables"

    ''' <summary>
    ''' Set by the caller before showing the form; the close handler compares it with the
    ''' latest-news mode.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Version written to the options table on close, only in latest-news mode.
    ''' </summary>
    Public inputNewsVersion As String = String.Empty
    Public inputNewsUrl As String = String.Empty

#End Region

#Region "Evènements..."

    ''' <summary>
    ''' Writes to the first row of the Options table, so that table must already hold at least one
    ''' row, then persists the whole database.
    ''' </summary>
    Private Sub NewsForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If (inputModeOuverture = ConstantesCommunes.MODE_DERNIERE_NEWS) Then
            mainForm.Bdd1.Options.Rows(0)("derniereNewsAffichee") = inputNewsVersion
            FonctionsPrideLio.EnregistrerBaseDeDonnees()
        End If
    End Sub

    ''' <summary>
    ''' Filling the text boxes fires their TextChanged handlers, which enable the register button.
    ''' The connectivity block therefore runs afterwards, so its choice of enabled state is the one
    ''' that stays.
    ''' </summary>
    Private Sub NewsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim infos As String = String.Empty
        If FonctionsPrideLio.VerifyVersionOffline(infos) Then
            Dim version As String = String.Empty
            Dim code As String = String.Empty
            Dim firstname As String = String.Empty
            Dim email As String = String.Empty
            Dim serial As String = String.Empty
            Dim key As String = String.Empty
            ' If the stored data cannot be split into its fields, both boxes are cleared, which
            ' leaves registration open when online.
            If FonctionsCommunes.DecoupChampsVersion(infos, version, code, firstname, email, serial, key) Then
                txtEmail.Text = email
                txtSerial.Text = serial
                lblMerci.Text = FonctionsCommunes.FormatLblMerci(version, code, firstname, email, serial, key)
            Else
                txtEmail.Text = String.Empty
                txtSerial.Text = String.Empty
            End If
        End If
        ' Offline, everything is locked. Online, the form is locked only when both email and
        ' serial are already filled.
        If DalmeNia.FonctionsDalmeNia.IsConnected Then
            If txtEmail.Text <> String.Empty AndAlso txtSerial.Text <> String.Empty Then
                txtEmail.Enabled = False
                txtSerial.Enabled = False
                btnRegister.Enabled = False
            Else
                btnRegister.Enabled = True
            End If
        Else
            txtEmail.Enabled = False
            txtSerial.Enabled = False
            btnRegister.Enabled = False
        End If
        lblInfos.Text = "Une connexion Internet est nécessaire pour activer la version donateur."
    End Sub

    Private Sub BtnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Required by the form interface; this form has nothing to reload.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData

    End Sub

    Private Sub BtnRegister_Click(sender As Object, e As EventArgs) Handles btnRegister.Click
        Dim infos As String = String.Empty
        If DalmeNia.FonctionsDalmeNia.IsConnected Then
            Try
                ' Disabled before the call so the check cannot be started twice. On the "False"
                ' and "Erreur" results and on exceptions it stays disabled until the user edits a
                ' box.
                btnRegister.Enabled = False
                ' The result comes back as a string: "True", "False" or "Erreur". Any other value
                ' shows nothing and changes nothing.
                Dim res As String = FonctionsPrideLio.VerifyVersionOnline(txtEmail.Text.Trim, txtSerial.Text.Trim, True, infos)
                If res = True.ToString Then
                    txtEmail.Enabled = False
                    txtSerial.Enabled = False
                    ' Shared flag read elsewhere to tell that the donor version is active.
                    ConstantesCommunes.VERSION_DONATEUR = True
                ElseIf res = False.ToString Then
                    MsgBox("Erreur lors de l'enregistrement de la version donateur." & vbNewLine & "Veuillez vérifier les données saisies...", MsgBoxStyle.Critical, "Données incorrectes")
                    btnRegister.Enabled = False
                ElseIf res = "Erreur" Then
                    MsgBox("Erreur lors de la vérification de la version donateur." & vbNewLine & "Veuillez réessayer dans quelques instants...", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End If
            Catch ex As Exception
                MsgBox("Erreur technique lors de l'enregistrement de la version donateur...", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                btnRegister.Enabled = False
            End Try
        Else
            MsgBox("Une connexion Internet est nécessaire pour activer la version donateur...", MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
        End If
    End Sub

    Private Sub PictureBoxDon_Click(sender As Object, e As EventArgs) Handles pictureBoxDon.Click
        ' Each of the 20 characters is taken at a random index of this set. The resulting string
        ' is sent as the custom reference of the donation.
        Dim allowedchar As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789"
        Dim sizechar As Integer = allowedchar.Length - 1
        Dim rand As New Random
        Dim sb As New Text.StringBuilder
        With sb
            For i As Integer = 1 To 20
                Dim start As Integer = rand.Next(0, sizechar)
                .Append(allowedchar.Substring(start, 1))
            Next
        End With
        ' The amount is read from the numeric box at click time, so its empty ValueChanged handler
        ' needs no logic.
        FonctionsCommunes.ExecuteShell("https://www.paypal.com/cgi-bin/webscr?" & _
                                             "cmd=_donations" & _
                                             "&business=dons@poissons-dons.example" & _
                                             "&item_name=Don PrideLio" & _
                                             "&currency_code= EUR" & _
                                             "&notify_url=http://www.poissons-dons.example/paypal/ipn.php" & _
                                             "&custom=" & sb.ToString & _
                                             "&return=http://www.poissons-dons.example/paypal/thankyou.php" & _
                                             "&cancel_return=http://www.poissons-dons.example/paypal/cancel.php" & _
                                             "&rm=2&no_note=0" & _
                                             "&cbt=Retourner sur le site Obmetor" & _
                                             "&no_shipping=1" & _
                                             "&lc=FR" & _
                                             "&amount=" & NumericUpDown1.Value.ToString, "")
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged

    End Sub

    ''' <summary>
    ''' Any edit, including the values set during load, allows another registration attempt.
    ''' </summary>
    Private Sub TxtEmail_TextChanged(sender As Object, e As EventArgs) Handles txtEmail.TextChanged
        btnRegister.Enabled = True
    End Sub

    Private Sub TxtSerial_TextChanged(sender As Object, e As EventArgs) Handles txtSerial.TextChanged
        btnRegister.Enabled = True
    End Sub

#End Region

End Class
