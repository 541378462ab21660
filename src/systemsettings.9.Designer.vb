Imports DevComponents.DotNetBar
Imports DevComponents.Editors

Partial Class systemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(systemsettings))
        DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel13.Size = New System.Drawing.Size(200, 100)
        Me.DoubleBufferedTableLayoutPanel13.TabIndex = 0
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(4, 22)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(112, 20)
        Me.Label61.TabIndex = 335
        Me.Label61.Text = "Profit Target "
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(4, 106)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 20)
        Me.Label16.TabIndex = 334
        Me.Label16.Text = "Start Bank"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        'DoubleBufferedTableLayoutPanel14
        ' 
        Me.DoubleBufferedTableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel14.ColumnCount = 2
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DoubleBufferedTableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label14, 0, 1)
        Me.DoubleBufferedTableLayoutPanel14.Controls.Add(Me.Label22, 0, 5)
        Me.DoubleBufferedTableLayoutPanel14.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel14.Name = "DoubleBufferedTableLayoutPanel14"
        Me.DoubleBufferedTableLayoutPanel14.RowCount = 6
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel14.Size = New System.Drawing.Size(200, 100)
        Me.DoubleBufferedTableLayoutPanel14.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(4, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 20)
        Me.Label14.TabIndex = 335
        Me.Label14.Text = "Profit Target "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(4, 106)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(112, 20)
        Me.Label22.TabIndex = 334
        Me.Label22.Text = "Start Bank"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        'systemsettings
        ' 
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(794, 572)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel19)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = (CType(resources.GetObject("$this.Icon"), System.Drawing.Icon))
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "systemsettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Back Staking Plan Settings"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leveladvx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dalembertreset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prostoplossvalue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.advfixedper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rec3bets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sawstoplos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sawtarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rec3cycles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rt2bets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bperrecamount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bperreccycle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bperrecbets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linflosepoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linfwinpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.y1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ht3l, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labolow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labohigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.phantomodds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.phantomno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel2.ResumeLayout(False)
        Me.NewPanel11.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel17.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel17.PerformLayout()
        Me.NewPanelEx19.ResumeLayout(False)
        Me.NewPanelEx20.ResumeLayout(False)
        Me.NewPanel8.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.ResumeLayout(False)
        Me.NewPanel10.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel4.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel4.PerformLayout()
        Me.NewPanelEx18.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.NewPanel13.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel16.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel16.PerformLayout()
        Me.NewPanelEx17.ResumeLayout(False)
        Me.NewPanel5.ResumeLayout(False)
        Me.NewPanel7.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.NewPanelEx16.ResumeLayout(False)
        Me.NewPanel9.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel11.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel11.PerformLayout()
        Me.NewPanelEx22.ResumeLayout(False)
        Me.NewPanelEx12.ResumeLayout(False)
        Me.NewPanelEx13.ResumeLayout(False)
        Me.NewPanelEx14.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel19.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel20.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.NewPanel4.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel18.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel18.PerformLayout()
        Me.NewPanelEx5.ResumeLayout(False)
        Me.NewPanelEx2.ResumeLayout(False)
        Me.NewPanelEx1.ResumeLayout(False)
        Me.NewPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel6.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel6.PerformLayout()
        Me.NewPanelEx3.ResumeLayout(False)
        Me.NewPanelEx4.ResumeLayout(False)
        Me.NewPanelEx6.ResumeLayout(False)
        Me.NewPanelEx7.ResumeLayout(False)
        Me.NewPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel12.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel12.PerformLayout()
        Me.NewPanelEx8.ResumeLayout(False)
        Me.NewPanel21.ResumeLayout(False)
        Me.NewPanel22.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel15.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel15.PerformLayout()
        Me.NewPanelEx9.ResumeLayout(False)
        Me.NewPanelEx10.ResumeLayout(False)
        Me.NewPanelEx11.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel22.ResumeLayout(False)
        Me.NewPanel34.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel28.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel28.PerformLayout()
        CType(Me.rec3recover, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewPanelEx21.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.NewPanel24.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.NewPanelEx15.ResumeLayout(False)
        Me.NewPanel16.ResumeLayout(False)
        Me.NewPanel17.ResumeLayout(False)
        Me.NewPanel18.ResumeLayout(False)
        Me.NewPanel19.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel7.ResumeLayout(False)
        Me.newPanel14.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel8.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel8.PerformLayout()
        Me.NewPanel15.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel13.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel13.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel14.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel14.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
