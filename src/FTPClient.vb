' Browses FTP folders, one tab per site, and opens a chosen file in FormMain for editing. On load,
' a registry string of "|"-separated entries, each with "^"-separated fields, becomes one tab per
' site, with the site's ftp URL kept in that tab's ToolTipText. Connect picks credentials for the
' selected tab and starts BackgroundConnect on a new thread, which fills ListFiles from a
' directory listing while holding ListingLock. The folder double-click and Button1 rewrite the tab
' URL one level down or up and then relist, and Button2 downloads the selected file into a temp
' folder. Option Compare Text makes "=" and "<>" string tests here case-insensitive.
Option Compare Text
Imports System.IO
Imports System.Net
Imports System.Text
Public Class FTPClient
    Dim UploadFileName As String
    Dim FileInfoName As String
    Dim DeleteFileName As String
    ''' <summary>
    ''' Set True while a listing runs and reset in the Finally block, so it is False again even
    ''' after a failed listing.
    ''' </summary>
    Dim ThreadExist As Boolean = False
    Dim DownloadFileName As String
    Dim UserName As String
    Dim Password As String
    ''' <summary>
    ''' Ensures one BackgroundConnect run at a time, so two threads never clear and refill ListFiles
    ''' together.
    ''' </summary>
    Dim ListingLock As New Object

    ''' <summary>
    ''' Looks up the user name and password for the selected tab, then lists that tab's folder on a
    ''' new thread.
    ''' </summary>
    Sub Connect()
        Dim AppPath As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", Nothing)

        Dim startInfoLineArray() As String = Split(AppPath, "|")
        For Each itemInListLine As String In startInfoLineArray
            Dim startInfo() As String = Split(itemInListLine, "^")
            ' The loop does not stop at a match, so the last matching entry wins; with no match,
            ' the credentials from the previous tab stay in use.
            If startInfo(0) = TabControlFolder.SelectedTab.Text Then
                Me.UserName = Trim(startInfo(2))
                Me.Password = Trim(startInfo(3))
            End If
        Next
        Dim thread1 As System.Threading.Thread = New System.Threading.Thread(AddressOf BackgroundConnect)
        thread1.Start()

    End Sub
    ''' <summary>
    ''' Runs on a worker thread, requests a detailed listing of the tab's URL and adds one ListFiles
    ''' row per entry whose line splits into nine tokens.
    ''' </summary>
    Sub BackgroundConnect()
        ' Lets this worker thread set control properties without the cross-thread exception.
        Control.CheckForIllegalCrossThreadCalls = False
        Dim index As Integer
        index = 0
        SyncLock ListingLock
        Try
            Dim fileinfolist() As String
            Dim FtpWebRequestObject As FtpWebRequest
            Dim FtpWebResponseObject As FtpWebResponse
            Dim StreamReaderObject As StreamReader
            Dim StreamObject As Stream
            Dim ItemCount As Integer
            ThreadExist = True
            ToolStripStatusBar.Visible = True
            ListFiles.Items.Clear()
            ToolStripStatusBar.Text = "Connecting to " & TabControlFolder.SelectedTab.Text
            TextBox1.Text = TabControlFolder.SelectedTab.ToolTipText
            FtpWebRequestObject = CType(FtpWebRequest.Create(TabControlFolder.SelectedTab.ToolTipText), FtpWebRequest)
            FtpWebRequestObject.Method = WebRequestMethods.Ftp.ListDirectoryDetails
            FtpWebRequestObject.Credentials = New NetworkCredential(Me.UserName, Me.Password)
            FtpWebResponseObject = CType(FtpWebRequestObject.GetResponse, FtpWebResponse)
            StreamObject = FtpWebResponseObject.GetResponseStream()
            StreamReaderObject = New StreamReader(StreamObject)
            ' A trailing CRLF yields an empty last line, which has too few tokens to become a row.
            fileinfolist = Split(StreamReaderObject.ReadToEnd, vbCrLf)
            StreamReaderObject.Close()
            FtpWebResponseObject.Close()
            For Each itemInListLine As String In fileinfolist
                ' Collapses runs of spaces so that each column becomes one token; "drwxr-xr-x   2
                ' u g 4096 Jan 10 12:00 docs" gives nine tokens, with the name last.
                While itemInListLine.IndexOf("  ") <> -1
                    itemInListLine = itemInListLine.Replace("  ", " ")
                End While
                Dim FileParameters = Split(itemInListLine.Trim, " ")
                ItemCount = FileParameters.Count
                ' Contains is a String method and stays case-sensitive under Option Compare Text.
                If Not itemInListLine.Contains("access-logs") Then

                    ' Names that contain spaces split into more than nine tokens and are not
                    ' listed.
                    If ItemCount = 9 Then
                        If FileParameters(8) <> "." And FileParameters(8) <> ".." Then
                            Dim FileFilename As String = FileParameters(8)
                            ListFiles.Items.Add(FileFilename)

                            ' index counts rows in the order they were added after Clear, so it
                            ' points at the row just added; token 4 is the size.
                            ListFiles.Items(index).SubItems.Add(FileParameters(4))

                            If FileParameters(0).ToLower.StartsWith("d") Then
                                ListFiles.Items(index).SubItems.Add("Folder")
                            Else
                                ListFiles.Items(index).SubItems.Add("File")
                            End If

                            ' Modified shows only the month and day tokens; token 7 (time or year)
                            ' is dropped.
                            ListFiles.Items(index).SubItems.Add(FileParameters(5) & " " & FileParameters(6))
                            ListFiles.Items(index).SubItems.Add(FileParameters(0))
                            index += 1
                        End If
                    End If
                End If
            Next
            ToolStripStatusBar.Visible = False
        Catch ex As Exception
            ToolStripStatusBar.Visible = False
            MsgBox(ex.Message)
        Finally
            ThreadExist = False
        End Try
        End SyncLock
    End Sub


    ''' <summary>
    ''' Column order matters, because the double-click handler reads SubItems(2) as the Type column.
    ''' </summary>
    Private Sub FTPClient_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ListFiles.View = View.Details
        ListFiles.Columns.Add("Name", 150, HorizontalAlignment.Left)
        ListFiles.Columns.Add("Size", 75, HorizontalAlignment.Left)
        ListFiles.Columns.Add("Type", 50, HorizontalAlignment.Left)
        ListFiles.Columns.Add("Modified", 75, HorizontalAlignment.Left)
        ListFiles.Columns.Add("Attributes", 75, HorizontalAlignment.Left)
        Dim AppPath As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", Nothing)
        Dim index As Integer
        Dim startInfoLineArray() As String = Split(AppPath, "|")
        For Each itemInListLine As String In startInfoLineArray
            Dim startInfo() As String = Split(itemInListLine, "^")
            ' Entries with fewer than two fields get no tab; Connect still reads fields 2 and 3
            ' for the tabs that are made.
            If startInfo.Length < 2 Then Continue For
            TabControlFolder.TabPages.Add(startInfo(0))
            index = TabControlFolder.TabPages.Count - 1
            Dim FtpDir As String = startInfo(1)
            If Not FtpDir.Contains("ftp://") Then
                FtpDir = "ftp://" & FtpDir
            End If
            TabControlFolder.TabPages.Item(index).ToolTipText = FtpDir
        Next
        If TabControlFolder.SelectedTab IsNot Nothing Then Connect()
    End Sub

    ''' <summary>
    ''' Opens a folder by appending its name to the tab URL, so the tab itself remembers the current
    ''' path.
    ''' </summary>
    Private Sub ListFiles_DoubleClick(sender As Object, e As System.EventArgs) Handles ListFiles.DoubleClick
        If ListFiles.SelectedItems.Item(0).SubItems(2).Text = "Folder" Then
            TabControlFolder.SelectedTab.ToolTipText = TabControlFolder.SelectedTab.ToolTipText & "/" & ListFiles.SelectedItems.Item(0).Text
            TextBox1.Text = TabControlFolder.SelectedTab.ToolTipText
            Dim thread1 As System.Threading.Thread = New System.Threading.Thread(AddressOf BackgroundConnect)
            thread1.Start()
        End If
    End Sub

    Private Sub ListFiles_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListFiles.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim tempString As String
        tempString = TabControlFolder.SelectedTab.ToolTipText.TrimEnd("/"c)
        If tempString.LastIndexOf("/") <= tempString.IndexOf("//") + 1 Then
            Exit Sub
        End If
        While Not tempString.Substring(tempString.Length - 1, 1) = "/"
            tempString = tempString.Substring(0, tempString.Length - 1)
        End While
        TabControlFolder.SelectedTab.ToolTipText = tempString.Substring(0, tempString.Length - 1)
        TextBox1.Text = TabControlFolder.SelectedTab.ToolTipText
        Dim thread1 As System.Threading.Thread = New System.Threading.Thread(AddressOf BackgroundConnect)
        thread1.Start()
    End Sub
    ''' <summary>
    ''' Downloads the first selected item as UTF-8 text into FormMain.AppPath\temp, opens it there
    ''' and shows the FTP edit panel.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        If ListFiles.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        DownloadFileName = ListFiles.SelectedItems.Item(0).Text
        Dim TempFolder As String = FormMain.AppPath & "\temp\"
        Dim LocalFilePath As String = TempFolder & DownloadFileName
        ' Skips the download when the name resolves outside the temp folder, for example a name
        ' beginning with "..\".
        If Not IsInsideFolder(TempFolder, LocalFilePath) Then
            Exit Sub
        End If

        Dim FtpWebRequestObject As FtpWebRequest = CType(FtpWebRequest.Create(TabControlFolder.SelectedTab.ToolTipText & "/" & DownloadFileName), FtpWebRequest)
        FtpWebRequestObject.Method = WebRequestMethods.Ftp.DownloadFile
        FtpWebRequestObject.Credentials = New NetworkCredential(Me.UserName, Me.Password)
        Dim FtpWebResponseObject As FtpWebResponse = CType(FtpWebRequestObject.GetResponse, FtpWebResponse)
        Dim StreamObject As Stream = FtpWebResponseObject.GetResponseStream()
        Dim StreamReaderObject As New StreamReader(StreamObject, Encoding.UTF8)
        FormMain.FileSaveEncoding(LocalFilePath, StreamReaderObject.ReadToEnd(), "UTF-8 without BOM")
        StreamReaderObject.Close()
        FtpWebResponseObject.Close()
        FormMain.FileOpen(LocalFilePath)
        ' Copies the file name, folder URL and credentials into FormMain's FTP text boxes.
        FormMain.TextBoxFTPTempFileName.Text = DownloadFileName
        FormMain.TextBoxFTPHostNamePath.Text = TabControlFolder.SelectedTab.ToolTipText
        FormMain.TextBoxFTPUserName.Text = Me.UserName
        FormMain.TextBoxFTPPassword.Text = Me.Password

        ' A collapsed footer is reopened at 100 pixels; a footer with any other height keeps it.
        If FormMain.PanelFooter.Height = 0 Then
            FormMain.PanelFooter.Height = 100
        End If
        FormMain.PanelFooter.Visible = True
        FormMain.LabelFind.Text = "Edit FTP File"
        FormMain.TreeViewFind.Visible = False
        FormMain.Log.Visible = False
        FormMain.TreeViewDebug.Visible = False
        FormMain.PanelFTPEditFile.Visible = True
        FormMain.Border(0)

    End Sub

    ''' <summary>
    ''' Appending the separator before the prefix test stops "C:\app\temp2\x" from counting as
    ''' inside "C:\app\temp". The test ignores case.
    ''' </summary>
    Private Function IsInsideFolder(ByVal baseFolder As String, ByVal filePath As String) As Boolean
        Dim fullBase As String = Path.GetFullPath(baseFolder)
        If Not fullBase.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
            fullBase &= Path.DirectorySeparatorChar
        End If
        Return Path.GetFullPath(filePath).StartsWith(fullBase, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Sub ButtonConnect_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Each click starts a new listing thread, and ListingLock makes these threads run one after
    ''' another.
    ''' </summary>
    Private Sub TabControlFolder_Click(sender As System.Object, e As System.EventArgs) Handles TabControlFolder.Click
        Connect()
    End Sub

    Private Sub TabControlFolder_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControlFolder.SelectedIndexChanged

    End Sub

End Class
