' Stand-in for the run-time library's My.Computer.FileSystem (FileSystemProxy), whose DeleteFile
' hands a file to its folder-deleting code under Mono. Compiled into the program: each member the
' program calls forwards to Microsoft.VisualBasic.FileIO.FileSystem, which does the work here.
Imports System.Collections.ObjectModel
Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As New FileSystemProxy()
    End Class

    Friend Class FileSystemProxy
        Public Sub DeleteFile(ByVal File As String, ByVal ShowUI As UIOption, ByVal Recycle As RecycleOption)
            Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile(File, ShowUI, Recycle)
        End Sub

        Public Function GetFileInfo(ByVal File As String) As FileInfo
            Return Microsoft.VisualBasic.FileIO.FileSystem.GetFileInfo(File)
        End Function

        Public ReadOnly Property Drives As ReadOnlyCollection(Of DriveInfo)
            Get
                Return Microsoft.VisualBasic.FileIO.FileSystem.Drives
            End Get
        End Property

        Public Sub CopyFile(ByVal Source As String, ByVal Destination As String, ByVal Overwrite As Boolean)
            Microsoft.VisualBasic.FileIO.FileSystem.CopyFile(Source, Destination, Overwrite)
        End Sub

        Public Function ReadAllText(ByVal File As String) As String
            Return Microsoft.VisualBasic.FileIO.FileSystem.ReadAllText(File)
        End Function

        Public Sub WriteAllText(ByVal File As String, ByVal Text As String, ByVal Append As Boolean)
            Microsoft.VisualBasic.FileIO.FileSystem.WriteAllText(File, Text, Append)
        End Sub
    End Class
End Namespace
