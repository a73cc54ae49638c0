<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmdrivers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmdrivers))
        Me.DbConnect2 = New System.Data.OleDb.OleDbConnection()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.makeconnection = New System.Data.OleDb.OleDbConnection()
        Me.datacombo1 = New System.Windows.Forms.ComboBox()
        Me.datacombo2 = New System.Windows.Forms.ComboBox()
        Me.driverconnection = New System.Data.OleDb.OleDbConnection()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdclose = New System.Windows.Forms.Button()
        Me.cmdbrowse = New System.Windows.Forms.Button()
        Me.cmdadd = New System.Windows.Forms.Button()
        Me.txtlocation = New System.Windows.Forms.TextBox()
        Me.Combohardware = New System.Windows.Forms.ComboBox()
        Me.txtmodel = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdaddnew = New System.Windows.Forms.Button()
        Me.file1 = New System.Windows.Forms.OpenFileDialog()
        Me.diafolder1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.rightclick1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyDriverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAllDriversToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.cmdhide = New System.Windows.Forms.Button()
        Me.TechnodataDataSet = New draletix.technodataDataSet()
        Me.PcdriversBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PcdriversTableAdapter = New draletix.technodataDataSetTableAdapters.pcdriversTableAdapter()
        Me.PcdriversBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PcdriversBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pcbox = New System.Windows.Forms.CheckBox()
        Me.perbox = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.rightclick1.SuspendLayout()
        CType(Me.TechnodataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcdriversBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcdriversBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcdriversBindingNavigator.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(72, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Locate the manufacturer:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(105, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Locate the model:"
        '
        'datacombo1
        '
        Me.datacombo1.FormattingEnabled = True
        Me.datacombo1.Location = New System.Drawing.Point(204, 43)
        Me.datacombo1.Name = "datacombo1"
        Me.datacombo1.Size = New System.Drawing.Size(246, 21)
        Me.datacombo1.TabIndex = 5
        '
        'datacombo2
        '
        Me.datacombo2.FormattingEnabled = True
        Me.datacombo2.Location = New System.Drawing.Point(203, 98)
        Me.datacombo2.Name = "datacombo2"
        Me.datacombo2.Size = New System.Drawing.Size(247, 21)
        Me.datacombo2.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdclose)
        Me.GroupBox1.Controls.Add(Me.cmdbrowse)
        Me.GroupBox1.Controls.Add(Me.cmdadd)
        Me.GroupBox1.Controls.Add(Me.txtlocation)
        Me.GroupBox1.Controls.Add(Me.Combohardware)
        Me.GroupBox1.Controls.Add(Me.txtmodel)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(571, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(302, 383)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Add Driver Location"
        '
        'cmdclose
        '
        Me.cmdclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclose.Location = New System.Drawing.Point(98, 310)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(108, 28)
        Me.cmdclose.TabIndex = 8
        Me.cmdclose.Text = "Close"
        Me.cmdclose.UseVisualStyleBackColor = True
        '
        'cmdbrowse
        '
        Me.cmdbrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdbrowse.Location = New System.Drawing.Point(107, 211)
        Me.cmdbrowse.Name = "cmdbrowse"
        Me.cmdbrowse.Size = New System.Drawing.Size(93, 25)
        Me.cmdbrowse.TabIndex = 7
        Me.cmdbrowse.Text = "Browse"
        Me.cmdbrowse.UseVisualStyleBackColor = True
        '
        'cmdadd
        '
        Me.cmdadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdadd.Location = New System.Drawing.Point(95, 272)
        Me.cmdadd.Name = "cmdadd"
        Me.cmdadd.Size = New System.Drawing.Size(112, 27)
        Me.cmdadd.TabIndex = 6
        Me.cmdadd.Text = "Add Driver"
        Me.cmdadd.UseVisualStyleBackColor = True
        '
        'txtlocation
        '
        Me.txtlocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlocation.Location = New System.Drawing.Point(17, 178)
        Me.txtlocation.Name = "txtlocation"
        Me.txtlocation.Size = New System.Drawing.Size(270, 20)
        Me.txtlocation.TabIndex = 5
        '
        'Combohardware
        '
        Me.Combohardware.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combohardware.FormattingEnabled = True
        Me.Combohardware.Location = New System.Drawing.Point(82, 113)
        Me.Combohardware.Name = "Combohardware"
        Me.Combohardware.Size = New System.Drawing.Size(200, 21)
        Me.Combohardware.TabIndex = 4
        '
        'txtmodel
        '
        Me.txtmodel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmodel.Location = New System.Drawing.Point(65, 55)
        Me.txtmodel.Name = "txtmodel"
        Me.txtmodel.Size = New System.Drawing.Size(218, 20)
        Me.txtmodel.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(92, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Location of Driver:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Hardware:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Model:"
        '
        'cmdaddnew
        '
        Me.cmdaddnew.Location = New System.Drawing.Point(160, 135)
        Me.cmdaddnew.Name = "cmdaddnew"
        Me.cmdaddnew.Size = New System.Drawing.Size(118, 24)
        Me.cmdaddnew.TabIndex = 9
        Me.cmdaddnew.Text = "Add New Driver"
        Me.cmdaddnew.UseVisualStyleBackColor = True
        '
        'file1
        '
        Me.file1.FileName = "OpenFileDialog1"
        '
        'rightclick1
        '
        Me.rightclick1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyDriverToolStripMenuItem, Me.CopyAllDriversToolStripMenuItem})
        Me.rightclick1.Name = "rightclick1"
        Me.rightclick1.Size = New System.Drawing.Size(159, 48)
        '
        'CopyDriverToolStripMenuItem
        '
        Me.CopyDriverToolStripMenuItem.Name = "CopyDriverToolStripMenuItem"
        Me.CopyDriverToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.CopyDriverToolStripMenuItem.Text = "Copy Driver"
        '
        'CopyAllDriversToolStripMenuItem
        '
        Me.CopyAllDriversToolStripMenuItem.Name = "CopyAllDriversToolStripMenuItem"
        Me.CopyAllDriversToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.CopyAllDriversToolStripMenuItem.Text = "Copy All Drivers"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(149, 429)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(233, 20)
        Me.TextBox1.TabIndex = 12
        '
        'cmdhide
        '
        Me.cmdhide.Location = New System.Drawing.Point(294, 135)
        Me.cmdhide.Name = "cmdhide"
        Me.cmdhide.Size = New System.Drawing.Size(118, 24)
        Me.cmdhide.TabIndex = 13
        Me.cmdhide.Text = "Close"
        Me.cmdhide.UseVisualStyleBackColor = True
        '
        'TechnodataDataSet
        '
        Me.TechnodataDataSet.DataSetName = "technodataDataSet"
        Me.TechnodataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PcdriversBindingSource
        '
        Me.PcdriversBindingSource.DataMember = "pcdrivers"
        Me.PcdriversBindingSource.DataSource = Me.TechnodataDataSet
        '
        'PcdriversTableAdapter
        '
        Me.PcdriversTableAdapter.ClearBeforeFill = True
        '
        'PcdriversBindingNavigator
        '
        Me.PcdriversBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PcdriversBindingNavigator.BindingSource = Me.PcdriversBindingSource
        Me.PcdriversBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PcdriversBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PcdriversBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PcdriversBindingNavigatorSaveItem})
        Me.PcdriversBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PcdriversBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PcdriversBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PcdriversBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PcdriversBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PcdriversBindingNavigator.Name = "PcdriversBindingNavigator"
        Me.PcdriversBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PcdriversBindingNavigator.Size = New System.Drawing.Size(893, 25)
        Me.PcdriversBindingNavigator.TabIndex = 14
        Me.PcdriversBindingNavigator.Text = "BindingNavigator1"
        Me.PcdriversBindingNavigator.Visible = False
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
        'PcdriversBindingNavigatorSaveItem
        '
        Me.PcdriversBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PcdriversBindingNavigatorSaveItem.Image = CType(resources.GetObject("PcdriversBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PcdriversBindingNavigatorSaveItem.Name = "PcdriversBindingNavigatorSaveItem"
        Me.PcdriversBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PcdriversBindingNavigatorSaveItem.Text = "Save Data"
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView1.DataSource = Me.PcdriversBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(37, 176)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(474, 220)
        Me.DataGridView1.TabIndex = 14
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "drmodel"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "drhardware"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Hardware"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 130
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "drlocation"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'pcbox
        '
        Me.pcbox.AutoSize = True
        Me.pcbox.Location = New System.Drawing.Point(179, 12)
        Me.pcbox.Name = "pcbox"
        Me.pcbox.Size = New System.Drawing.Size(89, 17)
        Me.pcbox.TabIndex = 15
        Me.pcbox.Text = "PC Hardware"
        Me.pcbox.UseVisualStyleBackColor = True
        '
        'perbox
        '
        Me.perbox.AutoSize = True
        Me.perbox.Location = New System.Drawing.Point(307, 12)
        Me.perbox.Name = "perbox"
        Me.perbox.Size = New System.Drawing.Size(122, 17)
        Me.perbox.TabIndex = 16
        Me.perbox.Text = "Peripheral Hardware"
        Me.perbox.UseVisualStyleBackColor = True
        '
        'frmdrivers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(564, 417)
        Me.ControlBox = False
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.perbox)
        Me.Controls.Add(Me.cmdhide)
        Me.Controls.Add(Me.pcbox)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdaddnew)
        Me.Controls.Add(Me.datacombo2)
        Me.Controls.Add(Me.PcdriversBindingNavigator)
        Me.Controls.Add(Me.datacombo1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmdrivers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Locate and Add Drivers"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.rightclick1.ResumeLayout(False)
        CType(Me.TechnodataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcdriversBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcdriversBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcdriversBindingNavigator.ResumeLayout(False)
        Me.PcdriversBindingNavigator.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DbConnect2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents makeconnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents datacombo1 As System.Windows.Forms.ComboBox
    Friend WithEvents datacombo2 As System.Windows.Forms.ComboBox
    Friend WithEvents driverconnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdbrowse As System.Windows.Forms.Button
    Friend WithEvents cmdadd As System.Windows.Forms.Button
    Friend WithEvents txtlocation As System.Windows.Forms.TextBox
    Friend WithEvents Combohardware As System.Windows.Forms.ComboBox
    Friend WithEvents txtmodel As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents cmdaddnew As System.Windows.Forms.Button
    Friend WithEvents file1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents diafolder1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents rightclick1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyDriverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CopyAllDriversToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdhide As System.Windows.Forms.Button
    Friend WithEvents TechnodataDataSet As draletix.technodataDataSet
    Friend WithEvents PcdriversBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PcdriversTableAdapter As draletix.technodataDataSetTableAdapters.pcdriversTableAdapter
    Friend WithEvents PcdriversBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents PcdriversBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pcbox As System.Windows.Forms.CheckBox
    Friend WithEvents perbox As System.Windows.Forms.CheckBox
End Class
