<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmain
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmmain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LocateDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackupDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportComputersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnterRegisteredKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MassUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateDataTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CallKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComputersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PeripheralsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LocateDriversToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KnowledgeBaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.VendorsAndSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupByNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupByDomainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FilterByDomainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FilterByNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuildAReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListDriversToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.txtpath = New System.Windows.Forms.TextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.statuslabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.DbConnection2 = New System.Data.OleDb.OleDbConnection
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.Toolpc = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Toolperfs = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolDrivers = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolReports = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolVendors = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolNetwork = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolUsers = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.Toolexit = New System.Windows.Forms.ToolStripButton
        Me.Help1 = New System.Windows.Forms.HelpProvider
        Me.keyConnect = New System.Data.OleDb.OleDbConnection
        Me.txtaudit = New System.Windows.Forms.TextBox
        Me.txtkey = New System.Windows.Forms.TextBox
        Me.txtcount = New System.Windows.Forms.TextBox
        Me.txtaudits = New System.Windows.Forms.TextBox
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetupToolStripMenuItem, Me.MainMenuToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(810, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LocateDatabaseToolStripMenuItem, Me.BackupDatabaseToolStripMenuItem, Me.ImportComputersToolStripMenuItem, Me.EnterRegisteredKeyToolStripMenuItem, Me.MassUpdatesToolStripMenuItem, Me.UpdateDataTablesToolStripMenuItem, Me.CallKeyToolStripMenuItem})
        Me.SetupToolStripMenuItem.Name = "SetupToolStripMenuItem"
        Me.SetupToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.SetupToolStripMenuItem.Text = "Setup"
        '
        'LocateDatabaseToolStripMenuItem
        '
        Me.LocateDatabaseToolStripMenuItem.Name = "LocateDatabaseToolStripMenuItem"
        Me.LocateDatabaseToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LocateDatabaseToolStripMenuItem.Text = "Locate Database"
        '
        'BackupDatabaseToolStripMenuItem
        '
        Me.BackupDatabaseToolStripMenuItem.Name = "BackupDatabaseToolStripMenuItem"
        Me.BackupDatabaseToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.BackupDatabaseToolStripMenuItem.Text = "Backup Database"
        '
        'ImportComputersToolStripMenuItem
        '
        Me.ImportComputersToolStripMenuItem.Name = "ImportComputersToolStripMenuItem"
        Me.ImportComputersToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ImportComputersToolStripMenuItem.Text = "Import Computers"
        '
        'EnterRegisteredKeyToolStripMenuItem
        '
        Me.EnterRegisteredKeyToolStripMenuItem.Name = "EnterRegisteredKeyToolStripMenuItem"
        Me.EnterRegisteredKeyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.EnterRegisteredKeyToolStripMenuItem.Text = "Enter Registered Key"
        '
        'MassUpdatesToolStripMenuItem
        '
        Me.MassUpdatesToolStripMenuItem.Name = "MassUpdatesToolStripMenuItem"
        Me.MassUpdatesToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.MassUpdatesToolStripMenuItem.Text = "Mass Updates"
        '
        'UpdateDataTablesToolStripMenuItem
        '
        Me.UpdateDataTablesToolStripMenuItem.Name = "UpdateDataTablesToolStripMenuItem"
        Me.UpdateDataTablesToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UpdateDataTablesToolStripMenuItem.Text = "Update Data Tables"
        '
        'CallKeyToolStripMenuItem
        '
        Me.CallKeyToolStripMenuItem.Name = "CallKeyToolStripMenuItem"
        Me.CallKeyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CallKeyToolStripMenuItem.Text = "Call Key"
        Me.CallKeyToolStripMenuItem.Visible = False
        '
        'MainMenuToolStripMenuItem
        '
        Me.MainMenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComputersToolStripMenuItem, Me.PeripheralsToolStripMenuItem, Me.LocateDriversToolStripMenuItem, Me.KnowledgeBaseToolStripMenuItem, Me.ReportsToolStripMenuItem1, Me.VendorsAndSupportToolStripMenuItem})
        Me.MainMenuToolStripMenuItem.Name = "MainMenuToolStripMenuItem"
        Me.MainMenuToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.MainMenuToolStripMenuItem.Text = "Main Menu"
        '
        'ComputersToolStripMenuItem
        '
        Me.ComputersToolStripMenuItem.Name = "ComputersToolStripMenuItem"
        Me.ComputersToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ComputersToolStripMenuItem.Text = "Computers"
        '
        'PeripheralsToolStripMenuItem
        '
        Me.PeripheralsToolStripMenuItem.Name = "PeripheralsToolStripMenuItem"
        Me.PeripheralsToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.PeripheralsToolStripMenuItem.Text = "Peripherals"
        '
        'LocateDriversToolStripMenuItem
        '
        Me.LocateDriversToolStripMenuItem.Name = "LocateDriversToolStripMenuItem"
        Me.LocateDriversToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.LocateDriversToolStripMenuItem.Text = "Locate Drivers"
        '
        'KnowledgeBaseToolStripMenuItem
        '
        Me.KnowledgeBaseToolStripMenuItem.Name = "KnowledgeBaseToolStripMenuItem"
        Me.KnowledgeBaseToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.KnowledgeBaseToolStripMenuItem.Text = "Knowledge Base"
        '
        'ReportsToolStripMenuItem1
        '
        Me.ReportsToolStripMenuItem1.Name = "ReportsToolStripMenuItem1"
        Me.ReportsToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.ReportsToolStripMenuItem1.Text = "Reports"
        '
        'VendorsAndSupportToolStripMenuItem
        '
        Me.VendorsAndSupportToolStripMenuItem.Name = "VendorsAndSupportToolStripMenuItem"
        Me.VendorsAndSupportToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.VendorsAndSupportToolStripMenuItem.Text = "Vendors and Support"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GroupByNameToolStripMenuItem, Me.GroupByDomainToolStripMenuItem, Me.FilterByDomainToolStripMenuItem, Me.FilterByNameToolStripMenuItem, Me.BuildAReportToolStripMenuItem, Me.ListDriversToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'GroupByNameToolStripMenuItem
        '
        Me.GroupByNameToolStripMenuItem.Name = "GroupByNameToolStripMenuItem"
        Me.GroupByNameToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.GroupByNameToolStripMenuItem.Text = "Group By Name"
        '
        'GroupByDomainToolStripMenuItem
        '
        Me.GroupByDomainToolStripMenuItem.Name = "GroupByDomainToolStripMenuItem"
        Me.GroupByDomainToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.GroupByDomainToolStripMenuItem.Text = "Group by Domain"
        '
        'FilterByDomainToolStripMenuItem
        '
        Me.FilterByDomainToolStripMenuItem.Name = "FilterByDomainToolStripMenuItem"
        Me.FilterByDomainToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.FilterByDomainToolStripMenuItem.Text = "Filter By Domain"
        '
        'FilterByNameToolStripMenuItem
        '
        Me.FilterByNameToolStripMenuItem.Name = "FilterByNameToolStripMenuItem"
        Me.FilterByNameToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.FilterByNameToolStripMenuItem.Text = "Filter By Name"
        '
        'BuildAReportToolStripMenuItem
        '
        Me.BuildAReportToolStripMenuItem.Name = "BuildAReportToolStripMenuItem"
        Me.BuildAReportToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.BuildAReportToolStripMenuItem.Text = "Build A Report"
        Me.BuildAReportToolStripMenuItem.Visible = False
        '
        'ListDriversToolStripMenuItem
        '
        Me.ListDriversToolStripMenuItem.Name = "ListDriversToolStripMenuItem"
        Me.ListDriversToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ListDriversToolStripMenuItem.Text = "List Drivers"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'txtpath
        '
        Me.txtpath.Location = New System.Drawing.Point(485, 468)
        Me.txtpath.Name = "txtpath"
        Me.txtpath.Size = New System.Drawing.Size(282, 20)
        Me.txtpath.TabIndex = 3
        Me.txtpath.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statuslabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 529)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(810, 22)
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'statuslabel1
        '
        Me.statuslabel1.Name = "statuslabel1"
        Me.statuslabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.Cyan
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolpc, Me.ToolStripSeparator1, Me.Toolperfs, Me.ToolStripSeparator2, Me.ToolDrivers, Me.ToolStripSeparator4, Me.ToolStripButton1, Me.ToolStripSeparator3, Me.ToolReports, Me.ToolStripSeparator5, Me.ToolVendors, Me.ToolStripSeparator6, Me.ToolNetwork, Me.ToolStripSeparator7, Me.ToolUsers, Me.ToolStripSeparator9, Me.ToolHelp, Me.ToolStripSeparator8, Me.Toolexit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(810, 68)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Toolpc
        '
        Me.Toolpc.BackColor = System.Drawing.Color.White
        Me.Toolpc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolpc.Image = CType(resources.GetObject("Toolpc.Image"), System.Drawing.Image)
        Me.Toolpc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolpc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolpc.Name = "Toolpc"
        Me.Toolpc.Padding = New System.Windows.Forms.Padding(2)
        Me.Toolpc.Size = New System.Drawing.Size(58, 65)
        Me.Toolpc.Text = "Computers"
        Me.Toolpc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 68)
        '
        'Toolperfs
        '
        Me.Toolperfs.BackColor = System.Drawing.Color.White
        Me.Toolperfs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolperfs.Image = CType(resources.GetObject("Toolperfs.Image"), System.Drawing.Image)
        Me.Toolperfs.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolperfs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolperfs.Name = "Toolperfs"
        Me.Toolperfs.Padding = New System.Windows.Forms.Padding(2)
        Me.Toolperfs.Size = New System.Drawing.Size(58, 65)
        Me.Toolperfs.Text = "Peripherals"
        Me.Toolperfs.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 68)
        '
        'ToolDrivers
        '
        Me.ToolDrivers.BackColor = System.Drawing.Color.White
        Me.ToolDrivers.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolDrivers.Image = CType(resources.GetObject("ToolDrivers.Image"), System.Drawing.Image)
        Me.ToolDrivers.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolDrivers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolDrivers.Name = "ToolDrivers"
        Me.ToolDrivers.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolDrivers.Size = New System.Drawing.Size(58, 65)
        Me.ToolDrivers.Text = "Drivers"
        Me.ToolDrivers.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 68)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.BackColor = System.Drawing.Color.White
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStripButton1.Size = New System.Drawing.Size(58, 65)
        Me.ToolStripButton1.Text = "Knowledge Base"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 68)
        '
        'ToolReports
        '
        Me.ToolReports.BackColor = System.Drawing.Color.White
        Me.ToolReports.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolReports.Image = CType(resources.GetObject("ToolReports.Image"), System.Drawing.Image)
        Me.ToolReports.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolReports.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolReports.Name = "ToolReports"
        Me.ToolReports.Size = New System.Drawing.Size(54, 65)
        Me.ToolReports.Text = "Reports"
        Me.ToolReports.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 68)
        '
        'ToolVendors
        '
        Me.ToolVendors.BackColor = System.Drawing.Color.White
        Me.ToolVendors.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolVendors.Image = CType(resources.GetObject("ToolVendors.Image"), System.Drawing.Image)
        Me.ToolVendors.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolVendors.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolVendors.Name = "ToolVendors"
        Me.ToolVendors.Size = New System.Drawing.Size(52, 65)
        Me.ToolVendors.Text = "Vendors and Support"
        Me.ToolVendors.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 68)
        '
        'ToolNetwork
        '
        Me.ToolNetwork.BackColor = System.Drawing.Color.White
        Me.ToolNetwork.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolNetwork.Image = CType(resources.GetObject("ToolNetwork.Image"), System.Drawing.Image)
        Me.ToolNetwork.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolNetwork.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolNetwork.Name = "ToolNetwork"
        Me.ToolNetwork.Size = New System.Drawing.Size(54, 65)
        Me.ToolNetwork.Text = "Network Drawings"
        Me.ToolNetwork.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolNetwork.Visible = False
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 68)
        '
        'ToolUsers
        '
        Me.ToolUsers.BackColor = System.Drawing.Color.White
        Me.ToolUsers.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolUsers.Image = CType(resources.GetObject("ToolUsers.Image"), System.Drawing.Image)
        Me.ToolUsers.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolUsers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolUsers.Name = "ToolUsers"
        Me.ToolUsers.Size = New System.Drawing.Size(54, 65)
        Me.ToolUsers.Text = "AD Add Users"
        Me.ToolUsers.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolUsers.Visible = False
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 68)
        '
        'ToolHelp
        '
        Me.ToolHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolHelp.Image = CType(resources.GetObject("ToolHelp.Image"), System.Drawing.Image)
        Me.ToolHelp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolHelp.Name = "ToolHelp"
        Me.ToolHelp.Size = New System.Drawing.Size(54, 65)
        Me.ToolHelp.Text = "Help"
        Me.ToolHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 68)
        '
        'Toolexit
        '
        Me.Toolexit.BackColor = System.Drawing.Color.White
        Me.Toolexit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolexit.Image = CType(resources.GetObject("Toolexit.Image"), System.Drawing.Image)
        Me.Toolexit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolexit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolexit.Name = "Toolexit"
        Me.Toolexit.Padding = New System.Windows.Forms.Padding(2)
        Me.Toolexit.Size = New System.Drawing.Size(53, 65)
        Me.Toolexit.Text = "Exit"
        Me.Toolexit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Help1
        '
        Me.Help1.HelpNamespace = ""
        '
        'txtaudit
        '
        Me.txtaudit.Location = New System.Drawing.Point(29, 478)
        Me.txtaudit.Name = "txtaudit"
        Me.txtaudit.Size = New System.Drawing.Size(188, 20)
        Me.txtaudit.TabIndex = 10
        Me.txtaudit.Visible = False
        '
        'txtkey
        '
        Me.txtkey.Location = New System.Drawing.Point(29, 442)
        Me.txtkey.Name = "txtkey"
        Me.txtkey.Size = New System.Drawing.Size(190, 20)
        Me.txtkey.TabIndex = 11
        Me.txtkey.Visible = False
        '
        'txtcount
        '
        Me.txtcount.Location = New System.Drawing.Point(29, 390)
        Me.txtcount.Name = "txtcount"
        Me.txtcount.Size = New System.Drawing.Size(52, 20)
        Me.txtcount.TabIndex = 12
        Me.txtcount.Visible = False
        '
        'txtaudits
        '
        Me.txtaudits.Location = New System.Drawing.Point(29, 416)
        Me.txtaudits.Name = "txtaudits"
        Me.txtaudits.Size = New System.Drawing.Size(190, 20)
        Me.txtaudits.TabIndex = 13
        Me.txtaudits.Visible = False
        '
        'frmmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 551)
        Me.Controls.Add(Me.txtaudits)
        Me.Controls.Add(Me.txtcount)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.txtkey)
        Me.Controls.Add(Me.txtaudit)
        Me.Controls.Add(Me.txtpath)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.HelpButton = True
        Me.Help1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Help1.SetHelpString(Me, "Welcome")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmmain"
        Me.Help1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocateDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtpath As System.Windows.Forms.TextBox
    Friend WithEvents BackupDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportComputersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents statuslabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupByNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DbConnection2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents FilterByNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuildAReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocateDriversToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListDriversToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterRegisteredKeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CallKeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupByDomainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterByDomainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MassUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Toolpc As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolperfs As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolDrivers As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolexit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolReports As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KnowledgeBaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolVendors As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PeripheralsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorsAndSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolNetwork As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolUsers As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdateDataTablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Help1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents keyConnect As System.Data.OleDb.OleDbConnection
    Friend WithEvents txtaudit As System.Windows.Forms.TextBox
    Friend WithEvents txtkey As System.Windows.Forms.TextBox
    Friend WithEvents txtcount As System.Windows.Forms.TextBox
    Friend WithEvents txtaudits As System.Windows.Forms.TextBox
End Class
