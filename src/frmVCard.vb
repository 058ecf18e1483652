Public Class frmVCard

    ''' <summary>
    ''' Stores the four extra fields, which Form1.ButtonX4 reads from My.Settings, and hides the form:
    ''' Form1.Adresse_laden and Adresse_speichern keep reaching its values.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        With My.Settings
            .txtFax = txtFax.Text
            .txtOrganisation = txtOrganisation.Text
            .txtBeruf = txtBeruf.Text
            .txtGeburtstag = txtGeburtstag.Text
            .Save()
        End With
        Me.Hide()
    End Sub
End Class
