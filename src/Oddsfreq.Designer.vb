<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class oddsfreq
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(oddsfreq))
        Me.DoubleBufferedTableLayoutPanel1 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.zed1 = New ZedGraph.ZedGraphControl
        Me.ComboBox1 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.zed1, 0, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ComboBox1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(784, 562)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 3
        '
        'zed1
        '
        Me.zed1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zed1.Location = New System.Drawing.Point(1, 32)
        Me.zed1.Margin = New System.Windows.Forms.Padding(0)
        Me.zed1.Name = "zed1"
        Me.zed1.ScrollGrace = 0
        Me.zed1.ScrollMaxX = 0
        Me.zed1.ScrollMaxY = 0
        Me.zed1.ScrollMaxY2 = 0
        Me.zed1.ScrollMinX = 0
        Me.zed1.ScrollMinY = 0
        Me.zed1.ScrollMinY2 = 0
        Me.zed1.Size = New System.Drawing.Size(782, 529)
        Me.zed1.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "Text"
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ItemHeight = 19
        Me.ComboBox1.Location = New System.Drawing.Point(4, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(776, 25)
        Me.ComboBox1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ComboBox1.TabIndex = 1
        '
        'oddsfreq
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.MinimizeBox = False
        Me.Name = "oddsfreq"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Frequency of Odds "
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DoubleBufferedTableLayoutPanel1 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents zed1 As ZedGraph.ZedGraphControl
    Friend WithEvents ComboBox1 As DevComponents.DotNetBar.Controls.ComboBoxEx
End Class
