' Stand-in for the web hosts that the program's code names and that can't be reached here
' (files.example, vendor.example, tree.example). Mono sends the program's web requests to the
' proxy named in the http_proxy environment variable; this program is that proxy's port:
'     mono WebHost.exe PORT DATA-FOLDER
' - http://files.example/admin/editor.php, the online file store of Open File Online and Save Online:
'   Action=List answers the folder's file names one a line, Open the file's text, Save stores FileText
'   under FileName, Delete removes the file. A folder is made by its first Save, with that request's
'   FolderPassword; a request with another password is refused (403), one with no folder name gets 404.
' - any other request: the file DATA-FOLDER/host/path (such as vendor.example/editor/latest.txt), or 404.
Imports System.Collections.Specialized
Imports System.IO
Imports System.Net
Imports System.Web

Module WebHost

    Sub Main(ByVal Args() As String)
        Dim Data As String = Path.GetFullPath(Args(1))
        Dim Listener As New HttpListener()
        Listener.Prefixes.Add("http://*:" & Args(0) & "/")
        Listener.Start()
        Do
            Dim Context As HttpListenerContext = Listener.GetContext()
            Try
                Dim Reply As Byte() = Answer(Context.Request, Context.Response, Data)
                Context.Response.OutputStream.Write(Reply, 0, Reply.Length)
            Catch ex As Exception
                Context.Response.StatusCode = 500
            End Try
            Context.Response.Close()
        Loop
    End Sub

    Private Function Answer(ByVal Request As HttpListenerRequest, ByVal Response As HttpListenerResponse, ByVal Data As String) As Byte()
        ' A proxied request holds the whole address, so Url gives the host the program asked for.
        Dim Url As Uri = Request.Url
        If Url.Host = "files.example" AndAlso Url.AbsolutePath = "/admin/editor.php" Then
            Dim Fields As NameValueCollection = HttpUtility.ParseQueryString(Url.Query)
            Fields.Add(HttpUtility.ParseQueryString(New StreamReader(Request.InputStream).ReadToEnd()))
            Return Text.Encoding.UTF8.GetBytes(Store(Fields, Path.Combine(Data, Url.Host), Response))
        End If
        Dim FilePath As String = Path.Combine(Data, Url.Host & Uri.UnescapeDataString(Url.AbsolutePath))
        If File.Exists(FilePath) Then Return File.ReadAllBytes(FilePath)
        Response.StatusCode = 404
        Return New Byte() {}
    End Function

    ' Each folder of the store is a folder under Root; its password is kept beside it in FOLDER.password.
    Private Function Store(ByVal Fields As NameValueCollection, ByVal Root As String, ByVal Response As HttpListenerResponse) As String
        ' A request with no folder name names no folder: the root, with the password files, is never served.
        If String.IsNullOrEmpty(Fields("FolderName")) Then
            Response.StatusCode = 404
            Return ""
        End If
        Dim Folder As String = Path.Combine(Root, Fields("FolderName"))
        Dim PasswordFile As String = Folder & ".password"
        If File.Exists(PasswordFile) Then
            If File.ReadAllText(PasswordFile) <> Fields("FolderPassword") Then
                Response.StatusCode = 403
                Return ""
            End If
        ElseIf Fields("Action") = "Save" Then
            Directory.CreateDirectory(Folder)
            File.WriteAllText(PasswordFile, Fields("FolderPassword"))
        End If
        Dim FilePath As String = Path.Combine(Folder, If(Fields("FileName"), ""))
        Select Case Fields("Action")
            Case "List"
                If Directory.Exists(Folder) Then Return String.Join(vbLf, Array.ConvertAll(Directory.GetFiles(Folder), AddressOf Path.GetFileName))
            Case "Open"
                If File.Exists(FilePath) Then Return File.ReadAllText(FilePath)
                Response.StatusCode = 404
            Case "Save"
                File.WriteAllText(FilePath, Fields("FileText"))
            Case "Delete"
                File.Delete(FilePath)
        End Select
        Return ""
    End Function

End Module
