Partial Class laysystemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(laysystemsettings))
        Me.laylabo14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.laylabo14.ForeColor = System.Drawing.Color.Blue
        Me.laylabo14.Location = New System.Drawing.Point(1, 423)
        Me.laylabo14.Margin = New System.Windows.Forms.Padding(0)
        Me.laylabo14.Name = "laylabo14"
        Me.laylabo14.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.laylabo14.Size = New System.Drawing.Size(266, 30)
        Me.laylabo14.TabIndex = 18
        Me.laylabo14.Text = "Use Reverse Lay Labouchere "
        Me.laylabo14.UseVisualStyleBackColor = False
        '
        'NewPanel17
        '
        Me.NewPanel17.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel3.SetColumnSpan(Me.NewPanel17, 2)
        Me.NewPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel17.Location = New System.Drawing.Point(1, 454)
        Me.NewPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel17.Name = "NewPanel17"
        Me.NewPanel17.Size = New System.Drawing.Size(266, 33)
        Me.NewPanel17.TabIndex = 22
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.White
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(1, 316)
        Me.Label77.Margin = New System.Windows.Forms.Padding(0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(159, 22)
        Me.Label77.TabIndex = 23
        Me.Label77.Text = "Start Bank "
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NewPanel4
        '
        Me.NewPanel4.Controls.Add(Me.NewPanel1)
        Me.NewPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel4.Location = New System.Drawing.Point(3, 3)
        Me.NewPanel4.Name = "NewPanel4"
        Me.NewPanel4.Size = New System.Drawing.Size(268, 488)
        Me.NewPanel4.TabIndex = 0
        '
        'NewPanel1
        '
        Me.NewPanel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NewPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NewPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel8)
        Me.NewPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel1.Location = New System.Drawing.Point(0, 0)
        Me.NewPanel1.Name = "NewPanel1"
        Me.NewPanel1.Size = New System.Drawing.Size(268, 488)
        Me.NewPanel1.TabIndex = 367
        '
        'DoubleBufferedTableLayoutPanel8
        '
        Me.DoubleBufferedTableLayoutPanel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel8.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.DoubleBufferedTableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.CheckBox4, 0, 3)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.advhipropercent, 1, 2)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.Label38, 0, 2)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.Label37, 0, 1)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.PanelEx8, 0, 0)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.advhiprostart, 1, 1)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.PanelEx10, 0, 4)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.lkellystart, 1, 7)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.Label21, 0, 5)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.lkellydivisor, 1, 6)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.Label23, 0, 7)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.lkellypercent, 1, 5)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.Label24, 0, 6)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.CheckBox1, 0, 8)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.CheckBox2, 0, 9)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.CheckBox3, 0, 10)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.PanelEx15, 0, 11)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.Label8, 0, 12)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.Label10, 0, 13)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.goffstart, 1, 12)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.goffpercent, 1, 13)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.goffswitch, 0, 14)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.Label13, 0, 15)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.Label14, 0, 16)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.gofflarge, 1, 15)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.goffrecover, 1, 16)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.Panel1, 0, 17)
        Me.DoubleBufferedTableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel8.Name = "DoubleBufferedTableLayoutPanel8"
        Me.DoubleBufferedTableLayoutPanel8.RowCount = 18
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel8.Size = New System.Drawing.Size(268, 488)
        Me.DoubleBufferedTableLayoutPanel8.TabIndex = 363
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel8.SetColumnSpan(Me.CheckBox4, 2)
        Me.CheckBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(1, 73)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CheckBox4.Size = New System.Drawing.Size(266, 23)
        Me.CheckBox4.TabIndex = 280
        Me.CheckBox4.Text = "Use <LB> to signify last bet"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(1, 49)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(172, 23)
        Me.Label38.TabIndex = 264
        Me.Label38.Text = "Percent To Bet (initial) "
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(1, 25)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(172, 23)
        Me.Label37.TabIndex = 262
        Me.Label37.Text = "Start Bank"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.DoubleBufferedTableLayoutPanel8.SetColumnSpan(Me.PanelEx8, 2)
        Me.PanelEx8.Controls.Add(Me.LabelX10)
        Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx8.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx8.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(266, 23)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx8.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 302
        Me.PanelEx8.Text = "Lay HiPro86 SP4 Settings"
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX10.Image = CType(resources.GetObject("LabelX10.Image"), System.Drawing.Image)
        Me.LabelX10.Location = New System.Drawing.Point(246, 0)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(20, 23)
        Me.LabelX10.TabIndex = 1
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.DoubleBufferedTableLayoutPanel8.SetColumnSpan(Me.PanelEx10, 2)
        Me.PanelEx10.Controls.Add(Me.LabelX11)
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx10.Location = New System.Drawing.Point(1, 97)
        Me.PanelEx10.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Size = New System.Drawing.Size(266, 25)
        Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx10.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx10.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx10.Style.GradientAngle = 90
        Me.PanelEx10.TabIndex = 302
        Me.PanelEx10.Text = "Lay Kelly Settings"
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX11.Image = CType(resources.GetObject("LabelX11.Image"), System.Drawing.Image)
        Me.LabelX11.Location = New System.Drawing.Point(246, 0)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(20, 25)
        Me.LabelX11.TabIndex = 1
        '
        'lkellystart
        '
        Me.lkellystart.BackColor = System.Drawing.Color.White
        Me.lkellystart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lkellystart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lkellystart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkellystart.ForeColor = System.Drawing.Color.Black
        Me.lkellystart.Location = New System.Drawing.Point(177, 174)
        Me.lkellystart.Name = "lkellystart"
        Me.lkellystart.Size = New System.Drawing.Size(87, 15)
        Me.lkellystart.TabIndex = 19
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(1, 123)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(172, 23)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Edge(Expectation) %"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(1, 171)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(172, 23)
        Me.Label23.TabIndex = 311
        Me.Label23.Text = "Start Bank "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(1, 147)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(172, 23)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Divisor "
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel8.SetColumnSpan(Me.CheckBox1, 2)
        Me.CheckBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(1, 195)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.CheckBox1.Size = New System.Drawing.Size(266, 40)
        Me.CheckBox1.TabIndex = 313
        Me.CheckBox1.Text = "Base on Start Bank Only - Fixed "
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel8.SetColumnSpan(Me.CheckBox2, 2)
        Me.CheckBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(1, 236)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.CheckBox2.Size = New System.Drawing.Size(266, 40)
        Me.CheckBox2.TabIndex = 314
        Me.CheckBox2.Text = "Base on Cumulative  Bank  - Not Fixed "
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel8.SetColumnSpan(Me.CheckBox3, 2)
        Me.CheckBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(1, 277)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.CheckBox3.Size = New System.Drawing.Size(266, 40)
        Me.CheckBox3.TabIndex = 326
        Me.CheckBox3.Text = "Interpret Fraction to Bet as Liability"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'PanelEx15
        '
        Me.PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.DoubleBufferedTableLayoutPanel8.SetColumnSpan(Me.PanelEx15, 2)
        Me.PanelEx15.Controls.Add(Me.LabelX12)
        Me.PanelEx15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx15.Location = New System.Drawing.Point(1, 318)
        Me.PanelEx15.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx15.Name = "PanelEx15"
        Me.PanelEx15.Size = New System.Drawing.Size(266, 30)
        Me.PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx15.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx15.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx15.Style.GradientAngle = 90
        Me.PanelEx15.TabIndex = 327
        Me.PanelEx15.Text = "Lay Goff Settings"
        '
        'LabelX12
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX12.Image = CType(resources.GetObject("LabelX12.Image"), System.Drawing.Image)
        Me.LabelX12.Location = New System.Drawing.Point(246, 0)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(20, 30)
        Me.LabelX12.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1, 349)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(172, 23)
        Me.Label8.TabIndex = 328
        Me.Label8.Text = "Start Bank"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1, 373)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(172, 23)
        Me.Label10.TabIndex = 329
        Me.Label10.Text = "Percent  % to Bet "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'goffswitch
        '
        Me.goffswitch.AutoSize = True
        Me.goffswitch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel8.SetColumnSpan(Me.goffswitch, 2)
        Me.goffswitch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.goffswitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.goffswitch.Location = New System.Drawing.Point(1, 397)
        Me.goffswitch.Margin = New System.Windows.Forms.Padding(0)
        Me.goffswitch.Name = "goffswitch"
        Me.goffswitch.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.goffswitch.Size = New System.Drawing.Size(266, 23)
        Me.goffswitch.TabIndex = 331
        Me.goffswitch.Text = "Split Loss if Loss Limit Reached"
        Me.goffswitch.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(1, 421)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(172, 23)
        Me.Label13.TabIndex = 332
        Me.Label13.Text = "Loss Amount Limit "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(1, 445)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(172, 34)
        Me.Label14.TabIndex = 334
        Me.Label14.Text = "Recover Split Loss Over x Amount of Bets"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel8.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 480)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(266, 7)
        Me.Panel1.TabIndex = 338
        '
        'NewPanel6
        '
        Me.NewPanel6.Controls.Add(Me.NewPanel16)
        Me.NewPanel6.Controls.Add(Me.NewPanel15)
        Me.NewPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel6.Location = New System.Drawing.Point(551, 3)
        Me.NewPanel6.Name = "NewPanel6"
        Me.NewPanel6.Size = New System.Drawing.Size(230, 488)
        Me.NewPanel6.TabIndex = 1
        '
        'NewPanel16
        '
        Me.NewPanel16.Controls.Add(Me.DoubleBufferedTableLayoutPanel11)
        Me.NewPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel16.Location = New System.Drawing.Point(0, 208)
        Me.NewPanel16.Name = "NewPanel16"
        Me.NewPanel16.Size = New System.Drawing.Size(230, 280)
        Me.NewPanel16.TabIndex = 48
        '
        'DoubleBufferedTableLayoutPanel11
        '
        Me.DoubleBufferedTableLayoutPanel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel11.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.PanelEx14, 0, 0)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label67, 0, 1)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.layupdownstar, 1, 1)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label68, 0, 2)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.layupdownpe, 1, 2)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label72, 0, 3)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label69, 0, 4)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.layupdownwi, 1, 4)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label70, 0, 5)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.layupdownlos, 1, 5)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.layupdownl, 0, 6)
        Me.DoubleBufferedTableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel11.Name = "DoubleBufferedTableLayoutPanel11"
        Me.DoubleBufferedTableLayoutPanel11.RowCount = 7
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel11.Size = New System.Drawing.Size(230, 280)
        Me.DoubleBufferedTableLayoutPanel11.TabIndex = 0
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.DoubleBufferedTableLayoutPanel11.SetColumnSpan(Me.PanelEx14, 2)
        Me.PanelEx14.Controls.Add(Me.LabelX16)
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx14.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx14.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(228, 35)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx14.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 302
        Me.PanelEx14.Text = "Lay % Up Down Settings"
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX16.Image = CType(resources.GetObject("LabelX16.Image"), System.Drawing.Image)
        Me.LabelX16.Location = New System.Drawing.Point(208, 0)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(20, 35)
        Me.LabelX16.TabIndex = 1
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(1, 37)
        Me.Label67.Margin = New System.Windows.Forms.Padding(0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(136, 22)
        Me.Label67.TabIndex = 292
        Me.Label67.Text = "Start Bank"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(1, 60)
        Me.Label68.Margin = New System.Windows.Forms.Padding(0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(136, 30)
        Me.Label68.TabIndex = 294
        Me.Label68.Text = "% to Bet for Initial Stake "
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel11.SetColumnSpan(Me.Label72, 2)
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(1, 91)
        Me.Label72.Margin = New System.Windows.Forms.Padding(0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(228, 60)
        Me.Label72.TabIndex = 301
        Me.Label72.Text = "The settings below increase or decrease the series by your chosen percentage base" & _
            "d on your initial stake"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Location = New System.Drawing.Point(1, 152)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(136, 30)
        Me.Label69.TabIndex = 296
        Me.Label69.Text = "If Bet Wins"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.White
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label70.Location = New System.Drawing.Point(1, 183)
        Me.Label70.Margin = New System.Windows.Forms.Padding(0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(136, 30)
        Me.Label70.TabIndex = 297
        Me.Label70.Text = "If Bet loses"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'layupdownl
        '
        Me.layupdownl.AutoSize = True
        Me.layupdownl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel11.SetColumnSpan(Me.layupdownl, 2)
        Me.layupdownl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layupdownl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layupdownl.Location = New System.Drawing.Point(1, 214)
        Me.layupdownl.Margin = New System.Windows.Forms.Padding(0)
        Me.layupdownl.Name = "layupdownl"
        Me.layupdownl.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.layupdownl.Size = New System.Drawing.Size(228, 65)
        Me.layupdownl.TabIndex = 302
        Me.layupdownl.Text = "Use <LB> to signify last bet - Initial Stake will increase relative to cumulative" & _
            " total."
        Me.layupdownl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layupdownl.UseVisualStyleBackColor = False
        '
        'NewPanel15
        '
        Me.NewPanel15.Controls.Add(Me.DoubleBufferedTableLayoutPanel16)
        Me.NewPanel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.NewPanel15.Location = New System.Drawing.Point(0, 0)
        Me.NewPanel15.Name = "NewPanel15"
        Me.NewPanel15.Size = New System.Drawing.Size(230, 208)
        Me.NewPanel15.TabIndex = 47
        '
        'DoubleBufferedTableLayoutPanel16
        '
        Me.DoubleBufferedTableLayoutPanel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel16.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel16.ColumnCount = 7
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.34343!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.34344!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.34344!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.61279!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.67003!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.34344!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.34344!))
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.PanelEx13, 0, 0)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Label56, 0, 3)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.y1, 5, 3)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x1, 0, 4)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x2, 1, 4)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x3, 2, 4)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x5, 4, 4)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x4, 3, 4)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x6, 5, 4)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x7, 6, 4)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x8, 0, 5)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x9, 1, 5)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x10, 2, 5)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x11, 3, 5)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x12, 4, 5)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x13, 5, 5)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x14, 6, 5)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x15, 0, 6)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x16, 1, 6)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x17, 2, 6)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x18, 3, 6)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x19, 4, 6)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.x20, 5, 6)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.ifwin, 2, 7)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.iflose, 2, 8)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.NewPanel8, 0, 7)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.NewPanel9, 0, 8)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Label57, 0, 2)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Label83, 0, 1)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.layxyzstartl, 4, 1)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.layxyzperl, 4, 2)
        Me.DoubleBufferedTableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel16.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel16.Name = "DoubleBufferedTableLayoutPanel16"
        Me.DoubleBufferedTableLayoutPanel16.RowCount = 9
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel16.Size = New System.Drawing.Size(230, 208)
        Me.DoubleBufferedTableLayoutPanel16.TabIndex = 46
        Me.DoubleBufferedTableLayoutPanel16.TabStop = True
        '
        'PanelEx13
        '
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.PanelEx13, 7)
        Me.PanelEx13.Controls.Add(Me.LabelX15)
        Me.PanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx13.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx13.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Size = New System.Drawing.Size(228, 20)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx13.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 302
        Me.PanelEx13.Text = "Lay XYZ Settings"
        '
        'LabelX15
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX15.Image = CType(resources.GetObject("LabelX15.Image"), System.Drawing.Image)
        Me.LabelX15.Location = New System.Drawing.Point(208, 0)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(20, 20)
        Me.LabelX15.TabIndex = 1
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.Label56, 5)
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(1, 64)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(159, 25)
        Me.Label56.TabIndex = 45
        Me.Label56.Text = "Sequence length"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ifwin
        '
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.ifwin, 5)
        Me.ifwin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ifwin.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ifwin.FormattingEnabled = True
        Me.ifwin.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.ifwin.Location = New System.Drawing.Point(68, 156)
        Me.ifwin.Name = "ifwin"
        Me.ifwin.Size = New System.Drawing.Size(158, 21)
        Me.ifwin.TabIndex = 67
        Me.ifwin.Text = "Go Down One Place "
        '
        'iflose
        '
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.iflose, 5)
        Me.iflose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iflose.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iflose.FormattingEnabled = True
        Me.iflose.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.iflose.Location = New System.Drawing.Point(68, 183)
        Me.iflose.Name = "iflose"
        Me.iflose.Size = New System.Drawing.Size(158, 21)
        Me.iflose.TabIndex = 68
        Me.iflose.Text = "Go Up One Place "
        '
        'NewPanel8
        '
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.NewPanel8, 2)
        Me.NewPanel8.Controls.Add(Me.Label58)
        Me.NewPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel8.Location = New System.Drawing.Point(1, 153)
        Me.NewPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel8.Name = "NewPanel8"
        Me.NewPanel8.Size = New System.Drawing.Size(63, 26)
        Me.NewPanel8.TabIndex = 295
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(0, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(63, 26)
        Me.Label58.TabIndex = 304
        Me.Label58.Text = "If Win"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel9
        '
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.NewPanel9, 2)
        Me.NewPanel9.Controls.Add(Me.Label60)
        Me.NewPanel9.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub
End Class
