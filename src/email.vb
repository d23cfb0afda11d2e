Imports System.Net.Mail

''' <summary>
''' The program's own mail window. Send hands one message to the SMTP server that App.config's
''' mailSettings name; the sender's address comes from there too.
''' </summary>
Public Class email

    Private Sub SendButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendButton.Click
        Try
            Using message As New MailMessage()
                ' An empty or malformed address throws here, before anything is sent.
                message.To.Add(ToTextBox.Text)
                message.Subject = SubjectTextBox.Text
                message.Body = MessageTextBox.Text
                Using client As New SmtpClient()
                    client.Send(message)
                End Using
            End Using
            StatusLabel.Text = "Your message was sent."
        Catch ex As Exception
            StatusLabel.Text = "Your message was not sent: " & ex.Message
        End Try
    End Sub

End Class
