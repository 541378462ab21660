Partial Class systemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter
        Me.onethreestart = New System.Windows.Forms.TextBox
        Me.onethreeper = New System.Windows.Forms.TextBox
        Me.lpercentagestart = New System.Windows.Forms.TextBox
        Me.percentagetobet = New System.Windows.Forms.TextBox
        Me.leveladvstart = New System.Windows.Forms.TextBox
        Me.leveladvper = New System.Windows.Forms.TextBox
        Me.leveladvx = New System.Windows.Forms.NumericUpDown
        Me.dalembertreset = New System.Windows.Forms.NumericUpDown
        Me.dalembertpercent = New System.Windows.Forms.TextBox
        Me.dalembertstart = New System.Windows.Forms.TextBox
        Me.tparlaystart = New System.Windows.Forms.TextBox
        Me.tparlayreset = New System.Windows.Forms.TextBox
        Me.tparlaypercent = New System.Windows.Forms.TextBox
        Me.prostartbank = New System.Windows.Forms.TextBox
        Me.propercenttobet = New System.Windows.Forms.TextBox
        Me.lprodivisor = New System.Windows.Forms.TextBox
        Me.fibperl = New System.Windows.Forms.TextBox
        Me.fibstartl = New System.Windows.Forms.TextBox
        Me.prostoplossvalue = New System.Windows.Forms.NumericUpDown
        Me.s13 = New System.Windows.Forms.NumericUpDown
        Me.lsecmaxstake = New System.Windows.Forms.TextBox
        Me.s12 = New System.Windows.Forms.NumericUpDown
        Me.s11 = New System.Windows.Forms.NumericUpDown
        Me.s10 = New System.Windows.Forms.NumericUpDown
        Me.s9 = New System.Windows.Forms.NumericUpDown
        Me.s8 = New System.Windows.Forms.NumericUpDown
        Me.s7 = New System.Windows.Forms.NumericUpDown
        Me.s6 = New System.Windows.Forms.NumericUpDown
        Me.s5 = New System.Windows.Forms.NumericUpDown
        Me.s4 = New System.Windows.Forms.NumericUpDown
        Me.s3 = New System.Windows.Forms.NumericUpDown
        Me.s2 = New System.Windows.Forms.NumericUpDown
        Me.lthirteen = New System.Windows.Forms.TextBox
        Me.ltwelve = New System.Windows.Forms.TextBox
        Me.leleven = New System.Windows.Forms.TextBox
        Me.lone = New System.Windows.Forms.TextBox
        Me.lten = New System.Windows.Forms.TextBox
        Me.ltwo = New System.Windows.Forms.TextBox
        Me.lthree = New System.Windows.Forms.TextBox
        Me.lnine = New System.Windows.Forms.TextBox
        Me.lfour = New System.Windows.Forms.TextBox
        Me.lfive = New System.Windows.Forms.TextBox
        Me.leight = New System.Windows.Forms.TextBox
        Me.lsix = New System.Windows.Forms.TextBox
        Me.lseven = New System.Windows.Forms.TextBox
        Me.s1 = New System.Windows.Forms.NumericUpDown
        Me.secstartl = New System.Windows.Forms.TextBox
        Me.rootperl = New System.Windows.Forms.TextBox
        Me.tkellydivisor = New System.Windows.Forms.TextBox
        Me.advfixedstart = New System.Windows.Forms.TextBox
        Me.advfixedper = New System.Windows.Forms.NumericUpDown
        Me.tkellystart = New System.Windows.Forms.TextBox
        Me.tkellypercent = New System.Windows.Forms.TextBox
        Me.rootstartl = New System.Windows.Forms.TextBox
        Me.rec3bets = New System.Windows.Forms.NumericUpDown
        Me.sawstoplos = New System.Windows.Forms.NumericUpDown
        Me.sawtarge = New System.Windows.Forms.NumericUpDown
        Me.rec3cycles = New System.Windows.Forms.NumericUpDown
        Me.sawstar = New System.Windows.Forms.TextBox
        Me.rec3startbank = New System.Windows.Forms.TextBox
        Me.rec3percent = New System.Windows.Forms.TextBox
        Me.rollp = New System.Windows.Forms.TextBox
        Me.rollb = New System.Windows.Forms.TextBox
        Me.rt2bets = New System.Windows.Forms.NumericUpDown
        Me.rt2per = New System.Windows.Forms.TextBox
        Me.rt2start = New System.Windows.Forms.TextBox
        Me.bperrecstart = New System.Windows.Forms.TextBox
        Me.bperrecpercent = New System.Windows.Forms.TextBox
        Me.bperrecamount = New System.Windows.Forms.NumericUpDown
        Me.bperreccycle = New System.Windows.Forms.NumericUpDown
        Me.bperrecbets = New System.Windows.Forms.NumericUpDown
        Me.linflosepoints = New System.Windows.Forms.NumericUpDown
        Me.linfwinpoints = New System.Windows.Forms.NumericUpDown
        Me.linfstartbank = New System.Windows.Forms.TextBox
        Me.linfpercent = New System.Windows.Forms.TextBox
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
        Me.xyzstartl = New System.Windows.Forms.TextBox
        Me.xyzperl = New System.Windows.Forms.TextBox
        Me.y1 = New System.Windows.Forms.NumericUpDown
        Me.llp28start = New System.Windows.Forms.TextBox
        Me.llp28percent = New System.Windows.Forms.TextBox
        Me.ht3l = New System.Windows.Forms.NumericUpDown
        Me.ht2l = New System.Windows.Forms.TextBox
        Me.ht1l = New System.Windows.Forms.TextBox
        Me.book2 = New System.Windows.Forms.TextBox
        Me.book1 = New System.Windows.Forms.TextBox
        Me.lretire3 = New System.Windows.Forms.TextBox
        Me.labstoploss = New System.Windows.Forms.TextBox
        Me.lretire1 = New System.Windows.Forms.TextBox
        Me.lretire2 = New System.Windows.Forms.TextBox
        Me.labstartbankl = New System.Windows.Forms.TextBox
        Me.labolow = New System.Windows.Forms.NumericUpDown
        Me.labohigh = New System.Windows.Forms.NumericUpDown
        Me.phantomodds = New System.Windows.Forms.NumericUpDown
        Me.phantomno = New System.Windows.Forms.NumericUpDown
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.DoubleBufferedTableLayoutPanel2 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.NewPanel11 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel17 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.rt2link = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.NewPanelEx19 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX
        Me.NewPanelEx20 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.bperreclink = New System.Windows.Forms.CheckBox
        Me.bperreccom = New System.Windows.Forms.CheckBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.bperrecinitialstake = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.NewPanel8 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel3 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.NewPanel12 = New RENTELIO.NewPanel
        Me.NewPanel10 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel4 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.NewPanelEx18 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX
        Me.linflink = New System.Windows.Forms.CheckBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.linflose = New System.Windows.Forms.ComboBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.linfwin = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.upxi = New System.Windows.Forms.CheckBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.NewPanel13 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel16 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.NewPanelEx17 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX
        Me.Label56 = New System.Windows.Forms.Label
        Me.NewPanel5 = New RENTELIO.NewPanel
        Me.Label58 = New System.Windows.Forms.Label
        Me.NewPanel7 = New RENTELIO.NewPanel
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ifwin = New System.Windows.Forms.ComboBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.iflose = New System.Windows.Forms.ComboBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.NewPanelEx16 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.llp28link = New System.Windows.Forms.CheckBox
        Me.NewPanel9 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel11 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.ht4l = New System.Windows.Forms.CheckBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.NewPanelEx22 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX
        Me.NewPanelEx12 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX
        Me.booklink = New System.Windows.Forms.CheckBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.reverselabouchere = New System.Windows.Forms.CheckBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.NewPanelEx13 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX
        Me.NewPanelEx14 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem
        Me.DoubleBufferedTableLayoutPanel19 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.DoubleBufferedTableLayoutPanel20 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.DoubleBufferedTableLayoutPanel1 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.NewPanel4 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel18 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.NewPanelEx5 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.NewPanelEx2 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.NewPanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.l1326per = New System.Windows.Forms.Label
        Me.l1326start = New System.Windows.Forms.Label
        Me.onethreeratchet = New System.Windows.Forms.CheckBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.perman = New System.Windows.Forms.CheckBox
        Me.ratchet = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.pwd = New System.Windows.Forms.CheckBox
        Me.NewPanel26 = New RENTELIO.NewPanel
        Me.onethreelastbet = New System.Windows.Forms.CheckBox
        Me.NewPanel3 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel6 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.fibresetbox = New System.Windows.Forms.CheckBox
        Me.dalembertlink = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.NewPanelEx3 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.prolabel2 = New System.Windows.Forms.Label
        Me.prolabel1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.tparlaylink = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.proratchet = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.fibseq2 = New System.Windows.Forms.CheckBox
        Me.fibseq1 = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.NewPanelEx4 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.NewPanel25 = New RENTELIO.NewPanel
        Me.prointcheck = New System.Windows.Forms.CheckBox
        Me.NewPanelEx6 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.NewPanelEx7 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX
        Me.NewPanel2 = New RENTELIO.NewPanel
        Me.NewPanel23 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel12 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.NewPanelEx8 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.NewPanel21 = New RENTELIO.NewPanel
        Me.NewPanel22 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel15 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.NewPanelEx9 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX
        Me.NewPanel6 = New RENTELIO.NewPanel
        Me.advfixedlb = New System.Windows.Forms.CheckBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.square2 = New System.Windows.Forms.CheckBox
        Me.square1 = New System.Windows.Forms.CheckBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.NewPanelEx10 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX
        Me.NewPanelEx11 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.DoubleBufferedTableLayoutPanel22 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.NewPanel34 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel28 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.sawcom = New System.Windows.Forms.CheckBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.sawlin = New System.Windows.Forms.CheckBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.rec3recover = New System.Windows.Forms.NumericUpDown
        Me.Label107 = New System.Windows.Forms.Label
        Me.NewPanelEx21 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX
        Me.rec3dynamic = New System.Windows.Forms.CheckBox
        Me.rec3stake = New System.Windows.Forms.CheckBox
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX
        Me.NewPanel27 = New RENTELIO.NewPanel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.rec3com = New System.Windows.Forms.CheckBox
        Me.NewPanel24 = New RENTELIO.NewPanel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.NewPanelEx15 = New DevComponents.DotNetBar.PanelEx
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX
        Me.rolll = New System.Windows.Forms.CheckBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.rollanal = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.NewPanel28 = New RENTELIO.NewPanel
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem
        Me.NewPanel16 = New RENTELIO.NewPanel
        Me.Label79 = New System.Windows.Forms.Label
        Me.NewPanel17 = New RENTELIO.NewPanel
        Me.Label80 = New System.Windows.Forms.Label
        Me.NewPanel18 = New RENTELIO.NewPanel
        Me.Label81 = New System.Windows.Forms.Label
        Me.NewPanel19 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel10 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.NewPanel1 = New RENTELIO.NewPanel
        Me.NewPanel20 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel7 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.newPanel14 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel8 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.Label74 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.NewPanel15 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel9 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.DoubleBufferedTableLayoutPanel13 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.DoubleBufferedTableLayoutPanel14 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leveladvx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dalembertreset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prostoplossvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.advfixedper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rec3bets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sawstoplos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sawtarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rec3cycles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rt2bets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bperrecamount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bperreccycle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bperrecbets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linflosepoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linfwinpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ht3l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labolow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labohigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.phantomodds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.phantomno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel2.SuspendLayout()
        Me.NewPanel11.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel17.SuspendLayout()
        Me.NewPanelEx19.SuspendLayout()
        Me.NewPanelEx20.SuspendLayout()
        Me.NewPanel8.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel3.SuspendLayout()
        Me.NewPanel10.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel4.SuspendLayout()
        Me.NewPanelEx18.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.NewPanel13.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel16.SuspendLayout()
        Me.NewPanelEx17.SuspendLayout()
        Me.NewPanel5.SuspendLayout()
        Me.NewPanel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.NewPanelEx16.SuspendLayout()
        Me.NewPanel9.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel11.SuspendLayout()
        Me.NewPanelEx22.SuspendLayout()
        Me.NewPanelEx12.SuspendLayout()
        Me.NewPanelEx13.SuspendLayout()
        Me.NewPanelEx14.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel19.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel20.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        Me.NewPanel4.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel18.SuspendLayout()
        Me.NewPanelEx5.SuspendLayout()
        Me.NewPanelEx2.SuspendLayout()
        Me.NewPanelEx1.SuspendLayout()
        Me.NewPanel3.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel6.SuspendLayout()
        Me.NewPanelEx3.SuspendLayout()
        Me.NewPanelEx4.SuspendLayout()
        Me.NewPanelEx6.SuspendLayout()
        Me.NewPanelEx7.SuspendLayout()
        Me.NewPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel12.SuspendLayout()
        Me.NewPanelEx8.SuspendLayout()
        Me.NewPanel21.SuspendLayout()
        Me.NewPanel22.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel15.SuspendLayout()
        Me.NewPanelEx9.SuspendLayout()
        Me.NewPanelEx10.SuspendLayout()
        Me.NewPanelEx11.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel22.SuspendLayout()
        Me.NewPanel34.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel28.SuspendLayout()
        CType(Me.rec3recover, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NewPanelEx21.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.NewPanel24.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.NewPanelEx15.SuspendLayout()
        Me.NewPanel16.SuspendLayout()
        Me.NewPanel17.SuspendLayout()
        Me.NewPanel18.SuspendLayout()
        Me.NewPanel19.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel7.SuspendLayout()
        Me.newPanel14.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel8.SuspendLayout()
        Me.NewPanel15.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel13.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel14.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox3.Location = New System.Drawing.Point(113, 130)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(77, 13)
        Me.TextBox3.TabIndex = 66
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Silver
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Navy
        Me.Label77.Location = New System.Drawing.Point(1, 1)
        Me.Label77.Margin = New System.Windows.Forms.Padding(0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(192, 34)
        Me.Label77.TabIndex = 290
        Me.Label77.Text = "XYZ Settings"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(1, 36)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(134, 27)
        Me.Label78.TabIndex = 45
        Me.Label78.Text = "Sequence length"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDown1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(139, 39)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDown1.TabIndex = 45
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox1
        '
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.ComboBox1.Location = New System.Drawing.Point(58, 152)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(132, 21)
        Me.ComboBox1.TabIndex = 67
        Me.ComboBox1.Text = "Go Down One Place "
        '
        'ComboBox2
        '
        Me.ComboBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.ComboBox2.Location = New System.Drawing.Point(58, 179)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(132, 21)
        Me.ComboBox2.TabIndex = 68
        Me.ComboBox2.Text = "Go Up One Place "
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox4.Location = New System.Drawing.Point(4, 67)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(20, 13)
        Me.TextBox4.TabIndex = 46
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox5.Location = New System.Drawing.Point(31, 67)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(20, 13)
        Me.TextBox5.TabIndex = 47
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox6.Location = New System.Drawing.Point(58, 67)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(20, 13)
        Me.TextBox6.TabIndex = 48
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox7.Location = New System.Drawing.Point(113, 67)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(19, 13)
        Me.TextBox7.TabIndex = 50
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox8.Location = New System.Drawing.Point(85, 67)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(21, 13)
        Me.TextBox8.TabIndex = 49
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox9.Location = New System.Drawing.Point(139, 67)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(20, 13)
        Me.TextBox9.TabIndex = 51
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox10.Location = New System.Drawing.Point(166, 67)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(24, 13)
        Me.TextBox10.TabIndex = 52
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox11.Location = New System.Drawing.Point(4, 88)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(20, 13)
        Me.TextBox11.TabIndex = 53
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox12.Location = New System.Drawing.Point(31, 88)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(20, 13)
        Me.TextBox12.TabIndex = 54
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox13.Location = New System.Drawing.Point(58, 88)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(20, 13)
        Me.TextBox13.TabIndex = 55
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox14.Location = New System.Drawing.Point(85, 88)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(21, 13)
        Me.TextBox14.TabIndex = 56
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.White
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox15.Location = New System.Drawing.Point(113, 88)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(19, 13)
        Me.TextBox15.TabIndex = 57
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.White
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox16.Location = New System.Drawing.Point(139, 88)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(20, 13)
        Me.TextBox16.TabIndex = 58
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox17.Location = New System.Drawing.Point(166, 88)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(24, 13)
        Me.TextBox17.TabIndex = 59
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox18.Location = New System.Drawing.Point(4, 109)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(20, 13)
        Me.TextBox18.TabIndex = 60
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.White
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox19.Location = New System.Drawing.Point(31, 109)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(20, 13)
        Me.TextBox19.TabIndex = 61
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox20.Location = New System.Drawing.Point(58, 109)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(20, 13)
        Me.TextBox20.TabIndex = 62
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.White
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox21.Location = New System.Drawing.Point(85, 109)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(21, 13)
        Me.TextBox21.TabIndex = 63
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.White
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox22.Location = New System.Drawing.Point(113, 109)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(19, 13)
        Me.TextBox22.TabIndex = 64
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox23.Location = New System.Drawing.Point(139, 109)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(20, 13)
        Me.TextBox23.TabIndex = 65
        '
        'TextBox24
        '
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox24.Location = New System.Drawing.Point(136, 39)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(133, 13)
        Me.TextBox24.TabIndex = 303
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(1, 136)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(271, 27)
        Me.CheckBox2.TabIndex = 305
        Me.CheckBox2.Text = "Link Ponts Value to Cumulative Bank "
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(4, 59)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(125, 22)
        Me.Label86.TabIndex = 293
        Me.Label86.Text = " % of Bank to = 1 Point "
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Silver
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Navy
        Me.Label87.Location = New System.Drawing.Point(1, 1)
        Me.Label87.Margin = New System.Windows.Forms.Padding(0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(271, 34)
        Me.Label87.TabIndex = 291
        Me.Label87.Text = "Up X Down Y Settings"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(4, 36)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(125, 22)
        Me.Label88.TabIndex = 292
        Me.Label88.Text = "Start Bank"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox25
        '
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox25.Location = New System.Drawing.Point(136, 62)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(133, 13)
        Me.TextBox25.TabIndex = 304
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(192, 109)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(77, 26)
        Me.Label82.TabIndex = 302
        Me.Label82.Text = "Points"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DecimalPlaces = 1
        Me.NumericUpDown2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown2.Location = New System.Drawing.Point(136, 112)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(49, 21)
        Me.NumericUpDown2.TabIndex = 300
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox3
        '
        Me.ComboBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Go Up ", "Go Down"})
        Me.ComboBox3.Location = New System.Drawing.Point(50, 112)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(79, 23)
        Me.ComboBox3.TabIndex = 298
        Me.ComboBox3.Text = "Go Up "
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(4, 109)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(39, 26)
        Me.Label83.TabIndex = 295
        Me.Label83.Text = "If lose"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(4, 82)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(39, 26)
        Me.Label84.TabIndex = 294
        Me.Label84.Text = "If Win"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox4
        '
        Me.ComboBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Go Up ", "Go Down"})
        Me.ComboBox4.Location = New System.Drawing.Point(50, 85)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(79, 23)
        Me.ComboBox4.TabIndex = 297
        Me.ComboBox4.Text = "Go Down"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DecimalPlaces = 1
        Me.NumericUpDown3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown3.Location = New System.Drawing.Point(136, 85)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(49, 21)
        Me.NumericUpDown3.TabIndex = 299
        Me.NumericUpDown3.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(192, 82)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(77, 26)
        Me.Label85.TabIndex = 301
        Me.Label85.Text = "Points"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub
End Class
