Partial Class laysystemsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(laysystemsettings))
        Me.NewPanel9.Location = New System.Drawing.Point(1, 180)
        Me.NewPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.NewPanel9.Name = "NewPanel9"
        Me.NewPanel9.Size = New System.Drawing.Size(63, 27)
        Me.NewPanel9.TabIndex = 296
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(0, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(63, 27)
        Me.Label60.TabIndex = 304
        Me.Label60.Text = "If Lose"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.Label57, 4)
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(1, 43)
        Me.Label57.Margin = New System.Windows.Forms.Padding(0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(128, 20)
        Me.Label57.TabIndex = 297
        Me.Label57.Text = "Percent % to Bet"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.White
        Me.DoubleBufferedTableLayoutPanel16.SetColumnSpan(Me.Label83, 4)
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(1, 22)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(128, 20)
        Me.Label83.TabIndex = 298
        Me.Label83.Text = "Start Bank "
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Page 2 of Lay Staking Plan Settings"
        '
        'NewPanel10
        '
        Me.NewPanel10.Location = New System.Drawing.Point(0, 0)
        Me.NewPanel10.Name = "NewPanel10"
        Me.NewPanel10.Size = New System.Drawing.Size(200, 100)
        Me.NewPanel10.TabIndex = 0
        '
        'DoubleBufferedTableLayoutPanel4
        '
        Me.DoubleBufferedTableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DoubleBufferedTableLayoutPanel4.ColumnCount = 7
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.34343!))
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.34344!))
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.34344!))
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.61279!))
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.67003!))
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.34344!))
        Me.DoubleBufferedTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.34344!))
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.TextBox1, 4, 5)
        Me.DoubleBufferedTableLayoutPanel4.Controls.Add(Me.Label52, 0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.DoubleBufferedTableLayoutPanel4.Name = "DoubleBufferedTableLayoutPanel4"
        Me.DoubleBufferedTableLayoutPanel4.RowCount = 6
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DoubleBufferedTableLayoutPanel4.Size = New System.Drawing.Size(200, 100)
        Me.DoubleBufferedTableLayoutPanel4.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DoubleBufferedTableLayoutPanel4.SetColumnSpan(Me.TextBox1, 3)
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(117, 109)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(79, 13)
        Me.TextBox1.TabIndex = 66
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Silver
        Me.DoubleBufferedTableLayoutPanel4.SetColumnSpan(Me.Label52, 7)
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Navy
        Me.Label52.Location = New System.Drawing.Point(1, 1)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(198, 20)
        Me.Label52.TabIndex = 290
        Me.Label52.Text = "Lay XYZ Settings"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'laysystemsettings
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel6)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.Name = "laysystemsettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Lay Staking Plan Settings"
        CType(Me.perrecamount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perreccycle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perrecbets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylabo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylabo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.laylabo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goffrecover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layupdownpe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layupdownwi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layupdownlos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.y1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mariap6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mariap5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mariap4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marial4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marial1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marial2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marial3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mariap1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mariap2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mariap3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marial5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marial6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliabp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliabp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliabp3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliab4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliab5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliab6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliabp4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliabp5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mliabp6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.NewPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel14.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel14.PerformLayout()
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.NewPanelEx1.ResumeLayout(False)
        Me.NewPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel9.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel9.PerformLayout()
        Me.PanelEx6.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.NewPanel12.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel10.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel10.PerformLayout()
        Me.NewPanel11.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel5.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel5.PerformLayout()
        Me.PanelEx9.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel12.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel12.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel6.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel7.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel2.ResumeLayout(False)
        Me.NewPanel5.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.PerformLayout()
        Me.PanelEx12.ResumeLayout(False)
        Me.PanelEx11.ResumeLayout(False)
        Me.NewPanel4.ResumeLayout(False)
        Me.NewPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel8.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel8.PerformLayout()
        Me.PanelEx8.ResumeLayout(False)
        Me.PanelEx10.ResumeLayout(False)
        Me.PanelEx15.ResumeLayout(False)
        Me.NewPanel6.ResumeLayout(False)
        Me.NewPanel16.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel11.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel11.PerformLayout()
        Me.PanelEx14.ResumeLayout(False)
        Me.NewPanel15.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel16.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel16.PerformLayout()
        Me.PanelEx13.ResumeLayout(False)
        Me.NewPanel8.ResumeLayout(False)
        Me.NewPanel9.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel4.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
