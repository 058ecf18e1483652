<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGiroCode : Inherits DevComponents.DotNetBar.OfficeForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGiroCode))
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.txtBetrag = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtVerwendungszweck = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtEmpfaenger = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBIC = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.txtIBAN = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.txtReferenz = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.txtHinweis = New DevComponents.DotNetBar.Controls.TextBoxX()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(10, 78)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(509, 36)
        Me.LabelX1.TabIndex = 18
        Me.LabelX1.Text = "SEPA Überweisungen mit einem maschinenlesbaren QR-Code erstellen. Diese Art des Q" & _
            "R-Codes nennt sich EPC-QR-Code (European Payments Council). Nicht benötigte Eing" & _
            "abefelder leer lassen."
        Me.LabelX1.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX1.WordWrap = True
        '
        'ReflectionLabel1
        '
        '
        '
        '
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.Location = New System.Drawing.Point(71, 12)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(406, 51)
        Me.ReflectionLabel1.TabIndex = 27
        Me.ReflectionLabel1.Text = "<b><font size=""+6""><font color=""#B02B2C"">GiroCode für Überweisungen</font></font></b" & _
            ">"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'Highlighter1
        '
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'txtBetrag
        '
        '
        '
        '
        Me.txtBetrag.Border.Class = "TextBoxBorder"
        Me.txtBetrag.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBetrag.FocusHighlightEnabled = True
        Me.txtBetrag.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.txtBetrag, True)
        Me.txtBetrag.Location = New System.Drawing.Point(10, 234)
        Me.txtBetrag.Name = "txtBetrag"
        Me.txtBetrag.PreventEnterBeep = True
        Me.txtBetrag.Size = New System.Drawing.Size(197, 29)
        Me.txtBetrag.TabIndex = 4
        Me.txtBetrag.WatermarkText = "Betrag in Euro"
        '
        'txtVerwendungszweck
        '
        '
        '
        '
        Me.txtVerwendungszweck.Border.Class = "TextBoxBorder"
        Me.txtVerwendungszweck.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVerwendungszweck.FocusHighlightEnabled = True
        Me.txtVerwendungszweck.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.txtVerwendungszweck, True)
        Me.txtVerwendungszweck.Location = New System.Drawing.Point(10, 352)
        Me.txtVerwendungszweck.Name = "txtVerwendungszweck"
        Me.txtVerwendungszweck.PreventEnterBeep = True
        Me.txtVerwendungszweck.Size = New System.Drawing.Size(505, 29)
        Me.txtVerwendungszweck.TabIndex = 6
        Me.txtVerwendungszweck.WatermarkText = "Verwendungszweck"
        '
        'txtEmpfaenger
        '
        '
        '
        '
        Me.txtEmpfaenger.Border.Class = "TextBoxBorder"
        Me.txtEmpfaenger.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtEmpfaenger.FocusHighlightEnabled = True
        Me.txtEmpfaenger.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.txtEmpfaenger, True)
        Me.txtEmpfaenger.Location = New System.Drawing.Point(12, 120)
        Me.txtEmpfaenger.Name = "txtEmpfaenger"
        Me.txtEmpfaenger.PreventEnterBeep = True
        Me.txtEmpfaenger.Size = New System.Drawing.Size(505, 29)
        Me.txtEmpfaenger.TabIndex = 1
        Me.txtEmpfaenger.Text = "Name des Empfängers"
        Me.txtEmpfaenger.WatermarkText = "Name des Zahlungsempfängers"
        '
        'txtBIC
        '
        Me.txtBIC.AntiAlias = True
        '
        '
        '
        Me.txtBIC.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtBIC.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBIC.ButtonClear.Visible = True
        Me.txtBIC.FocusHighlightEnabled = True
        Me.txtBIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.txtBIC, True)
        Me.txtBIC.Location = New System.Drawing.Point(322, 184)
        Me.txtBIC.Mask = ">CCCCCCCCCCC"
        Me.txtBIC.Name = "txtBIC"
        Me.txtBIC.Size = New System.Drawing.Size(195, 30)
        Me.txtBIC.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.txtBIC.TabIndex = 3
        Me.txtBIC.Text = ""
        '
        'txtIBAN
        '
        Me.txtIBAN.AntiAlias = True
        '
        '
        '
        Me.txtIBAN.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtIBAN.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtIBAN.ButtonClear.Visible = True
        Me.txtIBAN.FocusHighlightEnabled = True
        Me.txtIBAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.txtIBAN, True)
        Me.txtIBAN.Location = New System.Drawing.Point(12, 184)
        Me.txtIBAN.Mask = ">LL99 9999 9999 9999 9999 99"
        Me.txtIBAN.Name = "txtIBAN"
        Me.txtIBAN.Size = New System.Drawing.Size(304, 30)
        Me.txtIBAN.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.txtIBAN.TabIndex = 2
        Me.txtIBAN.Text = ""
        '
        'txtReferenz
        '
        Me.txtReferenz.AntiAlias = True
        '
        '
        '
        Me.txtReferenz.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtReferenz.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtReferenz.ButtonClear.Visible = True
        Me.txtReferenz.FocusHighlightEnabled = True
        Me.txtReferenz.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.txtReferenz, True)
        Me.txtReferenz.Location = New System.Drawing.Point(10, 302)
        Me.txtReferenz.Mask = ">LL99 9999 9999 9999"
        Me.txtReferenz.Name = "txtReferenz"
        Me.txtReferenz.Size = New System.Drawing.Size(232, 30)
        Me.txtReferenz.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.txtReferenz.TabIndex = 5
        Me.txtReferenz.Text = ""
        '
        'CheckBoxX1
        '
        '
        '
        '
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.Checked = True
        Me.CheckBoxX1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX1.CheckValue = "Y"
        Me.CheckBoxX1.Location = New System.Drawing.Point(10, 466)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(505, 23)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 8
        Me.CheckBoxX1.Text = "Dieses Fenster nach dem Erstellen schließen."
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX13.Location = New System.Drawing.Point(10, 495)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(505, 54)
        Me.ButtonX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX13.TabIndex = 0
        Me.ButtonX13.Text = "QR-Code &generieren"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(326, 166)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(107, 15)
        Me.LabelX3.TabIndex = 29
        Me.LabelX3.Text = "<b>BIC des Empfängers</b>"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(16, 166)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(114, 15)
        Me.LabelX2.TabIndex = 28
        Me.LabelX2.Text = "<b>IBAN des Empfängers</b>"
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(14, 284)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(228, 15)
        Me.LabelX4.TabIndex = 32
        Me.LabelX4.Text = "<b>Referenz (falls nicht vorhanden, leer lassen)</b>"
        '
        'txtHinweis
        '
        '
        '
        '
        Me.txtHinweis.Border.Class = "TextBoxBorder"
        Me.txtHinweis.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtHinweis.FocusHighlightEnabled = True
        Me.txtHinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHinweis.Location = New System.Drawing.Point(10, 402)
        Me.txtHinweis.Name = "txtHinweis"
        Me.txtHinweis.PreventEnterBeep = True
        Me.txtHinweis.Size = New System.Drawing.Size(505, 29)
        Me.txtHinweis.TabIndex = 7
        Me.txtHinweis.WatermarkText = "Hinweis an den Nutzer (max. 70 Zeichen, optional)"
        '
        'frmGiroCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(531, 561)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.txtReferenz)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.ReflectionLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBoxX1)
        Me.Controls.Add(Me.txtBetrag)
        Me.Controls.Add(Me.txtHinweis)
        Me.Controls.Add(Me.txtVerwendungszweck)
        Me.Controls.Add(Me.ButtonX13)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.txtEmpfaenger)
        Me.Controls.Add(Me.txtBIC)
        Me.Controls.Add(Me.txtIBAN)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGiroCode"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GiroCode EPC-QR-Code"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents txtBetrag As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtVerwendungszweck As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtEmpfaenger As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtBIC As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents txtIBAN As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtReferenz As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents txtHinweis As DevComponents.DotNetBar.Controls.TextBoxX
End Class
