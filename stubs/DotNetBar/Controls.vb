' Stand-in for the DevComponents DotNetBar UI library, which no registry serves: its controls, each
' built on the Windows Forms control it resembles. Markup in texts is shown as plain text.
Imports DevComponents.Editors

Namespace DevComponents.DotNetBar

    ''' <summary>A label whose Text keeps its markup and shows it as plain text.</summary>
    Public Class LabelX
        Inherits Control

        Public Property BackgroundStyle As New ElementStyle
        Public Property TextAlignment As StringAlignment = StringAlignment.Near
        Public Property TextLineAlignment As StringAlignment = StringAlignment.Center
        Public Property WordWrap As Boolean
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingTop As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            SetStyle(ControlStyles.Selectable, False)
            BackColor = Color.Transparent
        End Sub

        Public Property FontBold As Boolean
            Get
                Return Font.Bold
            End Get
            Set(value As Boolean)
                Font = New Font(Font, If(value, FontStyle.Bold, FontStyle.Regular))
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using format As New StringFormat With {.Alignment = TextAlignment, .LineAlignment = TextLineAlignment}
                If Not WordWrap Then format.FormatFlags = StringFormatFlags.NoWrap
                Dim area As New RectangleF(PaddingLeft, PaddingTop, Width - PaddingLeft - PaddingRight, Height - PaddingTop - PaddingBottom)
                Using brush As New SolidBrush(ForeColor)
                    e.Graphics.DrawString(Markup.Plain(Text), Font, brush, area, format)
                End Using
            End Using
        End Sub
    End Class

    Public Class ButtonX
        Inherits Button

        Public Property AntiAlias As Boolean
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Symbol As String
        Public Property SymbolSize As Single

        Public Property ImagePosition As eImagePosition
            Get
                Return If(TextImageRelation = TextImageRelation.ImageAboveText, eImagePosition.Top, eImagePosition.Left)
            End Get
            Set(value As eImagePosition)
                TextImageRelation = If(value = eImagePosition.Top, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
            End Set
        End Property

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        Public Sub Pulse()
            Markup.Pulse(Sub(lit) BackColor = If(lit, Color.Orange, SystemColors.Control))
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class ReflectionLabel
        Inherits LabelX
    End Class

    Public Class ReflectionImage
        Inherits PictureBox

        Public Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>A text box with an optional button at its right and a watermark while empty.</summary>
    Public Class TextBoxX
        Inherits TextBox

        Private ReadOnly _button As New Button With {.Dock = DockStyle.Right, .Width = 20, .Visible = False, .Cursor = Cursors.Default}
        Private ReadOnly _watermark As New Label With {.ForeColor = Color.Gray, .AutoSize = True, .Location = New Point(1, 1)}
        Private ReadOnly _tip As New ToolTip

        Public Event ButtonCustomClick As EventHandler

        Public Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New InputButtonSettings
        Public Property DisabledBackColor As Color
        Public Property FocusHighlightEnabled As Boolean
        Public Property PreventEnterBeep As Boolean

        Public Sub New()
            Controls.Add(_button)
            Controls.Add(_watermark)
            AddHandler _button.Click, Sub(s, e) RaiseEvent ButtonCustomClick(Me, e)
            AddHandler _watermark.Click, Sub(s, e) Focus()
            ButtonCustom.Changed = Sub()
                                       _button.Visible = ButtonCustom.Visible
                                       _button.Image = ButtonCustom.Image
                                       _button.Text = If(ButtonCustom.Image Is Nothing, "…", "")
                                       _tip.SetToolTip(_button, ButtonCustom.Tooltip)
                                   End Sub
        End Sub

        Public Property WatermarkText As String
            Get
                Return _watermark.Text
            End Get
            Set(value As String)
                _watermark.Text = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            _watermark.Visible = TextLength = 0
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Class RichTextBoxEx
        Inherits RichTextBox

        Public Property BackgroundStyle As New ElementStyle

        Public Property BackColorRichTextBox As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    ''' <summary>A combo box of ComboItems and plain strings; Text is the chosen item's text.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox

        Public Property Style As eDotNetBarStyle
        Public Property WatermarkText As String

        ''' <summary>Kept as a value: the items draw themselves as plain text.</summary>
        Public Shadows Property DrawMode As DrawMode
    End Class

    ''' <summary>A check box; with the RadioButton style it unchecks its radio-style siblings.</summary>
    Public Class CheckBoxX
        Inherits CheckBox

        Public Property BackgroundStyle As New ElementStyle
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle

        Public Property CheckBoxPosition As eCheckBoxPosition
            Get
                Return If(CheckAlign = ContentAlignment.MiddleRight, eCheckBoxPosition.Right, eCheckBoxPosition.Left)
            End Get
            Set(value As eCheckBoxPosition)
                CheckAlign = If(value = eCheckBoxPosition.Right, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each other In Parent.Controls.OfType(Of CheckBoxX)()
                    If other IsNot Me AndAlso other.CheckBoxStyle = eCheckBoxStyle.RadioButton Then other.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            ' A checked radio-style box stays checked when clicked again.
            Dim keep = CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Checked
            If keep Then AutoCheck = False
            MyBase.OnClick(e)
            If keep Then AutoCheck = True
        End Sub
    End Class

    Public Class MaskedTextBoxAdv
        Inherits MaskedTextBox

        Public Property AntiAlias As Boolean
        Public Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonClear As New InputButtonSettings
        Public Property FocusHighlightEnabled As Boolean
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>An on/off switch; ValueChanged is raised whenever Value changes, by a click or by code.</summary>
    Public Class SwitchButton
        Inherits CheckBox

        Private _on As String = "ON"
        Private _off As String = "OFF"

        Public Event ValueChanged As EventHandler

        Public Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            Appearance = Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
            Text = _off
        End Sub

        Public Property Value As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Public Property OnText As String
            Get
                Return _on
            End Get
            Set(value As String)
                _on = value
                Text = If(Checked, _on, _off)
            End Set
        End Property

        Public Property OffText As String
            Get
                Return _off
            End Get
            Set(value As String)
                _off = value
                Text = If(Checked, _on, _off)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            Text = If(Checked, _on, _off)
            MyBase.OnCheckedChanged(e)
            RaiseEvent ValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>A small clickable symbol, drawn as a dot of its colour.</summary>
    Public Class SymbolBox
        Inherits Control

        Public Property BackgroundStyle As New ElementStyle
        Public Property Symbol As String
        Public Property SymbolColor As Color = Color.Black

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using brush As New SolidBrush(SymbolColor)
                e.Graphics.FillEllipse(brush, 1, 1, Width - 3, Height - 3)
            End Using
        End Sub
    End Class

    ''' <summary>A bar with an image, a text and an options link that raises OptionsClick.</summary>
    Public Class WarningBox
        Inherits Panel

        Private ReadOnly _picture As New PictureBox With {.Dock = DockStyle.Left, .Width = 24, .SizeMode = PictureBoxSizeMode.CenterImage}
        Private ReadOnly _label As New LabelX With {.Dock = DockStyle.Fill}
        Private ReadOnly _link As New LinkLabel With {.Dock = DockStyle.Right, .AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft}

        Public Event OptionsClick As EventHandler

        Public Property CloseButtonVisible As Boolean
        Public Property ColorScheme As eWarningBoxColorScheme

        Public Sub New()
            Controls.Add(_label)
            Controls.Add(_link)
            Controls.Add(_picture)
            AddHandler _link.LinkClicked, Sub(s, e) RaiseEvent OptionsClick(Me, e)
        End Sub

        Public Property Image As Image
            Get
                Return _picture.Image
            End Get
            Set(value As Image)
                _picture.Image = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return _label.Text
            End Get
            Set(value As String)
                _label.Text = value
            End Set
        End Property

        Public Property OptionsText As String
            Get
                Return _link.Text
            End Get
            Set(value As String)
                _link.Text = value
            End Set
        End Property

        Public Property WordWrap As Boolean
            Get
                Return _label.WordWrap
            End Get
            Set(value As Boolean)
                _label.WordWrap = value
            End Set
        End Property
    End Class

    ''' <summary>Five stars; a click on one sets RatingValue and raises RatingChanged.</summary>
    Public Class RatingStar
        Inherits Control

        Private _rating As Integer

        Public Event RatingChanged As EventHandler

        Public Property BackgroundStyle As New ElementStyle
        Public Property TextColor As Color

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property RatingValue As Integer
            Get
                Return _rating
            End Get
            Set(value As Integer)
                _rating = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            RatingValue = Math.Min(5, e.X * 5 \ Math.Max(1, Width) + 1)
            RaiseEvent RatingChanged(Me, e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, New String("★"c, _rating) & New String("☆"c, 5 - _rating), Font, ClientRectangle, Color.Goldenrod)
        End Sub
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar

        Public Property BackgroundStyle As New ElementStyle
    End Class

End Namespace

Namespace DevComponents.DotNetBar.ColorPickers

    ''' <summary>A palette of colour swatches; a click on one sets SelectedColor.</summary>
    Public Class ColorCombControl
        Inherits Control

        Private Shared ReadOnly Palette As Color() = {Color.Black, Color.White, Color.Gray, Color.Silver, Color.Maroon, Color.Red,
            Color.Olive, Color.Yellow, Color.Green, Color.Lime, Color.Teal, Color.Aqua, Color.Navy, Color.Blue, Color.Purple, Color.Fuchsia}
        Private Const Columns As Integer = 8
        Private _selected As Color = Color.Empty

        Public Event SelectedColorChanged As EventHandler

        Public Property SelectedColor As Color
            Get
                Return _selected
            End Get
            Set(value As Color)
                _selected = value
                Invalidate()
                RaiseEvent SelectedColorChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Function Swatch(i As Integer) As Rectangle
            Dim w = Width \ Columns, h = Height \ (Palette.Length \ Columns)
            Return New Rectangle((i Mod Columns) * w, (i \ Columns) * h, w, h)
        End Function

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For i = 0 To Palette.Length - 1
                If Swatch(i).Contains(e.Location) Then SelectedColor = Palette(i)
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For i = 0 To Palette.Length - 1
                Dim r = Swatch(i)
                Using brush As New SolidBrush(Palette(i))
                    e.Graphics.FillRectangle(brush, r)
                End Using
                e.Graphics.DrawRectangle(If(Palette(i) = _selected, Pens.Orange, Pens.DarkGray), r.X, r.Y, r.Width - 1, r.Height - 1)
            Next
        End Sub
    End Class

End Namespace
