' Lets the user choose the web root folder for the bundled Apache server, saves it under the
' current user's registry key and rewrites Apache's config files with that path. On load, the
' stored path (default C:\www) is shown and each drive is offered as a "<drive>www" choice. Either
' the drive button or the folder browser first saves the path to the registry and then calls
' ChangeWWWPath. ChangeWWWPath rebuilds both config files from templates and, if a fixed restart
' program exists, starts it.
Option Compare Text

Imports System.IO, System.Reflection

Public Class PHPServerPath  

    Private Sub ButtonChange_Click(sender As Object, e As EventArgs) Handles ButtonChange.Click
        ' A missing folder is created first; if that fails, the message is shown and the form
        ' stays open with the registry unchanged.
        If Not Directory.Exists(ListDrive.SelectedItem) Then
            Try
                Directory.CreateDirectory(ListDrive.SelectedItem)
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "WWWPath", ListDrive.SelectedItem)
                ChangeWWWPath(ListDrive.SelectedItem)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "WWWPath", ListDrive.SelectedItem)
            ChangeWWWPath(ListDrive.SelectedItem)
        End If
        Me.Hide()
        FormMain.Focus()
        FormMain.EditorFocus()
    End Sub

    Private Sub PHPServerPath_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' GetValue returns Nothing when the value is absent, and Nothing = "" is True in VB, so
        ' the default applies.
        Dim WWWPath As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "WWWPath", Nothing)
        If WWWPath = "" Then WWWPath = "C:\www"
        CurrentWWWPath.Items.Add(WWWPath)
        CurrentWWWPath.SelectedItem = WWWPath

        Dim drives As System.Collections.ObjectModel.ReadOnlyCollection(Of System.IO.DriveInfo) = My.Computer.FileSystem.Drives
        For Each drive As System.IO.DriveInfo In drives
            ' drive.Name looks like "D:\", giving "D:\www".
            ListDrive.Items.Add(drive.Name & "www")
        Next
        ' The list selects an entry only when the stored path equals one of the drive choices,
        ' such as "C:\www".
        ListDrive.SelectedItem = WWWPath
    End Sub

    Public Sub ChangeWWWPath(WWWPath As String)
        Dim FI As New System.IO.FileInfo(System.Reflection.Assembly.GetExecutingAssembly().Location) 'get path
        Dim Dir As String = FI.Directory.ToString
        ' Copying the templates over the live files first keeps the "[WWWPath]" placeholder
        ' available, so later path changes still find it.
        My.Computer.FileSystem.CopyFile(Dir & "\temp\httpd.conf", Dir & "\server\apache\conf\httpd.conf", True) 'If need overwrite, set overwrite to true
        My.Computer.FileSystem.CopyFile(Dir & "\temp\httpd-vhosts.conf", Dir & "\server\apache\conf\extra\httpd-vhosts.conf", True) 'If need overwrite, set overwrite to true

        Dim Content As String = My.Computer.FileSystem.ReadAllText(Dir & "\server\apache\conf\httpd.conf").Replace("[WWWPath]", WWWPath)
        My.Computer.FileSystem.WriteAllText(Dir & "\server\apache\conf\httpd.conf", Content, False)

        Content = My.Computer.FileSystem.ReadAllText(Dir & "\server\apache\conf\extra\httpd-vhosts.conf").Replace("[WWWPath]", WWWPath)
        My.Computer.FileSystem.WriteAllText(Dir & "\server\apache\conf\extra\httpd-vhosts.conf", Content, False)


        ' The restart program runs hidden, and the call does not wait for it to finish.
        If System.IO.File.Exists("C:\Mirevik\E++\server\xampp_restart.exe") = True Then
            Dim info As New ProcessStartInfo()
            info.FileName = "C:\Mirevik\E++\server\xampp_restart.exe"
            info.WindowStyle = ProcessWindowStyle.Hidden
            Dim proc As Process
            proc = Process.Start(info)
        End If

    End Sub
    Private Sub ButtonSetFolderPath_Click(sender As Object, e As EventArgs) Handles ButtonSetFolderPath.Click
        FolderBrowserDialog1.ShowDialog()
        If Directory.Exists(FolderBrowserDialog1.SelectedPath) Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "WWWPath", FolderBrowserDialog1.SelectedPath)
            ChangeWWWPath(FolderBrowserDialog1.SelectedPath)
            ' Unlike the drive button, this path keeps the form open and refreshes the displayed
            ' current path.
            CurrentWWWPath.Items.Clear()
            CurrentWWWPath.Items.Add(FolderBrowserDialog1.SelectedPath)
            CurrentWWWPath.SelectedItem = FolderBrowserDialog1.SelectedPath
            
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes without saving anything; Hide keeps the form instance for reuse.
        Me.Hide()
        FormMain.Focus()
        FormMain.EditorFocus()

    End Sub
End Class
