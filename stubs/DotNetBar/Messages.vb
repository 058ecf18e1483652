' Stand-in for the DevComponents DotNetBar UI library, which no registry serves: toasts, the desktop
' alert, the message box, the style manager, tooltips and the focus highlighter.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    ''' <summary>A small message over a control that closes itself after its time.</summary>
    Public Class ToastNotification

        ''' <summary>Shared by every later toast until it is set again.</summary>
        Public Shared Property ToastBackColor As Color = Color.DodgerBlue

        Public Shared Sub Show(parent As Control, message As String, image As Image, timeoutMilliseconds As Integer,
                               glowColor As eToastGlowColor, position As eToastPosition)
            ' The glowColor and position arguments are ignored, so the toast always sits centred,
            ' 40 pixels from the top, in ToastBackColor, unlike DotNetBar, which places it by
            ' position and draws the glow.
            Dim toast As New Label With {.Text = Markup.Plain(message), .Image = image, .ImageAlign = ContentAlignment.MiddleLeft,
                .TextAlign = ContentAlignment.MiddleCenter, .BackColor = ToastBackColor, .ForeColor = Color.White,
                .AutoSize = False, .Size = New Size(Math.Min(420, parent.ClientSize.Width), 90)}
            toast.Location = New Point((parent.ClientSize.Width - toast.Width) \ 2, 40)
            parent.Controls.Add(toast)
            toast.BringToFront()
            CloseAfter(toast, timeoutMilliseconds)
        End Sub

        Friend Shared Sub CloseAfter(shown As Control, milliseconds As Integer)
            Dim t As New Timer With {.Interval = Math.Max(1, milliseconds)}
            AddHandler t.Tick, Sub()
                                   t.Dispose()
                                   shown.Dispose()
                               End Sub
            t.Start()
        End Sub
    End Class

    ''' <summary>A small message in the corner of the screen that closes itself after its time.</summary>
    Public Class DesktopAlert
        Public Shared Property AlertPosition As eAlertPosition
        Public Shared Property AlertColor As eDesktopAlertColor
        ''' <summary>Seconds.</summary>
        Public Shared Property AutoCloseTimeOut As Integer = 5
        Public Shared Property TextMarkupEnabled As Boolean

        Public Shared Sub Show(message As String, image As Image)
            ' AlertPosition and AlertColor are never read, so every alert is orange at the bottom
            ' right of the primary screen, unlike DotNetBar, which follows both settings.
            Dim alert As New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .TopMost = True,
                .StartPosition = FormStartPosition.Manual, .Size = New Size(320, 90), .BackColor = Color.Orange, .Text = "DesktopAlert"}
            alert.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = Markup.Plain(message), .Image = image,
                .ImageAlign = ContentAlignment.MiddleLeft, .TextAlign = ContentAlignment.MiddleCenter})
            Dim area = Screen.PrimaryScreen.WorkingArea
            alert.Location = New Point(area.Right - alert.Width, area.Bottom - alert.Height)
            alert.Show()
            ToastNotification.CloseAfter(alert, AutoCloseTimeOut * 1000)
        End Sub
    End Class

    ''' <summary>A modal message box; its text may hold markup.</summary>
    Public Class MessageBoxEx
        Public Shared Property EnableGlass As Boolean

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            ' Markup is stripped to plain text and EnableGlass is ignored, unlike DotNetBar's
            ' MessageBoxEx, which draws the text markup.
            Return MessageBox.Show(Markup.Plain(text), caption, buttons, icon)
        End Function
    End Class

    ''' <summary>Keeps the style of the application and gives the open forms one colour for it.</summary>
    Public Class StyleManager
        Inherits Component

        Friend Shared Current As eStyle = eStyle.VisualStudio2010Blue

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters

        Public Property ManagerStyle As eStyle
            Get
                Return Current
            End Get
            Set(value As eStyle)
                Current = value
                For Each open In Application.OpenForms.OfType(Of OfficeForm)().ToList()
                    ' Only the BackColor of open OfficeForms changes here, taken from a fixed
                    ' table, and MetroColorParameters is never read, unlike DotNetBar, which
                    ' restyles all its controls.
                    open.BackColor = ColorOf(value)
                Next
            End Set
        End Property

        Friend Shared Function ColorOf(style As eStyle) As Color
            Dim colours As Color() = {Color.LightSteelBlue, Color.Gainsboro, Color.DimGray, Color.LightCyan, Color.Silver, Color.LightBlue,
                Color.Gray, Color.AliceBlue, Color.Lavender, Color.WhiteSmoke, Color.GhostWhite, Color.DarkSlateGray, Color.Honeydew, Color.White}
            Return colours(Math.Max(0, Math.Min(colours.Length - 1, CInt(style))))
        End Function
    End Class

    Public Class SuperTooltipInfo
        Public ReadOnly Property HeaderText As String
        Public ReadOnly Property FooterText As String
        Public ReadOnly Property BodyText As String

        Public Sub New(headerText As String, footerText As String, bodyText As String, bodyImage As Image, footerImage As Image,
                       color As eTooltipColor, Optional customSize As Boolean = False, Optional showFooter As Boolean = False,
                       Optional size As Size = Nothing)
            Me.HeaderText = headerText
            Me.FooterText = footerText
            Me.BodyText = bodyText
        End Sub

        Friend ReadOnly Property Plain As String
            Get
                Return String.Join(vbCrLf, {HeaderText, Markup.Plain(BodyText), FooterText}.Where(Function(t) Not String.IsNullOrEmpty(t)))
            End Get
        End Property
    End Class

    ''' <summary>Shows each SuperTooltipInfo as a plain tooltip.</summary>
    Public Class SuperTooltip
        Inherits Component

        Private ReadOnly _tip As New ToolTip

        Public Property DefaultTooltipSettings As SuperTooltipInfo
        Public Property LicenseKey As String

        Public Sub SetSuperTooltip(target As Object, info As SuperTooltipInfo)
            If TypeOf target Is BaseItem Then
                CType(target, BaseItem).ToolItem.ToolTipText = info.Plain
            Else
                _tip.SetToolTip(CType(target, Control), info.Plain)
            End If
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Validator

    ''' <summary>Gives a control a highlight colour while it has the focus.</summary>
    Public Class Highlighter
        Inherits Component

        Public Property ContainerControl As Control
        Public Property LicenseKey As String

        Public Sub SetHighlightOnFocus(target As Control, highlight As Boolean)
            If Not highlight Then Return
            Dim normal = target.BackColor
            AddHandler target.Enter, Sub() target.BackColor = Color.LightYellow
            AddHandler target.Leave, Sub() target.BackColor = normal
        End Sub
    End Class

End Namespace
