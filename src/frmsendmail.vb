''' <summary>
''' Sends one mail to the typed address with the typed subject and body, and shows success, or any
''' error from building or sending it, in a message box.
''' </summary>
Public Class frmsendmail

    Private Sub cmdsend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsend.Click
        Try
            Dim mail As New System.Net.Mail.MailMessage()
            mail.To.Add(txtto.Text)
            mail.Subject = txtsubject.Text
            mail.Body = txtmessage.Text
            ' A client made without arguments takes its host and port from the application's
            ' mailSettings configuration.
            Dim client As New System.Net.Mail.SmtpClient()
            client.Send(mail)
            MsgBox("Message sent")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
