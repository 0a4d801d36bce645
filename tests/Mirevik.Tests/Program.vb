Imports System.Threading
Imports Mirevik
Imports Mirevik.Constant
Imports Xunit.Abstractions

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: TestCollectionOrderer("Mirevik.Tests.ProgramEndLast", "Mirevik.Tests")>

''' <summary>The macro tests run first, and the test that ends the program after all the others.</summary>
Public Class ProgramEndLast
    Implements ITestCollectionOrderer

    Public Function OrderTestCollections(ByVal Collections As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return Collections.OrderBy(Function(c) If(c.DisplayName.EndsWith("MacroTests"), 0, If(c.DisplayName.EndsWith("ProgramEndTests"), 2, 1)))
    End Function
End Class

''' <summary>
''' Runs every test on one UI thread, where the program's default form instances live, with the
''' main form started as the program starts it.
''' </summary>
Public Module Program
    Private UI As Control
    Private ReadyEvent As New ManualResetEvent(False)
    ' What the program's message boxes said; a test's user answers each with its default button.
    Public Messages As New List(Of String)
    ' The button the next message boxes are answered with; OK when the box has no such button.
    Public Answer As DialogResult = DialogResult.Yes
    ' What the test's user types into the next InputBox.
    Public InputText As String = ""
    ' The file the test's user picks in the next file dialog; "" cancels it.
    Public ChosenFile As String = ""
    ' The file the first tab showed once the program had started.
    Public StartFile As String
    Private WithEvents Answerer As New System.Windows.Forms.Timer With {.Interval = 100}

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Open.GetType().Name = "MessageBoxForm" Then
                Messages.Add(String.Join(" ", Open.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) f.GetValue(Open))))
                Dim Buttons = Open.Controls.OfType(Of Button)().ToList()
                Dim Chosen As Button = If(Buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer.ToString()), Buttons.FirstOrDefault())
                If Chosen IsNot Nothing Then Chosen.PerformClick() Else Open.Close()
            ElseIf Open.GetType() Is GetType(Form) AndAlso Open.Modal Then
                ' Visual Basic's InputBox.
                Open.Controls.OfType(Of TextBox)().First().Text = InputText
                Open.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
            ElseIf Open.GetType().Name.EndsWith("DialogForm") And ChosenFile <> "" Then
                ' A file dialog: the test's user types ChosenFile's path and opens or saves it.
                Dim Controls As IEnumerable(Of Control) = Open.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)().Concat({c}))
                Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = ChosenFile
                Controls.OfType(Of Button)().First(Function(b) {"Open", "Save"}.Contains(b.Text.Replace("&", ""))).PerformClick()
            ElseIf Open.GetType().Name.EndsWith("DialogForm") Then
                ' A file or colour dialog: the test's user cancels it.
                Open.Close()
            End If
        Next
    End Sub

    Public ReadOnly Property Main As FormMain
        Get
            Return Mirevik.My.MyProject.Forms.FormMain
        End Get
    End Property

    Public Sub Run(ByVal Body As Action)
        If UI Is Nothing Then
            Dim Thread As New Thread(Sub()
                                         UI = New Control()
                                         UI.CreateControl()
                                         Dim Handle = UI.Handle
                                         Answerer.Start()
                                         Main.Show()
                                         StartFile = Main.TabControl1.TabPages(0).ToolTipText
                                         Application.DoEvents()
                                         ReadyEvent.Set()
                                         ' Mono's X11 loop can throw on a timer it has already let go of;
                                         ' the loop goes on as the program's own would.
                                         Do
                                             Try
                                                 Application.Run()
                                                 Exit Do
                                             Catch ex As ArgumentNullException
                                             End Try
                                         Loop
                                     End Sub)
            Thread.SetApartmentState(ApartmentState.STA)
            Thread.IsBackground = True
            Thread.Start()
            ReadyEvent.WaitOne()
        End If
        Dim Failure As Exception = Nothing
        UI.Invoke(Sub()
                      Messages.Clear()
                      Try
                          Body()
                          Application.DoEvents()
                      Catch ex As Exception
                          Failure = ex
                      End Try
                  End Sub)
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ' A click on a tab header: the selection changes, then MouseDown reaches the program.
    Public Sub ClickTab(ByVal Index As Integer)
        Main.TabControl1.SelectTab(Index)
        Dim Bounds As Rectangle = Main.TabControl1.GetTabRect(Index)
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main.TabControl1, New Object() {New MouseEventArgs(MouseButtons.Left, 1, Bounds.X + 2, Bounds.Y + 2, 0)})
    End Sub

    ' A double click on Target, as the mouse gives it.
    Public Sub DoubleClick(ByVal Target As Control)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, New Object() {EventArgs.Empty})
    End Sub

    ' One tick of the program's file-change timer.
    Public Sub TickFileStamp()
        GetType(FormMain).GetMethod("TimerFileStamp_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main, New Object() {Nothing, EventArgs.Empty})
    End Sub

    ' File > Close All, answering No to each save prompt: a test starts from one empty tab.
    Public Sub CloseAll()
        Answer = DialogResult.No
        Main.CloseAllToolStripMenuItem.PerformClick()
        Answer = DialogResult.Yes
    End Sub

    ' Lets the program run until Done, 15 seconds at most, and tells whether it came.
    Public Function WaitFor(ByVal Done As Func(Of Boolean)) As Boolean
        Dim Until As Date = Now.AddSeconds(15)
        While Not Done() And Now < Until
            ' The same Mono timer slip as in the loop above; the wait goes on.
            Try
                Application.DoEvents()
            Catch ex As ArgumentNullException
            End Try
            Thread.Sleep(50)
        End While
        Return Done()
    End Function

    ' Whether one of the program's message boxes said Text.
    Public Function Said(ByVal Text As String) As Boolean
        Return Messages.Any(Function(m) m.Contains(Text))
    End Function

    ' Search > Find, with the default options and What to find.
    Public Function OpenFind(ByVal What As String) As Find
        Main.FindToolStripMenuItem.PerformClick()
        Dim Form As Find = Mirevik.My.MyProject.Forms.Find
        Form.FindSearchUp.Checked = False
        Form.FindMatchCase.Checked = False
        Form.FindMatchWholeWord.Checked = False
        Form.FindUseRegularExpressions.Checked = False
        Form.FindWrapAround.Checked = True
        Form.FindWhat.Text = What
        Return Form
    End Function

    ' The editor's text, read the way the program reads it.
    Public Function EditorText() As String
        Return If(Main.GetText(), "")
    End Function

    ' A fresh document holding Text, selected from Anchor to Caret.
    Public Sub NewDocument(ByVal Text As String, Optional ByVal Anchor As Integer = 0, Optional ByVal Caret As Integer = 0)
        Main.ToolStripButtonNew.PerformClick()
        FormMain.SendMessageString(sci, SCI_SETTEXT, 0, Text)
        FormMain.SendMessage(sci, SCI_SETSEL, Anchor, Caret)
    End Sub
End Module
