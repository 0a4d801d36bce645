' Reads text out of the editor window held in sci by sending it SCI_ messages, copying the bytes
' into buffers from Marshal.AllocHGlobal and decoding them with Encoding.Default. The whole-text,
' line and selection reads share the WM_NOTIFY field: GetText and GetSelText clear it to 0 while
' reading, and all four reads set it to 78 in Finally. The word, HTML and tag helpers instead walk
' backwards one position at a time from just before the caret until they hit a stop character.
' Option Compare Text makes the = string comparisons here case-insensitive, including the file
' name match in GetFileEncoding.
Option Compare Text

Imports System.Runtime.InteropServices
Imports System.Text
Imports FlatTabControl
Imports ExpTreeLib
Imports SHDocVw

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Shared HWND_TOP As IntPtr = IntPtr.Zero

#Region "SCIM"

    'Method used to get SciManilla Text
    Public Function GetText() As String
        Try
            ' Cleared for the duration of the read; the Finally block puts 78 back on every exit
            ' path, including the early returns.
            WM_NOTIFY = 0
            ' String.EndsWith is not affected by Option Compare Text, so only a lowercase ".sh"
            ' tab runs the replace of "\r" with an empty string before the text is read.
            If TabControl1.SelectedTab.ToolTipText.EndsWith(".sh") = True Then
                SearchReplaceAll("\r", "", False, False, True, False, False)
            End If

            ' The +1 leaves room for the terminator. For a 10-byte document, intLength is 11,
            ' bytes gets 10 elements (New Byte(9)), the buffer gets 11 and 10 bytes are copied.
            Dim intLength As Integer = SendMessage(sci, SCI_GETLENGTH, 0, 0) + 1
            If intLength <= 0 Then Return String.Empty

            Dim len As Integer = intLength - 2
            Dim bytes = New Byte(len) {}

            Dim pText As IntPtr = Marshal.AllocHGlobal(intLength)
            ' The result counts as true only when the reported copy count is non-zero, so an empty
            ' document returns Nothing rather than an empty string.
            Dim result As Boolean = (CInt(SendMessagePointer(sci, SCI_GETTEXT, intLength, pText)) <> Nothing)

            If result Then
                Marshal.Copy(pText, bytes, 0, intLength - 1)
                Marshal.FreeHGlobal(pText)
                pText = IntPtr.Zero
                ' Microsoft.VisualBasic.Trim removes leading and trailing spaces only, so tabs and
                ' line ends at either end are kept.
                Return Microsoft.VisualBasic.Trim(Encoding.Default.GetString(bytes, 0, bytes.Length))
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString() + " [7]")
        Finally
            WM_NOTIFY = 78
        End Try

    End Function

    Public Function GetCurrentLine() As String
        Try
            Const ORDER_LEN_DEFAULT As Integer = 1024

            ' The size reported with a zero buffer is reduced by one. For a reported 7,
            ' GETLINE_LEN is 6, and 5 bytes are requested, copied and decoded; the sixth array
            ' element stays unused. Unlike GetLine, any line end is not trimmed here.
            Dim GETLINE_LEN As Integer = SendMessage(sci, SCI_GETCURLINE, 0, 0) - 1
            If GETLINE_LEN <= 1 Then Return String.Empty
            Dim len As Integer = GETLINE_LEN - 1
            Dim bytes = New Byte(len) {}

            Dim pText As IntPtr = Marshal.AllocHGlobal(GETLINE_LEN - 1)
            SendMessagePointer(sci, SCI_GETCURLINE, GETLINE_LEN - 1, pText)
            Marshal.Copy(pText, bytes, 0, GETLINE_LEN - 1)
            Marshal.FreeHGlobal(pText)
            Return System.Text.Encoding.Default.GetString(bytes, 0, GETLINE_LEN - 1)
        Catch ex As Exception
            MsgBox(ex.Message + " [89]")
        Finally
            WM_NOTIFY = 78
        End Try

    End Function

    Public Function GetLine(ByVal LineNo As Integer) As String
        Try
            Const ORDER_LEN_DEFAULT As Integer = 1024

            ' With a zero pointer SCI_GETLINE only reports the line length including its line end;
            ' the whole line is copied and its end (CRLF, LF or none on the last line) trimmed, so
            ' "abc\r\n" (5) gives "abc".
            Dim GETLINE_LEN As Integer = SendMessage(sci, SCI_GETLINE, LineNo, 0) + 1
            If GETLINE_LEN <= 1 Then Return String.Empty
            Dim len As Integer = GETLINE_LEN - 1
            Dim bytes = New Byte(len) {}

            ' SCI_GETLINE writes the whole line without a terminator, one byte fewer than
            ' GETLINE_LEN; the extra 10 bytes are spare.
            Dim pText As IntPtr = Marshal.AllocHGlobal(GETLINE_LEN + 10)
            SendMessagePointer(sci, SCI_GETLINE, LineNo, pText)
            Marshal.Copy(pText, bytes, 0, GETLINE_LEN - 1)
            Marshal.FreeHGlobal(pText)
            Return System.Text.Encoding.Default.GetString(bytes, 0, GETLINE_LEN - 1).TrimEnd(ControlChars.Cr, ControlChars.Lf)
        Catch ex As Exception
            MsgBox(ex.Message + " [89]")
        Finally
            WM_NOTIFY = 78
        End Try

    End Function

    Public Function GetFileEncoding(ByVal FileName As String)
        ' Each SaveFileStamp item is a "|"-separated string whose first field is the file name and
        ' whose third field is the encoding. A matching item with fewer than three fields throws
        ' on p(2).
        For intFileStamp As Integer = 0 To SaveFileStamp.Items.Count - 1
            Dim BookNo As String = CType(SaveFileStamp.Items(intFileStamp), String)
            Dim p = Strings.Split(BookNo, "|")
            If p(0) = FileName Then
                Return p(2)
            End If
        Next
        ' Files without a stamp are treated as this default.
        Return "UTF-8 without BOM"
    End Function

    Public Sub GotoLine(ByVal LineNo As Integer)
        SendMessage(sci, SCI_GOTOLINE, LineNo - 1, 0)
    End Sub

    Public Sub GotoOffset(ByVal OffsetNo As Integer)
        ' Setting the anchor and the caret to the same offset leaves an empty selection, which
        ' only moves the caret.
        SendMessage(sci, SCI_SETSEL, OffsetNo, OffsetNo)
    End Sub

    Public Function GetSelText() As String
        Try
            WM_NOTIFY = 0
            Const intSelTextLen As Integer = SCI_GETSELTEXT
            ' The reported size is treated as including a terminator. With "abc" selected, a
            ' report of 4 gives a 3-element array and a 4-byte buffer, and 3 bytes are decoded.
            Dim intLength As Integer = SendMessage(sci, intSelTextLen, 0, 0)
            If intLength <= 0 Then
                WM_NOTIFY = 78
                Return String.Empty
            End If
            Dim len As Integer = intLength - 2
            Dim bytes = New Byte(len) {}

            Dim pText As IntPtr = Marshal.AllocHGlobal(intLength)
            SendMessagePointer(sci, intSelTextLen, intLength, pText)
            Marshal.Copy(pText, bytes, 0, intLength - 1)
            Marshal.FreeHGlobal(pText)
            pText = IntPtr.Zero
            Return System.Text.Encoding.Default.GetString(bytes, 0, intLength - 1)

        Catch ex As Exception
            MsgBox(ex.Message.ToString() + " [40]")
            Return Nothing
        Finally
            WM_NOTIFY = 78
        End Try

    End Function

    Public Function GetCurrentWord()
        ' The scan starts one before the caret; at offset 0 the loop never runs and "" is
        ' returned.
        Dim Pos As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0) - 1
        Dim wrd As String = ""
        Dim cr As Integer
        Dim chr As String
        For p As Integer = Pos To 0 Step -1
            ' The value that message 2007 returns for each position is taken as a character code.
            ' Values of 0 or below are skipped without ending the scan.
            cr = SendMessage(sci, 2007, p, 0)
            If cr > 0 Then
                chr = Microsoft.VisualBasic.Chr(cr)
                ' Double quote, tab, LF and CR end the word, as do the punctuation characters in
                ' the next test. With "$foo" before the caret, the result is "foo".
                If cr = &H22 Or cr = &H9 Or cr = &HA Or cr = &HD Then
                    Exit For
                ElseIf chr = " " Or chr = "$" Or chr = ";" Or chr = ":" Or _
                    chr = "#" Or chr = "<" Or _
                    chr = ">" Or chr = "{" Or _
                    chr = "}" Or chr = "(" Or _
                    chr = ")" Or chr = "/" Or _
                    chr = "\" Or chr = "'" Or _
                    chr = "\" Or chr = "=" Or chr = "." Then
                    Exit For
                Else
                    wrd = chr + wrd
                End If
            End If
        Next
        Return wrd
    End Function

    Public Function GetCurrentHTMLCode()
        Dim Pos As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0) - 1
        Dim wrd As String = ""
        Dim cr As Integer
        Dim chr As String
        For p As Integer = Pos To 0 Step -1
            cr = SendMessage(sci, 2007, p, 0)
            If cr > 0 Then
                chr = Microsoft.VisualBasic.Chr(cr)
                ' Only line ends, tabs or "<" stop the scan. With "<div class" before the caret,
                ' the result is "div class".
                If cr = &H9 Or cr = &HA Or cr = &HD Then
                    Exit For
                ElseIf chr = "<" Then
                    Exit For
                Else
                    wrd = chr + wrd
                End If
            End If
        Next
        Return wrd
    End Function

    Public Function GetOneCharacter()
        Dim cr As Integer
        ' Returns the character just before the caret, or Nothing when the value read is not
        ' positive.
        Dim p As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0) - 1
        cr = SendMessage(sci, 2007, p, 0)
        If cr > 0 Then
            Dim chr As String = Microsoft.VisualBasic.Chr(cr)
            Return chr

        Else
            Return Nothing
        End If
    End Function

    Public Function GetCurrentTag()
        Dim p1 As Integer = 0
        Dim Pos As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0) - 1
        Dim wrd As String = ""
        Dim Cr As Integer
        Dim Chr As String
        For p As Integer = Pos To 0 Step -1
            p1 += 1
            ' At most 250 positions are examined; a longer run without a stop character yields
            ' Nothing.
            If p1 > 250 Then
                Return Nothing
            End If
            Cr = SendMessage(sci, 2007, p, 0)
            If Cr < 0 Then
                Cr = 1
            End If
            Chr = Microsoft.VisualBasic.Chr(Cr)
            If Cr = &H9 Or Cr = &HA Or Cr = &HD Then

                Exit For

            ElseIf Chr = "<" Or Chr = ">" Then

                Exit For

            Else
                ' A space discards what was gathered to its right, so the result is the word right
                ' after "<". With "<a href=x" before the caret, the result is "a".
                If Chr = " " Then
                    wrd = ""
                End If
                wrd = Microsoft.VisualBasic.Trim(Chr + wrd)

                ' Reaching the start of the document without a stop character means no tag opener
                ' was found, so the method returns Nothing.
                If p = 0 Then
                    Return Nothing
                End If

            End If
        Next
        Return wrd

    End Function

#End Region

End Class
