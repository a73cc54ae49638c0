Imports System.IO

Public Class StartTests
    ''' <summary>
    ''' Two rows, which is where the count of "2" asserted in the first test comes from.
    ''' </summary>
    Public Const TwoPcs As String = "INSERT INTO pcinventory (ID, pcname, pcdomain, pcsitename, pcmemory, pcserial, pcManufacturer, pcmake) VALUES " &
        "('S1', 'LAB01', 'SALES', 'North', '4GB', 'S1', 'Dell', 'Optiplex'), ('S2', 'OFFICE02', 'ADMIN', 'South', '8GB', 'S2', 'HP', 'Elite')"

    <Fact>
    Public Sub MainWindowLoadReadsSettingsAndCountsPcs()
        Gui.Run(Sub()
                    ' Passing True fills the path box from App.Database, unlike the False start in
                    ' the next test, which leaves it blank.
                    Dim main As frmmain = App.Start(True, TwoPcs)
                    Assert.Equal("Tecno Inventory  Version 1.0.0.0", main.Text)
                    Assert.Equal(App.Database, main.txtpath.Text)
                    Assert.Equal("3trial5", main.txtkey.Text)
                    Assert.Equal("FREE", main.txtaudit.Text)
                    Assert.Equal("2", main.txtcount.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub FirstStartAsksForTheDatabaseAndSaveLocatesItWithItsPcCount()
        Gui.Run(Sub()
                    Dim main As frmmain = App.Start(False)
                    Assert.Equal("", main.txtpath.Text)
                    ' With no saved path, the main window has already shown this path form by the
                    ' time Start returns.
                    Dim path As frmdatapath = Forms.frmdatapath
                    Assert.True(path.Visible)
                    Assert.Equal("You must first set the database path", path.Text)
                    path.txtdatapath.Text = App.Database
                    ' Saving is checked three ways: the path becomes the first line of the Ini
                    ' file, it appears in the main window, and a confirmation message is raised.
                    path.Button2.PerformClick()
                    Assert.Equal(App.Database, File.ReadAllLines(App.Ini)(0))
                    Assert.Equal(App.Database, main.txtpath.Text)
                    Assert.Contains("Datapath is now saved", Messages)
                    ' The window manager makes the main window active again once the path form has
                    ' closed; Xvfb has none, so its Activated is raised here.
                    GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, New Object() {EventArgs.Empty})
                    main.ImportComputersToolStripMenuItem.PerformClick()
                    Assert.True(Forms.frmimporter.Visible)
                    Forms.frmimporter.Close()
                    ' Enumerable.Range(1, 10) yields ('S1'), ('S2') … ('S10'), so the table holds
                    ' exactly 10 PCs.
                    App.Execute("INSERT INTO pcinventory (ID) VALUES " & String.Join(", ", Enumerable.Range(1, 10).Select(Function(i) "('S" & i & "')")))
                    ' Saving the path again makes the main window re-read the PC count; the
                    ' refusal below expects that refreshed count.
                    main.LocateDatabaseToolStripMenuItem.PerformClick()
                    Forms.frmdatapath.Button2.PerformClick()
                    ' Earlier messages are cleared so the refusal is the only message compared.
                    Messages.Clear()
                    main.ImportComputersToolStripMenuItem.PerformClick()
                    Assert.Equal(New String() {"You are only allowed 10 PC's in the FREE version"}, Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub LocatedDatabaseThatIsMissingFailsToOpenAndIsNotCreated()
        Gui.Run(Sub()
                    App.Start(True).Dispose()
                    Dim missing As String = App.Database & ".gone"
                    ' The Ini's first line now names a file that does not exist, so later opens
                    ' fail.
                    File.WriteAllText(App.Ini, missing & vbLf)
                    Dim main As frmmain = Forms.frmmain
                    main.Show()
                    ' Key and count are concatenated so one assertion shows that both stay empty
                    ' when the database cannot be opened.
                    Assert.Equal("", main.txtkey.Text & main.txtcount.Text)
                    main.LocateDatabaseToolStripMenuItem.PerformClick()
                    Forms.frmdatapath.Button2.PerformClick()
                    Assert.Equal("", main.txtcount.Text)
                    ' Opening the missing path must not create an empty database file there.
                    Assert.False(File.Exists(missing))
                End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsProductAndVersion()
        Gui.Run(Sub()
                    App.Start(True).AboutToolStripMenuItem.PerformClick()
                    Dim about As AboutBox1 = Forms.AboutBox1
                    Assert.True(about.Visible)
                    Assert.Equal("Tecno Inventory", about.LabelProductName.Text)
                    Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
                    about.OKButton.PerformClick()
                    ' The OK button closes the about box and disposes it, rather than just hiding
                    ' it.
                    Assert.True(about.IsDisposed)
                End Sub)
    End Sub

    <Fact>
    Public Sub HelpLooksForTheHelpFileBesideTheProgram()
        Gui.Run(Sub()
                    Dim main As frmmain = App.Start(True)
                    main.ToolHelp.PerformClick()
                    ' The help path is the startup folder joined with a backslash and the file
                    ' name.
                    Assert.Equal(Windows.Forms.Application.StartupPath & "\draletixhelp.chm", main.Help1.HelpNamespace)
                End Sub)
    End Sub
End Class
