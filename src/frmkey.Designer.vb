<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmkey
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtkey = New System.Windows.Forms.TextBox
        Me.cmdkey = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtauditkey = New System.Windows.Forms.TextBox
        Me.keyConnection = New System.Data.OleDb.OleDbConnection
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TechnodataDataSet = New draletix.technodataDataSet
        Me.SettingsTableAdapter = New draletix.technodataDataSetTableAdapters.settingsTableAdapter
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechnodataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Registered Key:"
        '
        'txtkey
        '
        Me.txtkey.Location = New System.Drawing.Point(96, 11)
        Me.txtkey.Name = "txtkey"
        Me.txtkey.Size = New System.Drawing.Size(240, 20)
        Me.txtkey.TabIndex = 1
        '
        'cmdkey
        '
        Me.cmdkey.Location = New System.Drawing.Point(344, 11)
        Me.cmdkey.Name = "cmdkey"
        Me.cmdkey.Size = New System.Drawing.Size(90, 21)
        Me.cmdkey.TabIndex = 2
        Me.cmdkey.Text = "Save / Close"
        Me.cmdkey.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Audits Key:"
        '
        'txtauditkey
        '
        Me.txtauditkey.Location = New System.Drawing.Point(96, 52)
        Me.txtauditkey.Name = "txtauditkey"
        Me.txtauditkey.Size = New System.Drawing.Size(238, 20)
        Me.txtauditkey.TabIndex = 4
        '
        'SettingsBindingSource
        '
        Me.SettingsBindingSource.DataMember = "settings"
        Me.SettingsBindingSource.DataSource = Me.TechnodataDataSet
        '
        'TechnodataDataSet
        '
        Me.TechnodataDataSet.DataSetName = "technodataDataSet"
        Me.TechnodataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SettingsTableAdapter
        '
        Me.SettingsTableAdapter.ClearBeforeFill = True
        '
        'frmkey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(447, 86)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtauditkey)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdkey)
        Me.Controls.Add(Me.txtkey)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmkey"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Upgrade Key Codes"
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TechnodataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtkey As System.Windows.Forms.TextBox
    Friend WithEvents cmdkey As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtauditkey As System.Windows.Forms.TextBox
    Friend WithEvents TechnodataDataSet As draletix.technodataDataSet
    Friend WithEvents SettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SettingsTableAdapter As draletix.technodataDataSetTableAdapters.settingsTableAdapter
    Friend WithEvents keyConnection As System.Data.OleDb.OleDbConnection

End Class
