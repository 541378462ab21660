Partial Class results
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        '
        'DoubleBufferedTableLayoutPanel21
        '
        Me.DoubleBufferedTableLayoutPanel21.Location = New System.Drawing.Point(1, 46)
        Me.DoubleBufferedTableLayoutPanel21.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel21.Name = "DoubleBufferedTableLayoutPanel21"
        Me.DoubleBufferedTableLayoutPanel21.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel21.Size = New System.Drawing.Size(208, 23)
        Me.DoubleBufferedTableLayoutPanel21.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Navy
        Me.Label22.Location = New System.Drawing.Point(0, 0)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(148, 23)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Decimal Places"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel36
        '
        Me.DoubleBufferedTableLayoutPanel36.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel36.Controls.Add(Me.Label3, 0, 0)
        Me.DoubleBufferedTableLayoutPanel36.Controls.Add(Me.betdata, 1, 0)
        Me.DoubleBufferedTableLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel36.Location = New System.Drawing.Point(1, 70)
        Me.DoubleBufferedTableLayoutPanel36.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel36.Name = "DoubleBufferedTableLayoutPanel36"
        Me.DoubleBufferedTableLayoutPanel36.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel36.Size = New System.Drawing.Size(208, 21)
        Me.DoubleBufferedTableLayoutPanel36.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 21)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Go to Last Table Rows "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'betdata
        '
        Me.betdata.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.betdata.Dock = System.Windows.Forms.DockStyle.Fill
        Me.betdata.Location = New System.Drawing.Point(149, 1)
        Me.betdata.Margin = New System.Windows.Forms.Padding(1)
        Me.betdata.Name = "betdata"
        Me.betdata.Size = New System.Drawing.Size(58, 19)
        Me.betdata.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.betdata.TabIndex = 1
        '
        'NewPanel1
        '
        Me.NewPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel43)
        Me.NewPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel1.Location = New System.Drawing.Point(1, 136)
        Me.NewPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel1.Name = "NewPanel1"
        Me.NewPanel1.Size = New System.Drawing.Size(208, 45)
        Me.NewPanel1.TabIndex = 6
        '
        'DoubleBufferedTableLayoutPanel43
        '
        Me.DoubleBufferedTableLayoutPanel43.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel43.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel43.Controls.Add(Me.DoubleBufferedTableLayoutPanel25, 0, 0)
        Me.DoubleBufferedTableLayoutPanel43.Controls.Add(Me.DoubleBufferedTableLayoutPanel5, 0, 1)
        Me.DoubleBufferedTableLayoutPanel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel43.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel43.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel43.Name = "DoubleBufferedTableLayoutPanel43"
        Me.DoubleBufferedTableLayoutPanel43.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel43.Size = New System.Drawing.Size(208, 45)
        Me.DoubleBufferedTableLayoutPanel43.TabIndex = 0
        Me.DoubleBufferedTableLayoutPanel43.TabStop = True
        '
        'DoubleBufferedTableLayoutPanel25
        '
        Me.DoubleBufferedTableLayoutPanel25.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel25.Controls.Add(Me.minmaxbox, 1, 0)
        Me.DoubleBufferedTableLayoutPanel25.Controls.Add(Me.Label9, 0, 0)
        Me.DoubleBufferedTableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel25.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel25.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel25.Name = "DoubleBufferedTableLayoutPanel25"
        Me.DoubleBufferedTableLayoutPanel25.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel25.Size = New System.Drawing.Size(208, 22)
        Me.DoubleBufferedTableLayoutPanel25.TabIndex = 0
        '
        'minmaxbox
        '
        Me.minmaxbox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.minmaxbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.minmaxbox.Location = New System.Drawing.Point(149, 1)
        Me.minmaxbox.Margin = New System.Windows.Forms.Padding(1)
        Me.minmaxbox.Name = "minmaxbox"
        Me.minmaxbox.Size = New System.Drawing.Size(58, 20)
        Me.minmaxbox.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.minmaxbox.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(148, 22)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Force Min/Max Stake/Liability "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel5
        '
        Me.DoubleBufferedTableLayoutPanel5.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.DoubleBufferedTableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.maxbox, 3, 0)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.minbox, 1, 0)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.Label11, 0, 0)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.Label13, 2, 0)
        Me.DoubleBufferedTableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel5.Location = New System.Drawing.Point(0, 22)
        Me.DoubleBufferedTableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel5.Name = "DoubleBufferedTableLayoutPanel5"
        Me.DoubleBufferedTableLayoutPanel5.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel5.Size = New System.Drawing.Size(208, 23)
        Me.DoubleBufferedTableLayoutPanel5.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 23)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Min"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(104, 0)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 23)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Max"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupPanel6
        '
        Me.GroupPanel6.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.DoubleBufferedTableLayoutPanel38)
        Me.GroupPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel6.Location = New System.Drawing.Point(2, 2)
        Me.GroupPanel6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(216, 235)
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
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 0
        Me.GroupPanel6.Text = "Quick Stats"
        '
        'DoubleBufferedTableLayoutPanel38
        '
        Me.DoubleBufferedTableLayoutPanel38.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel38.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel38.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel38.Controls.Add(Me.DoubleBufferedTableLayoutPanel24, 0, 4)
        Me.DoubleBufferedTableLayoutPanel38.Controls.Add(Me.DoubleBufferedTableLayoutPanel23, 0, 3)
        Me.DoubleBufferedTableLayoutPanel38.Controls.Add(Me.DoubleBufferedTableLayoutPanel22, 0, 2)
        Me.DoubleBufferedTableLayoutPanel38.Controls.Add(Me.DoubleBufferedTableLayoutPanel20, 0, 1)
        Me.DoubleBufferedTableLayoutPanel38.Controls.Add(Me.DoubleBufferedTableLayoutPanel19, 0, 0)
        Me.DoubleBufferedTableLayoutPanel38.Controls.Add(Me.DoubleBufferedTableLayoutPanel39, 0, 5)
        Me.DoubleBufferedTableLayoutPanel38.Controls.Add(Me.DoubleBufferedTableLayoutPanel40, 0, 6)
        Me.DoubleBufferedTableLayoutPanel38.Controls.Add(Me.DoubleBufferedTableLayoutPanel41, 0, 7)
        Me.DoubleBufferedTableLayoutPanel38.Controls.Add(Me.DoubleBufferedTableLayoutPanel42, 0, 8)
        Me.DoubleBufferedTableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel38.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel38.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel38.Name = "DoubleBufferedTableLayoutPanel38"
        Me.DoubleBufferedTableLayoutPanel38.RowCount = 9
        Me.DoubleBufferedTableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.803922!))
        Me.DoubleBufferedTableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.803922!))
        Me.DoubleBufferedTableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.803922!))
        Me.DoubleBufferedTableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.803922!))
        Me.DoubleBufferedTableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.803922!))
        Me.DoubleBufferedTableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.7451!))
        Me.DoubleBufferedTableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.7451!))
        Me.DoubleBufferedTableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.7451!))
        Me.DoubleBufferedTableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.7451!))
        Me.DoubleBufferedTableLayoutPanel38.Size = New System.Drawing.Size(210, 212)
        Me.DoubleBufferedTableLayoutPanel38.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel24
        '
        Me.DoubleBufferedTableLayoutPanel24.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.stanedge, 1, 0)
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.Label37, 0, 0)
        Me.DoubleBufferedTableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel24.Location = New System.Drawing.Point(1, 81)
        Me.DoubleBufferedTableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel24.Name = "DoubleBufferedTableLayoutPanel24"
        Me.DoubleBufferedTableLayoutPanel24.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel24.Size = New System.Drawing.Size(208, 19)
        Me.DoubleBufferedTableLayoutPanel24.TabIndex = 2
        '
        'stanedge
        '
        Me.stanedge.AutoSize = True
        Me.stanedge.BackColor = System.Drawing.Color.Transparent
        Me.stanedge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stanedge.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stanedge.Location = New System.Drawing.Point(104, 0)
        Me.stanedge.Margin = New System.Windows.Forms.Padding(0)
        Me.stanedge.Name = "stanedge"
        Me.stanedge.Size = New System.Drawing.Size(104, 19)
        Me.stanedge.TabIndex = 454
        Me.stanedge.Text = "0"
        Me.stanedge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel23
        '
        Me.DoubleBufferedTableLayoutPanel23.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DoubleBufferedTableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DoubleBufferedTableLayoutPanel23.Controls.Add(Me.Label14, 2, 0)
        Me.DoubleBufferedTableLayoutPanel23.Controls.Add(Me.Label35, 0, 0)
        Me.DoubleBufferedTableLayoutPanel23.Controls.Add(Me.sdlabel, 3, 0)
        Me.DoubleBufferedTableLayoutPanel23.Controls.Add(Me.eloseseq, 1, 0)
        Me.DoubleBufferedTableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel23.Location = New System.Drawing.Point(1, 61)
        Me.DoubleBufferedTableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel23.Name = "DoubleBufferedTableLayoutPanel23"
        Me.DoubleBufferedTableLayoutPanel23.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel23.Size = New System.Drawing.Size(208, 19)
        Me.DoubleBufferedTableLayoutPanel23.TabIndex = 2
        '
        'sdlabel
        '
        Me.sdlabel.AutoSize = True
        Me.sdlabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sdlabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sdlabel.Location = New System.Drawing.Point(165, 0)
        Me.sdlabel.Margin = New System.Windows.Forms.Padding(0)
        Me.sdlabel.Name = "sdlabel"
        Me.sdlabel.Size = New System.Drawing.Size(43, 19)
        Me.sdlabel.TabIndex = 459
        Me.sdlabel.Text = "0"
        Me.sdlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'eloseseq
        '
        Me.eloseseq.AutoSize = True
        Me.eloseseq.BackColor = System.Drawing.Color.Transparent
        Me.eloseseq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eloseseq.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eloseseq.Location = New System.Drawing.Point(62, 0)
        Me.eloseseq.Margin = New System.Windows.Forms.Padding(0)
        Me.eloseseq.Name = "eloseseq"
        Me.eloseseq.Size = New System.Drawing.Size(41, 19)
        Me.eloseseq.TabIndex = 452
        Me.eloseseq.Text = "0"
        Me.eloseseq.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel22
        '
        Me.DoubleBufferedTableLayoutPanel22.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DoubleBufferedTableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DoubleBufferedTableLayoutPanel22.Controls.Add(Me.Label30, 0, 0)
        Me.DoubleBufferedTableLayoutPanel22.Controls.Add(Me.aveodds, 1, 0)
        Me.DoubleBufferedTableLayoutPanel22.Controls.Add(Me.Label33, 2, 0)
        Me.DoubleBufferedTableLayoutPanel22.Controls.Add(Me.avewinodds, 3, 0)
        Me.DoubleBufferedTableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel22.Location = New System.Drawing.Point(1, 41)
        Me.DoubleBufferedTableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel22.Name = "DoubleBufferedTableLayoutPanel22"
        Me.DoubleBufferedTableLayoutPanel22.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel22.Size = New System.Drawing.Size(208, 19)
        Me.DoubleBufferedTableLayoutPanel22.TabIndex = 2
        '
        'aveodds
        '
        Me.aveodds.AutoSize = True
        Me.aveodds.BackColor = System.Drawing.Color.Transparent
        Me.aveodds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aveodds.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aveodds.ForeColor = System.Drawing.Color.Black
        Me.aveodds.Location = New System.Drawing.Point(62, 0)
        Me.aveodds.Margin = New System.Windows.Forms.Padding(0)
        Me.aveodds.Name = "aveodds"
        Me.aveodds.Size = New System.Drawing.Size(41, 19)
        Me.aveodds.TabIndex = 450
        Me.aveodds.Text = "0"
        Me.aveodds.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'avewinodds
        '
        Me.avewinodds.AutoSize = True
        Me.avewinodds.BackColor = System.Drawing.Color.Transparent
        Me.avewinodds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.avewinodds.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.avewinodds.Location = New System.Drawing.Point(165, 0)
        Me.avewinodds.Margin = New System.Windows.Forms.Padding(0)
        Me.avewinodds.Name = "avewinodds"
        Me.avewinodds.Size = New System.Drawing.Size(43, 19)
        Me.avewinodds.TabIndex = 451
        Me.avewinodds.Text = "0"
        Me.avewinodds.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel20
        '
        Me.DoubleBufferedTableLayoutPanel20.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel20.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DoubleBufferedTableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DoubleBufferedTableLayoutPanel20.Controls.Add(Me.Label17, 0, 0)
        Me.DoubleBufferedTableLayoutPanel20.Controls.Add(Me.Strike2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel20.Controls.Add(Me.Label36, 2, 0)
        Me.DoubleBufferedTableLayoutPanel20.Controls.Add(Me.reqstrike, 3, 0)
        Me.DoubleBufferedTableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel20.Location = New System.Drawing.Point(1, 21)
        Me.DoubleBufferedTableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel20.Name = "DoubleBufferedTableLayoutPanel20"
        Me.DoubleBufferedTableLayoutPanel20.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel20.Size = New System.Drawing.Size(208, 19)
        Me.DoubleBufferedTableLayoutPanel20.TabIndex = 2
        '
        'Strike2
        '
        Me.Strike2.AutoSize = True
        Me.Strike2.BackColor = System.Drawing.Color.Transparent
        Me.Strike2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Strike2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Strike2.Location = New System.Drawing.Point(62, 0)
        Me.Strike2.Margin = New System.Windows.Forms.Padding(0)
        Me.Strike2.Name = "Strike2"
        Me.Strike2.Size = New System.Drawing.Size(41, 19)
        Me.Strike2.TabIndex = 434
        Me.Strike2.Text = "0"
        Me.Strike2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'reqstrike
        '
        Me.reqstrike.AutoSize = True
        Me.reqstrike.BackColor = System.Drawing.Color.Transparent
        Me.reqstrike.Dock = System.Windows.Forms.DockStyle.Fill
        Me.reqstrike.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reqstrike.Location = New System.Drawing.Point(165, 0)
        Me.reqstrike.Margin = New System.Windows.Forms.Padding(0)
        Me.reqstrike.Name = "reqstrike"
        Me.reqstrike.Size = New System.Drawing.Size(43, 19)
        Me.reqstrike.TabIndex = 453
        Me.reqstrike.Text = "0"
        Me.reqstrike.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel19
        '
        Me.DoubleBufferedTableLayoutPanel19.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DoubleBufferedTableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.Label15, 0, 0)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.TotalBets2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.Label18, 2, 0)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.wintotal2, 3, 0)
        Me.DoubleBufferedTableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel19.Location = New System.Drawing.Point(1, 1)
        Me.DoubleBufferedTableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel19.Name = "DoubleBufferedTableLayoutPanel19"
        Me.DoubleBufferedTableLayoutPanel19.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel19.Size = New System.Drawing.Size(208, 19)
        Me.DoubleBufferedTableLayoutPanel19.TabIndex = 2
        '
        'TotalBets2
        '
        Me.TotalBets2.AutoSize = True
        Me.TotalBets2.BackColor = System.Drawing.Color.Transparent
        Me.TotalBets2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalBets2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBets2.Location = New System.Drawing.Point(62, 0)
        Me.TotalBets2.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalBets2.Name = "TotalBets2"
        Me.TotalBets2.Size = New System.Drawing.Size(41, 19)
        Me.TotalBets2.TabIndex = 432
        Me.TotalBets2.Text = "0"
        Me.TotalBets2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wintotal2
        '
        Me.wintotal2.AutoSize = True
        Me.wintotal2.BackColor = System.Drawing.Color.Transparent
        Me.wintotal2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wintotal2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wintotal2.Location = New System.Drawing.Point(165, 0)
        Me.wintotal2.Margin = New System.Windows.Forms.Padding(0)
        Me.wintotal2.Name = "wintotal2"
        Me.wintotal2.Size = New System.Drawing.Size(43, 19)
        Me.wintotal2.TabIndex = 437
        Me.wintotal2.Text = "0"
        Me.wintotal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel39
        '
        Me.DoubleBufferedTableLayoutPanel39.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel39.Controls.Add(Me.Label19, 0, 0)
        Me.DoubleBufferedTableLayoutPanel39.Controls.Add(Me.curwinseq2, 0, 1)
        Me.DoubleBufferedTableLayoutPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel39.Location = New System.Drawing.Point(1, 101)
        Me.DoubleBufferedTableLayoutPanel39.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel39.Name = "DoubleBufferedTableLayoutPanel39"
        Me.DoubleBufferedTableLayoutPanel39.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel39.Size = New System.Drawing.Size(208, 25)
        Me.DoubleBufferedTableLayoutPanel39.TabIndex = 455
        '
        'curwinseq2
        '
        Me.curwinseq2.AutoSize = True
        Me.curwinseq2.BackColor = System.Drawing.Color.Transparent
        Me.curwinseq2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.curwinseq2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curwinseq2.Location = New System.Drawing.Point(0, 12)
        Me.curwinseq2.Margin = New System.Windows.Forms.Padding(0)
        Me.curwinseq2.Name = "curwinseq2"
        Me.curwinseq2.Size = New System.Drawing.Size(208, 13)
        Me.curwinseq2.TabIndex = 441
        Me.curwinseq2.Text = "0"
        Me.curwinseq2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel40
        '
        Me.DoubleBufferedTableLayoutPanel40.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel40.Controls.Add(Me.Label21, 0, 0)
        Me.DoubleBufferedTableLayoutPanel40.Controls.Add(Me.curloseseq2, 0, 1)
        Me.DoubleBufferedTableLayoutPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel40.Location = New System.Drawing.Point(1, 127)
        Me.DoubleBufferedTableLayoutPanel40.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel40.Name = "DoubleBufferedTableLayoutPanel40"
        Me.DoubleBufferedTableLayoutPanel40.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel40.Size = New System.Drawing.Size(208, 25)
        Me.DoubleBufferedTableLayoutPanel40.TabIndex = 456
        '
        'curloseseq2
        '
        Me.curloseseq2.AutoSize = True
        Me.curloseseq2.BackColor = System.Drawing.Color.Transparent
        Me.curloseseq2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.curloseseq2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curloseseq2.Location = New System.Drawing.Point(0, 12)
        Me.curloseseq2.Margin = New System.Windows.Forms.Padding(0)
        Me.curloseseq2.Name = "curloseseq2"
        Me.curloseseq2.Size = New System.Drawing.Size(208, 13)
        Me.curloseseq2.TabIndex = 440
        Me.curloseseq2.Text = "0"
        Me.curloseseq2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel41
        '
        Me.DoubleBufferedTableLayoutPanel41.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel41.Controls.Add(Me.Label23, 0, 0)
        Me.DoubleBufferedTableLayoutPanel41.Controls.Add(Me.twinseq2, 0, 1)
        Me.DoubleBufferedTableLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel41.Location = New System.Drawing.Point(1, 153)
        Me.DoubleBufferedTableLayoutPanel41.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel41.Name = "DoubleBufferedTableLayoutPanel41"
        Me.DoubleBufferedTableLayoutPanel41.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel41.Size = New System.Drawing.Size(208, 25)
        Me.DoubleBufferedTableLayoutPanel41.TabIndex = 457
        '
        'twinseq2
        '
        Me.twinseq2.AutoSize = True
        Me.twinseq2.BackColor = System.Drawing.Color.Transparent
        Me.twinseq2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.twinseq2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.twinseq2.Location = New System.Drawing.Point(0, 12)
        Me.twinseq2.Margin = New System.Windows.Forms.Padding(0)
        Me.twinseq2.Name = "twinseq2"
        Me.twinseq2.Size = New System.Drawing.Size(208, 13)
        Me.twinseq2.TabIndex = 435
        Me.twinseq2.Text = "0"
        Me.twinseq2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel42
        '
        Me.DoubleBufferedTableLayoutPanel42.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel42.Controls.Add(Me.Label16, 0, 0)
        Me.DoubleBufferedTableLayoutPanel42.Controls.Add(Me.tloseseq2, 0, 1)
        Me.DoubleBufferedTableLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel42.Location = New System.Drawing.Point(1, 179)
        Me.DoubleBufferedTableLayoutPanel42.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel42.Name = "DoubleBufferedTableLayoutPanel42"
        Me.DoubleBufferedTableLayoutPanel42.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel42.Size = New System.Drawing.Size(208, 32)
        Me.DoubleBufferedTableLayoutPanel42.TabIndex = 458
        '
        'tloseseq2
        '
        Me.tloseseq2.AutoSize = True
        Me.tloseseq2.BackColor = System.Drawing.Color.Transparent
        Me.tloseseq2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tloseseq2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tloseseq2.Location = New System.Drawing.Point(0, 16)
        Me.tloseseq2.Margin = New System.Windows.Forms.Padding(0)
        Me.tloseseq2.Name = "tloseseq2"
        Me.tloseseq2.Size = New System.Drawing.Size(208, 16)
        Me.tloseseq2.TabIndex = 436
        Me.tloseseq2.Text = "0"
        Me.tloseseq2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupPanel11
        '
        Me.GroupPanel11.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel11.Controls.Add(Me.DoubleBufferedTableLayoutPanel26)
        Me.GroupPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel11.Location = New System.Drawing.Point(3, 242)
        Me.GroupPanel11.Name = "GroupPanel11"
        Me.GroupPanel11.Size = New System.Drawing.Size(214, 96)
        Me.GroupPanel11.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel11.Style.BackColorGradientAngle = 90
        Me.GroupPanel11.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel11.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderBottomWidth = 1
        Me.GroupPanel11.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel11.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderLeftWidth = 1
        Me.GroupPanel11.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderRightWidth = 1
        Me.GroupPanel11.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderTopWidth = 1
        Me.GroupPanel11.Style.CornerDiameter = 4
        Me.GroupPanel11.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel11.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel11.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel11.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel11.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel11.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel11.TabIndex = 1
        Me.GroupPanel11.Text = "Selected Staking Plan Graph"
        '
        'DoubleBufferedTableLayoutPanel26
        '
        Me.DoubleBufferedTableLayoutPanel26.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel26.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel26.Controls.Add(Me.NewPanelEx11, 0, 1)
        Me.DoubleBufferedTableLayoutPanel26.Controls.Add(Me.Panel1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel26.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel26.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel26.Name = "DoubleBufferedTableLayoutPanel26"
        Me.DoubleBufferedTableLayoutPanel26.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.DoubleBufferedTableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel26.Size = New System.Drawing.Size(208, 73)
        Me.DoubleBufferedTableLayoutPanel26.TabIndex = 1
        '
        'NewPanelEx11
        '
        Me.NewPanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.NewPanelEx11.Controls.Add(Me.DoubleBufferedTableLayoutPanel30)
        Me.NewPanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx11.Location = New System.Drawing.Point(0, 58)
        Me.NewPanelEx11.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx11.Name = "NewPanelEx11"
        Me.NewPanelEx11.Size = New System.Drawing.Size(208, 15)
        Me.NewPanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx11.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NewPanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx11.Style.GradientAngle = 90
        Me.NewPanelEx11.TabIndex = 3
        '
        'DoubleBufferedTableLayoutPanel30
        '
        Me.DoubleBufferedTableLayoutPanel30.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel30.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.DoubleBufferedTableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel30.Controls.Add(Me.bankruptno, 2, 0)
        Me.DoubleBufferedTableLayoutPanel30.Controls.Add(Me.bankrupt, 0, 0)
        Me.DoubleBufferedTableLayoutPanel30.Controls.Add(Me.Label2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel30.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel30.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel30.Name = "DoubleBufferedTableLayoutPanel30"
        Me.DoubleBufferedTableLayoutPanel30.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel30.Size = New System.Drawing.Size(208, 15)
        Me.DoubleBufferedTableLayoutPanel30.TabIndex = 0
        '
        'bankruptno
        '
        Me.bankruptno.AutoSize = True
        Me.bankruptno.BackColor = System.Drawing.Color.White
        Me.bankruptno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bankruptno.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bankruptno.Location = New System.Drawing.Point(160, 1)
        Me.bankruptno.Margin = New System.Windows.Forms.Padding(0)
        Me.bankruptno.Name = "bankruptno"
        Me.bankruptno.Size = New System.Drawing.Size(47, 13)
        Me.bankruptno.TabIndex = 3
        Me.bankruptno.Text = "N/A"
        Me.bankruptno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bankrupt
        '
        Me.bankrupt.AutoSize = True
        Me.bankrupt.BackColor = System.Drawing.Color.White
        Me.bankrupt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bankrupt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bankrupt.Location = New System.Drawing.Point(1, 1)
        Me.bankrupt.Margin = New System.Windows.Forms.Padding(0)
        Me.bankrupt.Name = "bankrupt"
        Me.bankrupt.Size = New System.Drawing.Size(110, 13)
        Me.bankrupt.TabIndex = 4
        Me.bankrupt.Text = "Bankrupt = NO"
        Me.bankrupt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(112, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Bet"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonX7)
        Me.Panel1.Controls.Add(Me.zg2)

    End Sub

End Class
