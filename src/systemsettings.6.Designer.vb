Partial Class systemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(systemsettings))
        '
        'NewPanelEx2
        '
        Me.NewPanelEx2.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx2.Name = "NewPanelEx2"
        Me.NewPanelEx2.Size = New System.Drawing.Size(214, 20)
        Me.NewPanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx2.Style.GradientAngle = 90
        Me.NewPanelEx2.TabIndex = 329
        Me.NewPanelEx2.Text = "1326 Settings"
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX3.Image = CType(resources.GetObject("LabelX3.Image"), System.Drawing.Image)
        Me.LabelX3.Location = New System.Drawing.Point(194, 0)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(20, 20)
        Me.LabelX3.TabIndex = 1
        '
        'NewPanelEx1
        '
        Me.NewPanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel18.SetColumnSpan(Me.NewPanelEx1, 2)
        Me.NewPanelEx1.Controls.Add(Me.LabelX1)
        Me.NewPanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx1.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx1.Name = "NewPanelEx1"
        Me.NewPanelEx1.Size = New System.Drawing.Size(214, 20)
        Me.NewPanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx1.Style.GradientAngle = 90
        Me.NewPanelEx1.TabIndex = 59
        Me.NewPanelEx1.Text = "Level Settings"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX1.Image = CType(resources.GetObject("LabelX1.Image"), System.Drawing.Image)
        Me.LabelX1.Location = New System.Drawing.Point(194, 0)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(20, 20)
        Me.LabelX1.TabIndex = 0
        '
        'l1326per
        '
        Me.l1326per.AutoSize = True
        Me.l1326per.BackColor = System.Drawing.Color.White
        Me.l1326per.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l1326per.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l1326per.ForeColor = System.Drawing.Color.Black
        Me.l1326per.Location = New System.Drawing.Point(1, 323)
        Me.l1326per.Margin = New System.Windows.Forms.Padding(0)
        Me.l1326per.Name = "l1326per"
        Me.l1326per.Size = New System.Drawing.Size(149, 21)
        Me.l1326per.TabIndex = 32
        Me.l1326per.Text = "Percent % to Bet"
        Me.l1326per.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'l1326start
        '
        Me.l1326start.AutoSize = True
        Me.l1326start.BackColor = System.Drawing.Color.White
        Me.l1326start.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l1326start.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l1326start.ForeColor = System.Drawing.Color.Black
        Me.l1326start.Location = New System.Drawing.Point(1, 301)
        Me.l1326start.Margin = New System.Windows.Forms.Padding(0)
        Me.l1326start.Name = "l1326start"
        Me.l1326start.Size = New System.Drawing.Size(149, 21)
        Me.l1326start.TabIndex = 31
        Me.l1326start.Text = "Start Bank"
        Me.l1326start.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'onethreeratchet
        '
        Me.onethreeratchet.AutoSize = True
        Me.onethreeratchet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel18.SetColumnSpan(Me.onethreeratchet, 2)
        Me.onethreeratchet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onethreeratchet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.onethreeratchet.Location = New System.Drawing.Point(1, 345)
        Me.onethreeratchet.Margin = New System.Windows.Forms.Padding(0)
        Me.onethreeratchet.Name = "onethreeratchet"
        Me.onethreeratchet.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.onethreeratchet.Size = New System.Drawing.Size(214, 35)
        Me.onethreeratchet.TabIndex = 10
        Me.onethreeratchet.Text = "Ratchet Mode  - Never Decrease Stakes "
        Me.onethreeratchet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.onethreeratchet.UseVisualStyleBackColor = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.White
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(1, 22)
        Me.Label89.Margin = New System.Windows.Forms.Padding(0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(149, 21)
        Me.Label89.TabIndex = 41
        Me.Label89.Text = "Start Bank "
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(1, 44)
        Me.Label90.Margin = New System.Windows.Forms.Padding(0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(149, 21)
        Me.Label90.TabIndex = 42
        Me.Label90.Text = "Percent % to Bet "
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.White
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(1, 66)
        Me.Label91.Margin = New System.Windows.Forms.Padding(0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(149, 25)
        Me.Label91.TabIndex = 43
        Me.Label91.Text = "Re-calculate Every "
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'perman
        '
        Me.perman.AutoSize = True
        Me.perman.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel18.SetColumnSpan(Me.perman, 2)
        Me.perman.Dock = System.Windows.Forms.DockStyle.Fill
        Me.perman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.perman.Location = New System.Drawing.Point(1, 259)
        Me.perman.Margin = New System.Windows.Forms.Padding(0)
        Me.perman.Name = "perman"
        Me.perman.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.perman.Size = New System.Drawing.Size(214, 20)
        Me.perman.TabIndex = 7
        Me.perman.Text = "Use <LB> to Signify Last Bet "
        Me.perman.UseVisualStyleBackColor = False
        '
        'ratchet
        '
        Me.ratchet.AutoSize = True
        Me.ratchet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel18.SetColumnSpan(Me.ratchet, 2)
        Me.ratchet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ratchet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ratchet.Location = New System.Drawing.Point(1, 157)
        Me.ratchet.Margin = New System.Windows.Forms.Padding(0)
        Me.ratchet.Name = "ratchet"
        Me.ratchet.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ratchet.Size = New System.Drawing.Size(214, 35)
        Me.ratchet.TabIndex = 5
        Me.ratchet.Text = "Use Ratchet Mode - Never Decrease Stakes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ratchet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ratchet.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(1, 135)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(149, 21)
        Me.Label12.TabIndex = 327
        Me.Label12.Text = "Start Bank"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(1, 113)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(149, 21)
        Me.Label11.TabIndex = 326
        Me.Label11.Text = "Percent % to Bet"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pwd
        '
        Me.pwd.AutoSize = True
        Me.pwd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel18.SetColumnSpan(Me.pwd, 2)
        Me.pwd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pwd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pwd.Location = New System.Drawing.Point(1, 193)
        Me.pwd.Margin = New System.Windows.Forms.Padding(0)
        Me.pwd.Name = "pwd"
        Me.pwd.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.pwd.Size = New System.Drawing.Size(214, 65)
        Me.pwd.TabIndex = 6
        Me.pwd.Text = "When using special code <WDx> with Ratchet Mode enabled - make a one off adjustme" & _
            "nt to stake size"
        Me.pwd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pwd.UseVisualStyleBackColor = False
        '
        'NewPanel26
        '
        Me.NewPanel26.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel18.SetColumnSpan(Me.NewPanel26, 2)
        Me.NewPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel26.Location = New System.Drawing.Point(1, 417)
        Me.NewPanel26.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel26.Name = "NewPanel26"
        Me.NewPanel26.Size = New System.Drawing.Size(214, 80)
        Me.NewPanel26.TabIndex = 328
        '
        'onethreelastbet
        '
        Me.onethreelastbet.AutoSize = True
        Me.onethreelastbet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel18.SetColumnSpan(Me.onethreelastbet, 2)
        Me.onethreelastbet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onethreelastbet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.onethreelastbet.Location = New System.Drawing.Point(1, 381)
        Me.onethreelastbet.Margin = New System.Windows.Forms.Padding(0)
        Me.onethreelastbet.Name = "onethreelastbet"
        Me.onethreelastbet.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.onethreelastbet.Size = New System.Drawing.Size(214, 35)
        Me.onethreelastbet.TabIndex = 11
        Me.onethreelastbet.Text = "Use <LB> to signify Last Bet and recalculate initial stake"
        Me.onethreelastbet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.onethreelastbet.UseVisualStyleBackColor = False
        '
        'NewPanel3
        '
        Me.NewPanel3.Controls.Add(Me.DoubleBufferedTableLayoutPanel6)
        Me.NewPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel3.Location = New System.Drawing.Point(225, 3)
        Me.NewPanel3.Name = "NewPanel3"
        Me.NewPanel3.Size = New System.Drawing.Size(216, 498)
        Me.NewPanel3.TabIndex = 49
        '
        'DoubleBufferedTableLayoutPanel6
        '
        Me.DoubleBufferedTableLayoutPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel6.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.fibresetbox, 0, 5)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.dalembertlink, 0, 10)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.dalembertreset, 1, 9)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label7, 0, 9)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.dalembertpercent, 1, 8)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label73, 0, 8)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.dalembertstart, 1, 7)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label6, 0, 7)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.NewPanelEx3, 0, 6)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.prolabel2, 0, 18)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.prolabel1, 0, 17)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label8, 0, 12)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.tparlaystart, 1, 12)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.tparlaylink, 0, 15)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label9, 0, 14)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.tparlayreset, 1, 14)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label72, 0, 13)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.tparlaypercent, 1, 13)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.prostartbank, 1, 17)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.propercenttobet, 1, 18)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.proratchet, 0, 21)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label13, 0, 19)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.lprodivisor, 1, 19)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label1, 0, 20)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.fibseq2, 0, 4)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.fibseq1, 0, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.fibperl, 1, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label10, 0, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.fibstartl, 1, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label2, 0, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.NewPanelEx4, 0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.prostoplossvalue, 1, 20)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.NewPanel25, 0, 23)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.prointcheck, 0, 22)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.NewPanelEx6, 0, 11)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.NewPanelEx7, 0, 16)
        Me.DoubleBufferedTableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Name = "DoubleBufferedTableLayoutPanel6"
        Me.DoubleBufferedTableLayoutPanel6.RowCount = 24
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel6.Size = New System.Drawing.Size(216, 498)
        Me.DoubleBufferedTableLayoutPanel6.TabIndex = 14
        Me.DoubleBufferedTableLayoutPanel6.TabStop = True
        '
        'fibresetbox
        '
        Me.fibresetbox.AutoSize = True
        Me.fibresetbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.fibresetbox, 2)
        Me.fibresetbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fibresetbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fibresetbox.Location = New System.Drawing.Point(1, 101)
        Me.fibresetbox.Margin = New System.Windows.Forms.Padding(0)
        Me.fibresetbox.Name = "fibresetbox"
        Me.fibresetbox.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.fibresetbox.Size = New System.Drawing.Size(214, 19)
        Me.fibresetbox.TabIndex = 16
        Me.fibresetbox.Text = "Reset Sequence after win "
        Me.fibresetbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fibresetbox.UseVisualStyleBackColor = False
        '
        'dalembertlink
        '
        Me.dalembertlink.AutoSize = True
        Me.dalembertlink.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.dalembertlink, 2)
        Me.dalembertlink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dalembertlink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dalembertlink.Location = New System.Drawing.Point(1, 207)
        Me.dalembertlink.Margin = New System.Windows.Forms.Padding(0)
        Me.dalembertlink.Name = "dalembertlink"
        Me.dalembertlink.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.dalembertlink.Size = New System.Drawing.Size(214, 19)
        Me.dalembertlink.TabIndex = 20
        Me.dalembertlink.Text = "Link Initial Stake to Cumulative Total"
        Me.dalembertlink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.dalembertlink.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(1, 181)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(127, 25)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "Reset Limit"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(1, 161)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(127, 19)
        Me.Label73.TabIndex = 36
        Me.Label73.Text = "Percent % to Bet "
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(1, 141)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 19)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Start Bank"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NewPanelEx3
        '
        Me.NewPanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.NewPanelEx3, 2)
        Me.NewPanelEx3.Controls.Add(Me.LabelX5)
        Me.NewPanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx3.Location = New System.Drawing.Point(1, 121)
        Me.NewPanelEx3.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx3.Name = "NewPanelEx3"
        Me.NewPanelEx3.Size = New System.Drawing.Size(214, 19)
        Me.NewPanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx3.Style.GradientAngle = 90
        Me.NewPanelEx3.TabIndex = 330
        Me.NewPanelEx3.Text = "D'alembert Settings"
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX5.Image = CType(resources.GetObject("LabelX5.Image"), System.Drawing.Image)
        Me.LabelX5.Location = New System.Drawing.Point(194, 0)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(20, 19)
        Me.LabelX5.TabIndex = 1
        '
        'prolabel2
        '
        Me.prolabel2.AutoSize = True
        Me.prolabel2.BackColor = System.Drawing.Color.White
        Me.prolabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prolabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prolabel2.ForeColor = System.Drawing.Color.Black
        Me.prolabel2.Location = New System.Drawing.Point(1, 367)
        Me.prolabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.prolabel2.Name = "prolabel2"
        Me.prolabel2.Size = New System.Drawing.Size(127, 19)
        Me.prolabel2.TabIndex = 331
        Me.prolabel2.Text = "Percent % to Bet"
        Me.prolabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'prolabel1
        '
        Me.prolabel1.AutoSize = True
        Me.prolabel1.BackColor = System.Drawing.Color.White
        Me.prolabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prolabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prolabel1.ForeColor = System.Drawing.Color.Black
        Me.prolabel1.Location = New System.Drawing.Point(1, 347)
        Me.prolabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.prolabel1.Name = "prolabel1"
        Me.prolabel1.Size = New System.Drawing.Size(127, 19)
        Me.prolabel1.TabIndex = 330
        Me.prolabel1.Text = "Start Bank"
        Me.prolabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(1, 247)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 19)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Start Bank "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tparlaylink
        '
        Me.tparlaylink.AutoSize = True
        Me.tparlaylink.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.tparlaylink, 2)
        Me.tparlaylink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tparlaylink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tparlaylink.ForeColor = System.Drawing.Color.Black
        Me.tparlaylink.Location = New System.Drawing.Point(1, 307)
        Me.tparlaylink.Margin = New System.Windows.Forms.Padding(0)
        Me.tparlaylink.Name = "tparlaylink"
        Me.tparlaylink.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tparlaylink.Size = New System.Drawing.Size(214, 19)
        Me.tparlaylink.TabIndex = 23
        Me.tparlaylink.Text = "Link Initial Stake to Cumulative Total "
        Me.tparlaylink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tparlaylink.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(1, 287)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(127, 19)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Reset Limit"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(1, 267)
        Me.Label72.Margin = New System.Windows.Forms.Padding(0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(127, 19)
        Me.Label72.TabIndex = 333
        Me.Label72.Text = "Percent % to Bet "
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'proratchet
        '
        Me.proratchet.AutoSize = True
        Me.proratchet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.proratchet, 2)
        Me.proratchet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.proratchet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.proratchet.Location = New System.Drawing.Point(1, 433)
        Me.proratchet.Margin = New System.Windows.Forms.Padding(0)
        Me.proratchet.Name = "proratchet"
        Me.proratchet.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.proratchet.Size = New System.Drawing.Size(214, 30)
        Me.proratchet.TabIndex = 28
        Me.proratchet.Text = "Use Ratchet Mode - Never Decrease Stakes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.proratchet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.proratchet.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(1, 387)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(127, 19)
        Me.Label13.TabIndex = 329
        Me.Label13.Text = "Divisor"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1, 407)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 25)
        Me.Label1.TabIndex = 337
        Me.Label1.Text = "Target Stoploss "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fibseq2
        '
        Me.fibseq2.AutoSize = True
        Me.fibseq2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.fibseq2, 2)
        Me.fibseq2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fibseq2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fibseq2.Location = New System.Drawing.Point(1, 81)
        Me.fibseq2.Margin = New System.Windows.Forms.Padding(0)
        Me.fibseq2.Name = "fibseq2"
        Me.fibseq2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.fibseq2.Size = New System.Drawing.Size(214, 19)
        Me.fibseq2.TabIndex = 14
        Me.fibseq2.Text = "Use Sequence  1,1,2,3,5,8,13,21,34" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.fibseq2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fibseq2.UseVisualStyleBackColor = False
        '
        'fibseq1
        '
        Me.fibseq1.AutoSize = True
        Me.fibseq1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.fibseq1, 2)
        Me.fibseq1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fibseq1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fibseq1.Location = New System.Drawing.Point(1, 61)
        Me.fibseq1.Margin = New System.Windows.Forms.Padding(0)
        Me.fibseq1.Name = "fibseq1"
        Me.fibseq1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.fibseq1.Size = New System.Drawing.Size(214, 19)
        Me.fibseq1.TabIndex = 13
        Me.fibseq1.Text = "Use Sequence  1,2,3,5,8,13,21,34 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.fibseq1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fibseq1.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(1, 41)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(127, 19)
        Me.Label10.TabIndex = 325
        Me.Label10.Text = "Percent % to Bet"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(1, 21)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 19)
        Me.Label2.TabIndex = 326
        Me.Label2.Text = "Start Bank"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NewPanelEx4
        '
        Me.NewPanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.NewPanelEx4, 2)
        Me.NewPanelEx4.Controls.Add(Me.LabelX4)
        Me.NewPanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx4.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx4.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx4.Name = "NewPanelEx4"
        Me.NewPanelEx4.Size = New System.Drawing.Size(214, 19)
        Me.NewPanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx4.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx4.Style.GradientAngle = 90
        Me.NewPanelEx4.TabIndex = 331
        Me.NewPanelEx4.Text = "Fibonacci Settings"
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX4.Image = CType(resources.GetObject("LabelX4.Image"), System.Drawing.Image)
        Me.LabelX4.Location = New System.Drawing.Point(194, 0)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(20, 19)
        Me.LabelX4.TabIndex = 1
        '
        'NewPanel25
        '
        Me.NewPanel25.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.NewPanel25, 2)
        Me.NewPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel25.Location = New System.Drawing.Point(1, 495)
        Me.NewPanel25.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel25.Name = "NewPanel25"
        Me.NewPanel25.Size = New System.Drawing.Size(214, 2)
        Me.NewPanel25.TabIndex = 338
        '
        'prointcheck
        '
        Me.prointcheck.AutoSize = True
        Me.prointcheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.prointcheck, 2)
        Me.prointcheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prointcheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prointcheck.Location = New System.Drawing.Point(1, 464)
        Me.prointcheck.Margin = New System.Windows.Forms.Padding(0)
        Me.prointcheck.Name = "prointcheck"
        Me.prointcheck.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.prointcheck.Size = New System.Drawing.Size(214, 30)
        Me.prointcheck.TabIndex = 29
        Me.prointcheck.Text = "Use Integer Part Only For Calculated Stake "
        Me.prointcheck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.prointcheck.UseVisualStyleBackColor = False
        '
        'NewPanelEx6
        '
        Me.NewPanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.NewPanelEx6, 2)
        Me.NewPanelEx6.Controls.Add(Me.LabelX6)
        Me.NewPanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx6.Location = New System.Drawing.Point(1, 227)
        Me.NewPanelEx6.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx6.Name = "NewPanelEx6"
        Me.NewPanelEx6.Size = New System.Drawing.Size(214, 19)
        Me.NewPanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx6.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx6.Style.GradientAngle = 90
        Me.NewPanelEx6.TabIndex = 341
        Me.NewPanelEx6.Text = "Parlay Settings"
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX6.Image = CType(resources.GetObject("LabelX6.Image"), System.Drawing.Image)
        Me.LabelX6.Location = New System.Drawing.Point(194, 0)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(20, 19)
        Me.LabelX6.TabIndex = 1
        '
        'NewPanelEx7
        '
        Me.NewPanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.NewPanelEx7, 2)
        Me.NewPanelEx7.Controls.Add(Me.LabelX7)
        Me.NewPanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx7.Location = New System.Drawing.Point(1, 327)
        Me.NewPanelEx7.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx7.Name = "NewPanelEx7"
        Me.NewPanelEx7.Size = New System.Drawing.Size(214, 19)
        Me.NewPanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx7.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx7.Style.GradientAngle = 90
        Me.NewPanelEx7.TabIndex = 342
        Me.NewPanelEx7.Text = "Pro Settings"
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX7.Image = CType(resources.GetObject("LabelX7.Image"), System.Drawing.Image)
        Me.LabelX7.Location = New System.Drawing.Point(194, 0)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(20, 19)
        Me.LabelX7.TabIndex = 1
        '
        'NewPanel2
        '
        Me.NewPanel2.Controls.Add(Me.NewPanel23)
        Me.NewPanel2.Controls.Add(Me.DoubleBufferedTableLayoutPanel12)
        Me.NewPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel2.Location = New System.Drawing.Point(447, 3)
        Me.NewPanel2.Name = "NewPanel2"
        Me.NewPanel2.Size = New System.Drawing.Size(136, 498)
        Me.NewPanel2.TabIndex = 49
        '
        'NewPanel23
        '
        Me.NewPanel23.BackColor = System.Drawing.Color.White
        Me.NewPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel23.Location = New System.Drawing.Point(0, 479)
        Me.NewPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel23.Name = "NewPanel23"
        Me.NewPanel23.Size = New System.Drawing.Size(136, 19)
        Me.NewPanel23.TabIndex = 24
        '
        'DoubleBufferedTableLayoutPanel12
        '
        Me.DoubleBufferedTableLayoutPanel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel12.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.DoubleBufferedTableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.NewPanelEx8, 0, 0)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s13, 1, 14)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.lsecmaxstake, 2, 15)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s12, 1, 13)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s11, 1, 12)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.s10, 1, 11)
    End Sub

End Class
