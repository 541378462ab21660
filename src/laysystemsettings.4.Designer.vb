Partial Class laysystemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(laysystemsettings))
        '
        'laymix1
        '
        Me.laymix1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laymix1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laymix1, true)
        Me.laymix1.Location = New System.Drawing.Point(156, 175)
        Me.laymix1.Name = "laymix1"
        Me.laymix1.Size = New System.Drawing.Size(95, 15)
        Me.laymix1.TabIndex = 8
        '
        'laylpercentagestart
        '
        Me.laylpercentagestart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.laylpercentagestart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laylpercentagestart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laylpercentagestart, true)
        Me.laylpercentagestart.Location = New System.Drawing.Point(156, 396)
        Me.laylpercentagestart.Name = "laylpercentagestart"
        Me.laylpercentagestart.Size = New System.Drawing.Size(95, 15)
        Me.laylpercentagestart.TabIndex = 12
        '
        'laylevelperl
        '
        Me.laylevelperl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.laylevelperl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laylevelperl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laylevelperl, true)
        Me.laylevelperl.Location = New System.Drawing.Point(156, 47)
        Me.laylevelperl.Name = "laylevelperl"
        Me.laylevelperl.Size = New System.Drawing.Size(95, 15)
        Me.laylevelperl.TabIndex = 1
        '
        'laylevelstartl
        '
        Me.laylevelstartl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.laylevelstartl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laylevelstartl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laylevelstartl, true)
        Me.laylevelstartl.Location = New System.Drawing.Point(156, 26)
        Me.laylevelstartl.Name = "laylevelstartl"
        Me.laylevelstartl.Size = New System.Drawing.Size(95, 15)
        Me.laylevelstartl.TabIndex = 296
        '
        'layliabstartl
        '
        Me.layliabstartl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.layliabstartl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layliabstartl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.layliabstartl, true)
        Me.layliabstartl.Location = New System.Drawing.Point(156, 90)
        Me.layliabstartl.Name = "layliabstartl"
        Me.layliabstartl.Size = New System.Drawing.Size(95, 15)
        Me.layliabstartl.TabIndex = 298
        '
        'laymixstartl
        '
        Me.laymixstartl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.laymixstartl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laymixstartl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laymixstartl, true)
        Me.laymixstartl.Location = New System.Drawing.Point(156, 154)
        Me.laymixstartl.Name = "laymixstartl"
        Me.laymixstartl.Size = New System.Drawing.Size(95, 15)
        Me.laymixstartl.TabIndex = 300
        '
        'layperliabilitybet
        '
        Me.layperliabilitybet.BackColor = System.Drawing.Color.White
        Me.layperliabilitybet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.layperliabilitybet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layperliabilitybet.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.layperliabilitybet, true)
        Me.layperliabilitybet.Location = New System.Drawing.Point(156, 302)
        Me.layperliabilitybet.Name = "layperliabilitybet"
        Me.layperliabilitybet.Size = New System.Drawing.Size(95, 15)
        Me.layperliabilitybet.TabIndex = 8
        '
        'mariap6
        '
        Me.mariap6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mariap6.DecimalPlaces = 2
        Me.mariap6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mariap6, true)
        Me.mariap6.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap6.Location = New System.Drawing.Point(155, 191)
        Me.mariap6.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap6.Name = "mariap6"
        Me.mariap6.Size = New System.Drawing.Size(94, 20)
        Me.mariap6.TabIndex = 314
        Me.mariap6.Value = New Decimal(New Integer() {3, 0, 0, 65536})
        '
        'mariap5
        '
        Me.mariap5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mariap5.DecimalPlaces = 2
        Me.mariap5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mariap5, true)
        Me.mariap5.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap5.Location = New System.Drawing.Point(155, 163)
        Me.mariap5.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap5.Name = "mariap5"
        Me.mariap5.Size = New System.Drawing.Size(94, 20)
        Me.mariap5.TabIndex = 313
        Me.mariap5.Value = New Decimal(New Integer() {6, 0, 0, 65536})
        '
        'mariap4
        '
        Me.mariap4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mariap4.DecimalPlaces = 2
        Me.mariap4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mariap4, true)
        Me.mariap4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap4.Location = New System.Drawing.Point(155, 135)
        Me.mariap4.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap4.Name = "mariap4"
        Me.mariap4.Size = New System.Drawing.Size(94, 20)
        Me.mariap4.TabIndex = 312
        Me.mariap4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'marial4
        '
        Me.marial4.DecimalPlaces = 1
        Me.marial4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.marial4, true)
        Me.marial4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.marial4.Location = New System.Drawing.Point(42, 135)
        Me.marial4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.marial4.Minimum = New Decimal(New Integer() {11, 0, 0, 65536})
        Me.marial4.Name = "marial4"
        Me.marial4.Size = New System.Drawing.Size(93, 20)
        Me.marial4.TabIndex = 309
        Me.marial4.Value = New Decimal(New Integer() {35, 0, 0, 65536})
        '
        'marial1
        '
        Me.marial1.DecimalPlaces = 1
        Me.marial1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.marial1, true)
        Me.marial1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.marial1.Location = New System.Drawing.Point(42, 30)
        Me.marial1.Minimum = New Decimal(New Integer() {11, 0, 0, 65536})
        Me.marial1.Name = "marial1"
        Me.marial1.Size = New System.Drawing.Size(93, 20)
        Me.marial1.TabIndex = 296
        Me.marial1.Value = New Decimal(New Integer() {35, 0, 0, 65536})
        '
        'marial2
        '
        Me.marial2.DecimalPlaces = 1
        Me.marial2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.marial2, true)
        Me.marial2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.marial2.Location = New System.Drawing.Point(42, 58)
        Me.marial2.Minimum = New Decimal(New Integer() {12, 0, 0, 65536})
        Me.marial2.Name = "marial2"
        Me.marial2.Size = New System.Drawing.Size(93, 20)
        Me.marial2.TabIndex = 297
        Me.marial2.Value = New Decimal(New Integer() {75, 0, 0, 65536})
        '
        'marial3
        '
        Me.marial3.DecimalPlaces = 1
        Me.marial3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.marial3, true)
        Me.marial3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.marial3.Location = New System.Drawing.Point(42, 86)
        Me.marial3.Minimum = New Decimal(New Integer() {13, 0, 0, 65536})
        Me.marial3.Name = "marial3"
        Me.marial3.Size = New System.Drawing.Size(93, 20)
        Me.marial3.TabIndex = 298
        Me.marial3.Value = New Decimal(New Integer() {11, 0, 0, 0})
        '
        'mariap1
        '
        Me.mariap1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mariap1.DecimalPlaces = 2
        Me.mariap1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mariap1, true)
        Me.mariap1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap1.Location = New System.Drawing.Point(155, 30)
        Me.mariap1.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap1.Name = "mariap1"
        Me.mariap1.Size = New System.Drawing.Size(94, 20)
        Me.mariap1.TabIndex = 300
        Me.mariap1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'mariap2
        '
        Me.mariap2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mariap2.DecimalPlaces = 2
        Me.mariap2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mariap2, true)
        Me.mariap2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap2.Location = New System.Drawing.Point(155, 58)
        Me.mariap2.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap2.Name = "mariap2"
        Me.mariap2.Size = New System.Drawing.Size(94, 20)
        Me.mariap2.TabIndex = 301
        Me.mariap2.Value = New Decimal(New Integer() {6, 0, 0, 65536})
        '
        'mariap3
        '
        Me.mariap3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mariap3.DecimalPlaces = 2
        Me.mariap3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mariap3, true)
        Me.mariap3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap3.Location = New System.Drawing.Point(155, 86)
        Me.mariap3.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mariap3.Name = "mariap3"
        Me.mariap3.Size = New System.Drawing.Size(94, 20)
        Me.mariap3.TabIndex = 302
        Me.mariap3.Value = New Decimal(New Integer() {3, 0, 0, 65536})
        '
        'marial5
        '
        Me.marial5.DecimalPlaces = 1
        Me.marial5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.marial5, true)
        Me.marial5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.marial5.Location = New System.Drawing.Point(42, 163)
        Me.marial5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.marial5.Minimum = New Decimal(New Integer() {12, 0, 0, 65536})
        Me.marial5.Name = "marial5"
        Me.marial5.Size = New System.Drawing.Size(93, 20)
        Me.marial5.TabIndex = 310
        Me.marial5.Value = New Decimal(New Integer() {75, 0, 0, 65536})
        '
        'marial6
        '
        Me.marial6.DecimalPlaces = 1
        Me.marial6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.marial6, true)
        Me.marial6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.marial6.Location = New System.Drawing.Point(42, 191)
        Me.marial6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.marial6.Minimum = New Decimal(New Integer() {13, 0, 0, 65536})
        Me.marial6.Name = "marial6"
        Me.marial6.Size = New System.Drawing.Size(93, 20)
        Me.marial6.TabIndex = 311
        Me.marial6.Value = New Decimal(New Integer() {11, 0, 0, 0})
        '
        'mariabets
        '
        Me.mariabets.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mariabets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariabets.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.mariabets, true)
        Me.mariabets.Location = New System.Drawing.Point(156, 309)
        Me.mariabets.Name = "mariabets"
        Me.mariabets.Size = New System.Drawing.Size(95, 15)
        Me.mariabets.TabIndex = 12
        '
        'lbladder2
        '
        Me.lbladder2.BackColor = System.Drawing.Color.White
        Me.lbladder2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbladder2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbladder2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lbladder2, true)
        Me.lbladder2.Location = New System.Drawing.Point(156, 420)
        Me.lbladder2.Name = "lbladder2"
        Me.lbladder2.Size = New System.Drawing.Size(95, 15)
        Me.lbladder2.TabIndex = 10
        '
        'lbladderper
        '
        Me.lbladderper.BackColor = System.Drawing.Color.White
        Me.lbladderper.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbladderper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbladderper.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lbladderper, true)
        Me.lbladderper.Location = New System.Drawing.Point(156, 399)
        Me.lbladderper.Name = "lbladderper"
        Me.lbladderper.Size = New System.Drawing.Size(95, 15)
        Me.lbladderper.TabIndex = 8
        '
        'mariabank
        '
        Me.mariabank.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mariabank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mariabank.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.mariabank, true)
        Me.mariabank.Location = New System.Drawing.Point(156, 287)
        Me.mariabank.Name = "mariabank"
        Me.mariabank.Size = New System.Drawing.Size(95, 15)
        Me.mariabank.TabIndex = 11
        '
        'lbladderstart
        '
        Me.lbladderstart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbladderstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbladderstart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lbladderstart, true)
        Me.lbladderstart.Location = New System.Drawing.Point(156, 378)
        Me.lbladderstart.Name = "lbladderstart"
        Me.lbladderstart.Size = New System.Drawing.Size(95, 15)
        Me.lbladderstart.TabIndex = 308
        '
        'onefourper
        '
        Me.onefourper.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.onefourper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onefourper.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.onefourper, true)
        Me.onefourper.Location = New System.Drawing.Point(156, 54)
        Me.onefourper.Name = "onefourper"
        Me.onefourper.Size = New System.Drawing.Size(96, 15)
        Me.onefourper.TabIndex = 1
        '
        'mliab1
        '
        Me.mliab1.DecimalPlaces = 1
        Me.mliab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliab1, true)
        Me.mliab1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mliab1.Location = New System.Drawing.Point(40, 25)
        Me.mliab1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.mliab1.Minimum = New Decimal(New Integer() {11, 0, 0, 65536})
        Me.mliab1.Name = "mliab1"
        Me.mliab1.Size = New System.Drawing.Size(97, 20)
        Me.mliab1.TabIndex = 296
        Me.mliab1.Value = New Decimal(New Integer() {35, 0, 0, 65536})
        '
        'mliab2
        '
        Me.mliab2.DecimalPlaces = 1
        Me.mliab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliab2, true)
        Me.mliab2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mliab2.Location = New System.Drawing.Point(40, 53)
        Me.mliab2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.mliab2.Minimum = New Decimal(New Integer() {12, 0, 0, 65536})
        Me.mliab2.Name = "mliab2"
        Me.mliab2.Size = New System.Drawing.Size(97, 20)
        Me.mliab2.TabIndex = 297
        Me.mliab2.Value = New Decimal(New Integer() {75, 0, 0, 65536})
        '
        'mliab3
        '
        Me.mliab3.DecimalPlaces = 1
        Me.mliab3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliab3, true)
        Me.mliab3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mliab3.Location = New System.Drawing.Point(40, 81)
        Me.mliab3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.mliab3.Minimum = New Decimal(New Integer() {13, 0, 0, 65536})
        Me.mliab3.Name = "mliab3"
        Me.mliab3.Size = New System.Drawing.Size(97, 20)
        Me.mliab3.TabIndex = 298
        Me.mliab3.Value = New Decimal(New Integer() {11, 0, 0, 0})
        '
        'mliabp1
        '
        Me.mliabp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mliabp1.DecimalPlaces = 2
        Me.mliabp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliabp1, true)
        Me.mliabp1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp1.Location = New System.Drawing.Point(153, 25)
        Me.mliabp1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.mliabp1.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp1.Name = "mliabp1"
        Me.mliabp1.Size = New System.Drawing.Size(99, 20)
        Me.mliabp1.TabIndex = 300
        Me.mliabp1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'mliabp2
        '
        Me.mliabp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mliabp2.DecimalPlaces = 2
        Me.mliabp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliabp2, true)
        Me.mliabp2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp2.Location = New System.Drawing.Point(153, 53)
        Me.mliabp2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.mliabp2.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp2.Name = "mliabp2"
        Me.mliabp2.Size = New System.Drawing.Size(99, 20)
        Me.mliabp2.TabIndex = 301
        Me.mliabp2.Value = New Decimal(New Integer() {6, 0, 0, 65536})
        '
        'mliabp3
        '
        Me.mliabp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mliabp3.DecimalPlaces = 2
        Me.mliabp3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliabp3, true)
        Me.mliabp3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp3.Location = New System.Drawing.Point(153, 81)
        Me.mliabp3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.mliabp3.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp3.Name = "mliabp3"
        Me.mliabp3.Size = New System.Drawing.Size(99, 20)
        Me.mliabp3.TabIndex = 302
        Me.mliabp3.Value = New Decimal(New Integer() {3, 0, 0, 65536})
        '
        'mliab4
        '
        Me.mliab4.DecimalPlaces = 1
        Me.mliab4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliab4, true)
        Me.mliab4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mliab4.Location = New System.Drawing.Point(42, 130)
        Me.mliab4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.mliab4.Minimum = New Decimal(New Integer() {11, 0, 0, 65536})
        Me.mliab4.Name = "mliab4"
        Me.mliab4.Size = New System.Drawing.Size(93, 20)
        Me.mliab4.TabIndex = 318
        Me.mliab4.Value = New Decimal(New Integer() {35, 0, 0, 65536})
        '
        'mliab5
        '
        Me.mliab5.DecimalPlaces = 1
        Me.mliab5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliab5, true)
        Me.mliab5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mliab5.Location = New System.Drawing.Point(42, 158)
        Me.mliab5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.mliab5.Minimum = New Decimal(New Integer() {11, 0, 0, 65536})
        Me.mliab5.Name = "mliab5"
        Me.mliab5.Size = New System.Drawing.Size(93, 20)
        Me.mliab5.TabIndex = 319
        Me.mliab5.Value = New Decimal(New Integer() {75, 0, 0, 65536})
        '
        'mliab6
        '
        Me.mliab6.DecimalPlaces = 1
        Me.mliab6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliab6, true)
        Me.mliab6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mliab6.Location = New System.Drawing.Point(42, 186)
        Me.mliab6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.mliab6.Minimum = New Decimal(New Integer() {11, 0, 0, 65536})
        Me.mliab6.Name = "mliab6"
        Me.mliab6.Size = New System.Drawing.Size(93, 20)
        Me.mliab6.TabIndex = 320
        Me.mliab6.Value = New Decimal(New Integer() {11, 0, 0, 0})
        '
        'mliabp4
        '
        Me.mliabp4.DecimalPlaces = 2
        Me.mliabp4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliabp4, true)
        Me.mliabp4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp4.Location = New System.Drawing.Point(155, 130)
        Me.mliabp4.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp4.Name = "mliabp4"
        Me.mliabp4.Size = New System.Drawing.Size(95, 20)
        Me.mliabp4.TabIndex = 321
        Me.mliabp4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'mliabp5
        '
        Me.mliabp5.DecimalPlaces = 2
        Me.mliabp5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliabp5, true)
        Me.mliabp5.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp5.Location = New System.Drawing.Point(155, 158)
        Me.mliabp5.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp5.Name = "mliabp5"
        Me.mliabp5.Size = New System.Drawing.Size(95, 20)
        Me.mliabp5.TabIndex = 322
        Me.mliabp5.Value = New Decimal(New Integer() {6, 0, 0, 65536})
        '
        'mliabp6
        '
        Me.mliabp6.DecimalPlaces = 2
        Me.mliabp6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliabp6, true)
        Me.mliabp6.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp6.Location = New System.Drawing.Point(155, 186)
        Me.mliabp6.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.mliabp6.Name = "mliabp6"
        Me.mliabp6.Size = New System.Drawing.Size(95, 20)
        Me.mliabp6.TabIndex = 323
        Me.mliabp6.Value = New Decimal(New Integer() {3, 0, 0, 65536})
        '
        'mliabbank
        '
        Me.mliabbank.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mliabbank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliabbank, true)
        Me.mliabbank.Location = New System.Drawing.Point(156, 382)
        Me.mliabbank.Name = "mliabbank"
        Me.mliabbank.Size = New System.Drawing.Size(96, 13)
        Me.mliabbank.TabIndex = 303
        '
        'mliabbets
        '
        Me.mliabbets.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mliabbets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.mliabbets, true)
        Me.mliabbets.Location = New System.Drawing.Point(156, 404)
        Me.mliabbets.Name = "mliabbets"
        Me.mliabbets.Size = New System.Drawing.Size(96, 13)
        Me.mliabbets.TabIndex = 305
        '
        'onefourstart
        '
        Me.onefourstart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.onefourstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.onefourstart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.onefourstart, true)
        Me.onefourstart.Location = New System.Drawing.Point(156, 30)
        Me.onefourstart.Name = "onefourstart"
        Me.onefourstart.Size = New System.Drawing.Size(96, 15)
        Me.onefourstart.TabIndex = 310
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(784, 494)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanel2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanel3, 1, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.NewPanel11, 2, 0)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(784, 494)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 367
        '
        'NewPanel2
        '
        Me.NewPanel2.Controls.Add(Me.DoubleBufferedTableLayoutPanel14)
        Me.NewPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel2.Location = New System.Drawing.Point(3, 3)
        Me.NewPanel2.Name = "NewPanel2"
        Me.NewPanel2.Size = New System.Drawing.Size(255, 488)
        Me.NewPanel2.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel14
        '
        Me.DoubleBufferedTableLayoutPanel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel14.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.PanelEx4, 0, 17)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.PanelEx3, 0, 12)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.PanelEx2, 0, 6)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.PanelEx1, 0, 3)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.NewPanelEx1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.laypercentagetobet, 1, 19)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.layperman, 0, 21)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.ratchet, 0, 20)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.layperliabilitystart, 1, 13)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label11, 0, 19)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label3, 0, 13)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.perliabman, 0, 16)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.perliabratchet, 0, 15)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.laymix3, 1, 10)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.layliability, 1, 5)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.laymix2, 1, 9)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label17, 0, 10)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.laymix1, 1, 8)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label15, 0, 8)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.laylpercentagestart, 1, 18)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label9, 0, 18)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.reversemix, 0, 11)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label6, 0, 5)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label16, 0, 9)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.laylevelperl, 1, 2)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label4, 0, 2)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label7, 0, 1)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.laylevelstartl, 1, 1)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label39, 0, 4)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.layliabstartl, 1, 4)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label40, 0, 7)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.laymixstartl, 1, 7)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label1, 0, 14)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.layperliabilitybet, 1, 14)
        Me.DoubleBufferedTableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel14.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel14.Name = "DoubleBufferedTableLayoutPanel14"
        Me.DoubleBufferedTableLayoutPanel14.RowCount = 22
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.Size = New System.Drawing.Size(255, 488)
        Me.DoubleBufferedTableLayoutPanel14.TabIndex = 357
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.DoubleBufferedTableLayoutPanel14.SetColumnSpan(Me.PanelEx4, 2)
        Me.PanelEx4.Controls.Add(Me.LabelX5)
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx4.Location = New System.Drawing.Point(1, 372)
        Me.PanelEx4.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(253, 20)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.PanelEx4.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 302
        Me.PanelEx4.Text = "Lay Percentage Settings"
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX5.Image = CType(resources.GetObject("LabelX5.Image"), System.Drawing.Image)
        Me.LabelX5.Location = New System.Drawing.Point(233, 0)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(20, 20)
        Me.LabelX5.TabIndex = 1
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.DoubleBufferedTableLayoutPanel14.SetColumnSpan(Me.PanelEx3, 2)
        Me.PanelEx3.Controls.Add(Me.LabelX4)
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx3.Location = New System.Drawing.Point(1, 257)
        Me.PanelEx3.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(253, 20)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.PanelEx3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 302
        Me.PanelEx3.Text = "Percentage Liability Settings"
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX4.Image = CType(resources.GetObject("LabelX4.Image"), System.Drawing.Image)
        Me.LabelX4.Location = New System.Drawing.Point(233, 0)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(20, 20)
        Me.LabelX4.TabIndex = 1
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.DoubleBufferedTableLayoutPanel14.SetColumnSpan(Me.PanelEx2, 2)
        Me.PanelEx2.Controls.Add(Me.LabelX3)
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        End Sub
    End Class
