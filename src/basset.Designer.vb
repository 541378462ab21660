<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class basset
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents matched As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ticks As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents min As System.Windows.Forms.NumericUpDown
    Friend WithEvents max As System.Windows.Forms.NumericUpDown
    Friend WithEvents DoubleBufferedTableLayoutPanel6 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ses1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ses2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ses3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents DoubleBufferedTableLayoutPanel9 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents sesres1 As System.Windows.Forms.Label
    Friend WithEvents sesres2 As System.Windows.Forms.Label
    Friend WithEvents sesres3 As System.Windows.Forms.Label
    Friend WithEvents DoubleBufferedTableLayoutPanel11 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ltime2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ltime3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents minrunners As System.Windows.Forms.NumericUpDown
    Friend WithEvents maxrunners As System.Windows.Forms.NumericUpDown
    Friend WithEvents DoubleBufferedTableLayoutPanel1 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel2 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel5 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel3 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents NewPanel1 As RENTELIO.NewPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel7 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents autolose2 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents autowin2 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents autolose As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents autowin As System.Windows.Forms.TextBox
    Friend WithEvents betlimitno As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents bettimerstringbox As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ses4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents sesres4 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents save3 As System.Windows.Forms.TextBox
    Friend WithEvents DoubleBufferedTableLayoutPanel12 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel10 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents DoubleBufferedTableLayoutPanel15 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel16 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem3 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel17 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel4 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents NewPanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx8 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx7 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents save1 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents connection As DevComponents.DotNetBar.SwitchButtonItem
    Friend WithEvents SwitchButtonItem1 As DevComponents.DotNetBar.SwitchButtonItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents matchswitch As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents tickswitch As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents save2 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents stamp As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents play As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents DoubleBufferedTableLayoutPanel18 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel19 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents NewPanelEx11 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx13 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents timerswitch As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents DoubleBufferedTableLayoutPanel20 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel21 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents NewPanelEx10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx12 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DoubleBufferedTableLayoutPanel22 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ltime As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DoubleBufferedTableLayoutPanel8 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents NewPanelEx9 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx14 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents info1 As System.Windows.Forms.Label
    Friend WithEvents DoubleBufferedTableLayoutPanel23 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel27 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel24 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents NewPanelEx16 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx19 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx20 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents detlogbox As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents NewPanelEx15 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx17 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents updateoddsbox As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents NewPanelEx21 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewPanelEx22 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents oddschange1 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents oddschange2 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents oddschange3 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents updateodds1 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents NewPanelEx23 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents updateodds2 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents DoubleBufferedTableLayoutPanel13 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents DoubleBufferedTableLayoutPanel14 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents DoubleBufferedTableLayoutPanel25 As RENTELIO.DoubleBufferedTableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ses5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents sesres5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents updatereference As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents sweeplabel As System.Windows.Forms.Label
    Friend WithEvents NewPanel2 As RENTELIO.NewPanel
End Class
