<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIBAN
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIBAN))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.MaskedTextBoxAdv1 = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.MaskedTextBoxAdv2 = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtVerwendungszweck = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBetrag = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX()
        Me.comWaehrung = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'PictureBox1
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        'ReflectionLabel1
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.Location = New System.Drawing.Point(73, 12)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(406, 51)
        Me.ReflectionLabel1.TabIndex = 9
        Me.ReflectionLabel1.Text = "<b><font size=""+6""><font color=""#B02B2C"">IBAN und BIC Bankdaten</font></font></b>" &
    ""
        'LabelX1
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 78)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(501, 36)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Geben Sie hier Ihre IBAN und BIC Bankdaten ein, wenn Sie beispielsweise einen QR-" &
    "Code mit einem Spendenaufruf generieren wollen. Der User sieht dann die Überweis" &
    "ungsdaten."
        Me.LabelX1.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX1.WordWrap = True
        'Highlighter1
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        'MaskedTextBoxAdv1
        Me.MaskedTextBoxAdv1.AntiAlias = True
        Me.MaskedTextBoxAdv1.BackgroundStyle.Class = "TextBoxBorder"
        Me.MaskedTextBoxAdv1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaskedTextBoxAdv1.ButtonClear.Visible = True
        Me.MaskedTextBoxAdv1.FocusHighlightEnabled = True
        Me.MaskedTextBoxAdv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.MaskedTextBoxAdv1, True)
        Me.MaskedTextBoxAdv1.Location = New System.Drawing.Point(8, 187)
        Me.MaskedTextBoxAdv1.Mask = ">LL99 9999 9999 9999 9999 99"
        Me.MaskedTextBoxAdv1.Name = "MaskedTextBoxAdv1"
        Me.MaskedTextBoxAdv1.Size = New System.Drawing.Size(304, 30)
        Me.MaskedTextBoxAdv1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.MaskedTextBoxAdv1.TabIndex = 2
        Me.MaskedTextBoxAdv1.Text = ""
        'MaskedTextBoxAdv2
        Me.MaskedTextBoxAdv2.AntiAlias = True
        Me.MaskedTextBoxAdv2.BackgroundStyle.Class = "TextBoxBorder"
        Me.MaskedTextBoxAdv2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaskedTextBoxAdv2.ButtonClear.Visible = True
        Me.MaskedTextBoxAdv2.FocusHighlightEnabled = True
        Me.MaskedTextBoxAdv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.MaskedTextBoxAdv2, True)
        Me.MaskedTextBoxAdv2.Location = New System.Drawing.Point(318, 187)
        Me.MaskedTextBoxAdv2.Mask = ">CCCCCCCCCCC"
        Me.MaskedTextBoxAdv2.Name = "MaskedTextBoxAdv2"
        Me.MaskedTextBoxAdv2.Size = New System.Drawing.Size(195, 30)
        Me.MaskedTextBoxAdv2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.MaskedTextBoxAdv2.TabIndex = 3
        Me.MaskedTextBoxAdv2.Text = ""
        'TextBoxX1
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.FocusHighlightEnabled = True
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX1, True)
        Me.TextBoxX1.Location = New System.Drawing.Point(8, 125)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(505, 29)
        Me.TextBoxX1.TabIndex = 1
        Me.TextBoxX1.WatermarkText = "Kontoinhaber"
        'txtVerwendungszweck
        Me.txtVerwendungszweck.Border.Class = "TextBoxBorder"
        Me.txtVerwendungszweck.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVerwendungszweck.FocusHighlightEnabled = True
        Me.txtVerwendungszweck.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.txtVerwendungszweck, True)
        Me.txtVerwendungszweck.Location = New System.Drawing.Point(7, 237)
        Me.txtVerwendungszweck.Name = "txtVerwendungszweck"
        Me.txtVerwendungszweck.PreventEnterBeep = True
        Me.txtVerwendungszweck.Size = New System.Drawing.Size(505, 29)
        Me.txtVerwendungszweck.TabIndex = 4
        Me.txtVerwendungszweck.WatermarkText = "Verwendungszweck"
        'txtBetrag
        Me.txtBetrag.Border.Class = "TextBoxBorder"
        Me.txtBetrag.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBetrag.FocusHighlightEnabled = True
        Me.txtBetrag.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.txtBetrag, True)
        Me.txtBetrag.Location = New System.Drawing.Point(7, 290)
        Me.txtBetrag.Name = "txtBetrag"
        Me.txtBetrag.PreventEnterBeep = True
        Me.txtBetrag.Size = New System.Drawing.Size(197, 29)
        Me.txtBetrag.TabIndex = 5
        Me.txtBetrag.WatermarkText = "Betrag"
        'LabelX2
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(12, 169)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(27, 15)
        Me.LabelX2.TabIndex = 15
        Me.LabelX2.Text = "<b>IBAN</b>"
        'LabelX3
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(322, 169)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(19, 15)
        Me.LabelX3.TabIndex = 16
        Me.LabelX3.Text = "<b>BIC</b>"
        'ButtonX13
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX13.Location = New System.Drawing.Point(7, 362)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(505, 54)
        Me.ButtonX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX13.TabIndex = 7
        Me.ButtonX13.Text = "QR-Code &generieren"
        'comWaehrung
        Me.comWaehrung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comWaehrung.DisplayMember = "Text"
        Me.comWaehrung.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.comWaehrung.FormattingEnabled = True
        Me.comWaehrung.ItemHeight = 14
        Me.comWaehrung.Location = New System.Drawing.Point(210, 299)
        Me.comWaehrung.Name = "comWaehrung"
        Me.comWaehrung.Size = New System.Drawing.Size(74, 20)
        Me.comWaehrung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.comWaehrung.TabIndex = 6
        Me.comWaehrung.WatermarkText = "Währung"
        'CheckBoxX1
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.Checked = True
        Me.CheckBoxX1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX1.CheckValue = "Y"
        Me.CheckBoxX1.Location = New System.Drawing.Point(7, 333)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(505, 23)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 17
        Me.CheckBoxX1.Text = "Dieses Fenster nach dem Erstellen schließen."
        'frmIBAN
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 426)
        Me.Controls.Add(Me.CheckBoxX1)
        Me.Controls.Add(Me.comWaehrung)
        Me.Controls.Add(Me.txtBetrag)
        Me.Controls.Add(Me.txtVerwendungszweck)
        Me.Controls.Add(Me.ButtonX13)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.MaskedTextBoxAdv2)
        Me.Controls.Add(Me.MaskedTextBoxAdv1)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.ReflectionLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIBAN"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IBAN & BIC Bankdaten"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents MaskedTextBoxAdv1 As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents MaskedTextBoxAdv2 As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtBetrag As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtVerwendungszweck As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents comWaehrung As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
