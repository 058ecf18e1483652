' Stand-in for the QrCode.Net library (Gma.QrCodeNet.Encoding), which no registry serves.
' It holds only the members that src/ uses and hands the encoding to the QRCoder package.
Imports System.Collections
Imports System.Drawing
Imports System.Windows.Forms
Imports QRCoder

Namespace Gma.QrCodeNet.Encoding

    Public Enum ErrorCorrectionLevel
        L
        M
        Q
        H
    End Enum

End Namespace

Namespace Gma.QrCodeNet.Encoding.Windows.Render

    Public Enum QuietZoneModules
        Zero = 0
        Two = 2
        Four = 4
    End Enum

End Namespace

Namespace Gma.QrCodeNet.Encoding.Windows.Forms

    ''' <summary>
    ''' A PictureBox that draws its Text as a QR code over its whole size.
    ''' </summary>
    Public Class QrCodeImgControl
        Inherits PictureBox

        Private _level As ErrorCorrectionLevel = ErrorCorrectionLevel.M
        Private _quietZone As Render.QuietZoneModules = Render.QuietZoneModules.Two
        Private _dark As Brush = Brushes.Black
        Private _light As Brush = Brushes.White
        Private _drawn As Image

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                UnFreeze()
            End Set
        End Property

        Public Property ErrorCorrectLevel As ErrorCorrectionLevel
            Get
                Return _level
            End Get
            Set(value As ErrorCorrectionLevel)
                _level = value
                UnFreeze()
            End Set
        End Property

        Public Property QuietZoneModule As Render.QuietZoneModules
            Get
                Return _quietZone
            End Get
            Set(value As Render.QuietZoneModules)
                _quietZone = value
                UnFreeze()
            End Set
        End Property

        Public Property DarkBrush As Brush
            Get
                Return _dark
            End Get
            Set(value As Brush)
                _dark = value
                UnFreeze()
            End Set
        End Property

        Public Property LightBrush As Brush
            Get
                Return _light
            End Get
            Set(value As Brush)
                _light = value
                UnFreeze()
            End Set
        End Property

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            UnFreeze()
        End Sub

        ''' <summary>
        ''' Encodes Text anew and draws it as Image at the control's size.
        ''' </summary>
        Public Sub UnFreeze()
            If Width < 1 OrElse Height < 1 Then Return
            Dim level = CType([Enum].Parse(GetType(QRCodeGenerator.ECCLevel), _level.ToString()), QRCodeGenerator.ECCLevel)
            Dim modules As List(Of BitArray)
            Using generator As New QRCodeGenerator()
                modules = generator.CreateQrCode(If(Text, ""), level).ModuleMatrix
            End Using
            ' QRCoder's matrix carries a quiet zone of four modules on each side.
            Dim skip As Integer = 4 - CInt(_quietZone)
            Dim count As Integer = modules.Count - 2 * skip
            Dim cell As Integer = Math.Max(1, Math.Min(Width, Height) \ count)
            Dim left As Integer = (Width - cell * count) \ 2
            Dim top As Integer = (Height - cell * count) \ 2
            Dim bmp As New Bitmap(Width, Height)
            Using g = Graphics.FromImage(bmp)
                g.FillRectangle(_light, 0, 0, Width, Height)
                For y = 0 To count - 1
                    For x = 0 To count - 1
                        If modules(y + skip)(x + skip) Then g.FillRectangle(_dark, left + x * cell, top + y * cell, cell, cell)
                    Next
                Next
            End Using
            ' Only the images drawn here are disposed; one set from outside stays its owner's.
            Dim old = If(Image Is _drawn, _drawn, Nothing)
            _drawn = bmp
            Image = bmp
            If old IsNot Nothing Then old.Dispose()
        End Sub

    End Class

End Namespace
