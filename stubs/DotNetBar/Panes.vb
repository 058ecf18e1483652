' Stand-in for the DevComponents DotNetBar UI library, which no registry serves: the form, panels,
' navigation panes, splitters and tab controls, built on Windows Forms.
Imports System.ComponentModel
Imports System.IO
Imports System.Xml.Linq

Namespace DevComponents.DotNetBar

    Public Class OfficeForm
        Inherits Form

        ''' <summary>
        ''' EnableGlass is only stored here and changes nothing, unlike DotNetBar's OfficeForm,
        ''' where it lets the form use the Windows glass frame.
        ''' </summary>
        Public Property EnableGlass As Boolean

        Public Property TitleText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            BackColor = StyleManager.ColorOf(StyleManager.Current)
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class PanelEx
        Inherits Panel

        ''' <summary>
        ''' These colours, the scheme style and Style are only stored, and painting ignores them,
        ''' unlike DotNetBar's PanelEx, which draws its background and border from its Style.
        ''' </summary>
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ItemStyle

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Markup.Plain(Text), Font, ClientRectangle, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End Sub
    End Class

    Public Class NavigationPanePanel
        Inherits PanelEx

        Public Property ParentItem As BaseItem
        Public Property ScrollBarAppearance As eScrollBarAppearance
    End Class

    ''' <summary>
    ''' A title, the panels and a column of buttons; each button shows the panel whose ParentItem it is.
    ''' </summary>
    Public Class NavigationPane
        Inherits Panel

        Private ReadOnly _buttons As New ToolStrip With {.Dock = DockStyle.Bottom, .GripStyle = ToolStripGripStyle.Hidden,
            .LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow, .CanOverflow = False}

        Public ReadOnly Property TitlePanel As New PanelEx With {.Dock = DockStyle.Top, .Height = 24}
        Public ReadOnly Property Items As New SubItemsCollection
        ''' <summary>
        ''' AntiAlias and CanCollapse are only stored here, whereas in DotNetBar AntiAlias smooths
        ''' the pane's drawing and CanCollapse lets the user collapse the pane to a narrow strip.
        ''' </summary>
        Public Property AntiAlias As Boolean
        Public Property CanCollapse As Boolean
        Public Property ItemPaddingBottom As Integer
        Public Property ItemPaddingTop As Integer
        Public Property NavigationBarHeight As Integer
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            Controls.Add(TitlePanel)
            Controls.Add(_buttons)
            Items.Changed = Sub()
                                Items.Fill(_buttons.Items)
                                For Each item In Items
                                    Dim shown = item
                                    item.BeforeClick = Sub() ShowPanelOf(shown)
                                Next
                            End Sub
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            ' In front of the title and the buttons, so the panel fills the space they leave.
            If TypeOf e.Control Is NavigationPanePanel Then e.Control.BringToFront()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            RecalcLayout()
        End Sub

        Private ReadOnly Property Selected As ButtonItem
            Get
                Return If(Items.OfType(Of ButtonItem)().FirstOrDefault(Function(b) b.Checked), Items.OfType(Of ButtonItem)().FirstOrDefault())
            End Get
        End Property

        Private Sub ShowPanelOf(item As BaseItem)
            For Each button In Items.OfType(Of ButtonItem)()
                button.Checked = button Is item
            Next
            For Each panel In Controls.OfType(Of NavigationPanePanel)()
                panel.Visible = panel.ParentItem IsNot Nothing AndAlso panel.ParentItem Is item
            Next
            TitlePanel.Text = item.Text
        End Sub

        Public Sub RecalcLayout()
            If Selected IsNot Nothing Then ShowPanelOf(Selected)
        End Sub

        ''' <summary>Writes the selected button and the order and visibility of the buttons.</summary>
        Public Sub SaveLayout(fileName As String)
            Dim layout As New XElement("NavigationPane", New XAttribute("selected", If(Selected?.Name, "")),
                Items.Select(Function(i) New XElement("Item", New XAttribute("name", i.Name), New XAttribute("visible", i.Visible))))
            layout.Save(fileName)
        End Sub

        ''' <summary>Reads a layout written by SaveLayout; a missing file leaves the layout as it is.</summary>
        Public Sub LoadLayout(fileName As String)
            If Not File.Exists(fileName) Then Return
            Dim layout = XElement.Load(fileName)
            Dim ordered As New List(Of BaseItem)
            For Each entry In layout.Elements("Item")
                Dim item = Items.FirstOrDefault(Function(i) i.Name = CStr(entry.Attribute("name")))
                If item Is Nothing Then Continue For
                item.Visible = CBool(entry.Attribute("visible"))
                ordered.Add(item)
            Next
            ordered.AddRange(Items.Except(ordered).ToList())
            Items.Clear()
            Items.AddRange(ordered.ToArray())
            Dim chosen = Items.FirstOrDefault(Function(i) i.Name = CStr(layout.Attribute("selected")))
            If chosen IsNot Nothing Then ShowPanelOf(chosen)
        End Sub
    End Class

    Public Class ExpandableSplitter
        Inherits Splitter

        ''' <summary>
        ''' None of these colour properties reaches the drawing, so the stub paints as a plain
        ''' Windows Forms Splitter, whereas DotNetBar's ExpandableSplitter draws its gradient, grip
        ''' and expand button in them, with hot colours while the mouse is over it.
        ''' </summary>
        Public Property BackColor2 As Color
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property ExpandFillColor As Color
        Public Property ExpandFillColorSchemePart As eColorSchemePart
        Public Property ExpandLineColor As Color
        Public Property ExpandLineColorSchemePart As eColorSchemePart
        Public Property GripDarkColor As Color
        Public Property GripDarkColorSchemePart As eColorSchemePart
        Public Property GripLightColor As Color
        Public Property GripLightColorSchemePart As eColorSchemePart
        Public Property HotBackColor As Color
        Public Property HotBackColor2 As Color
        Public Property HotBackColor2SchemePart As eColorSchemePart
        Public Property HotBackColorSchemePart As eColorSchemePart
        Public Property HotExpandFillColor As Color
        Public Property HotExpandFillColorSchemePart As eColorSchemePart
        Public Property HotExpandLineColor As Color
        Public Property HotExpandLineColorSchemePart As eColorSchemePart
        Public Property HotGripDarkColor As Color
        Public Property HotGripDarkColorSchemePart As eColorSchemePart
        Public Property HotGripLightColor As Color
        Public Property HotGripLightColorSchemePart As eColorSchemePart
        Public Property Style As eSplitterStyle

        Private _collapsed As Control

        ''' <summary>A double click collapses the control that the splitter sizes, or expands it again.</summary>
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            If _collapsed IsNot Nothing Then
                _collapsed.Visible = True
                _collapsed = Nothing
            Else
                _collapsed = Parent.Controls.Cast(Of Control)().FirstOrDefault(Function(c) c IsNot Me AndAlso c.Visible AndAlso
                    c.Dock = Dock AndAlso If(Dock = DockStyle.Left, c.Right = Left, c.Left = Right))
                If _collapsed IsNot Nothing Then _collapsed.Visible = False
            End If
        End Sub
    End Class

    Public Class SuperTabItem
        Inherits BaseItem

        Private _attached As SuperTabControlPanel

        Public Property GlobalItem As Boolean
        Public Property PredefinedColor As eTabItemColor

        Public Property AttachedControl As SuperTabControlPanel
            Get
                Return _attached
            End Get
            Set(value As SuperTabControlPanel)
                _attached = value
                If value IsNot Nothing Then value.Text = Text
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                If _attached IsNot Nothing Then _attached.Text = value
            End Set
        End Property
    End Class

    Public Class SuperTabControlPanel
        Inherits TabPage

        Public Property TabItem As SuperTabItem
    End Class

    Public Class SuperTabControlBox
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
        Public Property Name As String
        Public ReadOnly Property SubItems As New SubItemsCollection
    End Class

    ''' <summary>Tabs that switch their panels, in the order of Tabs.</summary>
    Public Class SuperTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public ReadOnly Property Tabs As New SubItemsCollection
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font
        Public Property TabStripColor As Rendering.SuperTabColorTable
        Public Property TabStyle As eSuperTabStyle

        ''' <summary>Kept as a value: the tab strip has the system's colours.</summary>
        Public Shadows Property BackColor As Color

        Public Property SelectedTabIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim selected = SelectedIndex
            For Each page As SuperTabItem In Tabs.OfType(Of SuperTabItem)()
                If page.AttachedControl IsNot Nothing Then TabPages.Remove(page.AttachedControl)
            Next
            For Each page As SuperTabItem In Tabs.OfType(Of SuperTabItem)()
                If page.AttachedControl IsNot Nothing Then TabPages.Add(page.AttachedControl)
            Next
            SelectedIndex = Math.Max(0, selected)
        End Sub
    End Class

End Namespace
