Imports System.IO

Public Class SetupTests
    ''' <summary>
    ''' Writes each audit array into its own file audit0.csv, audit1.csv and so on in a fresh
    ''' temporary folder, one element per line, and returns that folder for the importer.
    ''' </summary>
    Private Shared Function AuditFolder(ByVal ParamArray audits()() As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        For i As Integer = 0 To audits.Length - 1
            File.WriteAllLines(Path.Combine(folder, "audit" & i & ".csv"), audits(i))
        Next
        Return folder
    End Function

    Private Shared Function Audit(ByVal serial As String, ByVal name As String) As String()
        ' Each line has five comma-separated fields, with the field label fourth and its value
        ' fifth; the three lines carry the computer name, serial number and memory.
        Return New String() {"1,Audit,2024,Computer Name," & name, "2,Audit,2024,Serial Number," & serial, "3,Audit,2024,Total Memory,8GB"}
    End Function

    ''' <summary>
    ''' Opens the importer from the main menu, points it at the folder and runs the import; the form
    ''' is returned so its counter labels can be checked.
    ''' </summary>
    Private Shared Function Import(ByVal main As frmmain, ByVal folder As String) As frmimporter
        main.ImportComputersToolStripMenuItem.PerformClick()
        Dim importer As frmimporter = Forms.frmimporter
        importer.txtcsv.Text = folder
        importer.cmdimport.PerformClick()
        Return importer
    End Function

    <Fact>
    Public Sub BackupCopiesTheDatabaseIntoTheChosenFolder()
        Gui.Run(Sub()
                    App.Start(True).BackupDatabaseToolStripMenuItem.PerformClick()
                    Dim backup As frmbackup = Forms.frmbackup
                    ' Before a folder is chosen, Backup only shows a message.
                    backup.cmdbackup.PerformClick()
                    Assert.Contains("Choose a folder to back up to first", Messages)
                    backup.lblfolder.Text = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
                    Directory.CreateDirectory(backup.lblfolder.Text)
                    backup.cmdbackup.PerformClick()
                    ' The backup is a byte-for-byte copy of the database file under its fixed
                    ' name.
                    Assert.Equal(File.ReadAllBytes(App.Database), File.ReadAllBytes(Path.Combine(backup.lblfolder.Text, "technodata.mdb")))
                    Assert.Contains("Backup Completed", Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub ImportAddsEachAuditedMachine()
        Gui.Run(Sub()
                    ' Each audit lacks a name that the other has, and one has a line too short to hold a name and value.
                    Dim named() As String = Audit("SA", "LAB01")
                    Dim sized() As String = Audit("SB", "LAB02")
                    ' The first file holds the name, the serial and a one-field line; the second
                    ' holds the serial and memory lines but no name. Label3 reading "2" counts the
                    ' two new serials.
                    Dim importer As frmimporter = Import(App.Start(True), AuditFolder(New String() {named(0), named(1), "Audit complete"}, New String() {sized(1), sized(2)}))
                    Assert.Equal("2", importer.Label3.Text)
                    ' A field absent from an audit is stored as an empty string, not as null.
                    Assert.Equal(New Object() {"SA", "LAB01", ""}, App.Rows("SELECT ID, pcname, pcmemory FROM pcinventory WHERE pcserial = 'SA'").Rows(0).ItemArray)
                    Assert.Equal(New Object() {"SB", "", "8GB"}, App.Rows("SELECT ID, pcname, pcmemory FROM pcinventory WHERE pcserial = 'SB'").Rows(0).ItemArray)
                    Assert.Contains("Your database is now ready", Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub ImportUpdatesAKnownSerialAndSkipsAMalformedLine()
        Gui.Run(Sub()
                    Dim main As frmmain = App.Start(True, "INSERT INTO pcinventory (ID, pcname, pcserial, pcsitename) VALUES ('SA', 'OLD', 'SA', 'North')")
                    Dim known() As String = Audit("SA", "RENAMED")
                    ' The second line has a quote inside a field, so it is reported and skipped
                    ' while the lines around it are still read.
                    Dim importer As frmimporter = Import(main, AuditFolder(New String() {known(0), "4,""bad""line,x,y,z", known(1)}))
                    ' The serial is already known, so no machine is added and one is counted in
                    ' Label4.
                    Assert.Equal("0", importer.Label3.Text)
                    Assert.Equal("1", importer.Label4.Text)
                    ' The name is replaced from the audit, while the site, which the audit lacks,
                    ' keeps its stored value.
                    Assert.Equal(New Object() {"RENAMED", "North"}, App.Rows("SELECT pcname, pcsitename FROM pcinventory").Rows(0).ItemArray)
                    Assert.Contains(Messages, Function(m) m.EndsWith("is not valid and will be skipped."))
                End Sub)
    End Sub

    <Fact>
    Public Sub FreeVersionStopsAtTenPcsOnImportAndOnAdd()
        Gui.Run(Sub()
                    Dim main As frmmain = App.Start(True)
                    Dim audits As New List(Of String())
                    ' Eleven audits are one over the ten-PC limit.
                    For i As Integer = 1 To 11
                        audits.Add(Audit("S" & i, "PC" & i))
                    Next
                    Import(main, AuditFolder(audits.ToArray()))
                    Assert.Equal(10L, App.Rows("SELECT COUNT(*) FROM pcinventory").Rows(0)(0))
                    ' The main window's count follows the number of rows imported.
                    Assert.Equal("10", main.txtcount.Text)
                    Assert.Contains("You are only allowed 10 PC's in the FREE version", Messages)
                    ' Clearing the messages lets the last assertion count only those from the two
                    ' attempts below.
                    Messages.Clear()
                    main.ImportComputersToolStripMenuItem.PerformClick()
                    ' At the limit the import menu shows the notice and leaves the importer
                    ' closed.
                    Assert.False(Forms.frmimporter.Visible)
                    main.Toolpc.PerformClick()
                    Forms.frmpcs.BindingNavigatorAddNewItem.PerformClick()
                    ' Adding from the PC list is blocked the same way and does not open the PC
                    ' editor.
                    Assert.False(Forms.frmpcupdater.Visible)
                    Assert.Equal(New String() {"You are only allowed 10 PC's in the FREE version", "You are only allowed 10 PC's in the FREE version"}, Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub WrongRegistrationKeyKeepsTheTrialKey()
        Gui.Run(Sub()
                    Dim main As frmmain = App.Start(True)
                    main.EnterRegisteredKeyToolStripMenuItem.PerformClick()
                    Dim key As frmkey = Forms.frmkey
                    ' The main window is hidden while the key window is open and shown again once
                    ' the key is refused.
                    Assert.False(main.Visible)
                    Assert.Equal("3trial5", key.txtkey.Text)
                    key.txtkey.Text = "WRONGKEY"
                    key.txtauditkey.Text = "AUDIT1"
                    key.cmdkey.PerformClick()
                    Assert.Contains("You entered a incorrect key", Messages)
                    ' A wrong key leaves the stored key unchanged but still saves the audit key.
                    Assert.Equal(New Object() {"3trial5", "AUDIT1"}, App.Rows("SELECT setkey, setaudit FROM settings").Rows(0).ItemArray)
                    ' The key stored under HKEY_CURRENT_USER stays unchanged as well.
                    Assert.Equal("3trial5", Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\draletix", "serialkey", Nothing))
                    Assert.True(main.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub MassUpdateSetsTheSiteByNamePrefixAndKeepsARunningCount()
        Gui.Run(Sub()
                    Dim main As frmmain = App.Start(True, StartTests.TwoPcs, "INSERT INTO pcinventory (ID, pcname) VALUES ('S3', 'LAB03')")
                    main.MassUpdatesToolStripMenuItem.PerformClick()
                    Dim updater As frmupdatefield = Forms.frmupdatefield
                    updater.txtwas.Text = "LAB"
                    updater.txtupdate.Text = "West"
                    updater.cmdupdate.PerformClick()
                    ' txtwas is matched against the start of each PC name, so "LAB" updates the
                    ' two LAB machines and Label4 shows 2.
                    Assert.Equal("2", updater.Label4.Text)
                    ' Ordered by ID, the second PC keeps its seeded site because its name does not
                    ' start with "LAB".
                    Assert.Equal(New Object() {"West", "South", "West"}, App.Column("SELECT pcsitename FROM pcinventory ORDER BY ID"))
                    updater.txtwas.Text = "OFF"
                    updater.cmdupdate.PerformClick()
                    ' Label4 keeps a running total across clicks: 2 from the first update plus 1
                    ' for "OFF" gives 3.
                    Assert.Equal("3", updater.Label4.Text)
                    Assert.Contains("All updated", Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub DataTablesEditorSavesTheGridBack()
        Gui.Run(Sub()
                    App.Start(True, "INSERT INTO vendors (vename) VALUES ('Acme')").UpdateDataTablesToolStripMenuItem.PerformClick()
                    Dim tables As frmtables = Forms.frmtables
                    ' The settings table is never offered for editing.
                    Assert.DoesNotContain("settings", tables.cmbtables.Items.Cast(Of String)())
                    tables.cmbtables.SelectedItem = "vendors"
                    Dim grid As DataGridView = tables.TablesDataGridView
                    ' Choosing a table loads its rows into the grid.
                    Assert.Equal("Acme", grid.Rows(0).Cells("vename").Value)
                    grid.CurrentCell = grid.Rows(0).Cells("vename")
                    grid.BeginEdit(True)
                    grid.EditingControl.Text = "Acme Ltd"
                    ' Save must commit the pending cell edit and write the grid back to the chosen
                    ' table.
                    tables.cmdsave.PerformClick()
                    Assert.Equal("Acme Ltd", App.Rows("SELECT vename FROM vendors").Rows(0)(0))
                    ' The message reports how many rows were saved.
                    Assert.Contains("1 rows saved", Messages)
                    tables.cmbtables.SelectedItem = "pcinventory"
                    ' When pcinventory is chosen, the grid no longer allows new rows to be added.
                    Assert.False(grid.AllowUserToAddRows)
                End Sub)
    End Sub
End Class
