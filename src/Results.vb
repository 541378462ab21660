Partial Public Class results
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(results))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel15.Size = New System.Drawing.Size(778, 330)
        Me.DoubleBufferedTableLayoutPanel15.TabIndex = 0
        '
        'Bar9
        '
        Me.Bar9.AntiAlias = True
        Me.Bar9.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.Bar9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar9.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.Bar9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar9.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem3, Me.secondarybetcount2, Me.ButtonItem48})
        Me.Bar9.Location = New System.Drawing.Point(2, 308)
        Me.Bar9.Margin = New System.Windows.Forms.Padding(0)
        Me.Bar9.Name = "Bar9"
        Me.Bar9.Size = New System.Drawing.Size(774, 26)
        Me.Bar9.Stretch = True
        Me.Bar9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Bar9.TabIndex = 429
        Me.Bar9.TabStop = False
        Me.Bar9.Text = "Bar9"
        '
        'LabelItem3
        '
        Me.LabelItem3.ForeColor = System.Drawing.Color.Black
        Me.LabelItem3.Name = "LabelItem3"
        Me.LabelItem3.Text = "Number of Bets in Secondary Table = "
        '
        'secondarybetcount2
        '
        Me.secondarybetcount2.ForeColor = System.Drawing.Color.Black
        Me.secondarybetcount2.Name = "secondarybetcount2"
        Me.secondarybetcount2.Text = "0"
        '
        'ButtonItem48
        '
        Me.ButtonItem48.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem48.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem48.Image = CType(resources.GetObject("ButtonItem48.Image"), System.Drawing.Image)
        Me.ButtonItem48.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ButtonItem48.Name = "ButtonItem48"
        Me.ButtonItem48.Text = "Clear Secondary Table Data"
        '
        'Bar6
        '
        Me.Bar6.AccessibleDescription = "Bar6 (Bar6)"
        Me.Bar6.AccessibleName = "Bar6"
        Me.Bar6.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.Bar6.AntiAlias = True
        Me.Bar6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar6.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.Bar6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar6.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem2, Me.ButtonItem43, Me.ButtonItem50, Me.ButtonItem72, Me.ButtonItem73})
        Me.Bar6.Location = New System.Drawing.Point(2, 2)
        Me.Bar6.Margin = New System.Windows.Forms.Padding(0)
        Me.Bar6.Name = "Bar6"
        Me.Bar6.Size = New System.Drawing.Size(774, 25)
        Me.Bar6.Stretch = True
        Me.Bar6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Bar6.TabIndex = 0
        Me.Bar6.TabStop = False
        Me.Bar6.Text = "Bar6"
        '
        'LabelItem2
        '
        Me.LabelItem2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItem2.Name = "LabelItem2"
        Me.LabelItem2.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F10)
        Me.LabelItem2.Text = "Secondary Table"
        '
        'ButtonItem43
        '
        Me.ButtonItem43.BeginGroup = True
        Me.ButtonItem43.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem43.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem43.Image = CType(resources.GetObject("ButtonItem43.Image"), System.Drawing.Image)
        Me.ButtonItem43.Name = "ButtonItem43"
        Me.ButtonItem43.Text = "Paste in Microsoft Excel Data"
        '
        'ButtonItem50
        '
        Me.ButtonItem50.BeginGroup = True
        Me.ButtonItem50.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem50.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem50.Image = CType(resources.GetObject("ButtonItem50.Image"), System.Drawing.Image)
        Me.ButtonItem50.Name = "ButtonItem50"
        Me.ButtonItem50.Text = "Paste in OpenOffice Calc"
        '
        'ButtonItem72
        '
        Me.ButtonItem72.BeginGroup = True
        Me.ButtonItem72.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem72.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem72.Image = CType(resources.GetObject("ButtonItem72.Image"), System.Drawing.Image)
        Me.ButtonItem72.Name = "ButtonItem72"
        Me.ButtonItem72.Text = "Append to Master Table"
        '
        'ButtonItem73
        '
        Me.ButtonItem73.BeginGroup = True
        Me.ButtonItem73.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem73.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem73.Image = CType(resources.GetObject("ButtonItem73.Image"), System.Drawing.Image)
        Me.ButtonItem73.Name = "ButtonItem73"
        Me.ButtonItem73.Text = "Replace Master Table"
        '
        'NewPanel3
        '
        Me.NewPanel3.Controls.Add(Me.RichTextBox2)
        Me.NewPanel3.Controls.Add(Me.Input2)
        Me.NewPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel3.Location = New System.Drawing.Point(2, 46)
        Me.NewPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel3.Name = "NewPanel3"
        Me.NewPanel3.Size = New System.Drawing.Size(774, 262)
        Me.NewPanel3.TabIndex = 1
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox2.CanvasColor = System.Drawing.SystemColors.Control
        Me.RichTextBox2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RichTextBox2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(184, 64)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(390, 75)
        Me.RichTextBox2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.RichTextBox2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RichTextBox2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RichTextBox2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.RichTextBox2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.RichTextBox2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.RichTextBox2.Style.GradientAngle = 90
        Me.RichTextBox2.TabIndex = 414
        Me.RichTextBox2.Text = "This is the Secondary Table. This grid is used to paste in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Exc" & _
            "el or Works Data. You can not enter bet data directly " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "into this t" & _
            "able via the keyboard"
        '
        'Input2
        '
        Me.Input2.AllowUserToDeleteRows = False
        Me.Input2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Input2.BackgroundColor = System.Drawing.Color.White
        Me.Input2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Input2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Input2.ColumnHeadersVisible = False
        Me.Input2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input2.Location = New System.Drawing.Point(0, 0)
        Me.Input2.Margin = New System.Windows.Forms.Padding(0)
        Me.Input2.Name = "Input2"
        Me.Input2.ReadOnly = True
        Me.Input2.RowHeadersVisible = False
        Me.Input2.RowTemplate.Height = 24
        Me.Input2.ShowEditingIcon = False
        Me.Input2.Size = New System.Drawing.Size(774, 262)
        Me.Input2.TabIndex = 413
        '
        'DoubleBufferedTableLayoutPanel10
        '
        Me.DoubleBufferedTableLayoutPanel10.BackgroundImage = CType(resources.GetObject("DoubleBufferedTableLayoutPanel10.BackgroundImage"), System.Drawing.Image)
        Me.DoubleBufferedTableLayoutPanel10.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.sechorse, 0, 0)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.secwinlose, 2, 0)
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.secodds, 1, 0)
        Me.DoubleBufferedTableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleBufferedTableLayoutPanel10.Location = New System.Drawing.Point(2, 27)
        Me.DoubleBufferedTableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel10.Name = "DoubleBufferedTableLayoutPanel10"
        Me.DoubleBufferedTableLayoutPanel10.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel10.Size = New System.Drawing.Size(774, 19)
        Me.DoubleBufferedTableLayoutPanel10.TabIndex = 440
        '
        'sechorse
        '
        Me.sechorse.AutoSize = True
        Me.sechorse.BackColor = System.Drawing.Color.White
        Me.sechorse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sechorse.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sechorse.ForeColor = System.Drawing.Color.Navy
        Me.sechorse.Location = New System.Drawing.Point(0, 0)
        Me.sechorse.Margin = New System.Windows.Forms.Padding(0)
        Me.sechorse.Name = "sechorse"
        Me.sechorse.Size = New System.Drawing.Size(263, 19)
        Me.sechorse.TabIndex = 416
        Me.sechorse.Text = "Horse"
        Me.sechorse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'secwinlose
        '
        Me.secwinlose.AutoSize = True
        Me.secwinlose.BackColor = System.Drawing.Color.White
        Me.secwinlose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.secwinlose.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.secwinlose.ForeColor = System.Drawing.Color.Navy
        Me.secwinlose.Location = New System.Drawing.Point(518, 0)
        Me.secwinlose.Margin = New System.Windows.Forms.Padding(0)
        Me.secwinlose.Name = "secwinlose"
        Me.secwinlose.Size = New System.Drawing.Size(256, 19)
        Me.secwinlose.TabIndex = 418
        Me.secwinlose.Text = "Win/Lose"
        Me.secwinlose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'secodds
        '
        Me.secodds.AutoSize = True
        Me.secodds.BackColor = System.Drawing.Color.White
        Me.secodds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.secodds.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.secodds.ForeColor = System.Drawing.Color.Navy
        Me.secodds.Location = New System.Drawing.Point(263, 0)
        Me.secodds.Margin = New System.Windows.Forms.Padding(0)
        Me.secodds.Name = "secodds"
        Me.secodds.Size = New System.Drawing.Size(255, 19)
        Me.secodds.TabIndex = 417
        Me.secodds.Text = "Odds"
        Me.secodds.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Image = CType(resources.GetObject("SuperTabItem2.Image"), System.Drawing.Image)
        Me.SuperTabItem2.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.MiddleLeft
        Me.SuperTabItem2.ImagePadding.Left = 140
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Copy/Paste Mode"
        '
        'ButtonItem52
        '
        Me.ButtonItem52.Name = "ButtonItem52"
        Me.ButtonItem52.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlU)
        Me.ButtonItem52.Text = "Increase All Odds by 1 Tick"
        '
        'ButtonItem76
        '
        Me.ButtonItem76.Name = "ButtonItem76"
        Me.ButtonItem76.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlJ)
        Me.ButtonItem76.Text = "Decrease All Odds by 1 Tick"
        '
        'ButtonItem77
        '
        Me.ButtonItem77.Name = "ButtonItem77"
        Me.ButtonItem77.Text = "Convert to Horse Racing Betfair SP"
        '
        'ButtonItem79
        '
        Me.ButtonItem79.Name = "ButtonItem79"
        Me.ButtonItem79.Text = "Convert to Horse Racing Bookmaker SP"
        '
        'ButtonItem80
        '
        Me.ButtonItem80.Name = "ButtonItem80"
        Me.ButtonItem80.Text = "Import From System Lays Excel File "
        '
        'SuperTabControlPanel6
        '
        Me.SuperTabControlPanel6.Controls.Add(Me.ListBox2)
        Me.SuperTabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel6.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel6.Name = "SuperTabControlPanel6"
        Me.SuperTabControlPanel6.Size = New System.Drawing.Size(130, 203)
        Me.SuperTabControlPanel6.TabIndex = 0
        Me.SuperTabControlPanel6.TabItem = Me.SuperTabItem6
        '
        'ListBox2
        '
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Items.AddRange(New Object() {"Lay Level", "Lay Liability", "Lay Mixed", "Percentage Liability", "Lay Percentage", "Maria", "Basic Lay Ladder", "Lay Kelly", "Lay 1-4", "Lay RedKite41 SP4", "Lay % Recovery", "Lay Labouchere ", "Lay XYZ", "Lay % Up Down", "Maria Liab"})
        Me.ListBox2.Location = New System.Drawing.Point(0, 0)
        Me.ListBox2.Margin = New System.Windows.Forms.Padding(1)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(130, 203)
        Me.ListBox2.TabIndex = 1
        '
        'SuperTabItem6
        '
        Me.SuperTabItem6.AttachedControl = Me.SuperTabControlPanel6
        Me.SuperTabItem6.GlobalItem = False
        Me.SuperTabItem6.Name = "SuperTabItem6"
        Me.SuperTabItem6.Text = "Lay"
        '
        'DoubleBufferedTableLayoutPanel7
        '
        Me.DoubleBufferedTableLayoutPanel7.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel7.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.DoubleBufferedTableLayoutPanel2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel7.Location = New System.Drawing.Point(0, 52)
        Me.DoubleBufferedTableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel7.Name = "DoubleBufferedTableLayoutPanel7"
        Me.DoubleBufferedTableLayoutPanel7.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 672.0!))
        Me.DoubleBufferedTableLayoutPanel7.Size = New System.Drawing.Size(1008, 672)
        Me.DoubleBufferedTableLayoutPanel7.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel2
        '
        Me.DoubleBufferedTableLayoutPanel2.AutoScroll = True
        Me.DoubleBufferedTableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel2.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanel9, 1, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.GroupPanel5, 0, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.GroupPanel1, 0, 1)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanel5, 2, 0)
        Me.DoubleBufferedTableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel2.Name = "DoubleBufferedTableLayoutPanel2"
        Me.DoubleBufferedTableLayoutPanel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DoubleBufferedTableLayoutPanel2.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 47.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 53.0!))
        Me.DoubleBufferedTableLayoutPanel2.Size = New System.Drawing.Size(1008, 672)
        Me.DoubleBufferedTableLayoutPanel2.TabIndex = 0
        '
        'NewPanel9
        '
        Me.NewPanel9.Controls.Add(Me.DoubleBufferedTableLayoutPanel13)
        Me.NewPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel9.Location = New System.Drawing.Point(140, 0)
        Me.NewPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel9.Name = "NewPanel9"
        Me.NewPanel9.Size = New System.Drawing.Size(648, 315)
        Me.NewPanel9.TabIndex = 5
        '
        'DoubleBufferedTableLayoutPanel13
        '
        Me.DoubleBufferedTableLayoutPanel13.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel13.Controls.Add(Me.GroupPanel2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel13.Name = "DoubleBufferedTableLayoutPanel13"
        Me.DoubleBufferedTableLayoutPanel13.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel13.Size = New System.Drawing.Size(648, 315)
        Me.DoubleBufferedTableLayoutPanel13.TabIndex = 1
        '
        'GroupPanel2
        '
        Me.GroupPanel2.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.r1)
        Me.GroupPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel2.Location = New System.Drawing.Point(2, 2)
        Me.GroupPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(644, 311)
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 0
        Me.GroupPanel2.Text = "RENTELIO Results Table"
        '
        'r1
        '
        Me.r1.ColumnCount = 1
        Me.r1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.r1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.r1.Controls.Add(Me.NewPanel20, 0, 0)
        Me.r1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.r1.Location = New System.Drawing.Point(0, 0)
        Me.r1.Name = "r1"
        Me.r1.RowCount = 1
        Me.r1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.r1.Size = New System.Drawing.Size(638, 288)
        Me.r1.TabIndex = 0
        '
        'NewPanel20
        '
        Me.NewPanel20.Controls.Add(Me.DoubleBufferedTableLayoutPanel6)
        Me.NewPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel20.Location = New System.Drawing.Point(0, 0)
        Me.NewPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel20.Name = "NewPanel20"
        Me.NewPanel20.Size = New System.Drawing.Size(638, 288)
        Me.NewPanel20.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel6
        '
        Me.DoubleBufferedTableLayoutPanel6.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Bar3, 0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.PictureBox2, 1, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.DoubleBufferedTableLayoutPanel16, 0, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.NewPanel4, 0, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.PictureBox1, 1, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.DoubleBufferedTableLayoutPanel1, 0, 1)
        Me.DoubleBufferedTableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Margin = New System.Windows.Forms.Padding(2)
        Me.DoubleBufferedTableLayoutPanel6.Name = "DoubleBufferedTableLayoutPanel6"
        Me.DoubleBufferedTableLayoutPanel6.Padding = New System.Windows.Forms.Padding(2)
        Me.DoubleBufferedTableLayoutPanel6.RowCount = 4
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel6.Size = New System.Drawing.Size(638, 288)
        Me.DoubleBufferedTableLayoutPanel6.TabIndex = 451
        '
        'Bar3
        '
        Me.Bar3.AntiAlias = True
        Me.Bar3.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.Bar3, 2)
        Me.Bar3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar3.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.Bar3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem51, Me.file, Me.globallabel})
        Me.Bar3.Location = New System.Drawing.Point(2, 2)
        Me.Bar3.Margin = New System.Windows.Forms.Padding(0)
        Me.Bar3.Name = "Bar3"
        Me.Bar3.Size = New System.Drawing.Size(634, 20)
        Me.Bar3.Stretch = True
        Me.Bar3.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.Bar3.TabIndex = 448
        Me.Bar3.TabStop = False
        Me.Bar3.Text = "Bar3"
        '
        'ButtonItem51
        '
        Me.ButtonItem51.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem51.FixedSize = New System.Drawing.Size(80, 15)
        Me.ButtonItem51.Image = CType(resources.GetObject("ButtonItem51.Image"), System.Drawing.Image)
        Me.ButtonItem51.Name = "ButtonItem51"
        Me.ButtonItem51.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F12)
        Me.ButtonItem51.Text = "File Notes"
        '
        'file
        '
        Me.file.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.file.Name = "file"
        Me.file.Text = "No File Currently in Use"
        '
        'globallabel
        '
        Me.globallabel.DividerStyle = True
        Me.globallabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.globallabel.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.globallabel.Name = "globallabel"
        Me.globallabel.Text = "Start Bank"
        '
        'DoubleBufferedTableLayoutPanel16
        '
        Me.DoubleBufferedTableLayoutPanel16.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel16.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel16.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Label1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.nextstake2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Label10, 2, 0)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.cumtotal, 3, 0)
        Me.DoubleBufferedTableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel16.Location = New System.Drawing.Point(2, 266)
        Me.DoubleBufferedTableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel16.Name = "DoubleBufferedTableLayoutPanel16"
        Me.DoubleBufferedTableLayoutPanel16.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel16.Size = New System.Drawing.Size(618, 20)
        Me.DoubleBufferedTableLayoutPanel16.TabIndex = 450
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 18)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Next Stake"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(368, 1)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 18)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Cumulative Total "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cumtotal
        '
        Me.cumtotal.AutoSize = True
        Me.cumtotal.BackColor = System.Drawing.Color.White
        Me.cumtotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cumtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cumtotal.ForeColor = System.Drawing.Color.Black
        Me.cumtotal.Location = New System.Drawing.Point(499, 1)
        Me.cumtotal.Margin = New System.Windows.Forms.Padding(0)
        Me.cumtotal.Name = "cumtotal"
        Me.cumtotal.Size = New System.Drawing.Size(118, 18)
        Me.cumtotal.TabIndex = 38
        Me.cumtotal.Text = "N/A"
        Me.cumtotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel4
        '
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.NewPanel4, 2)
        Me.NewPanel4.Controls.Add(Me.DataGrid2)
        Me.NewPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel4.Location = New System.Drawing.Point(2, 42)
        Me.NewPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel4.Name = "NewPanel4"
        Me.NewPanel4.Size = New System.Drawing.Size(634, 224)
        Me.NewPanel4.TabIndex = 451
        '
        'DataGrid2
        '
        Me.DataGrid2.AllowUserToAddRows = False
        Me.DataGrid2.AllowUserToDeleteRows = False
        Me.DataGrid2.AllowUserToResizeRows = False
        Me.DataGrid2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid2.ColumnHeadersHeight = 20
        Me.DataGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid2.EnableHeadersVisualStyles = False
        Me.DataGrid2.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid2.HighlightSelectedColumnHeaders = False
        Me.DataGrid2.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid2.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGrid2.Name = "DataGrid2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid2.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid2.RowHeadersVisible = False
        Me.DataGrid2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid2.RowTemplate.Height = 18
        Me.DataGrid2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGrid2.Size = New System.Drawing.Size(634, 224)
        Me.DataGrid2.TabIndex = 34
        Me.DataGrid2.VirtualMode = True
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label333, 2, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label222, 1, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.label111, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(2, 22)
        Me.DoubleBufferedTableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(618, 20)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 452
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.BackColor = System.Drawing.Color.White
        Me.Label333.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label333.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(411, 1)
        Me.Label333.Margin = New System.Windows.Forms.Padding(0)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(206, 18)
        Me.Label333.TabIndex = 33
        Me.Label333.Text = "N/A"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.BackColor = System.Drawing.Color.White
        Me.Label222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label222.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(206, 1)
        Me.Label222.Margin = New System.Windows.Forms.Padding(0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(204, 18)
        Me.Label222.TabIndex = 32
        Me.Label222.Text = "N/A"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label111
        '
        Me.label111.AutoSize = True
        Me.label111.BackColor = System.Drawing.Color.White
        Me.label111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label111.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label111.Location = New System.Drawing.Point(1, 1)
        Me.label111.Margin = New System.Windows.Forms.Padding(0)
        Me.label111.Name = "label111"
        Me.label111.Size = New System.Drawing.Size(204, 18)
        Me.label111.TabIndex = 31
        Me.label111.Text = "N/A"
        Me.label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupPanel5
        '
        Me.GroupPanel5.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.GroupPanel5.Controls.Add(Me.DoubleBufferedTableLayoutPanel18)
        Me.GroupPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel5.Location = New System.Drawing.Point(2, 2)
        Me.GroupPanel5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(136, 311)
        Me.GroupPanel5.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 0
        Me.GroupPanel5.TabStop = True
        Me.GroupPanel5.Text = "Select Staking Plan"
        '
        'DoubleBufferedTableLayoutPanel18
        '
        Me.DoubleBufferedTableLayoutPanel18.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel18.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.DoubleBufferedTableLayoutPanel28, 0, 1)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.SuperTabControl2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.Button6, 0, 2)
        Me.DoubleBufferedTableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel18.Name = "DoubleBufferedTableLayoutPanel18"
        Me.DoubleBufferedTableLayoutPanel18.RowCount = 3
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.DoubleBufferedTableLayoutPanel18.Size = New System.Drawing.Size(130, 288)
        Me.DoubleBufferedTableLayoutPanel18.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel28
        '
        Me.DoubleBufferedTableLayoutPanel28.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel28.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel28.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.DoubleBufferedTableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.LabelX2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.combofilter2, 1, 1)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.combofilter1, 1, 0)
        Me.DoubleBufferedTableLayoutPanel28.Controls.Add(Me.LabelX3, 0, 1)
        Me.DoubleBufferedTableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel28.Location = New System.Drawing.Point(0, 203)
        Me.DoubleBufferedTableLayoutPanel28.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel28.Name = "DoubleBufferedTableLayoutPanel28"
        Me.DoubleBufferedTableLayoutPanel28.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel28.Size = New System.Drawing.Size(130, 44)
        Me.DoubleBufferedTableLayoutPanel28.TabIndex = 1
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.White
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX2.Location = New System.Drawing.Point(1, 1)
        Me.LabelX2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(44, 20)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "Filter 1"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'combofilter2
        '
        Me.combofilter2.DisplayMember = "Text"
        Me.combofilter2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.combofilter2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.combofilter2.DropDownWidth = 150
        Me.combofilter2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combofilter2.FormattingEnabled = True
        Me.combofilter2.ItemHeight = 14
        Me.combofilter2.Location = New System.Drawing.Point(46, 22)
        Me.combofilter2.Margin = New System.Windows.Forms.Padding(0)
        Me.combofilter2.Name = "combofilter2"
        Me.combofilter2.Size = New System.Drawing.Size(83, 20)
        Me.combofilter2.TabIndex = 3
    End Sub

End Class
