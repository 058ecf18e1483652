' Stand-in for the DevComponents DotNetBar UI library, which no registry serves: the items of bars,
' menus and navigation panes, each shown through a Windows Forms ToolStripMenuItem.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar

    Friend Module Markup
        ''' <summary>Reduces DotNetBar text markup to plain text; br becomes a line break.</summary>
        Friend Function Plain(text As String) As String
            If text Is Nothing Then Return ""
            Dim s = Regex.Replace(text, "<br\s*/?>", vbCrLf, RegexOptions.IgnoreCase)
            ' Only br turns into text here, as a line break; every other tag is dropped with its
            ' formatting, unlike DotNetBar, which draws its markup as bold, italic, coloured or
            ' linked text.
            Return Regex.Replace(s, "<[^>]*>", "")
        End Function

        ''' <summary>Lets a control flash briefly to draw the eye.</summary>
        Friend Sub Pulse(show As Action(Of Boolean))
            Dim count As Integer = 0
            Dim t As New Timer With {.Interval = 250}
            AddHandler t.Tick, Sub()
                                   count += 1
                                   show(count Mod 2 = 1 AndAlso count < 8)
                                   If count >= 8 Then t.Dispose()
                               End Sub
            t.Start()
        End Sub
    End Module

    ''' <summary>The items of a bar, a menu, a pane or a tab strip; tells its owner of each change.</summary>
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)

        Friend Changed As Action = Sub()
                                   End Sub

        Public Sub AddRange(items As BaseItem())
            For Each entry As BaseItem In items
                Add(entry)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            item.Owner = Me
            Changed()
        End Sub

        ''' <summary>The tool items of the collection, with a separator before each BeginGroup item.</summary>
        Friend Sub Fill(target As ToolStripItemCollection)
            target.Clear()
            For Each entry As BaseItem In Me
                If entry.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(entry.ToolItem)
            Next
        End Sub
    End Class

    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class BaseItem
        Inherits Component

        Private _tool As ToolStripMenuItem
        Private _text As String = ""
        Private _visible As Boolean = True
        Private _beginGroup As Boolean
        Friend Owner As SubItemsCollection
        ''' <summary>What the item's container does on a click before the item raises Click.</summary>
        Friend BeforeClick As Action

        Public Event Click As EventHandler

        Public Property Name As String
        Public Property Tooltip As String
            Get
                Return ToolItem.ToolTipText
            End Get
            Set(value As String)
                ToolItem.ToolTipText = value
                ShowText()
            End Set
        End Property
        Public ReadOnly Property SubItems As New SubItemsCollection

        Public Overridable Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                ShowText()
            End Set
        End Property

        Friend Overridable Sub ShowText()
            ToolItem.Text = Plain(_text)
        End Sub

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                ToolItem.Available = value
            End Set
        End Property

        Public Property BeginGroup As Boolean
            Get
                Return _beginGroup
            End Get
            Set(value As Boolean)
                _beginGroup = value
                If Owner IsNot Nothing Then Owner.Changed()
            End Set
        End Property

        Public Property ItemAlignment As eItemAlignment
            Get
                Return If(ToolItem.Alignment = ToolStripItemAlignment.Right, eItemAlignment.Far, eItemAlignment.Near)
            End Get
            Set(value As eItemAlignment)
                ToolItem.Alignment = If(value = eItemAlignment.Far, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
            End Set
        End Property

        ''' <summary>The Windows Forms item that shows this item; its Tag is this item.</summary>
        Friend ReadOnly Property ToolItem As ToolStripMenuItem
            Get
                If _tool Is Nothing Then
                    _tool = New ToolStripMenuItem With {.Tag = Me}
                    AddHandler _tool.Click, Sub(s, e) OnClick(e)
                    SubItems.Changed = AddressOf FillSubItems
                End If
                Return _tool
            End Get
        End Property

        Friend Overridable Sub FillSubItems()
            SubItems.Fill(ToolItem.DropDownItems)
        End Sub

        Protected Overridable Sub OnClick(e As EventArgs)
            If BeforeClick IsNot Nothing Then BeforeClick()
            RaiseEvent Click(Me, e)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem

        Private _showSubItems As Boolean = True
        Private _autoExpand As Boolean
        Private _checked As Boolean
        Private _mark As String = ""

        Public Property AutoCheckOnClick As Boolean
        Public Property OptionGroup As String = ""
        Public Property ButtonStyle As eButtonStyle
        ''' <summary>
        ''' ImageFixedSize, SymbolColor, SymbolSet and SymbolSize are only stored, and nothing in
        ''' this stub reads them, so no symbol glyph is drawn, unlike DotNetBar, which draws the
        ''' symbol at that size and colour.
        ''' </summary>
        Public Property ImageFixedSize As Size
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public ReadOnly Property Shortcuts As New ShortcutsCollection(Me)

        Public Property Image As Image
            Get
                Return ToolItem.Image
            End Get
            Set(value As Image)
                ToolItem.Image = value
            End Set
        End Property

        ''' <summary>A checked item of an option group unchecks the other items of that group.</summary>
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                ToolItem.Checked = value
                If value AndAlso OptionGroup <> "" AndAlso Owner IsNot Nothing Then
                    For Each other In Owner.OfType(Of ButtonItem)()
                        If other IsNot Me AndAlso other.OptionGroup = OptionGroup Then other.Checked = False
                    Next
                End If
            End Set
        End Property

        ''' <summary>Whether the sub items open as a drop-down.</summary>
        Public Property ShowSubItems As Boolean
            Get
                Return _showSubItems
            End Get
            Set(value As Boolean)
                _showSubItems = value
                FillSubItems()
            End Set
        End Property

        Public Property AutoExpandOnClick As Boolean
            Get
                Return _autoExpand
            End Get
            Set(value As Boolean)
                _autoExpand = value
                FillSubItems()
            End Set
        End Property

        ''' <summary>Shown after the text, in brackets.</summary>
        Public Property NotificationMarkText As String
            Get
                Return _mark
            End Get
            Set(value As String)
                _mark = If(value, "")
                ShowText()
            End Set
        End Property

        ''' <summary>A symbol-only item shows its tooltip in place of the symbol; a mark follows in brackets.</summary>
        Friend Overrides Sub ShowText()
            Dim shown = If(Not String.IsNullOrEmpty(Symbol) AndAlso ButtonStyle = eButtonStyle.Default AndAlso Not String.IsNullOrEmpty(Tooltip), Tooltip, Plain(Text))
            ToolItem.Text = shown & If(_mark = "", "", " (" & _mark & ")")
        End Sub

        Friend Overrides Sub FillSubItems()
            If _showSubItems OrElse _autoExpand Then
                MyBase.FillSubItems()
            Else
                ToolItem.DropDownItems.Clear()
            End If
        End Sub

        Public Sub Pulse()
            Markup.Pulse(Sub(lit) ToolItem.BackColor = If(lit, Color.Orange, Color.Empty))
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            ' An item of an option group stays checked when clicked again.
            If AutoCheckOnClick Then Checked = OptionGroup <> "" OrElse Not Checked
            MyBase.OnClick(e)
        End Sub

        Public Class ShortcutsCollection
            Inherits Collection(Of eShortcut)

            Private ReadOnly _item As ButtonItem

            Friend Sub New(item As ButtonItem)
                _item = item
            End Sub

            Protected Overrides Sub InsertItem(index As Integer, value As eShortcut)
                MyBase.InsertItem(index, value)
                ' Each shortcut that is added replaces the one before on the tool item, so only
                ' the last one works, and removing a shortcut leaves it in place; in DotNetBar
                ' every shortcut in the collection triggers the item.
                _item.ToolItem.ShortcutKeys = CType(value, Keys)
            End Sub
        End Class
    End Class

    Public Class CheckBoxItem
        Inherits BaseItem

        Public Property Checked As Boolean
            Get
                Return ToolItem.Checked
            End Get
            Set(value As Boolean)
                ToolItem.Checked = value
            End Set
        End Property

        Public Property CheckState As CheckState
            Get
                Return ToolItem.CheckState
            End Get
            Set(value As CheckState)
                ToolItem.CheckState = value
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    ''' <summary>Five stars in a bar; picking a star count sets RatingValue and raises Click.</summary>
    Public Class RatingItem
        Inherits BaseItem

        Private _rating As Double

        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Sub New()
            For i = 1 To 5
                Dim stars = i
                Dim pick As New ToolStripMenuItem(New String("★"c, i))
                AddHandler pick.Click, Sub(s, e)
                                           RatingValue = stars
                                           MyBase.OnClick(e)
                                       End Sub
                ToolItem.DropDownItems.Add(pick)
            Next
            RatingValue = 0
        End Sub

        ''' <summary>A click on the bar itself only opens the list of star counts.</summary>
        Protected Overrides Sub OnClick(e As EventArgs)
        End Sub

        Public Property RatingValue As Double
            Get
                Return _rating
            End Get
            Set(value As Double)
                _rating = value
                Dim n = CInt(Math.Max(0, Math.Min(5, value)))
                ToolItem.Text = New String("★"c, n) & New String("☆"c, 5 - n)
            End Set
        End Property
    End Class

    ''' <summary>A menu or tool bar that shows its items.</summary>
    Public Class Bar
        Inherits MenuStrip
        Implements ISupportInitialize

        Public Event ItemClick As EventHandler

        Public Shadows ReadOnly Property Items As New SubItemsCollection
        ''' <summary>
        ''' AntiAlias, FadeEffect, IsMaximized and Style are only stored and change nothing on
        ''' screen, unlike DotNetBar's Bar, which draws with them.
        ''' </summary>
        Public Property AntiAlias As Boolean
        Public Property BarType As eBarType
        Public Property FadeEffect As Boolean
        Public Property IsMaximized As Boolean
        ''' <summary>A menu bar keeps its items in one row; a tool bar wraps them into more rows.</summary>
        Public Property MenuBar As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            Items.Changed = Sub() Items.Fill(MyBase.Items)
        End Sub

        Protected Overrides Sub OnItemClicked(e As ToolStripItemClickedEventArgs)
            MyBase.OnItemClicked(e)
            RaiseEvent ItemClick(e.ClickedItem.Tag, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Not MenuBar Then LayoutStyle = ToolStripLayoutStyle.Flow
            Items.Fill(MyBase.Items)
        End Sub
    End Class

End Namespace
