Partial Class basset
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(basset))
        'play
        '
        Me.play.Size = New System.Drawing.Size(68, 26)
        Me.play.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.play.TabIndex = 64
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 96)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 32)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "Update Current Loaded File Upon Saving"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Gruss - RENTELIO Settings Part 1"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.DoubleBufferedTableLayoutPanel12)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel3.Margin = New System.Windows.Forms.Padding(4)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(786, 486)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'DoubleBufferedTableLayoutPanel12
        '
        Me.DoubleBufferedTableLayoutPanel12.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel12.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel12.Controls.Add(Me.DoubleBufferedTableLayoutPanel23, 0, 0)
        Me.DoubleBufferedTableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel12.Margin = New System.Windows.Forms.Padding(4)
        Me.DoubleBufferedTableLayoutPanel12.Name = "DoubleBufferedTableLayoutPanel12"
        Me.DoubleBufferedTableLayoutPanel12.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel12.Size = New System.Drawing.Size(786, 486)
        Me.DoubleBufferedTableLayoutPanel12.TabIndex = 1
        '
        'DoubleBufferedTableLayoutPanel23
        '
        Me.DoubleBufferedTableLayoutPanel23.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel23.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel23.Controls.Add(Me.GroupPanel5, 0, 0)
        Me.DoubleBufferedTableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel23.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel23.Name = "DoubleBufferedTableLayoutPanel23"
        Me.DoubleBufferedTableLayoutPanel23.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel23.Size = New System.Drawing.Size(786, 486)
        Me.DoubleBufferedTableLayoutPanel23.TabIndex = 59
        '
        'GroupPanel5
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.DoubleBufferedTableLayoutPanel27)
        Me.GroupPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel5.Location = New System.Drawing.Point(4, 4)
        Me.GroupPanel5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.GroupPanel5.Size = New System.Drawing.Size(778, 478)
        '
        '
        '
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
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 57
        Me.GroupPanel5.Text = "Advanced Settings"
        '
        'DoubleBufferedTableLayoutPanel27
        '
        Me.DoubleBufferedTableLayoutPanel27.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.DoubleBufferedTableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel27.Controls.Add(Me.DoubleBufferedTableLayoutPanel14, 2, 0)
        Me.DoubleBufferedTableLayoutPanel27.Controls.Add(Me.DoubleBufferedTableLayoutPanel25, 0, 0)
        Me.DoubleBufferedTableLayoutPanel27.Controls.Add(Me.Panel2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel27.Location = New System.Drawing.Point(0, 6)
        Me.DoubleBufferedTableLayoutPanel27.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel27.Name = "DoubleBufferedTableLayoutPanel27"
        Me.DoubleBufferedTableLayoutPanel27.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel27.Size = New System.Drawing.Size(772, 446)
        Me.DoubleBufferedTableLayoutPanel27.TabIndex = 56
        '
        'DoubleBufferedTableLayoutPanel14
        '
        Me.DoubleBufferedTableLayoutPanel14.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel14.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.DoubleBufferedTableLayoutPanel13, 0, 0)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Panel1, 0, 2)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.DoubleBufferedTableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel14.Location = New System.Drawing.Point(392, 0)
        Me.DoubleBufferedTableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel14.Name = "DoubleBufferedTableLayoutPanel14"
        Me.DoubleBufferedTableLayoutPanel14.RowCount = 3
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel14.Size = New System.Drawing.Size(380, 446)
        Me.DoubleBufferedTableLayoutPanel14.TabIndex = 60
        '
        'DoubleBufferedTableLayoutPanel13
        '
        Me.DoubleBufferedTableLayoutPanel13.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel13.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.DoubleBufferedTableLayoutPanel13.Controls.Add(Me.updateodds2, 1, 3)
        Me.DoubleBufferedTableLayoutPanel13.Controls.Add(Me.updateodds1, 1, 2)
        Me.DoubleBufferedTableLayoutPanel13.Controls.Add(Me.NewPanelEx19, 0, 0)
        Me.DoubleBufferedTableLayoutPanel13.Controls.Add(Me.NewPanelEx23, 0, 1)
        Me.DoubleBufferedTableLayoutPanel13.Controls.Add(Me.Label49, 0, 2)
        Me.DoubleBufferedTableLayoutPanel13.Controls.Add(Me.Label52, 0, 3)
        Me.DoubleBufferedTableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel13.Name = "DoubleBufferedTableLayoutPanel13"
        Me.DoubleBufferedTableLayoutPanel13.RowCount = 4
        Me.DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel13.Size = New System.Drawing.Size(380, 135)
        Me.DoubleBufferedTableLayoutPanel13.TabIndex = 56
        '
        'updateodds2
        '
        '
        '
        '
        Me.updateodds2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.updateodds2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.updateodds2.Location = New System.Drawing.Point(303, 108)
        Me.updateodds2.Margin = New System.Windows.Forms.Padding(4)
        Me.updateodds2.Name = "updateodds2"
        Me.updateodds2.Size = New System.Drawing.Size(72, 22)
        Me.updateodds2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.updateodds2.TabIndex = 72
        '
        'updateodds1
        '
        '
        '
        '
        Me.updateodds1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.updateodds1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.updateodds1.Location = New System.Drawing.Point(303, 72)
        Me.updateodds1.Margin = New System.Windows.Forms.Padding(4)
        Me.updateodds1.Name = "updateodds1"
        Me.updateodds1.Size = New System.Drawing.Size(72, 27)
        Me.updateodds1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.updateodds1.TabIndex = 71
        '
        'NewPanelEx19
        '
        Me.NewPanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel13.SetColumnSpan(Me.NewPanelEx19, 2)
        Me.NewPanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx19.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx19.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx19.Name = "NewPanelEx19"
        Me.NewPanelEx19.Size = New System.Drawing.Size(378, 25)
        '
        '
        '
        Me.NewPanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx19.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx19.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx19.Style.GradientAngle = 90
        Me.NewPanelEx19.TabIndex = 58
        Me.NewPanelEx19.Text = "If Initial Bet is NOT Matched ? "
        '
        'NewPanelEx23
        '
        Me.NewPanelEx23.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx23.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel13.SetColumnSpan(Me.NewPanelEx23, 2)
        Me.NewPanelEx23.Controls.Add(Me.Label40)
        Me.NewPanelEx23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx23.Location = New System.Drawing.Point(1, 27)
        Me.NewPanelEx23.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx23.Name = "NewPanelEx23"
        Me.NewPanelEx23.Size = New System.Drawing.Size(378, 40)
        '
        '
        '
        Me.NewPanelEx23.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx23.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx23.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx23.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx23.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx23.Style.GradientAngle = 90
        Me.NewPanelEx23.TabIndex = 70
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Navy
        Me.Label40.Location = New System.Drawing.Point(0, 0)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(378, 40)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "A bet has been placed by RENTELIO through the Gruss COM interface. The bet has not bee" & _
            "n matched. What do you want RENTELIO to do ? "
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(1, 68)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(297, 35)
        Me.Label49.TabIndex = 79
        Me.Label49.Text = "Update the bet using the latest market odds  (Default)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(1, 104)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(297, 30)
        Me.Label52.TabIndex = 80
        Me.Label52.Text = "Cancel the Bet"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 435)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(380, 11)
        Me.Panel1.TabIndex = 57
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.updatereference, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label48, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label50, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.sweeplabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.NewPanel2, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 135)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(380, 300)
        Me.TableLayoutPanel1.TabIndex = 58
        '
        'updatereference
        '
        '
        '
        '
        Me.updatereference.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.updatereference.Dock = System.Windows.Forms.DockStyle.Fill
        Me.updatereference.Location = New System.Drawing.Point(303, 223)
        Me.updatereference.Margin = New System.Windows.Forms.Padding(4, 15, 4, 15)
        Me.updatereference.Name = "updatereference"
        Me.updatereference.Size = New System.Drawing.Size(72, 30)
        Me.updatereference.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.updatereference.TabIndex = 71
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label48, 2)
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Navy
        Me.Label48.Location = New System.Drawing.Point(1, 27)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(378, 180)
        Me.Label48.TabIndex = 60
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.TableLayoutPanel1.SetColumnSpan(Me.PanelEx1, 2)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx1.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(378, 25)
        '
        '
        '
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 59
        Me.PanelEx1.Text = "RENTELIO Outstanding Results Sweep"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(1, 208)
        Me.Label50.Margin = New System.Windows.Forms.Padding(0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(297, 60)
        Me.Label50.TabIndex = 80
        Me.Label50.Text = "Turn on ability to conduct a results sweep. This adds the betfair bet reference t" & _
            "o each placed bet in the bet selection column. Press Save to Start Clock"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sweeplabel
        '
        Me.sweeplabel.AutoSize = True
        Me.sweeplabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.sweeplabel, 2)
        Me.sweeplabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sweeplabel.Location = New System.Drawing.Point(1, 269)
        Me.sweeplabel.Margin = New System.Windows.Forms.Padding(0)
        Me.sweeplabel.Name = "sweeplabel"
        Me.sweeplabel.Size = New System.Drawing.Size(378, 30)
        Me.sweeplabel.TabIndex = 85
        Me.sweeplabel.Text = "Next Result Sweep Will Occur in  x Seconds"
        Me.sweeplabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel2
        '
        Me.NewPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.SetColumnSpan(Me.NewPanel2, 2)
        Me.NewPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel2.Location = New System.Drawing.Point(1, 300)
        Me.NewPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel2.Name = "NewPanel2"
        Me.NewPanel2.Size = New System.Drawing.Size(378, 1)
        Me.NewPanel2.TabIndex = 86
        '
        'DoubleBufferedTableLayoutPanel25
        '
        Me.DoubleBufferedTableLayoutPanel25.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel25.Controls.Add(Me.DoubleBufferedTableLayoutPanel24, 0, 0)
        Me.DoubleBufferedTableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel25.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel25.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel25.Name = "DoubleBufferedTableLayoutPanel25"
        Me.DoubleBufferedTableLayoutPanel25.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 622.0!))
        Me.DoubleBufferedTableLayoutPanel25.Size = New System.Drawing.Size(379, 446)
        Me.DoubleBufferedTableLayoutPanel25.TabIndex = 60
        '
        'DoubleBufferedTableLayoutPanel24
        '
        Me.DoubleBufferedTableLayoutPanel24.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel24.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel24.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.NewPanelEx16, 0, 0)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.NewPanelEx20, 0, 1)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.detlogbox, 1, 2)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.NewPanelEx15, 0, 3)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.NewPanelEx17, 0, 4)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.updateoddsbox, 1, 5)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.NewPanelEx21, 0, 6)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.NewPanelEx22, 0, 7)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.oddschange1, 1, 8)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.oddschange2, 1, 9)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.oddschange3, 1, 10)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.Label35, 0, 2)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.Label36, 0, 5)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.Label37, 0, 8)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.Label38, 0, 9)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.Label39, 0, 10)
        Me.DoubleBufferedTableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel24.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel24.Name = "DoubleBufferedTableLayoutPanel24"
        Me.DoubleBufferedTableLayoutPanel24.RowCount = 11
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.DoubleBufferedTableLayoutPanel24.Size = New System.Drawing.Size(379, 446)
        Me.DoubleBufferedTableLayoutPanel24.TabIndex = 55
        '
        'NewPanelEx16
        '
        Me.NewPanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel24.SetColumnSpan(Me.NewPanelEx16, 2)
        Me.NewPanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx16.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx16.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx16.Name = "NewPanelEx16"
        Me.NewPanelEx16.Size = New System.Drawing.Size(377, 20)
        '
        '
        '
        Me.NewPanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx16.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx16.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx16.Style.GradientAngle = 90
        Me.NewPanelEx16.TabIndex = 58
        Me.NewPanelEx16.Text = "Enable Detailed Bet Logging"
        '
        'NewPanelEx20
        '
        Me.NewPanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel24.SetColumnSpan(Me.NewPanelEx20, 2)
        Me.NewPanelEx20.Controls.Add(Me.Label64)
        Me.NewPanelEx20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx20.Location = New System.Drawing.Point(1, 22)
        Me.NewPanelEx20.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx20.Name = "NewPanelEx20"
        Me.NewPanelEx20.Size = New System.Drawing.Size(377, 45)
        '
        '
        '
        Me.NewPanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx20.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx20.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx20.Style.GradientAngle = 90
        Me.NewPanelEx20.TabIndex = 69
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Navy
        Me.Label64.Location = New System.Drawing.Point(0, 0)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(377, 45)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "When ticked detailed bet logging will take place. File name will be linked to you" & _
            "r profile name. File will be created in the folder where RENTELIO is running in a dir" & _
            "ectory called betlogs. "
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'detlogbox
        '
        '
        '
        '
        Me.detlogbox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.detlogbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.detlogbox.Location = New System.Drawing.Point(302, 72)
        Me.detlogbox.Margin = New System.Windows.Forms.Padding(4)
        Me.detlogbox.Name = "detlogbox"
        Me.detlogbox.Size = New System.Drawing.Size(72, 20)
        Me.detlogbox.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.detlogbox.TabIndex = 70
        '
        'NewPanelEx15
        '
        Me.NewPanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel24.SetColumnSpan(Me.NewPanelEx15, 2)
        Me.NewPanelEx15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx15.Location = New System.Drawing.Point(1, 97)
        Me.NewPanelEx15.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx15.Name = "NewPanelEx15"
        Me.NewPanelEx15.Size = New System.Drawing.Size(377, 20)
        '
        '
        '
        Me.NewPanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx15.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx15.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx15.Style.GradientAngle = 90
        Me.NewPanelEx15.TabIndex = 71
        Me.NewPanelEx15.Text = "Update with Average Price Matched"
        '
        'NewPanelEx17
        '
        Me.NewPanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel24.SetColumnSpan(Me.NewPanelEx17, 2)
        Me.NewPanelEx17.Controls.Add(Me.Label6)
        Me.NewPanelEx17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx17.Location = New System.Drawing.Point(1, 118)
        Me.NewPanelEx17.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx17.Name = "NewPanelEx17"
        Me.NewPanelEx17.Size = New System.Drawing.Size(377, 75)
        '
        '
        '
        Me.NewPanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx17.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx17.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx17.Style.GradientAngle = 90
        Me.NewPanelEx17.TabIndex = 72
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(377, 75)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'updateoddsbox
        '
        '
        '
        '
        Me.updateoddsbox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.updateoddsbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.updateoddsbox.Location = New System.Drawing.Point(302, 198)
        Me.updateoddsbox.Margin = New System.Windows.Forms.Padding(4)
        Me.updateoddsbox.Name = "updateoddsbox"
        Me.updateoddsbox.Size = New System.Drawing.Size(72, 20)
        Me.updateoddsbox.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.updateoddsbox.TabIndex = 73
        '
        'NewPanelEx21
        '
        Me.NewPanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel24.SetColumnSpan(Me.NewPanelEx21, 2)
        Me.NewPanelEx21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx21.Location = New System.Drawing.Point(1, 223)
        Me.NewPanelEx21.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx21.Name = "NewPanelEx21"
        Me.NewPanelEx21.Size = New System.Drawing.Size(377, 20)
        '
        '
        '
        Me.NewPanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx21.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx21.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx21.Style.GradientAngle = 90
        Me.NewPanelEx21.TabIndex = 74
        Me.NewPanelEx21.Text = "If Odds Change During Bet Placement Process ? "
        '
        'NewPanelEx22
        '
        Me.NewPanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel24.SetColumnSpan(Me.NewPanelEx22, 2)
        Me.NewPanelEx22.Controls.Add(Me.Label34)
        Me.NewPanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx22.Location = New System.Drawing.Point(1, 244)
        Me.NewPanelEx22.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx22.Name = "NewPanelEx22"
        Me.NewPanelEx22.Size = New System.Drawing.Size(377, 90)
        '
        '
        '
        Me.NewPanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx22.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx22.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx22.Style.GradientAngle = 90
        Me.NewPanelEx22.TabIndex = 75
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Navy
        Me.Label34.Location = New System.Drawing.Point(0, 0)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(377, 90)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = resources.GetString("Label34.Text")
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oddschange1
        '
        '
        '
        '
        Me.oddschange1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.oddschange1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.oddschange1.Location = New System.Drawing.Point(302, 339)
        Me.oddschange1.Margin = New System.Windows.Forms.Padding(4)
        Me.oddschange1.Name = "oddschange1"
        Me.oddschange1.Size = New System.Drawing.Size(72, 20)
        Me.oddschange1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.oddschange1.TabIndex = 76
        '
        'oddschange2
        '
        '
        '
        '
        Me.oddschange2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.oddschange2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.oddschange2.Location = New System.Drawing.Point(302, 374)
        Me.oddschange2.Margin = New System.Windows.Forms.Padding(4, 10, 4, 10)
        Me.oddschange2.Name = "oddschange2"
        Me.oddschange2.Size = New System.Drawing.Size(72, 25)
    End Sub
End Class
