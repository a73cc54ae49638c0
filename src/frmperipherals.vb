' Keeps a list of peripheral devices in the Perlist table of an Access database whose file path is
' read from frmmain.txtpath. Loading the form and each save through cmdsave fill a new DataSet
' from that table and bind the grid to it, so the grid shows the last snapshot read. The text
' boxes form an entry area: cmdadd clears them, cmdsave inserts their values as a new row, and
' clicking a grid row copies that row back into them. The navigator's save button writes edits
' made directly in the grid.
Imports System.Data.OleDb
Public Class frmperipherals

    Private Sub PerlistBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerlistBindingNavigatorSaveItem.Click
        ' Validate pushes the focused control's pending edit before EndEdit commits the row. The
        ' grid lists the table last loaded, so its cell and row edits are ended and that table is
        ' written.
        Me.Validate()
        Me.PerlistBindingSource.EndEdit()
        Me.PerlistDataGridView.EndEdit()
        Me.BindingContext(Me.PerlistDataGridView.DataSource).EndCurrentEdit()
        Me.PerlistTableAdapter.Update(Me.PerlistDataGridView.DataSource)

    End Sub

    Private Sub frmperipherals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Five fixed device classes are offered, but the insert stores whatever txtclass.Text
        ' holds when cmdsave is clicked.
        txtclass.Items.Add("Printer")
        txtclass.Items.Add("Monitor")
        txtclass.Items.Add("Scanner")
        txtclass.Items.Add("Projector")
        txtclass.Items.Add("Bar Code Reader")

        Dim perAdapter As OleDbDataAdapter
        ' The Jet provider opens the database file at the path typed on the main form, and Open
        ' throws if no file can be opened there.
        perConnection1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" + frmmain.txtpath.Text
        perConnection1.Open()
        Dim perData As DataSet = New DataSet()
        Dim perString As String
        perString = "SELECT * FROM Perlist;"
        perAdapter = New OleDbDataAdapter(perString, perConnection1)
        ' Fill runs the query and creates a table named Perlist in the DataSet, which the grid
        ' binding below looks up by that same name.
        perAdapter.Fill(perData, "Perlist")
        perConnection1.Close()
        ' Binding to this table replaces PerlistBindingSource as the grid's source, so the
        ' navigator's save writes this table.
        PerlistDataGridView.DataSource = perData.Tables("Perlist")
    End Sub

    Private Sub cmdadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdadd.Click
        ' Clears the entry fields ahead of a new record and puts the cursor in the manufacturer
        ' box first.
        txtclass.Text = ""
        txtlocation.Text = ""
        txtman.Text = ""
        txtmodel.Text = ""
        txtserial.Text = ""
        txtman.Focus()
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click

        ' OleDb binds parameters by position rather than by name, so the AddWithValue calls below
        ' must stay in the same order as the VALUES list.
        Dim commandString As String = "INSERT INTO perlist (permanu, permodel, perclass, perlocation, perserial) VALUES (@permanu, @permodel, @perclass, @perlocation, @perserial)"
        Dim connection As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + frmmain.txtpath.Text)
        Dim command As OleDbCommand = New OleDbCommand(commandString, connection)
        command.Parameters.AddWithValue("@permanu", Me.txtman.Text)
        command.Parameters.AddWithValue("@permodel", Me.txtmodel.Text)
        command.Parameters.AddWithValue("@perclass", Me.txtclass.Text)
        command.Parameters.AddWithValue("@perlocation", Me.txtlocation.Text)
        command.Parameters.AddWithValue("@perserial", Me.txtserial.Text)
        ' Insert errors are shown in a message box rather than raised, Finally closes the
        ' connection either way, and the grid reload below still runs.
        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            connection.Close()
        End Try

        ' Reloads the whole table into a new DataSet so the inserted row appears in the grid,
        ' repeating the load step in frmperipherals_Load.
        Dim perAdapter As OleDbDataAdapter
        perConnection1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" + frmmain.txtpath.Text
        perConnection1.Open()
        Dim perData As DataSet = New DataSet()
        Dim perString As String
        perString = "SELECT * FROM Perlist;"
        perAdapter = New OleDbDataAdapter(perString, perConnection1)
        perAdapter.Fill(perData, "Perlist")
        perConnection1.Close()
        PerlistDataGridView.DataSource = perData.Tables("Perlist")
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    Private Sub PerlistDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerlistDataGridView.Click
        ' CurrentRow is Nothing when the grid has no rows, and the new-row placeholder holds no
        ' record, so neither is copied.
        If PerlistDataGridView.CurrentRow Is Nothing OrElse PerlistDataGridView.CurrentRow.IsNewRow Then
            Exit Sub
        End If
        ' Each field is read from the current row by grid column name, and an unknown column name
        ' throws here.
        txtman.Text = PerlistDataGridView.Rows(PerlistDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn2").Value.ToString()
        txtmodel.Text = PerlistDataGridView.Rows(PerlistDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn3").Value.ToString()
        txtclass.Text = PerlistDataGridView.Rows(PerlistDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn4").Value.ToString()
        txtlocation.Text = PerlistDataGridView.Rows(PerlistDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn5").Value.ToString()
        txtserial.Text = PerlistDataGridView.Rows(PerlistDataGridView.CurrentRow.Index).Cells("perserial").Value.ToString()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
