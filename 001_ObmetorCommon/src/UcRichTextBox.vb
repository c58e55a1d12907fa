''' <summary>
''' Zone de texte enrichi (commentaires des fiches, bloc-notes du récapitulatif) surmontée d'une
''' petite barre de mise en forme : gras, italique, souligné sur la sélection.
''' </summary>
Public Class UcRichTextBox
    Inherits UserControl

    Private WithEvents rtbTexte As New RichTextBox With {.Dock = DockStyle.Fill}
    Private ReadOnly tsMiseEnForme As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}

    ''' <summary>Le texte a changé, par la saisie ou par SetRtf.</summary>
    Public Event RichtextChanged As EventHandler
    ''' <summary>Un bouton de la barre de mise en forme a été appliqué.</summary>
    Public Event ToolBarClick As EventHandler
    ''' <summary>La zone de texte a perdu le focus.</summary>
    Public Event RichtextLostFocus As EventHandler

    Public Sub New()
        AjouterBouton("G", "Gras", FontStyle.Bold)
        AjouterBouton("I", "Italique", FontStyle.Italic)
        AjouterBouton("S", "Souligné", FontStyle.Underline)
        Controls.Add(rtbTexte)
        Controls.Add(tsMiseEnForme)
    End Sub

    Private Sub AjouterBouton(texte As String, infoBulle As String, style As FontStyle)
        Dim bouton As New ToolStripButton(texte) With {.ToolTipText = infoBulle, .Tag = style}
        bouton.Font = New Font(tsMiseEnForme.Font, style)
        AddHandler bouton.Click, AddressOf Bouton_Click
        tsMiseEnForme.Items.Add(bouton)
    End Sub

    ''' <summary>
    ''' Bascule le style du bouton sur la sélection (ou au point d'insertion).
    ''' </summary>
    Private Sub Bouton_Click(sender As Object, e As EventArgs)
        Dim style As FontStyle = CType(CType(sender, ToolStripButton).Tag, FontStyle)
        Dim police As Font = If(rtbTexte.SelectionFont, rtbTexte.Font)
        rtbTexte.SelectionFont = New Font(police, police.Style Xor style)
        rtbTexte.Focus()
        RaiseEvent ToolBarClick(Me, e)
    End Sub

    Public Function GetRtf() As String
        Return rtbTexte.Rtf
    End Function

    ''' <summary>
    ''' Charge un texte RTF ; un texte qui n'est pas du RTF est pris tel quel. Le dernier \par du
    ''' RTF ne fait que clore le document : la lecture sous Mono en tirerait une ligne vide de plus
    ''' à chaque aller-retour, il est donc retiré avant la lecture (GetRtf le remet).
    ''' </summary>
    Public Sub SetRtf(texte As String)
        If texte.TrimStart().StartsWith("{\rtf", StringComparison.Ordinal) Then
            Dim dernierPar As Integer = texte.LastIndexOf("\par", StringComparison.Ordinal)
            If dernierPar >= 0 AndAlso texte.Substring(dernierPar + 4).Replace(vbNullChar, String.Empty).Trim() = "}" Then texte = texte.Remove(dernierPar, 4)
            rtbTexte.Rtf = texte
        Else
            rtbTexte.Text = texte
        End If
    End Sub

    Public Function GetText() As String
        Return rtbTexte.Text
    End Function

    Private Sub RtbTexte_TextChanged(sender As Object, e As EventArgs) Handles rtbTexte.TextChanged
        RaiseEvent RichtextChanged(Me, e)
    End Sub

    Private Sub RtbTexte_LostFocus(sender As Object, e As EventArgs) Handles rtbTexte.LostFocus
        RaiseEvent RichtextLostFocus(Me, e)
    End Sub
End Class
