Imports System.IO
Public Class frmpop1

    Private Sub cmdbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowse.Click
        ' Browse to a folder to copy the a file to 
        ' On Cancel the label keeps the folder, or the prompt, that it had.
        If diafolder1.ShowDialog() = DialogResult.OK Then
            Label4.Text = diafolder1.SelectedPath
        End If
    End Sub

    Private Sub cmdcopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcopy.Click
        ' Copy the file selected to the selected path
        Dim strExtension, strName, strPath As String
        Dim strfilename = Label2.Text
        strExtension = Path.GetExtension(strfilename)
        strName = Path.GetFileNameWithoutExtension(strfilename)
        ' The copy keeps the file name with its extension; e.g. C:\drv\net.inf copied to D:\bak
        ' gives D:\bak\net.inf.
        strPath = Label4.Text & "\" & strName & strExtension
        ' True overwrites any file already at that path. A copy that fails, for example before a
        ' folder is chosen, says why.
        Try
            System.IO.File.Copy(strfilename, strPath, True)
            MsgBox("Backup Completed")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        ' Hide keeps the form alive, so its labels keep their values.
        Me.Hide()
    End Sub
End Class
