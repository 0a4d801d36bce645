Option Compare Text

Public Class SSH

    ''' <summary>
    ''' Connects, lists and disconnects within one click, blocking the window until the remote
    ''' command ends.
    ''' </summary>
    Private Sub ButtonConnect_Click(sender As Object, e As EventArgs) Handles ButtonConnect.Click
        Dim connectionInfo As New Renci.SshNet.PasswordConnectionInfo(
            "server.example",
            "root",
            "<password>")
        Using client = New Renci.SshNet.SshClient(connectionInfo)
            Dim command As Renci.SshNet.SshCommand
            client.Connect()
            ' Result holds only the command's standard output, while any error text goes to the
            ' command's Error property.
            command = client.RunCommand("ls")
            LabelResult.Text = command.Result

            client.Disconnect()
        End Using
    End Sub
End Class
