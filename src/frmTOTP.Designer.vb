<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTOTP
    Inherits DevComponents.DotNetBar.OfficeForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTOTP))
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txtTOTPsecret = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtTOTPmail = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txtTOTPissuer = New DevComponents.DotNetBar.Controls.TextBoxX()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonX3.AntiAlias = True
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX3.Location = New System.Drawing.Point(12, 289)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(144, 41)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX3.TabIndex = 0
        Me.ButtonX3.Text = "&Abbrechen"
        Me.ButtonX3.TextColor = System.Drawing.Color.Black
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX1.AntiAlias = True
        Me.ButtonX1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonX1.Location = New System.Drawing.Point(373, 289)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(144, 41)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX1.TabIndex = 4
        Me.ButtonX1.Text = "QR-Code &generieren"
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.Checked = True
        Me.CheckBoxX1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX1.CheckValue = "Y"
        Me.CheckBoxX1.Location = New System.Drawing.Point(12, 254)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(298, 23)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CheckBoxX1.TabIndex = 4
        Me.CheckBoxX1.Text = "Dieses Fenster nach dem Erstellen schließen."
        '
        'txtTOTPsecret
        '
        '
        '
        '
        Me.txtTOTPsecret.Border.Class = "TextBoxBorder"
        Me.txtTOTPsecret.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTOTPsecret.FocusHighlightEnabled = True
        Me.txtTOTPsecret.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTOTPsecret.Location = New System.Drawing.Point(12, 166)
        Me.txtTOTPsecret.Name = "txtTOTPsecret"
        Me.txtTOTPsecret.PreventEnterBeep = True
        Me.txtTOTPsecret.Size = New System.Drawing.Size(505, 29)
        Me.txtTOTPsecret.TabIndex = 2
        Me.txtTOTPsecret.UseSystemPasswordChar = True
        Me.txtTOTPsecret.WatermarkText = "Sicherheitsschlüssel"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 78)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(501, 36)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Hier haben Sie die Möglichkeit, einen QR-Code für sog. Time-based One-time Passwo" &
    "rd (TOTP) zu generieren. Geben Sie dazu die E-Mail-Adresse und den statischen Si" &
    "cherheitsschlüssel ein."
        Me.LabelX1.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX1.WordWrap = True
        '
        'ReflectionLabel1
        '
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.Location = New System.Drawing.Point(73, 12)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(406, 51)
        Me.ReflectionLabel1.TabIndex = 21
        Me.ReflectionLabel1.Text = "<b><font size=""+6""><font color=""#B02B2C"">TOTP-Code</font></font></b>"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'txtTOTPmail
        '
        '
        '
        '
        Me.txtTOTPmail.Border.Class = "TextBoxBorder"
        Me.txtTOTPmail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTOTPmail.FocusHighlightEnabled = True
        Me.txtTOTPmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTOTPmail.Location = New System.Drawing.Point(12, 120)
        Me.txtTOTPmail.Name = "txtTOTPmail"
        Me.txtTOTPmail.PreventEnterBeep = True
        Me.txtTOTPmail.Size = New System.Drawing.Size(505, 29)
        Me.txtTOTPmail.TabIndex = 1
        Me.txtTOTPmail.WatermarkText = "E-Mail Adresse"
        '
        'CheckBoxX2
        '
        Me.CheckBoxX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX2.CheckBoxPosition = DevComponents.DotNetBar.eCheckBoxPosition.Right
        Me.CheckBoxX2.Location = New System.Drawing.Point(373, 254)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(144, 23)
        Me.CheckBoxX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CheckBoxX2.TabIndex = 5
        Me.CheckBoxX2.Text = "Schlüssel sichtbar"
        '
        'txtTOTPissuer
        '
        '
        '
        '
        Me.txtTOTPissuer.Border.Class = "TextBoxBorder"
        Me.txtTOTPissuer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTOTPissuer.FocusHighlightEnabled = True
        Me.txtTOTPissuer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTOTPissuer.Location = New System.Drawing.Point(12, 210)
        Me.txtTOTPissuer.Name = "txtTOTPissuer"
        Me.txtTOTPissuer.PreventEnterBeep = True
        Me.txtTOTPissuer.Size = New System.Drawing.Size(505, 29)
        Me.txtTOTPissuer.TabIndex = 3
        Me.txtTOTPissuer.WatermarkText = "Herausgeber"
        '
        'frmTOTP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(531, 342)
        Me.Controls.Add(Me.txtTOTPissuer)
        Me.Controls.Add(Me.CheckBoxX2)
        Me.Controls.Add(Me.txtTOTPmail)
        Me.Controls.Add(Me.CheckBoxX1)
        Me.Controls.Add(Me.txtTOTPsecret)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.ReflectionLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.ButtonX1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTOTP"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmTOTP"
        Me.TitleText = "TOTP Code generieren"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtTOTPsecret As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtTOTPmail As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtTOTPissuer As DevComponents.DotNetBar.Controls.TextBoxX
End Class
