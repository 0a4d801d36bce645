''' <summary>
''' Builds a server upload dialog in code: six labelled fields stacked 33 pixels apart and an Upload
''' button. On load, the host, user names, password and local path are read from the registry under
''' HKEY_CURRENT_USER\Software\epp. FilePath is left empty and RemotePath keeps its starting "/".
''' Upload hands off to FormMain.ServerUpload, then hides the form rather than closing it.
''' </summary>
Public Class Server
    Inherits System.Windows.Forms.Form

    Friend WithEvents HostName As New TextBox
    Friend WithEvents UserName As New ComboBox
    Friend WithEvents Password As New TextBox With {.UseSystemPasswordChar = True}
    Friend WithEvents FilePath As New TextBox
    Friend WithEvents LocalPath As New TextBox
    Friend WithEvents RemotePath As New TextBox With {.Text = "/"}
    Friend WithEvents ButtonUpload As New Button With {.Text = "Upload"}

    Public Sub New()
        Text = "Server Upload"
        ClientSize = New Size(400, 245)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ' Fields and Names pair up by index. Each label sits 3 pixels lower than its field so the
        ' text lines up; for i = 2 the label is at y = 81 and the password box at y = 78.
        Dim Fields As Control() = {HostName, UserName, Password, FilePath, LocalPath, RemotePath}
        Dim Names As String() = {"Host Name:", "User Name:", "Password:", "File Path:", "Local Path:", "Remote Path:"}
        For i As Integer = 0 To Fields.Length - 1
            Controls.Add(New Label With {.Text = Names(i), .Location = New Point(12, 15 + i * 33), .AutoSize = True})
            Fields(i).Location = New Point(100, 12 + i * 33)
            Fields(i).Width = 285
            Controls.Add(Fields(i))
        Next
        ButtonUpload.Location = New Point(310, 212)
        Controls.Add(ButtonUpload)
    End Sub

    Private Sub Server_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' What the last upload stored (ServerUpload) is offered again.
        HostName.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "ServerHostName", "")
        ' Several accounts are separated by commas; each gets the file.
        UserName.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "ServerUserNames", "")
        Password.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "ServerPassword", "")
        LocalPath.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "ServerLocalPath", "")
    End Sub

    Private Sub ButtonUpload_Click(sender As Object, e As EventArgs) Handles ButtonUpload.Click
        ' The form is hidden only after ServerUpload returns, so its fields still hold their
        ' values while that call runs.
        FormMain.ServerUpload()
        Me.Hide()
    End Sub
End Class
