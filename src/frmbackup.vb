Imports System.IO
''' <summary>
''' Copies the database file whose path frmmain.txtpath holds into a folder the user picks, and
''' overwrites any copy of the same name already there.
''' </summary>
Public Class frmbackup

    Private Sub cmdbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowse.Click
        If diafolder1.ShowDialog() = DialogResult.OK Then
            lblfolder.Text = diafolder1.SelectedPath
        End If
    End Sub

    Private Sub cmdbackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbackup.Click
        ' The label stays empty until browse returns OK, so no copy is attempted before a folder
        ' has been chosen.
        If lblfolder.Text = "" Then
            MsgBox("Choose a folder to back up to first")
            Exit Sub
        End If
        Dim source As String = frmmain.txtpath.Text
        File.Copy(source, Path.Combine(lblfolder.Text, Path.GetFileName(source)), True)
        MsgBox("Backup Completed")
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
