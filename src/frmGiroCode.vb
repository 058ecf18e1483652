' Builds a line-per-field SEPA credit transfer payload from the form's text boxes, stores it in
' Form1.QR_Attribute and hands it to Form1's QR image control for display.
Imports DevComponents.DotNetBar

Public Class frmGiroCode

    Private Sub ButtonX13_Click(sender As Object, e As EventArgs) Handles ButtonX13.Click

        ' The first four lines are fixed header values, and the fields after them are read by
        ' position, so each must stay on its own line in this order.
        Form1.QR_Attribute = "BCD" & vbNewLine
        Form1.QR_Attribute &= "001" & vbNewLine
        Form1.QR_Attribute &= "1" & vbNewLine
        Form1.QR_Attribute &= "SCT" & vbNewLine
        Form1.QR_Attribute &= txtBIC.Text & vbNewLine
        Form1.QR_Attribute &= txtEmpfaenger.Text & vbNewLine
        ' Spaces are removed, so "DE12 3456" becomes "DE123456"; the reference gets the same
        ' treatment below.
        Form1.QR_Attribute &= Replace(txtIBAN.Text, " ", "") & vbNewLine
        ' The payload needs a dot as decimal separator, so "12,50" becomes "EUR12.50". Without an
        ' amount the line stays empty.
        Form1.QR_Attribute &= If(txtBetrag.Text = "", "", "EUR" & Replace(txtBetrag.Text, ",", ".")) & vbNewLine
        Form1.QR_Attribute &= "CHAR" & vbNewLine
        Form1.QR_Attribute &= Replace(txtReferenz.Text, " ", "") & vbNewLine
        Form1.QR_Attribute &= txtVerwendungszweck.Text & vbNewLine
        Form1.QR_Attribute &= txtHinweis.Text & vbNewLine

        Form1.QrCodeImgControl1.Text = Form1.QR_Attribute

        ' The window closes only when CheckBoxX1 is ticked; otherwise it stays open for more
        ' edits.
        If CheckBoxX1.Checked = True Then
            Me.Close()
        End If
    End Sub
End Class
