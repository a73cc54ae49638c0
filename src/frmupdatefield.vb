Imports System.Data.OleDb
Public Class frmupdatefield

    Private Sub frmupdatefield_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmdupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdupdate.Click
        'Create SqlString
        Dim Sqlstring As String = "UPDATE pcinventory SET pcsitename = ? WHERE pcname LIKE ?;"
        'create a connection to the database
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & frmmain.txtpath.Text)
        'set up the query to execute against the database
        Dim comm As New OleDbCommand(Sqlstring, conn)
        ' OLE DB ignores parameter names and binds ? markers in the order added, so this must stay
        ' before the pcname value.
        comm.Parameters.AddWithValue("pcsitename", txtupdate.Text)
        ' Jet through OLE DB uses % as the wildcard, making this a prefix match; an empty box
        ' matches every PC.
        comm.Parameters.AddWithValue("pcname", txtwas.Text & "%")
        'open up the database and execute that query
        Try
            conn.Open() 'open connection
            Dim Howmany As Integer = comm.ExecuteNonQuery
            ' Adds numerically to keep a running total across clicks, e.g. 3 + "5" shows 8.
            Label4.Text = Howmany + Label4.Text
            MsgBox("All updated")
        Catch ex As Exception
            MessageBox.Show(ex.Message()) 'show what went wrong
        Finally
            conn.Close()
        End Try
    End Sub

End Class
