Imports Obmetor.Common
Imports System.Text
Imports System.Security.Cryptography
Imports System.IO

Partial Public Class FonctionsPrideLio

    ''' <summary>
    ''' Restores the selection after the grid has been reloaded by finding the first row whose
    ''' nomCellNumId cell text equals the previously selected id, then scrolling to the saved
    ''' firstDisplayedRowIndex. If no row matches, it selects row 0 and scrolls to the top. An empty
    ''' grid is left with no selection. Any exception ends the method without a message, for example
    ''' a missing column, a cell whose Value is Nothing, or an out-of-range scroll index.
    ''' </summary>
    Public Shared Sub ReSelectLigneEtScroll(ByRef dgv As DataGridView, nomCellNumId As String, valeurNumIdSelectionneAvant As String, firstDisplayedRowIndex As Integer)
        Try
            Dim lineTrouve As Boolean = False
            For i As Integer = 0 To dgv.Rows.Count - 1 Step 1
                ' The comparison is on text, so the id is compared through ToString; a DBNull cell
                ' yields an empty string and matches only an empty saved id.
                If dgv.Rows(i).Cells(nomCellNumId).Value.ToString = valeurNumIdSelectionneAvant Then
                    dgv.ClearSelection()
                    dgv.Rows(i).Selected = True
                    ' The saved index is applied as is, not the matching row's index, so the view
                    ' returns to where it was rather than jumping to the selected row.
                    dgv.FirstDisplayedScrollingRowIndex = firstDisplayedRowIndex
                    dgv.PerformLayout()
                    lineTrouve = True
                    Exit For
                End If
            Next
            ' Fallback when the saved id is gone, such as a deleted row or a filter change:
            ' default to the first row.
            If lineTrouve = False Then
                dgv.ClearSelection()
                If dgv.Rows.Count > 0 Then
                    dgv.Rows(0).Selected = True
                    dgv.FirstDisplayedScrollingRowIndex = 0
                    dgv.PerformLayout()
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same restore-selection logic as ReSelectLigneEtScroll, written against the grouped grid
    ''' control from Obmetor.Common. Group header rows are scanned like any other row, so their id
    ''' cell must exist or the loop ends through the exception handler.
    ''' </summary>
    Public Shared Sub ReSelectLigneEtScrollDataGridViewGroup(ByRef dgv As DataGridViewGroupStyleControls.DataGridViewGroup, nomCellNumId As String, valeurNumIdSelectionneAvant As String, firstDisplayedRowIndex As Integer)
        Try
            Dim lineTrouve As Boolean = False
            For i As Integer = 0 To dgv.Rows.Count - 1 Step 1
                If dgv.Rows(i).Cells(nomCellNumId).Value.ToString = valeurNumIdSelectionneAvant Then
                    dgv.ClearSelection()
                    dgv.Rows(i).Selected = True
                    dgv.FirstDisplayedScrollingRowIndex = firstDisplayedRowIndex
                    dgv.PerformLayout()
                    lineTrouve = True
                    Exit For
                End If
            Next
            If lineTrouve = False Then
                dgv.ClearSelection()
                If dgv.Rows.Count > 0 Then
                    dgv.Rows(0).Selected = True
                    dgv.FirstDisplayedScrollingRowIndex = 0
                    dgv.PerformLayout()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Saves the whole Bdd1 dataset to the local XML file and then refreshes the main form. The
    ''' write and the refresh each have their own handler, so the refresh still runs after a failed
    ''' write and the user sees a separate message for each failure.
    ''' </summary>
    Public Shared Sub EnregistrerBaseDeDonnees()
        Dim comp As ClsCompressedString = New ClsCompressedString(Encoding.GetEncoding("utf-8"))
        Try
            comp.Passphrase = "encrypt"
            ' GetXml returns the XML without a declaration, so one is prepended before the text is
            ' handed to the compressor with the passphrase set just above.
            comp.UnCompressed = "<?xml version=""1.0"" standalone=""yes""?>" + mainForm.Bdd1.GetXml()

            Try
                ' The file receives the Compressed form of the text, not plain XML; loading it
                ' back needs the same ClsCompressedString settings.
                File.WriteAllText(ConstantesCommunes.CHEMIN_LOCAL_BDD_XML, comp.Compressed, Encoding.GetEncoding("utf-8"))
            Catch ex As Exception
                MsgBox(My.Resources.erreurEnregistrement + Environment.NewLine + ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try
            Try
                mainForm.RefreshData(Nothing)
            Catch ex As Exception
                MsgBox(My.Resources.erreurRafraichissementDonnees + Environment.NewLine + ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
            End Try
        Finally
            comp = Nothing
        End Try
    End Sub
    Private Shared Sub EnregForm(ByVal param As Object)
        ' Shows the shared enreg form modally, so the caller blocks until it is closed.
        enreg.ShowDialog()
    End Sub


    ''' <summary>
    ''' Fills dt with one row per source row of water measurements and stamps each row with the
    ''' aquarium name and sea-water flag. dt is cleared first, so it holds only this call's rows. A
    ''' source row whose date cannot be parsed is skipped without a message. CO2 is either copied
    ''' from the source or computed from pH and KH. If adding a row fails, a message is shown and
    ''' the loop carries on with the next row.
    ''' </summary>
    Public Shared Sub ChargeParametreEauTemp(ByRef dt As DataTable, dr() As DataRow, nomAqua As String, MerOuiNon As Boolean)

        dt.Clear()
        Dim row As DataRow = Nothing
        Dim dateString As DateTime
        Dim erreurDate As Boolean = False

        For i As Integer = 0 To dr.Length - 1 Step 1

            Try
                erreurDate = False
                ' StringToDate throwing is the only signal used to reject a row; the flag is reset
                ' on each pass so one bad date does not drop later rows.
                dateString = FonctionsCommunes.StringToDate(dr(i)("date").ToString)
            Catch ex As Exception
                erreurDate = True
            End Try
            If erreurDate = False Then

                row = dt.NewRow()
                row.Item("numIdParametreEau") = dr(i)("numIdParametreEau")
                row.Item("numIdAqua") = dr(i)("numIdAqua")
                row.Item("date") = dateString
                row.Item("temp") = dr(i)("temp")
                row.Item("PH") = dr(i)("PH")
                row.Item("GH") = dr(i)("GH")
                row.Item("unitGH") = dr(i)("unitGH")
                row.Item("KH") = dr(i)("KH")
                row.Item("unitKH") = dr(i)("unitKH")
                row.Item("NH3") = dr(i)("NH3")
                row.Item("NO2") = dr(i)("NO2")
                row.Item("NO3") = dr(i)("NO3")

                Dim unitKH As String = String.Empty
                Dim CO2 As String = String.Empty

                ' The KH unit stored with the row is only trusted when KH is active, with a null
                ' status counting as active; otherwise dKH is assumed. This choice drives the
                ' divisor in the CO2 formula below.
                If Convert.IsDBNull(dr(i)("KHStatut")) OrElse dr(i)("KHStatut").ToString = FonctionsPrideLio.STATUT_ACTIF Then
                    If Convert.IsDBNull(dr(i)("UnitKH")) Then
                        unitKH = ConstantesCommunes.DKH
                    Else
                        unitKH = dr(i)("UnitKH").ToString
                    End If
                Else
                    unitKH = ConstantesCommunes.DKH
                End If

                ' When CO2 is active or has no status, a stored non-zero value is kept and only a
                ' null or zero value is recomputed. When CO2 is inactive, the stored value is
                ' ignored and CO2 is always recomputed.
                If Convert.IsDBNull(dr(i)("CO2Statut")) OrElse dr(i)("CO2Statut").ToString = FonctionsPrideLio.STATUT_ACTIF Then

                    ' Comparing the text with 0 makes VB convert it to a number, so "0" and "0,00"
                    ' both count as missing.
                    If Convert.IsDBNull(dr(i)("CO2")) OrElse dr(i)("CO2").ToString = 0 Then
                        ' Both pH and KH must be present and non-zero to compute CO2; otherwise
                        ' CO2 falls back to zero.
                        If dr(i)("PH").ToString <> String.Empty AndAlso CDbl(dr(i)("PH").ToString) <> 0 AndAlso dr(i)("KH").ToString <> String.Empty AndAlso CDbl(dr(i)("KH").ToString) <> 0 Then
                            If unitKH = ConstantesCommunes.DKH Then
                                ' CO2 = 3 × KH × 10^(7 − pH), with KH in dKH. Example: KH 4 at pH
                                ' 7 gives 3 × 4 × 1 = 12.00; at pH 6.5 it gives 3 × 4 × 3.162 ≈
                                ' 37.95. "F" formats with two decimals in the current culture.
                                CO2 = (3 * CDbl(dr(i)("KH").ToString) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                            ElseIf unitKH = ConstantesCommunes.MGL Then
                                ' KH in mg/L is first divided by 17.85714 to bring it to the dKH
                                ' scale. Example: 71.43 mg/L becomes 4.00, giving the same 12.00
                                ' at pH 7.
                                CO2 = (3 * (CDbl(dr(i)("KH").ToString) / 17.85714) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                            Else
                                ' Any other unit string is divided by 1.7848 before applying the
                                ' same formula.
                                CO2 = (3 * (CDbl(dr(i)("KH").ToString) / 1.7848) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                            End If
                        Else
                            CO2 = "0,00"
                        End If
                    Else
                        CO2 = dr(i)("CO2").ToString
                    End If

                Else

                    ' Inactive-CO2 branch: same computation as above, without looking at the
                    ' stored CO2.
                    If dr(i)("PH").ToString <> String.Empty AndAlso CDbl(dr(i)("PH").ToString) <> 0 AndAlso dr(i)("KH").ToString <> String.Empty AndAlso CDbl(dr(i)("KH").ToString) <> 0 Then
                        If unitKH = ConstantesCommunes.DKH Then
                            CO2 = (3 * CDbl(dr(i)("KH").ToString) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                        ElseIf unitKH = ConstantesCommunes.MGL Then
                            CO2 = (3 * (CDbl(dr(i)("KH").ToString) / 17.85714) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                        Else
                            CO2 = (3 * (CDbl(dr(i)("KH").ToString) / 1.7848) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                        End If
                    Else
                        CO2 = "0,00"
                    End If
                End If
                ' The formatted string is turned back into a Decimal with CDec, which parses
                ' according to the current culture.
                row.Item("CO2") = CDec(CO2)

                row.Item("Fe") = dr(i)("Fe")
                row.Item("PO4") = dr(i)("PO4")
                row.Item("O2") = dr(i)("O2")
                ' The comment is stored as plain text, converted from its RTF form.
                row.Item("commentaire") = FonctionsCommunes.RtfToTxt(dr(i)("commentaire").ToString)
                row.Item("statut") = dr(i)("statut")
                row.Item("Densite") = dr(i)("Densite")
                row.Item("Salinite") = dr(i)("Salinite")
                row.Item("Calcium") = dr(i)("Calcium")
                row.Item("Alcalin") = dr(i)("Alcalin")
                row.Item("Magnesium") = dr(i)("Magnesium")
                row.Item("Potassium") = dr(i)("Potassium")
                row.Item("Silicate") = dr(i)("Silicate")
                row.Item("Chlore") = dr(i)("Chlore")
                row.Item("Cuivre") = dr(i)("Cuivre")
                row.Item("Conductivite") = dr(i)("Conductivite")
                row.Item("Strontium") = dr(i)("Strontium")
                row.Item("Iode") = dr(i)("Iode")
                row.Item("Bore") = dr(i)("Bore")
                row.Item("Redox") = dr(i)("Redox")

                row.Item("nomAqua") = nomAqua
                row.Item("MerOuiNon") = MerOuiNon

                Try
                    dt.Rows.Add(row)
                    row = Nothing
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try

            End If

        Next

    End Sub

    ''' <summary>
    ''' Variant of ChargeParametreEauTemp for a narrower table. It uses the same date filtering and
    ''' the same CO2 rules, but copies fewer columns and sets no aquarium name or sea-water flag.
    ''' Columns such as temperature, density, salinity and numIdAqua are not written, so dt must not
    ''' require them.
    ''' </summary>
    Public Shared Sub ChargeParametreEauConduiteTemp(ByRef dt As DataTable, dr() As DataRow)

        dt.Clear()
        Dim row As DataRow = Nothing
        Dim dateString As DateTime
        Dim erreurDate As Boolean = False

        For i As Integer = 0 To dr.Length - 1 Step 1

            Try
                erreurDate = False
                dateString = FonctionsCommunes.StringToDate(dr(i)("date").ToString)
            Catch ex As Exception
                erreurDate = True
            End Try
            If erreurDate = False Then

                row = dt.NewRow()
                row.Item("numIdParametreEau") = dr(i)("numIdParametreEau")
                row.Item("date") = dateString
                row.Item("PH") = dr(i)("PH")
                row.Item("GH") = dr(i)("GH")
                row.Item("unitGH") = dr(i)("unitGH")
                row.Item("KH") = dr(i)("KH")
                row.Item("unitKH") = dr(i)("unitKH")
                row.Item("NH3") = dr(i)("NH3")
                row.Item("NO2") = dr(i)("NO2")
                row.Item("NO3") = dr(i)("NO3")

                Dim unitKH As String = String.Empty
                Dim CO2 As String = String.Empty

                If Convert.IsDBNull(dr(i)("KHStatut")) OrElse dr(i)("KHStatut").ToString = FonctionsPrideLio.STATUT_ACTIF Then
                    If Convert.IsDBNull(dr(i)("UnitKH")) Then
                        unitKH = ConstantesCommunes.DKH
                    Else
                        unitKH = dr(i)("UnitKH").ToString
                    End If
                Else
                    unitKH = ConstantesCommunes.DKH
                End If

                If Convert.IsDBNull(dr(i)("CO2Statut")) OrElse dr(i)("CO2Statut").ToString = FonctionsPrideLio.STATUT_ACTIF Then

                    ' Same CO2 rules as the aquarium variant: keep a stored non-zero value while
                    ' CO2 is active or has no status, otherwise derive it from KH and pH.
                    If Convert.IsDBNull(dr(i)("CO2")) OrElse dr(i)("CO2").ToString = 0 Then
                        If dr(i)("PH").ToString <> String.Empty AndAlso CDbl(dr(i)("PH").ToString) <> 0 AndAlso dr(i)("KH").ToString <> String.Empty AndAlso CDbl(dr(i)("KH").ToString) <> 0 Then
                            If unitKH = ConstantesCommunes.DKH Then
                                CO2 = (3 * CDbl(dr(i)("KH").ToString) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                            ElseIf unitKH = ConstantesCommunes.MGL Then
                                CO2 = (3 * (CDbl(dr(i)("KH").ToString) / 17.85714) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                            Else
                                CO2 = (3 * (CDbl(dr(i)("KH").ToString) / 1.7848) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                            End If
                        Else
                            CO2 = "0,00"
                        End If
                    Else
                        CO2 = dr(i)("CO2").ToString
                    End If

                Else

                    ' CO2 is marked inactive, so it is recomputed from KH and pH whatever value is
                    ' stored.
                    If dr(i)("PH").ToString <> String.Empty AndAlso CDbl(dr(i)("PH").ToString) <> 0 AndAlso dr(i)("KH").ToString <> String.Empty AndAlso CDbl(dr(i)("KH").ToString) <> 0 Then
                        If unitKH = ConstantesCommunes.DKH Then
                            CO2 = (3 * CDbl(dr(i)("KH").ToString) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                        ElseIf unitKH = ConstantesCommunes.MGL Then
                            CO2 = (3 * (CDbl(dr(i)("KH").ToString) / 17.85714) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                        Else
                            CO2 = (3 * (CDbl(dr(i)("KH").ToString) / 1.7848) * 10 ^ (7 - CDbl(dr(i)("PH").ToString))).ToString("F")
                        End If
                    Else
                        CO2 = "0,00"
                    End If
                End If
                row.Item("CO2") = CDec(CO2)


                row.Item("Fe") = dr(i)("Fe")
                row.Item("PO4") = dr(i)("PO4")
                row.Item("O2") = dr(i)("O2")
                row.Item("commentaire") = FonctionsCommunes.RtfToTxt(dr(i)("commentaire").ToString)
                row.Item("statut") = dr(i)("statut")
                row.Item("Magnesium") = dr(i)("Magnesium")
                row.Item("Potassium") = dr(i)("Potassium")
                row.Item("Silicate") = dr(i)("Silicate")
                row.Item("Chlore") = dr(i)("Chlore")
                row.Item("Cuivre") = dr(i)("Cuivre")
                row.Item("Conductivite") = dr(i)("Conductivite")

                Try
                    dt.Rows.Add(row)
                    row = Nothing
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, ConstantesCommunes.ERREUR_TECHNIQUE)
                End Try

            End If

        Next

    End Sub

    ''' <summary>
    ''' Encrypts input with Rijndael in ECB mode and returns Base64 text, or an empty string if
    ''' anything throws. The key is built from the MD5 of pass, as described below. DecryptMdp
    ''' builds the identical key, so the two methods only round-trip when given the same pass.
    ''' </summary>
    Public Shared Function EncryptMdp(input As String, pass As String) As String
        Dim AES As New System.Security.Cryptography.RijndaelManaged
        Dim Hash_AES As New System.Security.Cryptography.MD5CryptoServiceProvider
        Try
            Dim encrypted As String = ""
            Dim hash(31) As Byte
            ' The 16-byte MD5 digest is written into the 32-byte key buffer twice: at offset 0 and
            ' again at offset 15. The second copy overwrites byte 15 with digest byte 0 and fills
            ' bytes 15 to 30, so byte 31 keeps its initial zero.
            Dim temp As Byte() = Hash_AES.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(pass))
            Array.Copy(temp, 0, hash, 0, 16)
            Array.Copy(temp, 0, hash, 15, 16)
            AES.Key = hash
            AES.Mode = System.Security.Cryptography.CipherMode.ECB
            Dim DESEncrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateEncryptor
            ' ASCII encoding turns any non-ASCII character of input into '?', so such characters
            ' do not survive the round trip.
            Dim Buffer As Byte() = System.Text.ASCIIEncoding.ASCII.GetBytes(input)
            encrypted = Convert.ToBase64String(DESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Return encrypted
        Catch ex As Exception
            Return String.Empty
        Finally
            AES = Nothing
            Hash_AES = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Reverses EncryptMdp using the same key derivation and mode. Input that is not valid Base64,
    ''' or that fails padding checks under a different pass, makes the method return an empty
    ''' string.
    ''' </summary>
    Public Shared Function DecryptMdp(input As String, pass As String) As String
        Dim AES As New System.Security.Cryptography.RijndaelManaged
        Dim Hash_AES As New System.Security.Cryptography.MD5CryptoServiceProvider
        Try
            Dim decrypted As String = ""
            Dim hash(31) As Byte
            Dim temp As Byte() = Hash_AES.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(pass))
            Array.Copy(temp, 0, hash, 0, 16)
            Array.Copy(temp, 0, hash, 15, 16)
            AES.Key = hash
            AES.Mode = System.Security.Cryptography.CipherMode.ECB
            Dim DESDecrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateDecryptor
            Dim Buffer As Byte() = Convert.FromBase64String(input)
            decrypted = System.Text.ASCIIEncoding.ASCII.GetString(DESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Return decrypted
        Catch ex As Exception
            Return String.Empty
        Finally
            AES = Nothing
            Hash_AES = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns True when an active aquarium with this id has the sea-water type. The type label
    ''' comes from the localized resource passed through TypeAquaEnFrancais.
    ''' </summary>
    Public Shared Function AquaEauDeMer(numIdAqua As String) As Boolean
        Dim row() As DataRow
        ' numIdAqua is placed in the filter unquoted, so it must be numeric text or Select throws.
        row = mainForm.Bdd1.Aquarium.Select("type='" + TypeAquaEnFrancais(My.Resources.aquaEauDeMer) + "' and statut ='" + FonctionsPrideLio.STATUT_ACTIF + "' and numIdAqua=" + numIdAqua)
        If row.Length >= 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns True only when every selected row is a group header. With no selection the loop does
    ''' not run, so the result is True. A selected row that is not a DataGridViewGroupRow makes the
    ''' CType cast throw.
    ''' </summary>
    Public Shared Function AllRowIsGroup(dgv As Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup) As Boolean
        For i As Integer = 0 To dgv.SelectedRows.Count - 1 Step 1
            If CType(dgv.SelectedRows(i), Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroupRow).IsGroupRow = False Then
                Return False
            End If
        Next
        Return True
    End Function



End Class
