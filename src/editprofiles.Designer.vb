<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class editprofiles
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(editprofiles))
        Me.NewPanel1 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel4 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.newprofile = New System.Windows.Forms.TextBox
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.NewPanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.DoubleBufferedTableLayoutPanel14 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.NewPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel4.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel14.SuspendLayout()
        Me.SuspendLayout()
        '
        'NewPanel1
        '
        Me.NewPanel1.BackColor = System.Drawing.Color.White
        Me.NewPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel4)
        Me.NewPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel1.Location = New System.Drawing.Point(0, 0)
        Me.NewPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel1.Name = "NewPanel1"
        Me.NewPanel1.Size = New System.Drawing.Size(490, 325)
        Me.NewPanel1.TabIndex = 1
        '
        'DoubleBufferedTableLayoutPanel4
        '
        Me.DoubleBufferedTableLayoutPanel4.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.GroupPanel1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.DoubleBufferedTableLayoutPanel14, 0, 1)
        Me.DoubleBufferedTableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel4.Name = "DoubleBufferedTableLayoutPanel4"
        Me.DoubleBufferedTableLayoutPanel4.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel4.Size = New System.Drawing.Size(490, 325)
        Me.DoubleBufferedTableLayoutPanel4.TabIndex = 8
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.ListBox1)
        Me.GroupPanel1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel1.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Size = New System.Drawing.Size(484, 284)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 2
        Me.GroupPanel1.Text = "Profiles"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(24, 17)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox1.Size = New System.Drawing.Size(120, 208)
        Me.ListBox1.TabIndex = 5
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.newprofile, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonX2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.NewPanelEx1, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(183, 73)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(273, 107)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'newprofile
        '
        Me.newprofile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.newprofile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.newprofile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.newprofile.Location = New System.Drawing.Point(4, 30)
        Me.newprofile.Name = "newprofile"
        Me.newprofile.Size = New System.Drawing.Size(265, 25)
        Me.newprofile.TabIndex = 3
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(4, 63)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(265, 40)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 4
        Me.ButtonX2.Text = "Add Profile"
        '
        'NewPanelEx1
        '
        Me.NewPanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.NewPanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx1.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx1.Name = "NewPanelEx1"
        Me.NewPanelEx1.Size = New System.Drawing.Size(271, 25)
        '
        '
        '
        Me.NewPanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx1.Style.GradientAngle = 90
        Me.NewPanelEx1.TabIndex = 302
        Me.NewPanelEx1.Text = "Create New Profile Textbox"
        '
        'DoubleBufferedTableLayoutPanel14
        '
        Me.DoubleBufferedTableLayoutPanel14.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.ButtonX1, 1, 0)
        Me.DoubleBufferedTableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel14.Location = New System.Drawing.Point(0, 290)
        Me.DoubleBufferedTableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel14.Name = "DoubleBufferedTableLayoutPanel14"
        Me.DoubleBufferedTableLayoutPanel14.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel14.Size = New System.Drawing.Size(490, 35)
        Me.DoubleBufferedTableLayoutPanel14.TabIndex = 6
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(166, 3)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(157, 29)
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Text = "Ok"
        '
        'editprofiles
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(490, 325)
        Me.ControlBox = False
        Me.Controls.Add(Me.NewPanel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "editprofiles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Profiles"
        Me.NewPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel4.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel14.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NewPanel1 As RENTELIO.NewPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel4 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel14 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents newprofile As System.Windows.Forms.TextBox
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents NewPanelEx1 As DevComponents.DotNetBar.PanelEx
End Class
