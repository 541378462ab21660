' Stand-in for the DevComponents DotNetBar control library, which can't be had here.
' Bar items. Each item makes one WinForms ToolStripItem on first use and keeps it in step with
' every later change of Text, Visible, Enabled, Checked, colours and sub items.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    Public Class BaseItem
        Inherits Component

        Private _item As ToolStripItem
        Private _separator As ToolStripSeparator
        Private _text As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Private _tooltip As String = ""
        Private _alignment As eItemAlignment

        Public Event Click As EventHandler

        Public Sub New()
            SubItems = New SubItemsCollection(AddressOf SubItemsChanged)
        End Sub

        Public Property Name As String
        Public Property BeginGroup As Boolean
        Public Property AccessibleName As String
        ''' <summary>
        ''' Shortcuts are only collected in this stub and are never bound to keys; in the real
        ''' library a listed shortcut raises the item's Click.
        ''' </summary>
        Public ReadOnly Property Shortcuts As New ShortcutsCollection
        Public ReadOnly Property SubItems As SubItemsCollection

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                UpdateItem()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                UpdateItem()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                UpdateItem()
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return _tooltip
            End Get
            Set(value As String)
                _tooltip = value
                UpdateItem()
            End Set
        End Property

        Public Property ItemAlignment As eItemAlignment
            Get
                Return _alignment
            End Get
            Set(value As eItemAlignment)
                _alignment = value
                UpdateItem()
            End Set
        End Property

        ''' <summary>The WinForms item showing this item, made on first use.</summary>
        Friend Function GetToolStripItem() As ToolStripItem
            If _item Is Nothing Then
                _item = CreateToolStripItem()
                AddHandler _item.Click, Sub(s, e) OnItemClick()
                SubItemsChanged()
                UpdateItem()
            End If
            Return _item
        End Function

        ''' <summary>The separator drawn before the item when BeginGroup is set.</summary>
        Friend Function GetSeparator() As ToolStripSeparator
            If _separator Is Nothing Then _separator = New ToolStripSeparator With {.Available = _visible}
            Return _separator
        End Function

        Friend Overridable Function CreateToolStripItem() As ToolStripItem
            Return New ToolStripMenuItem
        End Function

        ''' <summary>Copies the item's state onto its WinForms item.</summary>
        Friend Overridable Sub SyncItem(item As ToolStripItem)
            item.Name = Name
            If item.Text <> _text Then item.Text = _text
            item.Available = _visible
            item.Enabled = _enabled
            item.ToolTipText = _tooltip
            ' Only Far is honoured here, and Center is placed on the left like the default,
            ' whereas the real library centres such an item.
            item.Alignment = If(_alignment = eItemAlignment.Far, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
            If _separator IsNot Nothing Then _separator.Available = _visible
        End Sub

        Friend Sub UpdateItem()
            If _item IsNot Nothing Then SyncItem(_item)
        End Sub

        Friend Overridable Sub OnItemClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Private Sub SubItemsChanged()
            Dim dropDown = TryCast(_item, ToolStripDropDownItem)
            If dropDown IsNot Nothing Then FillItems(dropDown.DropDownItems, SubItems)
        End Sub

        ''' <summary>Puts the WinForms items of the given items (with group separators) into a strip.</summary>
        Friend Shared Sub FillItems(target As ToolStripItemCollection, items As IEnumerable(Of BaseItem))
            target.Clear()
            For Each item As BaseItem In items
                If item.BeginGroup AndAlso target.Count > 0 Then target.Add(item.GetSeparator())
                Dim box = TryCast(item, TextBoxItem)
                If box IsNot Nothing AndAlso Not String.IsNullOrEmpty(box.Caption) Then target.Add(box.GetCaptionLabel())
                target.Add(item.GetToolStripItem())
            Next
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem

        Private _checked As Boolean
        Private _image As Image
        Private _foreColor As Color = Color.Empty
        Private _bold As Boolean
        Private _italic As Boolean

        ''' <summary>
        ''' These five properties are stored but never read in this stub, so split buttons, fixed
        ''' sizes and button styles all look like plain menu items, while the real library lays out
        ''' the button by them.
        ''' </summary>
        Public Property AutoExpandOnClick As Boolean
        Public Property ButtonStyle As eButtonStyle
        Public Property FixedSize As Size
        Public Property ImageFixedSize As Size
        Public Property SplitButton As Boolean

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                UpdateItem()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                UpdateItem()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                UpdateItem()
            End Set
        End Property

        Public Property FontBold As Boolean
            Get
                Return _bold
            End Get
            Set(value As Boolean)
                _bold = value
                UpdateItem()
            End Set
        End Property

        Public Property FontItalic As Boolean
            Get
                Return _italic
            End Get
            Set(value As Boolean)
                _italic = value
                UpdateItem()
            End Set
        End Property

        Friend Overrides Sub SyncItem(item As ToolStripItem)
            MyBase.SyncItem(item)
            Dim menuItem = TryCast(item, ToolStripMenuItem)
            If menuItem IsNot Nothing Then menuItem.Checked = _checked
            item.Image = _image
            If Not _foreColor.IsEmpty Then item.ForeColor = _foreColor
            If _bold OrElse _italic Then
                item.Font = New Font(item.Font, If(_bold, FontStyle.Bold, FontStyle.Regular) Or If(_italic, FontStyle.Italic, FontStyle.Regular))
            End If
        End Sub
    End Class

    ''' <summary>Picks a colour with the standard colour dialog.</summary>
    Public Class ColorPickerDropDown
        Inherits ButtonItem

        Private _color As Color = Color.Empty

        Public Event SelectedColorChanged As EventHandler

        Public Property SelectedColor As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                If value = _color Then Return
                _color = value
                RaiseEvent SelectedColorChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Overrides Sub OnItemClick()
            ' Clicking opens the standard colour dialog straight away, whereas the real control
            ' first drops down a palette of colours to pick from.
            Using dialog As New ColorDialog With {.Color = _color}
                If dialog.ShowDialog() = DialogResult.OK Then SelectedColor = dialog.Color
            End Using
            MyBase.OnItemClick()
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem

        Private _backColor As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _font As Font

        ''' <summary>
        ''' The border, divider, height, padding and line colour properties are stored but not used
        ''' here; the real label draws its border line and padding from them.
        ''' </summary>
        Public Property BorderSide As eBorderSide
        Public Property BorderType As eBorderType
        Public Property DividerStyle As Boolean
        Public Property Height As Integer
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingTop As Integer
        Public Property SingleLineColor As Color

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                UpdateItem()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                UpdateItem()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                UpdateItem()
            End Set
        End Property

        Friend Overrides Function CreateToolStripItem() As ToolStripItem
            Return New ToolStripLabel
        End Function

        Friend Overrides Sub SyncItem(item As ToolStripItem)
            MyBase.SyncItem(item)
            If Not _backColor.IsEmpty Then item.BackColor = _backColor
            If Not _foreColor.IsEmpty Then item.ForeColor = _foreColor
            If _font IsNot Nothing Then item.Font = _font
        End Sub
    End Class

    ''' <summary>An editable text box; Text follows what the user types.</summary>
    Public Class TextBoxItem
        Inherits BaseItem

        Private _width As Integer = 64
        Private _captionLabel As ToolStripLabel

        Public Property Caption As String
        Public Property TextAlign As HorizontalAlignment
        ''' <summary>
        ''' WatermarkColor is kept, but this stub draws no watermark in the empty box.
        ''' </summary>
        Public Property WatermarkColor As Color

        Public Property TextBoxWidth As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                UpdateItem()
            End Set
        End Property

        Friend Function GetCaptionLabel() As ToolStripLabel
            If _captionLabel Is Nothing Then _captionLabel = New ToolStripLabel
            _captionLabel.Text = Caption
            _captionLabel.Available = Visible
            Return _captionLabel
        End Function

        Friend Overrides Function CreateToolStripItem() As ToolStripItem
            Dim box As New ToolStripTextBox
            AddHandler box.TextChanged, Sub(s, e) If box.Text <> Text Then Text = box.Text
            Return box
        End Function

        Friend Overrides Sub SyncItem(item As ToolStripItem)
            MyBase.SyncItem(item)
            Dim box = DirectCast(item, ToolStripTextBox)
            box.TextBox.TextAlign = TextAlign
            box.Width = _width
            If _captionLabel IsNot Nothing Then _captionLabel.Available = Visible
        End Sub
    End Class

    Public Class CheckBoxItem
        Inherits BaseItem

        Private _checked As Boolean

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                UpdateItem()
            End Set
        End Property

        Friend Overrides Sub SyncItem(item As ToolStripItem)
            MyBase.SyncItem(item)
            DirectCast(item, ToolStripMenuItem).Checked = _checked
        End Sub

        Friend Overrides Sub OnItemClick()
            Checked = Not Checked
            MyBase.OnItemClick()
        End Sub
    End Class

    ''' <summary>An ON/OFF item: clicking it flips Value and raises ValueChanged.</summary>
    Public Class SwitchButtonItem
        Inherits BaseItem

        Private _value As Boolean

        Public Event ValueChanged As EventHandler

        Public Property TextColor As Color

        Public Property Value As Boolean
            Get
                Return _value
            End Get
            Set(value As Boolean)
                If value = _value Then Return
                _value = value
                UpdateItem()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Overrides Sub SyncItem(item As ToolStripItem)
            MyBase.SyncItem(item)
            ' The state shows as an [ON] or [OFF] suffix on a checked menu item, where the real
            ' item draws a sliding switch.
            item.Text = Text & If(_value, " [ON]", " [OFF]")
            DirectCast(item, ToolStripMenuItem).Checked = _value
        End Sub

        Friend Overrides Sub OnItemClick()
            Value = Not Value
            MyBase.OnItemClick()
        End Sub
    End Class

    ''' <summary>A tab of a SuperTabControl; selecting it shows its AttachedControl.</summary>
    Public Class SuperTabItem
        Inherits BaseItem

        Private _control As Control
        Private _image As Image

        Friend Owner As SuperTabControl

        ''' <summary>
        ''' GlobalItem, ImageAlignment and ImagePadding are stored only and do not change the tab
        ''' button in this stub.
        ''' </summary>
        Public Property GlobalItem As Boolean
        Public Property ImageAlignment As ImageAlignment
        Public ReadOnly Property ImagePadding As New PaddingEx

        Public Property AttachedControl As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                _control = value
                If Owner IsNot Nothing Then Owner.ShowSelectedTab()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                UpdateItem()
            End Set
        End Property

        Friend Overrides Function CreateToolStripItem() As ToolStripItem
            Return New ToolStripButton With {.Padding = New Padding(6, 2, 6, 2)}
        End Function

        Friend Overrides Sub SyncItem(item As ToolStripItem)
            MyBase.SyncItem(item)
            item.Image = _image
        End Sub

        Friend Overrides Sub OnItemClick()
            If Owner IsNot Nothing Then Owner.SelectedTabIndex = Owner.Tabs.IndexOf(Me)
            MyBase.OnItemClick()
        End Sub
    End Class

    ''' <summary>The close and menu boxes of a tab strip; kept, not drawn.</summary>
    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

End Namespace
