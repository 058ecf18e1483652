' Main window of a QR code generator. Text typed or pasted into TextBoxX1 or RichTextBoxEx1 goes
' straight to QrCodeImgControl1, which redraws the code, so whichever box changed last decides the
' content. The combo boxes set error correction, quiet zone, image size and a template prefix for
' the text. Load reads saved settings, the two pane layout files, the style and the window
' placement, and FormClosed writes the same values back, so the two must stay in step. Zentrieren
' keeps the code centred in the form and the logo centred on the code, and the finished image can
' be copied, saved or printed.
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.IO
Imports DevComponents.DotNetBar
Imports Gma.QrCodeNet.Encoding
Imports Gma.QrCodeNet.Encoding.Windows.Forms
Imports Gma.QrCodeNet.Encoding.Windows.Render

Partial Public Class Form1
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Read from the settings once, when the form is created, so a later change to GeocodeServer
    ''' during the run does not reach this field.
    ''' </summary>
    Dim GeocodeXMLAddress As String = My.Settings.GeocodeServer
    Dim gcadrAdd As String = "&sensor=true"
    Public QR_Attribute As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each keystroke hands the whole text to the QR control, which renders a new image for it.
    ''' </summary>
    Private Sub TextBoxX1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX1.TextChanged
        QrCodeImgControl1.Text = Replace(Me.TextBoxX1.Text, "ü", "ü")
    End Sub

    ''' <summary>
    ''' A paste sets Text, which raises TextChanged, so the pasted text is encoded at once.
    ''' </summary>
    Private Sub TextBoxX1_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxX1.ButtonCustomClick
        If System.Windows.Forms.Clipboard.ContainsText() Then
            Me.TextBoxX1.Text = System.Windows.Forms.Clipboard.GetText()
        Else
            If System.Windows.Forms.Clipboard.ContainsText() = False Then
                ' ToastBackColor is set on the type, not on one toast, so the red stays for later
                ' toasts that do not set a colour of their own, such as the ones from ButtonItem3
                ' and ButtonX2.
                DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Red
                DevComponents.DotNetBar.ToastNotification.Show(Me, "Keine Daten in der Zwischenablage gefunden.", My.Resources.Resources.Zwischenablage, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
            End If
        End If

    End Sub

    Private Sub RichTextBoxEx1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBoxEx1.TextChanged
        ' Erlaubte und verbleibende Zeichen
        Dim Erlaubt As Integer = 3000
        ' Nothing caps the text at Erlaubt, so the remainder can go negative: 120 characters show
        ' "120 / 2880", and 3100 characters show "3100 / -100".
        Dim Verbleibend As Integer = Erlaubt - RichTextBoxEx1.TextLength
        lblZeichen.Text = RichTextBoxEx1.TextLength & " / " & Verbleibend
        ' This writes to the same control as TextBoxX1, so an edit here replaces a code built from
        ' the single-line box.
        QrCodeImgControl1.Text = Replace(RichTextBoxEx1.Text, "ü", "ü")

    End Sub


    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The relative file names resolve against the current working directory, and Load reads
        ' the same two names, so a rename must be made in both places.
        NavigationPane1.SaveLayout("Panel_left.xml")
        NavigationPane2.SaveLayout("Panel_right.xml")

        ' A minimised window stands off screen, so its place and size from before are stored.
        Dim bounds As Rectangle = If(Me.WindowState = FormWindowState.Minimized, Me.RestoreBounds, Me.Bounds)
        My.Settings.FormPosition = bounds.Location
        My.Settings.FormWidth = bounds.Width
        My.Settings.FormHeight = bounds.Height
        ' Load writes this back into ComboBoxEx3.SelectedIndex, so it must stay a valid index of
        ' that list, where the size handler knows 0 to 5.
        My.Settings.QRGroesse = ComboBoxEx3.SelectedIndex
        ' Without Save, every value set above is lost when the process ends.
        My.Settings.Save()

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The wait cursor covers the whole load, including the optional update check, and is reset
        ' only at the end.
        Me.Cursor = Cursors.WaitCursor
        ' MySettings starten
        If My.Settings.Upgraded = False Then
            ' Upgrade carries over user settings kept by an earlier install. Setting Upgraded to
            ' True limits this to the first start on which the flag reads False, and every read
            ' below already sees the carried-over values.
            My.Settings.Upgrade()
            My.Settings.Upgraded = True
            DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.DodgerBlue
            DevComponents.DotNetBar.ToastNotification.Show(Me, "Programmeinstellungen geupdated!" & vbNewLine & vbNewLine & _
                                                           "Die Einstellungen wurden nach dem Update übernommen.", My.Resources.Resources.SettOK, 5000, eToastGlowColor.Blue, eToastPosition.TopCenter)
        End If

        ' Grösse und Fehlerkorrektur festlegen. 
        QrCodeImgControl1.Height = 350
        QrCodeImgControl1.Width = 350
        ' This only marks the menu item. The window is actually maximised further down, from the
        ' same setting.
        ButtonItem21.Checked = My.Settings.Fensterstatus

#Region "Code zentrieren"
        ' Code zentrieren
        Zentrieren()
#End Region

#Region "ComboBoxen auffüllen und die ersten Einträge als Default-Wert auswählen"
        'Eigenschaften aus ComboBox laden
        '-----------------

        ComboBoxEx1.SelectedIndex = 1
        ' The index is cast straight to ErrorCorrectionLevel, so the order of entries in
        ' ComboBoxEx1 must match the order of that enum.
        Me.QrCodeImgControl1.ErrorCorrectLevel = CType(ComboBoxEx1.SelectedIndex, ErrorCorrectionLevel)

        ' Index 1 selects QuietZoneModules.Two through the handler for ComboBoxEx2.
        ComboBoxEx2.SelectedIndex = 1
        ' Changing this index raises the size handler, which sets Gross, IntegerInput1, the logo
        ' and the centring from the saved choice.
        ComboBoxEx3.SelectedIndex = My.Settings.QRGroesse

        ' Index 0 makes the template handler write the placeholder text, so the first code shown
        ' encodes that placeholder.
        ComboBoxEx4.SelectedIndex = 0
#End Region

#Region "Standardwerte"
        ' The zoom list starts at its first entry.
        cmbZoomlevel.SelectedIndex = 0
        ' ComboBox mit Waehrungen auffüllen
        comWaehrung.Items.AddRange(Split(My.Resources.Waehrungen, vbNewLine))
        ' Items are added, not replaced, so filling runs only here in Load to avoid duplicates.
        comPPSWaehrung.Items.AddRange(Split(My.Resources.Waehrungen, vbNewLine))
#End Region

#Region "Settings einladen"
        ' The two update-check controls mirror one setting, so both must agree when the setting
        ' changes.
        ButtonItem48.Checked = My.Settings.PfadOeffnen
        ButtonItem52.Checked = My.Settings.AutoUpdateCheck
        chkUpdateCheck.Checked = My.Settings.AutoUpdateCheck
#End Region

#Region "Navigation Pane Layout"
        ' Panel Layout laden
        NavigationPane1.LoadLayout("Panel_left.xml")
        ' These are the same files that FormClosed writes, so the pane layout follows the last
        ' session.
        NavigationPane2.LoadLayout("Panel_right.xml")
        ' RecalcLayout applies the loaded layout to NavigationPane1.
        NavigationPane1.RecalcLayout()
#End Region

#Region "Aussehen wieder herstellen und aktuellen Style markieren"
        ' Aussehen wiederherstellen
        StyleManager1.ManagerStyle = CType(My.Settings.Aussehen, eStyle)
        WelcherStyleIstAktiv()
#End Region

#Region "Adresse laden"
        Adresse_laden()
#End Region

#Region "Wenn Option aktiviert ist: Updateprüfung starten"
        ' The menu item was set from AutoUpdateCheck above, so the check follows the saved
        ' setting.
        If ButtonItem52.Checked = True Then
            Updatepruefung()
        End If

#End Region

#Region "Freischaltung"
        RatingItem1.RatingValue = My.Settings.Sterne
#End Region


#Region "Fensterstatus laden"

        ' When maximised, the saved position and size are not applied at all.
        If My.Settings.Fensterstatus = True Then
            Me.WindowState = FormWindowState.Maximized
        Else
            ' Manual start position is needed for Location to be honoured, because the form is not
            ' shown yet and would otherwise be placed by Windows.
            Me.StartPosition = FormStartPosition.Manual
            Me.Location = My.Settings.FormPosition
            Me.Height = My.Settings.FormHeight
            Me.Width = My.Settings.FormWidth
        End If

#End Region

        Lizenzpruefung()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        'Formularefrischen
        Me.TextBoxX1.Text = ""
        ' Clearing first and then setting the placeholder raises TextChanged twice, and the last
        ' call leaves the placeholder encoded.
        Me.TextBoxX1.Text = "Hier einen Text eingeben...."
        ' If it held text, its TextChanged resets the counter to "0 / 3000" and hands the empty
        ' text to the QR control after the placeholder.
        Me.RichTextBoxEx1.Text = ""
        Me.ComboBoxEx1.SelectedIndex = 1
        Me.ComboBoxEx2.SelectedIndex = 1
        ' Index 5 is the standard size of 350, which matches the fixed size set below. Each index
        ' change also runs that combo box's handler.
        Me.ComboBoxEx3.SelectedIndex = 5
        Me.ComboBoxEx4.SelectedIndex = 0

        ' Grösse und Fehlerkorrektur festlegen. 
        QrCodeImgControl1.Height = 350
        QrCodeImgControl1.Width = 350


        ' Kontaktliste auffrischen
        txtVorNach.Text = ""
        ' Only the contact fields are cleared. Nothing here rebuilds a code from them.
        txtStrasse.Text = ""
        txtPLZ.Text = ""
        txtWohnort.Text = ""
        txtLand.Text = ""
        txtTelefon.Text = ""
        txtMobil.Text = ""
        txtEMail.Text = ""
        txtWWW.Text = ""

        ' The size may have changed, so the code and the logo are centred again.
        Zentrieren()

        DevComponents.DotNetBar.ToastNotification.Show(Me, "Alles wurde aufgefrischt..." & vbNewLine & vbNewLine & _
                                                           "Sie können nun damit beginnen, einen neuen QR-Code zu generieren.", My.Resources.Resources.Sauber, 3000, eToastGlowColor.Blue, eToastPosition.TopCenter)

    End Sub

    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs)
        ' Sets a fixed 350 square without calling Zentrieren, so the position is not adjusted.
        QrCodeImgControl1.Height = 350
        QrCodeImgControl1.Width = 350
    End Sub

    Private Sub ButtonItem6_Click(sender As Object, e As EventArgs)
        ' Sets a fixed 500 square, also without recentring.
        QrCodeImgControl1.Height = 500
        QrCodeImgControl1.Width = 500
    End Sub

    '=================================================
    ' Fehlerkorrektur ComboBoxEx1 
    '=================================================
    Private Sub ComboBoxEx1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEx1.SelectedIndexChanged
        ' Same direct cast as in Load, so the list order and the enum order must match.
        Me.QrCodeImgControl1.ErrorCorrectLevel = CType(ComboBoxEx1.SelectedIndex, ErrorCorrectionLevel)
    End Sub

    '=================================================
    ' Ruhezone ComboBoxEx2 
    '=================================================
    Private Sub ComboBoxEx2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEx2.SelectedIndexChanged
        ' Only indexes 0 to 2 are mapped. Any other index, including -1, leaves the quiet zone as
        ' it was.
        If ComboBoxEx2.SelectedIndex = 0 Then
            QrCodeImgControl1.QuietZoneModule = QuietZoneModules.Zero
        End If
        If ComboBoxEx2.SelectedIndex = 1 Then
            QrCodeImgControl1.QuietZoneModule = QuietZoneModules.Two
        End If
        If ComboBoxEx2.SelectedIndex = 2 Then
            QrCodeImgControl1.QuietZoneModule = QuietZoneModules.Four
        End If
    End Sub

    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Zentrieren()
    End Sub

    Private Sub ComboBoxEx3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEx3.SelectedIndexChanged
        'Größe des QR-Codes
        If ComboBoxEx3.SelectedIndex = 0 Then 'Sehr klein
            ' Each size pairs a pixel edge in Gross with a value for IntegerInput1. Index 3, for
            ' example, gives a 1024 by 1024 code and "200".
            Gross = 128
            IntegerInput1.Text = "40"
        End If
        If ComboBoxEx3.SelectedIndex = 1 Then 'Klein
            Gross = 256
            IntegerInput1.Text = "60"
        End If
        If ComboBoxEx3.SelectedIndex = 2 Then 'Mittel
            Gross = 512
            IntegerInput1.Text = "100"
        End If
        If ComboBoxEx3.SelectedIndex = 3 Then 'Groß
            Gross = 1024
            IntegerInput1.Text = "200"
        End If
        If ComboBoxEx3.SelectedIndex = 4 Then 'Sehr Groß
            Gross = 2048
            IntegerInput1.Text = "400"
        End If
        If ComboBoxEx3.SelectedIndex = 5 Then 'Standardgröße
            Gross = 350
            IntegerInput1.Text = "80"
        End If
        ' An index outside 0 to 5 keeps the previous Gross, so the control keeps its last size.
        QrCodeImgControl1.Height = Gross
        QrCodeImgControl1.Width = Gross
        ' Update forces a repaint at the new size before the logo and centring are adjusted.
        QrCodeImgControl1.Update()
        QrCodeImgControl1.UnFreeze()

        If SwitchButton1.Value = True Then
            ' When SwitchButton1 is on, LogoIstDa is called again after every size change.
            LogoIstDa()

        End If
        ' The code's size changed, so its offset in the form has to be worked out again.
        Zentrieren()
    End Sub


    Public Sub Zentrieren()
        ' Centring uses the outer Width and Height of the form, borders included. With Width 1000
        ' and a 350 code, Left = 500 - 175 = 325. With Width 1001, 325.5 goes through CInt, which
        ' rounds to even, giving 326. A 2048 code in a 1000-wide form gets Left = -524 and spills
        ' over both edges.
        QrCodeImgControl1.Left = CInt((Me.Width / 2) - (QrCodeImgControl1.Width / 2))
        Me.QrCodeImgControl1.Top = CInt((Me.Height / 2) - (QrCodeImgControl1.Height / 2))

        ' Making the QR control the parent turns Left and Top into offsets inside the code, so the
        ' logo moves with it. An 80-wide logo on a 350 code sits at 175 - 40 = 135.
        PictureBox1.Parent = QrCodeImgControl1
        PictureBox1.Left = CInt((QrCodeImgControl1.Width / 2) - (PictureBox1.Width / 2))
        PictureBox1.Top = CInt((QrCodeImgControl1.Height / 2) - (PictureBox1.Height / 2))
        ' BringToFront keeps the logo above anything else inside the control.
        PictureBox1.BringToFront()

    End Sub


    '=================================================
    ' In die Zwischenablage kopieren
    '=================================================

    Private Sub ButtonItem10_Click(sender As Object, e As EventArgs) Handles ButtonItem10.Click
        ' Clearing first means no older clipboard content stays next to the image.
        System.Windows.Forms.Clipboard.Clear()
        ' With the copy flag, the image stays on the clipboard after this process ends.
        System.Windows.Forms.Clipboard.SetDataObject(QrCodeImgControl1.Image, True)
        ' Mitteilung ausgeben 
        DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.DodgerBlue
        ' The toast colour is set just above, so this message does not inherit red from an earlier
        ' failed paste.
        DevComponents.DotNetBar.ToastNotification.Show(Me, "QR-Code erfolgreich in die Zwischenablage kopiert. " & vbNewLine & vbNewLine & _
                                                       "Hier kann er mit Strg + V in nahezu jede Anwendung kopiert werden.", My.Resources.Resources.Zwischenablage, 3000, eToastGlowColor.Blue, eToastPosition.TopCenter)
    End Sub

    Private Sub ButtonItem5_Click(sender As Object, e As EventArgs) Handles ButtonItem5.Click
        ' EnableGlass is set on the type, so it also applies to message boxes shown later.
        DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
        Dim result As DialogResult = DevComponents.DotNetBar.MessageBoxEx.Show("Wollen Sie das Programm wirklich beenden?", _
                                                                               "Programm beenden", _
                                                                                MessageBoxButtons.YesNo, _
                                                                                MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            ' Closing the main form ends the program and raises FormClosed, so layout and settings
            ' are still saved when leaving through this button.
            Me.Close()
        Else
            Exit Sub
        End If


    End Sub

    Private Sub ColorPickerButton1_SelectedColorChanged(sender As Object, e As EventArgs)

    End Sub


    Private Sub ColorCombControl1_SelectedColorChanged(sender As Object, e As EventArgs) Handles ColorCombControl1.SelectedColorChanged
        ' The brush carries the selected colour. This one paints the light modules, and
        ' ColorCombControl2 paints the dark ones.
        QrCodeImgControl1.LightBrush = New System.Drawing.SolidBrush(ColorCombControl1.SelectedColor)
    End Sub

    Private Sub ColorCombControl2_SelectedColorChanged(sender As Object, e As EventArgs) Handles ColorCombControl2.SelectedColorChanged
        ' Builds a new brush on every colour change. The light brush comes from ColorCombControl1
        ' and the dark one from this control.
        QrCodeImgControl1.DarkBrush = New System.Drawing.SolidBrush(ColorCombControl2.SelectedColor)
    End Sub

    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        ' The image is cloned so the copy can be saved and disposed without touching the control's
        ' own image.
        Dim currentImage As Image = CType(QrCodeImgControl1.Image.Clone(), Image)
        Dim svBild As New SaveFileDialog
        svBild.AddExtension = True
        ' The filter only offers choices. The format passed to Save comes from Bildformat applied
        ' to the file name, not from the chosen filter index.
        svBild.Filter = "Image JPG (*.jpg)|*.jpg|Image PNG (*.png)|*.png|Image BMP (*.bmp)|*.bmp"
        ' The dialog's result is not read. On cancel, FileName of this new dialog stays empty, so
        ' the check below skips the save.
        svBild.ShowDialog()
        If (Not String.IsNullOrEmpty(svBild.FileName)) Then
            'enkodiert die Grafik
            currentImage.Save(svBild.FileName, Bildformat(svBild.FileName))
            'öffnet den Ordner, in welchem der QR-Code gespeichert 
            If My.Settings.PfadOeffnen = True Then
                ' Opens the folder that holds the saved file, but only when PfadOeffnen is set.
                Process.Start("explorer", System.IO.Path.GetDirectoryName(svBild.FileName))
            End If
        End If
        ' The clone is disposed on both paths, whether it was saved or not.
        currentImage.Dispose()
    End Sub

#Region "Vorlagen auswählen"
    ''' <summary>
    ''' Each template writes a prefix into TextBoxX1, which is encoded at once through TextChanged.
    ''' It also writes a help text in the label's markup and enables btnCheck only for the mailto
    ''' and web address templates, where Pulse draws attention to it.
    ''' </summary>
    Private Sub ComboBoxEx4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEx4.SelectedIndexChanged
        'Text
        If ComboBoxEx4.SelectedIndex = 0 Then
            Me.TextBoxX1.Text = "Hier einen Text eingeben...."
            lblBeschreibung.Text = "Geben Sie hier einen Text ein. Dieser wird beim Abscannen des Codes angezeigt.<br/><br/>Drücken Sie unter Windows 10 oder 11 die Tasten<br/><br/>[<strong>Windows</strong>] + [<strong>.</strong>] (Punkt)<br/><br/> um das Emoji-Auswahlfenster angezeigt zu bekommen."
            btnCheck.Enabled = False
        End If
        'Anrufen
        If ComboBoxEx4.SelectedIndex = 1 Then
            Me.TextBoxX1.Text = "tel:"
            lblBeschreibung.Text = "Geben Sie nach dem <b>tel:</b> eine Rufnummer ein, welche nach dem Abscannen angerufen werden soll.<br/><br/>Beispiel:<br/><b>tel:0123456789</b>"
            btnCheck.Enabled = False
        End If
        'SMS versenden
        If ComboBoxEx4.SelectedIndex = 2 Then
            Me.TextBoxX1.Text = "SMSTO:"
            lblBeschreibung.Text = "Geben Sie nach dem <b>SMSTO:</b> eine Rufnummer ein, an welche die SMS gesendet werden soll.<br/><br/>Mit einem Doppelpunkt und Text nach der Rufnummer, kann auch direkt der entsprechende Text angegegeben werden.<br/><br/>Beispiel:<br/><b>SMSTO:0123456789</b><br/><br/>Beispiel 2:<br/><b>SMSTO:0123456789:Mein Nachrichtentext</b>"
            btnCheck.Enabled = False
        End If
        'Verbindung zu Skype herstellen
        If ComboBoxEx4.SelectedIndex = 3 Then
            Me.TextBoxX1.Text = "skype:"
            lblBeschreibung.Text = "Geben Sie nach dem <b>skype:</b> den Skype-Namen ein, zu dem eine Verbindung aufgebaut werden soll.<br/><br/>Beispiel:<br/><b>skype:Max.Mustermann</b>"
            btnCheck.Enabled = False
        End If
        'E-Mail versenden
        If ComboBoxEx4.SelectedIndex = 4 Then
            Me.TextBoxX1.Text = "mailto:"
            lblBeschreibung.Text = "Geben Sie nach dem <b>mailto:</b> eine E-Mail Adresse ein, an welche eine Mail versendet werden soll. Nach dem Einscannen des Codes wird automatisch die E-Mail App geöffnet.<br/><br/>Beispiel:<br/><b>mailto:max@mustermann.de</b><br/><br/>Beispiel mit Betreff:<br/><b>mailto:max@mustermann.de?subject=Mein Betreff</b><br/><br/>Beispiel mit Betreff und Text:<br/><b>mailto:max@mustermann.de?subject=Mein Betreff&body=Hallo Herr Mustermann</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'zu einer URL leiten
        If ComboBoxEx4.SelectedIndex = 5 Then
            Me.TextBoxX1.Text = "https://"
            lblBeschreibung.Text = "Geben Sie nach dem <b>https://</b> eine URL ein, welche direkt nach dem Scannen aufgerufen werden soll.<br/><br/>Beispiel:<br/><b>https://www.beispielseite.example</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'Facebook
        If ComboBoxEx4.SelectedIndex = 6 Then
            Me.TextBoxX1.Text = "https://www.facebook.com/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> einen Benutzer- oder Gruppen-/Fanseitennamen ein. Nach dem Abscannen des Codes wird die entsprechende Seite aufgerufen.<br/><br/>Beispiel:<br/><b>https://www.facebook.com/Benutzername</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'Twitter
        If ComboBoxEx4.SelectedIndex = 7 Then
            Me.TextBoxX1.Text = "https://twitter.com/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> einen Benutzernamen ein. Nach dem Abscannen des Codes wird die entsprechende Seite aufgerufen.<br/><br/>Beispiel:<br/><b>https://twitter.com/Benutzername</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'Instagram
        If ComboBoxEx4.SelectedIndex = 8 Then
            Me.TextBoxX1.Text = "https://instagram.com/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> einen Benutzernamen ein. Nach dem Abscannen des Codes wird die entsprechende Seite aufgerufen.<br/><br/>Beispiel:<br/><b>https://instagram.com/Benutzername</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'Tumblr
        If ComboBoxEx4.SelectedIndex = 9 Then
            Me.TextBoxX1.Text = "https://.tumblr.com"
            lblBeschreibung.Text = "Geben Sie <b>zwischen</b> dem <b>https://</b> und dem <b>.</b> (Punkt) einen Benutzernamen ein. Nach dem Abscannen des Codes wird der entsprechende Blog aufgerufen.<br/><br/>Beispiel:<br/><b>https://BENUTZERNAME.tumblr.com</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'About.me
        If ComboBoxEx4.SelectedIndex = 10 Then
            Me.TextBoxX1.Text = "https://about.me/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> einen Benutzernamen ein. Nach dem Abscannen des Codes wird das entsprechende Profil aufgerufen.<br/><br/>Beispiel:<br/><b>https://about.me/Benutzername</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'App bei Android Play Store anzeigen
        If ComboBoxEx4.SelectedIndex = 11 Then
            Me.TextBoxX1.Text = "market://details?id="
            lblBeschreibung.Text = "Geben Sie nach dem <b>id=</b> den Paketnamen der App ein. Nach dem Abscannen des Codes wird die entsprechende App im Google Play™ Store geöffnet.<br/><br/>Beispiel:<br/><b>market://details?id=com.beispiel.app</b>"
            btnCheck.Enabled = False
        End If
        'Entwickelteprogramme bei Android Play Store anzeigen
        If ComboBoxEx4.SelectedIndex = 12 Then
            Me.TextBoxX1.Text = "market://search?q=pub:"
            lblBeschreibung.Text = "Geben Sie nach dem <b>pub:</b> den Namen des Entwicklers ein. Nach dem Abscannen des Codes wird das entsprechende Entwickler-Profil im Google Play™ Store aufgerufen.<br/><br/>Beispiel:<br/><b>market://search?q=pub:Max Mustermann</b>"
            btnCheck.Enabled = False
        End If
        'Telegram
        If ComboBoxEx4.SelectedIndex = 13 Then
            Me.TextBoxX1.Text = "https://www.telegram.me/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> Ihren Benutzernamen bei Telegram ein. Nach dem Abscannen werden Sie dann zu den Kontakten des Benutzers hinzugefügt.<br/><br/>Beispiel:<br/><b>https://www.telegram.me/Benutzername</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'GitHub
        If ComboBoxEx4.SelectedIndex = 14 Then
            Me.TextBoxX1.Text = "https://github.com/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> Ihren Benutzernamen bei GitHub ein. Nach dem Abscannen wird Ihre entsprechende Profil-Seite aufgerufen.<br/><br/>Beispiel:<br/><b>https://github.com/Benutzername</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'YouTube
        If ComboBoxEx4.SelectedIndex = 15 Then
            Me.TextBoxX1.Text = "https://youtu.be/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> die ID des YouTube-Films ein. Die ID finden Sie immer oben in der Adresszeile des Browsers.<br/><br/>Beispiel:<br/><b>https://youtu.be/VIDEO-ID</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'Vimeo
        If ComboBoxEx4.SelectedIndex = 16 Then
            Me.TextBoxX1.Text = "https://vimeo.com/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> Ihren Benutzernamen oder die ID eines Videos bei Vimeo ein.<br/><br/>Beispiel:<br/><b>https://www.vimeo.com/Benutzername</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'SoundCloud
        If ComboBoxEx4.SelectedIndex = 17 Then
            Me.TextBoxX1.Text = "https://soundcloud.com/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> Ihren Benutzernamen bei SoundCloud ein. Nach dem Abscannen gelangt der Benutzer dann auf Ihre Profil-Seite.<br/><br/>Beispiel:<br/><b>https://soundcloud.com/Benutzername</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'Mixcloud
        If ComboBoxEx4.SelectedIndex = 18 Then
            Me.TextBoxX1.Text = "https://www.mixcloud.com/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> Ihren Benutzernamen bei Mixcloud ein. Nach dem Abscannen gelangt der Benutzer dann auf Ihre Profil-Seite.<br/><br/>Beispiel:<br/><b>https://www.mixcloud.com/Benutzername</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'WhatsApp
        If ComboBoxEx4.SelectedIndex = 19 Then
            Me.TextBoxX1.Text = "whatsapp://send?text="
            lblBeschreibung.Text = "Geben Sie nach dem <b>text=</b> den entsprechenden Nachrichtentext ein, der dann vom Benutzer an einen seiner Freunde geschickt werden kann.<br/><br/>Beispiel:<br/><b>whatsapp://send?text=Produkt XY finden Sie nun auch im Internet...</b>"
            btnCheck.Enabled = False
        End If
        'YouTube-Kanal
        If ComboBoxEx4.SelectedIndex = 20 Then
            Me.TextBoxX1.Text = "https://www.youtube.com/channel/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> die Kanal-ID oder den Namen des Kanals ein (wenn vorhanden). Loggen Sie sich bei YouTube ein und klicken Sie auf »Mein Kanal« um die entsprechende ID zu erhalten.<br/><br/>Beispiel:<br/><b>https://www.youtube.com/channel/KANAL-ID</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'YouTube-Benutzer
        If ComboBoxEx4.SelectedIndex = 21 Then
            Me.TextBoxX1.Text = "https://www.youtube.com/user/"
            lblBeschreibung.Text = "Geben Sie nach dem <b>/</b> den Benutzernamen eines Users ein, der Videos auf YouTube zur Verfügung stellt.<br/><br/>Beispiel:<br/><b>https://www.youtube.com/user/Benutzername</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        'Geokoordinaten
        If ComboBoxEx4.SelectedIndex = 22 Then
            ' LATITUDE and LONGITUDE stay literal text, and they are encoded as such until the
            ' user replaces them.
            Me.TextBoxX1.Text = "https://maps.google.com/?q=LATITUDE,LONGITUDE"
            lblBeschreibung.Text = "Ersetzen Sie die Worte LATITUDE und LONGITUDE gegen die entsprechenden Zahlenwerte.<br/><br/>Beispiel:<br/><b>https://maps.google.com/?q=48.8583701,2.2922926</b>"
            btnCheck.Enabled = True
            btnCheck.Pulse()
        End If
        ' Focus returns to the text box so the user can add to the prefix straight away.
        TextBoxX1.Focus()
    End Sub
#End Region

    '=================================================
    ' In die Zwischenablage kopieren
    '=================================================
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        System.Windows.Forms.Clipboard.Clear()
        ' Without the second argument True, the image is not kept on the clipboard after this
        ' process exits, unlike the copy through ButtonItem10.
        System.Windows.Forms.Clipboard.SetDataObject(QrCodeImgControl1.Image)
        ' Mitteilung ausgeben 
        DevComponents.DotNetBar.ToastNotification.Show(Me, "QR-Code erfolgreich in die Zwischenablage kopiert. " & vbNewLine & vbNewLine & _
                                                       "Hier kann er mit Strg + V in nahezu jede Anwendung kopiert werden.", My.Resources.Resources.Zwischenablage, 3000, eToastGlowColor.Blue, eToastPosition.TopCenter)

    End Sub

    'Druckfunktion
    'PrintDocument in Form einfügen (PrintDocument1)
    'PrintDialog in Form einfügen (PrintDialog1)
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' Printing starts only when the dialog returns OK. Any other result leaves PrintDocument1
        ' untouched.
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            With PrintDocument1
                ' DocumentName is the name the job shows in the print queue.
                .DocumentName = "QR-Code ausdrucken"
                ' Print raises PrintDocument1's PrintPage event, and the pages are drawn in its
                ' handler.
                .Print()
            End With
        End If
    End Sub

End Class
