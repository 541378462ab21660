Partial Class basset
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 57
        Me.GroupPanel2.Text = "Criteria Settings - Place Bets Only If........."
        '
        'DoubleBufferedTableLayoutPanel2
        '
        Me.DoubleBufferedTableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel2.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 79.89418!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.10582!))
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label32, 0, 7)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label31, 0, 4)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanelEx8, 0, 9)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanelEx7, 0, 6)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanelEx6, 0, 3)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanelEx5, 0, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.maxrunners, 1, 11)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label23, 0, 11)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.ticks, 1, 8)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.minrunners, 1, 10)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label24, 0, 10)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.matched, 1, 5)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label7, 0, 8)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.max, 1, 2)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label12, 0, 5)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label5, 0, 2)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.min, 1, 1)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label4, 0, 1)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.matchswitch, 1, 4)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.tickswitch, 1, 7)
        Me.DoubleBufferedTableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel2.Location = New System.Drawing.Point(0, 6)
        Me.DoubleBufferedTableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel2.Name = "DoubleBufferedTableLayoutPanel2"
        Me.DoubleBufferedTableLayoutPanel2.RowCount = 12
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel2.Size = New System.Drawing.Size(379, 390)
        Me.DoubleBufferedTableLayoutPanel2.TabIndex = 56
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(1, 224)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(300, 32)
        Me.Label32.TabIndex = 68
        Me.Label32.Text = "Use Odds Difference Filter "
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(1, 129)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(300, 32)
        Me.Label31.TabIndex = 67
        Me.Label31.Text = "Use Amount Matched Filter "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanelEx8
        '
        Me.NewPanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel2.SetColumnSpan(Me.NewPanelEx8, 2)
        Me.NewPanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx8.Location = New System.Drawing.Point(1, 288)
        Me.NewPanelEx8.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx8.Name = "NewPanelEx8"
        Me.NewPanelEx8.Size = New System.Drawing.Size(377, 32)
        Me.NewPanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx8.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx8.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx8.Style.GradientAngle = 90
        Me.NewPanelEx8.TabIndex = 60
        Me.NewPanelEx8.Text = "No. Of Runners Filter (Non Runners not Included)"
        '
        'NewPanelEx7
        '
        Me.NewPanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel2.SetColumnSpan(Me.NewPanelEx7, 2)
        Me.NewPanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx7.Location = New System.Drawing.Point(1, 193)
        Me.NewPanelEx7.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx7.Name = "NewPanelEx7"
        Me.NewPanelEx7.Size = New System.Drawing.Size(377, 30)
        Me.NewPanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx7.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx7.Style.GradientAngle = 90
        Me.NewPanelEx7.TabIndex = 60
        Me.NewPanelEx7.Text = "Back/Lay Odds Difference Filter"
        '
        'NewPanelEx6
        '
        Me.NewPanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel2.SetColumnSpan(Me.NewPanelEx6, 2)
        Me.NewPanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx6.Location = New System.Drawing.Point(1, 98)
        Me.NewPanelEx6.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx6.Name = "NewPanelEx6"
        Me.NewPanelEx6.Size = New System.Drawing.Size(377, 30)
        Me.NewPanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx6.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx6.Style.GradientAngle = 90
        Me.NewPanelEx6.TabIndex = 60
        Me.NewPanelEx6.Text = "Amount Matched Filter"
        '
        'NewPanelEx5
        '
        Me.NewPanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel2.SetColumnSpan(Me.NewPanelEx5, 2)
        Me.NewPanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx5.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx5.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx5.Name = "NewPanelEx5"
        Me.NewPanelEx5.Size = New System.Drawing.Size(377, 30)
        Me.NewPanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx5.Style.GradientAngle = 90
        Me.NewPanelEx5.TabIndex = 60
        Me.NewPanelEx5.Text = "Global Minimum and Maximum Odds Filter"
        '
        'maxrunners
        '
        Me.maxrunners.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maxrunners.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxrunners.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.maxrunners.Location = New System.Drawing.Point(306, 358)
        Me.maxrunners.Margin = New System.Windows.Forms.Padding(4)
        Me.maxrunners.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.maxrunners.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.maxrunners.Name = "maxrunners"
        Me.maxrunners.Size = New System.Drawing.Size(68, 22)
        Me.maxrunners.TabIndex = 42
        Me.maxrunners.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(1, 354)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(300, 35)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "No.  of selections must be less than or equal to "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ticks
        '
        Me.ticks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ticks.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ticks.Location = New System.Drawing.Point(303, 258)
        Me.ticks.Margin = New System.Windows.Forms.Padding(1)
        Me.ticks.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ticks.Name = "ticks"
        Me.ticks.Size = New System.Drawing.Size(74, 22)
        Me.ticks.TabIndex = 1
        Me.ticks.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'minrunners
        '
        Me.minrunners.Dock = System.Windows.Forms.DockStyle.Fill
        Me.minrunners.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minrunners.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.minrunners.Location = New System.Drawing.Point(306, 325)
        Me.minrunners.Margin = New System.Windows.Forms.Padding(4)
        Me.minrunners.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.minrunners.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.minrunners.Name = "minrunners"
        Me.minrunners.Size = New System.Drawing.Size(68, 22)
        Me.minrunners.TabIndex = 40
        Me.minrunners.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(1, 321)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(300, 32)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "No.  of selections must be greater than or equal to "
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'matched
        '
        Me.matched.Dock = System.Windows.Forms.DockStyle.Fill
        Me.matched.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.matched.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.matched.Location = New System.Drawing.Point(303, 163)
        Me.matched.Margin = New System.Windows.Forms.Padding(1)
        Me.matched.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.matched.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.matched.Name = "matched"
        Me.matched.Size = New System.Drawing.Size(74, 22)
        Me.matched.TabIndex = 1
        Me.matched.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(1, 257)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(300, 30)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Tick Difference is Less Than or Equal to "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'max
        '
        Me.max.DecimalPlaces = 2
        Me.max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.max.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.max.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.max.Location = New System.Drawing.Point(306, 69)
        Me.max.Margin = New System.Windows.Forms.Padding(4)
        Me.max.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.max.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max.Name = "max"
        Me.max.ReadOnly = True
        Me.max.Size = New System.Drawing.Size(68, 22)
        Me.max.TabIndex = 42
        Me.max.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(1, 162)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(300, 30)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Total Matched on Market is Greater Than"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(1, 65)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(300, 32)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Maximum Odds "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min
        '
        Me.min.DecimalPlaces = 2
        Me.min.Dock = System.Windows.Forms.DockStyle.Fill
        Me.min.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.min.Location = New System.Drawing.Point(306, 36)
        Me.min.Margin = New System.Windows.Forms.Padding(4)
        Me.min.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.min.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min.Name = "min"
        Me.min.ReadOnly = True
        Me.min.Size = New System.Drawing.Size(68, 22)
        Me.min.TabIndex = 40
        Me.min.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(1, 32)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 32)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Minimum Odds "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'matchswitch
        '
        Me.matchswitch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.matchswitch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.matchswitch.Location = New System.Drawing.Point(306, 133)
        Me.matchswitch.Margin = New System.Windows.Forms.Padding(4)
        Me.matchswitch.Name = "matchswitch"
        Me.matchswitch.Size = New System.Drawing.Size(68, 24)
        Me.matchswitch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.matchswitch.TabIndex = 61
        '
        'tickswitch
        '
        Me.tickswitch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tickswitch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tickswitch.Location = New System.Drawing.Point(306, 228)
        Me.tickswitch.Margin = New System.Windows.Forms.Padding(4)
        Me.tickswitch.Name = "tickswitch"
        Me.tickswitch.Size = New System.Drawing.Size(68, 24)
        Me.tickswitch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.tickswitch.TabIndex = 62
        '
        'DoubleBufferedTableLayoutPanel4
        '
        Me.DoubleBufferedTableLayoutPanel4.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.GroupPanel1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel4.Name = "DoubleBufferedTableLayoutPanel4"
        Me.DoubleBufferedTableLayoutPanel4.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 365.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel4.Size = New System.Drawing.Size(393, 486)
        Me.DoubleBufferedTableLayoutPanel4.TabIndex = 57
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel1.Location = New System.Drawing.Point(4, 4)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.GroupPanel1.Size = New System.Drawing.Size(385, 357)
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
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 57
        Me.GroupPanel1.Text = "General Settings"
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label29, 0, 9)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label9, 0, 7)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label8, 0, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.save1, 1, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanelEx4, 0, 8)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanelEx3, 0, 6)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanelEx2, 0, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanelEx1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NumericUpDown2, 1, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label30, 0, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.save3, 0, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonX4, 1, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.save2, 1, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.stamp, 1, 7)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.play, 1, 9)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label1, 0, 3)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(0, 6)
        Me.DoubleBufferedTableLayoutPanel1.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 10
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(379, 325)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 55
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(1, 290)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(300, 34)
        Me.Label29.TabIndex = 67
        Me.Label29.Text = "Place bets even if market has turned IN PLAY"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(1, 226)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(300, 32)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "Date Stamp Resulted Bets"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1, 129)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(300, 32)
        Me.Label8.TabIndex = 65
        Me.Label8.Text = "Auto Save to Desired Location"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'save1
        '
        Me.save1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.save1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.save1.Location = New System.Drawing.Point(306, 100)
        Me.save1.Margin = New System.Windows.Forms.Padding(4)
        Me.save1.Name = "save1"
        Me.save1.Size = New System.Drawing.Size(68, 24)
        Me.save1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.save1.TabIndex = 58
        '
        'NewPanelEx4
        '
        Me.NewPanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.NewPanelEx4, 2)
        Me.NewPanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx4.Location = New System.Drawing.Point(1, 259)
        Me.NewPanelEx4.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx4.Name = "NewPanelEx4"
        Me.NewPanelEx4.Size = New System.Drawing.Size(377, 30)
        Me.NewPanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx4.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx4.Style.GradientAngle = 90
        Me.NewPanelEx4.TabIndex = 60
        Me.NewPanelEx4.Text = "Enable IN PLAY Betting"
        '
        'NewPanelEx3
        '
        Me.NewPanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.NewPanelEx3, 2)
        Me.NewPanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx3.Location = New System.Drawing.Point(1, 195)
        Me.NewPanelEx3.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx3.Name = "NewPanelEx3"
        Me.NewPanelEx3.Size = New System.Drawing.Size(377, 30)
        Me.NewPanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx3.Style.GradientAngle = 90
        Me.NewPanelEx3.TabIndex = 60
        Me.NewPanelEx3.Text = "Date Stamp Selections"
        '
        'NewPanelEx2
        '
        Me.NewPanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.NewPanelEx2, 2)
        Me.NewPanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx2.Location = New System.Drawing.Point(1, 65)
        Me.NewPanelEx2.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx2.Name = "NewPanelEx2"
        Me.NewPanelEx2.Size = New System.Drawing.Size(377, 30)
        Me.NewPanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx2.Style.GradientAngle = 90
        Me.NewPanelEx2.TabIndex = 59
        Me.NewPanelEx2.Text = "Automatic Save Feature"
        '
        'NewPanelEx1
        '
        Me.NewPanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.NewPanelEx1, 2)
        Me.NewPanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx1.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx1.Name = "NewPanelEx1"
        Me.NewPanelEx1.Size = New System.Drawing.Size(377, 30)
        Me.NewPanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx1.Style.GradientAngle = 90
        Me.NewPanelEx1.TabIndex = 58
        Me.NewPanelEx1.Text = "Bet Placement Timing"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(306, 36)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(68, 22)
        Me.NumericUpDown2.TabIndex = 40
        Me.NumericUpDown2.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(1, 32)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(300, 32)
        Me.Label30.TabIndex = 39
        Me.Label30.Text = "Place Bets Before Off (Secs)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'save3
        '
        Me.save3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.save3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.save3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.save3.Location = New System.Drawing.Point(2, 166)
        Me.save3.Margin = New System.Windows.Forms.Padding(1, 4, 1, 1)
        Me.save3.Name = "save3"
        Me.save3.Size = New System.Drawing.Size(298, 22)
        Me.save3.TabIndex = 55
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Location = New System.Drawing.Point(303, 163)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(74, 30)
        Me.ButtonX4.TabIndex = 61
        Me.ButtonX4.Text = "Browse"
        '
        'save2
        '
        Me.save2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.save2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.save2.Location = New System.Drawing.Point(306, 133)
        Me.save2.Margin = New System.Windows.Forms.Padding(4)
        Me.save2.Name = "save2"
        Me.save2.Size = New System.Drawing.Size(68, 24)
        Me.save2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.save2.TabIndex = 62
        '
        'stamp
        '
        Me.stamp.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.stamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stamp.Location = New System.Drawing.Point(306, 230)
        Me.stamp.Margin = New System.Windows.Forms.Padding(4)
        Me.stamp.Name = "stamp"
        Me.stamp.Size = New System.Drawing.Size(68, 24)
        Me.stamp.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.stamp.TabIndex = 63
        '
        'play
        '
        Me.play.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.play.Dock = System.Windows.Forms.DockStyle.Fill
        Me.play.Location = New System.Drawing.Point(306, 294)
        Me.play.Margin = New System.Windows.Forms.Padding(4)
        Me.play.Name = "play"
    End Sub

End Class
