' Declares part of a designer-generated Windows Forms form that holds twenty-two DotNetBar label
' controls as fields plus a public Boolean flag; being Partial, it merges at compile time with any
' other declarations of the same class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class systemsettings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

	''' <summary>
	''' WithEvents lets methods bind to these labels' events through Handles clauses, and Friend
	''' makes each label reachable from anywhere in the same assembly.
	''' </summary>
	Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
	Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX

    ''' <summary>
    ''' Public field rather than property, so any code holding the form can read or set it; it
    ''' starts False.
    ''' </summary>
    Public firstload As Boolean
End Class
