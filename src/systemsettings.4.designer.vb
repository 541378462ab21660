Partial Class systemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(systemsettings))
        '
        'NewPanelEx20
        '
        Me.NewPanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel17.SetColumnSpan(Me.NewPanelEx20, 2)
        Me.NewPanelEx20.Controls.Add(Me.LabelX19)
        Me.NewPanelEx20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx20.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx20.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx20.Name = "NewPanelEx20"
        Me.NewPanelEx20.Size = New System.Drawing.Size(258, 30)
        Me.NewPanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx20.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx20.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx20.Style.GradientAngle = 90
        Me.NewPanelEx20.TabIndex = 0
        Me.NewPanelEx20.Text = "Recovery Settings"
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX19.Image = CType(resources.GetObject("LabelX19.Image"), System.Drawing.Image)
        Me.LabelX19.Location = New System.Drawing.Point(238, 0)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(20, 30)
        Me.LabelX19.TabIndex = 1
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(1, 32)
        Me.Label101.Margin = New System.Windows.Forms.Padding(0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(154, 22)
        Me.Label101.TabIndex = 1
        Me.Label101.Text = "Start Bank "
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.White
        Me.Label102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(1, 55)
        Me.Label102.Margin = New System.Windows.Forms.Padding(0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(154, 22)
        Me.Label102.TabIndex = 3
        Me.Label102.Text = "Percent % to Bet "
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.White
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(1, 78)
        Me.Label103.Margin = New System.Windows.Forms.Padding(0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(154, 27)
        Me.Label103.TabIndex = 5
        Me.Label103.Text = "Recovery Percentage "
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.White
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(1, 106)
        Me.Label104.Margin = New System.Windows.Forms.Padding(0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(154, 27)
        Me.Label104.TabIndex = 7
        Me.Label104.Text = "Cycle Reset "
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bperreclink
        '
        Me.bperreclink.AutoSize = True
        Me.bperreclink.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel17.SetColumnSpan(Me.bperreclink, 2)
        Me.bperreclink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperreclink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bperreclink.Location = New System.Drawing.Point(1, 193)
        Me.bperreclink.Margin = New System.Windows.Forms.Padding(0)
        Me.bperreclink.Name = "bperreclink"
        Me.bperreclink.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.bperreclink.Size = New System.Drawing.Size(258, 35)
        Me.bperreclink.TabIndex = 12
        Me.bperreclink.Text = "Always Link Initial Stake to Cumulative Bank "
        Me.bperreclink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bperreclink.UseVisualStyleBackColor = False
        '
        'bperreccom
        '
        Me.bperreccom.AutoSize = True
        Me.bperreccom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel17.SetColumnSpan(Me.bperreccom, 2)
        Me.bperreccom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperreccom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bperreccom.Location = New System.Drawing.Point(1, 229)
        Me.bperreccom.Margin = New System.Windows.Forms.Padding(0)
        Me.bperreccom.Name = "bperreccom"
        Me.bperreccom.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.bperreccom.Size = New System.Drawing.Size(258, 50)
        Me.bperreccom.TabIndex = 13
        Me.bperreccom.Text = "Increase Stakes to Recover Commission aswell - Commission must be turned on to see" & _
    " effect !"
        Me.bperreccom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bperreccom.UseVisualStyleBackColor = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.White
        Me.Label105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(1, 134)
        Me.Label105.Margin = New System.Windows.Forms.Padding(0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(154, 27)
        Me.Label105.TabIndex = 9
        Me.Label105.Text = "Over No. Of Bets "
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bperrecinitialstake
        '
        Me.bperrecinitialstake.AutoSize = True
        Me.bperrecinitialstake.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel17.SetColumnSpan(Me.bperrecinitialstake, 2)
        Me.bperrecinitialstake.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperrecinitialstake.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bperrecinitialstake.Location = New System.Drawing.Point(1, 162)
        Me.bperrecinitialstake.Margin = New System.Windows.Forms.Padding(0)
        Me.bperrecinitialstake.Name = "bperrecinitialstake"
        Me.bperrecinitialstake.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.bperrecinitialstake.Size = New System.Drawing.Size(258, 30)
        Me.bperrecinitialstake.TabIndex = 11
        Me.bperrecinitialstake.Text = "Recover Initial Stake For Every Bet"
        Me.bperrecinitialstake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bperrecinitialstake.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel17.SetColumnSpan(Me.Panel2, 2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 402)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(258, 123)
        Me.Panel2.TabIndex = 95
        '
        'NewPanel8
        '
        Me.NewPanel8.Controls.Add(Me.DoubleBufferedTableLayoutPanel3)
        Me.NewPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel8.Location = New System.Drawing.Point(267, 3)
        Me.NewPanel8.Name = "NewPanel8"
        Me.NewPanel8.Size = New System.Drawing.Size(258, 526)
        Me.NewPanel8.TabIndex = 1
        '
        'DoubleBufferedTableLayoutPanel3
        '
        Me.DoubleBufferedTableLayoutPanel3.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.NewPanel12, 0, 3)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.NewPanel10, 0, 2)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.NewPanel13, 0, 1)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Margin = New System.Windows.Forms.Padding(1)
        Me.DoubleBufferedTableLayoutPanel3.Name = "DoubleBufferedTableLayoutPanel3"
        Me.DoubleBufferedTableLayoutPanel3.RowCount = 4
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel3.Size = New System.Drawing.Size(258, 526)
        Me.DoubleBufferedTableLayoutPanel3.TabIndex = 0
        '
        'NewPanel12
        '
        Me.NewPanel12.BackColor = System.Drawing.Color.White
        Me.NewPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel12.Location = New System.Drawing.Point(0, 480)
        Me.NewPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel12.Name = "NewPanel12"
        Me.NewPanel12.Size = New System.Drawing.Size(258, 46)
        Me.NewPanel12.TabIndex = 1
        '
        'NewPanel10
        '
        Me.NewPanel10.Controls.Add(Me.DoubleBufferedTableLayoutPanel4)
        Me.NewPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel10.Location = New System.Drawing.Point(3, 313)
        Me.NewPanel10.Name = "NewPanel10"
        Me.NewPanel10.Size = New System.Drawing.Size(252, 164)
        Me.NewPanel10.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel4
        '
        Me.DoubleBufferedTableLayoutPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel4.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.NewPanelEx18, 0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.linflink, 0, 5)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.Label68, 3, 4)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.linflosepoints, 2, 4)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.linflose, 1, 4)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.Label66, 0, 4)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.Label65, 0, 3)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.linfwin, 1, 3)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.linfwinpoints, 2, 3)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.Label67, 3, 3)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.Label64, 0, 2)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.Label63, 0, 1)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.upxi, 0, 6)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.Panel8, 2, 1)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.Panel9, 2, 2)
        Me.DoubleBufferedTableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Name = "DoubleBufferedTableLayoutPanel4"
        Me.DoubleBufferedTableLayoutPanel4.RowCount = 7
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel4.Size = New System.Drawing.Size(252, 164)
        Me.DoubleBufferedTableLayoutPanel4.TabIndex = 2
        '
        'NewPanelEx18
        '
        Me.NewPanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel4.SetColumnSpan(Me.NewPanelEx18, 4)
        Me.NewPanelEx18.Controls.Add(Me.LabelX18)
        Me.NewPanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx18.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx18.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx18.Name = "NewPanelEx18"
        Me.NewPanelEx18.Size = New System.Drawing.Size(250, 22)
        Me.NewPanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx18.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx18.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx18.Style.GradientAngle = 90
        Me.NewPanelEx18.TabIndex = 0
        Me.NewPanelEx18.Text = "Up X Down Y Settings"
        '
        'LabelX18
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX18.Image = CType(resources.GetObject("LabelX18.Image"), System.Drawing.Image)
        Me.LabelX18.Location = New System.Drawing.Point(230, 0)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(20, 22)
        Me.LabelX18.TabIndex = 1
        '
        'linflink
        '
        Me.linflink.AutoSize = True
        Me.linflink.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel4.SetColumnSpan(Me.linflink, 4)
        Me.linflink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linflink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linflink.Location = New System.Drawing.Point(1, 120)
        Me.linflink.Margin = New System.Windows.Forms.Padding(0)
        Me.linflink.Name = "linflink"
        Me.linflink.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.linflink.Size = New System.Drawing.Size(250, 21)
        Me.linflink.TabIndex = 13
        Me.linflink.Text = "Link Ponts Value to Cumulative Bank "
        Me.linflink.UseVisualStyleBackColor = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(189, 95)
        Me.Label68.Margin = New System.Windows.Forms.Padding(0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(62, 24)
        Me.Label68.TabIndex = 12
        Me.Label68.Text = "Points"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linflose
        '
        Me.linflose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linflose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linflose.FormattingEnabled = True
        Me.linflose.Items.AddRange(New Object() {"Go Up ", "Go Down"})
        Me.linflose.Location = New System.Drawing.Point(48, 96)
        Me.linflose.Margin = New System.Windows.Forms.Padding(1)
        Me.linflose.Name = "linflose"
        Me.linflose.Size = New System.Drawing.Size(83, 21)
        Me.linflose.TabIndex = 10
        Me.linflose.Text = "Go Up "
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(1, 95)
        Me.Label66.Margin = New System.Windows.Forms.Padding(0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(45, 24)
        Me.Label66.TabIndex = 9
        Me.Label66.Text = "If lose"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(1, 70)
        Me.Label65.Margin = New System.Windows.Forms.Padding(0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(45, 24)
        Me.Label65.TabIndex = 5
        Me.Label65.Text = "If Win"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linfwin
        '
        Me.linfwin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linfwin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linfwin.FormattingEnabled = True
        Me.linfwin.Items.AddRange(New Object() {"Go Up ", "Go Down"})
        Me.linfwin.Location = New System.Drawing.Point(48, 71)
        Me.linfwin.Margin = New System.Windows.Forms.Padding(1)
        Me.linfwin.Name = "linfwin"
        Me.linfwin.Size = New System.Drawing.Size(83, 21)
        Me.linfwin.TabIndex = 6
        Me.linfwin.Text = "Go Down"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(189, 70)
        Me.Label67.Margin = New System.Windows.Forms.Padding(0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(62, 24)
        Me.Label67.TabIndex = 8
        Me.Label67.Text = "Points"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel4.SetColumnSpan(Me.Label64, 2)
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(1, 47)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(131, 22)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = " % of Bank to = 1 Point "
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel4.SetColumnSpan(Me.Label63, 2)
        Me.Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(1, 24)
        Me.Label63.Margin = New System.Windows.Forms.Padding(0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(131, 22)
        Me.Label63.TabIndex = 1
        Me.Label63.Text = "Start Bank"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'upxi
        '
        Me.upxi.AutoSize = True
        Me.upxi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel4.SetColumnSpan(Me.upxi, 4)
        Me.upxi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.upxi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upxi.Location = New System.Drawing.Point(1, 142)
        Me.upxi.Margin = New System.Windows.Forms.Padding(0)
        Me.upxi.Name = "upxi"
        Me.upxi.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.upxi.Size = New System.Drawing.Size(250, 21)
        Me.upxi.TabIndex = 14
        Me.upxi.Text = "Do Not Round Down to Integer "
        Me.upxi.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.DoubleBufferedTableLayoutPanel4.SetColumnSpan(Me.Panel8, 2)
        Me.Panel8.Controls.Add(Me.linfstartbank)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(133, 24)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel8.Size = New System.Drawing.Size(118, 22)
        Me.Panel8.TabIndex = 2
        '
        'Panel9
        '
        Me.DoubleBufferedTableLayoutPanel4.SetColumnSpan(Me.Panel9, 2)
        Me.Panel9.Controls.Add(Me.linfpercent)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(133, 47)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel9.Size = New System.Drawing.Size(118, 22)
        Me.Panel9.TabIndex = 4
        '
        'NewPanel13
        '
        Me.NewPanel13.Controls.Add(Me.DoubleBufferedTableLayoutPanel16)
        Me.NewPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel13.Location = New System.Drawing.Point(3, 93)
        Me.NewPanel13.Name = "NewPanel13"
        Me.NewPanel13.Size = New System.Drawing.Size(252, 214)
        Me.NewPanel13.TabIndex = 0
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
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.NewPanelEx17, 0, 0)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Label56, 0, 3)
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
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.NewPanel5, 0, 7)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.NewPanel7, 0, 8)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Label5, 0, 1)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Label21, 0, 2)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Panel4, 4, 1)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Panel5, 4, 2)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Panel6, 2, 7)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Panel7, 2, 8)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Panel10, 5, 3)
        Me.DoubleBufferedTableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel16.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel16.Name = "DoubleBufferedTableLayoutPanel16"
        Me.DoubleBufferedTableLayoutPanel16.RowCount = 9
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel16.Size = New System.Drawing.Size(252, 214)
        Me.DoubleBufferedTableLayoutPanel16.TabIndex = 1
        Me.DoubleBufferedTableLayoutPanel16.TabStop = True
        '
        'NewPanelEx17
        '
        Me.NewPanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.NewPanelEx17, 7)
        Me.NewPanelEx17.Controls.Add(Me.LabelX17)
        Me.NewPanelEx17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx17.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx17.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx17.Name = "NewPanelEx17"
        Me.NewPanelEx17.Size = New System.Drawing.Size(250, 22)
        Me.NewPanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx17.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx17.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx17.Style.GradientAngle = 90
        Me.NewPanelEx17.TabIndex = 0
        Me.NewPanelEx17.Text = "XYZ Settings"
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX17.Image = CType(resources.GetObject("LabelX17.Image"), System.Drawing.Image)
        Me.LabelX17.Location = New System.Drawing.Point(230, 0)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(20, 22)
        Me.LabelX17.TabIndex = 1
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.Label56, 5)
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(1, 72)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(174, 24)
        Me.Label56.TabIndex = 5
        Me.Label56.Text = "Sequence length"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel5
        '
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.NewPanel5, 2)
        Me.NewPanel5.Controls.Add(Me.Label58)
        Me.NewPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel5.Location = New System.Drawing.Point(1, 160)
        Me.NewPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel5.Name = "NewPanel5"
        Me.NewPanel5.Size = New System.Drawing.Size(69, 26)
        Me.NewPanel5.TabIndex = 295
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(0, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(69, 26)
        Me.Label58.TabIndex = 27
        Me.Label58.Text = "If Win"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel7
        '
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.NewPanel7, 2)
        Me.NewPanel7.Controls.Add(Me.Label60)
        Me.NewPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel7.Location = New System.Drawing.Point(1, 187)
        Me.NewPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel7.Name = "NewPanel7"
        Me.NewPanel7.Size = New System.Drawing.Size(69, 26)
        Me.NewPanel7.TabIndex = 296
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(0, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(69, 26)
        Me.Label60.TabIndex = 29
        Me.Label60.Text = "If Lose"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.Label5, 4)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 24)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 23)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Start Bank "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.Label21, 4)
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(1, 48)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(140, 23)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Percent % to Bet"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.Panel4, 3)
        Me.Panel4.Controls.Add(Me.xyzstartl)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(142, 24)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel4.Size = New System.Drawing.Size(109, 23)
        Me.Panel4.TabIndex = 301
        '
        'Panel5
        '
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.Panel5, 3)
        Me.Panel5.Controls.Add(Me.xyzperl)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(142, 48)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel5.Size = New System.Drawing.Size(109, 23)
        Me.Panel5.TabIndex = 302
        '
        'Panel6
        '
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.Panel6, 5)
        Me.Panel6.Controls.Add(Me.ifwin)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(71, 160)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel6.Size = New System.Drawing.Size(180, 26)
        Me.Panel6.TabIndex = 28
        '
        'ifwin
        '
        Me.ifwin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ifwin.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ifwin.FormattingEnabled = True
        Me.ifwin.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.ifwin.Location = New System.Drawing.Point(2, 2)
        Me.ifwin.Name = "ifwin"
        Me.ifwin.Size = New System.Drawing.Size(176, 21)
        Me.ifwin.TabIndex = 0
        Me.ifwin.Text = "Go Down One Place "
        '
        'Panel7
        '
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.Panel7, 5)
        Me.Panel7.Controls.Add(Me.iflose)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(71, 187)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel7.Size = New System.Drawing.Size(180, 26)
        Me.Panel7.TabIndex = 30
        '
        'iflose
        '
        Me.iflose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iflose.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iflose.FormattingEnabled = True
        Me.iflose.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.iflose.Location = New System.Drawing.Point(2, 2)
        Me.iflose.Name = "iflose"
        Me.iflose.Size = New System.Drawing.Size(176, 21)
        Me.iflose.TabIndex = 0
        Me.iflose.Text = "Go Up One Place "
        '
        'Panel10
        '
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.Panel10, 2)
        Me.Panel10.Controls.Add(Me.y1)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(176, 72)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel10.Size = New System.Drawing.Size(75, 24)
        Me.Panel10.TabIndex = 305
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.NewPanelEx16, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label70, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label71, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.llp28start, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.llp28percent, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.llp28link, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(258, 90)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'NewPanelEx16
        '
        Me.NewPanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.TableLayoutPanel1.SetColumnSpan(Me.NewPanelEx16, 2)
        Me.NewPanelEx16.Controls.Add(Me.LabelX16)
        Me.NewPanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx16.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx16.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx16.Name = "NewPanelEx16"
        Me.NewPanelEx16.Size = New System.Drawing.Size(256, 20)
        Me.NewPanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx16.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx16.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx16.Style.GradientAngle = 90
        Me.NewPanelEx16.TabIndex = 0
        Me.NewPanelEx16.Text = "L.P. 28 Settings"
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX16.Image = CType(resources.GetObject("LabelX16.Image"), System.Drawing.Image)
        Me.LabelX16.Location = New System.Drawing.Point(236, 0)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(20, 20)
        Me.LabelX16.TabIndex = 1
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.White
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(1, 22)
        Me.Label70.Margin = New System.Windows.Forms.Padding(0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(153, 21)
        Me.Label70.TabIndex = 1
        Me.Label70.Text = "Start Bank"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(1, 44)
    End Sub

End Class
