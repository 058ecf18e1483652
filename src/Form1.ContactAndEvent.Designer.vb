Partial Class Form1
    Inherits Global.DevComponents.DotNetBar.OfficeForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtWWW.PreventEnterBeep = True
        Me.txtWWW.Size = New System.Drawing.Size(214, 20)
        Me.txtWWW.TabIndex = 24
        Me.txtWWW.WatermarkText = "Webseite"
        '
        'txtEMail
        '
        Me.txtEMail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEMail.Border.Class = "TextBoxBorder"
        Me.txtEMail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtEMail.DisabledBackColor = System.Drawing.Color.White
        Me.txtEMail.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtEMail, True)
        Me.txtEMail.Location = New System.Drawing.Point(12, 341)
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.PreventEnterBeep = True
        Me.txtEMail.Size = New System.Drawing.Size(214, 20)
        Me.txtEMail.TabIndex = 23
        Me.txtEMail.WatermarkText = "E-Mail"
        '
        'txtMobil
        '
        Me.txtMobil.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMobil.Border.Class = "TextBoxBorder"
        Me.txtMobil.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMobil.DisabledBackColor = System.Drawing.Color.White
        Me.txtMobil.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtMobil, True)
        Me.txtMobil.Location = New System.Drawing.Point(12, 319)
        Me.txtMobil.Name = "txtMobil"
        Me.txtMobil.PreventEnterBeep = True
        Me.txtMobil.Size = New System.Drawing.Size(214, 20)
        Me.txtMobil.TabIndex = 22
        Me.txtMobil.WatermarkText = "Mobil"
        '
        'txtTelefon
        '
        Me.txtTelefon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTelefon.Border.Class = "TextBoxBorder"
        Me.txtTelefon.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTelefon.DisabledBackColor = System.Drawing.Color.White
        Me.txtTelefon.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtTelefon, True)
        Me.txtTelefon.Location = New System.Drawing.Point(12, 297)
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.PreventEnterBeep = True
        Me.txtTelefon.Size = New System.Drawing.Size(214, 20)
        Me.txtTelefon.TabIndex = 21
        Me.txtTelefon.WatermarkText = "Telefon"
        '
        'txtLand
        '
        Me.txtLand.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLand.Border.Class = "TextBoxBorder"
        Me.txtLand.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLand.DisabledBackColor = System.Drawing.Color.White
        Me.txtLand.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtLand, True)
        Me.txtLand.Location = New System.Drawing.Point(12, 275)
        Me.txtLand.Name = "txtLand"
        Me.txtLand.PreventEnterBeep = True
        Me.txtLand.Size = New System.Drawing.Size(214, 20)
        Me.txtLand.TabIndex = 20
        Me.txtLand.WatermarkText = "Land"
        '
        'txtWohnort
        '
        Me.txtWohnort.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWohnort.Border.Class = "TextBoxBorder"
        Me.txtWohnort.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtWohnort.DisabledBackColor = System.Drawing.Color.White
        Me.txtWohnort.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtWohnort, True)
        Me.txtWohnort.Location = New System.Drawing.Point(12, 253)
        Me.txtWohnort.Name = "txtWohnort"
        Me.txtWohnort.PreventEnterBeep = True
        Me.txtWohnort.Size = New System.Drawing.Size(214, 20)
        Me.txtWohnort.TabIndex = 19
        Me.txtWohnort.WatermarkText = "Wohnort"
        '
        'txtPLZ
        '
        Me.txtPLZ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPLZ.Border.Class = "TextBoxBorder"
        Me.txtPLZ.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPLZ.DisabledBackColor = System.Drawing.Color.White
        Me.txtPLZ.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPLZ, True)
        Me.txtPLZ.Location = New System.Drawing.Point(12, 231)
        Me.txtPLZ.Name = "txtPLZ"
        Me.txtPLZ.PreventEnterBeep = True
        Me.txtPLZ.Size = New System.Drawing.Size(214, 20)
        Me.txtPLZ.TabIndex = 18
        Me.txtPLZ.WatermarkText = "PLZ"
        '
        'txtStrasse
        '
        Me.txtStrasse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStrasse.Border.Class = "TextBoxBorder"
        Me.txtStrasse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtStrasse.DisabledBackColor = System.Drawing.Color.White
        Me.txtStrasse.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtStrasse, True)
        Me.txtStrasse.Location = New System.Drawing.Point(12, 209)
        Me.txtStrasse.Name = "txtStrasse"
        Me.txtStrasse.PreventEnterBeep = True
        Me.txtStrasse.Size = New System.Drawing.Size(214, 20)
        Me.txtStrasse.TabIndex = 17
        Me.txtStrasse.WatermarkText = "Straße"
        '
        'txtVorNach
        '
        Me.txtVorNach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVorNach.Border.Class = "TextBoxBorder"
        Me.txtVorNach.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVorNach.DisabledBackColor = System.Drawing.Color.White
        Me.txtVorNach.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtVorNach, True)
        Me.txtVorNach.Location = New System.Drawing.Point(12, 187)
        Me.txtVorNach.Name = "txtVorNach"
        Me.txtVorNach.PreventEnterBeep = True
        Me.txtVorNach.Size = New System.Drawing.Size(214, 20)
        Me.txtVorNach.TabIndex = 16
        Me.txtVorNach.WatermarkText = "Name, Vorname"
        '
        'LabelX9
        '
        Me.LabelX9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(71, 69)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(155, 84)
        Me.LabelX9.TabIndex = 15
        Me.LabelX9.Text = "Geben Sie hier Ihre Kontaktdaten ein. Nach dem Abscannen können sie direkt in das Adressbuch übernommen werden."
        Me.LabelX9.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX9.WordWrap = True
        '
        'ReflectionLabel3
        '
        Me.ReflectionLabel3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel3.Location = New System.Drawing.Point(70, 27)
        Me.ReflectionLabel3.Name = "ReflectionLabel3"
        Me.ReflectionLabel3.Size = New System.Drawing.Size(144, 38)
        Me.ReflectionLabel3.TabIndex = 14
        Me.ReflectionLabel3.Text = "<b><font size=""+6""><font color=""#B02B2C"">Kontakt</font></font></b>"
        '
        'ReflectionImage3
        '
        Me.ReflectionImage3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionImage3.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ReflectionImage3.Image = CType(resources.GetObject("ReflectionImage3.Image"), System.Drawing.Image)
        Me.ReflectionImage3.Location = New System.Drawing.Point(9, 8)
        Me.ReflectionImage3.Name = "ReflectionImage3"
        Me.ReflectionImage3.Size = New System.Drawing.Size(61, 105)
        Me.ReflectionImage3.TabIndex = 13
        '
        'ButtonItem18
        '
        Me.ButtonItem18.Image = CType(resources.GetObject("ButtonItem18.Image"), System.Drawing.Image)
        Me.ButtonItem18.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.OptionGroup = "navBar"
        Me.ButtonItem18.Text = "Visitenkarte"
        Me.ButtonItem18.Tooltip = "Visitenkarte"
        '
        'NavigationPanePanel11
        '
        Me.NavigationPanePanel11.AutoScroll = True
        Me.NavigationPanePanel11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel11.Controls.Add(Me.chkFullDay)
        Me.NavigationPanePanel11.Controls.Add(Me.DateStart)
        Me.NavigationPanePanel11.Controls.Add(Me.DateEnde)
        Me.NavigationPanePanel11.Controls.Add(Me.LabelX20)
        Me.NavigationPanePanel11.Controls.Add(Me.LabelX19)
        Me.NavigationPanePanel11.Controls.Add(Me.txtTerminWo)
        Me.NavigationPanePanel11.Controls.Add(Me.txtTerminBeschreibung)
        Me.NavigationPanePanel11.Controls.Add(Me.txtTerminZusammen)
        Me.NavigationPanePanel11.Controls.Add(Me.TimeEnde)
        Me.NavigationPanePanel11.Controls.Add(Me.TimeStart)
        Me.NavigationPanePanel11.Controls.Add(Me.ButtonX11)
        Me.NavigationPanePanel11.Controls.Add(Me.LabelX18)
        Me.NavigationPanePanel11.Controls.Add(Me.ReflectionLabel6)
        Me.NavigationPanePanel11.Controls.Add(Me.ReflectionImage6)
        Me.NavigationPanePanel11.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel11.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanePanel11.Name = "NavigationPanePanel11"
        Me.NavigationPanePanel11.ParentItem = Me.ButtonItem27
        Me.NavigationPanePanel11.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.NavigationPanePanel11.Size = New System.Drawing.Size(238, 556)
        Me.NavigationPanePanel11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPanePanel11.Style.GradientAngle = 90
        Me.NavigationPanePanel11.TabIndex = 5
        '
        'chkFullDay
        '
        Me.chkFullDay.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkFullDay.Location = New System.Drawing.Point(9, 230)
        Me.chkFullDay.Name = "chkFullDay"
        Me.chkFullDay.Size = New System.Drawing.Size(216, 23)
        Me.chkFullDay.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkFullDay.TabIndex = 60
        Me.chkFullDay.Text = "Ganztägiger Termin"
        '
        'DateStart
        '
        Me.DateStart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateStart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateStart.Format = DevComponents.Editors.eDateTimePickerFormat.Short
        Me.DateStart.Location = New System.Drawing.Point(9, 156)
        Me.DateStart.Name = "DateStart"
        Me.DateStart.Size = New System.Drawing.Size(120, 20)
        Me.DateStart.TabIndex = 54
        '
        'DateEnde
        '
        Me.DateEnde.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateEnde.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateEnde.Format = DevComponents.Editors.eDateTimePickerFormat.Short
        Me.DateEnde.Location = New System.Drawing.Point(9, 204)
        Me.DateEnde.Name = "DateEnde"
        Me.DateEnde.Size = New System.Drawing.Size(120, 20)
        Me.DateEnde.TabIndex = 56
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(9, 184)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(120, 18)
        Me.LabelX20.TabIndex = 55
        Me.LabelX20.Text = "Ende:"
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(9, 136)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(120, 18)
        Me.LabelX19.TabIndex = 53
        Me.LabelX19.Text = "Beginn:"
        '
        'txtTerminWo
        '
        Me.txtTerminWo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTerminWo.Border.Class = "TextBoxBorder"
        Me.txtTerminWo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTerminWo.DisabledBackColor = System.Drawing.Color.White
        Me.txtTerminWo.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtTerminWo, True)
        Me.txtTerminWo.Location = New System.Drawing.Point(9, 282)
        Me.txtTerminWo.Name = "txtTerminWo"
        Me.txtTerminWo.PreventEnterBeep = True
        Me.txtTerminWo.Size = New System.Drawing.Size(216, 20)
        Me.txtTerminWo.TabIndex = 62
        Me.txtTerminWo.WatermarkText = "Ort"
        '
        'txtTerminBeschreibung
        '
        Me.txtTerminBeschreibung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTerminBeschreibung.Border.Class = "TextBoxBorder"
        Me.txtTerminBeschreibung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTerminBeschreibung.DisabledBackColor = System.Drawing.Color.White
        Me.txtTerminBeschreibung.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtTerminBeschreibung, True)
        Me.txtTerminBeschreibung.Location = New System.Drawing.Point(9, 308)
        Me.txtTerminBeschreibung.Multiline = True
        Me.txtTerminBeschreibung.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTerminBeschreibung.Name = "txtTerminBeschreibung"
        Me.txtTerminBeschreibung.PreventEnterBeep = True
        Me.txtTerminBeschreibung.Size = New System.Drawing.Size(216, 100)
        Me.txtTerminBeschreibung.TabIndex = 63
        Me.txtTerminBeschreibung.WatermarkText = "Beschreibung"
        '
        'txtTerminZusammen
        '
        Me.txtTerminZusammen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTerminZusammen.Border.Class = "TextBoxBorder"
        Me.txtTerminZusammen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTerminZusammen.DisabledBackColor = System.Drawing.Color.White
        Me.txtTerminZusammen.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtTerminZusammen, True)
        Me.txtTerminZusammen.Location = New System.Drawing.Point(9, 256)
        Me.txtTerminZusammen.Name = "txtTerminZusammen"
        Me.txtTerminZusammen.PreventEnterBeep = True
        Me.txtTerminZusammen.Size = New System.Drawing.Size(216, 20)
        Me.txtTerminZusammen.TabIndex = 61
        Me.txtTerminZusammen.WatermarkText = "Zusammenfassung"
        '
        'TimeEnde
        '
        Me.TimeEnde.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TimeEnde.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TimeEnde.CustomFormat = "HH:mm"
        Me.TimeEnde.Format = DevComponents.Editors.eDateTimePickerFormat.Custom
        Me.TimeEnde.Location = New System.Drawing.Point(135, 204)
        Me.TimeEnde.Name = "TimeEnde"
        Me.TimeEnde.ShowUpDown = True
        Me.TimeEnde.Size = New System.Drawing.Size(90, 20)
        Me.TimeEnde.TabIndex = 57
        '
        'TimeStart
        '
        Me.TimeStart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TimeStart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TimeStart.CustomFormat = "HH:mm"
        Me.TimeStart.Format = DevComponents.Editors.eDateTimePickerFormat.Custom
        Me.TimeStart.Location = New System.Drawing.Point(135, 156)
        Me.TimeStart.Name = "TimeStart"
        Me.TimeStart.ShowUpDown = True
        Me.TimeStart.Size = New System.Drawing.Size(90, 20)
        Me.TimeStart.TabIndex = 55
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX11.Location = New System.Drawing.Point(9, 416)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(216, 34)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.TabIndex = 64
        Me.ButtonX11.Text = "QR-Code &generieren"
        '
        'LabelX18
        '
        Me.LabelX18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(71, 69)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(155, 60)
        Me.LabelX18.TabIndex = 52
        Me.LabelX18.Text = "Erstellen Sie einen Termin, der nach dem Abscannen in den Kalender übernommen werden kann."
        Me.LabelX18.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX18.WordWrap = True
        '
        'ReflectionLabel6
        '
        Me.ReflectionLabel6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel6.Location = New System.Drawing.Point(70, 27)
        Me.ReflectionLabel6.Name = "ReflectionLabel6"
        Me.ReflectionLabel6.Size = New System.Drawing.Size(144, 38)
        Me.ReflectionLabel6.TabIndex = 51
        Me.ReflectionLabel6.Text = "<b><font size=""+6""><font color=""#B02B2C"">Termin</font></font></b>"
        '
        'ReflectionImage6
        '
        Me.ReflectionImage6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionImage6.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ReflectionImage6.Image = CType(resources.GetObject("ReflectionImage6.Image"), System.Drawing.Image)
        Me.ReflectionImage6.Location = New System.Drawing.Point(9, 8)
        Me.ReflectionImage6.Name = "ReflectionImage6"
        Me.ReflectionImage6.Size = New System.Drawing.Size(61, 105)
        Me.ReflectionImage6.TabIndex = 50
        '
        'ButtonItem27
        '
        Me.ButtonItem27.Image = CType(resources.GetObject("ButtonItem27.Image"), System.Drawing.Image)
        Me.ButtonItem27.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem27.Name = "ButtonItem27"
        Me.ButtonItem27.OptionGroup = "navBar"
        Me.ButtonItem27.Text = "Termin"
        Me.ButtonItem27.Tooltip = "Termin"
    End Sub

End Class
