<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class instructions1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(instructions1))
        Me.sw = New System.Windows.Forms.PictureBox()
        Me.guide1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.se = New System.Windows.Forms.PictureBox()
        Me.s = New System.Windows.Forms.PictureBox()
        Me.e = New System.Windows.Forms.PictureBox()
        Me.w = New System.Windows.Forms.PictureBox()
        Me.ne = New System.Windows.Forms.PictureBox()
        Me.n = New System.Windows.Forms.PictureBox()
        Me.nw = New System.Windows.Forms.PictureBox()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.label = New System.Windows.Forms.Label()
        Me.go = New DevComponents.DotNetBar.ButtonX()
        CType(Me.sw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.se, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'sw
        '
        Me.sw.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sw.Image = CType(resources.GetObject("sw.Image"), System.Drawing.Image)
        Me.sw.Location = New System.Drawing.Point(207, 383)
        Me.sw.Name = "sw"
        Me.sw.Size = New System.Drawing.Size(198, 146)
        Me.sw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.sw.TabIndex = 1
        Me.sw.TabStop = False
        Me.sw.Visible = False
        '
        'guide1
        '
        Me.guide1.Interval = 500
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.se, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.s, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.e, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.w, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ne, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.n, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.sw, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.nw, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx1, 2, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1024, 762)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'se
        '
        Me.se.Dock = System.Windows.Forms.DockStyle.Fill
        Me.se.Image = CType(resources.GetObject("se.Image"), System.Drawing.Image)
        Me.se.Location = New System.Drawing.Point(718, 383)
        Me.se.Name = "se"
        Me.se.Size = New System.Drawing.Size(198, 146)
        Me.se.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.se.TabIndex = 8
        Me.se.TabStop = False
        Me.se.Visible = False
        '
        's
        '
        Me.s.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s.Image = CType(resources.GetObject("s.Image"), System.Drawing.Image)
        Me.s.Location = New System.Drawing.Point(411, 383)
        Me.s.Name = "s"
        Me.s.Size = New System.Drawing.Size(301, 146)
        Me.s.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.s.TabIndex = 7
        Me.s.TabStop = False
        Me.s.Visible = False
        '
        'e
        '
        Me.e.Dock = System.Windows.Forms.DockStyle.Fill
        Me.e.Image = CType(resources.GetObject("e.Image"), System.Drawing.Image)
        Me.e.Location = New System.Drawing.Point(718, 231)
        Me.e.Name = "e"
        Me.e.Size = New System.Drawing.Size(198, 146)
        Me.e.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.e.TabIndex = 6
        Me.e.TabStop = False
        Me.e.Visible = False
        '
        'w
        '
        Me.w.Dock = System.Windows.Forms.DockStyle.Fill
        Me.w.Image = CType(resources.GetObject("w.Image"), System.Drawing.Image)
        Me.w.Location = New System.Drawing.Point(207, 231)
        Me.w.Name = "w"
        Me.w.Size = New System.Drawing.Size(198, 146)
        Me.w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.w.TabIndex = 5
        Me.w.TabStop = False
        Me.w.Visible = False
        '
        'ne
        '
        Me.ne.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ne.Image = CType(resources.GetObject("ne.Image"), System.Drawing.Image)
        Me.ne.Location = New System.Drawing.Point(718, 79)
        Me.ne.Name = "ne"
        Me.ne.Size = New System.Drawing.Size(198, 146)
        Me.ne.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ne.TabIndex = 4
        Me.ne.TabStop = False
        Me.ne.Visible = False
        '
        'n
        '
        Me.n.Dock = System.Windows.Forms.DockStyle.Fill
        Me.n.Image = CType(resources.GetObject("n.Image"), System.Drawing.Image)
        Me.n.Location = New System.Drawing.Point(411, 79)
        Me.n.Name = "n"
        Me.n.Size = New System.Drawing.Size(301, 146)
        Me.n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.n.TabIndex = 3
        Me.n.TabStop = False
        Me.n.Visible = False
        '
        'nw
        '
        Me.nw.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nw.Image = CType(resources.GetObject("nw.Image"), System.Drawing.Image)
        Me.nw.Location = New System.Drawing.Point(207, 79)
        Me.nw.Name = "nw"
        Me.nw.Size = New System.Drawing.Size(198, 146)
        Me.nw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.nw.TabIndex = 2
        Me.nw.TabStop = False
        Me.nw.Visible = False
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx1.Controls.Add(Me.TableLayoutPanel2)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx1.Location = New System.Drawing.Point(411, 231)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(301, 146)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.Style.WordWrap = True
        Me.PanelEx1.TabIndex = 9
        Me.PanelEx1.Text = "PanelEx1"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonX2, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.label, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.go, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(301, 146)
        Me.TableLayoutPanel2.TabIndex = 11
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX2.Location = New System.Drawing.Point(204, 3)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(94, 24)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX2.TabIndex = 10
        Me.ButtonX2.Text = "Exit Tutorial"
        '
        'label
        '
        Me.label.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.label, 3)
        Me.label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label.Location = New System.Drawing.Point(0, 30)
        Me.label.Margin = New System.Windows.Forms.Padding(0)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(301, 71)
        Me.label.TabIndex = 11
        Me.label.Text = "Text Goes Here ! "
        Me.label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'go
        '
        Me.go.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.go.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.TableLayoutPanel2.SetColumnSpan(Me.go, 3)
        Me.go.Dock = System.Windows.Forms.DockStyle.Fill
        Me.go.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.go.Location = New System.Drawing.Point(3, 104)
        Me.go.Name = "go"
        Me.go.Size = New System.Drawing.Size(295, 39)
        Me.go.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.go.TabIndex = 0
        Me.go.Text = "Go"
        '
        'instructions1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 762)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "instructions1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "instructions1"
        Me.TransparencyKey = System.Drawing.Color.White
        CType(Me.sw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.se, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sw As System.Windows.Forms.PictureBox
    Friend WithEvents guide1 As System.Windows.Forms.Timer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents se As System.Windows.Forms.PictureBox
    Friend WithEvents s As System.Windows.Forms.PictureBox
    Friend WithEvents e As System.Windows.Forms.PictureBox
    Friend WithEvents w As System.Windows.Forms.PictureBox
    Friend WithEvents ne As System.Windows.Forms.PictureBox
    Friend WithEvents n As System.Windows.Forms.PictureBox
    Friend WithEvents nw As System.Windows.Forms.PictureBox
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents go As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents label As System.Windows.Forms.Label
End Class
