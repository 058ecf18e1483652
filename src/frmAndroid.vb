' Routes clicks on frmAndroid: the picture box opens an app store page, and the label handler does
' nothing.
Imports DevComponents.DotNetBar

Partial Public Class frmAndroid

    Private Sub LabelX1_Click(sender As Object, e As EventArgs) Handles LabelX1.Click

    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' Process.Start hands the web address to the shell, which opens it in the default browser.
        Process.Start("https://play.google.com/store/apps/details?id=de.fenrono.qr&hl=de")
    End Sub
End Class
