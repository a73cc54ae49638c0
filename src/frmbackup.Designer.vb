<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmbackup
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
        Me.diafolder1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblfolder = New System.Windows.Forms.Label
        Me.cmdbrowse = New System.Windows.Forms.Button
        Me.cmdbackup = New System.Windows.Forms.Button
        Me.cmdclose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Backup to:"
        '
        'lblfolder
        '
        Me.lblfolder.AutoSize = True
        Me.lblfolder.Location = New System.Drawing.Point(80, 20)
        Me.lblfolder.Name = "lblfolder"
        Me.lblfolder.Size = New System.Drawing.Size(0, 13)
        Me.lblfolder.TabIndex = 1
        '
        'cmdbrowse
        '
        Me.cmdbrowse.Location = New System.Drawing.Point(449, 15)
        Me.cmdbrowse.Name = "cmdbrowse"
        Me.cmdbrowse.Size = New System.Drawing.Size(96, 22)
        Me.cmdbrowse.TabIndex = 2
        Me.cmdbrowse.Text = "Browse"
        Me.cmdbrowse.UseVisualStyleBackColor = True
        '
        'cmdbackup
        '
        Me.cmdbackup.Location = New System.Drawing.Point(194, 56)
        Me.cmdbackup.Name = "cmdbackup"
        Me.cmdbackup.Size = New System.Drawing.Size(87, 23)
        Me.cmdbackup.TabIndex = 3
        Me.cmdbackup.Text = "Backup"
        Me.cmdbackup.UseVisualStyleBackColor = True
        '
        'cmdclose
        '
        Me.cmdclose.Location = New System.Drawing.Point(294, 56)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(87, 23)
        Me.cmdclose.TabIndex = 4
        Me.cmdclose.Text = "Close"
        Me.cmdclose.UseVisualStyleBackColor = True
        '
        'frmbackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(561, 95)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.cmdbackup)
        Me.Controls.Add(Me.cmdbrowse)
        Me.Controls.Add(Me.lblfolder)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmbackup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backup Database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents diafolder1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblfolder As System.Windows.Forms.Label
    Friend WithEvents cmdbrowse As System.Windows.Forms.Button
    Friend WithEvents cmdbackup As System.Windows.Forms.Button
    Friend WithEvents cmdclose As System.Windows.Forms.Button
End Class
