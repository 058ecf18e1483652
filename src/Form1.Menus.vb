' Implements the menu and button handlers of the main form: printing and saving the QR image,
' building the QR text for contact cards and Wi-Fi, switching and remembering the visual style,
' and handling ratings and the logo option. Every QR payload is built as a string and assigned to
' QrCodeImgControl1.Text, and the printing and saving handlers read the resulting image back from
' that control. Address fields move between the text boxes, frmVCard and My.Settings through
' Adresse_laden, Adresse_speichern and Adresse_speichern2, and CheckBoxX1 decides whether they are
' kept or cleared. The style index stored in My.Settings.Aussehen links the style handlers to
' WelcherStyleIstAktiv, and the logo file written by PicResizeByWidth links the resize step to
' ButtonX6 and SwitchButton1.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Drawing.Printing
Imports Gma.QrCodeNet.Encoding.Windows.Forms
Imports DevComponents.DotNetBar
Partial Public Class Form1
    Inherits DevComponents.DotNetBar.OfficeForm

#Region "Kurzwahl Tastenanschläge unter Menüs"

#Region "Kurzwahl für Menü Datei"
    ''' <summary>
    ''' Draws one page: a header line of text and then the current QR image, so the page always
    ''' shows whatever the control displays at print time.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim theImage As Image = QrCodeImgControl1.Image
        e.Graphics.DrawString("QR-Code Creator V" & Application.ProductVersion & "  -  FREEWARE  (www.qr-freeware.example)",
        Me.Font, Brushes.Black, 30, 30)
        ' The image starts at the top-left of the margins and keeps its pixel width and height,
        ' which the print graphics measure in hundredths of an inch, so a 300-pixel code prints
        ' about three inches wide.
        Dim imageBounds As New Rectangle(e.MarginBounds.Left, e.MarginBounds.Top, theImage.Width, theImage.Height)
        e.Graphics.DrawImage(theImage, imageBounds)
    End Sub

    Private Sub ButtonItem14_Click(sender As Object, e As EventArgs) Handles ButtonItem14.Click
        ' Size and zoom are set again on every call, so the preview always opens in the same
        ' layout, whatever the user changed last time.
        PrintPreviewDialog1.UseAntiAlias = True
        PrintPreviewDialog1.StartPosition = FormStartPosition.CenterParent
        PrintPreviewDialog1.PrintPreviewControl.AutoZoom = True
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 0.5
        PrintPreviewDialog1.Width = 500
        PrintPreviewDialog1.Height = 650
        ' The preview puts its own print controller into the document; the printer's comes back after it.
        Dim controller = PrintDocument1.PrintController
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
        PrintDocument1.PrintController = controller
    End Sub

    Private Sub ButtonItem16_Click(sender As Object, e As EventArgs) Handles ButtonItem16.Click
        ' The page setup edits the settings of PrintDocument1 itself, so margins and paper chosen
        ' here apply to both the preview and the printout.
        PageSetupDialog1.Document = PrintDocument1
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub ButtonItem15_Click(sender As Object, e As EventArgs) Handles ButtonItem15.Click
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            PrintDocument1.DocumentName = "QR-Code ausdrucken"
            ' The print job name is set just before printing, so it is what the print queue shows.
            PrintDocument1.Print()
        End If
    End Sub
#End Region

#Region "Kurzwahl für Group Visitenkarte V3 und Google"
    ''' <summary>
    ''' Builds the contact payload for whichever card type is ticked and puts it into the QR
    ''' control. The three checks run in order and each one overwrites QR_Attribute, so if several
    ''' boxes are ticked, chkCard2 beats chkVC3, which beats chkCard1. If none is ticked,
    ''' QR_Attribute keeps its previous value and that is encoded again.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click

        If chkCard1.Checked = True Then
            ' MECARD packs everything into one line with semicolons between fields; street,
            ' postcode and town are joined with spaces and the country follows a comma.
            QR_Attribute = "MECARD:N:" & txtVorNach.Text & ";ADR:" & txtStrasse.Text & " " & txtPLZ.Text & " " & txtWohnort.Text & "," & txtLand.Text & _
                ";TEL:" & txtTelefon.Text & ";TEL:" & txtMobil.Text & ";EMAIL:" & txtEMail.Text & ";URL:" & txtWWW.Text
        End If
        If chkVC3.Checked Then
            ' vCard lines are joined with CRLF. Fax, organisation, title and birthday come from
            ' My.Settings rather than text boxes, so they show the last values saved from
            ' frmVCard.
            QR_Attribute = "BEGIN:VCARD" & vbCrLf
            QR_Attribute += "VERSION:3.0" & vbCrLf
            QR_Attribute += "N:" & txtVorNach.Text & vbCrLf
            QR_Attribute += "ORG:" & My.Settings.txtOrganisation & vbCrLf
            QR_Attribute += "TITLE:" & My.Settings.txtBeruf & vbCrLf
            QR_Attribute += "TEL;WORK;VOICE:" & txtTelefon.Text & vbCrLf
            QR_Attribute += "TEL;CELL:" & txtMobil.Text & vbCrLf
            QR_Attribute += "TEL;FAX:" & My.Settings.txtFax & vbCrLf
            ' ADR keeps the vCard field order of empty post box, empty extended address, street,
            ' town, empty region, postcode and country, which is why some separators have nothing
            ' between them.
            QR_Attribute += "ADR;HOME:;;" & txtStrasse.Text & ";" & txtWohnort.Text & ";;" & txtPLZ.Text & ";" & txtLand.Text & vbCrLf
            QR_Attribute += "EMAIL;PREF;INTERNET:" & txtEMail.Text & vbCrLf
            QR_Attribute += "URL:" & txtWWW.Text & vbCrLf
            QR_Attribute += "BDAY:" & Engl_Datum(My.Settings.txtGeburtstag) & vbCrLf
            QR_Attribute += "END:VCARD"

        End If

        If chkCard2.Checked = True Then

            MessageBoxEx.EnableGlass = False
            ' The hint is shown every time before the 4.0 card is built, and the card is still
            ' built when the box closes.
            MessageBoxEx.Show("Wenn Sie <strong>vCard 4.0</strong> verwenden möchten, dann sollte<br/>" & _
                  "Sie wissen, dass Umlaute (ä, ö, ü) unter iOS <font color=""#ED1C24""><u>nicht</u></font> korrekt<br/>" & _
                  "dargestellt werden. <br/><br/>" & _
                  "Verwenden Sie, wenn Sie auch ein korrektes Ergebnis unter<br/> iOS erzielen möchten, <strong>vCard 3.0</strong>.", "Hinweis zu Umlauten", MessageBoxButtons.OK, _
                  MessageBoxIcon.Information)


            ' Same lines as the 3.0 branch; only the VERSION value differs.
            QR_Attribute = "BEGIN:VCARD" & vbCrLf
            QR_Attribute += "VERSION:4.0" & vbCrLf
            QR_Attribute += "N:" & txtVorNach.Text & vbCrLf
            QR_Attribute += "ORG:" & My.Settings.txtOrganisation & vbCrLf
            QR_Attribute += "TITLE:" & My.Settings.txtBeruf & vbCrLf
            QR_Attribute += "TEL;WORK;VOICE:" & txtTelefon.Text & vbCrLf
            QR_Attribute += "TEL;CELL:" & txtMobil.Text & vbCrLf
            QR_Attribute += "TEL;FAX:" & My.Settings.txtFax & vbCrLf
            QR_Attribute += "ADR;HOME:;;" & txtStrasse.Text & ";" & txtWohnort.Text & ";;" & txtPLZ.Text & ";" & txtLand.Text & vbCrLf
            QR_Attribute += "EMAIL;PREF;INTERNET:" & txtEMail.Text & vbCrLf
            QR_Attribute += "URL:" & txtWWW.Text & vbCrLf
            QR_Attribute += "BDAY:" & Engl_Datum(My.Settings.txtGeburtstag) & vbCrLf
            QR_Attribute += "END:VCARD"
        End If

        'Wenn nötig, können Sonderzeichen oder Umlaute hier als Ersatzzeichen programmiert werden
        QrCodeImgControl1.Text = Replace(QR_Attribute, "ü", "ü")
        ' Adresse_speichern2 leaves fax, organisation, title and birthday out, so those settings
        ' stay as they were when the card was made.
        If CheckBoxX1.Checked = True Then
            Adresse_speichern2()
        End If
    End Sub
#End Region

#Region "Geburtstag Engl. umkehren"
    ''' <summary>
    ''' Turns a date in day-month-year order into year-month-day with dashes for the vCard BDAY
    ''' field. It reads fixed positions: day from characters 0–1, month from 3–4 and year from 6–9,
    ''' and the separators at 2 and 5 are ignored. For example, "24.12.1980" gives "1980-12-24". An
    ''' empty string leaves by Exit Function and returns Nothing, which joins in as an empty BDAY
    ''' value. A non-empty string shorter than ten characters makes Substring throw.
    ''' </summary>
    Private Function Engl_Datum(ByVal Datum As String)

        Dim T, M, J As String
        If Datum.Length = 0 Then
            Exit Function
        End If
        T = Datum.Substring(0, 2)
        M = Datum.Substring(3, 2)
        J = Datum.Substring(6, 4)

        Engl_Datum = J & "-" & M & "-" & T
    End Function
#End Region
#Region "Kurzwahl Copyright im Info Menü"
    Private Sub ButtonItem11_Click(sender As Object, e As EventArgs) Handles ButtonItem11.Click
        Copyright.ShowDialog(Me)
    End Sub
#End Region
    Private Sub ButtonItem34_Click(sender As Object, e As EventArgs) Handles ButtonItem34.Click
        ' Each style handler sets the DotNetBar style and stores its own index from 0 to 13 in
        ' Aussehen. WelcherStyleIstAktiv maps that number back to the matching menu item, so the
        ' index and the button must stay paired in both places.
        Me.StyleManager1.ManagerStyle = eStyle.Office2007Blue
        My.Settings.Aussehen = 0
    End Sub

    Private Sub ButtonItem35_Click(sender As Object, e As EventArgs) Handles ButtonItem35.Click
        Me.StyleManager1.ManagerStyle = eStyle.Office2007Silver
        My.Settings.Aussehen = 1
    End Sub

    Private Sub ButtonItem36_Click(sender As Object, e As EventArgs) Handles ButtonItem36.Click
        Me.StyleManager1.ManagerStyle = eStyle.Office2007Black
        My.Settings.Aussehen = 2
    End Sub

    Private Sub ButtonItem37_Click(sender As Object, e As EventArgs) Handles ButtonItem37.Click
        Me.StyleManager1.ManagerStyle = eStyle.Office2007VistaGlass
        My.Settings.Aussehen = 3
    End Sub

    Private Sub ButtonItem38_Click(sender As Object, e As EventArgs) Handles ButtonItem38.Click
        Me.StyleManager1.ManagerStyle = eStyle.Office2010Silver
        My.Settings.Aussehen = 4
    End Sub

    Private Sub ButtonItem39_Click(sender As Object, e As EventArgs) Handles ButtonItem39.Click
        Me.StyleManager1.ManagerStyle = eStyle.Office2010Blue
        My.Settings.Aussehen = 5
    End Sub

    Private Sub ButtonItem40_Click(sender As Object, e As EventArgs) Handles ButtonItem40.Click
        Me.StyleManager1.ManagerStyle = eStyle.Office2010Black
        My.Settings.Aussehen = 6
    End Sub

    Private Sub ButtonItem41_Click(sender As Object, e As EventArgs) Handles ButtonItem41.Click
        Me.StyleManager1.ManagerStyle = eStyle.Windows7Blue
        My.Settings.Aussehen = 7
    End Sub

    Private Sub ButtonItem42_Click(sender As Object, e As EventArgs) Handles ButtonItem42.Click
        Me.StyleManager1.ManagerStyle = eStyle.VisualStudio2010Blue
        My.Settings.Aussehen = 8
    End Sub

    Private Sub ButtonItem43_Click(sender As Object, e As EventArgs) Handles ButtonItem43.Click
        Me.StyleManager1.ManagerStyle = eStyle.Metro
        My.Settings.Aussehen = 9
    End Sub

    Private Sub ButtonItem44_Click(sender As Object, e As EventArgs) Handles ButtonItem44.Click
        Me.StyleManager1.ManagerStyle = eStyle.VisualStudio2012Light
        My.Settings.Aussehen = 10
    End Sub

    Private Sub ButtonItem45_Click(sender As Object, e As EventArgs) Handles ButtonItem45.Click
        Me.StyleManager1.ManagerStyle = eStyle.VisualStudio2012Dark
        My.Settings.Aussehen = 11
    End Sub

    Private Sub ButtonItem46_Click(sender As Object, e As EventArgs) Handles ButtonItem46.Click
        Me.StyleManager1.ManagerStyle = eStyle.OfficeMobile2014
        My.Settings.Aussehen = 12
    End Sub
    Private Sub ButtonItem26_Click(sender As Object, e As EventArgs) Handles ButtonItem26.Click
        Me.StyleManager1.ManagerStyle = eStyle.Office2016

        My.Settings.Aussehen = 13
    End Sub

    ''' <summary>
    ''' Ticks the menu item that matches the stored style index. It only sets Checked to True and
    ''' never clears the other items. An index outside 0 to 13 ticks nothing.
    ''' </summary>
    Private Sub WelcherStyleIstAktiv()

        If My.Settings.Aussehen = 0 Then
            ButtonItem34.Checked = True
        End If
        If My.Settings.Aussehen = 1 Then
            ButtonItem35.Checked = True
        End If
        If My.Settings.Aussehen = 2 Then
            ButtonItem36.Checked = True
        End If
        If My.Settings.Aussehen = 3 Then
            ButtonItem37.Checked = True
        End If
        If My.Settings.Aussehen = 4 Then
            ButtonItem38.Checked = True
        End If
        If My.Settings.Aussehen = 5 Then
            ButtonItem39.Checked = True
        End If
        If My.Settings.Aussehen = 6 Then
            ButtonItem40.Checked = True
        End If
        If My.Settings.Aussehen = 7 Then
            ButtonItem41.Checked = True
        End If
        If My.Settings.Aussehen = 8 Then
            ButtonItem42.Checked = True
        End If
        If My.Settings.Aussehen = 9 Then
            ButtonItem43.Checked = True
        End If
        If My.Settings.Aussehen = 10 Then
            ButtonItem44.Checked = True
        End If
        If My.Settings.Aussehen = 11 Then
            ButtonItem45.Checked = True
        End If
        If My.Settings.Aussehen = 12 Then
            ButtonItem46.Checked = True
        End If
        If My.Settings.Aussehen = 13 Then
            ButtonItem26.Checked = True
        End If
    End Sub

    Private Sub ButtonItem17_Click(sender As Object, e As EventArgs) Handles ButtonItem17.Click
        Call Updatepruefung_manuell()
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click

        ' The image is cloned so the copy can be saved and disposed without touching the bitmap
        ' the QR control still shows.
        Dim currentImage As Image = DirectCast(QrCodeImgControl1.Image.Clone(), Image)
        Dim svBild As New SaveFileDialog
        svBild.AddExtension = True
        svBild.Filter = "Image JPG (*.jpg)|*.jpg|Image PNG (*.png)|*.png|Image BMP (*.bmp)|*.bmp"
        ' The dialog result is not checked. A new dialog starts with an empty FileName, and cancel
        ' leaves it empty, so the test below is what skips the save.
        svBild.ShowDialog()
        If Not String.IsNullOrEmpty(svBild.FileName) Then
            ' The file is written in the format that its extension, from the chosen filter, names.
            currentImage.Save(svBild.FileName, Bildformat(svBild.FileName))

            If My.Settings.PfadOeffnen = True Then
                ' Explorer opens on the folder of the saved file only when the PfadOeffnen setting
                ' is on.
                System.Diagnostics.Process.Start("explorer", System.IO.Path.GetDirectoryName(svBild.FileName))
            End If
        End If
        currentImage.Dispose()
    End Sub

#Region "Kurzwahl für Forum"
    Private Sub ButtonItem19_Click(sender As Object, e As EventArgs) Handles ButtonItem19.Click
        System.Diagnostics.Process.Start("https://www.qr-creator-forum.example/forum/index.php?board/42-qr-code-creator/")
    End Sub
#End Region

    Private Sub btnCheck_Click(sender As Object, e As EventArgs) Handles btnCheck.Click
        ' The text is handed to the shell, which opens it with whatever program is registered for
        ' it, for example a web address in the default browser.
        System.Diagnostics.Process.Start(TextBoxX1.Text)
    End Sub

#Region "Kurzwahlen für Kontrollfelder"
    ''' <summary>
    ''' These menu items only move keyboard focus to a control; they change no data.
    ''' </summary>
    Private Sub ButtonItem7_Click(sender As Object, e As EventArgs) Handles ButtonItem7.Click
        ComboBoxEx1.Focus()
    End Sub

    Private Sub ButtonItem12_Click(sender As Object, e As EventArgs) Handles ButtonItem12.Click
        ComboBoxEx4.Focus()
    End Sub

    Private Sub ButtonItem13_Click(sender As Object, e As EventArgs) Handles ButtonItem13.Click
        RichTextBoxEx1.Focus()
    End Sub

    Private Sub ButtonItem18_Click(sender As Object, e As EventArgs) Handles ButtonItem18.Click
        LabelX9.Focus()
    End Sub

    Private Sub ButtonItem8_Click(sender As Object, e As EventArgs) Handles ButtonItem8.Click
        ColorCombControl2.Focus()
    End Sub

    Private Sub ButtonItem9_Click(sender As Object, e As EventArgs) Handles ButtonItem9.Click
        NavigationPanePanel3.Focus()
    End Sub
#End Region

#End Region

#Region "Adressangaben beim Start laden/speichern, beenden löschen"
    ''' <summary>
    ''' Unticking erases every saved address field, resets the card choice to Card1 and saves at
    ''' once, so nothing is restored at the next start. Ticking saves the current fields, including
    ''' those on frmVCard.
    ''' </summary>
    Private Sub CheckBoxX1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxX1.CheckedChanged
        If CheckBoxX1.Checked = False Then
            With My.Settings
                .Card1 = True
                .Card2 = False
                .txName = ""
                .txStrasse = ""
                .txPLZ = ""
                .txWohnort = ""
                .txLand = ""
                .txTelefon = ""
                .txMobil = ""
                .txEMail = ""
                .txWWW = ""
                .txtFax = ""
                .txtOrganisation = ""
                .txtBeruf = ""
                .txtGeburtstag = ""
                .chkSave = CheckBoxX1.Checked
                .Save()
            End With
        End If
        If CheckBoxX1.Checked = True Then
            Call Adresse_speichern()
        End If
    End Sub
    ''' <summary>
    ''' Writes all address fields, the card choice and the save flag to My.Settings and saves them.
    ''' It is the only routine here that also stores the four frmVCard fields.
    ''' </summary>
    Sub Adresse_speichern()
        With My.Settings
            .Card1 = chkCard1.Checked
            .Card2 = chkCard2.Checked
            .txName = txtVorNach.Text
            .txStrasse = txtStrasse.Text
            .txPLZ = txtPLZ.Text
            .txWohnort = txtWohnort.Text
            .txLand = txtLand.Text
            .txTelefon = txtTelefon.Text
            .txMobil = txtMobil.Text
            .txEMail = txtEMail.Text
            .txWWW = txtWWW.Text
            .txtFax = frmVCard.txtFax.Text
            .txtOrganisation = frmVCard.txtOrganisation.Text
            .txtBeruf = frmVCard.txtBeruf.Text
            .txtGeburtstag = frmVCard.txtGeburtstag.Text
            .chkSave = CheckBoxX1.Checked
            .Save()
        End With
    End Sub
    ''' <summary>
    ''' Like Adresse_speichern but without fax, organisation, title and birthday, so those keep
    ''' their earlier values.
    ''' </summary>
    Sub Adresse_speichern2()
        With My.Settings
            .Card1 = chkCard1.Checked
            .Card2 = chkCard2.Checked
            .txName = txtVorNach.Text
            .txStrasse = txtStrasse.Text
            .txPLZ = txtPLZ.Text
            .txWohnort = txtWohnort.Text
            .txLand = txtLand.Text
            .txTelefon = txtTelefon.Text
            .txMobil = txtMobil.Text
            .txEMail = txtEMail.Text
            .txWWW = txtWWW.Text
            .chkSave = CheckBoxX1.Checked
            .Save()
        End With
    End Sub


    ''' <summary>
    ''' Fills the text boxes, the card choices and the frmVCard fields from My.Settings.
    ''' </summary>
    Sub Adresse_laden()
        With My.Settings
            chkCard1.Checked = .Card1
            chkCard2.Checked = .Card2
            txtVorNach.Text = .txName
            txtStrasse.Text = .txStrasse
            txtPLZ.Text = .txPLZ
            txtWohnort.Text = .txWohnort
            txtLand.Text = .txLand
            txtTelefon.Text = .txTelefon
            txtMobil.Text = .txMobil
            txtEMail.Text = .txEMail
            txtWWW.Text = .txWWW
            frmVCard.txtFax.Text = .txtFax
            frmVCard.txtOrganisation.Text = .txtOrganisation
            frmVCard.txtBeruf.Text = .txtBeruf
            frmVCard.txtGeburtstag.Text = .txtGeburtstag
            ' CheckBoxX1 is set last because changing it raises CheckedChanged: when that saves,
            ' it stores the values just loaded rather than empty boxes.
            CheckBoxX1.Checked = .chkSave
        End With
    End Sub
#End Region

#Region "Rating-System"
    ''' <summary>
    ''' The star value is copied to frmStars and its message text is chosen before the dialog opens,
    ''' and the rating is saved before the dialog is shown.
    ''' </summary>
    Private Sub RatingItem1_Click(sender As Object, e As EventArgs) Handles RatingItem1.Click
        frmStars.RatingStar1.RatingValue = RatingItem1.RatingValue
        Call Rating_Auswertung()
        My.Settings.Sterne = CInt(RatingItem1.RatingValue)
        My.Settings.Save()
        frmStars.ShowDialog(Me)
    End Sub
    ''' <summary>
    ''' Chooses the message for 1 to 5 stars. Any other value, such as 0, leaves the label text as
    ''' it was.
    ''' </summary>
    Sub Rating_Auswertung()
        If RatingItem1.RatingValue = 1 Then
            frmStars.LabelX1.Text = "Ohoh, nur einen Stern? Scheinbar haben wir nicht Ihren Geschmack oder Bedarf getroffen. Teilen Sie uns doch bitte Ihre Meinung mit, damit wir uns verbessern können."
        End If
        If RatingItem1.RatingValue = 2 Then
            frmStars.LabelX1.Text = "Zwei Sterne. Ihnen scheint etwas nicht zu gefallen. Teilen Sie uns doch bitte mit, was wir ändern können."
        End If
        If RatingItem1.RatingValue = 3 Then
            frmStars.LabelX1.Text = "Sie bewerten die Software als durchschnittlich. Haben Sie evtl. Anregungen, wie wir die Software in Ihren Augen verbessern können?"
        End If
        If RatingItem1.RatingValue = 4 Then
            frmStars.LabelX1.Text = "Hey, 4 Sterne. Das freut uns sehr. Scheinbar haben wir Ihren Geschmack und Bedarf getroffen. Was können wir tun, damit aus den vier vielleicht doch fünf Sterne werden?"
        End If
        If RatingItem1.RatingValue = 5 Then
            frmStars.LabelX1.Text = "5 Sterne, dass ist die Bestnote. Vielen herzlichen Dank dafür. Wenn Sie uns noch etwas zu Ihrer geschätzten Bewertung mitteilen möchten, dann schreiben Sie uns. Danke ♥"
        End If
    End Sub
#End Region

    Private Sub ButtonItem21_Click(sender As Object, e As EventArgs) Handles ButtonItem21.Click
        ' Fensterstatus follows the checked state of the menu item and is saved at once.
        If ButtonItem21.Checked = True Then
            My.Settings.Fensterstatus = True
        End If
        If ButtonItem21.Checked = False Then
            My.Settings.Fensterstatus = False

        End If
        My.Settings.Save()
    End Sub

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click

        ' Builds the common Wi-Fi QR text. The Boolean joins in as the text True or False, for
        ' example "WIFI:T:WPA;S:Home;P:key;H:False;".
        QrCodeImgControl1.Text = "WIFI:T:" & cmbVerschluesselung.Text & ";S:" & txtSSID.Text & ";P:" & txtNetzwerkKey.Text & ";H:" & chkSSIDhidden.Checked & ";"
    End Sub

    Private Sub ButtonItem22_Click(sender As Object, e As EventArgs) Handles ButtonItem22.Click
        LabelX10.Focus()
    End Sub
    ''' <summary>
    ''' Scales an image file to a given width and keeps the aspect ratio. It also writes the scaled
    ''' image to logodatei.bmp in the start folder, which ButtonX6 and SwitchButton1 then read. The
    ''' caller owns the returned bitmap.
    ''' </summary>
    Public Function PicResizeByWidth(ByVal SourceImage As String, ByVal NewWidth As Integer) As Bitmap

        ' Loaded to read the source dimensions and to scale from.
        Dim btmOld As New Bitmap(SourceImage) 'Bild in Speicher
        'Neue Breite in Prozent vom alten Bild ermitteln
        Dim NewHeight As Integer
        ' Height keeps the ratio. For example, an 800×600 image scaled to width 200 gives 200/800
        ' × 600 = 150, and the result is rounded when stored as an Integer.
        NewHeight = CDec(NewWidth / btmOld.Width) * btmOld.Height
        'Neues Bild return, skaliert in neuer Größe
        Dim btmResized As New Bitmap(btmOld, NewWidth, NewHeight)
        Dim bitmapnew As Bitmap
        ' A copy is returned, because btmResized is disposed below.
        bitmapnew = New Bitmap(btmResized)
        btmOld.Dispose()
        btmResized.Save(System.Windows.Forms.Application.StartupPath & "\logodatei.bmp")
        btmResized.Dispose()
        Return bitmapnew

    End Function

    ''' <summary>
    ''' The logo controls work only when the stored licence code equals Liz. Otherwise the switch is
    ''' turned back off and the shareware dialog opens. When the switch is on, the saved logo file
    ''' is used if it exists, and the built-in resource logo if it does not.
    ''' </summary>
    Private Sub SwitchButton1_ValueChanged(sender As Object, e As EventArgs) Handles SwitchButton1.ValueChanged
        If My.Settings.Lizenzcode = Liz Then

            If SwitchButton1.Value = True Then
                PictureBox1.Visible = True
                ButtonX6.Enabled = True
                IntegerInput1.Enabled = True
                ButtonX7.Enabled = True
                ButtonX8.Enabled = True
                ButtonItem31.ShowSubItems = True
                ButtonItem53.ShowSubItems = True
                If System.IO.File.Exists(System.Windows.Forms.Application.StartupPath & "\logodatei.bmp") Then
                    LogoIstDa()
                Else
                    PictureBox1.Image = My.Resources.Logo
                End If
            Else
                ' Turning the switch off hides the logo and locks its controls and submenus, but
                ' leaves the logo file on disk.
                PictureBox1.Visible = False
                ButtonX6.Enabled = False
                IntegerInput1.Enabled = False
                ButtonX7.Enabled = False
                ButtonX8.Enabled = False
                ButtonItem31.ShowSubItems = False
                ButtonItem53.ShowSubItems = False
            End If

        Else
            SwitchButton1.Value = False
            frmShareware.ShowDialog()

            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Loads a logo in three steps: the user picks a file, PicResizeByWidth scales it to the width
    ''' in IntegerInput1 and writes logodatei.bmp, and then LogoIstDa and Zentrieren work from that
    ''' file. Any exception in these steps is shown in a message box, and the handler then ends.
    ''' </summary>
    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        Try
            OpenFileDialog1.Title = "Logo-Grafikdatei öffnen"
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.AddExtension = True
            OpenFileDialog1.Filter = "Image JPG (*.jpg)|*.jpg|Image PNG (*.png)|*.png|Image BMP (*.bmp)|*.bmp"
            If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then

                ' The returned bitmap is not kept; the next steps work only from the file written
                ' by this call.
                PicResizeByWidth(OpenFileDialog1.FileName, Me.IntegerInput1.Text)

                Dim bmp As Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "\logodatei.bmp")
                ' Disposed at once, so the file is not kept locked for the next logo.
                bmp.Dispose()

                LogoIstDa()
                Call Zentrieren()
            End If
        Catch ex As Exception
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.Show(ex.Message & vbCrLf & vbCrLf & "Starten Sie die Anwendung neu, um den Fehler zu umgehen", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub ButtonItem23_Click(sender As Object, e As EventArgs) Handles ButtonItem23.Click
        ' Only moves focus to the logo switch; any change happens in its ValueChanged handler.
        SwitchButton1.Focus()
    End Sub


End Class
