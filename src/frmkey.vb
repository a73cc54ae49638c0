' Registers a product key: on load the form fills its key and audit-key boxes from the first
' settings row of the Access database whose path is in frmmain.txtpath, and on submit it checks
' the key, stores the result in the current user's registry, writes both keys back to settings,
' then shows frmmain. Each handler opens its own Jet connection from that shared path.
Imports System.Data.OleDb
Public Class frmkey

    Private Sub cmdkey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdkey.Click

        If txtkey.Text = "V100507BDZ" Then
            MsgBox("Thank you for registering")
            Me.Hide()
        Else
            MsgBox("You entered a incorrect key")
            txtkey.Text = "3trial5"
            ' Close does not leave this handler, so the code below still runs and also writes this
            ' trial key to the database.
            Me.Close()
        End If
        ' Written after the check, so an incorrect key leaves the trial key in the registry.
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\draletix")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\draletix", "serialkey", txtkey.Text)

        Dim sSql As String
        ' With no WHERE clause, every settings row gets both values; OleDb binds the ?
        ' placeholders by position, so the two AddWithValue calls must stay in this order.
        sSql = "UPDATE settings SET setkey = ?, setaudit = ?;"
        Dim keyConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text)
        Dim keyCommand As New OleDbCommand(sSql, keyConnection)
        keyCommand.Parameters.AddWithValue("@setkey", txtkey.Text)
        keyCommand.Parameters.AddWithValue("@setaudit", txtauditkey.Text)

        Try
            keyConnection.Open()
            keyCommand.ExecuteNonQuery()
        Finally
            keyConnection.Close()
        End Try
        Me.Close()
        frmmain.Show()
    End Sub

    Private Sub SettingsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub frmkey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sSql As String
        sSql = "SELECT * FROM settings"

        Dim keyConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text)
        Dim keyCommand As New OleDbCommand(sSql, keyConnection)
        Dim keyReader As OleDbDataReader

        Try
            keyConnection.Open()

            keyReader = keyCommand.ExecuteReader()


            ' Only the first row is read; with no rows, both boxes keep whatever they already
            ' held.
            If keyReader.HasRows Then
                keyReader.Read()

                txtkey.Text = CStr(keyReader("setkey"))
                txtauditkey.Text = CStr(keyReader("setaudit"))

            End If
            keyReader.Close()

        Catch objError As Exception
        Finally
            keyConnection.Close()
        End Try
    End Sub
End Class
