<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class random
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
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.betsbox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.strikebox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.winlowbox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.winhighbox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.loselowbox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.losehighbox = New System.Windows.Forms.TextBox
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label7, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.betsbox, 1, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.strikebox, 1, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label3, 0, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.winlowbox, 1, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label4, 0, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.winhighbox, 1, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label5, 0, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.loselowbox, 1, 5)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Label6, 0, 6)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.losehighbox, 1, 6)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonX1, 0, 7)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonX3, 1, 7)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.Padding = New System.Windows.Forms.Padding(4)
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 8
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(440, 320)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 0
        '
        'Label7
        '
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.Label7, 2)
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Generates a random sequence of bets into the Master Table. Each bet wins at the strike rate; its odds are picked between the lowest and highest odds given for a winner or a loser."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Number of Bets"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'betsbox
        '
        Me.betsbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.betsbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.betsbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.betsbox.Name = "betsbox"
        Me.betsbox.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Strike Rate (% of bets that win)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'strikebox
        '
        Me.strikebox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.strikebox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.strikebox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.strikebox.Name = "strikebox"
        Me.strikebox.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Lowest Odds of a Winner"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'winlowbox
        '
        Me.winlowbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.winlowbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.winlowbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.winlowbox.Name = "winlowbox"
        Me.winlowbox.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Highest Odds of a Winner"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'winhighbox
        '
        Me.winhighbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.winhighbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.winhighbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.winhighbox.Name = "winhighbox"
        Me.winhighbox.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Lowest Odds of a Loser"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'loselowbox
        '
        Me.loselowbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.loselowbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.loselowbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.loselowbox.Name = "loselowbox"
        Me.loselowbox.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Highest Odds of a Loser"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'losehighbox
        '
        Me.losehighbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.losehighbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.losehighbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.losehighbox.Name = "losehighbox"
        Me.losehighbox.TabIndex = 12
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX1.TabIndex = 13
        Me.ButtonX1.Text = "Generate Data"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX3.TabIndex = 14
        Me.ButtonX3.Text = "Cancel "
        '
        'random
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(440, 320)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "random"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Generate Random Data"
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DoubleBufferedTableLayoutPanel1 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents betsbox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents strikebox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents winlowbox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents winhighbox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents loselowbox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents losehighbox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
End Class
