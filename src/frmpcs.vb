' Lists the pcinventory table of the Jet database whose file path is in frmmain.txtpath, and lets
' the user filter, print, edit, add and delete PCs. Each query sets the connection string, opens,
' fills a new DataSet and closes. It then binds the same DataTable to both the grid and
' PcinventoryBindingSource and writes the row count to Label2, so the grid, the count, the save
' and the report all work on whatever table was loaded last. Filters match a column prefix,
' deletes run a parameterized DELETE by serial and reload the full table, and adding or updating
' hands the row to frmpcupdater. DbConnect1 is shared by the handlers, so each one closes it
' before the next one reassigns its connection string.
Imports System.Messaging
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared

Public Class frmpcs
    Private Sub PcinventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PcinventoryBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push any edit still open in a bound control or in the grid's cell
        ' and row into the table, so Update writes it too. The grid lists the table last loaded.
        ' Only edited PCs are written: a PC is added through Add, within the free version's limit.
        Me.Validate()
        Me.PcinventoryBindingSource.EndEdit()
        Me.PcinventoryDataGridView.EndEdit()
        Me.BindingContext(Me.PcinventoryDataGridView.DataSource).EndCurrentEdit()
        ' GetChanges returns a copy holding only the modified rows, or Nothing when no row was
        ' edited. Update works on that copy, not on the grid's own table.
        Dim edited As DataTable = Me.PcinventoryDataGridView.DataSource.GetChanges(DataRowState.Modified)
        If edited IsNot Nothing Then Me.PcinventoryTableAdapter.Update(edited)
        ' Accepting the bound table clears its Modified flags, so the next Save sends only edits
        ' made after this one. If Update throws, this line is not reached and the flags stay set.
        Me.PcinventoryDataGridView.DataSource.AcceptChanges()

    End Sub

    Private Sub frmpcs_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Each handler already closes DbConnect1 after its query, so this matters only if a query
        ' threw between Open and Close. Closing a connection that is already closed does nothing.
        DbConnect1.Close()
    End Sub

    Private Sub frmpcs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' cmdfilter_Click reads these seven entries by their exact text.
        Combo1.Items.Add("Tag")
        Combo1.Items.Add("Domain")
        Combo1.Items.Add("OS")
        Combo1.Items.Add("Manufacturer")
        Combo1.Items.Add("Processor")
        Combo1.Items.Add("Memory")
        Combo1.Items.Add("Make")

        ' Jet 4.0 opens the file named in frmmain's path box. ConnectionString can only be set
        ' while the connection is closed, which is why every handler closes DbConnect1 after its
        ' Fill.
        DbConnect1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnect1.Open()

        Dim CMD As String
        CMD = "SELECT * FROM pcinventory"
        Dim da As New OleDbDataAdapter(CMD, DbConnect1)
        Dim ds As New DataSet
        da.Fill(ds, "pcinventory")
        DbConnect1.Close()

        ' Grid and binding source share one DataTable, so the navigator position, Label2 and the
        ' Save handler all see the same rows. Label2 gets the Integer count as text; for example,
        ' 25 rows shows "25".
        PcinventoryDataGridView.DataSource = ds.Tables("pcinventory")
        PcinventoryBindingSource.DataSource = ds.Tables("pcinventory")
        Label2.Text = PcinventoryBindingSource.List.Count
        DbConnect1.Close()

        ' Separate connection objects fill the lists of distinct domains and sites. SELECT
        ' DISTINCT yields one entry per value, and each result table has only the one column named
        ' in DisplayMember.
        DbConnection1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnection1.Open()
        Dim da1 As OleDbDataAdapter
        Dim ds1 As New DataSet
        Dim CMD1 As String
        CMD1 = "SELECT DISTINCT (pcdomain) FROM pcinventory"
        da1 = New OleDbDataAdapter(CMD1, DbConnection1)
        da1.Fill(ds1, "pcinventory")
        DbConnection1.Close()
        ' Binding the distinct domains lets the user pick an existing value as the prefix for
        ' cmdfilter3_Click.
        txtdomain.DataSource = ds1.Tables("pcinventory")
        txtdomain.DisplayMember = "pcdomain"


        DbConnection2.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnection2.Open()
        Dim da2 As OleDbDataAdapter
        Dim ds2 As New DataSet
        Dim CMD2 As String
        CMD2 = "SELECT DISTINCT (pcsitename) FROM pcinventory"
        da2 = New OleDbDataAdapter(CMD2, DbConnection2)
        da2.Fill(ds2, "pcinventory")
        DbConnection2.Close()
        ' The site list works the same way and feeds the prefix for cmdsite_Click.
        txtsite.DataSource = ds2.Tables("pcinventory")
        txtsite.DisplayMember = "pcsitename"
    End Sub

    Private Sub cmdfilter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdfilter.Click
        Dim field As String
        field = "pcmemory"


        If Combo1.Text = "Tag" Then
            field = "pcserial="
        ElseIf Combo1.Text = "Domain" Then
            field = "pcos="
        ElseIf Combo1.Text = "Manufacturer" Then
            field = "pcManufacturer="
        ElseIf Combo1.Text = "Processor" Then
            field = "pcprocessor="
        ElseIf Combo1.Text = "Memory" Then
            field = "pcmemory="
        ElseIf Combo1.Text = "Make" Then
            field = "pcmake="
        End If


        DbConnect1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnect1.Open()

        Dim CMD13 As String
        ' The ? is a positional OLE DB parameter, so the name passed to AddWithValue is ignored
        ' and only the order of the parameters counts.
        CMD13 = "SELECT * FROM pcinventory WHERE pcmemory LIKE ?;"
        Dim da1 As New OleDbDataAdapter(CMD13, DbConnect1)
        ' Appending % makes this a prefix match. For example, "512" becomes "512%", which matches
        ' "512 MB" and "5120" but not "1512". An empty box gives "%", which matches every row
        ' whose pcmemory is not null.
        da1.SelectCommand.Parameters.AddWithValue("?", txtmemory.Text & "%")
        Dim ds13 As New DataSet
        da1.Fill(ds13, "pcinventory")
        DbConnect1.Close()

        ' Rebinding replaces the previous result, so filters do not stack: each one shows only the
        ' rows matching its own box.
        PcinventoryDataGridView.DataSource = ds13.Tables("pcinventory")
        PcinventoryBindingSource.DataSource = ds13.Tables("pcinventory")
        Label2.Text = PcinventoryBindingSource.List.Count
    End Sub

    Private Sub cmdunfilter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdunfilter.Click
        DbConnect1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnect1.Open()
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet
        Dim CMD As String
        ' Reloading replaces the bound table, so any grid edits not yet saved are dropped along
        ' with the filtered rows.
        CMD = "SELECT * FROM pcinventory"
        da = New OleDbDataAdapter(CMD, DbConnect1)
        da.Fill(ds, "pcinventory")
        DbConnect1.Close()
        PcinventoryDataGridView.DataSource = ds.Tables("pcinventory")
        PcinventoryBindingSource.DataSource = ds.Tables("pcinventory")
        Label2.Text = PcinventoryBindingSource.List.Count
        ' Only the memory, name and domain boxes are cleared; txtsite keeps its text.
        txtmemory.Text = ""
        txtname.Text = ""
        txtdomain.Text = ""
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintToolStripButton.Click
        Dim report As New CrystalDecisions.CrystalReports.Engine.ReportDocument

        ' The report file must sit in the application's startup folder.
        report.Load(Application.StartupPath & "\rptfilter1.rpt")
        ' The report gets the DataTable last loaded. It therefore prints the current filter result
        ' in table order, not in any sort applied in the grid.
        report.SetDataSource(PcinventoryBindingSource.DataSource)

        'Assigning the DATASET
        frmreports.Viewer1.ShowRefreshButton = False
        ' frmreports is reused on every print, so each print replaces the report source it shows.
        frmreports.Viewer1.ReportSource = report
        frmreports.Show()
    End Sub

    Private Sub cmdfilter2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdfilter2.Click

        DbConnect1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnect1.Open()

        Dim CMD13 As String
        CMD13 = "SELECT * FROM pcinventory WHERE pcname LIKE ?;"
        Dim da1 As New OleDbDataAdapter(CMD13, DbConnect1)
        ' The PC name box works like the memory filter: "WS" becomes "WS%" and matches every name
        ' starting with WS.
        da1.SelectCommand.Parameters.AddWithValue("?", txtname.Text & "%")
        Dim ds13 As New DataSet
        da1.Fill(ds13, "pcinventory")
        DbConnect1.Close()

        PcinventoryDataGridView.DataSource = ds13.Tables("pcinventory")
        PcinventoryBindingSource.DataSource = ds13.Tables("pcinventory")
        Label2.Text = PcinventoryBindingSource.List.Count
    End Sub

    Private Sub cmdclose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    Private Sub PcinventoryDataGridView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PcinventoryDataGridView.Click
        ' The placeholder new row, or an empty list, has no values to copy.
        If PcinventoryDataGridView.CurrentRow Is Nothing OrElse PcinventoryDataGridView.CurrentRow.IsNewRow Then Exit Sub
        ' Cells are read by column name, so renaming a grid column makes these lookups fail.
        ' Copying the row's memory, name, domain and site into the filter boxes lets a filter
        ' button then show every row sharing that prefix.
        txtmemory.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn14").Value.ToString
        txtname.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn2").Value.ToString
        txtdomain.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn3").Value.ToString
        txtsite.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn4").Value.ToString
    End Sub

    ''' <summary>
    ''' The navigator's DeleteItem is Nothing, so only this handler deletes: the grid's row, then
    ''' the list is reloaded, and the navigator does not also remove a row of the reloaded list.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        If PcinventoryDataGridView.CurrentRow Is Nothing OrElse PcinventoryDataGridView.CurrentRow.IsNewRow Then Exit Sub
        Dim CMD1 As String
        ' The row is deleted by the pcserial taken from this column, so every row with the same
        ' serial is removed, not just the selected one.
        Dim serial As String = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn10").Value.ToString
        CMD1 = "DELETE FROM pcinventory WHERE pcserial= ?;"
        ' A local connection runs the delete, and Finally closes it on success or failure. An
        ' error is only shown in a message box, after which the reload still runs.
        Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text)
        Dim cm As OleDbCommand = New OleDbCommand(CMD1, cn)
        cm.Parameters.AddWithValue("?", serial)
        Try
            cn.Open()
            cm.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            cn.Close()
        End Try

        ' Reloads the whole table so the deleted row disappears from the grid, the navigator, the
        ' count and the report. Any active filter is dropped.
        DbConnect1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnect1.Open()
        Dim ds4 As New DataSet

        Dim CMD12 As String
        CMD12 = "SELECT * FROM pcinventory"
        Dim da4 As New OleDbDataAdapter(CMD12, DbConnect1)
        da4.Fill(ds4, "pcinventory")
        DbConnect1.Close()
        PcinventoryDataGridView.DataSource = ds4.Tables("pcinventory")
        PcinventoryBindingSource.DataSource = ds4.Tables("pcinventory")
        Label2.Text = PcinventoryBindingSource.List.Count

    End Sub

    Private Sub cmdfilter3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdfilter3.Click
        DbConnect1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnect1.Open()

        Dim CMD13 As String
        Dim ds As New DataSet
        Dim da1 As OleDbDataAdapter
        CMD13 = "SELECT * FROM pcinventory WHERE pcdomain LIKE ?;"
        da1 = New OleDbDataAdapter(CMD13, DbConnect1)
        ' The text may be typed or picked from the distinct-domain list filled in Load; an empty
        ' box matches every row whose pcdomain is not null.
        da1.SelectCommand.Parameters.AddWithValue("?", txtdomain.Text & "%")
        da1.Fill(ds, "pcinventory")
        DbConnect1.Close()

        PcinventoryDataGridView.DataSource = ds.Tables("pcinventory")
        PcinventoryBindingSource.DataSource = ds.Tables("pcinventory")
        Label2.Text = PcinventoryBindingSource.List.Count
    End Sub

    Private Sub cmdsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsite.Click
        DbConnect1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnect1.Open()

        Dim CMD13 As String
        Dim ds As New DataSet
        Dim da1 As OleDbDataAdapter
        CMD13 = "SELECT * FROM pcinventory WHERE pcsitename LIKE ?;"
        da1 = New OleDbDataAdapter(CMD13, DbConnect1)
        ' The site prefix comes from txtsite, which Load filled with the distinct site names.
        da1.SelectCommand.Parameters.AddWithValue("?", txtsite.Text & "%")
        da1.Fill(ds, "pcinventory")
        DbConnect1.Close()

        PcinventoryDataGridView.DataSource = ds.Tables("pcinventory")
        PcinventoryBindingSource.DataSource = ds.Tables("pcinventory")
        Label2.Text = PcinventoryBindingSource.List.Count
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The audit text is compared as a string, and And evaluates both sides. The count text is
        ' converted to a number for the test against 10. With 10 or more PCs and an audit text
        ' sorting at or above "FREE", the message blocks adding.
        If frmmain.txtaudit.Text >= "FREE" And frmmain.txtcount.Text >= 10 Then
            MsgBox("You are only allowed 10 PC's in the FREE version", MsgBoxStyle.Exclamation, "Please Register")
        ElseIf frmmain.txtaudit.Text >= "B7005" Then
            frmpcupdater.MdiParent = frmmain
            frmpcupdater.Show()
            frmpcupdater.cmdupdate.Visible = False
        End If
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateToolStripMenuItem.Click
        If PcinventoryDataGridView.CurrentRow Is Nothing OrElse PcinventoryDataGridView.CurrentRow.IsNewRow Then Exit Sub
        ' The updater opens as an MDI child of frmmain with its save button hidden, and its boxes
        ' are then filled from the current row's cells.
        frmpcupdater.MdiParent = frmmain
        frmpcupdater.Show()
        frmpcupdater.cmdsave.Visible = False
        frmpcupdater.txttag.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn1").Value.ToString
        frmpcupdater.txtpcname.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn2").Value.ToString
        frmpcupdater.txtdomain.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn3").Value.ToString
        frmpcupdater.txtsitename.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn4").Value.ToString
        frmpcupdater.txtman.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn8").Value.ToString
        frmpcupdater.txtmodel.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn9").Value.ToString
        frmpcupdater.txtserial.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn10").Value.ToString
        frmpcupdater.txtmemory.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn14").Value.ToString
        frmpcupdater.txtharddrive.Text = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn15").Value.ToString

        ' Serial, tag, manufacturer and model are disabled and painted yellow, so only the other
        ' five copied fields can be changed in the updater.
        frmpcupdater.txtserial.Enabled = False
        frmpcupdater.txttag.Enabled = False
        frmpcupdater.txtman.Enabled = False
        frmpcupdater.txtmodel.Enabled = False

        frmpcupdater.txttag.BackColor = Color.Yellow
        frmpcupdater.txtserial.BackColor = Color.Yellow
        frmpcupdater.txtman.BackColor = Color.Yellow
        frmpcupdater.txtmodel.BackColor = Color.Yellow
    End Sub

    Private Sub PcinventoryDataGridView_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PcinventoryDataGridView.MouseClick
        ' Only the right button opens the rclick menu, at the click point in grid coordinates. The
        ' menu's Update and Delete act on the grid's current row, which this handler does not
        ' move.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            rclick.Show(PcinventoryDataGridView, New System.Drawing.Point(e.X, e.Y))
        End If
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteToolStripMenuItem.Click
        ' This runs the same delete by serial and full reload as the navigator's delete button,
        ' reached from the context menu.
        If PcinventoryDataGridView.CurrentRow Is Nothing OrElse PcinventoryDataGridView.CurrentRow.IsNewRow Then Exit Sub
        Dim CMD1 As String
        Dim serial As String = PcinventoryDataGridView.Rows(PcinventoryDataGridView.CurrentRow.Index).Cells("DataGridViewTextBoxColumn10").Value.ToString
        CMD1 = "DELETE FROM pcinventory WHERE pcserial= ?;"
        Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text)
        Dim cm As OleDbCommand = New OleDbCommand(CMD1, cn)
        cm.Parameters.AddWithValue("?", serial)
        Try
            cn.Open()
            cm.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            cn.Close()
        End Try

        ' The reload shows the whole table again, dropping any active filter, and refreshes
        ' Label2's count.
        DbConnect1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnect1.Open()

        Dim ds4 As New DataSet
        Dim da4 As OleDbDataAdapter
        Dim CMD12 As String
        CMD12 = "SELECT * FROM pcinventory"
        da4 = New OleDbDataAdapter(CMD12, DbConnect1)
        da4.Fill(ds4, "pcinventory")
        DbConnect1.Close()
        PcinventoryDataGridView.DataSource = ds4.Tables("pcinventory")
        PcinventoryBindingSource.DataSource = ds4.Tables("pcinventory")
        Label2.Text = PcinventoryBindingSource.List.Count

    End Sub

End Class
