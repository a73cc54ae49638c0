''' <summary>
''' Runs the main MDI window of a PC inventory program backed by a Jet (Access) database whose path
''' comes from the first line of datapath.ini in the startup folder. Load reads that path into
''' txtpath, writes registry defaults, loads the first settings row into text boxes and counts
''' inventory rows. Every later query builds its connection string from txtpath, so that box must be
''' filled before any database action. Most handlers open a shared default form instance as an MDI
''' child and set the status label. The report handlers fill a DataSet and hand it to a Crystal
''' Reports document shown in frmreports, and the licence checks compare registry and settings
''' strings by sort order rather than equality.
''' </summary>
Public Class frmmain
    
    Private Sub ComputersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmpcs.MdiParent = Me
        frmpcs.Text = "PC Inventory"
        frmpcs.Show()
        statuslabel1.Text = "Viewing all computers"



    End Sub

    Private Sub LocateDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocateDatabaseToolStripMenuItem.Click
        frmdatapath.MdiParent = Me
        frmdatapath.Text = "Locate your techno database"
        frmdatapath.Show()
        statuslabel1.Text = "Setup your database location"

    End Sub

    ''' <summary>
    ''' Re-reads the first row of the settings table each time the window is activated, so txtkey,
    ''' txtaudits and txtaudit follow the database's current settings while the program runs. Any
    ''' failure, such as an empty or wrong txtpath, a missing column or a DBNull value, is swallowed
    ''' by the empty Catch and leaves the boxes as they were.
    ''' </summary>
    Private Sub frmmain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated


        Dim mydb As String = "SELECT * FROM settings"

        Dim mycon As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + txtpath.Text)
        Dim mycmd As New OleDb.OleDbCommand(mydb, mycon)

        Try
            mycon.Open()
            Dim myreader As OleDb.OleDbDataReader = mycmd.ExecuteReader
            If myreader.HasRows Then
                ' Only the first row is read; any further rows in settings are ignored.
                myreader.Read()
                txtkey.Text = myreader.Item("setkey")
                txtaudits.Text = myreader.Item("setaudit")
               
                txtaudit.Text = myreader.Item("setaudit")
            Else

            End If

            myreader.Close()
        Catch ex As Exception

        Finally
            ' Finally closes the connection even when Open or the read throws; closing a
            ' connection that never opened does nothing.
            mycon.Close()
        End Try


    End Sub

    Private Sub frmmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Tecno Inventory  " & String.Format("Version {0}", My.Application.Info.Version.ToString)

        ' check for db path file---------------------------------------------
        If System.IO.File.Exists(Application.StartupPath & "\datapath.ini") = False Then

            ' Without datapath.ini there is no database path, so the setup form is shown on its
            ' own, the main window hides and Load stops here. txtpath, the settings boxes and
            ' txtcount stay empty until Load runs again.
            frmdatapath.Show()
            frmdatapath.Text = "You must first set the database path"
            Me.Hide()

            Exit Sub
        Else

        End If
        '-------------------------------------------------------------------
        ' code used to read datapath.ini file for information
        '--------------------------------------------------------------------

        Using objReader As New System.IO.StreamReader(Application.StartupPath & "\datapath.ini")

            ' Only the first line is used as the path. If the file is empty, ReadLine returns
            ' Nothing and txtpath ends up empty, so the later connection fails.
            Dim sLine As String = objReader.ReadLine()

            Console.WriteLine(sLine)
            txtpath.Text = sLine

        End Using
        '----------------------------------------------------------------------
        '------ check and set registry entrys -------------------------------------

        If My.Computer.Registry.GetValue _
    ("HKEY_CURRENT_USER\Software\draletix", "serialkey", Nothing) Is Nothing Then
            'write a registry key
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\draletix")
            'write a key value pair for the new key
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\draletix", "serialkey", "3trial5")

        ElseIf My.Computer.Registry.GetValue _
     ("HKEY_CURRENT_USER\Software\draletix", "audits", Nothing) Is Nothing Then
            ' This branch runs only when serialkey already exists. On a first run, just serialkey
            ' gets its default, and audits is written on the next start. CreateSubKey opens the
            ' key if it is already there.
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\draletix")
            'write a key value pair for the new key
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\draletix", "audits", "audfree")

        End If

        '------------------------------------------------------------------------
        Dim mydb As String = "SELECT * FROM settings"

        ' Same settings read as in Activated. Load runs before the first activation, so the boxes
        ' are filled before the window first gains focus.
        Dim mycon As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + txtpath.Text)
        Dim mycmd As New OleDb.OleDbCommand(mydb, mycon)

        Try
            mycon.Open()
            Dim myreader As OleDb.OleDbDataReader = mycmd.ExecuteReader
            If myreader.HasRows Then
                myreader.Read()
                txtkey.Text = myreader.Item("setkey")
                txtaudits.Text = myreader.Item("setaudit")
                txtaudit.Text = myreader.Item("setaudit")
            Else

            End If

            myreader.Close()
        Catch ex As Exception

        Finally
            mycon.Close()
        End Try

        '------ count the computers in the inventory -------------
        ' This read is outside any Try, so a missing or unreadable database makes Load throw here.
        CountPcs()

    End Sub

    ''' <summary>
    ''' Counts the computers in the database at txtpath into txtcount. frmdatapath calls it again
    ''' for a newly located file.
    ''' </summary>
    Friend Sub CountPcs()
        ' Loads the whole pcinventory table into a DataSet only to take its row count; for
        ' example, 12 stored rows give txtcount "12". That text is later compared with 10 by the
        ' import handler. Errors from Open or Fill are not caught here and reach the caller.
        keyConnect.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;" & "DATA SOURCE =" & txtpath.Text
        keyConnect.Open()
        Dim ds0 As New DataSet
        Dim dta0 As OleDb.OleDbDataAdapter

        Dim mysql0 As String = "SELECT * FROM pcinventory"

        dta0 = New OleDb.OleDbDataAdapter(mysql0, keyConnect)
        dta0.Fill(ds0, "pcinventory")
        txtcount.Text = (ds0.Tables(0).Rows.Count)
        keyConnect.Close()
    End Sub

    Private Sub BackupDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupDatabaseToolStripMenuItem.Click
        frmbackup.MdiParent = Me
        frmbackup.Show()
        statuslabel1.Text = "Backup your database"

    End Sub

    ''' <summary>
    ''' End stops the process at once; open forms are not closed through their usual closing events.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End

    End Sub

    Private Sub ImportComputersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportComputersToolStripMenuItem.Click
        ' Both tests compare by sort order, not equality. Any audit value sorting at or after
        ' "FREE", together with a count of 10 or more, blocks import; for example, count "12"
        ' converts to 12, which is at least 10. Both sides of And are evaluated, so an empty or
        ' non-numeric txtcount throws on conversion here.
        If txtaudit.Text >= "FREE" And txtcount.Text >= 10 Then
            MsgBox("You are only allowed 10 PC's in the FREE version", 48, "Please Register")

            GoTo l1
        End If
        ' Reached only when the first check did not block. A value sorting at or after "B7005"
        ' opens the importer, and any other value leaves the click with no effect.
        If txtaudit.Text >= "B7005" Then
            frmimporter.MdiParent = Me
            frmimporter.Show()
            statuslabel1.Text = "Importing Computers"
            GoTo l1
        End If
l1:
    End Sub

    Private Sub ComputersToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputersToolStripMenuItem.Click

        frmpcs.MdiParent = Me
        frmpcs.Text = "PC Inventory"
        frmpcs.Show()
        statuslabel1.Text = "Veiwing All Computers"

    End Sub

    ''' <summary>
    ''' The report handlers share one pattern: point DbConnection2 at txtpath, fill a DataSet, close
    ''' the connection, then bind the in-memory table to a .rpt file from the startup folder. The
    ''' report works on that snapshot, so database changes show only after the menu item is clicked
    ''' again. Here the SQL sorts by pcname. Errors from Open, Fill or a missing report file are not
    ''' caught.
    ''' </summary>
    Private Sub GroupByNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupByNameToolStripMenuItem.Click
        statuslabel1.Text = "Creating your report"
        DbConnection2.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;" & "DATA SOURCE =" & txtpath.Text
        DbConnection2.Open()
        Dim ds2 As New DataSet
        Dim dta2 As OleDb.OleDbDataAdapter

        Dim mysql As String = "SELECT * FROM pcinventory ORDER By [pcname]"

        dta2 = New OleDb.OleDbDataAdapter(mysql, DbConnection2)
        dta2.Fill(ds2, "pcinventory")
        DbConnection2.Close()
        ' code for report viewer

        Dim mydocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        mydocument.Load(Application.StartupPath & "\rptbyname.rpt")

        mydocument.SetDataSource(ds2.Tables(0))


        ' Refresh is turned off on the viewer; the report's data is only the table filled above.
        frmreports.Viewer1.ShowRefreshButton = False

        frmreports.Viewer1.ReportSource = mydocument
        statuslabel1.Text = ""
        frmreports.Show()


    End Sub

    ''' <summary>
    ''' Fetches every inventory row unsorted and unfiltered, so any selection by name has to come
    ''' from rptfiltername.rpt.
    ''' </summary>
    Private Sub FilterByNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterByNameToolStripMenuItem.Click
    
        statuslabel1.Text = "Creating your report"


        DbConnection2.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;" & "DATA SOURCE =" & txtpath.Text
        DbConnection2.Open()
        Dim ds22 As New DataSet
        Dim dta22 As OleDb.OleDbDataAdapter

        Dim mysql As String = "SELECT * FROM pcinventory"

        dta22 = New OleDb.OleDbDataAdapter(mysql, DbConnection2)
        dta22.Fill(ds22, "pcinventory")
        DbConnection2.Close()
        ' code for report viewer

        Dim mydocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        mydocument.Load(Application.StartupPath & "\rptfiltername.rpt")

        mydocument.SetDataSource(ds22.Tables(0))


        frmreports.Viewer1.ShowRefreshButton = False

        frmreports.Viewer1.ReportSource = mydocument
        statuslabel1.Text = ""
        frmreports.Show()


    End Sub

    Private Sub BuildAReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuildAReportToolStripMenuItem.Click
        frmreportfilter.MdiParent = Me
        frmreportfilter.Show()
    End Sub

    Private Sub LocateDriversToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocateDriversToolStripMenuItem.Click
        frmdrivers.MdiParent = Me
        frmdrivers.Show()
        statuslabel1.Text = "Viewing all drivers"

    End Sub

    ''' <summary>
    ''' Same pattern over the pcdrivers table, bound to rptdrivers.rpt.
    ''' </summary>
    Private Sub ListDriversToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListDriversToolStripMenuItem.Click
        statuslabel1.Text = "Creating your report"
        DbConnection2.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;" & "DATA SOURCE =" & txtpath.Text
        DbConnection2.Open()
        Dim ds2 As New DataSet
        Dim dta2 As OleDb.OleDbDataAdapter

        Dim mysql As String = "SELECT * FROM pcdrivers"

        dta2 = New OleDb.OleDbDataAdapter(mysql, DbConnection2)
        dta2.Fill(ds2, "pcdrivers")
        DbConnection2.Close()
        ' code for report viewer

        Dim mydocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        mydocument.Load(Application.StartupPath & "\rptdrivers.rpt")

        mydocument.SetDataSource(ds2.Tables(0))


        frmreports.Viewer1.ShowRefreshButton = False

        frmreports.Viewer1.ReportSource = mydocument
        statuslabel1.Text = ""
        frmreports.Show()

    End Sub

    ''' <summary>
    ''' frmkey gets no MdiParent and the main window hides, so the key form stands alone. Its text
    ''' box starts with the registry serialkey, which becomes empty if that value does not exist.
    ''' </summary>
    Private Sub EnterRegisteredKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterRegisteredKeyToolStripMenuItem.Click
        frmkey.Show()
        frmkey.txtkey.Text = My.Computer.Registry.GetValue _
    ("HKEY_CURRENT_USER\Software\draletix", "serialkey", Nothing)
        statuslabel1.Text = "Update your registration"

        Me.Hide()

    End Sub

    ''' <summary>
    ''' Runs on a click of the Reports menu and closes its drop-down when the stored key does not
    ''' pass the check below.
    ''' </summary>
    Private Sub ReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem.Click
        Dim mkey As String
        mkey = My.Computer.Registry.GetValue _
    ("HKEY_CURRENT_USER\Software\draletix", "serialkey", Nothing)

        ' A missing registry value gives Nothing, which compares as an empty string and so sorts
        ' before "3trial5". The default key itself is equal and also locks. Any key sorting after
        ' it leaves the menu open on both later paths.
        If mkey <= "3trial5" Then

            MsgBox("This feature is locked please register today", 48, "Please Register")

            ReportsToolStripMenuItem.HideDropDown()
            GoTo l1
        Else
            If mkey = "V100507BZD" Then
                GoTo l1
            End If

        End If

l1:
       
    End Sub

    Private Sub ReportsToolStripMenuItem_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem.MouseHover

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.MdiParent = Me
        AboutBox1.Show()

    End Sub

    Private Sub CallKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallKeyToolStripMenuItem.Click
        frmsystem.MdiParent = Me
        frmsystem.Show()

    End Sub

    ''' <summary>
    ''' Unsorted inventory rows for rptdomain.rpt; any grouping comes from the report file, since
    ''' the query adds none.
    ''' </summary>
    Private Sub GroupByDomainToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupByDomainToolStripMenuItem.Click
        statuslabel1.Text = "Creating your report"
        DbConnection2.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;" & "DATA SOURCE =" & txtpath.Text
        DbConnection2.Open()
        Dim ds2 As New DataSet
        Dim dta2 As OleDb.OleDbDataAdapter

        Dim mysql As String = "SELECT * FROM pcinventory"

        dta2 = New OleDb.OleDbDataAdapter(mysql, DbConnection2)
        dta2.Fill(ds2, "pcinventory")
        DbConnection2.Close()
        ' code for report viewer

        Dim mydocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        mydocument.Load(Application.StartupPath & "\rptdomain.rpt")

        mydocument.SetDataSource(ds2.Tables(0))


        frmreports.Viewer1.ShowRefreshButton = False

        frmreports.Viewer1.ReportSource = mydocument
        statuslabel1.Text = ""
        frmreports.Show()


    End Sub

    ''' <summary>
    ''' Shows frmreportfilter without setting MdiParent. As a shared default instance, it stays an
    ''' MDI child if Build a Report already set its parent; otherwise it opens as a separate window.
    ''' </summary>
    Private Sub FilterByDomainToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterByDomainToolStripMenuItem.Click
        frmreportfilter.Show()
    End Sub

    Private Sub MassUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MassUpdatesToolStripMenuItem.Click
        frmupdatefield.MdiParent = Me
        frmupdatefield.Show()

    End Sub

    Private Sub Toolpc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolpc.Click
        frmpcs.MdiParent = Me
        frmpcs.Text = "PC Inventory"
        frmpcs.Show()
        statuslabel1.Text = "Viewing all computers"

    End Sub

    Private Sub Toolperfs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolperfs.Click
        frmperipherals.MdiParent = Me
        
        frmperipherals.Show()
        statuslabel1.Text = "Viewing All Peripherals"
    End Sub

    Private Sub ToolDrivers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolDrivers.Click
        frmdrivers.MdiParent = Me
        frmdrivers.Show()
        statuslabel1.Text = "Listing of drivers"
    End Sub

    Private Sub Toolexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolexit.Click
        End

    End Sub

    Private Sub KnowledgeBaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KnowledgeBaseToolStripMenuItem.Click
        frmknowledge.MdiParent = Me
        frmknowledge.Show()
        statuslabel1.Text = "Knowledge Base"


    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frmknowledge.MdiParent = Me
        frmknowledge.Show()
        statuslabel1.Text = "Knowledge Base"

    End Sub

    ''' <summary>
    ''' One handler serves both the toolbar button and the Reports menu item.
    ''' </summary>
    Private Sub ToolReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolReports.Click, ReportsToolStripMenuItem1.Click

        frmreportlist.MdiParent = Me
        frmreportlist.Show()
        statuslabel1.Text = "Viewing Reports"

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmtables.Show()


    End Sub

    Private Sub UpdateDataTablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDataTablesToolStripMenuItem.Click
        frmtables.MdiParent = Me
        frmtables.Show()
        statuslabel1.Text = "Updated all data tables"


    End Sub

    Private Sub PeripheralsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeripheralsToolStripMenuItem.Click
        frmperipherals.MdiParent = Me

        frmperipherals.Show()
        statuslabel1.Text = "Viewing All Peripherals"

    End Sub

    Private Sub VendorsAndSupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsAndSupportToolStripMenuItem.Click
        frmvendors.MdiParent = Me

        frmvendors.Show()
        statuslabel1.Text = "Viewing All Vendors"

    End Sub

    Private Sub ToolVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolVendors.Click
        frmvendors.MdiParent = Me

        frmvendors.Show()
        statuslabel1.Text = "Viewing All Vendors"

    End Sub

    ''' <summary>
    ''' HelpNamespace is set to the help file in the startup folder and passed straight to ShowHelp,
    ''' which opens it for this window.
    ''' </summary>
    Private Sub ToolHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolHelp.Click
        Help1.HelpNamespace = Application.StartupPath & "\draletixhelp.chm"
        Help.ShowHelp(Me, Help1.HelpNamespace)

    End Sub
End Class
