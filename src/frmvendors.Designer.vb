<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmvendors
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtname = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtcontact = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtaddress = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtcity = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtstate = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtzip = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtphone = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtcell = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtfax = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtsite = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtsiteuser = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtsitepass = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtproduct = New System.Windows.Forms.TextBox
        Me.cmdadd = New System.Windows.Forms.Button
        Me.cmdsave = New System.Windows.Forms.Button
        Me.cmdclose = New System.Windows.Forms.Button
        Me.VendorsDataGridView = New System.Windows.Forms.DataGridView
        CType(Me.VendorsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name:"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(100, 15)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(250, 20)
        Me.txtname.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Contact:"
        '
        'txtcontact
        '
        Me.txtcontact.Location = New System.Drawing.Point(100, 41)
        Me.txtcontact.Name = "txtcontact"
        Me.txtcontact.Size = New System.Drawing.Size(250, 20)
        Me.txtcontact.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Address:"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(100, 67)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(250, 20)
        Me.txtaddress.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "City:"
        '
        'txtcity
        '
        Me.txtcity.Location = New System.Drawing.Point(100, 93)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(250, 20)
        Me.txtcity.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "State:"
        '
        'txtstate
        '
        Me.txtstate.Location = New System.Drawing.Point(100, 119)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(250, 20)
        Me.txtstate.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Zip:"
        '
        'txtzip
        '
        Me.txtzip.Location = New System.Drawing.Point(100, 145)
        Me.txtzip.Name = "txtzip"
        Me.txtzip.Size = New System.Drawing.Size(250, 20)
        Me.txtzip.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Phone:"
        '
        'txtphone
        '
        Me.txtphone.Location = New System.Drawing.Point(100, 171)
        Me.txtphone.Name = "txtphone"
        Me.txtphone.Size = New System.Drawing.Size(250, 20)
        Me.txtphone.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Cell:"
        '
        'txtcell
        '
        Me.txtcell.Location = New System.Drawing.Point(100, 197)
        Me.txtcell.Name = "txtcell"
        Me.txtcell.Size = New System.Drawing.Size(250, 20)
        Me.txtcell.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 226)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Fax:"
        '
        'txtfax
        '
        Me.txtfax.Location = New System.Drawing.Point(100, 223)
        Me.txtfax.Name = "txtfax"
        Me.txtfax.Size = New System.Drawing.Size(250, 20)
        Me.txtfax.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 252)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Web Site:"
        '
        'txtsite
        '
        Me.txtsite.Location = New System.Drawing.Point(100, 249)
        Me.txtsite.Name = "txtsite"
        Me.txtsite.Size = New System.Drawing.Size(250, 20)
        Me.txtsite.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 278)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Site User:"
        '
        'txtsiteuser
        '
        Me.txtsiteuser.Location = New System.Drawing.Point(100, 275)
        Me.txtsiteuser.Name = "txtsiteuser"
        Me.txtsiteuser.Size = New System.Drawing.Size(250, 20)
        Me.txtsiteuser.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 304)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Site Password:"
        '
        'txtsitepass
        '
        Me.txtsitepass.Location = New System.Drawing.Point(100, 301)
        Me.txtsitepass.Name = "txtsitepass"
        Me.txtsitepass.Size = New System.Drawing.Size(250, 20)
        Me.txtsitepass.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 330)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Product:"
        '
        'txtproduct
        '
        Me.txtproduct.Location = New System.Drawing.Point(100, 327)
        Me.txtproduct.Name = "txtproduct"
        Me.txtproduct.Size = New System.Drawing.Size(250, 20)
        Me.txtproduct.TabIndex = 25
        '
        'cmdadd
        '
        Me.cmdadd.Location = New System.Drawing.Point(100, 361)
        Me.cmdadd.Name = "cmdadd"
        Me.cmdadd.Size = New System.Drawing.Size(80, 26)
        Me.cmdadd.TabIndex = 26
        Me.cmdadd.Text = "Add New"
        Me.cmdadd.UseVisualStyleBackColor = True
        '
        'cmdsave
        '
        Me.cmdsave.Location = New System.Drawing.Point(185, 361)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.Size = New System.Drawing.Size(80, 26)
        Me.cmdsave.TabIndex = 27
        Me.cmdsave.Text = "Save"
        Me.cmdsave.UseVisualStyleBackColor = True
        '
        'cmdclose
        '
        Me.cmdclose.Location = New System.Drawing.Point(270, 361)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(80, 26)
        Me.cmdclose.TabIndex = 28
        Me.cmdclose.Text = "Close"
        Me.cmdclose.UseVisualStyleBackColor = True
        '
        'VendorsDataGridView
        '
        Me.VendorsDataGridView.Location = New System.Drawing.Point(370, 15)
        Me.VendorsDataGridView.Name = "VendorsDataGridView"
        Me.VendorsDataGridView.Size = New System.Drawing.Size(500, 372)
        Me.VendorsDataGridView.TabIndex = 29
        '
        'frmvendors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(884, 402)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtcontact)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtzip)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtphone)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtcell)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtfax)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtsite)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtsiteuser)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtsitepass)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtproduct)
        Me.Controls.Add(Me.cmdadd)
        Me.Controls.Add(Me.cmdsave)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.VendorsDataGridView)
        Me.Name = "frmvendors"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vendors and Support"
        CType(Me.VendorsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtcontact As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtcity As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtstate As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtzip As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtphone As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtcell As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtfax As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtsite As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtsiteuser As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtsitepass As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtproduct As System.Windows.Forms.TextBox
    Friend WithEvents cmdadd As System.Windows.Forms.Button
    Friend WithEvents cmdsave As System.Windows.Forms.Button
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents VendorsDataGridView As System.Windows.Forms.DataGridView
End Class
