<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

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

    'The plainest layout: menu and tool bar on top, the group tree at the left, the workstation list
    'filling the rest, and the server tab with its status pictures and frames at the bottom.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegestraionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManageGroupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNewGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupComputerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManageGroupSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton
        Me.AddWorkstationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton
        Me.GroupWorkstationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupConfigureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButtonEmailAlert = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonReport = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSystemClean = New System.Windows.Forms.ToolStripButton
        Me.tvMain = New System.Windows.Forms.TreeView
        Me.lvComputer = New System.Windows.Forms.ListView
        Me.CMenuWorkstation = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.LogOffWorksatationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TurnOffWorksatationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.niSystemTray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tmrSendReport_Alert = New System.Windows.Forms.Timer(Me.components)
        Me.tmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.IP_SERVER = New AxMSWinsockLib.AxWinsock
        Me.TabControlServerSettings = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pbGreen = New System.Windows.Forms.PictureBox
        Me.pbRed = New System.Windows.Forms.PictureBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.CMenuWorkstation.SuspendLayout()
        Me.TabControlServerSettings.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ClientToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegestraionToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Text = "&File"
        Me.RegestraionToolStripMenuItem.Text = "&Registration"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        Me.ClientToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManageGroupsToolStripMenuItem, Me.ManageGroupSettingsToolStripMenuItem})
        Me.ClientToolStripMenuItem.Text = "&Client"
        Me.ManageGroupsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewGroupToolStripMenuItem, Me.GroupComputerToolStripMenuItem})
        Me.ManageGroupsToolStripMenuItem.Text = "Manage &Groups"
        Me.AddNewGroupToolStripMenuItem.Text = "Add New Group"
        Me.GroupComputerToolStripMenuItem.Text = "Group Computer"
        Me.ManageGroupSettingsToolStripMenuItem.Text = "Manage Group &Settings"
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.AboutMeToolStripMenuItem})
        Me.AboutToolStripMenuItem.Text = "&About"
        Me.HelpToolStripMenuItem.Text = "&Help"
        Me.AboutMeToolStripMenuItem.Text = "&About"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton1, Me.ToolStripSplitButton2, Me.ToolStripButtonEmailAlert, Me.ToolStripButtonReport, Me.ToolStripButtonSystemClean})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddWorkstationToolStripMenuItem, Me.AddGroupToolStripMenuItem})
        Me.ToolStripSplitButton1.Text = "Add"
        Me.AddWorkstationToolStripMenuItem.Text = "Add Workstation"
        Me.AddGroupToolStripMenuItem.Text = "Add Group"
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GroupWorkstationToolStripMenuItem, Me.GroupConfigureToolStripMenuItem})
        Me.ToolStripSplitButton2.Text = "Group"
        Me.GroupWorkstationToolStripMenuItem.Text = "Group Workstation"
        Me.GroupConfigureToolStripMenuItem.Text = "Group Configure"
        Me.ToolStripButtonEmailAlert.Text = "E-mail Alert"
        Me.ToolStripButtonReport.Text = "Report"
        Me.ToolStripButtonSystemClean.Text = "System Clean"
        '
        'tvMain
        '
        Me.tvMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.tvMain.Name = "tvMain"
        Me.tvMain.Size = New System.Drawing.Size(180, 300)
        Me.tvMain.TabIndex = 0
        '
        'lvComputer
        '
        Me.lvComputer.Columns.Add("Workstation", 140)
        Me.lvComputer.Columns.Add("IP Address", 110)
        Me.lvComputer.Columns.Add("User", 110)
        Me.lvComputer.Columns.Add("Group", 110)
        Me.lvComputer.Columns.Add("Status", 70)
        Me.lvComputer.ContextMenuStrip = Me.CMenuWorkstation
        Me.lvComputer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvComputer.FullRowSelect = True
        Me.lvComputer.HideSelection = False
        Me.lvComputer.MultiSelect = False
        Me.lvComputer.Name = "lvComputer"
        Me.lvComputer.SmallImageList = Me.ImageList1
        Me.lvComputer.TabIndex = 1
        Me.lvComputer.View = System.Windows.Forms.View.Details
        '
        'CMenuWorkstation
        '
        Me.CMenuWorkstation.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowReportToolStripMenuItem, Me.ToolStripSeparator1, Me.LogOffWorksatationToolStripMenuItem, Me.TurnOffWorksatationToolStripMenuItem, Me.ToolStripSeparator2, Me.StopToolStripMenuItem, Me.ToolStripSeparator3})
        Me.CMenuWorkstation.Name = "CMenuWorkstation"
        Me.ShowReportToolStripMenuItem.Text = "Show Report"
        Me.LogOffWorksatationToolStripMenuItem.Text = "Log Off Workstation"
        Me.TurnOffWorksatationToolStripMenuItem.Text = "Turn Off Workstation"
        Me.StopToolStripMenuItem.Text = "Stop"
        '
        'niSystemTray
        '
        Me.niSystemTray.ContextMenuStrip = Me.CMenuWorkstation
        Me.niSystemTray.Icon = System.Drawing.SystemIcons.Application
        Me.niSystemTray.Text = "Server"
        Me.niSystemTray.Visible = True
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        '
        'IP_SERVER
        '
        Me.IP_SERVER.Location = New System.Drawing.Point(700, 0)
        Me.IP_SERVER.Name = "IP_SERVER"
        Me.IP_SERVER.Size = New System.Drawing.Size(28, 28)
        '
        'TabControlServerSettings
        '
        Me.TabControlServerSettings.Controls.Add(Me.TabPage1)
        Me.TabControlServerSettings.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControlServerSettings.Name = "TabControlServerSettings"
        Me.TabControlServerSettings.Size = New System.Drawing.Size(760, 90)
        Me.TabControlServerSettings.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.pbGreen)
        Me.TabPage1.Controls.Add(Me.pbRed)
        Me.TabPage1.Controls.Add(Me.ShapeContainer1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Server"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.TabStop = False
        '
        'pbGreen
        '
        Me.pbGreen.BackColor = System.Drawing.Color.Green
        Me.pbGreen.Location = New System.Drawing.Point(80, 20)
        Me.pbGreen.Name = "pbGreen"
        Me.pbGreen.Size = New System.Drawing.Size(16, 16)
        Me.pbGreen.TabStop = False
        '
        'pbRed
        '
        Me.pbRed.BackColor = System.Drawing.Color.Red
        Me.pbRed.Location = New System.Drawing.Point(110, 20)
        Me.pbRed.Name = "pbRed"
        Me.pbRed.Size = New System.Drawing.Size(16, 16)
        Me.pbRed.TabStop = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1, Me.RectangleShape2})
        Me.ShapeContainer1.TabStop = False
        Me.RectangleShape1.Location = New System.Drawing.Point(4, 4)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(56, 56)
        Me.RectangleShape2.Location = New System.Drawing.Point(72, 12)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(62, 32)
        '
        'frmMain
        '
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.lvComputer)
        Me.Controls.Add(Me.tvMain)
        Me.Controls.Add(Me.TabControlServerSettings)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.IP_SERVER)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Server"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.CMenuWorkstation.ResumeLayout(False)
        Me.TabControlServerSettings.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents tvMain As System.Windows.Forms.TreeView
    Friend WithEvents lvComputer As System.Windows.Forms.ListView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegestraionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents niSystemTray As System.Windows.Forms.NotifyIcon
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents CMenuWorkstation As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogOffWorksatationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurnOffWorksatationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageGroupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewGroupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupComputerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageGroupSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrSendReport_Alert As System.Windows.Forms.Timer
    Friend WithEvents tmrMain As System.Windows.Forms.Timer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AddWorkstationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddGroupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents GroupWorkstationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupConfigureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonEmailAlert As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSystemClean As System.Windows.Forms.ToolStripButton
    Friend WithEvents IP_SERVER As AxMSWinsockLib.AxWinsock
    Friend WithEvents pbGreen As System.Windows.Forms.PictureBox
    Friend WithEvents pbRed As System.Windows.Forms.PictureBox
    Friend WithEvents TabControlServerSettings As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
End Class
