Imports System.IO
Imports Mirevik
Imports Mirevik.Constant

Public Class EditorTests
    <Fact>
    Public Sub MainFormStartsWithTheCommandLineFileInTheFirstTab()
        Run(Sub()
                Assert.True(Main.Visible)
                Assert.NotEqual(IntPtr.Zero, sci)
                Assert.Equal(Mirevik.My.MyProject.Application.CommandLineArgs(0), Main.TabControl1.TabPages(0).ToolTipText)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenEditSaveWritesTheFileAndClearsTheModifiedMark()
        Dim FilePath As String = Path.Combine(Path.GetTempPath(), "mirevik-save.php")
        File.WriteAllText(FilePath, "<?php echo 1; ?>")
        Run(Sub()
                Main.FileOpen(FilePath)
                Assert.Equal(FilePath, Main.TabControl1.SelectedTab.ToolTipText)
                Assert.Equal("<?php echo 1; ?>", EditorText())
                FormMain.SendMessage(sci, SCI_GOTOLINE, 0, 0)
                FormMain.SendMessageString(sci, SCI_REPLACESEL, 0, "//x" & vbCrLf)
                Assert.Equal(1, Main.TabControl1.SelectedTab.ImageIndex)
                Main.ToolStripButtonSave.PerformClick()
                Assert.Equal(0, Main.TabControl1.SelectedTab.ImageIndex)
            End Sub)
        Assert.Equal("//x" & vbCrLf & "<?php echo 1; ?>", File.ReadAllText(FilePath))
    End Sub

    <Fact>
    Public Sub UndoAndRedoWalkTheEdits()
        Run(Sub()
                NewDocument("abc", 3, 3)
                FormMain.SendMessageString(sci, SCI_REPLACESEL, 0, "d")
                Main.UndoToolStripMenuItem.PerformClick()
                Assert.Equal("abc", EditorText())
                Main.RedoToolStripMenuItem.PerformClick()
                Assert.Equal("abcd", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertCodeFromTheCharacterPaletteLandsAtTheCaret()
        Run(Sub()
                NewDocument("ab", 1, 1)
                Main.InsertCode("&amp;")
                Assert.Equal("a&amp;b", EditorText())
            End Sub)
    End Sub
End Class
