<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ewsettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ewsettings))
        Me.NewPanel2 = New RENTELIO.NewPanel()
        Me.DoubleBufferedTableLayoutPanel6 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel18 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.NewPanel24 = New RENTELIO.NewPanel()
        Me.DoubleBufferedTableLayoutPanel1 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ewdivisor = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.ewlevel2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ewlevel1 = New System.Windows.Forms.TextBox()
        Me.PanelEx18 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanelEx19 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.combinedpart1 = New System.Windows.Forms.NumericUpDown()
        Me.combinedpart2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.combinedstart = New System.Windows.Forms.TextBox()
        Me.combinedinitial = New System.Windows.Forms.TextBox()
        Me.combinedratchet = New System.Windows.Forms.CheckBox()
        Me.NewPanel1 = New RENTELIO.NewPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.combinedrecalc = New System.Windows.Forms.NumericUpDown()
        Me.DoubleBufferedTableLayoutPanel7 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.NewPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel6.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel18.SuspendLayout()
        Me.NewPanel24.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        CType(Me.ewdivisor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx18.SuspendLayout()
        Me.PanelEx19.SuspendLayout()
        CType(Me.combinedpart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.combinedrecalc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DoubleBufferedTableLayoutPanel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'NewPanel2
        '
        Me.NewPanel2.BackColor = System.Drawing.Color.White
        Me.NewPanel2.Controls.Add(Me.DoubleBufferedTableLayoutPanel6)
        Me.NewPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel2.Location = New System.Drawing.Point(0, 0)
        Me.NewPanel2.Name = "NewPanel2"
        Me.NewPanel2.Size = New System.Drawing.Size(784, 562)
        Me.NewPanel2.TabIndex = 11
        '
        'DoubleBufferedTableLayoutPanel6
        '
        Me.DoubleBufferedTableLayoutPanel6.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel6.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.DoubleBufferedTableLayoutPanel18, 0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.DoubleBufferedTableLayoutPanel7, 0, 1)
        Me.DoubleBufferedTableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel6.Name = "DoubleBufferedTableLayoutPanel6"
        Me.DoubleBufferedTableLayoutPanel6.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel6.Size = New System.Drawing.Size(784, 562)
        Me.DoubleBufferedTableLayoutPanel6.TabIndex = 370
        '
        'DoubleBufferedTableLayoutPanel18
        '
        Me.DoubleBufferedTableLayoutPanel18.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel18.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.NewPanel24, 0, 0)
        Me.DoubleBufferedTableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel18.Location = New System.Drawing.Point(3, 3)
        Me.DoubleBufferedTableLayoutPanel18.Name = "DoubleBufferedTableLayoutPanel18"
        Me.DoubleBufferedTableLayoutPanel18.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel18.Size = New System.Drawing.Size(778, 516)
        Me.DoubleBufferedTableLayoutPanel18.TabIndex = 371
        '
        'NewPanel24
        '
        Me.NewPanel24.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.NewPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel24.Location = New System.Drawing.Point(3, 3)
        Me.NewPanel24.Name = "NewPanel24"
        Me.NewPanel24.Size = New System.Drawing.Size(383, 510)
        Me.NewPanel24.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label6, 0, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ewdivisor, 1, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label15, 0, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.PanelEx1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ewlevel2, 1, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label2, 0, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ewlevel1, 1, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.PanelEx18, 0, 6)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label3, 0, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.PanelEx19, 0, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label8, 0, 10)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label9, 0, 11)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.combinedpart1, 1, 10)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.combinedpart2, 1, 11)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label11, 0, 7)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label10, 0, 8)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.combinedstart, 1, 8)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.combinedinitial, 1, 7)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.combinedratchet, 0, 12)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanel1, 0, 13)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label1, 0, 9)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.combinedrecalc, 1, 9)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 14
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(383, 510)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.Label6, 2)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1, 94)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(381, 50)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Important Information - When setting your stake for each way bets the initial sta" & _
    "ke is the total stake. For instance a £1 EW bet needs to be shown as a  £2 initia" & _
    "l stake."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ewdivisor
        '
        Me.ewdivisor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ewdivisor.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ewdivisor.Location = New System.Drawing.Point(271, 30)
        Me.ewdivisor.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.ewdivisor.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.ewdivisor.Name = "ewdivisor"
        Me.ewdivisor.Size = New System.Drawing.Size(108, 23)
        Me.ewdivisor.TabIndex = 55
        Me.ewdivisor.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(1, 27)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(266, 30)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "For Placed Bets Divide Odds By "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.PanelEx1, 2)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx1.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(381, 25)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.Color = System.Drawing.Color.Yellow
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 302
        Me.PanelEx1.Text = "Place Betting Default Divisor "
        '
        'ewlevel2
        '
        Me.ewlevel2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ewlevel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ewlevel2.Location = New System.Drawing.Point(271, 171)
        Me.ewlevel2.Name = "ewlevel2"
        Me.ewlevel2.Size = New System.Drawing.Size(108, 13)
        Me.ewlevel2.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 145)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(266, 22)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "EW Level Stake  (Total)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ewlevel1
        '
        Me.ewlevel1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ewlevel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ewlevel1.Location = New System.Drawing.Point(271, 148)
        Me.ewlevel1.Name = "ewlevel1"
        Me.ewlevel1.Size = New System.Drawing.Size(108, 13)
        Me.ewlevel1.TabIndex = 4
        '
        'PanelEx18
        '
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.PanelEx18, 2)
        Me.PanelEx18.Controls.Add(Me.LabelX1)
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx18.Location = New System.Drawing.Point(1, 191)
        Me.PanelEx18.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Size = New System.Drawing.Size(381, 35)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx18.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 302
        Me.PanelEx18.Text = "E/W Combined Settings"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX1.Image = CType(resources.GetObject("LabelX1.Image"), System.Drawing.Image)
        Me.LabelX1.Location = New System.Drawing.Point(361, 0)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(20, 35)
        Me.LabelX1.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 168)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(266, 22)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Start Bank"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelEx19
        '
        Me.PanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.PanelEx19, 2)
        Me.PanelEx19.Controls.Add(Me.LabelX10)
        Me.PanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx19.Location = New System.Drawing.Point(1, 58)
        Me.PanelEx19.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx19.Name = "PanelEx19"
        Me.PanelEx19.Size = New System.Drawing.Size(381, 35)
        Me.PanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx19.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx19.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx19.Style.GradientAngle = 90
        Me.PanelEx19.TabIndex = 301
        Me.PanelEx19.Text = "E/W Level Settings"
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX10.Image = CType(resources.GetObject("LabelX10.Image"), System.Drawing.Image)
        Me.LabelX10.Location = New System.Drawing.Point(361, 0)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(20, 35)
        Me.LabelX10.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1, 302)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(266, 28)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Win Ratio - Win Only Bet "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(1, 331)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(266, 25)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "EW Ratio - EW Only Bet "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'combinedpart1
        '
        Me.combinedpart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.combinedpart1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedpart1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.combinedpart1.Location = New System.Drawing.Point(271, 305)
        Me.combinedpart1.Name = "combinedpart1"
        Me.combinedpart1.Size = New System.Drawing.Size(108, 23)
        Me.combinedpart1.TabIndex = 14
        Me.combinedpart1.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'combinedpart2
        '
        Me.combinedpart2.AutoSize = True
        Me.combinedpart2.BackColor = System.Drawing.Color.White
        Me.combinedpart2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.combinedpart2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedpart2.Location = New System.Drawing.Point(268, 331)
        Me.combinedpart2.Margin = New System.Windows.Forms.Padding(0)
        Me.combinedpart2.Name = "combinedpart2"
        Me.combinedpart2.Size = New System.Drawing.Size(114, 25)
        Me.combinedpart2.TabIndex = 15
        Me.combinedpart2.Text = "60"
        Me.combinedpart2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(1, 227)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(266, 22)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Initial Stake  (as a %  of  Start Bank)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1, 250)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(266, 22)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Start Bank "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'combinedstart
        '
        Me.combinedstart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.combinedstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.combinedstart.Location = New System.Drawing.Point(271, 253)
        Me.combinedstart.Name = "combinedstart"
        Me.combinedstart.Size = New System.Drawing.Size(108, 13)
        Me.combinedstart.TabIndex = 16
        '
        'combinedinitial
        '
        Me.combinedinitial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.combinedinitial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.combinedinitial.Location = New System.Drawing.Point(271, 230)
        Me.combinedinitial.Name = "combinedinitial"
        Me.combinedinitial.Size = New System.Drawing.Size(108, 13)
        Me.combinedinitial.TabIndex = 18
        '
        'combinedratchet
        '
        Me.combinedratchet.AutoSize = True
        Me.combinedratchet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.combinedratchet.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.combinedratchet, 2)
        Me.combinedratchet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.combinedratchet.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedratchet.Location = New System.Drawing.Point(1, 357)
        Me.combinedratchet.Margin = New System.Windows.Forms.Padding(0)
        Me.combinedratchet.Name = "combinedratchet"
        Me.combinedratchet.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.combinedratchet.Size = New System.Drawing.Size(381, 25)
        Me.combinedratchet.TabIndex = 19
        Me.combinedratchet.Text = "Ratchet Mode - Never Decrease Stakes "
        Me.combinedratchet.UseVisualStyleBackColor = False
        '
        'NewPanel1
        '
        Me.NewPanel1.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.NewPanel1, 2)
        Me.NewPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel1.Location = New System.Drawing.Point(1, 383)
        Me.NewPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel1.Name = "NewPanel1"
        Me.NewPanel1.Size = New System.Drawing.Size(381, 126)
        Me.NewPanel1.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 273)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 28)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Re-Calculate Every "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'combinedrecalc
        '
        Me.combinedrecalc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.combinedrecalc.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedrecalc.Location = New System.Drawing.Point(271, 276)
        Me.combinedrecalc.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.combinedrecalc.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.combinedrecalc.Name = "combinedrecalc"
        Me.combinedrecalc.Size = New System.Drawing.Size(108, 23)
        Me.combinedrecalc.TabIndex = 22
        Me.combinedrecalc.Value = New Decimal(New Integer() {3000, 0, 0, 0})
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
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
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
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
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
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(190, 34)
        Me.ButtonX2.TabIndex = 3
        Me.ButtonX2.Text = "Reset Settings"
        '
        'ewsettings
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.NewPanel2)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ewsettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Each Way Staking Plan Settings"
        Me.NewPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel6.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel18.ResumeLayout(False)
        Me.NewPanel24.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.PerformLayout()
        CType(Me.ewdivisor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx18.ResumeLayout(False)
        Me.PanelEx19.ResumeLayout(False)
        CType(Me.combinedpart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.combinedrecalc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DoubleBufferedTableLayoutPanel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ewlevel1 As System.Windows.Forms.TextBox
    Friend WithEvents DoubleBufferedTableLayoutPanel1 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents ewlevel2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NewPanel2 As RENTELIO.NewPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents combinedpart1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents combinedpart2 As System.Windows.Forms.Label
    Friend WithEvents combinedstart As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents combinedinitial As System.Windows.Forms.TextBox
    Friend WithEvents combinedratchet As System.Windows.Forms.CheckBox
    Friend WithEvents NewPanel1 As RENTELIO.NewPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents combinedrecalc As System.Windows.Forms.NumericUpDown
    Friend WithEvents DoubleBufferedTableLayoutPanel6 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel18 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents NewPanel24 As RENTELIO.NewPanel
    Friend WithEvents PanelEx18 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx19 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DoubleBufferedTableLayoutPanel7 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ewdivisor As System.Windows.Forms.NumericUpDown
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
End Class
