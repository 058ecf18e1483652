Public Class frmFreischalten

    ''' <summary>
    ''' Only the code that Module1.Liz holds is stored; Lizenzpruefung then updates Form1.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        If txtLizenzcode.Text = Liz Then
            My.Settings.Lizenzcode = txtLizenzcode.Text
            My.Settings.Save()
            Lizenzpruefung()
            Me.Close()
        Else
            MessageBoxEx.Show("Der eingegebene Lizenzcode ist ungültig.", "Freischaltung", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
