' Handles FTP uploads and site browsing for accounts stored in the registry under the epp key, and
' keeps the favourite-folder and session menus in step with their registry values. Account records
' are a "|"-separated list of "^"-separated fields: name, host, user, password, local path, remote
' path and site URL. The handlers look up a record by its menu caption and copy its fields into
' form-level fields such as HostName, UserName, Password, LocalPath and RemotePath. They then
' start a background thread that reads those fields rather than arguments, so the fields must be
' set before the thread starts, and another handler run meanwhile overwrites them. Option Compare
' Text makes the "=" comparisons case-insensitive, so a caption "mysite" matches a stored name
' "MySite", while String.Contains stays case-sensitive.
Option Compare Text

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uploads the one file at ServerFilePath to a single remote URL once for each user name in the
    ''' comma-separated UserName, all sharing one Password. Each user gets a passive-mode attempt
    ''' and then an active-mode retry. Names whose two attempts both fail are gathered in UserName2.
    ''' </summary>
    Public Sub BackgroundServerUpload()
        Try
            Dim Ext As String

            Dim UserName2 As String = ""
            ' WM_NOTIFY is 0 while the loop runs and is set to 78 in Finally, whether the uploads
            ' succeed or not.
            WM_NOTIFY = 0
            ' VB Split returns one empty element for an empty string, so an empty UserName still
            ' makes one pass, with an empty user name.
            Dim ServerUserNameArray() As String = Split(UserName, ",")
            Dim UserNameItem As String

            For Each UserNameItem In ServerUserNameArray
                Dim FileDetails As New System.IO.FileInfo(ServerFilePath)
                ToolStripStatusBar.Text = "Uploading /" & UserNameItem & ": " & FileDetails.Name
                Ext = FileDetails.Extension

                Try
                    Dim ftpRequest As Net.FtpWebRequest = Net.WebRequest.Create(HostName & RemotePath & RemoteFilePath)
                    ftpRequest.Credentials = New Net.NetworkCredential(UserNameItem, Password)
                    ftpRequest.Method = Net.WebRequestMethods.Ftp.UploadFile
                    ftpRequest.UsePassive = True
                    ' Wrapping the extension in pipes matches whole entries only, so ".htm" cannot
                    ' match inside "|.html|". ".css" selects ASCII mode and ".png" selects binary.
                    ' Contains is case-sensitive, so ".CSS" goes binary, and an empty extension
                    ' gives "||", which is absent, so binary.
                    If "|.php|.html|.htm|.css|.js|.xml|".Contains("|" & Ext & "|") Then
                        ftpRequest.UseBinary = False
                    Else
                        ftpRequest.UseBinary = True
                    End If
                    ' The whole file is read into memory again on every attempt for every user.
                    Dim MyFileContent As Byte() = System.IO.File.ReadAllBytes(ServerFilePath)
                    Using rs As IO.Stream = ftpRequest.GetRequestStream
                        rs.Write(MyFileContent, 0, MyFileContent.Length)
                    End Using
                    ' The sound plays once for each user whose upload succeeds.
                    My.Computer.Audio.Play(AppPath & "\done.wav")
                Catch ex As Exception

                    ' Any exception from the passive attempt leads to this retry in active mode;
                    ' only a failure here counts the user as failed.
                    Try
                        Dim ftpRequest As Net.FtpWebRequest = Net.WebRequest.Create(HostName & RemotePath & RemoteFilePath)
                        ftpRequest.Credentials = New Net.NetworkCredential(UserNameItem, Password)
                        ftpRequest.Method = Net.WebRequestMethods.Ftp.UploadFile
                        ftpRequest.UsePassive = False

                        If "|.php|.html|.htm|.css|.js|.xml|".Contains("|" & Ext & "|") Then
                            ftpRequest.UseBinary = False
                        Else
                            ftpRequest.UseBinary = True
                        End If
                        Dim MyFileContent As Byte() = System.IO.File.ReadAllBytes(ServerFilePath)
                        Using rs As IO.Stream = ftpRequest.GetRequestStream
                            rs.Write(MyFileContent, 0, MyFileContent.Length)
                        End Using
                        My.Computer.Audio.Play(AppPath & "\done.wav")
                    Catch ex2 As Exception
                        ' The failed names are joined with commas in the same format as UserName,
                        ' so the saved value has the same shape as the list that was read.
                        If UserName2 = "" Then
                            UserName2 = UserNameItem
                        Else
                            UserName2 &= "," & UserNameItem
                        End If
                    End Try
                End Try
            Next

            ' Overwrites ServerUserNames with only the failed names, or with an empty string when
            ' every user succeeded.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "ServerUserNames", UserName2)
            ' The failed list appears as the editable default text, so it can be copied; the box's
            ' return value is discarded.
            InputBox("Faild List", , UserName2)
            ToolStripStatusBar.Visible = False

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ToolStripStatusBar.Visible = False
            WM_NOTIFY = 78
        End Try

    End Sub

    Public Sub Download(ByVal SiteName As String)
        'This sub will try to connect a ftp account and then display the files.

        FTPSiteName = SiteName
        Dim FTPList As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", Nothing)
        Dim FTPListArray() As String = Split(FTPList, "|")
        Dim FTPSetting As String
        For Each FTPSetting In FTPListArray
            ' Field indices: 0 name, 1 host, 2 user, 3 password, 4 local path, 5 remote path and,
            ' where FTPDownload reads it, 6 site URL.
            FTPAccountArray = Split(FTPSetting, "^")
            If FTPAccountArray(0) = SiteName Then
                'figure out the account info.
                HostName = Trim(FTPAccountArray(1))
                UserName = Trim(FTPAccountArray(2))
                Password = Trim(FTPAccountArray(3))
                LocalPath = Trim(FTPAccountArray(4))
                RemotePath = Trim(FTPAccountArray(5))

                If HostName.StartsWith("http://") Then
                    HostName = HostName.Replace("http://", "")
                End If

                If HostName.StartsWith("www.") Then
                    HostName = HostName.Replace("www.", "")
                End If

                If Not HostName.Contains("ftp://") Then
                    HostName = "ftp://" & HostName
                End If

                ToolStripStatusBar.Visible = True
                ' The thread takes no arguments and reads HostName, UserName, Password and the
                ' path fields set above.
                Dim BackgroundThread As New Threading.Thread(AddressOf Me.BackgroundDownload)
                BackgroundThread.Start()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Uploads every path in the "|"-separated UploadMultiFiles. It derives each remote path by
    ''' removing LocalPath and turning backslashes into slashes. Example: LocalPath "C:\site" and
    ''' file "C:\site\css\a.css" give "\css\a.css", then "/css/a.css". Replace removes every
    ''' occurrence of LocalPath, not only the leading one.
    ''' </summary>
    Public Sub BackgroundUploadMulti()
        Try
            Dim FilesArray() As String
            FilesArray = Split(UploadMultiFiles, "|")
            Dim FilePath As String

            For Each FilePath In FilesArray
                Dim FileDetails As New System.IO.FileInfo(FilePath)
                ToolStripStatusBar.Text = "Uploading " & FileDetails.Name

                'Upload local to server
                RemoteFilePath = FilePath.Replace(LocalPath, "")
                RemoteFilePath = RemoteFilePath.Replace("\", "/")

                Try
                    ' The first try uses the framework's default FTP mode. Only an error message
                    ' containing " PASV ", spaces included and case-sensitive, leads to an
                    ' active-mode retry. Any other failure just raises ConnectionShow.
                    My.Computer.Network.UploadFile(FilePath, HostName & RemotePath & RemoteFilePath, UserName, Password)
                Catch ex As Exception
                    ' ConnectionError keeps the message of the latest failure only.
                    ConnectionError = ex.Message
                    If ConnectionError.Contains(" PASV ") Then
                        Try
                            Dim ftpRequest As Net.FtpWebRequest = Net.WebRequest.Create(HostName & RemotePath & RemoteFilePath)
                            ftpRequest.Credentials = New Net.NetworkCredential(UserName, Password)
                            ftpRequest.Method = Net.WebRequestMethods.Ftp.UploadFile
                            ftpRequest.UsePassive = False

                            Dim MyFileContent As Byte() = System.IO.File.ReadAllBytes(FilePath)
                            Dim rs As IO.Stream = ftpRequest.GetRequestStream
                            rs.Write(MyFileContent, 0, MyFileContent.Length)
                            rs.Close()
                            rs.Dispose()
                            My.Computer.Audio.Play(AppPath & "\done.wav")
                        Catch ex2 As Exception
                            ToolStripStatusBar.Visible = False
                            ' A failed file does not stop the loop; the remaining files are still
                            ' attempted.
                            ConnectionShow = True
                        End Try
                    Else
                        ToolStripStatusBar.Visible = False
                        ConnectionShow = True
                    End If
                End Try
            Next

            ' This final sound plays after the loop even when some files failed.
            My.Computer.Audio.Play(AppPath & "\done.wav")
            ToolStripStatusBar.Visible = False

        Catch ex As Exception
            ToolStripStatusBar.Visible = False
            ConnectionShow = True
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    ''' <summary>
    ''' Menu handler that opens the Ftp form for the caption "Site Manager". For any other caption
    ''' it treats the editor's selected text as a path relative to that account's local folder and
    ''' passes it to Upload. Without Exit For, each record whose name matches triggers its own
    ''' upload.
    ''' </summary>
    Public Sub FTPUploadSelected(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.ToString = "Site Manager" Then
            Ftp.Visible = False
            Call Ftp.Show(Me)
        Else
            ' Nothing happens when no text is selected.
            If Not GetSelText() = "" Then
                Dim FTPList As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", Nothing)
                Dim FTPListArray() As String = Split(FTPList, "|")
                Dim FTPSetting As String
                For Each FTPSetting In FTPListArray
                    FTPAccountArray = Split(FTPSetting, "^")
                    If FTPAccountArray(0) = sender.ToString Then
                        'figure out the account info.
                        LocalPath = Trim(FTPAccountArray(4))
                        Dim TransferFilePath As String
                        TransferFilePath = LocalPath & "\" & GetSelText().Replace("/", "\")
                        ' Joining can double a separator. LocalPath "C:\site\" plus selection
                        ' "css/a.css" becomes "C:\site\css\a.css".
                        TransferFilePath = TransferFilePath.Replace("\\", "\")
                        Upload(sender.ToString, TransferFilePath)
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the account named by the clicked item into the shared fields and shows the site's tree
    ''' page in AxWebBrowser1, swapping it in for the other side panels. No file is transferred
    ''' here. The loop has no Exit For, so the last matching record wins; if none match, the fields
    ''' and SiteURL keep the values of the previous account.
    ''' </summary>
    Public Sub FTPDownload(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CurrentSiteName = sender.ToString
            ToolStripButtonUpload.ToolTipText = "Upload File > " & CurrentSiteName

            Dim FTPList As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", Nothing)
            Dim FTPListArray() As String = Split(FTPList, "|")
            Dim FTPSetting As String

            For Each FTPSetting In FTPListArray
                FTPAccountArray = Split(FTPSetting, "^")

                If FTPAccountArray(0) = sender.ToString Then
                    'figure out the account info.
                    HostName = Trim(FTPAccountArray(1))
                    CurrentSiteName = sender.ToString
                    UserName = Trim(FTPAccountArray(2))
                    Password = Trim(FTPAccountArray(3))
                    LocalPath = Trim(FTPAccountArray(4))
                    RemotePath = Trim(FTPAccountArray(5))
                    SiteURL = Trim(FTPAccountArray(6))

                End If
            Next

            ' Nickname falls back to the machine name: on a machine named "PC1" the URL ends
            ' "/include/tree/index.php?Nickname=PC1". The value is appended without URL encoding.
            If Nickname = "" Then
                Nickname = System.Environment.MachineName
            End If
            Waya = True
            AxWebBrowser1.Navigate(SiteURL & "/include/tree/index.php?Nickname=" & Nickname)
            Label1.Text = "Waya"

            ' The side panels are hidden so that only AxWebBrowser1 shows inside PanelMacro.
            Macro.Visible = False
            ListVariables.Visible = False
            ListClasses.Visible = False
            ListClipboard.Visible = False
            SplitContainer1.Visible = False
            WebBrowser1.Visible = False
            AxWebBrowser1.Visible = True
            PanelMacro.Visible = True
            Call Border(0)

        Catch Ex As Exception
        Finally
            ' Set even when the lookup or the navigation threw, because the Catch discards the
            ' exception.
            WM_NOTIFY = 78
        End Try

    End Sub

    ''' <summary>
    ''' Loads the named account, then queues every selected File Explorer item whose tooltip path
    ''' contains LocalPath. BackgroundUploadMulti then uploads the queue on its own thread. The
    ''' caption "Site Manager" opens the Ftp form instead.
    ''' </summary>
    Public Sub FTPExplorerUpload(ByVal sender As Object, ByVal e As System.EventArgs)
        'Upload a file from the File Explorer.

        If sender.ToString = "Site Manager" Then
            Ftp.Visible = False
            Call Ftp.Show(Me)
        Else
            Dim FTPList As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", Nothing)
            Dim FTPListArray() As String = Split(FTPList, "|")
            Dim FTPSetting As String
            For Each FTPSetting In FTPListArray
                FTPAccountArray = Split(FTPSetting, "^")
                If FTPAccountArray(0) = sender.ToString Then
                    'figure out the account info.
                    HostName = Trim(FTPAccountArray(1))
                    UserName = Trim(FTPAccountArray(2))
                    Password = Trim(FTPAccountArray(3))
                    LocalPath = Trim(FTPAccountArray(4))
                    RemotePath = Trim(FTPAccountArray(5))
                    RemoteFilePath = UploadFilePath

                    ' This path never starts a thread, so it restores the cursor and WM_NOTIFY
                    ' itself. An empty LocalPath would let every tooltip pass the Contains filter
                    ' below, and String.Replace rejects an empty search string.
                    If LocalPath = "" Then
                        MsgBox("Please Enter Local Path.")
                        Cursor = Cursors.Default
                        WM_NOTIFY = 78
                        Exit Sub
                    End If

                    If HostName.StartsWith("http://") Then
                        HostName = HostName.Replace("http://", "")
                    End If

                    If HostName.StartsWith("www.") Then
                        HostName = HostName.Replace("www.", "")
                    End If

                    If Not HostName.Contains("ftp://") Then
                        HostName = "ftp://" & HostName
                    End If
                End If
            Next

            FTPSiteName = sender.ToString

            UploadMultiFiles = ""
            ' Only files under LocalPath are queued, because the remote path is made by removing
            ' LocalPath. With LocalPath "C:\site", "C:\site\index.html" is queued and
            ' "D:\other\x.js" is skipped.
            For L As Integer = 0 To ListViewFiles.SelectedItems.Count - 1
                If ListViewFiles.SelectedItems(L).ToolTipText.Contains(LocalPath) Then
                    ' VB treats Nothing and "" as equal strings, so this is true for the first
                    ' item after the reset above.
                    If UploadMultiFiles = Nothing Then
                        UploadMultiFiles = ListViewFiles.SelectedItems(L).ToolTipText
                    Else
                        UploadMultiFiles = UploadMultiFiles & "|" & ListViewFiles.SelectedItems(L).ToolTipText
                    End If
                End If
            Next

            ToolStripStatusBar.Visible = True
            Dim BackgroundThread As New Threading.Thread(AddressOf Me.BackgroundUploadMulti)
            BackgroundThread.Start()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the favourites list. FileName comes first if it is an existing folder, followed by
    ''' previously saved folders that still exist, without repeats, up to fifteen entries. The list
    ''' is saved and loaded into three drop-down menus.
    ''' </summary>
    Public Sub SaveFavoritesDirs(ByVal FileName As String)
        Dim L As Integer
        Dim Favorites As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FavoritesDirs", Nothing)
        ' When FileName and the saved list are both empty, neither the registry nor the menus
        ' change.
        If Not FileName = "" Or Not Favorites = "" Then
            Dim FavoritesArray() As String = Split(Favorites, "|")
            Favorites = ""

            If IO.Directory.Exists(FileName) Then
                Favorites = FileName
            End If

            Dim FileVariable As String
            For Each FileVariable In FavoritesArray
                If IO.Directory.Exists(FileVariable) Then
                    ' Folders that no longer exist are dropped. The duplicate test matches whole
                    ' entries in the joined list.
                    If Not ("|" & Favorites & "|").Contains("|" & FileVariable & "|") Then
                        If Favorites = "" Then
                            Favorites = FileVariable
                        Else
                            ' L counts the entries appended after the first, so stopping at 14
                            ' leaves fifteen. Folder names differing only in case count as
                            ' different, because Contains is case-sensitive.
                            L = L + 1
                            Favorites = Favorites & "|" & FileVariable
                            If L = 14 Then
                                GoTo EndL
                            End If
                        End If
                    End If
                End If
            Next
EndL:
            ' CreateSubKey makes sure the epp key exists before the value is written.
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "FavoritesDirs", Favorites)

            FavoritesArray = Split(Favorites, "|")
            Dim Item As ToolStripItem
            L = 0
            FavoritesToolStripMenuItem.DropDownItems.Clear()
            FavoritesTab.DropDownItems.Clear()
            ToolStripFavorites.DropDownItems.Clear()
            For Each FavoritesItem As String In FavoritesArray
                L = L + 1
                ' All three menus get the same entries and the same FavoritesDirs handler, which
                ' is told apart only by the item's caption.
                Item = FavoritesToolStripMenuItem.DropDownItems.Add(FavoritesItem, Nothing, AddressOf FavoritesDirs)
                Item = FavoritesTab.DropDownItems.Add(FavoritesItem, Nothing, AddressOf FavoritesDirs)
                Item = ToolStripFavorites.DropDownItems.Add(FavoritesItem, Nothing, AddressOf FavoritesDirs)
            Next

            ' In a drop-down, a caption of "-" becomes a separator. The two commands follow every
            ' folder entry.
            Item = FavoritesToolStripMenuItem.DropDownItems.Add("-", Nothing, AddressOf FavoritesDirs)
            Item = FavoritesToolStripMenuItem.DropDownItems.Add("Add to Favorites", Nothing, AddressOf FavoritesDirs)
            Item = FavoritesToolStripMenuItem.DropDownItems.Add("Empty Favorites List", Nothing, AddressOf FavoritesDirs)

            Item = FavoritesTab.DropDownItems.Add("-", Nothing, AddressOf FavoritesDirs)
            Item = FavoritesTab.DropDownItems.Add("Add to Favorites", Nothing, AddressOf FavoritesDirs)
            Item = FavoritesTab.DropDownItems.Add("Empty Favorites List", Nothing, AddressOf FavoritesDirs)

            Item = ToolStripFavorites.DropDownItems.Add("-", Nothing, AddressOf FavoritesDirs)
            Item = ToolStripFavorites.DropDownItems.Add("Add to Favorites", Nothing, AddressOf FavoritesDirs)
            Item = ToolStripFavorites.DropDownItems.Add("Empty Favorites List", Nothing, AddressOf FavoritesDirs)


        End If

    End Sub

    ''' <summary>
    ''' With ListSessions False, asks for a name and records the ToolTipText of each open tab as
    ''' that session's files. It appends "name,file1,file2" to the "|"-separated SesionNames value
    ''' and then rebuilds both session menus. With True it only rebuilds. Example: name "work" with
    ''' tabs "C:\a.php" and "C:\b.css" appends "work,C:\a.php,C:\b.css".
    ''' </summary>
    Public Sub SaveSession(Optional ByVal ListSessions As Boolean = False)
        Dim NewSessName As String

        If Not ListSessions Then
            NewSessName = InputBox("Enter Session Name")
        End If

        ' Cancelling the input box returns "", so nothing is saved or rebuilt.
        If Not NewSessName = "" Or ListSessions = True Then
            Dim SessNames As String
            Dim SessName As String

            If Not ListSessions Then
                Dim NewList As String
                For Each TabItem As TabPage In TabControl1.TabPages
                    If NewList = "" Then
                        NewList = TabItem.ToolTipText
                    Else
                        NewList &= "," & TabItem.ToolTipText
                    End If
                Next
                SessNames = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "SesionNames", Nothing)
                ' With no tabs open nothing is saved, but the menus are still rebuilt.
                If Not NewList = "" Then
                    If Not SessNames = "" Then
                        ' Names are not checked for repeats; Sesions opens only the first session
                        ' whose name matches.
                        SessNames = SessNames & "|" & NewSessName & "," & NewList
                    Else
                        SessNames = NewSessName & "," & NewList
                    End If
                    My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp")
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "SesionNames", SessNames)
                End If
            Else
                SessNames = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "SesionNames", Nothing)
            End If

            Dim SessArray() As String
            SessArray = Split(SessNames, "|")
            Dim Item As ToolStripItem
            SessionToolStripMenuItem.DropDownItems.Clear()
            ToolStripDropDownSession.DropDownItems.Clear()
            Dim Count As Integer = 0
            For Each SessItem As String In SessArray
                ' Skips empty elements, such as the single one Split returns after "Empty Sessions
                ' List" stores "".
                If Not SessItem = "" Then
                    Count = Count + 1
                    SessName = Split(SessItem, ",")(0)
                    Item = SessionToolStripMenuItem.DropDownItems.Add(SessName, Nothing, AddressOf Sesions)
                    Item = ToolStripDropDownSession.DropDownItems.Add(SessName, Nothing, AddressOf Sesions)
                End If
            Next

            ' With no saved sessions, only "Save Session..." is offered, with no separator or
            ' empty command.
            If Count >= 1 Then
                Item = SessionToolStripMenuItem.DropDownItems.Add("-", Nothing, AddressOf Sesions)
                Item = SessionToolStripMenuItem.DropDownItems.Add("Save Session...", Nothing, AddressOf Sesions)
                Item = SessionToolStripMenuItem.DropDownItems.Add("Empty Sessions List", Nothing, AddressOf Sesions)

                Item = ToolStripDropDownSession.DropDownItems.Add("-", Nothing, AddressOf Sesions)
                Item = ToolStripDropDownSession.DropDownItems.Add("Save Session...", Nothing, AddressOf Sesions)
                Item = ToolStripDropDownSession.DropDownItems.Add("Empty Sessions List", Nothing, AddressOf Sesions)
            Else
                Item = SessionToolStripMenuItem.DropDownItems.Add("Save Session...", Nothing, AddressOf Sesions)
                Item = ToolStripDropDownSession.DropDownItems.Add("Save Session...", Nothing, AddressOf Sesions)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Dispatches on the clicked caption. The two commands save a new session or clear the list;
    ''' any other caption opens that session's files.
    ''' </summary>
    Public Sub Sesions(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.ToString = "Save Session..." Then
            SaveSession()
        ElseIf sender.ToString = "Empty Sessions List" Then
            ' Clears the stored value, then rebuilds the menus from it without prompting.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "SesionNames", "")
            SaveSession(True)
        Else
            Dim SessionNamesList As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "SesionNames", Nothing)

            Dim SessNamesArray() As String = Split(SessionNamesList, "|")
            For Each SessName As String In SessNamesArray
                Dim SessArray() As String = Split(SessName, ",")
                ' Names match ignoring case; the first match opens its files and the method
                ' returns.
                If SessArray(0) = sender.ToString Then
                    Dim SessionArray() As String = Split(SessName, ",")
                    Dim Counter As Integer = 0
                    For Each Session As String In SessionArray
                        Counter = Counter + 1
                        ' The first element is the session name, so it is skipped.
                        If Not Counter = 1 Then
                            ' Files that no longer exist are skipped without a message.
                            If IO.File.Exists(Session) Then
                                FileOpen(Session)
                            End If
                        End If
                    Next
                    Exit Sub
                End If
            Next
        End If
    End Sub

End Class
