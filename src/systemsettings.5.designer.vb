Partial Class systemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(systemsettings))
        '
        'Label71
        '
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(153, 21)
        Me.Label71.TabIndex = 3
        Me.Label71.Text = "% of Bank to = 1 Point"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'llp28link
        '
        Me.llp28link.AutoSize = True
        Me.llp28link.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.llp28link, 2)
        Me.llp28link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.llp28link.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llp28link.ForeColor = System.Drawing.Color.Black
        Me.llp28link.Location = New System.Drawing.Point(1, 66)
        Me.llp28link.Margin = New System.Windows.Forms.Padding(0)
        Me.llp28link.Name = "llp28link"
        Me.llp28link.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.llp28link.Size = New System.Drawing.Size(256, 23)
        Me.llp28link.TabIndex = 5
        Me.llp28link.Text = "Link Points Value to Cumulative Bank "
        Me.llp28link.UseVisualStyleBackColor = False
        '
        'NewPanel9
        '
        Me.NewPanel9.Controls.Add(Me.DoubleBufferedTableLayoutPanel11)
        Me.NewPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel9.Location = New System.Drawing.Point(3, 3)
        Me.NewPanel9.Name = "NewPanel9"
        Me.NewPanel9.Size = New System.Drawing.Size(258, 526)
        Me.NewPanel9.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel11
        '
        Me.DoubleBufferedTableLayoutPanel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel11.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.[Percent], 40.0!))
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.ht4l, 0, 18)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.ht3l, 1, 17)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label156, 0, 17)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.ht2l, 1, 16)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.ht1l, 1, 15)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label155, 0, 16)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label167, 0, 15)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.NewPanelEx22, 0, 14)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.NewPanelEx12, 0, 0)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.booklink, 0, 13)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label54, 0, 12)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label34, 0, 2)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.book2, 1, 12)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label35, 0, 3)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label53, 0, 11)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label36, 0, 4)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label39, 0, 9)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.book1, 1, 11)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.lretire3, 1, 9)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.labstoploss, 1, 4)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label38, 0, 8)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.reverselabouchere, 0, 5)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label37, 0, 7)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.lretire1, 1, 7)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.lretire2, 1, 8)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label23, 0, 1)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.labstartbankl, 1, 1)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.labolow, 1, 2)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.labohigh, 1, 3)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.NewPanelEx13, 0, 6)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.NewPanelEx14, 0, 10)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Panel3, 0, 21)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label28, 0, 19)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.Label29, 0, 20)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.phantomodds, 1, 20)
        Me.DoubleBufferedTableLayoutPanel11.Controls.Add(Me.phantomno, 1, 19)
        Me.DoubleBufferedTableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel11.Margin = New System.Windows.Forms.Padding(1)
        Me.DoubleBufferedTableLayoutPanel11.Name = "DoubleBufferedTableLayoutPanel11"
        Me.DoubleBufferedTableLayoutPanel11.RowCount = 22
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 21.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 21.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 20.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 21.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 21.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 21.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 20.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 21.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 21.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 27.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 20.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 35.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 26.0!))
        Me.DoubleBufferedTableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel11.Size = New System.Drawing.Size(258, 526)
        Me.DoubleBufferedTableLayoutPanel11.TabIndex = 0
        '
        'ht4l
        '
        Me.ht4l.AutoSize = True
        Me.ht4l.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel11.SetColumnSpan(Me.ht4l, 2)
        Me.ht4l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ht4l.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ht4l.Location = New System.Drawing.Point(1, 406)
        Me.ht4l.Margin = New System.Windows.Forms.Padding(0)
        Me.ht4l.Name = "ht4l"
        Me.ht4l.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ht4l.Size = New System.Drawing.Size(256, 20)
        Me.ht4l.TabIndex = 30
        Me.ht4l.Text = "Link Initial Stake to Cumulative Total"
        Me.ht4l.UseVisualStyleBackColor = False
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.White
        Me.Label156.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(1, 378)
        Me.Label156.Margin = New System.Windows.Forms.Padding(0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(153, 27)
        Me.Label156.TabIndex = 28
        Me.Label156.Text = "Losing Run Reset"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.White
        Me.Label155.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Location = New System.Drawing.Point(1, 356)
        Me.Label155.Margin = New System.Windows.Forms.Padding(0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(153, 21)
        Me.Label155.TabIndex = 26
        Me.Label155.Text = "Initial Percent to Bet"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.White
        Me.Label167.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(1, 334)
        Me.Label167.Margin = New System.Windows.Forms.Padding(0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(153, 21)
        Me.Label167.TabIndex = 24
        Me.Label167.Text = "Start Bank "
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NewPanelEx22
        '
        Me.NewPanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx22.ColorSchemeStyle = CType(1, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.DoubleBufferedTableLayoutPanel11.SetColumnSpan(Me.NewPanelEx22, 2)
        Me.NewPanelEx22.Controls.Add(Me.LabelX15)
        Me.NewPanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx22.Location = New System.Drawing.Point(1, 313)
        Me.NewPanelEx22.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx22.Name = "NewPanelEx22"
        Me.NewPanelEx22.Size = New System.Drawing.Size(256, 20)
        Me.NewPanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx22.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx22.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx22.Style.GradientAngle = 90
        Me.NewPanelEx22.TabIndex = 23
        Me.NewPanelEx22.Text = "Bookies Bank V2 Settings"
        '
        'LabelX15
        '
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX15.Image = CType(resources.GetObject("LabelX15.Image"), System.Drawing.Image)
        Me.LabelX15.Location = New System.Drawing.Point(236, 0)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(20, 20)
        Me.LabelX15.TabIndex = 1
        '
        'NewPanelEx12
        '
        Me.NewPanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx12.ColorSchemeStyle = CType(1, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.DoubleBufferedTableLayoutPanel11.SetColumnSpan(Me.NewPanelEx12, 2)
        Me.NewPanelEx12.Controls.Add(Me.LabelX12)
        Me.NewPanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx12.Location = New System.Drawing.Point(1, 1)
        Me.NewPanelEx12.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx12.Name = "NewPanelEx12"
        Me.NewPanelEx12.Size = New System.Drawing.Size(256, 20)
        Me.NewPanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx12.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx12.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx12.Style.GradientAngle = 90
        Me.NewPanelEx12.TabIndex = 0
        Me.NewPanelEx12.Text = "Labouchere Settings"
        '
        'LabelX12
        '
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX12.Image = CType(resources.GetObject("LabelX12.Image"), System.Drawing.Image)
        Me.LabelX12.Location = New System.Drawing.Point(236, 0)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(20, 20)
        Me.LabelX12.TabIndex = 1
        '
        'booklink
        '
        Me.booklink.AutoSize = True
        Me.booklink.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel11.SetColumnSpan(Me.booklink, 2)
        Me.booklink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.booklink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.booklink.ForeColor = System.Drawing.Color.Black
        Me.booklink.Location = New System.Drawing.Point(1, 291)
        Me.booklink.Margin = New System.Windows.Forms.Padding(0)
        Me.booklink.Name = "booklink"
        Me.booklink.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.booklink.Size = New System.Drawing.Size(256, 21)
        Me.booklink.TabIndex = 22
        Me.booklink.Text = "Link Initial Stake to Cumulative Total "
        Me.booklink.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(1, 269)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(153, 21)
        Me.Label54.TabIndex = 20
        Me.Label54.Text = "Percent % to Bet "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(1, 44)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(153, 25)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Lowest Unit "
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(1, 70)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(153, 25)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "Highest Unit "
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(1, 247)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(153, 21)
        Me.Label53.TabIndex = 18
        Me.Label53.Text = "Start Bank"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(1, 96)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(153, 21)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "Max Units To Bet "
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(1, 204)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(153, 21)
        Me.Label39.TabIndex = 15
        Me.Label39.Text = "% of Bank to Bet "
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(1, 182)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(153, 21)
        Me.Label38.TabIndex = 13
        Me.Label38.Text = "Start Bank"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'reverselabouchere
        '
        Me.reverselabouchere.AutoSize = True
        Me.reverselabouchere.BackColor = System.Drawing.Color.Silver
        Me.DoubleBufferedTableLayoutPanel11.SetColumnSpan(Me.reverselabouchere, 2)
        Me.reverselabouchere.Dock = System.Windows.Forms.DockStyle.Fill
        Me.reverselabouchere.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reverselabouchere.ForeColor = System.Drawing.Color.Blue
        Me.reverselabouchere.Location = New System.Drawing.Point(1, 118)
        Me.reverselabouchere.Margin = New System.Windows.Forms.Padding(0)
        Me.reverselabouchere.Name = "reverselabouchere"
        Me.reverselabouchere.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.reverselabouchere.Size = New System.Drawing.Size(256, 20)
        Me.reverselabouchere.TabIndex = 9
        Me.reverselabouchere.Text = "Use Reverse Labouchere "
        Me.reverselabouchere.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.reverselabouchere.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(1, 160)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(153, 21)
        Me.Label37.TabIndex = 11
        Me.Label37.Text = "Ave. Winning Odds "
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(1, 22)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(153, 21)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Start Bank "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NewPanelEx13
        '
        Me.NewPanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx13.ColorSchemeStyle = CType(1, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.DoubleBufferedTableLayoutPanel11.SetColumnSpan(Me.NewPanelEx13, 2)
        Me.NewPanelEx13.Controls.Add(Me.LabelX13)
        Me.NewPanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx13.Location = New System.Drawing.Point(1, 139)
        Me.NewPanelEx13.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx13.Name = "NewPanelEx13"
        Me.NewPanelEx13.Size = New System.Drawing.Size(256, 20)
        Me.NewPanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx13.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx13.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx13.Style.GradientAngle = 90
        Me.NewPanelEx13.TabIndex = 10
        Me.NewPanelEx13.Text = "Retirement Settings"
        '
        'LabelX13
        '
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX13.Image = CType(resources.GetObject("LabelX13.Image"), System.Drawing.Image)
        Me.LabelX13.Location = New System.Drawing.Point(236, 0)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(20, 20)
        Me.LabelX13.TabIndex = 1
        '
        'NewPanelEx14
        '
        Me.NewPanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx14.ColorSchemeStyle = CType(1, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.DoubleBufferedTableLayoutPanel11.SetColumnSpan(Me.NewPanelEx14, 2)
        Me.NewPanelEx14.Controls.Add(Me.LabelX14)
        Me.NewPanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx14.Location = New System.Drawing.Point(1, 226)
        Me.NewPanelEx14.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx14.Name = "NewPanelEx14"
        Me.NewPanelEx14.Size = New System.Drawing.Size(256, 20)
        Me.NewPanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx14.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx14.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx14.Style.GradientAngle = 90
        Me.NewPanelEx14.TabIndex = 17
        Me.NewPanelEx14.Text = "Bookies Bank Settings"
        '
        'LabelX14
        '
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX14.Image = CType(resources.GetObject("LabelX14.Image"), System.Drawing.Image)
        Me.LabelX14.Location = New System.Drawing.Point(236, 0)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(20, 20)
        Me.LabelX14.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel11.SetColumnSpan(Me.Panel3, 2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 490)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(256, 35)
        Me.Panel3.TabIndex = 349
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(1, 427)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(153, 35)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "Number of Phantom Bets after a Winning Bet " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(1, 463)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(153, 26)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = "Phantom Bet Odds "
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Back Staking Plans - Page 2"
        '
        'DoubleBufferedTableLayoutPanel19
        '
        Me.DoubleBufferedTableLayoutPanel19.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.DoubleBufferedTableLayoutPanel20, 0, 1)
        Me.DoubleBufferedTableLayoutPanel19.Controls.Add(Me.SuperTabControl1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel19.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel19.Name = "DoubleBufferedTableLayoutPanel19"
        Me.DoubleBufferedTableLayoutPanel19.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel19.Size = New System.Drawing.Size(794, 572)
        Me.DoubleBufferedTableLayoutPanel19.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel20
        '
        Me.DoubleBufferedTableLayoutPanel20.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel20.Controls.Add(Me.ButtonX1, 2, 0)
        Me.DoubleBufferedTableLayoutPanel20.Controls.Add(Me.ButtonX3, 3, 0)
        Me.DoubleBufferedTableLayoutPanel20.Controls.Add(Me.ButtonX2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel20.Location = New System.Drawing.Point(0, 532)
        Me.DoubleBufferedTableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel20.Name = "DoubleBufferedTableLayoutPanel20"
        Me.DoubleBufferedTableLayoutPanel20.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel20.Size = New System.Drawing.Size(794, 40)
        Me.DoubleBufferedTableLayoutPanel20.TabIndex = 0
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(399, 3)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(192, 34)
        Me.ButtonX1.TabIndex = 2
        Me.ButtonX1.TabStop = False
        Me.ButtonX1.Text = "Save Changes"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.Location = New System.Drawing.Point(597, 3)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(194, 34)
        Me.ButtonX3.TabIndex = 3
        Me.ButtonX3.TabStop = False
        Me.ButtonX3.Text = "Cancel "
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(3, 3)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(192, 34)
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.TabStop = False
        Me.ButtonX2.Text = "Reset Settings"
        '
        'SuperTabControl1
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
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(794, 532)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabIndex = 0
        Me.SuperTabControl1.TabLayoutType = CType(1, DevComponents.DotNetBar.eSuperTabLayoutType)
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3})
        Me.SuperTabControl1.TabStyle = CType(1, DevComponents.DotNetBar.eSuperTabStyle)
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(794, 504)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.[Percent], 26.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanel4, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanel3, 1, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanel2, 2, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanel21, 3, 0)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(794, 504)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 49
        '
        'NewPanel4
        '
        Me.NewPanel4.Controls.Add(Me.DoubleBufferedTableLayoutPanel18)
        Me.NewPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel4.Location = New System.Drawing.Point(3, 3)
        Me.NewPanel4.Name = "NewPanel4"
        Me.NewPanel4.Size = New System.Drawing.Size(216, 498)
        Me.NewPanel4.TabIndex = 49
        '
        'DoubleBufferedTableLayoutPanel18
        '
        Me.DoubleBufferedTableLayoutPanel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel18.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.DoubleBufferedTableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.[Percent], 30.0!))
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.NewPanelEx5, 0, 4)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.NewPanelEx2, 0, 10)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.NewPanelEx1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.l1326per, 0, 12)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.l1326start, 0, 11)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.onethreeratchet, 0, 13)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.onethreestart, 1, 11)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.onethreeper, 1, 12)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.Label89, 0, 1)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.Label90, 0, 2)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.Label91, 0, 3)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.perman, 0, 9)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.ratchet, 0, 7)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.lpercentagestart, 1, 6)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.Label12, 0, 6)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.percentagetobet, 1, 5)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.Label11, 0, 5)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.leveladvstart, 1, 1)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.leveladvper, 1, 2)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.leveladvx, 1, 3)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.pwd, 0, 8)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.NewPanel26, 0, 15)
        Me.DoubleBufferedTableLayoutPanel18.Controls.Add(Me.onethreelastbet, 0, 14)
        Me.DoubleBufferedTableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleBufferedTableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel18.Name = "DoubleBufferedTableLayoutPanel18"
        Me.DoubleBufferedTableLayoutPanel18.RowCount = 16
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.[Absolute], 65.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel18.Size = New System.Drawing.Size(216, 498)
        Me.DoubleBufferedTableLayoutPanel18.TabIndex = 47
        '
        'NewPanelEx5
        '
        Me.NewPanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx5.ColorSchemeStyle = CType(1, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.DoubleBufferedTableLayoutPanel18.SetColumnSpan(Me.NewPanelEx5, 2)
        Me.NewPanelEx5.Controls.Add(Me.LabelX2)
        Me.NewPanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx5.Location = New System.Drawing.Point(1, 92)
        Me.NewPanelEx5.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx5.Name = "NewPanelEx5"
        Me.NewPanelEx5.Size = New System.Drawing.Size(214, 20)
        Me.NewPanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx5.Style.GradientAngle = 90
        Me.NewPanelEx5.TabIndex = 340
        Me.NewPanelEx5.Text = "Percentage Settings"
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX2.Image = CType(resources.GetObject("LabelX2.Image"), System.Drawing.Image)
        Me.LabelX2.Location = New System.Drawing.Point(194, 0)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(20, 20)
        Me.LabelX2.TabIndex = 1
        '
        'NewPanelEx2
        '
        Me.NewPanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx2.ColorSchemeStyle = CType(1, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.DoubleBufferedTableLayoutPanel18.SetColumnSpan(Me.NewPanelEx2, 2)
        Me.NewPanelEx2.Controls.Add(Me.LabelX3)
        Me.NewPanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx2.Location = New System.Drawing.Point(1, 280)
    End Sub
End Class
