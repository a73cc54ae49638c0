<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmpcs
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
        Dim IDLabel As System.Windows.Forms.Label
        Dim PcnameLabel As System.Windows.Forms.Label
        Dim PcdomainLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmpcs))
        Me.PcinventoryBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.PcinventoryBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PcinventoryDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DbConnect1 = New System.Data.OleDb.OleDbConnection
        Me.cmdfilter = New System.Windows.Forms.Button
        Me.txtmemory = New System.Windows.Forms.TextBox
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.PcnameTextBox = New System.Windows.Forms.TextBox
        Me.PcdomainTextBox = New System.Windows.Forms.TextBox
        Me.cmdunfilter = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Combo1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtname = New System.Windows.Forms.TextBox
        Me.cmdfilter2 = New System.Windows.Forms.Button
        Me.cmdclose = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdfilter3 = New System.Windows.Forms.Button
        Me.txtdomain = New System.Windows.Forms.ComboBox
        Me.DbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtsite = New System.Windows.Forms.ComboBox
        Me.DbConnection2 = New System.Data.OleDb.OleDbConnection
        Me.cmdsite = New System.Windows.Forms.Button
        Me.rclick = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Help1 = New System.Windows.Forms.HelpProvider
        Me.PcinventoryTableAdapter = New draletix.technodataDataSetTableAdapters.pcinventoryTableAdapter
        IDLabel = New System.Windows.Forms.Label
        PcnameLabel = New System.Windows.Forms.Label
        PcdomainLabel = New System.Windows.Forms.Label
        CType(Me.PcinventoryBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcinventoryBindingNavigator.SuspendLayout()
        CType(Me.PcinventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechnodataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcinventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rclick.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(320, 603)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 4
        IDLabel.Text = "ID:"
        '
        'PcnameLabel
        '
        PcnameLabel.AutoSize = True
        PcnameLabel.Location = New System.Drawing.Point(468, 606)
        PcnameLabel.Name = "PcnameLabel"
        PcnameLabel.Size = New System.Drawing.Size(48, 13)
        PcnameLabel.TabIndex = 6
        PcnameLabel.Text = "pcname:"
        '
        'PcdomainLabel
        '
        PcdomainLabel.AutoSize = True
        PcdomainLabel.Location = New System.Drawing.Point(645, 609)
        PcdomainLabel.Name = "PcdomainLabel"
        PcdomainLabel.Size = New System.Drawing.Size(56, 13)
        PcdomainLabel.TabIndex = 8
        PcdomainLabel.Text = "pcdomain:"
        '
        'PcinventoryBindingNavigator
        '
        Me.PcinventoryBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PcinventoryBindingNavigator.BindingSource = Me.PcinventoryBindingSource
        Me.PcinventoryBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PcinventoryBindingNavigator.DeleteItem = Nothing
        Me.PcinventoryBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PcinventoryBindingNavigatorSaveItem, Me.PrintToolStripButton})
        Me.PcinventoryBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PcinventoryBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PcinventoryBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PcinventoryBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PcinventoryBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PcinventoryBindingNavigator.Name = "PcinventoryBindingNavigator"
        Me.PcinventoryBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PcinventoryBindingNavigator.Size = New System.Drawing.Size(974, 25)
        Me.PcinventoryBindingNavigator.TabIndex = 0
        Me.PcinventoryBindingNavigator.Text = "BindingNavigator1"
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
        'PcinventoryBindingNavigatorSaveItem
        '
        Me.PcinventoryBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PcinventoryBindingNavigatorSaveItem.Image = CType(resources.GetObject("PcinventoryBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PcinventoryBindingNavigatorSaveItem.Name = "PcinventoryBindingNavigatorSaveItem"
        Me.PcinventoryBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PcinventoryBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "&Print"
        '
        'PcinventoryDataGridView
        '
        Me.PcinventoryDataGridView.AutoGenerateColumns = False
        Me.PcinventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.PcinventoryDataGridView.DataSource = Me.PcinventoryBindingSource
        Me.PcinventoryDataGridView.Location = New System.Drawing.Point(12, 47)
        Me.PcinventoryDataGridView.Name = "PcinventoryDataGridView"
        Me.PcinventoryDataGridView.Size = New System.Drawing.Size(942, 389)
        Me.PcinventoryDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "pcname"
        Me.DataGridViewTextBoxColumn2.HeaderText = "PC Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "pcdomain"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Domain"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "pcManufacturer"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "pcmake"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Make"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "pcos"
        Me.DataGridViewTextBoxColumn7.HeaderText = "OS"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "pcmemory"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "pcprocessor"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Processor"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "pcharddrive"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Hard Drive"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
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
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "pcpromake"
        Me.DataGridViewTextBoxColumn13.HeaderText = "pcpromake"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "pcusername"
        Me.DataGridViewTextBoxColumn18.HeaderText = "pcusername"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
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
        'cmdfilter
        '
        Me.cmdfilter.Location = New System.Drawing.Point(303, 442)
        Me.cmdfilter.Name = "cmdfilter"
        Me.cmdfilter.Size = New System.Drawing.Size(42, 20)
        Me.cmdfilter.TabIndex = 2
        Me.cmdfilter.Text = "Filter"
        Me.cmdfilter.UseVisualStyleBackColor = True
        '
        'txtmemory
        '
        Me.txtmemory.Location = New System.Drawing.Point(192, 444)
        Me.txtmemory.Name = "txtmemory"
        Me.txtmemory.Size = New System.Drawing.Size(105, 20)
        Me.txtmemory.TabIndex = 3
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(347, 600)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 5
        '
        'PcnameTextBox
        '
        Me.PcnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcname", True))
        Me.PcnameTextBox.Location = New System.Drawing.Point(522, 603)
        Me.PcnameTextBox.Name = "PcnameTextBox"
        Me.PcnameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcnameTextBox.TabIndex = 7
        '
        'PcdomainTextBox
        '
        Me.PcdomainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PcinventoryBindingSource, "pcdomain", True))
        Me.PcdomainTextBox.Location = New System.Drawing.Point(707, 606)
        Me.PcdomainTextBox.Name = "PcdomainTextBox"
        Me.PcdomainTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PcdomainTextBox.TabIndex = 9
        '
        'cmdunfilter
        '
        Me.cmdunfilter.Location = New System.Drawing.Point(625, 442)
        Me.cmdunfilter.Name = "cmdunfilter"
        Me.cmdunfilter.Size = New System.Drawing.Size(148, 20)
        Me.cmdunfilter.TabIndex = 10
        Me.cmdunfilter.Text = "Un-Filter"
        Me.cmdunfilter.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 576)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "List Total"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(87, 576)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 16)
        Me.Label2.TabIndex = 12
        Me.Label2.Visible = False
        '
        'Combo1
        '
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(831, 542)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(131, 21)
        Me.Combo1.TabIndex = 13
        Me.Combo1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(100, 449)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Memory Amount:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(131, 480)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "PC Name:"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(192, 477)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(107, 20)
        Me.txtname.TabIndex = 16
        '
        'cmdfilter2
        '
        Me.cmdfilter2.Location = New System.Drawing.Point(303, 477)
        Me.cmdfilter2.Name = "cmdfilter2"
        Me.cmdfilter2.Size = New System.Drawing.Size(42, 20)
        Me.cmdfilter2.TabIndex = 17
        Me.cmdfilter2.Text = "Filter"
        Me.cmdfilter2.UseVisualStyleBackColor = True
        '
        'cmdclose
        '
        Me.cmdclose.Location = New System.Drawing.Point(630, 477)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(142, 20)
        Me.cmdclose.TabIndex = 18
        Me.cmdclose.Text = "Close"
        Me.cmdclose.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(824, 569)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(138, 20)
        Me.TextBox1.TabIndex = 20
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(368, 446)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Domain:"
        '
        'cmdfilter3
        '
        Me.cmdfilter3.Location = New System.Drawing.Point(531, 442)
        Me.cmdfilter3.Name = "cmdfilter3"
        Me.cmdfilter3.Size = New System.Drawing.Size(50, 20)
        Me.cmdfilter3.TabIndex = 23
        Me.cmdfilter3.Text = "Filter"
        Me.cmdfilter3.UseVisualStyleBackColor = True
        '
        'txtdomain
        '
        Me.txtdomain.FormattingEnabled = True
        Me.txtdomain.Location = New System.Drawing.Point(418, 444)
        Me.txtdomain.Name = "txtdomain"
        Me.txtdomain.Size = New System.Drawing.Size(107, 21)
        Me.txtdomain.TabIndex = 24
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(386, 481)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Site:"
        '
        'txtsite
        '
        Me.txtsite.FormattingEnabled = True
        Me.txtsite.Location = New System.Drawing.Point(420, 477)
        Me.txtsite.Name = "txtsite"
        Me.txtsite.Size = New System.Drawing.Size(104, 21)
        Me.txtsite.TabIndex = 26
        '
        'cmdsite
        '
        Me.cmdsite.Location = New System.Drawing.Point(530, 477)
        Me.cmdsite.Name = "cmdsite"
        Me.cmdsite.Size = New System.Drawing.Size(51, 19)
        Me.cmdsite.TabIndex = 27
        Me.cmdsite.Text = "Filter"
        Me.cmdsite.UseVisualStyleBackColor = True
        '
        'rclick
        '
        Me.rclick.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.rclick.Name = "rclick"
        Me.rclick.Size = New System.Drawing.Size(126, 48)
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete PC"
        '
        'Help1
        '
        Me.Help1.HelpNamespace = "D:\VbPrograms\draletix\draletix\draletixhelp.chm"
        '
        'PcinventoryTableAdapter
        '
        Me.PcinventoryTableAdapter.ClearBeforeFill = True
        '
        'frmpcs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(974, 513)
        Me.Controls.Add(Me.cmdsite)
        Me.Controls.Add(Me.txtsite)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtdomain)
        Me.Controls.Add(Me.cmdfilter3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.cmdfilter2)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Combo1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdunfilter)
        Me.Controls.Add(PcdomainLabel)
        Me.Controls.Add(Me.PcdomainTextBox)
        Me.Controls.Add(PcnameLabel)
        Me.Controls.Add(Me.PcnameTextBox)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.txtmemory)
        Me.Controls.Add(Me.cmdfilter)
        Me.Controls.Add(Me.PcinventoryBindingNavigator)
        Me.Controls.Add(Me.PcinventoryDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Help1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.Help1.SetHelpString(Me, "")
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmpcs"
        Me.Help1.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmpcs"
        CType(Me.PcinventoryBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcinventoryBindingNavigator.ResumeLayout(False)
        Me.PcinventoryBindingNavigator.PerformLayout()
        CType(Me.PcinventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TechnodataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcinventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rclick.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TechnodataDataSet As draletix.technodataDataSet
    Friend WithEvents PcinventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PcinventoryTableAdapter As draletix.technodataDataSetTableAdapters.pcinventoryTableAdapter
    Friend WithEvents PcinventoryBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents PcinventoryBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PcinventoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DbConnect1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdfilter As System.Windows.Forms.Button
    Friend WithEvents txtmemory As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PcdomainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmdunfilter As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Combo1 As System.Windows.Forms.ComboBox
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents cmdfilter2 As System.Windows.Forms.Button
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdfilter3 As System.Windows.Forms.Button
    Friend WithEvents txtdomain As System.Windows.Forms.ComboBox
    Friend WithEvents DbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtsite As System.Windows.Forms.ComboBox
    Friend WithEvents DbConnection2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents cmdsite As System.Windows.Forms.Button
    Friend WithEvents rclick As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Help1 As System.Windows.Forms.HelpProvider
End Class
