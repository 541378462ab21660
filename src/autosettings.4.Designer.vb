Partial Class autosettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(autosettings))
        '
        't5
        '
        Me.t5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t5.Location = New System.Drawing.Point(53, 106)
        Me.t5.Margin = New System.Windows.Forms.Padding(1)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(180, 23)
        Me.t5.TabIndex = 4
        Me.t5.Text = "5"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton1.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(44, 19)
        Me.RadioButton1.TabIndex = 10
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton2.Location = New System.Drawing.Point(4, 30)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(44, 19)
        Me.RadioButton2.TabIndex = 11
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        't6
        '
        Me.t6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t6.Location = New System.Drawing.Point(53, 132)
        Me.t6.Margin = New System.Windows.Forms.Padding(1)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(180, 23)
        Me.t6.TabIndex = 13
        Me.t6.Text = "6"
        '
        't4
        '
        Me.t4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t4.Location = New System.Drawing.Point(53, 80)
        Me.t4.Margin = New System.Windows.Forms.Padding(1)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(180, 23)
        Me.t4.TabIndex = 3
        Me.t4.Text = "4"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton4.Location = New System.Drawing.Point(4, 82)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(44, 19)
        Me.RadioButton4.TabIndex = 14
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton5.Location = New System.Drawing.Point(4, 108)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(44, 19)
        Me.RadioButton5.TabIndex = 15
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton6.Location = New System.Drawing.Point(4, 134)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(44, 22)
        Me.RadioButton6.TabIndex = 16
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.CollapseDirection = DevComponents.DotNetBar.eCollapseDirection.LeftToRight
        Me.ExpandablePanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel2.Controls.Add(Me.TextBox1)
        Me.ExpandablePanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ExpandablePanel2.Expanded = False
        Me.ExpandablePanel2.ExpandedBounds = New System.Drawing.Rectangle(0, 0, 256, 158)
        Me.ExpandablePanel2.Location = New System.Drawing.Point(0, 0)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(24, 160)
        Me.ExpandablePanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel2.Style.GradientAngle = 90
        Me.ExpandablePanel2.TabIndex = 0
        Me.ExpandablePanel2.TitleHeight = 20
        Me.ExpandablePanel2.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel2.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel2.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "Help"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(0, 20)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(24, 140)
        Me.TextBox1.TabIndex = 53
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel16)
        Me.GroupPanel1.Controls.Add(Me.ExpandablePanel1)
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel1.Location = New System.Drawing.Point(2, 2)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(265, 106)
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
        Me.GroupPanel1.TabIndex = 0
        Me.GroupPanel1.Text = "Favourites"
        '
        'DoubleBufferedTableLayoutPanel16
        '
        Me.DoubleBufferedTableLayoutPanel16.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel16.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.DoubleBufferedTableLayoutPanel8, 0, 1)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.Label1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.NumericUpDown1, 1, 0)
        Me.DoubleBufferedTableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel16.Location = New System.Drawing.Point(24, 0)
        Me.DoubleBufferedTableLayoutPanel16.Name = "DoubleBufferedTableLayoutPanel16"
        Me.DoubleBufferedTableLayoutPanel16.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel16.Size = New System.Drawing.Size(235, 80)
        Me.DoubleBufferedTableLayoutPanel16.TabIndex = 1
        '
        'DoubleBufferedTableLayoutPanel8
        '
        Me.DoubleBufferedTableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel8.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.DoubleBufferedTableLayoutPanel8, 2)
        Me.DoubleBufferedTableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 76.19048!))
        Me.DoubleBufferedTableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.80952!))
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.checkfavper, 0, 0)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.favpervalue, 1, 0)
        Me.DoubleBufferedTableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel8.Location = New System.Drawing.Point(0, 30)
        Me.DoubleBufferedTableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel8.Name = "DoubleBufferedTableLayoutPanel8"
        Me.DoubleBufferedTableLayoutPanel8.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel8.Size = New System.Drawing.Size(235, 50)
        Me.DoubleBufferedTableLayoutPanel8.TabIndex = 0
        '
        'checkfavper
        '
        Me.checkfavper.AutoSize = True
        Me.checkfavper.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.checkfavper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.checkfavper.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkfavper.Location = New System.Drawing.Point(1, 1)
        Me.checkfavper.Margin = New System.Windows.Forms.Padding(0)
        Me.checkfavper.Name = "checkfavper"
        Me.checkfavper.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.checkfavper.Size = New System.Drawing.Size(176, 48)
        Me.checkfavper.TabIndex = 0
        Me.checkfavper.Text = "Selection Must Have at Least x% Greater Chance Over Next Favourite "
        Me.checkfavper.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.checkfavper.UseVisualStyleBackColor = False
        '
        'favpervalue
        '
        Me.favpervalue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.favpervalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.favpervalue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favpervalue.Location = New System.Drawing.Point(181, 7)
        Me.favpervalue.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.favpervalue.Name = "favpervalue"
        Me.favpervalue.Size = New System.Drawing.Size(50, 31)
        Me.favpervalue.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 30)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Selection"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(144, 3)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(88, 23)
        Me.NumericUpDown1.TabIndex = 43
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.CollapseDirection = DevComponents.DotNetBar.eCollapseDirection.LeftToRight
        Me.ExpandablePanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel1.Controls.Add(Me.TextBox10)
        Me.ExpandablePanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ExpandablePanel1.Expanded = False
        Me.ExpandablePanel1.ExpandedBounds = New System.Drawing.Rectangle(0, 0, 254, 78)
        Me.ExpandablePanel1.Location = New System.Drawing.Point(0, 0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(24, 80)
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        Me.ExpandablePanel1.TabIndex = 0
        Me.ExpandablePanel1.Text = "Help"
        Me.ExpandablePanel1.TitleHeight = 20
        Me.ExpandablePanel1.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Help"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(0, 20)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox10.Size = New System.Drawing.Size(24, 60)
        Me.TextBox10.TabIndex = 2
        Me.TextBox10.Text = "Designed for use on betting on favourites, second favourites etc on all events."
        '
        'DoubleBufferedTableLayoutPanel18
        '
        Me.DoubleBufferedTableLayoutPanel18.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.GroupPanel7, 0, 2)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.GroupPanel6, 0, 1)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.GroupPanel5, 0, 0)
        Me.DoubleBufferedTableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel18.Location = New System.Drawing.Point(269, 0)
        Me.DoubleBufferedTableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel18.Name = "DoubleBufferedTableLayoutPanel18"
        Me.DoubleBufferedTableLayoutPanel18.RowCount = 4
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 210.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel18.Size = New System.Drawing.Size(525, 504)
        Me.DoubleBufferedTableLayoutPanel18.TabIndex = 1
        '
        'GroupPanel7
        '
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.DoubleBufferedTableLayoutPanel9)
        Me.GroupPanel7.Controls.Add(Me.ExpandablePanel6)
        Me.GroupPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel7.Location = New System.Drawing.Point(2, 382)
        Me.GroupPanel7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(521, 121)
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
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.TabIndex = 5
        Me.GroupPanel7.Text = "In Selection List And....."
        '
        'DoubleBufferedTableLayoutPanel9
        '
        Me.DoubleBufferedTableLayoutPanel9.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel9.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 340.0!))
        Me.DoubleBufferedTableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.checkfavper2, 0, 1)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.selectand2, 2, 0)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.Label29, 0, 0)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.selectand1, 1, 0)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.favpervalueb, 2, 1)
        Me.DoubleBufferedTableLayoutPanel9.Controls.Add(Me.NewPanel2, 0, 2)
        Me.DoubleBufferedTableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel9.Location = New System.Drawing.Point(24, 0)
        Me.DoubleBufferedTableLayoutPanel9.Name = "DoubleBufferedTableLayoutPanel9"
        Me.DoubleBufferedTableLayoutPanel9.RowCount = 3
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel9.Size = New System.Drawing.Size(491, 95)
        Me.DoubleBufferedTableLayoutPanel9.TabIndex = 0
        '
        'checkfavper2
        '
        Me.checkfavper2.AutoSize = True
        Me.checkfavper2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel9.SetColumnSpan(Me.checkfavper2, 2)
        Me.checkfavper2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.checkfavper2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkfavper2.Location = New System.Drawing.Point(1, 32)
        Me.checkfavper2.Margin = New System.Windows.Forms.Padding(0)
        Me.checkfavper2.Name = "checkfavper2"
        Me.checkfavper2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.checkfavper2.Size = New System.Drawing.Size(414, 30)
        Me.checkfavper2.TabIndex = 63
        Me.checkfavper2.Text = "Selection Must Have at Least x% Greater Chance Over Next Favourite "
        Me.checkfavper2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.checkfavper2.UseVisualStyleBackColor = False
        '
        'selectand2
        '
        Me.selectand2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.selectand2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectand2.Location = New System.Drawing.Point(418, 3)
        Me.selectand2.Margin = New System.Windows.Forms.Padding(2)
        Me.selectand2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.selectand2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.selectand2.Name = "selectand2"
        Me.selectand2.Size = New System.Drawing.Size(70, 26)
        Me.selectand2.TabIndex = 62
        Me.selectand2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(1, 1)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(340, 30)
        Me.Label29.TabIndex = 59
        Me.Label29.Text = "With Regards to Favourite Ranking the Selection must be "
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'selectand1
        '
        Me.selectand1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.selectand1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectand1.FormattingEnabled = True
        Me.selectand1.Items.AddRange(New Object() {"=", "<=", ">="})
        Me.selectand1.Location = New System.Drawing.Point(344, 3)
        Me.selectand1.Margin = New System.Windows.Forms.Padding(2)
        Me.selectand1.Name = "selectand1"
        Me.selectand1.Size = New System.Drawing.Size(69, 26)
        Me.selectand1.TabIndex = 60
        Me.selectand1.Text = "="
        '
        'favpervalueb
        '
        Me.favpervalueb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.favpervalueb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.favpervalueb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favpervalueb.Location = New System.Drawing.Point(418, 34)
        Me.favpervalueb.Margin = New System.Windows.Forms.Padding(2)
        Me.favpervalueb.Name = "favpervalueb"
        Me.favpervalueb.Size = New System.Drawing.Size(70, 26)
        Me.favpervalueb.TabIndex = 64
        '
        'NewPanel2
        '
        Me.NewPanel2.BackColor = System.Drawing.Color.White
        Me.NewPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DoubleBufferedTableLayoutPanel9.SetColumnSpan(Me.NewPanel2, 3)
        Me.NewPanel2.Controls.Add(Me.DoubleBufferedTableLayoutPanel3)
        Me.NewPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel2.Location = New System.Drawing.Point(1, 63)
        Me.NewPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel2.Name = "NewPanel2"
        Me.NewPanel2.Size = New System.Drawing.Size(489, 31)
        Me.NewPanel2.TabIndex = 65
        '
        'DoubleBufferedTableLayoutPanel3
        '
        Me.DoubleBufferedTableLayoutPanel3.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.max, 3, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.min, 1, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label6, 0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label7, 2, 0)
        Me.DoubleBufferedTableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Name = "DoubleBufferedTableLayoutPanel3"
        Me.DoubleBufferedTableLayoutPanel3.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel3.Size = New System.Drawing.Size(487, 29)
        Me.DoubleBufferedTableLayoutPanel3.TabIndex = 0
        '
        'max
        '
        Me.max.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.max.DecimalPlaces = 2
        Me.max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.max.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.max.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.max.Location = New System.Drawing.Point(365, 2)
        Me.max.Margin = New System.Windows.Forms.Padding(2)
        Me.max.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.max.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max.Name = "max"
        Me.max.ReadOnly = True
        Me.max.Size = New System.Drawing.Size(120, 23)
        Me.max.TabIndex = 51
        Me.max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.max.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'min
        '
        Me.min.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.min.DecimalPlaces = 2
        Me.min.Dock = System.Windows.Forms.DockStyle.Fill
        Me.min.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.min.Location = New System.Drawing.Point(123, 2)
        Me.min.Margin = New System.Windows.Forms.Padding(2)
        Me.min.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.min.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min.Name = "min"
        Me.min.ReadOnly = True
        Me.min.Size = New System.Drawing.Size(117, 23)
        Me.min.TabIndex = 49
        Me.min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.min.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(121, 29)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Lower Odds =>"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(242, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(121, 29)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Upper Odds <="
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExpandablePanel6
        '
        Me.ExpandablePanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel6.CollapseDirection = DevComponents.DotNetBar.eCollapseDirection.LeftToRight
        Me.ExpandablePanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel6.Controls.Add(Me.Label28)
        Me.ExpandablePanel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.ExpandablePanel6.Expanded = False
        Me.ExpandablePanel6.ExpandedBounds = New System.Drawing.Rectangle(0, 0, 513, 95)
        Me.ExpandablePanel6.Location = New System.Drawing.Point(0, 0)
        Me.ExpandablePanel6.Name = "ExpandablePanel6"
        Me.ExpandablePanel6.Size = New System.Drawing.Size(24, 95)
        Me.ExpandablePanel6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel6.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel6.Style.GradientAngle = 90
        Me.ExpandablePanel6.TabIndex = 0
        Me.ExpandablePanel6.TitleHeight = 20
        Me.ExpandablePanel6.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel6.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel6.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel6.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel6.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel6.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel6.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel6.TitleText = "Help"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(0, 20)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 75)
        Me.Label28.TabIndex = 58
        Me.Label28.Text = "This will only place a bet if a selection in the selection list has been found in" & _
            " the current market AND certain criteria has been met."
        '
        'GroupPanel6
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.DoubleBufferedTableLayoutPanel20)
        Me.GroupPanel6.Controls.Add(Me.ExpandablePanel5)
        Me.GroupPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel6.Location = New System.Drawing.Point(2, 172)
        Me.GroupPanel6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(521, 206)
        '
        '
        '
        Me.GroupPanel6.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 4
        Me.GroupPanel6.Text = "Build Your Own Favourite Based System"
        '
        'DoubleBufferedTableLayoutPanel20
        '
        Me.DoubleBufferedTableLayoutPanel20.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel20.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel20.Controls.Add(Me.DoubleBufferedTableLayoutPanel7, 0, 0)
        Me.DoubleBufferedTableLayoutPanel20.Controls.Add(Me.DoubleBufferedTableLayoutPanel21, 0, 1)
        Me.DoubleBufferedTableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel20.Location = New System.Drawing.Point(24, 0)
        Me.DoubleBufferedTableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel20.Name = "DoubleBufferedTableLayoutPanel20"
        Me.DoubleBufferedTableLayoutPanel20.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.DoubleBufferedTableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel20.Size = New System.Drawing.Size(491, 180)
        Me.DoubleBufferedTableLayoutPanel20.TabIndex = 1
        '
        'DoubleBufferedTableLayoutPanel7
        '
        Me.DoubleBufferedTableLayoutPanel7.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel7.ColumnCount = 7
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 152.0!))
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label31, 0, 2)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.f1, 3, 0)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label33, 4, 0)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.a1, 5, 0)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.v1, 6, 0)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label34, 1, 2)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label35, 2, 2)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.f2, 3, 2)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label36, 4, 2)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.a2, 5, 2)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.v2, 6, 2)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label37, 1, 3)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label38, 2, 3)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.f3, 3, 3)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label39, 4, 3)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.a3, 5, 3)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.v3, 6, 3)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label40, 1, 4)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label41, 2, 4)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.f4, 3, 4)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label42, 4, 4)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.a4, 5, 4)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.v4, 6, 4)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label43, 0, 0)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label44, 0, 3)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label45, 0, 4)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label32, 1, 0)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.buildfavon, 2, 1)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.buildfavvalue, 6, 1)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label48, 0, 1)
        Me.DoubleBufferedTableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel7.Name = "DoubleBufferedTableLayoutPanel7"
        Me.DoubleBufferedTableLayoutPanel7.RowCount = 5
        Me.DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
    End Sub

End Class
