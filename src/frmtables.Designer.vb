<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmtables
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
        Me.cmbtables = New System.Windows.Forms.ComboBox
        Me.TablesDataGridView = New System.Windows.Forms.DataGridView
        Me.cmdsave = New System.Windows.Forms.Button
        Me.cmdclose = New System.Windows.Forms.Button
        CType(Me.TablesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbtables
        '
        Me.cmbtables.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtables.FormattingEnabled = True
        Me.cmbtables.Location = New System.Drawing.Point(12, 12)
        Me.cmbtables.Name = "cmbtables"
        Me.cmbtables.Size = New System.Drawing.Size(250, 21)
        Me.cmbtables.TabIndex = 0
        '
        'TablesDataGridView
        '
        Me.TablesDataGridView.Location = New System.Drawing.Point(12, 42)
        Me.TablesDataGridView.Name = "TablesDataGridView"
        Me.TablesDataGridView.Size = New System.Drawing.Size(760, 380)
        Me.TablesDataGridView.TabIndex = 1
        '
        'cmdsave
        '
        Me.cmdsave.Location = New System.Drawing.Point(586, 432)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.Size = New System.Drawing.Size(90, 26)
        Me.cmdsave.TabIndex = 2
        Me.cmdsave.Text = "Save"
        Me.cmdsave.UseVisualStyleBackColor = True
        '
        'cmdclose
        '
        Me.cmdclose.Location = New System.Drawing.Point(682, 432)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(90, 26)
        Me.cmdclose.TabIndex = 3
        Me.cmdclose.Text = "Close"
        Me.cmdclose.UseVisualStyleBackColor = True
        '
        'frmtables
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(784, 470)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.cmdsave)
        Me.Controls.Add(Me.TablesDataGridView)
        Me.Controls.Add(Me.cmbtables)
        Me.Name = "frmtables"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Data Tables"
        CType(Me.TablesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbtables As System.Windows.Forms.ComboBox
    Friend WithEvents TablesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents cmdsave As System.Windows.Forms.Button
    Friend WithEvents cmdclose As System.Windows.Forms.Button
End Class
