Partial Class results
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(results))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'NewPanel11
        '
        Me.NewPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel11.Name = "NewPanel11"
        Me.NewPanel11.Size = New System.Drawing.Size(243, 211)
        Me.NewPanel11.TabIndex = 34
        '
        'market
        '
        Me.market.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.market.BackgroundColor = System.Drawing.Color.White
        Me.market.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.market.Dock = System.Windows.Forms.DockStyle.Fill
        Me.market.Location = New System.Drawing.Point(0, 0)
        Me.market.Margin = New System.Windows.Forms.Padding(0)
        Me.market.Name = "market"
        Me.market.RowHeadersVisible = False
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.market.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.market.RowTemplate.Height = 24
        Me.market.Size = New System.Drawing.Size(243, 152)
        Me.market.TabIndex = 30
        '
        'betlabel
        '
        Me.betlabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.betlabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.betlabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.betlabel.ForeColor = System.Drawing.Color.White
        Me.betlabel.Location = New System.Drawing.Point(0, 152)
        Me.betlabel.Margin = New System.Windows.Forms.Padding(0)
        Me.betlabel.Name = "betlabel"
        Me.betlabel.Size = New System.Drawing.Size(243, 59)
        Me.betlabel.TabIndex = 47
        Me.betlabel.Text = "Status Updates - "
        Me.betlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.betlabel.Visible = False
        '
        'NewPanel6
        '
        Me.grussall.SetColumnSpan(Me.NewPanel6, 2)
        Me.NewPanel6.Controls.Add(Me.DoubleBufferedTableLayoutPanel14)
        Me.NewPanel6.Controls.Add(Me.ExpandablePanel1)
        Me.NewPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel6.Location = New System.Drawing.Point(1, 25)
        Me.NewPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel6.Name = "NewPanel6"
        Me.NewPanel6.Size = New System.Drawing.Size(275, 276)
        Me.NewPanel6.TabIndex = 48
        '
        'DoubleBufferedTableLayoutPanel14
        '
        Me.DoubleBufferedTableLayoutPanel14.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.GroupPanel3, 0, 1)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.GroupPanel9, 0, 2)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.GroupPanel10, 0, 0)
        Me.DoubleBufferedTableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel14.Location = New System.Drawing.Point(30, 0)
        Me.DoubleBufferedTableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel14.Name = "DoubleBufferedTableLayoutPanel14"
        Me.DoubleBufferedTableLayoutPanel14.RowCount = 3
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.DoubleBufferedTableLayoutPanel14.Size = New System.Drawing.Size(245, 276)
        Me.DoubleBufferedTableLayoutPanel14.TabIndex = 3
        '
        'GroupPanel3
        '
        '
        '
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.DoubleBufferedTableLayoutPanel45)
        Me.GroupPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel3.Location = New System.Drawing.Point(1, 51)
        Me.GroupPanel3.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(243, 122)
        '
        '
        '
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
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 1
        Me.GroupPanel3.Text = "Session Stats"
        '
        'DoubleBufferedTableLayoutPanel45
        '
        Me.DoubleBufferedTableLayoutPanel45.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel45.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel45.Controls.Add(Me.DoubleBufferedTableLayoutPanel17, 0, 4)
        Me.DoubleBufferedTableLayoutPanel45.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.DoubleBufferedTableLayoutPanel45.Controls.Add(Me.TableLayoutPanel3, 0, 3)
        Me.DoubleBufferedTableLayoutPanel45.Controls.Add(Me.TableLayoutPanel4, 0, 2)
        Me.DoubleBufferedTableLayoutPanel45.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel45.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel45.Name = "DoubleBufferedTableLayoutPanel45"
        Me.DoubleBufferedTableLayoutPanel45.RowCount = 5
        Me.DoubleBufferedTableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel45.Size = New System.Drawing.Size(237, 99)
        Me.DoubleBufferedTableLayoutPanel45.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel17
        '
        Me.DoubleBufferedTableLayoutPanel17.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.Label50, 0, 0)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.comref, 1, 0)
        Me.DoubleBufferedTableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel17.Location = New System.Drawing.Point(1, 75)
        Me.DoubleBufferedTableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel17.Name = "DoubleBufferedTableLayoutPanel17"
        Me.DoubleBufferedTableLayoutPanel17.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel17.Size = New System.Drawing.Size(235, 23)
        Me.DoubleBufferedTableLayoutPanel17.TabIndex = 35
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Navy
        Me.Label50.Location = New System.Drawing.Point(0, 0)
        Me.Label50.Margin = New System.Windows.Forms.Padding(0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(184, 23)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "RENTELIO -> Gruss Refresh (secs)"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label52, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label54, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.sessionbets, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.sessionstrike, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 18)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(235, 16)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Navy
        Me.Label52.Location = New System.Drawing.Point(0, 0)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(70, 16)
        Me.Label52.TabIndex = 58
        Me.Label52.Text = "No. Of Bets"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Navy
        Me.Label54.Location = New System.Drawing.Point(115, 0)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(70, 16)
        Me.Label54.TabIndex = 62
        Me.Label54.Text = "Strike Rate "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sessionbets
        '
        Me.sessionbets.AutoSize = True
        Me.sessionbets.BackColor = System.Drawing.Color.White
        Me.sessionbets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sessionbets.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sessionbets.Location = New System.Drawing.Point(70, 0)
        Me.sessionbets.Margin = New System.Windows.Forms.Padding(0)
        Me.sessionbets.Name = "sessionbets"
        Me.sessionbets.Size = New System.Drawing.Size(45, 16)
        Me.sessionbets.TabIndex = 59
        Me.sessionbets.Text = "N/A"
        Me.sessionbets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sessionstrike
        '
        Me.sessionstrike.AutoSize = True
        Me.sessionstrike.BackColor = System.Drawing.Color.White
        Me.sessionstrike.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sessionstrike.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sessionstrike.Location = New System.Drawing.Point(185, 0)
        Me.sessionstrike.Margin = New System.Windows.Forms.Padding(0)
        Me.sessionstrike.Name = "sessionstrike"
        Me.sessionstrike.Size = New System.Drawing.Size(50, 16)
        Me.sessionstrike.TabIndex = 63
        Me.sessionstrike.Text = "N/A"
        Me.sessionstrike.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.tablink, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(1, 52)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(235, 22)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(117, 22)
        Me.Label31.TabIndex = 50
        Me.Label31.Text = "Gruss Tab Link"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label39, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.session, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(1, 35)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(235, 16)
        Me.TableLayoutPanel4.TabIndex = 3
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Navy
        Me.Label39.Location = New System.Drawing.Point(0, 0)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(117, 16)
        Me.Label39.TabIndex = 69
        Me.Label39.Text = "Session Profit"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'session
        '
        Me.session.AutoSize = True
        Me.session.BackColor = System.Drawing.Color.White
        Me.session.Dock = System.Windows.Forms.DockStyle.Fill
        Me.session.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.session.Location = New System.Drawing.Point(117, 0)
        Me.session.Margin = New System.Windows.Forms.Padding(0)
        Me.session.Name = "session"
        Me.session.Size = New System.Drawing.Size(118, 16)
        Me.session.TabIndex = 70
        Me.session.Text = "0"
        Me.session.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label49, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.timeconnected, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(235, 16)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Navy
        Me.Label49.Location = New System.Drawing.Point(0, 0)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(117, 16)
        Me.Label49.TabIndex = 56
        Me.Label49.Text = "Time Connected "
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'timeconnected
        '
        Me.timeconnected.AutoSize = True
        Me.timeconnected.BackColor = System.Drawing.Color.White
        Me.timeconnected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.timeconnected.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeconnected.Location = New System.Drawing.Point(117, 0)
        Me.timeconnected.Margin = New System.Windows.Forms.Padding(0)
        Me.timeconnected.Name = "timeconnected"
        Me.timeconnected.Size = New System.Drawing.Size(118, 16)
        Me.timeconnected.TabIndex = 57
        Me.timeconnected.Text = "N/A"
        Me.timeconnected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupPanel9
        '
        '
        '
        '
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.gmenu2)
        Me.GroupPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel9.Location = New System.Drawing.Point(1, 175)
        Me.GroupPanel9.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Size = New System.Drawing.Size(243, 100)
        '
        '
        '
        Me.GroupPanel9.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel9.Style.BackColorGradientAngle = 90
        Me.GroupPanel9.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel9.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderBottomWidth = 1
        Me.GroupPanel9.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel9.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderLeftWidth = 1
        Me.GroupPanel9.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderRightWidth = 1
        Me.GroupPanel9.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderTopWidth = 1
        Me.GroupPanel9.Style.CornerDiameter = 4
        Me.GroupPanel9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel9.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel9.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel9.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel9.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel9.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.TabIndex = 2
        Me.GroupPanel9.Text = "Last Bet Placed Details"
        '
        'gmenu2
        '
        Me.gmenu2.BackColor = System.Drawing.Color.White
        Me.gmenu2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.gmenu2.ColumnCount = 2
        Me.gmenu2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.gmenu2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.gmenu2.Controls.Add(Me.Selection, 1, 1)
        Me.gmenu2.Controls.Add(Me.Label26, 0, 1)
        Me.gmenu2.Controls.Add(Me.BackOdds, 1, 3)
        Me.gmenu2.Controls.Add(Me.BetStake, 1, 2)
        Me.gmenu2.Controls.Add(Me.Result, 1, 4)
        Me.gmenu2.Controls.Add(Me.Label27, 0, 2)
        Me.gmenu2.Controls.Add(Me.Label28, 0, 3)
        Me.gmenu2.Controls.Add(Me.Label29, 0, 4)
        Me.gmenu2.Controls.Add(Me.Label53, 0, 0)
        Me.gmenu2.Controls.Add(Me.currentstatus, 1, 0)
        Me.gmenu2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gmenu2.Location = New System.Drawing.Point(0, 0)
        Me.gmenu2.Margin = New System.Windows.Forms.Padding(0)
        Me.gmenu2.Name = "gmenu2"
        Me.gmenu2.RowCount = 5
        Me.gmenu2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.gmenu2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.gmenu2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.gmenu2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.gmenu2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.gmenu2.Size = New System.Drawing.Size(237, 77)
        Me.gmenu2.TabIndex = 42
        '
        'Selection
        '
        Me.Selection.AutoSize = True
        Me.Selection.BackColor = System.Drawing.Color.White
        Me.Selection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Selection.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Selection.Location = New System.Drawing.Point(119, 16)
        Me.Selection.Margin = New System.Windows.Forms.Padding(0)
        Me.Selection.Name = "Selection"
        Me.Selection.Size = New System.Drawing.Size(117, 14)
        Me.Selection.TabIndex = 38
        Me.Selection.Text = "N/A"
        Me.Selection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(1, 16)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(117, 14)
        Me.Label26.TabIndex = 43
        Me.Label26.Text = "Selection"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BackOdds
        '
        Me.BackOdds.AutoSize = True
        Me.BackOdds.BackColor = System.Drawing.Color.White
        Me.BackOdds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackOdds.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackOdds.Location = New System.Drawing.Point(119, 46)
        Me.BackOdds.Margin = New System.Windows.Forms.Padding(0)
        Me.BackOdds.Name = "BackOdds"
        Me.BackOdds.Size = New System.Drawing.Size(117, 14)
        Me.BackOdds.TabIndex = 40
        Me.BackOdds.Text = "N/A"
        Me.BackOdds.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BetStake
        '
        Me.BetStake.AutoSize = True
        Me.BetStake.BackColor = System.Drawing.Color.White
        Me.BetStake.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BetStake.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetStake.Location = New System.Drawing.Point(122, 31)
        Me.BetStake.Name = "BetStake"
        Me.BetStake.Size = New System.Drawing.Size(111, 14)
        Me.BetStake.TabIndex = 39
        Me.BetStake.Text = "N/A"
        Me.BetStake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result
        '
        Me.Result.AutoSize = True
        Me.Result.BackColor = System.Drawing.Color.White
        Me.Result.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Result.Location = New System.Drawing.Point(122, 61)
        Me.Result.Name = "Result"
        Me.Result.Size = New System.Drawing.Size(111, 15)
        Me.Result.TabIndex = 41
        Me.Result.Text = "N/A"
        Me.Result.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(4, 31)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(111, 14)
        Me.Label27.TabIndex = 44
        Me.Label27.Text = "Stake"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(1, 46)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(117, 14)
        Me.Label28.TabIndex = 45
        Me.Label28.Text = "Odds"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(4, 61)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(111, 15)
        Me.Label29.TabIndex = 46
        Me.Label29.Text = "Result"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(4, 1)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(111, 14)
        Me.Label53.TabIndex = 72
        Me.Label53.Text = "Reference"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'currentstatus
        '
        Me.currentstatus.AutoSize = True
        Me.currentstatus.BackColor = System.Drawing.Color.White
        Me.currentstatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.currentstatus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currentstatus.Location = New System.Drawing.Point(122, 1)
        Me.currentstatus.Name = "currentstatus"
        Me.currentstatus.Size = New System.Drawing.Size(111, 14)
        Me.currentstatus.TabIndex = 73
        Me.currentstatus.Text = "N/A"
        Me.currentstatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupPanel10
        '
        '
        '
        '
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.DoubleBufferedTableLayoutPanel47)
        Me.GroupPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel10.Location = New System.Drawing.Point(1, 1)
        Me.GroupPanel10.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(243, 48)
        '
        '
        '
        Me.GroupPanel10.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel10.Style.BackColorGradientAngle = 90
        Me.GroupPanel10.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel10.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderBottomWidth = 1
        Me.GroupPanel10.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel10.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderLeftWidth = 1
        Me.GroupPanel10.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderRightWidth = 1
        Me.GroupPanel10.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderTopWidth = 1
        Me.GroupPanel10.Style.CornerDiameter = 4
        Me.GroupPanel10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel10.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel10.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel10.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel10.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel10.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel10.TabIndex = 3
        Me.GroupPanel10.Text = "Auto Selection System"
        '
        'DoubleBufferedTableLayoutPanel47
        '
        Me.DoubleBufferedTableLayoutPanel47.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel47.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.DoubleBufferedTableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel47.Controls.Add(Me.autolabel, 1, 0)
        Me.DoubleBufferedTableLayoutPanel47.Controls.Add(Me.ButtonX8, 0, 0)
        Me.DoubleBufferedTableLayoutPanel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel47.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel47.Name = "DoubleBufferedTableLayoutPanel47"
        Me.DoubleBufferedTableLayoutPanel47.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel47.Size = New System.Drawing.Size(237, 25)
        Me.DoubleBufferedTableLayoutPanel47.TabIndex = 0
        '
        'autolabel
        '
        Me.autolabel.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.autolabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autolabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autolabel.Location = New System.Drawing.Point(54, 3)
        Me.autolabel.Margin = New System.Windows.Forms.Padding(2)
        Me.autolabel.Name = "autolabel"
        Me.autolabel.Size = New System.Drawing.Size(180, 19)
        Me.autolabel.TabIndex = 0
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX8.Location = New System.Drawing.Point(2, 2)
        Me.ButtonX8.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(48, 21)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX8.TabIndex = 1
        Me.ButtonX8.Text = "Select"
        '
        'ExpandablePanel1
        '
        '
        '
        '
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.CollapseDirection = DevComponents.DotNetBar.eCollapseDirection.LeftToRight
        Me.ExpandablePanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel1.Controls.Add(Me.tree)
        Me.ExpandablePanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ExpandablePanel1.Expanded = False
        Me.ExpandablePanel1.ExpandedBounds = New System.Drawing.Rectangle(0, 0, 30, 276)
        Me.ExpandablePanel1.Location = New System.Drawing.Point(0, 0)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(30, 276)
        '
        '
        '
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        Me.ExpandablePanel1.TabIndex = 2
        '
        '
        '
        Me.ExpandablePanel1.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Expand Gruss Navigation"
        '
        'tree
        '
        Me.tree.AllowDrop = True
        Me.tree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tree.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tree.Location = New System.Drawing.Point(0, 26)
        Me.tree.Margin = New System.Windows.Forms.Padding(0)
        Me.tree.Name = "tree"
        Me.tree.Size = New System.Drawing.Size(30, 250)
        Me.tree.TabIndex = 1
        '
        'Bar5
        '
        Me.Bar5.AntiAlias = True
        Me.grussall.SetColumnSpan(Me.Bar5, 4)
        Me.Bar5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar5.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.Bar5.DockTabStripHeight = 24
        Me.Bar5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar5.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Automated, Me.ButtonItem42, Me.ButtonItem49, Me.ButtonItem54, Me.connectiontext, Me.connection})
        Me.Bar5.Location = New System.Drawing.Point(1, 1)
        Me.Bar5.Margin = New System.Windows.Forms.Padding(0)
        Me.Bar5.Name = "Bar5"
        Me.Bar5.PaddingBottom = 0
        Me.Bar5.PaddingLeft = 0
        Me.Bar5.PaddingRight = 0
        Me.Bar5.PaddingTop = 0
        Me.Bar5.Size = New System.Drawing.Size(776, 23)
        Me.Bar5.Stretch = True
        Me.Bar5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar5.TabIndex = 46
        Me.Bar5.TabStop = False
        Me.Bar5.Text = "Bar5"
        '
        'Automated
        '
        Me.Automated.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Automated.Name = "Automated"
        Me.Automated.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F11)
        Me.Automated.Text = "Automated"
        '
        'ButtonItem42
        '
        Me.ButtonItem42.BeginGroup = True
        Me.ButtonItem42.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem42.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem42.Image = CType(resources.GetObject("ButtonItem42.Image"), System.Drawing.Image)
        Me.ButtonItem42.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem42.Name = "ButtonItem42"
        Me.ButtonItem42.Text = "Gruss-RENTELIO Settings"
        '
        'ButtonItem49
        '
        Me.ButtonItem49.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem49.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem49.Image = CType(resources.GetObject("ButtonItem49.Image"), System.Drawing.Image)
        Me.ButtonItem49.Name = "ButtonItem49"
        Me.ButtonItem49.Text = "Automated Selection System Settings"
        '
        'ButtonItem54
        '
        Me.ButtonItem54.AutoExpandOnClick = True
        Me.ButtonItem54.BeginGroup = True
        Me.ButtonItem54.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem54.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem54.Image = CType(resources.GetObject("ButtonItem54.Image"), System.Drawing.Image)
        Me.ButtonItem54.Name = "ButtonItem54"
        Me.ButtonItem54.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem58, Me.ButtonItem59})
        Me.ButtonItem54.Text = "Reset"
        '
        'connectiontext
        '
        Me.connectiontext.BackColor = System.Drawing.Color.Red
        Me.connectiontext.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.connectiontext.DividerStyle = True
        Me.connectiontext.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connectiontext.ForeColor = System.Drawing.Color.Black
        Me.connectiontext.Height = 15
        Me.connectiontext.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.connectiontext.Name = "connectiontext"
        Me.connectiontext.Text = "RENTELIO-Gruss Connection"
        '
        'connection
        '
        Me.connection.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.connection.Name = "connection"
        Me.connection.TextColor = System.Drawing.Color.Black
        '
        'DoubleBufferedTableLayoutPanel44
        '
        Me.DoubleBufferedTableLayoutPanel44.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel44.Controls.Add(Me.GroupPanel8, 0, 1)
        Me.DoubleBufferedTableLayoutPanel44.Controls.Add(Me.GroupPanel4, 0, 0)
        Me.DoubleBufferedTableLayoutPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel44.Location = New System.Drawing.Point(276, 25)
        Me.DoubleBufferedTableLayoutPanel44.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel44.Name = "DoubleBufferedTableLayoutPanel44"
        Me.DoubleBufferedTableLayoutPanel44.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.DoubleBufferedTableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel44.Size = New System.Drawing.Size(250, 276)
        Me.DoubleBufferedTableLayoutPanel44.TabIndex = 47
        '
        'GroupPanel8
        '
        '
        '
        '
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.DoubleBufferedTableLayoutPanel32)
        Me.GroupPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel8.Location = New System.Drawing.Point(1, 111)
        Me.GroupPanel8.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(248, 164)
        '
        '
        '
        Me.GroupPanel8.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel8.Style.BackColorGradientAngle = 90
        Me.GroupPanel8.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel8.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
    End Sub

End Class
