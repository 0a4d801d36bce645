' Stand-in for the third-party ExpTreeLib shell folder tree, which can't be had here: a folder
' tree over System.IO that loads each folder's subfolders as it is expanded.
Imports System.IO

Namespace ExpTreeLib
    Public Class CShItem
        Public ReadOnly Property Path As String

        Public Sub New(ByVal Path As String)
            Me.Path = Path
        End Sub
    End Class

    Public Class ExpTree
        Inherits UserControl

        Public Enum StartDir
            Desktop
            MyComputer
        End Enum

        Public Event ExpTreeNodeSelected(ByVal SelPath As String, ByVal Item As CShItem)
        Public Event StartUpDirectoryChanged(ByVal newVal As StartDir)

        Private WithEvents Tree As New TreeView With {.Dock = DockStyle.Fill, .HideSelection = False}
        Private StartDirValue As StartDir = StartDir.Desktop

        Public Sub New()
            Controls.Add(Tree)
            LoadRoots()
        End Sub

        Public Property ShowRootLines As Boolean
            Get
                Return Tree.ShowRootLines
            End Get
            Set(ByVal value As Boolean)
                Tree.ShowRootLines = value
            End Set
        End Property

        Public Property StartUpDirectory As StartDir
            Get
                Return StartDirValue
            End Get
            Set(ByVal value As StartDir)
                StartDirValue = value
                LoadRoots()
                RaiseEvent StartUpDirectoryChanged(value)
            End Set
        End Property

        Public ReadOnly Property SelectedItem As CShItem
            Get
                If Tree.SelectedNode Is Nothing Then Return Nothing
                Return New CShItem(CStr(Tree.SelectedNode.Tag))
            End Get
        End Property

        Private Sub LoadRoots()
            Tree.Nodes.Clear()
            ' Desktop here lists only the desktop folder's own subfolders, and MyComputer lists
            ' the logical drives, all taken from the file system; ExpTreeLib walks the shell
            ' namespace, where Desktop holds My Computer, its drives and other virtual folders.
            If StartDirValue = StartDir.Desktop Then
                AddFolderNode(Tree.Nodes, Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
            Else
                For Each Drive As String In Directory.GetLogicalDrives()
                    AddFolderNode(Tree.Nodes, Drive)
                Next
            End If
        End Sub

        Private Function AddFolderNode(ByVal Nodes As TreeNodeCollection, ByVal FolderPath As String) As TreeNode
            Dim Name As String = System.IO.Path.GetFileName(FolderPath.TrimEnd(System.IO.Path.DirectorySeparatorChar))
            If Name = "" Then Name = FolderPath
            Dim Node As TreeNode = Nodes.Add(Name)
            Node.Tag = FolderPath
            ' A placeholder child gives the node its expand box until its folders are loaded.
            Node.Nodes.Add("")
            Return Node
        End Function

        Private Sub LoadChildren(ByVal Node As TreeNode)
            If Node.Nodes.Count <> 1 OrElse Node.Nodes(0).Tag IsNot Nothing Then Return
            Node.Nodes.Clear()
            Try
                Dim Folders As String() = Directory.GetDirectories(CStr(Node.Tag))
                Array.Sort(Folders, StringComparer.OrdinalIgnoreCase)
                For Each Folder As String In Folders
                    AddFolderNode(Node.Nodes, Folder)
                Next
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            End Try
        End Sub

        Private Sub Tree_BeforeExpand(ByVal sender As Object, ByVal e As TreeViewCancelEventArgs) Handles Tree.BeforeExpand
            LoadChildren(e.Node)
        End Sub

        Private Sub Tree_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles Tree.AfterSelect
            RaiseEvent ExpTreeNodeSelected(CStr(e.Node.Tag), SelectedItem)
        End Sub

        ''' <summary>Expands the tree down to FolderPath and selects it, as a user's click does.</summary>
        Public Function ExpandANode(ByVal FolderPath As String) As Boolean
            Dim Target As String = System.IO.Path.GetFullPath(FolderPath).TrimEnd(System.IO.Path.DirectorySeparatorChar)
            Dim Nodes As TreeNodeCollection = Tree.Nodes
            Dim Found As TreeNode = Nothing
            Do
                Dim NextNode As TreeNode = Nothing
                For Each Node As TreeNode In Nodes
                    Dim NodePath As String = CStr(Node.Tag).TrimEnd(System.IO.Path.DirectorySeparatorChar)
                    If String.Equals(NodePath, Target, StringComparison.OrdinalIgnoreCase) OrElse
                       Target.StartsWith(NodePath & System.IO.Path.DirectorySeparatorChar, StringComparison.OrdinalIgnoreCase) OrElse
                       (NodePath = "" AndAlso Target.StartsWith(System.IO.Path.DirectorySeparatorChar)) Then
                        NextNode = Node
                        Exit For
                    End If
                Next
                If NextNode Is Nothing Then Exit Do
                Found = NextNode
                If String.Equals(CStr(Found.Tag).TrimEnd(System.IO.Path.DirectorySeparatorChar), Target, StringComparison.OrdinalIgnoreCase) Then Exit Do
                LoadChildren(Found)
                Found.Expand()
                Nodes = Found.Nodes
            Loop
            If Found Is Nothing Then Return False
            If Tree.SelectedNode Is Found Then
                RaiseEvent ExpTreeNodeSelected(CStr(Found.Tag), SelectedItem)
            Else
                Tree.SelectedNode = Found
            End If
            Return True
        End Function
    End Class
End Namespace
