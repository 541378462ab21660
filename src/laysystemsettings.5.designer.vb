Partial Class laysystemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(laysystemsettings))
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx9.Location = New System.Drawing.Point(1, 111)
        Me.PanelEx9.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(254, 25)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx9.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 302
        Me.PanelEx9.Text = "Lay Maria Liab Settings"
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX9.Image = CType(resources.GetObject("LabelX9.Image"), System.Drawing.Image)
        Me.LabelX9.Location = New System.Drawing.Point(234, 0)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(20, 25)
        Me.LabelX9.TabIndex = 1
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.DoubleBufferedTableLayoutPanel5.SetColumnSpan(Me.PanelEx7, 2)
        Me.PanelEx7.Controls.Add(Me.LabelX8)
        Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx7.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx7.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(254, 25)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx7.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 302
        Me.PanelEx7.Text = "Lay 1-4 Settings"
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX8.Image = CType(resources.GetObject("LabelX8.Image"), System.Drawing.Image)
        Me.LabelX8.Location = New System.Drawing.Point(234, 0)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(20, 25)
        Me.LabelX8.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(1, 51)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(151, 23)
        Me.Label31.TabIndex = 262
        Me.Label31.Text = "Percent % to Bet"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DoubleBufferedTableLayoutPanel12
        '
        Me.DoubleBufferedTableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel12.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel5.SetColumnSpan(Me.DoubleBufferedTableLayoutPanel12, 2)
        Me.DoubleBufferedTableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.DoubleBufferedTableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DoubleBufferedTableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label95, 0, 7)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label94, 0, 6)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label93, 0, 5)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label78, 0, 0)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label79, 0, 1)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliab1, 1, 1)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label80, 0, 2)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label81, 0, 3)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliab2, 1, 2)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliab3, 1, 3)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliabp1, 3, 1)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Label82, 3, 0)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliabp2, 3, 2)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliabp3, 3, 3)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.NewPanel14, 2, 0)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliabb, 0, 4)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.NewPanel19, 2, 5)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliab4, 1, 5)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliab5, 1, 6)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliab6, 1, 7)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliabp4, 3, 5)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliabp5, 3, 6)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.mliabp6, 3, 7)
        Me.DoubleBufferedTableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel12.Location = New System.Drawing.Point(1, 168)
        Me.DoubleBufferedTableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel12.Name = "DoubleBufferedTableLayoutPanel12"
        Me.DoubleBufferedTableLayoutPanel12.RowCount = 8
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel12.Size = New System.Drawing.Size(254, 210)
        Me.DoubleBufferedTableLayoutPanel12.TabIndex = 301
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.Location = New System.Drawing.Point(1, 183)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(37, 27)
        Me.Label95.TabIndex = 326
        Me.Label95.Text = "<="
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.White
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.Location = New System.Drawing.Point(1, 155)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(37, 27)
        Me.Label94.TabIndex = 325
        Me.Label94.Text = "<="
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.White
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Location = New System.Drawing.Point(1, 127)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(37, 27)
        Me.Label93.TabIndex = 324
        Me.Label93.Text = "<="
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel12.SetColumnSpan(Me.Label78, 2)
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.ForeColor = System.Drawing.Color.Navy
        Me.Label78.Location = New System.Drawing.Point(1, 1)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(137, 20)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "Odds Range"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.Location = New System.Drawing.Point(1, 22)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(37, 27)
        Me.Label79.TabIndex = 293
        Me.Label79.Text = " <= "
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.White
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.Location = New System.Drawing.Point(1, 50)
        Me.Label80.Margin = New System.Windows.Forms.Padding(0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(37, 27)
        Me.Label80.TabIndex = 294
        Me.Label80.Text = "<="
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.Location = New System.Drawing.Point(1, 78)
        Me.Label81.Margin = New System.Windows.Forms.Padding(0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(37, 27)
        Me.Label81.TabIndex = 295
        Me.Label81.Text = "<="
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.ForeColor = System.Drawing.Color.Navy
        Me.Label82.Location = New System.Drawing.Point(152, 1)
        Me.Label82.Margin = New System.Windows.Forms.Padding(0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(101, 20)
        Me.Label82.TabIndex = 299
        Me.Label82.Text = "% of Bank"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel14
        '
        Me.NewPanel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NewPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel14.Location = New System.Drawing.Point(139, 1)
        Me.NewPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel14.Name = "NewPanel14"
        Me.DoubleBufferedTableLayoutPanel12.SetRowSpan(Me.NewPanel14, 4)
        Me.NewPanel14.Size = New System.Drawing.Size(12, 104)
        Me.NewPanel14.TabIndex = 303
        '
        'mliabb
        '
        Me.mliabb.AutoSize = True
        Me.mliabb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel12.SetColumnSpan(Me.mliabb, 4)
        Me.mliabb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mliabb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mliabb.Location = New System.Drawing.Point(1, 106)
        Me.mliabb.Margin = New System.Windows.Forms.Padding(0)
        Me.mliabb.Name = "mliabb"
        Me.mliabb.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.mliabb.Size = New System.Drawing.Size(252, 20)
        Me.mliabb.TabIndex = 316
        Me.mliabb.Text = "Use Additional Bands"
        Me.mliabb.UseVisualStyleBackColor = False
        '
        'NewPanel19
        '
        Me.NewPanel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NewPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel19.Location = New System.Drawing.Point(139, 127)
        Me.NewPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel19.Name = "NewPanel19"
        Me.DoubleBufferedTableLayoutPanel12.SetRowSpan(Me.NewPanel19, 3)
        Me.NewPanel19.Size = New System.Drawing.Size(12, 83)
        Me.NewPanel19.TabIndex = 317
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel5.SetColumnSpan(Me.Label76, 2)
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(1, 137)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(254, 30)
        Me.Label76.TabIndex = 300
        Me.Label76.Text = "Default Odds Ranges are 3.5 , 7.5 and 11.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Default Liab to Bet is 1%, 0.6% and 0.4%  "
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(1, 379)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(151, 21)
        Me.Label85.TabIndex = 302
        Me.Label85.Text = "Start Bank"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(1, 401)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(151, 21)
        Me.Label86.TabIndex = 304
        Me.Label86.Text = "Bets Per Day"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(1, 27)
        Me.Label61.Margin = New System.Windows.Forms.Padding(0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(151, 23)
        Me.Label61.TabIndex = 309
        Me.Label61.Text = "Start Bank"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mliabman
        '
        Me.mliabman.AutoSize = True
        Me.mliabman.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel5.SetColumnSpan(Me.mliabman, 2)
        Me.mliabman.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mliabman.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mliabman.Location = New System.Drawing.Point(2, 424)
        Me.mliabman.Margin = New System.Windows.Forms.Padding(1)
        Me.mliabman.Name = "mliabman"
        Me.mliabman.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.mliabman.Size = New System.Drawing.Size(252, 20)
        Me.mliabman.TabIndex = 306
        Me.mliabman.Text = "Use <LB> to signify last bet"
        Me.mliabman.UseVisualStyleBackColor = False
        '
        'NewPanel7
        '
        Me.NewPanel7.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel5.SetColumnSpan(Me.NewPanel7, 2)
        Me.NewPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel7.Location = New System.Drawing.Point(1, 446)
        Me.NewPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel7.Name = "NewPanel7"
        Me.NewPanel7.Size = New System.Drawing.Size(254, 41)
        Me.NewPanel7.TabIndex = 311
        '
        'lay14lb
        '
        Me.lay14lb.AutoSize = True
        Me.lay14lb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel5.SetColumnSpan(Me.lay14lb, 2)
        Me.lay14lb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lay14lb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lay14lb.Location = New System.Drawing.Point(1, 75)
        Me.lay14lb.Margin = New System.Windows.Forms.Padding(0)
        Me.lay14lb.Name = "lay14lb"
        Me.lay14lb.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lay14lb.Size = New System.Drawing.Size(254, 35)
        Me.lay14lb.TabIndex = 312
        Me.lay14lb.Text = "Use <LB> to signify last bet - Will only be applied if the series deficit is zero " & _
            "(0)"
        Me.lay14lb.UseVisualStyleBackColor = False
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Page 1 of Lay Staking Plan Settings"
        '
        'DoubleBufferedTableLayoutPanel6
        '
        Me.DoubleBufferedTableLayoutPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel6.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.DoubleBufferedTableLayoutPanel7, 0, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.SuperTabControl1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel6.Name = "DoubleBufferedTableLayoutPanel6"
        Me.DoubleBufferedTableLayoutPanel6.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel6.Size = New System.Drawing.Size(784, 562)
        Me.DoubleBufferedTableLayoutPanel6.TabIndex = 369
        '
        'DoubleBufferedTableLayoutPanel7
        '
        Me.DoubleBufferedTableLayoutPanel7.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel7.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.ButtonX1, 2, 0)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.ButtonX3, 3, 0)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.ButtonX2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Panel2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel7.Location = New System.Drawing.Point(0, 522)
        Me.DoubleBufferedTableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel7.Name = "DoubleBufferedTableLayoutPanel7"
        Me.DoubleBufferedTableLayoutPanel7.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel7.Size = New System.Drawing.Size(784, 40)
        Me.DoubleBufferedTableLayoutPanel7.TabIndex = 7
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(395, 3)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(190, 34)
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Text = "Save Changes"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.Location = New System.Drawing.Point(591, 3)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(190, 34)
        Me.ButtonX3.TabIndex = 2
        Me.ButtonX3.Text = "Cancel "
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(190, 34)
        Me.ButtonX2.TabIndex = 3
        Me.ButtonX2.Text = "Reset Settings"
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(199, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(190, 34)
        Me.Panel2.TabIndex = 4
        '
        'SuperTabControl1
        '
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.ControlBox.Visible = False
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(784, 522)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabIndex = 8
        Me.SuperTabControl1.TabLayoutType = DevComponents.DotNetBar.eSuperTabLayoutType.SingleLineFit
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2})
        Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.DoubleBufferedTableLayoutPanel2)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(784, 494)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'DoubleBufferedTableLayoutPanel2
        '
        Me.DoubleBufferedTableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel2.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanel5, 1, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanel4, 0, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanel6, 2, 0)
        Me.DoubleBufferedTableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel2.ForeColor = System.Drawing.Color.Black
        Me.DoubleBufferedTableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel2.Name = "DoubleBufferedTableLayoutPanel2"
        Me.DoubleBufferedTableLayoutPanel2.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel2.Size = New System.Drawing.Size(784, 494)
        Me.DoubleBufferedTableLayoutPanel2.TabIndex = 368
        '
        'NewPanel5
        '
        Me.NewPanel5.Controls.Add(Me.DoubleBufferedTableLayoutPanel3)
        Me.NewPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel5.Location = New System.Drawing.Point(277, 3)
        Me.NewPanel5.Name = "NewPanel5"
        Me.NewPanel5.Size = New System.Drawing.Size(268, 488)
        Me.NewPanel5.TabIndex = 1
        '
        'DoubleBufferedTableLayoutPanel3
        '
        Me.DoubleBufferedTableLayoutPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel3.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.PanelEx12, 0, 9)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.PanelEx11, 0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label42, 0, 1)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label43, 0, 2)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label45, 0, 3)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label46, 0, 4)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.perreclink, 0, 7)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.perrecstart, 1, 1)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.perrecpercent, 1, 2)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.perrecamount, 1, 3)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.perreccycle, 1, 4)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.perreccom, 0, 8)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label47, 0, 5)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.perrecbets, 1, 5)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.perrecinitialstake, 0, 6)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label49, 0, 11)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label50, 0, 12)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label51, 0, 13)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.laylabo14, 0, 14)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.laylabo13, 1, 13)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.laylabo11, 1, 11)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.laylabo12, 1, 12)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.NewPanel17, 0, 15)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label77, 0, 10)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.laylabstartl, 1, 10)
        Me.DoubleBufferedTableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Name = "DoubleBufferedTableLayoutPanel3"
        Me.DoubleBufferedTableLayoutPanel3.RowCount = 16
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel3.Size = New System.Drawing.Size(268, 488)
        Me.DoubleBufferedTableLayoutPanel3.TabIndex = 0
        '
        'PanelEx12
        '
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.DoubleBufferedTableLayoutPanel3.SetColumnSpan(Me.PanelEx12, 2)
        Me.PanelEx12.Controls.Add(Me.LabelX14)
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx12.Location = New System.Drawing.Point(1, 285)
        Me.PanelEx12.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(266, 30)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx12.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 302
        Me.PanelEx12.Text = "Lay Labouchere Settings"
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX14.Image = CType(resources.GetObject("LabelX14.Image"), System.Drawing.Image)
        Me.LabelX14.Location = New System.Drawing.Point(246, 0)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(20, 30)
        Me.LabelX14.TabIndex = 1
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.DoubleBufferedTableLayoutPanel3.SetColumnSpan(Me.PanelEx11, 2)
        Me.PanelEx11.Controls.Add(Me.LabelX13)
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx11.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx11.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(266, 35)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx11.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 302
        Me.PanelEx11.Text = "Lay % Recovery Settings"
        '
        'LabelX13
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX13.Image = CType(resources.GetObject("LabelX13.Image"), System.Drawing.Image)
        Me.LabelX13.Location = New System.Drawing.Point(246, 0)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(20, 35)
        Me.LabelX13.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(1, 37)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(159, 22)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "Start Bank "
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(1, 60)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(159, 22)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "Percent % to Bet "
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(1, 83)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(159, 27)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "Recovery Percentage "
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(1, 111)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(159, 27)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "Cycle Reset "
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'perreclink
        '
        Me.perreclink.AutoSize = True
        Me.perreclink.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel3.SetColumnSpan(Me.perreclink, 2)
        Me.perreclink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.perreclink.Location = New System.Drawing.Point(1, 198)
        Me.perreclink.Margin = New System.Windows.Forms.Padding(0)
        Me.perreclink.Name = "perreclink"
        Me.perreclink.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.perreclink.Size = New System.Drawing.Size(266, 35)
        Me.perreclink.TabIndex = 5
        Me.perreclink.Text = "Always Link Initial Stake to Cumulative Bank "
        Me.perreclink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.perreclink.UseVisualStyleBackColor = False
        '
        'perreccom
        '
        Me.perreccom.AutoSize = True
        Me.perreccom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel3.SetColumnSpan(Me.perreccom, 2)
        Me.perreccom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.perreccom.Location = New System.Drawing.Point(1, 234)
        Me.perreccom.Margin = New System.Windows.Forms.Padding(0)
        Me.perreccom.Name = "perreccom"
        Me.perreccom.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.perreccom.Size = New System.Drawing.Size(266, 50)
        Me.perreccom.TabIndex = 12
        Me.perreccom.Text = "Increase Stakes to Recover Commission aswell - Commission must be turned on to see" & _
            " effect !"
        Me.perreccom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.perreccom.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(1, 139)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(159, 27)
        Me.Label47.TabIndex = 10
        Me.Label47.Text = "Over No. Of Bets "
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'perrecinitialstake
        '
        Me.perrecinitialstake.AutoSize = True
        Me.perrecinitialstake.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel3.SetColumnSpan(Me.perrecinitialstake, 2)
        Me.perrecinitialstake.Dock = System.Windows.Forms.DockStyle.Fill
        Me.perrecinitialstake.Location = New System.Drawing.Point(1, 167)
        Me.perrecinitialstake.Margin = New System.Windows.Forms.Padding(0)
        Me.perrecinitialstake.Name = "perrecinitialstake"
        Me.perrecinitialstake.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.perrecinitialstake.Size = New System.Drawing.Size(266, 30)
        Me.perrecinitialstake.TabIndex = 13
        Me.perrecinitialstake.Text = "Recover Initial Stake Aswell "
        Me.perrecinitialstake.UseVisualStyleBackColor = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(1, 339)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(159, 27)
        Me.Label49.TabIndex = 15
        Me.Label49.Text = "Lowest Unit "
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(1, 367)
        Me.Label50.Margin = New System.Windows.Forms.Padding(0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(159, 27)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "Highest Unit "
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(1, 395)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(159, 27)
        Me.Label51.TabIndex = 17
        Me.Label51.Text = "Max Units To Bet"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'laylabo14
        '
        Me.laylabo14.AutoSize = True
        Me.laylabo14.BackColor = System.Drawing.Color.Silver
        Me.DoubleBufferedTableLayoutPanel3.SetColumnSpan(Me.laylabo14, 2)
        Me.laylabo14.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
