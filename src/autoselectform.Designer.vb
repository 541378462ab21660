<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class autoselectform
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.systems = New System.Windows.Forms.ListBox
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.DoubleBufferedTableLayoutPanel1 = New RENTELIO.DoubleBufferedTableLayoutPanel
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'systems
        '
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.systems, 2)
        Me.systems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.systems.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systems.IntegralHeight = False
        Me.systems.Location = New System.Drawing.Point(3, 3)
        Me.systems.Name = "systems"
        Me.systems.Size = New System.Drawing.Size(314, 190)
        Me.systems.TabIndex = 0
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Location = New System.Drawing.Point(3, 199)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(154, 28)
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "Select"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Location = New System.Drawing.Point(163, 199)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(154, 28)
        Me.ButtonX2.TabIndex = 2
        Me.ButtonX2.Text = "Cancel"
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.systems, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonX1, 0, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonX2, 1, 1)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 2
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(320, 230)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 0
        '
        'autoselectform
        '
        Me.AcceptButton = Me.ButtonX1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonX2
        Me.ClientSize = New System.Drawing.Size(320, 230)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "autoselectform"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Auto Selection System"
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents systems As System.Windows.Forms.ListBox
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DoubleBufferedTableLayoutPanel1 As RENTELIO.DoubleBufferedTableLayoutPanel
End Class
