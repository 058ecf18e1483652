Partial Class Form1
    Inherits DevComponents.DotNetBar.OfficeForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButtonX13.Text = "QR-Code &generieren"
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX12.Enabled = False
        Me.ButtonX12.Location = New System.Drawing.Point(135, 150)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(67, 20)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.ButtonX12, New DevComponents.DotNetBar.SuperTooltipInfo("Testen Sie Ihren Link", "", "Klicken Sie hier, um den Link zu testen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der L" & _
                "ink wird in Ihrem Browser geöffnet.", CType(resources.GetObject("ButtonX12.SuperTooltip"), System.Drawing.Image), Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.ButtonX12.Symbol = Global.Microsoft.VisualBasic.ChrW(61633)
        Me.ButtonX12.SymbolSize = 8.0!
        Me.ButtonX12.TabIndex = 48
        Me.ButtonX12.Text = "&Testen"
        '
        'txtPPAccount
        '
        Me.txtPPAccount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtPPAccount.Border.Class = "TextBoxBorder"
        Me.txtPPAccount.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPPAccount.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPPAccount, True)
        Me.txtPPAccount.Location = New System.Drawing.Point(12, 115)
        Me.txtPPAccount.Name = "txtPPAccount"
        Me.txtPPAccount.PreventEnterBeep = True
        Me.txtPPAccount.Size = New System.Drawing.Size(190, 20)
        Me.txtPPAccount.TabIndex = 47
        Me.txtPPAccount.WatermarkText = "Ihre PayPal E-Mail"
        '
        'comWaehrung
        '
        Me.comWaehrung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comWaehrung.DisplayMember = "Text"
        Me.comWaehrung.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.comWaehrung.FormattingEnabled = True
        Me.comWaehrung.ItemHeight = 14
        Me.comWaehrung.Location = New System.Drawing.Point(128, 81)
        Me.comWaehrung.Name = "comWaehrung"
        Me.comWaehrung.Size = New System.Drawing.Size(74, 20)
        Me.comWaehrung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.comWaehrung.TabIndex = 45
        Me.comWaehrung.WatermarkText = "Währung"
        '
        'txtPPArtikelNr
        '
        Me.txtPPArtikelNr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtPPArtikelNr.Border.Class = "TextBoxBorder"
        Me.txtPPArtikelNr.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPPArtikelNr.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPPArtikelNr, True)
        Me.txtPPArtikelNr.Location = New System.Drawing.Point(11, 18)
        Me.txtPPArtikelNr.Name = "txtPPArtikelNr"
        Me.txtPPArtikelNr.PreventEnterBeep = True
        Me.txtPPArtikelNr.Size = New System.Drawing.Size(108, 20)
        Me.txtPPArtikelNr.TabIndex = 43
        Me.txtPPArtikelNr.WatermarkText = "Artikelnr."
        '
        'txtPPArtikel
        '
        Me.txtPPArtikel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtPPArtikel.Border.Class = "TextBoxBorder"
        Me.txtPPArtikel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPPArtikel.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPPArtikel, True)
        Me.txtPPArtikel.Location = New System.Drawing.Point(12, 47)
        Me.txtPPArtikel.Name = "txtPPArtikel"
        Me.txtPPArtikel.PreventEnterBeep = True
        Me.txtPPArtikel.Size = New System.Drawing.Size(190, 20)
        Me.txtPPArtikel.TabIndex = 44
        Me.txtPPArtikel.WatermarkText = "Artikel"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Yellow
        Me.SuperTabItem1.Text = "Zahlung"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.btnQRpaypalME)
        Me.SuperTabControlPanel3.Controls.Add(Me.txtPayPalMeBetrag)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX23)
        Me.SuperTabControlPanel3.Controls.Add(Me.txtPayPalMeName)
        Me.SuperTabControlPanel3.Controls.Add(Me.btnPayPalMeTest)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX22)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 33)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(213, 290)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'btnQRpaypalME
        '
        Me.btnQRpaypalME.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnQRpaypalME.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQRpaypalME.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnQRpaypalME.Enabled = False
        Me.btnQRpaypalME.Location = New System.Drawing.Point(17, 237)
        Me.btnQRpaypalME.Name = "btnQRpaypalME"
        Me.btnQRpaypalME.Size = New System.Drawing.Size(181, 40)
        Me.btnQRpaypalME.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnQRpaypalME.TabIndex = 62
        Me.btnQRpaypalME.Text = "QR-Code &generieren"
        '
        'txtPayPalMeBetrag
        '
        Me.txtPayPalMeBetrag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtPayPalMeBetrag.Border.Class = "TextBoxBorder"
        Me.txtPayPalMeBetrag.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPayPalMeBetrag.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPayPalMeBetrag, True)
        Me.txtPayPalMeBetrag.Location = New System.Drawing.Point(11, 126)
        Me.txtPayPalMeBetrag.Name = "txtPayPalMeBetrag"
        Me.txtPayPalMeBetrag.PreventEnterBeep = True
        Me.txtPayPalMeBetrag.Size = New System.Drawing.Size(107, 20)
        Me.txtPayPalMeBetrag.TabIndex = 60
        Me.txtPayPalMeBetrag.WatermarkText = "Betrag"
        '
        'LabelX23
        '
        Me.LabelX23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(11, 84)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(192, 40)
        Me.LabelX23.TabIndex = 61
        Me.LabelX23.Text = "<font color=""#ED1C24"">Wenn kein fester Betrag gewünscht ist, dieses Feld bitte l" & _
    "eer lassen.</font>"
        Me.LabelX23.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX23.WordWrap = True
        '
        'txtPayPalMeName
        '
        Me.txtPayPalMeName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtPayPalMeName.Border.Class = "TextBoxBorder"
        Me.txtPayPalMeName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPayPalMeName.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPayPalMeName, True)
        Me.txtPayPalMeName.Location = New System.Drawing.Point(11, 55)
        Me.txtPayPalMeName.Name = "txtPayPalMeName"
        Me.txtPayPalMeName.PreventEnterBeep = True
        Me.txtPayPalMeName.Size = New System.Drawing.Size(190, 20)
        Me.txtPayPalMeName.TabIndex = 59
        Me.txtPayPalMeName.WatermarkText = "Ihr PayPal.Me Name"
        '
        'btnPayPalMeTest
        '
        Me.btnPayPalMeTest.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPayPalMeTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayPalMeTest.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnPayPalMeTest.Enabled = False
        Me.btnPayPalMeTest.Location = New System.Drawing.Point(134, 126)
        Me.btnPayPalMeTest.Name = "btnPayPalMeTest"
        Me.btnPayPalMeTest.Size = New System.Drawing.Size(67, 20)
        Me.btnPayPalMeTest.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.btnPayPalMeTest, New DevComponents.DotNetBar.SuperTooltipInfo("Testen Sie Ihren Link", "", "Klicken Sie hier, um den Link zu testen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der L" & _
                "ink wird in Ihrem Browser geöffnet.", CType(resources.GetObject("btnPayPalMeTest.SuperTooltip"), System.Drawing.Image), Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.btnPayPalMeTest.Symbol = Global.Microsoft.VisualBasic.ChrW(61633)
        Me.btnPayPalMeTest.SymbolSize = 8.0!
        Me.btnPayPalMeTest.TabIndex = 61
        Me.btnPayPalMeTest.Text = "&Testen"
        '
        'LabelX22
        '
        Me.LabelX22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(11, 6)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(190, 43)
        Me.LabelX22.TabIndex = 0
        Me.LabelX22.Text = "Erzeugen Sie hier einen QR-Code der zu Ihrer <b>PayPal.Me</b> - Seite weiterleitet" & _
    "."
        Me.LabelX22.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX22.WordWrap = True
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Lime
        Me.SuperTabItem3.Text = "Me"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.txtPPSAccount)
        Me.SuperTabControlPanel2.Controls.Add(Me.comPPSWaehrung)
        Me.SuperTabControlPanel2.Controls.Add(Me.txtPPSArtikelnr)
        Me.SuperTabControlPanel2.Controls.Add(Me.txtPPSArtikel)
        Me.SuperTabControlPanel2.Controls.Add(Me.ButtonX14)
        Me.SuperTabControlPanel2.Controls.Add(Me.ButtonX15)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 33)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(213, 290)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'txtPPSAccount
        '
        Me.txtPPSAccount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtPPSAccount.Border.Class = "TextBoxBorder"
        Me.txtPPSAccount.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPPSAccount.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPPSAccount, True)
        Me.txtPPSAccount.Location = New System.Drawing.Point(11, 108)
        Me.txtPPSAccount.Name = "txtPPSAccount"
        Me.txtPPSAccount.PreventEnterBeep = True
        Me.txtPPSAccount.Size = New System.Drawing.Size(190, 20)
        Me.txtPPSAccount.TabIndex = 57
        Me.txtPPSAccount.WatermarkText = "Ihre PayPal E-Mail"
        '
        'comPPSWaehrung
        '
        Me.comPPSWaehrung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comPPSWaehrung.DisplayMember = "Text"
        Me.comPPSWaehrung.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.comPPSWaehrung.FormattingEnabled = True
        Me.comPPSWaehrung.ItemHeight = 14
        Me.comPPSWaehrung.Location = New System.Drawing.Point(127, 78)
        Me.comPPSWaehrung.Name = "comPPSWaehrung"
        Me.comPPSWaehrung.Size = New System.Drawing.Size(74, 20)
        Me.comPPSWaehrung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.comPPSWaehrung.TabIndex = 56
        Me.comPPSWaehrung.WatermarkText = "Währung"
        '
        'txtPPSArtikelnr
        '
        Me.txtPPSArtikelnr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtPPSArtikelnr.Border.Class = "TextBoxBorder"
        Me.txtPPSArtikelnr.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPPSArtikelnr.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPPSArtikelnr, True)
        Me.txtPPSArtikelnr.Location = New System.Drawing.Point(11, 48)
        Me.txtPPSArtikelnr.Name = "txtPPSArtikelnr"
        Me.txtPPSArtikelnr.PreventEnterBeep = True
        Me.txtPPSArtikelnr.Size = New System.Drawing.Size(190, 20)
        Me.txtPPSArtikelnr.TabIndex = 55
        Me.txtPPSArtikelnr.WatermarkText = "Verwendungszweck"
        '
        'txtPPSArtikel
        '
        Me.txtPPSArtikel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtPPSArtikel.Border.Class = "TextBoxBorder"
        Me.txtPPSArtikel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPPSArtikel.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPPSArtikel, True)
        Me.txtPPSArtikel.Location = New System.Drawing.Point(11, 18)
        Me.txtPPSArtikel.Name = "txtPPSArtikel"
        Me.txtPPSArtikel.PreventEnterBeep = True
        Me.txtPPSArtikel.Size = New System.Drawing.Size(190, 20)
        Me.txtPPSArtikel.TabIndex = 54
        Me.txtPPSArtikel.WatermarkText = "Beschreibung"
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX14.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX14.Enabled = False
        Me.ButtonX14.Location = New System.Drawing.Point(17, 237)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(181, 40)
        Me.ButtonX14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX14.TabIndex = 59
        Me.ButtonX14.Text = "QR-Code &generieren"
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX15.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX15.Enabled = False
        Me.ButtonX15.Location = New System.Drawing.Point(134, 138)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(67, 20)
        Me.ButtonX15.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.ButtonX15, New DevComponents.DotNetBar.SuperTooltipInfo("Testen Sie Ihren Link", "", "Klicken Sie hier, um den Link zu testen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der L" & _
                "ink wird in Ihrem Browser geöffnet.", CType(resources.GetObject("ButtonX15.SuperTooltip"), System.Drawing.Image), Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.ButtonX15.Symbol = Global.Microsoft.VisualBasic.ChrW(61633)
        Me.ButtonX15.SymbolSize = 8.0!
        Me.ButtonX15.TabIndex = 58
        Me.ButtonX15.Text = "&Testen"
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Green
        Me.SuperTabItem2.Text = "Spende"
        '
        'LabelX21
        '
        Me.LabelX21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(71, 71)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(155, 123)
        Me.LabelX21.TabIndex = 37
        Me.LabelX21.Text = "Erstellen Sie hier einen QR-Code über welchen Sie direkt eine Zahlung per PayPal " & _
    "einfordern können." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der " & _
    "Endbenutzer scannt den Code und wird direkt nach PayPal geleitet."
        Me.LabelX21.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX21.WordWrap = True
        '
        'ReflectionLabel7
        '
        '
        '
        '
        Me.ReflectionLabel7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel7.Location = New System.Drawing.Point(70, 27)
        Me.ReflectionLabel7.Name = "ReflectionLabel7"
        Me.ReflectionLabel7.Size = New System.Drawing.Size(144, 38)
        Me.ReflectionLabel7.TabIndex = 36
        Me.ReflectionLabel7.Text = "<b><font size=""+6""><font color=""#B02B2C"">PayPal</font></font></b>"
        '
        'ReflectionImage7
        '
        '
        '
        '
        Me.ReflectionImage7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionImage7.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ReflectionImage7.Image = CType(resources.GetObject("ReflectionImage7.Image"), System.Drawing.Image)
        Me.ReflectionImage7.Location = New System.Drawing.Point(9, 8)
        Me.ReflectionImage7.Name = "ReflectionImage7"
        Me.ReflectionImage7.Size = New System.Drawing.Size(61, 105)
        Me.ReflectionImage7.TabIndex = 35
        '
        'ButtonItem29
        '
        Me.ButtonItem29.Image = CType(resources.GetObject("ButtonItem29.Image"), System.Drawing.Image)
        Me.ButtonItem29.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem29.Name = "ButtonItem29"
        Me.ButtonItem29.OptionGroup = "navBar"
        Me.ButtonItem29.Text = "PayPal Zahlung"
        Me.ButtonItem29.Tooltip = "PayPal Zahlung"
        '
        'ExpandableSplitter1
        '
        Me.ExpandableSplitter1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.ExpandableSplitter1.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandableSplitter1.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandableSplitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ExpandableSplitter1.ExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.ExpandableSplitter1.ExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandableSplitter1.ExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.ExpandableSplitter1.ExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandableSplitter1.GripDarkColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.ExpandableSplitter1.GripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandableSplitter1.GripLightColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ExpandableSplitter1.GripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.ExpandableSplitter1.HotBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ExpandableSplitter1.HotBackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.ExpandableSplitter1.HotBackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.ExpandableSplitter1.HotBackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.ExpandableSplitter1.HotExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.ExpandableSplitter1.HotExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandableSplitter1.HotExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.ExpandableSplitter1.HotExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandableSplitter1.HotGripDarkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.ExpandableSplitter1.HotGripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandableSplitter1.HotGripLightColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ExpandableSplitter1.HotGripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.ExpandableSplitter1.Location = New System.Drawing.Point(764, 32)
        Me.ExpandableSplitter1.Name = "ExpandableSplitter1"
        Me.ExpandableSplitter1.Size = New System.Drawing.Size(10, 589)
        Me.ExpandableSplitter1.Style = DevComponents.DotNetBar.eSplitterStyle.Office2007
        Me.ExpandableSplitter1.TabIndex = 15
        Me.ExpandableSplitter1.TabStop = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.ShowIcon = False
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003)
        Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'ButtonItem58
        '
        Me.ButtonItem58.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem58.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ButtonItem58.Name = "ButtonItem58"
        Me.SuperTooltip1.SetSuperTooltip(Me.ButtonItem58, New DevComponents.DotNetBar.SuperTooltipInfo("Kaffeekasse", "", "Vielen Dank, dass Sie die Software nutzen. Wenn Sie die Entwicklung unterstützen " & _
    "möchten, dann können Sie dies hier gerne machen. Vielen Dank.", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Blue, True, False, New System.Drawing.Size(0, 0)))
        Me.ButtonItem58.Symbol = Global.Microsoft.VisualBasic.ChrW(61684)
        Me.ButtonItem58.SymbolSize = 12.0!
        Me.ButtonItem58.Text = "Kaffeekasse"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(236, 83)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.QRcode.My.Resources.Resources.Logo
        Me.PictureBox1.Location = New System.Drawing.Point(310, 169)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'QrCodeImgControl1
        '
        Me.QrCodeImgControl1.ErrorCorrectLevel = Gma.QrCodeNet.Encoding.ErrorCorrectionLevel.M
        Me.QrCodeImgControl1.Image = CType(resources.GetObject("QrCodeImgControl1.Image"), System.Drawing.Image)
        Me.QrCodeImgControl1.Location = New System.Drawing.Point(246, 110)
        Me.QrCodeImgControl1.Name = "QrCodeImgControl1"
        Me.QrCodeImgControl1.QuietZoneModule = Gma.QrCodeNet.Encoding.Windows.Render.QuietZoneModules.Two
        Me.QrCodeImgControl1.Size = New System.Drawing.Size(350, 350)
        Me.QrCodeImgControl1.TabIndex = 1
        Me.QrCodeImgControl1.TabStop = False
        Me.QrCodeImgControl1.Text = "QR Code"
        '
        'InputControlColorsBindingSource
        '
        Me.InputControlColorsBindingSource.DataSource = GetType(DevComponents.Editors.InputControlColors)
        '
        'Bar2
        '
        Me.Bar2.AccessibleDescription = "Bar2 (Bar2)"
        Me.Bar2.AccessibleName = "Bar2"
        Me.Bar2.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.Bar2.AntiAlias = True
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar2.IsMaximized = False
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem31, Me.ButtonItem53, Me.ButtonItem54, Me.ButtonItem58, Me.chkUpdateCheck})
        Me.Bar2.Location = New System.Drawing.Point(230, 592)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(534, 29)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar2.TabIndex = 47
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'ButtonItem31
        '
        Me.ButtonItem31.Name = "ButtonItem31"
        Me.ButtonItem31.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem55})
        Me.ButtonItem31.Symbol = "57697"
        Me.ButtonItem31.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonItem31.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem31.SymbolSize = 15.0!
        Me.ButtonItem31.Text = "ButtonItem31"
        Me.ButtonItem31.Tooltip = "QR-Code speichern"
        '
        'ButtonItem55
        '
        Me.ButtonItem55.Name = "ButtonItem55"
        Me.ButtonItem55.Text = "QR-Code mit Logo speichern"
        '
        'ButtonItem53
        '
        Me.ButtonItem53.Name = "ButtonItem53"
        Me.ButtonItem53.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem56})
        Me.ButtonItem53.Symbol = "57677"
        Me.ButtonItem53.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonItem53.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem53.SymbolSize = 15.0!
        Me.ButtonItem53.Text = "ButtonItem53"
        Me.ButtonItem53.Tooltip = "QR-Code kopieren"
        '
        'ButtonItem56
        '
        Me.ButtonItem56.Name = "ButtonItem56"
        Me.ButtonItem56.Text = "QR-Code mit Logo kopieren"
        '
        'ButtonItem54
        '
        Me.ButtonItem54.Name = "ButtonItem54"
        Me.ButtonItem54.Symbol = "58709"
        Me.ButtonItem54.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonItem54.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem54.SymbolSize = 15.0!
        Me.ButtonItem54.Text = "ButtonItem53"
        Me.ButtonItem54.Tooltip = "QR-Code drucken"
        '
        'chkUpdateCheck
        '
        Me.chkUpdateCheck.Checked = True
        Me.chkUpdateCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUpdateCheck.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.chkUpdateCheck.Name = "chkUpdateCheck"
        Me.chkUpdateCheck.Text = "Updateprüfung"
        '
        'WarningBox1
        '
        Me.WarningBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.WarningBox1.CloseButtonVisible = False
        Me.WarningBox1.ColorScheme = DevComponents.DotNetBar.Controls.eWarningBoxColorScheme.Green
        Me.WarningBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.WarningBox1.Image = CType(resources.GetObject("WarningBox1.Image"), System.Drawing.Image)
        Me.WarningBox1.Location = New System.Drawing.Point(230, 32)
        Me.WarningBox1.Name = "WarningBox1"
        Me.WarningBox1.OptionsText = "Mehr Infos..."
        Me.WarningBox1.Size = New System.Drawing.Size(534, 33)
        Me.WarningBox1.TabIndex = 48
        Me.WarningBox1.Text = "<b>NEU:</b> Version 6.0.0 ist ab sofort verfügbar!"
        Me.WarningBox1.WordWrap = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 621)
        Me.Controls.Add(Me.WarningBox1)
        Me.Controls.Add(Me.Bar2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ExpandableSplitter1)
        Me.Controls.Add(Me.NavigationPane2)
        Me.Controls.Add(Me.ExpandableSplitter2)
        Me.Controls.Add(Me.NavigationPane1)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.QrCodeImgControl1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QR-Code Creator   -   FREEWARE"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPane1.ResumeLayout(False)
        Me.NavigationPanePanel1.ResumeLayout(False)
        Me.NavigationPanePanel3.ResumeLayout(False)
        Me.NavigationPanePanel8.ResumeLayout(False)
        CType(Me.IntegerInput1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPanePanel2.ResumeLayout(False)
        Me.NavigationPane2.ResumeLayout(False)
        Me.NavigationPanePanel4.ResumeLayout(False)
        Me.NavigationPanePanel5.ResumeLayout(False)
        Me.NavigationPanePanel6.ResumeLayout(False)
        Me.NavigationPanePanel6.PerformLayout()
        Me.NavigationPanePanel11.ResumeLayout(False)
        CType(Me.DateStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEnde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEnde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPanePanel7.ResumeLayout(False)
        Me.NavigationPanePanel10.ResumeLayout(False)
        Me.NavigationPanePanel10.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPanePanel12.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QrCodeImgControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputControlColorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
