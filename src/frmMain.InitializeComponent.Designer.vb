Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tpUniversal = New System.Windows.Forms.TabPage
        Me.TableLayoutUniversal = New System.Windows.Forms.TableLayoutPanel
        Me.btnUM3 = New System.Windows.Forms.Button
        Me.btnUM2 = New System.Windows.Forms.Button
        Me.btnUM = New System.Windows.Forms.Button
        Me.btnUP = New System.Windows.Forms.Button
        Me.txtULeftover = New System.Windows.Forms.TextBox
        Me.txtUCMSNEarned = New System.Windows.Forms.TextBox
        Me.txtUCMSNStatic = New System.Windows.Forms.TextBox
        Me.txtUCMSNPercent = New System.Windows.Forms.TextBox
        Me.lblUSalePrice = New System.Windows.Forms.Label
        Me.lblUCMSNPercent = New System.Windows.Forms.Label
        Me.lblULeftover = New System.Windows.Forms.Label
        Me.lblUTotal = New System.Windows.Forms.Label
        Me.lblUCMSNStatic = New System.Windows.Forms.Label
        Me.txtUSalePrice = New System.Windows.Forms.TextBox
        Me.btnUC = New System.Windows.Forms.Button
        Me.btnUC2 = New System.Windows.Forms.Button
        Me.btnUC3 = New System.Windows.Forms.Button
        Me.btnUP2 = New System.Windows.Forms.Button
        Me.btnUP3 = New System.Windows.Forms.Button
        Me.tpRealEstate = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnRM3 = New System.Windows.Forms.Button
        Me.btnRM2 = New System.Windows.Forms.Button
        Me.btnRM = New System.Windows.Forms.Button
        Me.btnRP = New System.Windows.Forms.Button
        Me.txtRCMSNEarned = New System.Windows.Forms.TextBox
        Me.txtRCMSNPercent2 = New System.Windows.Forms.TextBox
        Me.txtRCMSNStatic = New System.Windows.Forms.TextBox
        Me.txtRCMSNPercent = New System.Windows.Forms.TextBox
        Me.lblRSalePrice = New System.Windows.Forms.Label
        Me.lblRCMSNPercent = New System.Windows.Forms.Label
        Me.lblRTotal = New System.Windows.Forms.Label
        Me.lblRAgentShare = New System.Windows.Forms.Label
        Me.lblRCMSNStatic = New System.Windows.Forms.Label
        Me.txtRSalePrice = New System.Windows.Forms.TextBox
        Me.btnRC = New System.Windows.Forms.Button
        Me.btnRC2 = New System.Windows.Forms.Button
        Me.btnRC3 = New System.Windows.Forms.Button
        Me.btnRP2 = New System.Windows.Forms.Button
        Me.btnRP3 = New System.Windows.Forms.Button
        Me.btnRC4 = New System.Windows.Forms.Button
        Me.btnRP4 = New System.Windows.Forms.Button
        Me.btnRM4 = New System.Windows.Forms.Button
        Me.tpOnline = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblALeftover = New System.Windows.Forms.Label
        Me.btnAM3 = New System.Windows.Forms.Button
        Me.btnAM2 = New System.Windows.Forms.Button
        Me.btnAM = New System.Windows.Forms.Button
        Me.btnAP = New System.Windows.Forms.Button
        Me.txtACMSNEarned = New System.Windows.Forms.TextBox
        Me.txtACMSNPercent2 = New System.Windows.Forms.TextBox
        Me.txtACMSNStatic = New System.Windows.Forms.TextBox
        Me.txtACMSNPercent = New System.Windows.Forms.TextBox
        Me.lblASalePrice = New System.Windows.Forms.Label
        Me.lblACMSNPercent = New System.Windows.Forms.Label
        Me.lblATotal = New System.Windows.Forms.Label
        Me.lblACMSNRate = New System.Windows.Forms.Label
        Me.lblACMSNStatic = New System.Windows.Forms.Label
        Me.txtASalePrice = New System.Windows.Forms.TextBox
        Me.btnAC = New System.Windows.Forms.Button
        Me.btnAC2 = New System.Windows.Forms.Button
        Me.btnAC3 = New System.Windows.Forms.Button
        Me.btnAP2 = New System.Windows.Forms.Button
        Me.btnAP3 = New System.Windows.Forms.Button
        Me.btnAC4 = New System.Windows.Forms.Button
        Me.btnAP4 = New System.Windows.Forms.Button
        Me.btnAM4 = New System.Windows.Forms.Button
        Me.txtALeftover = New System.Windows.Forms.TextBox
        Me.cmdReset = New System.Windows.Forms.Button
        Me.checkSaveValues = New System.Windows.Forms.CheckBox
        Me.picHeader = New System.Windows.Forms.PictureBox
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComputersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoneyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MarketingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HealthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EntertainmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SportsAndRecreationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SocietyAndCultureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BusinessToBusinessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.Copyright2007EvteVioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tabMain.SuspendLayout()
        Me.tpUniversal.SuspendLayout()
        Me.TableLayoutUniversal.SuspendLayout()
        Me.tpRealEstate.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tpOnline.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.picHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tpUniversal)
        Me.tabMain.Controls.Add(Me.tpRealEstate)
        Me.tabMain.Controls.Add(Me.tpOnline)
        Me.tabMain.Location = New System.Drawing.Point(11, 108)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(417, 225)
        Me.tabMain.TabIndex = 0
        '
        'tpUniversal
        '
        Me.tpUniversal.Controls.Add(Me.TableLayoutUniversal)
        Me.tpUniversal.Location = New System.Drawing.Point(4, 22)
        Me.tpUniversal.Name = "tpUniversal"
        Me.tpUniversal.Padding = New System.Windows.Forms.Padding(3)
        Me.tpUniversal.Size = New System.Drawing.Size(409, 199)
        Me.tpUniversal.TabIndex = 0
        Me.tpUniversal.Text = "Universal"
        Me.tpUniversal.UseVisualStyleBackColor = True
        '
        'TableLayoutUniversal
        '
        Me.TableLayoutUniversal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutUniversal.ColumnCount = 5
        Me.TableLayoutUniversal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutUniversal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutUniversal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutUniversal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutUniversal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutUniversal.Controls.Add(Me.btnUM3, 4, 2)
        Me.TableLayoutUniversal.Controls.Add(Me.btnUM2, 4, 1)
        Me.TableLayoutUniversal.Controls.Add(Me.btnUM, 4, 0)
        Me.TableLayoutUniversal.Controls.Add(Me.btnUP, 3, 0)
        Me.TableLayoutUniversal.Controls.Add(Me.txtULeftover, 1, 4)
        Me.TableLayoutUniversal.Controls.Add(Me.txtUCMSNEarned, 1, 3)
        Me.TableLayoutUniversal.Controls.Add(Me.txtUCMSNStatic, 1, 2)
        Me.TableLayoutUniversal.Controls.Add(Me.txtUCMSNPercent, 1, 1)
        Me.TableLayoutUniversal.Controls.Add(Me.lblUSalePrice, 0, 0)
        Me.TableLayoutUniversal.Controls.Add(Me.lblUCMSNPercent, 0, 1)
        Me.TableLayoutUniversal.Controls.Add(Me.lblULeftover, 0, 4)
        Me.TableLayoutUniversal.Controls.Add(Me.lblUTotal, 0, 3)
        Me.TableLayoutUniversal.Controls.Add(Me.lblUCMSNStatic, 0, 2)
        Me.TableLayoutUniversal.Controls.Add(Me.txtUSalePrice, 1, 0)
        Me.TableLayoutUniversal.Controls.Add(Me.btnUC, 2, 0)
        Me.TableLayoutUniversal.Controls.Add(Me.btnUC2, 2, 1)
        Me.TableLayoutUniversal.Controls.Add(Me.btnUC3, 2, 2)
        Me.TableLayoutUniversal.Controls.Add(Me.btnUP2, 3, 1)
        Me.TableLayoutUniversal.Controls.Add(Me.btnUP3, 3, 2)
        Me.TableLayoutUniversal.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutUniversal.Name = "TableLayoutUniversal"
        Me.TableLayoutUniversal.Padding = New System.Windows.Forms.Padding(3)
        Me.TableLayoutUniversal.RowCount = 5
        Me.TableLayoutUniversal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutUniversal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutUniversal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutUniversal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutUniversal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutUniversal.Size = New System.Drawing.Size(397, 167)
        Me.TableLayoutUniversal.TabIndex = 5
        '
        'btnUM3
        '
        Me.btnUM3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUM3.Location = New System.Drawing.Point(357, 70)
        Me.btnUM3.Name = "btnUM3"
        Me.btnUM3.Size = New System.Drawing.Size(34, 26)
        Me.btnUM3.TabIndex = 18
        Me.btnUM3.Text = "-"
        Me.btnUM3.UseVisualStyleBackColor = True
        '
        'btnUM2
        '
        Me.btnUM2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUM2.Location = New System.Drawing.Point(357, 38)
        Me.btnUM2.Name = "btnUM2"
        Me.btnUM2.Size = New System.Drawing.Size(34, 26)
        Me.btnUM2.TabIndex = 17
        Me.btnUM2.Text = "-"
        Me.btnUM2.UseVisualStyleBackColor = True
        '
        'btnUM
        '
        Me.btnUM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUM.Location = New System.Drawing.Point(357, 6)
        Me.btnUM.Name = "btnUM"
        Me.btnUM.Size = New System.Drawing.Size(34, 26)
        Me.btnUM.TabIndex = 16
        Me.btnUM.Text = "-"
        Me.btnUM.UseVisualStyleBackColor = True
        '
        'btnUP
        '
        Me.btnUP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUP.Location = New System.Drawing.Point(318, 6)
        Me.btnUP.Name = "btnUP"
        Me.btnUP.Size = New System.Drawing.Size(33, 26)
        Me.btnUP.TabIndex = 13
        Me.btnUP.Text = "+"
        Me.btnUP.UseVisualStyleBackColor = True
        '
        'txtULeftover
        '
        Me.txtULeftover.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtULeftover.ForeColor = System.Drawing.Color.Gray
        Me.txtULeftover.Location = New System.Drawing.Point(162, 134)
        Me.txtULeftover.Name = "txtULeftover"
        Me.txtULeftover.ReadOnly = True
        Me.txtULeftover.Size = New System.Drawing.Size(111, 20)
        Me.txtULeftover.TabIndex = 10
        Me.txtULeftover.Text = "90.00"
        Me.txtULeftover.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCMSNEarned
        '
        Me.txtUCMSNEarned.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUCMSNEarned.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUCMSNEarned.Location = New System.Drawing.Point(162, 102)
        Me.txtUCMSNEarned.Name = "txtUCMSNEarned"
        Me.txtUCMSNEarned.ReadOnly = True
        Me.txtUCMSNEarned.Size = New System.Drawing.Size(111, 22)
        Me.txtUCMSNEarned.TabIndex = 9
        Me.txtUCMSNEarned.Text = "10.00"
        Me.txtUCMSNEarned.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCMSNStatic
        '
        Me.txtUCMSNStatic.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUCMSNStatic.Location = New System.Drawing.Point(162, 70)
        Me.txtUCMSNStatic.Name = "txtUCMSNStatic"
        Me.txtUCMSNStatic.Size = New System.Drawing.Size(111, 20)
        Me.txtUCMSNStatic.TabIndex = 8
        Me.txtUCMSNStatic.Text = "0.00"
        Me.txtUCMSNStatic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCMSNPercent
        '
        Me.txtUCMSNPercent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUCMSNPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUCMSNPercent.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtUCMSNPercent.Location = New System.Drawing.Point(162, 38)
        Me.txtUCMSNPercent.Name = "txtUCMSNPercent"
        Me.txtUCMSNPercent.Size = New System.Drawing.Size(111, 22)
        Me.txtUCMSNPercent.TabIndex = 7
        Me.txtUCMSNPercent.Tag = "p"
        Me.txtUCMSNPercent.Text = "10.00%"
        '
        'lblUSalePrice
        '
        Me.lblUSalePrice.BackColor = System.Drawing.Color.GhostWhite
        Me.lblUSalePrice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUSalePrice.Location = New System.Drawing.Point(6, 3)
        Me.lblUSalePrice.Name = "lblUSalePrice"
        Me.lblUSalePrice.Padding = New System.Windows.Forms.Padding(3)
        Me.lblUSalePrice.Size = New System.Drawing.Size(150, 32)
        Me.lblUSalePrice.TabIndex = 0
        Me.lblUSalePrice.Text = "Sale Price / Starting Value"
        '
        'lblUCMSNPercent
        '
        Me.lblUCMSNPercent.BackColor = System.Drawing.Color.PowderBlue
        Me.lblUCMSNPercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUCMSNPercent.Location = New System.Drawing.Point(6, 35)
        Me.lblUCMSNPercent.Name = "lblUCMSNPercent"
        Me.lblUCMSNPercent.Padding = New System.Windows.Forms.Padding(3)
        Me.lblUCMSNPercent.Size = New System.Drawing.Size(150, 32)
        Me.lblUCMSNPercent.TabIndex = 1
        Me.lblUCMSNPercent.Text = "Commission Percent"
        '
        'lblULeftover
        '
        Me.lblULeftover.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblULeftover.Location = New System.Drawing.Point(6, 131)
        Me.lblULeftover.Name = "lblULeftover"
        Me.lblULeftover.Padding = New System.Windows.Forms.Padding(3)
        Me.lblULeftover.Size = New System.Drawing.Size(150, 33)
        Me.lblULeftover.TabIndex = 4
        Me.lblULeftover.Text = "Leftover Amount"
        '
        'lblUTotal
        '
        Me.lblUTotal.BackColor = System.Drawing.Color.PowderBlue
        Me.lblUTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUTotal.Location = New System.Drawing.Point(6, 99)
        Me.lblUTotal.Name = "lblUTotal"
        Me.lblUTotal.Padding = New System.Windows.Forms.Padding(3)
        Me.lblUTotal.Size = New System.Drawing.Size(150, 32)
        Me.lblUTotal.TabIndex = 3
        Me.lblUTotal.Text = "Total Commission"
        '
        'lblUCMSNStatic
        '
        Me.lblUCMSNStatic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUCMSNStatic.Location = New System.Drawing.Point(6, 67)
        Me.lblUCMSNStatic.Name = "lblUCMSNStatic"
        Me.lblUCMSNStatic.Padding = New System.Windows.Forms.Padding(3)
        Me.lblUCMSNStatic.Size = New System.Drawing.Size(150, 32)
        Me.lblUCMSNStatic.TabIndex = 2
        Me.lblUCMSNStatic.Text = "Static Commission (Bonus)"
        '
        'txtUSalePrice
        '
        Me.txtUSalePrice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUSalePrice.Location = New System.Drawing.Point(162, 6)
        Me.txtUSalePrice.Name = "txtUSalePrice"
        Me.txtUSalePrice.Size = New System.Drawing.Size(111, 20)
        Me.txtUSalePrice.TabIndex = 6
        Me.txtUSalePrice.Text = "100.00"
        Me.txtUSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnUC
        '
        Me.btnUC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUC.Location = New System.Drawing.Point(279, 6)
        Me.btnUC.Name = "btnUC"
        Me.btnUC.Size = New System.Drawing.Size(33, 26)
        Me.btnUC.TabIndex = 9
        Me.btnUC.Text = "C"
        Me.btnUC.UseVisualStyleBackColor = True
        '
        'btnUC2
        '
        Me.btnUC2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUC2.Location = New System.Drawing.Point(279, 38)
        Me.btnUC2.Name = "btnUC2"
        Me.btnUC2.Size = New System.Drawing.Size(33, 26)
        Me.btnUC2.TabIndex = 11
        Me.btnUC2.Text = "C"
        Me.btnUC2.UseVisualStyleBackColor = True
        '
        'btnUC3
        '
        Me.btnUC3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUC3.Location = New System.Drawing.Point(279, 70)
        Me.btnUC3.Name = "btnUC3"
        Me.btnUC3.Size = New System.Drawing.Size(33, 26)
        Me.btnUC3.TabIndex = 12
        Me.btnUC3.Text = "C"
        Me.btnUC3.UseVisualStyleBackColor = True
        '
        'btnUP2
        '
        Me.btnUP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUP2.Location = New System.Drawing.Point(318, 38)
        Me.btnUP2.Name = "btnUP2"
        Me.btnUP2.Size = New System.Drawing.Size(33, 26)
        Me.btnUP2.TabIndex = 14
        Me.btnUP2.Text = "+"
        Me.btnUP2.UseVisualStyleBackColor = True
        '
        'btnUP3
        '
        Me.btnUP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUP3.Location = New System.Drawing.Point(318, 70)
        Me.btnUP3.Name = "btnUP3"
        Me.btnUP3.Size = New System.Drawing.Size(33, 26)
        Me.btnUP3.TabIndex = 15
        Me.btnUP3.Text = "+"
        Me.btnUP3.UseVisualStyleBackColor = True
        '
        'tpRealEstate
        '
        Me.tpRealEstate.Controls.Add(Me.TableLayoutPanel1)
        Me.tpRealEstate.Location = New System.Drawing.Point(4, 22)
        Me.tpRealEstate.Name = "tpRealEstate"
        Me.tpRealEstate.Padding = New System.Windows.Forms.Padding(3)
        Me.tpRealEstate.Size = New System.Drawing.Size(409, 199)
        Me.tpRealEstate.TabIndex = 1
        Me.tpRealEstate.Text = "Real Estate"
        Me.tpRealEstate.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnRM3, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRM2, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRM, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRP, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtRCMSNEarned, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtRCMSNPercent2, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtRCMSNStatic, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtRCMSNPercent, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRSalePrice, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRCMSNPercent, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRTotal, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRAgentShare, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRCMSNStatic, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtRSalePrice, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRC, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRC2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRC3, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRP2, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRP3, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRC4, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRP4, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRM4, 4, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(3)
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(397, 167)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'btnRM3
        '
        Me.btnRM3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRM3.Location = New System.Drawing.Point(357, 70)
        Me.btnRM3.Name = "btnRM3"
        Me.btnRM3.Size = New System.Drawing.Size(34, 26)
        Me.btnRM3.TabIndex = 18
        Me.btnRM3.Text = "-"
        Me.btnRM3.UseVisualStyleBackColor = True
        '
        'btnRM2
        '
        Me.btnRM2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRM2.Location = New System.Drawing.Point(357, 38)
        Me.btnRM2.Name = "btnRM2"
        Me.btnRM2.Size = New System.Drawing.Size(34, 26)
        Me.btnRM2.TabIndex = 17
        Me.btnRM2.Text = "-"
        Me.btnRM2.UseVisualStyleBackColor = True
        '
        'btnRM
        '
        Me.btnRM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRM.Location = New System.Drawing.Point(357, 6)
        Me.btnRM.Name = "btnRM"
        Me.btnRM.Size = New System.Drawing.Size(34, 26)
        Me.btnRM.TabIndex = 16
        Me.btnRM.Text = "-"
        Me.btnRM.UseVisualStyleBackColor = True
        '
        'btnRP
        '
        Me.btnRP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRP.Location = New System.Drawing.Point(318, 6)
        Me.btnRP.Name = "btnRP"
        Me.btnRP.Size = New System.Drawing.Size(33, 26)
        Me.btnRP.TabIndex = 13
        Me.btnRP.Text = "+"
        Me.btnRP.UseVisualStyleBackColor = True
        '
        'txtRCMSNEarned
        '
        Me.txtRCMSNEarned.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRCMSNEarned.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRCMSNEarned.ForeColor = System.Drawing.Color.Black
        Me.txtRCMSNEarned.Location = New System.Drawing.Point(162, 134)
        Me.txtRCMSNEarned.Name = "txtRCMSNEarned"
        Me.txtRCMSNEarned.ReadOnly = True
        Me.txtRCMSNEarned.Size = New System.Drawing.Size(111, 22)
        Me.txtRCMSNEarned.TabIndex = 10
        Me.txtRCMSNEarned.Text = "5,875.00"
        Me.txtRCMSNEarned.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRCMSNPercent2
        '
        Me.txtRCMSNPercent2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRCMSNPercent2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRCMSNPercent2.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtRCMSNPercent2.Location = New System.Drawing.Point(162, 102)
        Me.txtRCMSNPercent2.Name = "txtRCMSNPercent2"
        Me.txtRCMSNPercent2.Size = New System.Drawing.Size(111, 22)
        Me.txtRCMSNPercent2.TabIndex = 9
        Me.txtRCMSNPercent2.Tag = "p"
        Me.txtRCMSNPercent2.Text = "50.00%"
        '
        'txtRCMSNStatic
        '
        Me.txtRCMSNStatic.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRCMSNStatic.Location = New System.Drawing.Point(162, 70)
        Me.txtRCMSNStatic.Name = "txtRCMSNStatic"
        Me.txtRCMSNStatic.Size = New System.Drawing.Size(111, 20)
        Me.txtRCMSNStatic.TabIndex = 8
        Me.txtRCMSNStatic.Text = "250.00"
        Me.txtRCMSNStatic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRCMSNPercent
        '
        Me.txtRCMSNPercent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRCMSNPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRCMSNPercent.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtRCMSNPercent.Location = New System.Drawing.Point(162, 38)
        Me.txtRCMSNPercent.Name = "txtRCMSNPercent"
        Me.txtRCMSNPercent.Size = New System.Drawing.Size(111, 22)
        Me.txtRCMSNPercent.TabIndex = 7
        Me.txtRCMSNPercent.Tag = "p"
        Me.txtRCMSNPercent.Text = "3.00%"
        '
        'lblRSalePrice
        '
        Me.lblRSalePrice.BackColor = System.Drawing.Color.GhostWhite
        Me.lblRSalePrice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRSalePrice.Location = New System.Drawing.Point(6, 3)
        Me.lblRSalePrice.Name = "lblRSalePrice"
        Me.lblRSalePrice.Padding = New System.Windows.Forms.Padding(3)
        Me.lblRSalePrice.Size = New System.Drawing.Size(150, 32)
        Me.lblRSalePrice.TabIndex = 0
        Me.lblRSalePrice.Text = "Sale Price"
        '
        'lblRCMSNPercent
        '
        Me.lblRCMSNPercent.BackColor = System.Drawing.Color.LightGreen
        Me.lblRCMSNPercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRCMSNPercent.Location = New System.Drawing.Point(6, 35)
        Me.lblRCMSNPercent.Name = "lblRCMSNPercent"
        Me.lblRCMSNPercent.Padding = New System.Windows.Forms.Padding(3)
        Me.lblRCMSNPercent.Size = New System.Drawing.Size(150, 32)
        Me.lblRCMSNPercent.TabIndex = 1
        Me.lblRCMSNPercent.Text = "Office Share"
        '
        'lblRTotal
        '
        Me.lblRTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTotal.Location = New System.Drawing.Point(6, 131)
        Me.lblRTotal.Name = "lblRTotal"
        Me.lblRTotal.Padding = New System.Windows.Forms.Padding(3)
        Me.lblRTotal.Size = New System.Drawing.Size(150, 33)
        Me.lblRTotal.TabIndex = 4
        Me.lblRTotal.Text = "Total Commission"
        '
        'lblRAgentShare
        '
        Me.lblRAgentShare.BackColor = System.Drawing.Color.LightGreen
        Me.lblRAgentShare.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRAgentShare.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRAgentShare.Location = New System.Drawing.Point(6, 99)
        Me.lblRAgentShare.Name = "lblRAgentShare"
        Me.lblRAgentShare.Padding = New System.Windows.Forms.Padding(3)
        Me.lblRAgentShare.Size = New System.Drawing.Size(150, 32)
        Me.lblRAgentShare.TabIndex = 3
        Me.lblRAgentShare.Text = "Agent Share"
        '
        'lblRCMSNStatic
        '
        Me.lblRCMSNStatic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRCMSNStatic.Location = New System.Drawing.Point(6, 67)
        Me.lblRCMSNStatic.Name = "lblRCMSNStatic"
        Me.lblRCMSNStatic.Padding = New System.Windows.Forms.Padding(3)
        Me.lblRCMSNStatic.Size = New System.Drawing.Size(150, 32)
        Me.lblRCMSNStatic.TabIndex = 2
        Me.lblRCMSNStatic.Text = "Office Fees"
        '
        'txtRSalePrice
        '
        Me.txtRSalePrice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRSalePrice.Location = New System.Drawing.Point(162, 6)
        Me.txtRSalePrice.Name = "txtRSalePrice"
        Me.txtRSalePrice.Size = New System.Drawing.Size(111, 20)
        Me.txtRSalePrice.TabIndex = 6
        Me.txtRSalePrice.Text = "400,000.00"
        Me.txtRSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnRC
        '
        Me.btnRC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRC.Location = New System.Drawing.Point(279, 6)
        Me.btnRC.Name = "btnRC"
        Me.btnRC.Size = New System.Drawing.Size(33, 26)
        Me.btnRC.TabIndex = 9
        Me.btnRC.Text = "C"
        Me.btnRC.UseVisualStyleBackColor = True
        '
        'btnRC2
        '
        Me.btnRC2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRC2.Location = New System.Drawing.Point(279, 38)
        Me.btnRC2.Name = "btnRC2"
        Me.btnRC2.Size = New System.Drawing.Size(33, 26)
        Me.btnRC2.TabIndex = 11
        Me.btnRC2.Text = "C"
        Me.btnRC2.UseVisualStyleBackColor = True
        '
        'btnRC3
        '
        Me.btnRC3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRC3.Location = New System.Drawing.Point(279, 70)
        Me.btnRC3.Name = "btnRC3"
        Me.btnRC3.Size = New System.Drawing.Size(33, 26)
        Me.btnRC3.TabIndex = 12
        Me.btnRC3.Text = "C"
        Me.btnRC3.UseVisualStyleBackColor = True
        '
        'btnRP2
        '
        Me.btnRP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRP2.Location = New System.Drawing.Point(318, 38)
        Me.btnRP2.Name = "btnRP2"
        Me.btnRP2.Size = New System.Drawing.Size(33, 26)
        Me.btnRP2.TabIndex = 14
        Me.btnRP2.Text = "+"
        Me.btnRP2.UseVisualStyleBackColor = True
        '
        'btnRP3
        '
        Me.btnRP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRP3.Location = New System.Drawing.Point(318, 70)
        Me.btnRP3.Name = "btnRP3"
        Me.btnRP3.Size = New System.Drawing.Size(33, 26)
        Me.btnRP3.TabIndex = 15
        Me.btnRP3.Text = "+"
        Me.btnRP3.UseVisualStyleBackColor = True
        '
        'btnRC4
        '
        Me.btnRC4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRC4.Location = New System.Drawing.Point(279, 102)
        Me.btnRC4.Name = "btnRC4"
        Me.btnRC4.Size = New System.Drawing.Size(33, 26)
        Me.btnRC4.TabIndex = 19
        Me.btnRC4.Text = "C"
        Me.btnRC4.UseVisualStyleBackColor = True
        '
        'btnRP4
        '
        Me.btnRP4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRP4.Location = New System.Drawing.Point(318, 102)
        Me.btnRP4.Name = "btnRP4"
        Me.btnRP4.Size = New System.Drawing.Size(33, 26)
        Me.btnRP4.TabIndex = 20
        Me.btnRP4.Text = "+"
        Me.btnRP4.UseVisualStyleBackColor = True
        '
        'btnRM4
        '
        Me.btnRM4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRM4.Location = New System.Drawing.Point(357, 102)
        Me.btnRM4.Name = "btnRM4"
        Me.btnRM4.Size = New System.Drawing.Size(34, 26)
        Me.btnRM4.TabIndex = 21
        Me.btnRM4.Text = "-"
        Me.btnRM4.UseVisualStyleBackColor = True
        '
        'tpOnline
        '
        Me.tpOnline.Controls.Add(Me.TableLayoutPanel2)
        Me.tpOnline.Location = New System.Drawing.Point(4, 22)
        Me.tpOnline.Name = "tpOnline"
        Me.tpOnline.Padding = New System.Windows.Forms.Padding(3)
        Me.tpOnline.Size = New System.Drawing.Size(409, 199)
        Me.tpOnline.TabIndex = 2
        Me.tpOnline.Text = "Affiliate Marketing"
        Me.tpOnline.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblALeftover, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAM3, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAM2, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAM, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAP, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtACMSNEarned, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.txtACMSNPercent2, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtACMSNStatic, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.txtACMSNPercent, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblASalePrice, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblACMSNPercent, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblATotal, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblACMSNRate, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblACMSNStatic, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.txtASalePrice, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAC, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAC2, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAC3, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAP2, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAP3, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAC4, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAP4, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAM4, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtALeftover, 1, 5)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.Padding = New System.Windows.Forms.Padding(3)
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(397, 167)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'lblALeftover
        '
        Me.lblALeftover.BackColor = System.Drawing.Color.NavajoWhite
        Me.lblALeftover.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblALeftover.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblALeftover.Location = New System.Drawing.Point(6, 143)
        Me.lblALeftover.Name = "lblALeftover"
        Me.lblALeftover.Padding = New System.Windows.Forms.Padding(3)
        Me.lblALeftover.Size = New System.Drawing.Size(150, 21)
        Me.lblALeftover.TabIndex = 22
        Me.lblALeftover.Text = "Publisher Share"
        '
        'btnAM3
        '
        Me.btnAM3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAM3.Location = New System.Drawing.Point(357, 62)
        Me.btnAM3.Name = "btnAM3"
        Me.btnAM3.Size = New System.Drawing.Size(34, 22)
        Me.btnAM3.TabIndex = 18
        Me.btnAM3.Text = "-"
        Me.btnAM3.UseVisualStyleBackColor = True
        '
        'btnAM2
        '
        Me.btnAM2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAM2.Location = New System.Drawing.Point(357, 34)
        Me.btnAM2.Name = "btnAM2"
        Me.btnAM2.Size = New System.Drawing.Size(34, 22)
        Me.btnAM2.TabIndex = 17
        Me.btnAM2.Text = "-"
        Me.btnAM2.UseVisualStyleBackColor = True
        '
        'btnAM
        '
        Me.btnAM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAM.Location = New System.Drawing.Point(357, 6)
        Me.btnAM.Name = "btnAM"
        Me.btnAM.Size = New System.Drawing.Size(34, 22)
        Me.btnAM.TabIndex = 16
        Me.btnAM.Text = "-"
        Me.btnAM.UseVisualStyleBackColor = True
        '
        'btnAP
        '
        Me.btnAP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAP.Location = New System.Drawing.Point(318, 6)
        Me.btnAP.Name = "btnAP"
        Me.btnAP.Size = New System.Drawing.Size(33, 22)
        Me.btnAP.TabIndex = 13
        Me.btnAP.Text = "+"
        Me.btnAP.UseVisualStyleBackColor = True
        '
        'txtACMSNEarned
        '
        Me.txtACMSNEarned.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtACMSNEarned.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACMSNEarned.ForeColor = System.Drawing.Color.Black
        Me.txtACMSNEarned.Location = New System.Drawing.Point(162, 118)
        Me.txtACMSNEarned.Name = "txtACMSNEarned"
        Me.txtACMSNEarned.ReadOnly = True
        Me.txtACMSNEarned.Size = New System.Drawing.Size(111, 22)
        Me.txtACMSNEarned.TabIndex = 10
        Me.txtACMSNEarned.Text = "29.41"
        Me.txtACMSNEarned.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtACMSNPercent2
        '
        Me.txtACMSNPercent2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtACMSNPercent2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACMSNPercent2.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtACMSNPercent2.Location = New System.Drawing.Point(162, 90)
        Me.txtACMSNPercent2.Name = "txtACMSNPercent2"
        Me.txtACMSNPercent2.Size = New System.Drawing.Size(111, 22)
        Me.txtACMSNPercent2.TabIndex = 9
        Me.txtACMSNPercent2.Tag = "p"
        Me.txtACMSNPercent2.Text = "65.00%"
        '
        'txtACMSNStatic
        '
        Me.txtACMSNStatic.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtACMSNStatic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACMSNStatic.ForeColor = System.Drawing.Color.Black
        Me.txtACMSNStatic.Location = New System.Drawing.Point(162, 62)
        Me.txtACMSNStatic.Name = "txtACMSNStatic"
        Me.txtACMSNStatic.Size = New System.Drawing.Size(111, 20)
        Me.txtACMSNStatic.TabIndex = 8
        Me.txtACMSNStatic.Text = "1.00"
        Me.txtACMSNStatic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtACMSNPercent
        '
        Me.txtACMSNPercent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtACMSNPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACMSNPercent.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtACMSNPercent.Location = New System.Drawing.Point(162, 34)
        Me.txtACMSNPercent.Name = "txtACMSNPercent"
        Me.txtACMSNPercent.Size = New System.Drawing.Size(111, 22)
        Me.txtACMSNPercent.TabIndex = 7
        Me.txtACMSNPercent.Tag = "p"
        Me.txtACMSNPercent.Text = "7.50%"
        '
        'lblASalePrice
        '
        Me.lblASalePrice.BackColor = System.Drawing.Color.GhostWhite
        Me.lblASalePrice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblASalePrice.Location = New System.Drawing.Point(6, 3)
        Me.lblASalePrice.Name = "lblASalePrice"
        Me.lblASalePrice.Padding = New System.Windows.Forms.Padding(3)
        Me.lblASalePrice.Size = New System.Drawing.Size(150, 28)
        Me.lblASalePrice.TabIndex = 0
        Me.lblASalePrice.Text = "Product Retail Price"
        '
        'lblACMSNPercent
        '
        Me.lblACMSNPercent.BackColor = System.Drawing.Color.NavajoWhite
        Me.lblACMSNPercent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblACMSNPercent.Location = New System.Drawing.Point(6, 31)
        Me.lblACMSNPercent.Name = "lblACMSNPercent"
        Me.lblACMSNPercent.Padding = New System.Windows.Forms.Padding(3)
        Me.lblACMSNPercent.Size = New System.Drawing.Size(150, 28)
        Me.lblACMSNPercent.TabIndex = 1
        Me.lblACMSNPercent.Text = "Processor Rate [Percent]"
        '
        'lblATotal
        '
        Me.lblATotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblATotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblATotal.Location = New System.Drawing.Point(6, 115)
        Me.lblATotal.Name = "lblATotal"
        Me.lblATotal.Padding = New System.Windows.Forms.Padding(3)
        Me.lblATotal.Size = New System.Drawing.Size(150, 28)
        Me.lblATotal.TabIndex = 4
        Me.lblATotal.Text = "Agent Commission"
        '
        'lblACMSNRate
        '
        Me.lblACMSNRate.BackColor = System.Drawing.Color.NavajoWhite
        Me.lblACMSNRate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblACMSNRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblACMSNRate.Location = New System.Drawing.Point(6, 87)
        Me.lblACMSNRate.Name = "lblACMSNRate"
        Me.lblACMSNRate.Padding = New System.Windows.Forms.Padding(3)
        Me.lblACMSNRate.Size = New System.Drawing.Size(150, 28)
        Me.lblACMSNRate.TabIndex = 3
        Me.lblACMSNRate.Text = "Commission Rate"
        '
        'lblACMSNStatic
        '
        Me.lblACMSNStatic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblACMSNStatic.Location = New System.Drawing.Point(6, 59)
        Me.lblACMSNStatic.Name = "lblACMSNStatic"
        Me.lblACMSNStatic.Padding = New System.Windows.Forms.Padding(3)
        Me.lblACMSNStatic.Size = New System.Drawing.Size(150, 28)
        Me.lblACMSNStatic.TabIndex = 2
        Me.lblACMSNStatic.Text = "Processor Rate [Static]"
        '
        'txtASalePrice
        '
        Me.txtASalePrice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtASalePrice.Location = New System.Drawing.Point(162, 6)
        Me.txtASalePrice.Name = "txtASalePrice"
        Me.txtASalePrice.Size = New System.Drawing.Size(111, 20)
        Me.txtASalePrice.TabIndex = 6
        Me.txtASalePrice.Text = "50.00"
        Me.txtASalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAC
        '
        Me.btnAC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAC.Location = New System.Drawing.Point(279, 6)
        Me.btnAC.Name = "btnAC"
        Me.btnAC.Size = New System.Drawing.Size(33, 22)
        Me.btnAC.TabIndex = 9
        Me.btnAC.Text = "C"
        Me.btnAC.UseVisualStyleBackColor = True
        '
        'btnAC2
        '
        Me.btnAC2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAC2.Location = New System.Drawing.Point(279, 34)
        Me.btnAC2.Name = "btnAC2"
        Me.btnAC2.Size = New System.Drawing.Size(33, 22)
        Me.btnAC2.TabIndex = 11
        Me.btnAC2.Text = "C"
        Me.btnAC2.UseVisualStyleBackColor = True
        '
        'btnAC3
        '
        Me.btnAC3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAC3.Location = New System.Drawing.Point(279, 62)
        Me.btnAC3.Name = "btnAC3"
        Me.btnAC3.Size = New System.Drawing.Size(33, 22)
        Me.btnAC3.TabIndex = 12
        Me.btnAC3.Text = "C"
        Me.btnAC3.UseVisualStyleBackColor = True
        '
        'btnAP2
        '
        Me.btnAP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAP2.Location = New System.Drawing.Point(318, 34)
        Me.btnAP2.Name = "btnAP2"
        Me.btnAP2.Size = New System.Drawing.Size(33, 22)
        Me.btnAP2.TabIndex = 14
        Me.btnAP2.Text = "+"
        Me.btnAP2.UseVisualStyleBackColor = True
        '
        'btnAP3
        '
        Me.btnAP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAP3.Location = New System.Drawing.Point(318, 62)
        Me.btnAP3.Name = "btnAP3"
        Me.btnAP3.Size = New System.Drawing.Size(33, 22)
        Me.btnAP3.TabIndex = 15
        Me.btnAP3.Text = "+"
        Me.btnAP3.UseVisualStyleBackColor = True
        '
        'btnAC4
        '
        Me.btnAC4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAC4.Location = New System.Drawing.Point(279, 90)
        Me.btnAC4.Name = "btnAC4"
        Me.btnAC4.Size = New System.Drawing.Size(33, 22)
        Me.btnAC4.TabIndex = 19
        Me.btnAC4.Text = "C"
        Me.btnAC4.UseVisualStyleBackColor = True
        '
        'btnAP4
        '
        Me.btnAP4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAP4.Location = New System.Drawing.Point(318, 90)
        Me.btnAP4.Name = "btnAP4"
        Me.btnAP4.Size = New System.Drawing.Size(33, 22)
        Me.btnAP4.TabIndex = 20
        Me.btnAP4.Text = "+"
        Me.btnAP4.UseVisualStyleBackColor = True
        '
        'btnAM4
        '
        Me.btnAM4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAM4.Location = New System.Drawing.Point(357, 90)
        Me.btnAM4.Name = "btnAM4"
        Me.btnAM4.Size = New System.Drawing.Size(34, 22)
        Me.btnAM4.TabIndex = 21
        Me.btnAM4.Text = "-"
        Me.btnAM4.UseVisualStyleBackColor = True
        '
        'txtALeftover
        '
        Me.txtALeftover.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtALeftover.ForeColor = System.Drawing.Color.Gray
        Me.txtALeftover.Location = New System.Drawing.Point(162, 146)
        Me.txtALeftover.Name = "txtALeftover"
        Me.txtALeftover.ReadOnly = True
        Me.txtALeftover.Size = New System.Drawing.Size(111, 20)
        Me.txtALeftover.TabIndex = 23
        Me.txtALeftover.Text = "15.84"
        Me.txtALeftover.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdReset
        '
        Me.cmdReset.Location = New System.Drawing.Point(288, 337)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(140, 35)
        Me.cmdReset.TabIndex = 6
        Me.cmdReset.Text = "Reset"
        Me.cmdReset.UseVisualStyleBackColor = True
        '
        'checkSaveValues
        '
        Me.checkSaveValues.AutoSize = True
        Me.checkSaveValues.Location = New System.Drawing.Point(12, 347)
        Me.checkSaveValues.Name = "checkSaveValues"
        Me.checkSaveValues.Size = New System.Drawing.Size(153, 17)
        Me.checkSaveValues.TabIndex = 8
        Me.checkSaveValues.Text = "Save Rates / Percentages"
        Me.checkSaveValues.UseVisualStyleBackColor = True
        '
        'picHeader
        '
        Me.picHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.picHeader.Image = CType(resources.GetObject("picHeader.Image"), System.Drawing.Image)
        Me.picHeader.InitialImage = CType(resources.GetObject("picHeader.InitialImage"), System.Drawing.Image)
        Me.picHeader.Location = New System.Drawing.Point(0, 0)
        Me.picHeader.Name = "picHeader"
        Me.picHeader.Size = New System.Drawing.Size(440, 67)
        Me.picHeader.TabIndex = 9
        Me.picHeader.TabStop = False
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ComputersToolStripMenuItem
        '
        Me.ComputersToolStripMenuItem.Name = "ComputersToolStripMenuItem"
        Me.ComputersToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ComputersToolStripMenuItem.Text = "Computers"
        '
        'MoneyToolStripMenuItem
        '
        Me.MoneyToolStripMenuItem.Name = "MoneyToolStripMenuItem"
        Me.MoneyToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.MoneyToolStripMenuItem.Text = "Money"
        '
        'MarketingToolStripMenuItem
        '
        Me.MarketingToolStripMenuItem.Name = "MarketingToolStripMenuItem"
        Me.MarketingToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.MarketingToolStripMenuItem.Text = "Marketing"
        '
        'HomeToolStripMenuItem
        '
        Me.HomeToolStripMenuItem.Name = "HomeToolStripMenuItem"
        Me.HomeToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.HomeToolStripMenuItem.Text = "Home"
        '
        'HealthToolStripMenuItem
        '
        Me.HealthToolStripMenuItem.Name = "HealthToolStripMenuItem"
        Me.HealthToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.HealthToolStripMenuItem.Text = "Health"
        '
        'EntertainmentToolStripMenuItem
        '
        Me.EntertainmentToolStripMenuItem.Name = "EntertainmentToolStripMenuItem"
        Me.EntertainmentToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.EntertainmentToolStripMenuItem.Text = "Entertainment"
        '
        'SportsAndRecreationToolStripMenuItem
        '
        Me.SportsAndRecreationToolStripMenuItem.Name = "SportsAndRecreationToolStripMenuItem"
        Me.SportsAndRecreationToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SportsAndRecreationToolStripMenuItem.Text = "Sports and Recreation"
        '
        'SocietyAndCultureToolStripMenuItem
        '
        Me.SocietyAndCultureToolStripMenuItem.Name = "SocietyAndCultureToolStripMenuItem"
        Me.SocietyAndCultureToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SocietyAndCultureToolStripMenuItem.Text = "Society and Culture"
        '
        'BusinessToBusinessToolStripMenuItem
        '
        Me.BusinessToBusinessToolStripMenuItem.Name = "BusinessToBusinessToolStripMenuItem"
        Me.BusinessToBusinessToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.BusinessToBusinessToolStripMenuItem.Text = "Business to Business"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem3, Me.Copyright2007EvteVioToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 67)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(440, 24)
        Me.MenuStrip1.TabIndex = 21
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.CloseToolStripMenuItem.Text = "Exit"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(77, 20)
        Me.ToolStripMenuItem3.Text = "EvteVio"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem4.Text = "Computers"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem5.Text = "Money"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem6.Text = "Marketing"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem7.Text = "Home"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem8.Text = "Health"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem9.Text = "Entertainment"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem10.Text = "Sports and Recreation"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem11.Text = "Society and Culture"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem12.Text = "Business to Business"
        '
        'Copyright2007EvteVioToolStripMenuItem
        '
        Me.Copyright2007EvteVioToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Copyright2007EvteVioToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright2007EvteVioToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Copyright2007EvteVioToolStripMenuItem.Name = "Copyright2007EvteVioToolStripMenuItem"
        Me.Copyright2007EvteVioToolStripMenuItem.Size = New System.Drawing.Size(206, 20)
        Me.Copyright2007EvteVioToolStripMenuItem.Text = "Copyright 2007 EvteVio.com"
        Me.Copyright2007EvteVioToolStripMenuItem.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 378)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.picHeader)
        Me.Controls.Add(Me.checkSaveValues)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.tabMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(448, 412)
        Me.MinimumSize = New System.Drawing.Size(448, 412)
        Me.Name = "frmMain"
        Me.Text = "Zen Commission Calculator"
        Me.tabMain.ResumeLayout(False)
        Me.tpUniversal.ResumeLayout(False)
        Me.TableLayoutUniversal.ResumeLayout(False)
        Me.TableLayoutUniversal.PerformLayout()
        Me.tpRealEstate.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tpOnline.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.picHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
