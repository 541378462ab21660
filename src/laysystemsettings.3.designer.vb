Partial Public Class laysystemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label53 = New System.Windows.Forms.Label
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter
        Me.perrecstart = New System.Windows.Forms.TextBox
        Me.perrecpercent = New System.Windows.Forms.TextBox
        Me.perrecamount = New System.Windows.Forms.NumericUpDown
        Me.perreccycle = New System.Windows.Forms.NumericUpDown
        Me.perrecbets = New System.Windows.Forms.NumericUpDown
        Me.laylabo13 = New System.Windows.Forms.NumericUpDown
        Me.laylabo11 = New System.Windows.Forms.NumericUpDown
        Me.laylabo12 = New System.Windows.Forms.NumericUpDown
        Me.laylabstartl = New System.Windows.Forms.TextBox
        Me.advhipropercent = New System.Windows.Forms.TextBox
        Me.advhiprostart = New System.Windows.Forms.TextBox
        Me.lkellydivisor = New System.Windows.Forms.TextBox
        Me.lkellypercent = New System.Windows.Forms.TextBox
        Me.goffstart = New System.Windows.Forms.TextBox
        Me.goffpercent = New System.Windows.Forms.TextBox
        Me.gofflarge = New System.Windows.Forms.TextBox
        Me.goffrecover = New System.Windows.Forms.NumericUpDown
        Me.layupdownstar = New System.Windows.Forms.TextBox
        Me.layupdownpe = New System.Windows.Forms.NumericUpDown
        Me.layupdownwi = New System.Windows.Forms.NumericUpDown
        Me.layupdownlos = New System.Windows.Forms.NumericUpDown
        Me.y1 = New System.Windows.Forms.NumericUpDown
        Me.layxyzstartl = New System.Windows.Forms.TextBox
        Me.layxyzperl = New System.Windows.Forms.TextBox
        Me.x1 = New System.Windows.Forms.TextBox
        Me.x2 = New System.Windows.Forms.TextBox
        Me.x3 = New System.Windows.Forms.TextBox
        Me.x5 = New System.Windows.Forms.TextBox
        Me.x4 = New System.Windows.Forms.TextBox
        Me.x6 = New System.Windows.Forms.TextBox
        Me.x7 = New System.Windows.Forms.TextBox
        Me.x8 = New System.Windows.Forms.TextBox
        Me.x9 = New System.Windows.Forms.TextBox
        Me.x10 = New System.Windows.Forms.TextBox
        Me.x11 = New System.Windows.Forms.TextBox
        Me.x12 = New System.Windows.Forms.TextBox
        Me.x13 = New System.Windows.Forms.TextBox
        Me.x14 = New System.Windows.Forms.TextBox
        Me.x15 = New System.Windows.Forms.TextBox
        Me.x16 = New System.Windows.Forms.TextBox
        Me.x17 = New System.Windows.Forms.TextBox
        Me.x18 = New System.Windows.Forms.TextBox
        Me.x19 = New System.Windows.Forms.TextBox
        Me.x20 = New System.Windows.Forms.TextBox
        Me.laypercentagetobet = New System.Windows.Forms.TextBox
        Me.layperliabilitystart = New System.Windows.Forms.TextBox
        Me.laymix3 = New System.Windows.Forms.TextBox
        Me.layliability = New System.Windows.Forms.TextBox
        Me.laymix2 = New System.Windows.Forms.TextBox
        Me.laymix1 = New System.Windows.Forms.TextBox
        Me.laylpercentagestart = New System.Windows.Forms.TextBox
        Me.laylevelperl = New System.Windows.Forms.TextBox
        Me.laylevelstartl = New System.Windows.Forms.TextBox
        Me.layliabstartl = New System.Windows.Forms.TextBox
        Me.laymixstartl = New System.Windows.Forms.TextBox
        Me.layperliabilitybet = New System.Windows.Forms.TextBox
        Me.mariap6 = New System.Windows.Forms.NumericUpDown
        Me.mariap5 = New System.Windows.Forms.NumericUpDown
        Me.mariap4 = New System.Windows.Forms.NumericUpDown
        Me.marial4 = New System.Windows.Forms.NumericUpDown
        Me.marial1 = New System.Windows.Forms.NumericUpDown
        Me.marial2 = New System.Windows.Forms.NumericUpDown
        Me.marial3 = New System.Windows.Forms.NumericUpDown
        Me.mariap1 = New System.Windows.Forms.NumericUpDown
        Me.mariap2 = New System.Windows.Forms.NumericUpDown
        Me.mariap3 = New System.Windows.Forms.NumericUpDown
        Me.marial5 = New System.Windows.Forms.NumericUpDown
        Me.marial6 = New System.Windows.Forms.NumericUpDown
        Me.mariabets = New System.Windows.Forms.TextBox
        Me.lbladder2 = New System.Windows.Forms.TextBox
        Me.lbladderper = New System.Windows.Forms.TextBox
        Me.mariabank = New System.Windows.Forms.TextBox
        Me.lbladderstart = New System.Windows.Forms.TextBox
        Me.onefourper = New System.Windows.Forms.TextBox
        Me.mliab1 = New System.Windows.Forms.NumericUpDown
        Me.mliab2 = New System.Windows.Forms.NumericUpDown
        Me.mliab3 = New System.Windows.Forms.NumericUpDown
        Me.mliabp1 = New System.Windows.Forms.NumericUpDown
        Me.mliabp2 = New System.Windows.Forms.NumericUpDown
        Me.mliabp3 = New System.Windows.Forms.NumericUpDown
        Me.mliab4 = New System.Windows.Forms.NumericUpDown
        Me.mliab5 = New System.Windows.Forms.NumericUpDown
        Me.mliab6 = New System.Windows.Forms.NumericUpDown
        Me.mliabp4 = New System.Windows.Forms.NumericUpDown
        Me.mliabp5 = New System.Windows.Forms.NumericUpDown
        Me.mliabp6 = New System.Windows.Forms.NumericUpDown
        Me.mliabbank = New System.Windows.Forms.TextBox
        Me.mliabbets = New System.Windows.Forms.TextBox
        Me.onefourstart = New System.Windows.Forms.TextBox
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.DoubleBufferedTableLayoutPanel1 = New DoubleBufferedTableLayoutPanel
        Me.NewPanel2 = New NewPanel
        Me.DoubleBufferedTableLayoutPanel14 = New DoubleBufferedTableLayoutPanel
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.NewPanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.layperman = New System.Windows.Forms.CheckBox
        Me.ratchet = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.perliabman = New System.Windows.Forms.CheckBox
        Me.perliabratchet = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.reversemix = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.NewPanel3 = New NewPanel
        Me.DoubleBufferedTableLayoutPanel9 = New DoubleBufferedTableLayoutPanel
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.NewPanel12 = New NewPanel
        Me.DoubleBufferedTableLayoutPanel10 = New DoubleBufferedTableLayoutPanel
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.NewPanel13 = New NewPanel
        Me.NewPanel18 = New NewPanel
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.mariab = New System.Windows.Forms.CheckBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.mariaman = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.layladderrec = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.NewPanel11 = New NewPanel
        Me.DoubleBufferedTableLayoutPanel5 = New DoubleBufferedTableLayoutPanel
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX
        Me.Label31 = New System.Windows.Forms.Label
        Me.DoubleBufferedTableLayoutPanel12 = New DoubleBufferedTableLayoutPanel
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.NewPanel14 = New NewPanel
        Me.mliabb = New System.Windows.Forms.CheckBox
        Me.NewPanel19 = New NewPanel
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.mliabman = New System.Windows.Forms.CheckBox
        Me.NewPanel7 = New NewPanel
        Me.lay14lb = New System.Windows.Forms.CheckBox
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem
        Me.DoubleBufferedTableLayoutPanel6 = New DoubleBufferedTableLayoutPanel
        Me.DoubleBufferedTableLayoutPanel7 = New DoubleBufferedTableLayoutPanel
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.DoubleBufferedTableLayoutPanel2 = New DoubleBufferedTableLayoutPanel
        Me.NewPanel5 = New NewPanel
        Me.DoubleBufferedTableLayoutPanel3 = New DoubleBufferedTableLayoutPanel
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.perreclink = New System.Windows.Forms.CheckBox
        Me.perreccom = New System.Windows.Forms.CheckBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.perrecinitialstake = New System.Windows.Forms.CheckBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.laylabo14 = New System.Windows.Forms.CheckBox
        Me.NewPanel17 = New NewPanel
        Me.Label77 = New System.Windows.Forms.Label
        Me.NewPanel4 = New NewPanel
        Me.NewPanel1 = New NewPanel
        Me.DoubleBufferedTableLayoutPanel8 = New DoubleBufferedTableLayoutPanel
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX
        Me.lkellystart = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.PanelEx15 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.goffswitch = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.NewPanel6 = New NewPanel
        Me.NewPanel16 = New NewPanel
        Me.DoubleBufferedTableLayoutPanel11 = New DoubleBufferedTableLayoutPanel
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.layupdownl = New System.Windows.Forms.CheckBox
        Me.NewPanel15 = New NewPanel
        Me.DoubleBufferedTableLayoutPanel16 = New DoubleBufferedTableLayoutPanel
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX
        Me.Label56 = New System.Windows.Forms.Label
        Me.ifwin = New System.Windows.Forms.ComboBox
        Me.iflose = New System.Windows.Forms.ComboBox
        Me.NewPanel8 = New NewPanel
        Me.Label58 = New System.Windows.Forms.Label
        Me.NewPanel9 = New NewPanel
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem
        Me.NewPanel10 = New NewPanel
        Me.DoubleBufferedTableLayoutPanel4 = New DoubleBufferedTableLayoutPanel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        CType(Me.perrecamount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perreccycle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perrecbets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylabo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylabo11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylabo12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goffrecover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layupdownpe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layupdownwi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layupdownlos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariap6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariap5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariap4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariap1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariap2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariap3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliabp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliabp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliabp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliab4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliab5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliab6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliabp4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliabp5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mliabp6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        Me.NewPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel14.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.NewPanelEx1.SuspendLayout()
        Me.NewPanel3.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel9.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.NewPanel12.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel10.SuspendLayout()
        Me.NewPanel11.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel5.SuspendLayout()
        Me.PanelEx9.SuspendLayout()
        Me.PanelEx7.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel12.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel6.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel7.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel2.SuspendLayout()
        Me.NewPanel5.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel3.SuspendLayout()
        Me.PanelEx12.SuspendLayout()
        Me.PanelEx11.SuspendLayout()
        Me.NewPanel4.SuspendLayout()
        Me.NewPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel8.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        Me.PanelEx10.SuspendLayout()
        Me.PanelEx15.SuspendLayout()
        Me.NewPanel6.SuspendLayout()
        Me.NewPanel16.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel11.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.NewPanel15.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel16.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        Me.NewPanel8.SuspendLayout()
        Me.NewPanel9.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(1, 36)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(157, 27)
        Me.Label53.TabIndex = 45
        Me.Label53.Text = "Sequence length"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'perrecstart
        '
        Me.perrecstart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.perrecstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.perrecstart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.perrecstart, True)
        Me.perrecstart.Location = New System.Drawing.Point(164, 40)
        Me.perrecstart.Name = "perrecstart"
        Me.perrecstart.Size = New System.Drawing.Size(100, 15)
        Me.perrecstart.TabIndex = 6
        '
        'perrecpercent
        '
        Me.perrecpercent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.perrecpercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.perrecpercent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.perrecpercent, True)
        Me.perrecpercent.Location = New System.Drawing.Point(164, 63)
        Me.perrecpercent.Name = "perrecpercent"
        Me.perrecpercent.Size = New System.Drawing.Size(100, 15)
        Me.perrecpercent.TabIndex = 7
        '
        'perrecamount
        '
        Me.perrecamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.perrecamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.perrecamount, True)
        Me.perrecamount.Location = New System.Drawing.Point(164, 86)
        Me.perrecamount.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.perrecamount.Name = "perrecamount"
        Me.perrecamount.Size = New System.Drawing.Size(100, 20)
        Me.perrecamount.TabIndex = 8
        Me.perrecamount.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'perreccycle
        '
        Me.perreccycle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.perreccycle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.perreccycle, True)
        Me.perreccycle.Location = New System.Drawing.Point(164, 114)
        Me.perreccycle.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.perreccycle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.perreccycle.Name = "perreccycle"
        Me.perreccycle.Size = New System.Drawing.Size(100, 20)
        Me.perreccycle.TabIndex = 9
        Me.perreccycle.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'perrecbets
        '
        Me.perrecbets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.perrecbets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.perrecbets, True)
        Me.perrecbets.Location = New System.Drawing.Point(164, 142)
        Me.perrecbets.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.perrecbets.Name = "perrecbets"
        Me.perrecbets.Size = New System.Drawing.Size(100, 20)
        Me.perrecbets.TabIndex = 11
        Me.perrecbets.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'laylabo13
        '
        Me.laylabo13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laylabo13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laylabo13, True)
        Me.laylabo13.Location = New System.Drawing.Point(163, 397)
        Me.laylabo13.Margin = New System.Windows.Forms.Padding(2)
        Me.laylabo13.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.laylabo13.Name = "laylabo13"
        Me.laylabo13.Size = New System.Drawing.Size(102, 23)
        Me.laylabo13.TabIndex = 21
        '
        'laylabo11
        '
        Me.laylabo11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laylabo11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laylabo11, True)
        Me.laylabo11.Location = New System.Drawing.Point(164, 342)
        Me.laylabo11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.laylabo11.Name = "laylabo11"
        Me.laylabo11.Size = New System.Drawing.Size(100, 22)
        Me.laylabo11.TabIndex = 20
        Me.laylabo11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'laylabo12
        '
        Me.laylabo12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laylabo12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laylabo12, True)
        Me.laylabo12.Location = New System.Drawing.Point(164, 370)
        Me.laylabo12.Name = "laylabo12"
        Me.laylabo12.Size = New System.Drawing.Size(100, 23)
        Me.laylabo12.TabIndex = 19
        '
        'laylabstartl
        '
        Me.laylabstartl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.laylabstartl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laylabstartl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laylabstartl, True)
        Me.laylabstartl.Location = New System.Drawing.Point(164, 319)
        Me.laylabstartl.Name = "laylabstartl"
        Me.laylabstartl.Size = New System.Drawing.Size(100, 15)
        Me.laylabstartl.TabIndex = 24
        '
        'advhipropercent
        '
        Me.advhipropercent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.advhipropercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.advhipropercent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.advhipropercent.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.advhipropercent, True)
        Me.advhipropercent.Location = New System.Drawing.Point(177, 52)
        Me.advhipropercent.Name = "advhipropercent"
        Me.advhipropercent.Size = New System.Drawing.Size(87, 15)
        Me.advhipropercent.TabIndex = 281
        '
        'advhiprostart
        '
        Me.advhiprostart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.advhiprostart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.advhiprostart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.advhiprostart.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.advhiprostart, True)
        Me.advhiprostart.Location = New System.Drawing.Point(177, 28)
        Me.advhiprostart.Name = "advhiprostart"
        Me.advhiprostart.Size = New System.Drawing.Size(87, 15)
        Me.advhiprostart.TabIndex = 1
        '
        'lkellydivisor
        '
        Me.lkellydivisor.BackColor = System.Drawing.Color.White
        Me.lkellydivisor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lkellydivisor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lkellydivisor.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkellydivisor.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.lkellydivisor, True)
        Me.lkellydivisor.Location = New System.Drawing.Point(177, 150)
        Me.lkellydivisor.Name = "lkellydivisor"
        Me.lkellydivisor.Size = New System.Drawing.Size(87, 15)
        Me.lkellydivisor.TabIndex = 18
        '
        'lkellypercent
        '
        Me.lkellypercent.BackColor = System.Drawing.Color.White
        Me.lkellypercent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lkellypercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lkellypercent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkellypercent.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.lkellypercent, True)
        Me.lkellypercent.Location = New System.Drawing.Point(177, 126)
        Me.lkellypercent.Name = "lkellypercent"
        Me.lkellypercent.Size = New System.Drawing.Size(87, 15)
        Me.lkellypercent.TabIndex = 17
        '
        'goffstart
        '
        Me.goffstart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.goffstart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.goffstart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.goffstart, True)
        Me.goffstart.Location = New System.Drawing.Point(177, 352)
        Me.goffstart.Name = "goffstart"
        Me.goffstart.Size = New System.Drawing.Size(87, 15)
        Me.goffstart.TabIndex = 335
        '
        'goffpercent
        '
        Me.goffpercent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.goffpercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.goffpercent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.goffpercent, True)
        Me.goffpercent.Location = New System.Drawing.Point(177, 376)
        Me.goffpercent.Name = "goffpercent"
        Me.goffpercent.Size = New System.Drawing.Size(87, 15)
        Me.goffpercent.TabIndex = 336
        '
        'gofflarge
        '
        Me.gofflarge.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gofflarge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gofflarge.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.gofflarge, True)
        Me.gofflarge.Location = New System.Drawing.Point(177, 424)
        Me.gofflarge.Name = "gofflarge"
        Me.gofflarge.Size = New System.Drawing.Size(87, 15)
        Me.gofflarge.TabIndex = 337
        '
        'goffrecover
        '
        Me.goffrecover.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.goffrecover.Dock = System.Windows.Forms.DockStyle.Fill
        Me.goffrecover.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.goffrecover, True)
        Me.goffrecover.Location = New System.Drawing.Point(175, 450)
        Me.goffrecover.Margin = New System.Windows.Forms.Padding(1, 5, 1, 1)
        Me.goffrecover.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.goffrecover.Name = "goffrecover"
        Me.goffrecover.Size = New System.Drawing.Size(91, 21)
        Me.goffrecover.TabIndex = 333
        Me.goffrecover.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'layupdownstar
        '
        Me.layupdownstar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.layupdownstar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layupdownstar.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.layupdownstar, True)
        Me.layupdownstar.Location = New System.Drawing.Point(141, 40)
        Me.layupdownstar.Name = "layupdownstar"
        Me.layupdownstar.Size = New System.Drawing.Size(85, 15)
        Me.layupdownstar.TabIndex = 293
        '
        'layupdownpe
        '
        Me.layupdownpe.DecimalPlaces = 2
        Me.layupdownpe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layupdownpe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.layupdownpe, True)
        Me.layupdownpe.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.layupdownpe.Location = New System.Drawing.Point(141, 63)
        Me.layupdownpe.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.layupdownpe.Name = "layupdownpe"
        Me.layupdownpe.Size = New System.Drawing.Size(85, 22)
        Me.layupdownpe.TabIndex = 295
        Me.layupdownpe.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'layupdownwi
        '
        Me.layupdownwi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layupdownwi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.layupdownwi, True)
        Me.layupdownwi.Location = New System.Drawing.Point(141, 155)
        Me.layupdownwi.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.layupdownwi.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.layupdownwi.Name = "layupdownwi"
        Me.layupdownwi.Size = New System.Drawing.Size(85, 22)
        Me.layupdownwi.TabIndex = 298
        Me.layupdownwi.Value = New Decimal(New Integer() {20, 0, 0, -2147483648})
        '
        'layupdownlos
        '
        Me.layupdownlos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layupdownlos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.layupdownlos, True)
        Me.layupdownlos.Location = New System.Drawing.Point(141, 186)
        Me.layupdownlos.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.layupdownlos.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.layupdownlos.Name = "layupdownlos"
        Me.layupdownlos.Size = New System.Drawing.Size(85, 22)
        Me.layupdownlos.TabIndex = 299
        Me.layupdownlos.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'y1
        '
        Me.y1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.y1, 2)
        Me.y1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.y1, True)
        Me.y1.Location = New System.Drawing.Point(164, 67)
        Me.y1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.y1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(62, 20)
        Me.y1.TabIndex = 45
        Me.y1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'layxyzstartl
        '
        Me.layxyzstartl.AcceptsReturn = True
        Me.layxyzstartl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.layxyzstartl, 3)
        Me.layxyzstartl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyzstartl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.layxyzstartl, True)
        Me.layxyzstartl.Location = New System.Drawing.Point(133, 25)
        Me.layxyzstartl.Name = "layxyzstartl"
        Me.layxyzstartl.Size = New System.Drawing.Size(93, 15)
        Me.layxyzstartl.TabIndex = 299
        '
        'layxyzperl
        '
        Me.layxyzperl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.layxyzperl, 3)
        Me.layxyzperl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layxyzperl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.layxyzperl, True)
        Me.layxyzperl.Location = New System.Drawing.Point(133, 46)
        Me.layxyzperl.Name = "layxyzperl"
        Me.layxyzperl.Size = New System.Drawing.Size(93, 15)
        Me.layxyzperl.TabIndex = 300
        '
        'x1
        '
        Me.x1.BackColor = System.Drawing.Color.White
        Me.x1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x1, True)
        Me.x1.Location = New System.Drawing.Point(4, 93)
        Me.x1.Name = "x1"
        Me.x1.Size = New System.Drawing.Size(25, 13)
        Me.x1.TabIndex = 46
        '
        'x2
        '
        Me.x2.BackColor = System.Drawing.Color.White
        Me.x2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x2, True)
        Me.x2.Location = New System.Drawing.Point(36, 93)
        Me.x2.Name = "x2"
        Me.x2.Size = New System.Drawing.Size(25, 13)
        Me.x2.TabIndex = 47
        '
        'x3
        '
        Me.x3.BackColor = System.Drawing.Color.White
        Me.x3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x3, True)
        Me.x3.Location = New System.Drawing.Point(68, 93)
        Me.x3.Name = "x3"
        Me.x3.Size = New System.Drawing.Size(25, 13)
        Me.x3.TabIndex = 48
        '
        'x5
        '
        Me.x5.BackColor = System.Drawing.Color.White
        Me.x5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x5, True)
        Me.x5.Location = New System.Drawing.Point(133, 93)
        Me.x5.Name = "x5"
        Me.x5.Size = New System.Drawing.Size(24, 13)
        Me.x5.TabIndex = 50
        '
        'x4
        '
        Me.x4.BackColor = System.Drawing.Color.White
        Me.x4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x4, True)
        Me.x4.Location = New System.Drawing.Point(100, 93)
        Me.x4.Name = "x4"
        Me.x4.Size = New System.Drawing.Size(26, 13)
        Me.x4.TabIndex = 49
        '
        'x6
        '
        Me.x6.BackColor = System.Drawing.Color.White
        Me.x6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x6, True)
        Me.x6.Location = New System.Drawing.Point(164, 93)
        Me.x6.Name = "x6"
        Me.x6.Size = New System.Drawing.Size(25, 13)
        Me.x6.TabIndex = 51
        '
        'x7
        '
        Me.x7.BackColor = System.Drawing.Color.White
        Me.x7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x7, True)
        Me.x7.Location = New System.Drawing.Point(196, 93)
        Me.x7.Name = "x7"
        Me.x7.Size = New System.Drawing.Size(30, 13)
        Me.x7.TabIndex = 52
        '
        'x8
        '
        Me.x8.BackColor = System.Drawing.Color.White
        Me.x8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x8, True)
        Me.x8.Location = New System.Drawing.Point(4, 114)
        Me.x8.Name = "x8"
        Me.x8.Size = New System.Drawing.Size(25, 13)
        Me.x8.TabIndex = 53
        '
        'x9
        '
        Me.x9.BackColor = System.Drawing.Color.White
        Me.x9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x9, True)
        Me.x9.Location = New System.Drawing.Point(36, 114)
        Me.x9.Name = "x9"
        Me.x9.Size = New System.Drawing.Size(25, 13)
        Me.x9.TabIndex = 54
        '
        'x10
        '
        Me.x10.BackColor = System.Drawing.Color.White
        Me.x10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x10, True)
        Me.x10.Location = New System.Drawing.Point(68, 114)
        Me.x10.Name = "x10"
        Me.x10.Size = New System.Drawing.Size(25, 13)
        Me.x10.TabIndex = 55
        '
        'x11
        '
        Me.x11.BackColor = System.Drawing.Color.White
        Me.x11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x11, True)
        Me.x11.Location = New System.Drawing.Point(100, 114)
        Me.x11.Name = "x11"
        Me.x11.Size = New System.Drawing.Size(26, 13)
        Me.x11.TabIndex = 56
        '
        'x12
        '
        Me.x12.BackColor = System.Drawing.Color.White
        Me.x12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x12, True)
        Me.x12.Location = New System.Drawing.Point(133, 114)
        Me.x12.Name = "x12"
        Me.x12.Size = New System.Drawing.Size(24, 13)
        Me.x12.TabIndex = 57
        '
        'x13
        '
        Me.x13.BackColor = System.Drawing.Color.White
        Me.x13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x13, True)
        Me.x13.Location = New System.Drawing.Point(164, 114)
        Me.x13.Name = "x13"
        Me.x13.Size = New System.Drawing.Size(25, 13)
        Me.x13.TabIndex = 58
        '
        'x14
        '
        Me.x14.BackColor = System.Drawing.Color.White
        Me.x14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x14, True)
        Me.x14.Location = New System.Drawing.Point(196, 114)
        Me.x14.Name = "x14"
        Me.x14.Size = New System.Drawing.Size(30, 13)
        Me.x14.TabIndex = 59
        '
        'x15
        '
        Me.x15.BackColor = System.Drawing.Color.White
        Me.x15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x15, True)
        Me.x15.Location = New System.Drawing.Point(4, 135)
        Me.x15.Name = "x15"
        Me.x15.Size = New System.Drawing.Size(25, 13)
        Me.x15.TabIndex = 60
        '
        'x16
        '
        Me.x16.BackColor = System.Drawing.Color.White
        Me.x16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x16, True)
        Me.x16.Location = New System.Drawing.Point(36, 135)
        Me.x16.Name = "x16"
        Me.x16.Size = New System.Drawing.Size(25, 13)
        Me.x16.TabIndex = 61
        '
        'x17
        '
        Me.x17.BackColor = System.Drawing.Color.White
        Me.x17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x17, True)
        Me.x17.Location = New System.Drawing.Point(68, 135)
        Me.x17.Name = "x17"
        Me.x17.Size = New System.Drawing.Size(25, 13)
        Me.x17.TabIndex = 62
        '
        'x18
        '
        Me.x18.BackColor = System.Drawing.Color.White
        Me.x18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x18, True)
        Me.x18.Location = New System.Drawing.Point(100, 135)
        Me.x18.Name = "x18"
        Me.x18.Size = New System.Drawing.Size(26, 13)
        Me.x18.TabIndex = 63
        '
        'x19
        '
        Me.x19.BackColor = System.Drawing.Color.White
        Me.x19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x19, True)
        Me.x19.Location = New System.Drawing.Point(133, 135)
        Me.x19.Name = "x19"
        Me.x19.Size = New System.Drawing.Size(24, 13)
        Me.x19.TabIndex = 64
        '
        'x20
        '
        Me.x20.BackColor = System.Drawing.Color.White
        Me.x20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.x20, True)
        Me.x20.Location = New System.Drawing.Point(164, 135)
        Me.x20.Name = "x20"
        Me.x20.Size = New System.Drawing.Size(25, 13)
        Me.x20.TabIndex = 65
        '
        'laypercentagetobet
        '
        Me.laypercentagetobet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.laypercentagetobet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laypercentagetobet.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laypercentagetobet, True)
        Me.laypercentagetobet.Location = New System.Drawing.Point(156, 417)
        Me.laypercentagetobet.Name = "laypercentagetobet"
        Me.laypercentagetobet.Size = New System.Drawing.Size(95, 15)
        Me.laypercentagetobet.TabIndex = 11
        '
        'layperliabilitystart
        '
        Me.layperliabilitystart.BackColor = System.Drawing.Color.White
        Me.layperliabilitystart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.layperliabilitystart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layperliabilitystart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.layperliabilitystart, True)
        Me.layperliabilitystart.Location = New System.Drawing.Point(156, 281)
        Me.layperliabilitystart.Name = "layperliabilitystart"
        Me.layperliabilitystart.Size = New System.Drawing.Size(95, 15)
        Me.layperliabilitystart.TabIndex = 9
        '
        'laymix3
        '
        Me.laymix3.BackColor = System.Drawing.Color.White
        Me.laymix3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.laymix3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laymix3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laymix3, True)
        Me.laymix3.Location = New System.Drawing.Point(156, 217)
        Me.laymix3.Name = "laymix3"
        Me.laymix3.Size = New System.Drawing.Size(95, 15)
        Me.laymix3.TabIndex = 10
        '
        'layliability
        '
        Me.layliability.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.layliability.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layliability.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.layliability, True)
        Me.layliability.Location = New System.Drawing.Point(156, 111)
        Me.layliability.Name = "layliability"
        Me.layliability.Size = New System.Drawing.Size(95, 15)
        Me.layliability.TabIndex = 2
        '
        'laymix2
        '
        Me.laymix2.BackColor = System.Drawing.Color.White
        Me.laymix2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.laymix2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.laymix2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.laymix2, True)
        Me.laymix2.Location = New System.Drawing.Point(156, 196)
        Me.laymix2.Name = "laymix2"
        Me.laymix2.Size = New System.Drawing.Size(95, 15)
        Me.laymix2.TabIndex = 9
        '
        'laymix1
        '
        Me.laymix1.BackColor = System.Drawing.Color.White
        Me.laymix1.BorderStyle = System.Windows.Forms.BorderStyle.None
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
