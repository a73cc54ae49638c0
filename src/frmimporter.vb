''' <summary>
''' Imports a folder of per-machine CSV files into the pcinventory table of the Jet database whose
''' path frmmain.txtpath holds. cmdbrowse must fill txtcsv before cmdimport will run. For each file,
''' rows are read as name/value pairs into the Pc* text boxes, which then supply the parameters for
''' one INSERT keyed by serial number. If that INSERT throws, an UPDATE on the same serial runs
''' instead. Label3 counts inserted rows and Label4 counts updated rows across the whole run, and
''' Label3 also drives the 10-machine limit.
''' </summary>
Public Class frmimporter

    Private Sub frmimporter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The title names the target database, so the user sees where rows will be written before
        ' importing.
        Me.Text = "Importing into " + frmmain.txtpath.Text

    End Sub

    Private Sub cmdimport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdimport.Click

        If txtcsv.Text = "" Then
            MsgBox("You must browse for the inventory path first!")
            Exit Sub
        End If

        ' The bar runs from 0 to 1000 but only moves when rows are updated. It is set to full once
        ' every file is done.
        Bar1.Minimum = 0
        Bar1.Maximum = 1000

        ' Every file in the top folder is read, whatever its extension. GetFiles does not look in
        ' subfolders.
        Dim folderToProcess As New System.IO.DirectoryInfo(txtcsv.Text + "\")
        Dim arrFiles As System.IO.FileInfo() = folderToProcess.GetFiles()
        Dim _file As System.IO.FileInfo

        Dim dbcommand1 As System.Data.OleDb.OleDbCommand
        Dim strinsdb As String
        Dim dbconnector As System.Data.OleDb.OleDbConnection
        Dim rowsaffected As Integer

        Dim reader As Microsoft.VisualBasic.FileIO.TextFieldParser
        Dim currentRow As String()
        Dim currentField As Integer
        Dim myerror As Microsoft.VisualBasic.FileIO.MalformedLineException

        Dim dbcommand2 As System.Data.OleDb.OleDbCommand
        Dim strupdatedb As String
        Dim rowsaffected2 As Integer


        For Each _file In arrFiles

            ' This check runs before each file. Once Label3 reaches 10 and the audit text compares
            ' at or after "FREE", the form closes without importing the remaining files.
            ' Label3.Text = 10 is compared as a number by late binding.
            If (frmmain.txtaudit.Text >= "FREE") And (Label3.Text = 10) Then
                MsgBox("You are only allowed 10 PC's in the FREE version", MsgBoxStyle.Exclamation, "Please Register")
                ' Before closing, this tells the main form that the limit was reached.
                frmmain.txtcount.Text = 10
                Me.Close()
                Exit Sub
            End If

            System.Console.WriteLine(_file.Name)
            ' Each file starts with empty values, so a name that it lacks is not taken from the
            ' previous file.
            For Each box As Control In Me.Controls
                If TypeOf box Is TextBox AndAlso box.Name.StartsWith("Pc") Then box.Text = ""
            Next
            ' The parser uses the folder text plus the file name, matching the path GetFiles
            ' listed.
            reader = New Microsoft.VisualBasic.FileIO.TextFieldParser(txtcsv.Text + "\" + _file.Name)

            Using reader
                With reader
                    .TextFieldType = FileIO.FieldType.Delimited
                    .SetDelimiters(",")

                    currentField = 0

                    While Not reader.EndOfData
                        Try
                            ' ReadFields splits one line on commas. A malformed line raises
                            ' MalformedLineException, which the Catch below handles.
                            currentRow = .ReadFields()

                            currentField = 0
                            ' The body runs once per row: currentField starts at 0 and becomes 1
                            ' at the end, unless Exit Do leaves early.
                            Do Until currentField = 1

                                ' Each row needs at least five fields, with the field name in the
                                ' fourth and its value in the fifth. A shorter row is skipped.
                                If currentRow.Length < 5 Then Exit Do
                                ' TextBox1 to TextBox5 hold the first five fields of the current
                                ' row. Only the fourth (the name) and the fifth (the value) decide
                                ' which Pc* box is filled. A name not listed below is ignored.
                                TextBox1.Text = currentRow(0)
                                TextBox2.Text = currentRow(1)
                                TextBox3.Text = currentRow(2)

                                TextBox4.Text = currentRow(3)
                                TextBox5.Text = currentRow(4)

                                ' If a name repeats within a file, the last row wins.
                                If TextBox4.Text = "Computer Name" Then
                                    PcnameTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Network Domain" Then
                                    PcdomainTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Site Name" Then
                                    PcsitenameTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Computer Role" Then
                                    PcroleTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Computer Description" Then
                                    PcdescriptionTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Operating System" Then
                                    PcosTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Manufacturer" Then
                                    PcManufacturerTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Product Name" Then
                                    PcmakeTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Serial Number" Then
                                    PcserialTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Asset Tag" Then
                                    PcassettagTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Number Processors" Then
                                    PcprocessorTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Processor Description" Then
                                    PcpromakeTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Total Memory" Then
                                    PcmemoryTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Total Hard Drive" Then
                                    PcharddriveTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "Display" Then
                                    PcdisplayTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "BIOS Version" Then
                                    PcbiosTextBox.Text = TextBox5.Text
                                ElseIf TextBox4.Text = "User Name" Then
                                    PcusernameTextBox.Text = TextBox5.Text
                                End If

                                currentField = currentField + 1
                            Loop

                        Catch myerror
                            ' Only malformed lines are caught here. The row is skipped and reading
                            ' goes on with the next line. Any other exception leaves the sub.
                            MsgBox("Line " & myerror.Message & "is not valid and will be skipped.")
                        End Try
                    End While

                End With
            End Using


            strinsdb = "INSERT INTO pcinventory (ID, pcname, pcdomain, pcsitename, pcrole, pcdescription, pcos, pcManufacturer, pcmake, pcserial, pcassettag, pcprocessor, pcpromake, pcmemory, pcharddrive, pcdisplay, pcbios, pcusername) VALUES (@ID, @pcname, @pcdomain, @pcsitename, @pcrole, @pcdescription, @pcos, @pcManufacturer, @pcmake, @pcserial, @pcassettag, @pcprocessor, @pcpromake, @pcmemory, @pcharddrive, @pcdisplay, @pcbios, @pcusername)"
            ' A new connection is built for each file and closed in the Finally below, so no
            ' connection outlives one file.
            dbconnector = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + frmmain.txtpath.Text)
            dbcommand1 = New System.Data.OleDb.OleDbCommand(strinsdb, dbconnector)
            ' OleDb binds parameters by position, not by name, so the order of AddWithValue calls
            ' must match the order of placeholders in strinsdb. @ID and @pcserial both take the
            ' serial number.
            dbcommand1.Parameters.AddWithValue("@ID", PcserialTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcname", PcnameTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcdomain", PcdomainTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcsitename", PcsitenameTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcrole", PcroleTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcdescription", PcdescriptionTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcos", PcosTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcManufacturer", PcManufacturerTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcmake", PcmakeTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcserial", PcserialTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcassettag", PcassettagTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcprocessor", PcprocessorTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcpromake", PcpromakeTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcmemory", PcmemoryTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcharddrive", PcharddriveTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcdisplay", PcdisplayTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcbios", PcbiosTextBox.Text)
            dbcommand1.Parameters.AddWithValue("@pcusername", PcusernameTextBox.Text)

            ' Any exception from Open or the INSERT is taken as a possible duplicate and sends
            ' control to the UPDATE below. That includes a key violation when the serial is
            ' already stored.
            Try
                dbconnector.Open()
                rowsaffected = dbcommand1.ExecuteNonQuery
                ' VB converts the label text to a number before adding. For example, a label
                ' showing "3" plus 1 inserted row becomes 4.
                Label3.Text = rowsaffected + Label3.Text


            Catch ex As Exception
                '----------Updates the existing record that has the same serial number

                strupdatedb = "UPDATE pcinventory SET pcname = @pcname, pcdomain = @pcdomain, pcrole = @pcrole, pcdescription = @pcdescription, pcos = @pcos, pcmemory = @pcmemory, pcharddrive = @pcharddrive, pcusername = @pcusername WHERE pcserial=@pcserial;"
                dbcommand2 = New System.Data.OleDb.OleDbCommand(strupdatedb, dbconnector)
                ' These calls must follow the placeholder order in strupdatedb, the eight SET
                ' values and then the serial for WHERE, because OleDb binds by position.
                dbcommand2.Parameters.AddWithValue("@pcname", PcnameTextBox.Text)
                dbcommand2.Parameters.AddWithValue("@pcdomain", PcdomainTextBox.Text)
                dbcommand2.Parameters.AddWithValue("@pcrole", PcroleTextBox.Text)
                dbcommand2.Parameters.AddWithValue("@pcdescription", PcdescriptionTextBox.Text)
                dbcommand2.Parameters.AddWithValue("@pcos", PcosTextBox.Text)
                dbcommand2.Parameters.AddWithValue("@pcmemory", PcmemoryTextBox.Text)
                dbcommand2.Parameters.AddWithValue("@pcharddrive", PcharddriveTextBox.Text)
                dbcommand2.Parameters.AddWithValue("@pcusername", PcusernameTextBox.Text)
                dbcommand2.Parameters.AddWithValue("@pcserial", PcserialTextBox.Text)
                ' The Finally here is empty, so an exception from the UPDATE ends the whole
                ' import. The outer Finally still closes the connection first.
                Try
                    rowsaffected2 = dbcommand2.ExecuteNonQuery
                    ' No stored machine has this serial, so the insert failed for another reason.
                    If rowsaffected2 = 0 Then MsgBox(ex.Message)
                    ' Label4 accumulates updated rows the same way Label3 accumulates inserts.
                    Label4.Text = rowsaffected2 + Label4.Text
                    Bar1.Increment(rowsaffected2)
                Finally

                End Try
            Finally
                ' This runs after the insert, after the update, and when the update throws.
                dbconnector.Close()
            End Try
        Next

        ' The bar is forced to full and the message is shown whatever the number of rows written.
        Bar1.Value = 1000
        MsgBox("Your database is now ready")

    End Sub

    Private Sub cmdbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowse.Click
        ' The dialog result is not checked. txtcsv takes whatever SelectedPath holds once the
        ' dialog closes.
        dia1.ShowDialog()
        txtcsv.Text = dia1.SelectedPath

    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click

        Me.Close()
        ' The main form's status text is cleared as this form closes.
        frmmain.statuslabel1.Text = ""

    End Sub


End Class
