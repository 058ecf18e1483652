' Turns what the user types on the main form's panels into the text of QrCodeImgControl1, and
' exports the control's image. The geodata, calendar, PayPal and PayPal.me handlers each build one
' string (a geo URI, a map link, iCalendar text or a payment URL) and assign it to the control's
' Text. The matching test buttons open the same kind of link in the browser. Saving and copying
' share one path: the code image is written to QRtemp.bmp in the startup folder, read back, and
' drawn with logodatei.bmp centred on top. Ribbon and toolbar items mostly forward to other
' handlers or open dialogs, and the toggles write My.Settings at once.
Imports System.IO
Imports DevComponents.DotNetBar

Partial Public Class Form1
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Builds the image with the logo, then asks where to save it. The image is first cloned and
    ''' saved to a temporary file, then reloaded, so the drawing works on a file copy and not on the
    ''' control's own image.
    ''' </summary>
    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        ' QR-Code + Logo als Bilddatei speichern lassen
        '---------------------------------------------------------------------------------
        ' === mit Logografik als Bild speichern ===
        Dim qrClone As Image = CType(QrCodeImgControl1.Image.Clone, Image)
        ' QRtemp.bmp is overwritten on each export. ButtonX8 uses the same path, so both exports
        ' need the previous copy released before they can write it again.
        qrClone.Save(Application.StartupPath & "\QRtemp.bmp")
        qrClone.Dispose()
        ' The logo is loaded first, so a missing logo file leaves no temp image open.
        Dim bmpLogo As Image = Image.FromFile(Application.StartupPath & "\logodatei.bmp")
        ' An image from Image.FromFile keeps its file locked until it is disposed. The Dispose
        ' calls at the end of the method release QRtemp.bmp and logodatei.bmp.
        Dim qrImage As Image = Image.FromFile(Application.StartupPath & "\QRtemp.bmp")

        ' The canvas takes the code image's size, so a logo larger than the code is clipped at the
        ' edges and never enlarges the output.
        Dim bmpCanvas As Bitmap = New Bitmap(qrImage.Width, qrImage.Height)
        Dim imgCanvas As Graphics = Graphics.FromImage(bmpCanvas)
        imgCanvas.DrawImage(qrImage, 0, 0)

        ' The "/" operator yields a Double, and the conversion to Integer rounds half to even. A
        ' 250-pixel code with a 61-pixel logo gives 125 - 30.5 = 94.5, which becomes 94.
        Dim xLogo As Integer = (qrImage.Width / 2 - (bmpLogo.Width / 2))
        Dim yLogo As Integer = (qrImage.Height / 2 - (bmpLogo.Height / 2))

        imgCanvas.DrawImage(bmpLogo, xLogo, yLogo)

        ' ausgabe wählen
        Dim saveFileDialog1 As New SaveFileDialog
        saveFileDialog1.Title = "QR-Code mit Logo speichern"
        saveFileDialog1.AddExtension = True
        saveFileDialog1.Filter = "Image JPG (*.jpg)|*.jpg|Image PNG (*.png)|*.png|Image BMP (*.bmp)|*.bmp"
        ' The dialog's return value is not checked. On cancel, FileName stays empty and the guard
        ' below skips the save.
        saveFileDialog1.ShowDialog()

        ' Bild mit Logo speichern
        If Not String.IsNullOrEmpty(saveFileDialog1.FileName) Then
            ' The file is written in the format that its extension, from the chosen filter, names.
            bmpCanvas.Save(saveFileDialog1.FileName, Bildformat(saveFileDialog1.FileName))
            ' PfadOeffnen is the setting that ButtonItem48 toggles. When it is set, Explorer opens
            ' on the folder of the saved file.
            If My.Settings.PfadOeffnen = True Then Process.Start("explorer", Path.GetDirectoryName(saveFileDialog1.FileName))
        End If
        ' Disposal also runs when nothing was saved, so the canvas and both loaded images are
        ' released in every case.
        imgCanvas.Dispose()
        bmpCanvas.Dispose()
        qrImage.Dispose()
        bmpLogo.Dispose()
    End Sub

    ''' <summary>
    ''' Loads logodatei.bmp into PictureBox1 as a preview and sizes the box to the image.
    ''' </summary>
    Sub LogoIstDa()
        Dim fs As FileStream

        ' The file is opened before the Try, so a missing or locked logo file throws out of this
        ' method to its caller.
        fs = File.OpenRead(Application.StartupPath & "\logodatei.bmp") ' Datei öffnen

        Try
            ' Image data is not validated here. If decoding fails, the Catch closes the stream and
            ' PictureBox1 keeps its previous image. The picture box gets a copy, because an image
            ' read from a stream needs that stream for as long as it is drawn.
            PictureBox1.Image = New Bitmap(Image.FromStream(fs, False, False))
            PictureBox1.SizeMode = PictureBoxSizeMode.AutoSize
        Catch ex As Exception
            ' The stream is closed here because Exit Sub skips the Close after the Try block.
            fs.Close()
            Exit Sub
        End Try

        fs.Close()

    End Sub
    ''' <summary>
    ''' Composes the code and the centred logo exactly as ButtonX7 does, through the same QRtemp.bmp
    ''' round trip, but puts the result on the clipboard instead of a file.
    ''' </summary>
    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        ' QR-Code + Logo in Zwischenablage kopieren
        '--------------------------------------------
        Dim qrClone As Image = CType(QrCodeImgControl1.Image.Clone, Image)
        qrClone.Save(Application.StartupPath & "\QRtemp.bmp")
        qrClone.Dispose()
        Dim bmpLogo As Image = Image.FromFile(Application.StartupPath & "\logodatei.bmp")
        Dim qrImage As Image = Image.FromFile(Application.StartupPath & "\QRtemp.bmp")
        Dim bmpCanvas As Bitmap = New Bitmap(qrImage.Width, qrImage.Height)
        Dim imgCanvas As Graphics = Graphics.FromImage(bmpCanvas)

        imgCanvas.DrawImage(qrImage, 0, 0)
        Dim xLogo As Integer = (qrImage.Width / 2 - (bmpLogo.Width / 2))
        Dim yLogo As Integer = (qrImage.Height / 2 - (bmpLogo.Height / 2))

        imgCanvas.DrawImage(bmpLogo, xLogo, yLogo)
        imgCanvas.Dispose()

        ' Clearing first ensures that no earlier clipboard formats remain next to the new bitmap.
        Clipboard.Clear() ' Zwischenablage leeren bevor Bild kopiert wird
        ' With the copy flag, the image stays on the clipboard after the application exits.
        Clipboard.SetDataObject(bmpCanvas, True) ' QR-Code als Bild in Zwischenablage kopieren
        'QRcode kopiert in Zwischenablage

        ToastNotification.ToastBackColor = Color.DodgerBlue
        ' The notification stays for 3000 milliseconds at the top centre of the form.
        ToastNotification.Show(Me, "QR-Code erfolgreich in die Zwischenablage kopiert. " & vbCrLf & vbCrLf & "Hier kann er mit Strg + V in nahezu jede Anwendung kopiert werden.", My.Resources.Zwischenablage, 3000, eToastGlowColor.Blue, eToastPosition.TopCenter)

        ' Only the two file-backed images are disposed, which releases the locks on QRtemp.bmp and
        ' the logo file.
        qrImage.Dispose()
        bmpLogo.Dispose()
    End Sub

#Region "QuickAccessToolbar"
    Private Sub ButtonItem24_Click(sender As Object, e As EventArgs) Handles ButtonItem24.Click
        frmShareware.ShowDialog(Me)
    End Sub

    Private Sub ButtonItem25_Click(sender As Object, e As EventArgs) Handles ButtonItem25.Click
        frmFreischalten.ShowDialog(Me)
    End Sub
#End Region

#Region "Google Maps /OpenStreetMap"
    ''' <summary>
    ''' Geocodes the typed address and writes a code text for each checked map service. The two
    ''' checkboxes are tested independently. If both are checked, the address is geocoded twice and
    ''' the OpenStreetMap text, set last, is the one that stays.
    ''' </summary>
    Private Sub ButtonX9_Click(sender As Object, e As EventArgs) Handles ButtonX9.Click
        Try

            If chkGoogle.Checked = True Then
                '1. Daten übernehmen und Longi/Lati vorbereiten
                Dim oGeoCode As Geocode = GeocodeAdress(txtGeoAdresse.Text)

                ' The labels store the coordinates as text. The code strings below and ButtonX10
                ' read them back from the labels instead of from oGeoCode.
                lblBreitengrad.Text = oGeoCode.Latitude
                lblLaengengrad.Text = oGeoCode.Longitude

                ' "Kein" means no zoom level. Any other entry is passed on unchanged as the zoom
                ' value.
                If cmbZoomlevel.Text = "Kein" Then
                    QrCodeImgControl1.Text = "geo:" & lblBreitengrad.Text & "," & lblLaengengrad.Text
                Else
                    QrCodeImgControl1.Text = "geo:" & lblBreitengrad.Text & "," & lblLaengengrad.Text & "?z=" & cmbZoomlevel.Text
                End If

                ' The map-test button is enabled only after a geocode succeeds, so ButtonX10
                ' always reads coordinates from a completed lookup.
                ButtonX10.Enabled = True
            End If

            If chkOpenStreetMap.Checked = True Then
                '1. Daten übernehmen und Longi/Lati vorbereiten
                Dim oGeoCode As Geocode = GeocodeAdress(txtGeoAdresse.Text)

                lblBreitengrad.Text = oGeoCode.Latitude
                lblLaengengrad.Text = oGeoCode.Longitude

                If cmbZoomlevel.Text = "Kein" Then
                    QrCodeImgControl1.Text = "https://www.openstreetmap.org/?mlat=" & lblBreitengrad.Text & "&mlon=" & lblLaengengrad.Text
                Else
                    QrCodeImgControl1.Text = "https://www.openstreetmap.org/?mlat=" & lblBreitengrad.Text & "&mlon=" & lblLaengengrad.Text & "#map=" & cmbZoomlevel.Text & "/" & lblBreitengrad.Text & "/" & lblLaengengrad.Text
                End If

                ButtonX10.Enabled = True
            End If

        Catch ex As Exception
            ' Every exception lands here: a failed download, a reply without a location element,
            ' or the Nothing returned for an empty address, whose property access then throws.
            MsgBox("Die angegebene Adresse kann nicht codiert werden. Bitte prüfen Sie zuerst, ob eine Verbindung zum Internet besteht.")
            ButtonX10.Enabled = False
        End Try

    End Sub

    ''' <summary>
    ''' Sends the address to the web service built from GeocodeXMLAddress and gcadrAdd, and reads
    ''' the coordinates from its XML reply.
    ''' </summary>
    Public Function GeocodeAdress(ByVal adrString As String, Optional ByVal delim As String = ",") As Geocode
        ' Geocodes a street address and return the latitude/longitude
        Dim oGeoCode As New Geocode
        ' In Visual Basic a Nothing string compares equal to "", so a null address also returns
        ' Nothing without a request.
        Select Case adrString
            Case ""
                Return Nothing
        End Select
        ' The address is URL-encoded and each delimiter becomes "+,". With the default ",",
        ' "Hauptstr. 1,Berlin" becomes "Hauptstr.%201+,Berlin", placed between the two fixed parts.
        Dim gcadrUrl = GeocodeXMLAddress & "+" & Replace(Uri.EscapeDataString(adrString), Uri.EscapeDataString(delim), "+,") & gcadrAdd
        ' XDocument.Load fetches the URL directly. Network and parse failures surface as
        ' exceptions to the caller.
        Dim xml As XDocument = XDocument.Load(gcadrUrl)
        ' Only the first location element is used, and First throws when the reply has none.
        Dim loc = xml.Descendants("location").First
        ' The first descendant of location is taken as latitude and the last as longitude. This
        ' relies on the reply listing latitude before longitude.
        oGeoCode.Latitude = loc.Descendants.First.Value
        oGeoCode.Longitude = loc.Descendants.Last.Value

        Return oGeoCode
    End Function
    ''' <summary>
    ''' Opens the coordinates from the labels in the browser. When both services are checked, both
    ''' pages open.
    ''' </summary>
    Private Sub ButtonX10_Click(sender As Object, e As EventArgs) Handles ButtonX10.Click
        If chkGoogle.Checked = True Then System.Diagnostics.Process.Start("https://www.google.de/maps?q=" & lblBreitengrad.Text & "+" & lblLaengengrad.Text & "&es_sm=122&um=1&ie=UTF-8&sa=X&ved=0CAcQ_AUoAWoVChMIsaO13pDHyAIVw9ssCh3tOA76")
        If chkOpenStreetMap.Checked = True Then System.Diagnostics.Process.Start("https://www.openstreetmap.org/?mlat=" & lblBreitengrad.Text & "&mlon=" & lblLaengengrad.Text & "#map=" & cmbZoomlevel.Text & "/" & lblBreitengrad.Text & "/" & lblLaengengrad.Text)
    End Sub

#End Region

#Region "Termin"
    Private Sub ButtonItem28_Click(sender As Object, e As EventArgs) Handles ButtonItem28.Click
        NavigationPanePanel10.Focus()    ' Tag Geodaten
    End Sub

    Private Sub ButtonItem27_Click(sender As Object, e As EventArgs) Handles ButtonItem27.Click
        NavigationPanePanel11.Focus()    ' Tag Termin
    End Sub

    ''' <summary>
    ''' Builds an iCalendar text with one event from the calendar panel and makes it the code text.
    ''' Lines are joined with vbNewLine.
    ''' </summary>
    Private Sub ButtonX11_Click(sender As Object, e As EventArgs) Handles ButtonX11.Click
        ' Line breaks in the description become the two characters backslash and n. This is
        ' iCalendar's text escape, and it keeps the value on one DESCRIPTION line.
        Dim RetTerminBeschreibung = Replace(txtTerminBeschreibung.Text, vbNewLine, "\n")
        Dim CodeText As String

        CodeText = "BEGIN:VCALENDAR" & vbNewLine
        ' The product line carries the running application's version from
        ' Application.ProductVersion.
        CodeText = CodeText & "PRODID:-//QR-Code Creator/" & Application.ProductVersion & vbNewLine
        CodeText = CodeText & "VERSION:2.0" & vbNewLine
        CodeText = CodeText & "METHOD:PUBLISH" & vbNewLine
        CodeText = CodeText & "BEGIN:VEVENT" & vbNewLine
        ' Date and time come from separate controls and are joined as yyyyMMdd "T" HHmmss, with no
        ' time-zone suffix. A full-day event has dates alone, and its end is the day after the last.
        If chkFullDay.Checked = True Then
            CodeText = CodeText & "DTSTART;VALUE=DATE:" & Format(DateStart.Value, "yyyyMMdd") & vbNewLine
            CodeText = CodeText & "DTEND;VALUE=DATE:" & Format(DateEnde.Value.AddDays(1), "yyyyMMdd") & vbNewLine
        Else
            ' A start time of 14:30 on the time picker is written as "T143000".
            CodeText = CodeText & "DTSTART:" & Format(DateStart.Value, "yyyyMMdd") & "T" & Format(TimeStart.Value, "HHmmss") & vbNewLine
            CodeText = CodeText & "DTEND:" & Format(DateEnde.Value, "yyyyMMdd") & "T" & Format(TimeEnde.Value, "HHmmss") & vbNewLine
        End If
        ' Summary and location are inserted as typed, so commas or semicolons in them are not
        ' escaped.
        CodeText = CodeText & "SUMMARY:" & txtTerminZusammen.Text & vbNewLine
        CodeText = CodeText & "LOCATION:" & txtTerminWo.Text & vbNewLine
        CodeText = CodeText & "DESCRIPTION:" & RetTerminBeschreibung & vbNewLine
        CodeText = CodeText & "TZID:Europe/Berlin" & vbNewLine
        CodeText = CodeText & "PRIORITY:3" & vbNewLine
        CodeText = CodeText & "End:VEVENT" & vbNewLine
        CodeText = CodeText & "End:VCALENDAR"
        QrCodeImgControl1.Text = CodeText
    End Sub

    Private Sub chkFullDay_CheckedChanged(sender As Object, e As EventArgs) Handles chkFullDay.CheckedChanged
        If chkFullDay.Checked = True Then
            TimeStart.Enabled = False
            TimeEnde.Enabled = False
            ' With a full-day event the time fields are cleared and disabled. ButtonX11 then writes
            ' the dates alone.
            TimeStart.Text = ""
            TimeEnde.Text = ""
        Else
            ' Re-enabling the fields does not restore their cleared text, so times must be entered
            ' again.
            TimeStart.Enabled = True
            TimeEnde.Enabled = True
        End If
    End Sub

#End Region

#Region "PayPal"
    Private Sub ButtonItem29_Click(sender As Object, e As EventArgs) Handles ButtonItem29.Click
        NavigationPanePanel12.Focus()   ' Tag PayPal
    End Sub

    ''' <summary>
    ''' Normalises the amount in the text box itself, so "12,50" becomes "12.50" and the user sees
    ''' the change. It then opens a PayPal payment link in the browser. The currency code is
    ''' inserted without encoding.
    ''' </summary>
    Private Sub ButtonX12_Click(sender As Object, e As EventArgs) Handles ButtonX12.Click ' PayPal URL-Link
        ' QR-Code-Text senden
        txtPPBetrag.Text = Replace(txtPPBetrag.Text, ",", ".")

        ' Field values are URL-encoded into the query the same way, so the link opened here matches
        ' the one ButtonX13 puts into the code.
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?business=" &
                                         Uri.EscapeDataString(txtPPAccount.Text) &
                                         "&cmd=_xclick" &
                                         "&amount=" &
                                         Uri.EscapeDataString(txtPPBetrag.Text) &
                                         "&item_name=" &
                                         Uri.EscapeDataString(txtPPArtikel.Text) &
                                         "&currency_code=" &
                                         comWaehrung.Text &
                                         "&add=1")
    End Sub

    Private Sub ButtonX15_Click(sender As Object, e As EventArgs) Handles ButtonX15.Click    ' PayPal-Spende URL-Link
        ' Builds the same donation URL that ButtonX14 puts into the code, with the fixed
        ' parameters appended as they stand, and opens it.
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=" & Uri.EscapeDataString(txtPPSAccount.Text) & "&lc=DE&item_name=" & Uri.EscapeDataString(txtPPSArtikel.Text) & "&item_number=" & Uri.EscapeDataString(txtPPSArtikelnr.Text) & "&no_note=0&currency_code=" & comPPSWaehrung.Text & "&bn=PP%2dDonationsBF%3abtn_donateCC_LG%2egif%3aNonHostedGuest")
    End Sub

    Private Sub ButtonX14_Click(sender As Object, e As EventArgs) Handles ButtonX14.Click  ' PayPal-Spende QR-Code
        ' QR-Code-Text senden
        QrCodeImgControl1.Text = "https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=" & Uri.EscapeDataString(txtPPSAccount.Text) & "&lc=DE&item_name=" & Uri.EscapeDataString(txtPPSArtikel.Text) & "&item_number=" & Uri.EscapeDataString(txtPPSArtikelnr.Text) & "&no_note=0&currency_code=" & comPPSWaehrung.Text & "&bn=PP%2dDonationsBF%3abtn_donateCC_LG%2egif%3aNonHostedGuest"
    End Sub

    ''' <summary>
    ''' Produces the code text for the same payment link that ButtonX12 opens, from the same fields
    ''' in the same order.
    ''' </summary>
    Private Sub ButtonX13_Click(sender As Object, e As EventArgs) Handles ButtonX13.Click  ' PayPal QR-Code
        ' QR-Code-Text senden
        ' This is the same comma-to-dot rule as ButtonX12, so the opened link and the encoded link
        ' carry the same amount.
        txtPPBetrag.Text = Replace(txtPPBetrag.Text, ",", ".")
        QrCodeImgControl1.Text = "https://www.paypal.com/cgi-bin/webscr" &
                                 "?business=" &
                                 Uri.EscapeDataString(txtPPAccount.Text) &
                                 "&cmd=_xclick" &
                                 "&amount=" &
                                 Uri.EscapeDataString(txtPPBetrag.Text) &
                                 "&item_name=" &
                                 Uri.EscapeDataString(txtPPArtikel.Text) &
                                 "&currency_code=" &
                                 comWaehrung.Text &
                                 "&add=1"
    End Sub

    Private Sub txtPPAccount_TextChanged(sender As Object, e As EventArgs) Handles txtPPAccount.TextChanged
        ' Both buttons turn on only above four characters. An account of five characters enables
        ' them, and one of four disables them.
        If txtPPAccount.TextLength > 4 Then
            ButtonX12.Enabled = True
            ButtonX13.Enabled = True
        Else
            ButtonX12.Enabled = False
            ButtonX13.Enabled = False
        End If
    End Sub
    Private Sub txtPPSAccount_TextChanged(sender As Object, e As EventArgs) Handles txtPPSAccount.TextChanged
        If txtPPSAccount.TextLength > 4 Then
            ButtonX14.Enabled = True
            ButtonX15.Enabled = True
        Else
            ButtonX14.Enabled = False
            ButtonX15.Enabled = False
        End If
    End Sub
#End Region

#Region "QR-Code-Reader"
    Private Sub ButtonItem30_Click(sender As Object, e As EventArgs) Handles ButtonItem30.Click
        frmAndroid.Show(Me)
    End Sub
    ''' <summary>
    ''' Copies the address fields already entered on this form into the vCard dialog and fills fax,
    ''' organisation, job and birthday from the saved defaults, then shows the dialog without
    ''' blocking this form.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Daten übergeben, falls schon eingegeben
        frmVCard.txtVorNach.Text = txtVorNach.Text
        frmVCard.txtStrasse.Text = txtStrasse.Text
        frmVCard.txtPLZ.Text = txtPLZ.Text
        frmVCard.txtWohnort.Text = txtWohnort.Text
        frmVCard.txtLand.Text = txtLand.Text
        frmVCard.txtTelefon.Text = txtTelefon.Text
        frmVCard.txtMobil.Text = txtMobil.Text
        frmVCard.txtEMail.Text = txtEMail.Text
        frmVCard.txtWWW.Text = txtWWW.Text
        ' Vorgaben aus Einstellungen übernehmen
        frmVCard.txtFax.Text = My.Settings.txtFax
        frmVCard.txtOrganisation.Text = My.Settings.txtOrganisation
        frmVCard.txtBeruf.Text = My.Settings.txtBeruf
        frmVCard.txtGeburtstag.Text = My.Settings.txtGeburtstag
        frmVCard.Show(Me)
    End Sub

    Private Sub chkCard2_CheckedChanged(sender As Object, e As EventArgs) Handles chkCard2.CheckedChanged
        ' This handler runs on every change of chkCard2, checked or unchecked, and each time it
        ' shows the link. chkCard1 hides it and chkVC3 shows it the same way.
        LinkLabel2.Visible = True
    End Sub

    Private Sub chkCard1_CheckedChanged(sender As Object, e As EventArgs) Handles chkCard1.CheckedChanged
        LinkLabel2.Visible = False
    End Sub
#End Region

#Region "BankingEigtl.-QR-Codes/GirogCode"
    Private Sub ButtonItem47_Click(sender As Object, e As EventArgs) Handles ButtonItem47.Click
        frmIBAN.Show(Me)
    End Sub
#End Region

    Private Sub ButtonItem48_Click(sender As Object, e As EventArgs) Handles ButtonItem48.Click
        ' Saves the choice at once, and ButtonX7 reads it after each save to decide whether to
        ' open Explorer.
        My.Settings.PfadOeffnen = ButtonItem48.Checked
        My.Settings.Save()
    End Sub

    Private Sub SymbolBox1_Click(sender As Object, e As EventArgs) Handles SymbolBox1.Click
        OpenFileDialog1.Title = "Textdatei öffnen"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.Filter = "Text TXT (*.txt)|*.txt"
        ' On cancel the rich text box keeps its current content.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' File.ReadAllText detects a byte-order mark and otherwise reads the file as UTF-8.
            RichTextBoxEx1.Text = File.ReadAllText(OpenFileDialog1.FileName)
        End If
    End Sub

#Region "Paypal.me"
    Private Sub btnPayPalMeTest_Click(sender As Object, e As EventArgs) Handles btnPayPalMeTest.Click
        ' Name and amount are inserted without URL encoding. With an empty amount the link ends in
        ' "/".
        System.Diagnostics.Process.Start("https://www.paypal.me/" & txtPayPalMeName.Text & "/" & txtPayPalMeBetrag.Text)
    End Sub

    Private Sub txtPayPalMeName_TextChanged(sender As Object, e As EventArgs) Handles txtPayPalMeName.TextChanged
        ' One character in the name is enough to enable both PayPal.me buttons.
        If txtPayPalMeName.TextLength > 0 Then
            btnQRpaypalME.Enabled = True
            btnPayPalMeTest.Enabled = True
        Else
            btnQRpaypalME.Enabled = False
            btnPayPalMeTest.Enabled = False
        End If
    End Sub

    Private Sub btnQRpaypalME_Click(sender As Object, e As EventArgs) Handles btnQRpaypalME.Click
        ' QR-Code-Text senden
        QrCodeImgControl1.Text = "https://www.paypal.me/" & txtPayPalMeName.Text & "/" & txtPayPalMeBetrag.Text
    End Sub

#End Region

#Region "Menüleiste"
    Private Sub ButtonItem49_Click(sender As Object, e As EventArgs) Handles ButtonItem49.Click
        frmCoding.ShowDialog(Me)
    End Sub

    Private Sub ButtonItem50_Click(sender As Object, e As EventArgs) Handles ButtonItem50.Click
        frmTOTP.ShowDialog(Me)
    End Sub

    Private Sub Bar1_ItemClick(sender As Object, e As EventArgs) Handles Bar1.ItemClick

    End Sub
#End Region

#Region "Ribbonbar"

    Private Sub ButtonItem51_Click(sender As Object, e As EventArgs) Handles ButtonItem51.Click
        ' Resets the window to 1028 by 660 pixels and centres it on the screen.
        Me.Height = 660
        Me.Width = 1028
        Me.CenterToScreen()

    End Sub

    Private Sub ButtonItem52_Click(sender As Object, e As EventArgs) Handles ButtonItem52.Click
        ' This toggle and chkUpdateCheck mirror each other and both write AutoUpdateCheck, so the
        ' two controls and the setting stay in step whichever one the user changes.
        chkUpdateCheck.Checked = ButtonItem52.Checked
        My.Settings.AutoUpdateCheck = ButtonItem52.Checked
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem53_Click(sender As Object, e As EventArgs) Handles ButtonItem53.Click
        ' The ribbon items forward to existing handlers with Nothing as sender and arguments, so
        ' those handlers must not rely on either.
        ButtonItem10_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonItem31_Click(sender As Object, e As EventArgs) Handles ButtonItem31.Click
        ButtonItem4_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonItem54_Click(sender As Object, e As EventArgs) Handles ButtonItem54.Click
        ButtonItem15_Click(Nothing, Nothing)
    End Sub
    Private Sub chkUpdateCheck_Click(sender As Object, e As EventArgs) Handles chkUpdateCheck.Click
        ButtonItem52.Checked = chkUpdateCheck.Checked
        My.Settings.AutoUpdateCheck = ButtonItem52.Checked
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem55_Click(sender As Object, e As EventArgs) Handles ButtonItem55.Click
        ' Runs the save-with-logo export of ButtonX7.
        ButtonX7_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonItem56_Click(sender As Object, e As EventArgs) Handles ButtonItem56.Click
        ' Runs the clipboard export of ButtonX8.
        ButtonX8_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonItem57_Click(sender As Object, e As EventArgs) Handles ButtonItem57.Click
        frmGiroCode.ShowDialog(Me)
    End Sub

#End Region

    Private Sub chkVC3_CheckedChanged(sender As Object, e As EventArgs) Handles chkVC3.CheckedChanged
        LinkLabel2.Visible = True
    End Sub

    Private Sub ButtonItem58_Click(sender As Object, e As EventArgs) Handles ButtonItem58.Click
        ' Paypal-Button
        System.Diagnostics.Process.Start("https://www.paypal.com/paypalme/exampleuser/")
    End Sub

    Private Sub WarningBox1_OptionsClick(sender As Object, e As EventArgs) Handles WarningBox1.OptionsClick
        System.Diagnostics.Process.Start("https://www.vendor.example")
    End Sub

    ''' <summary>
    ''' Releases the designer's component container before the base form's Dispose.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block lets the base form dispose itself even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
