Partial Class systemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(systemsettings))
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(4, 87)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 20)
        Me.Label15.TabIndex = 333
        Me.Label15.Text = "Divisor"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(4, 87)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(121, 20)
        Me.Label33.TabIndex = 333
        Me.Label33.Text = "Divisor"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripButton2.Text = "Reset All Settings To Default"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripButton4.Text = "Save New Settings"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripButton3.Text = "Go Back Without Saving Changes"
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'onethreestart
        '
        Me.onethreestart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.onethreestart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onethreestart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.onethreestart, True)
        Me.onethreestart.Location = New System.Drawing.Point(154, 304)
        Me.onethreestart.Name = "onethreestart"
        Me.onethreestart.Size = New System.Drawing.Size(58, 15)
        Me.onethreestart.TabIndex = 8
        '
        'onethreeper
        '
        Me.onethreeper.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.onethreeper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onethreeper.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.onethreeper, True)
        Me.onethreeper.Location = New System.Drawing.Point(154, 326)
        Me.onethreeper.Name = "onethreeper"
        Me.onethreeper.Size = New System.Drawing.Size(58, 15)
        Me.onethreeper.TabIndex = 9
        '
        'lpercentagestart
        '
        Me.lpercentagestart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lpercentagestart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lpercentagestart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lpercentagestart, True)
        Me.lpercentagestart.Location = New System.Drawing.Point(154, 138)
        Me.lpercentagestart.Name = "lpercentagestart"
        Me.lpercentagestart.Size = New System.Drawing.Size(58, 15)
        Me.lpercentagestart.TabIndex = 4
        '
        'percentagetobet
        '
        Me.percentagetobet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.percentagetobet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.percentagetobet.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.percentagetobet, True)
        Me.percentagetobet.Location = New System.Drawing.Point(154, 116)
        Me.percentagetobet.Name = "percentagetobet"
        Me.percentagetobet.Size = New System.Drawing.Size(58, 15)
        Me.percentagetobet.TabIndex = 3
        '
        'leveladvstart
        '
        Me.leveladvstart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.leveladvstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leveladvstart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.leveladvstart, True)
        Me.leveladvstart.Location = New System.Drawing.Point(154, 25)
        Me.leveladvstart.Name = "leveladvstart"
        Me.leveladvstart.Size = New System.Drawing.Size(58, 15)
        Me.leveladvstart.TabIndex = 0
        '
        'leveladvper
        '
        Me.leveladvper.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.leveladvper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leveladvper.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.leveladvper, True)
        Me.leveladvper.Location = New System.Drawing.Point(154, 47)
        Me.leveladvper.Name = "leveladvper"
        Me.leveladvper.Size = New System.Drawing.Size(58, 15)
        Me.leveladvper.TabIndex = 1
        '
        'leveladvx
        '
        Me.leveladvx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.leveladvx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leveladvx.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.leveladvx, True)
        Me.leveladvx.Location = New System.Drawing.Point(152, 67)
        Me.leveladvx.Margin = New System.Windows.Forms.Padding(1)
        Me.leveladvx.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.leveladvx.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.leveladvx.Name = "leveladvx"
        Me.leveladvx.Size = New System.Drawing.Size(62, 22)
        Me.leveladvx.TabIndex = 2
        Me.leveladvx.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'dalembertreset
        '
        Me.dalembertreset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dalembertreset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dalembertreset.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.dalembertreset, True)
        Me.dalembertreset.Location = New System.Drawing.Point(130, 182)
        Me.dalembertreset.Margin = New System.Windows.Forms.Padding(1)
        Me.dalembertreset.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.dalembertreset.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.dalembertreset.Name = "dalembertreset"
        Me.dalembertreset.Size = New System.Drawing.Size(84, 22)
        Me.dalembertreset.TabIndex = 19
        Me.dalembertreset.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'dalembertpercent
        '
        Me.dalembertpercent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dalembertpercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dalembertpercent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.dalembertpercent, True)
        Me.dalembertpercent.Location = New System.Drawing.Point(131, 163)
        Me.dalembertpercent.Margin = New System.Windows.Forms.Padding(2)
        Me.dalembertpercent.Name = "dalembertpercent"
        Me.dalembertpercent.Size = New System.Drawing.Size(82, 15)
        Me.dalembertpercent.TabIndex = 18
        '
        'dalembertstart
        '
        Me.dalembertstart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dalembertstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dalembertstart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.dalembertstart, True)
        Me.dalembertstart.Location = New System.Drawing.Point(131, 143)
        Me.dalembertstart.Margin = New System.Windows.Forms.Padding(2)
        Me.dalembertstart.Name = "dalembertstart"
        Me.dalembertstart.Size = New System.Drawing.Size(82, 15)
        Me.dalembertstart.TabIndex = 17
        '
        'tparlaystart
        '
        Me.tparlaystart.BackColor = System.Drawing.Color.White
        Me.tparlaystart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tparlaystart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tparlaystart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.tparlaystart, True)
        Me.tparlaystart.Location = New System.Drawing.Point(131, 249)
        Me.tparlaystart.Margin = New System.Windows.Forms.Padding(2)
        Me.tparlaystart.Name = "tparlaystart"
        Me.tparlaystart.Size = New System.Drawing.Size(82, 15)
        Me.tparlaystart.TabIndex = 20
        '
        'tparlayreset
        '
        Me.tparlayreset.BackColor = System.Drawing.Color.White
        Me.tparlayreset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tparlayreset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tparlayreset.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.tparlayreset, True)
        Me.tparlayreset.Location = New System.Drawing.Point(131, 289)
        Me.tparlayreset.Margin = New System.Windows.Forms.Padding(2)
        Me.tparlayreset.Name = "tparlayreset"
        Me.tparlayreset.Size = New System.Drawing.Size(82, 15)
        Me.tparlayreset.TabIndex = 22
        '
        'tparlaypercent
        '
        Me.tparlaypercent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tparlaypercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tparlaypercent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.tparlaypercent, True)
        Me.tparlaypercent.Location = New System.Drawing.Point(131, 269)
        Me.tparlaypercent.Margin = New System.Windows.Forms.Padding(2)
        Me.tparlaypercent.Name = "tparlaypercent"
        Me.tparlaypercent.Size = New System.Drawing.Size(82, 15)
        Me.tparlaypercent.TabIndex = 21
        '
        'prostartbank
        '
        Me.prostartbank.BackColor = System.Drawing.Color.White
        Me.prostartbank.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.prostartbank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prostartbank.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.prostartbank, True)
        Me.prostartbank.Location = New System.Drawing.Point(131, 349)
        Me.prostartbank.Margin = New System.Windows.Forms.Padding(2)
        Me.prostartbank.Name = "prostartbank"
        Me.prostartbank.Size = New System.Drawing.Size(82, 15)
        Me.prostartbank.TabIndex = 24
        '
        'propercenttobet
        '
        Me.propercenttobet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.propercenttobet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.propercenttobet.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.propercenttobet, True)
        Me.propercenttobet.Location = New System.Drawing.Point(131, 369)
        Me.propercenttobet.Margin = New System.Windows.Forms.Padding(2)
        Me.propercenttobet.Name = "propercenttobet"
        Me.propercenttobet.Size = New System.Drawing.Size(82, 15)
        Me.propercenttobet.TabIndex = 25
        '
        'lprodivisor
        '
        Me.lprodivisor.BackColor = System.Drawing.Color.White
        Me.lprodivisor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lprodivisor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lprodivisor.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lprodivisor, True)
        Me.lprodivisor.Location = New System.Drawing.Point(131, 389)
        Me.lprodivisor.Margin = New System.Windows.Forms.Padding(2)
        Me.lprodivisor.Name = "lprodivisor"
        Me.lprodivisor.Size = New System.Drawing.Size(82, 15)
        Me.lprodivisor.TabIndex = 26
        '
        'fibperl
        '
        Me.fibperl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fibperl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fibperl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.fibperl, True)
        Me.fibperl.Location = New System.Drawing.Point(131, 43)
        Me.fibperl.Margin = New System.Windows.Forms.Padding(2)
        Me.fibperl.Name = "fibperl"
        Me.fibperl.Size = New System.Drawing.Size(82, 15)
        Me.fibperl.TabIndex = 12
        '
        'fibstartl
        '
        Me.fibstartl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fibstartl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fibstartl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.fibstartl, True)
        Me.fibstartl.Location = New System.Drawing.Point(131, 23)
        Me.fibstartl.Margin = New System.Windows.Forms.Padding(2)
        Me.fibstartl.Name = "fibstartl"
        Me.fibstartl.Size = New System.Drawing.Size(82, 15)
        Me.fibstartl.TabIndex = 11
        '
        'prostoplossvalue
        '
        Me.prostoplossvalue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prostoplossvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prostoplossvalue.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.prostoplossvalue, True)
        Me.prostoplossvalue.Location = New System.Drawing.Point(130, 408)
        Me.prostoplossvalue.Margin = New System.Windows.Forms.Padding(1)
        Me.prostoplossvalue.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.prostoplossvalue.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.prostoplossvalue.Name = "prostoplossvalue"
        Me.prostoplossvalue.Size = New System.Drawing.Size(84, 22)
        Me.prostoplossvalue.TabIndex = 27
        Me.prostoplossvalue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        's13
        '
        Me.s13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s13.DecimalPlaces = 1
        Me.s13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s13.Enabled = False
        Me.Highlighter1.SetHighlightOnFocus(Me.s13, True)
        Me.s13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s13.Location = New System.Drawing.Point(30, 400)
        Me.s13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s13.Name = "s13"
        Me.s13.Size = New System.Drawing.Size(49, 22)
        Me.s13.TabIndex = 55
        Me.s13.Value = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'lsecmaxstake
        '
        Me.lsecmaxstake.BackColor = System.Drawing.Color.White
        Me.lsecmaxstake.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lsecmaxstake.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsecmaxstake.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lsecmaxstake, True)
        Me.lsecmaxstake.Location = New System.Drawing.Point(86, 429)
        Me.lsecmaxstake.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.lsecmaxstake.Name = "lsecmaxstake"
        Me.lsecmaxstake.Size = New System.Drawing.Size(46, 16)
        Me.lsecmaxstake.TabIndex = 57
        '
        's12
        '
        Me.s12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s12.DecimalPlaces = 1
        Me.s12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s12, True)
        Me.s12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s12.Location = New System.Drawing.Point(30, 373)
        Me.s12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s12.Name = "s12"
        Me.s12.Size = New System.Drawing.Size(49, 22)
        Me.s12.TabIndex = 53
        Me.s12.Value = New Decimal(New Integer() {13, 0, 0, 0})
        '
        's11
        '
        Me.s11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s11.DecimalPlaces = 1
        Me.s11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s11, True)
        Me.s11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s11.Location = New System.Drawing.Point(30, 346)
        Me.s11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s11.Name = "s11"
        Me.s11.Size = New System.Drawing.Size(49, 22)
        Me.s11.TabIndex = 51
        Me.s11.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        's10
        '
        Me.s10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s10.DecimalPlaces = 1
        Me.s10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s10, True)
        Me.s10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s10.Location = New System.Drawing.Point(30, 319)
        Me.s10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s10.Name = "s10"
        Me.s10.Size = New System.Drawing.Size(49, 22)
        Me.s10.TabIndex = 49
        Me.s10.Value = New Decimal(New Integer() {55, 0, 0, 65536})
        '
        's9
        '
        Me.s9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s9.DecimalPlaces = 1
        Me.s9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s9, True)
        Me.s9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s9.Location = New System.Drawing.Point(30, 292)
        Me.s9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s9.Name = "s9"
        Me.s9.Size = New System.Drawing.Size(49, 22)
        Me.s9.TabIndex = 47
        Me.s9.Value = New Decimal(New Integer() {45, 0, 0, 65536})
        '
        's8
        '
        Me.s8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s8.DecimalPlaces = 1
        Me.s8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s8, True)
        Me.s8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s8.Location = New System.Drawing.Point(30, 265)
        Me.s8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s8.Name = "s8"
        Me.s8.Size = New System.Drawing.Size(49, 22)
        Me.s8.TabIndex = 45
        Me.s8.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        's7
        '
        Me.s7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s7.DecimalPlaces = 1
        Me.s7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s7, True)
        Me.s7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s7.Location = New System.Drawing.Point(30, 238)
        Me.s7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s7.Name = "s7"
        Me.s7.Size = New System.Drawing.Size(49, 22)
        Me.s7.TabIndex = 42
        Me.s7.Value = New Decimal(New Integer() {35, 0, 0, 65536})
        '
        's6
        '
        Me.s6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s6.DecimalPlaces = 1
        Me.s6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s6, True)
        Me.s6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s6.Location = New System.Drawing.Point(30, 211)
        Me.s6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s6.Name = "s6"
        Me.s6.Size = New System.Drawing.Size(49, 22)
        Me.s6.TabIndex = 40
        Me.s6.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        's5
        '
        Me.s5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s5.DecimalPlaces = 1
        Me.s5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s5, True)
        Me.s5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s5.Location = New System.Drawing.Point(30, 184)
        Me.s5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s5.Name = "s5"
        Me.s5.Size = New System.Drawing.Size(49, 22)
        Me.s5.TabIndex = 38
        Me.s5.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        's4
        '
        Me.s4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s4.DecimalPlaces = 1
        Me.s4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s4, True)
        Me.s4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s4.Location = New System.Drawing.Point(30, 157)
        Me.s4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s4.Name = "s4"
        Me.s4.Size = New System.Drawing.Size(49, 22)
        Me.s4.TabIndex = 36
        Me.s4.Value = New Decimal(New Integer() {26, 0, 0, 65536})
        '
        's3
        '
        Me.s3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s3.DecimalPlaces = 1
        Me.s3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s3, True)
        Me.s3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s3.Location = New System.Drawing.Point(30, 130)
        Me.s3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s3.Name = "s3"
        Me.s3.Size = New System.Drawing.Size(49, 22)
        Me.s3.TabIndex = 34
        Me.s3.Value = New Decimal(New Integer() {23, 0, 0, 65536})
        '
        's2
        '
        Me.s2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s2.DecimalPlaces = 1
        Me.s2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s2, True)
        Me.s2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s2.Location = New System.Drawing.Point(30, 103)
        Me.s2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(49, 22)
        Me.s2.TabIndex = 32
        Me.s2.Value = New Decimal(New Integer() {22, 0, 0, 65536})
        '
        'lthirteen
        '
        Me.lthirteen.BackColor = System.Drawing.Color.White
        Me.lthirteen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lthirteen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lthirteen.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lthirteen, True)
        Me.lthirteen.Location = New System.Drawing.Point(86, 402)
        Me.lthirteen.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.lthirteen.Name = "lthirteen"
        Me.lthirteen.Size = New System.Drawing.Size(46, 16)
        Me.lthirteen.TabIndex = 56
        '
        'ltwelve
        '
        Me.ltwelve.BackColor = System.Drawing.Color.White
        Me.ltwelve.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ltwelve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ltwelve.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.ltwelve, True)
        Me.ltwelve.Location = New System.Drawing.Point(86, 375)
        Me.ltwelve.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.ltwelve.Name = "ltwelve"
        Me.ltwelve.Size = New System.Drawing.Size(46, 16)
        Me.ltwelve.TabIndex = 54
        '
        'leleven
        '
        Me.leleven.BackColor = System.Drawing.Color.White
        Me.leleven.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.leleven.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leleven.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.leleven, True)
        Me.leleven.Location = New System.Drawing.Point(86, 348)
        Me.leleven.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.leleven.Name = "leleven"
        Me.leleven.Size = New System.Drawing.Size(46, 16)
        Me.leleven.TabIndex = 52
        '
        'lone
        '
        Me.lone.BackColor = System.Drawing.Color.White
        Me.lone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lone.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lone, True)
        Me.lone.Location = New System.Drawing.Point(86, 78)
        Me.lone.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.lone.Name = "lone"
        Me.lone.Size = New System.Drawing.Size(46, 16)
        Me.lone.TabIndex = 31
        '
        'lten
        '
        Me.lten.BackColor = System.Drawing.Color.White
        Me.lten.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lten.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lten, True)
        Me.lten.Location = New System.Drawing.Point(86, 321)
        Me.lten.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.lten.Name = "lten"
        Me.lten.Size = New System.Drawing.Size(46, 16)
        Me.lten.TabIndex = 50
        '
        'ltwo
        '
        Me.ltwo.BackColor = System.Drawing.Color.White
        Me.ltwo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ltwo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ltwo.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.ltwo, True)
        Me.ltwo.Location = New System.Drawing.Point(86, 105)
        Me.ltwo.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.ltwo.Name = "ltwo"
        Me.ltwo.Size = New System.Drawing.Size(46, 16)
        Me.ltwo.TabIndex = 33
        '
        'lthree
        '
        Me.lthree.BackColor = System.Drawing.Color.White
        Me.lthree.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lthree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lthree.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lthree, True)
        Me.lthree.Location = New System.Drawing.Point(86, 132)
        Me.lthree.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.lthree.Name = "lthree"
        Me.lthree.Size = New System.Drawing.Size(46, 16)
        Me.lthree.TabIndex = 35
        '
        'lnine
        '
        Me.lnine.BackColor = System.Drawing.Color.White
        Me.lnine.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lnine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lnine.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lnine, True)
        Me.lnine.Location = New System.Drawing.Point(86, 294)
        Me.lnine.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.lnine.Name = "lnine"
        Me.lnine.Size = New System.Drawing.Size(46, 16)
        Me.lnine.TabIndex = 48
        '
        'lfour
        '
        Me.lfour.BackColor = System.Drawing.Color.White
        Me.lfour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lfour.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lfour.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lfour, True)
        Me.lfour.Location = New System.Drawing.Point(86, 159)
        Me.lfour.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.lfour.Name = "lfour"
        Me.lfour.Size = New System.Drawing.Size(46, 16)
        Me.lfour.TabIndex = 37
        '
        'lfive
        '
        Me.lfive.BackColor = System.Drawing.Color.White
        Me.lfive.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lfive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lfive.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lfive, True)
        Me.lfive.Location = New System.Drawing.Point(86, 186)
        Me.lfive.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.lfive.Name = "lfive"
        Me.lfive.Size = New System.Drawing.Size(46, 16)
        Me.lfive.TabIndex = 39
        '
        'leight
        '
        Me.leight.BackColor = System.Drawing.Color.White
        Me.leight.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.leight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leight.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.leight, True)
        Me.leight.Location = New System.Drawing.Point(86, 267)
        Me.leight.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.leight.Name = "leight"
        Me.leight.Size = New System.Drawing.Size(46, 16)
        Me.leight.TabIndex = 46
        '
        'lsix
        '
        Me.lsix.BackColor = System.Drawing.Color.White
        Me.lsix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lsix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsix.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lsix, True)
        Me.lsix.Location = New System.Drawing.Point(86, 213)
        Me.lsix.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.lsix.Name = "lsix"
        Me.lsix.Size = New System.Drawing.Size(46, 16)
        Me.lsix.TabIndex = 41
        '
        'lseven
        '
        Me.lseven.BackColor = System.Drawing.Color.White
        Me.lseven.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lseven.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lseven.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lseven, True)
        Me.lseven.Location = New System.Drawing.Point(86, 240)
        Me.lseven.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.lseven.Name = "lseven"
        Me.lseven.Size = New System.Drawing.Size(46, 16)
        Me.lseven.TabIndex = 43
        '
        's1
        '
        Me.s1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s1.DecimalPlaces = 1
        Me.s1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.s1, True)
        Me.s1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.s1.Location = New System.Drawing.Point(30, 76)
        Me.s1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(49, 22)
        Me.s1.TabIndex = 30
        Me.s1.Value = New Decimal(New Integer() {21, 0, 0, 65536})
        '
        'secstartl
        '
        Me.secstartl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.secstartl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.secstartl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.secstartl, True)
        Me.secstartl.Location = New System.Drawing.Point(86, 458)
        Me.secstartl.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.secstartl.Name = "secstartl"
        Me.secstartl.Size = New System.Drawing.Size(46, 16)
        Me.secstartl.TabIndex = 58
        '
        'rootperl
        '
        Me.rootperl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rootperl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rootperl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.rootperl, True)
        Me.rootperl.Location = New System.Drawing.Point(124, 258)
        Me.rootperl.Name = "rootperl"
        Me.rootperl.Size = New System.Drawing.Size(74, 15)
        Me.rootperl.TabIndex = 66
        '
        'tkellydivisor
        '
        Me.tkellydivisor.BackColor = System.Drawing.Color.White
        Me.tkellydivisor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tkellydivisor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tkellydivisor.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkellydivisor.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.tkellydivisor, True)
        Me.tkellydivisor.Location = New System.Drawing.Point(124, 165)
        Me.tkellydivisor.Name = "tkellydivisor"
        Me.tkellydivisor.Size = New System.Drawing.Size(74, 15)
        Me.tkellydivisor.TabIndex = 63
        '
        'advfixedstart
        '
        Me.advfixedstart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.advfixedstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.advfixedstart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.advfixedstart, True)
        Me.advfixedstart.Location = New System.Drawing.Point(124, 28)
        Me.advfixedstart.Name = "advfixedstart"
        Me.advfixedstart.Size = New System.Drawing.Size(74, 15)
        Me.advfixedstart.TabIndex = 59
        '
        'advfixedper
        '
        Me.advfixedper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.advfixedper.DecimalPlaces = 1
        Me.advfixedper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.advfixedper.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.advfixedper, True)
        Me.advfixedper.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.advfixedper.Location = New System.Drawing.Point(124, 51)
        Me.advfixedper.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.advfixedper.Name = "advfixedper"
        Me.advfixedper.Size = New System.Drawing.Size(74, 23)
        Me.advfixedper.TabIndex = 60
        Me.advfixedper.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'tkellystart
        '
        Me.tkellystart.BackColor = System.Drawing.Color.White
        Me.tkellystart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tkellystart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tkellystart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkellystart.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.tkellystart, True)
        Me.tkellystart.Location = New System.Drawing.Point(124, 142)
        Me.tkellystart.Name = "tkellystart"
        Me.tkellystart.Size = New System.Drawing.Size(74, 15)
        Me.tkellystart.TabIndex = 62
        '
        'tkellypercent
        '
        Me.tkellypercent.BackColor = System.Drawing.Color.White
        Me.tkellypercent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tkellypercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tkellypercent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkellypercent.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.tkellypercent, True)
        Me.tkellypercent.Location = New System.Drawing.Point(124, 188)
        Me.tkellypercent.Name = "tkellypercent"
        Me.tkellypercent.Size = New System.Drawing.Size(74, 15)
        Me.tkellypercent.TabIndex = 64
        '
        'rootstartl
        '
        Me.rootstartl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rootstartl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rootstartl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.rootstartl, True)
        Me.rootstartl.Location = New System.Drawing.Point(124, 235)
        Me.rootstartl.Name = "rootstartl"
        Me.rootstartl.Size = New System.Drawing.Size(74, 15)
        Me.rootstartl.TabIndex = 65
        '
        'rec3bets
        '
        Me.rec3bets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rec3bets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3bets.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.rec3bets, True)
        Me.rec3bets.Location = New System.Drawing.Point(158, 125)
        Me.rec3bets.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.rec3bets.Name = "rec3bets"
        Me.rec3bets.Size = New System.Drawing.Size(96, 22)
        Me.rec3bets.TabIndex = 8
        Me.rec3bets.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'sawstoplos
        '
        Me.sawstoplos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sawstoplos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawstoplos.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.sawstoplos, True)
        Me.sawstoplos.Location = New System.Drawing.Point(158, 349)
        Me.sawstoplos.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.sawstoplos.Name = "sawstoplos"
        Me.sawstoplos.Size = New System.Drawing.Size(96, 23)
        Me.sawstoplos.TabIndex = 91
        Me.sawstoplos.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'sawtarge
        '
        Me.sawtarge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sawtarge.DecimalPlaces = 1
        Me.sawtarge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawtarge.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.sawtarge, True)
        Me.sawtarge.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.sawtarge.Location = New System.Drawing.Point(158, 320)
        Me.sawtarge.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.sawtarge.Name = "sawtarge"
        Me.sawtarge.Size = New System.Drawing.Size(96, 23)
        Me.sawtarge.TabIndex = 90
    End Sub
End Class
