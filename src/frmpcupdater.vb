' Windows Forms child window for adding and editing PC inventory rows in a Jet database whose file
' path is read from frmmain.txtpath when each button is clicked. Add clears the form for a new
' record, save inserts a row keyed by the tag, and update rewrites four columns of the row whose
' serial matches. Each database action opens its own connection and closes it in Finally.
Imports System
Imports System.Management
Public Class frmpcupdater

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Empties all twelve fields and re-enables the tag, manufacturer, model and serial boxes with
    ''' white backgrounds, so a new record's identity fields can be typed.
    ''' </summary>
    Private Sub cmdadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdadd.Click
        txtdomain.Text = ""
        txtexpier.Text = ""
        txtharddrive.Text = ""
        txtman.Text = ""
        txtmemory.Text = ""
        txtmfgdate.Text = ""
        txtmodel.Text = ""
        txtmonths.Text = ""
        txtpcname.Text = ""
        txtserial.Text = ""
        txtsitename.Text = ""
        txttag.Text = ""
        txttag.Enabled = True
        txttag.BackColor = Color.White
        txtman.Enabled = True
        txtman.BackColor = Color.White
        txtmodel.Enabled = True
        txtmodel.BackColor = Color.White
        txtserial.Enabled = True
        txtserial.BackColor = Color.White
        txttag.Focus()
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click

        ' OleDb binds parameters by position, not by name, so the AddWithValue calls below must
        ' stay in the same order as the VALUES list. Every value is passed as the text box string.
        Dim strSQL As String = "INSERT INTO pcinventory (ID, pcname, pcdomain, pcsitename, pcManufacturer, pcmake, pcserial, pcmemory, pcharddrive, pcmfgdate, pcwarranty, pcwarrexpire) VALUES (@ID, @pcname, @pcdomain, @pcsitename, @pcManufacturer, @pcmake, @pcserial, @pcmemory, @pcharddrive, @pcmfgdate, @pcwarranty, @pcwarrexpire)"
        ' The path is read at click time, so a path changed on the main form applies to the next
        ' save.
        Dim conts As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text)
        Dim cmdo As New OleDb.OleDbCommand(strSQL, conts)
        cmdo.Parameters.AddWithValue("@ID", txttag.Text)
        cmdo.Parameters.AddWithValue("@pcname", txtpcname.Text)
        cmdo.Parameters.AddWithValue("@pcdomain", txtdomain.Text)
        cmdo.Parameters.AddWithValue("@pcsitename", txtsitename.Text)
        cmdo.Parameters.AddWithValue("@pcManufacturer", txtman.Text)
        cmdo.Parameters.AddWithValue("@pcmake", txtmodel.Text)
        cmdo.Parameters.AddWithValue("@pcserial", txtserial.Text)
        cmdo.Parameters.AddWithValue("@pcmemory", txtmemory.Text)
        cmdo.Parameters.AddWithValue("@pcharddrive", txtharddrive.Text)
        cmdo.Parameters.AddWithValue("@pcmfgdate", txtmfgdate.Text)
        cmdo.Parameters.AddWithValue("@pcwarranty", txtmonths.Text)
        cmdo.Parameters.AddWithValue("@pcwarrexpire", txtexpier.Text)
        Try
            conts.Open()
            cmdo.ExecuteNonQuery()
            MsgBox("New PC tag " & txttag.Text & " completed")
            ' Clearing happens only after a successful insert, leaving the form ready for the next
            ' tag.
            txtdomain.Text = ""
            txtexpier.Text = ""
            txtharddrive.Text = ""
            txtman.Text = ""
            txtmemory.Text = ""
            txtmfgdate.Text = ""
            txtmodel.Text = ""
            txtmonths.Text = ""
            txtpcname.Text = ""
            txtserial.Text = ""
            txtsitename.Text = ""
            txttag.Text = ""
            txttag.Focus()
        Catch ex As Exception
            ' For example a tag that is already stored: the fields stay for the user to correct.
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on failure, so the connection is never left open by this
            ' handler.
            conts.Close()
        End Try
    End Sub

    Private Sub cmdupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdupdate.Click


        ' Only name, domain, memory and hard drive change; the other fields on the form are not
        ' written. @pcserial is added last because it is the last placeholder in the statement.
        Dim strSQL As String = "UPDATE pcinventory SET pcname = @pcname, pcdomain = @pcdomain, pcmemory = @pcmemory, pcharddrive = @pcharddrive WHERE pcserial=@pcserial;"
        Dim conts As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text)
        Dim cmd As New OleDb.OleDbCommand(strSQL, conts)
        cmd.Parameters.AddWithValue("@pcname", txtpcname.Text)
        cmd.Parameters.AddWithValue("@pcdomain", txtdomain.Text)
        cmd.Parameters.AddWithValue("@pcmemory", txtmemory.Text)
        cmd.Parameters.AddWithValue("@pcharddrive", txtharddrive.Text)
        cmd.Parameters.AddWithValue("@pcserial", txtserial.Text)
        ' With no Catch, an error reaches the caller once Finally has closed the connection. The
        ' success message shows even when no row matched, because the affected-row count is not
        ' checked.
        Try
            conts.Open()
            cmd.ExecuteNonQuery()
            MsgBox("Update of " & txtserial.Text & " completed")
        Finally
            conts.Close()
        End Try

    End Sub

    Private Sub frmpcupdater_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs on Load, so the window opens inside frmmain.
        Me.MdiParent = frmmain

    End Sub

End Class
