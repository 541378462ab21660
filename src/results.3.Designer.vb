Partial Class results
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(results))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.combofilter1.AutoCompleteCustomSource.AddRange(New String() {"None", "Filter 1", "Filter 2", "Filter 3", "Filter 4", "Filter 5 ", "Filter 6 ", "Filter 7 ", "Filter 8 ", "Filter 9", "Filter 10", "Filter 11", "Filter 12"})
        Me.combofilter1.DisplayMember = "Text"
        Me.combofilter1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.combofilter1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.combofilter1.DropDownWidth = 150
        Me.combofilter1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combofilter1.FormattingEnabled = True
        Me.combofilter1.ItemHeight = 14
        Me.combofilter1.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8, Me.ComboItem9, Me.ComboItem10, Me.ComboItem11, Me.ComboItem12, Me.ComboItem13})
        Me.combofilter1.Location = New System.Drawing.Point(46, 1)
        Me.combofilter1.Margin = New System.Windows.Forms.Padding(0)
        Me.combofilter1.Name = "combofilter1"
        Me.combofilter1.Size = New System.Drawing.Size(83, 20)
        Me.combofilter1.TabIndex = 1
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "None"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Filter 1"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Filter 2"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Filter 3"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Filter 4 "
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Filter 5"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "Filter 6"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "Filter 7"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "Filter 8"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Filter 9"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "Filter 10"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Filter 11"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "Filter 12"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.White
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX3.Location = New System.Drawing.Point(1, 22)
        Me.LabelX3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(44, 21)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "Filter 2"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SuperTabControl2
        '
        '
        '
        '
        '
        '
        '
        '
        Me.SuperTabControl2.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl2.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl2.ControlBox.Name = ""
        Me.SuperTabControl2.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl2.ControlBox.MenuBox, Me.SuperTabControl2.ControlBox.CloseBox})
        Me.SuperTabControl2.ControlBox.Visible = False
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel6)
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel7)
        Me.SuperTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.SuperTabControl2.Name = "SuperTabControl2"
        Me.SuperTabControl2.ReorderTabsEnabled = False
        Me.SuperTabControl2.SelectedTabFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl2.SelectedTabIndex = 0
        Me.SuperTabControl2.Size = New System.Drawing.Size(130, 203)
        Me.SuperTabControl2.TabFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl2.TabHorizontalSpacing = 1
        Me.SuperTabControl2.TabIndex = 0
        Me.SuperTabControl2.TabLayoutType = DevComponents.DotNetBar.eSuperTabLayoutType.SingleLineFit
        Me.SuperTabControl2.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem4, Me.SuperTabItem6, Me.SuperTabItem7})
        Me.SuperTabControl2.TabStop = False
        Me.SuperTabControl2.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        Me.SuperTabControl2.Text = "Custom"
        Me.SuperTabControl2.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Controls.Add(Me.ListBox3)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(0, 24)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(130, 179)
        Me.SuperTabControlPanel4.TabIndex = 1
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        '
        'ListBox3
        '
        Me.ListBox3.BackColor = System.Drawing.Color.White
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 16
        Me.ListBox3.Items.AddRange(New Object() {"Level", "1326", "Dalembert", "Fibonacci", "Percentage", "Parlay", "Pro", "Secure", "Fixed", "Kelly", "Square Root", "Labouchere", "Retirement", "Bookies Bank", "XYZ", "Up X Down Y", "LP 28", "Recovery", "SAW", "Rolling Doubles", "Recovery Type 2", "Bookies Bank V2"})
        Me.ListBox3.Location = New System.Drawing.Point(0, 0)
        Me.ListBox3.Margin = New System.Windows.Forms.Padding(1)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(130, 179)
        Me.ListBox3.TabIndex = 0
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Text = "Back"
        '
        'SuperTabControlPanel7
        '
        Me.SuperTabControlPanel7.Controls.Add(Me.ListBox1)
        Me.SuperTabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel7.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel7.Name = "SuperTabControlPanel7"
        Me.SuperTabControlPanel7.Size = New System.Drawing.Size(130, 203)
        Me.SuperTabControlPanel7.TabIndex = 0
        Me.SuperTabControlPanel7.TabItem = Me.SuperTabItem7
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Items.AddRange(New Object() {"E/W Level ", "E/W Combined"})
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(1)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(130, 203)
        Me.ListBox1.TabIndex = 2
        '
        'SuperTabItem7
        '
        Me.SuperTabItem7.AttachedControl = Me.SuperTabControlPanel7
        Me.SuperTabItem7.GlobalItem = False
        Me.SuperTabItem7.Name = "SuperTabItem7"
        Me.SuperTabItem7.Text = "E/W"
        '
        'Button6
        '
        Me.Button6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button6.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(1, 248)
        Me.Button6.Margin = New System.Windows.Forms.Padding(1)
        Me.Button6.Name = "Button6"
        Me.Button6.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F5)
        Me.Button6.Size = New System.Drawing.Size(128, 39)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Update Results Table"
        Me.Button6.TextColor = System.Drawing.Color.Yellow
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.DoubleBufferedTableLayoutPanel2.SetColumnSpan(Me.GroupPanel1, 2)
        Me.GroupPanel1.Controls.Add(Me.SuperTabControl1)
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel1.Location = New System.Drawing.Point(2, 317)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(784, 353)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 5
        Me.GroupPanel1.Text = "Data Entry"
        '
        'SuperTabControl1
        '
        '
        '
        '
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
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControl1.Margin = New System.Windows.Forms.Padding(1)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = False
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(778, 330)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabIndex = 1
        Me.SuperTabControl1.TabLayoutType = DevComponents.DotNetBar.eSuperTabLayoutType.SingleLineFit
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3})
        Me.SuperTabControl1.TabStop = False
        Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        Me.SuperTabControl1.TabVerticalSpacing = 0
        Me.SuperTabControl1.Text = "SuperTabControl1"
        Me.SuperTabControl1.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.m1)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(778, 302)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'm1
        '
        Me.m1.ColumnCount = 1
        Me.m1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.m1.Controls.Add(Me.NewPanelEx3, 0, 0)
        Me.m1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m1.Location = New System.Drawing.Point(0, 0)
        Me.m1.Margin = New System.Windows.Forms.Padding(0)
        Me.m1.Name = "m1"
        Me.m1.RowCount = 1
        Me.m1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.m1.Size = New System.Drawing.Size(778, 302)
        Me.m1.TabIndex = 452
        '
        'NewPanelEx3
        '
        Me.NewPanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.NewPanelEx3.Controls.Add(Me.DoubleBufferedTableLayoutPanel12)
        Me.NewPanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx3.Location = New System.Drawing.Point(0, 0)
        Me.NewPanelEx3.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx3.Name = "NewPanelEx3"
        Me.NewPanelEx3.Size = New System.Drawing.Size(778, 302)
        Me.NewPanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NewPanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx3.Style.GradientAngle = 90
        Me.NewPanelEx3.TabIndex = 0
        Me.NewPanelEx3.Text = "PanelEx3"
        '
        'DoubleBufferedTableLayoutPanel12
        '
        Me.DoubleBufferedTableLayoutPanel12.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.Bar4, 0, 0)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.NewPanel2, 0, 2)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.DoubleBufferedTableLayoutPanel9, 0, 1)
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.BindingNavigator1, 0, 3)
        Me.DoubleBufferedTableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel12.Name = "DoubleBufferedTableLayoutPanel12"
        Me.DoubleBufferedTableLayoutPanel12.Padding = New System.Windows.Forms.Padding(2)
        Me.DoubleBufferedTableLayoutPanel12.RowCount = 4
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel12.Size = New System.Drawing.Size(778, 302)
        Me.DoubleBufferedTableLayoutPanel12.TabIndex = 0
        '
        'Bar4
        '
        Me.Bar4.AntiAlias = True
        Me.Bar4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar4.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.Bar4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar4.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem1, Me.ButtonItem28, Me.ButtonItem44, Me.ButtonItem65})
        Me.Bar4.Location = New System.Drawing.Point(2, 2)
        Me.Bar4.Margin = New System.Windows.Forms.Padding(0)
        Me.Bar4.Name = "Bar4"
        Me.Bar4.Size = New System.Drawing.Size(774, 25)
        Me.Bar4.Stretch = True
        Me.Bar4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Bar4.TabIndex = 0
        Me.Bar4.TabStop = False
        Me.Bar4.Text = "Bar4"
        '
        'LabelItem1
        '
        Me.LabelItem1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F9)
        Me.LabelItem1.Text = "Master Table"
        '
        'ButtonItem28
        '
        Me.ButtonItem28.AutoExpandOnClick = True
        Me.ButtonItem28.BeginGroup = True
        Me.ButtonItem28.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem28.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem28.Image = CType(resources.GetObject("ButtonItem28.Image"), System.Drawing.Image)
        Me.ButtonItem28.Name = "ButtonItem28"
        Me.ButtonItem28.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem45, Me.ButtonItem46, Me.ButtonItem47})
        Me.ButtonItem28.Text = "Load Previous File"
        '
        'ButtonItem44
        '
        Me.ButtonItem44.BeginGroup = True
        Me.ButtonItem44.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem44.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem44.Image = CType(resources.GetObject("ButtonItem44.Image"), System.Drawing.Image)
        Me.ButtonItem44.Name = "ButtonItem44"
        Me.ButtonItem44.Text = "Save Master Table"
        '
        'ButtonItem65
        '
        Me.ButtonItem65.AutoExpandOnClick = True
        Me.ButtonItem65.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem65.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem65.Image = CType(resources.GetObject("ButtonItem65.Image"), System.Drawing.Image)
        Me.ButtonItem65.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ButtonItem65.Name = "ButtonItem65"
        Me.ButtonItem65.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem66, Me.ButtonItem67, Me.ButtonItem68, Me.ButtonItem69, Me.ButtonItem70, Me.ButtonItem52, Me.ButtonItem76, Me.ButtonItem77, Me.ButtonItem79})
        Me.ButtonItem65.Text = "Editing Extras"
        '
        'NewPanel2
        '
        Me.NewPanel2.Controls.Add(Me.masterl)
        Me.NewPanel2.Controls.Add(Me.Ninput)
        Me.NewPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel2.Location = New System.Drawing.Point(2, 48)
        Me.NewPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel2.Name = "NewPanel2"
        Me.NewPanel2.Size = New System.Drawing.Size(774, 232)
        Me.NewPanel2.TabIndex = 440
        '
        'masterl
        '
        Me.masterl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.masterl.CanvasColor = System.Drawing.SystemColors.Control
        Me.masterl.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.masterl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.masterl.Location = New System.Drawing.Point(250, 92)
        Me.masterl.Name = "masterl"
        Me.masterl.Size = New System.Drawing.Size(248, 56)
        Me.masterl.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.masterl.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.masterl.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.masterl.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.masterl.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.masterl.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.masterl.Style.GradientAngle = 90
        Me.masterl.TabIndex = 414
        Me.masterl.Text = "This is the Master Table. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter Your Bet Data Here !"
        '
        'Ninput
        '
        Me.Ninput.AllowUserToDeleteRows = False
        Me.Ninput.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Ninput.BackgroundColor = System.Drawing.Color.White
        Me.Ninput.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Ninput.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ninput.ColumnHeadersVisible = False
        Me.Ninput.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ninput.DefaultCellStyle = DataGridViewCellStyle1
        Me.Ninput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ninput.Location = New System.Drawing.Point(0, 0)
        Me.Ninput.Name = "Ninput"
        Me.Ninput.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.Ninput.RowHeadersWidth = 20
        Me.Ninput.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ninput.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.Ninput.RowTemplate.Height = 24
        Me.Ninput.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Ninput.Size = New System.Drawing.Size(774, 232)
        Me.Ninput.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel9
        '
        Me.DoubleBufferedTableLayoutPanel9.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel9.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.prihorse, 0, 0)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.Label7, 1, 0)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.Label8, 2, 0)
        Me.DoubleBufferedTableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel9.Location = New System.Drawing.Point(2, 27)
        Me.DoubleBufferedTableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel9.Name = "DoubleBufferedTableLayoutPanel9"
        Me.DoubleBufferedTableLayoutPanel9.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel9.Size = New System.Drawing.Size(774, 21)
        Me.DoubleBufferedTableLayoutPanel9.TabIndex = 441
        '
        'prihorse
        '
        Me.prihorse.AutoSize = True
        Me.prihorse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prihorse.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prihorse.ForeColor = System.Drawing.Color.Navy
        Me.prihorse.Location = New System.Drawing.Point(0, 0)
        Me.prihorse.Margin = New System.Windows.Forms.Padding(0)
        Me.prihorse.Name = "prihorse"
        Me.prihorse.Size = New System.Drawing.Size(387, 21)
        Me.prihorse.TabIndex = 0
        Me.prihorse.Text = "Horse"
        Me.prihorse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(387, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(193, 21)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Odds"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(580, 0)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(194, 21)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Win/Lose (Result)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AntiAlias = True
        Me.BindingNavigator1.CountLabel = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.CountLabelFormat = "of {0}"
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BindingNavigator1.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.BindingNavigator1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigator1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ButtonItem41})
        Me.BindingNavigator1.Location = New System.Drawing.Point(2, 280)
        Me.BindingNavigator1.Margin = New System.Windows.Forms.Padding(0)
        Me.BindingNavigator1.MoveFirstButton = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastButton = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextButton = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousButton = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionTextBox = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(774, 25)
        Me.BindingNavigator1.Stretch = True
        Me.BindingNavigator1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.BindingNavigator1.TabIndex = 442
        Me.BindingNavigator1.TabStop = False
        Me.BindingNavigator1.Text = "BindingNavigatorEx1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.BeginGroup = True
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.BindingNavigatorPositionItem.TextBoxWidth = 54
        Me.BindingNavigatorPositionItem.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.BeginGroup = True
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'ButtonItem41
        '
        Me.ButtonItem41.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem41.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem41.Image = CType(resources.GetObject("ButtonItem41.Image"), System.Drawing.Image)
        Me.ButtonItem41.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem41.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ButtonItem41.Name = "ButtonItem41"
        Me.ButtonItem41.Text = "Clear Master Table Data"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Image = CType(resources.GetObject("SuperTabItem1.Image"), System.Drawing.Image)
        Me.SuperTabItem1.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.MiddleLeft
        Me.SuperTabItem1.ImagePadding.Left = 120
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Keyboard Entry"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.grussall)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(778, 302)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'grussall
        '
        Me.grussall.ColumnCount = 4
        Me.grussall.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.grussall.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.grussall.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.grussall.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.grussall.Controls.Add(Me.marketdata, 3, 1)
        Me.grussall.Controls.Add(Me.NewPanel6, 0, 1)
        Me.grussall.Controls.Add(Me.Bar5, 0, 0)
        Me.grussall.Controls.Add(Me.DoubleBufferedTableLayoutPanel44, 2, 1)
        Me.grussall.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grussall.Location = New System.Drawing.Point(0, 0)
        Me.grussall.Margin = New System.Windows.Forms.Padding(0)
        Me.grussall.Name = "grussall"
        Me.grussall.Padding = New System.Windows.Forms.Padding(1)
        Me.grussall.RowCount = 2
        Me.grussall.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.grussall.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.grussall.Size = New System.Drawing.Size(778, 302)
        Me.grussall.TabIndex = 4
        '
        'marketdata
        '
        Me.marketdata.CanvasColor = System.Drawing.SystemColors.Control
        Me.marketdata.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.marketdata.Controls.Add(Me.DoubleBufferedTableLayoutPanel31)
        Me.marketdata.Dock = System.Windows.Forms.DockStyle.Fill
        Me.marketdata.Location = New System.Drawing.Point(527, 26)
        Me.marketdata.Margin = New System.Windows.Forms.Padding(1)
        Me.marketdata.Name = "marketdata"
        Me.marketdata.Size = New System.Drawing.Size(249, 274)
        '
        '
        '
        Me.marketdata.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.marketdata.Style.BackColorGradientAngle = 90
        Me.marketdata.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.marketdata.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.marketdata.Style.BorderBottomWidth = 1
        Me.marketdata.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.marketdata.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.marketdata.Style.BorderLeftWidth = 1
        Me.marketdata.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.marketdata.Style.BorderRightWidth = 1
        Me.marketdata.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.marketdata.Style.BorderTopWidth = 1
        Me.marketdata.Style.CornerDiameter = 4
        Me.marketdata.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.marketdata.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.marketdata.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.marketdata.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.marketdata.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.marketdata.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.marketdata.TabIndex = 46
        Me.marketdata.Text = "Market"
        '
        'DoubleBufferedTableLayoutPanel31
        '
        Me.DoubleBufferedTableLayoutPanel31.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.DoubleBufferedTableLayoutPanel29, 0, 0)
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.DoubleBufferedTableLayoutPanel27, 0, 1)
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.NewPanel11, 0, 2)
        Me.DoubleBufferedTableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel31.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel31.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel31.Name = "DoubleBufferedTableLayoutPanel31"
        Me.DoubleBufferedTableLayoutPanel31.RowCount = 3
        Me.DoubleBufferedTableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel31.Size = New System.Drawing.Size(243, 251)
        Me.DoubleBufferedTableLayoutPanel31.TabIndex = 30
        '
        'DoubleBufferedTableLayoutPanel29
        '
        Me.DoubleBufferedTableLayoutPanel29.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel29.Controls.Add(Me.Label47, 0, 0)
        Me.DoubleBufferedTableLayoutPanel29.Controls.Add(Me.Label48, 1, 0)
        Me.DoubleBufferedTableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel29.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel29.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel29.Name = "DoubleBufferedTableLayoutPanel29"
        Me.DoubleBufferedTableLayoutPanel29.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel29.Size = New System.Drawing.Size(243, 20)
        Me.DoubleBufferedTableLayoutPanel29.TabIndex = 32
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Black
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Image = CType(resources.GetObject("Label47.Image"), System.Drawing.Image)
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.Location = New System.Drawing.Point(0, 0)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(121, 20)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Prev."
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Black
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Image = CType(resources.GetObject("Label48.Image"), System.Drawing.Image)
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label48.Location = New System.Drawing.Point(121, 0)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(122, 20)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "Next"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DoubleBufferedTableLayoutPanel27
        '
        Me.DoubleBufferedTableLayoutPanel27.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel27.Controls.Add(Me.timeoff, 0, 0)
        Me.DoubleBufferedTableLayoutPanel27.Controls.Add(Me.seconds, 1, 0)
        Me.DoubleBufferedTableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel27.Location = New System.Drawing.Point(0, 20)
        Me.DoubleBufferedTableLayoutPanel27.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel27.Name = "DoubleBufferedTableLayoutPanel27"
        Me.DoubleBufferedTableLayoutPanel27.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel27.Size = New System.Drawing.Size(243, 20)
        Me.DoubleBufferedTableLayoutPanel27.TabIndex = 32
        '
        'timeoff
        '
        Me.timeoff.AutoSize = True
        Me.timeoff.BackColor = System.Drawing.Color.White
        Me.timeoff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.timeoff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeoff.ForeColor = System.Drawing.Color.Navy
        Me.timeoff.Location = New System.Drawing.Point(0, 0)
        Me.timeoff.Margin = New System.Windows.Forms.Padding(0)
        Me.timeoff.Name = "timeoff"
        Me.timeoff.Size = New System.Drawing.Size(121, 20)
        Me.timeoff.TabIndex = 31
        Me.timeoff.Text = "Start Time"
        Me.timeoff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'seconds
        '
        Me.seconds.AutoSize = True
        Me.seconds.BackColor = System.Drawing.Color.White
        Me.seconds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seconds.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seconds.Location = New System.Drawing.Point(121, 0)
        Me.seconds.Margin = New System.Windows.Forms.Padding(0)
        Me.seconds.Name = "seconds"
        Me.seconds.Size = New System.Drawing.Size(122, 20)
        Me.seconds.TabIndex = 32
        Me.seconds.Text = "0"
        Me.seconds.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel11
        '
        Me.NewPanel11.Controls.Add(Me.market)
        Me.NewPanel11.Controls.Add(Me.betlabel)
        Me.NewPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel11.Location = New System.Drawing.Point(0, 40)
    End Sub
End Class
