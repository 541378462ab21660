' Stand-in for the DevComponents DotNetBar control library, which can't be had here.
' Simple controls: each inherits the nearest WinForms control and adds the members the forms set.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    Public Class ButtonX
        Inherits Button

        Private _imagePosition As eImagePosition

        ''' <summary>
        ''' ColorTable only stored here, so the button keeps the plain WinForms colours rather than
        ''' DotNetBar's chosen colour scheme.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        ''' <summary>
        ''' Nothing reads this collection, so shortcut keys added to it never click the button,
        ''' unlike DotNetBar's ButtonX.
        ''' </summary>
        Public ReadOnly Property Shortcuts As New ShortcutsCollection
        Public Property Style As eDotNetBarStyle
        Public Property Tooltip As String

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        Public Property ImagePosition As eImagePosition
            Get
                Return _imagePosition
            End Get
            Set(value As eImagePosition)
                _imagePosition = value
                ' Only Top changes the layout here; any other position leaves TextImageRelation as
                ' it was, whereas DotNetBar places the image on the side named.
                If value = eImagePosition.Top Then TextImageRelation = TextImageRelation.ImageAboveText
            End Set
        End Property
    End Class

    Public Class LabelX
        Inherits Label

        Private _alignment As StringAlignment

        Public Sub New()
            TextAlign = ContentAlignment.MiddleLeft
        End Sub

        ''' <summary>
        ''' Never applied to drawing in this stub, so border and background settings on it show
        ''' nothing, unlike DotNetBar's LabelX.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Property TextAlignment As StringAlignment
            Get
                Return _alignment
            End Get
            Set(value As StringAlignment)
                _alignment = value
                TextAlign = If(value = StringAlignment.Center, ContentAlignment.MiddleCenter, If(value = StringAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft))
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A combo box that draws its own items, as the forms set DrawMode OwnerDrawFixed
    ''' without a DrawItem handler.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox

        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
        Public Property HighlightSelectedColumnHeaders As Boolean
    End Class

    ''' <summary>An ON/OFF switch: a click or the space bar flips Value; any change of Value raises
    ''' ValueChanged.</summary>
    Public Class SwitchButton
        Inherits Control

        Private _value As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            Size = New Size(66, 22)
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle

        Public Property Value As Boolean
            Get
                Return _value
            End Get
            Set(value As Boolean)
                If value = _value Then Return
                _value = value
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Focus()
            If Enabled Then Value = Not _value
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Space Then Value = Not _value
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim all As New Rectangle(0, 0, Width - 1, Height - 1)
            Dim thumbWidth = Width * 2 \ 5
            Dim thumb As New Rectangle(If(_value, Width - 1 - thumbWidth, 0), 0, thumbWidth, Height - 1)
            Dim face As New Rectangle(If(_value, 0, thumbWidth), 0, Width - thumbWidth, Height)
            Dim faceColor = If(Not Enabled, SystemColors.Control, If(_value, Color.FromArgb(102, 187, 106), Color.Gainsboro))
            Using brush As New SolidBrush(faceColor)
                g.FillRectangle(brush, all)
            End Using
            TextRenderer.DrawText(g, If(_value, "ON", "OFF"), Font, face, If(Enabled, Color.Black, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            g.FillRectangle(SystemBrushes.ControlLightLight, thumb)
            g.DrawRectangle(SystemPens.ControlDark, thumb)
            g.DrawRectangle(If(Focused, SystemPens.Highlight, SystemPens.ControlDark), all)
        End Sub
    End Class

End Namespace

Namespace DevComponents.Editors

    ''' <summary>An item of a ComboBoxEx; shows its Text.</summary>
    Public Class ComboItem
        Inherits Component

        Public Property Text As String = ""

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class InputButtonSettings
        Public Property Shortcut As DevComponents.DotNetBar.eShortcut
    End Class

    ''' <summary>A number box: a text box with up/down arrows drawn at the right. The arrows are
    ''' part of this control, so pressing and releasing them raises its own MouseDown/MouseUp;
    ''' MouseUp of the text box is passed on as well.</summary>
    Public Class DoubleInput
        Inherits Control
        Implements ISupportInitialize

        Private Const ArrowWidth As Integer = 16
        Private ReadOnly _box As New TextBox
        Private _value As Double
        Private _min As Double = Double.MinValue
        Private _max As Double = Double.MaxValue
        Private _showUpDown As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
            Controls.Add(_box)
            Size = New Size(80, _box.PreferredHeight)
            ShowValue()
            AddHandler _box.MouseUp, Sub(s, e) OnMouseUp(New MouseEventArgs(e.Button, e.Clicks, e.X, e.Y, e.Delta))
            AddHandler _box.TextChanged, AddressOf ReadTypedValue
            AddHandler _box.Leave, Sub(s, e) ShowValue()
            AddHandler _box.KeyDown, AddressOf BoxKeyDown
        End Sub

        Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        Public Property Increment As Double = 1

        ''' <summary>
        ''' Changing Value raises no event in this stub, typed or stepped, whereas DotNetBar's
        ''' DoubleInput raises ValueChanged.
        ''' </summary>
        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(value As Double)
                _value = Math.Min(Math.Max(value, _min), _max)
                ShowValue()
            End Set
        End Property

        Public Property MinValue As Double
            Get
                Return _min
            End Get
            Set(value As Double)
                _min = value
                If _value < value Then Me.Value = value
            End Set
        End Property

        Public Property MaxValue As Double
            Get
                Return _max
            End Get
            Set(value As Double)
                _max = value
                If _value > value Then Me.Value = value
            End Set
        End Property

        Public Property ShowUpDown As Boolean
            Get
                Return _showUpDown
            End Get
            Set(value As Boolean)
                _showUpDown = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Private Sub ShowValue()
            ' The display format is fixed here, two to four decimals, with no DisplayFormat
            ' property to change it as DotNetBar's DoubleInput has.
            _box.Text = _value.ToString("0.00##")
        End Sub

        Private Sub ReadTypedValue(sender As Object, e As EventArgs)
            Dim typed As Double
            If Double.TryParse(_box.Text, typed) Then _value = Math.Min(Math.Max(typed, _min), _max)
        End Sub

        Private Sub StepValue(direction As Integer)
            Value = Math.Round(_value + direction * Increment, 6)
        End Sub

        Private Sub BoxKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then ShowValue()
            If e.KeyCode = Keys.Up Then StepValue(1) : e.Handled = True
            If e.KeyCode = Keys.Down Then StepValue(-1) : e.Handled = True
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            _box.SetBounds(0, 0, Width - If(_showUpDown, ArrowWidth, 0), Height)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If _showUpDown AndAlso Enabled AndAlso e.X >= Width - ArrowWidth Then StepValue(If(e.Y < Height \ 2, 1, -1))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not _showUpDown Then Return
            Dim half = Height \ 2
            Dim state = If(Enabled, ButtonState.Normal, ButtonState.Inactive)
            ControlPaint.DrawScrollButton(e.Graphics, New Rectangle(Width - ArrowWidth, 0, ArrowWidth, half), ScrollButton.Up, state)
            ControlPaint.DrawScrollButton(e.Graphics, New Rectangle(Width - ArrowWidth, half, ArrowWidth, Height - half), ScrollButton.Down, state)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
