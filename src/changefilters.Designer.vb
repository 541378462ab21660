<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class changefilters
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(changefilters))
        Me.Label38 = New System.Windows.Forms.Label
        Me.NewPanel1 = New RENTELIO.NewPanel
        Me.DoubleBufferedTableLayoutPanel4 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.DoubleBufferedTableLayoutPanel3 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.box3 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.box2 = New System.Windows.Forms.TextBox
        Me.box4 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.box6 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.box5 = New System.Windows.Forms.TextBox
        Me.box1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.DoubleBufferedTableLayoutPanel1 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.string5 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.string6 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.string9 = New System.Windows.Forms.TextBox
        Me.string10 = New System.Windows.Forms.TextBox
        Me.string11 = New System.Windows.Forms.TextBox
        Me.string12 = New System.Windows.Forms.TextBox
        Me.string13 = New System.Windows.Forms.TextBox
        Me.string14 = New System.Windows.Forms.TextBox
        Me.string15 = New System.Windows.Forms.TextBox
        Me.string16 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.DoubleBufferedTableLayoutPanel5 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.string7 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.string8 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.DoubleBufferedTableLayoutPanel14 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.DoubleBufferedTableLayoutPanel6 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.NewPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel4.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel3.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel5.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel14.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Navy
        Me.Label38.Location = New System.Drawing.Point(3, 50)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(1, 16)
        Me.Label38.TabIndex = 44
        Me.Label38.Text = "Filter No. 10"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPanel1
        '
        Me.NewPanel1.AutoSize = True
        Me.NewPanel1.BackColor = System.Drawing.Color.White
        Me.NewPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel4)
        Me.NewPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPanel1.Location = New System.Drawing.Point(0, 0)
        Me.NewPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel1.Name = "NewPanel1"
        Me.NewPanel1.Size = New System.Drawing.Size(444, 582)
        Me.NewPanel1.TabIndex = 9
        '
        'DoubleBufferedTableLayoutPanel4
        '
        Me.DoubleBufferedTableLayoutPanel4.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.GroupPanel1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.GroupPanel2, 0, 1)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.GroupPanel3, 0, 2)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.DoubleBufferedTableLayoutPanel14, 0, 3)
        Me.DoubleBufferedTableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel4.Name = "DoubleBufferedTableLayoutPanel4"
        Me.DoubleBufferedTableLayoutPanel4.RowCount = 4
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 307.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel4.Size = New System.Drawing.Size(444, 582)
        Me.DoubleBufferedTableLayoutPanel4.TabIndex = 7
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel3)
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel1.Location = New System.Drawing.Point(2, 2)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Size = New System.Drawing.Size(440, 140)
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 2
        Me.GroupPanel1.Text = "Odds Based Filters"
        '
        'DoubleBufferedTableLayoutPanel3
        '
        Me.DoubleBufferedTableLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel3.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.box3, 3, 1)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label12, 0, 1)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label14, 0, 2)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label15, 0, 3)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.box2, 1, 1)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.box4, 1, 2)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label6, 2, 1)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label5, 2, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.box6, 1, 3)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label7, 2, 2)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label8, 2, 3)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.box5, 3, 2)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.box1, 3, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label10, 1, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label11, 3, 3)
        Me.DoubleBufferedTableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel3.Location = New System.Drawing.Point(2, 2)
        Me.DoubleBufferedTableLayoutPanel3.Name = "DoubleBufferedTableLayoutPanel3"
        Me.DoubleBufferedTableLayoutPanel3.RowCount = 4
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel3.Size = New System.Drawing.Size(430, 110)
        Me.DoubleBufferedTableLayoutPanel3.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 26)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Filter No. 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'box3
        '
        Me.box3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.box3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.box3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.box3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.box3.Location = New System.Drawing.Point(323, 29)
        Me.box3.Margin = New System.Windows.Forms.Padding(1)
        Me.box3.Name = "box3"
        Me.box3.Size = New System.Drawing.Size(105, 23)
        Me.box3.TabIndex = 25
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(1, 28)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 26)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Filter No. 2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Navy
        Me.Label14.Location = New System.Drawing.Point(1, 55)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(106, 26)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Filter No. 3"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(1, 82)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(106, 27)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Filter No. 4"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'box2
        '
        Me.box2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.box2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.box2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.box2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.box2.Location = New System.Drawing.Point(109, 29)
        Me.box2.Margin = New System.Windows.Forms.Padding(1)
        Me.box2.Name = "box2"
        Me.box2.Size = New System.Drawing.Size(104, 23)
        Me.box2.TabIndex = 21
        '
        'box4
        '
        Me.box4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.box4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.box4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.box4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.box4.Location = New System.Drawing.Point(109, 56)
        Me.box4.Margin = New System.Windows.Forms.Padding(1)
        Me.box4.Name = "box4"
        Me.box4.Size = New System.Drawing.Size(104, 23)
        Me.box4.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(215, 28)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 26)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "> <="
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(215, 1)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 26)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "<="
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'box6
        '
        Me.box6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.box6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.box6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.box6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.box6.Location = New System.Drawing.Point(109, 83)
        Me.box6.Margin = New System.Windows.Forms.Padding(1)
        Me.box6.Name = "box6"
        Me.box6.Size = New System.Drawing.Size(104, 23)
        Me.box6.TabIndex = 23
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(215, 55)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 26)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "> <="
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(215, 82)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 27)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "> "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'box5
        '
        Me.box5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.box5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.box5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.box5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.box5.Location = New System.Drawing.Point(323, 56)
        Me.box5.Margin = New System.Windows.Forms.Padding(1)
        Me.box5.Name = "box5"
        Me.box5.Size = New System.Drawing.Size(105, 23)
        Me.box5.TabIndex = 26
        '
        'box1
        '
        Me.box1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.box1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.box1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.box1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.box1.Location = New System.Drawing.Point(323, 2)
        Me.box1.Margin = New System.Windows.Forms.Padding(1)
        Me.box1.Name = "box1"
        Me.box1.Size = New System.Drawing.Size(105, 23)
        Me.box1.TabIndex = 24
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(108, 1)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 26)
        Me.Label10.TabIndex = 27
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Silver
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(322, 82)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(107, 27)
        Me.Label11.TabIndex = 28
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.GroupPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel2.Location = New System.Drawing.Point(2, 146)
        Me.GroupPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupPanel2.Size = New System.Drawing.Size(440, 303)
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 3
        Me.GroupPanel2.Text = "Simple Text Filters - Bet Selection Column"
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label43, 0, 9)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label35, 0, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label34, 0, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label33, 0, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label3, 1, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label4, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.string5, 2, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label13, 0, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.string6, 2, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.string9, 2, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.string10, 2, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.string11, 2, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.string12, 2, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.string13, 2, 6)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.string14, 2, 7)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.string15, 2, 8)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.string16, 2, 9)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label25, 1, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label27, 1, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label28, 1, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label29, 1, 6)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label30, 1, 7)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label31, 1, 8)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label32, 1, 9)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label26, 1, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label39, 0, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label40, 0, 6)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label41, 0, 7)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label42, 0, 8)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(2, 2)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 10
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(430, 273)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 0
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Navy
        Me.Label43.Location = New System.Drawing.Point(1, 244)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(119, 28)
        Me.Label43.TabIndex = 51
        Me.Label43.Text = "Filter No. 14"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Navy
        Me.Label35.Location = New System.Drawing.Point(1, 109)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(119, 26)
        Me.Label35.TabIndex = 46
        Me.Label35.Text = "Filter No. 9"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Navy
        Me.Label34.Location = New System.Drawing.Point(1, 82)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(119, 26)
        Me.Label34.TabIndex = 45
        Me.Label34.Text = "Filter No. 8"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Navy
        Me.Label33.Location = New System.Drawing.Point(1, 55)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(119, 26)
        Me.Label33.TabIndex = 44
        Me.Label33.Text = "Filter No. 7"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(121, 28)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 26)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Does Include "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(1, 1)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 26)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Filter No. 5"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'string5
        '
        Me.string5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string5.Location = New System.Drawing.Point(251, 2)
        Me.string5.Margin = New System.Windows.Forms.Padding(1)
        Me.string5.Name = "string5"
        Me.string5.Size = New System.Drawing.Size(177, 23)
        Me.string5.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(1, 28)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(119, 26)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Filter No. 6"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'string6
        '
        Me.string6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string6.Location = New System.Drawing.Point(251, 29)
        Me.string6.Margin = New System.Windows.Forms.Padding(1)
        Me.string6.Name = "string6"
        Me.string6.Size = New System.Drawing.Size(177, 23)
        Me.string6.TabIndex = 25
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(121, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 26)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Does Include "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'string9
        '
        Me.string9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string9.Location = New System.Drawing.Point(251, 56)
        Me.string9.Margin = New System.Windows.Forms.Padding(1)
        Me.string9.Name = "string9"
        Me.string9.Size = New System.Drawing.Size(177, 23)
        Me.string9.TabIndex = 28
        '
        'string10
        '
        Me.string10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string10.Location = New System.Drawing.Point(251, 83)
        Me.string10.Margin = New System.Windows.Forms.Padding(1)
        Me.string10.Name = "string10"
        Me.string10.Size = New System.Drawing.Size(177, 23)
        Me.string10.TabIndex = 29
        '
        'string11
        '
        Me.string11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string11.Location = New System.Drawing.Point(251, 110)
        Me.string11.Margin = New System.Windows.Forms.Padding(1)
        Me.string11.Name = "string11"
        Me.string11.Size = New System.Drawing.Size(177, 23)
        Me.string11.TabIndex = 30
        '
        'string12
        '
        Me.string12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string12.Location = New System.Drawing.Point(251, 137)
        Me.string12.Margin = New System.Windows.Forms.Padding(1)
        Me.string12.Name = "string12"
        Me.string12.Size = New System.Drawing.Size(177, 23)
        Me.string12.TabIndex = 31
        '
        'string13
        '
        Me.string13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string13.Location = New System.Drawing.Point(251, 164)
        Me.string13.Margin = New System.Windows.Forms.Padding(1)
        Me.string13.Name = "string13"
        Me.string13.Size = New System.Drawing.Size(177, 23)
        Me.string13.TabIndex = 32
        '
        'string14
        '
        Me.string14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string14.Location = New System.Drawing.Point(251, 191)
        Me.string14.Margin = New System.Windows.Forms.Padding(1)
        Me.string14.Name = "string14"
        Me.string14.Size = New System.Drawing.Size(177, 23)
        Me.string14.TabIndex = 33
        '
        'string15
        '
        Me.string15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string15.Location = New System.Drawing.Point(251, 218)
        Me.string15.Margin = New System.Windows.Forms.Padding(1)
        Me.string15.Name = "string15"
        Me.string15.Size = New System.Drawing.Size(177, 23)
        Me.string15.TabIndex = 34
        '
        'string16
        '
        Me.string16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string16.Location = New System.Drawing.Point(251, 245)
        Me.string16.Margin = New System.Windows.Forms.Padding(1)
        Me.string16.Name = "string16"
        Me.string16.Size = New System.Drawing.Size(177, 23)
        Me.string16.TabIndex = 35
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(121, 55)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(128, 26)
        Me.Label25.TabIndex = 36
        Me.Label25.Text = "Does Include "
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(121, 109)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(128, 26)
        Me.Label27.TabIndex = 38
        Me.Label27.Text = "Does Include "
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Location = New System.Drawing.Point(121, 136)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(128, 26)
        Me.Label28.TabIndex = 39
        Me.Label28.Text = "Does Include "
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Location = New System.Drawing.Point(121, 163)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(128, 26)
        Me.Label29.TabIndex = 40
        Me.Label29.Text = "Does Include "
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Location = New System.Drawing.Point(121, 190)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(128, 26)
        Me.Label30.TabIndex = 41
        Me.Label30.Text = "Does Include "
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(121, 217)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(128, 26)
        Me.Label31.TabIndex = 42
        Me.Label31.Text = "Does Include "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(121, 244)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(128, 28)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "Does Include "
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Location = New System.Drawing.Point(121, 82)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 26)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "Does Include "
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Navy
        Me.Label39.Location = New System.Drawing.Point(1, 136)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(119, 26)
        Me.Label39.TabIndex = 47
        Me.Label39.Text = "Filter No. 10"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Navy
        Me.Label40.Location = New System.Drawing.Point(1, 163)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(119, 26)
        Me.Label40.TabIndex = 48
        Me.Label40.Text = "Filter No. 11"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Navy
        Me.Label41.Location = New System.Drawing.Point(1, 190)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(119, 26)
        Me.Label41.TabIndex = 49
        Me.Label41.Text = "Filter No. 12"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Navy
        Me.Label42.Location = New System.Drawing.Point(1, 217)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(119, 26)
        Me.Label42.TabIndex = 50
        Me.Label42.Text = "Filter No. 13"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.DoubleBufferedTableLayoutPanel5)
        Me.GroupPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel3.Location = New System.Drawing.Point(2, 453)
        Me.GroupPanel3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupPanel3.Size = New System.Drawing.Size(440, 86)
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground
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
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 4
        Me.GroupPanel3.Text = "Simple Text Filters - Bet Selection Column"
        '
        'DoubleBufferedTableLayoutPanel5
        '
        Me.DoubleBufferedTableLayoutPanel5.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel5.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 129.0!))
        Me.DoubleBufferedTableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.Label9, 1, 1)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.Label22, 0, 0)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.string7, 2, 0)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.Label23, 0, 1)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.string8, 2, 1)
        Me.DoubleBufferedTableLayoutPanel5.Controls.Add(Me.Label24, 1, 0)
        Me.DoubleBufferedTableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel5.Location = New System.Drawing.Point(2, 2)
        Me.DoubleBufferedTableLayoutPanel5.Name = "DoubleBufferedTableLayoutPanel5"
        Me.DoubleBufferedTableLayoutPanel5.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.DoubleBufferedTableLayoutPanel5.Size = New System.Drawing.Size(430, 56)
        Me.DoubleBufferedTableLayoutPanel5.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(120, 28)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(129, 27)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Does NOT Include "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Navy
        Me.Label22.Location = New System.Drawing.Point(1, 1)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(118, 26)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "Filter No. 15"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'string7
        '
        Me.string7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string7.Location = New System.Drawing.Point(251, 2)
        Me.string7.Margin = New System.Windows.Forms.Padding(1)
        Me.string7.Name = "string7"
        Me.string7.Size = New System.Drawing.Size(177, 23)
        Me.string7.TabIndex = 24
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Navy
        Me.Label23.Location = New System.Drawing.Point(1, 28)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(118, 27)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "Filter No. 16"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'string8
        '
        Me.string8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.string8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.string8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.string8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.string8.Location = New System.Drawing.Point(251, 29)
        Me.string8.Margin = New System.Windows.Forms.Padding(1)
        Me.string8.Name = "string8"
        Me.string8.Size = New System.Drawing.Size(177, 23)
        Me.string8.TabIndex = 25
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(120, 1)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(129, 26)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "Does NOT Include "
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel14
        '
        Me.DoubleBufferedTableLayoutPanel14.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.ButtonX1, 1, 0)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.ButtonX3, 2, 0)
        Me.DoubleBufferedTableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel14.Location = New System.Drawing.Point(0, 541)
        Me.DoubleBufferedTableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel14.Name = "DoubleBufferedTableLayoutPanel14"
        Me.DoubleBufferedTableLayoutPanel14.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel14.Size = New System.Drawing.Size(444, 41)
        Me.DoubleBufferedTableLayoutPanel14.TabIndex = 6
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(180, 3)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(127, 35)
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Text = "Save Changes"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.Location = New System.Drawing.Point(313, 3)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(128, 35)
        Me.ButtonX3.TabIndex = 2
        Me.ButtonX3.Text = "Cancel "
        '
        'DoubleBufferedTableLayoutPanel6
        '
        Me.DoubleBufferedTableLayoutPanel6.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.38462!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.61538!))
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label36, 0, 4)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label37, 0, 3)
        Me.DoubleBufferedTableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Name = "DoubleBufferedTableLayoutPanel6"
        Me.DoubleBufferedTableLayoutPanel6.RowCount = 5
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel6.Size = New System.Drawing.Size(200, 100)
        Me.DoubleBufferedTableLayoutPanel6.TabIndex = 0
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Navy
        Me.Label36.Location = New System.Drawing.Point(3, 80)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(25, 20)
        Me.Label36.TabIndex = 46
        Me.Label36.Text = "Filter No. 10"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Navy
        Me.Label37.Location = New System.Drawing.Point(3, 60)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(25, 20)
        Me.Label37.TabIndex = 45
        Me.Label37.Text = "Filter No. 10"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'changefilters
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(444, 582)
        Me.Controls.Add(Me.NewPanel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(450, 610)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(450, 610)
        Me.Name = "changefilters"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit/Set Your Filters "
        Me.NewPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel4.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel5.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel5.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel14.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel6.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NewPanel1 As RENTELIO.NewPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel1 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents string5 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents string6 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents string9 As System.Windows.Forms.TextBox
    Friend WithEvents string10 As System.Windows.Forms.TextBox
    Friend WithEvents string11 As System.Windows.Forms.TextBox
    Friend WithEvents string12 As System.Windows.Forms.TextBox
    Friend WithEvents string13 As System.Windows.Forms.TextBox
    Friend WithEvents string14 As System.Windows.Forms.TextBox
    Friend WithEvents string15 As System.Windows.Forms.TextBox
    Friend WithEvents string16 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents DoubleBufferedTableLayoutPanel6 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents DoubleBufferedTableLayoutPanel5 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents string7 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents string8 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DoubleBufferedTableLayoutPanel3 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents box3 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents box2 As System.Windows.Forms.TextBox
    Friend WithEvents box4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents box6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents box5 As System.Windows.Forms.TextBox
    Friend WithEvents box1 As System.Windows.Forms.TextBox
    Friend WithEvents DoubleBufferedTableLayoutPanel4 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel14 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

End Class
