Partial Class basset
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(basset))
        '
        'oddschange2
        '
        Me.oddschange2.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.oddschange2.TabIndex = 77
        '
        'oddschange3
        '
        Me.oddschange3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.oddschange3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.oddschange3.Location = New System.Drawing.Point(302, 414)
        Me.oddschange3.Margin = New System.Windows.Forms.Padding(4)
        Me.oddschange3.Name = "oddschange3"
        Me.oddschange3.Size = New System.Drawing.Size(72, 27)
        Me.oddschange3.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.oddschange3.TabIndex = 78
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(1, 68)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(296, 28)
        Me.Label35.TabIndex = 79
        Me.Label35.Text = "Turn on Bet Logging"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(1, 194)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(296, 28)
        Me.Label36.TabIndex = 80
        Me.Label36.Text = "Turn on Update Average Price Matched"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(1, 335)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(296, 28)
        Me.Label37.TabIndex = 81
        Me.Label37.Text = "Carry on using the latest odds obtained (Default)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(1, 364)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(296, 45)
        Me.Label38.TabIndex = 82
        Me.Label38.Text = "Only place the bet if the odds have shortened or stayed the same. (Note - Bets at" & _
            " lengthened odds may still be placed due to Betfair best price execution.)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(1, 410)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(296, 35)
        Me.Label39.TabIndex = 83
        Me.Label39.Text = "Only place the bet if the odds have lengthened or stayed the same"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(379, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(13, 446)
        Me.Panel2.TabIndex = 61
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = "Gruss - RENTELIO Advanced Settings"
        '
        'DoubleBufferedTableLayoutPanel10
        '
        Me.DoubleBufferedTableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel10.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.DoubleBufferedTableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DoubleBufferedTableLayoutPanel10.Controls.Add(Me.Label46, 0, 0)
        Me.DoubleBufferedTableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel10.Name = "DoubleBufferedTableLayoutPanel10"
        Me.DoubleBufferedTableLayoutPanel10.RowCount = 1
        Me.DoubleBufferedTableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel10.Size = New System.Drawing.Size(200, 100)
        Me.DoubleBufferedTableLayoutPanel10.TabIndex = 0
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Navy
        Me.DoubleBufferedTableLayoutPanel10.SetColumnSpan(Me.Label46, 2)
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(1, 1)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(198, 98)
        Me.Label46.TabIndex = 51
        Me.Label46.Text = "Criteria Settings  - Place Bets Only If........."
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'basset
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(794, 572)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel15)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "basset"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Betting Assistant Settings"
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel20.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel21.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel11.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel11.PerformLayout()
        CType(Me.ltime2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ltime3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel6.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel6.PerformLayout()
        CType(Me.ses1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ses2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ses3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ses4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ses5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DoubleBufferedTableLayoutPanel9.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel9.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel22.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel22.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel18.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel19.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel19.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel7.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel7.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel8.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel8.PerformLayout()
        CType(Me.betlimitno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewPanelEx14.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel15.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel16.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel5.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel17.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel2.PerformLayout()
        CType(Me.maxrunners, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ticks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minrunners, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.matched, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DoubleBufferedTableLayoutPanel4.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel12.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel23.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel27.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel14.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel13.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel13.PerformLayout()
        Me.NewPanelEx23.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel25.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel24.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel24.PerformLayout()
        Me.NewPanelEx20.ResumeLayout(False)
        Me.NewPanelEx17.ResumeLayout(False)
        Me.NewPanelEx22.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel10.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
