<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVCard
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
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtVorNach = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtStrasse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPLZ = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtWohnort = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtLand = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtTelefon = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMobil = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtEMail = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtWWW = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtFax = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtOrganisation = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBeruf = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtGeburtstag = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(396, 30)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Diese Angaben werden in die vCard übernommen."
        Me.LabelX1.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX1.WordWrap = True
        '
        'txtVorNach
        '
        Me.txtVorNach.Border.Class = "TextBoxBorder"
        Me.txtVorNach.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVorNach.FocusHighlightEnabled = True
        Me.txtVorNach.Location = New System.Drawing.Point(12, 48)
        Me.txtVorNach.Name = "txtVorNach"
        Me.txtVorNach.PreventEnterBeep = True
        Me.txtVorNach.Size = New System.Drawing.Size(396, 20)
        Me.txtVorNach.TabIndex = 1
        Me.txtVorNach.WatermarkText = "Name, Vorname"
        '
        'txtStrasse
        '
        Me.txtStrasse.Border.Class = "TextBoxBorder"
        Me.txtStrasse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtStrasse.FocusHighlightEnabled = True
        Me.txtStrasse.Location = New System.Drawing.Point(12, 74)
        Me.txtStrasse.Name = "txtStrasse"
        Me.txtStrasse.PreventEnterBeep = True
        Me.txtStrasse.Size = New System.Drawing.Size(396, 20)
        Me.txtStrasse.TabIndex = 2
        Me.txtStrasse.WatermarkText = "Straße"
        '
        'txtPLZ
        '
        Me.txtPLZ.Border.Class = "TextBoxBorder"
        Me.txtPLZ.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPLZ.FocusHighlightEnabled = True
        Me.txtPLZ.Location = New System.Drawing.Point(12, 100)
        Me.txtPLZ.Name = "txtPLZ"
        Me.txtPLZ.PreventEnterBeep = True
        Me.txtPLZ.Size = New System.Drawing.Size(396, 20)
        Me.txtPLZ.TabIndex = 3
        Me.txtPLZ.WatermarkText = "PLZ"
        '
        'txtWohnort
        '
        Me.txtWohnort.Border.Class = "TextBoxBorder"
        Me.txtWohnort.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtWohnort.FocusHighlightEnabled = True
        Me.txtWohnort.Location = New System.Drawing.Point(12, 126)
        Me.txtWohnort.Name = "txtWohnort"
        Me.txtWohnort.PreventEnterBeep = True
        Me.txtWohnort.Size = New System.Drawing.Size(396, 20)
        Me.txtWohnort.TabIndex = 4
        Me.txtWohnort.WatermarkText = "Wohnort"
        '
        'txtLand
        '
        Me.txtLand.Border.Class = "TextBoxBorder"
        Me.txtLand.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLand.FocusHighlightEnabled = True
        Me.txtLand.Location = New System.Drawing.Point(12, 152)
        Me.txtLand.Name = "txtLand"
        Me.txtLand.PreventEnterBeep = True
        Me.txtLand.Size = New System.Drawing.Size(396, 20)
        Me.txtLand.TabIndex = 5
        Me.txtLand.WatermarkText = "Land"
        '
        'txtTelefon
        '
        Me.txtTelefon.Border.Class = "TextBoxBorder"
        Me.txtTelefon.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTelefon.FocusHighlightEnabled = True
        Me.txtTelefon.Location = New System.Drawing.Point(12, 178)
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.PreventEnterBeep = True
        Me.txtTelefon.Size = New System.Drawing.Size(396, 20)
        Me.txtTelefon.TabIndex = 6
        Me.txtTelefon.WatermarkText = "Telefon"
        '
        'txtMobil
        '
        Me.txtMobil.Border.Class = "TextBoxBorder"
        Me.txtMobil.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMobil.FocusHighlightEnabled = True
        Me.txtMobil.Location = New System.Drawing.Point(12, 204)
        Me.txtMobil.Name = "txtMobil"
        Me.txtMobil.PreventEnterBeep = True
        Me.txtMobil.Size = New System.Drawing.Size(396, 20)
        Me.txtMobil.TabIndex = 7
        Me.txtMobil.WatermarkText = "Mobil"
        '
        'txtEMail
        '
        Me.txtEMail.Border.Class = "TextBoxBorder"
        Me.txtEMail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtEMail.FocusHighlightEnabled = True
        Me.txtEMail.Location = New System.Drawing.Point(12, 230)
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.PreventEnterBeep = True
        Me.txtEMail.Size = New System.Drawing.Size(396, 20)
        Me.txtEMail.TabIndex = 8
        Me.txtEMail.WatermarkText = "E-Mail"
        '
        'txtWWW
        '
        Me.txtWWW.Border.Class = "TextBoxBorder"
        Me.txtWWW.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtWWW.FocusHighlightEnabled = True
        Me.txtWWW.Location = New System.Drawing.Point(12, 256)
        Me.txtWWW.Name = "txtWWW"
        Me.txtWWW.PreventEnterBeep = True
        Me.txtWWW.Size = New System.Drawing.Size(396, 20)
        Me.txtWWW.TabIndex = 9
        Me.txtWWW.WatermarkText = "Webseite"
        '
        'txtFax
        '
        Me.txtFax.Border.Class = "TextBoxBorder"
        Me.txtFax.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFax.FocusHighlightEnabled = True
        Me.txtFax.Location = New System.Drawing.Point(12, 282)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.PreventEnterBeep = True
        Me.txtFax.Size = New System.Drawing.Size(396, 20)
        Me.txtFax.TabIndex = 10
        Me.txtFax.WatermarkText = "Fax"
        '
        'txtOrganisation
        '
        Me.txtOrganisation.Border.Class = "TextBoxBorder"
        Me.txtOrganisation.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOrganisation.FocusHighlightEnabled = True
        Me.txtOrganisation.Location = New System.Drawing.Point(12, 308)
        Me.txtOrganisation.Name = "txtOrganisation"
        Me.txtOrganisation.PreventEnterBeep = True
        Me.txtOrganisation.Size = New System.Drawing.Size(396, 20)
        Me.txtOrganisation.TabIndex = 11
        Me.txtOrganisation.WatermarkText = "Organisation"
        '
        'txtBeruf
        '
        Me.txtBeruf.Border.Class = "TextBoxBorder"
        Me.txtBeruf.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBeruf.FocusHighlightEnabled = True
        Me.txtBeruf.Location = New System.Drawing.Point(12, 334)
        Me.txtBeruf.Name = "txtBeruf"
        Me.txtBeruf.PreventEnterBeep = True
        Me.txtBeruf.Size = New System.Drawing.Size(396, 20)
        Me.txtBeruf.TabIndex = 12
        Me.txtBeruf.WatermarkText = "Beruf / Titel"
        '
        'txtGeburtstag
        '
        Me.txtGeburtstag.Border.Class = "TextBoxBorder"
        Me.txtGeburtstag.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtGeburtstag.FocusHighlightEnabled = True
        Me.txtGeburtstag.Location = New System.Drawing.Point(12, 360)
        Me.txtGeburtstag.Name = "txtGeburtstag"
        Me.txtGeburtstag.PreventEnterBeep = True
        Me.txtGeburtstag.Size = New System.Drawing.Size(396, 20)
        Me.txtGeburtstag.TabIndex = 13
        Me.txtGeburtstag.WatermarkText = "Geburtstag (TT.MM.JJJJ)"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.AntiAlias = True
        Me.ButtonX1.Location = New System.Drawing.Point(264, 392)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(144, 41)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX1.TabIndex = 14
        Me.ButtonX1.Text = "&Übernehmen"
        '
        'frmVCard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 445)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.txtGeburtstag)
        Me.Controls.Add(Me.txtBeruf)
        Me.Controls.Add(Me.txtOrganisation)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.txtWWW)
        Me.Controls.Add(Me.txtEMail)
        Me.Controls.Add(Me.txtMobil)
        Me.Controls.Add(Me.txtTelefon)
        Me.Controls.Add(Me.txtLand)
        Me.Controls.Add(Me.txtWohnort)
        Me.Controls.Add(Me.txtPLZ)
        Me.Controls.Add(Me.txtStrasse)
        Me.Controls.Add(Me.txtVorNach)
        Me.Controls.Add(Me.LabelX1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVCard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmVCard"
        Me.TitleText = "Weitere vCard-Felder"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtVorNach As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtStrasse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtPLZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtWohnort As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtLand As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtTelefon As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtMobil As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtEMail As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtWWW As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtFax As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtOrganisation As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtBeruf As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtGeburtstag As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
End Class
