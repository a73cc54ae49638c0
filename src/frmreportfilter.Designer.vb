<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmreportfilter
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
        Me.DbConnect3 = New System.Data.OleDb.OleDbConnection
        Me.cmdreport = New System.Windows.Forms.Button
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtdomain = New System.Windows.Forms.ComboBox
        Me.DbConnection1 = New System.Data.OleDb.OleDbConnection
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Report on Domain:"
        '
        'cmdreport
        '
        Me.cmdreport.Location = New System.Drawing.Point(154, 74)
        Me.cmdreport.Name = "cmdreport"
        Me.cmdreport.Size = New System.Drawing.Size(127, 28)
        Me.cmdreport.TabIndex = 3
        Me.cmdreport.Text = "Run Report"
        Me.cmdreport.UseVisualStyleBackColor = True
        '
        'txtdomain
        '
        Me.txtdomain.FormattingEnabled = True
        Me.txtdomain.Location = New System.Drawing.Point(154, 32)
        Me.txtdomain.Name = "txtdomain"
        Me.txtdomain.Size = New System.Drawing.Size(152, 21)
        Me.txtdomain.TabIndex = 4
        '
        'frmreportfilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(384, 127)
        Me.Controls.Add(Me.txtdomain)
        Me.Controls.Add(Me.cmdreport)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmreportfilter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Build a report from values"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DbConnect3 As System.Data.OleDb.OleDbConnection
    Friend WithEvents cmdreport As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents txtdomain As System.Windows.Forms.ComboBox
    Friend WithEvents DbConnection1 As System.Data.OleDb.OleDbConnection
End Class
