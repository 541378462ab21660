Partial Class autosettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'DoubleBufferedTableLayoutPanel7
        '
        DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        DoubleBufferedTableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel7.Size = New System.Drawing.Size(491, 150)
        Me.DoubleBufferedTableLayoutPanel7.TabIndex = 52
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(4, 61)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(14, 28)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "2"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'f1
        '
        Me.f1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f1.Location = New System.Drawing.Point(188, 4)
        Me.f1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.f1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(34, 21)
        Me.f1.TabIndex = 1
        Me.f1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(226, 1)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(152, 28)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "If back odds for that trap are"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a1
        '
        Me.a1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.a1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a1.FormattingEnabled = True
        Me.a1.Items.AddRange(New Object() {"<=", ">="})
        Me.a1.Location = New System.Drawing.Point(382, 4)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(43, 23)
        Me.a1.TabIndex = 3
        Me.a1.Text = "<="
        '
        'v1
        '
        Me.v1.DecimalPlaces = 1
        Me.v1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.v1.Location = New System.Drawing.Point(432, 4)
        Me.v1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.v1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(55, 21)
        Me.v1.TabIndex = 4
        Me.v1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(22, 61)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(36, 28)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "AND"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(59, 61)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(125, 28)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "Favourite  Number"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'f2
        '
        Me.f2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f2.Location = New System.Drawing.Point(188, 64)
        Me.f2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.f2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(34, 21)
        Me.f2.TabIndex = 7
        Me.f2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(226, 61)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(152, 28)
        Me.Label36.TabIndex = 8
        Me.Label36.Text = "has back odds that are "
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a2
        '
        Me.a2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.a2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a2.FormattingEnabled = True
        Me.a2.Items.AddRange(New Object() {"<=", ">="})
        Me.a2.Location = New System.Drawing.Point(382, 64)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(43, 23)
        Me.a2.TabIndex = 9
        Me.a2.Text = "<="
        '
        'v2
        '
        Me.v2.DecimalPlaces = 1
        Me.v2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.v2.Location = New System.Drawing.Point(432, 64)
        Me.v2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.v2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(55, 21)
        Me.v2.TabIndex = 10
        Me.v2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(22, 90)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(36, 28)
        Me.Label37.TabIndex = 11
        Me.Label37.Text = "AND"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(59, 90)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(125, 28)
        Me.Label38.TabIndex = 12
        Me.Label38.Text = "Favourite Number"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'f3
        '
        Me.f3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f3.Location = New System.Drawing.Point(188, 93)
        Me.f3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.f3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f3.Name = "f3"
        Me.f3.Size = New System.Drawing.Size(34, 21)
        Me.f3.TabIndex = 13
        Me.f3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(226, 90)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(152, 28)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "has back odds that are "
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a3
        '
        Me.a3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.a3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a3.FormattingEnabled = True
        Me.a3.Items.AddRange(New Object() {"<=", ">="})
        Me.a3.Location = New System.Drawing.Point(382, 93)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(43, 23)
        Me.a3.TabIndex = 15
        Me.a3.Text = "<="
        '
        'v3
        '
        Me.v3.DecimalPlaces = 1
        Me.v3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.v3.Location = New System.Drawing.Point(432, 93)
        Me.v3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.v3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(55, 21)
        Me.v3.TabIndex = 16
        Me.v3.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(22, 119)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(36, 30)
        Me.Label40.TabIndex = 17
        Me.Label40.Text = "AND"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(59, 119)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(125, 30)
        Me.Label41.TabIndex = 18
        Me.Label41.Text = "Favourite Number"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'f4
        '
        Me.f4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f4.Location = New System.Drawing.Point(188, 122)
        Me.f4.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.f4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f4.Name = "f4"
        Me.f4.Size = New System.Drawing.Size(34, 21)
        Me.f4.TabIndex = 19
        Me.f4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(226, 119)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(152, 30)
        Me.Label42.TabIndex = 20
        Me.Label42.Text = "has back odds that are "
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a4
        '
        Me.a4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.a4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a4.FormattingEnabled = True
        Me.a4.Items.AddRange(New Object() {"<=", ">="})
        Me.a4.Location = New System.Drawing.Point(382, 122)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(43, 23)
        Me.a4.TabIndex = 21
        Me.a4.Text = "<="
        '
        'v4
        '
        Me.v4.DecimalPlaces = 1
        Me.v4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.v4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.v4.Location = New System.Drawing.Point(432, 122)
        Me.v4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.v4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(55, 21)
        Me.v4.TabIndex = 22
        Me.v4.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(4, 1)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(14, 28)
        Me.Label43.TabIndex = 23
        Me.Label43.Text = "1"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(4, 90)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(14, 28)
        Me.Label44.TabIndex = 24
        Me.Label44.Text = "3"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(4, 119)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(14, 30)
        Me.Label45.TabIndex = 25
        Me.Label45.Text = "4"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel7.SetColumnSpan(Me.Label32, 2)
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(22, 1)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(162, 28)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Get Selection of Favourite Number  "
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'buildfavon
        '
        Me.buildfavon.AutoSize = True
        Me.buildfavon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DoubleBufferedTableLayoutPanel7.SetColumnSpan(Me.buildfavon, 4)
        Me.buildfavon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.buildfavon.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buildfavon.Location = New System.Drawing.Point(59, 30)
        Me.buildfavon.Margin = New System.Windows.Forms.Padding(0)
        Me.buildfavon.Name = "buildfavon"
        Me.buildfavon.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.buildfavon.Size = New System.Drawing.Size(369, 30)
        Me.buildfavon.TabIndex = 26
        Me.buildfavon.Text = "Selection Must Have at Least x% Greater Chance Over Next Favourite "
        Me.buildfavon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.buildfavon.UseVisualStyleBackColor = False
        '
        'buildfavvalue
        '
        Me.buildfavvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.buildfavvalue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buildfavvalue.Location = New System.Drawing.Point(432, 33)
        Me.buildfavvalue.Name = "buildfavvalue"
        Me.buildfavvalue.Size = New System.Drawing.Size(55, 21)
        Me.buildfavvalue.TabIndex = 27
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel7.SetColumnSpan(Me.Label48, 2)
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(1, 30)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(57, 30)
        Me.Label48.TabIndex = 28
        Me.Label48.Text = "AND"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel21
        '
        Me.DoubleBufferedTableLayoutPanel21.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel21.Controls.Add(Me.fno, 1, 0)
        Me.DoubleBufferedTableLayoutPanel21.Controls.Add(Me.Label46, 0, 0)
        Me.DoubleBufferedTableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel21.Location = New System.Drawing.Point(0, 150)
        Me.DoubleBufferedTableLayoutPanel21.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel21.Name = "DoubleBufferedTableLayoutPanel21"
        Me.DoubleBufferedTableLayoutPanel21.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel21.Size = New System.Drawing.Size(491, 30)
        Me.DoubleBufferedTableLayoutPanel21.TabIndex = 53
        '
        'fno
        '
        Me.fno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fno.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fno.Location = New System.Drawing.Point(454, 3)
        Me.fno.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.fno.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.fno.Name = "fno"
        Me.fno.Size = New System.Drawing.Size(34, 25)
        Me.fno.TabIndex = 54
        Me.fno.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(0, 0)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(451, 30)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = "Number of Filters in Use "
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExpandablePanel5
        '
        Me.ExpandablePanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel5.CollapseDirection = DevComponents.DotNetBar.eCollapseDirection.LeftToRight
        Me.ExpandablePanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel5.Controls.Add(Me.Label47)
        Me.ExpandablePanel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.ExpandablePanel5.Expanded = False
        Me.ExpandablePanel5.ExpandedBounds = New System.Drawing.Rectangle(0, 0, 513, 178)
        Me.ExpandablePanel5.Location = New System.Drawing.Point(0, 0)
        Me.ExpandablePanel5.Name = "ExpandablePanel5"
        Me.ExpandablePanel5.Size = New System.Drawing.Size(24, 180)
        Me.ExpandablePanel5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel5.Style.GradientAngle = 90
        Me.ExpandablePanel5.TabIndex = 0
        Me.ExpandablePanel5.TitleHeight = 20
        Me.ExpandablePanel5.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel5.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel5.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel5.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel5.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel5.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel5.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel5.TitleText = "Help"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(0, 20)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 160)
        Me.Label47.TabIndex = 56
        Me.Label47.Text = "This allows you to bet on selections based on favourite criteria"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupPanel5
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.DoubleBufferedTableLayoutPanel17)
        Me.GroupPanel5.Controls.Add(Me.ExpandablePanel4)
        Me.GroupPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel5.Location = New System.Drawing.Point(2, 2)
        Me.GroupPanel5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(521, 166)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 3
        Me.GroupPanel5.Text = "Build Your Own Greyhound Based System"
        '
        'DoubleBufferedTableLayoutPanel17
        '
        Me.DoubleBufferedTableLayoutPanel17.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel17.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.DoubleBufferedTableLayoutPanel6, 0, 0)
        Me.DoubleBufferedTableLayoutPanel17.Controls.Add(Me.DoubleBufferedTableLayoutPanel19, 0, 1)
        Me.DoubleBufferedTableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel17.Location = New System.Drawing.Point(24, 0)
        Me.DoubleBufferedTableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel17.Name = "DoubleBufferedTableLayoutPanel17"
        Me.DoubleBufferedTableLayoutPanel17.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.DoubleBufferedTableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel17.Size = New System.Drawing.Size(491, 140)
        Me.DoubleBufferedTableLayoutPanel17.TabIndex = 1
        '
        'DoubleBufferedTableLayoutPanel6
        '
        Me.DoubleBufferedTableLayoutPanel6.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel6.ColumnCount = 7
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 151.0!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.DoubleBufferedTableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label14, 0, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.tr1, 3, 0)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label11, 4, 0)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.l1, 5, 0)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.o1, 6, 0)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label12, 1, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label13, 2, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.tr2, 3, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label15, 4, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.l2, 5, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.o2, 6, 1)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label16, 1, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label17, 2, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.tr3, 3, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label18, 4, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.l3, 5, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.o3, 6, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label19, 1, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label20, 2, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.tr4, 3, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label21, 4, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.l4, 5, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.o4, 6, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label22, 0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label23, 0, 2)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label24, 0, 3)
        Me.DoubleBufferedTableLayoutPanel6.Controls.Add(Me.Label10, 1, 0)
        Me.DoubleBufferedTableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.DoubleBufferedTableLayoutPanel6.Name = "DoubleBufferedTableLayoutPanel6"
        Me.DoubleBufferedTableLayoutPanel6.RowCount = 4
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel6.Size = New System.Drawing.Size(491, 110)
        Me.DoubleBufferedTableLayoutPanel6.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 26)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tr1
        '
        Me.tr1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr1.Location = New System.Drawing.Point(188, 4)
        Me.tr1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.tr1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tr1.Name = "tr1"
        Me.tr1.Size = New System.Drawing.Size(34, 21)
        Me.tr1.TabIndex = 1
        Me.tr1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(226, 1)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(151, 26)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "If back odds for that trap are"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l1
        '
        Me.l1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l1.FormattingEnabled = True
        Me.l1.Items.AddRange(New Object() {"<=", ">="})
        Me.l1.Location = New System.Drawing.Point(379, 2)
        Me.l1.Margin = New System.Windows.Forms.Padding(1)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(48, 23)
        Me.l1.TabIndex = 3
        Me.l1.Text = "<="
        '
        'o1
        '
        Me.o1.DecimalPlaces = 1
        Me.o1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.o1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.o1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.o1.Location = New System.Drawing.Point(432, 4)
        Me.o1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.o1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.o1.Name = "o1"
        Me.o1.Size = New System.Drawing.Size(55, 21)
        Me.o1.TabIndex = 4
        Me.o1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(22, 28)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 26)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "AND"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(59, 28)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(125, 26)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Trap "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tr2
        '
        Me.tr2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tr2.Location = New System.Drawing.Point(188, 31)
        Me.tr2.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.tr2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tr2.Name = "tr2"
        Me.tr2.Size = New System.Drawing.Size(34, 21)
        Me.tr2.TabIndex = 7
        Me.tr2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(226, 28)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(151, 26)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "has back odds that are "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l2
        '
        Me.l2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l2.FormattingEnabled = True
        Me.l2.Items.AddRange(New Object() {"<=", ">="})
        Me.l2.Location = New System.Drawing.Point(379, 29)
        Me.l2.Margin = New System.Windows.Forms.Padding(1)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(48, 23)
        Me.l2.TabIndex = 9
        Me.l2.Text = "<="
        '
        'o2
        '
        Me.o2.DecimalPlaces = 1
        Me.o2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.o2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.o2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.o2.Location = New System.Drawing.Point(432, 31)
        Me.o2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.o2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.o2.Name = "o2"
        Me.o2.Size = New System.Drawing.Size(55, 21)
        Me.o2.TabIndex = 10
        Me.o2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(22, 55)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 26)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "AND"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub
    End Class
