Imports System.Data.OleDb
''' <summary>
''' Maintains the vendors table. The grid shows every vendor row read from the database file named
''' in frmmain.txtpath, and a click on a row copies its thirteen columns into the text boxes. Save
''' inserts the boxes' contents as a new row and reloads the grid. Add only empties the boxes, so
''' saving after a row click inserts a second copy of that vendor rather than changing it.
''' </summary>
Public Class frmvendors

    Private Sub frmvendors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadVendors()
    End Sub

    ''' <summary>
    ''' Builds a new connection on each call, so a changed path in frmmain.txtpath takes effect at
    ''' the next reload. The grid's source is replaced with a freshly filled table each time.
    ''' </summary>
    Private Sub LoadVendors()
        Dim connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text)
        Dim adapter As New OleDbDataAdapter("SELECT * FROM vendors", connection)
        Dim data As New DataSet()
        connection.Open()
        adapter.Fill(data, "vendors")
        connection.Close()
        VendorsDataGridView.DataSource = data.Tables("vendors")
    End Sub

    Private Sub cmdadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdadd.Click
        txtname.Text = ""
        txtcontact.Text = ""
        txtaddress.Text = ""
        txtcity.Text = ""
        txtstate.Text = ""
        txtzip.Text = ""
        txtphone.Text = ""
        txtcell.Text = ""
        txtfax.Text = ""
        txtsite.Text = ""
        txtsiteuser.Text = ""
        txtsitepass.Text = ""
        txtproduct.Text = ""
        txtname.Focus()
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        ' The thirteen markers are bound by position, so the AddWithValue calls below must follow
        ' the column order of this list. The names passed to them play no part in the matching.
        Dim commandString As String = "INSERT INTO vendors (vename, vecontact, veaddress, vecity, vestate, vezip, vephone, vecell, vefax, vesite, vesiteuser, vesitepass, veproduct) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Dim connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text)
        Dim command As New OleDbCommand(commandString, connection)
        command.Parameters.AddWithValue("vename", txtname.Text)
        command.Parameters.AddWithValue("vecontact", txtcontact.Text)
        command.Parameters.AddWithValue("veaddress", txtaddress.Text)
        command.Parameters.AddWithValue("vecity", txtcity.Text)
        command.Parameters.AddWithValue("vestate", txtstate.Text)
        command.Parameters.AddWithValue("vezip", txtzip.Text)
        command.Parameters.AddWithValue("vephone", txtphone.Text)
        command.Parameters.AddWithValue("vecell", txtcell.Text)
        command.Parameters.AddWithValue("vefax", txtfax.Text)
        command.Parameters.AddWithValue("vesite", txtsite.Text)
        command.Parameters.AddWithValue("vesiteuser", txtsiteuser.Text)
        command.Parameters.AddWithValue("vesitepass", txtsitepass.Text)
        command.Parameters.AddWithValue("veproduct", txtproduct.Text)
        ' Any failure to open or insert is shown, and Finally closes the connection. The grid is
        ' reloaded either way, so a failed insert leaves the list as it was.
        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            connection.Close()
        End Try
        LoadVendors()
    End Sub

    Private Sub VendorsDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsDataGridView.Click
        ' CurrentRow is Nothing when the grid is empty, and the new row at the end holds no values
        ' to ToString, so clicks on either are ignored.
        If VendorsDataGridView.CurrentRow Is Nothing OrElse VendorsDataGridView.CurrentRow.IsNewRow Then
            Exit Sub
        End If
        Dim row As DataGridViewRow = VendorsDataGridView.CurrentRow
        ' A database null arrives as DBNull, whose ToString is empty, so an empty column clears
        ' its box instead of failing.
        txtname.Text = row.Cells("vename").Value.ToString()
        txtcontact.Text = row.Cells("vecontact").Value.ToString()
        txtaddress.Text = row.Cells("veaddress").Value.ToString()
        txtcity.Text = row.Cells("vecity").Value.ToString()
        txtstate.Text = row.Cells("vestate").Value.ToString()
        txtzip.Text = row.Cells("vezip").Value.ToString()
        txtphone.Text = row.Cells("vephone").Value.ToString()
        txtcell.Text = row.Cells("vecell").Value.ToString()
        txtfax.Text = row.Cells("vefax").Value.ToString()
        txtsite.Text = row.Cells("vesite").Value.ToString()
        txtsiteuser.Text = row.Cells("vesiteuser").Value.ToString()
        txtsitepass.Text = row.Cells("vesitepass").Value.ToString()
        txtproduct.Text = row.Cells("veproduct").Value.ToString()
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
