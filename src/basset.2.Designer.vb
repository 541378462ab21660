Partial Class basset
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.connection = New DevComponents.DotNetBar.SwitchButtonItem()
        Me.SwitchButtonItem1 = New DevComponents.DotNetBar.SwitchButtonItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.DoubleBufferedTableLayoutPanel3 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel20 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel21 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel11 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ltime2 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ltime3 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NewPanel1 = New RENTELIO.NewPanel()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.DoubleBufferedTableLayoutPanel6 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ses1 = New System.Windows.Forms.NumericUpDown()
        Me.ses2 = New System.Windows.Forms.NumericUpDown()
        Me.ses3 = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ses4 = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ses5 = New System.Windows.Forms.NumericUpDown()
        Me.DoubleBufferedTableLayoutPanel9 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.sesres5 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.sesres1 = New System.Windows.Forms.Label()
        Me.sesres2 = New System.Windows.Forms.Label()
        Me.sesres3 = New System.Windows.Forms.Label()
        Me.sesres4 = New System.Windows.Forms.Label()
        Me.NewPanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.DoubleBufferedTableLayoutPanel22 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ltime = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.NewPanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.DoubleBufferedTableLayoutPanel18 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel19 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel7 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.autolose2 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.autowin2 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.autolose = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.autowin = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.DoubleBufferedTableLayoutPanel8 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.bettimerstringbox = New System.Windows.Forms.TextBox()
        Me.betlimitno = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NewPanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.timerswitch = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.NewPanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.info1 = New System.Windows.Forms.Label()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.DoubleBufferedTableLayoutPanel15 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel16 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.DoubleBufferedTableLayoutPanel5 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel17 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel2 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.NewPanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.maxrunners = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ticks = New System.Windows.Forms.NumericUpDown()
        Me.minrunners = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.matched = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.max = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.min = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.matchswitch = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.tickswitch = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.DoubleBufferedTableLayoutPanel4 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel1 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.save1 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.NewPanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.save3 = New System.Windows.Forms.TextBox()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.save2 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.stamp = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.play = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.DoubleBufferedTableLayoutPanel12 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel23 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel27 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel14 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel13 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.updateodds2 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.updateodds1 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.NewPanelEx19 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx23 = New DevComponents.DotNetBar.PanelEx()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.updatereference = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.sweeplabel = New System.Windows.Forms.Label()
        Me.NewPanel2 = New RENTELIO.NewPanel()
        Me.DoubleBufferedTableLayoutPanel25 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel24 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.NewPanelEx16 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx20 = New DevComponents.DotNetBar.PanelEx()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.detlogbox = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.NewPanelEx15 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx17 = New DevComponents.DotNetBar.PanelEx()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.updateoddsbox = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.NewPanelEx21 = New DevComponents.DotNetBar.PanelEx()
        Me.NewPanelEx22 = New DevComponents.DotNetBar.PanelEx()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.oddschange1 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.oddschange2 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.oddschange3 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.DoubleBufferedTableLayoutPanel10 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel3.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel20.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel21.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel11.SuspendLayout()
        CType(Me.ltime2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ltime3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NewPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel6.SuspendLayout()
        CType(Me.ses1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ses2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ses3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ses4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ses5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DoubleBufferedTableLayoutPanel9.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel22.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel18.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel19.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel7.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel8.SuspendLayout()
        CType(Me.betlimitno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NewPanelEx14.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel15.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel16.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel5.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel17.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel2.SuspendLayout()
        CType(Me.maxrunners, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ticks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minrunners, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.matched, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DoubleBufferedTableLayoutPanel4.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel12.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel23.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel27.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel14.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel13.SuspendLayout()
        Me.NewPanelEx23.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel25.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel24.SuspendLayout()
        Me.NewPanelEx20.SuspendLayout()
        Me.NewPanelEx17.SuspendLayout()
        Me.NewPanelEx22.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Navy
        Me.Label47.Location = New System.Drawing.Point(1, 269)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(760, 25)
        Me.Label47.TabIndex = 50
        Me.Label47.Text = "No. Of Runners Filter (Non Runners not Included) "
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'connection
        '
        Me.connection.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.connection.Name = "connection"
        Me.connection.Text = "RENTELIO - Gruss Connection"
        '
        'SwitchButtonItem1
        '
        Me.SwitchButtonItem1.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.SwitchButtonItem1.Name = "SwitchButtonItem1"
        Me.SwitchButtonItem1.Text = "RENTELIO - Gruss Connection"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.DoubleBufferedTableLayoutPanel3)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(786, 486)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'DoubleBufferedTableLayoutPanel3
        '
        Me.DoubleBufferedTableLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel3.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.DoubleBufferedTableLayoutPanel20, 1, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.DoubleBufferedTableLayoutPanel18, 0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel3.Name = "DoubleBufferedTableLayoutPanel3"
        Me.DoubleBufferedTableLayoutPanel3.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel3.Size = New System.Drawing.Size(786, 486)
        Me.DoubleBufferedTableLayoutPanel3.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel20
        '
        Me.DoubleBufferedTableLayoutPanel20.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel20.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel20.Controls.Add(Me.GroupPanel4, 0, 0)
        Me.DoubleBufferedTableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel20.Location = New System.Drawing.Point(393, 0)
        Me.DoubleBufferedTableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel20.Name = "DoubleBufferedTableLayoutPanel20"
        Me.DoubleBufferedTableLayoutPanel20.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 480.0!))
        Me.DoubleBufferedTableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel20.Size = New System.Drawing.Size(393, 486)
        Me.DoubleBufferedTableLayoutPanel20.TabIndex = 59
        '
        'GroupPanel4
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.DoubleBufferedTableLayoutPanel21)
        Me.GroupPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel4.Location = New System.Drawing.Point(4, 4)
        Me.GroupPanel4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.GroupPanel4.Size = New System.Drawing.Size(385, 472)
        Me.GroupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 57
        Me.GroupPanel4.Text = "Betting Session Settings"
        '
        'DoubleBufferedTableLayoutPanel21
        '
        Me.DoubleBufferedTableLayoutPanel21.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel21.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel21.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel21.Controls.Add(Me.DoubleBufferedTableLayoutPanel11, 0, 5)
        Me.DoubleBufferedTableLayoutPanel21.Controls.Add(Me.NewPanel1, 0, 2)
        Me.DoubleBufferedTableLayoutPanel21.Controls.Add(Me.NewPanelEx10, 0, 3)
        Me.DoubleBufferedTableLayoutPanel21.Controls.Add(Me.NewPanelEx12, 0, 0)
        Me.DoubleBufferedTableLayoutPanel21.Controls.Add(Me.DoubleBufferedTableLayoutPanel22, 0, 4)
        Me.DoubleBufferedTableLayoutPanel21.Controls.Add(Me.NewPanelEx9, 0, 1)
        Me.DoubleBufferedTableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel21.Location = New System.Drawing.Point(0, 6)
        Me.DoubleBufferedTableLayoutPanel21.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.DoubleBufferedTableLayoutPanel21.Name = "DoubleBufferedTableLayoutPanel21"
        Me.DoubleBufferedTableLayoutPanel21.RowCount = 6
        Me.DoubleBufferedTableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.DoubleBufferedTableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 240.0!))
        Me.DoubleBufferedTableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel21.Size = New System.Drawing.Size(379, 440)
        Me.DoubleBufferedTableLayoutPanel21.TabIndex = 55
        '
        'DoubleBufferedTableLayoutPanel11
        '
        Me.DoubleBufferedTableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel11.ColumnCount = 5
        Me.DoubleBufferedTableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.DoubleBufferedTableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label20, 0, 0)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.ltime2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label21, 2, 0)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.ltime3, 3, 0)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label22, 4, 0)
        Me.DoubleBufferedTableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel11.Location = New System.Drawing.Point(5, 405)
        Me.DoubleBufferedTableLayoutPanel11.Margin = New System.Windows.Forms.Padding(4)
        Me.DoubleBufferedTableLayoutPanel11.Name = "DoubleBufferedTableLayoutPanel11"
        Me.DoubleBufferedTableLayoutPanel11.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel11.Size = New System.Drawing.Size(369, 30)
        Me.DoubleBufferedTableLayoutPanel11.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(1, 1)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(140, 28)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Place Bets Only Between "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ltime2
        '
        Me.ltime2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ltime2.Location = New System.Drawing.Point(144, 3)
        Me.ltime2.Margin = New System.Windows.Forms.Padding(2)
        Me.ltime2.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.ltime2.Name = "ltime2"
        Me.ltime2.Size = New System.Drawing.Size(56, 25)
        Me.ltime2.TabIndex = 1
        Me.ltime2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(203, 1)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 28)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "hours and "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ltime3
        '
        Me.ltime3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ltime3.Location = New System.Drawing.Point(266, 3)
        Me.ltime3.Margin = New System.Windows.Forms.Padding(2)
        Me.ltime3.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.ltime3.Name = "ltime3"
        Me.ltime3.Size = New System.Drawing.Size(56, 25)
        Me.ltime3.TabIndex = 3
        Me.ltime3.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(325, 1)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(43, 28)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "hours"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel1
        '
        Me.NewPanel1.Controls.Add(Me.ButtonX5)
        Me.NewPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel6)
        Me.NewPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel9)
        Me.NewPanel1.Location = New System.Drawing.Point(5, 107)
        Me.NewPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.NewPanel1.Name = "NewPanel1"
        Me.NewPanel1.Size = New System.Drawing.Size(369, 232)
        Me.NewPanel1.TabIndex = 1
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX5.Location = New System.Drawing.Point(194, 205)
        Me.ButtonX5.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(166, 23)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 4
        Me.ButtonX5.Text = "Reset Current Session"
        '
        'DoubleBufferedTableLayoutPanel6
        '
        Me.DoubleBufferedTableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel6.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.00479!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.05172!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.94349!))
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label45, 2, 4)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label17, 0, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label44, 0, 4)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label13, 0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label14, 2, 0)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label15, 0, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label16, 2, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.ses1, 1, 0)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.ses2, 1, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.ses3, 1, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label18, 2, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label41, 0, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.ses4, 1, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label42, 2, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.ses5, 1, 4)
        Me.DoubleBufferedTableLayoutPanel6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleBufferedTableLayoutPanel6.Location = New System.Drawing.Point(4, 35)
        Me.DoubleBufferedTableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel6.Name = "DoubleBufferedTableLayoutPanel6"
        Me.DoubleBufferedTableLayoutPanel6.RowCount = 5
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel6.Size = New System.Drawing.Size(295, 166)
        Me.DoubleBufferedTableLayoutPanel6.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(192, 133)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(102, 32)
        Me.Label45.TabIndex = 12
        Me.Label45.Text = "has been made"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(1, 67)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 32)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Stop Session if a total of "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(1, 133)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(125, 32)
        Me.Label44.TabIndex = 11
        Me.Label44.Text = "Stop Session after a Loss of"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(1, 1)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(125, 32)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Stop Session after "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(192, 1)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 32)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "winning bets"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(1, 34)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 32)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Stop Session if "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(192, 34)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(102, 32)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "losing bets in a row"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ses1
        '
        Me.ses1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ses1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ses1.Location = New System.Drawing.Point(131, 5)
        Me.ses1.Margin = New System.Windows.Forms.Padding(4)
        Me.ses1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ses1.Name = "ses1"
        Me.ses1.Size = New System.Drawing.Size(56, 25)
        Me.ses1.TabIndex = 4
        '
        'ses2
        '
        Me.ses2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ses2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ses2.Location = New System.Drawing.Point(131, 38)
        Me.ses2.Margin = New System.Windows.Forms.Padding(4)
        Me.ses2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ses2.Name = "ses2"
        Me.ses2.Size = New System.Drawing.Size(56, 25)
        Me.ses2.TabIndex = 5
        '
        'ses3
        '
        Me.ses3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ses3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ses3.Location = New System.Drawing.Point(131, 71)
        Me.ses3.Margin = New System.Windows.Forms.Padding(4)
        Me.ses3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ses3.Name = "ses3"
        Me.ses3.Size = New System.Drawing.Size(56, 25)
        Me.ses3.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(192, 67)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(102, 32)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "bets are placed. (all bets)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(1, 100)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(125, 32)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "Stop Session after a profit of "
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ses4
        '
        Me.ses4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ses4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ses4.Location = New System.Drawing.Point(131, 104)
        Me.ses4.Margin = New System.Windows.Forms.Padding(4)
        Me.ses4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ses4.Name = "ses4"
        Me.ses4.Size = New System.Drawing.Size(56, 25)
        Me.ses4.TabIndex = 9
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(192, 100)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(102, 32)
        Me.Label42.TabIndex = 10
        Me.Label42.Text = "has been made"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ses5
        '
        Me.ses5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ses5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ses5.Location = New System.Drawing.Point(131, 137)
        Me.ses5.Margin = New System.Windows.Forms.Padding(4)
        Me.ses5.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ses5.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.ses5.Name = "ses5"
        Me.ses5.Size = New System.Drawing.Size(56, 25)
        Me.ses5.TabIndex = 12
        '
        'DoubleBufferedTableLayoutPanel9
        '
        Me.DoubleBufferedTableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel9.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.sesres5, 0, 5)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.Label19, 0, 0)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.sesres1, 0, 1)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.sesres2, 0, 2)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.sesres3, 0, 3)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.sesres4, 0, 4)
        Me.DoubleBufferedTableLayoutPanel9.Location = New System.Drawing.Point(303, 2)
        Me.DoubleBufferedTableLayoutPanel9.Margin = New System.Windows.Forms.Padding(4)
        Me.DoubleBufferedTableLayoutPanel9.Name = "DoubleBufferedTableLayoutPanel9"
        Me.DoubleBufferedTableLayoutPanel9.RowCount = 6
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.DoubleBufferedTableLayoutPanel9.Size = New System.Drawing.Size(58, 199)
        Me.DoubleBufferedTableLayoutPanel9.TabIndex = 3
        '
        'sesres5
        '
        Me.sesres5.AutoSize = True
        Me.sesres5.BackColor = System.Drawing.Color.White
        Me.sesres5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sesres5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sesres5.Location = New System.Drawing.Point(1, 166)
        Me.sesres5.Margin = New System.Windows.Forms.Padding(0)
        Me.sesres5.Name = "sesres5"
        Me.sesres5.Size = New System.Drawing.Size(56, 32)
        Me.sesres5.TabIndex = 58
        Me.sesres5.Text = "0"
        Me.sesres5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(1, 1)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 32)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Current Session"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sesres1
        '
        Me.sesres1.AutoSize = True
        Me.sesres1.BackColor = System.Drawing.Color.White
        Me.sesres1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sesres1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sesres1.Location = New System.Drawing.Point(1, 34)
        Me.sesres1.Margin = New System.Windows.Forms.Padding(0)
        Me.sesres1.Name = "sesres1"
        Me.sesres1.Size = New System.Drawing.Size(56, 32)
        Me.sesres1.TabIndex = 1
        Me.sesres1.Text = "0"
        Me.sesres1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sesres2
        '
        Me.sesres2.AutoSize = True
        Me.sesres2.BackColor = System.Drawing.Color.White
        Me.sesres2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sesres2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sesres2.Location = New System.Drawing.Point(1, 67)
        Me.sesres2.Margin = New System.Windows.Forms.Padding(0)
        Me.sesres2.Name = "sesres2"
        Me.sesres2.Size = New System.Drawing.Size(56, 32)
        Me.sesres2.TabIndex = 2
        Me.sesres2.Text = "0"
        Me.sesres2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sesres3
        '
        Me.sesres3.AutoSize = True
        Me.sesres3.BackColor = System.Drawing.Color.White
        Me.sesres3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sesres3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
