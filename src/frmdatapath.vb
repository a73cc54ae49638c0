''' <summary>
''' Lets the user pick a data file and saves its path as the first line of datapath.ini beside the
''' executable. On load, the form shows any path already saved there. Saving writes the file, then
''' reads it back into frmmain.txtpath, recounts PCs and closes frmmain.keyConnect before the form
''' closes.
''' </summary>
Public Class frmdatapath
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The path is only taken when the dialog is confirmed; cancelling leaves the text box
        ' unchanged.
        If filedia1.ShowDialog() = DialogResult.OK Then
            txtdatapath.Text = filedia1.FileName
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim vpath As System.IO.StreamWriter

        ' CreateText overwrites any earlier datapath.ini, so only the latest path is kept.
        vpath = System.IO.File.CreateText(Application.StartupPath & "\datapath.ini")
        vpath.WriteLine(txtdatapath.Text)
        vpath.Close()
        MsgBox("Datapath is now saved")
        frmmain.Show()
        Dim path As String = Application.StartupPath & "\" & "datapath.ini"
        Using reader As New System.IO.StreamReader(path)
            Dim line As String = reader.ReadLine()
            Console.WriteLine(line)
            frmmain.txtpath.Text = line
        End Using

        ' The count for the 10-PC limit is taken again for the located file. A file that does not
        ' open leaves the count as it was.
        Try
            frmmain.CountPcs()
        Catch ex As Exception

        Finally
            ' keyConnect is closed whether or not the count throws.
            frmmain.keyConnect.Close()
        End Try

        Me.Close()
    End Sub

    Private Sub frmdatapath_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Without a saved file the text box keeps its designer value.
        If System.IO.File.Exists(Application.StartupPath & "\" & "datapath.ini") = False Then

        Else
            Dim path As String = Application.StartupPath & "\" & "datapath.ini"
            Using reader As New System.IO.StreamReader(path)
                Dim line As String = reader.ReadLine()
                Console.WriteLine(line)
                txtdatapath.Text = line
            End Using

        End If
    End Sub
End Class
