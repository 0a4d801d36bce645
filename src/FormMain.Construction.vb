' Builds the form through its designer setup, disposes designer components, and declares the
' private fields the form's other members share, among them find-and-replace strings and counters,
' autocompletion, macro and timer flags, an editor font name and a brace position.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components throws.
        Try
            If disposing Then
                ' Components are disposed only on an explicit dispose call, and only when a
                ' container exists.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
#End Region

    ' For Handling Windows Menu
    Private WindowListArray(100) As String
    Private Waya As Boolean = False
    Private TabControl1No As Integer = 1

    ' Variables for Finding and Replacing
    Private LastFindWhatString As String = "ANY THING"
    Private LastReplaceWithString As String = "ANY THING"

    Private OccurrencesNo As Integer = 0
    Private TotalOccurrencesNo As Integer = 0
    Private FindNo As Integer = 0
    Private RootFindNo As Integer = 0

    Private BreakAutocompletion As Boolean = False
    Private PHPCommands As String = ""


    ''' <summary>
    ''' Starts at -1, which lies outside every zero-based text position.
    ''' </summary>
    Private MatchingBracePos As Integer = -1
    Private MacroStart As Boolean = False
    Private EditorFontName As String = "Fixedsys"

    Private EndProgram As Boolean = False
    'Finds End of Programe



    Private DebugNo As Integer = 0

    Private TabSwitch As Integer = 0
    Private RunOpenFileTimer As Boolean = False

    ''' <summary>
    ''' The upper bound of 10000 gives 10001 slots, indexed 0 through 10000.
    ''' </summary>
    Private ApiListBox(10000) As String
    Private resizeborderThickness As Integer = 2

End Class
