Partial Class results
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(results))
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(208, 58)
        Me.Panel1.TabIndex = 4
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.BackColor = System.Drawing.Color.White
        Me.ButtonX7.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX7.Image = CType(resources.GetObject("ButtonX7.Image"), System.Drawing.Image)
        Me.ButtonX7.Location = New System.Drawing.Point(187, 3)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(18, 18)
        Me.ButtonX7.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX7.TabIndex = 4
        Me.ButtonX7.TabStop = False
        '
        'zg2
        '
        Me.zg2.BackColor = System.Drawing.Color.White
        Me.zg2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zg2.Location = New System.Drawing.Point(0, 0)
        Me.zg2.Margin = New System.Windows.Forms.Padding(1)
        Me.zg2.Name = "zg2"
        Me.zg2.ScrollGrace = 0R
        Me.zg2.ScrollMaxX = 0R
        Me.zg2.ScrollMaxY = 0R
        Me.zg2.ScrollMaxY2 = 0R
        Me.zg2.ScrollMinX = 0R
        Me.zg2.ScrollMinY = 0R
        Me.zg2.ScrollMinY2 = 0R
        Me.zg2.Size = New System.Drawing.Size(208, 58)
        Me.zg2.TabIndex = 3
        '
        'gmenu
        '
        Me.gmenu.ColumnCount = 2
        Me.gmenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.gmenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.gmenu.Location = New System.Drawing.Point(0, 0)
        Me.gmenu.Name = "gmenu"
        Me.gmenu.RowCount = 1
        Me.gmenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.gmenu.Size = New System.Drawing.Size(200, 100)
        Me.gmenu.TabIndex = 0
        '
        'results
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 724)
        Me.Controls.Add(Me.DockSite2)
        Me.Controls.Add(Me.DockSite1)
        Me.Controls.Add(Me.DoubleBufferedTableLayoutPanel7)
        Me.Controls.Add(Me.DockSite3)
        Me.Controls.Add(Me.DockSite4)
        Me.Controls.Add(Me.DockSite5)
        Me.Controls.Add(Me.DockSite6)
        Me.Controls.Add(Me.DockSite7)
        Me.Controls.Add(Me.DockSite8)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.MaximumSize = New System.Drawing.Size(1280, 1024)
        Me.MinimumSize = New System.Drawing.Size(1024, 762)
        Me.Name = "results"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "The Staking Machine V4.0"
        Me.ToolTip1.SetToolTip(Me, "Load Help File")
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.DockSite7.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip3.ResumeLayout(False)
        CType(Me.comref, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tablink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resultscomvalue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resultsdecimal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.NewPanelEx4.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel15.ResumeLayout(False)
        CType(Me.Bar9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewPanel3.ResumeLayout(False)
        CType(Me.Input2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DoubleBufferedTableLayoutPanel10.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel10.PerformLayout()
        Me.SuperTabControlPanel6.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel7.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel2.ResumeLayout(False)
        Me.NewPanel9.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel13.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.r1.ResumeLayout(False)
        Me.NewPanel20.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel6.ResumeLayout(False)
        CType(Me.Bar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DoubleBufferedTableLayoutPanel16.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel16.PerformLayout()
        Me.NewPanel4.ResumeLayout(False)
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DoubleBufferedTableLayoutPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel1.PerformLayout()
        Me.GroupPanel5.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel18.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel28.ResumeLayout(False)
        CType(Me.SuperTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl2.ResumeLayout(False)
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.SuperTabControlPanel7.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.m1.ResumeLayout(False)
        Me.NewPanelEx3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel12.ResumeLayout(False)
        CType(Me.Bar4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewPanel2.ResumeLayout(False)
        CType(Me.Ninput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DoubleBufferedTableLayoutPanel9.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel9.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.grussall.ResumeLayout(False)
        Me.marketdata.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel31.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel29.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel29.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel27.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel27.PerformLayout()
        Me.NewPanel11.ResumeLayout(False)
        CType(Me.market, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewPanel6.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel14.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel45.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel17.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel17.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupPanel9.ResumeLayout(False)
        Me.gmenu2.ResumeLayout(False)
        Me.gmenu2.PerformLayout()
        Me.GroupPanel10.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel47.ResumeLayout(False)
        Me.ExpandablePanel1.ResumeLayout(False)
        CType(Me.Bar5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DoubleBufferedTableLayoutPanel44.ResumeLayout(False)
        Me.GroupPanel8.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel32.ResumeLayout(False)
        CType(Me.selections, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel4.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel46.ResumeLayout(False)
        CType(Me.Bar8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewPanel5.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel11.ResumeLayout(False)
        Me.GroupPanel7.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel4.ResumeLayout(False)
        Me.settingsgroup.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel33.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel34.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel34.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel37.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel3.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel35.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel35.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel8.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel21.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel36.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel36.PerformLayout()
        Me.NewPanel1.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel43.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel25.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel25.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel5.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel5.PerformLayout()
        Me.GroupPanel6.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel38.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel24.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel24.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel23.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel23.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel22.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel22.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel20.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel20.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel19.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel19.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel39.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel39.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel40.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel40.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel41.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel41.PerformLayout()
        Me.DoubleBufferedTableLayoutPanel42.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel42.PerformLayout()
        Me.GroupPanel11.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel26.ResumeLayout(False)
        Me.NewPanelEx11.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel30.ResumeLayout(False)
        Me.DoubleBufferedTableLayoutPanel30.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
