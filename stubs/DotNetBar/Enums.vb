' Stand-in for the DevComponents DotNetBar UI library, which no registry serves: the enumerations
' and style objects that src/ sets. What the designer sets only for looks is kept as a plain value.
Namespace DevComponents.DotNetBar

    ''' <summary>Ordered as Form1 stores the theme index in My.Settings.Aussehen.</summary>
    Public Enum eStyle
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2007VistaGlass
        Office2010Silver
        Office2010Blue
        Office2010Black
        Windows7Blue
        VisualStudio2010Blue
        Metro
        VisualStudio2012Light
        VisualStudio2012Dark
        OfficeMobile2014
        Office2016
    End Enum

    Public Enum eToastGlowColor
        Blue
    End Enum

    Public Enum eToastPosition
        TopCenter
    End Enum

    Public Enum eAlertPosition
        BottomRight
    End Enum

    Public Enum eDesktopAlertColor
        Orange
    End Enum

    Public Enum eBarType
        Toolbar
        MenuBar
    End Enum

    Public Enum eBorderSide
        None
        Bottom
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    Public Enum eButtonColor
        BlackAndWhite
        BlueOrb
        BlueWithBackground
        Flat
        Orange
        OrangeWithBackground
    End Enum

    Public Enum eButtonStyle
        [Default]
        ImageAndText
    End Enum

    Public Enum eCheckBoxPosition
        Left
        Right
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eColorSchemePart
        None
        BarBackground
        BarDockedBorder
        ItemPressedBackground
        ItemPressedBackground2
        ItemText
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Office2007
        Office2010
        VS2010
        Metro
    End Enum

    Public Enum eImagePosition
        Left
        Top
    End Enum

    Public Enum eItemAlignment
        Near
        Far
    End Enum

    Public Enum eScrollBarAppearance
        [Default]
        ApplicationScroll
    End Enum

    ''' <summary>Each value is the key combination it names.</summary>
    Public Enum eShortcut
        ''' <summary>
        ''' Only these seven key combinations are defined here, whereas DotNetBar's eShortcut names
        ''' many more.
        ''' </summary>
        None = 0
        F2 = Keys.F2
        F9 = Keys.F9
        CtrlC = Keys.Control Or Keys.C
        CtrlN = Keys.Control Or Keys.N
        CtrlP = Keys.Control Or Keys.P
        CtrlS = Keys.Control Or Keys.S
        AltF4 = Keys.Alt Or Keys.F4
    End Enum

    Public Enum eSplitterStyle
        Office2007
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eSuperTabStyle
        OneNote2007
    End Enum

    Public Enum eSymbolSet
        Awesome
        Material
    End Enum

    Public Enum eTabItemColor
        [Default]
        Green
        Lime
        Yellow
    End Enum

    Public Enum eTooltipColor
        Blue
        Gray
        Office2003
        System
        Yellow
    End Enum

    ''' <summary>A colour that may follow a part of the colour scheme.</summary>
    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>The style behind BackgroundStyle and Border.</summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
    End Class

    ''' <summary>The style of panels (Style).</summary>
    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property GradientAngle As Integer
        Public Property MarginLeft As Integer
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Enum eWarningBoxColorScheme
        [Default]
        Green
    End Enum

End Namespace

Namespace DevComponents.DotNetBar.Rendering

    Public Class SuperTabLinearGradientColorTable
        Public Property AdaptiveGradient As Boolean?
    End Class

    Public Class SuperTabColorTable
        Public Property Background As SuperTabLinearGradientColorTable
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    Public Structure MetroColorGeneratorParameters
        Public ReadOnly CanvasColor As Color
        Public ReadOnly BaseColor As Color

        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Structure

End Namespace
