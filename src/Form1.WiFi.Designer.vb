Partial Class Form1
    Inherits Global.DevComponents.DotNetBar.OfficeForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'NavigationPanePanel7
        '
        Me.NavigationPanePanel7.AutoScroll = True
        Me.NavigationPanePanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel7.Controls.Add(Me.chkSSIDhidden)
        Me.NavigationPanePanel7.Controls.Add(Me.cmbVerschluesselung)
        Me.NavigationPanePanel7.Controls.Add(Me.txtNetzwerkKey)
        Me.NavigationPanePanel7.Controls.Add(Me.LabelX10)
        Me.NavigationPanePanel7.Controls.Add(Me.ReflectionLabel4)
        Me.NavigationPanePanel7.Controls.Add(Me.ReflectionImage4)
        Me.NavigationPanePanel7.Controls.Add(Me.txtSSID)
        Me.NavigationPanePanel7.Controls.Add(Me.ButtonX5)
        Me.NavigationPanePanel7.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel7.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanePanel7.Name = "NavigationPanePanel7"
        Me.NavigationPanePanel7.ParentItem = Me.ButtonItem22
        Me.NavigationPanePanel7.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.NavigationPanePanel7.Size = New System.Drawing.Size(238, 556)
        Me.NavigationPanePanel7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPanePanel7.Style.GradientAngle = 90
        Me.NavigationPanePanel7.TabIndex = 6
        '
        'chkSSIDhidden
        '
        Me.chkSSIDhidden.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSSIDhidden.Location = New System.Drawing.Point(9, 284)
        Me.chkSSIDhidden.Name = "chkSSIDhidden"
        Me.chkSSIDhidden.Size = New System.Drawing.Size(216, 23)
        Me.chkSSIDhidden.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSSIDhidden.TabIndex = 29
        Me.chkSSIDhidden.Text = "Netzwerk ist versteckt"
        '
        'cmbVerschluesselung
        '
        Me.cmbVerschluesselung.DisplayMember = "Text"
        Me.cmbVerschluesselung.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbVerschluesselung.FormattingEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.cmbVerschluesselung, True)
        Me.cmbVerschluesselung.ItemHeight = 14
        Me.cmbVerschluesselung.Items.AddRange(New Object() {Me.ComboItem65, Me.ComboItem26, Me.ComboItem27, Me.ComboItem28})
        Me.cmbVerschluesselung.Location = New System.Drawing.Point(9, 258)
        Me.cmbVerschluesselung.Name = "cmbVerschluesselung"
        Me.cmbVerschluesselung.Size = New System.Drawing.Size(216, 20)
        Me.cmbVerschluesselung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbVerschluesselung.TabIndex = 28
        Me.cmbVerschluesselung.WatermarkText = "Verschlüsselung"
        '
        'ComboItem65
        '
        Me.ComboItem65.Text = "WPA"
        '
        'ComboItem26
        '
        Me.ComboItem26.Text = "WPA2"
        '
        'ComboItem27
        '
        Me.ComboItem27.Text = "WEP"
        '
        'ComboItem28
        '
        Me.ComboItem28.Text = "nopass"
        '
        'txtNetzwerkKey
        '
        Me.txtNetzwerkKey.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNetzwerkKey.Border.Class = "TextBoxBorder"
        Me.txtNetzwerkKey.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNetzwerkKey.DisabledBackColor = System.Drawing.Color.White
        Me.txtNetzwerkKey.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtNetzwerkKey, True)
        Me.txtNetzwerkKey.Location = New System.Drawing.Point(9, 232)
        Me.txtNetzwerkKey.Name = "txtNetzwerkKey"
        Me.txtNetzwerkKey.PreventEnterBeep = True
        Me.txtNetzwerkKey.Size = New System.Drawing.Size(216, 20)
        Me.txtNetzwerkKey.TabIndex = 27
        Me.txtNetzwerkKey.WatermarkText = "Netzwerkschlüssel"
        '
        'LabelX10
        '
        Me.LabelX10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(71, 69)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(155, 84)
        Me.LabelX10.TabIndex = 24
        Me.LabelX10.Text = "Mit diesem QR-Code verbindet sich ein Smartphone nach dem Abscannen direkt mit Ihrem WLAN."
        Me.LabelX10.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX10.WordWrap = True
        '
        'ReflectionLabel4
        '
        Me.ReflectionLabel4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel4.Location = New System.Drawing.Point(70, 27)
        Me.ReflectionLabel4.Name = "ReflectionLabel4"
        Me.ReflectionLabel4.Size = New System.Drawing.Size(144, 38)
        Me.ReflectionLabel4.TabIndex = 23
        Me.ReflectionLabel4.Text = "<b><font size=""+6""><font color=""#B02B2C"">WLAN</font></font></b>"
        '
        'ReflectionImage4
        '
        Me.ReflectionImage4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionImage4.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ReflectionImage4.Image = CType(resources.GetObject("ReflectionImage4.Image"), System.Drawing.Image)
        Me.ReflectionImage4.Location = New System.Drawing.Point(9, 8)
        Me.ReflectionImage4.Name = "ReflectionImage4"
        Me.ReflectionImage4.Size = New System.Drawing.Size(61, 105)
        Me.ReflectionImage4.TabIndex = 22
        '
        'txtSSID
        '
        Me.txtSSID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSSID.Border.Class = "TextBoxBorder"
        Me.txtSSID.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSSID.DisabledBackColor = System.Drawing.Color.White
        Me.txtSSID.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtSSID, True)
        Me.txtSSID.Location = New System.Drawing.Point(9, 206)
        Me.txtSSID.Name = "txtSSID"
        Me.txtSSID.PreventEnterBeep = True
        Me.txtSSID.Size = New System.Drawing.Size(216, 20)
        Me.txtSSID.TabIndex = 26
        Me.txtSSID.WatermarkText = "Netzwerkname (SSID)"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX5.Location = New System.Drawing.Point(9, 314)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(216, 34)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 30
        Me.ButtonX5.Text = "QR-Code &generieren"
        '
        'ButtonItem22
        '
        Me.ButtonItem22.Image = CType(resources.GetObject("ButtonItem22.Image"), System.Drawing.Image)
        Me.ButtonItem22.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.OptionGroup = "navBar"
        Me.ButtonItem22.Text = "WLAN"
        Me.ButtonItem22.Tooltip = "WLAN"
        '
        'NavigationPanePanel10
        '
        Me.NavigationPanePanel10.AutoScroll = True
        Me.NavigationPanePanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel10.Controls.Add(Me.chkOpenStreetMap)
        Me.NavigationPanePanel10.Controls.Add(Me.chkGoogle)
        Me.NavigationPanePanel10.Controls.Add(Me.PictureBox3)
        Me.NavigationPanePanel10.Controls.Add(Me.LabelX17)
        Me.NavigationPanePanel10.Controls.Add(Me.cmbZoomlevel)
        Me.NavigationPanePanel10.Controls.Add(Me.ButtonX10)
        Me.NavigationPanePanel10.Controls.Add(Me.lblLaengengrad)
        Me.NavigationPanePanel10.Controls.Add(Me.lblBreitengrad)
        Me.NavigationPanePanel10.Controls.Add(Me.LabelX19a)
        Me.NavigationPanePanel10.Controls.Add(Me.LabelX16)
    End Sub

End Class
