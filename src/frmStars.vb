Imports System.Drawing.Printing
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Rendering

Public Class frmStars

    ''' <summary>
    ''' Holds the HTML mail body built by EMailText; ButtonX1_Click reads it only after calling
    ''' EMailText, so that call must come before mail.Body is assigned.
    ''' </summary>
    Dim MailText As String

    ''' <summary>
    ''' Each change of the star value refreshes the text in LabelX1 through Rating_Auswertung.
    ''' </summary>
    Private Sub RatingStar1_RatingChanged(sender As Object, e As EventArgs) Handles RatingStar1.RatingChanged
        Rating_Auswertung()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click

        Try

            ' The rating is copied to the main form and saved to settings before any mail work, so
            ' a later send failure does not undo the stored value.
            Form1.RatingItem1.RatingValue = RatingStar1.RatingValue
            My.Settings.Sterne = RatingStar1.RatingValue
            My.Settings.Save()

            MessageBoxEx.EnableGlass = False

            Using mail As New System.Net.Mail.MailMessage
                ' Rebuilds MailText from the current star value and text boxes just before it
                ' becomes the body.
                EMailText()

                mail.From = New System.Net.Mail.MailAddress("support@mailservice.example")
                mail.To.Add("bestellung@mailservice.example")
                mail.Bcc.Add("info@mailservice.example")

                mail.Subject = "Bewertung von QR-Code Creator V" & Application.ProductVersion

                mail.IsBodyHtml = True
                mail.Body = MailText

                ' The host comes from settings, while the port, SSL and sender account are fixed
                ' here; the password is read from settings on each send.
                Using SmtpMail As New System.Net.Mail.SmtpClient(My.Settings.MailServer)
                    SmtpMail.Port = 25
                    SmtpMail.EnableSsl = True

                    SmtpMail.Credentials = New System.Net.NetworkCredential("sender@mailservice.example", My.Settings.MailPassword)

                    ' Any exception in the Try block, from saving settings through sending,
                    ' reaches the Catch, which shows one generic message and drops the exception
                    ' details.
                    SmtpMail.Send(mail)
                End Using
            End Using

            MessageBoxEx.Show("Vielen Dank, wir haben Ihre Bewertung erhalten." & vbNewLine &
                              "Wenn Sie eine E-Mail Adresse angegeben haben," & vbNewLine &
                              "dann werden wir Ihnen in Kürze antworten.", "Bewertung übermittelt", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception

            MessageBoxEx.Show("Es ist ein Fehler beim Versenden der Bewertung aufgetreten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Each value from 1 to 5 sets its own text; any other value leaves LabelX1 unchanged.
    ''' </summary>
    Public Sub Rating_Auswertung()

        If RatingStar1.RatingValue = 1 Then
            LabelX1.Text = "Ohoh, nur einen Stern? Scheinbar haben wir nicht Ihren Geschmack oder Bedarf getroffen. Teilen Sie uns doch bitte Ihre Meinung mit, damit wir uns verbessern können."
        End If

        If RatingStar1.RatingValue = 2 Then
            LabelX1.Text = "Zwei Sterne. Ihnen scheint etwas nicht zu gefallen. Teilen Sie uns doch bitte mit, was wir ändern können."
        End If

        If RatingStar1.RatingValue = 3 Then
            LabelX1.Text = "Sie bewerten die Software als durchschnittlich. Haben Sie evtl. Anregungen, wie wir die Software in Ihren Augen verbessern können?"
        End If

        If RatingStar1.RatingValue = 4 Then
            LabelX1.Text = "Hey, 4 Sterne. Das freut uns sehr. Scheinbar haben wir Ihren Geschmack und Bedarf getroffen. Was können wir tun, damit aus den vier vielleicht doch fünf Sterne werden?"
        End If

        If RatingStar1.RatingValue = 5 Then
            LabelX1.Text = "5 Sterne, dass ist die Bestnote. Vielen herzlichen Dank dafür. Wenn Sie uns noch etwas zu Ihrer geschätzten Bewertung mitteilen möchten, dann schreiben Sie uns. Danke ♥"
        End If

    End Sub

    Private Sub frmStars_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ButtonX1.Pulse()

    End Sub

    ''' <summary>
    ''' Closes without storing the rating or sending mail.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Both inputs are HTML-encoded before being joined, so typed markup shows as text; for 4 stars
    ''' and the message a&lt;b the body begins "Bewertet mit &lt;b&gt;4&lt;/b&gt;
    ''' Sternen&lt;br&gt;&lt;br&gt;&lt;i&gt;a&amp;lt;b&lt;/i&gt;". The sender text is used as both
    ''' the link target and the link text.
    ''' </summary>
    Public Sub EMailText()

        Dim Mitteilung As String = System.Net.WebUtility.HtmlEncode(txtMitteilung.Text)
        Dim Absender As String = System.Net.WebUtility.HtmlEncode(txtAbsender.Text)

        MailText = "Bewertet mit <b>" & RatingStar1.RatingValue & "</b> Sternen<br><br><i>" & Mitteilung & "</i><br><br>### " & "<a href=" & """" & Absender & """" & ">" & Absender & "</a>" & " ###"

    End Sub
End Class
