<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dutchcalc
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
        Me.DoubleBufferedTableLayoutPanel1 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.odds1 = New System.Windows.Forms.TextBox
        Me.stake1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.odds2 = New System.Windows.Forms.TextBox
        Me.stake2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.odds3 = New System.Windows.Forms.TextBox
        Me.stake3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.odds4 = New System.Windows.Forms.TextBox
        Me.stake4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.odds5 = New System.Windows.Forms.TextBox
        Me.stake5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.odds6 = New System.Windows.Forms.TextBox
        Me.stake6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.totaltext = New System.Windows.Forms.TextBox
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.Label11 = New System.Windows.Forms.Label
        Me.combinedlabel = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.returnlabel = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.profitlabel = New System.Windows.Forms.Label
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 3
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.odds1, 1, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.stake1, 2, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label5, 0, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.odds2, 1, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.stake2, 2, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label6, 0, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.odds3, 1, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.stake3, 2, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label7, 0, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.odds4, 1, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.stake4, 2, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label8, 0, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.odds5, 1, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.stake5, 2, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label9, 0, 6)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.odds6, 1, 6)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.stake6, 2, 6)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label10, 0, 7)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.totaltext, 1, 7)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonX1, 2, 7)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label11, 0, 8)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.combinedlabel, 1, 8)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label12, 0, 9)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.returnlabel, 1, 9)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label13, 0, 10)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.profitlabel, 1, 10)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.Padding = New System.Windows.Forms.Padding(4)
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 11
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(440, 400)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Runner"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Decimal Odds"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Stake"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Runner 1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odds1
        '
        Me.odds1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.odds1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.odds1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.odds1.Name = "odds1"
        Me.odds1.TabIndex = 4
        '
        'stake1
        '
        Me.stake1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stake1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stake1.Name = "stake1"
        Me.stake1.TabIndex = 5
        Me.stake1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Runner 2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odds2
        '
        Me.odds2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.odds2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.odds2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.odds2.Name = "odds2"
        Me.odds2.TabIndex = 7
        '
        'stake2
        '
        Me.stake2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stake2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stake2.Name = "stake2"
        Me.stake2.TabIndex = 8
        Me.stake2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Runner 3"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odds3
        '
        Me.odds3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.odds3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.odds3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.odds3.Name = "odds3"
        Me.odds3.TabIndex = 10
        '
        'stake3
        '
        Me.stake3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stake3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stake3.Name = "stake3"
        Me.stake3.TabIndex = 11
        Me.stake3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Runner 4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odds4
        '
        Me.odds4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.odds4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.odds4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.odds4.Name = "odds4"
        Me.odds4.TabIndex = 13
        '
        'stake4
        '
        Me.stake4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stake4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stake4.Name = "stake4"
        Me.stake4.TabIndex = 14
        Me.stake4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Runner 5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odds5
        '
        Me.odds5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.odds5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.odds5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.odds5.Name = "odds5"
        Me.odds5.TabIndex = 16
        '
        'stake5
        '
        Me.stake5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stake5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stake5.Name = "stake5"
        Me.stake5.TabIndex = 17
        Me.stake5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Runner 6"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odds6
        '
        Me.odds6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.odds6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.odds6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.odds6.Name = "odds6"
        Me.odds6.TabIndex = 19
        '
        'stake6
        '
        Me.stake6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stake6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stake6.Name = "stake6"
        Me.stake6.TabIndex = 20
        Me.stake6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Total Stake"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'totaltext
        '
        Me.totaltext.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.totaltext.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.totaltext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.totaltext.Name = "totaltext"
        Me.totaltext.TabIndex = 22
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX1.TabIndex = 23
        Me.ButtonX1.Text = "Calculate"
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Combined Odds"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'combinedlabel
        '
        Me.combinedlabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.combinedlabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.combinedlabel.Name = "combinedlabel"
        Me.combinedlabel.TabIndex = 25
        Me.combinedlabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Return from any Winner"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'returnlabel
        '
        Me.returnlabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.returnlabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.returnlabel.Name = "returnlabel"
        Me.returnlabel.TabIndex = 27
        Me.returnlabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Profit"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'profitlabel
        '
        Me.profitlabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.profitlabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.profitlabel.Name = "profitlabel"
        Me.profitlabel.TabIndex = 29
        Me.profitlabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dutchcalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(440, 400)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "dutchcalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dutch Calculator"
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DoubleBufferedTableLayoutPanel1 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents odds1 As System.Windows.Forms.TextBox
    Friend WithEvents stake1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents odds2 As System.Windows.Forms.TextBox
    Friend WithEvents stake2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents odds3 As System.Windows.Forms.TextBox
    Friend WithEvents stake3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents odds4 As System.Windows.Forms.TextBox
    Friend WithEvents stake4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents odds5 As System.Windows.Forms.TextBox
    Friend WithEvents stake5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents odds6 As System.Windows.Forms.TextBox
    Friend WithEvents stake6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents totaltext As System.Windows.Forms.TextBox
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents combinedlabel As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents returnlabel As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents profitlabel As System.Windows.Forms.Label
End Class
