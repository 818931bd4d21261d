<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimerWin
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
        Me.components = New System.ComponentModel.Container()
        Me.ControlPanel = New System.Windows.Forms.Panel()
        Me.bR = New System.Windows.Forms.Button()
        Me.bC = New System.Windows.Forms.Button()
        Me.bX = New System.Windows.Forms.Button()
        Me.NegP = New System.Windows.Forms.Button()
        Me.NegPContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NegPMinus = New System.Windows.Forms.ToolStripMenuItem()
        Me.NegPReset = New System.Windows.Forms.ToolStripMenuItem()
        Me.AffP = New System.Windows.Forms.Button()
        Me.AffPContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AffPMinus = New System.Windows.Forms.ToolStripMenuItem()
        Me.AffPReset = New System.Windows.Forms.ToolStripMenuItem()
        Me.Start = New System.Windows.Forms.Button()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Disp = New System.Windows.Forms.TextBox()
        Me.DispContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menubar = New System.Windows.Forms.MenuStrip()
        Me.AlertsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrepTimesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.p600 = New System.Windows.Forms.ToolStripMenuItem()
        Me.p500 = New System.Windows.Forms.ToolStripMenuItem()
        Me.p400 = New System.Windows.Forms.ToolStripMenuItem()
        Me.p300 = New System.Windows.Forms.ToolStripMenuItem()
        Me.p200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.p130 = New System.Windows.Forms.ToolStripMenuItem()
        Me.p100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.p030 = New System.Windows.Forms.ToolStripMenuItem()
        Me.p000 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConstructivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.c600 = New System.Windows.Forms.ToolStripMenuItem()
        Me.c500 = New System.Windows.Forms.ToolStripMenuItem()
        Me.c400 = New System.Windows.Forms.ToolStripMenuItem()
        Me.c300 = New System.Windows.Forms.ToolStripMenuItem()
        Me.c200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.c130 = New System.Windows.Forms.ToolStripMenuItem()
        Me.c100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.c030 = New System.Windows.Forms.ToolStripMenuItem()
        Me.c000 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RebuttalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.r500 = New System.Windows.Forms.ToolStripMenuItem()
        Me.r400 = New System.Windows.Forms.ToolStripMenuItem()
        Me.r300 = New System.Windows.Forms.ToolStripMenuItem()
        Me.r200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.r130 = New System.Windows.Forms.ToolStripMenuItem()
        Me.r100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.r030 = New System.Windows.Forms.ToolStripMenuItem()
        Me.r000 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrossXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.x200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.x130 = New System.Windows.Forms.ToolStripMenuItem()
        Me.x100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.x030 = New System.Windows.Forms.ToolStripMenuItem()
        Me.x000 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.oAF = New System.Windows.Forms.ToolStripMenuItem()
        Me.oAB = New System.Windows.Forms.ToolStripMenuItem()
        Me.oAV = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.oSwitch = New System.Windows.Forms.ToolStripMenuItem()
        Me.oConfig = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.oReset = New System.Windows.Forms.ToolStripMenuItem()
        Me.oTU = New System.Windows.Forms.ToolStripMenuItem()
        Me.oBack = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.oWT = New System.Windows.Forms.ToolStripMenuItem()
        Me.oWS = New System.Windows.Forms.ToolStripMenuItem()
        Me.oWR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.oAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlPanel.SuspendLayout()
        Me.NegPContext.SuspendLayout()
        Me.AffPContext.SuspendLayout()
        Me.Menubar.SuspendLayout()
        Me.SuspendLayout()
        '
        'ControlPanel
        '
        Me.ControlPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ControlPanel.Controls.Add(Me.bR)
        Me.ControlPanel.Controls.Add(Me.bC)
        Me.ControlPanel.Controls.Add(Me.bX)
        Me.ControlPanel.Controls.Add(Me.NegP)
        Me.ControlPanel.Controls.Add(Me.AffP)
        Me.ControlPanel.Controls.Add(Me.Start)
        Me.ControlPanel.Location = New System.Drawing.Point(0, 62)
        Me.ControlPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ControlPanel.Name = "ControlPanel"
        Me.ControlPanel.Size = New System.Drawing.Size(194, 88)
        Me.ControlPanel.TabIndex = 15
        '
        'bR
        '
        Me.bR.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bR.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.bR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bR.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bR.FlatAppearance.BorderSize = 0
        Me.bR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bR.Font = New System.Drawing.Font("Helvetica CE", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.bR.Location = New System.Drawing.Point(130, 31)
        Me.bR.Margin = New System.Windows.Forms.Padding(0)
        Me.bR.Name = "bR"
        Me.bR.Size = New System.Drawing.Size(62, 26)
        Me.bR.TabIndex = 6
        Me.bR.Text = "6:00"
        Me.bR.UseVisualStyleBackColor = False
        '
        'bC
        '
        Me.bC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bC.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.bC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bC.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bC.FlatAppearance.BorderSize = 0
        Me.bC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bC.Font = New System.Drawing.Font("Helvetica CE", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.bC.Location = New System.Drawing.Point(130, 2)
        Me.bC.Margin = New System.Windows.Forms.Padding(0)
        Me.bC.Name = "bC"
        Me.bC.Size = New System.Drawing.Size(62, 27)
        Me.bC.TabIndex = 5
        Me.bC.Text = "9:00"
        Me.bC.UseVisualStyleBackColor = False
        '
        'bX
        '
        Me.bX.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bX.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.bX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bX.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bX.FlatAppearance.BorderSize = 0
        Me.bX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bX.Font = New System.Drawing.Font("Helvetica CE", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.bX.Location = New System.Drawing.Point(130, 59)
        Me.bX.Margin = New System.Windows.Forms.Padding(0)
        Me.bX.Name = "bX"
        Me.bX.Size = New System.Drawing.Size(62, 27)
        Me.bX.TabIndex = 4
        Me.bX.Text = "3:00"
        Me.bX.UseVisualStyleBackColor = False
        '
        'NegP
        '
        Me.NegP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NegP.ContextMenuStrip = Me.NegPContext
        Me.NegP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NegP.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NegP.FlatAppearance.BorderSize = 0
        Me.NegP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NegP.Font = New System.Drawing.Font("Helvetica CE", 13.0!, System.Drawing.FontStyle.Bold)
        Me.NegP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NegP.Location = New System.Drawing.Point(2, 45)
        Me.NegP.Margin = New System.Windows.Forms.Padding(0)
        Me.NegP.Name = "NegP"
        Me.NegP.Size = New System.Drawing.Size(62, 41)
        Me.NegP.TabIndex = 3
        Me.NegP.Text = "10:00"
        Me.NegP.UseVisualStyleBackColor = False
        '
        'NegPContext
        '
        Me.NegPContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NegPMinus, Me.NegPReset})
        Me.NegPContext.Name = "NegPContext"
        Me.NegPContext.Size = New System.Drawing.Size(155, 48)
        '
        'NegPMinus
        '
        Me.NegPMinus.Name = "NegPMinus"
        Me.NegPMinus.Size = New System.Drawing.Size(154, 22)
        Me.NegPMinus.Text = "-5s Neg Prep"
        '
        'NegPReset
        '
        Me.NegPReset.Name = "NegPReset"
        Me.NegPReset.Size = New System.Drawing.Size(154, 22)
        Me.NegPReset.Text = "Reset Neg Prep"
        '
        'AffP
        '
        Me.AffP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AffP.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffP.ContextMenuStrip = Me.AffPContext
        Me.AffP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AffP.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AffP.FlatAppearance.BorderSize = 0
        Me.AffP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AffP.Font = New System.Drawing.Font("Helvetica CE", 13.0!, System.Drawing.FontStyle.Bold)
        Me.AffP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AffP.Location = New System.Drawing.Point(2, 2)
        Me.AffP.Margin = New System.Windows.Forms.Padding(0)
        Me.AffP.Name = "AffP"
        Me.AffP.Size = New System.Drawing.Size(62, 41)
        Me.AffP.TabIndex = 2
        Me.AffP.Text = "10:00"
        Me.AffP.UseVisualStyleBackColor = False
        '
        'AffPContext
        '
        Me.AffPContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AffPMinus, Me.AffPReset})
        Me.AffPContext.Name = "AffPContext"
        Me.AffPContext.Size = New System.Drawing.Size(149, 48)
        '
        'AffPMinus
        '
        Me.AffPMinus.Name = "AffPMinus"
        Me.AffPMinus.Size = New System.Drawing.Size(148, 22)
        Me.AffPMinus.Text = "-5s Aff Prep"
        '
        'AffPReset
        '
        Me.AffPReset.Name = "AffPReset"
        Me.AffPReset.Size = New System.Drawing.Size(148, 22)
        Me.AffPReset.Text = "Reset Aff Prep"
        '
        'Start
        '
        Me.Start.AutoSize = True
        Me.Start.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Start.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Start.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Start.FlatAppearance.BorderSize = 0
        Me.Start.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Start.Image = My.Resources.go1
        Me.Start.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Start.Location = New System.Drawing.Point(66, 2)
        Me.Start.Margin = New System.Windows.Forms.Padding(0)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(62, 84)
        Me.Start.TabIndex = 1
        Me.Start.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Start.UseVisualStyleBackColor = False
        '
        'Timer
        '
        Me.Timer.Interval = 1000
        '
        'Disp
        '
        Me.Disp.BackColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Disp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Disp.ContextMenuStrip = Me.DispContext
        Me.Disp.Font = New System.Drawing.Font("Tahoma", 50.0!, System.Drawing.FontStyle.Bold)
        Me.Disp.Location = New System.Drawing.Point(-2, -11)
        Me.Disp.Margin = New System.Windows.Forms.Padding(0)
        Me.Disp.MaxLength = 5
        Me.Disp.Name = "Disp"
        Me.Disp.Size = New System.Drawing.Size(196, 81)
        Me.Disp.TabIndex = 15
        Me.Disp.Text = "9:00"
        Me.Disp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Disp.WordWrap = False
        '
        'DispContext
        '
        Me.DispContext.Name = "DispContext"
        Me.DispContext.Size = New System.Drawing.Size(61, 4)
        '
        'Menubar
        '
        Me.Menubar.AutoSize = False
        Me.Menubar.Dock = System.Windows.Forms.DockStyle.None
        Me.Menubar.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Menubar.GripMargin = New System.Windows.Forms.Padding(0)
        Me.Menubar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlertsToolStripMenuItem, Me.TimeToolStripMenuItem, Me.WindowToolStripMenuItem})
        Me.Menubar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.Menubar.Location = New System.Drawing.Point(0, 150)
        Me.Menubar.Name = "Menubar"
        Me.Menubar.Padding = New System.Windows.Forms.Padding(20, 2, 0, 0)
        Me.Menubar.Size = New System.Drawing.Size(194, 22)
        Me.Menubar.TabIndex = 7
        Me.Menubar.Text = "MenuStrip1"
        '
        'AlertsToolStripMenuItem
        '
        Me.AlertsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrepTimesToolStripMenuItem, Me.ConstructivesToolStripMenuItem, Me.RebuttalsToolStripMenuItem, Me.CrossXToolStripMenuItem, Me.ToolStripSeparator1, Me.oAF, Me.oAB, Me.oAV})
        Me.AlertsToolStripMenuItem.Name = "AlertsToolStripMenuItem"
        Me.AlertsToolStripMenuItem.Size = New System.Drawing.Size(50, 18)
        Me.AlertsToolStripMenuItem.Text = "Alerts"
        '
        'PrepTimesToolStripMenuItem
        '
        Me.PrepTimesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.p600, Me.p500, Me.p400, Me.p300, Me.p200, Me.p130, Me.p100, Me.p030, Me.p000})
        Me.PrepTimesToolStripMenuItem.Name = "PrepTimesToolStripMenuItem"
        Me.PrepTimesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrepTimesToolStripMenuItem.Text = "Prep Times"
        '
        'p600
        '
        Me.p600.CheckOnClick = True
        Me.p600.Name = "p600"
        Me.p600.Size = New System.Drawing.Size(99, 22)
        Me.p600.Text = "6:00"
        '
        'p500
        '
        Me.p500.Checked = True
        Me.p500.CheckOnClick = True
        Me.p500.CheckState = System.Windows.Forms.CheckState.Checked
        Me.p500.Name = "p500"
        Me.p500.Size = New System.Drawing.Size(99, 22)
        Me.p500.Text = "5:00"
        '
        'p400
        '
        Me.p400.CheckOnClick = True
        Me.p400.Name = "p400"
        Me.p400.Size = New System.Drawing.Size(99, 22)
        Me.p400.Text = "4:00"
        '
        'p300
        '
        Me.p300.Checked = True
        Me.p300.CheckOnClick = True
        Me.p300.CheckState = System.Windows.Forms.CheckState.Checked
        Me.p300.Name = "p300"
        Me.p300.Size = New System.Drawing.Size(99, 22)
        Me.p300.Text = "3:00"
        '
        'p200
        '
        Me.p200.CheckOnClick = True
        Me.p200.Name = "p200"
        Me.p200.Size = New System.Drawing.Size(99, 22)
        Me.p200.Text = "2:00"
        '
        'p130
        '
        Me.p130.CheckOnClick = True
        Me.p130.Name = "p130"
        Me.p130.Size = New System.Drawing.Size(99, 22)
        Me.p130.Text = "1:30"
        '
        'p100
        '
        Me.p100.Checked = True
        Me.p100.CheckOnClick = True
        Me.p100.CheckState = System.Windows.Forms.CheckState.Checked
        Me.p100.Name = "p100"
        Me.p100.Size = New System.Drawing.Size(99, 22)
        Me.p100.Text = "1:00"
        '
        'p030
        '
        Me.p030.CheckOnClick = True
        Me.p030.Name = "p030"
        Me.p030.Size = New System.Drawing.Size(99, 22)
        Me.p030.Text = "0:30"
        '
        'p000
        '
        Me.p000.Checked = True
        Me.p000.CheckOnClick = True
        Me.p000.CheckState = System.Windows.Forms.CheckState.Checked
        Me.p000.Name = "p000"
        Me.p000.Size = New System.Drawing.Size(99, 22)
        Me.p000.Text = "0:00"
        '
        'ConstructivesToolStripMenuItem
        '
        Me.ConstructivesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.c600, Me.c500, Me.c400, Me.c300, Me.c200, Me.c130, Me.c100, Me.c030, Me.c000})
        Me.ConstructivesToolStripMenuItem.Name = "ConstructivesToolStripMenuItem"
        Me.ConstructivesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ConstructivesToolStripMenuItem.Text = "Constructives"
        '
        'c600
        '
        Me.c600.CheckOnClick = True
        Me.c600.Name = "c600"
        Me.c600.Size = New System.Drawing.Size(99, 22)
        Me.c600.Text = "6:00"
        '
        'c500
        '
        Me.c500.Checked = True
        Me.c500.CheckOnClick = True
        Me.c500.CheckState = System.Windows.Forms.CheckState.Checked
        Me.c500.Name = "c500"
        Me.c500.Size = New System.Drawing.Size(99, 22)
        Me.c500.Text = "5:00"
        '
        'c400
        '
        Me.c400.CheckOnClick = True
        Me.c400.Name = "c400"
        Me.c400.Size = New System.Drawing.Size(99, 22)
        Me.c400.Text = "4:00"
        '
        'c300
        '
        Me.c300.CheckOnClick = True
        Me.c300.Name = "c300"
        Me.c300.Size = New System.Drawing.Size(99, 22)
        Me.c300.Text = "3:00"
        '
        'c200
        '
        Me.c200.CheckOnClick = True
        Me.c200.Name = "c200"
        Me.c200.Size = New System.Drawing.Size(99, 22)
        Me.c200.Text = "2:00"
        '
        'c130
        '
        Me.c130.CheckOnClick = True
        Me.c130.Name = "c130"
        Me.c130.Size = New System.Drawing.Size(99, 22)
        Me.c130.Text = "1:30"
        '
        'c100
        '
        Me.c100.Checked = True
        Me.c100.CheckOnClick = True
        Me.c100.CheckState = System.Windows.Forms.CheckState.Checked
        Me.c100.Name = "c100"
        Me.c100.Size = New System.Drawing.Size(99, 22)
        Me.c100.Text = "1:00"
        '
        'c030
        '
        Me.c030.CheckOnClick = True
        Me.c030.Name = "c030"
        Me.c030.Size = New System.Drawing.Size(99, 22)
        Me.c030.Text = "0:30"
        '
        'c000
        '
        Me.c000.Checked = True
        Me.c000.CheckOnClick = True
        Me.c000.CheckState = System.Windows.Forms.CheckState.Checked
        Me.c000.Name = "c000"
        Me.c000.Size = New System.Drawing.Size(99, 22)
        Me.c000.Text = "0:00"
        '
        'RebuttalsToolStripMenuItem
        '
        Me.RebuttalsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.r500, Me.r400, Me.r300, Me.r200, Me.r130, Me.r100, Me.r030, Me.r000})
        Me.RebuttalsToolStripMenuItem.Name = "RebuttalsToolStripMenuItem"
        Me.RebuttalsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RebuttalsToolStripMenuItem.Text = "Rebuttals"
        '
        'r500
        '
        Me.r500.CheckOnClick = True
        Me.r500.Name = "r500"
        Me.r500.Size = New System.Drawing.Size(99, 22)
        Me.r500.Text = "5:00"
        '
        'r400
        '
        Me.r400.CheckOnClick = True
        Me.r400.Name = "r400"
        Me.r400.Size = New System.Drawing.Size(99, 22)
        Me.r400.Text = "4:00"
        '
        'r300
        '
        Me.r300.Checked = True
        Me.r300.CheckOnClick = True
        Me.r300.CheckState = System.Windows.Forms.CheckState.Checked
        Me.r300.Name = "r300"
        Me.r300.Size = New System.Drawing.Size(99, 22)
        Me.r300.Text = "3:00"
        '
        'r200
        '
        Me.r200.CheckOnClick = True
        Me.r200.Name = "r200"
        Me.r200.Size = New System.Drawing.Size(99, 22)
        Me.r200.Text = "2:00"
        '
        'r130
        '
        Me.r130.CheckOnClick = True
        Me.r130.Name = "r130"
        Me.r130.Size = New System.Drawing.Size(99, 22)
        Me.r130.Text = "1:30"
        '
        'r100
        '
        Me.r100.Checked = True
        Me.r100.CheckOnClick = True
        Me.r100.CheckState = System.Windows.Forms.CheckState.Checked
        Me.r100.Name = "r100"
        Me.r100.Size = New System.Drawing.Size(99, 22)
        Me.r100.Text = "1:00"
        '
        'r030
        '
        Me.r030.CheckOnClick = True
        Me.r030.Name = "r030"
        Me.r030.Size = New System.Drawing.Size(99, 22)
        Me.r030.Text = "0:30"
        '
        'r000
        '
        Me.r000.Checked = True
        Me.r000.CheckOnClick = True
        Me.r000.CheckState = System.Windows.Forms.CheckState.Checked
        Me.r000.Name = "r000"
        Me.r000.Size = New System.Drawing.Size(99, 22)
        Me.r000.Text = "0:00"
        '
        'CrossXToolStripMenuItem
        '
        Me.CrossXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.x200, Me.x130, Me.x100, Me.x030, Me.x000})
        Me.CrossXToolStripMenuItem.Name = "CrossXToolStripMenuItem"
        Me.CrossXToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CrossXToolStripMenuItem.Text = "Cross-X"
        '
        'x200
        '
        Me.x200.CheckOnClick = True
        Me.x200.Name = "x200"
        Me.x200.Size = New System.Drawing.Size(99, 22)
        Me.x200.Text = "2:00"
        '
        'x130
        '
        Me.x130.CheckOnClick = True
        Me.x130.Name = "x130"
        Me.x130.Size = New System.Drawing.Size(99, 22)
        Me.x130.Text = "1:30"
        '
        'x100
        '
        Me.x100.CheckOnClick = True
        Me.x100.Name = "x100"
        Me.x100.Size = New System.Drawing.Size(99, 22)
        Me.x100.Text = "1:00"
        '
        'x030
        '
        Me.x030.CheckOnClick = True
        Me.x030.Name = "x030"
        Me.x030.Size = New System.Drawing.Size(99, 22)
        Me.x030.Text = "0:30"
        '
        'x000
        '
        Me.x000.Checked = True
        Me.x000.CheckOnClick = True
        Me.x000.CheckState = System.Windows.Forms.CheckState.Checked
        Me.x000.Name = "x000"
        Me.x000.Size = New System.Drawing.Size(99, 22)
        Me.x000.Text = "0:00"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'oAF
        '
        Me.oAF.Checked = True
        Me.oAF.CheckOnClick = True
        Me.oAF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.oAF.Name = "oAF"
        Me.oAF.Size = New System.Drawing.Size(152, 22)
        Me.oAF.Text = "Flash Alert"
        '
        'oAB
        '
        Me.oAB.CheckOnClick = True
        Me.oAB.Name = "oAB"
        Me.oAB.Size = New System.Drawing.Size(152, 22)
        Me.oAB.Text = "Beep Alert"
        '
        'oAV
        '
        Me.oAV.CheckOnClick = True
        Me.oAV.Name = "oAV"
        Me.oAV.Size = New System.Drawing.Size(152, 22)
        Me.oAV.Text = "Voice Alert"
        '
        'TimeToolStripMenuItem
        '
        Me.TimeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.oSwitch, Me.oConfig, Me.ToolStripSeparator2, Me.oReset, Me.oTU, Me.oBack})
        Me.TimeToolStripMenuItem.Name = "TimeToolStripMenuItem"
        Me.TimeToolStripMenuItem.Size = New System.Drawing.Size(46, 18)
        Me.TimeToolStripMenuItem.Text = "Time"
        '
        'oSwitch
        '
        Me.oSwitch.Name = "oSwitch"
        Me.oSwitch.Size = New System.Drawing.Size(225, 22)
        Me.oSwitch.Text = "Switch to Secondary Profile"
        '
        'oConfig
        '
        Me.oConfig.Name = "oConfig"
        Me.oConfig.Size = New System.Drawing.Size(225, 22)
        Me.oConfig.Text = "Configure Profiles..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(222, 6)
        '
        'oReset
        '
        Me.oReset.Name = "oReset"
        Me.oReset.Size = New System.Drawing.Size(225, 22)
        Me.oReset.Text = "Reset Prep"
        '
        'oTU
        '
        Me.oTU.CheckOnClick = True
        Me.oTU.Name = "oTU"
        Me.oTU.Size = New System.Drawing.Size(225, 22)
        Me.oTU.Text = "Count Up (Stopwatch)"
        '
        'oBack
        '
        Me.oBack.Name = "oBack"
        Me.oBack.Size = New System.Drawing.Size(225, 22)
        Me.oBack.Text = "Back to Cross-X (3:00)"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.oWT, Me.oWS, Me.oWR, Me.ToolStripSeparator3, Me.oAbout})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(64, 18)
        Me.WindowToolStripMenuItem.Text = "Window"
        '
        'oWT
        '
        Me.oWT.Checked = True
        Me.oWT.CheckOnClick = True
        Me.oWT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.oWT.Name = "oWT"
        Me.oWT.Size = New System.Drawing.Size(157, 22)
        Me.oWT.Text = "Always On Top"
        '
        'oWS
        '
        Me.oWS.CheckOnClick = True
        Me.oWS.Name = "oWS"
        Me.oWS.Size = New System.Drawing.Size(157, 22)
        Me.oWS.Text = "Auto Shrink"
        '
        'oWR
        '
        Me.oWR.CheckOnClick = True
        Me.oWR.Enabled = False
        Me.oWR.Name = "oWR"
        Me.oWR.Size = New System.Drawing.Size(157, 22)
        Me.oWR.Text = "Transparent"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(154, 6)
        '
        'oAbout
        '
        Me.oAbout.Name = "oAbout"
        Me.oAbout.Size = New System.Drawing.Size(157, 22)
        Me.oAbout.Text = "About..."
        '
        'TimerWin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(194, 172)
        Me.Controls.Add(Me.Menubar)
        Me.Controls.Add(Me.ControlPanel)
        Me.Controls.Add(Me.Disp)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.MainMenuStrip = Me.Menubar
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(210, 60)
        Me.Name = "TimerWin"
        Me.ShowIcon = False
        Me.Text = "Constructive"
        Me.TransparencyKey = System.Drawing.Color.DimGray
        Me.ControlPanel.ResumeLayout(False)
        Me.ControlPanel.PerformLayout()
        Me.NegPContext.ResumeLayout(False)
        Me.AffPContext.ResumeLayout(False)
        Me.Menubar.ResumeLayout(False)
        Me.Menubar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ControlPanel As System.Windows.Forms.Panel
    Friend WithEvents bR As System.Windows.Forms.Button
    Friend WithEvents bC As System.Windows.Forms.Button
    Friend WithEvents bX As System.Windows.Forms.Button
    Friend WithEvents NegP As System.Windows.Forms.Button
    Friend WithEvents NegPContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NegPMinus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NegPReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AffP As System.Windows.Forms.Button
    Friend WithEvents AffPContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AffPMinus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AffPReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Start As System.Windows.Forms.Button
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents Disp As System.Windows.Forms.TextBox
    Friend WithEvents Menubar As System.Windows.Forms.MenuStrip
    Friend WithEvents AlertsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RebuttalsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents r400 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents r300 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents r200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents r030 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents r000 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents oAF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents oAB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents oAV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents oConfig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents oTU As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrepTimesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents p600 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents p500 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents p400 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents p300 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents p200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents p130 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents p100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents p030 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents p000 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents r130 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents r100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents oBack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents oWT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents oWS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents oWR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ConstructivesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents c600 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents c500 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents c400 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents c300 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents c200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents c130 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents c100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents c030 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents c000 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents oAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DispContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents oReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrossXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents x200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents x130 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents x100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents x030 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents x000 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents r500 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents oSwitch As System.Windows.Forms.ToolStripMenuItem

End Class
