''' <summary>
''' Drives the report screens through the report list window, the report filter window and the main
''' menu's report items, checking each report the viewer opens. Each test starts the program with
''' seeded rows and clicks through the forms; Shown then asserts that the viewer is visible on the
''' expected report file and returns the grid's second column. For PC reports that column holds PC
''' names and for the driver report it holds models, and the arrays compare order as well as
''' content.
''' </summary>
Public Class ReportsTests
    Private Const Drivers As String = "INSERT INTO pcdrivers (drmodel, drhardware, drlocation) VALUES ('Elite', 'Video', '/drivers/elite-video.inf')"

    ' The report window is open on the report and shows its rows; returns their second column.
    Private Shared Function Shown(ByVal report As String) As Object()
        Assert.True(Forms.frmreports.Visible)
        Assert.Equal(report, Forms.frmreports.Viewer1.ReportName.Text)
        Dim grid As DataGridView = Forms.frmreports.Viewer1.Grid
        ' The second column is taken by index and its name is passed to App.Cells.
        Return App.Cells(grid, grid.Columns(1).Name)
    End Function

    <Fact>
    Public Sub MainMenuReportsListsByName()
        Gui.Run(Sub()
                    ' The third PC is inserted before the two from StartTests.TwoPcs yet is
                    ' expected last, so the report is ordered by name.
                    App.Start(True, "INSERT INTO pcinventory (ID, pcname) VALUES ('S9', 'ZULU09')", StartTests.TwoPcs).ReportsToolStripMenuItem1.PerformClick()
                    Dim list As frmreportlist = Forms.frmreportlist
                    Assert.True(list.Visible)
                    ' Selecting the item's text in the list box chooses the report that View
                    ' opens.
                    list.ListBox1.SelectedItem = "List by Name"
                    list.cmdview.PerformClick()
                    Assert.Equal(New Object() {"LAB01", "OFFICE02", "ZULU09"}, Shown("rptbyname.rpt"))
                End Sub)
    End Sub

    <Fact>
    Public Sub ReportListByDomainFilterByDomainAndDrivers()
        Gui.Run(Sub()
                    App.Start(True, StartTests.TwoPcs, Drivers).ToolReports.PerformClick()
                    Dim list As frmreportlist = Forms.frmreportlist
                    list.ListBox1.SelectedItem = "List by Domain"
                    list.cmdview.PerformClick()
                    Assert.Equal(New Object() {"LAB01", "OFFICE02"}, Shown("rptdomain.rpt"))
                    list.ListBox1.SelectedItem = "List All Drivers"
                    list.cmdview.PerformClick()
                    ' The one seeded driver row gives a single model.
                    Assert.Equal(New Object() {"Elite"}, Shown("rptdrivers.rpt"))
                    list.ListBox1.SelectedItem = "Filter By Domain"
                    ' Filter By Domain opens the filter window instead of the viewer.
                    list.cmdview.PerformClick()
                    Dim filter As frmreportfilter = Forms.frmreportfilter
                    Assert.True(filter.Visible)
                    filter.txtdomain.Text = "ADM"
                    filter.cmdreport.PerformClick()
                    ' Of the two PCs only the one matching the domain text "ADM" remains in the
                    ' report.
                    Assert.Equal(New Object() {"OFFICE02"}, Shown("rptdomain.rpt"))
                End Sub)
    End Sub

    <Fact>
    Public Sub ReportsMenuIsLockedForTheTrialKeyAndItsItemsRunTheReports()
        Gui.Run(Sub()
                    Dim main As frmmain = App.Start(True, StartTests.TwoPcs, Drivers)
                    main.ReportsToolStripMenuItem.PerformClick()
                    ' The top Reports item shows only the locked notice, while its sub-items below
                    ' still run their reports.
                    Assert.Equal(New String() {"This feature is locked please register today"}, Messages)
                    main.GroupByNameToolStripMenuItem.PerformClick()
                    Assert.Equal(New Object() {"LAB01", "OFFICE02"}, Shown("rptbyname.rpt"))
                    main.GroupByDomainToolStripMenuItem.PerformClick()
                    Assert.Equal(New Object() {"LAB01", "OFFICE02"}, Shown("rptdomain.rpt"))
                    main.FilterByNameToolStripMenuItem.PerformClick()
                    ' The name-filter report opened from the menu lists both PCs.
                    Assert.Equal(New Object() {"LAB01", "OFFICE02"}, Shown("rptfiltername.rpt"))
                    main.ListDriversToolStripMenuItem.PerformClick()
                    Assert.Equal(New Object() {"Elite"}, Shown("rptdrivers.rpt"))
                    main.FilterByDomainToolStripMenuItem.PerformClick()
                    ' As from the list, the domain filter item opens the filter window.
                    Assert.True(Forms.frmreportfilter.Visible)
                End Sub)
    End Sub
End Class
