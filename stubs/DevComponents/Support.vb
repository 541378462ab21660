' Stand-in for the DevComponents DotNetBar control library, which can't be had here.
' Style holders, collections, event arguments and the non-visual components. The style members
' are accepted and stored only: the stand-in draws with plain WinForms colours.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public Property Border As eBorderType
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property GradientAngle As Integer
        Public Property WordWrap As Boolean
    End Class

    Public Class ElementStyle
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property [Class] As String
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextLineAlignment As eStyleTextAlignment
    End Class

    Public Class PaddingEx
        Public Property Left As Integer
    End Class

    ''' <summary>Keyboard shortcuts of an item; kept, not dispatched.</summary>
    Public Class ShortcutsCollection
        Inherits Collection(Of eShortcut)
    End Class

    ''' <summary>Child items of a bar, a button or a tab strip; tells its owner of every change.</summary>
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)

        Private ReadOnly _changed As Action

        Friend Sub New(changed As Action)
            _changed = changed
        End Sub

        Public Sub AddRange(items As BaseItem())
            For Each entry As BaseItem In items
                MyBase.InsertItem(Count, entry)
            Next
            _changed()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            _changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As BaseItem)
            MyBase.SetItem(index, item)
            _changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _changed()
        End Sub
    End Class

    Public Class ExpandedChangeEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub ExpandChangeEventHandler(sender As Object, e As ExpandedChangeEventArgs)

    Public Class SuperTabStripSelectedTabChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class DocumentDockContainer
    End Class

    Public Class DotNetBarManager
        Inherits Component
        Public ReadOnly Property AutoDispatchShortcuts As New ShortcutsCollection
        Public Property BottomDockSite As DockSite
        Public Property EnableFullSizeDock As Boolean
        Public Property LeftDockSite As DockSite
        Public Property LicenseKey As String
        Public Property ParentForm As Form
        Public Property RightDockSite As DockSite
        Public Property Style As eDotNetBarStyle
        Public Property ToolbarBottomDockSite As DockSite
        Public Property ToolbarLeftDockSite As DockSite
        Public Property ToolbarRightDockSite As DockSite
        Public Property ToolbarTopDockSite As DockSite
        Public Property TopDockSite As DockSite
    End Class

    Public Class StyleManager
        Inherits Component
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    Public Class MetroColorGeneratorParameters
        ''' <summary>
        ''' Both colours are ignored in this stub; in DotNetBar they are the canvas and base colours
        ''' from which the Metro colour table is generated.
        ''' </summary>
        Public Sub New(canvasColor As Color, baseColor As Color)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Validator

    ''' <summary>Focus highlighting is a visual extra; the calls are accepted and do nothing.</summary>
    Public Class Highlighter
        Inherits Component
        Public Property ContainerControl As Control
        Public Property FocusHighlightColor As eHighlightColor
        Public Property LicenseKey As String

        Public Sub SetHighlightOnFocus(control As Control, highlight As Boolean)
        End Sub
    End Class

End Namespace

' Namespaces the program imports without using a type from them. Each holds only this Friend class,
' so no name the program uses unqualified is taken.
Namespace DevComponents
    Friend Class NamespacePlaceholder
    End Class
End Namespace

Namespace DevComponents.AdvTree
    Friend Class NamespacePlaceholder
    End Class
End Namespace

Namespace DevComponents.Tree
    Friend Class NamespacePlaceholder
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Charts
    Friend Class NamespacePlaceholder
    End Class
End Namespace

Namespace DevComponents.DotNetBar.SuperGrid
    Friend Class NamespacePlaceholder
    End Class
End Namespace

Namespace DevComponents.DotNetBar.SuperGrid.Style
    Friend Class NamespacePlaceholder
    End Class
End Namespace
