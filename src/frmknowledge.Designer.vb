<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmknowledge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmknowledge))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdprint = New System.Windows.Forms.Button
        Me.cmdemail = New System.Windows.Forms.Button
        Me.cmdadd = New System.Windows.Forms.Button
        Me.cmdview = New System.Windows.Forms.Button
        Me.cmdclose = New System.Windows.Forms.Button
        Me.cmdsave = New System.Windows.Forms.Button
        Me.txtmemo = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txttitle = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txttype = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtdate = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.DbConknow = New System.Data.OleDb.OleDbConnection
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdcloselist = New System.Windows.Forms.Button
        Me.KnowledgeDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KnowledgeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TechnodataDataSet = New draletix.technodataDataSet
        Me.KnowledgeTableAdapter = New draletix.technodataDataSetTableAdapters.knowledgeTableAdapter
        Me.KnowledgeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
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
        Me.KnowledgeBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.Print1 = New System.Drawing.Printing.PrintDocument
        Me.DbConnect3 = New System.Data.OleDb.OleDbConnection
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.KnowledgeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KnowledgeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechnodataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KnowledgeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KnowledgeBindingNavigator.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdprint)
        Me.GroupBox1.Controls.Add(Me.cmdemail)
        Me.GroupBox1.Controls.Add(Me.cmdadd)
        Me.GroupBox1.Controls.Add(Me.cmdview)
        Me.GroupBox1.Controls.Add(Me.cmdclose)
        Me.GroupBox1.Controls.Add(Me.cmdsave)
        Me.GroupBox1.Controls.Add(Me.txtmemo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txttitle)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txttype)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtdate)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(690, 466)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Add and View"
        '
        'cmdprint
        '
        Me.cmdprint.Location = New System.Drawing.Point(106, 413)
        Me.cmdprint.Name = "cmdprint"
        Me.cmdprint.Size = New System.Drawing.Size(130, 26)
        Me.cmdprint.TabIndex = 15
        Me.cmdprint.Text = "Print Topic"
        Me.cmdprint.UseVisualStyleBackColor = True
        '
        'cmdemail
        '
        Me.cmdemail.Location = New System.Drawing.Point(17, 427)
        Me.cmdemail.Name = "cmdemail"
        Me.cmdemail.Size = New System.Drawing.Size(52, 26)
        Me.cmdemail.TabIndex = 14
        Me.cmdemail.Text = "E-Mail"
        Me.cmdemail.UseVisualStyleBackColor = True
        '
        'cmdadd
        '
        Me.cmdadd.Location = New System.Drawing.Point(238, 413)
        Me.cmdadd.Name = "cmdadd"
        Me.cmdadd.Size = New System.Drawing.Size(130, 26)
        Me.cmdadd.TabIndex = 13
        Me.cmdadd.Text = "Add New Topic"
        Me.cmdadd.UseVisualStyleBackColor = True
        '
        'cmdview
        '
        Me.cmdview.Location = New System.Drawing.Point(17, 395)
        Me.cmdview.Name = "cmdview"
        Me.cmdview.Size = New System.Drawing.Size(47, 26)
        Me.cmdview.TabIndex = 12
        Me.cmdview.Text = "View Knowledge Base"
        Me.cmdview.UseVisualStyleBackColor = True
        Me.cmdview.Visible = False
        '
        'cmdclose
        '
        Me.cmdclose.Location = New System.Drawing.Point(510, 413)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(130, 26)
        Me.cmdclose.TabIndex = 11
        Me.cmdclose.Text = "Close"
        Me.cmdclose.UseVisualStyleBackColor = True
        '
        'cmdsave
        '
        Me.cmdsave.Location = New System.Drawing.Point(374, 413)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.Size = New System.Drawing.Size(130, 26)
        Me.cmdsave.TabIndex = 10
        Me.cmdsave.Text = "Save"
        Me.cmdsave.UseVisualStyleBackColor = True
        '
        'txtmemo
        '
        Me.txtmemo.Location = New System.Drawing.Point(89, 148)
        Me.txtmemo.Multiline = True
        Me.txtmemo.Name = "txtmemo"
        Me.txtmemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmemo.Size = New System.Drawing.Size(565, 259)
        Me.txtmemo.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Description:"
        '
        'txttitle
        '
        Me.txttitle.Location = New System.Drawing.Point(97, 94)
        Me.txttitle.Name = "txttitle"
        Me.txttitle.Size = New System.Drawing.Size(558, 20)
        Me.txttitle.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(61, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Title:"
        '
        'txttype
        '
        Me.txttype.FormattingEnabled = True
        Me.txttype.Location = New System.Drawing.Point(441, 34)
        Me.txttype.Name = "txttype"
        Me.txttype.Size = New System.Drawing.Size(199, 21)
        Me.txttype.TabIndex = 5
        Me.txttype.Text = "How To"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(334, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Type of knowledge:"
        '
        'txtdate
        '
        Me.txtdate.Location = New System.Drawing.Point(106, 34)
        Me.txtdate.Name = "txtdate"
        Me.txtdate.Size = New System.Drawing.Size(193, 20)
        Me.txtdate.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date Entered:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdcloselist)
        Me.GroupBox2.Controls.Add(Me.KnowledgeDataGridView)
        Me.GroupBox2.Location = New System.Drawing.Point(720, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(398, 465)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Knowledge Base Listings"
        '
        'cmdcloselist
        '
        Me.cmdcloselist.Location = New System.Drawing.Point(153, 427)
        Me.cmdcloselist.Name = "cmdcloselist"
        Me.cmdcloselist.Size = New System.Drawing.Size(94, 32)
        Me.cmdcloselist.TabIndex = 1
        Me.cmdcloselist.Text = "Close Listing"
        Me.cmdcloselist.UseVisualStyleBackColor = True
        Me.cmdcloselist.Visible = False
        '
        'KnowledgeDataGridView
        '
        Me.KnowledgeDataGridView.AutoGenerateColumns = False
        Me.KnowledgeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5})
        Me.KnowledgeDataGridView.DataSource = Me.KnowledgeBindingSource
        Me.KnowledgeDataGridView.Location = New System.Drawing.Point(15, 19)
        Me.KnowledgeDataGridView.Name = "KnowledgeDataGridView"
        Me.KnowledgeDataGridView.Size = New System.Drawing.Size(365, 440)
        Me.KnowledgeDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "knowtitle"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 320
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "knownum"
        Me.DataGridViewTextBoxColumn1.HeaderText = "knownum"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "knowdate"
        Me.DataGridViewTextBoxColumn2.HeaderText = "knowdate"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "knowtype"
        Me.DataGridViewTextBoxColumn3.HeaderText = "knowtype"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "knowdescription"
        Me.DataGridViewTextBoxColumn5.HeaderText = "knowdescription"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'KnowledgeBindingSource
        '
        Me.KnowledgeBindingSource.DataMember = "knowledge"
        Me.KnowledgeBindingSource.DataSource = Me.TechnodataDataSet
        '
        'TechnodataDataSet
        '
        Me.TechnodataDataSet.DataSetName = "technodataDataSet"
        Me.TechnodataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KnowledgeTableAdapter
        '
        Me.KnowledgeTableAdapter.ClearBeforeFill = True
        '
        'KnowledgeBindingNavigator
        '
        Me.KnowledgeBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.KnowledgeBindingNavigator.BindingSource = Me.KnowledgeBindingSource
        Me.KnowledgeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.KnowledgeBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.KnowledgeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.KnowledgeBindingNavigatorSaveItem})
        Me.KnowledgeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.KnowledgeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.KnowledgeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.KnowledgeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.KnowledgeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.KnowledgeBindingNavigator.Name = "KnowledgeBindingNavigator"
        Me.KnowledgeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.KnowledgeBindingNavigator.Size = New System.Drawing.Size(1128, 25)
        Me.KnowledgeBindingNavigator.TabIndex = 2
        Me.KnowledgeBindingNavigator.Text = "BindingNavigator1"
        Me.KnowledgeBindingNavigator.Visible = False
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
        'KnowledgeBindingNavigatorSaveItem
        '
        Me.KnowledgeBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.KnowledgeBindingNavigatorSaveItem.Image = CType(resources.GetObject("KnowledgeBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.KnowledgeBindingNavigatorSaveItem.Name = "KnowledgeBindingNavigatorSaveItem"
        Me.KnowledgeBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.KnowledgeBindingNavigatorSaveItem.Text = "Save Data"
        '
        'frmknowledge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(1125, 503)
        Me.Controls.Add(Me.KnowledgeBindingNavigator)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmknowledge"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Knowledge Base"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.KnowledgeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KnowledgeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TechnodataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KnowledgeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KnowledgeBindingNavigator.ResumeLayout(False)
        Me.KnowledgeBindingNavigator.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txttitle As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txttype As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DbConknow As System.Data.OleDb.OleDbConnection
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents cmdsave As System.Windows.Forms.Button
    Friend WithEvents txtmemo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdview As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TechnodataDataSet As draletix.technodataDataSet
    Friend WithEvents KnowledgeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KnowledgeTableAdapter As draletix.technodataDataSetTableAdapters.knowledgeTableAdapter
    Friend WithEvents KnowledgeBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents KnowledgeBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents KnowledgeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents cmdcloselist As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdadd As System.Windows.Forms.Button
    Friend WithEvents cmdemail As System.Windows.Forms.Button
    Friend WithEvents Print1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents cmdprint As System.Windows.Forms.Button
    Friend WithEvents DbConnect3 As System.Data.OleDb.OleDbConnection
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
End Class
