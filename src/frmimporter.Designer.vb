<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmimporter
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
        Dim PcnameLabel As System.Windows.Forms.Label
        Dim PcdomainLabel As System.Windows.Forms.Label
        Dim PcsitenameLabel As System.Windows.Forms.Label
        Dim PcroleLabel As System.Windows.Forms.Label
        Dim PcdescriptionLabel As System.Windows.Forms.Label
        Dim PcosLabel As System.Windows.Forms.Label
        Dim PcManufacturerLabel As System.Windows.Forms.Label
        Dim PcmakeLabel As System.Windows.Forms.Label
        Dim PcserialLabel As System.Windows.Forms.Label
        Dim PcassettagLabel As System.Windows.Forms.Label
        Dim PcprocessorLabel As System.Windows.Forms.Label
        Dim PcpromakeLabel As System.Windows.Forms.Label
        Dim PcmemoryLabel As System.Windows.Forms.Label
        Dim PcharddriveLabel As System.Windows.Forms.Label
        Dim PcdisplayLabel As System.Windows.Forms.Label
        Dim PcbiosLabel As System.Windows.Forms.Label
        Dim PcusernameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmimporter))
        Me.dbconnect1 = New System.Data.OleDb.OleDbConnection
        Me.nav1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.PcinventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TechnodataDataSet = New draletix.technodataDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PcinventoryTableAdapter = New draletix.technodataDataSetTableAdapters.pcinventoryTableAdapter
        Me.PcinventoryDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdimport = New System.Windows.Forms.Button
        Me.txtcsv = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdbrowse = New System.Windows.Forms.Button
        Me.dia1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Bar1 = New System.Windows.Forms.ProgressBar
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.PcnameTextBox = New System.Windows.Forms.TextBox
        Me.PcdomainTextBox = New System.Windows.Forms.TextBox
        Me.PcsitenameTextBox = New System.Windows.Forms.TextBox
        Me.PcroleTextBox = New System.Windows.Forms.TextBox
        Me.PcdescriptionTextBox = New System.Windows.Forms.TextBox
        Me.PcosTextBox = New System.Windows.Forms.TextBox
        Me.PcManufacturerTextBox = New System.Windows.Forms.TextBox
        Me.PcmakeTextBox = New System.Windows.Forms.TextBox
        Me.PcserialTextBox = New System.Windows.Forms.TextBox
        Me.PcassettagTextBox = New System.Windows.Forms.TextBox
        Me.PcprocessorTextBox = New System.Windows.Forms.TextBox
        Me.PcpromakeTextBox = New System.Windows.Forms.TextBox
        Me.PcmemoryTextBox = New System.Windows.Forms.TextBox
        Me.PcharddriveTextBox = New System.Windows.Forms.TextBox
        Me.PcdisplayTextBox = New System.Windows.Forms.TextBox
        Me.PcbiosTextBox = New System.Windows.Forms.TextBox
        Me.PcusernameTextBox = New System.Windows.Forms.TextBox
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.cmdclose = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        PcnameLabel = New System.Windows.Forms.Label
        PcdomainLabel = New System.Windows.Forms.Label
        PcsitenameLabel = New System.Windows.Forms.Label
        PcroleLabel = New System.Windows.Forms.Label
        PcdescriptionLabel = New System.Windows.Forms.Label
        PcosLabel = New System.Windows.Forms.Label
        PcManufacturerLabel = New System.Windows.Forms.Label
        PcmakeLabel = New System.Windows.Forms.Label
        PcserialLabel = New System.Windows.Forms.Label
        PcassettagLabel = New System.Windows.Forms.Label
        PcprocessorLabel = New System.Windows.Forms.Label
        PcpromakeLabel = New System.Windows.Forms.Label
        PcmemoryLabel = New System.Windows.Forms.Label
        PcharddriveLabel = New System.Windows.Forms.Label
        PcdisplayLabel = New System.Windows.Forms.Label
        PcbiosLabel = New System.Windows.Forms.Label
        PcusernameLabel = New System.Windows.Forms.Label
        CType(Me.nav1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.nav1.SuspendLayout()
        CType(Me.PcinventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechnodataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcinventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PcnameLabel
        '
        PcnameLabel.AutoSize = True
        PcnameLabel.Location = New System.Drawing.Point(753, 212)
        PcnameLabel.Name = "PcnameLabel"
        PcnameLabel.Size = New System.Drawing.Size(48, 13)
        PcnameLabel.TabIndex = 13
        PcnameLabel.Text = "pcname:"
        '
        'PcdomainLabel
        '
        PcdomainLabel.AutoSize = True
        PcdomainLabel.Location = New System.Drawing.Point(745, 238)
        PcdomainLabel.Name = "PcdomainLabel"
        PcdomainLabel.Size = New System.Drawing.Size(56, 13)
        PcdomainLabel.TabIndex = 15
        PcdomainLabel.Text = "pcdomain:"
        '
        'PcsitenameLabel
        '
        PcsitenameLabel.AutoSize = True
        PcsitenameLabel.Location = New System.Drawing.Point(737, 264)
        PcsitenameLabel.Name = "PcsitenameLabel"
        PcsitenameLabel.Size = New System.Drawing.Size(64, 13)
        PcsitenameLabel.TabIndex = 17
        PcsitenameLabel.Text = "pcsitename:"
        '
        'PcroleLabel
        '
        PcroleLabel.AutoSize = True
        PcroleLabel.Location = New System.Drawing.Point(762, 290)
        PcroleLabel.Name = "PcroleLabel"
        PcroleLabel.Size = New System.Drawing.Size(39, 13)
        PcroleLabel.TabIndex = 19
        PcroleLabel.Text = "pcrole:"
        '
        'PcdescriptionLabel
        '
        PcdescriptionLabel.AutoSize = True
        PcdescriptionLabel.Location = New System.Drawing.Point(728, 316)
        PcdescriptionLabel.Name = "PcdescriptionLabel"
        PcdescriptionLabel.Size = New System.Drawing.Size(73, 13)
        PcdescriptionLabel.TabIndex = 21
        PcdescriptionLabel.Text = "pcdescription:"
        '
        'PcosLabel
        '
        PcosLabel.AutoSize = True
        PcosLabel.Location = New System.Drawing.Point(768, 342)
        PcosLabel.Name = "PcosLabel"
        PcosLabel.Size = New System.Drawing.Size(33, 13)
        PcosLabel.TabIndex = 23
        PcosLabel.Text = "pcos:"
        '
        'PcManufacturerLabel
        '
        PcManufacturerLabel.AutoSize = True
        PcManufacturerLabel.Location = New System.Drawing.Point(713, 368)
        PcManufacturerLabel.Name = "PcManufacturerLabel"
        PcManufacturerLabel.Size = New System.Drawing.Size(88, 13)
        PcManufacturerLabel.TabIndex = 25
        PcManufacturerLabel.Text = "pc Manufacturer:"
        '
        'PcmakeLabel
        '
        PcmakeLabel.AutoSize = True
        PcmakeLabel.Location = New System.Drawing.Point(753, 394)
        PcmakeLabel.Name = "PcmakeLabel"
        PcmakeLabel.Size = New System.Drawing.Size(48, 13)
        PcmakeLabel.TabIndex = 27
        PcmakeLabel.Text = "pcmake:"
        '
        'PcserialLabel
        '
        PcserialLabel.AutoSize = True
        PcserialLabel.Location = New System.Drawing.Point(755, 420)
        PcserialLabel.Name = "PcserialLabel"
        PcserialLabel.Size = New System.Drawing.Size(46, 13)
        PcserialLabel.TabIndex = 29
        PcserialLabel.Text = "pcserial:"
        '
        'PcassettagLabel
        '
        PcassettagLabel.AutoSize = True
        PcassettagLabel.Location = New System.Drawing.Point(739, 446)
        PcassettagLabel.Name = "PcassettagLabel"
        PcassettagLabel.Size = New System.Drawing.Size(62, 13)
        PcassettagLabel.TabIndex = 31
        PcassettagLabel.Text = "pcassettag:"
        '
        'PcprocessorLabel
        '
        PcprocessorLabel.AutoSize = True
        PcprocessorLabel.Location = New System.Drawing.Point(733, 472)
        PcprocessorLabel.Name = "PcprocessorLabel"
        PcprocessorLabel.Size = New System.Drawing.Size(68, 13)
        PcprocessorLabel.TabIndex = 33
        PcprocessorLabel.Text = "pcprocessor:"
        '
        'PcpromakeLabel
        '
        PcpromakeLabel.AutoSize = True
        PcpromakeLabel.Location = New System.Drawing.Point(738, 498)
        PcpromakeLabel.Name = "PcpromakeLabel"
        PcpromakeLabel.Size = New System.Drawing.Size(63, 13)
        PcpromakeLabel.TabIndex = 35
        PcpromakeLabel.Text = "pcpromake:"
        '
        'PcmemoryLabel
        '
        PcmemoryLabel.AutoSize = True
        PcmemoryLabel.Location = New System.Drawing.Point(743, 524)
        PcmemoryLabel.Name = "PcmemoryLabel"
        PcmemoryLabel.Size = New System.Drawing.Size(58, 13)
        PcmemoryLabel.TabIndex = 37
        PcmemoryLabel.Text = "pcmemory:"
        '
        'PcharddriveLabel
        '
        PcharddriveLabel.AutoSize = True
        PcharddriveLabel.Location = New System.Drawing.Point(735, 550)
        PcharddriveLabel.Name = "PcharddriveLabel"
        PcharddriveLabel.Size = New System.Drawing.Size(66, 13)
        PcharddriveLabel.TabIndex = 39
        PcharddriveLabel.Text = "pcharddrive:"
        '
        'PcdisplayLabel
        '
        PcdisplayLabel.AutoSize = True
        PcdisplayLabel.Location = New System.Drawing.Point(747, 576)
        PcdisplayLabel.Name = "PcdisplayLabel"
        PcdisplayLabel.Size = New System.Drawing.Size(54, 13)
        PcdisplayLabel.TabIndex = 41
        PcdisplayLabel.Text = "pcdisplay:"
        '
        'PcbiosLabel
        '
        PcbiosLabel.AutoSize = True
        PcbiosLabel.Location = New System.Drawing.Point(760, 602)
        PcbiosLabel.Name = "PcbiosLabel"
        PcbiosLabel.Size = New System.Drawing.Size(41, 13)
        PcbiosLabel.TabIndex = 43
        PcbiosLabel.Text = "pcbios:"
        '
        'PcusernameLabel
        '
        PcusernameLabel.AutoSize = True
        PcusernameLabel.Location = New System.Drawing.Point(733, 628)
        PcusernameLabel.Name = "PcusernameLabel"
        PcusernameLabel.Size = New System.Drawing.Size(68, 13)
        PcusernameLabel.TabIndex = 45
        PcusernameLabel.Text = "pcusername:"
        '
        'nav1
        '
        Me.nav1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.nav1.BindingSource = Me.PcinventoryBindingSource
        Me.nav1.CountItem = Me.BindingNavigatorCountItem
        Me.nav1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.nav1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.nav1.Location = New System.Drawing.Point(0, 0)
        Me.nav1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.nav1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.nav1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.nav1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.nav1.Name = "nav1"
        Me.nav1.PositionItem = Me.BindingNavigatorPositionItem
        Me.nav1.Size = New System.Drawing.Size(612, 25)
        Me.nav1.TabIndex = 0
        Me.nav1.Text = "BindingNavigator1"
        Me.nav1.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'PcinventoryBindingSource
        '
        Me.PcinventoryBindingSource.DataMember = "pcinventory"
        Me.PcinventoryBindingSource.DataSource = Me.TechnodataDataSet
        '
        'TechnodataDataSet
        '
        Me.TechnodataDataSet.DataSetName = "technodataDataSet"
        Me.TechnodataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'PcinventoryTableAdapter
        '
        Me.PcinventoryTableAdapter.ClearBeforeFill = True
        '
        'PcinventoryDataGridView
        '
        Me.PcinventoryDataGridView.AutoGenerateColumns = False
        Me.PcinventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.PcinventoryDataGridView.DataSource = Me.PcinventoryBindingSource
        Me.PcinventoryDataGridView.Location = New System.Drawing.Point(32, 214)
        Me.PcinventoryDataGridView.Name = "PcinventoryDataGridView"
        Me.PcinventoryDataGridView.Size = New System.Drawing.Size(646, 289)
        Me.PcinventoryDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "pcname"
        Me.DataGridViewTextBoxColumn2.HeaderText = "pcname"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "pcdomain"
        Me.DataGridViewTextBoxColumn3.HeaderText = "pcdomain"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "pcsitename"
        Me.DataGridViewTextBoxColumn4.HeaderText = "pcsitename"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "pcrole"
        Me.DataGridViewTextBoxColumn5.HeaderText = "pcrole"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "pcdescription"
        Me.DataGridViewTextBoxColumn6.HeaderText = "pcdescription"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "pcos"
        Me.DataGridViewTextBoxColumn7.HeaderText = "pcos"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "pcManufacturer"
        Me.DataGridViewTextBoxColumn8.HeaderText = "pcManufacturer"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "pcmake"
        Me.DataGridViewTextBoxColumn9.HeaderText = "pcmake"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "pcserial"
        Me.DataGridViewTextBoxColumn10.HeaderText = "pcserial"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "pcassettag"
        Me.DataGridViewTextBoxColumn11.HeaderText = "pcassettag"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "pcprocessor"
        Me.DataGridViewTextBoxColumn12.HeaderText = "pcprocessor"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "pcpromake"
        Me.DataGridViewTextBoxColumn13.HeaderText = "pcpromake"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "pcmemory"
        Me.DataGridViewTextBoxColumn14.HeaderText = "pcmemory"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "pcharddrive"
        Me.DataGridViewTextBoxColumn15.HeaderText = "pcharddrive"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "pcdisplay"
        Me.DataGridViewTextBoxColumn16.HeaderText = "pcdisplay"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "pcbios"
        Me.DataGridViewTextBoxColumn17.HeaderText = "pcbios"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "pcusername"
        Me.DataGridViewTextBoxColumn18.HeaderText = "pcusername"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'cmdimport
        '
        Me.cmdimport.Location = New System.Drawing.Point(191, 105)
        Me.cmdimport.Name = "cmdimport"
        Me.cmdimport.Size = New System.Drawing.Size(115, 24)
        Me.cmdimport.TabIndex = 2
        Me.cmdimport.Text = "Import"
        Me.cmdimport.UseVisualStyleBackColor = True
        '
        'txtcsv
        '
        Me.txtcsv.Location = New System.Drawing.Point(145, 23)
        Me.txtcsv.Name = "txtcsv"
        Me.txtcsv.Size = New System.Drawing.Size(338, 20)
        Me.txtcsv.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Locate Import Folder:"
        '
        'cmdbrowse
        '
        Me.cmdbrowse.Location = New System.Drawing.Point(489, 18)
        Me.cmdbrowse.Name = "cmdbrowse"
        Me.cmdbrowse.Size = New System.Drawing.Size(104, 28)
        Me.cmdbrowse.TabIndex = 5
        Me.cmdbrowse.Text = "Browse"
        Me.cmdbrowse.UseVisualStyleBackColor = True
        '
        'Bar1
        '
        Me.Bar1.Location = New System.Drawing.Point(31, 65)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(562, 24)
        Me.Bar1.TabIndex = 6
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(712, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(195, 20)
        Me.TextBox1.TabIndex = 8
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(712, 48)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(195, 20)
        Me.TextBox2.TabIndex = 9
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(712, 93)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(195, 20)
        Me.TextBox3.TabIndex = 10
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(712, 137)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(195, 20)
        Me.TextBox4.TabIndex = 11
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(712, 183)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(195, 20)
        Me.TextBox5.TabIndex = 12
        '
        'PcnameTextBox
        '
        Me.PcnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcname", True))
        Me.PcnameTextBox.Location = New System.Drawing.Point(807, 209)
        Me.PcnameTextBox.Name = "PcnameTextBox"
        Me.PcnameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcnameTextBox.TabIndex = 14
        '
        'PcdomainTextBox
        '
        Me.PcdomainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcdomain", True))
        Me.PcdomainTextBox.Location = New System.Drawing.Point(807, 235)
        Me.PcdomainTextBox.Name = "PcdomainTextBox"
        Me.PcdomainTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcdomainTextBox.TabIndex = 16
        '
        'PcsitenameTextBox
        '
        Me.PcsitenameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcsitename", True))
        Me.PcsitenameTextBox.Location = New System.Drawing.Point(807, 261)
        Me.PcsitenameTextBox.Name = "PcsitenameTextBox"
        Me.PcsitenameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcsitenameTextBox.TabIndex = 18
        '
        'PcroleTextBox
        '
        Me.PcroleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcrole", True))
        Me.PcroleTextBox.Location = New System.Drawing.Point(807, 287)
        Me.PcroleTextBox.Name = "PcroleTextBox"
        Me.PcroleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcroleTextBox.TabIndex = 20
        '
        'PcdescriptionTextBox
        '
        Me.PcdescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcdescription", True))
        Me.PcdescriptionTextBox.Location = New System.Drawing.Point(807, 313)
        Me.PcdescriptionTextBox.Name = "PcdescriptionTextBox"
        Me.PcdescriptionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcdescriptionTextBox.TabIndex = 22
        '
        'PcosTextBox
        '
        Me.PcosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcos", True))
        Me.PcosTextBox.Location = New System.Drawing.Point(807, 339)
        Me.PcosTextBox.Name = "PcosTextBox"
        Me.PcosTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcosTextBox.TabIndex = 24
        '
        'PcManufacturerTextBox
        '
        Me.PcManufacturerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcManufacturer", True))
        Me.PcManufacturerTextBox.Location = New System.Drawing.Point(807, 365)
        Me.PcManufacturerTextBox.Name = "PcManufacturerTextBox"
        Me.PcManufacturerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcManufacturerTextBox.TabIndex = 26
        '
        'PcmakeTextBox
        '
        Me.PcmakeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcmake", True))
        Me.PcmakeTextBox.Location = New System.Drawing.Point(807, 391)
        Me.PcmakeTextBox.Name = "PcmakeTextBox"
        Me.PcmakeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcmakeTextBox.TabIndex = 28
        '
        'PcserialTextBox
        '
        Me.PcserialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcserial", True))
        Me.PcserialTextBox.Location = New System.Drawing.Point(807, 417)
        Me.PcserialTextBox.Name = "PcserialTextBox"
        Me.PcserialTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcserialTextBox.TabIndex = 30
        '
        'PcassettagTextBox
        '
        Me.PcassettagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcassettag", True))
        Me.PcassettagTextBox.Location = New System.Drawing.Point(807, 443)
        Me.PcassettagTextBox.Name = "PcassettagTextBox"
        Me.PcassettagTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcassettagTextBox.TabIndex = 32
        '
        'PcprocessorTextBox
        '
        Me.PcprocessorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcprocessor", True))
        Me.PcprocessorTextBox.Location = New System.Drawing.Point(807, 469)
        Me.PcprocessorTextBox.Name = "PcprocessorTextBox"
        Me.PcprocessorTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcprocessorTextBox.TabIndex = 34
        '
        'PcpromakeTextBox
        '
        Me.PcpromakeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcpromake", True))
        Me.PcpromakeTextBox.Location = New System.Drawing.Point(807, 495)
        Me.PcpromakeTextBox.Name = "PcpromakeTextBox"
        Me.PcpromakeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcpromakeTextBox.TabIndex = 36
        '
        'PcmemoryTextBox
        '
        Me.PcmemoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcmemory", True))
        Me.PcmemoryTextBox.Location = New System.Drawing.Point(807, 521)
        Me.PcmemoryTextBox.Name = "PcmemoryTextBox"
        Me.PcmemoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcmemoryTextBox.TabIndex = 38
        '
        'PcharddriveTextBox
        '
        Me.PcharddriveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcharddrive", True))
        Me.PcharddriveTextBox.Location = New System.Drawing.Point(807, 547)
        Me.PcharddriveTextBox.Name = "PcharddriveTextBox"
        Me.PcharddriveTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcharddriveTextBox.TabIndex = 40
        '
        'PcdisplayTextBox
        '
        Me.PcdisplayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcdisplay", True))
        Me.PcdisplayTextBox.Location = New System.Drawing.Point(807, 573)
        Me.PcdisplayTextBox.Name = "PcdisplayTextBox"
        Me.PcdisplayTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcdisplayTextBox.TabIndex = 42
        '
        'PcbiosTextBox
        '
        Me.PcbiosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcbios", True))
        Me.PcbiosTextBox.Location = New System.Drawing.Point(807, 599)
        Me.PcbiosTextBox.Name = "PcbiosTextBox"
        Me.PcbiosTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcbiosTextBox.TabIndex = 44
        '
        'PcusernameTextBox
        '
        Me.PcusernameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcusername", True))
        Me.PcusernameTextBox.Location = New System.Drawing.Point(807, 625)
        Me.PcusernameTextBox.Name = "PcusernameTextBox"
        Me.PcusernameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcusernameTextBox.TabIndex = 46
        '
        'cmdclose
        '
        Me.cmdclose.Location = New System.Drawing.Point(317, 104)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(115, 24)
        Me.cmdclose.TabIndex = 47
        Me.cmdclose.Text = "Close"
        Me.cmdclose.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(486, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Added:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(533, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(474, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Updated:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(533, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "0"
        '
        'frmimporter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(612, 143)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(PcusernameLabel)
        Me.Controls.Add(Me.PcusernameTextBox)
        Me.Controls.Add(PcbiosLabel)
        Me.Controls.Add(Me.PcbiosTextBox)
        Me.Controls.Add(PcdisplayLabel)
        Me.Controls.Add(Me.PcdisplayTextBox)
        Me.Controls.Add(PcharddriveLabel)
        Me.Controls.Add(Me.PcharddriveTextBox)
        Me.Controls.Add(PcmemoryLabel)
        Me.Controls.Add(Me.PcmemoryTextBox)
        Me.Controls.Add(PcpromakeLabel)
        Me.Controls.Add(Me.PcpromakeTextBox)
        Me.Controls.Add(PcprocessorLabel)
        Me.Controls.Add(Me.PcprocessorTextBox)
        Me.Controls.Add(PcassettagLabel)
        Me.Controls.Add(Me.PcassettagTextBox)
        Me.Controls.Add(PcserialLabel)
        Me.Controls.Add(Me.PcserialTextBox)
        Me.Controls.Add(PcmakeLabel)
        Me.Controls.Add(Me.PcmakeTextBox)
        Me.Controls.Add(PcManufacturerLabel)
        Me.Controls.Add(Me.PcManufacturerTextBox)
        Me.Controls.Add(PcosLabel)
        Me.Controls.Add(Me.PcosTextBox)
        Me.Controls.Add(PcdescriptionLabel)
        Me.Controls.Add(Me.PcdescriptionTextBox)
        Me.Controls.Add(PcroleLabel)
        Me.Controls.Add(Me.PcroleTextBox)
        Me.Controls.Add(PcsitenameLabel)
        Me.Controls.Add(Me.PcsitenameTextBox)
        Me.Controls.Add(PcdomainLabel)
        Me.Controls.Add(Me.PcdomainTextBox)
        Me.Controls.Add(PcnameLabel)
        Me.Controls.Add(Me.PcnameTextBox)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.cmdbrowse)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtcsv)
        Me.Controls.Add(Me.cmdimport)
        Me.Controls.Add(Me.PcinventoryDataGridView)
        Me.Controls.Add(Me.nav1)
        Me.Name = "frmimporter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmimporter"
        CType(Me.nav1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.nav1.ResumeLayout(False)
        Me.nav1.PerformLayout()
        CType(Me.PcinventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TechnodataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcinventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dbconnect1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents nav1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TechnodataDataSet As draletix.technodataDataSet
    Friend WithEvents PcinventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PcinventoryTableAdapter As draletix.technodataDataSetTableAdapters.pcinventoryTableAdapter
    Friend WithEvents PcinventoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdimport As System.Windows.Forms.Button
    Friend WithEvents txtcsv As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdbrowse As System.Windows.Forms.Button
    Friend WithEvents dia1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Bar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents PcnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcdomainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcsitenameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcroleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcdescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcManufacturerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcmakeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcserialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcassettagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcprocessorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcpromakeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcmemoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcharddriveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcdisplayTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcbiosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcusernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
