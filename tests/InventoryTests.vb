Imports System.IO

Public Class InventoryTests
    ''' <summary>
    ''' Three driver rows, one for each of the two PC models and one whose model equals the model in
    ''' Printer; the finder tests rely on these pairings.
    ''' </summary>
    Private Const Drivers As String = "INSERT INTO pcdrivers (drmodel, drhardware, drlocation) VALUES " &
        "('Optiplex', 'Sound', '/drivers/optiplex-sound.inf'), ('Elite', 'Video', '/drivers/elite-video.inf'), ('LBP6030', 'Printer', '/drivers/lbp6030.inf')"
    Private Const Printer As String = "INSERT INTO Perlist (permanu, permodel, perclass, perlocation, perserial) VALUES ('Canon', 'LBP6030', 'Printer', 'Office', 'P1')"
    ''' <summary>
    ''' Its model has no row in Drivers, which lets the finder test check an empty driver grid in
    ''' peripheral mode.
    ''' </summary>
    Private Const Scanner As String = "INSERT INTO Perlist (permanu, permodel, perclass, perlocation, perserial) VALUES ('Epson', 'V600', 'Scanner', 'Lab', 'P2')"

    <Fact>
    Public Sub PeripheralsListSaveAndRowClick()
        Gui.Run(Sub()
                    ' Seeds one Perlist row with Printer, then opens the peripherals window from
                    ' the main toolbar.
                    App.Start(True, Printer).Toolperfs.PerformClick()
                    Dim peripherals As frmperipherals = Forms.frmperipherals
                    ' Column DataGridViewTextBoxColumn3 holds the model, so it identifies the
                    ' listed peripherals.
                    Assert.Equal(New Object() {"LBP6030"}, App.Cells(peripherals.PerlistDataGridView, "DataGridViewTextBoxColumn3"))
                    peripherals.cmdadd.PerformClick()
                    peripherals.txtman.Text = "Epson"
                    peripherals.txtmodel.Text = "V600"
                    peripherals.txtclass.Text = "Scanner"
                    peripherals.txtlocation.Text = "Lab"
                    peripherals.txtserial.Text = "P2"
                    peripherals.cmdsave.PerformClick()
                    ' Save writes all five text boxes into one new Perlist row, found here by its
                    ' serial.
                    Assert.Equal(New Object() {"Epson", "V600", "Scanner", "Lab", "P2"}, App.Rows("SELECT permanu, permodel, perclass, perlocation, perserial FROM Perlist WHERE perserial = 'P2'").Rows(0).ItemArray)
                    ' The grid is refreshed after Save and now lists the seeded model and then the
                    ' new one.
                    Assert.Equal(New Object() {"LBP6030", "V600"}, App.Cells(peripherals.PerlistDataGridView, "DataGridViewTextBoxColumn3"))
                    App.ClickRow(peripherals.PerlistDataGridView, 0)
                    ' Clicking the first row copies every field of the seeded peripheral back into
                    ' the text boxes.
                    Assert.Equal(New String() {"Canon", "LBP6030", "Printer", "Office", "P1"}, New String() {peripherals.txtman.Text, peripherals.txtmodel.Text, peripherals.txtclass.Text, peripherals.txtlocation.Text, peripherals.txtserial.Text})
                    ' The trigger aborts every later insert into Perlist, so the next Save hits a
                    ' database error.
                    App.Execute("CREATE TRIGGER refuse BEFORE INSERT ON Perlist BEGIN SELECT RAISE(ABORT, 'Perlist is full'); END")
                    peripherals.cmdsave.PerformClick()
                    ' The error text must reach a message box, which Gui closes and records,
                    ' rather than escape as an exception that Gui.Run would rethrow.
                    Assert.Contains(Messages, Function(m) m.Contains("Perlist is full"))
                End Sub)
    End Sub

    <Fact>
    Public Sub DriversFollowManufacturerAndModelInPcAndPeripheralMode()
        Gui.Run(Sub()
                    ' Seeds two PCs, both peripherals and all three driver rows before opening the
                    ' driver finder.
                    App.Start(True, StartTests.TwoPcs, Printer, Scanner, Drivers).ToolDrivers.PerformClick()
                    Dim finder As frmdrivers = Forms.frmdrivers
                    ' In PC mode the model box starts on the first PC's model and the grid shows
                    ' that model's single driver path.
                    Assert.Equal("Optiplex", finder.datacombo2.Text)
                    Assert.Equal(New Object() {"/drivers/optiplex-sound.inf"}, App.Cells(finder.DataGridView1, "DataGridViewTextBoxColumn4"))
                    ' Changing the manufacturer text refills the model box and the grid for that
                    ' manufacturer's PC.
                    finder.datacombo1.Text = "HP"
                    Assert.Equal("Elite", finder.datacombo2.Text)
                    Assert.Equal(New Object() {"/drivers/elite-video.inf"}, App.Cells(finder.DataGridView1, "DataGridViewTextBoxColumn4"))
                    ' Checking perbox switches to peripheral mode and clears pcbox, so the two
                    ' boxes act as exclusive choices.
                    App.Click(finder.perbox)
                    Assert.False(finder.pcbox.Checked)
                    Assert.Equal("LBP6030", finder.datacombo2.Text)
                    ' Only one peripheral belongs to the printer's manufacturer, so the model list
                    ' has exactly one entry.
                    Assert.Equal(1, finder.datacombo2.Items.Count)
                    Assert.Equal(New Object() {"/drivers/lbp6030.inf"}, App.Cells(finder.DataGridView1, "DataGridViewTextBoxColumn4"))
                    finder.datacombo1.Text = "Epson"
                    Assert.Equal("V600", finder.datacombo2.Text)
                    ' The scanner's model has no driver row, so the grid is empty.
                    Assert.Empty(App.Cells(finder.DataGridView1, "DataGridViewTextBoxColumn4"))
                    finder.CopyDriverToolStripMenuItem.PerformClick()
                    ' With no driver row selected, Copy Driver does not open the copy window.
                    Assert.False(Forms.frmpop1.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub AddDriverListsItForTheChosenModel()
        Gui.Run(Sub()
                    ' No driver rows are seeded, so the grid starts empty and the added row is the
                    ' only one in pcdrivers.
                    App.Start(True, StartTests.TwoPcs).LocateDriversToolStripMenuItem.PerformClick()
                    Dim finder As frmdrivers = Forms.frmdrivers
                    finder.datacombo1.Text = "HP"
                    finder.cmdaddnew.PerformClick()
                    ' Add New fills the model box from the model chosen in the finder.
                    Assert.Equal("Elite", finder.txtmodel.Text)
                    finder.Combohardware.Text = "Network Card"
                    finder.txtlocation.Text = "/drivers/elite-nic.inf"
                    finder.cmdadd.PerformClick()
                    ' The confirmation text is compared whole against the recorded messages.
                    Assert.Contains("Driver Added to listings", Messages)
                    Assert.Equal(New Object() {"Elite", "Network Card", "/drivers/elite-nic.inf"}, App.Rows("SELECT drmodel, drhardware, drlocation FROM pcdrivers").Rows(0).ItemArray)
                    ' After adding, the grid is reloaded and shows the new driver for the chosen
                    ' model.
                    Assert.Equal(New Object() {"/drivers/elite-nic.inf"}, App.Cells(finder.DataGridView1, "DataGridViewTextBoxColumn4"))
                End Sub)
    End Sub

    <Fact>
    Public Sub CopyDriverCopiesTheFileIntoTheChosenFolder()
        ' A unique temporary folder holds a source driver file, a README and an empty "to"
        ' subfolder used as the copy target.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(Path.Combine(folder, "to"))
        Dim driver As String = Path.Combine(folder, "optiplex-sound.inf")
        File.WriteAllText(driver, "[Version]")
        File.WriteAllText(Path.Combine(folder, "README"), "notes")
        Gui.Run(Sub()
                    ' Both driver rows belong to the second PC's model and point at the files just
                    ' written, so the copies can be checked on disk.
                    App.Start(True, StartTests.TwoPcs, "INSERT INTO pcdrivers (drmodel, drhardware, drlocation) VALUES ('Elite', 'Sound', '" & driver & "'), ('Elite', 'Notes', '" & Path.Combine(folder, "README") & "')").ToolDrivers.PerformClick()
                    Dim finder As frmdrivers = Forms.frmdrivers
                    finder.datacombo1.Text = "HP"
                    ' The current cell chooses which driver row Copy Driver takes its path from.
                    finder.DataGridView1.CurrentCell = finder.DataGridView1.Rows(0).Cells("DataGridViewTextBoxColumn4")
                    finder.CopyDriverToolStripMenuItem.PerformClick()
                    Dim copier As frmpop1 = Forms.frmpop1
                    ' The copy window shows the source path in Label2.
                    Assert.Equal(driver, copier.Label2.Text)
                    Dim prompt As String = copier.Label4.Text
                    ' With Cancel as the answer, the folder dialog opened by Browse is dismissed,
                    ' and Label4 must keep its original prompt.
                    Gui.DialogAnswer = DialogResult.Cancel
                    copier.cmdbrowse.PerformClick()
                    Gui.DialogAnswer = DialogResult.OK
                    Assert.Equal(prompt, copier.Label4.Text)
                    copier.cmdcopy.PerformClick()
                    ' Copying with no folder chosen produces exactly one message, and it is not
                    ' the completion notice.
                    Assert.Single(Messages)
                    Assert.DoesNotContain("Backup Completed", Messages)
                    ' The path is set on the dialog before Browse, so the OK answer Gui gives
                    ' keeps it as the chosen folder.
                    copier.diafolder1.SelectedPath = Path.Combine(folder, "to")
                    copier.cmdbrowse.PerformClick()
                    copier.cmdcopy.PerformClick()
                    Assert.Contains("Backup Completed", Messages)
                    ' The second row is copied through the same copy window, which still holds the
                    ' folder chosen above.
                    finder.DataGridView1.CurrentCell = finder.DataGridView1.Rows(1).Cells("DataGridViewTextBoxColumn4")
                    finder.CopyDriverToolStripMenuItem.PerformClick()
                    copier.cmdcopy.PerformClick()
                End Sub)
        ' Checked after Gui.Run returns, when every step on the UI thread has finished.
        Assert.Equal("[Version]", File.ReadAllText(Path.Combine(folder, "to", "optiplex-sound.inf")))
        Assert.Equal("notes", File.ReadAllText(Path.Combine(folder, "to", "README")))
    End Sub

    <Fact>
    Public Sub CopyAllDriversCopiesEveryListedDriverIntoTheChosenFolder()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Dim target As String = Path.Combine(folder, "to")
        Directory.CreateDirectory(target)
        File.WriteAllText(Path.Combine(folder, "sound.inf"), "sound")
        File.WriteAllText(Path.Combine(folder, "video.sys"), "video")
        ' The target already holds an older video.sys, so the final check proves that Copy All
        ' overwrites existing files.
        File.WriteAllText(Path.Combine(target, "video.sys"), "older")
        Gui.Run(Sub()
                    App.Start(True, StartTests.TwoPcs, "INSERT INTO pcdrivers (drmodel, drhardware, drlocation) VALUES ('Elite', 'Sound', '" & Path.Combine(folder, "sound.inf") & "'), ('Elite', 'Video', '" & Path.Combine(folder, "video.sys") & "')").ToolDrivers.PerformClick()
                    Dim finder As frmdrivers = Forms.frmdrivers
                    finder.datacombo1.Text = "HP"
                    ' The dialog's path is set in advance; Gui's DialogAnswer then decides whether
                    ' the dialog confirms it.
                    finder.diafolder1.SelectedPath = target
                    Gui.DialogAnswer = DialogResult.Cancel
                    finder.CopyAllDriversToolStripMenuItem.PerformClick()
                    ' Cancelling the folder dialog must copy nothing.
                    Assert.False(File.Exists(Path.Combine(target, "sound.inf")))
                    Gui.DialogAnswer = DialogResult.OK
                    finder.CopyAllDriversToolStripMenuItem.PerformClick()
                    ' One completion notice covers the whole batch, and the cancelled run added no
                    ' message.
                    Assert.Equal(New String() {"Backup Completed"}, Messages)
                End Sub)
        ' Both files match their sources, including the one that replaced "older".
        Assert.Equal(New String() {"sound", "video"}, New String() {File.ReadAllText(Path.Combine(target, "sound.inf")), File.ReadAllText(Path.Combine(target, "video.sys"))})
    End Sub

    <Fact>
    Public Sub KnowledgeBaseSavesListsAndFillsTopics()
        Gui.Run(Sub()
                    ' One topic is seeded so that the grid holds both it and the topic saved
                    ' below.
                    App.Start(True, "INSERT INTO knowledge (knowtitle) VALUES ('VPN setup')").KnowledgeBaseToolStripMenuItem.PerformClick()
                    Dim knowledge As frmknowledge = Forms.frmknowledge
                    knowledge.txttype.Text = "Install Notes"
                    knowledge.txttitle.Text = "Printer drivers"
                    knowledge.txtmemo.Text = "Use the vendor package"
                    knowledge.cmdsave.PerformClick()
                    ' The saved date must equal the text shown in txtdate, and type and memo are
                    ' stored with the title.
                    Assert.Equal(New Object() {knowledge.txtdate.Text, "Install Notes", "Use the vendor package"}, App.Rows("SELECT knowdate, knowtype, knowdescription FROM knowledge WHERE knowtitle = 'Printer drivers'").Rows(0).ItemArray)
                    ' The expected order puts the newly saved topic before the seeded one.
                    Assert.Equal(New Object() {"Printer drivers", "VPN setup"}, App.Cells(knowledge.KnowledgeDataGridView, "DataGridViewTextBoxColumn4"))
                    knowledge.cmdadd.PerformClick()
                    ' Add clears title and memo; the type box is cleared here by the test, so only
                    ' title and memo show what Add does.
                    knowledge.txttype.Text = ""
                    Assert.Equal("", knowledge.txttitle.Text & knowledge.txtmemo.Text)
                    App.ClickRow(knowledge.KnowledgeDataGridView, 0)
                    ' Clicking the first row refills type, title and memo from the saved topic.
                    Assert.Equal(New String() {"Install Notes", "Printer drivers", "Use the vendor package"}, New String() {knowledge.txttype.Text, knowledge.txttitle.Text, knowledge.txtmemo.Text})
                End Sub)
    End Sub

    <Fact>
    Public Sub KnowledgePrintShowsTopicsStartingWithTheTitle()
        Gui.Run(Sub()
                    ' Two of the three seeded titles start with "VPN", so that prefix should match
                    ' exactly two topics.
                    App.Start(True, "INSERT INTO knowledge (knowtitle) VALUES ('VPN setup'), ('VPN tokens'), ('Printers')").ToolStripButton1.PerformClick()
                    Dim knowledge As frmknowledge = Forms.frmknowledge
                    knowledge.txttitle.Text = "VPN"
                    knowledge.cmdprint.PerformClick()
                    Assert.Equal("rptknowledge.rpt", Forms.frmreports.Viewer1.ReportName.Text)
                    ' The viewer's grid is bound to a DataTable whose two rows are the matching
                    ' topics.
                    Assert.Equal(2, CType(Forms.frmreports.Viewer1.Grid.DataSource, DataTable).Rows.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub KnowledgeEmailSendsTheTopicThroughTheConfiguredSmtpServer()
        ' A minimal SMTP server on loopback port 2525 records everything the program sends; the
        ' test expects the program's mail to arrive here.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 2525)
        listener.Start()
        Dim received As New Text.StringBuilder
        Dim server As New Threading.Thread(Sub()
                                               Using client As Net.Sockets.TcpClient = listener.AcceptTcpClient()
                                                   Dim reader As New StreamReader(client.GetStream())
                                                   Dim writer As New StreamWriter(client.GetStream()) With {.AutoFlush = True, .NewLine = vbCrLf}
                                                   ' The 220 greeting must come first, because an SMTP
                                                   ' client waits for it before sending any command.
                                                   writer.WriteLine("220 localhost")
                                                   Dim line As String = reader.ReadLine()
                                                   While line IsNot Nothing
                                                       received.AppendLine(line)
                                                       ' After DATA the server answers 354 and records
                                                       ' message lines until the lone "." that ends the
                                                       ' message, then accepts it with 250.
                                                       If line.StartsWith("DATA") Then
                                                           writer.WriteLine("354 go on")
                                                           Do
                                                               line = reader.ReadLine()
                                                               received.AppendLine(line)
                                                           Loop Until line = "."
                                                           writer.WriteLine("250 queued")
                                                       ElseIf line.StartsWith("QUIT") Then
                                                           writer.WriteLine("221 bye")
                                                           Exit While
                                                       Else
                                                           ' Every other command, such as the greeting and
                                                           ' recipient commands, gets a plain 250 reply.
                                                           writer.WriteLine("250 ok")
                                                       End If
                                                       line = reader.ReadLine()
                                                   End While
                                               End Using
                                           End Sub)
        ' Only one client is accepted, so only one of the two sends below can be delivered.
        server.Start()
        Try
            Gui.Run(Sub()
                        App.Start(True).KnowledgeBaseToolStripMenuItem.PerformClick()
                        Dim knowledge As frmknowledge = Forms.frmknowledge
                        knowledge.txttitle.Text = "VPN setup"
                        knowledge.txtmemo.Text = "Install the client"
                        ' Email opens the send-mail window with the topic title as subject.
                        knowledge.cmdemail.PerformClick()
                        Dim mail As frmsendmail = Forms.frmsendmail
                        Assert.Equal("VPN setup", mail.txtsubject.Text)
                        mail.cmdsend.PerformClick()
                        ' Sending with no recipient yields one message and no delivery.
                        Assert.Equal(1, Messages.Count)
                        mail.txtto.Text = "help@example.com"
                        mail.cmdsend.PerformClick()
                        ' The second message, after a recipient is entered, confirms the send.
                        Assert.Equal("Message sent", Messages(1))
                    End Sub)
            ' The server thread finishes once the session ends; five seconds is the limit.
            Assert.True(server.Join(5000))
            Assert.Contains("RCPT TO:<help@example.com>", received.ToString())
            Assert.Contains("Subject: VPN setup", received.ToString())
            ' The recipient, subject header and memo text must all appear in what the server
            ' recorded.
            Assert.Contains("Install the client", received.ToString())
        Finally
            ' Stopping the listener in Finally releases the port even when the test fails.
            listener.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub VendorsListSaveAndRowClick()
        Gui.Run(Sub()
                    ' One vendor with a phone number is seeded to check that a row click fills the
                    ' form.
                    App.Start(True, "INSERT INTO vendors (vename, vephone) VALUES ('Acme', '555-0100')").ToolVendors.PerformClick()
                    Dim vendors As frmvendors = Forms.frmvendors
                    vendors.cmdadd.PerformClick()
                    vendors.txtname.Text = "Globex"
                    vendors.txtcontact.Text = "Hank"
                    vendors.txtproduct.Text = "Laptops"
                    vendors.cmdsave.PerformClick()
                    ' Contact and product are stored on the row found by the new vendor's name.
                    Assert.Equal(New Object() {"Hank", "Laptops"}, App.Rows("SELECT vecontact, veproduct FROM vendors WHERE vename = 'Globex'").Rows(0).ItemArray)
                    ' The grid lists the seeded vendor first and the saved one second.
                    Assert.Equal(New Object() {"Acme", "Globex"}, App.Cells(vendors.VendorsDataGridView, "vename"))
                    App.ClickRow(vendors.VendorsDataGridView, 0)
                    ' The seeded vendor has no product, so its box is empty after the click.
                    Assert.Equal(New String() {"Acme", "555-0100", ""}, New String() {vendors.txtname.Text, vendors.txtphone.Text, vendors.txtproduct.Text})
                End Sub)
    End Sub

    ' Types a value into a cell of the grid's first row, as a user does before pressing Save.
    Private Shared Sub Edit(ByVal grid As DataGridView, ByVal column As String, ByVal value As String)
        ' Making the cell current is required before BeginEdit, which edits only the current cell.
        grid.CurrentCell = grid.Rows(0).Cells(column)
        grid.BeginEdit(True)
        ' The text stays in the editing control and is not yet committed to the cell, so the Save
        ' button under test must finish the edit for the value to reach the database.
        grid.EditingControl.Text = value
    End Sub

    <Fact>
    Public Sub SaveButtonsWriteTheGridEdits()
        Gui.Run(Sub()
                    ' Seeds rows in all four tables so that each window's grid has a first row to
                    ' edit.
                    Dim main As frmmain = App.Start(True, StartTests.TwoPcs, Printer, Drivers, "INSERT INTO knowledge (knowtitle) VALUES ('VPN setup')")
                    main.Toolpc.PerformClick()
                    Edit(Forms.frmpcs.PcinventoryDataGridView, "DataGridViewTextBoxColumn2", "LAB09")
                    ' Adds a row with only an ID straight to the DataTable behind the PC grid.
                    CType(Forms.frmpcs.PcinventoryDataGridView.DataSource, DataTable).Rows.Add("S3")
                    ' The PC Save button is clicked twice in a row.
                    Forms.frmpcs.PcinventoryBindingNavigatorSaveItem.PerformClick()
                    Forms.frmpcs.PcinventoryBindingNavigatorSaveItem.PerformClick()
                    main.Toolperfs.PerformClick()
                    Edit(Forms.frmperipherals.PerlistDataGridView, "DataGridViewTextBoxColumn3", "LBP7000")
                    Forms.frmperipherals.PerlistBindingNavigatorSaveItem.PerformClick()
                    main.ToolDrivers.PerformClick()
                    Edit(Forms.frmdrivers.DataGridView1, "DataGridViewTextBoxColumn4", "/drivers/optiplex-audio.inf")
                    Forms.frmdrivers.PcdriversBindingNavigatorSaveItem.PerformClick()
                    main.ToolStripButton1.PerformClick()
                    Edit(Forms.frmknowledge.KnowledgeDataGridView, "DataGridViewTextBoxColumn4", "VPN client")
                    Forms.frmknowledge.KnowledgeBindingNavigatorSaveItem.PerformClick()
                    ' Ordered by ID, the first PC carries the edited name and the second is
                    ' unchanged; only these two names are listed.
                    Assert.Equal(New Object() {"LAB09", "OFFICE02"}, App.Column("SELECT pcname FROM pcinventory ORDER BY ID"))
                    Assert.Equal(New Object() {"LBP7000"}, App.Column("SELECT permodel FROM Perlist"))
                    ' Only the first driver row's path changes; the other two keep their seeded
                    ' values.
                    Assert.Equal(New Object() {"/drivers/optiplex-audio.inf", "/drivers/elite-video.inf", "/drivers/lbp6030.inf"}, App.Column("SELECT drlocation FROM pcdrivers ORDER BY ID"))
                    ' The single seeded topic carries the edited title.
                    Assert.Equal(New Object() {"VPN client"}, App.Column("SELECT knowtitle FROM knowledge"))
                End Sub)
    End Sub
End Class
