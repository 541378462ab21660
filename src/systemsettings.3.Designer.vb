Partial Class systemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(systemsettings))
        Me.sawtarge.Value = New Decimal(New Integer() {5, 0, 0, 0})
        Me.rec3cycles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rec3cycles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3cycles.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.rec3cycles, True)
        Me.rec3cycles.Location = New System.Drawing.Point(158, 97)
        Me.rec3cycles.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.rec3cycles.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.rec3cycles.Name = "rec3cycles"
        Me.rec3cycles.Size = New System.Drawing.Size(96, 22)
        Me.rec3cycles.TabIndex = 7
        Me.rec3cycles.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.sawstar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.sawstar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sawstar.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.sawstar, True)
        Me.sawstar.Location = New System.Drawing.Point(158, 298)
        Me.sawstar.Name = "sawstar"
        Me.sawstar.Size = New System.Drawing.Size(96, 15)
        Me.sawstar.TabIndex = 89
        Me.rec3startbank.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rec3startbank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3startbank.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.rec3startbank, True)
        Me.rec3startbank.Location = New System.Drawing.Point(158, 25)
        Me.rec3startbank.Name = "rec3startbank"
        Me.rec3startbank.Size = New System.Drawing.Size(96, 15)
        Me.rec3startbank.TabIndex = 4
        Me.rec3percent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rec3percent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rec3percent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.rec3percent, True)
        Me.rec3percent.Location = New System.Drawing.Point(158, 47)
        Me.rec3percent.Name = "rec3percent"
        Me.rec3percent.Size = New System.Drawing.Size(96, 15)
        Me.rec3percent.TabIndex = 5
        Me.rollp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rollp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rollp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.rollp, True)
        Me.rollp.Location = New System.Drawing.Point(158, 47)
        Me.rollp.Name = "rollp"
        Me.rollp.Size = New System.Drawing.Size(96, 15)
        Me.rollp.TabIndex = 96
        Me.rollb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rollb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rollb.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.rollb, True)
        Me.rollb.Location = New System.Drawing.Point(158, 25)
        Me.rollb.Name = "rollb"
        Me.rollb.Size = New System.Drawing.Size(96, 15)
        Me.rollb.TabIndex = 95
        Me.rt2bets.BackColor = System.Drawing.Color.White
        Me.rt2bets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rt2bets.Enabled = False
        Me.Highlighter1.SetHighlightOnFocus(Me.rt2bets, True)
        Me.rt2bets.Location = New System.Drawing.Point(159, 353)
        Me.rt2bets.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.rt2bets.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.rt2bets.Name = "rt2bets"
        Me.rt2bets.Size = New System.Drawing.Size(97, 20)
        Me.rt2bets.TabIndex = 20
        Me.rt2bets.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.rt2per.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rt2per.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rt2per.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.rt2per, True)
        Me.rt2per.Location = New System.Drawing.Point(159, 331)
        Me.rt2per.Name = "rt2per"
        Me.rt2per.Size = New System.Drawing.Size(97, 15)
        Me.rt2per.TabIndex = 18
        Me.rt2start.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rt2start.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rt2start.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.rt2start, True)
        Me.rt2start.Location = New System.Drawing.Point(159, 309)
        Me.rt2start.Name = "rt2start"
        Me.rt2start.Size = New System.Drawing.Size(97, 15)
        Me.rt2start.TabIndex = 16
        Me.bperrecstart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.bperrecstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperrecstart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.bperrecstart, True)
        Me.bperrecstart.Location = New System.Drawing.Point(159, 35)
        Me.bperrecstart.Name = "bperrecstart"
        Me.bperrecstart.Size = New System.Drawing.Size(97, 15)
        Me.bperrecstart.TabIndex = 2
        Me.bperrecpercent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.bperrecpercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperrecpercent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.bperrecpercent, True)
        Me.bperrecpercent.Location = New System.Drawing.Point(159, 58)
        Me.bperrecpercent.Name = "bperrecpercent"
        Me.bperrecpercent.Size = New System.Drawing.Size(97, 15)
        Me.bperrecpercent.TabIndex = 4
        Me.bperrecamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bperrecamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperrecamount.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.bperrecamount, True)
        Me.bperrecamount.Location = New System.Drawing.Point(159, 81)
        Me.bperrecamount.Name = "bperrecamount"
        Me.bperrecamount.Size = New System.Drawing.Size(97, 22)
        Me.bperrecamount.TabIndex = 6
        Me.bperrecamount.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.bperreccycle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bperreccycle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperreccycle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.bperreccycle, True)
        Me.bperreccycle.Location = New System.Drawing.Point(159, 109)
        Me.bperreccycle.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.bperreccycle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.bperreccycle.Name = "bperreccycle"
        Me.bperreccycle.Size = New System.Drawing.Size(97, 22)
        Me.bperreccycle.TabIndex = 8
        Me.bperreccycle.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.bperrecbets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bperrecbets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bperrecbets.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.bperrecbets, True)
        Me.bperrecbets.Location = New System.Drawing.Point(159, 137)
        Me.bperrecbets.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.bperrecbets.Name = "bperrecbets"
        Me.bperrecbets.Size = New System.Drawing.Size(97, 22)
        Me.bperrecbets.TabIndex = 10
        Me.bperrecbets.Value = New Decimal(New Integer() {4, 0, 0, 0})
        Me.linflosepoints.DecimalPlaces = 1
        Me.linflosepoints.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linflosepoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.linflosepoints, True)
        Me.linflosepoints.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.linflosepoints.Location = New System.Drawing.Point(134, 96)
        Me.linflosepoints.Margin = New System.Windows.Forms.Padding(1)
        Me.linflosepoints.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.linflosepoints.Name = "linflosepoints"
        Me.linflosepoints.Size = New System.Drawing.Size(53, 21)
        Me.linflosepoints.TabIndex = 11
        Me.linflosepoints.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.linfwinpoints.DecimalPlaces = 1
        Me.linfwinpoints.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linfwinpoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.linfwinpoints, True)
        Me.linfwinpoints.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.linfwinpoints.Location = New System.Drawing.Point(134, 71)
        Me.linfwinpoints.Margin = New System.Windows.Forms.Padding(1)
        Me.linfwinpoints.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.linfwinpoints.Name = "linfwinpoints"
        Me.linfwinpoints.Size = New System.Drawing.Size(53, 21)
        Me.linfwinpoints.TabIndex = 7
        Me.linfwinpoints.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.linfstartbank.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.linfstartbank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linfstartbank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.linfstartbank, True)
        Me.linfstartbank.Location = New System.Drawing.Point(3, 3)
        Me.linfstartbank.Name = "linfstartbank"
        Me.linfstartbank.Size = New System.Drawing.Size(112, 15)
        Me.linfstartbank.TabIndex = 0
        Me.linfpercent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.linfpercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linfpercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.linfpercent, True)
        Me.linfpercent.Location = New System.Drawing.Point(3, 3)
        Me.linfpercent.Name = "linfpercent"
        Me.linfpercent.Size = New System.Drawing.Size(112, 15)
        Me.linfpercent.TabIndex = 70
        Me.x1.BackColor = System.Drawing.Color.White
        Me.x1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x1, True)
        Me.x1.Location = New System.Drawing.Point(4, 100)
        Me.x1.Name = "x1"
        Me.x1.Size = New System.Drawing.Size(28, 13)
        Me.x1.TabIndex = 7
        Me.x2.BackColor = System.Drawing.Color.White
        Me.x2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x2, True)
        Me.x2.Location = New System.Drawing.Point(39, 100)
        Me.x2.Name = "x2"
        Me.x2.Size = New System.Drawing.Size(28, 13)
        Me.x2.TabIndex = 8
        Me.x3.BackColor = System.Drawing.Color.White
        Me.x3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x3, True)
        Me.x3.Location = New System.Drawing.Point(74, 100)
        Me.x3.Name = "x3"
        Me.x3.Size = New System.Drawing.Size(28, 13)
        Me.x3.TabIndex = 9
        Me.x5.BackColor = System.Drawing.Color.White
        Me.x5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x5, True)
        Me.x5.Location = New System.Drawing.Point(145, 100)
        Me.x5.Name = "x5"
        Me.x5.Size = New System.Drawing.Size(27, 13)
        Me.x5.TabIndex = 11
        Me.x4.BackColor = System.Drawing.Color.White
        Me.x4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x4, True)
        Me.x4.Location = New System.Drawing.Point(109, 100)
        Me.x4.Name = "x4"
        Me.x4.Size = New System.Drawing.Size(29, 13)
        Me.x4.TabIndex = 10
        Me.x6.BackColor = System.Drawing.Color.White
        Me.x6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x6, True)
        Me.x6.Location = New System.Drawing.Point(179, 100)
        Me.x6.Name = "x6"
        Me.x6.Size = New System.Drawing.Size(28, 13)
        Me.x6.TabIndex = 12
        Me.x7.BackColor = System.Drawing.Color.White
        Me.x7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x7, True)
        Me.x7.Location = New System.Drawing.Point(214, 100)
        Me.x7.Name = "x7"
        Me.x7.Size = New System.Drawing.Size(34, 13)
        Me.x7.TabIndex = 13
        Me.x8.BackColor = System.Drawing.Color.White
        Me.x8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x8, True)
        Me.x8.Location = New System.Drawing.Point(4, 121)
        Me.x8.Name = "x8"
        Me.x8.Size = New System.Drawing.Size(28, 13)
        Me.x8.TabIndex = 14
        Me.x9.BackColor = System.Drawing.Color.White
        Me.x9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x9, True)
        Me.x9.Location = New System.Drawing.Point(39, 121)
        Me.x9.Name = "x9"
        Me.x9.Size = New System.Drawing.Size(28, 13)
        Me.x9.TabIndex = 15
        Me.x10.BackColor = System.Drawing.Color.White
        Me.x10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x10, True)
        Me.x10.Location = New System.Drawing.Point(74, 121)
        Me.x10.Name = "x10"
        Me.x10.Size = New System.Drawing.Size(28, 13)
        Me.x10.TabIndex = 16
        Me.x11.BackColor = System.Drawing.Color.White
        Me.x11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x11, True)
        Me.x11.Location = New System.Drawing.Point(109, 121)
        Me.x11.Name = "x11"
        Me.x11.Size = New System.Drawing.Size(29, 13)
        Me.x11.TabIndex = 17
        Me.x12.BackColor = System.Drawing.Color.White
        Me.x12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x12, True)
        Me.x12.Location = New System.Drawing.Point(145, 121)
        Me.x12.Name = "x12"
        Me.x12.Size = New System.Drawing.Size(27, 13)
        Me.x12.TabIndex = 18
        Me.x13.BackColor = System.Drawing.Color.White
        Me.x13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x13, True)
        Me.x13.Location = New System.Drawing.Point(179, 121)
        Me.x13.Name = "x13"
        Me.x13.Size = New System.Drawing.Size(28, 13)
        Me.x13.TabIndex = 19
        Me.x14.BackColor = System.Drawing.Color.White
        Me.x14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x14, True)
        Me.x14.Location = New System.Drawing.Point(214, 121)
        Me.x14.Name = "x14"
        Me.x14.Size = New System.Drawing.Size(34, 13)
        Me.x14.TabIndex = 20
        Me.x15.BackColor = System.Drawing.Color.White
        Me.x15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x15, True)
        Me.x15.Location = New System.Drawing.Point(4, 142)
        Me.x15.Name = "x15"
        Me.x15.Size = New System.Drawing.Size(28, 13)
        Me.x15.TabIndex = 21
        Me.x16.BackColor = System.Drawing.Color.White
        Me.x16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x16, True)
        Me.x16.Location = New System.Drawing.Point(39, 142)
        Me.x16.Name = "x16"
        Me.x16.Size = New System.Drawing.Size(28, 13)
        Me.x16.TabIndex = 22
        Me.x17.BackColor = System.Drawing.Color.White
        Me.x17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x17, True)
        Me.x17.Location = New System.Drawing.Point(74, 142)
        Me.x17.Name = "x17"
        Me.x17.Size = New System.Drawing.Size(28, 13)
        Me.x17.TabIndex = 23
        Me.x18.BackColor = System.Drawing.Color.White
        Me.x18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x18, True)
        Me.x18.Location = New System.Drawing.Point(109, 142)
        Me.x18.Name = "x18"
        Me.x18.Size = New System.Drawing.Size(29, 13)
        Me.x18.TabIndex = 24
        Me.x19.BackColor = System.Drawing.Color.White
        Me.x19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x19, True)
        Me.x19.Location = New System.Drawing.Point(145, 142)
        Me.x19.Name = "x19"
        Me.x19.Size = New System.Drawing.Size(27, 13)
        Me.x19.TabIndex = 25
        Me.x20.BackColor = System.Drawing.Color.White
        Me.x20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x20, True)
        Me.x20.Location = New System.Drawing.Point(179, 142)
        Me.x20.Name = "x20"
        Me.x20.Size = New System.Drawing.Size(28, 13)
        Me.x20.TabIndex = 26
        Me.xyzstartl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xyzstartl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzstartl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.xyzstartl, True)
        Me.xyzstartl.Location = New System.Drawing.Point(3, 3)
        Me.xyzstartl.Name = "xyzstartl"
        Me.xyzstartl.Size = New System.Drawing.Size(103, 17)
        Me.xyzstartl.TabIndex = 2
        Me.xyzperl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xyzperl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzperl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.xyzperl, True)
        Me.xyzperl.Location = New System.Drawing.Point(3, 3)
        Me.xyzperl.Name = "xyzperl"
        Me.xyzperl.Size = New System.Drawing.Size(103, 17)
        Me.xyzperl.TabIndex = 4
        Me.y1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.y1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.y1, True)
        Me.y1.Location = New System.Drawing.Point(1, 1)
        Me.y1.Margin = New System.Windows.Forms.Padding(1)
        Me.y1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.y1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(73, 22)
        Me.y1.TabIndex = 6
        Me.y1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.llp28start.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.llp28start.Dock = System.Windows.Forms.DockStyle.Fill
        Me.llp28start.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.llp28start, True)
        Me.llp28start.Location = New System.Drawing.Point(158, 25)
        Me.llp28start.Name = "llp28start"
        Me.llp28start.Size = New System.Drawing.Size(96, 15)
        Me.llp28start.TabIndex = 2
        Me.llp28percent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.llp28percent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.llp28percent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.llp28percent, True)
        Me.llp28percent.Location = New System.Drawing.Point(158, 47)
        Me.llp28percent.Name = "llp28percent"
        Me.llp28percent.Size = New System.Drawing.Size(96, 15)
        Me.llp28percent.TabIndex = 4
        Me.ht3l.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ht3l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ht3l.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.ht3l, True)
        Me.ht3l.Location = New System.Drawing.Point(157, 380)
        Me.ht3l.Margin = New System.Windows.Forms.Padding(2)
        Me.ht3l.Name = "ht3l"
        Me.ht3l.Size = New System.Drawing.Size(98, 23)
        Me.ht3l.TabIndex = 29
        Me.ht2l.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ht2l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ht2l.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.ht2l, True)
        Me.ht2l.Location = New System.Drawing.Point(158, 359)
        Me.ht2l.Name = "ht2l"
        Me.ht2l.Size = New System.Drawing.Size(96, 15)
        Me.ht2l.TabIndex = 27
        Me.ht1l.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ht1l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ht1l.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.ht1l, True)
        Me.ht1l.Location = New System.Drawing.Point(158, 337)
        Me.ht1l.Name = "ht1l"
        Me.ht1l.Size = New System.Drawing.Size(96, 15)
        Me.ht1l.TabIndex = 25
        Me.book2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.book2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.book2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.book2, True)
        Me.book2.Location = New System.Drawing.Point(158, 272)
        Me.book2.Name = "book2"
        Me.book2.Size = New System.Drawing.Size(96, 15)
        Me.book2.TabIndex = 21
        Me.book1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.book1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.book1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.book1, True)
        Me.book1.Location = New System.Drawing.Point(158, 250)
        Me.book1.Name = "book1"
        Me.book1.Size = New System.Drawing.Size(96, 15)
        Me.book1.TabIndex = 19
        Me.lretire3.BackColor = System.Drawing.Color.White
        Me.lretire3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lretire3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lretire3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lretire3, True)
        Me.lretire3.Location = New System.Drawing.Point(158, 207)
        Me.lretire3.Name = "lretire3"
        Me.lretire3.Size = New System.Drawing.Size(96, 15)
        Me.lretire3.TabIndex = 16
        Me.labstoploss.BackColor = System.Drawing.Color.White
        Me.labstoploss.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.labstoploss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labstoploss.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.labstoploss, True)
        Me.labstoploss.Location = New System.Drawing.Point(158, 99)
        Me.labstoploss.Name = "labstoploss"
        Me.labstoploss.Size = New System.Drawing.Size(96, 15)
        Me.labstoploss.TabIndex = 8
        Me.lretire1.BackColor = System.Drawing.Color.White
        Me.lretire1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lretire1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lretire1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lretire1, True)
        Me.lretire1.Location = New System.Drawing.Point(158, 163)
        Me.lretire1.Name = "lretire1"
        Me.lretire1.Size = New System.Drawing.Size(96, 15)
        Me.lretire1.TabIndex = 12
        Me.lretire2.BackColor = System.Drawing.Color.White
        Me.lretire2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lretire2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lretire2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.lretire2, True)
        Me.lretire2.Location = New System.Drawing.Point(158, 185)
        Me.lretire2.Name = "lretire2"
        Me.lretire2.Size = New System.Drawing.Size(96, 15)
        Me.lretire2.TabIndex = 14
        Me.labstartbankl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.labstartbankl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labstartbankl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.labstartbankl, True)
        Me.labstartbankl.Location = New System.Drawing.Point(158, 25)
        Me.labstartbankl.Name = "labstartbankl"
        Me.labstartbankl.Size = New System.Drawing.Size(96, 15)
        Me.labstartbankl.TabIndex = 2
        Me.labolow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labolow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labolow.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.labolow, True)
        Me.labolow.Location = New System.Drawing.Point(156, 45)
        Me.labolow.Margin = New System.Windows.Forms.Padding(1)
        Me.labolow.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.labolow.Name = "labolow"
        Me.labolow.Size = New System.Drawing.Size(100, 22)
        Me.labolow.TabIndex = 4
        Me.labohigh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labohigh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labohigh.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.labohigh, True)
        Me.labohigh.Location = New System.Drawing.Point(156, 71)
        Me.labohigh.Margin = New System.Windows.Forms.Padding(1)
        Me.labohigh.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.labohigh.Name = "labohigh"
        Me.labohigh.Size = New System.Drawing.Size(100, 22)
        Me.labohigh.TabIndex = 6
        Me.phantomodds.DecimalPlaces = 2
        Me.phantomodds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.phantomodds.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.phantomodds, True)
        Me.phantomodds.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.phantomodds.Location = New System.Drawing.Point(156, 464)
        Me.phantomodds.Margin = New System.Windows.Forms.Padding(1)
        Me.phantomodds.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.phantomodds.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.phantomodds.Name = "phantomodds"
        Me.phantomodds.Size = New System.Drawing.Size(100, 23)
        Me.phantomodds.TabIndex = 34
        Me.phantomodds.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.phantomno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.phantomno.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.phantomno, True)
        Me.phantomno.Location = New System.Drawing.Point(158, 434)
        Me.phantomno.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.phantomno.Name = "phantomno"
        Me.phantomno.Size = New System.Drawing.Size(96, 23)
        Me.phantomno.TabIndex = 32
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.DoubleBufferedTableLayoutPanel2)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(794, 532)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'DoubleBufferedTableLayoutPanel2
        '
        Me.DoubleBufferedTableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel2.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanel11, 2, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanel8, 1, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.NewPanel9, 0, 0)
        Me.DoubleBufferedTableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel2.Name = "DoubleBufferedTableLayoutPanel2"
        Me.DoubleBufferedTableLayoutPanel2.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel2.Size = New System.Drawing.Size(794, 532)
        Me.DoubleBufferedTableLayoutPanel2.TabIndex = 0
        '
        'NewPanel11
        '
        Me.NewPanel11.Controls.Add(Me.DoubleBufferedTableLayoutPanel17)
        Me.NewPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel11.Location = New System.Drawing.Point(531, 3)
        Me.NewPanel11.Name = "NewPanel11"
        Me.NewPanel11.Size = New System.Drawing.Size(260, 526)
        Me.NewPanel11.TabIndex = 2
        '
        'DoubleBufferedTableLayoutPanel17
        '
        Me.DoubleBufferedTableLayoutPanel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel17.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.rt2link, 0, 13)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.Label20, 0, 12)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.rt2bets, 1, 12)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.Label19, 0, 11)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.Label18, 0, 10)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.rt2per, 1, 11)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.NewPanelEx19, 0, 9)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.NewPanelEx20, 0, 0)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.rt2start, 1, 10)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.Label101, 0, 1)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.Label102, 0, 2)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.Label103, 0, 3)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.Label104, 0, 4)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.bperreclink, 0, 7)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.bperrecstart, 1, 1)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.bperrecpercent, 1, 2)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.bperrecamount, 1, 3)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.bperreccycle, 1, 4)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.bperreccom, 0, 8)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.Label105, 0, 5)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.bperrecbets, 1, 5)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.bperrecinitialstake, 0, 6)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.Panel2, 0, 14)
        Me.DoubleBufferedTableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel17.Name = "DoubleBufferedTableLayoutPanel17"
        Me.DoubleBufferedTableLayoutPanel17.RowCount = 15
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel17.Size = New System.Drawing.Size(260, 526)
        Me.DoubleBufferedTableLayoutPanel17.TabIndex = 1
        '
        'rt2link
        '
        Me.rt2link.AutoSize = True
        Me.rt2link.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel17.SetColumnSpan(Me.rt2link, 2)
        Me.rt2link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rt2link.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rt2link.Location = New System.Drawing.Point(1, 376)
        Me.rt2link.Margin = New System.Windows.Forms.Padding(0)
        Me.rt2link.Name = "rt2link"
        Me.rt2link.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.rt2link.Size = New System.Drawing.Size(258, 25)
        Me.rt2link.TabIndex = 21
        Me.rt2link.Text = "Link Initial Stake to Cumulative Total"
        Me.rt2link.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rt2link.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(1, 350)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(154, 25)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Recovery Bets "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(1, 328)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(154, 21)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "% of Bank to Bet "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(1, 306)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(154, 21)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "Start Bank"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NewPanelEx19
        '
        Me.NewPanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.DoubleBufferedTableLayoutPanel17.SetColumnSpan(Me.NewPanelEx19, 2)
        Me.NewPanelEx19.Controls.Add(Me.LabelX20)
        Me.NewPanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPanelEx19.Location = New System.Drawing.Point(1, 280)
        Me.NewPanelEx19.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx19.Name = "NewPanelEx19"
        Me.NewPanelEx19.Size = New System.Drawing.Size(258, 25)
        Me.NewPanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx19.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx19.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.NewPanelEx19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NewPanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx19.Style.GradientAngle = 90
        Me.NewPanelEx19.TabIndex = 14
        Me.NewPanelEx19.Text = "Recovery Type 2 Settings"
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelX20.Image = CType(resources.GetObject("LabelX20.Image"), System.Drawing.Image)
        Me.LabelX20.Location = New System.Drawing.Point(238, 0)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(20, 25)
        Me.LabelX20.TabIndex = 1
    End Sub


End Class
