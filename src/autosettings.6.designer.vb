Partial Class autosettings
     Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(autosettings))
        Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(59, 55)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 26)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Trap "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tr3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr3.Location = New System.Drawing.Point(188, 58)
        Me.tr3.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.tr3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tr3.Name = "tr3"
        Me.tr3.Size = New System.Drawing.Size(34, 21)
        Me.tr3.TabIndex = 13
        Me.tr3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(226, 55)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(151, 26)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "has back odds that are "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l3.FormattingEnabled = True
        Me.l3.Items.AddRange(New Object() {"<=", ">="})
        Me.l3.Location = New System.Drawing.Point(379, 56)
        Me.l3.Margin = New System.Windows.Forms.Padding(1)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(48, 23)
        Me.l3.TabIndex = 15
        Me.l3.Text = "<="
        Me.o3.DecimalPlaces = 1
        Me.o3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.o3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.o3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.o3.Location = New System.Drawing.Point(432, 58)
        Me.o3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.o3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.o3.Name = "o3"
        Me.o3.Size = New System.Drawing.Size(55, 21)
        Me.o3.TabIndex = 16
        Me.o3.Value = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(22, 82)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 27)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "AND"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(59, 82)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(125, 27)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "Trap "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tr4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr4.Location = New System.Drawing.Point(188, 85)
        Me.tr4.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.tr4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tr4.Name = "tr4"
        Me.tr4.Size = New System.Drawing.Size(34, 21)
        Me.tr4.TabIndex = 19
        Me.tr4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(226, 82)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(151, 27)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "has back odds that are "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l4.FormattingEnabled = True
        Me.l4.Items.AddRange(New Object() {"<=", ">="})
        Me.l4.Location = New System.Drawing.Point(379, 83)
        Me.l4.Margin = New System.Windows.Forms.Padding(1)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(48, 23)
        Me.l4.TabIndex = 21
        Me.l4.Text = "<="
        Me.o4.DecimalPlaces = 1
        Me.o4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.o4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.o4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.o4.Location = New System.Drawing.Point(432, 85)
        Me.o4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.o4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.o4.Name = "o4"
        Me.o4.Size = New System.Drawing.Size(55, 21)
        Me.o4.TabIndex = 22
        Me.o4.Value = New Decimal(New Integer() {5, 0, 0, 0})

        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 1)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 26)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "1"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(4, 55)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 26)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "3"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(4, 82)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 27)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "4"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel6.SetColumnSpan(Me.Label10, 2)
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(22, 1)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(162, 26)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Get Selection from Trap "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DoubleBufferedTableLayoutPanel19.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.Label25, 0, 0)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.no, 1, 0)
        Me.DoubleBufferedTableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel19.Location = New System.Drawing.Point(0, 110)
        Me.DoubleBufferedTableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel19.Name = "DoubleBufferedTableLayoutPanel19"
        Me.DoubleBufferedTableLayoutPanel19.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel19.Size = New System.Drawing.Size(491, 30)
        Me.DoubleBufferedTableLayoutPanel19.TabIndex = 0
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(451, 30)
        Me.Label25.TabIndex = 43
        Me.Label25.Text = "Number of Filters in Use "
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.no.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.no.Location = New System.Drawing.Point(452, 1)
        Me.no.Margin = New System.Windows.Forms.Padding(1)
        Me.no.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.no.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.no.Name = "no"
        Me.no.Size = New System.Drawing.Size(38, 25)
        Me.no.TabIndex = 42
        Me.no.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ExpandablePanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel4.CollapseDirection = DevComponents.DotNetBar.eCollapseDirection.LeftToRight
        Me.ExpandablePanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel4.Controls.Add(Me.Label26)
        Me.ExpandablePanel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.ExpandablePanel4.Expanded = False
        Me.ExpandablePanel4.ExpandedBounds = New System.Drawing.Rectangle(0, 0, 513, 138)
        Me.ExpandablePanel4.Location = New System.Drawing.Point(0, 0)
        Me.ExpandablePanel4.Name = "ExpandablePanel4"
        Me.ExpandablePanel4.Size = New System.Drawing.Size(24, 140)
        Me.ExpandablePanel4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel4.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel4.Style.GradientAngle = 90
        Me.ExpandablePanel4.TabIndex = 0
        Me.ExpandablePanel4.TitleHeight = 20
        Me.ExpandablePanel4.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel4.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel4.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel4.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel4.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel4.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel4.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel4.TitleText = "Help"

        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(0, 20)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 120)
        Me.Label26.TabIndex = 46
        Me.Label26.Text = "This allows you to bet on greyhound racing traps when certain market criteria is " & _
            "matched. "
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Auto Selection Systems Part 1"
        Me.DoubleBufferedTableLayoutPanel11.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.GroupPanel2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel11.Name = "DoubleBufferedTableLayoutPanel11"
        Me.DoubleBufferedTableLayoutPanel11.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel11.Size = New System.Drawing.Size(200, 100)
        Me.DoubleBufferedTableLayoutPanel11.TabIndex = 0
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel2.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupPanel2.Size = New System.Drawing.Size(194, 14)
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
        Me.GroupPanel2.TabIndex = 2
        Me.GroupPanel2.Text = "Profiles"
        Me.DoubleBufferedTableLayoutPanel13.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel13.Controls.Add(Me.ButtonX2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel13.Controls.Add(Me.ButtonX4, 2, 0)
        Me.DoubleBufferedTableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel13.Location = New System.Drawing.Point(0, 158)
        Me.DoubleBufferedTableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel13.Name = "DoubleBufferedTableLayoutPanel13"
        Me.DoubleBufferedTableLayoutPanel13.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel13.Size = New System.Drawing.Size(409, 35)
        Me.DoubleBufferedTableLayoutPanel13.TabIndex = 6
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.Location = New System.Drawing.Point(166, 3)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(116, 29)
        Me.ButtonX2.TabIndex = 0
        Me.ButtonX2.Text = "Save Changes"
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Image = CType(resources.GetObject("ButtonX4.Image"), System.Drawing.Image)
        Me.ButtonX4.Location = New System.Drawing.Point(288, 3)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(118, 29)
        Me.ButtonX4.TabIndex = 2
        Me.ButtonX4.Text = "Cancel "
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(794, 572)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel5)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "autosettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Auto Selection System Settings"
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel22.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel23.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel24.ResumeLayout(False)
        Me.GroupPanel13.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel31.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel31.PerformLayout()
        CType(Me.selectand4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.favpervaluec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewPanel4.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel32.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel32.PerformLayout()
        CType(Me.max2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel12.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel5.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel14.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel10.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel12.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel15.ResumeLayout(False)
        Me.GroupPanel8.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.NewPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.PerformLayout()
        Me.ExpandablePanel7.ResumeLayout(False)
        Me.ExpandablePanel7.PerformLayout()
        Me.GroupPanel4.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel2.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel3.ResumeLayout(False)
        Me.ExpandablePanel3.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel4.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel4.PerformLayout()
        Me.ExpandablePanel2.ResumeLayout(False)
        Me.ExpandablePanel2.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel16.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel16.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel8.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel8.PerformLayout()
        CType(Me.favpervalue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel18.ResumeLayout(False)
        Me.GroupPanel7.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel9.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel9.PerformLayout()
        CType(Me.selectand2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.favpervalueb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.PerformLayout()
        CType(Me.max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel6.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel20.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel7.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel7.PerformLayout()
        CType(Me.f1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.buildfavvalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DoubleBufferedTableLayoutPanel21.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel21.PerformLayout()
        CType(Me.fno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel5.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel17.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel6.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel6.PerformLayout()
        CType(Me.tr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.o1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.o2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.o3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.o4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DoubleBufferedTableLayoutPanel19.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel19.PerformLayout()
        CType(Me.no, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel4.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel11.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel13.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
