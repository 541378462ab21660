Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.Validator
Imports DevComponents.DotNetBar


Partial Class results
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(results))
        Me.inplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonItem45
        '
        Me.ButtonItem45.Image = CType(resources.GetObject("ButtonItem45.Image"), System.Drawing.Image)
        Me.ButtonItem45.Name = "ButtonItem45"
        Me.ButtonItem45.Text = "Load Previous RENTELIO File"
        '
        'ButtonItem46
        '
        Me.ButtonItem46.Image = CType(resources.GetObject("ButtonItem46.Image"), System.Drawing.Image)
        Me.ButtonItem46.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem46.Name = "ButtonItem46"
        Me.ButtonItem46.Text = "Load Previous CSV File"
        '
        'ButtonItem47
        '
        Me.ButtonItem47.Image = CType(resources.GetObject("ButtonItem47.Image"), System.Drawing.Image)
        Me.ButtonItem47.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem47.Name = "ButtonItem47"
        Me.ButtonItem47.Text = "Load Previous TXT File"
        '
        'ButtonItem58
        '
        Me.ButtonItem58.Name = "ButtonItem58"
        Me.ButtonItem58.Text = "Reset Last Bet"
        '
        'ButtonItem59
        '
        Me.ButtonItem59.Name = "ButtonItem59"
        Me.ButtonItem59.Text = "Reset Session Stats"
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
        Me.ButtonItem83.Text = "Import From TXT"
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
        Me.searchquick2.Text = "None"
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
        'DotNetBarManager1
        '
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlY)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Ins)
        Me.DotNetBarManager1.BottomDockSite = Me.DockSite4
        Me.DotNetBarManager1.EnableFullSizeDock = False
        Me.DotNetBarManager1.LeftDockSite = Me.DockSite1
        Me.DotNetBarManager1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.DotNetBarManager1.ParentForm = Me
        Me.DotNetBarManager1.RightDockSite = Me.DockSite2
        Me.DotNetBarManager1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.DotNetBarManager1.ToolbarBottomDockSite = Me.DockSite8
        Me.DotNetBarManager1.ToolbarLeftDockSite = Me.DockSite5
        Me.DotNetBarManager1.ToolbarRightDockSite = Me.DockSite6
        Me.DotNetBarManager1.ToolbarTopDockSite = Me.DockSite7
        Me.DotNetBarManager1.TopDockSite = Me.DockSite3
        '
        'DockSite4
        '
        Me.DockSite4.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DockSite4.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSite4.Location = New System.Drawing.Point(0, 724)
        Me.DockSite4.Name = "DockSite4"
        Me.DockSite4.Size = New System.Drawing.Size(1008, 0)
        Me.DockSite4.TabIndex = 5
        Me.DockSite4.TabStop = False
        '
        'DockSite1
        '
        Me.DockSite1.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockSite1.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSite1.Location = New System.Drawing.Point(0, 52)
        Me.DockSite1.Name = "DockSite1"
        Me.DockSite1.Size = New System.Drawing.Size(0, 672)
        Me.DockSite1.TabIndex = 0
        Me.DockSite1.TabStop = False
        '
        'DockSite2
        '
        Me.DockSite2.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockSite2.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSite2.Location = New System.Drawing.Point(1008, 52)
        Me.DockSite2.Name = "DockSite2"
        Me.DockSite2.Size = New System.Drawing.Size(0, 672)
        Me.DockSite2.TabIndex = 1
        Me.DockSite2.TabStop = False
        '
        'DockSite8
        '
        Me.DockSite8.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DockSite8.Location = New System.Drawing.Point(0, 724)
        Me.DockSite8.Name = "DockSite8"
        Me.DockSite8.Size = New System.Drawing.Size(1008, 0)
        Me.DockSite8.TabIndex = 9
        Me.DockSite8.TabStop = False
        '
        'DockSite5
        '
        Me.DockSite5.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite5.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockSite5.Location = New System.Drawing.Point(0, 52)
        Me.DockSite5.Name = "DockSite5"
        Me.DockSite5.Size = New System.Drawing.Size(0, 672)
        Me.DockSite5.TabIndex = 453
        Me.DockSite5.TabStop = False
        '
        'DockSite6
        '
        Me.DockSite6.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite6.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockSite6.Location = New System.Drawing.Point(1008, 52)
        Me.DockSite6.Name = "DockSite6"
        Me.DockSite6.Size = New System.Drawing.Size(0, 672)
        Me.DockSite6.TabIndex = 7
        Me.DockSite6.TabStop = False
        '
        'DockSite7
        '
        Me.DockSite7.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite7.Controls.Add(Me.Bar1)
        Me.DockSite7.Controls.Add(Me.Bar2)
        Me.DockSite7.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockSite7.Location = New System.Drawing.Point(0, 0)
        Me.DockSite7.Name = "DockSite7"
        Me.DockSite7.Size = New System.Drawing.Size(1008, 52)
        Me.DockSite7.TabIndex = 0
        Me.DockSite7.TabStop = False
        '
        'Bar1
        '
        Me.Bar1.AccessibleDescription = "Bar1 (Bar1)"
        Me.Bar1.AccessibleName = "Bar1"
        Me.Bar1.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.DockSide = DevComponents.DotNetBar.eDockSide.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem39, Me.ButtonItem1, Me.ButtonItem2, Me.ButtonItem3, Me.ButtonItem14, Me.ButtonItem15, Me.ButtonItem21, Me.ButtonItem31})
        Me.Bar1.Location = New System.Drawing.Point(0, 25)
        Me.Bar1.Margin = New System.Windows.Forms.Padding(2)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(1008, 25)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Bar1.TabIndex = 0
        Me.Bar1.TabNavigation = True
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem39
        '
        Me.ButtonItem39.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem39.Image = CType(resources.GetObject("ButtonItem39.Image"), System.Drawing.Image)
        Me.ButtonItem39.Name = "ButtonItem39"
        Me.ButtonItem39.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F6)
        Me.ButtonItem39.Text = "Choose Available Staking Plans"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.AutoExpandOnClick = True
        Me.ButtonItem1.BeginGroup = True
        Me.ButtonItem1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem1.Image = CType(resources.GetObject("ButtonItem1.Image"), System.Drawing.Image)
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem16, Me.ButtonItem17, Me.ButtonItem18})
        Me.ButtonItem1.Text = "Load RENTELIO/CSV &File"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.Image = CType(resources.GetObject("ButtonItem16.Image"), System.Drawing.Image)
        Me.ButtonItem16.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlT)
        Me.ButtonItem16.Text = "Load Previous RENTELIO File"
        '
        'ButtonItem17
        '
        Me.ButtonItem17.Image = CType(resources.GetObject("ButtonItem17.Image"), System.Drawing.Image)
        Me.ButtonItem17.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.ButtonItem17.Text = "Load Previous CSV File"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.Image = CType(resources.GetObject("ButtonItem18.Image"), System.Drawing.Image)
        Me.ButtonItem18.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.ButtonItem18.Text = "Load Previous TXT File"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.AutoExpandOnClick = True
        Me.ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem2.Image = CType(resources.GetObject("ButtonItem2.Image"), System.Drawing.Image)
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem19, Me.ButtonItem20, Me.ButtonItem22, Me.ButtonItem23})
        Me.ButtonItem2.Text = "&Save as RENTELIO/CSV File"
        '
        'ButtonItem19
        '
        Me.ButtonItem19.Image = CType(resources.GetObject("ButtonItem19.Image"), System.Drawing.Image)
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlShiftT)
        Me.ButtonItem19.Text = "Save Results Table Data as RENTELIO File"
        '
        'ButtonItem20
        '
        Me.ButtonItem20.Image = CType(resources.GetObject("ButtonItem20.Image"), System.Drawing.Image)
        Me.ButtonItem20.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlShiftC)
        Me.ButtonItem20.Text = "Save Results Table Data as CSV File"
        '
        'ButtonItem22
        '
        Me.ButtonItem22.Image = CType(resources.GetObject("ButtonItem22.Image"), System.Drawing.Image)
        Me.ButtonItem22.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlShiftX)
        Me.ButtonItem22.Text = "Save Results Table Data as TXT File"
        '
        'ButtonItem23
        '
        Me.ButtonItem23.Image = CType(resources.GetObject("ButtonItem23.Image"), System.Drawing.Image)
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlShiftM)
        Me.ButtonItem23.Text = "Save Master Table Data as RENTELIO File"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.AutoExpandOnClick = True
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.Image = CType(resources.GetObject("ButtonItem3.Image"), System.Drawing.Image)
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem13, Me.ButtonItem24, Me.ButtonItem25})
        Me.ButtonItem3.Text = "Export Data"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.Image = CType(resources.GetObject("ButtonItem13.Image"), System.Drawing.Image)
        Me.ButtonItem13.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlI)
        Me.ButtonItem13.Text = "Import/Export Settings"
        '
        'ButtonItem24
        '
        Me.ButtonItem24.Image = CType(resources.GetObject("ButtonItem24.Image"), System.Drawing.Image)
        Me.ButtonItem24.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlE)
        Me.ButtonItem24.Text = "Export Selected Staking Plan Results to CSV"
        '
        'ButtonItem25
        '
        Me.ButtonItem25.Image = CType(resources.GetObject("ButtonItem25.Image"), System.Drawing.Image)
        Me.ButtonItem25.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem25.Name = "ButtonItem25"
        Me.ButtonItem25.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlShiftE)
        Me.ButtonItem25.Text = "Export Selected Staking Plan Results to TXT"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.BeginGroup = True
        Me.ButtonItem14.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem14.Image = CType(resources.GetObject("ButtonItem14.Image"), System.Drawing.Image)
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F7)
        Me.ButtonItem14.Text = "Analysis"
        '
        'ButtonItem15
        '
        Me.ButtonItem15.AutoExpandOnClick = True
        Me.ButtonItem15.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem15.Image = CType(resources.GetObject("ButtonItem15.Image"), System.Drawing.Image)
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem26, Me.ButtonItem27, Me.ButtonItem29, Me.ButtonItem30})
        Me.ButtonItem15.Text = "Graphs"
        '
        'ButtonItem26
        '
        Me.ButtonItem26.Name = "ButtonItem26"
        Me.ButtonItem26.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.Ctrl1)
        Me.ButtonItem26.Text = "Cumulative Total "
        '
        'ButtonItem27
        '
        Me.ButtonItem27.Name = "ButtonItem27"
        Me.ButtonItem27.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.Ctrl2)
        Me.ButtonItem27.Text = "Sequence Stats "
        '
        'ButtonItem29
        '
        Me.ButtonItem29.Name = "ButtonItem29"
        Me.ButtonItem29.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.Ctrl3)
        Me.ButtonItem29.Text = "Odds Frequency "
        '
        'ButtonItem30
        '
        Me.ButtonItem30.Name = "ButtonItem30"
        Me.ButtonItem30.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.Ctrl4)
        Me.ButtonItem30.Text = "Cumulative Draw Down"
        '
        'ButtonItem21
        '
        Me.ButtonItem21.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem21.Image = CType(resources.GetObject("ButtonItem21.Image"), System.Drawing.Image)
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F8)
        Me.ButtonItem21.Text = "Confidence Test"
        '
        'ButtonItem31
        '
        Me.ButtonItem31.AutoExpandOnClick = True
        Me.ButtonItem31.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem31.Image = CType(resources.GetObject("ButtonItem31.Image"), System.Drawing.Image)
        Me.ButtonItem31.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ButtonItem31.Name = "ButtonItem31"
        Me.ButtonItem31.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem32, Me.ButtonItem33, Me.CheckBoxItem1})
        Me.ButtonItem31.Text = "Display Settings"
        '
        'ButtonItem32
        '
        Me.ButtonItem32.Name = "ButtonItem32"
        Me.ButtonItem32.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem35, Me.ButtonItem74, Me.ButtonItem71, Me.ButtonItem75, Me.ButtonItem38, Me.SwitchButtonItem1})
        Me.ButtonItem32.Text = "Results Table Row Colours "
        '
        'ButtonItem35
        '
        Me.ButtonItem35.Name = "ButtonItem35"
        Me.ButtonItem35.Text = "Plain White (Default)"
        '
        'ButtonItem74
        '
        Me.ButtonItem74.Name = "ButtonItem74"
        Me.ButtonItem74.Text = "Light Blue"
        '
        'ButtonItem71
        '
        Me.ButtonItem71.Name = "ButtonItem71"
        Me.ButtonItem71.Text = "Light Yellow"
        '
        'ButtonItem75
        '
        Me.ButtonItem75.Name = "ButtonItem75"
        Me.ButtonItem75.Text = "Light Red"
        '
        'ButtonItem38
        '
        Me.ButtonItem38.Name = "ButtonItem38"
        Me.ButtonItem38.Text = "Grey"
        '
        'SwitchButtonItem1
        '
        Me.SwitchButtonItem1.Name = "SwitchButtonItem1"
        Me.SwitchButtonItem1.Text = "Display Grid Lines "
        Me.SwitchButtonItem1.Value = True
        '
        'ButtonItem33
        '
        Me.ButtonItem33.Name = "ButtonItem33"
        Me.ButtonItem33.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ColorPickerDropDown1})
        Me.ButtonItem33.Text = "Main Screen Background"
        '
        'ColorPickerDropDown1
        '
        Me.ColorPickerDropDown1.Name = "ColorPickerDropDown1"
        Me.ColorPickerDropDown1.Text = "Choose Background Colour"
        '
        'CheckBoxItem1
        '
        Me.CheckBoxItem1.Name = "CheckBoxItem1"
        Me.CheckBoxItem1.Text = "Display Master Table Row Headers"
        '
        'Bar2
        '
        Me.Bar2.AccessibleDescription = "Bar2 (Bar2)"
        Me.Bar2.AccessibleName = "Bar2"
        Me.Bar2.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar2.DockLine = 1
        Me.Bar2.DockSide = DevComponents.DotNetBar.eDockSide.Top
        Me.Bar2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Reg, Me.ButtonItem4, Me.ButtonItem10, Me.ButtonItem5, Me.ButtonItem6, Me.ButtonItem11, Me.ButtonItem12, Me.ButtonItem56})
        Me.Bar2.Location = New System.Drawing.Point(0, 0)
        Me.Bar2.Margin = New System.Windows.Forms.Padding(2)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(1008, 25)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Bar2.TabIndex = 1
        Me.Bar2.TabNavigation = True
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'Reg
        '
        Me.Reg.AutoExpandOnClick = True
        Me.Reg.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Reg.Image = CType(resources.GetObject("Reg.Image"), System.Drawing.Image)
        Me.Reg.Name = "Reg"
        Me.Reg.SplitButton = True
        Me.Reg.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Register, Me.Upgradetsm})
        Me.Reg.Text = "Register/Unlock"
        '
        'Register
        '
        Me.Register.Image = CType(resources.GetObject("Register.Image"), System.Drawing.Image)
        Me.Register.Name = "Register"
        Me.Register.Text = "Register/Unlock RENTELIO"
        '
        'Upgradetsm
        '
        Me.Upgradetsm.Image = CType(resources.GetObject("Upgradetsm.Image"), System.Drawing.Image)
        Me.Upgradetsm.Name = "Upgradetsm"
        Me.Upgradetsm.Text = "Upgrade RENTELIO to Pro Version"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.BeginGroup = True
        Me.ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem4.Image = CType(resources.GetObject("ButtonItem4.Image"), System.Drawing.Image)
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F2)
        Me.ButtonItem4.Text = "Edit Staking Plan Settings"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem10.Image = CType(resources.GetObject("ButtonItem10.Image"), System.Drawing.Image)
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F3)
        Me.ButtonItem10.Text = "Edit Win/Lose Strings"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.Image = CType(resources.GetObject("ButtonItem5.Image"), System.Drawing.Image)
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F4)
        Me.ButtonItem5.Text = "Edit Filter Settings"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.AutoExpandOnClick = True
        Me.ButtonItem6.BeginGroup = True
        Me.ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem6.Image = CType(resources.GetObject("ButtonItem6.Image"), System.Drawing.Image)
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.SplitButton = True
        Me.ButtonItem6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7, Me.ButtonItem8})
        Me.ButtonItem6.Text = "Parsing Tools"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlP)
        Me.ButtonItem7.Text = "Racing Index Parsing Tool"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlShiftP)
        Me.ButtonItem8.Text = "Napstats Parsing Tool"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.BeginGroup = True
        Me.ButtonItem11.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem11.Image = CType(resources.GetObject("ButtonItem11.Image"), System.Drawing.Image)
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Text = "About"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.AutoExpandOnClick = True
        Me.ButtonItem12.BeginGroup = True
        Me.ButtonItem12.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem12.Image = CType(resources.GetObject("ButtonItem12.Image"), System.Drawing.Image)
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem55, Me.ButtonItem60})
        Me.ButtonItem12.Text = "Help Manual"
        '
        'ButtonItem55
        '
        Me.ButtonItem55.Name = "ButtonItem55"
        Me.ButtonItem55.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.ButtonItem55.Text = "Help Manual"
        '
        'ButtonItem60
        '
        Me.ButtonItem60.Name = "ButtonItem60"
        Me.ButtonItem60.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlQ)
        Me.ButtonItem60.Text = "Quick Start Tutorial "
        '
        'ButtonItem56
        '
        Me.ButtonItem56.AutoExpandOnClick = True
        Me.ButtonItem56.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem56.Image = CType(resources.GetObject("ButtonItem56.Image"), System.Drawing.Image)
        Me.ButtonItem56.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ButtonItem56.Name = "ButtonItem56"
        Me.ButtonItem56.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem57, Me.ButtonItem62, Me.ButtonItem63, Me.ButtonItem64, Me.ButtonItem34, Me.ButtonItem36, Me.ButtonItem37, Me.ButtonItem53, Me.ButtonItem82})
        Me.ButtonItem56.Text = "Reset Settings"
        '
        'ButtonItem57
        '
        Me.ButtonItem57.Name = "ButtonItem57"
        Me.ButtonItem57.Text = "Reset All Back Staking Plan Settings"
        '
        'ButtonItem62
        '
        Me.ButtonItem62.Name = "ButtonItem62"
        Me.ButtonItem62.Text = "Reset All Lay Staking Plan Settings"
        '
        'ButtonItem63
        '
        Me.ButtonItem63.Name = "ButtonItem63"
        Me.ButtonItem63.Text = "Reset All E/W Staking Plan Settings"
        '
        'ButtonItem64
        '
        Me.ButtonItem64.Name = "ButtonItem64"
        Me.ButtonItem64.Text = "Reset All Win/Lose Strings"
        '
        'ButtonItem34
        '
        Me.ButtonItem34.Enabled = False
        Me.ButtonItem34.Name = "ButtonItem34"
        Me.ButtonItem34.Text = "Pro Mode"
        Me.ButtonItem34.Visible = False
        '
        'ButtonItem36
        '
        Me.ButtonItem36.Enabled = False
        Me.ButtonItem36.Name = "ButtonItem36"
        Me.ButtonItem36.Text = "Advanced Mode"
        Me.ButtonItem36.Visible = False
        '
        'ButtonItem37
        '
        Me.ButtonItem37.Enabled = False
        Me.ButtonItem37.Name = "ButtonItem37"
        Me.ButtonItem37.Text = "Unregister Mode"
        Me.ButtonItem37.Visible = False
        '
        'ButtonItem53
        '
        Me.ButtonItem53.Enabled = False
        Me.ButtonItem53.Name = "ButtonItem53"
        Me.ButtonItem53.Text = "Reset Start Up"
        Me.ButtonItem53.Visible = False
        '
        'ButtonItem82
        '
        Me.ButtonItem82.Enabled = False
        Me.ButtonItem82.Name = "ButtonItem82"
        Me.ButtonItem82.Text = "Export All Settings"
        Me.ButtonItem82.Visible = False
        '
        'DockSite3
        '
        Me.DockSite3.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite3.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockSite3.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSite3.Location = New System.Drawing.Point(0, 52)
        Me.DockSite3.Name = "DockSite3"
        Me.DockSite3.Size = New System.Drawing.Size(1008, 0)
        Me.DockSite3.TabIndex = 3
        Me.DockSite3.TabStop = False
        '
        'ButtonItem66
        '
        Me.ButtonItem66.Name = "ButtonItem66"
        Me.ButtonItem66.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlR)
        Me.ButtonItem66.Text = "Reverse Sequence"
        '
        'ButtonItem67
        '
        Me.ButtonItem67.Name = "ButtonItem67"
        Me.ButtonItem67.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlD)
        Me.ButtonItem67.Text = "Multiply Sequence by 2 "
        '
        'ButtonItem68
        '
        Me.ButtonItem68.Name = "ButtonItem68"
        Me.ButtonItem68.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlS)
        Me.ButtonItem68.Text = "Shuffle Sequence"
        '
        'ButtonItem69
        '
        Me.ButtonItem69.Name = "ButtonItem69"
        Me.ButtonItem69.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlShiftR)
        Me.ButtonItem69.Text = "Copy Results Table Back to Master Table"
        '
        'ButtonItem70
        '
        Me.ButtonItem70.Name = "ButtonItem70"
        Me.ButtonItem70.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlO)
        Me.ButtonItem70.Text = "Adjust All Odds By......"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Blue
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(26, Byte), Integer)))
        '
        'ButtonItem40
        '
        Me.ButtonItem40.Name = "ButtonItem40"
        Me.ButtonItem40.Text = "Paste From Excel"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteSelectionToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(159, 26)
        '
        'DeleteSelectionToolStripMenuItem
        '
        Me.DeleteSelectionToolStripMenuItem.Name = "DeleteSelectionToolStripMenuItem"
        Me.DeleteSelectionToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.DeleteSelectionToolStripMenuItem.Text = "Delete Selection"
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'comref
        '
        Me.comref.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.comref.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.comref.DecimalPlaces = 2
        Me.comref.Dock = System.Windows.Forms.DockStyle.Fill
        Me.comref.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comref.ForeColor = System.Drawing.Color.Navy
        Me.Highlighter1.SetHighlightOnFocus(Me.comref, True)
        Me.comref.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.comref.Location = New System.Drawing.Point(185, 1)
        Me.comref.Margin = New System.Windows.Forms.Padding(1)
        Me.comref.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.comref.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.comref.Name = "comref"
        Me.comref.Size = New System.Drawing.Size(49, 21)
        Me.comref.TabIndex = 1
        Me.comref.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'tablink
        '
        Me.tablink.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tablink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tablink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tablink.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.tablink, True)
        Me.tablink.Location = New System.Drawing.Point(118, 1)
        Me.tablink.Margin = New System.Windows.Forms.Padding(1)
        Me.tablink.Name = "tablink"
        Me.tablink.Size = New System.Drawing.Size(116, 20)
        Me.tablink.TabIndex = 3
        '
        'resultscomvalue
        '
        '
        '
        '
        Me.resultscomvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.resultscomvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.resultscomvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.resultscomvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.resultscomvalue, True)
        Me.resultscomvalue.Increment = 0.1R
        Me.resultscomvalue.Location = New System.Drawing.Point(89, 1)
        Me.resultscomvalue.Margin = New System.Windows.Forms.Padding(1)
        Me.resultscomvalue.MaxValue = 100.0R
        Me.resultscomvalue.MinValue = 0.0R
        Me.resultscomvalue.Name = "resultscomvalue"
        Me.resultscomvalue.ShowUpDown = True
        Me.resultscomvalue.Size = New System.Drawing.Size(58, 22)
        Me.resultscomvalue.TabIndex = 2
        '
        'resultshorselabel
        '
        Me.resultshorselabel.BackColor = System.Drawing.Color.White
        Me.resultshorselabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.resultshorselabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resultshorselabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.resultshorselabel, True)
        Me.resultshorselabel.Location = New System.Drawing.Point(105, 1)
        Me.resultshorselabel.Margin = New System.Windows.Forms.Padding(1)
        Me.resultshorselabel.Name = "resultshorselabel"
        Me.resultshorselabel.Size = New System.Drawing.Size(102, 15)
        Me.resultshorselabel.TabIndex = 1
        '
        'resultsdecimal
        '
        '
        '
        '
        Me.resultsdecimal.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.resultsdecimal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.resultsdecimal.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.resultsdecimal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Highlighter1.SetHighlightOnFocus(Me.resultsdecimal, True)
        Me.resultsdecimal.Increment = 1.0R
        Me.resultsdecimal.Location = New System.Drawing.Point(149, 1)
        Me.resultsdecimal.Margin = New System.Windows.Forms.Padding(1)
        Me.resultsdecimal.MaxValue = 10.0R
        Me.resultsdecimal.MinValue = 0.0R
        Me.resultsdecimal.Name = "resultsdecimal"
        Me.resultsdecimal.ShowUpDown = True
        Me.resultsdecimal.Size = New System.Drawing.Size(58, 22)
        Me.resultsdecimal.TabIndex = 1
        Me.resultsdecimal.Value = 1.0R
        '
        'maxbox
        '
        '
        '
        '
        Me.maxbox.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.maxbox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.maxbox.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.maxbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maxbox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.maxbox, True)
        Me.maxbox.Increment = 0.1R
        Me.maxbox.Location = New System.Drawing.Point(134, 1)
        Me.maxbox.Margin = New System.Windows.Forms.Padding(1)
        Me.maxbox.MinValue = 0.0R
        Me.maxbox.Name = "maxbox"
        Me.maxbox.ShowUpDown = True
        Me.maxbox.Size = New System.Drawing.Size(73, 21)
        Me.maxbox.TabIndex = 3
        '
        'minbox
        '
        '
        '
        '
        Me.minbox.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.minbox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.minbox.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.minbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.minbox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter1.SetHighlightOnFocus(Me.minbox, True)
        Me.minbox.Increment = 0.1R
        Me.minbox.Location = New System.Drawing.Point(30, 1)
        Me.minbox.Margin = New System.Windows.Forms.Padding(1)
        Me.minbox.MinValue = 0.0R
        Me.minbox.Name = "minbox"
        Me.minbox.ShowUpDown = True
        Me.minbox.Size = New System.Drawing.Size(73, 21)
        Me.minbox.TabIndex = 1
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.NewPanelEx4)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(778, 330)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'NewPanelEx4
        '
        Me.NewPanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.NewPanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.NewPanelEx4.Controls.Add(Me.DoubleBufferedTableLayoutPanel15)
        Me.NewPanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanelEx4.Location = New System.Drawing.Point(0, 0)
        Me.NewPanelEx4.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanelEx4.Name = "NewPanelEx4"
        Me.NewPanelEx4.Size = New System.Drawing.Size(778, 330)
        '
        '
        '
        Me.NewPanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NewPanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NewPanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NewPanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NewPanelEx4.Style.GradientAngle = 90
        Me.NewPanelEx4.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel15
        '
        Me.DoubleBufferedTableLayoutPanel15.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.Bar9, 0, 3)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.Bar6, 0, 0)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.NewPanel3, 0, 2)
        Me.DoubleBufferedTableLayoutPanel15.Controls.Add(Me.DoubleBufferedTableLayoutPanel10, 0, 1)
        Me.DoubleBufferedTableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel15.Name = "DoubleBufferedTableLayoutPanel15"
        Me.DoubleBufferedTableLayoutPanel15.Padding = New System.Windows.Forms.Padding(2)
        Me.DoubleBufferedTableLayoutPanel15.RowCount = 4
    End Sub
End Class
