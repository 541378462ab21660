' Stand-in for the DevComponents DotNetBar control library, which can't be had here.
' Panels: PanelEx draws its Text, GroupPanel its caption, ExpandablePanel a clickable title bar
' that collapses it; SuperTabControl shows a tab strip and the selected tab's panel.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    ''' <summary>A panel that draws its Text (aligned by Style.Alignment) unless a child fills it.</summary>
    Public Class PanelEx
        Inherits Panel

        Public Sub New()
            ResizeRedraw = True
        End Sub

        ''' <summary>
        ''' CanvasColor and ColorSchemeStyle are ignored, and only Alignment is read from Style at
        ''' paint time; the real panel also paints its background and border from Style.
        ''' </summary>
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ItemStyle

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If String.IsNullOrEmpty(Text) Then Return
            For Each child As Control In Controls
                If child.Visible AndAlso child.Dock = DockStyle.Fill Then Return ' the text is covered
            Next
            Using format As New StringFormat With {.Alignment = Style.Alignment, .LineAlignment = StringAlignment.Center}, brush As New SolidBrush(ForeColor)
                e.Graphics.DrawString(Text, Font, brush, ClientRectangle, format)
            End Using
        End Sub
    End Class

    ''' <summary>A panel with a title bar showing TitleText. Clicking the title flips Expanded: when
    ''' collapsed the panel shrinks to a strip TitleHeight wide showing the title sideways.</summary>
    Public Class ExpandablePanel
        Inherits Panel

        Private _expanded As Boolean = True
        Private _titleHeight As Integer = 26
        Private _titleText As String = ""

        Public Event ExpandedChanged As ExpandChangeEventHandler

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Public Property CanvasColor As Color
        ''' <summary>
        ''' CollapseDirection is ignored, so collapsing always narrows the width to TitleHeight,
        ''' whereas the real panel takes the side and dimension to collapse from it.
        ''' </summary>
        Public Property CollapseDirection As eCollapseDirection
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property ExpandedBounds As Rectangle
        Public ReadOnly Property Style As New ItemStyle
        Public ReadOnly Property TitleStyle As New ItemStyle

        Public Property TitleHeight As Integer
            Get
                Return _titleHeight
            End Get
            Set(value As Integer)
                _titleHeight = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Public Property TitleText As String
            Get
                Return _titleText
            End Get
            Set(value As String)
                _titleText = value
                Invalidate()
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If value = _expanded Then Return
                _expanded = value
                If value Then
                    Width = If(ExpandedBounds.Width > _titleHeight, ExpandedBounds.Width, 200)
                Else
                    If Width > _titleHeight Then ExpandedBounds = Bounds
                    Width = _titleHeight
                End If
                PerformLayout()
                Invalidate()
                RaiseEvent ExpandedChanged(Me, New ExpandedChangeEventArgs)
            End Set
        End Property

        ''' <summary>Docked children fill the area under the title; none while collapsed.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim area = MyBase.DisplayRectangle
                If Not _expanded Then Return New Rectangle(area.X, area.Bottom, area.Width, 0)
                Return New Rectangle(area.X, area.Y + _titleHeight, area.Width, Math.Max(0, area.Height - _titleHeight))
            End Get
        End Property

        Private ReadOnly Property TitleBounds As Rectangle
            Get
                Return If(_expanded, New Rectangle(0, 0, Width, _titleHeight), ClientRectangle)
            End Get
        End Property

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Button = MouseButtons.Left AndAlso TitleBounds.Contains(e.Location) Then Expanded = Not _expanded
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim title = TitleBounds
            ' The title is drawn in flat system colours with a [-] or [+] marker, in place of the
            ' real control's styled title bar and expand button.
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, title)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, New Rectangle(0, 0, Width - 1, Height - 1))
            Using format As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
                If _expanded Then
                    e.Graphics.DrawString("[-] " & _titleText, Font, SystemBrushes.ControlText, title, format)
                Else
                    ' Collapsed: the title runs down the strip, read top to bottom.
                    e.Graphics.TranslateTransform(Width, 0)
                    e.Graphics.RotateTransform(90)
                    e.Graphics.DrawString("[+] " & _titleText, Font, SystemBrushes.ControlText, New RectangleF(2, 0, Height - 2, Width), format)
                    e.Graphics.ResetTransform()
                End If
            End Using
        End Sub
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel

        Private _tab As SuperTabItem

        Public Property TabItem As SuperTabItem
            Get
                Return _tab
            End Get
            Set(value As SuperTabItem)
                _tab = value
                If value IsNot Nothing AndAlso value.AttachedControl Is Nothing Then value.AttachedControl = Me
            End Set
        End Property
    End Class

    ''' <summary>A tab strip (a ToolStrip of buttons) over the panels; only the selected tab's
    ''' AttachedControl is visible, filling the area under the strip.</summary>
    Public Class SuperTabControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .CanOverflow = True}
        Private _selected As Integer
        Private _tabFont As Font
        Private _selectedTabFont As Font

        Public Event SelectedTabChanged As EventHandler(Of SuperTabStripSelectedTabChangedEventArgs)

        Public Sub New()
            Tabs = New SubItemsCollection(AddressOf TabsChanged)
            Controls.Add(_strip)
            AddHandler _strip.Resize, Sub() FitTabs()
        End Sub

        ''' <summary>With SingleLineFit, the tabs share the strip's width so that all of them show.</summary>
        Private Sub FitTabs()
            If TabLayoutType <> eSuperTabLayoutType.SingleLineFit OrElse _strip.Items.Count = 0 Then Return
            Dim needed = _strip.Items.Cast(Of ToolStripItem).Sum(Function(b) b.GetPreferredSize(Size.Empty).Width + b.Margin.Horizontal)
            Dim fits = needed <= _strip.DisplayRectangle.Width
            For Each button As ToolStripItem In _strip.Items
                button.AutoSize = fits
                If Not fits Then button.Width = Math.Max((_strip.DisplayRectangle.Width - _strip.Padding.Horizontal) \ _strip.Items.Count - button.Margin.Horizontal - 2, 10)
            Next
            _strip.PerformLayout()
        End Sub

        Public ReadOnly Property Tabs As SubItemsCollection
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        ''' <summary>
        ''' ReorderTabsEnabled, both spacings, TabStyle and TextAlignment are stored only: tabs
        ''' cannot be dragged into a new order, and they draw as plain toolbar buttons.
        ''' </summary>
        Public Property ReorderTabsEnabled As Boolean
        Public Property TabHorizontalSpacing As Integer
        Public Property TabLayoutType As eSuperTabLayoutType
        Public Property TabStyle As eSuperTabStyle
        Public Property TabVerticalSpacing As Integer
        Public Property TextAlignment As eItemAlignment

        Public Property TabFont As Font
            Get
                Return _tabFont
            End Get
            Set(value As Font)
                _tabFont = value
                ShowSelectedTab()
            End Set
        End Property

        Public Property SelectedTabFont As Font
            Get
                Return _selectedTabFont
            End Get
            Set(value As Font)
                _selectedTabFont = value
                ShowSelectedTab()
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return _selected
            End Get
            Set(value As Integer)
                If value = _selected Then Return
                _selected = value
                ShowSelectedTab()
                RaiseEvent SelectedTabChanged(Me, New SuperTabStripSelectedTabChangedEventArgs)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowSelectedTab()
        End Sub

        ' The strip is kept last in Controls so that docking places it first, above the panels.
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot _strip Then _strip.SendToBack()
        End Sub

        Private Sub TabsChanged()
            BaseItem.FillItems(_strip.Items, Tabs)
            FitTabs()
            For Each tab As BaseItem In Tabs
                If TypeOf tab Is SuperTabItem Then DirectCast(tab, SuperTabItem).Owner = Me
            Next
            ShowSelectedTab()
        End Sub

        Friend Sub ShowSelectedTab()
            For i = 0 To Tabs.Count - 1
                Dim tab = TryCast(Tabs(i), SuperTabItem)
                If tab Is Nothing Then Continue For
                Dim button = DirectCast(tab.GetToolStripItem(), ToolStripButton)
                button.Checked = i = _selected
                If TabLayoutType = eSuperTabLayoutType.SingleLineFit Then button.Padding = Padding.Empty ' tabs pressed together to fit one line
                Dim font = If(i = _selected, _selectedTabFont, _tabFont)
                If font IsNot Nothing Then button.Font = font
                If tab.AttachedControl IsNot Nothing Then
                    tab.AttachedControl.Visible = i = _selected
                    If i = _selected Then tab.AttachedControl.BringToFront()
                End If
            Next
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A panel with a border and, when Text is set, a caption strip showing it.</summary>
    Public Class GroupPanel
        Inherits Panel

        Public Sub New()
            ResizeRedraw = True
        End Sub

        ''' <summary>
        ''' CanvasColor, ColorSchemeStyle and the three style objects are ignored, so the border and
        ''' caption always use system colours, unlike the real panel, which draws them from Style.
        ''' </summary>
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return If(String.IsNullOrEmpty(Text), 0, Font.Height + 6)
            End Get
        End Property

        ''' <summary>Docked children fill the area inside the border and under the caption.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim area = MyBase.DisplayRectangle
                Dim top = CaptionHeight + 1
                Return New Rectangle(area.X + 1, area.Y + top, Math.Max(0, area.Width - 2), Math.Max(0, area.Height - top - 1))
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            PerformLayout()
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim caption As New Rectangle(0, 0, Width, CaptionHeight)
            If caption.Height > 0 Then
                e.Graphics.FillRectangle(SystemBrushes.ControlLight, caption)
                TextRenderer.DrawText(e.Graphics, Text, Font, caption, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            End If
            e.Graphics.DrawRectangle(SystemPens.ControlDark, New Rectangle(0, 0, Width - 1, Height - 1))
        End Sub
    End Class

End Namespace
