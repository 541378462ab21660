Imports RENTELIO
Namespace Global.SequenceCalculator
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExpectedLosingSequenceForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExpectedLosingSequenceForm))
        Me.evalue = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DoubleBufferedTableLayoutPanel2 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.Result500000Label = New System.Windows.Forms.Label()
        Me.Result8000Label = New System.Windows.Forms.Label()
        Me.Result1000Label = New System.Windows.Forms.Label()
        Me.Result100000Label = New System.Windows.Forms.Label()
        Me.Result6000Label = New System.Windows.Forms.Label()
        Me.Result900Label = New System.Windows.Forms.Label()
        Me.Result80000Label = New System.Windows.Forms.Label()
        Me.Result5000Label = New System.Windows.Forms.Label()
        Me.Result800Label = New System.Windows.Forms.Label()
        Me.Result60000Label = New System.Windows.Forms.Label()
        Me.Result4500Label = New System.Windows.Forms.Label()
        Me.Result700Label = New System.Windows.Forms.Label()
        Me.Result40000Label = New System.Windows.Forms.Label()
        Me.Result4000Label = New System.Windows.Forms.Label()
        Me.Result600Label = New System.Windows.Forms.Label()
        Me.Result30000Label = New System.Windows.Forms.Label()
        Me.Result3500Label = New System.Windows.Forms.Label()
        Me.Result500Label = New System.Windows.Forms.Label()
        Me.Result25000Label = New System.Windows.Forms.Label()
        Me.Result3000Label = New System.Windows.Forms.Label()
        Me.Result400Label = New System.Windows.Forms.Label()
        Me.Result20000Label = New System.Windows.Forms.Label()
        Me.Result2500Label = New System.Windows.Forms.Label()
        Me.Result300Label = New System.Windows.Forms.Label()
        Me.Result15000Label = New System.Windows.Forms.Label()
        Me.Result2000Label = New System.Windows.Forms.Label()
        Me.Result200Label = New System.Windows.Forms.Label()
        Me.Result10000Label = New System.Windows.Forms.Label()
        Me.Result1500Label = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Result100Label = New System.Windows.Forms.Label()
        Me.DoubleBufferedTableLayoutPanel1 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DoubleBufferedTableLayoutPanel3 = New RENTELIO.DoubleBufferedTableLayoutPanel()
        CType(Me.evalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DoubleBufferedTableLayoutPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.DoubleBufferedTableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'evalue
        '
        Me.evalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.evalue.DecimalPlaces = 1
        Me.evalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.evalue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.evalue.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.evalue.Location = New System.Drawing.Point(353, 3)
        Me.evalue.Margin = New System.Windows.Forms.Padding(2)
        Me.evalue.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.evalue.Name = "evalue"
        Me.evalue.Size = New System.Drawing.Size(146, 26)
        Me.evalue.TabIndex = 2
        Me.evalue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(349, 31)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Adjust The Strike Rate"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel2
        '
        Me.DoubleBufferedTableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel2.ColumnCount = 6
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.DoubleBufferedTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result500000Label, 5, 10)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result8000Label, 3, 10)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result1000Label, 1, 10)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result100000Label, 5, 9)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result6000Label, 3, 9)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result900Label, 1, 9)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result80000Label, 5, 8)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result5000Label, 3, 8)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result800Label, 1, 8)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result60000Label, 5, 7)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result4500Label, 3, 7)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result700Label, 1, 7)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result40000Label, 5, 6)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result4000Label, 3, 6)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result600Label, 1, 6)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result30000Label, 5, 5)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result3500Label, 3, 5)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result500Label, 1, 5)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result25000Label, 5, 4)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result3000Label, 3, 4)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result400Label, 1, 4)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result20000Label, 5, 3)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result2500Label, 3, 3)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result300Label, 1, 3)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result15000Label, 5, 2)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result2000Label, 3, 2)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result200Label, 1, 2)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result10000Label, 5, 1)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result1500Label, 3, 1)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label38, 5, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label37, 3, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label17, 2, 5)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label15, 2, 4)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label13, 2, 3)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label11, 2, 2)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label3, 0, 1)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label4, 0, 2)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label5, 0, 3)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label6, 0, 4)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label7, 0, 5)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label8, 0, 6)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label10, 0, 7)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label12, 0, 8)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label14, 0, 9)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label16, 0, 10)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label9, 2, 1)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label18, 2, 6)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label19, 2, 7)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label20, 2, 8)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label21, 2, 9)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label22, 2, 10)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label23, 4, 1)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label24, 4, 2)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label25, 4, 3)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label26, 4, 4)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label27, 4, 5)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label28, 4, 6)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label29, 4, 7)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label30, 4, 8)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label31, 4, 9)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label32, 4, 10)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label33, 0, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label34, 2, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label35, 4, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Label36, 1, 0)
        Me.DoubleBufferedTableLayoutPanel2.Controls.Add(Me.Result100Label, 1, 1)
        Me.DoubleBufferedTableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleBufferedTableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel2.Name = "DoubleBufferedTableLayoutPanel2"
        Me.DoubleBufferedTableLayoutPanel2.RowCount = 11
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.DoubleBufferedTableLayoutPanel2.Size = New System.Drawing.Size(502, 254)
        Me.DoubleBufferedTableLayoutPanel2.TabIndex = 3
        '
        'Result500000Label
        '
        Me.Result500000Label.AutoSize = True
        Me.Result500000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result500000Label.Location = New System.Drawing.Point(399, 231)
        Me.Result500000Label.Name = "Result500000Label"
        Me.Result500000Label.Size = New System.Drawing.Size(99, 22)
        Me.Result500000Label.TabIndex = 65
        Me.Result500000Label.Text = "0"
        Me.Result500000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result8000Label
        '
        Me.Result8000Label.AutoSize = True
        Me.Result8000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result8000Label.Location = New System.Drawing.Point(247, 231)
        Me.Result8000Label.Name = "Result8000Label"
        Me.Result8000Label.Size = New System.Drawing.Size(54, 22)
        Me.Result8000Label.TabIndex = 64
        Me.Result8000Label.Text = "0"
        Me.Result8000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result1000Label
        '
        Me.Result1000Label.AutoSize = True
        Me.Result1000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result1000Label.Location = New System.Drawing.Point(95, 231)
        Me.Result1000Label.Name = "Result1000Label"
        Me.Result1000Label.Size = New System.Drawing.Size(54, 22)
        Me.Result1000Label.TabIndex = 63
        Me.Result1000Label.Text = "0"
        Me.Result1000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result100000Label
        '
        Me.Result100000Label.AutoSize = True
        Me.Result100000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result100000Label.Location = New System.Drawing.Point(399, 208)
        Me.Result100000Label.Name = "Result100000Label"
        Me.Result100000Label.Size = New System.Drawing.Size(99, 22)
        Me.Result100000Label.TabIndex = 62
        Me.Result100000Label.Text = "0"
        Me.Result100000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result6000Label
        '
        Me.Result6000Label.AutoSize = True
        Me.Result6000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result6000Label.Location = New System.Drawing.Point(247, 208)
        Me.Result6000Label.Name = "Result6000Label"
        Me.Result6000Label.Size = New System.Drawing.Size(54, 22)
        Me.Result6000Label.TabIndex = 61
        Me.Result6000Label.Text = "0"
        Me.Result6000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result900Label
        '
        Me.Result900Label.AutoSize = True
        Me.Result900Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result900Label.Location = New System.Drawing.Point(95, 208)
        Me.Result900Label.Name = "Result900Label"
        Me.Result900Label.Size = New System.Drawing.Size(54, 22)
        Me.Result900Label.TabIndex = 60
        Me.Result900Label.Text = "0"
        Me.Result900Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result80000Label
        '
        Me.Result80000Label.AutoSize = True
        Me.Result80000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result80000Label.Location = New System.Drawing.Point(399, 185)
        Me.Result80000Label.Name = "Result80000Label"
        Me.Result80000Label.Size = New System.Drawing.Size(99, 22)
        Me.Result80000Label.TabIndex = 59
        Me.Result80000Label.Text = "0"
        Me.Result80000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result5000Label
        '
        Me.Result5000Label.AutoSize = True
        Me.Result5000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result5000Label.Location = New System.Drawing.Point(247, 185)
        Me.Result5000Label.Name = "Result5000Label"
        Me.Result5000Label.Size = New System.Drawing.Size(54, 22)
        Me.Result5000Label.TabIndex = 58
        Me.Result5000Label.Text = "0"
        Me.Result5000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result800Label
        '
        Me.Result800Label.AutoSize = True
        Me.Result800Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result800Label.Location = New System.Drawing.Point(95, 185)
        Me.Result800Label.Name = "Result800Label"
        Me.Result800Label.Size = New System.Drawing.Size(54, 22)
        Me.Result800Label.TabIndex = 57
        Me.Result800Label.Text = "0"
        Me.Result800Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result60000Label
        '
        Me.Result60000Label.AutoSize = True
        Me.Result60000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result60000Label.Location = New System.Drawing.Point(399, 162)
        Me.Result60000Label.Name = "Result60000Label"
        Me.Result60000Label.Size = New System.Drawing.Size(99, 22)
        Me.Result60000Label.TabIndex = 56
        Me.Result60000Label.Text = "0"
        Me.Result60000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result4500Label
        '
        Me.Result4500Label.AutoSize = True
        Me.Result4500Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result4500Label.Location = New System.Drawing.Point(247, 162)
        Me.Result4500Label.Name = "Result4500Label"
        Me.Result4500Label.Size = New System.Drawing.Size(54, 22)
        Me.Result4500Label.TabIndex = 55
        Me.Result4500Label.Text = "0"
        Me.Result4500Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result700Label
        '
        Me.Result700Label.AutoSize = True
        Me.Result700Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result700Label.Location = New System.Drawing.Point(95, 162)
        Me.Result700Label.Name = "Result700Label"
        Me.Result700Label.Size = New System.Drawing.Size(54, 22)
        Me.Result700Label.TabIndex = 54
        Me.Result700Label.Text = "0"
        Me.Result700Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result40000Label
        '
        Me.Result40000Label.AutoSize = True
        Me.Result40000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result40000Label.Location = New System.Drawing.Point(399, 139)
        Me.Result40000Label.Name = "Result40000Label"
        Me.Result40000Label.Size = New System.Drawing.Size(99, 22)
        Me.Result40000Label.TabIndex = 53
        Me.Result40000Label.Text = "0"
        Me.Result40000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result4000Label
        '
        Me.Result4000Label.AutoSize = True
        Me.Result4000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result4000Label.Location = New System.Drawing.Point(247, 139)
        Me.Result4000Label.Name = "Result4000Label"
        Me.Result4000Label.Size = New System.Drawing.Size(54, 22)
        Me.Result4000Label.TabIndex = 52
        Me.Result4000Label.Text = "0"
        Me.Result4000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result600Label
        '
        Me.Result600Label.AutoSize = True
        Me.Result600Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result600Label.Location = New System.Drawing.Point(95, 139)
        Me.Result600Label.Name = "Result600Label"
        Me.Result600Label.Size = New System.Drawing.Size(54, 22)
        Me.Result600Label.TabIndex = 51
        Me.Result600Label.Text = "0"
        Me.Result600Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result30000Label
        '
        Me.Result30000Label.AutoSize = True
        Me.Result30000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result30000Label.Location = New System.Drawing.Point(399, 116)
        Me.Result30000Label.Name = "Result30000Label"
        Me.Result30000Label.Size = New System.Drawing.Size(99, 22)
        Me.Result30000Label.TabIndex = 50
        Me.Result30000Label.Text = "0"
        Me.Result30000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result3500Label
        '
        Me.Result3500Label.AutoSize = True
        Me.Result3500Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result3500Label.Location = New System.Drawing.Point(247, 116)
        Me.Result3500Label.Name = "Result3500Label"
        Me.Result3500Label.Size = New System.Drawing.Size(54, 22)
        Me.Result3500Label.TabIndex = 49
        Me.Result3500Label.Text = "0"
        Me.Result3500Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result500Label
        '
        Me.Result500Label.AutoSize = True
        Me.Result500Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result500Label.Location = New System.Drawing.Point(95, 116)
        Me.Result500Label.Name = "Result500Label"
        Me.Result500Label.Size = New System.Drawing.Size(54, 22)
        Me.Result500Label.TabIndex = 48
        Me.Result500Label.Text = "0"
        Me.Result500Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result25000Label
        '
        Me.Result25000Label.AutoSize = True
        Me.Result25000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result25000Label.Location = New System.Drawing.Point(399, 93)
        Me.Result25000Label.Name = "Result25000Label"
        Me.Result25000Label.Size = New System.Drawing.Size(99, 22)
        Me.Result25000Label.TabIndex = 47
        Me.Result25000Label.Text = "0"
        Me.Result25000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result3000Label
        '
        Me.Result3000Label.AutoSize = True
        Me.Result3000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result3000Label.Location = New System.Drawing.Point(247, 93)
        Me.Result3000Label.Name = "Result3000Label"
        Me.Result3000Label.Size = New System.Drawing.Size(54, 22)
        Me.Result3000Label.TabIndex = 46
        Me.Result3000Label.Text = "0"
        Me.Result3000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result400Label
        '
        Me.Result400Label.AutoSize = True
        Me.Result400Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result400Label.Location = New System.Drawing.Point(95, 93)
        Me.Result400Label.Name = "Result400Label"
        Me.Result400Label.Size = New System.Drawing.Size(54, 22)
        Me.Result400Label.TabIndex = 45
        Me.Result400Label.Text = "0"
        Me.Result400Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result20000Label
        '
        Me.Result20000Label.AutoSize = True
        Me.Result20000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result20000Label.Location = New System.Drawing.Point(399, 70)
        Me.Result20000Label.Name = "Result20000Label"
        Me.Result20000Label.Size = New System.Drawing.Size(99, 22)
        Me.Result20000Label.TabIndex = 44
        Me.Result20000Label.Text = "0"
        Me.Result20000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result2500Label
        '
        Me.Result2500Label.AutoSize = True
        Me.Result2500Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result2500Label.Location = New System.Drawing.Point(247, 70)
        Me.Result2500Label.Name = "Result2500Label"
        Me.Result2500Label.Size = New System.Drawing.Size(54, 22)
        Me.Result2500Label.TabIndex = 43
        Me.Result2500Label.Text = "0"
        Me.Result2500Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result300Label
        '
        Me.Result300Label.AutoSize = True
        Me.Result300Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result300Label.Location = New System.Drawing.Point(95, 70)
        Me.Result300Label.Name = "Result300Label"
        Me.Result300Label.Size = New System.Drawing.Size(54, 22)
        Me.Result300Label.TabIndex = 42
        Me.Result300Label.Text = "0"
        Me.Result300Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result15000Label
        '
        Me.Result15000Label.AutoSize = True
        Me.Result15000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result15000Label.Location = New System.Drawing.Point(399, 47)
        Me.Result15000Label.Name = "Result15000Label"
        Me.Result15000Label.Size = New System.Drawing.Size(99, 22)
        Me.Result15000Label.TabIndex = 41
        Me.Result15000Label.Text = "0"
        Me.Result15000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result2000Label
        '
        Me.Result2000Label.AutoSize = True
        Me.Result2000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result2000Label.Location = New System.Drawing.Point(247, 47)
        Me.Result2000Label.Name = "Result2000Label"
        Me.Result2000Label.Size = New System.Drawing.Size(54, 22)
        Me.Result2000Label.TabIndex = 40
        Me.Result2000Label.Text = "0"
        Me.Result2000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result200Label
        '
        Me.Result200Label.AutoSize = True
        Me.Result200Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result200Label.Location = New System.Drawing.Point(95, 47)
        Me.Result200Label.Name = "Result200Label"
        Me.Result200Label.Size = New System.Drawing.Size(54, 22)
        Me.Result200Label.TabIndex = 39
        Me.Result200Label.Text = "0"
        Me.Result200Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result10000Label
        '
        Me.Result10000Label.AutoSize = True
        Me.Result10000Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result10000Label.Location = New System.Drawing.Point(399, 24)
        Me.Result10000Label.Name = "Result10000Label"
        Me.Result10000Label.Size = New System.Drawing.Size(99, 22)
        Me.Result10000Label.TabIndex = 38
        Me.Result10000Label.Text = "0"
        Me.Result10000Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result1500Label
        '
        Me.Result1500Label.AutoSize = True
        Me.Result1500Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result1500Label.Location = New System.Drawing.Point(247, 24)
        Me.Result1500Label.Name = "Result1500Label"
        Me.Result1500Label.Size = New System.Drawing.Size(54, 22)
        Me.Result1500Label.TabIndex = 37
        Me.Result1500Label.Text = "0"
        Me.Result1500Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Black
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(396, 1)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(105, 22)
        Me.Label38.TabIndex = 35
        Me.Label38.Text = "E.L.S."
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Black
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(244, 1)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(60, 22)
        Me.Label37.TabIndex = 34
        Me.Label37.Text = "E.L.S."
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(156, 116)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 22)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "3500"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Location = New System.Drawing.Point(156, 93)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 22)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "3000"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(156, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 22)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "2500"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(156, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 22)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "2000"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(4, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 22)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "100"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(4, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 22)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "200"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(4, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 22)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "300"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(4, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 22)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "400"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(4, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 22)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "500"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(4, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 22)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "600"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(4, 162)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 22)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "700"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(4, 185)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 22)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "800"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Location = New System.Drawing.Point(4, 208)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 22)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "900"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Location = New System.Drawing.Point(4, 231)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 22)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "1000"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(156, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 22)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "1500"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(156, 139)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 22)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "4000"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(156, 162)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 22)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "4500"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(156, 185)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 22)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "5000"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(156, 208)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(84, 22)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "6000"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Location = New System.Drawing.Point(156, 231)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 22)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "8000"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Location = New System.Drawing.Point(308, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(84, 22)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "10000"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(308, 47)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 22)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "15000"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(308, 70)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 22)
        Me.Label25.TabIndex = 22
        Me.Label25.Text = "20000"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Location = New System.Drawing.Point(308, 93)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(84, 22)
        Me.Label26.TabIndex = 23
        Me.Label26.Text = "25000"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(308, 116)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 22)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "30000"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Location = New System.Drawing.Point(308, 139)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 22)
        Me.Label28.TabIndex = 25
        Me.Label28.Text = "40000"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Location = New System.Drawing.Point(308, 162)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(84, 22)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "60000"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Location = New System.Drawing.Point(308, 185)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(84, 22)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = "80000"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(308, 208)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(84, 22)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = "100000"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(308, 231)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(84, 22)
        Me.Label32.TabIndex = 29
        Me.Label32.Text = "500000"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Black
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(1, 1)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(90, 22)
        Me.Label33.TabIndex = 30
        Me.Label33.Text = "Sample Size"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Black
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(153, 1)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 22)
        Me.Label34.TabIndex = 31
        Me.Label34.Text = "Sample Size"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Black
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(305, 1)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(90, 22)
        Me.Label35.TabIndex = 32
        Me.Label35.Text = "Sample Size"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Black
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(92, 1)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 22)
        Me.Label36.TabIndex = 33
        Me.Label36.Text = "E.L.S."
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result100Label
        '
        Me.Result100Label.AutoSize = True
        Me.Result100Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Result100Label.Location = New System.Drawing.Point(95, 24)
        Me.Result100Label.Name = "Result100Label"
        Me.Result100Label.Size = New System.Drawing.Size(54, 22)
        Me.Result100Label.TabIndex = 36
        Me.Result100Label.Text = "0"
        Me.Result100Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 1
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.GroupPanel1, 0, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.GroupPanel2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(514, 351)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 5
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.DoubleBufferedTableLayoutPanel2)
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel1.Location = New System.Drawing.Point(3, 68)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(508, 280)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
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
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 6
        Me.GroupPanel1.Text = "Expected Losing Sequence Results"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.DoubleBufferedTableLayoutPanel3)
        Me.GroupPanel2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel2.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(508, 59)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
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
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.[Square]
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.[Square]
        Me.GroupPanel2.TabIndex = 7
        Me.GroupPanel2.Text = "Strike Rate "
        '
        'DoubleBufferedTableLayoutPanel3
        '
        Me.DoubleBufferedTableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.DoubleBufferedTableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel3.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.DoubleBufferedTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.Label2, 0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Controls.Add(Me.evalue, 1, 0)
        Me.DoubleBufferedTableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel3.Name = "DoubleBufferedTableLayoutPanel3"
        Me.DoubleBufferedTableLayoutPanel3.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel3.Size = New System.Drawing.Size(502, 33)
        Me.DoubleBufferedTableLayoutPanel3.TabIndex = 0
        '
        'ExpectedLosingSequenceForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(514, 351)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExpectedLosingSequenceForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Expected Losing Sequence Calculator "
        CType(Me.evalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DoubleBufferedTableLayoutPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel2.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents evalue As System.Windows.Forms.NumericUpDown
    Friend WithEvents DoubleBufferedTableLayoutPanel2 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Result100000Label As System.Windows.Forms.Label
    Friend WithEvents Result6000Label As System.Windows.Forms.Label
    Friend WithEvents Result900Label As System.Windows.Forms.Label
    Friend WithEvents Result80000Label As System.Windows.Forms.Label
    Friend WithEvents Result5000Label As System.Windows.Forms.Label
    Friend WithEvents Result800Label As System.Windows.Forms.Label
    Friend WithEvents Result60000Label As System.Windows.Forms.Label
    Friend WithEvents Result4500Label As System.Windows.Forms.Label
    Friend WithEvents Result700Label As System.Windows.Forms.Label
    Friend WithEvents Result40000Label As System.Windows.Forms.Label
    Friend WithEvents Result4000Label As System.Windows.Forms.Label
    Friend WithEvents Result600Label As System.Windows.Forms.Label
    Friend WithEvents Result30000Label As System.Windows.Forms.Label
    Friend WithEvents Result3500Label As System.Windows.Forms.Label
    Friend WithEvents Result500Label As System.Windows.Forms.Label
    Friend WithEvents Result25000Label As System.Windows.Forms.Label
    Friend WithEvents Result3000Label As System.Windows.Forms.Label
    Friend WithEvents Result400Label As System.Windows.Forms.Label
    Friend WithEvents Result20000Label As System.Windows.Forms.Label
    Friend WithEvents Result2500Label As System.Windows.Forms.Label
    Friend WithEvents Result300Label As System.Windows.Forms.Label
    Friend WithEvents Result15000Label As System.Windows.Forms.Label
    Friend WithEvents Result2000Label As System.Windows.Forms.Label
    Friend WithEvents Result200Label As System.Windows.Forms.Label
    Friend WithEvents Result10000Label As System.Windows.Forms.Label
    Friend WithEvents Result1500Label As System.Windows.Forms.Label
    Friend WithEvents Result100Label As System.Windows.Forms.Label
    Friend WithEvents Result500000Label As System.Windows.Forms.Label
    Friend WithEvents Result8000Label As System.Windows.Forms.Label
    Friend WithEvents Result1000Label As System.Windows.Forms.Label
    Friend WithEvents DoubleBufferedTableLayoutPanel1 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel3 As RENTELIO.DoubleBufferedTableLayoutPanel
End Class
End Namespace
