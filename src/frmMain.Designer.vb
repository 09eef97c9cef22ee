<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents _
        tpUniversal As System.Windows.Forms.TabPage
    Friend WithEvents lblULeftover As System.Windows.Forms.Label
    Friend WithEvents lblUTotal As System.Windows.Forms.Label
    Friend WithEvents lblUCMSNStatic As System.Windows.Forms.Label
    Friend WithEvents lblUCMSNPercent As System.Windows.Forms.Label
    Friend WithEvents lblUSalePrice As System.Windows.Forms.Label
    Friend WithEvents _
        tpRealEstate As System.Windows.Forms.TabPage
    Friend WithEvents _
        tpOnline As System.Windows.Forms.TabPage
    Friend WithEvents _
        TableLayoutUniversal As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _
        txtUCMSNStatic As System.Windows.Forms.TextBox
    Friend WithEvents _
        txtUCMSNPercent As System.Windows.Forms.TextBox
    Friend WithEvents _
        txtUSalePrice As System.Windows.Forms.TextBox
    Friend WithEvents _
        txtULeftover As System.Windows.Forms.TextBox
    Friend WithEvents _
        txtUCMSNEarned As System.Windows.Forms.TextBox
    Friend WithEvents _
        cmdReset As System.Windows.Forms.Button
    Friend WithEvents _
        checkSaveValues As System.Windows.Forms.CheckBox
    Friend WithEvents _
        btnUC As System.Windows.Forms.Button
    Friend WithEvents _
        btnUC2 As System.Windows.Forms.Button
    Friend WithEvents _
        btnUC3 As System.Windows.Forms.Button
    Friend WithEvents _
        btnUM3 As System.Windows.Forms.Button
    Friend WithEvents _
        btnUM2 As System.Windows.Forms.Button
    Friend WithEvents _
        btnUM As System.Windows.Forms.Button
    Friend WithEvents _
        btnUP As System.Windows.Forms.Button
    Friend WithEvents _
        btnUP2 As System.Windows.Forms.Button
    Friend WithEvents _
        btnUP3 As System.Windows.Forms.Button
    Friend WithEvents _
        TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _
        btnRM3 As System.Windows.Forms.Button
    Friend WithEvents _
        btnRM2 As System.Windows.Forms.Button
    Friend WithEvents _
        btnRM As System.Windows.Forms.Button
    Friend WithEvents _
        btnRP As System.Windows.Forms.Button
    Friend WithEvents _
        txtRCMSNEarned As System.Windows.Forms.TextBox
    Friend WithEvents _
        txtRCMSNPercent2 As System.Windows.Forms.TextBox
    Friend WithEvents _
        txtRCMSNStatic As System.Windows.Forms.TextBox
    Friend WithEvents _
        txtRCMSNPercent As System.Windows.Forms.TextBox
    Friend WithEvents _
        lblRSalePrice As System.Windows.Forms.Label
    Friend WithEvents _
        lblRCMSNPercent As System.Windows.Forms.Label
    Friend WithEvents lblRTotal As System.Windows.Forms.Label
    Friend WithEvents _
        lblRAgentShare As System.Windows.Forms.Label
    Friend WithEvents _
        lblRCMSNStatic As System.Windows.Forms.Label
    Friend WithEvents _
        txtRSalePrice As System.Windows.Forms.TextBox
    Friend WithEvents _
        btnRC As System.Windows.Forms.Button
    Friend WithEvents _
        btnRC2 As System.Windows.Forms.Button
    Friend WithEvents _
        btnRC3 As System.Windows.Forms.Button
    Friend WithEvents _
        btnRP2 As System.Windows.Forms.Button
    Friend WithEvents _
        btnRP3 As System.Windows.Forms.Button
    Friend WithEvents _
        btnRC4 As System.Windows.Forms.Button
    Friend WithEvents _
        btnRP4 As System.Windows.Forms.Button
    Friend WithEvents _
        btnRM4 As System.Windows.Forms.Button
    Friend WithEvents _
        TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _
        btnAM3 As System.Windows.Forms.Button
    Friend WithEvents _
        btnAM2 As System.Windows.Forms.Button
    Friend WithEvents _
        btnAM As System.Windows.Forms.Button
    Friend WithEvents _
        btnAP As System.Windows.Forms.Button
    Friend WithEvents _
        txtACMSNEarned As System.Windows.Forms.TextBox
    Friend WithEvents _
        txtACMSNPercent2 As System.Windows.Forms.TextBox
    Friend WithEvents _
        txtACMSNStatic As System.Windows.Forms.TextBox
    Friend WithEvents _
        txtACMSNPercent As System.Windows.Forms.TextBox
    Friend WithEvents _
        lblASalePrice As System.Windows.Forms.Label
    Friend WithEvents _
        lblACMSNPercent As System.Windows.Forms.Label
    Friend WithEvents _
        lblATotal As System.Windows.Forms.Label
    Friend WithEvents _
        lblACMSNRate As System.Windows.Forms.Label
    Friend WithEvents _
        lblACMSNStatic As System.Windows.Forms.Label
    Friend WithEvents _
        txtASalePrice As System.Windows.Forms.TextBox
    Friend WithEvents _
        btnAC As System.Windows.Forms.Button
    Friend WithEvents _
        btnAC2 As System.Windows.Forms.Button
    Friend WithEvents _
        btnAC3 As System.Windows.Forms.Button
    Friend WithEvents _
        btnAP2 As System.Windows.Forms.Button
    Friend WithEvents _
        btnAP3 As System.Windows.Forms.Button
    Friend WithEvents _
        btnAC4 As System.Windows.Forms.Button
    Friend WithEvents _
        btnAP4 As System.Windows.Forms.Button
    Friend WithEvents _
        btnAM4 As System.Windows.Forms.Button
    Friend WithEvents _
        lblALeftover As System.Windows.Forms.Label
    Friend WithEvents _
        txtALeftover As System.Windows.Forms.TextBox
    Friend WithEvents _
        picHeader As System.Windows.Forms.PictureBox
    Friend WithEvents _
        ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        ComputersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        MoneyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        MarketingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        HomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        HealthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        EntertainmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        SportsAndRecreationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        SocietyAndCultureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        BusinessToBusinessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents _
        ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _
        Copyright2007EvteVioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
