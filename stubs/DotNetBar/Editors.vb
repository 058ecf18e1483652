' Stand-in for the DevComponents DotNetBar UI library, which no registry serves: its input editors.
Namespace DevComponents.Editors

    Public Class ComboItem
        Public Property Text As String = ""

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>The settings of a button inside an input control; tells its control of each change.</summary>
    Public Class InputButtonSettings
        Private _visible As Boolean
        Private _image As Image
        Friend Changed As Action = Sub()
                                   End Sub

        Public Property Symbol As String
        Public Property SymbolSet As DotNetBar.eSymbolSet
        Public Property Tooltip As String
        Public Property Shortcut As DotNetBar.eShortcut

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Changed()
            End Set
        End Property
    End Class

    Public Class InputControlColors
    End Class

    ''' <summary>An integer field; Value and Text stay in step.</summary>
    Public Class IntegerInput
        Inherits NumericUpDown

        Public Property BackgroundStyle As New DotNetBar.ElementStyle
        ''' <summary>
        ''' The Changed action of these settings is never set in this stub, so making the button
        ''' visible or giving it an image shows nothing, unlike DotNetBar's IntegerInput, which then
        ''' shows its free-text button.
        ''' </summary>
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings

        Public Sub New()
            Minimum = Integer.MinValue
            Maximum = Integer.MaxValue
        End Sub

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(value As Integer)
                MyBase.Value = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Value.ToString()
            End Get
            Set(value As String)
                Dim number As Integer
                If Integer.TryParse(value, number) Then MyBase.Value = number
                MyBase.Text = value
            End Set
        End Property

        Public Property ShowUpDown As Boolean
            Get
                Return Controls(0).Visible
            End Get
            Set(value As Boolean)
                Controls(0).Visible = value
            End Set
        End Property
    End Class

    Public Enum eDateTimePickerFormat
        [Long]
        [Short]
        Custom
    End Enum

End Namespace

Namespace DevComponents.Editors.DateTimeAdv

    ''' <summary>A date or time field; Text = "" clears what is shown and keeps Value.</summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements System.ComponentModel.ISupportInitialize

        Private _format As eDateTimePickerFormat = eDateTimePickerFormat.Short
        Private _customFormat As String
        Private _blank As Boolean

        Public Property BackgroundStyle As New DotNetBar.ElementStyle

        Public Shadows Property Format As eDateTimePickerFormat
            Get
                Return _format
            End Get
            Set(value As eDateTimePickerFormat)
                _format = value
                ShowValue()
            End Set
        End Property

        Public Shadows Property CustomFormat As String
            Get
                Return _customFormat
            End Get
            Set(value As String)
                _customFormat = value
                ShowValue()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(_blank, "", MyBase.Text)
            End Get
            Set(value As String)
                _blank = String.IsNullOrEmpty(value)
                If Not _blank Then MyBase.Text = value
                ShowValue()
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            _blank = False
            ShowValue()
            MyBase.OnValueChanged(e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private Sub ShowValue()
            If _blank OrElse _format = eDateTimePickerFormat.Custom Then
                MyBase.CustomFormat = If(_blank, " ", _customFormat)
                MyBase.Format = DateTimePickerFormat.Custom
            Else
                MyBase.Format = If(_format = eDateTimePickerFormat.Long, DateTimePickerFormat.Long, DateTimePickerFormat.Short)
            End If
        End Sub
    End Class

End Namespace
