Partial Class results
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(results))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'GroupPanel8
        '
        Me.GroupPanel8.Style.BorderBottomWidth = 1
        Me.GroupPanel8.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel8.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderLeftWidth = 1
        Me.GroupPanel8.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderRightWidth = 1
        Me.GroupPanel8.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderTopWidth = 1
        Me.GroupPanel8.Style.CornerDiameter = 4
        Me.GroupPanel8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel8.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel8.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel8.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel8.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.TabIndex = 45
        Me.GroupPanel8.Text = "Selection List"
        '
        'DoubleBufferedTableLayoutPanel32
        '
        Me.DoubleBufferedTableLayoutPanel32.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel32.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel32.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel32.Controls.Add(Me.selections, 0, 1)
        Me.DoubleBufferedTableLayoutPanel32.Controls.Add(Me.Bar7, 0, 0)
        Me.DoubleBufferedTableLayoutPanel32.Controls.Add(Me.Bar10, 0, 2)
        Me.DoubleBufferedTableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel32.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel32.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel32.Name = "DoubleBufferedTableLayoutPanel32"
        Me.DoubleBufferedTableLayoutPanel32.RowCount = 3
        Me.DoubleBufferedTableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel32.Size = New System.Drawing.Size(242, 141)
        Me.DoubleBufferedTableLayoutPanel32.TabIndex = 33
        '
        'selections
        '
        Me.selections.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.selections.BackgroundColor = System.Drawing.Color.White
        Me.selections.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.selections.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.selections.ColumnHeadersVisible = False
        Me.selections.ContextMenuStrip = Me.ContextMenuStrip2
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.selections.DefaultCellStyle = DataGridViewCellStyle1
        Me.selections.Dock = System.Windows.Forms.DockStyle.Fill
        Me.selections.Location = New System.Drawing.Point(1, 24)
        Me.selections.Margin = New System.Windows.Forms.Padding(0)
        Me.selections.MultiSelect = False
        Me.selections.Name = "selections"
        Me.selections.RowHeadersVisible = False
        Me.selections.RowTemplate.Height = 24
        Me.selections.Size = New System.Drawing.Size(240, 95)
        Me.selections.TabIndex = 31
        '
        'Bar7
        '
        Me.Bar7.AntiAlias = True
        Me.Bar7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar7.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.Bar7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar7.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem61})
        Me.Bar7.Location = New System.Drawing.Point(1, 1)
        Me.Bar7.Margin = New System.Windows.Forms.Padding(0)
        Me.Bar7.Name = "Bar7"
        Me.Bar7.Size = New System.Drawing.Size(240, 25)
        Me.Bar7.Stretch = True
        Me.Bar7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar7.TabIndex = 38
        Me.Bar7.TabStop = False
        Me.Bar7.Text = "Bar7"
        '
        'ButtonItem61
        '
        Me.ButtonItem61.AutoExpandOnClick = True
        Me.ButtonItem61.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem61.Image = CType(resources.GetObject("ButtonItem61.Image"), System.Drawing.Image)
        Me.ButtonItem61.Name = "ButtonItem61"
        Me.ButtonItem61.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem78, Me.ButtonItem83, Me.ButtonItem84, Me.ButtonItem40, Me.ButtonItem80})
        Me.ButtonItem61.Text = "RENTELIO - Selection List"
        '
        'Bar10
        '
        Me.Bar10.AntiAlias = True
        Me.Bar10.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.Bar10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar10.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.Bar10.DockTabStripHeight = 20
        Me.Bar10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar10.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem4, Me.totalentries, Me.ButtonItem9})
        Me.Bar10.Location = New System.Drawing.Point(1, 120)
        Me.Bar10.Margin = New System.Windows.Forms.Padding(0)
        Me.Bar10.Name = "Bar10"
        Me.Bar10.Size = New System.Drawing.Size(240, 26)
        Me.Bar10.Stretch = True
        Me.Bar10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar10.TabIndex = 39
        Me.Bar10.TabStop = False
        Me.Bar10.Text = "Bar10"
        '
        'LabelItem4
        '
        Me.LabelItem4.ForeColor = System.Drawing.Color.Black
        Me.LabelItem4.Name = "LabelItem4"
        Me.LabelItem4.Text = "Total Entries = "
        '
        'totalentries
        '
        Me.totalentries.ForeColor = System.Drawing.Color.Black
        Me.totalentries.Name = "totalentries"
        Me.totalentries.Text = "Zero"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem9.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem9.Image = CType(resources.GetObject("ButtonItem9.Image"), System.Drawing.Image)
        Me.ButtonItem9.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "Clear All"
        '
        'GroupPanel4
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.DoubleBufferedTableLayoutPanel46)
        Me.GroupPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel4.Location = New System.Drawing.Point(1, 1)
        Me.GroupPanel4.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(248, 108)
        '
        '
        '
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
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 44
        Me.GroupPanel4.Text = "Quick Pick List"
        '
        'DoubleBufferedTableLayoutPanel46
        '
        Me.DoubleBufferedTableLayoutPanel46.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel46.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel46.Controls.Add(Me.quick, 0, 1)
        Me.DoubleBufferedTableLayoutPanel46.Controls.Add(Me.Bar8, 0, 0)
        Me.DoubleBufferedTableLayoutPanel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel46.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel46.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel46.Name = "DoubleBufferedTableLayoutPanel46"
        Me.DoubleBufferedTableLayoutPanel46.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel46.Size = New System.Drawing.Size(242, 85)
        Me.DoubleBufferedTableLayoutPanel46.TabIndex = 0
        '
        'quick
        '
        Me.quick.AllowDrop = True
        Me.quick.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.quick.ContextMenuStrip = Me.ContextMenuStrip3
        Me.quick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.quick.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quick.FormattingEnabled = True
        Me.quick.ItemHeight = 15
        Me.quick.Location = New System.Drawing.Point(1, 24)
        Me.quick.Margin = New System.Windows.Forms.Padding(0)
        Me.quick.Name = "quick"
        Me.quick.Size = New System.Drawing.Size(240, 60)
        Me.quick.Sorted = True
        Me.quick.TabIndex = 38
        '
        'Bar8
        '
        Me.Bar8.AntiAlias = True
        Me.Bar8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar8.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.Bar8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar8.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem97})
        Me.Bar8.Location = New System.Drawing.Point(1, 1)
        Me.Bar8.Margin = New System.Windows.Forms.Padding(0)
        Me.Bar8.Name = "Bar8"
        Me.Bar8.Size = New System.Drawing.Size(240, 25)
        Me.Bar8.Stretch = True
        Me.Bar8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar8.TabIndex = 0
        Me.Bar8.TabStop = False
        Me.Bar8.Text = "Bar8"
        '
        'ButtonItem97
        '
        Me.ButtonItem97.AutoExpandOnClick = True
        Me.ButtonItem97.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem97.Image = CType(resources.GetObject("ButtonItem97.Image"), System.Drawing.Image)
        Me.ButtonItem97.Name = "ButtonItem97"
        Me.ButtonItem97.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem98, Me.ButtonItem113, Me.ButtonItem114, Me.ButtonItem118})
        Me.ButtonItem97.Text = "RENTELIO - Quick Pick List"
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Image = CType(resources.GetObject("SuperTabItem3.Image"), System.Drawing.Image)
        Me.SuperTabItem3.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.MiddleLeft
        Me.SuperTabItem3.ImagePadding.Left = 140
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = "Automated Betting"
        '
        'NewPanel5
        '
        Me.NewPanel5.Controls.Add(Me.DoubleBufferedTableLayoutPanel11)
        Me.NewPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel5.Location = New System.Drawing.Point(788, 0)
        Me.NewPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel5.Name = "NewPanel5"
        Me.DoubleBufferedTableLayoutPanel2.SetRowSpan(Me.NewPanel5, 2)
        Me.NewPanel5.Size = New System.Drawing.Size(220, 672)
        Me.NewPanel5.TabIndex = 2
        '
        'DoubleBufferedTableLayoutPanel11
        '
        Me.DoubleBufferedTableLayoutPanel11.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.GroupPanel7, 0, 2)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.settingsgroup, 0, 3)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.GroupPanel6, 0, 0)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.GroupPanel11, 0, 1)
        Me.DoubleBufferedTableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel11.Name = "DoubleBufferedTableLayoutPanel11"
        Me.DoubleBufferedTableLayoutPanel11.RowCount = 4
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.DoubleBufferedTableLayoutPanel11.Size = New System.Drawing.Size(220, 672)
        Me.DoubleBufferedTableLayoutPanel11.TabIndex = 2
        '
        'GroupPanel7
        '
        Me.GroupPanel7.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.DoubleBufferedTableLayoutPanel4)
        Me.GroupPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel7.Location = New System.Drawing.Point(2, 343)
        Me.GroupPanel7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(216, 96)
        '
        '
        '
        Me.GroupPanel7.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel7.Style.BackColorGradientAngle = 90
        Me.GroupPanel7.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel7.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderBottomWidth = 1
        Me.GroupPanel7.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel7.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderLeftWidth = 1
        Me.GroupPanel7.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderRightWidth = 1
        Me.GroupPanel7.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderTopWidth = 1
        Me.GroupPanel7.Style.CornerDiameter = 4
        Me.GroupPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel7.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.TabIndex = 60
        Me.GroupPanel7.Text = "Calculators"
        '
        'DoubleBufferedTableLayoutPanel4
        '
        Me.DoubleBufferedTableLayoutPanel4.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel4.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.ButtonX1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.ButtonX2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.ButtonX3, 2, 0)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.ButtonX4, 0, 1)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.ButtonX5, 2, 1)
        Me.DoubleBufferedTableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Name = "DoubleBufferedTableLayoutPanel4"
        Me.DoubleBufferedTableLayoutPanel4.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel4.Size = New System.Drawing.Size(210, 73)
        Me.DoubleBufferedTableLayoutPanel4.TabIndex = 0
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltF1)
        Me.ButtonX1.Size = New System.Drawing.Size(66, 32)
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.TabStop = False
        Me.ButtonX1.Text = "Odds Converter"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(72, 2)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltF2)
        Me.ButtonX2.Size = New System.Drawing.Size(66, 32)
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.TabStop = False
        Me.ButtonX2.Text = "Dutch Calculator"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Location = New System.Drawing.Point(142, 2)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltF3)
        Me.ButtonX3.Size = New System.Drawing.Size(66, 32)
        Me.ButtonX3.TabIndex = 2
        Me.ButtonX3.TabStop = False
        Me.ButtonX3.Text = "E.L.S."
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DoubleBufferedTableLayoutPanel4.SetColumnSpan(Me.ButtonX4, 2)
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Location = New System.Drawing.Point(2, 38)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltF4)
        Me.ButtonX4.Size = New System.Drawing.Size(136, 33)
        Me.ButtonX4.TabIndex = 3
        Me.ButtonX4.TabStop = False
        Me.ButtonX4.Text = "Generate Random Data"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX5.Location = New System.Drawing.Point(142, 38)
        Me.ButtonX5.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltF5)
        Me.ButtonX5.Size = New System.Drawing.Size(66, 33)
        Me.ButtonX5.TabIndex = 4
        Me.ButtonX5.TabStop = False
        Me.ButtonX5.Text = "Standard Calculator"
        '
        'settingsgroup
        '
        Me.settingsgroup.BackColor = System.Drawing.Color.Transparent
        Me.settingsgroup.CanvasColor = System.Drawing.SystemColors.Control
        Me.settingsgroup.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.settingsgroup.Controls.Add(Me.DoubleBufferedTableLayoutPanel33)
        Me.settingsgroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.settingsgroup.Location = New System.Drawing.Point(2, 443)
        Me.settingsgroup.Margin = New System.Windows.Forms.Padding(2)
        Me.settingsgroup.Name = "settingsgroup"
        Me.settingsgroup.Size = New System.Drawing.Size(216, 227)
        '
        '
        '
        Me.settingsgroup.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.settingsgroup.Style.BackColorGradientAngle = 90
        Me.settingsgroup.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.settingsgroup.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.settingsgroup.Style.BorderBottomWidth = 1
        Me.settingsgroup.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.settingsgroup.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.settingsgroup.Style.BorderLeftWidth = 1
        Me.settingsgroup.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.settingsgroup.Style.BorderRightWidth = 1
        Me.settingsgroup.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.settingsgroup.Style.BorderTopWidth = 1
        Me.settingsgroup.Style.CornerDiameter = 4
        Me.settingsgroup.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.settingsgroup.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.settingsgroup.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.settingsgroup.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.settingsgroup.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.settingsgroup.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.settingsgroup.TabIndex = 0
        Me.settingsgroup.TabStop = True
        Me.settingsgroup.Text = "Application  Settings"
        '
        'DoubleBufferedTableLayoutPanel33
        '
        Me.DoubleBufferedTableLayoutPanel33.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel33.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel33.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel33.Controls.Add(Me.DoubleBufferedTableLayoutPanel34, 0, 0)
        Me.DoubleBufferedTableLayoutPanel33.Controls.Add(Me.DoubleBufferedTableLayoutPanel37, 0, 7)
        Me.DoubleBufferedTableLayoutPanel33.Controls.Add(Me.DoubleBufferedTableLayoutPanel3, 0, 5)
        Me.DoubleBufferedTableLayoutPanel33.Controls.Add(Me.DoubleBufferedTableLayoutPanel35, 0, 1)
        Me.DoubleBufferedTableLayoutPanel33.Controls.Add(Me.DoubleBufferedTableLayoutPanel8, 0, 4)
        Me.DoubleBufferedTableLayoutPanel33.Controls.Add(Me.DoubleBufferedTableLayoutPanel21, 0, 2)
        Me.DoubleBufferedTableLayoutPanel33.Controls.Add(Me.DoubleBufferedTableLayoutPanel36, 0, 3)
        Me.DoubleBufferedTableLayoutPanel33.Controls.Add(Me.NewPanel1, 0, 6)
        Me.DoubleBufferedTableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel33.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel33.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel33.Name = "DoubleBufferedTableLayoutPanel33"
        Me.DoubleBufferedTableLayoutPanel33.RowCount = 8
        Me.DoubleBufferedTableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.DoubleBufferedTableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.DoubleBufferedTableLayoutPanel33.Size = New System.Drawing.Size(210, 204)
        Me.DoubleBufferedTableLayoutPanel33.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel34
        '
        Me.DoubleBufferedTableLayoutPanel34.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel34.Controls.Add(Me.Label34, 0, 0)
        Me.DoubleBufferedTableLayoutPanel34.Controls.Add(Me.resultscomonoff, 2, 0)
        Me.DoubleBufferedTableLayoutPanel34.Controls.Add(Me.resultscomvalue, 1, 0)
        Me.DoubleBufferedTableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleBufferedTableLayoutPanel34.Location = New System.Drawing.Point(1, 1)
        Me.DoubleBufferedTableLayoutPanel34.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel34.Name = "DoubleBufferedTableLayoutPanel34"
        Me.DoubleBufferedTableLayoutPanel34.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel34.Size = New System.Drawing.Size(208, 23)
        Me.DoubleBufferedTableLayoutPanel34.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Navy
        Me.Label34.Location = New System.Drawing.Point(0, 0)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(88, 23)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Commission"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'resultscomonoff
        '
        '
        '
        '
        Me.resultscomonoff.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.resultscomonoff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resultscomonoff.Location = New System.Drawing.Point(149, 1)
        Me.resultscomonoff.Margin = New System.Windows.Forms.Padding(1)
        Me.resultscomonoff.Name = "resultscomonoff"
        Me.resultscomonoff.Size = New System.Drawing.Size(58, 21)
        Me.resultscomonoff.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.resultscomonoff.TabIndex = 3
        '
        'DoubleBufferedTableLayoutPanel37
        '
        Me.DoubleBufferedTableLayoutPanel37.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel37.Controls.Add(Me.profilecombo1, 1, 0)
        Me.DoubleBufferedTableLayoutPanel37.Controls.Add(Me.ButtonX6, 0, 0)
        Me.DoubleBufferedTableLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel37.Location = New System.Drawing.Point(1, 182)
        Me.DoubleBufferedTableLayoutPanel37.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel37.Name = "DoubleBufferedTableLayoutPanel37"
        Me.DoubleBufferedTableLayoutPanel37.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel37.Size = New System.Drawing.Size(208, 23)
        Me.DoubleBufferedTableLayoutPanel37.TabIndex = 7
        '
        'profilecombo1
        '
        Me.profilecombo1.DisplayMember = "Text"
        Me.profilecombo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.profilecombo1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.profilecombo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profilecombo1.FormattingEnabled = True
        Me.profilecombo1.ItemHeight = 15
        Me.profilecombo1.Location = New System.Drawing.Point(105, 1)
        Me.profilecombo1.Margin = New System.Windows.Forms.Padding(1)
        Me.profilecombo1.Name = "profilecombo1"
        Me.profilecombo1.Size = New System.Drawing.Size(102, 21)
        Me.profilecombo1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.profilecombo1.TabIndex = 1
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX6.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltF6)
        Me.ButtonX6.Size = New System.Drawing.Size(98, 17)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.TabIndex = 0
        Me.ButtonX6.Text = "Profile Settings"
        Me.ButtonX6.Tooltip = "Creates a new profile"
        '
        'DoubleBufferedTableLayoutPanel3
        '
        Me.DoubleBufferedTableLayoutPanel3.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label4, 0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label5, 2, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.stakebox, 1, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.bwdbox, 3, 0)
        Me.DoubleBufferedTableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel3.Location = New System.Drawing.Point(1, 114)
        Me.DoubleBufferedTableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel3.Name = "DoubleBufferedTableLayoutPanel3"
        Me.DoubleBufferedTableLayoutPanel3.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel3.Size = New System.Drawing.Size(208, 21)
        Me.DoubleBufferedTableLayoutPanel3.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 21)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "<SSx>"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(104, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 21)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "<WDx>"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stakebox
        '
        '
        '
        '
        Me.stakebox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.stakebox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stakebox.Location = New System.Drawing.Point(45, 1)
        Me.stakebox.Margin = New System.Windows.Forms.Padding(1)
        Me.stakebox.Name = "stakebox"
        Me.stakebox.Size = New System.Drawing.Size(58, 19)
        Me.stakebox.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.stakebox.TabIndex = 1
        '
        'bwdbox
        '
        '
        '
        '
        Me.bwdbox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bwdbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bwdbox.Location = New System.Drawing.Point(149, 1)
        Me.bwdbox.Margin = New System.Windows.Forms.Padding(1)
        Me.bwdbox.Name = "bwdbox"
        Me.bwdbox.Size = New System.Drawing.Size(58, 19)
        Me.bwdbox.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bwdbox.TabIndex = 4
        '
        'DoubleBufferedTableLayoutPanel35
        '
        Me.DoubleBufferedTableLayoutPanel35.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel35.Controls.Add(Me.resultshorselabel, 1, 0)
        Me.DoubleBufferedTableLayoutPanel35.Controls.Add(Me.Label25, 0, 0)
        Me.DoubleBufferedTableLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel35.Location = New System.Drawing.Point(1, 25)
        Me.DoubleBufferedTableLayoutPanel35.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel35.Name = "DoubleBufferedTableLayoutPanel35"
        Me.DoubleBufferedTableLayoutPanel35.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel35.Size = New System.Drawing.Size(208, 20)
        Me.DoubleBufferedTableLayoutPanel35.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Navy
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Column 1 Label"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel8
        '
        Me.DoubleBufferedTableLayoutPanel8.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.LabelX1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.dutch, 1, 0)
        Me.DoubleBufferedTableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel8.Location = New System.Drawing.Point(1, 92)
        Me.DoubleBufferedTableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel8.Name = "DoubleBufferedTableLayoutPanel8"
        Me.DoubleBufferedTableLayoutPanel8.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel8.Size = New System.Drawing.Size(208, 21)
        Me.DoubleBufferedTableLayoutPanel8.TabIndex = 4
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Navy
        Me.LabelX1.Location = New System.Drawing.Point(0, 0)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(148, 21)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Dutch Mode"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'dutch
        '
        '
        '
        '
        Me.dutch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dutch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dutch.Location = New System.Drawing.Point(149, 1)
        Me.dutch.Margin = New System.Windows.Forms.Padding(1)
        Me.dutch.Name = "dutch"
        Me.dutch.Size = New System.Drawing.Size(58, 19)
        Me.dutch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dutch.TabIndex = 1
        '
        'DoubleBufferedTableLayoutPanel21
        '
        Me.DoubleBufferedTableLayoutPanel21.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel21.Controls.Add(Me.Label22, 0, 0)
        Me.DoubleBufferedTableLayoutPanel21.Controls.Add(Me.resultsdecimal, 1, 0)
        Me.DoubleBufferedTableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
