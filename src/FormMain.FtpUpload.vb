Option Compare Text
Imports System.Net
Imports System.IO
Imports FlatTabControl
Imports Microsoft.Win32
Imports System.Threading
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Keeps the FTP site list in the registry as one string: records are separated by "|", fields
    ''' within a record by "^", and the first field is the site name. With DeleteSiteName empty,
    ''' FTPInfo becomes the first record and stored records with other names are appended after it.
    ''' Otherwise the named site is dropped. In both cases the menus are then rebuilt from the saved
    ''' list.
    ''' </summary>
    Sub SaveFtpSites(ByVal FTPInfo As String, Optional ByVal DeleteSiteName As String = "")
        Dim CountSites As Integer
        Dim Sites As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", Nothing)
        If DeleteSiteName = "" Then
            ' If both the new record and the stored list are empty, nothing is written and the
            ' menus are not rebuilt.
            If FTPInfo <> "" Or Sites <> "" Then
                ' A missing registry value is Nothing; Split then yields one empty element, whose
                ' empty name is skipped at the check below.
                Dim SitesArray() As String = Split(Sites, "|", , vbTextCompare)
                ' The new record goes first. It shadows any stored record with the same name,
                ' because that name is then found in Sites and the stored record is not appended.
                If FTPInfo <> "" Then Sites = FTPInfo
                For Each SiteLine As String In SitesArray
                    FTPAccountArray = Split(SiteLine, "^", , vbTextCompare)
                    ' Wrapping the name as "|name^" matches whole names only. With Sites
                    ' "ab^h^u^p^l^r", the stored record "a^..." is still appended, since "|a^"
                    ' does not occur, while a second "ab^..." is not.
                    If FTPAccountArray(0) <> "" And Not ("|" + Sites).Contains("|" + FTPAccountArray(0) + "^") Then
                        ' Sites is empty here only when FTPInfo was empty and the stored list was
                        ' empty. The first kept record is then taken without a leading "|".
                        If Sites = "" Then
                            Sites = SiteLine
                        Else
                            ' CountSites counts only the records appended after the first one.
                            ' Stopping at 14 keeps at most 15 records when FTPInfo is given, so
                            ' the oldest stored entries beyond that are dropped.
                            CountSites += 1
                            Sites += "|" + SiteLine
                            If CountSites = 14 Then Exit For
                        End If
                    End If
                Next
            End If
        Else
            ' Delete mode rebuilds the list from scratch, keeping every record whose name differs
            ' from DeleteSiteName. All records with that name are removed.
            Dim SitesArray() As String = Split(Sites, "|", , vbTextCompare)
            Sites = ""
            For Each SiteLine As String In SitesArray
                FTPAccountArray = Split(SiteLine, "^", , vbTextCompare)
                If FTPAccountArray(0) <> DeleteSiteName Then
                    If Sites = "" Then
                        Sites = SiteLine
                    Else
                        Sites = Sites + "|" + SiteLine
                    End If
                End If
            Next
        End If
        ' Removing the last site leaves Sites empty, so the value is cleared explicitly. Otherwise
        ' the block below would skip writing and the deleted site would remain stored.
        If Sites = "" And DeleteSiteName <> "" Then My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "FTP", "")
        If Sites <> "" Then
            ' Makes sure the key exists before the list is written back.
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "FTP", Sites)
            Dim SitesArray() As String = Split(Sites, "|", , vbTextCompare)
            ' Sorting whole records orders the menus by site name, since the name leads each
            ' record.
            Array.Sort(SitesArray)
            CountSites = 0
            ' Every site menu is emptied before refilling; without this, each save would add a
            ' second copy of every entry.
            UploadSelectedFileToolStripMenuItem.DropDownItems.Clear()
            UploadToolStripMenuItem.DropDownItems.Clear()
            UploadAllToolStripMenuItem.DropDownItems.Clear()
            FileUploadMenu.DropDownItems.Clear()
            UploadExplorerMenu.DropDownItems.Clear()
            ToolStripButtonDownload.DropDownItems.Clear()
            ToolStripButtonUpload.DropDownItems.Clear()
            Dim NewMenu As ToolStripItem
            For Each SiteLine As String In SitesArray
                CountSites += 1
                FTPAccountArray = Split(SiteLine, "^", , vbTextCompare)
                ' Each site is added to the FTP form's site list and to seven menus. The menu
                ' handlers later recover the site from the clicked item's text, so the item text
                ' must stay exactly equal to the stored name.
                FTP.SiteName.Items.Add(FTPAccountArray(0))
                NewMenu = UploadSelectedFileToolStripMenuItem.DropDownItems.Add(FTPAccountArray(0), Nothing, AddressOf Me.FTPUploadSelected)
                NewMenu = UploadToolStripMenuItem.DropDownItems.Add(FTPAccountArray(0), Nothing, AddressOf Me.FTPUpload)
                NewMenu = UploadAllToolStripMenuItem.DropDownItems.Add(FTPAccountArray(0), Nothing, AddressOf Me.FTPUploadAll)
                NewMenu = FileUploadMenu.DropDownItems.Add(FTPAccountArray(0), Nothing, AddressOf Me.FTPUpload)
                NewMenu = UploadExplorerMenu.DropDownItems.Add(FTPAccountArray(0), Nothing, AddressOf Me.FTPExplorerUpload)
                NewMenu = ToolStripButtonDownload.DropDownItems.Add(FTPAccountArray(0), Nothing, AddressOf Me.FTPDownload)
                NewMenu = ToolStripButtonUpload.DropDownItems.Add(FTPAccountArray(0), Nothing, AddressOf Me.FTPUpload)
            Next
            ' Fixed entries follow the site list. Handlers tell them apart by their text:
            ' FTPUploadAllSites ignores which item was clicked, and FTPUpload opens the site form
            ' when the text is "Site Manager".
            NewMenu = UploadToolStripMenuItem.DropDownItems.Add("-", Nothing, AddressOf Me.FTPUploadAllSites)
            NewMenu = UploadToolStripMenuItem.DropDownItems.Add("All Sites", Nothing, AddressOf Me.FTPUploadAllSites)

            NewMenu = UploadAllToolStripMenuItem.DropDownItems.Add("-", Nothing, AddressOf Me.FTPUploadAllSites)
            NewMenu = UploadAllToolStripMenuItem.DropDownItems.Add("All Sites", Nothing, AddressOf Me.FTPUploadAllSites)

            NewMenu = UploadToolStripMenuItem.DropDownItems.Add("-", Nothing, AddressOf Me.FTPUpload)
            NewMenu = UploadToolStripMenuItem.DropDownItems.Add("Site Manager", Nothing, AddressOf Me.FTPUpload)

            NewMenu = UploadAllToolStripMenuItem.DropDownItems.Add("-", Nothing, AddressOf Me.FTPUpload)
            NewMenu = UploadAllToolStripMenuItem.DropDownItems.Add("Site Manager", Nothing, AddressOf Me.FTPUpload)

            NewMenu = UploadExplorerMenu.DropDownItems.Add("-", Nothing, AddressOf Me.FTPExplorerUpload)
            NewMenu = UploadExplorerMenu.DropDownItems.Add("Site Manager", Nothing, AddressOf Me.FTPExplorerUpload)

            NewMenu = ToolStripButtonUpload.DropDownItems.Add("-", Nothing, AddressOf Me.FTPExplorerUpload)
            NewMenu = ToolStripButtonUpload.DropDownItems.Add("Site Manager", Nothing, AddressOf Me.FTPExplorerUpload)
        End If
        ' Returns keyboard focus to the editor once the menus change.
        Me.Focus()
        SetFocus(Constant.sci)
    End Sub

    ''' <summary>
    ''' Saves the current document, then finds the named site and copies its fields into form-level
    ''' variables. After validating the file path, it starts BackgroundUpload, which reads those
    ''' same variables. They must therefore be filled before the thread starts, and not changed
    ''' until that thread has built its request. The first record with a matching name wins; if none
    ''' matches, the method does nothing.
    ''' </summary>
    Sub Upload(ByVal SiteName As String, ByVal FilePath As String)
        FileSave()
        FTPSiteName = SiteName
        Try
            ' The value is 0 while the method runs. The Finally block sets it to 78 on every exit,
            ' including right after the worker thread is started.
            Constant.WM_NOTIFY = 0
            Dim Sites As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", Nothing)
            Dim SitesArray() As String = Split(Sites, "|", , vbTextCompare)
            For Each SiteLine As String In SitesArray
                FTPAccountArray = Split(SiteLine, "^", , vbTextCompare)
                If FTPAccountArray(0) = SiteName Then

                    ' Fields 1 to 5 are host, user, password, local root and remote root. A record
                    ' with fewer fields throws, and the Catch shows the message prefixed with
                    ' "[555]".
                    UploadFilePath = FilePath
                    HostName = Trim(FTPAccountArray(1))
                    UserName = Trim(FTPAccountArray(2))
                    Password = Trim(FTPAccountArray(3))
                    LocalPath = Trim(FTPAccountArray(4))
                    RemotePath = Trim(FTPAccountArray(5))
                    RemoteFilePath = UploadFilePath

                    ' Any file outside the site's local root is rejected. An empty LocalPath
                    ' passes this test, because every string contains "", and is caught by the
                    ' next check instead.
                    If FilePath.Contains(LocalPath) = False Then
                        MsgBox(FilePath + " Out of Path " + LocalPath)
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                        Constant.WM_NOTIFY = 78
                        Exit Sub
                    End If

                    If LocalPath = "" Then
                        MsgBox("Please Enter Local Path.")
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                        Constant.WM_NOTIFY = 78
                        Exit Sub
                    End If


                    ' Builds the file's path relative to LocalPath with forward slashes, wrapped
                    ' in pipes. For example, LocalPath "C:\site" and FilePath "C:\site\css\a.css"
                    ' give "|css/a.css|". If that token appears in the text returned by the web
                    ' request, the upload is refused.
                    If Waya = True Then
                        Dim filename As String = FilePath.Replace(LocalPath + "\", "").Replace(LocalPath + "/", "")
                        filename = "|" + filename.Replace("\", "/") + "|"

                        Dim request As WebRequest
                        Dim response As WebResponse
                        Dim reader As StreamReader
                        request = WebRequest.Create("http://tree.example/include/tree/upload.php?Nickname=MIREVIK")
                        ' Get the response.
                        response = request.GetResponse()
                        ' The whole response body is read into one string, and the reader and
                        ' response are closed before it is searched.
                        reader = New StreamReader(response.GetResponseStream())
                        Dim FileName1 As String = reader.ReadToEnd()
                        reader.Close()
                        response.Close()
                        If FileName1.Contains(filename) = True Then
                            MsgBox("File Open By Another One", MsgBoxStyle.Information, "Waya Message")
                            Exit Sub
                        End If
                    End If
                    ' Strips the local root and turns backslashes into slashes. For example,
                    ' "C:\site\css\a.css" with root "C:\site" becomes "/css/a.css", which
                    ' BackgroundUpload appends to RemotePath.
                    RemoteFilePath = RemoteFilePath.Replace(LocalPath, "")
                    RemoteFilePath = RemoteFilePath.Replace("\", "/")
                    If HostName.StartsWith("http://") = True Then HostName = HostName.Replace("http://", "")
                    If HostName.StartsWith("www.") = True Then HostName.Replace("www.", "")
                    If HostName.Contains("ftp://") = False Then HostName = "ftp://" + HostName
                    ' The file is checked on the UI thread, so a missing file is reported before
                    ' any worker starts.
                    If File.Exists(UploadFilePath) = False Then
                        MsgBox(UploadFilePath + " Not exists.")
                        Constant.WM_NOTIFY = 78
                        Exit Sub
                    End If
                    ' The status bar is shown here and hidden by the worker when it finishes or
                    ' fails.
                    ToolStripStatusBar.Visible = True
                    ' The transfer runs on a separate thread that is never joined, so this method
                    ' returns while the upload is still in progress.
                    Dim ftpThread As New System.Threading.Thread(AddressOf BackgroundUpload)
                    ftpThread.Start()
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            MsgBox("[555]" + ex.Message)
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the worker thread and sends UploadFilePath to HostName + RemotePath + RemoteFilePath
    ''' in passive mode. If the error message contains " PASV ", it retries once in active mode. Any
    ''' other failure leaves the message in ConnectionError and raises ConnectionShow for the UI to
    ''' act on.
    ''' </summary>
    Sub BackgroundUpload()
        Dim Extension As String
        Try
            Constant.FTPAction = "Upload"
            Dim UploadFile As New System.IO.FileInfo(UploadFilePath)
            ToolStripStatusBar.Text = "Uploading " + UploadFile.Name
            Extension = UploadFile.Extension
            Dim request As System.Net.FtpWebRequest = CType(WebRequest.Create(HostName + RemotePath + RemoteFilePath), FtpWebRequest)
            request.Credentials = New NetworkCredential(UserName, Password)
            request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            request.UsePassive = True
            ' Listed web-text extensions go in ASCII mode and everything else in binary. For
            ' example, ".css" becomes "|.css|" and matches. String.Contains is ordinal, so ".CSS"
            ' is sent as binary.
            If "|.php|.html|.htm|.css|.js|.xml|".Contains("|" + Extension + "|") Then
                request.UseBinary = False
            Else
                request.UseBinary = True
            End If
            ' The whole file is read into memory and written in a single call.
            Dim bf As Byte() = File.ReadAllBytes(UploadFilePath)
            Dim RequestStream As Stream = request.GetRequestStream()
            ' The inner Finally closes the stream even when Write fails; the exception then
            ' reaches the outer Catch.
            Try
                RequestStream.Write(bf, 0, bf.Length)
            Finally
                RequestStream.Close()
            End Try
            RequestStream.Dispose()
            ' Getting the response completes the upload and surfaces any error the server reports
            ' at the end.
            request.GetResponse().Close()
            My.Computer.Audio.Play(AppPath + "\done.wav")
            ToolStripStatusBar.Visible = 0
        Catch ex As Exception
            ConnectionError = ex.Message
            ' The match needs spaces around PASV, so only messages naming that command trigger the
            ' active-mode retry.
            If ConnectionError.Contains(" PASV ") Then
                Try
                    UploadCurrentSiteActive(Extension)
                    My.Computer.Audio.Play(AppPath + "\done.wav")
                    ToolStripStatusBar.Visible = 0
                Catch ex2 As Exception
                    ToolStripStatusBar.Visible = 0
                    ConnectionShow = True
                End Try
            Else
                ToolStripStatusBar.Visible = 0
                ConnectionShow = True
            End If
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub
    ''' <summary>
    ''' Uploads CurrentFilePath to every stored site in turn, reusing the shared connection
    ''' variables for each site. A file outside a site's local root, an empty root, or a missing
    ''' file stops the whole loop at that site. Stream failures are caught per site, so the
    ''' remaining sites are still tried.
    ''' </summary>
    Sub BackgroundUploadAllSites()
        Dim Extension As String
        ' Holds only the most recent site whose upload failed. If sites B and D both fail, D is
        ' the one handed to the connection dialog in Finally.
        Dim FailedSite As String = ""
        Try
            Constant.WM_NOTIFY = 0
            Dim Sites As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", Nothing)
            Dim SitesArray() As String = Split(Sites, "|", , vbTextCompare)
            For Each SiteLine As String In SitesArray
                FTPAccountArray = Split(SiteLine, "^", , vbTextCompare)
                FTPSiteName = FTPAccountArray(0)
                HostName = Trim(FTPAccountArray(1))
                UserName = Trim(FTPAccountArray(2))
                Password = Trim(FTPAccountArray(3))
                LocalPath = Trim(FTPAccountArray(4))
                RemotePath = Trim(FTPAccountArray(5))
                ' Recomputed for each site, because each site has its own local root to strip.
                RemoteFilePath = CurrentFilePath
                If CurrentFilePath.Contains(LocalPath) = False Then
                    MsgBox(CurrentFilePath + " Out of Path " + LocalPath)
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    Constant.WM_NOTIFY = 78
                    Exit Sub
                End If

                If LocalPath = "" Then
                    MsgBox("Please Enter Local Path.")
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    Constant.WM_NOTIFY = 78
                    Exit Sub
                End If
                RemoteFilePath = RemoteFilePath.Replace(LocalPath, "")
                RemoteFilePath = RemoteFilePath.Replace("\", "/")

                UploadFilePath = CurrentFilePath

                If HostName.StartsWith("http://") = True Then HostName = HostName.Replace("http://", "")
                If HostName.StartsWith("www.") = True Then HostName.Replace("www.", "")
                If HostName.Contains("ftp://") = False Then HostName = "ftp://" + HostName
                If File.Exists(UploadFilePath) = False Then
                    MsgBox(UploadFilePath + " Not exists.")
                    Constant.WM_NOTIFY = 78
                    Exit Sub
                End If

                ToolStripStatusBar.Visible = True
                Constant.FTPAction = "Upload"
                Dim UploadFile As New System.IO.FileInfo(UploadFilePath)
                ' The site name prefixes the status text, so the user can tell which site is in
                ' progress.
                ToolStripStatusBar.Text = FTPSiteName + ": Uploading " + UploadFile.Name
                Extension = UploadFile.Extension
                Dim request As System.Net.FtpWebRequest = CType(WebRequest.Create(HostName + RemotePath + RemoteFilePath), FtpWebRequest)
                request.Credentials = New NetworkCredential(UserName, Password)
                request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
                request.UsePassive = True
                If "|.php|.html|.htm|.css|.js|.xml|".Contains("|" + Extension + "|") Then
                    request.UseBinary = False
                Else
                    request.UseBinary = True
                End If

                Dim bf As Byte() = File.ReadAllBytes(UploadFilePath)
                Try
                    Dim RequestStream As Stream = request.GetRequestStream()
                    RequestStream.Write(bf, 0, bf.Length)
                    RequestStream.Close()
                    RequestStream.Dispose()
                Catch ex As Exception
                    ' The site name is prepended to the message; the " PASV " test still works
                    ' because it searches the whole message.
                    ConnectionError = FTPSiteName + ":" + ex.Message
                    If ConnectionError.Contains(" PASV ") Then
                        Try
                            UploadCurrentSiteActive(Extension)
                            My.Computer.Audio.Play(AppPath + "\done.wav")
                        Catch ex2 As Exception
                            FailedSite = FTPSiteName
                        End Try
                    Else
                        FailedSite = FTPSiteName
                    End If
                End Try
                ' The status bar is hidden after each site and shown again at the start of the
                ' next.
                ToolStripStatusBar.Visible = 0
            Next
        Catch ex As Exception
            ' Failures outside the per-site try, such as parsing a record or reading the file, end
            ' the loop. The current site is retried in active mode if the message names PASV.
            ConnectionError = FTPSiteName + ":" + ex.Message
            If ConnectionError.Contains(" PASV ") Then
                Try
                    UploadCurrentSiteActive(Extension)
                    My.Computer.Audio.Play(AppPath + "\done.wav")
                    ToolStripStatusBar.Visible = 0
                Catch ex2 As Exception
                    ToolStripStatusBar.Visible = 0
                    ConnectionShow = True
                End Try
            Else
                ToolStripStatusBar.Visible = 0
                ConnectionShow = True
            End If
        Finally
            ' The connection dialog retries the site it is titled with.
            If FailedSite <> "" Then
                FTPSiteName = FailedSite
                ConnectionShow = True
            End If
            Constant.WM_NOTIFY = 78
        End Try
    End Sub
    ''' <summary>
    ''' Handles site menu clicks. "Site Manager" opens the FTP form owned by this form. Any other
    ''' item is treated as a site name: it becomes the current site, the toolbar tooltips are
    ''' updated, and the selected tab's file, whose path is kept in its ToolTipText, is uploaded.
    ''' </summary>
    Sub FTPUpload(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If sender.ToString = "Site Manager" Then
                FTP.Visible = False
                FTP.Show(Me)
            Else
                ToolStripButtonUploadLast.Enabled = True
                CurrentSiteName = sender.ToString
                ToolStripButtonUploadLast.ToolTipText = "Upload File > " + CurrentSiteName
                GoWebSite.ToolTipText = "Go " + CurrentSiteName
                GoWebSite.Visible = True
                Upload(sender.ToString, TabControl1.SelectedTab.ToolTipText)
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [3545]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub
    ''' <summary>
    ''' Uploads every open tab whose path lies under the chosen site's local root. It loads the
    ''' site's fields, joins the matching tab paths with "|" into UploadMultiFiles, and hands them
    ''' to BackgroundUploadMulti on a new thread. If no site matches the clicked name, the fields
    ''' keep their previous values.
    ''' </summary>
    Sub FTPUploadAll(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.ToString = "Site Manager" Then
            FTP.Visible = False
            FTP.Show(Me)
            Exit Sub
        End If
        Dim Sites As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", Nothing)
        Dim SitesArray() As String = Split(Sites, "|", , vbTextCompare)
        For Each SiteLine As String In SitesArray
            FTPAccountArray = Split(SiteLine, "^", , vbTextCompare)
            If FTPAccountArray(0) = sender.ToString Then
                HostName = Trim(FTPAccountArray(1))
                UserName = Trim(FTPAccountArray(2))
                Password = Trim(FTPAccountArray(3))
                LocalPath = Trim(FTPAccountArray(4))
                RemotePath = Trim(FTPAccountArray(5))
                RemoteFilePath = UploadFilePath

                If LocalPath = "" Then
                    MsgBox("Please Enter Local Path.")
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    Constant.WM_NOTIFY = 78
                    Exit Sub
                End If

                If HostName.StartsWith("http://") = True Then HostName = HostName.Replace("http://", "")
                If HostName.StartsWith("www.") = True Then HostName.Replace("www.", "")
                If HostName.Contains("ftp://") = False Then HostName = "ftp://" + HostName
            End If
        Next
        FTPSiteName = sender.ToString
        UploadMultiFiles = ""
        For Each page As TabPage In TabControl1.TabPages
            If page.ToolTipText.Contains(LocalPath) = True Then
                ' Nothing and "" compare equal in VB, so the first path is stored without a
                ' leading "|". For example, tabs "C:\site\a.php", "C:\x\b.txt" and "C:\site\c.css"
                ' with root "C:\site" give "C:\site\a.php|C:\site\c.css".
                If UploadMultiFiles = Nothing Then
                    UploadMultiFiles = page.ToolTipText
                Else
                    UploadMultiFiles = UploadMultiFiles + "|" + page.ToolTipText
                End If
            End If
        Next
        ToolStripStatusBar.Visible = True
        Dim ftpThread As New System.Threading.Thread(AddressOf BackgroundUploadMulti)
        ftpThread.Start()
    End Sub
    ''' <summary>
    ''' Only starts BackgroundUploadAllSites and returns; the worker sets and resets the notify
    ''' value itself.
    ''' </summary>
    Sub FTPUploadAllSites(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim ftpThread As New System.Threading.Thread(AddressOf BackgroundUploadAllSites)
            ftpThread.Start()
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [35458]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub
    ''' <summary>
    ''' Takes the connection details from the Server form rather than the site list. It normalizes
    ''' the host, strips the local path from the file path, and stores host, user name, password,
    ''' file path and local path in the registry. It then starts BackgroundServerUpload, which reads
    ''' the shared fields set here.
    ''' </summary>
    Sub ServerUpload()

        HostName = Server.HostName.Text
        If HostName.StartsWith("http://") = True Then HostName = HostName.Replace("http://", "")
        If HostName.StartsWith("www.") = True Then HostName.Replace("www.", "")
        If HostName.Contains("ftp://") = False Then HostName = "ftp://" + HostName
        ServerFilePath = Server.FilePath.Text
        ' For example, file "D:\w\index.php" with local path "D:\w" becomes "/index.php".
        RemoteFilePath = ServerFilePath.Replace(Server.LocalPath.Text, "")
        RemoteFilePath = RemoteFilePath.Replace("\", "/")
        RemotePath = Server.RemotePath.Text
        UserName = Server.UserName.Text
        Password = Server.Password.Text
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "ServerHostName", HostName)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "ServerUserNames", UserName)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "ServerPassword", Password)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "ServerFilePath", Server.FilePath.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "ServerLocalPath", Server.LocalPath.Text)
        ToolStripStatusBar.Visible = True
        Dim ftpThread As New System.Threading.Thread(AddressOf BackgroundServerUpload)
        ftpThread.Start()
    End Sub

    ' Uploads UploadFilePath to the current site in active mode, the retry after a PASV error.
    Private Sub UploadCurrentSiteActive(ByVal Extension As String)
        ' Uses the same URL, credentials and transfer-mode rule as the passive attempt. Any
        ' exception is left to the caller, which decides whether the site counts as failed.
        Dim request As System.Net.FtpWebRequest = CType(WebRequest.Create(HostName + RemotePath + RemoteFilePath), FtpWebRequest)
        request.Credentials = New NetworkCredential(UserName, Password)
        request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
        request.UsePassive = False
        If "|.php|.html|.htm|.css|.js|.xml|".Contains("|" + Extension + "|") Then
            request.UseBinary = False
        Else
            request.UseBinary = True
        End If
        Dim bf As Byte() = File.ReadAllBytes(UploadFilePath)
        Dim RequestStream As Stream = request.GetRequestStream()
        RequestStream.Write(bf, 0, bf.Length)
        RequestStream.Close()
        RequestStream.Dispose()
    End Sub

End Class
