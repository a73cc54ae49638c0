' Looks up hardware drivers in the Jet database whose file path is held in frmmain.txtpath. The
' pcbox and perbox modes fill the manufacturer combo from pcinventory or Perlist. A manufacturer
' change fills the model combo, and a model change loads that model's pcdrivers rows into the
' grid. cmdadd inserts a driver row and reloads the grid, the navigator save item writes grid
' edits back, and the context menu copies one driver path or copies all listed driver files to a
' folder. Each lookup opens a shared connection field, fills a new DataSet, closes the connection,
' then binds the table.
Imports System.Data.OleDb
Public Class frmdrivers
    ''' <summary>
    ''' Starts in PC mode with PC hardware categories, pcbox checked and the manufacturer list from
    ''' pcinventory. pcbox_Click repeats these steps and also unchecks perbox.
    ''' </summary>
    Private Sub frmdrivers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Combohardware.Items.Clear()
        Combohardware.Text = "Select One"
        Combohardware.Items.Add("Mother Board")
        Combohardware.Items.Add("Network Card")
        Combohardware.Items.Add("Wireless Network")
        Combohardware.Items.Add("Sound")
        Combohardware.Items.Add("Video")
        Combohardware.Items.Add("SCSI Card")
        Combohardware.Items.Add("Modem")
        pcbox.Checked = True
      
        ' The connection string is rebuilt from frmmain.txtpath on every query, so a changed path
        ' takes effect on the next lookup.
        DbConnect2.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" + frmmain.txtpath.Text
        DbConnect2.Open()

        Dim adc As OleDbDataAdapter
        Dim dsn As New DataSet
        Dim sqb As String = "SELECT DISTINCT (pcmanufacturer) FROM pcinventory"
        adc = New OleDbDataAdapter(sqb, DbConnect2)
        adc.Fill(dsn, "pcinventory")
        ' Fill has already copied the rows into dsn, so the connection can close before binding.
        DbConnect2.Close()
        ' DisplayMember is set before DataSource so the list shows manufacturer names. When the
        ' table has rows, binding selects the first one, which changes the text and runs
        ' datacombo1_TextChanged, cascading to the model list and grid.
        datacombo1.DisplayMember = "pcmanufacturer"
        datacombo1.DataSource = dsn.Tables("pcinventory")
    End Sub

    ''' <summary>
    ''' Runs on every text change, typed characters included, so a partial manufacturer name gives
    ''' an empty model list. pcbox maps pcmanufacturer to pcmake in pcinventory, and perbox maps
    ''' permanu to permodel in Perlist. With neither box checked, datacombo2 keeps its old list.
    ''' </summary>
    Private Sub datacombo1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles datacombo1.TextChanged
        If pcbox.Checked Then
            ' OleDbConnection does not allow ConnectionString to change while it is open, so it is
            ' closed first. Close on an already closed connection does nothing.
            makeconnection.Close()
            makeconnection.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" + frmmain.txtpath.Text
            makeconnection.Open()

            Dim adc As OleDbDataAdapter
            Dim dsn As New DataSet
            Dim sqb As String = "SELECT DISTINCT (pcmake) FROM pcinventory WHERE pcmanufacturer= ?;"
            adc = New OleDbDataAdapter(sqb, makeconnection)
            ' OLE DB binds ? markers by position and ignores the parameter name. With manufacturer
            ' text X, only the distinct makes stored for X come back.
            adc.SelectCommand.Parameters.AddWithValue("@pcmanufacturer", Me.datacombo1.Text)
            adc.Fill(dsn, "pcinventory")
            makeconnection.Close()
            datacombo2.DisplayMember = "pcmake"
            datacombo2.DataSource = dsn.Tables("pcinventory")
        ElseIf perbox.Checked Then
            makeconnection.Close()
            makeconnection.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" + frmmain.txtpath.Text
            makeconnection.Open()

            Dim adb As OleDbDataAdapter
            Dim dsnn As New DataSet
            Dim sqq As String = "SELECT DISTINCT (permodel) FROM Perlist WHERE permanu= ?;"
            adb = New OleDbDataAdapter(sqq, makeconnection)
            adb.SelectCommand.Parameters.AddWithValue("@permanu", Me.datacombo1.Text)
            adb.Fill(dsnn, "Perlist")
            makeconnection.Close()
            datacombo2.DisplayMember = "permodel"
            datacombo2.DataSource = dsnn.Tables("Perlist")
        End If

    End Sub

    ''' <summary>
    ''' Both modes run the same query, so PC and peripheral models share one pcdrivers table,
    ''' matched on the exact drmodel text. Binding a fresh table on each change also sets what the
    ''' save handler later writes back.
    ''' </summary>
    Private Sub datacombo2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles datacombo2.TextChanged
        If pcbox.Checked Then
            driverconnection.Close()
            driverconnection.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" + frmmain.txtpath.Text
            driverconnection.Open()

            Dim adz As OleDbDataAdapter
            Dim dsf As New DataSet
            Dim sqc As String = "SELECT * FROM pcdrivers WHERE drmodel= ?;"
            adz = New OleDbDataAdapter(sqc, driverconnection)
            adz.SelectCommand.Parameters.AddWithValue("@drmodel", Me.datacombo2.Text)
            adz.Fill(dsf, "pcdrivers")
            driverconnection.Close()
            Me.DataGridView1.DataSource = dsf.Tables("pcdrivers")
        ElseIf perbox.Checked Then
            driverconnection.Close()
            driverconnection.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" + frmmain.txtpath.Text
            driverconnection.Open()

            Dim adz As OleDbDataAdapter
            Dim dsf As New DataSet
            Dim sqc As String = "SELECT * FROM pcdrivers WHERE drmodel= ?;"
            adz = New OleDbDataAdapter(sqc, driverconnection)
            adz.SelectCommand.Parameters.AddWithValue("@drmodel", Me.datacombo2.Text)
            adz.Fill(dsf, "pcdrivers")
            driverconnection.Close()
            Me.DataGridView1.DataSource = dsf.Tables("pcdrivers")
        End If
    End Sub

    ''' <summary>
    ''' Widening the form to 911 shows the add-driver panel with the model prefilled from
    ''' datacombo2. cmdclose_Click narrows it back to 570.
    ''' </summary>
    Private Sub cmdaddnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdaddnew.Click
        Me.txtmodel.Text = Me.datacombo2.Text
        Me.Width = 911
        StartPosition = FormStartPosition.CenterParent
        Me.Refresh()

    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Width = 570
        StartPosition = FormStartPosition.CenterParent
        Me.Refresh()
    End Sub

    Private Sub cmdbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowse.Click
        ' On Cancel the location box keeps what it had.
        If file1.ShowDialog() = DialogResult.OK Then
            txtlocation.Text = file1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Inserts one pcdrivers row from the panel fields, then reloads the grid. The reload filters
    ''' by datacombo2, not txtmodel, so a row saved under an edited model name is not listed.
    ''' </summary>
    Private Sub cmdadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdadd.Click
        Dim cmd As OleDbCommand
        Dim conn As OleDbConnection
        Dim adp As OleDbDataAdapter
        Dim ds As DataSet
        Dim sql As String

        ' The @ names are passed to OLE DB by position, so the three AddWithValue calls must stay
        ' in column order: model, hardware, location.
        sql = "INSERT INTO pcdrivers (drmodel, drhardware, drlocation) VALUES (@drmodel, @drhardware, @drlocation)"
        conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text)
        cmd = New OleDbCommand(sql, conn)
        cmd.Parameters.AddWithValue("@drmodel", txtmodel.Text)
        cmd.Parameters.AddWithValue("@drhardware", Combohardware.Text)
        cmd.Parameters.AddWithValue("@drlocation", txtlocation.Text)
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
            MsgBox("Driver Added to listings")

            ' The inputs are reset only after a successful insert. On failure they stay filled for
            ' another try and the exception text is shown.
            Combohardware.Text = "Select One"
            txtlocation.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Finally closes the local connection after both success and failure.
            conn.Close()
        End Try

        ' The reload runs whether or not the insert succeeded. driverconnection must be closed at
        ' this point; every other handler closes it right after its Fill.
        driverconnection.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" + frmmain.txtpath.Text
        driverconnection.Open()

        Dim ada As OleDbDataAdapter
        Dim dsta As New DataSet
        Dim sqs As String = "SELECT * FROM pcdrivers WHERE drmodel= ?;"
        ada = New OleDbDataAdapter(sqs, driverconnection)
        ada.SelectCommand.Parameters.AddWithValue("@drmodel", Me.datacombo2.Text)
        ada.Fill(dsta, "pcdrivers")
        driverconnection.Close()
        Me.DataGridView1.DataSource = dsta.Tables("pcdrivers")

    End Sub
    Private Sub MyPopupEventHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim item1, item2, item3 As MenuItem

        item1 = New System.Windows.Forms.MenuItem("&Copy")

        item2 = New System.Windows.Forms.MenuItem("&Find and Replace")

        item3 = New System.Windows.Forms.MenuItem("C&hange Picture")

    End Sub

    Private Sub DataGridView1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            rightclick1.Show(DataGridView1, New Point(e.X, e.Y))
        End If

    End Sub

    Private Sub CopyDriverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyDriverToolStripMenuItem.Click
        ' The column is found by its designer name and is bound to drlocation. With no rows, or on
        ' the placeholder new row, there is no driver to copy.
        If Me.DataGridView1.CurrentRow Is Nothing OrElse Me.DataGridView1.CurrentRow.IsNewRow Then Exit Sub
        ' Both TextBox1 and frmpop1.Label2 receive the current row's drlocation path.
        Me.TextBox1.Text = Me.DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index).Cells("DataGridViewTextBoxColumn4").Value.ToString
        frmpop1.Show()
        frmpop1.Label2.Text = Me.DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index).Cells("DataGridViewTextBoxColumn4").Value.ToString
    End Sub

    Private Sub CopyAllDriversToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAllDriversToolStripMenuItem.Click
        ' Every driver listed is copied into the chosen folder under its own name, replacing
        ' older copies. Cancel copies nothing.
        If diafolder1.ShowDialog() = DialogResult.OK Then
            ' Rows includes the placeholder new row when adding is allowed, so it is skipped. For
            ' example, C:\drv\net.inf copied to D:\bak becomes D:\bak\net.inf. Two rows with the
            ' same file name leave only the last copy. A copy that throws stops the loop, so later
            ' files are not copied and no completion message appears.
            For Each row As DataGridViewRow In Me.DataGridView1.Rows
                If Not row.IsNewRow Then
                    Dim strfilename As String = row.Cells("DataGridViewTextBoxColumn4").Value.ToString
                    System.IO.File.Copy(strfilename, diafolder1.SelectedPath & "\" & System.IO.Path.GetFileName(strfilename), True)
                End If
            Next
            MsgBox("Backup Completed")
        End If
    End Sub

    Private Sub cmdhide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdhide.Click
        ' Hide keeps this form instance, so its grid and combos are unchanged when it is shown
        ' again.
        Me.Hide()

    End Sub

    Private Sub PcdriversBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PcdriversBindingNavigatorSaveItem.Click
        ' Validate and the EndEdit calls commit the pending cell and row edit before Update writes the
        ' drivers the grid lists: the table last loaded, or TechnodataDataSet.pcdrivers before any.
        Me.Validate()
        Me.PcdriversBindingSource.EndEdit()
        Me.DataGridView1.EndEdit()
        Me.BindingContext(Me.DataGridView1.DataSource).EndCurrentEdit()
        ' Update sends inserts, updates and deletes according to each row's RowState, using the
        ' table adapter's commands.
        Me.PcdriversTableAdapter.Update(If(TryCast(Me.DataGridView1.DataSource, DataTable), Me.TechnodataDataSet.pcdrivers))

    End Sub

    ''' <summary>
    ''' This handler is the one wired to the grid's MouseClick. The menu opens at the click point,
    ''' given in grid coordinates.
    ''' </summary>
    Private Sub DataGridView1_MouseClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            rightclick1.Show(DataGridView1, New Point(e.X, e.Y))
        End If
    End Sub

    ''' <summary>
    ''' Switches to peripheral mode with peripheral categories and manufacturers from Perlist. pcbox
    ''' is unchecked here because the TextChanged handlers test pcbox before perbox.
    ''' </summary>
    Private Sub perbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles perbox.Click
        pcbox.Checked = False
        Combohardware.Items.Clear()
        Combohardware.Text = "Select One"

        Combohardware.Items.Add("Printer")
        Combohardware.Items.Add("Scanner")
        Combohardware.Items.Add("Smart Board")
        Combohardware.Items.Add("Projector")
        Combohardware.Items.Add("Bar Code Reader")
        DbConnect2.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" + frmmain.txtpath.Text
        DbConnect2.Open()

        Dim adc As OleDbDataAdapter
        Dim dsn As New DataSet
        Dim sqb As String = "SELECT DISTINCT (permanu) FROM Perlist"
        adc = New OleDbDataAdapter(sqb, DbConnect2)
        adc.Fill(dsn, "Perlist")
        DbConnect2.Close()
        datacombo1.DisplayMember = "permanu"
        datacombo1.DataSource = dsn.Tables("Perlist")
    End Sub

    ''' <summary>
    ''' Returns to PC mode with the same steps as Load, and unchecks perbox so that only pcbox is
    ''' tested.
    ''' </summary>
    Private Sub pcbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pcbox.Click
        perbox.Checked = False
        Combohardware.Items.Clear()
        Combohardware.Text = "Select One"
        Combohardware.Items.Add("Mother Board")
        Combohardware.Items.Add("Network Card")
        Combohardware.Items.Add("Wireless Network")
        Combohardware.Items.Add("Sound")
        Combohardware.Items.Add("Video")
        Combohardware.Items.Add("SCSI Card")
        Combohardware.Items.Add("Modem")
        DbConnect2.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" + frmmain.txtpath.Text
        DbConnect2.Open()

        Dim adc As OleDbDataAdapter
        Dim dsn As New DataSet
        Dim sqb As String = "SELECT DISTINCT (pcmanufacturer) FROM pcinventory"
        adc = New OleDbDataAdapter(sqb, DbConnect2)
        adc.Fill(dsn, "pcinventory")
        DbConnect2.Close()
        datacombo1.DisplayMember = "pcmanufacturer"
        datacombo1.DataSource = dsn.Tables("pcinventory")
    End Sub
End Class
