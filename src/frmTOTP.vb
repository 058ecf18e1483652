''' <summary>
''' Builds an otpauth TOTP URI from the account, secret and issuer fields, stores it on Form1, and
''' copies it into Form1's QR code control; a checkbox toggles masking of the secret.
''' </summary>
Public Class frmTOTP

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' The account label and issuer are percent-escaped, but the secret is inserted as typed.
        Form1.QR_Attribute = "otpauth://totp/Vault:" & Uri.EscapeDataString(txtTOTPmail.Text) & "?secret=" & txtTOTPsecret.Text & "&issuer=" & Uri.EscapeDataString(txtTOTPissuer.Text)
        Form1.QrCodeImgControl1.Text = Form1.QR_Attribute

        ' Ticking CheckBoxX1 closes the form after generating; otherwise it stays open for further
        ' edits.
        If CheckBoxX1.Checked = True Then
            Me.Close()
        End If
    End Sub

    Private Sub CheckBoxX2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxX2.CheckedChanged
        ' Unchecked masks the secret again, matching the designer's default of hiding it.
        If CheckBoxX2.Checked = False Then
            txtTOTPsecret.UseSystemPasswordChar = True
        End If

        If CheckBoxX2.Checked = True Then
            txtTOTPsecret.UseSystemPasswordChar = False
        End If
    End Sub
End Class
