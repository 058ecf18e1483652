Partial Class Form1
    Inherits DevComponents.DotNetBar.OfficeForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX3.Location = New System.Drawing.Point(14, 246)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(189, 73)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 2
        Me.ButtonX3.Text = "&Speichern unter..."
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX2.Location = New System.Drawing.Point(16, 131)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(189, 73)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.Text = "&Kopieren"
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX1.Location = New System.Drawing.Point(16, 16)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(189, 73)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Text = "&Drucken"
        Me.ButtonItem9.Image = CType(resources.GetObject("ButtonItem9.Image"), System.Drawing.Image)
        Me.ButtonItem9.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.OptionGroup = "navBar"
        Me.ButtonItem9.Text = "Verarbeitung"
        Me.ButtonItem9.Tooltip = "Verarbeitung"
        '
        'NavigationPanePanel8
        '
        Me.NavigationPanePanel8.AutoScroll = True
        Me.NavigationPanePanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel8.Controls.Add(Me.LabelX14)
        Me.NavigationPanePanel8.Controls.Add(Me.LabelX13)
        Me.NavigationPanePanel8.Controls.Add(Me.IntegerInput1)
        Me.NavigationPanePanel8.Controls.Add(Me.LabelX12)
        Me.NavigationPanePanel8.Controls.Add(Me.LabelX11)
        Me.NavigationPanePanel8.Controls.Add(Me.ButtonX8)
        Me.NavigationPanePanel8.Controls.Add(Me.ButtonX7)
        Me.NavigationPanePanel8.Controls.Add(Me.SwitchButton1)
        Me.NavigationPanePanel8.Controls.Add(Me.ButtonX6)
        Me.NavigationPanePanel8.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel8.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanePanel8.Name = "NavigationPanePanel8"
        Me.NavigationPanePanel8.ParentItem = Me.ButtonItem23
        Me.NavigationPanePanel8.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.NavigationPanePanel8.Size = New System.Drawing.Size(220, 556)
        Me.NavigationPanePanel8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel8.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPanePanel8.Style.GradientAngle = 90
        Me.NavigationPanePanel8.TabIndex = 5
        '
        'LabelX14
        '
        Me.LabelX14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX14.ForeColor = System.Drawing.Color.Gray
        Me.LabelX14.Location = New System.Drawing.Point(16, 226)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(183, 27)
        Me.LabelX14.TabIndex = 8
        Me.LabelX14.Text = "Nachdem Sie die Größe verändert haben, muss die Logodatei neu eingelesen werden." & _
    ""
        Me.LabelX14.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX14.WordWrap = True
        '
        'LabelX13
        '
        Me.LabelX13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(103, 203)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(96, 26)
        Me.LabelX13.TabIndex = 7
        Me.LabelX13.Text = "Pixel Breite"
        '
        'IntegerInput1
        '
        Me.IntegerInput1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntegerInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInput1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInput1.Enabled = False
        Me.IntegerInput1.Location = New System.Drawing.Point(16, 205)
        Me.IntegerInput1.Name = "IntegerInput1"
        Me.IntegerInput1.ShowUpDown = True
        Me.IntegerInput1.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInput1.TabIndex = 6
        '
        'LabelX12
        '
        Me.LabelX12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(16, 181)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(183, 26)
        Me.LabelX12.TabIndex = 5
        Me.LabelX12.Text = "Seitenverhältnis manuell anpassen:"
        '
        'LabelX11
        '
        Me.LabelX11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(14, 10)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(191, 51)
        Me.LabelX11.TabIndex = 4
        Me.LabelX11.Text = "Setzen Sie den Schalter auf <b><font color=""#22B14C"">AKTIVIEREN</font></b>, um Ihr " & _
    "persönliches Logo im QR-Code einzublenden."
        Me.LabelX11.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX11.WordWrap = True
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX8.Enabled = False
        Me.ButtonX8.Image = CType(resources.GetObject("ButtonX8.Image"), System.Drawing.Image)
        Me.ButtonX8.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX8.Location = New System.Drawing.Point(16, 264)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(189, 73)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX8.TabIndex = 3
        Me.ButtonX8.Text = "QR-Code mit Logo &kopieren"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX7.Enabled = False
        Me.ButtonX7.Image = CType(resources.GetObject("ButtonX7.Image"), System.Drawing.Image)
        Me.ButtonX7.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX7.Location = New System.Drawing.Point(16, 361)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(189, 73)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.TabIndex = 2
        Me.ButtonX7.Text = "QR-Code mit Logo speichern unter..."
        '
        'SwitchButton1
        '
        Me.SwitchButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SwitchButton1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton1.Location = New System.Drawing.Point(61, 73)
        Me.SwitchButton1.Name = "SwitchButton1"
        Me.SwitchButton1.OffText = "Aktivieren"
        Me.SwitchButton1.OnText = "EIN"
        Me.SwitchButton1.Size = New System.Drawing.Size(101, 22)
        Me.SwitchButton1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton1.TabIndex = 1
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Enabled = False
        Me.ButtonX6.Image = CType(resources.GetObject("ButtonX6.Image"), System.Drawing.Image)
        Me.ButtonX6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX6.Location = New System.Drawing.Point(16, 107)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(189, 73)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.TabIndex = 0
        Me.ButtonX6.Text = "&Logodatei auswählen..."
        '
        'ButtonItem23
        '
        Me.ButtonItem23.Image = CType(resources.GetObject("ButtonItem23.Image"), System.Drawing.Image)
        Me.ButtonItem23.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.OptionGroup = "navBar"
        Me.ButtonItem23.Text = "Ihr Logo"
        Me.ButtonItem23.Tooltip = "Ihr Logo"
        '
        'NavigationPanePanel2
        '
        Me.NavigationPanePanel2.AutoScroll = True
        Me.NavigationPanePanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel2.Controls.Add(Me.LabelX6)
        Me.NavigationPanePanel2.Controls.Add(Me.LabelX5)
        Me.NavigationPanePanel2.Controls.Add(Me.ColorCombControl2)
        Me.NavigationPanePanel2.Controls.Add(Me.ColorCombControl1)
        Me.NavigationPanePanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel2.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanePanel2.Name = "NavigationPanePanel2"
        Me.NavigationPanePanel2.ParentItem = Me.ButtonItem8
        Me.NavigationPanePanel2.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.NavigationPanePanel2.Size = New System.Drawing.Size(220, 556)
        Me.NavigationPanePanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPanePanel2.Style.GradientAngle = 90
        Me.NavigationPanePanel2.TabIndex = 3
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(8, 255)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(154, 21)
        Me.LabelX6.TabIndex = 4
        Me.LabelX6.Text = "Farbe des Hintergrund:"
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(6, 13)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(154, 21)
        Me.LabelX5.TabIndex = 3
        Me.LabelX5.Text = "Farbe der Matrix:"
        '
        'ColorCombControl2
        '
        Me.ColorCombControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ColorCombControl2.Location = New System.Drawing.Point(6, 40)
        Me.ColorCombControl2.Name = "ColorCombControl2"
        Me.ColorCombControl2.Size = New System.Drawing.Size(197, 187)
        Me.ColorCombControl2.TabIndex = 2
        Me.ColorCombControl2.Text = "ColorCombControl2"
        '
        'ColorCombControl1
        '
        Me.ColorCombControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ColorCombControl1.Location = New System.Drawing.Point(6, 270)
        Me.ColorCombControl1.Name = "ColorCombControl1"
        Me.ColorCombControl1.Size = New System.Drawing.Size(197, 197)
        Me.ColorCombControl1.TabIndex = 1
        Me.ColorCombControl1.Text = "ColorCombControl1"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.Image = CType(resources.GetObject("ButtonItem8.Image"), System.Drawing.Image)
        Me.ButtonItem8.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.OptionGroup = "navBar"
        Me.ButtonItem8.Text = "Farben"
        Me.ButtonItem8.Tooltip = "Farben"
        '
        'ExpandableSplitter2
        '
        Me.ExpandableSplitter2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.ExpandableSplitter2.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandableSplitter2.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandableSplitter2.ExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.ExpandableSplitter2.ExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandableSplitter2.ExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.ExpandableSplitter2.ExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter2.GripDarkColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.ExpandableSplitter2.GripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter2.GripLightColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ExpandableSplitter2.GripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.None
        Me.ExpandableSplitter2.HotBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ExpandableSplitter2.HotBackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.ExpandableSplitter2.HotBackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.ExpandableSplitter2.HotBackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.ExpandableSplitter2.HotExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.ExpandableSplitter2.HotExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandableSplitter2.HotExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.ExpandableSplitter2.HotExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter2.HotGripDarkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.ExpandableSplitter2.HotGripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandableSplitter2.HotGripLightColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ExpandableSplitter2.HotGripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.None
        Me.ExpandableSplitter2.Location = New System.Drawing.Point(220, 32)
        Me.ExpandableSplitter2.Name = "ExpandableSplitter2"
        Me.ExpandableSplitter2.Size = New System.Drawing.Size(10, 589)
        Me.ExpandableSplitter2.Style = DevComponents.DotNetBar.eSplitterStyle.Office2007
        Me.ExpandableSplitter2.TabIndex = 13
        Me.ExpandableSplitter2.TabStop = False
        '
        'NavigationPane2
        '
        Me.NavigationPane2.AntiAlias = True
        Me.NavigationPane2.AutoScroll = True
        Me.NavigationPane2.CanCollapse = True
        Me.NavigationPane2.Controls.Add(Me.NavigationPanePanel4)
        Me.NavigationPane2.Controls.Add(Me.NavigationPanePanel9)
        Me.NavigationPane2.Controls.Add(Me.NavigationPanePanel5)
        Me.NavigationPane2.Controls.Add(Me.NavigationPanePanel6)
        Me.NavigationPane2.Controls.Add(Me.NavigationPanePanel11)
        Me.NavigationPane2.Controls.Add(Me.NavigationPanePanel7)
        Me.NavigationPane2.Controls.Add(Me.NavigationPanePanel10)
        Me.NavigationPane2.Controls.Add(Me.NavigationPanePanel12)
        Me.NavigationPane2.Dock = System.Windows.Forms.DockStyle.Right
        Me.NavigationPane2.ItemPaddingBottom = 2
        Me.NavigationPane2.ItemPaddingTop = 2
        Me.NavigationPane2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem12, Me.ButtonItem13, Me.ButtonItem18, Me.ButtonItem22, Me.ButtonItem28, Me.ButtonItem27, Me.ButtonItem29})
        Me.NavigationPane2.Location = New System.Drawing.Point(774, 32)
        Me.NavigationPane2.Name = "NavigationPane2"
        Me.NavigationPane2.NavigationBarHeight = 33
        Me.NavigationPane2.Size = New System.Drawing.Size(238, 589)
        Me.NavigationPane2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.NavigationPane2.TabIndex = 46
        Me.NavigationPane2.TitlePanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPane2.TitlePanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPane2.TitlePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.NavigationPane2.TitlePanel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavigationPane2.TitlePanel.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPane2.TitlePanel.Name = "panelTitle"
        Me.NavigationPane2.TitlePanel.Size = New System.Drawing.Size(238, 24)
        Me.NavigationPane2.TitlePanel.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPane2.TitlePanel.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NavigationPane2.TitlePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPane2.TitlePanel.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.NavigationPane2.TitlePanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPane2.TitlePanel.Style.GradientAngle = 90
        Me.NavigationPane2.TitlePanel.Style.MarginLeft = 4
        Me.NavigationPane2.TitlePanel.TabIndex = 0
        Me.NavigationPane2.TitlePanel.Text = "Dateneingabe"
        '
        'NavigationPanePanel4
        '
        Me.NavigationPanePanel4.AutoScroll = True
        Me.NavigationPanePanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel4.Controls.Add(Me.btnCheck)
        Me.NavigationPanePanel4.Controls.Add(Me.LabelX7)
        Me.NavigationPanePanel4.Controls.Add(Me.ReflectionLabel1)
        Me.NavigationPanePanel4.Controls.Add(Me.ReflectionImage1)
        Me.NavigationPanePanel4.Controls.Add(Me.lblBeschreibung)
        Me.NavigationPanePanel4.Controls.Add(Me.ComboBoxEx4)
        Me.NavigationPanePanel4.Controls.Add(Me.TextBoxX1)
        Me.NavigationPanePanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel4.Location = New System.Drawing.Point(0, 24)
        Me.NavigationPanePanel4.Name = "NavigationPanePanel4"
        Me.NavigationPanePanel4.ParentItem = Me.ButtonItem12
        Me.NavigationPanePanel4.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.NavigationPanePanel4.Size = New System.Drawing.Size(238, 532)
        Me.NavigationPanePanel4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPanePanel4.Style.GradientAngle = 90
        Me.NavigationPanePanel4.TabIndex = 2
        '
        'btnCheck
        '
        Me.btnCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCheck.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCheck.Enabled = False
        Me.btnCheck.Location = New System.Drawing.Point(159, 151)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(67, 20)
        Me.btnCheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.btnCheck, New DevComponents.DotNetBar.SuperTooltipInfo("Testen Sie Ihren Link", "", "Klicken Sie hier, um den Link zu testen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der Link wird in Ihre" & _
                "m Browser geöffnet.", CType(resources.GetObject("btnCheck.SuperTooltip"), System.Drawing.Image), Nothing, DevComponents.DotNetBar.eTooltipColor.System))
        Me.btnCheck.Symbol = Global.Microsoft.VisualBasic.ChrW(61633)
        Me.btnCheck.SymbolSize = 8.0!
        Me.btnCheck.TabIndex = 10
        Me.btnCheck.Text = "&Testen"
        '
        'LabelX7
        '
        Me.LabelX7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(73, 73)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(142, 52)
        Me.LabelX7.TabIndex = 9
        Me.LabelX7.Text = "Wählen Sie die zu verarbeitenden Daten aus und geben Sie diese dann ein."
        Me.LabelX7.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX7.WordWrap = True
        '
        'ReflectionLabel1
        '
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.Location = New System.Drawing.Point(72, 28)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(144, 37)
        Me.ReflectionLabel1.TabIndex = 8
        Me.ReflectionLabel1.Text = "<b><font size=""+6""><font color=""#B02B2C"">Daten</font></font></b>"
        '
        'ReflectionImage1
        '
        Me.ReflectionImage1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionImage1.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ReflectionImage1.Image = CType(resources.GetObject("ReflectionImage1.Image"), System.Drawing.Image)
        Me.ReflectionImage1.Location = New System.Drawing.Point(10, 11)
        Me.ReflectionImage1.Name = "ReflectionImage1"
        Me.ReflectionImage1.Size = New System.Drawing.Size(61, 104)
        Me.ReflectionImage1.TabIndex = 7
        '
        'lblBeschreibung
        '
        Me.lblBeschreibung.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBeschreibung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBeschreibung.Location = New System.Drawing.Point(10, 203)
        Me.lblBeschreibung.Name = "lblBeschreibung"
        Me.lblBeschreibung.Size = New System.Drawing.Size(216, 314)
        Me.lblBeschreibung.TabIndex = 6
        Me.lblBeschreibung.Text = "n/v"
        Me.lblBeschreibung.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.lblBeschreibung.WordWrap = True
        '
        'ComboBoxEx4
        '
        Me.ComboBoxEx4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEx4.DisplayMember = "Text"
        Me.ComboBoxEx4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx4.FormattingEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.ComboBoxEx4, True)
        Me.ComboBoxEx4.ItemHeight = 14
        Me.ComboBoxEx4.Items.AddRange(New Object() {Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem17, Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem23, Me.ComboItem24, Me.ComboItem25, Me.ComboItem53, Me.ComboItem54, Me.ComboItem55, Me.ComboItem57, Me.ComboItem56, Me.ComboItem58, Me.ComboItem59, Me.ComboItem60, Me.ComboItem61, Me.ComboItem62, Me.ComboItem63, Me.ComboItem64})
        Me.ComboBoxEx4.Location = New System.Drawing.Point(10, 151)
        Me.ComboBoxEx4.Name = "ComboBoxEx4"
        Me.ComboBoxEx4.Size = New System.Drawing.Size(143, 20)
        Me.ComboBoxEx4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxEx4.TabIndex = 5
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Einzeiliger Text"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Telefonnummer"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "SMS"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "Skype"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "E-Mail"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "Internet"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "Facebook"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "Twitter"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "Instagram"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "Tumblr"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "About.me"
        '
        'ComboItem53
        '
        Me.ComboItem53.Text = "App im Google Play™ Store"
        '
        'ComboItem54
        '
        Me.ComboItem54.Text = "Entwickler im Google Play™ Store"
        '
        'ComboItem55
        '
        Me.ComboItem55.Text = "Telegram Messenger"
        '
        'ComboItem57
        '
        Me.ComboItem57.Text = "GitHub"
        '
        'ComboItem56
        '
        Me.ComboItem56.Text = "YouTube Video"
        '
        'ComboItem58
        '
        Me.ComboItem58.Text = "Vimeo"
        '
        'ComboItem59
        '
        Me.ComboItem59.Text = "SoundCloud"
        '
        'ComboItem60
        '
        Me.ComboItem60.Text = "Mixcloud"
        '
        'ComboItem61
        '
        Me.ComboItem61.Text = "WhatsApp Nachrichtentext"
        '
        'ComboItem62
        '
        Me.ComboItem62.Text = "YouTube Channel"
        '
        'ComboItem63
        '
        Me.ComboItem63.Text = "YouTube User/Benutzer"
        '
        'ComboItem64
        '
        Me.ComboItem64.Text = "Koordinaten (Latitude/Longitude)"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.Checked = True
        Me.ButtonItem12.Image = CType(resources.GetObject("ButtonItem12.Image"), System.Drawing.Image)
        Me.ButtonItem12.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.OptionGroup = "navBar"
        Me.ButtonItem12.Text = "Dateneingabe"
        Me.ButtonItem12.Tooltip = "Dateneingabe"
        '
        'NavigationPanePanel9
        '
        Me.NavigationPanePanel9.AutoScroll = True
        Me.NavigationPanePanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel9.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel9.Location = New System.Drawing.Point(0, 24)
        Me.NavigationPanePanel9.Name = "NavigationPanePanel9"
        Me.NavigationPanePanel9.ParentItem = Nothing
        Me.NavigationPanePanel9.Size = New System.Drawing.Size(238, 490)
        Me.NavigationPanePanel9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel9.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPanePanel9.Style.GradientAngle = 90
        Me.NavigationPanePanel9.TabIndex = 18
        '
        'NavigationPanePanel5
        '
        Me.NavigationPanePanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel5.Controls.Add(Me.SymbolBox1)
        Me.NavigationPanePanel5.Controls.Add(Me.lblZeichen)
        Me.NavigationPanePanel5.Controls.Add(Me.LabelX8)
        Me.NavigationPanePanel5.Controls.Add(Me.ReflectionLabel2)
        Me.NavigationPanePanel5.Controls.Add(Me.ReflectionImage2)
        Me.NavigationPanePanel5.Controls.Add(Me.RichTextBoxEx1)
        Me.NavigationPanePanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel5.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanePanel5.Name = "NavigationPanePanel5"
        Me.NavigationPanePanel5.ParentItem = Me.ButtonItem13
        Me.NavigationPanePanel5.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.NavigationPanePanel5.Size = New System.Drawing.Size(238, 556)
        Me.NavigationPanePanel5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPanePanel5.Style.GradientAngle = 90
        Me.NavigationPanePanel5.TabIndex = 3
        '
        'SymbolBox1
        '
        Me.SymbolBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SymbolBox1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SymbolBox1.Location = New System.Drawing.Point(13, 531)
        Me.SymbolBox1.Name = "SymbolBox1"
        Me.SymbolBox1.Size = New System.Drawing.Size(14, 14)
        Me.SuperTooltip1.SetSuperTooltip(Me.SymbolBox1, New DevComponents.DotNetBar.SuperTooltipInfo("Textdatei öffnen", "", "Öffnen Sie eine beliebige Textdatei. Der Inhalt wird im oberen Textfeld angezeig" & _
                "t.", CType(resources.GetObject("SymbolBox1.SuperTooltip"), System.Drawing.Image), Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow, True, False, New System.Drawing.Size(0, 0)))
        Me.SymbolBox1.Symbol = Global.Microsoft.VisualBasic.ChrW(61564)
        Me.SymbolBox1.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox1.TabIndex = 15
        Me.SymbolBox1.Text = "SymbolBox1"
        '
        'lblZeichen
        '
        Me.lblZeichen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZeichen.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblZeichen.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZeichen.ForeColor = System.Drawing.Color.Gray
        Me.lblZeichen.Location = New System.Drawing.Point(129, 531)
        Me.lblZeichen.Name = "lblZeichen"
        Me.lblZeichen.Size = New System.Drawing.Size(96, 14)
        Me.lblZeichen.TabIndex = 13
        Me.lblZeichen.Text = "0 / 3000"
        Me.lblZeichen.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX8
        '
        Me.LabelX8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(72, 69)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(142, 63)
        Me.LabelX8.TabIndex = 12
        Me.LabelX8.Text = "Geben Sie hier einen mehrzeiligen Text ein, der direkt nach dem Abscannen des Cod" & _
    "es angezeigt wird."
        Me.LabelX8.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX8.WordWrap = True
        '
        'ReflectionLabel2
        '
        Me.ReflectionLabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel2.Location = New System.Drawing.Point(71, 25)
        Me.ReflectionLabel2.Name = "ReflectionLabel2"
        Me.ReflectionLabel2.Size = New System.Drawing.Size(144, 37)
        Me.ReflectionLabel2.TabIndex = 11
        Me.ReflectionLabel2.Text = "<b><font size=""+6""><font color=""#B02B2C"">Texteingabe</font></font></b>"
        '
        'ReflectionImage2
        '
        Me.ReflectionImage2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionImage2.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ReflectionImage2.Image = CType(resources.GetObject("ReflectionImage2.Image"), System.Drawing.Image)
        Me.ReflectionImage2.Location = New System.Drawing.Point(10, 6)
        Me.ReflectionImage2.Name = "ReflectionImage2"
        Me.ReflectionImage2.Size = New System.Drawing.Size(61, 104)
        Me.ReflectionImage2.TabIndex = 10
        '
        'ButtonItem13
        '
        Me.ButtonItem13.Image = CType(resources.GetObject("ButtonItem13.Image"), System.Drawing.Image)
        Me.ButtonItem13.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.OptionGroup = "navBar"
        Me.ButtonItem13.Text = "Mehrzeiliger Text"
        Me.ButtonItem13.Tooltip = "Mehrzeiliger Text"
        '
        'NavigationPanePanel6
        '
        Me.NavigationPanePanel6.AutoScroll = True
        Me.NavigationPanePanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel6.Controls.Add(Me.chkVC3)
        Me.NavigationPanePanel6.Controls.Add(Me.LinkLabel2)
        Me.NavigationPanePanel6.Controls.Add(Me.chkCard2)
        Me.NavigationPanePanel6.Controls.Add(Me.chkCard1)
        Me.NavigationPanePanel6.Controls.Add(Me.CheckBoxX1)
        Me.NavigationPanePanel6.Controls.Add(Me.ButtonX4)
        Me.NavigationPanePanel6.Controls.Add(Me.txtWWW)
        Me.NavigationPanePanel6.Controls.Add(Me.txtEMail)
        Me.NavigationPanePanel6.Controls.Add(Me.txtMobil)
        Me.NavigationPanePanel6.Controls.Add(Me.txtTelefon)
        Me.NavigationPanePanel6.Controls.Add(Me.txtLand)
        Me.NavigationPanePanel6.Controls.Add(Me.txtWohnort)
        Me.NavigationPanePanel6.Controls.Add(Me.txtPLZ)
        Me.NavigationPanePanel6.Controls.Add(Me.txtStrasse)
        Me.NavigationPanePanel6.Controls.Add(Me.txtVorNach)
        Me.NavigationPanePanel6.Controls.Add(Me.LabelX9)
        Me.NavigationPanePanel6.Controls.Add(Me.ReflectionLabel3)
        Me.NavigationPanePanel6.Controls.Add(Me.ReflectionImage3)
        Me.NavigationPanePanel6.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel6.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanePanel6.Name = "NavigationPanePanel6"
        Me.NavigationPanePanel6.ParentItem = Me.ButtonItem18
        Me.NavigationPanePanel6.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.NavigationPanePanel6.Size = New System.Drawing.Size(238, 556)
        Me.NavigationPanePanel6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPanePanel6.Style.GradientAngle = 90
        Me.NavigationPanePanel6.TabIndex = 4
        '
        'chkVC3
        '
        Me.chkVC3.AutoSize = True
        Me.chkVC3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkVC3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkVC3.Location = New System.Drawing.Point(86, 159)
        Me.chkVC3.Name = "chkVC3"
        Me.chkVC3.Size = New System.Drawing.Size(61, 15)
        Me.chkVC3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkVC3.TabIndex = 30
        Me.chkVC3.Text = "vCard 3"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel2.Location = New System.Drawing.Point(139, 391)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(72, 13)
        Me.LinkLabel2.TabIndex = 29
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Mehr Felder..."
        Me.LinkLabel2.Visible = False
        '
        'chkCard2
        '
        Me.chkCard2.AutoSize = True
        Me.chkCard2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCard2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkCard2.Location = New System.Drawing.Point(155, 159)
        Me.chkCard2.Name = "chkCard2"
        Me.chkCard2.Size = New System.Drawing.Size(61, 15)
        Me.chkCard2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.chkCard2, New DevComponents.DotNetBar.SuperTooltipInfo("Hinweis zu Umlauten", "", resources.GetString("chkCard2.SuperTooltip"), Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.System, True, False, New System.Drawing.Size(300, 110)))
        Me.chkCard2.TabIndex = 28
        Me.chkCard2.Text = "vCard 4"
        '
        'chkCard1
        '
        Me.chkCard1.AutoSize = True
        Me.chkCard1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCard1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkCard1.Checked = True
        Me.chkCard1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCard1.CheckValue = "Y"
        Me.chkCard1.Location = New System.Drawing.Point(12, 159)
        Me.chkCard1.Name = "chkCard1"
        Me.chkCard1.Size = New System.Drawing.Size(66, 15)
        Me.chkCard1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkCard1.TabIndex = 27
        Me.chkCard1.Text = "ME Card"
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.Location = New System.Drawing.Point(12, 389)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(120, 18)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 26
        Me.CheckBoxX1.Text = "Eingabe speichern "
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Location = New System.Drawing.Point(12, 413)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(214, 49)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 25
        Me.ButtonX4.Text = "QR-Code &generieren"
        '
        'txtWWW
        '
        Me.txtWWW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWWW.Border.Class = "TextBoxBorder"
        Me.txtWWW.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtWWW.DisabledBackColor = System.Drawing.Color.White
        Me.txtWWW.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtWWW, True)
        Me.txtWWW.Location = New System.Drawing.Point(12, 363)
        Me.txtWWW.Name = "txtWWW"
    End Sub
End Class
