Partial Class autosettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.ButtonItem78 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem85 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem86 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem87 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem88 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem89 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem90 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem91 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem92 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem83 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem84 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem93 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem94 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem95 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem98 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem99 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem100 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem101 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem102 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem103 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem104 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem105 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem106 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem107 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem108 = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelItem6 = New DevComponents.DotNetBar.LabelItem()
        Me.ButtonItem109 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem110 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem111 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem112 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem113 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem114 = New DevComponents.DotNetBar.ButtonItem()
        Me.wait1 = New DevComponents.DotNetBar.ButtonItem()
        Me.wait2 = New DevComponents.DotNetBar.ButtonItem()
        Me.wait3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem118 = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelItem7 = New DevComponents.DotNetBar.LabelItem()
        Me.searchquick = New DevComponents.DotNetBar.TextBoxItem()
        Me.ButtonItem119 = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelItem8 = New DevComponents.DotNetBar.LabelItem()
        Me.searchquick2 = New DevComponents.DotNetBar.TextBoxItem()
        Me.ButtonItem120 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem121 = New DevComponents.DotNetBar.ButtonItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.DoubleBufferedTableLayoutPanel22 = New DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel23 = New DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel24 = New DoubleBufferedTableLayoutPanel()
        Me.GroupPanel13 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel31 = New DoubleBufferedTableLayoutPanel()
        Me.checkfavper3 = New System.Windows.Forms.CheckBox()
        Me.selectand4 = New System.Windows.Forms.NumericUpDown()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.selectand3 = New System.Windows.Forms.ComboBox()
        Me.favpervaluec = New System.Windows.Forms.NumericUpDown()
        Me.NewPanel4 = New RENTELIO.NewPanel()
        Me.DoubleBufferedTableLayoutPanel32 = New DoubleBufferedTableLayoutPanel()
        Me.max2 = New System.Windows.Forms.NumericUpDown()
        Me.min2 = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ExpandablePanel12 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.DoubleBufferedTableLayoutPanel5 = New DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel14 = New DoubleBufferedTableLayoutPanel()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.DoubleBufferedTableLayoutPanel10 = New DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel12 = New DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel15 = New DoubleBufferedTableLayoutPanel()
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.NewPanel1 = New RENTELIO.NewPanel()
        Me.DoubleBufferedTableLayoutPanel1 = New DoubleBufferedTableLayoutPanel()
        Me.owncell = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ExpandablePanel7 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel2 = New DoubleBufferedTableLayoutPanel()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ExpandablePanel3 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel4 = New DoubleBufferedTableLayoutPanel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.t2 = New System.Windows.Forms.TextBox()
        Me.t3 = New System.Windows.Forms.TextBox()
        Me.t5 = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.t6 = New System.Windows.Forms.TextBox()
        Me.t4 = New System.Windows.Forms.TextBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel16 = New DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel8 = New DoubleBufferedTableLayoutPanel()
        Me.checkfavper = New System.Windows.Forms.CheckBox()
        Me.favpervalue = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.DoubleBufferedTableLayoutPanel18 = New DoubleBufferedTableLayoutPanel()
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel9 = New DoubleBufferedTableLayoutPanel()
        Me.checkfavper2 = New System.Windows.Forms.CheckBox()
        Me.selectand2 = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.selectand1 = New System.Windows.Forms.ComboBox()
        Me.favpervalueb = New System.Windows.Forms.NumericUpDown()
        Me.NewPanel2 = New RENTELIO.NewPanel()
        Me.DoubleBufferedTableLayoutPanel3 = New DoubleBufferedTableLayoutPanel()
        Me.max = New System.Windows.Forms.NumericUpDown()
        Me.min = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ExpandablePanel6 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel20 = New DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel7 = New DoubleBufferedTableLayoutPanel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.f1 = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.a1 = New System.Windows.Forms.ComboBox()
        Me.v1 = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.f2 = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.a2 = New System.Windows.Forms.ComboBox()
        Me.v2 = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.f3 = New System.Windows.Forms.NumericUpDown()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.a3 = New System.Windows.Forms.ComboBox()
        Me.v3 = New System.Windows.Forms.NumericUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.f4 = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.a4 = New System.Windows.Forms.ComboBox()
        Me.v4 = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.buildfavon = New System.Windows.Forms.CheckBox()
        Me.buildfavvalue = New System.Windows.Forms.NumericUpDown()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.DoubleBufferedTableLayoutPanel21 = New DoubleBufferedTableLayoutPanel()
        Me.fno = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ExpandablePanel5 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel17 = New DoubleBufferedTableLayoutPanel()
        Me.DoubleBufferedTableLayoutPanel6 = New DoubleBufferedTableLayoutPanel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tr1 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.l1 = New System.Windows.Forms.ComboBox()
        Me.o1 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tr2 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.l2 = New System.Windows.Forms.ComboBox()
        Me.o2 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tr3 = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.l3 = New System.Windows.Forms.ComboBox()
        Me.o3 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tr4 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.l4 = New System.Windows.Forms.ComboBox()
        Me.o4 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DoubleBufferedTableLayoutPanel19 = New DoubleBufferedTableLayoutPanel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.no = New System.Windows.Forms.NumericUpDown()
        Me.ExpandablePanel4 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.DoubleBufferedTableLayoutPanel11 = New DoubleBufferedTableLayoutPanel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel13 = New DoubleBufferedTableLayoutPanel()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel22.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel23.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel24.SuspendLayout()
        Me.GroupPanel13.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel31.SuspendLayout()
        CType(Me.selectand4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.favpervaluec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NewPanel4.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel32.SuspendLayout()
        CType(Me.max2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel12.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel5.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel14.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel10.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel12.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel15.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.NewPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        Me.ExpandablePanel7.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel2.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel3.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel4.SuspendLayout()
        Me.ExpandablePanel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel16.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel8.SuspendLayout()
        CType(Me.favpervalue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel18.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel9.SuspendLayout()
        CType(Me.selectand2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.favpervalueb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NewPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel3.SuspendLayout()
        CType(Me.max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel6.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel20.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel7.SuspendLayout()
        CType(Me.f1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.buildfavvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DoubleBufferedTableLayoutPanel21.SuspendLayout()
        CType(Me.fno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel5.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel17.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel6.SuspendLayout()
        CType(Me.tr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.o1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.o2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.o3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.o4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DoubleBufferedTableLayoutPanel19.SuspendLayout()
        CType(Me.no, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel4.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel11.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel13.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox6.Location = New System.Drawing.Point(44, 10)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(136, 22)
        Me.TextBox6.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label2.Location = New System.Drawing.Point(4, 7)
        Me.Label2.Name = "Label2"
            Me.Label2.Size = New System.Drawing.Size(33, 1)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Slot 7"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label49.Location = New System.Drawing.Point(4, 1)
        Me.Label49.Name = "Label49"
            Me.Label49.Size = New System.Drawing.Size(33, 1)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Slot 1"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label50.Location = New System.Drawing.Point(44, 1)
        Me.Label50.Name = "Label50"
            Me.Label50.Size = New System.Drawing.Size(136, 1)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "Default - non editable"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label51.Location = New System.Drawing.Point(4, 2)
        Me.Label51.Name = "Label51"
            Me.Label51.Size = New System.Drawing.Size(33, 1)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "Slot 2"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label52.Location = New System.Drawing.Point(4, 3)
        Me.Label52.Name = "Label52"
            Me.Label52.Size = New System.Drawing.Size(33, 1)
        Me.Label52.TabIndex = 3
        Me.Label52.Text = "Slot 3"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label53.Location = New System.Drawing.Point(4, 4)
        Me.Label53.Name = "Label53"
            Me.Label53.Size = New System.Drawing.Size(33, 1)
        Me.Label53.TabIndex = 4
        Me.Label53.Text = "Slot 4 "
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label54.Location = New System.Drawing.Point(4, 5)
        Me.Label54.Name = "Label54"
            Me.Label54.Size = New System.Drawing.Size(33, 1)
        Me.Label54.TabIndex = 5
        Me.Label54.Text = "Slot 5 "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox2.Location = New System.Drawing.Point(44, 5)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(136, 22)
        Me.TextBox2.TabIndex = 6
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox3.Location = New System.Drawing.Point(44, 6)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(136, 22)
        Me.TextBox3.TabIndex = 7
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox4.Location = New System.Drawing.Point(44, 7)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(136, 22)
        Me.TextBox4.TabIndex = 8
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox5.Location = New System.Drawing.Point(44, 8)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(136, 22)
        Me.TextBox5.TabIndex = 9
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label55.Location = New System.Drawing.Point(4, 6)
        Me.Label55.Name = "Label55"
            Me.Label55.Size = New System.Drawing.Size(33, 1)
        Me.Label55.TabIndex = 10
        Me.Label55.Text = "Slot 6"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox7.Location = New System.Drawing.Point(44, 9)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(136, 22)
        Me.TextBox7.TabIndex = 12
        '
        'ButtonItem78
        '
        Me.ButtonItem78.Name = "ButtonItem78"
        Me.ButtonItem78.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem85, Me.ButtonItem86, Me.ButtonItem87, Me.ButtonItem88, Me.ButtonItem89, Me.ButtonItem90, Me.ButtonItem91, Me.ButtonItem92})
        Me.ButtonItem78.Text = "Import From CSV"
        '
        'ButtonItem85
        '
        Me.ButtonItem85.Name = "ButtonItem85"
        Me.ButtonItem85.Text = "Import Selections in Column A"
        '
        'ButtonItem86
        '
        Me.ButtonItem86.Name = "ButtonItem86"
        Me.ButtonItem86.Text = "Import Selections in Column B"
        '
        'ButtonItem87
        '
        Me.ButtonItem87.Name = "ButtonItem87"
        Me.ButtonItem87.Text = "Import Selections in Column C"
        '
        'ButtonItem88
        '
        Me.ButtonItem88.Name = "ButtonItem88"
        Me.ButtonItem88.Text = "Import Selections in Column D"
        '
        'ButtonItem89
        '
        Me.ButtonItem89.Name = "ButtonItem89"
        Me.ButtonItem89.Text = "Import Selections in Column E"
        '
        'ButtonItem90
        '
        Me.ButtonItem90.Name = "ButtonItem90"
        Me.ButtonItem90.Text = "Import Selections in Column F"
        '
        'ButtonItem91
        '
        Me.ButtonItem91.Name = "ButtonItem91"
        Me.ButtonItem91.Text = "Import Selections in Column G"
        '
        'ButtonItem92
        '
        Me.ButtonItem92.Name = "ButtonItem92"
        Me.ButtonItem92.Text = "Import Selections in Column H"
        '
        'ButtonItem83
        '
        Me.ButtonItem83.Name = "ButtonItem83"
        Me.ButtonItem83.Text = "Imoprt From TXT"
        '
        'ButtonItem84
        '
        Me.ButtonItem84.Name = "ButtonItem84"
        Me.ButtonItem84.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem93, Me.ButtonItem94, Me.ButtonItem95})
        Me.ButtonItem84.Text = "Import Form Genie Generated CSV"
        '
        'ButtonItem93
        '
        Me.ButtonItem93.Name = "ButtonItem93"
        Me.ButtonItem93.Text = """Top"" Only"
        '
        'ButtonItem94
        '
        Me.ButtonItem94.Name = "ButtonItem94"
        Me.ButtonItem94.Text = """Save"" Only"
        '
        'ButtonItem95
        '
        Me.ButtonItem95.Name = "ButtonItem95"
        Me.ButtonItem95.Text = """Dutch"" Only"
        '
        'ButtonItem98
        '
        Me.ButtonItem98.Name = "ButtonItem98"
        Me.ButtonItem98.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem99, Me.ButtonItem100, Me.ButtonItem101, Me.ButtonItem102, Me.ButtonItem103, Me.ButtonItem104, Me.ButtonItem105, Me.ButtonItem106, Me.ButtonItem107, Me.ButtonItem108, Me.LabelItem6, Me.ButtonItem109, Me.ButtonItem110, Me.ButtonItem111, Me.ButtonItem112})
        Me.ButtonItem98.Text = "Add to Quick Pick List"
        '
        'ButtonItem99
        '
        Me.ButtonItem99.Name = "ButtonItem99"
        Me.ButtonItem99.Text = "UK Win (Horse Racing)"
        '
        'ButtonItem100
        '
        Me.ButtonItem100.Name = "ButtonItem100"
        Me.ButtonItem100.Text = "UK Place (Horse Racing)"
        '
        'ButtonItem101
        '
        Me.ButtonItem101.Name = "ButtonItem101"
        Me.ButtonItem101.Text = "IRE Win (Horse Racing)"
        '
        'ButtonItem102
        '
        Me.ButtonItem102.Name = "ButtonItem102"
        Me.ButtonItem102.Text = "IRE Place (Horse Racing)"
        '
        'ButtonItem103
        '
        Me.ButtonItem103.Name = "ButtonItem103"
        Me.ButtonItem103.Text = "AUS Win (Horse Racing)"
        '
        'ButtonItem104
        '
        Me.ButtonItem104.Name = "ButtonItem104"
        Me.ButtonItem104.Text = "AUS Place (Horse Racing)"
        '
        'ButtonItem105
        '
        Me.ButtonItem105.Name = "ButtonItem105"
        Me.ButtonItem105.Text = "US Win (Horse Racing)"
        '
        'ButtonItem106
        '
        Me.ButtonItem106.Name = "ButtonItem106"
        Me.ButtonItem106.Text = "US Place (Horse Racing)"
        '
        'ButtonItem107
        '
        Me.ButtonItem107.Name = "ButtonItem107"
        Me.ButtonItem107.Text = "UK Win (Greyhound)"
        '
        'ButtonItem108
        '
        Me.ButtonItem108.Name = "ButtonItem108"
        Me.ButtonItem108.Text = "UK Place (Greyhound)"
        '
        'LabelItem6
        '
        Me.LabelItem6.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.LabelItem6.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem6.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LabelItem6.Name = "LabelItem6"
        Me.LabelItem6.PaddingBottom = 1
        Me.LabelItem6.PaddingLeft = 10
        Me.LabelItem6.PaddingTop = 1
        Me.LabelItem6.SingleLineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.LabelItem6.Text = "The Following Options are still being tested. Please report any errors !"
        '
        'ButtonItem109
        '
        Me.ButtonItem109.Name = "ButtonItem109"
        Me.ButtonItem109.Text = "All AUS Win (Horse Racing - Thoroughbreds) "
        '
        'ButtonItem110
        '
        Me.ButtonItem110.Name = "ButtonItem110"
        Me.ButtonItem110.Text = "All AUS Place (Horse Racing - Thoroughbreds)"
        '
        'ButtonItem111
        '
        Me.ButtonItem111.Name = "ButtonItem111"
        Me.ButtonItem111.Text = "All AUS Win (Horse Racing - Harness)"
        '
        'ButtonItem112
        '
        Me.ButtonItem112.Name = "ButtonItem112"
        Me.ButtonItem112.Text = "All AUS Place (Horse Racing - Harness)"
        '
        'ButtonItem113
        '
        Me.ButtonItem113.Name = "ButtonItem113"
        Me.ButtonItem113.Text = "Clear Pick List"
        '
        'ButtonItem114
        '
        Me.ButtonItem114.Name = "ButtonItem114"
        Me.ButtonItem114.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.wait1, Me.wait2, Me.wait3})
        Me.ButtonItem114.Text = "Auto Select Markets"
        '
        'wait1
        '
        Me.wait1.FontItalic = True
        Me.wait1.Name = "wait1"
        Me.wait1.Text = "Wait until scheduled off of preceding race"
        '
        'wait2
        '
        Me.wait2.Enabled = False
        Me.wait2.FontItalic = True
        Me.wait2.Name = "wait2"
        Me.wait2.Text = "Wait until actual off of preceding race - Work In Progress"
        '
        'wait3
        '
        Me.wait3.FontItalic = True
        Me.wait3.Name = "wait3"
        Me.wait3.Text = "At Specific time before off"
        '
        'ButtonItem118
        '
        Me.ButtonItem118.Name = "ButtonItem118"
        Me.ButtonItem118.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem7, Me.searchquick, Me.ButtonItem119, Me.LabelItem8, Me.searchquick2, Me.ButtonItem120, Me.ButtonItem121})
        Me.ButtonItem118.Text = "Filter Quick Pick - Search"
        '
        'LabelItem7
        '
        Me.LabelItem7.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.LabelItem7.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem7.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LabelItem7.Name = "LabelItem7"
        Me.LabelItem7.PaddingBottom = 1
        Me.LabelItem7.PaddingLeft = 10
        Me.LabelItem7.PaddingTop = 1
        Me.LabelItem7.SingleLineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.LabelItem7.Text = "Enter Search Term Below"
        '
        'searchquick
        '
        Me.searchquick.Name = "searchquick"
        Me.searchquick.Text = "None"
        Me.searchquick.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.searchquick.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'ButtonItem119
        '
        Me.ButtonItem119.Name = "ButtonItem119"
        Me.ButtonItem119.Text = "Search - Include"
        '
        'LabelItem8
        '
        Me.LabelItem8.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.LabelItem8.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem8.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LabelItem8.Name = "LabelItem8"
        Me.LabelItem8.PaddingBottom = 1
        Me.LabelItem8.PaddingLeft = 10
        Me.LabelItem8.PaddingTop = 1
        Me.LabelItem8.SingleLineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.LabelItem8.Text = "Enter Search Term Below"
        '
        'searchquick2
        '
        Me.searchquick2.Name = "searchquick2"
        Me.searchquick2.Text = "TextBoxItem2"
        Me.searchquick2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.searchquick2.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'ButtonItem120
        '
        Me.ButtonItem120.Name = "ButtonItem120"
        Me.ButtonItem120.Text = "Search - NOT Include"
        '
        'ButtonItem121
        '
        Me.ButtonItem121.FontBold = True
        Me.ButtonItem121.FontItalic = True
        Me.ButtonItem121.Name = "ButtonItem121"
        Me.ButtonItem121.Text = "Reset Quick Pick List"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.DoubleBufferedTableLayoutPanel22)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(794, 532)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'DoubleBufferedTableLayoutPanel22
        '
        Me.DoubleBufferedTableLayoutPanel22.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel22.Controls.Add(Me.DoubleBufferedTableLayoutPanel23, 0, 0)
        Me.DoubleBufferedTableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
            Me.DoubleBufferedTableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
            Me.DoubleBufferedTableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel22.Name = "DoubleBufferedTableLayoutPanel22"
        Me.DoubleBufferedTableLayoutPanel22.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel22.Size = New System.Drawing.Size(794, 532)
        Me.DoubleBufferedTableLayoutPanel22.TabIndex = 56
        '
        'DoubleBufferedTableLayoutPanel23
        '
        Me.DoubleBufferedTableLayoutPanel23.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.DoubleBufferedTableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel23.Controls.Add(Me.DoubleBufferedTableLayoutPanel24, 0, 0)
        Me.DoubleBufferedTableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
            Me.DoubleBufferedTableLayoutPanel23.Location = New System.Drawing.Point(0, 0)
            Me.DoubleBufferedTableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel23.Name = "DoubleBufferedTableLayoutPanel23"
        Me.DoubleBufferedTableLayoutPanel23.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel23.Size = New System.Drawing.Size(794, 532)
        Me.DoubleBufferedTableLayoutPanel23.TabIndex = 7
        '
        'DoubleBufferedTableLayoutPanel24
        '
        Me.DoubleBufferedTableLayoutPanel24.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel24.Controls.Add(Me.GroupPanel13, 0, 0)
        Me.DoubleBufferedTableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
            Me.DoubleBufferedTableLayoutPanel24.Location = New System.Drawing.Point(0, 0)
            Me.DoubleBufferedTableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel24.Name = "DoubleBufferedTableLayoutPanel24"
        Me.DoubleBufferedTableLayoutPanel24.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.DoubleBufferedTableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel24.Size = New System.Drawing.Size(555, 532)
        Me.DoubleBufferedTableLayoutPanel24.TabIndex = 0
        '
        'GroupPanel13
        '
        Me.GroupPanel13.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel13.Controls.Add(Me.DoubleBufferedTableLayoutPanel31)
        Me.GroupPanel13.Controls.Add(Me.ExpandablePanel12)
        Me.GroupPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.GroupPanel13.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel13.Name = "GroupPanel13"
        Me.GroupPanel13.Size = New System.Drawing.Size(549, 119)
        '
        '
        '
        Me.GroupPanel13.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel13.Style.BackColorGradientAngle = 90
        Me.GroupPanel13.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel13.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderBottomWidth = 1
        Me.GroupPanel13.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel13.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderLeftWidth = 1
        Me.GroupPanel13.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderRightWidth = 1
        Me.GroupPanel13.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderTopWidth = 1
        Me.GroupPanel13.Style.CornerDiameter = 4
        Me.GroupPanel13.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel13.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel13.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel13.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel13.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel13.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel13.TabIndex = 5
        Me.GroupPanel13.Text = "Favourite Ranking and Odds Based"
        '
        'DoubleBufferedTableLayoutPanel31
        '
        Me.DoubleBufferedTableLayoutPanel31.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel31.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel31.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 340.0!))
        Me.DoubleBufferedTableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.checkfavper3, 0, 1)
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.selectand4, 2, 0)
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.Label56, 0, 0)
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.selectand3, 1, 0)
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.favpervaluec, 2, 1)
        Me.DoubleBufferedTableLayoutPanel31.Controls.Add(Me.NewPanel4, 0, 2)
        Me.DoubleBufferedTableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
            Me.DoubleBufferedTableLayoutPanel31.Location = New System.Drawing.Point(24, 0)
        Me.DoubleBufferedTableLayoutPanel31.Name = "DoubleBufferedTableLayoutPanel31"
        Me.DoubleBufferedTableLayoutPanel31.RowCount = 3
        Me.DoubleBufferedTableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.DoubleBufferedTableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
            Me.DoubleBufferedTableLayoutPanel31.Size = New System.Drawing.Size(519, 93)
        Me.DoubleBufferedTableLayoutPanel31.TabIndex = 0
        '
        'checkfavper3
        '
        Me.checkfavper3.AutoSize = True
        Me.checkfavper3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel31.SetColumnSpan(Me.checkfavper3, 2)
        Me.checkfavper3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.checkfavper3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.checkfavper3.Location = New System.Drawing.Point(1, 32)
            Me.checkfavper3.Margin = New System.Windows.Forms.Padding(0)
        Me.checkfavper3.Name = "checkfavper3"
            Me.checkfavper3.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.checkfavper3.Size = New System.Drawing.Size(428, 30)
        Me.checkfavper3.TabIndex = 63
        Me.checkfavper3.Text = "Selection Must Have at Least x% Greater Chance Over Next Favourite "
        Me.checkfavper3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.checkfavper3.UseVisualStyleBackColor = False
        '
        'selectand4
        '
        Me.selectand4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.selectand4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.selectand4.Location = New System.Drawing.Point(432, 3)
            Me.selectand4.Margin = New System.Windows.Forms.Padding(2)
        Me.selectand4.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.selectand4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.selectand4.Name = "selectand4"
        Me.selectand4.Size = New System.Drawing.Size(84, 26)
        Me.selectand4.TabIndex = 62
        Me.selectand4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label56.Location = New System.Drawing.Point(1, 1)
            Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(340, 30)
        Me.Label56.TabIndex = 59
        Me.Label56.Text = "With Regards to Favourite Ranking the Selection must be "
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'selectand3
        '
        Me.selectand3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.selectand3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.selectand3.FormattingEnabled = True
            Me.selectand3.Items.AddRange(New Object() {"=", "<=", ">="})
            Me.selectand3.Location = New System.Drawing.Point(344, 3)
            Me.selectand3.Margin = New System.Windows.Forms.Padding(2)
        Me.selectand3.Name = "selectand3"
        Me.selectand3.Size = New System.Drawing.Size(83, 26)
        Me.selectand3.TabIndex = 60
        Me.selectand3.Text = "="
        '
        'favpervaluec
        '
        Me.favpervaluec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.favpervaluec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.favpervaluec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.favpervaluec.Location = New System.Drawing.Point(432, 34)
            Me.favpervaluec.Margin = New System.Windows.Forms.Padding(2)
        Me.favpervaluec.Name = "favpervaluec"
        Me.favpervaluec.Size = New System.Drawing.Size(84, 26)
        Me.favpervaluec.TabIndex = 64
        '
        'NewPanel4
        '
        Me.NewPanel4.BackColor = System.Drawing.Color.White
        Me.NewPanel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DoubleBufferedTableLayoutPanel31.SetColumnSpan(Me.NewPanel4, 3)
        Me.NewPanel4.Controls.Add(Me.DoubleBufferedTableLayoutPanel32)
        Me.NewPanel4.Dock = System.Windows.Forms.DockStyle.Fill
            Me.NewPanel4.Location = New System.Drawing.Point(1, 63)
            Me.NewPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel4.Name = "NewPanel4"
        Me.NewPanel4.Size = New System.Drawing.Size(517, 30)
        Me.NewPanel4.TabIndex = 65
        '
        'DoubleBufferedTableLayoutPanel32
        '
        Me.DoubleBufferedTableLayoutPanel32.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel32.Controls.Add(Me.max2, 3, 0)
        Me.DoubleBufferedTableLayoutPanel32.Controls.Add(Me.min2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel32.Controls.Add(Me.Label57, 0, 0)
        Me.DoubleBufferedTableLayoutPanel32.Controls.Add(Me.Label58, 2, 0)
        Me.DoubleBufferedTableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
            Me.DoubleBufferedTableLayoutPanel32.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel32.Name = "DoubleBufferedTableLayoutPanel32"
        Me.DoubleBufferedTableLayoutPanel32.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
            Me.DoubleBufferedTableLayoutPanel32.Size = New System.Drawing.Size(515, 28)
        Me.DoubleBufferedTableLayoutPanel32.TabIndex = 0
        '
        'max2
        '
        Me.max2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.max2.DecimalPlaces = 2
        Me.max2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.max2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.max2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
            Me.max2.Location = New System.Drawing.Point(386, 2)
            Me.max2.Margin = New System.Windows.Forms.Padding(2)
        Me.max2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.max2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max2.Name = "max2"
        Me.max2.ReadOnly = True
        Me.max2.Size = New System.Drawing.Size(127, 23)
        Me.max2.TabIndex = 51
        Me.max2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub

End Class
