' Keeps a knowledge base of dated, typed notes in a Jet database whose file path is read from
' frmmain.txtpath. Loading and saving both refill the grid with every row sorted by title.
' Clicking a grid row copies its cells into the entry fields. The email and print handlers then
' read those fields. Printing builds a report from the rows whose title starts with the current
' title text.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine


Public Class frmknowledge

    ''' <summary>
    ''' Inserts the four entry fields as a new row, then reloads the grid so the new entry appears
    ''' in title order.
    ''' </summary>
    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        Dim InsertSQL As String
        InsertSQL = "INSERT INTO knowledge " & _
        "(knowdate, knowtype, knowtitle, knowdescription) VALUES " & _
        "(@knowdate, @knowtype, @knowtitle, @knowdescription)"
        Dim condata As New OleDbConnection
        condata.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text
        Dim dbcom As New OleDbCommand(InsertSQL, condata)

        ' OLE DB binds parameters by position, not name, so these four must stay in the same order
        ' as the VALUES list.
        dbcom.Parameters.AddWithValue("@knowdate", Me.txtdate.Text)
        dbcom.Parameters.AddWithValue("@knowtype", Me.txttype.Text)
        dbcom.Parameters.AddWithValue("@knowtitle", Me.txttitle.Text)
        dbcom.Parameters.AddWithValue("@knowdescription", Me.txtmemo.Text)

        Try
            condata.Open()
            dbcom.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Finally closes the connection whether or not the insert succeeded. A failed insert
            ' only shows its message, and the method still goes on to reload the grid.
            condata.Close()
        End Try

        ' Repeats the load query from frmknowledge_Load, so the grid is rebuilt from a fresh
        ' DataSet rather than edited in place.
        DbConknow.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConknow.Open()
        Dim ds As New DataSet
        Dim sql As String = "SELECT * FROM knowledge ORDER by [knowtitle]"
        Dim da As New OleDbDataAdapter(sql, DbConknow)
        da.Fill(ds, "knowledge")
        DbConknow.Close()
        KnowledgeDataGridView.DataSource = ds.Tables("knowledge")
        DbConknow.Close()
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Close()
    End Sub
    Private Sub KnowledgeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KnowledgeBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's edit before EndEdit pushes it into the row. The
        ' grid lists the table last loaded, so its cell and row edits are ended and that table is
        ' written.
        Me.Validate()
        Me.KnowledgeBindingSource.EndEdit()
        Me.KnowledgeDataGridView.EndEdit()
        Me.BindingContext(Me.KnowledgeDataGridView.DataSource).EndCurrentEdit()
        Me.KnowledgeTableAdapter.Update(Me.KnowledgeDataGridView.DataSource)

    End Sub
    ''' <summary>
    ''' Adds the three fixed categories to the type list, then fills the grid with all knowledge
    ''' rows sorted by title.
    ''' </summary>
    Private Sub frmknowledge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.txttype.Items.Add("Install Notes")
        Me.txttype.Items.Add("Help Topics")
        Me.txttype.Items.Add("Network Help")

        Me.DbConknow.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConknow.Open()
        Dim ds As New DataSet
        Dim sql As String = "SELECT * FROM knowledge ORDER by [knowtitle]"
        Dim da As New OleDbDataAdapter(sql, DbConknow)
        da.Fill(ds, "knowledge")
        DbConknow.Close()
        KnowledgeDataGridView.DataSource = ds.Tables("knowledge")
        DbConknow.Close()

    End Sub
    Private Sub cmdview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdview.Click
        ' Widens the form to 1144 pixels. cmdcloselist_Click narrows it back to 730.
        Me.Width = 1144
    End Sub

    Private Sub cmdcloselist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcloselist.Click
        Me.Width = 730
    End Sub

    Private Sub KnowledgeDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KnowledgeDataGridView.Click
        ' Skips the click when no row is current or the current row is the grid's blank new-entry
        ' row, so ToString below is never called on a missing value.
        If Me.KnowledgeDataGridView.CurrentRow Is Nothing OrElse Me.KnowledgeDataGridView.CurrentRow.IsNewRow Then Exit Sub
        ' Cells are looked up by their designer column names. Columns 2 to 5 supply the date,
        ' type, title and description.
        Me.txtdate.Text = Me.KnowledgeDataGridView.Rows(Me.KnowledgeDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn2").Value.ToString
        Me.txttype.Text = Me.KnowledgeDataGridView.Rows(Me.KnowledgeDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn3").Value.ToString
        Me.txttitle.Text = Me.KnowledgeDataGridView.Rows(Me.KnowledgeDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn4").Value.ToString
        Me.txtmemo.Text = Me.KnowledgeDataGridView.Rows(Me.KnowledgeDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn5").Value.ToString
    End Sub

    ''' <summary>
    ''' Clears only the title and description, so the date and type carry over to the next entry.
    ''' </summary>
    Private Sub cmdadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdadd.Click
        Me.txttitle.Text = ""
        Me.txtmemo.Text = ""
    End Sub

    Private Sub cmdemail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdemail.Click
        ' Shows the mail form first, then fills its subject and message from the current title and
        ' description.
        frmsendmail.Show()
        frmsendmail.txtsubject.Text = txttitle.Text
        frmsendmail.txtmessage.Text = txtmemo.Text
    End Sub

    Private Sub cmdprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdprint.Click
        frmmain.statuslabel1.Text = "Creating your report"
        DbConnect3.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnect3.Open()
        Dim ds As New DataSet
        Dim sql As String = "SELECT * FROM knowledge WHERE knowtitle LIKE @knowtitle;"
        Dim da As New OleDbDataAdapter(sql, DbConnect3)
        ' The appended % makes this a prefix match. A title of "Printer" matches "Printer setup",
        ' and an empty title matches every row.
        da.SelectCommand.Parameters.AddWithValue("@knowtitle", txttitle.Text & "%")
        da.Fill(ds, "knowledge")
        DbConnect3.Close()
        Me.BindingSource1.DataSource = ds.Tables("knowledge")
        Dim objreport As New ReportDocument
        ' The report file is loaded from the application's startup folder, and its data comes from
        ' the DataSet just filled.
        objreport.Load(Application.StartupPath & "\rptknowledge.rpt")
        objreport.SetDataSource(Me.BindingSource1.DataSource)
        frmreports.Viewer1.ShowRefreshButton = False
        frmreports.Viewer1.ReportSource = objreport
        ' Clears the status text set at the start before the report window opens.
        frmmain.statuslabel1.Text = ""
        frmreports.Show()
    End Sub
End Class
