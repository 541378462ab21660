Partial Class systemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(systemsettings))
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s9, 1, 10)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s8, 1, 9)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s7, 1, 8)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s6, 1, 7)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s5, 1, 6)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s4, 1, 5)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s3, 1, 4)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s2, 1, 3)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.lthirteen, 2, 14)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.ltwelve, 2, 13)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.leleven, 2, 12)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.lone, 2, 2)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.lten, 2, 11)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.ltwo, 2, 3)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.lthree, 2, 4)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.lnine, 2, 10)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.lfour, 2, 5)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.lfive, 2, 6)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.leight, 2, 9)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.lsix, 2, 7)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.lseven, 2, 8)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label113, 0, 2)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label114, 0, 3)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label115, 0, 4)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label116, 0, 5)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label117, 0, 6)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label118, 0, 7)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label119, 0, 8)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label120, 0, 9)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label121, 0, 10)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label122, 0, 11)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label123, 0, 12)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label124, 0, 13)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label125, 0, 14)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label31, 0, 1)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s1, 1, 2)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label30, 0, 15)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label3, 0, 16)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.secstartl, 2, 16)
        Me.DoubleBufferedTableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.DoubleBufferedTableLayoutPanel12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleBufferedTableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel12.Name = "DoubleBufferedTableLayoutPanel12"
        Me.DoubleBufferedTableLayoutPanel12.RowCount = 17
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel12.Size = New System.Drawing.Size(136, 479)
        Me.DoubleBufferedTableLayoutPanel12.TabIndex = 23
        Me.DoubleBufferedTableLayoutPanel12.TabStop = True
        '
        'NewPanelEx8
        '
        Me.NewPanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.DoubleBufferedTableLayoutPanel12.SetColumnSpan(Me.NewPanelEx8, 3)
        Me.NewPanelEx8.Controls.Add(Me.LabelX8)
        Me.NewPanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx8.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx8.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx8.Name = "NewPanelEx8"
        Me.NewPanelEx8.Size = New System.Drawing.Size(134, 20)
        Me.NewPanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx8.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx8.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx8.Style.GradientAngle = 90
        Me.NewPanelEx8.TabIndex = 396
        Me.NewPanelEx8.Text = "Secure Settings"
        '
        'LabelX8
        '
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX8.Image = CType(resources.GetObject("LabelX8.Image"), System.Drawing.Image)
        Me.LabelX8.Location = New System.Drawing.Point(114, 0)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(20, 20)
        Me.LabelX8.TabIndex = 1
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.White
        Me.Label113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label113.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(1, 73)
        Me.Label113.Margin = New System.Windows.Forms.Padding(0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(25, 26)
        Me.Label113.TabIndex = 369
        Me.Label113.Text = "<"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.White
        Me.Label114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label114.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(1, 100)
        Me.Label114.Margin = New System.Windows.Forms.Padding(0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(25, 26)
        Me.Label114.TabIndex = 370
        Me.Label114.Text = "<"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.White
        Me.Label115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label115.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(1, 127)
        Me.Label115.Margin = New System.Windows.Forms.Padding(0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(25, 26)
        Me.Label115.TabIndex = 371
        Me.Label115.Text = "<"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.White
        Me.Label116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label116.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(1, 154)
        Me.Label116.Margin = New System.Windows.Forms.Padding(0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(25, 26)
        Me.Label116.TabIndex = 372
        Me.Label116.Text = "<"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.White
        Me.Label117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label117.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(1, 181)
        Me.Label117.Margin = New System.Windows.Forms.Padding(0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(25, 26)
        Me.Label117.TabIndex = 373
        Me.Label117.Text = "<"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.White
        Me.Label118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label118.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(1, 208)
        Me.Label118.Margin = New System.Windows.Forms.Padding(0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(25, 26)
        Me.Label118.TabIndex = 374
        Me.Label118.Text = "<"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.White
        Me.Label119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label119.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(1, 235)
        Me.Label119.Margin = New System.Windows.Forms.Padding(0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(25, 26)
        Me.Label119.TabIndex = 375
        Me.Label119.Text = "<"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.White
        Me.Label120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label120.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(1, 262)
        Me.Label120.Margin = New System.Windows.Forms.Padding(0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(25, 26)
        Me.Label120.TabIndex = 376
        Me.Label120.Text = "<"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.White
        Me.Label121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label121.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(1, 289)
        Me.Label121.Margin = New System.Windows.Forms.Padding(0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(25, 26)
        Me.Label121.TabIndex = 377
        Me.Label121.Text = "<"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.White
        Me.Label122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label122.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(1, 316)
        Me.Label122.Margin = New System.Windows.Forms.Padding(0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(25, 26)
        Me.Label122.TabIndex = 378
        Me.Label122.Text = "<"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label123.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(1, 343)
        Me.Label123.Margin = New System.Windows.Forms.Padding(0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(25, 26)
        Me.Label123.TabIndex = 379
        Me.Label123.Text = "<"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.White
        Me.Label124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label124.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(1, 370)
        Me.Label124.Margin = New System.Windows.Forms.Padding(0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(25, 26)
        Me.Label124.TabIndex = 380
        Me.Label124.Text = "<"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.White
        Me.Label125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label125.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(1, 397)
        Me.Label125.Margin = New System.Windows.Forms.Padding(0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(25, 26)
        Me.Label125.TabIndex = 381
        Me.Label125.Text = "=>"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel12.SetColumnSpan(Me.Label31, 3)
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(1, 22)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(134, 50)
        Me.Label31.TabIndex = 335
        Me.Label31.Text = "% of Maximum Stake to Bet per Odds Range"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel12.SetColumnSpan(Me.Label30, 2)
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(1, 424)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(81, 28)
        Me.Label30.TabIndex = 23
        Me.Label30.Text = "Max Stake"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel12.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 453)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 25)
        Me.Label3.TabIndex = 395
        Me.Label3.Text = "Start Bank "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel21
        '
        Me.NewPanel21.Controls.Add(Me.NewPanel22)
        Me.NewPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel21.Location = New System.Drawing.Point(589, 3)
        Me.NewPanel21.Name = "NewPanel21"
        Me.NewPanel21.Size = New System.Drawing.Size(202, 498)
        Me.NewPanel21.TabIndex = 50
        '
        'NewPanel22
        '
        Me.NewPanel22.Controls.Add(Me.DoubleBufferedTableLayoutPanel15)
        Me.NewPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel22.Location = New System.Drawing.Point(0, 0)
        Me.NewPanel22.Name = "NewPanel22"
        Me.NewPanel22.Size = New System.Drawing.Size(202, 498)
        Me.NewPanel22.TabIndex = 52
        '
        'DoubleBufferedTableLayoutPanel15
        '
        Me.DoubleBufferedTableLayoutPanel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel15.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.NewPanelEx9, 0, 0)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.NewPanel6, 0, 13)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.advfixedlb, 0, 3)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.Label92, 0, 6)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.rootperl, 1, 10)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.tkellydivisor, 1, 6)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.square2, 0, 12)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.square1, 0, 11)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.Label95, 0, 10)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.Label98, 0, 1)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.Label99, 0, 2)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.advfixedstart, 1, 1)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.advfixedper, 1, 2)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.Label51, 0, 5)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.tkellystart, 1, 5)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.Label97, 0, 7)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.tkellypercent, 1, 7)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.Label4, 0, 9)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.rootstartl, 1, 9)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.NewPanelEx10, 0, 4)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.NewPanelEx11, 0, 8)
        Me.DoubleBufferedTableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel15.Name = "DoubleBufferedTableLayoutPanel15"
        Me.DoubleBufferedTableLayoutPanel15.RowCount = 14
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel15.Size = New System.Drawing.Size(202, 498)
        Me.DoubleBufferedTableLayoutPanel15.TabIndex = 40
        Me.DoubleBufferedTableLayoutPanel15.TabStop = True
        '
        'NewPanelEx9
        '
        Me.NewPanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.DoubleBufferedTableLayoutPanel15.SetColumnSpan(Me.NewPanelEx9, 2)
        Me.NewPanelEx9.Controls.Add(Me.LabelX9)
        Me.NewPanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx9.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx9.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx9.Name = "NewPanelEx9"
        Me.NewPanelEx9.Size = New System.Drawing.Size(200, 23)
        Me.NewPanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx9.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx9.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx9.Style.GradientAngle = 90
        Me.NewPanelEx9.TabIndex = 345
        Me.NewPanelEx9.Text = "Fixed Settings"
        '
        'LabelX9
        '
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX9.Image = CType(resources.GetObject("LabelX9.Image"), System.Drawing.Image)
        Me.LabelX9.Location = New System.Drawing.Point(180, 0)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(20, 23)
        Me.LabelX9.TabIndex = 1
        '
        'NewPanel6
        '
        Me.NewPanel6.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel15.SetColumnSpan(Me.NewPanel6, 2)
        Me.NewPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel6.Location = New System.Drawing.Point(1, 350)
        Me.NewPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel6.Name = "NewPanel6"
        Me.NewPanel6.Size = New System.Drawing.Size(200, 147)
        Me.NewPanel6.TabIndex = 24
        '
        'advfixedlb
        '
        Me.advfixedlb.AutoSize = True
        Me.advfixedlb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel15.SetColumnSpan(Me.advfixedlb, 2)
        Me.advfixedlb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.advfixedlb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.advfixedlb.Location = New System.Drawing.Point(1, 79)
        Me.advfixedlb.Margin = New System.Windows.Forms.Padding(0)
        Me.advfixedlb.Name = "advfixedlb"
        Me.advfixedlb.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.advfixedlb.Size = New System.Drawing.Size(200, 35)
        Me.advfixedlb.TabIndex = 61
        Me.advfixedlb.Text = "Use <LB> to Signify Last Bet "
        Me.advfixedlb.UseVisualStyleBackColor = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.White
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(1, 162)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(119, 22)
        Me.Label92.TabIndex = 333
        Me.Label92.Text = "Divisor"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'square2
        '
        Me.square2.AutoSize = True
        Me.square2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel15.SetColumnSpan(Me.square2, 2)
        Me.square2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.square2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.square2.Location = New System.Drawing.Point(1, 314)
        Me.square2.Margin = New System.Windows.Forms.Padding(0)
        Me.square2.Name = "square2"
        Me.square2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.square2.Size = New System.Drawing.Size(200, 35)
        Me.square2.TabIndex = 68
        Me.square2.Text = "Do include global bank in calculations"
        Me.square2.UseVisualStyleBackColor = False
        '
        'square1
        '
        Me.square1.AutoSize = True
        Me.square1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel15.SetColumnSpan(Me.square1, 2)
        Me.square1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.square1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.square1.Location = New System.Drawing.Point(1, 278)
        Me.square1.Margin = New System.Windows.Forms.Padding(0)
        Me.square1.Name = "square1"
        Me.square1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.square1.Size = New System.Drawing.Size(200, 35)
        Me.square1.TabIndex = 67
        Me.square1.Text = "Do NOT include global bank in calcs."
        Me.square1.UseVisualStyleBackColor = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(1, 255)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(119, 22)
        Me.Label95.TabIndex = 303
        Me.Label95.Text = "Percent % to Bet "
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.White
        Me.Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(1, 25)
        Me.Label98.Margin = New System.Windows.Forms.Padding(0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(119, 22)
        Me.Label98.TabIndex = 337
        Me.Label98.Text = "Start Bank "
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(1, 48)
        Me.Label99.Margin = New System.Windows.Forms.Padding(0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(119, 30)
        Me.Label99.TabIndex = 338
        Me.Label99.Text = "% Bank as Target "
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(1, 139)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(119, 22)
        Me.Label51.TabIndex = 334
        Me.Label51.Text = "Start Bank"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.White
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(1, 185)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(119, 22)
        Me.Label97.TabIndex = 332
        Me.Label97.Text = "% of Exp. Winners "
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(1, 232)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 22)
        Me.Label4.TabIndex = 344
        Me.Label4.Text = "Start Bank "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NewPanelEx10
        '
        Me.NewPanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.DoubleBufferedTableLayoutPanel15.SetColumnSpan(Me.NewPanelEx10, 2)
        Me.NewPanelEx10.Controls.Add(Me.LabelX10)
        Me.NewPanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx10.Location = New System.Drawing.Point(1, 115)
        Me.NewPanelEx10.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx10.Name = "NewPanelEx10"
        Me.NewPanelEx10.Size = New System.Drawing.Size(200, 23)
        Me.NewPanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx10.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx10.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx10.Style.GradientAngle = 90
        Me.NewPanelEx10.TabIndex = 346
        Me.NewPanelEx10.Text = "Kelly Settings"
        '
        'LabelX10
        '
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX10.Image = CType(resources.GetObject("LabelX10.Image"), System.Drawing.Image)
        Me.LabelX10.Location = New System.Drawing.Point(180, 0)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(20, 23)
        Me.LabelX10.TabIndex = 1
        '
        'NewPanelEx11
        '
        Me.NewPanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.DoubleBufferedTableLayoutPanel15.SetColumnSpan(Me.NewPanelEx11, 2)
        Me.NewPanelEx11.Controls.Add(Me.LabelX11)
        Me.NewPanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx11.Location = New System.Drawing.Point(1, 208)
        Me.NewPanelEx11.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx11.Name = "NewPanelEx11"
        Me.NewPanelEx11.Size = New System.Drawing.Size(200, 23)
        Me.NewPanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx11.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx11.Style.GradientAngle = 90
        Me.NewPanelEx11.TabIndex = 347
        Me.NewPanelEx11.Text = "Square Root Settings"
        '
        'LabelX11
        '
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX11.Image = CType(resources.GetObject("LabelX11.Image"), System.Drawing.Image)
        Me.LabelX11.Location = New System.Drawing.Point(180, 0)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(20, 23)
        Me.LabelX11.TabIndex = 1
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Back Staking Plans - Page 1"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.DoubleBufferedTableLayoutPanel22)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(794, 532)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'DoubleBufferedTableLayoutPanel22
        '
        Me.DoubleBufferedTableLayoutPanel22.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel22.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel22.Controls.Add(Me.NewPanel34, 0, 0)
        Me.DoubleBufferedTableLayoutPanel22.Controls.Add(Me.NewPanel24, 1, 0)
        Me.DoubleBufferedTableLayoutPanel22.Controls.Add(Me.NewPanel28, 2, 0)
        Me.DoubleBufferedTableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel22.Name = "DoubleBufferedTableLayoutPanel22"
        Me.DoubleBufferedTableLayoutPanel22.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel22.Size = New System.Drawing.Size(794, 532)
        Me.DoubleBufferedTableLayoutPanel22.TabIndex = 351
        '
        'NewPanel34
        '
        Me.NewPanel34.Controls.Add(Me.DoubleBufferedTableLayoutPanel28)
        Me.NewPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel34.Location = New System.Drawing.Point(3, 3)
        Me.NewPanel34.Name = "NewPanel34"
        Me.NewPanel34.Size = New System.Drawing.Size(258, 526)
        Me.NewPanel34.TabIndex = 50
        '
        'DoubleBufferedTableLayoutPanel28
        '
        Me.DoubleBufferedTableLayoutPanel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel28.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel28.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.rec3bets, 1, 5)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.sawstoplos, 1, 12)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.sawcom, 0, 14)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.Label109, 0, 12)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.sawlin, 0, 13)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.sawtarge, 1, 11)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.rec3cycles, 1, 4)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.Label108, 0, 11)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.sawstar, 1, 10)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.rec3recover, 1, 3)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.Label107, 0, 10)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.NewPanelEx21, 0, 9)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.rec3dynamic, 0, 7)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.rec3stake, 0, 6)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.PanelEx1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.NewPanel27, 0, 15)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.Label17, 0, 1)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.Label24, 0, 2)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.Label25, 0, 3)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.Label26, 0, 4)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.Label27, 0, 5)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.rec3com, 0, 8)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.rec3startbank, 1, 1)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.rec3percent, 1, 2)
        Me.DoubleBufferedTableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel28.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel28.Margin = New System.Windows.Forms.Padding(1)
        Me.DoubleBufferedTableLayoutPanel28.Name = "DoubleBufferedTableLayoutPanel28"
        Me.DoubleBufferedTableLayoutPanel28.RowCount = 16
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel28.Size = New System.Drawing.Size(258, 526)
        Me.DoubleBufferedTableLayoutPanel28.TabIndex = 0
        '
        'sawcom
        '
        Me.sawcom.AutoSize = True
        Me.sawcom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel28.SetColumnSpan(Me.sawcom, 2)
        Me.sawcom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawcom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sawcom.Location = New System.Drawing.Point(1, 411)
        Me.sawcom.Margin = New System.Windows.Forms.Padding(0)
        Me.sawcom.Name = "sawcom"
        Me.sawcom.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.sawcom.Size = New System.Drawing.Size(256, 50)
        Me.sawcom.TabIndex = 93
        Me.sawcom.Text = "Increase Stakes to Recover Commission aswell - Commission must be turned on to se" & _
            "e effect !"
        Me.sawcom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.sawcom.UseVisualStyleBackColor = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.White
        Me.Label109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label109.Location = New System.Drawing.Point(1, 346)
        Me.Label109.Margin = New System.Windows.Forms.Padding(0)
        Me.Label109.Name = "Label109"
    End Sub
End Class
