Option Compare Text

''' <summary>
''' Form that lists, uploads, deletes and opens files in four remote folders over FTP. Each folder
''' is reached through its own account, whose user name is the folder prefix, "@", the trimmed user
''' name and the host's domain. Connect and upload run on separate threads that write to the
''' controls directly, while delete and edit run on the UI thread. Because of Option Compare Text,
''' the = and &lt;&gt; string tests here, including the tab-caption checks, ignore case; StartsWith
''' and EndsWith do not.
''' </summary>
Public Class cylano

    ''' <summary>
    ''' Full local path picked in the upload dialog. Empty means no file was chosen. The upload
    ''' thread reads the bytes from this path.
    ''' </summary>
    Dim UploadFileName As String
    ''' <summary>
    ''' Name part of the chosen file, so "C:\site\page.php" gives "page.php". It becomes both the
    ''' remote file name under the account root and the list entry.
    ''' </summary>
    Dim FileInfoName As String
    ''' <summary>
    ''' Trimmed name of the list item to delete, set and used only within the delete handler.
    ''' </summary>
    Dim DeleteFileName As String
    ''' <summary>
    ''' True while a connect or upload thread is running. The tab and list selection handlers read
    ''' it to keep Edit disabled during that work. Each thread clears it in its Finally block, so an
    ''' error cannot leave it set.
    ''' </summary>
    Dim ThreadExist As Boolean = False
    ''' <summary>
    ''' Remote name of the file opened for editing, copied to the main form after the download.
    ''' </summary>
    Dim DownloadFileName As String
    ''' <summary>
    ''' Tab caption captured on the UI thread when an upload starts. The upload thread picks the
    ''' account from this value, not from whatever tab is selected by the time it runs.
    ''' </summary>
    Dim UploadFolder As String

    ''' <summary>
    ''' Starts a fresh listing of all four folders. Connect, Upload and Delete are disabled first,
    ''' so nothing else can start until the thread re-enables them. The lists are cleared here,
    ''' before the thread starts, so the thread only ever adds entries.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonConnect.Click

        ButtonConnect.Enabled = False
        ToolStripButtonUpload.Enabled = False
        ToolStripButtonDelete.Enabled = False
        ToolStripStatusBar.Visible = True

        ListInc.Items.Clear()
        ListImages.Items.Clear()
        ListMP3.Items.Clear()
        ListVideos.Items.Clear()

        ' A plain Thread is a foreground thread by default, so the process stays alive until the
        ' listing finishes or fails.
        Dim DoLoadThreadFTP As New Threading.Thread(AddressOf BackgroundConnect)
        DoLoadThreadFTP.Start()

    End Sub

    ''' <summary>
    ''' Lists the four folders in a fixed order: Inc, Images, MP3, Videos. Each step sends a
    ''' ListDirectory request to the host root, so only the user-name prefix in the credentials
    ''' decides which folder comes back. The first failure jumps to Catch: later folders stay empty,
    ''' while earlier lists keep what they loaded.
    ''' </summary>
    Sub BackgroundConnect()

        ' Turns off the cross-thread check so this thread can set control properties, such as list
        ' items and button states, directly.
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

        Try
            ThreadExist = True


            ToolStripStatusBar.Text = "Connecting to Inc Folder..."
            ' INC Folder
            Dim request1 As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://cylano.net")
            request1.Method = System.Net.WebRequestMethods.Ftp.ListDirectory
            ' For a user name typed as " site ", Trim removes the spaces, giving the account
            ' "inc@site." followed by the host's domain. The same pattern with other prefixes is
            ' used for every request in this form.
            request1.Credentials = New System.Net.NetworkCredential("inc@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
            Dim response1 As System.Net.FtpWebResponse = request1.GetResponse()
            Dim stream1 As System.IO.Stream = response1.GetResponseStream()
            Dim reader1 As New System.IO.StreamReader(stream1)
            ' The listing arrives as one text block with CR LF between names. For example, "a.txt"
            ' CRLF "b.php" CRLF splits into "a.txt", "b.php" and an empty last element.
            Dim infos1() As String = Split(reader1.ReadToEnd, vbCrLf)
            reader1.Close()
            response1.Close()

            For Each info As String In infos1
                ' Skips empty elements, such as the trailing one from the split, and any name
                ' starting with a dot. That covers "." and ".." entries as well as hidden files.
                If info.StartsWith(".") = False And info <> "" Then
                    ListInc.Items.Add(info)
                End If
            Next

            ToolStripStatusBar.Text = "Connecting to Images Folder..."
            'Images folder
            Dim request2 As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://cylano.net")
            request2.Method = System.Net.WebRequestMethods.Ftp.ListDirectory
            request2.Credentials = New System.Net.NetworkCredential("images@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
            Dim response2 As System.Net.FtpWebResponse = request2.GetResponse()
            Dim stream2 As System.IO.Stream = response2.GetResponseStream()
            Dim reader2 As New System.IO.StreamReader(stream2)
            Dim infos2() As String = Split(reader2.ReadToEnd, vbCrLf)
            reader2.Close()
            response2.Close()

            For Each info As String In infos2
                If info.StartsWith(".") = False And info <> "" Then
                    ListImages.Items.Add(info)
                End If
            Next

            ToolStripStatusBar.Text = "Connecting to MP3 Folder..."
            'Mp3 folder
            Dim request3 As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://cylano.net")
            request3.Method = System.Net.WebRequestMethods.Ftp.ListDirectory
            request3.Credentials = New System.Net.NetworkCredential("mp3@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
            Dim response3 As System.Net.FtpWebResponse = request3.GetResponse()
            Dim stream3 As System.IO.Stream = response3.GetResponseStream()
            Dim reader3 As New System.IO.StreamReader(stream3)
            Dim infos3() As String = Split(reader3.ReadToEnd, vbCrLf)
            reader3.Close()
            response3.Close()

            For Each info As String In infos3
                If info.StartsWith(".") = False And info <> "" Then
                    ListMP3.Items.Add(info)
                End If
            Next

            ToolStripStatusBar.Text = "Connecting to Videos Folder..."
            'videos folder
            Dim request4 As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://cylano.net")
            request4.Method = System.Net.WebRequestMethods.Ftp.ListDirectory
            request4.Credentials = New System.Net.NetworkCredential("videos@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
            Dim response4 As System.Net.FtpWebResponse = request4.GetResponse()
            Dim stream4 As System.IO.Stream = response4.GetResponseStream()
            Dim reader4 As New System.IO.StreamReader(stream4)
            Dim infos4() As String = Split(reader4.ReadToEnd, vbCrLf)
            reader4.Close()
            response4.Close()

            For Each info As String In infos4
                If info.StartsWith(".") = False And info <> "" Then
                    ListVideos.Items.Add(info)
                End If
            Next

            ' Reached only when all four listings succeeded, so Upload and Delete are enabled only
            ' after a complete connect.
            ToolStripStatusBar.Visible = False

            ButtonConnect.Enabled = True
            ToolStripButtonUpload.Enabled = True
            ToolStripButtonDelete.Enabled = True

        Catch ex As Exception

            ' After an error only Connect is re-enabled. Upload and Delete stay disabled until a
            ' later connect succeeds.
            ToolStripStatusBar.Visible = False

            ButtonConnect.Enabled = True

            MsgBox("Connection Error." & vbCrLf & ex.Message)

        Finally
            ThreadExist = False
        End Try

    End Sub

    ''' <summary>
    ''' Lets the user pick a local file for the current tab, then hands the upload to a thread. The
    ''' four tab branches differ only in the dialog's file filter. Upload and Delete are disabled up
    ''' front and re-enabled either here, when no file was chosen, or by the upload thread when it
    ''' ends.
    ''' </summary>
    Private Sub ToolStripButtonUpload_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonUpload.Click

        ToolStripButtonUpload.Enabled = False
        ToolStripButtonDelete.Enabled = False
        ' Cleared so that a cancelled dialog, or a tab matching no branch, leaves it empty and the
        ' upload is skipped below.
        UploadFileName = ""

        If TabControlFolder.SelectedTab.Text = "Inc Folder" Then
            OpenFileDialog1.Title = "Please Select a File"
            ' Resetting the dialog's file name makes a cancel leave it empty instead of holding
            ' the previous choice.
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt|PHP Files (*.php)|*.php|XML Files (*.xml)|*.xml|JS Files (*.js)|*.js|All Files (*.*)|*.*"
            OpenFileDialog1.FilterIndex = 1
            OpenFileDialog1.RestoreDirectory = True
            OpenFileDialog1.ShowDialog()
            If OpenFileDialog1.FileName <> "" Then
                UploadFileName = OpenFileDialog1.FileName
                Dim finfo As New System.IO.FileInfo(UploadFileName)
                FileInfoName = finfo.Name
                ToolStripStatusBar.Text = "Uploading " & FileInfoName
            End If
        End If

        If TabControlFolder.SelectedTab.Text = "Images Folder" Then
            OpenFileDialog1.Title = "Please Select a File"
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "JPEG Files (*.jpg)|*.jpg|GIF Files (*.gif)|*.gif|PNG Files (*.png)|*.png|All Files (*.*)|*.*"
            OpenFileDialog1.FilterIndex = 1
            OpenFileDialog1.RestoreDirectory = True
            OpenFileDialog1.ShowDialog()
            If OpenFileDialog1.FileName <> "" Then
                UploadFileName = OpenFileDialog1.FileName
                Dim finfo As New System.IO.FileInfo(UploadFileName)
                FileInfoName = finfo.Name
                ToolStripStatusBar.Text = "Uploading " & FileInfoName
            End If
        End If

        If TabControlFolder.SelectedTab.Text = "MP3 Folder" Then
            OpenFileDialog1.Title = "Please Select a File"
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "MP3 Files (*.mp3)|*.mp3|All Files (*.*)|*.*"
            OpenFileDialog1.FilterIndex = 1
            OpenFileDialog1.RestoreDirectory = True
            OpenFileDialog1.ShowDialog()
            If OpenFileDialog1.FileName <> "" Then
                UploadFileName = OpenFileDialog1.FileName
                Dim finfo As New System.IO.FileInfo(UploadFileName)
                FileInfoName = finfo.Name
                ToolStripStatusBar.Text = "Uploading " & FileInfoName
            End If
        End If

        If TabControlFolder.SelectedTab.Text = "Videos Folder" Then
            OpenFileDialog1.Title = "Please Select a File"
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "Videos Files (*.flv)|*.flv|All Files (*.*)|*.*"
            OpenFileDialog1.FilterIndex = 1
            OpenFileDialog1.RestoreDirectory = True
            OpenFileDialog1.ShowDialog()
            If OpenFileDialog1.FileName <> "" Then
                UploadFileName = OpenFileDialog1.FileName
                Dim finfo As New System.IO.FileInfo(UploadFileName)
                FileInfoName = finfo.Name
                ToolStripStatusBar.Text = "Uploading " & FileInfoName
            End If
        End If

        ' Only a non-blank path starts the thread. Connect is disabled too, so no listing can
        ' start while the upload runs.
        If Trim(UploadFileName) <> "" Then
            ButtonConnect.Enabled = False
            UploadFolder = TabControlFolder.SelectedTab.Text
            ToolStripStatusBar.Visible = True
            Dim DoLoadThreadUpload As New Threading.Thread(AddressOf BackgroundUpload)
            DoLoadThreadUpload.Start()
        Else
            ToolStripButtonUpload.Enabled = True
            ToolStripButtonDelete.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Uploads the chosen file to the root of the account for the captured folder, using the name
    ''' part as the remote name. The whole file is read into memory first and written to the request
    ''' stream in one call. The Finally block re-enables all three buttons and hides the status bar
    ''' whether the upload succeeded or failed.
    ''' </summary>
    Sub BackgroundUpload()
        Try

            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
            ThreadExist = True

            'Upload Inc folder
            If UploadFolder = "Inc Folder" Then

                Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://cylano.net/" & FileInfoName)
                request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
                request.Credentials = New System.Net.NetworkCredential("inc@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
                ' A missing or unreadable local file throws here, before the request stream is
                ' opened, and the error ends in the Catch below.
                Dim stuff1 As Byte() = System.IO.File.ReadAllBytes(UploadFileName)
                Dim thing As System.IO.Stream = request.GetRequestStream()
                Try
                    thing.Write(stuff1, 0, stuff1.Length)
                Finally
                    ' Closing the request stream in Finally ends the transfer even if Write
                    ' throws. The exception still reaches the outer Catch.
                    thing.Close()
                    thing.Dispose()
                End Try

                ' Uploading a name that is already listed keeps a single entry; only a new name is
                ' added.
                If ListInc.Items.Contains(FileInfoName) = False Then
                    Me.ListInc.Items.Add(FileInfoName)
                End If

            End If

            'Upload Images folder
            If UploadFolder = "Images Folder" Then

                Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://cylano.net/" & FileInfoName)
                request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
                request.Credentials = New System.Net.NetworkCredential("images@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
                Dim stuff1 As Byte() = System.IO.File.ReadAllBytes(UploadFileName)
                Dim thing As System.IO.Stream = request.GetRequestStream()
                Try
                    thing.Write(stuff1, 0, stuff1.Length)
                Finally
                    thing.Close()
                    thing.Dispose()
                End Try

                If ListImages.Items.Contains(FileInfoName) = False Then
                    Me.ListImages.Items.Add(FileInfoName)
                End If

            End If

            'Upload MP3 folder
            If UploadFolder = "MP3 Folder" Then

                Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://cylano.net/" & FileInfoName)
                request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
                request.Credentials = New System.Net.NetworkCredential("mp3@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
                Dim stuff1 As Byte() = System.IO.File.ReadAllBytes(UploadFileName)
                Dim thing As System.IO.Stream = request.GetRequestStream()
                Try
                    thing.Write(stuff1, 0, stuff1.Length)
                Finally
                    thing.Close()
                    thing.Dispose()
                End Try

                If ListMP3.Items.Contains(FileInfoName) = False Then
                    Me.ListMP3.Items.Add(FileInfoName)
                End If

            End If

            'Upload Videos folder
            If UploadFolder = "Videos Folder" Then

                Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://cylano.net/" & FileInfoName)
                request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
                request.Credentials = New System.Net.NetworkCredential("videos@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
                Dim stuff1 As Byte() = System.IO.File.ReadAllBytes(UploadFileName)
                Dim thing As System.IO.Stream = request.GetRequestStream()
                Try
                    thing.Write(stuff1, 0, stuff1.Length)
                Finally
                    thing.Close()
                    thing.Dispose()
                End Try

                If ListVideos.Items.Contains(FileInfoName) = False Then
                    Me.ListVideos.Items.Add(FileInfoName)
                End If

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ToolStripButtonUpload.Enabled = True
            ToolStripButtonDelete.Enabled = True
            ButtonConnect.Enabled = True
            ToolStripStatusBar.Visible = False
            ThreadExist = False
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected entry of the current tab's list from its account root. This runs on the
    ''' UI thread, so the form waits for the server reply. Each branch reads the list's Text, which
    ''' holds the selected item's text.
    ''' </summary>
    Private Sub ToolStripButtonDelete_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonDelete.Click

        Try

            If TabControlFolder.SelectedTab.Text = "Inc Folder" Then

                Dim response1 As System.Net.FtpWebResponse
                DeleteFileName = Trim(ListInc.Text)

                ' A name that is blank after trimming means nothing is selected, so no request is
                ' sent.
                If DeleteFileName = "" Then
                    MessageBox.Show("Please Select File.")
                Else
                    ' The status text changes, but this handler does not make the status bar
                    ' visible.
                    ToolStripStatusBar.Text = "Deleteing " & DeleteFileName
                    Dim request1 As System.Net.FtpWebRequest
                    request1 = System.Net.FtpWebRequest.Create("ftp://cylano.net/" & DeleteFileName)
                    request1.Credentials = New System.Net.NetworkCredential("inc@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
                    request1.Method = System.Net.WebRequestMethods.Ftp.DeleteFile
                    ' A failed delete throws here and skips the Remove call, so the list keeps the
                    ' entry and the message box shows the error.
                    response1 = request1.GetResponse
                    response1.Close()
                    ' Removes the selected item object rather than the trimmed name, so an item
                    ' whose text had surrounding spaces is still removed.
                    ListInc.Items.Remove(ListInc.SelectedItem)
                End If

            End If

            If TabControlFolder.SelectedTab.Text = "Images Folder" Then

                Dim response2 As System.Net.FtpWebResponse
                DeleteFileName = Trim(ListImages.Text)

                If DeleteFileName = "" Then
                    MessageBox.Show("Please Select File.")
                Else
                    ToolStripStatusBar.Text = "Deleteing " & DeleteFileName
                    Dim request2 As System.Net.FtpWebRequest
                    request2 = System.Net.FtpWebRequest.Create("ftp://cylano.net/" & DeleteFileName)
                    request2.Credentials = New System.Net.NetworkCredential("images@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
                    request2.Method = System.Net.WebRequestMethods.Ftp.DeleteFile
                    response2 = request2.GetResponse
                    response2.Close()
                    ListImages.Items.Remove(ListImages.SelectedItem)
                End If

            End If

            If TabControlFolder.SelectedTab.Text = "MP3 Folder" Then

                Dim response3 As System.Net.FtpWebResponse
                DeleteFileName = Trim(ListMP3.Text)

                If DeleteFileName = "" Then
                    MessageBox.Show("Please Select File.")
                Else
                    ToolStripStatusBar.Text = "Deleteing " & DeleteFileName
                    Dim request3 As System.Net.FtpWebRequest
                    request3 = System.Net.FtpWebRequest.Create("ftp://cylano.net/" & DeleteFileName)
                    request3.Credentials = New System.Net.NetworkCredential("mp3@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
                    request3.Method = System.Net.WebRequestMethods.Ftp.DeleteFile
                    response3 = request3.GetResponse
                    response3.Close()
                    ListMP3.Items.Remove(ListMP3.SelectedItem)
                End If

            End If

            If TabControlFolder.SelectedTab.Text = "Videos Folder" Then

                Dim response4 As System.Net.FtpWebResponse
                DeleteFileName = Trim(ListVideos.Text)

                If DeleteFileName = "" Then
                    MessageBox.Show("Please Select File.")
                Else
                    ToolStripStatusBar.Text = "Deleteing " & DeleteFileName
                    Dim request4 As System.Net.FtpWebRequest
                    request4 = System.Net.FtpWebRequest.Create("ftp://cylano.net/" & DeleteFileName)
                    request4.Credentials = New System.Net.NetworkCredential("videos@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
                    request4.Method = System.Net.WebRequestMethods.Ftp.DeleteFile
                    response4 = request4.GetResponse
                    response4.Close()
                    ListVideos.Items.Remove(ListVideos.SelectedItem)
                End If

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' On a tab switch, Edit is offered only for the Inc tab and only while no connect or upload
    ''' thread runs. The list selection handlers can change it again afterwards.
    ''' </summary>
    Private Sub TabControlFolder_Click(sender As Object, e As System.EventArgs) Handles TabControlFolder.Click

        If ThreadExist = False And TabControlFolder.SelectedTab.Text = "Inc Folder" Then
            ToolStripButtonEdit.Enabled = True
        Else
            ToolStripButtonEdit.Enabled = False
        End If

    End Sub

    Private Sub ListInc_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListInc.SelectedIndexChanged

        ' EndsWith compares case-sensitively regardless of Option Compare Text. For example,
        ' "index.php" enables Edit but "index.PHP" does not.
        If ThreadExist = False And (ListInc.Text.EndsWith(".js") Or ListInc.Text.EndsWith(".htm") Or ListInc.Text.EndsWith(".html") Or ListInc.Text.EndsWith(".php") Or ListInc.Text.EndsWith(".xml") Or ListInc.Text.EndsWith(".txt")) Then
            ToolStripButtonEdit.Enabled = True
        Else
            ToolStripButtonEdit.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Downloads the selected Inc or Videos file as UTF-8 text into the application's temp folder
    ''' and opens it in FormMain. It then copies the remote name, host, account and password into
    ''' FormMain's FTP text boxes. It runs on the UI thread, and any failure in the download or in
    ''' FormMain ends in the message box at the bottom.
    ''' </summary>
    Private Sub ToolStripButtonEdit_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonEdit.Click

        Try

        If TabControlFolder.SelectedTab.Text = "Inc Folder" Then

            DownloadFileName = ListInc.Text
            ' TempFilePath returns Nothing for an empty name or a name that would land outside the
            ' temp folder, so nothing is fetched in those cases.
            Dim tempPath1 As String = TempFilePath(DownloadFileName)
            If tempPath1 Is Nothing Then
                MsgBox("Invalid file name.")
                Exit Sub
            End If
            Dim request1 As System.Net.FtpWebRequest
            request1 = System.Net.WebRequest.Create("ftp://cylano.net/" & DownloadFileName)
            request1.Method = System.Net.WebRequestMethods.Ftp.DownloadFile
            request1.Credentials = New System.Net.NetworkCredential("inc@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
            Dim response1 As System.Net.FtpWebResponse = request1.GetResponse
            Dim responseStream1 As System.IO.Stream = response1.GetResponseStream
            ' The reply bytes are decoded as UTF-8, and the whole text is held in memory before it
            ' is saved.
            Dim reader1 As New System.IO.StreamReader(responseStream1, System.Text.Encoding.UTF8)
            Try
                ' The text is handed to FormMain.FileSaveEncoding with the encoding name "UTF-8
                ' without BOM". The reader and response are closed even if saving throws.
                FormMain.FileSaveEncoding(tempPath1, reader1.ReadToEnd, "UTF-8 without BOM")
            Finally
                reader1.Close()
                response1.Close()
            End Try
            ' Opening happens only after the temp file has been written and the connection closed.
            FormMain.FileOpen(tempPath1)
            FormMain.TextBoxFTPTempFileName.Text = DownloadFileName
            FormMain.TextBoxFTPHostNamePath.Text = "ftp://cylano.net"
            FormMain.TextBoxFTPUserName.Text = "inc@" & Trim(UserName.Text) & ".cylano.net"
            FormMain.TextBoxFTPPassword.Text = Password.Text

        End If

        If TabControlFolder.SelectedTab.Text = "Videos Folder" Then

            DownloadFileName = ListVideos.Text
            Dim tempPath5 As String = TempFilePath(DownloadFileName)
            If tempPath5 Is Nothing Then
                MsgBox("Invalid file name.")
                Exit Sub
            End If
            Dim request5 As System.Net.FtpWebRequest
            request5 = System.Net.WebRequest.Create("ftp://cylano.net/" & DownloadFileName)
            request5.Method = System.Net.WebRequestMethods.Ftp.DownloadFile
            request5.Credentials = New System.Net.NetworkCredential("videos@" & Trim(UserName.Text) & ".cylano.net", Password.Text)
            Dim response5 As System.Net.FtpWebResponse = request5.GetResponse
            Dim responseStream5 As System.IO.Stream = response5.GetResponseStream
            Dim reader5 As New System.IO.StreamReader(responseStream5, System.Text.Encoding.UTF8)
            Try
                FormMain.FileSaveEncoding(tempPath5, reader5.ReadToEnd, "UTF-8 without BOM")
            Finally
                reader5.Close()
                response5.Close()
            End Try
            FormMain.FileOpen(tempPath5)
            FormMain.TextBoxFTPTempFileName.Text = DownloadFileName
            FormMain.TextBoxFTPHostNamePath.Text = "ftp://cylano.net"
            FormMain.TextBoxFTPUserName.Text = "videos@" & Trim(UserName.Text) & ".cylano.net"
            FormMain.TextBoxFTPPassword.Text = Password.Text

        End If

        ' A footer collapsed to zero height gets 100 so the FTP edit panel shown below has room.
        ' These footer steps run after either branch, and also when the selected tab matched
        ' neither.
        If FormMain.PanelFooter.Height = 0 Then
            FormMain.PanelFooter.Height = 100
        End If

        FormMain.PanelFooter.Visible = True
        FormMain.LabelFind.Text = "Edit FTP File"
        ' Hides the other footer views so only the FTP edit panel shows there.
        FormMain.TreeViewFind.Visible = False
        FormMain.Log.Visible = False
        FormMain.TreeViewDebug.Visible = False
        FormMain.PanelFTPEditFile.Visible = True
        FormMain.Border(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the temp-folder path for a remote file name, or returns Nothing if the name would
    ''' leave that folder. Both paths go through GetFullPath, which resolves ".." segments. The
    ''' resolved file path must start with the resolved folder, compared ignoring case, and must be
    ''' longer than it. For example, "a.txt" passes, "..\a.txt" resolves to the application folder
    ''' and fails, and "" resolves to the folder itself and fails the length test.
    ''' </summary>
    Private Function TempFilePath(ByVal fileName As String) As String
        ' The trailing backslash keeps a sibling folder such as "temp2" from passing the prefix
        ' test, since "...\temp2\a" does not start with "...\temp\".
        Dim baseDir As String = System.IO.Path.GetFullPath(FormMain.AppPath & "\temp\")
        Dim fullPath As String = System.IO.Path.GetFullPath(FormMain.AppPath & "\temp\" & fileName)
        If Not fullPath.StartsWith(baseDir, System.StringComparison.OrdinalIgnoreCase) OrElse fullPath.Length = baseDir.Length Then
            Return Nothing
        End If
        ' Returns the unresolved concatenation, which names the same file that was checked above.
        Return FormMain.AppPath & "\temp\" & fileName
    End Function

    ''' <summary>
    ''' Applies the same extension test as the Inc list to the Videos list. Edit can therefore be
    ''' enabled here for text-type names even after the tab handler turned it off.
    ''' </summary>
    Private Sub ListVideos_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListVideos.SelectedIndexChanged

        If ThreadExist = False And (ListVideos.Text.EndsWith(".js") Or ListVideos.Text.EndsWith(".htm") Or ListVideos.Text.EndsWith(".html") Or ListVideos.Text.EndsWith(".php") Or ListVideos.Text.EndsWith(".xml") Or ListVideos.Text.EndsWith(".txt")) Then
            ToolStripButtonEdit.Enabled = True
        Else
            ToolStripButtonEdit.Enabled = False
        End If

    End Sub

End Class
