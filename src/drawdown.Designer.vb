<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class drawdown
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(drawdown))
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.DoubleBufferedTableLayoutPanel1 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.NewPanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.zg1 = New ZedGraph.ZedGraphControl
        Me.ComboBox2 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 297.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanelEx1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.zg1, 0, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ComboBox2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Margin = New System.Windows.Forms.Padding(1)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(784, 562)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 30
        '
        'NewPanelEx1
        '
        Me.NewPanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NewPanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx1.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx1.Name = "NewPanelEx1"
        Me.NewPanelEx1.Size = New System.Drawing.Size(297, 31)
        Me.NewPanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NewPanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.NewPanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.NewPanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NewPanelEx1.Style.GradientAngle = 90
        Me.NewPanelEx1.TabIndex = 302
        Me.NewPanelEx1.Text = "Select Staking Plan from Combo Box"
        '
        'zg1
        '
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.zg1, 2)
        Me.zg1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zg1.Location = New System.Drawing.Point(1, 33)
        Me.zg1.Margin = New System.Windows.Forms.Padding(0)
        Me.zg1.Name = "zg1"
        Me.zg1.ScrollGrace = 0
        Me.zg1.ScrollMaxX = 0
        Me.zg1.ScrollMaxY = 0
        Me.zg1.ScrollMaxY2 = 0
        Me.zg1.ScrollMinX = 0
        Me.zg1.ScrollMinY = 0
        Me.zg1.ScrollMinY2 = 0
        Me.zg1.Size = New System.Drawing.Size(782, 528)
        Me.zg1.TabIndex = 1
        '
        'ComboBox2
        '
        Me.ComboBox2.DisplayMember = "Text"
        Me.ComboBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.ItemHeight = 19
        Me.ComboBox2.Location = New System.Drawing.Point(302, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(478, 25)
        Me.ComboBox2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBox2.TabIndex = 30
        '
        'drawdown
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "drawdown"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cumulative Draw Down Graph "
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DoubleBufferedTableLayoutPanel1 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents zg1 As ZedGraph.ZedGraphControl
    Friend WithEvents ComboBox2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents NewPanelEx1 As DevComponents.DotNetBar.PanelEx

End Class
