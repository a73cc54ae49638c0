''' <summary>
''' Drives the computers window through its buttons, menu items and grid clicks, then checks the
''' grid, the count label, the text boxes and the database rows that result. Each test runs inside
''' Gui.Run and begins with OpenComputers, which starts the program afresh with a seed the
''' assertions show as LAB01 (serial S1) and OFFICE02 (serial S2). The last test uses two Gui.Run
''' blocks, and the second block reuses the computers window the first one left open.
''' </summary>
Public Class ComputersTests
    ''' <summary>
    ''' Start with located True writes datapath.ini with the new database path before the main
    ''' window opens; the toolbar button then opens frmpcs.
    ''' </summary>
    Private Shared Function OpenComputers() As frmpcs
        App.Start(True, StartTests.TwoPcs).Toolpc.PerformClick()
        Return Forms.frmpcs
    End Function

    ''' <summary>
    ''' Reads the grid column, by its designer column name, that holds the PC names the tests
    ''' compare against.
    ''' </summary>
    Private Shared Function Names(ByVal pcs As frmpcs) As Object()
        Return App.Cells(pcs.PcinventoryDataGridView, "DataGridViewTextBoxColumn2")
    End Function

    <Fact>
    Public Sub ComputersListFiltersByMemoryAndUnfilters()
        Gui.Run(Sub()
                    Dim pcs As frmpcs = OpenComputers()
                    Assert.Equal("2", pcs.Label2.Text)
                    pcs.txtmemory.Text = "8"
                    pcs.cmdfilter.PerformClick()
                    ' The text 8 matches OFFICE02's 8GB, so the memory value need not be typed in
                    ' full.
                    Assert.Equal(New Object() {"OFFICE02"}, Names(pcs))
                    Assert.Equal("1", pcs.Label2.Text)
                    pcs.cmdunfilter.PerformClick()
                    Assert.Equal(New Object() {"LAB01", "OFFICE02"}, Names(pcs))
                    Assert.Equal("", pcs.txtmemory.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub NameDomainAndSiteFiltersMatchByPrefix()
        Gui.Run(Sub()
                    Dim pcs As frmpcs = OpenComputers()
                    pcs.txtname.Text = "LAB"
                    pcs.cmdfilter2.PerformClick()
                    Assert.Equal(New Object() {"LAB01"}, Names(pcs))
                    pcs.txtdomain.Text = "ADM"
                    pcs.cmdfilter3.PerformClick()
                    ' Each filter starts from all rows rather than narrowing the last one: ADM
                    ' lists OFFICE02 even though the LAB name filter left only LAB01.
                    Assert.Equal(New Object() {"OFFICE02"}, Names(pcs))
                    pcs.txtsite.Text = "Nor"
                    pcs.cmdsite.PerformClick()
                    ' Site Nor lists LAB01 alone, again from all rows, not from the OFFICE02 the
                    ' domain filter left.
                    Assert.Equal(New Object() {"LAB01"}, Names(pcs))
                End Sub)
    End Sub

    <Fact>
    Public Sub RowClickFillsTheFilterBoxes()
        Gui.Run(Sub()
                    Dim pcs As frmpcs = OpenComputers()
                    App.ClickRow(pcs.PcinventoryDataGridView, 1)
                    ' Row index 1 is OFFICE02, and the click copies its memory, name, domain and
                    ' site into the four filter boxes.
                    Assert.Equal(New String() {"8GB", "OFFICE02", "ADMIN", "South"}, New String() {pcs.txtmemory.Text, pcs.txtname.Text, pcs.txtdomain.Text, pcs.txtsite.Text})
                    pcs.txtname.Text = "NONE"
                    pcs.cmdfilter2.PerformClick()
                    ' The NONE filter leaves no row listed, so this click has no current row and
                    ' must leave the boxes untouched instead of failing.
                    App.Click(pcs.PcinventoryDataGridView)
                    Assert.Equal("NONE", pcs.txtname.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedPcBySerial()
        Gui.Run(Sub()
                    Dim pcs As frmpcs = OpenComputers()
                    App.ClickRow(pcs.PcinventoryDataGridView, 0)
                    Assert.True(pcs.BindingNavigatorDeleteItem.Enabled)
                    pcs.BindingNavigatorDeleteItem.PerformClick()
                    ' Row 0 is LAB01 with serial S1. Only S2 remains in the database, so the
                    ' delete matched on serial, and the grid, count label and binding source all
                    ' drop to one.
                    Assert.Equal(New Object() {"S2"}, App.Column("SELECT pcserial FROM pcinventory"))
                    Assert.Equal(New Object() {"OFFICE02"}, Names(pcs))
                    Assert.Equal("1", pcs.Label2.Text)
                    Assert.Equal(1, pcs.PcinventoryBindingSource.Count)
                    App.ClickRow(pcs.PcinventoryDataGridView, 0)
                    pcs.DeleteToolStripMenuItem.PerformClick()
                    Assert.Empty(App.Column("SELECT pcserial FROM pcinventory"))
                    Assert.Equal("0", pcs.Label2.Text)
                    ' With no rows left, both deletes are clicked again and must add nothing to
                    ' Messages.
                    pcs.BindingNavigatorDeleteItem.PerformClick()
                    pcs.DeleteToolStripMenuItem.PerformClick()
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub UpdateOpensTheUpdaterWithTheSelectedPc()
        Gui.Run(Sub()
                    Dim pcs As frmpcs = OpenComputers()
                    App.ClickRow(pcs.PcinventoryDataGridView, 1)
                    pcs.UpdateToolStripMenuItem.PerformClick()
                    Dim updater As frmpcupdater = Forms.frmpcupdater
                    Assert.True(updater.Visible)
                    ' Opened for update, the updater hides save and locks the serial box, which
                    ' the later update test shows is the key the update matches on.
                    Assert.False(updater.cmdsave.Visible)
                    Assert.Equal(New String() {"S2", "OFFICE02", "HP", "Elite", "8GB"}, New String() {updater.txtserial.Text, updater.txtpcname.Text, updater.txtman.Text, updater.txtmodel.Text, updater.txtmemory.Text})
                    Assert.False(updater.txtserial.Enabled)
                End Sub)
    End Sub

    <Fact>
    Public Sub AddAndUpdateOpenTheUpdaterAsOneChildWindow()
        Gui.Run(Sub()
                    Dim pcs As frmpcs = OpenComputers()
                    App.ClickRow(pcs.PcinventoryDataGridView, 0)
                    For Each opener As ToolStripItem In New ToolStripItem() {pcs.BindingNavigatorAddNewItem, pcs.UpdateToolStripMenuItem}
                        Dim updater As frmpcupdater = Forms.frmpcupdater
                        Dim created As Integer = 0
                        ' Counting HandleCreated shows that each opener creates the updater's
                        ' window once, as an MDI child of the main window. Forms.frmpcupdater is
                        ' read afresh on each pass because closing disposes the previous default
                        ' instance.
                        AddHandler updater.HandleCreated, Sub() created += 1
                        opener.PerformClick()
                        Assert.Equal(1, created)
                        Assert.Same(Forms.frmmain, updater.MdiParent)
                        updater.cmdclose.PerformClick()
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub PrintShowsTheListedPcsInTheReportViewer()
        Gui.Run(Sub()
                    Dim pcs As frmpcs = OpenComputers()
                    pcs.txtname.Text = "OFF"
                    pcs.cmdfilter2.PerformClick()
                    pcs.PrintToolStripButton.PerformClick()
                    Dim viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer = Forms.frmreports.Viewer1
                    Assert.True(Forms.frmreports.Visible)
                    ' The name filter OFF leaves one PC listed, and print hands exactly that row
                    ' to rptfilter1.rpt in the frmreports viewer.
                    Assert.Equal("rptfilter1.rpt", viewer.ReportName.Text)
                    Assert.Equal(1, CType(viewer.Grid.DataSource, DataTable).Rows.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub PcUpdaterAddsAPcThenUpdatesOneBySerialAndClears()
        Gui.Run(Sub()
                    Dim pcs As frmpcs = OpenComputers()
                    pcs.BindingNavigatorAddNewItem.PerformClick()
                    Dim updater As frmpcupdater = Forms.frmpcupdater
                    Assert.False(updater.cmdupdate.Visible)
                    updater.txttag.Text = "T3"
                    updater.txtserial.Text = "S3"
                    updater.txtpcname.Text = "NEW03"
                    updater.cmdsave.PerformClick()
                    ' A successful save reports the new tag, clears the boxes, and stores the tag
                    ' in the ID column next to the typed name.
                    Assert.Contains("New PC tag T3 completed", Messages)
                    Assert.Equal("", updater.txtserial.Text)
                    Assert.Equal(New Object() {"T3", "NEW03"}, App.Rows("SELECT ID, pcname FROM pcinventory WHERE pcserial = 'S3'").Rows(0).ItemArray)
                    Messages.Clear()
                    updater.txttag.Text = "T3"
                    updater.txtserial.Text = "S4"
                    ' A second save that reuses tag T3 with serial S4 produces exactly one message
                    ' and leaves the boxes as typed, unlike the save above.
                    updater.cmdsave.PerformClick()
                    Assert.Single(Messages)
                    Assert.Equal("S4", updater.txtserial.Text)
                    updater.cmdclose.PerformClick()
                End Sub)
        ' Row 0 of the window left open is the S1 PC, which the update below renames and gives
        ' 32GB, matched by its serial.
        Gui.Run(Sub()
                    Dim pcs As frmpcs = Forms.frmpcs
                    App.ClickRow(pcs.PcinventoryDataGridView, 0)
                    pcs.UpdateToolStripMenuItem.PerformClick()
                    Dim updater As frmpcupdater = Forms.frmpcupdater
                    updater.txtpcname.Text = "RENAMED01"
                    updater.txtmemory.Text = "32GB"
                    updater.cmdupdate.PerformClick()
                    Assert.Contains("Update of S1 completed", Messages)
                    Assert.Equal(New Object() {"RENAMED01", "32GB"}, App.Rows("SELECT pcname, pcmemory FROM pcinventory WHERE pcserial = 'S1'").Rows(0).ItemArray)
                    ' Add after an update empties the boxes and unlocks the serial box for a new
                    ' entry.
                    updater.cmdadd.PerformClick()
                    Assert.Equal("", updater.txtserial.Text)
                    Assert.True(updater.txtserial.Enabled)
                End Sub)
    End Sub
End Class
