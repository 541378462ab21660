Partial Class basset
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(basset))
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    sesres3
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.sesres3.Location = New System.Drawing.Point(1, 100)
        Me.sesres3.Margin = New System.Windows.Forms.Padding(0)
        Me.sesres3.Name = "sesres3"
        Me.sesres3.Size = New System.Drawing.Size(56, 32)
        Me.sesres3.TabIndex = 3
        Me.sesres3.Text = "0"
        Me.sesres3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    sesres4
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.sesres4.AutoSize = True
        Me.sesres4.BackColor = System.Drawing.Color.White
        Me.sesres4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sesres4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sesres4.Location = New System.Drawing.Point(1, 133)
        Me.sesres4.Margin = New System.Windows.Forms.Padding(0)
        Me.sesres4.Name = "sesres4"
        Me.sesres4.Size = New System.Drawing.Size(56, 32)
        Me.sesres4.TabIndex = 4
        Me.sesres4.Text = "0"
        Me.sesres4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    NewPanelEx10
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.NewPanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.NewPanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx10.Location = New System.Drawing.Point(1, 344)
        Me.NewPanelEx10.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx10.Name = "NewPanelEx10"
        Me.NewPanelEx10.Size = New System.Drawing.Size(377, 25)
        Me.NewPanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx10.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx10.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx10.Style.GradientAngle = 90
        Me.NewPanelEx10.TabIndex = 60
        Me.NewPanelEx10.Text = "Time Control"
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    NewPanelEx12
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.NewPanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.NewPanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx12.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx12.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx12.Name = "NewPanelEx12"
        Me.NewPanelEx12.Size = New System.Drawing.Size(377, 25)
        Me.NewPanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx12.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx12.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx12.Style.GradientAngle = 90
        Me.NewPanelEx12.TabIndex = 58
        Me.NewPanelEx12.Text = "Session Limits"
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    DoubleBufferedTableLayoutPanel22
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.DoubleBufferedTableLayoutPanel22.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.DoubleBufferedTableLayoutPanel22.Controls.Add(Me.Label33, 0, 0)
        Me.DoubleBufferedTableLayoutPanel22.Controls.Add(Me.ltime, 1, 0)
        Me.DoubleBufferedTableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel22.Location = New System.Drawing.Point(1, 370)
        Me.DoubleBufferedTableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel22.Name = "DoubleBufferedTableLayoutPanel22"
        Me.DoubleBufferedTableLayoutPanel22.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel22.Size = New System.Drawing.Size(377, 30)
        Me.DoubleBufferedTableLayoutPanel22.TabIndex = 61
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    Label33
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(297, 30)
        Me.Label33.TabIndex = 40
        Me.Label33.Text = "Use Time Control"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    ltime
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.ltime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ltime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ltime.Location = New System.Drawing.Point(301, 4)
        Me.ltime.Margin = New System.Windows.Forms.Padding(4)
        Me.ltime.Name = "ltime"
        Me.ltime.Size = New System.Drawing.Size(72, 22)
        Me.ltime.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ltime.TabIndex = 0
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    NewPanelEx9
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.NewPanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.NewPanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx9.Location = New System.Drawing.Point(1, 27)
        Me.NewPanelEx9.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx9.Name = "NewPanelEx9"
        Me.NewPanelEx9.Size = New System.Drawing.Size(377, 75)
        Me.NewPanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx9.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx9.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx9.Style.GradientAngle = 90
        Me.NewPanelEx9.TabIndex = 62
        Me.NewPanelEx9.Text = resources.GetString("NewPanelEx9.Text")
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    DoubleBufferedTableLayoutPanel18
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.DoubleBufferedTableLayoutPanel18.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel18.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.GroupPanel3, 0, 0)
        Me.DoubleBufferedTableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel18.Name = "DoubleBufferedTableLayoutPanel18"
        Me.DoubleBufferedTableLayoutPanel18.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 470.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel18.Size = New System.Drawing.Size(393, 486)
        Me.DoubleBufferedTableLayoutPanel18.TabIndex = 58
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    GroupPanel3
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.DoubleBufferedTableLayoutPanel19)
        Me.GroupPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel3.Location = New System.Drawing.Point(4, 4)
        Me.GroupPanel3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.GroupPanel3.Size = New System.Drawing.Size(385, 462)
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 57
        Me.GroupPanel3.Text = "Automated Win/Lose Strings"
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    DoubleBufferedTableLayoutPanel19
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.DoubleBufferedTableLayoutPanel19.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel19.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel19.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.DoubleBufferedTableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.DoubleBufferedTableLayoutPanel7, 0, 6)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.DoubleBufferedTableLayoutPanel8, 0, 3)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.betlimitno, 1, 2)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.Label10, 0, 2)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.NewPanelEx11, 0, 4)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.NewPanelEx13, 0, 0)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.Label43, 0, 1)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.timerswitch, 1, 1)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.NewPanelEx14, 0, 5)
        Me.DoubleBufferedTableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel19.Location = New System.Drawing.Point(0, 6)
        Me.DoubleBufferedTableLayoutPanel19.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.DoubleBufferedTableLayoutPanel19.Name = "DoubleBufferedTableLayoutPanel19"
        Me.DoubleBufferedTableLayoutPanel19.RowCount = 7
        Me.DoubleBufferedTableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.DoubleBufferedTableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.DoubleBufferedTableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel19.Size = New System.Drawing.Size(379, 430)
        Me.DoubleBufferedTableLayoutPanel19.TabIndex = 55
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    DoubleBufferedTableLayoutPanel7
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.DoubleBufferedTableLayoutPanel7.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel7.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel19.SetColumnSpan(Me.DoubleBufferedTableLayoutPanel7, 2)
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.autolose2, 1, 5)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label26, 0, 5)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label25, 0, 4)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.autowin2, 1, 4)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label28, 0, 3)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.autolose, 1, 2)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label3, 0, 2)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label2, 0, 1)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.autowin, 1, 1)
        Me.DoubleBufferedTableLayoutPanel7.Controls.Add(Me.Label27, 0, 0)
        Me.DoubleBufferedTableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel7.Location = New System.Drawing.Point(1, 228)
        Me.DoubleBufferedTableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel7.Name = "DoubleBufferedTableLayoutPanel7"
        Me.DoubleBufferedTableLayoutPanel7.RowCount = 6
        Me.DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel7.Size = New System.Drawing.Size(377, 201)
        Me.DoubleBufferedTableLayoutPanel7.TabIndex = 6
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    autolose2
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.autolose2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.autolose2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autolose2.Location = New System.Drawing.Point(230, 169)
        Me.autolose2.Margin = New System.Windows.Forms.Padding(4)
        Me.autolose2.Name = "autolose2"
        Me.autolose2.Size = New System.Drawing.Size(142, 25)
        Me.autolose2.TabIndex = 3
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    Label26
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(1, 165)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(224, 35)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Show a Negative Return as "
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    Label25
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(1, 129)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(224, 35)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Show a Postive Return as  "
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    autowin2
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.autowin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.autowin2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autowin2.Location = New System.Drawing.Point(230, 133)
        Me.autowin2.Margin = New System.Windows.Forms.Padding(4)
        Me.autowin2.Name = "autowin2"
        Me.autowin2.Size = New System.Drawing.Size(142, 25)
        Me.autowin2.TabIndex = 2
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    Label28
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel7.SetColumnSpan(Me.Label28, 2)
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Navy
        Me.Label28.Location = New System.Drawing.Point(1, 101)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(375, 27)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Lay Staking PLans"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    autolose
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.autolose.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.autolose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autolose.Location = New System.Drawing.Point(230, 69)
        Me.autolose.Margin = New System.Windows.Forms.Padding(4)
        Me.autolose.Name = "autolose"
        Me.autolose.Size = New System.Drawing.Size(142, 25)
        Me.autolose.TabIndex = 3
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    Label3
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 65)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(224, 35)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Show a Negative Return as "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    Label2
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 29)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 35)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Show a Positive Return as "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    autowin
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.autowin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.autowin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autowin.Location = New System.Drawing.Point(230, 33)
        Me.autowin.Margin = New System.Windows.Forms.Padding(4)
        Me.autowin.Name = "autowin"
        Me.autowin.Size = New System.Drawing.Size(142, 25)
        Me.autowin.TabIndex = 2
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    Label27
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel7.SetColumnSpan(Me.Label27, 2)
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Navy
        Me.Label27.Location = New System.Drawing.Point(1, 1)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(375, 27)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Back Staking Plans"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    DoubleBufferedTableLayoutPanel8
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.DoubleBufferedTableLayoutPanel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel8.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel19.SetColumnSpan(Me.DoubleBufferedTableLayoutPanel8, 2)
        Me.DoubleBufferedTableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.Label11, 0, 0)
        Me.DoubleBufferedTableLayoutPanel8.Controls.Add(Me.bettimerstringbox, 1, 0)
        Me.DoubleBufferedTableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel8.Location = New System.Drawing.Point(1, 89)
        Me.DoubleBufferedTableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel8.Name = "DoubleBufferedTableLayoutPanel8"
        Me.DoubleBufferedTableLayoutPanel8.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel8.Size = New System.Drawing.Size(377, 36)
        Me.DoubleBufferedTableLayoutPanel8.TabIndex = 58
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    Label11
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(226, 36)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "seconds then Result The Bet using the Win/Lose string of "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    bettimerstringbox
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.bettimerstringbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bettimerstringbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bettimerstringbox.Location = New System.Drawing.Point(227, 10)
        Me.bettimerstringbox.Margin = New System.Windows.Forms.Padding(1, 10, 1, 1)
        Me.bettimerstringbox.Name = "bettimerstringbox"
        Me.bettimerstringbox.Size = New System.Drawing.Size(149, 25)
        Me.bettimerstringbox.TabIndex = 55
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    betlimitno
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.betlimitno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.betlimitno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.betlimitno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.betlimitno.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.betlimitno.Location = New System.Drawing.Point(305, 60)
        Me.betlimitno.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.betlimitno.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.betlimitno.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.betlimitno.Name = "betlimitno"
        Me.betlimitno.Size = New System.Drawing.Size(70, 22)
        Me.betlimitno.TabIndex = 40
        Me.betlimitno.Value = New Decimal(New Integer() {600, 0, 0, 0})
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    Label10
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1, 58)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(300, 30)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "If no result known after "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    NewPanelEx11
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.NewPanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel19.SetColumnSpan(Me.NewPanelEx11, 2)
        Me.NewPanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx11.Location = New System.Drawing.Point(1, 126)
        Me.NewPanelEx11.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx11.Name = "NewPanelEx11"
        Me.NewPanelEx11.Size = New System.Drawing.Size(377, 25)
        Me.NewPanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx11.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx11.Style.GradientAngle = 90
        Me.NewPanelEx11.TabIndex = 60
        Me.NewPanelEx11.Text = "Betting Assistant Win/Lose Strings"
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    NewPanelEx13
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.NewPanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DoubleBufferedTableLayoutPanel19.SetColumnSpan(Me.NewPanelEx13, 2)
        Me.NewPanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx13.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx13.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx13.Name = "NewPanelEx13"
        Me.NewPanelEx13.Size = New System.Drawing.Size(377, 25)
        Me.NewPanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx13.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx13.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx13.Style.GradientAngle = 90
        Me.NewPanelEx13.TabIndex = 58
        Me.NewPanelEx13.Text = "Bet Result Timer"
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    Label43
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(1, 27)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(300, 30)
        Me.Label43.TabIndex = 39
        Me.Label43.Text = "Use Bet Result Timer"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    timerswitch
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.timerswitch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timerswitch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.timerswitch.Location = New System.Drawing.Point(306, 31)
        Me.timerswitch.Margin = New System.Windows.Forms.Padding(4)
        Me.timerswitch.Name = "timerswitch"
        Me.timerswitch.Size = New System.Drawing.Size(68, 22)
        Me.timerswitch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.timerswitch.TabIndex = 68
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    NewPanelEx14
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.NewPanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DoubleBufferedTableLayoutPanel19.SetColumnSpan(Me.NewPanelEx14, 2)
        Me.NewPanelEx14.Controls.Add(Me.info1)
        Me.NewPanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx14.Location = New System.Drawing.Point(1, 152)
        Me.NewPanelEx14.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx14.Name = "NewPanelEx14"
        Me.NewPanelEx14.Size = New System.Drawing.Size(377, 75)
        Me.NewPanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx14.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx14.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx14.Style.GradientAngle = 90
        Me.NewPanelEx14.TabIndex = 69
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    info1
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.info1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.info1.ForeColor = System.Drawing.Color.Navy
        Me.info1.Location = New System.Drawing.Point(0, 0)
        Me.info1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(377, 75)
        Me.info1.TabIndex = 0
        Me.info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    SuperTabItem2
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Gruss - RENTELIO Settings Part 2 "
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    DoubleBufferedTableLayoutPanel15
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.DoubleBufferedTableLayoutPanel15.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.DoubleBufferedTableLayoutPanel16, 0, 1)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.SuperTabControl1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel15.Name = "DoubleBufferedTableLayoutPanel15"
        Me.DoubleBufferedTableLayoutPanel15.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.DoubleBufferedTableLayoutPanel15.Size = New System.Drawing.Size(794, 572)
        Me.DoubleBufferedTableLayoutPanel15.TabIndex = 50
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    DoubleBufferedTableLayoutPanel16
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.DoubleBufferedTableLayoutPanel16.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.ButtonX1, 2, 0)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.ButtonX3, 3, 0)
        Me.DoubleBufferedTableLayoutPanel16.Controls.Add(Me.ButtonX2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel16.Location = New System.Drawing.Point(0, 522)
        Me.DoubleBufferedTableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel16.Name = "DoubleBufferedTableLayoutPanel16"
        Me.DoubleBufferedTableLayoutPanel16.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel16.Size = New System.Drawing.Size(794, 50)
        Me.DoubleBufferedTableLayoutPanel16.TabIndex = 7
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    ButtonX1
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(400, 4)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(190, 42)
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Text = "Save Changes"
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    ButtonX3
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.Location = New System.Drawing.Point(598, 4)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(192, 42)
        Me.ButtonX3.TabIndex = 2
        Me.ButtonX3.Text = "Cancel "
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    ButtonX2
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(4, 4)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(190, 42)
        Me.ButtonX2.TabIndex = 3
        Me.ButtonX2.Text = "Reset Settings"
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    SuperTabControl1
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.ControlBox.Visible = False
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.Location = New System.Drawing.Point(4, 4)
        Me.SuperTabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(786, 514)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabIndex = 8
        Me.SuperTabControl1.TabLayoutType = DevComponents.DotNetBar.eSuperTabLayoutType.SingleLineFit
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3})
        Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        Me.SuperTabControl1.Text = "SuperTabControl1"
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    SuperTabControlPanel1
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.SuperTabControlPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel5)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(786, 486)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    DoubleBufferedTableLayoutPanel5
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.DoubleBufferedTableLayoutPanel5.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel5.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.DoubleBufferedTableLayoutPanel17, 1, 0)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.DoubleBufferedTableLayoutPanel4, 0, 0)
        Me.DoubleBufferedTableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel5.Margin = New System.Windows.Forms.Padding(4)
        Me.DoubleBufferedTableLayoutPanel5.Name = "DoubleBufferedTableLayoutPanel5"
        Me.DoubleBufferedTableLayoutPanel5.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel5.Size = New System.Drawing.Size(786, 486)
        Me.DoubleBufferedTableLayoutPanel5.TabIndex = 0
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    DoubleBufferedTableLayoutPanel17
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.DoubleBufferedTableLayoutPanel17.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.GroupPanel2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel17.Location = New System.Drawing.Point(393, 0)
        Me.DoubleBufferedTableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel17.Name = "DoubleBufferedTableLayoutPanel17"
        Me.DoubleBufferedTableLayoutPanel17.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 430.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel17.Size = New System.Drawing.Size(393, 486)
        Me.DoubleBufferedTableLayoutPanel17.TabIndex = 58
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        ''    GroupPanel2
        ''''''''''''''''''''''''''''''''''''''''''''''''' 
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.DoubleBufferedTableLayoutPanel2)
        Me.GroupPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel2.Location = New System.Drawing.Point(4, 4)
        Me.GroupPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.GroupPanel2.Size = New System.Drawing.Size(385, 422)
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    End Sub

End Class
