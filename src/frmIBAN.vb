''' <summary>
''' Turns the account holder, IBAN, BIC and an optional purpose and amount into a multi-line text
''' block. It then hands that block to the QR code control on Form1. The Load handler fills the
''' currency list, and the button handler assembles the text into Form1.QR_Attribute before copying
''' it to Form1.QrCodeImgControl1.Text.
''' </summary>
Public Class frmIBAN
    Private Sub frmIBAN_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Each line of the Waehrungen resource becomes one currency entry.
        comWaehrung.Items.AddRange(Split(My.Resources.Waehrungen, vbNewLine))

    End Sub

    Private Sub ButtonX13_Click(sender As Object, e As EventArgs) Handles ButtonX13.Click

        ' If no list entry is selected, the currency becomes EUR, and any text typed into the box
        ' is overwritten.
        If comWaehrung.SelectedIndex = -1 Then comWaehrung.Text = "EUR"
        ' Plain assignment, not &=, so each click replaces the text from the previous click.
        Form1.QR_Attribute = "Inhaber: " & TextBoxX1.Text & vbNewLine
        Form1.QR_Attribute &= "IBAN: " & MaskedTextBoxAdv1.Text & vbNewLine
        Form1.QR_Attribute &= "BIC: " & MaskedTextBoxAdv2.Text
        ' Each field needs at least two characters: an amount of "5" with an empty purpose adds
        ' neither line. When either field qualifies, both lines are written.
        If txtVerwendungszweck.TextLength > 1 Or txtBetrag.TextLength > 1 Then
            Form1.QR_Attribute &= vbNewLine & "Verwendungszweck: " & txtVerwendungszweck.Text & vbNewLine
            Form1.QR_Attribute &= "Betrag: " & txtBetrag.Text & " " & comWaehrung.Text
        End If

        Form1.QrCodeImgControl1.Text = Form1.QR_Attribute

        ' If the box is unchecked, the form stays open for further edits.
        If CheckBoxX1.Checked = True Then Me.Close()

    End Sub
    Private Sub ReflectionLabel1_Click(sender As Object, e As EventArgs) Handles ReflectionLabel1.Click

    End Sub
    Private Sub LabelX1_Click(sender As Object, e As EventArgs) Handles LabelX1.Click

    End Sub
    Private Sub MaskedTextBoxAdv1_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles MaskedTextBoxAdv1.MaskInputRejected

    End Sub
    Private Sub MaskedTextBoxAdv2_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles MaskedTextBoxAdv2.MaskInputRejected

    End Sub
    Private Sub TextBoxX1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX1.TextChanged

    End Sub
    Private Sub txtVerwendungszweck_TextChanged(sender As Object, e As EventArgs) Handles txtVerwendungszweck.TextChanged

    End Sub
    Private Sub txtBetrag_TextChanged(sender As Object, e As EventArgs) Handles txtBetrag.TextChanged

    End Sub
    Private Sub LabelX2_Click(sender As Object, e As EventArgs) Handles LabelX2.Click

    End Sub
    Private Sub LabelX3_Click(sender As Object, e As EventArgs) Handles LabelX3.Click

    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub
    Private Sub comWaehrung_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comWaehrung.SelectedIndexChanged

    End Sub
    Private Sub CheckBoxX1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxX1.CheckedChanged

    End Sub
End Class
