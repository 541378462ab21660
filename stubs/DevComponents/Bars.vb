' Stand-in for the DevComponents DotNetBar control library, which can't be had here.
' Bars: a panel holding a ToolStrip (items that don't fit in its overflow drop-down) built from
' its Items (rebuilt whenever Items change), the binding navigator built on it, and the dock site
' panels.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    Public Class Bar
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _strip As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden}

        Public Sub New()
            ' Items that don't fit go to the overflow drop-down at the strip's end, as DotNetBar's do.
            Items = New SubItemsCollection(Sub()
                                               BaseItem.FillItems(_strip.Items, Items)
                                               For Each item As ToolStripItem In _strip.Items
                                                   If TypeOf item Is ToolStripMenuItem Then item.Overflow = ToolStripItemOverflow.AsNeeded
                                               Next
                                           End Sub)
            Controls.Add(_strip)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
        Public Property AntiAlias As Boolean
        ''' <summary>
        ''' BarType, DockLine, DockSide, Style and the Padding properties below are only stored in
        ''' this stub and change nothing on screen, unlike DotNetBar, where they set the bar's kind,
        ''' its docking position, its drawing style and its inner spacing.
        ''' </summary>
        Public Property BarType As eBarType
        Public Property DockLine As Integer
        Public Property DockSide As eDockSide
        Public Property DockTabStripHeight As Integer
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingTop As Integer
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property TabNavigation As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DockSite
        Inherits Panel
        ''' <summary>
        ''' Only stored here, so no documents are laid out inside the dock site, as DotNetBar's
        ''' DockSite does from its DocumentDockContainer.
        ''' </summary>
        Public Property DocumentDockContainer As DocumentDockContainer
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>Moves through its BindingSource with the first/previous/next/last buttons and the
    ''' position box, and shows the record count in CountLabel.</summary>
    Public Class BindingNavigatorEx
        Inherits Bar

        Private _source As System.Windows.Forms.BindingSource
        Private _first, _previous, _next, _last As ButtonItem
        Private _position As TextBoxItem
        Private _countLabel As LabelItem
        Private _countFormat As String = "of {0}"

        Public Property BindingSource As System.Windows.Forms.BindingSource
            Get
                Return _source
            End Get
            Set(value As System.Windows.Forms.BindingSource)
                If _source IsNot Nothing Then
                    RemoveHandler _source.PositionChanged, AddressOf SourceChanged
                    RemoveHandler _source.ListChanged, AddressOf SourceChanged
                End If
                _source = value
                If _source IsNot Nothing Then
                    AddHandler _source.PositionChanged, AddressOf SourceChanged
                    AddHandler _source.ListChanged, AddressOf SourceChanged
                End If
                ShowPosition()
            End Set
        End Property

        Public Property MoveFirstButton As ButtonItem
            Get
                Return _first
            End Get
            Set(value As ButtonItem)
                _first = Hook(_first, value)
            End Set
        End Property

        Public Property MovePreviousButton As ButtonItem
            Get
                Return _previous
            End Get
            Set(value As ButtonItem)
                _previous = Hook(_previous, value)
            End Set
        End Property

        Public Property MoveNextButton As ButtonItem
            Get
                Return _next
            End Get
            Set(value As ButtonItem)
                _next = Hook(_next, value)
            End Set
        End Property

        Public Property MoveLastButton As ButtonItem
            Get
                Return _last
            End Get
            Set(value As ButtonItem)
                _last = Hook(_last, value)
            End Set
        End Property

        Public Property PositionTextBox As TextBoxItem
            Get
                Return _position
            End Get
            Set(value As TextBoxItem)
                _position = value
                If value Is Nothing Then Return
                Dim box = DirectCast(value.GetToolStripItem(), ToolStripTextBox)
                AddHandler box.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then GoToTypedPosition()
                AddHandler box.Leave, Sub(s, e) GoToTypedPosition()
                ShowPosition()
            End Set
        End Property

        Public Property CountLabel As LabelItem
            Get
                Return _countLabel
            End Get
            Set(value As LabelItem)
                _countLabel = value
                ShowPosition()
            End Set
        End Property

        Public Property CountLabelFormat As String
            Get
                Return _countFormat
            End Get
            Set(value As String)
                _countFormat = value
                ShowPosition()
            End Set
        End Property

        Public Overrides Sub EndInit()
            ShowPosition()
        End Sub

        Private Function Hook(old As ButtonItem, button As ButtonItem) As ButtonItem
            If old IsNot Nothing Then RemoveHandler old.Click, AddressOf MoveClicked
            If button IsNot Nothing Then AddHandler button.Click, AddressOf MoveClicked
            Return button
        End Function

        Private Sub MoveClicked(sender As Object, e As EventArgs)
            If _source Is Nothing Then Return
            If sender Is _first Then _source.MoveFirst()
            If sender Is _previous Then _source.MovePrevious()
            If sender Is _next Then _source.MoveNext()
            If sender Is _last Then _source.MoveLast()
        End Sub

        Private Sub GoToTypedPosition()
            Dim n As Integer
            If _source IsNot Nothing AndAlso Integer.TryParse(_position.Text, n) AndAlso n >= 1 AndAlso n <= _source.Count Then _source.Position = n - 1
            ShowPosition()
        End Sub

        Private Sub SourceChanged(sender As Object, e As EventArgs)
            ShowPosition()
        End Sub

        Private Sub ShowPosition()
            Dim count = If(_source Is Nothing, 0, _source.Count)
            Dim position = If(_source Is Nothing, -1, _source.Position)
            If _position IsNot Nothing Then _position.Text = CStr(position + 1)
            If _countLabel IsNot Nothing Then _countLabel.Text = String.Format(_countFormat, count)
            If _first IsNot Nothing Then _first.Enabled = position > 0
            If _previous IsNot Nothing Then _previous.Enabled = position > 0
            If _next IsNot Nothing Then _next.Enabled = position < count - 1
            If _last IsNot Nothing Then _last.Enabled = position < count - 1
        End Sub
    End Class

End Namespace
