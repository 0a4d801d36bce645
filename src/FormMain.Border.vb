' Lays out the editor window, side macro panel, footer and tab strip from the form's current size,
' then paints a sunken frame around the editor area. Border positions the window handle sci with
' SetWindowPos, beside the macro panel when that panel is visible and across the full width
' otherwise. It then sizes the footer from the editor's computed height and draws the frame lines
' with the same geometry. Can asks sci whether undo, redo and paste are possible and enables the
' matching menu items and toolbar buttons.
Option Compare Text
Option Strict Off

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' When CLS is 1, the form is cleared to light gray before the frames are drawn. Any other
    ''' value draws over what is already painted.
    ''' </summary>
    Public Sub Border(ByVal CLS As Integer)
        Try
            Using penDark As New Pen(Color.FromArgb(160, 160, 160), 1), penLight As New Pen(Color.FromArgb(242, 242, 242), 1), penDark2 As New Pen(Color.FromArgb(160, 160, 160), 1)
            Dim f As Integer

            Dim X As Integer
            Dim Y As Integer
            Dim W As Integer
            Dim H As Integer

            ' The editor starts 12 px right of the macro panel. For example, with f = 200 the
            ' editor gets X = 212 and width Me.Width - 236 + FullScreenWidth.
            f = PanelMacro.Width

            If PanelMacro.Visible = True Then

                X = (f + 12)
                Y = 83
                W = ((Me.Width - (f + 36)) + FullScreenWidth)
                ' 166 px are reserved for the top and bottom chrome, and the footer height is
                ' subtracted, so a zero-height footer lets the editor fill that space.
                H = ((Me.Height - 166) + FullScreenHeight) - PanelFooter.Height
                SetWindowPos(sci, 0, X, Y, W, H, 0)

                PanelMacro.Left = 8
                PanelMacro.Top = 83
                PanelMacro.Height = ((Me.Height - 166) + FullScreenHeight) - PanelFooter.Height

                ' The lists are 25 px shorter than the panel; the split container and browsers are
                ' 33 px shorter.
                Macro.Height = PanelMacro.Height - 25
                ListVariables.Height = PanelMacro.Height - 25
                ListClasses.Height = PanelMacro.Height - 25
                ListClipboard.Height = PanelMacro.Height - 25
                SplitContainer1.Height = PanelMacro.Height - 33
                AxWebBrowser1.Height = PanelMacro.Height - 33
                WebBrowser1.Height = PanelMacro.Height - 33
            Else
                X = 8
                Y = 83
                W = ((Me.Width - 32) + FullScreenWidth)
                H = ((Me.Height - 166) + FullScreenHeight) - PanelFooter.Height
                SetWindowPos(sci, 0, X, Y, W, H, 0)
                PanelMacro.Visible = False
            End If


            ' Any positive footer height forces the footer visible. A hidden footer is set to
            ' height 0, so later calls leave it out of H.
            If PanelFooter.Height > 0 Then PanelFooter.Visible = True

            If PanelFooter.Visible = True Then

                SetWindowPos(sci, 0, X, Y, W, H, 0)

                PanelFooter.Left = 8
                PanelFooter.Width = (Me.Width - 32)
                ' The footer sits directly under the editor, at the editor's Y (83) plus its
                ' height H.
                PanelFooter.Top = H + 83
                LabelFind.Width = PanelFooter.Width
                PictureBoxFind.Width = PanelFooter.Width
                PictureBoxFindTop.Width = PanelFooter.Width
            Else
                PanelFooter.Height = 0
            End If


            PictureBox1.Width = Me.Width

            Panel1.Top = 57
            Panel1.Left = 3
            Panel1.Width = Me.Width - 24
            Panel1.Height = 23


            TabControl1.Top = 0
            TabControl1.Left = 0
            TabControl1.Width = Panel1.Width
            TabControl1.Height = Panel1.Height


            Using g As Graphics = Me.CreateGraphics
            If CLS = 1 Then g.Clear(Color.FromArgb(242, 242, 242))
            ' Three nested rectangles, each inset 1 px and 2 px smaller, alternate dark, light,
            ' dark to give a sunken edge.
            g.DrawRectangle(penDark, 5, 80, (Me.Width - 27) + FullScreenWidth, (Me.Height - 161) + FullScreenHeight)
            g.DrawRectangle(penLight, 6, 81, (Me.Width - 29) + FullScreenWidth, (Me.Height - 163) + FullScreenHeight)
            g.DrawRectangle(penDark2, 7, 82, (Me.Width - 31) + FullScreenWidth, (Me.Height - 165) + FullScreenHeight)

            TabControlView.Left = 3
            TabControlView.Top = Me.Height - 80
            If PanelMacro.Visible = True Then
                ' This draws the divider between the macro panel and the editor, in the 12 px gap
                ' at f + 9 to f + 11.
                g.DrawRectangle(penDark, f + 9, 82, 2, (Me.Height - 165) + FullScreenHeight)
                g.DrawLine(penLight, f + 10, 81, f + 10, Me.Height - 63 + FullScreenHeight)
            End If
            End Using
            End Using
        Catch ex As Exception
            ' Errors are shown in a message box tagged " [25]" instead of being raised to the
            ' caller.
            MsgBox(ex.Message.ToString & " [25]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Public Sub Can()
        ' A nonzero SendMessage result counts as True.
        If SendMessage(sci, SCI_CANUNDO, 0, 0) Then
            UndoToolStripMenuItem.Enabled = True
            ToolStripButtonUndo.Enabled = True
        Else
            UndoToolStripMenuItem.Enabled = False
            ToolStripButtonUndo.Enabled = False
        End If
        If SendMessage(sci, SCI_CANREDO, 0, 0) Then
            RedoToolStripMenuItem.Enabled = True
            ToolStripButtonRedo.Enabled = True
        Else
            RedoToolStripMenuItem.Enabled = False
            ToolStripButtonRedo.Enabled = False
        End If
        If SendMessage(sci, SCI_CANPASTE, 0, 0) Then
            PasteToolStripMenuItem.Enabled = True
            ToolStripButtonPaste.Enabled = True
        Else
            PasteToolStripMenuItem.Enabled = False
            ToolStripButtonPaste.Enabled = False
        End If


    End Sub
End Class
