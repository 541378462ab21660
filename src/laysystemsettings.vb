Imports System.Math
Imports System.Data.SqlClient
Imports BettingCom


Partial Public Class laysystemsettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(laysystemsettings))
        '
        'PanelEx2
        '
        Me.PanelEx2.Location = New System.Drawing.Point(1, 129)
        Me.PanelEx2.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(253, 21)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 302
        Me.PanelEx2.Text = "Lay Mixed Settings"
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX3.Image = CType(resources.GetObject("LabelX3.Image"), System.Drawing.Image)
        Me.LabelX3.Location = New System.Drawing.Point(233, 0)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(20, 21)
        Me.LabelX3.TabIndex = 1
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel14.SetColumnSpan(Me.PanelEx1, 2)
        Me.PanelEx1.Controls.Add(Me.LabelX2)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx1.Location = New System.Drawing.Point(1, 65)
        Me.PanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(253, 21)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 302
        Me.PanelEx1.Text = "Lay Liability Settings"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX2.Image = CType(resources.GetObject("LabelX2.Image"), System.Drawing.Image)
        Me.LabelX2.Location = New System.Drawing.Point(233, 0)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(20, 21)
        Me.LabelX2.TabIndex = 1
        '
        'NewPanelEx1
        '
        Me.NewPanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel14.SetColumnSpan(Me.NewPanelEx1, 2)
        Me.NewPanelEx1.Controls.Add(Me.LabelX1)
        Me.NewPanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx1.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx1.Name = "NewPanelEx1"
        Me.NewPanelEx1.Size = New System.Drawing.Size(253, 21)
        Me.NewPanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx1.Style.GradientAngle = 90
        Me.NewPanelEx1.TabIndex = 301
        Me.NewPanelEx1.Text = "Lay Level Settings"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX1.Image = CType(resources.GetObject("LabelX1.Image"), System.Drawing.Image)
        Me.LabelX1.Location = New System.Drawing.Point(233, 0)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(20, 21)
        Me.LabelX1.TabIndex = 1
        '
        'layperman
        '
        Me.layperman.AutoSize = True
        Me.layperman.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel14.SetColumnSpan(Me.layperman, 2)
        Me.layperman.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layperman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layperman.Location = New System.Drawing.Point(1, 466)
        Me.layperman.Margin = New System.Windows.Forms.Padding(0)
        Me.layperman.Name = "layperman"
        Me.layperman.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.layperman.Size = New System.Drawing.Size(253, 21)
        Me.layperman.TabIndex = 292
        Me.layperman.Text = "Use <LB> to signify last bet"
        Me.layperman.UseVisualStyleBackColor = False
        '
        'ratchet
        '
        Me.ratchet.AutoSize = True
        Me.ratchet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel14.SetColumnSpan(Me.ratchet, 2)
        Me.ratchet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ratchet.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ratchet.Location = New System.Drawing.Point(1, 435)
        Me.ratchet.Margin = New System.Windows.Forms.Padding(0)
        Me.ratchet.Name = "ratchet"
        Me.ratchet.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ratchet.Size = New System.Drawing.Size(253, 30)
        Me.ratchet.TabIndex = 280
        Me.ratchet.Text = "Use Ratchet Mode - Never Decrease Stakes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ratchet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ratchet.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(1, 414)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(151, 20)
        Me.Label11.TabIndex = 275
        Me.Label11.Text = "Percent % to Bet"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 278)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(151, 20)
        Me.Label3.TabIndex = 287
        Me.Label3.Text = "Start Bank  "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'perliabman
        '
        Me.perliabman.AutoSize = True
        Me.perliabman.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel14.SetColumnSpan(Me.perliabman, 2)
        Me.perliabman.Dock = System.Windows.Forms.DockStyle.Fill
        Me.perliabman.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.perliabman.Location = New System.Drawing.Point(1, 351)
        Me.perliabman.Margin = New System.Windows.Forms.Padding(0)
        Me.perliabman.Name = "perliabman"
        Me.perliabman.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.perliabman.Size = New System.Drawing.Size(253, 20)
        Me.perliabman.TabIndex = 293
        Me.perliabman.Text = "Use <LB> to signify last bet"
        Me.perliabman.UseVisualStyleBackColor = False
        '
        'perliabratchet
        '
        Me.perliabratchet.AutoSize = True
        Me.perliabratchet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel14.SetColumnSpan(Me.perliabratchet, 2)
        Me.perliabratchet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.perliabratchet.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.perliabratchet.Location = New System.Drawing.Point(1, 320)
        Me.perliabratchet.Margin = New System.Windows.Forms.Padding(0)
        Me.perliabratchet.Name = "perliabratchet"
        Me.perliabratchet.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.perliabratchet.Size = New System.Drawing.Size(253, 30)
        Me.perliabratchet.TabIndex = 292
        Me.perliabratchet.Text = "Use Ratchet Mode - Never Decrease Stakes"
        Me.perliabratchet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.perliabratchet.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(1, 214)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(151, 20)
        Me.Label17.TabIndex = 289
        Me.Label17.Text = "Cut Off Point "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(1, 172)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(151, 20)
        Me.Label15.TabIndex = 285
        Me.Label15.Text = "Level Stake "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(1, 393)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(151, 20)
        Me.Label9.TabIndex = 277
        Me.Label9.Text = "Start Bank"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'reversemix
        '
        Me.reversemix.AutoSize = True
        Me.reversemix.BackColor = System.Drawing.Color.Silver
        Me.DoubleBufferedTableLayoutPanel14.SetColumnSpan(Me.reversemix, 2)
        Me.reversemix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.reversemix.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reversemix.ForeColor = System.Drawing.Color.Blue
        Me.reversemix.Location = New System.Drawing.Point(1, 235)
        Me.reversemix.Margin = New System.Windows.Forms.Padding(0)
        Me.reversemix.Name = "reversemix"
        Me.reversemix.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.reversemix.Size = New System.Drawing.Size(253, 21)
        Me.reversemix.TabIndex = 291
        Me.reversemix.Text = "Use Reverse Mixed "
        Me.reversemix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.reversemix.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1, 108)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(151, 20)
        Me.Label6.TabIndex = 265
        Me.Label6.Text = "Liability Per Bet "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(1, 193)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(151, 20)
        Me.Label16.TabIndex = 287
        Me.Label16.Text = "Liability Per Bet  "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1, 44)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(151, 20)
        Me.Label4.TabIndex = 262
        Me.Label4.Text = "Percent % to Bet"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(1, 23)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(151, 20)
        Me.Label7.TabIndex = 295
        Me.Label7.Text = "Start Bank"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(1, 87)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(151, 20)
        Me.Label39.TabIndex = 297
        Me.Label39.Text = "Start Bank "
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(1, 151)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(151, 20)
        Me.Label40.TabIndex = 299
        Me.Label40.Text = "Start Bank "
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 299)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 20)
        Me.Label1.TabIndex = 285
        Me.Label1.Text = "% Liability"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NewPanel3
        '
        Me.NewPanel3.Controls.Add(Me.DoubleBufferedTableLayoutPanel9)
        Me.NewPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel3.Location = New System.Drawing.Point(264, 3)
        Me.NewPanel3.Name = "NewPanel3"
        Me.NewPanel3.Size = New System.Drawing.Size(255, 488)
        Me.NewPanel3.TabIndex = 1
        '
        'DoubleBufferedTableLayoutPanel9
        '
        Me.DoubleBufferedTableLayoutPanel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel9.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.PanelEx6, 0, 6)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.PanelEx5, 0, 0)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.NewPanel12, 0, 2)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.Label63, 0, 1)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.mariaman, 0, 5)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.Label2, 0, 4)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.mariabets, 1, 4)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.Label5, 0, 3)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.layladderrec, 0, 10)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.lbladder2, 1, 9)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.lbladderper, 1, 8)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.Label20, 0, 9)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.Label19, 0, 8)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.mariabank, 1, 3)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.Label35, 0, 7)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.lbladderstart, 1, 7)
        Me.DoubleBufferedTableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel9.Name = "DoubleBufferedTableLayoutPanel9"
        Me.DoubleBufferedTableLayoutPanel9.RowCount = 11
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel9.Size = New System.Drawing.Size(255, 488)
        Me.DoubleBufferedTableLayoutPanel9.TabIndex = 361
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel9.SetColumnSpan(Me.PanelEx6, 2)
        Me.PanelEx6.Controls.Add(Me.LabelX7)
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx6.Location = New System.Drawing.Point(1, 354)
        Me.PanelEx6.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(253, 20)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx6.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 302
        Me.PanelEx6.Text = "Lay Ladder Settings"
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX7.Image = CType(resources.GetObject("LabelX7.Image"), System.Drawing.Image)
        Me.LabelX7.Location = New System.Drawing.Point(233, 0)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(20, 20)
        Me.LabelX7.TabIndex = 1
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel9.SetColumnSpan(Me.PanelEx5, 2)
        Me.PanelEx5.Controls.Add(Me.LabelX6)
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx5.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx5.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(253, 25)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 302
        Me.PanelEx5.Text = "Lay Maria Settings"
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX6.Image = CType(resources.GetObject("LabelX6.Image"), System.Drawing.Image)
        Me.LabelX6.Location = New System.Drawing.Point(233, 0)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(20, 25)
        Me.LabelX6.TabIndex = 1
        '
        'NewPanel12
        '
        Me.DoubleBufferedTableLayoutPanel9.SetColumnSpan(Me.NewPanel12, 2)
        Me.NewPanel12.Controls.Add(Me.DoubleBufferedTableLayoutPanel10)
        Me.NewPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel12.Location = New System.Drawing.Point(1, 63)
        Me.NewPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel12.Name = "NewPanel12"
        Me.NewPanel12.Size = New System.Drawing.Size(253, 220)
        Me.NewPanel12.TabIndex = 282
        '
        'DoubleBufferedTableLayoutPanel10
        '
        Me.DoubleBufferedTableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel10.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap6, 3, 7)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap5, 3, 6)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap4, 3, 5)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial4, 1, 5)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label73, 0, 5)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label64, 0, 0)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label54, 0, 1)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial1, 1, 1)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label55, 0, 2)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label62, 0, 3)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial2, 1, 2)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial3, 1, 3)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap1, 3, 1)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label65, 3, 0)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap2, 3, 2)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariap3, 3, 3)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.NewPanel13, 2, 0)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.NewPanel18, 2, 5)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label74, 0, 6)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label75, 0, 7)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial5, 1, 6)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.marial6, 1, 7)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.mariab, 0, 4)
        Me.DoubleBufferedTableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel10.Name = "DoubleBufferedTableLayoutPanel10"
        Me.DoubleBufferedTableLayoutPanel10.RowCount = 8
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel10.Size = New System.Drawing.Size(253, 220)
        Me.DoubleBufferedTableLayoutPanel10.TabIndex = 0
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Location = New System.Drawing.Point(1, 132)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(37, 27)
        Me.Label73.TabIndex = 306
        Me.Label73.Text = " <= "
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel10.SetColumnSpan(Me.Label64, 2)
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.ForeColor = System.Drawing.Color.Navy
        Me.Label64.Location = New System.Drawing.Point(1, 1)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(137, 25)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "Odds Range"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Location = New System.Drawing.Point(1, 27)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(37, 27)
        Me.Label54.TabIndex = 293
        Me.Label54.Text = " <= "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Location = New System.Drawing.Point(1, 55)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(37, 27)
        Me.Label55.TabIndex = 294
        Me.Label55.Text = "<="
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Location = New System.Drawing.Point(1, 83)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 27)
        Me.Label62.TabIndex = 295
        Me.Label62.Text = "<="
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.ForeColor = System.Drawing.Color.Navy
        Me.Label65.Location = New System.Drawing.Point(152, 1)
        Me.Label65.Margin = New System.Windows.Forms.Padding(0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(100, 25)
        Me.Label65.TabIndex = 299
        Me.Label65.Text = "% of Bank"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel13
        '
        Me.NewPanel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NewPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel13.Location = New System.Drawing.Point(139, 1)
        Me.NewPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel13.Name = "NewPanel13"
        Me.DoubleBufferedTableLayoutPanel10.SetRowSpan(Me.NewPanel13, 4)
        Me.NewPanel13.Size = New System.Drawing.Size(12, 109)
        Me.NewPanel13.TabIndex = 303
        '
        'NewPanel18
        '
        Me.NewPanel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NewPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel18.Location = New System.Drawing.Point(139, 132)
        Me.NewPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel18.Name = "NewPanel18"
        Me.DoubleBufferedTableLayoutPanel10.SetRowSpan(Me.NewPanel18, 3)
        Me.NewPanel18.Size = New System.Drawing.Size(12, 87)
        Me.NewPanel18.TabIndex = 305
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.Location = New System.Drawing.Point(1, 160)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(37, 27)
        Me.Label74.TabIndex = 307
        Me.Label74.Text = " <= "
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Location = New System.Drawing.Point(1, 188)
        Me.Label75.Margin = New System.Windows.Forms.Padding(0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(37, 31)
        Me.Label75.TabIndex = 308
        Me.Label75.Text = " <= "
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mariab
        '
        Me.mariab.AutoSize = True
        Me.mariab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel10.SetColumnSpan(Me.mariab, 4)
        Me.mariab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mariab.Location = New System.Drawing.Point(1, 111)
        Me.mariab.Margin = New System.Windows.Forms.Padding(0)
        Me.mariab.Name = "mariab"
        Me.mariab.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.mariab.Size = New System.Drawing.Size(251, 20)
        Me.mariab.TabIndex = 315
        Me.mariab.Text = "Use Additional Bands"
        Me.mariab.UseVisualStyleBackColor = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel9.SetColumnSpan(Me.Label63, 2)
        Me.Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(1, 27)
        Me.Label63.Margin = New System.Windows.Forms.Padding(0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(253, 35)
        Me.Label63.TabIndex = 299
        Me.Label63.Text = "Default Odds Ranges are 3.5 , 7.5 and 11.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Defau" & _
            "lt Percent to Bet is 1%, 0.6% and 0.4%  "
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mariaman
        '
        Me.mariaman.AutoSize = True
        Me.mariaman.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel9.SetColumnSpan(Me.mariaman, 2)
        Me.mariaman.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariaman.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mariaman.Location = New System.Drawing.Point(2, 329)
        Me.mariaman.Margin = New System.Windows.Forms.Padding(1)
        Me.mariaman.Name = "mariaman"
        Me.mariaman.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.mariaman.Size = New System.Drawing.Size(251, 23)
        Me.mariaman.TabIndex = 279
        Me.mariaman.Text = "Use <LB> to signify last bet"
        Me.mariaman.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 306)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 21)
        Me.Label2.TabIndex = 277
        Me.Label2.Text = "Bets Per Day"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 284)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(151, 21)
        Me.Label5.TabIndex = 275
        Me.Label5.Text = "Start Bank"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'layladderrec
        '
        Me.layladderrec.AutoSize = True
        Me.layladderrec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel9.SetColumnSpan(Me.layladderrec, 2)
        Me.layladderrec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layladderrec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.layladderrec.Location = New System.Drawing.Point(1, 438)
        Me.layladderrec.Margin = New System.Windows.Forms.Padding(0)
        Me.layladderrec.Name = "layladderrec"
        Me.layladderrec.Size = New System.Drawing.Size(253, 49)
        Me.layladderrec.TabIndex = 291
        Me.layladderrec.Text = "Increase Stakes to Recover Commission  - Commission must be turned on to see effec" & _
            "t"
        Me.layladderrec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layladderrec.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(1, 417)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(151, 20)
        Me.Label20.TabIndex = 289
        Me.Label20.Text = "Reset Point  "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(1, 396)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(151, 20)
        Me.Label19.TabIndex = 285
        Me.Label19.Text = "Percent % to Bet"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(1, 375)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(151, 20)
        Me.Label35.TabIndex = 307
        Me.Label35.Text = "Start Bank "
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NewPanel11
        '
        Me.NewPanel11.Controls.Add(Me.DoubleBufferedTableLayoutPanel5)
        Me.NewPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel11.Location = New System.Drawing.Point(525, 3)
        Me.NewPanel11.Name = "NewPanel11"
        Me.NewPanel11.Size = New System.Drawing.Size(256, 488)
        Me.NewPanel11.TabIndex = 2
        '
        'DoubleBufferedTableLayoutPanel5
        '
        Me.DoubleBufferedTableLayoutPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel5.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.PanelEx9, 0, 4)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.PanelEx7, 0, 0)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.Label31, 0, 2)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.onefourper, 1, 2)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.DoubleBufferedTableLayoutPanel12, 0, 6)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.Label76, 0, 5)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.Label85, 0, 7)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.mliabbank, 1, 7)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.Label86, 0, 8)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.mliabbets, 1, 8)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.Label61, 0, 1)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.onefourstart, 1, 1)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.mliabman, 0, 9)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.NewPanel7, 0, 10)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.lay14lb, 0, 3)
        Me.DoubleBufferedTableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel5.Name = "DoubleBufferedTableLayoutPanel5"
        Me.DoubleBufferedTableLayoutPanel5.RowCount = 11
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 210.0!))
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel5.Size = New System.Drawing.Size(256, 488)
        Me.DoubleBufferedTableLayoutPanel5.TabIndex = 0
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel5.SetColumnSpan(Me.PanelEx9, 2)
        Me.PanelEx9.Controls.Add(Me.LabelX9)
    End Sub

End Class
