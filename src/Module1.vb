Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Module Module1
    ''' <summary>
    ''' Lizenzpruefung compares this value with My.Settings.Lizenzcode; an exact match is the only
    ''' way into the licensed branch.
    ''' </summary>
    Public Liz As String = "<LICENSE_KEY>" '<-- Vollversion-Lizenz

    ''' <summary>
    ''' Writes into Form1's default instance, so it should run once that form exists. Both branches
    ''' put the product version in the title and turn off the submenus of ButtonItem31 and
    ''' ButtonItem53. They differ only in the title suffix and in ButtonItem24, which pulses when
    ''' unlicensed and is hidden when licensed.
    ''' </summary>
    Public Sub Lizenzpruefung()
        If My.Settings.Lizenzcode <> Liz Then
            Form1.TitleText = "QR-Code Creator V" & Application.ProductVersion & "   -   FREEWARE"
            Form1.ButtonItem24.Pulse()
            Form1.ButtonItem31.ShowSubItems = False
            Form1.ButtonItem53.ShowSubItems = False
        Else
            Form1.TitleText = "QR-Code Creator V" & Application.ProductVersion & "   -   inkl. aktiviertem Logo-Modul"
            Form1.ButtonItem24.Visible = False
            Form1.ButtonItem31.ShowSubItems = False
            Form1.ButtonItem53.ShowSubItems = False
        End If
    End Sub

    ''' <summary>
    ''' Compares the downloaded text with the running version as System.Version values, component by
    ''' component. For example, "1.10.0" against "1.9.0" gives 10 &gt; 9 in the minor part, so the
    ''' result is True. If either string fails to parse, the raw strings are compared with the VB
    ''' string operator instead.
    ''' </summary>
    Private Function IstNeuer(inhalt As String, aktuell As String) As Boolean
        Dim onlineVersion As Version = Nothing
        Dim lokaleVersion As Version = Nothing
        ' Only the online text is trimmed, so a trailing newline from the server file does not
        ' stop it from parsing.
        If Version.TryParse(inhalt.Trim(), onlineVersion) AndAlso Version.TryParse(aktuell, lokaleVersion) Then
            Return onlineVersion > lokaleVersion
        End If
        Return inhalt > aktuell
    End Function

    Public Sub Updatepruefung()
        ' These ServicePointManager settings are process-wide and require TLS 1.2 for the download
        ' below.
        Net.ServicePointManager.Expect100Continue = True
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        If My.Computer.Network.IsAvailable Then
            ' DownloadFile with no overwrite argument does not replace an existing file. That is
            ' why both branches below delete the file after reading it.
            My.Computer.Network.DownloadFile(My.Settings.UpdateServer & "xojo_qr.txt", Application.CommonAppDataPath & "qrcode_creator.ini")
            Dim inhalt As String = My.Computer.FileSystem.ReadAllText(Application.CommonAppDataPath & "qrcode_creator.ini")
            If IstNeuer(inhalt, Application.ProductVersion) Then
                ' The online text is placed unescaped inside DotNetBar markup, so the label shows
                ' it large, bold and red.
                frmAutoUpdate.lblOnline.Text = "<b><font size=""+10""><font color=""#B02B2C"">" & inhalt & "</font></font></b>"
                frmAutoUpdate.Show(Form1)
                ' Sets a "1" badge on two buttons to flag the pending update.
                Form1.ButtonItem2.NotificationMarkText = "1"
                Form1.ButtonItem17.NotificationMarkText = "1"
                Kill(Application.CommonAppDataPath & "qrcode_creator.ini")
                ' DesktopAlert is configured through shared settings before Show. Markup must be
                ' on for the <b> tag to render, and the alert closes after 10 seconds.
                DesktopAlert.AlertPosition = eAlertPosition.BottomRight
                DesktopAlert.AlertColor = eDesktopAlertColor.Orange
                DesktopAlert.AutoCloseTimeOut = 10
                DesktopAlert.TextMarkupEnabled = True
                DesktopAlert.Show("Es ist eine neue Version verfügbar. Bitte aktualisieren Sie die Software <b>QR-Code Creator</b>.", My.Resources.NewUpdate)
            Else
                Kill(Application.CommonAppDataPath & "qrcode_creator.ini")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same as Updatepruefung, but when nothing newer is found it opens frmNoUpdate
    ''' modally over Form1. With no network it shows nothing.
    ''' </summary>
    Public Sub Updatepruefung_manuell()
        Net.ServicePointManager.Expect100Continue = True
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        If My.Computer.Network.IsAvailable Then
            My.Computer.Network.DownloadFile(My.Settings.UpdateServer & "xojo_qr.txt", Application.CommonAppDataPath & "qrcode_creator.ini")
            Dim inhalt As String = My.Computer.FileSystem.ReadAllText(Application.CommonAppDataPath & "qrcode_creator.ini")
            If IstNeuer(inhalt, Application.ProductVersion) Then
                frmAutoUpdate.lblOnline.Text = "<b><font size=""+10""><font color=""#B02B2C"">" & inhalt & "</font></font></b>"
                frmAutoUpdate.Show(Form1)
                Form1.ButtonItem2.NotificationMarkText = "1"
                Form1.ButtonItem17.NotificationMarkText = "1"
                Kill(Application.CommonAppDataPath & "qrcode_creator.ini")
                DesktopAlert.AlertPosition = eAlertPosition.BottomRight
                DesktopAlert.AlertColor = eDesktopAlertColor.Orange
                DesktopAlert.AutoCloseTimeOut = 10
                DesktopAlert.TextMarkupEnabled = True
                DesktopAlert.Show("Es ist eine neue Version verfügbar. Bitte aktualisieren Sie die Software <b>QR-Code Creator</b>.", My.Resources.NewUpdate)
            Else
                Kill(Application.CommonAppDataPath & "qrcode_creator.ini")
                frmNoUpdate.ShowDialog(Form1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' ImageConverter turns the image into encoded bytes, which become Base64 wrapped every 76
    ''' characters. Nothing becomes an empty string.
    ''' </summary>
    Public Function ImageToBase64(oImage As System.Drawing.Image) As String
        If oImage IsNot Nothing Then
            Dim converter As New ImageConverter()
            ImageToBase64 = Convert.ToBase64String(CType(converter.ConvertTo(oImage, GetType(Byte())), Byte()), Base64FormattingOptions.InsertLineBreaks)
        Else
            ImageToBase64 = ""
        End If
    End Function

    ''' <summary>
    ''' sData must not be Nothing, because its Length is read first. An empty string returns
    ''' Nothing.
    ''' </summary>
    Public Function Base64ToImage(sData As String) As System.Drawing.Image
        Base64ToImage = Nothing
        If sData.Length > 0 Then
            ' FromBase64String skips whitespace, so the line breaks written by ImageToBase64
            ' decode without trouble.
            Dim imageBytes As Byte() = Convert.FromBase64String(sData)
            If imageBytes IsNot Nothing AndAlso imageBytes.Length > 0 Then
                Dim converter As New ImageConverter()
                Base64ToImage = CType(converter.ConvertFrom(imageBytes), System.Drawing.Image)
            End If
        End If
    End Function

    ''' <summary>
    ''' The format that the extension of a saved image names (.jpg, .bmp, else PNG). The save
    ''' dialogs add the extension of the chosen filter, so the file holds what its name says.
    ''' </summary>
    Public Function Bildformat(sDatei As String) As System.Drawing.Imaging.ImageFormat
        ' LCase makes the match case-insensitive, so "Code.JPG" gives Jpeg. Note that "Code.jpeg"
        ' has the extension ".jpeg", which matches no case and so falls through to Png.
        Select Case LCase(System.IO.Path.GetExtension(sDatei))
            Case ".jpg"
                Return System.Drawing.Imaging.ImageFormat.Jpeg
            Case ".bmp"
                Return System.Drawing.Imaging.ImageFormat.Bmp
        End Select
        Return System.Drawing.Imaging.ImageFormat.Png
    End Function

End Module
