<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calc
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
        Me.display = New System.Windows.Forms.TextBox
        Me.Button7 = New DevComponents.DotNetBar.ButtonX
        Me.Button8 = New DevComponents.DotNetBar.ButtonX
        Me.Button9 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonDivide = New DevComponents.DotNetBar.ButtonX
        Me.Button4 = New DevComponents.DotNetBar.ButtonX
        Me.Button5 = New DevComponents.DotNetBar.ButtonX
        Me.Button6 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonTimes = New DevComponents.DotNetBar.ButtonX
        Me.Button1 = New DevComponents.DotNetBar.ButtonX
        Me.Button2 = New DevComponents.DotNetBar.ButtonX
        Me.Button3 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonMinus = New DevComponents.DotNetBar.ButtonX
        Me.Button0 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonPoint = New DevComponents.DotNetBar.ButtonX
        Me.ButtonEquals = New DevComponents.DotNetBar.ButtonX
        Me.ButtonPlus = New DevComponents.DotNetBar.ButtonX
        Me.ButtonClear = New DevComponents.DotNetBar.ButtonX
        Me.DoubleBufferedTableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DoubleBufferedTableLayoutPanel1
        '
        Me.DoubleBufferedTableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel1.ColumnCount = 4
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.display, 0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Button7, 0, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Button8, 1, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Button9, 2, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonDivide, 3, 1)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Button4, 0, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Button5, 1, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Button6, 2, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonTimes, 3, 2)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Button1, 0, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Button2, 1, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Button3, 2, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonMinus, 3, 3)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.Button0, 0, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonPoint, 1, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonEquals, 2, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonPlus, 3, 4)
        Me.DoubleBufferedTableLayoutPanel1.Controls.Add(Me.ButtonClear, 0, 5)
        Me.DoubleBufferedTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoubleBufferedTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel1.Name = "DoubleBufferedTableLayoutPanel1"
        Me.DoubleBufferedTableLayoutPanel1.Padding = New System.Windows.Forms.Padding(4)
        Me.DoubleBufferedTableLayoutPanel1.RowCount = 6
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.DoubleBufferedTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.DoubleBufferedTableLayoutPanel1.Size = New System.Drawing.Size(260, 290)
        Me.DoubleBufferedTableLayoutPanel1.TabIndex = 0
        '
        'display
        '
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.display, 4)
        Me.display.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.display.Dock = System.Windows.Forms.DockStyle.Fill
        Me.display.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.display.ReadOnly = True
        Me.display.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.display.Name = "display"
        Me.display.TabIndex = 0
        Me.display.Text = "0"
        '
        'Button7
        '
        Me.Button7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button7.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button7.Name = "Button7"
        Me.Button7.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "7"
        '
        'Button8
        '
        Me.Button8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button8.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button8.Name = "Button8"
        Me.Button8.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "8"
        '
        'Button9
        '
        Me.Button9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button9.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.Button9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button9.Name = "Button9"
        Me.Button9.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button9.TabIndex = 3
        Me.Button9.Text = "9"
        '
        'ButtonDivide
        '
        Me.ButtonDivide.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonDivide.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonDivide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDivide.Name = "ButtonDivide"
        Me.ButtonDivide.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonDivide.TabIndex = 4
        Me.ButtonDivide.Text = "/"
        '
        'Button4
        '
        Me.Button4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button4.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Name = "Button4"
        Me.Button4.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "4"
        '
        'Button5
        '
        Me.Button5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button5.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.Name = "Button5"
        Me.Button5.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "5"
        '
        'Button6
        '
        Me.Button6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button6.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.Name = "Button6"
        Me.Button6.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "6"
        '
        'ButtonTimes
        '
        Me.ButtonTimes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonTimes.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonTimes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonTimes.Name = "ButtonTimes"
        Me.ButtonTimes.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonTimes.TabIndex = 8
        Me.ButtonTimes.Text = "*"
        '
        'Button1
        '
        Me.Button1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button1.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Name = "Button1"
        Me.Button1.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "1"
        '
        'Button2
        '
        Me.Button2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button2.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Name = "Button2"
        Me.Button2.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "2"
        '
        'Button3
        '
        Me.Button3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button3.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Name = "Button3"
        Me.Button3.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "3"
        '
        'ButtonMinus
        '
        Me.ButtonMinus.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonMinus.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonMinus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMinus.Name = "ButtonMinus"
        Me.ButtonMinus.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonMinus.TabIndex = 12
        Me.ButtonMinus.Text = "-"
        '
        'Button0
        '
        Me.Button0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button0.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.Button0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button0.Name = "Button0"
        Me.Button0.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button0.TabIndex = 13
        Me.Button0.Text = "0"
        '
        'ButtonPoint
        '
        Me.ButtonPoint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonPoint.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonPoint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonPoint.Name = "ButtonPoint"
        Me.ButtonPoint.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonPoint.TabIndex = 14
        Me.ButtonPoint.Text = "."
        '
        'ButtonEquals
        '
        Me.ButtonEquals.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonEquals.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonEquals.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEquals.Name = "ButtonEquals"
        Me.ButtonEquals.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonEquals.TabIndex = 15
        Me.ButtonEquals.Text = "="
        '
        'ButtonPlus
        '
        Me.ButtonPlus.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonPlus.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonPlus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonPlus.Name = "ButtonPlus"
        Me.ButtonPlus.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonPlus.TabIndex = 16
        Me.ButtonPlus.Text = "+"
        '
        'ButtonClear
        '
        Me.DoubleBufferedTableLayoutPanel1.SetColumnSpan(Me.ButtonClear, 4)
        Me.ButtonClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonClear.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonClear.TabIndex = 17
        Me.ButtonClear.Text = "C"
        '
        'calc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(260, 290)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.AcceptButton = Me.ButtonEquals
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "calc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Standard Calculator"
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DoubleBufferedTableLayoutPanel1 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents display As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonDivide As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonTimes As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonMinus As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button0 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonPoint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonEquals As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonPlus As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonClear As DevComponents.DotNetBar.ButtonX
End Class
