Partial Class systemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(systemsettings))
        Label109.Size = New System.Drawing.Size(153, 28)
        Label109.TabIndex = 18
        Label109.Text = "Stop Loss - No. Of Losing Bets "
        Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        sawlin.AutoSize = True
        sawlin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DoubleBufferedTableLayoutPanel28.SetColumnSpan(sawlin, 2)
        sawlin.Dock = System.Windows.Forms.DockStyle.Fill
        sawlin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sawlin.Location = New System.Drawing.Point(1, 375)
        sawlin.Margin = New System.Windows.Forms.Padding(0)
        sawlin.Name = "sawlin"
        sawlin.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        sawlin.Size = New System.Drawing.Size(256, 35)
        sawlin.TabIndex = 92
        sawlin.Text = "Always Link Initial Target to Cumulative Bank "
        sawlin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        sawlin.UseVisualStyleBackColor = False
        Label108.AutoSize = True
        Label108.BackColor = System.Drawing.Color.White
        Label108.Dock = System.Windows.Forms.DockStyle.Fill
        Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label108.Location = New System.Drawing.Point(1, 317)
        Label108.Margin = New System.Windows.Forms.Padding(0)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(153, 28)
        Label108.TabIndex = 17
        Label108.Text = "% of Bank as Target"
        Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        rec3recover.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        rec3recover.Dock = System.Windows.Forms.DockStyle.Fill
        rec3recover.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rec3recover.Location = New System.Drawing.Point(158, 69)
        rec3recover.Name = "rec3recover"
        rec3recover.Size = New System.Drawing.Size(96, 22)
        rec3recover.TabIndex = 6
        rec3recover.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Label107.AutoSize = True
        Label107.BackColor = System.Drawing.Color.White
        Label107.Dock = System.Windows.Forms.DockStyle.Fill
        Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.Location = New System.Drawing.Point(1, 295)
        Label107.Margin = New System.Windows.Forms.Padding(0)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(153, 21)
        Label107.TabIndex = 15
        Label107.Text = "Start Bank "
        Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'NewPanelEx21
        NewPanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        NewPanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        DoubleBufferedTableLayoutPanel28.SetColumnSpan(NewPanelEx21, 2)
        NewPanelEx21.Controls.Add(LabelX22)
        NewPanelEx21.Dock = System.Windows.Forms.DockStyle.Fill
        NewPanelEx21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NewPanelEx21.Location = New System.Drawing.Point(1, 273)
        NewPanelEx21.Margin = New System.Windows.Forms.Padding(0)
        NewPanelEx21.Name = "NewPanelEx21"
        NewPanelEx21.Size = New System.Drawing.Size(256, 21)
        NewPanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        NewPanelEx21.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        NewPanelEx21.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        NewPanelEx21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        NewPanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        NewPanelEx21.Style.GradientAngle = 90
        NewPanelEx21.TabIndex = 95
        NewPanelEx21.Text = "Stop at a Winner Settings"
        'LabelX22
        LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX22.Dock = System.Windows.Forms.DockStyle.Right
        LabelX22.Image = CType(resources.GetObject("LabelX22.Image"), System.Drawing.Image)
        LabelX22.Location = New System.Drawing.Point(236, 0)
        LabelX22.Name = "LabelX22"
        LabelX22.Size = New System.Drawing.Size(20, 21)
        LabelX22.TabIndex = 1
        'rec3dynamic
        rec3dynamic.AutoSize = True
        rec3dynamic.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DoubleBufferedTableLayoutPanel28.SetColumnSpan(rec3dynamic, 2)
        rec3dynamic.Dock = System.Windows.Forms.DockStyle.Fill
        rec3dynamic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rec3dynamic.Location = New System.Drawing.Point(1, 186)
        rec3dynamic.Margin = New System.Windows.Forms.Padding(0)
        rec3dynamic.Name = "rec3dynamic"
        rec3dynamic.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        rec3dynamic.Size = New System.Drawing.Size(256, 35)
        rec3dynamic.TabIndex = 10
        rec3dynamic.Text = "Always Link Initial Stake to Cumulative Bank "
        rec3dynamic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        rec3dynamic.UseVisualStyleBackColor = False
        'rec3stake
        rec3stake.AutoSize = True
        rec3stake.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DoubleBufferedTableLayoutPanel28.SetColumnSpan(rec3stake, 2)
        rec3stake.Dock = System.Windows.Forms.DockStyle.Fill
        rec3stake.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rec3stake.Location = New System.Drawing.Point(1, 150)
        rec3stake.Margin = New System.Windows.Forms.Padding(0)
        rec3stake.Name = "rec3stake"
        rec3stake.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        rec3stake.Size = New System.Drawing.Size(256, 35)
        rec3stake.TabIndex = 9
        rec3stake.Text = "Recover Initial Stake For Every Bet"
        rec3stake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        rec3stake.UseVisualStyleBackColor = False
        'PanelEx1
        PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        DoubleBufferedTableLayoutPanel28.SetColumnSpan(PanelEx1, 2)
        PanelEx1.Controls.Add(LabelX21)
        PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEx1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelEx1.Location = New System.Drawing.Point(1, 1)
        PanelEx1.Margin = New System.Windows.Forms.Padding(0)
        PanelEx1.Name = "PanelEx1"
        PanelEx1.Size = New System.Drawing.Size(256, 20)
        PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        PanelEx1.Style.GradientAngle = 90
        PanelEx1.TabIndex = 349
        PanelEx1.Text = "Recovery Type 3 Settings"
        'LabelX21
        LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX21.Dock = System.Windows.Forms.DockStyle.Right
        LabelX21.Image = CType(resources.GetObject("LabelX21.Image"), System.Drawing.Image)
        LabelX21.Location = New System.Drawing.Point(236, 0)
        LabelX21.Name = "LabelX21"
        LabelX21.Size = New System.Drawing.Size(20, 20)
        LabelX21.TabIndex = 1
        'NewPanel27
        NewPanel27.BackColor = System.Drawing.Color.White
        DoubleBufferedTableLayoutPanel28.SetColumnSpan(NewPanel27, 2)
        NewPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        NewPanel27.Location = New System.Drawing.Point(1, 462)
        NewPanel27.Margin = New System.Windows.Forms.Padding(0)
        NewPanel27.Name = "NewPanel27"
        NewPanel27.Size = New System.Drawing.Size(256, 63)
        NewPanel27.TabIndex = 347
        'Label17
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.White
        Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.Location = New System.Drawing.Point(1, 22)
        Label17.Margin = New System.Windows.Forms.Padding(0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(153, 21)
        Label17.TabIndex = 350
        Label17.Text = "Start Bank"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label24
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.White
        Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.Location = New System.Drawing.Point(1, 44)
        Label24.Margin = New System.Windows.Forms.Padding(0)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(153, 21)
        Label24.TabIndex = 351
        Label24.Text = "Initial Percent to Bet"
        Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label25
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.White
        Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.Location = New System.Drawing.Point(1, 66)
        Label25.Margin = New System.Windows.Forms.Padding(0)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(153, 27)
        Label25.TabIndex = 352
        Label25.Text = "Recovery Percentage"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label26
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.Color.White
        Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.Location = New System.Drawing.Point(1, 94)
        Label26.Margin = New System.Windows.Forms.Padding(0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(153, 27)
        Label26.TabIndex = 353
        Label26.Text = "Cycle Reset"
        Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label27
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.Color.White
        Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.Location = New System.Drawing.Point(1, 122)
        Label27.Margin = New System.Windows.Forms.Padding(0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(153, 27)
        Label27.TabIndex = 354
        Label27.Text = "Over No. Of Bets"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'rec3com
        rec3com.AutoSize = True
        rec3com.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DoubleBufferedTableLayoutPanel28.SetColumnSpan(rec3com, 2)
        rec3com.Dock = System.Windows.Forms.DockStyle.Fill
        rec3com.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rec3com.Location = New System.Drawing.Point(1, 222)
        rec3com.Margin = New System.Windows.Forms.Padding(0)
        rec3com.Name = "rec3com"
        rec3com.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        rec3com.Size = New System.Drawing.Size(256, 50)
        rec3com.TabIndex = 11
        rec3com.Text = "Increase Stakes to Recover Commission aswell - Commission must be turned on to se" & _
            "e effect !"
        rec3com.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        rec3com.UseVisualStyleBackColor = False
        'NewPanel24
        NewPanel24.BackColor = System.Drawing.Color.White
        NewPanel24.Controls.Add(TableLayoutPanel2)
        NewPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        NewPanel24.Location = New System.Drawing.Point(267, 3)
        NewPanel24.Name = "NewPanel24"
        NewPanel24.Size = New System.Drawing.Size(258, 526)
        NewPanel24.TabIndex = 51
        'TableLayoutPanel2
        TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        TableLayoutPanel2.ColumnCount = 2
        TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        TableLayoutPanel2.Controls.Add(NewPanelEx15, 0, 0)
        TableLayoutPanel2.Controls.Add(rolll, 0, 3)
        TableLayoutPanel2.Controls.Add(rollp, 1, 2)
        TableLayoutPanel2.Controls.Add(Label111, 0, 1)
        TableLayoutPanel2.Controls.Add(rollb, 1, 1)
        TableLayoutPanel2.Controls.Add(Label112, 0, 2)
        TableLayoutPanel2.Controls.Add(rollanal, 0, 4)
        TableLayoutPanel2.Controls.Add(Panel1, 0, 5)
        TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(1)
        TableLayoutPanel2.Name = "TableLayoutPanel2"
        TableLayoutPanel2.RowCount = 6
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel2.Size = New System.Drawing.Size(258, 526)
        TableLayoutPanel2.TabIndex = 0
        'NewPanelEx15
        NewPanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        NewPanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        TableLayoutPanel2.SetColumnSpan(NewPanelEx15, 2)
        NewPanelEx15.Controls.Add(LabelX23)
        NewPanelEx15.Dock = System.Windows.Forms.DockStyle.Fill
        NewPanelEx15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NewPanelEx15.Location = New System.Drawing.Point(1, 1)
        NewPanelEx15.Margin = New System.Windows.Forms.Padding(0)
        NewPanelEx15.Name = "NewPanelEx15"
        NewPanelEx15.Size = New System.Drawing.Size(256, 20)
        NewPanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        NewPanelEx15.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        NewPanelEx15.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        NewPanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        NewPanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        NewPanelEx15.Style.GradientAngle = 90
        NewPanelEx15.TabIndex = 348
        NewPanelEx15.Text = "Rolling Doubles Settings"
        'LabelX23
        LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX23.Dock = System.Windows.Forms.DockStyle.Right
        LabelX23.Image = CType(resources.GetObject("LabelX23.Image"), System.Drawing.Image)
        LabelX23.Location = New System.Drawing.Point(236, 0)
        LabelX23.Name = "LabelX23"
        LabelX23.Size = New System.Drawing.Size(20, 20)
        LabelX23.TabIndex = 1
        'rolll
        rolll.AutoSize = True
        rolll.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TableLayoutPanel2.SetColumnSpan(rolll, 2)
        rolll.Dock = System.Windows.Forms.DockStyle.Fill
        rolll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rolll.ForeColor = System.Drawing.Color.Black
        rolll.Location = New System.Drawing.Point(1, 66)
        rolll.Margin = New System.Windows.Forms.Padding(0)
        rolll.Name = "rolll"
        rolll.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        rolll.Size = New System.Drawing.Size(256, 25)
        rolll.TabIndex = 97
        rolll.Text = "Link Initial Stake to Cumulative Total "
        rolll.UseVisualStyleBackColor = False
        'Label111
        Label111.AutoSize = True
        Label111.BackColor = System.Drawing.Color.White
        Label111.Dock = System.Windows.Forms.DockStyle.Fill
        Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label111.ForeColor = System.Drawing.Color.Black
        Label111.Location = New System.Drawing.Point(1, 22)
        Label111.Margin = New System.Windows.Forms.Padding(0)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(153, 21)
        Label111.TabIndex = 338
        Label111.Text = "Start Bank"
        Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label112
        Label112.BackColor = System.Drawing.Color.White
        Label112.Dock = System.Windows.Forms.DockStyle.Fill
        Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label112.ForeColor = System.Drawing.Color.Black
        Label112.Location = New System.Drawing.Point(1, 44)
        Label112.Margin = New System.Windows.Forms.Padding(0)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(153, 21)
        Label112.TabIndex = 339
        Label112.Text = "Percent % to Bet "
        Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'rollanal
        rollanal.AutoSize = True
        rollanal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TableLayoutPanel2.SetColumnSpan(rollanal, 2)
        rollanal.Dock = System.Windows.Forms.DockStyle.Fill
        rollanal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rollanal.ForeColor = System.Drawing.Color.Black
        rollanal.Location = New System.Drawing.Point(1, 92)
        rollanal.Margin = New System.Windows.Forms.Padding(0)
        rollanal.Name = "rollanal"
        rollanal.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        rollanal.Size = New System.Drawing.Size(256, 25)
        rollanal.TabIndex = 98
        rollanal.Text = "Include 2nd Leg Stakes in Analysis "
        rollanal.UseVisualStyleBackColor = False
        'Panel1
        Panel1.BackColor = System.Drawing.Color.White
        TableLayoutPanel2.SetColumnSpan(Panel1, 2)
        Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Panel1.Location = New System.Drawing.Point(1, 118)
        Panel1.Margin = New System.Windows.Forms.Padding(0)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(256, 407)
        Panel1.TabIndex = 349
        'NewPanel28
        NewPanel28.BackColor = System.Drawing.Color.White
        NewPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        NewPanel28.Location = New System.Drawing.Point(528, 0)
        NewPanel28.Margin = New System.Windows.Forms.Padding(0)
        NewPanel28.Name = "NewPanel28"
        NewPanel28.Size = New System.Drawing.Size(266, 532)
        NewPanel28.TabIndex = 52
        'SuperTabItem3
        SuperTabItem3.AttachedControl = SuperTabControlPanel3
        SuperTabItem3.GlobalItem = False
        SuperTabItem3.Name = "SuperTabItem3"
        SuperTabItem3.Text = "Back Staking Plans - Page 3"
        'NewPanel16
        NewPanel16.Controls.Add(Label79)
        NewPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        NewPanel16.Location = New System.Drawing.Point(1, 127)
        NewPanel16.Margin = New System.Windows.Forms.Padding(0)
        NewPanel16.Name = "NewPanel16"
        NewPanel16.Size = New System.Drawing.Size(108, 21)
        NewPanel16.TabIndex = 294
        'Label79
        Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label79.Location = New System.Drawing.Point(0, 0)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(108, 21)
        Label79.TabIndex = 304
        Label79.Text = "Initial Stake"
        Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NewPanel17
        NewPanel17.Controls.Add(Label80)
        NewPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        NewPanel17.Location = New System.Drawing.Point(1, 149)
        NewPanel17.Margin = New System.Windows.Forms.Padding(0)
        NewPanel17.Name = "NewPanel17"
        NewPanel17.Size = New System.Drawing.Size(53, 26)
        NewPanel17.TabIndex = 295
        'Label80
        Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label80.Location = New System.Drawing.Point(0, 0)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(53, 26)
        Label80.TabIndex = 304
        Label80.Text = "If Win"
        Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NewPanel18
        NewPanel18.Controls.Add(Label81)
        NewPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        NewPanel18.Location = New System.Drawing.Point(1, 176)
        NewPanel18.Margin = New System.Windows.Forms.Padding(0)
        NewPanel18.Name = "NewPanel18"
        NewPanel18.Size = New System.Drawing.Size(53, 26)
        NewPanel18.TabIndex = 296
        'Label81
        Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label81.Location = New System.Drawing.Point(0, 0)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(53, 26)
        Label81.TabIndex = 304
        Label81.Text = "If Lose"
        Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NewPanel19
        NewPanel19.Controls.Add(DoubleBufferedTableLayoutPanel10)
        NewPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        NewPanel19.Location = New System.Drawing.Point(3, 213)
        NewPanel19.Name = "NewPanel19"
        NewPanel19.Size = New System.Drawing.Size(244, 164)
        NewPanel19.TabIndex = 0
        'DoubleBufferedTableLayoutPanel10
        DoubleBufferedTableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        DoubleBufferedTableLayoutPanel10.Name = "DoubleBufferedTableLayoutPanel10"
        DoubleBufferedTableLayoutPanel10.Size = New System.Drawing.Size(200, 100)
        DoubleBufferedTableLayoutPanel10.TabIndex = 0
        'NewPanel1
        NewPanel1.Location = New System.Drawing.Point(0, 0)
        NewPanel1.Name = "NewPanel1"
        NewPanel1.Size = New System.Drawing.Size(200, 100)
        NewPanel1.TabIndex = 0
        'NewPanel20
        NewPanel20.Location = New System.Drawing.Point(0, 0)
        NewPanel20.Name = "NewPanel20"
        NewPanel20.Size = New System.Drawing.Size(200, 100)
        NewPanel20.TabIndex = 0
        'DoubleBufferedTableLayoutPanel7
        DoubleBufferedTableLayoutPanel7.ColumnCount = 1
        DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        DoubleBufferedTableLayoutPanel7.Controls.Add(newPanel14, 0, 2)
        DoubleBufferedTableLayoutPanel7.Controls.Add(NewPanel15, 0, 0)
        DoubleBufferedTableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        DoubleBufferedTableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        DoubleBufferedTableLayoutPanel7.Name = "DoubleBufferedTableLayoutPanel7"
        DoubleBufferedTableLayoutPanel7.RowCount = 3
        DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        DoubleBufferedTableLayoutPanel7.Size = New System.Drawing.Size(200, 100)
        DoubleBufferedTableLayoutPanel7.TabIndex = 0
        'newPanel14
        newPanel14.Controls.Add(DoubleBufferedTableLayoutPanel8)
        newPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        newPanel14.Location = New System.Drawing.Point(3, 43)
        newPanel14.Name = "newPanel14"
        newPanel14.Size = New System.Drawing.Size(194, 54)
        newPanel14.TabIndex = 1
        'DoubleBufferedTableLayoutPanel8
        DoubleBufferedTableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        DoubleBufferedTableLayoutPanel8.ColumnCount = 2
        DoubleBufferedTableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        DoubleBufferedTableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        DoubleBufferedTableLayoutPanel8.Controls.Add(Label74, 0, 0)
        DoubleBufferedTableLayoutPanel8.Controls.Add(CheckBox1, 0, 3)
        DoubleBufferedTableLayoutPanel8.Controls.Add(Label75, 0, 2)
        DoubleBufferedTableLayoutPanel8.Controls.Add(TextBox1, 1, 2)
        DoubleBufferedTableLayoutPanel8.Controls.Add(Label76, 0, 1)
        DoubleBufferedTableLayoutPanel8.Controls.Add(TextBox2, 1, 1)
        DoubleBufferedTableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        DoubleBufferedTableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        DoubleBufferedTableLayoutPanel8.Name = "DoubleBufferedTableLayoutPanel8"
        DoubleBufferedTableLayoutPanel8.RowCount = 4
        DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        DoubleBufferedTableLayoutPanel8.Size = New System.Drawing.Size(194, 54)
        DoubleBufferedTableLayoutPanel8.TabIndex = 0
        'Label74
        Label74.AutoSize = True
        Label74.BackColor = System.Drawing.Color.Silver
        DoubleBufferedTableLayoutPanel8.SetColumnSpan(Label74, 2)
        Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Label74.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label74.ForeColor = System.Drawing.Color.Navy
        Label74.Location = New System.Drawing.Point(1, 1)
        Label74.Margin = New System.Windows.Forms.Padding(0)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(192, 34)
        Label74.TabIndex = 306
        Label74.Text = "L.P. 28"
        Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'CheckBox1
        CheckBox1.AutoSize = True
        CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DoubleBufferedTableLayoutPanel8.SetColumnSpan(CheckBox1, 2)
        CheckBox1.Dock = System.Windows.Forms.DockStyle.Fill
        CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox1.Location = New System.Drawing.Point(1, 82)
        CheckBox1.Margin = New System.Windows.Forms.Padding(0)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(192, 25)
        CheckBox1.TabIndex = 309
        CheckBox1.Text = "Link Points Value to Cumulative Bank "
        CheckBox1.UseVisualStyleBackColor = False
        'Label75
        Label75.AutoSize = True
        Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label75.Location = New System.Drawing.Point(4, 59)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(89, 22)
        Label75.TabIndex = 308
        Label75.Text = "% of Bank to = 1 Point"
        Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox1
        TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        TextBox1.Location = New System.Drawing.Point(100, 62)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New System.Drawing.Size(90, 13)
        TextBox1.TabIndex = 311
        'Label76
        Label76.AutoSize = True
        Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.Location = New System.Drawing.Point(4, 36)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(89, 22)
        Label76.TabIndex = 307
        Label76.Text = "Start Bank"
        Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox2
        TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        TextBox2.Location = New System.Drawing.Point(100, 39)
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New System.Drawing.Size(90, 13)
        TextBox2.TabIndex = 310
        'NewPanel15
        NewPanel15.Controls.Add(DoubleBufferedTableLayoutPanel9)
        NewPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        NewPanel15.Location = New System.Drawing.Point(3, 3)
        NewPanel15.Name = "NewPanel15"
        NewPanel15.Size = New System.Drawing.Size(194, 14)
        NewPanel15.TabIndex = 2
        'DoubleBufferedTableLayoutPanel9
        DoubleBufferedTableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        DoubleBufferedTableLayoutPanel9.Name = "DoubleBufferedTableLayoutPanel9"
        DoubleBufferedTableLayoutPanel9.Size = New System.Drawing.Size(200, 100)
        DoubleBufferedTableLayoutPanel9.TabIndex = 0
        'DoubleBufferedTableLayoutPanel13
        DoubleBufferedTableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        DoubleBufferedTableLayoutPanel13.ColumnCount = 2
        DoubleBufferedTableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        DoubleBufferedTableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        DoubleBufferedTableLayoutPanel13.Controls.Add(Label61, 0, 1)
        DoubleBufferedTableLayoutPanel13.Controls.Add(Label16, 0, 5)
        DoubleBufferedTableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        DoubleBufferedTableLayoutPanel13.Name = "DoubleBufferedTableLayoutPanel13"
        DoubleBufferedTableLayoutPanel13.RowCount = 6
        DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    End Sub

End Class
