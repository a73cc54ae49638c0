Imports System.Data.OleDb
''' <summary>
''' Lets the user pick any dataset table except settings, loads all its rows from the database named
''' in frmmain.txtpath into a grid, and writes grid edits back. The adapter and table fields carry
''' state from the selection handler to the save handler, so save only works after a table has been
''' chosen. Before that, adapter is Nothing, and the resulting error is shown in a message box.
''' </summary>
Public Class frmtables

    ''' <summary>
    ''' Kept between handlers because save must reuse the adapter whose command builder was made for
    ''' the chosen table's SELECT.
    ''' </summary>
    Private adapter As OleDbDataAdapter
    Private table As DataTable

    Private Sub frmtables_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The settings row holds the registration key and audit, which only Enter Registered Key sets.
        For Each t As DataTable In New technodataDataSet().Tables
            If t.TableName <> "settings" Then cmbtables.Items.Add(t.TableName)
        Next
    End Sub

    Private Sub cmbtables_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtables.SelectedIndexChanged
        Try
            Dim connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text)
            adapter = New OleDbDataAdapter("SELECT * FROM " & cmbtables.Text, connection)
            Dim builder As New OleDbCommandBuilder(adapter)
            Dim data As New DataSet()
            connection.Open()
            adapter.Fill(data, cmbtables.Text)
            connection.Close()
            table = data.Tables(cmbtables.Text)
            ' PCs are added through Add and Import Computers, within the free version's limit.
            TablesDataGridView.AllowUserToAddRows = (cmbtables.Text <> "pcinventory")
            TablesDataGridView.DataSource = table
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        Try
            Me.Validate()
            TablesDataGridView.EndEdit()
            ' Commits the pending edit of the current row so that Update sees it as changed.
            BindingContext(table).EndCurrentEdit()
            Dim n As Integer = adapter.Update(table)
            MsgBox(n & " rows saved")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
