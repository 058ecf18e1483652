Partial Class Form1
    Inherits DevComponents.DotNetBar.OfficeForm

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RichTextBoxEx1 = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem51 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem25 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem48 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem52 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem32 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem47 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem57 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem50 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem49 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem33 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem34 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem35 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem36 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem37 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem38 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem39 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem40 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem41 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem42 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem43 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem44 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem45 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem46 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem30 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem()
        Me.RatingItem1 = New DevComponents.DotNetBar.RatingItem()
        Me.NavigationPane1 = New DevComponents.DotNetBar.NavigationPane()
        Me.NavigationPanePanel1 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.ComboBoxEx3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxEx2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.NavigationPanePanel3 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.NavigationPanePanel8 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.IntegerInput1 = New DevComponents.Editors.IntegerInput()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.SwitchButton1 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem()
        Me.NavigationPanePanel2 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.ColorCombControl2 = New DevComponents.DotNetBar.ColorPickers.ColorCombControl()
        Me.ColorCombControl1 = New DevComponents.DotNetBar.ColorPickers.ColorCombControl()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.ExpandableSplitter2 = New DevComponents.DotNetBar.ExpandableSplitter()
        Me.NavigationPane2 = New DevComponents.DotNetBar.NavigationPane()
        Me.NavigationPanePanel4 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.btnCheck = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionImage1 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.lblBeschreibung = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxEx4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.ComboItem23 = New DevComponents.Editors.ComboItem()
        Me.ComboItem24 = New DevComponents.Editors.ComboItem()
        Me.ComboItem25 = New DevComponents.Editors.ComboItem()
        Me.ComboItem53 = New DevComponents.Editors.ComboItem()
        Me.ComboItem54 = New DevComponents.Editors.ComboItem()
        Me.ComboItem55 = New DevComponents.Editors.ComboItem()
        Me.ComboItem57 = New DevComponents.Editors.ComboItem()
        Me.ComboItem56 = New DevComponents.Editors.ComboItem()
        Me.ComboItem58 = New DevComponents.Editors.ComboItem()
        Me.ComboItem59 = New DevComponents.Editors.ComboItem()
        Me.ComboItem60 = New DevComponents.Editors.ComboItem()
        Me.ComboItem61 = New DevComponents.Editors.ComboItem()
        Me.ComboItem62 = New DevComponents.Editors.ComboItem()
        Me.ComboItem63 = New DevComponents.Editors.ComboItem()
        Me.ComboItem64 = New DevComponents.Editors.ComboItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.NavigationPanePanel9 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.NavigationPanePanel5 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.SymbolBox1 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.lblZeichen = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel2 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionImage2 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.NavigationPanePanel6 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.chkVC3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.chkCard2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkCard1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.txtWWW = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtEMail = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMobil = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtTelefon = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtLand = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtWohnort = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPLZ = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtStrasse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtVorNach = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel3 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionImage3 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem()
        Me.NavigationPanePanel11 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.chkFullDay = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.DateStart = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.DateEnde = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.txtTerminWo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtTerminBeschreibung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtTerminZusammen = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TimeEnde = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.TimeStart = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel6 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionImage6 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.ButtonItem27 = New DevComponents.DotNetBar.ButtonItem()
        Me.NavigationPanePanel7 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.chkSSIDhidden = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.cmbVerschluesselung = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem65 = New DevComponents.Editors.ComboItem()
        Me.ComboItem26 = New DevComponents.Editors.ComboItem()
        Me.ComboItem27 = New DevComponents.Editors.ComboItem()
        Me.ComboItem28 = New DevComponents.Editors.ComboItem()
        Me.txtNetzwerkKey = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel4 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionImage4 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.txtSSID = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem()
        Me.NavigationPanePanel10 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.chkOpenStreetMap = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkGoogle = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.cmbZoomlevel = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem29 = New DevComponents.Editors.ComboItem()
        Me.ComboItem30 = New DevComponents.Editors.ComboItem()
        Me.ComboItem31 = New DevComponents.Editors.ComboItem()
        Me.ComboItem32 = New DevComponents.Editors.ComboItem()
        Me.ComboItem33 = New DevComponents.Editors.ComboItem()
        Me.ComboItem34 = New DevComponents.Editors.ComboItem()
        Me.ComboItem35 = New DevComponents.Editors.ComboItem()
        Me.ComboItem36 = New DevComponents.Editors.ComboItem()
        Me.ComboItem37 = New DevComponents.Editors.ComboItem()
        Me.ComboItem38 = New DevComponents.Editors.ComboItem()
        Me.ComboItem39 = New DevComponents.Editors.ComboItem()
        Me.ComboItem40 = New DevComponents.Editors.ComboItem()
        Me.ComboItem41 = New DevComponents.Editors.ComboItem()
        Me.ComboItem42 = New DevComponents.Editors.ComboItem()
        Me.ComboItem43 = New DevComponents.Editors.ComboItem()
        Me.ComboItem44 = New DevComponents.Editors.ComboItem()
        Me.ComboItem45 = New DevComponents.Editors.ComboItem()
        Me.ComboItem46 = New DevComponents.Editors.ComboItem()
        Me.ComboItem47 = New DevComponents.Editors.ComboItem()
        Me.ComboItem48 = New DevComponents.Editors.ComboItem()
        Me.ComboItem49 = New DevComponents.Editors.ComboItem()
        Me.ComboItem50 = New DevComponents.Editors.ComboItem()
        Me.ComboItem51 = New DevComponents.Editors.ComboItem()
        Me.ComboItem52 = New DevComponents.Editors.ComboItem()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.lblLaengengrad = New DevComponents.DotNetBar.LabelX()
        Me.lblBreitengrad = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19a = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.txtGeoAdresse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel5 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionImage5 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.ButtonItem28 = New DevComponents.DotNetBar.ButtonItem()
        Me.NavigationPanePanel12 = New DevComponents.DotNetBar.NavigationPanePanel()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.txtPPBetrag = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX()
        Me.txtPPAccount = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.comWaehrung = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.txtPPArtikelNr = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPPArtikel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.btnQRpaypalME = New DevComponents.DotNetBar.ButtonX()
        Me.txtPayPalMeBetrag = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.txtPayPalMeName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnPayPalMeTest = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.txtPPSAccount = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.comPPSWaehrung = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.txtPPSArtikelnr = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPPSArtikel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX14 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel7 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionImage7 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.ButtonItem29 = New DevComponents.DotNetBar.ButtonItem()
        Me.ExpandableSplitter1 = New DevComponents.DotNetBar.ExpandableSplitter()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.ButtonItem58 = New DevComponents.DotNetBar.ButtonItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.QrCodeImgControl1 = New Gma.QrCodeNet.Encoding.Windows.Forms.QrCodeImgControl()
        Me.InputControlColorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bar2 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem31 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem55 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem53 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem56 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem54 = New DevComponents.DotNetBar.ButtonItem()
        Me.chkUpdateCheck = New DevComponents.DotNetBar.CheckBoxItem()
        Me.WarningBox1 = New DevComponents.DotNetBar.Controls.WarningBox()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPane1.SuspendLayout()
        Me.NavigationPanePanel1.SuspendLayout()
        Me.NavigationPanePanel3.SuspendLayout()
        Me.NavigationPanePanel8.SuspendLayout()
        CType(Me.IntegerInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPanePanel2.SuspendLayout()
        Me.NavigationPane2.SuspendLayout()
        Me.NavigationPanePanel4.SuspendLayout()
        Me.NavigationPanePanel5.SuspendLayout()
        Me.NavigationPanePanel6.SuspendLayout()
        Me.NavigationPanePanel11.SuspendLayout()
        CType(Me.DateStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEnde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEnde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPanePanel7.SuspendLayout()
        Me.NavigationPanePanel10.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPanePanel12.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QrCodeImgControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputControlColorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.ButtonCustom.Symbol = "57679"
        Me.TextBoxX1.ButtonCustom.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.TextBoxX1.ButtonCustom.Tooltip = "Einfügen"
        Me.TextBoxX1.ButtonCustom.Visible = True
        Me.TextBoxX1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX1, True)
        Me.TextBoxX1.Location = New System.Drawing.Point(10, 177)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(216, 20)
        Me.TextBoxX1.TabIndex = 2
        '
        'RichTextBoxEx1
        '
        Me.RichTextBoxEx1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxEx1.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.RichTextBoxEx1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Highlighter1.SetHighlightOnFocus(Me.RichTextBoxEx1, True)
        Me.RichTextBoxEx1.Location = New System.Drawing.Point(10, 138)
        Me.RichTextBoxEx1.Name = "RichTextBoxEx1"
        Me.RichTextBoxEx1.Rtf = "{\rtf1\ansi\ansicpg1252\deff0\nouicompat\deflang1031{\fonttbl{\f0\fnil\fcharset0 Mi" & _
    "crosoft Sans Serif;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{\*\generator Riched20 10.0.22621}\viewkind4\uc1 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\pard\f0\fs17" & _
    "\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RichTextBoxEx1.Size = New System.Drawing.Size(219, 391)
        Me.RichTextBoxEx1.TabIndex = 3
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.VisualStudio2010Blue
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer)))
        '
        'Bar1
        '
        Me.Bar1.AccessibleDescription = "DotNetBar Bar (Bar1)"
        Me.Bar1.AccessibleName = "DotNetBar Bar"
        Me.Bar1.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.Bar1.AntiAlias = True
        Me.Bar1.BarType = DevComponents.DotNetBar.eBarType.MenuBar
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.FadeEffect = True
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.IsMaximized = False
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem1, Me.ButtonItem20, Me.ButtonItem32, Me.ButtonItem33, Me.ButtonItem6, Me.ButtonItem30, Me.ButtonItem24, Me.RatingItem1})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.MenuBar = True
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(1012, 32)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabIndex = 8
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.AutoExpandOnClick = True
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.ShowSubItems = False
        Me.ButtonItem2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem3, Me.ButtonItem4, Me.ButtonItem14, Me.ButtonItem16, Me.ButtonItem15, Me.ButtonItem17, Me.ButtonItem5})
        Me.ButtonItem2.Text = "&Datei"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Image = CType(resources.GetObject("ButtonItem3.Image"), System.Drawing.Image)
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlN)
        Me.ButtonItem3.Text = "&Neu"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Image = CType(resources.GetObject("ButtonItem4.Image"), System.Drawing.Image)
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlS)
        Me.ButtonItem4.Text = "&Speichern unter..."
        '
        'ButtonItem14
        '
        Me.ButtonItem14.BeginGroup = True
        Me.ButtonItem14.Image = CType(resources.GetObject("ButtonItem14.Image"), System.Drawing.Image)
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Text = "Druck&vorschau"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.Image = CType(resources.GetObject("ButtonItem16.Image"), System.Drawing.Image)
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Text = "Seite &einrichten"
        '
        'ButtonItem15
        '
        Me.ButtonItem15.Image = CType(resources.GetObject("ButtonItem15.Image"), System.Drawing.Image)
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlP)
        Me.ButtonItem15.Text = "&Drucken"
        '
        'ButtonItem17
        '
        Me.ButtonItem17.BeginGroup = True
        Me.ButtonItem17.Image = CType(resources.GetObject("ButtonItem17.Image"), System.Drawing.Image)
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F9)
        Me.ButtonItem17.Text = "Online-Update"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.BeginGroup = True
        Me.ButtonItem5.Image = CType(resources.GetObject("ButtonItem5.Image"), System.Drawing.Image)
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltF4)
        Me.ButtonItem5.Text = "&Beenden"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.AutoExpandOnClick = True
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.ShowSubItems = False
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem10})
        Me.ButtonItem1.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem1.Text = "&Bearbeiten"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.Image = CType(resources.GetObject("ButtonItem10.Image"), System.Drawing.Image)
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.ButtonItem10.Text = "QR-Code kopieren"
        '
        'ButtonItem20
        '
        Me.ButtonItem20.AutoExpandOnClick = True
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.ShowSubItems = False
        Me.ButtonItem20.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem21, Me.ButtonItem51, Me.ButtonItem25, Me.ButtonItem48, Me.ButtonItem52})
        Me.ButtonItem20.Text = "&Einstellungen"
        '
        'ButtonItem21
        '
        Me.ButtonItem21.AutoCheckOnClick = True
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.Text = "Immer &maximiert starten"
        '
        'ButtonItem51
        '
        Me.ButtonItem51.Name = "ButtonItem51"
        Me.ButtonItem51.Text = "Fenster in &Originalzustand setzen"
        '
        'ButtonItem25
        '
        Me.ButtonItem25.BeginGroup = True
        Me.ButtonItem25.Image = CType(resources.GetObject("ButtonItem25.Image"), System.Drawing.Image)
        Me.ButtonItem25.Name = "ButtonItem25"
        Me.ButtonItem25.Text = "<b>Logo-Modul</b> aktivieren"
        '
        'ButtonItem48
        '
        Me.ButtonItem48.AutoCheckOnClick = True
        Me.ButtonItem48.BeginGroup = True
        Me.ButtonItem48.Name = "ButtonItem48"
        Me.ButtonItem48.Text = "&Pfad <b>nach</b> speichern öffnen"
        '
        'ButtonItem52
        '
        Me.ButtonItem52.AutoCheckOnClick = True
        Me.ButtonItem52.BeginGroup = True
        Me.ButtonItem52.Checked = True
        Me.ButtonItem52.Name = "ButtonItem52"
        Me.ButtonItem52.Text = "&Automatisch auf Updates prüfen"
        '
        'ButtonItem32
        '
        Me.ButtonItem32.Name = "ButtonItem32"
        Me.ButtonItem32.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem47, Me.ButtonItem57, Me.ButtonItem50, Me.ButtonItem49})
        Me.ButtonItem32.Text = "<b>Weitere Funktionen</b>"
        '
        'ButtonItem47
        '
        Me.ButtonItem47.Image = CType(resources.GetObject("ButtonItem47.Image"), System.Drawing.Image)
        Me.ButtonItem47.Name = "ButtonItem47"
        Me.ButtonItem47.Text = "IBAN / BIC Bankdaten"
        '
        'ButtonItem57
        '
        Me.ButtonItem57.Image = CType(resources.GetObject("ButtonItem57.Image"), System.Drawing.Image)
        Me.ButtonItem57.Name = "ButtonItem57"
        Me.ButtonItem57.Text = "GiroCode (EPC-QR-Code)"
        '
        'ButtonItem50
        '
        Me.ButtonItem50.Image = CType(resources.GetObject("ButtonItem50.Image"), System.Drawing.Image)
        Me.ButtonItem50.Name = "ButtonItem50"
        Me.ButtonItem50.Text = "TOTP Code"
        '
        'ButtonItem49
        '
        Me.ButtonItem49.BeginGroup = True
        Me.ButtonItem49.Image = CType(resources.GetObject("ButtonItem49.Image"), System.Drawing.Image)
        Me.ButtonItem49.Name = "ButtonItem49"
        Me.ButtonItem49.Text = "QR-Code programmieren"
        '
        'ButtonItem33
        '
        Me.ButtonItem33.AutoExpandOnClick = True
        Me.ButtonItem33.Name = "ButtonItem33"
        Me.ButtonItem33.ShowSubItems = False
        Me.ButtonItem33.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem34, Me.ButtonItem35, Me.ButtonItem36, Me.ButtonItem37, Me.ButtonItem38, Me.ButtonItem39, Me.ButtonItem40, Me.ButtonItem41, Me.ButtonItem42, Me.ButtonItem43, Me.ButtonItem44, Me.ButtonItem45, Me.ButtonItem46, Me.ButtonItem26})
        Me.ButtonItem33.Text = "Style"
        Me.ButtonItem33.Tooltip = "Style des Programms"
        '
        'ButtonItem34
        '
        Me.ButtonItem34.AutoCheckOnClick = True
        Me.ButtonItem34.Name = "ButtonItem34"
        Me.ButtonItem34.OptionGroup = "Styling"
        Me.ButtonItem34.Text = "Office 2007 Blue"
        '
        'ButtonItem35
        '
        Me.ButtonItem35.AutoCheckOnClick = True
        Me.ButtonItem35.Name = "ButtonItem35"
        Me.ButtonItem35.OptionGroup = "Styling"
        Me.ButtonItem35.Text = "Office 2007 Silver"
        '
        'ButtonItem36
        '
        Me.ButtonItem36.AutoCheckOnClick = True
        Me.ButtonItem36.Name = "ButtonItem36"
        Me.ButtonItem36.OptionGroup = "Styling"
        Me.ButtonItem36.Text = "Office 2007 Black"
        '
        'ButtonItem37
        '
        Me.ButtonItem37.AutoCheckOnClick = True
        Me.ButtonItem37.Name = "ButtonItem37"
        Me.ButtonItem37.OptionGroup = "Styling"
        Me.ButtonItem37.Text = "Office 2007 VistaGlass"
        '
        'ButtonItem38
        '
        Me.ButtonItem38.AutoCheckOnClick = True
        Me.ButtonItem38.Name = "ButtonItem38"
        Me.ButtonItem38.OptionGroup = "Styling"
        Me.ButtonItem38.Text = "Office 2010 Silver"
        '
        'ButtonItem39
        '
        Me.ButtonItem39.AutoCheckOnClick = True
        Me.ButtonItem39.Name = "ButtonItem39"
        Me.ButtonItem39.OptionGroup = "Styling"
        Me.ButtonItem39.Text = "Office 2010 Blue"
        '
        'ButtonItem40
        '
        Me.ButtonItem40.AutoCheckOnClick = True
        Me.ButtonItem40.Name = "ButtonItem40"
        Me.ButtonItem40.OptionGroup = "Styling"
        Me.ButtonItem40.Text = "Office 2010 Black"
        '
        'ButtonItem41
        '
        Me.ButtonItem41.AutoCheckOnClick = True
        Me.ButtonItem41.Name = "ButtonItem41"
        Me.ButtonItem41.OptionGroup = "Styling"
        Me.ButtonItem41.Text = "Windows 7 Blue"
        '
        'ButtonItem42
        '
        Me.ButtonItem42.AutoCheckOnClick = True
        Me.ButtonItem42.Checked = True
        Me.ButtonItem42.Name = "ButtonItem42"
        Me.ButtonItem42.OptionGroup = "Styling"
        Me.ButtonItem42.Text = "Visual Studio 2010 Blue"
        '
        'ButtonItem43
        '
        Me.ButtonItem43.AutoCheckOnClick = True
        Me.ButtonItem43.Name = "ButtonItem43"
        Me.ButtonItem43.OptionGroup = "Styling"
        Me.ButtonItem43.Text = "Office 2013"
        '
        'ButtonItem44
        '
        Me.ButtonItem44.AutoCheckOnClick = True
        Me.ButtonItem44.Name = "ButtonItem44"
        Me.ButtonItem44.OptionGroup = "Styling"
        Me.ButtonItem44.Text = "Visual Studio 2012 Light"
        '
        'ButtonItem45
        '
        Me.ButtonItem45.AutoCheckOnClick = True
        Me.ButtonItem45.Name = "ButtonItem45"
        Me.ButtonItem45.OptionGroup = "Styling"
        Me.ButtonItem45.Text = "Visual Studio 2012 Dark"
        '
        'ButtonItem46
        '
        Me.ButtonItem46.AutoCheckOnClick = True
        Me.ButtonItem46.Name = "ButtonItem46"
        Me.ButtonItem46.OptionGroup = "Styling"
        Me.ButtonItem46.Text = "Office 2014 Mobile"
        '
        'ButtonItem26
        '
        Me.ButtonItem26.AutoCheckOnClick = True
        Me.ButtonItem26.Name = "ButtonItem26"
        Me.ButtonItem26.OptionGroup = "Styling"
        Me.ButtonItem26.Text = "Office 2016"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.AutoExpandOnClick = True
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.ShowSubItems = False
        Me.ButtonItem6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem19, Me.ButtonItem11})
        Me.ButtonItem6.Text = "&Hilfe"
        '
        'ButtonItem19
        '
        Me.ButtonItem19.Image = CType(resources.GetObject("ButtonItem19.Image"), System.Drawing.Image)
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.Text = "&Supportforum"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.BeginGroup = True
        Me.ButtonItem11.Image = CType(resources.GetObject("ButtonItem11.Image"), System.Drawing.Image)
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Text = "&Copyright"
        '
        'ButtonItem30
        '
        Me.ButtonItem30.Image = CType(resources.GetObject("ButtonItem30.Image"), System.Drawing.Image)
        Me.ButtonItem30.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ButtonItem30.Name = "ButtonItem30"
        Me.ButtonItem30.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem30.SymbolSize = 14.0!
        Me.ButtonItem30.Text = "QR-Scanner"
        Me.ButtonItem30.Visible = False
        '
        'ButtonItem24
        '
        Me.ButtonItem24.BeginGroup = True
        Me.ButtonItem24.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.Text = "<b><font color=""#ED1C24"">Ihr Logo im QR-Code?</font></b>"
        '
        'RatingItem1
        '
        Me.RatingItem1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RatingItem1.BeginGroup = True
        Me.RatingItem1.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.RatingItem1.Name = "RatingItem1"
        Me.SuperTooltip1.SetSuperTooltip(Me.RatingItem1, New DevComponents.DotNetBar.SuperTooltipInfo("Bewerten Sie diese Software", "", "Wir würden uns sehr über Ihre Bewertung dieser Software freuen. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vielleicht haben Sie noch" & _
        " ein paar Ideen zur Ergänzung des Produkts oder wollen uns vielleicht einen Feh" & _
        "ler mitteilen?", CType(resources.GetObject("RatingItem1.SuperTooltip"), System.Drawing.Image), Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        '
        'NavigationPane1
        '
        Me.NavigationPane1.AntiAlias = True
        Me.NavigationPane1.AutoScroll = True
        Me.NavigationPane1.CanCollapse = True
        Me.NavigationPane1.Controls.Add(Me.NavigationPanePanel1)
        Me.NavigationPane1.Controls.Add(Me.NavigationPanePanel3)
        Me.NavigationPane1.Controls.Add(Me.NavigationPanePanel8)
        Me.NavigationPane1.Controls.Add(Me.NavigationPanePanel2)
        Me.NavigationPane1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavigationPane1.ItemPaddingBottom = 2
        Me.NavigationPane1.ItemPaddingTop = 2
        Me.NavigationPane1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7, Me.ButtonItem8, Me.ButtonItem9, Me.ButtonItem23})
        Me.NavigationPane1.Location = New System.Drawing.Point(0, 32)
        Me.NavigationPane1.Name = "NavigationPane1"
        Me.NavigationPane1.NavigationBarHeight = 33
        Me.NavigationPane1.Size = New System.Drawing.Size(220, 589)
        Me.NavigationPane1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.NavigationPane1.TabIndex = 10
        Me.NavigationPane1.TitlePanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPane1.TitlePanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPane1.TitlePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.NavigationPane1.TitlePanel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavigationPane1.TitlePanel.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPane1.TitlePanel.Name = "panelTitle"
        Me.NavigationPane1.TitlePanel.Size = New System.Drawing.Size(220, 24)
        Me.NavigationPane1.TitlePanel.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPane1.TitlePanel.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NavigationPane1.TitlePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPane1.TitlePanel.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.NavigationPane1.TitlePanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPane1.TitlePanel.Style.GradientAngle = 90
        Me.NavigationPane1.TitlePanel.Style.MarginLeft = 4
        Me.NavigationPane1.TitlePanel.TabIndex = 0
        Me.NavigationPane1.TitlePanel.Text = "Matrizen"
        '
        'NavigationPanePanel1
        '
        Me.NavigationPanePanel1.AutoScroll = True
        Me.NavigationPanePanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel1.Controls.Add(Me.ComboBoxEx3)
        Me.NavigationPanePanel1.Controls.Add(Me.LabelX4)
        Me.NavigationPanePanel1.Controls.Add(Me.ComboBoxEx2)
        Me.NavigationPanePanel1.Controls.Add(Me.LabelX3)
        Me.NavigationPanePanel1.Controls.Add(Me.ComboBoxEx1)
        Me.NavigationPanePanel1.Controls.Add(Me.LabelX2)
        Me.NavigationPanePanel1.Controls.Add(Me.LabelX1)
        Me.NavigationPanePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel1.Location = New System.Drawing.Point(0, 24)
        Me.NavigationPanePanel1.Name = "NavigationPanePanel1"
        Me.NavigationPanePanel1.ParentItem = Me.ButtonItem7
        Me.NavigationPanePanel1.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.NavigationPanePanel1.Size = New System.Drawing.Size(220, 532)
        Me.NavigationPanePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel1.Style.GradientAngle = 90
        Me.NavigationPanePanel1.TabIndex = 2
        '
        'ComboBoxEx3
        '
        Me.ComboBoxEx3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEx3.DisplayMember = "Text"
        Me.ComboBoxEx3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx3.FormattingEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.ComboBoxEx3, True)
        Me.ComboBoxEx3.ItemHeight = 14
        Me.ComboBoxEx3.Items.AddRange(New Object() {Me.ComboItem8, Me.ComboItem12, Me.ComboItem13, Me.ComboItem14, Me.ComboItem15, Me.ComboItem16})
        Me.ComboBoxEx3.Location = New System.Drawing.Point(136, 149)
        Me.ComboBoxEx3.Name = "ComboBoxEx3"
        Me.ComboBoxEx3.Size = New System.Drawing.Size(67, 20)
        Me.ComboBoxEx3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxEx3.TabIndex = 7
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "128"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "256"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "512"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "1024"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "2048"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "350"
        '
        'LabelX4
        '
        Me.LabelX4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(8, 149)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(52, 16)
        Me.LabelX4.TabIndex = 6
        Me.LabelX4.Text = "Größe:"
        '
        'ComboBoxEx2
        '
        Me.ComboBoxEx2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEx2.DisplayMember = "Text"
        Me.ComboBoxEx2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx2.FormattingEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.ComboBoxEx2, True)
        Me.ComboBoxEx2.ItemHeight = 14
        Me.ComboBoxEx2.Items.AddRange(New Object() {Me.ComboItem9, Me.ComboItem10, Me.ComboItem11})
        Me.ComboBoxEx2.Location = New System.Drawing.Point(136, 114)
        Me.ComboBoxEx2.Name = "ComboBoxEx2"
        Me.ComboBoxEx2.Size = New System.Drawing.Size(67, 20)
        Me.ComboBoxEx2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxEx2.TabIndex = 5
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "0"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "2"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "4"
        '
        'LabelX3
        '
        Me.LabelX3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(8, 113)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(122, 21)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "Freie Zone (Rand):"
        '
        'ComboBoxEx1
        '
        Me.ComboBoxEx1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEx1.DisplayMember = "Text"
        Me.ComboBoxEx1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx1.FormattingEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.ComboBoxEx1, True)
        Me.ComboBoxEx1.ItemHeight = 14
        Me.ComboBoxEx1.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4})
        Me.ComboBoxEx1.Location = New System.Drawing.Point(136, 75)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(67, 20)
        Me.ComboBoxEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxEx1.TabIndex = 3
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "L"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "M"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Q"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "H"
        '
        'LabelX2
        '
        Me.LabelX2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(8, 75)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(122, 18)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "Fehlerkorrektur-Level:"
        '
        'LabelX1
        '
        Me.LabelX1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(8, 8)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(195, 61)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "An dieser Stelle haben Sie die Möglichkeit, Einstellungen an den Matrizen vorzune" & _
    "hmen."
        Me.LabelX1.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX1.WordWrap = True
        '
        'ButtonItem7
        '
        Me.ButtonItem7.Checked = True
        Me.ButtonItem7.Image = CType(resources.GetObject("ButtonItem7.Image"), System.Drawing.Image)
        Me.ButtonItem7.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.OptionGroup = "navBar"
        Me.ButtonItem7.Text = "Matrizen"
        Me.ButtonItem7.Tooltip = "Matrizen"
        '
        'NavigationPanePanel3
        '
        Me.NavigationPanePanel3.AutoScroll = True
        Me.NavigationPanePanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel3.Controls.Add(Me.ButtonX3)
        Me.NavigationPanePanel3.Controls.Add(Me.ButtonX2)
        Me.NavigationPanePanel3.Controls.Add(Me.ButtonX1)
        Me.NavigationPanePanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel3.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanePanel3.Name = "NavigationPanePanel3"
        Me.NavigationPanePanel3.ParentItem = Me.ButtonItem9
        Me.NavigationPanePanel3.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.NavigationPanePanel3.Size = New System.Drawing.Size(220, 556)
        Me.NavigationPanePanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NavigationPanePanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NavigationPanePanel3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel3.Style.GradientAngle = 90
        Me.NavigationPanePanel3.TabIndex = 4
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
