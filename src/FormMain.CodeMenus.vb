' Menu, toolbar and browser event handlers for the main form, almost all acting on the Scintilla
' editor whose handle is Constant.sci, through SendMessage and SendMessageString. Snippet commands
' read the caret with SCI_GETCURRENTPOS, insert fixed text there with SCI_INSERTTEXT and, for the
' short HTML tags, move the caret inside the new markup with SCI_SETSEL. Whole-document commands
' either chain SearchReplaceAll calls or read the text with GetText, rewrite it and store it back.
' The FTP commands share CurrentSiteName, LocalPath, DownloadFileName and DownloadRemoteFilePath
' with the Ftp form, Download, Upload and the open-file timer. Option Compare Text makes the = and
' <> string comparisons in this file case-insensitive, but not .NET methods such as EndsWith.
Option Compare Text

Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.Text.RegularExpressions
Imports System.IO


Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Replaces the whole document with a C++ hello-world sample and then calls Highlight with
    ''' "C++" so the styling follows the new content.
    ''' </summary>
    Private Sub CHelloWorldTutorialToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CHelloWorldTutorialToolStripMenuItem.Click

        ' After SCI_CLEARALL the document is empty, so the caret position read below is 0 and the
        ' sample lands at the very start.
        SendMessage(Constant.sci, Constant.SCI_CLEARALL, 0, 0)
        ' Lines are joined with CR LF; the cout line separates its trailing comment with a tab
        ' where the others use spaces.
        Dim strData as String = "#include <iostream>     // Includes the header file iostream." + chr(13) + chr(10)+ 
            "using namespace std;    // Tells the compiler to use the std library." + chr(13) + chr(10)+ 
            "int main()              // Declares the function main which returns an int." + chr(13) + chr(10)+ 
            "{                       // Tells the program to take everything between here and the close as main." + chr(13) + chr(10)+ 
            "cout << ""Hello World""; " + vbTab + "// Displays Hello world on the console." + chr(13) + chr(10)+ 
            "cin.get();              // Stalls the program until a key is pressed." + chr(13) + chr(10)+ 
            "return 0;               // Returns 0." + chr(13) + chr(10)+ 
            "}"

        Dim Length As Integer = SendMessage(Constant.sci,Constant.SCI_GETCURRENTPOS,0,0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, Length, strData)
        Highlight("C++","")

    End Sub

    ''' <summary>
    ''' Opens the Ftp form, owned by this form, only while the Upload menu has no drop-down entries.
    ''' </summary>
    Private Sub UploadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UploadToolStripMenuItem.Click

        If UploadToolStripMenuItem.DropDownItems.Count = 0 Then
            ' Visible is cleared first because Form.Show with an owner throws when the form is
            ' already visible.
            Ftp.Visible = False
            Ftp.Show(Me)
        End If

    End Sub

    ''' <summary>
    ''' Same behaviour as the Upload item: it depends on the Upload menu's drop-down count, not on
    ''' this item's own entries.
    ''' </summary>
    Private Sub UploadAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UploadAllToolStripMenuItem.Click

        If UploadToolStripMenuItem.DropDownItems.Count = 0 Then
            Ftp.Visible = False
            Ftp.Show(Me)
        End If

    End Sub


    Private Sub AddEchoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddEchoToolStripMenuItem.Click
        ' AddSlashes runs on the selection before it is read back, so the wrapped text is the
        ' result of that call.
        AddSlashes()
        Dim Str As String = GetSelText()
        ' Example: a selection of abc becomes echo "abc"; and replaces the selection.
        Str = "echo """ + Str + """" + ";"
        SendMessageString(Constant.sci, Constant.SCI_REPLACESEL, 0, Str)

    End Sub

    ''' <summary>
    ''' Undoes AddEcho on the selection: StripSlashes runs first, then an echo wrapper with or
    ''' without a space after echo is removed.
    ''' </summary>
    Private Sub StripEchoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripEchoToolStripMenuItem.Click

        StripSlashes()
        Dim Str As String = Trim(GetSelText())

        ' ToLower makes the echo keyword match in any case; Trim means surrounding spaces in the
        ' selection do not stop the match.
        If Str.ToLower().StartsWith("echo""") And Str.ToLower().EndsWith(""";") Then
            ' Example: echo"abc"; has length 10, so Substring(5, 3) keeps abc; the 5 skips echo"
            ' and the 7 also drops the closing ";.
            Str = Str.Substring(5, Str.Length - 7)
            SendMessageString(Constant.sci, Constant.SCI_REPLACESEL, 0, Str)
        End If

        If Str.ToLower().StartsWith("echo """) And Str.ToLower().EndsWith(""";") Then
            ' Example: echo "abc"; has length 11, so Substring(6, 3) keeps abc; one extra
            ' character is skipped for the space.
            Str = Str.Substring(6, Str.Length - 8)
            SendMessageString(Constant.sci, Constant.SCI_REPLACESEL, 0, Str)
        End If

    End Sub

    ''' <summary>
    ''' Deletes every line carrying no marker, as one undo step.
    ''' </summary>
    Private Sub DeleteUnmarkedLinesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteUnmarkedLinesToolStripMenuItem.Click

        Try

            Dim LineNumber As Integer = 0
            Dim Marker As Integer
            Dim iCount As Integer

            SendEditor(Constant.SCI_BEGINUNDOACTION, 0, 0)

            For iCount = 0 To SendMessage(Constant.sci, Constant.SCI_GETLINECOUNT, 0, 0) - 1
                ' SCI_MARKERGET returns a bit set of the markers on the line, so 0 means the line
                ' has none.
                Marker = SendMessage(Constant.sci, Constant.SCI_MARKERGET, LineNumber, 0)

                If Marker = 0 Then

                    ' SCI_LINEDELETE works on the caret's line, hence the caret is moved to
                    ' LineNumber first.
                    SendMessage(Constant.sci, Constant.SCI_GOTOLINE, LineNumber, 0)
                    SendMessage(Constant.sci, Constant.SCI_LINEDELETE, 0, 0)

                Else

                    LineNumber += 1

                End If
            Next

            SendEditor(Constant.SCI_ENDUNDOACTION, 0, 0)

        Catch Ex As Exception
            MsgBox(Ex.Message.ToString() + " [602]")
        Finally
            ' Runs on success and on error, so WM_NOTIFY is left at 78 either way.
            Constant.WM_NOTIFY = 78
        End Try

    End Sub

    ''' <summary>
    ''' Reformats HTML so each tag stands on its own line, then indents lines from the editor's fold
    ''' structure, all inside one undo action; WM_NOTIFY is 0 while it runs and 78 afterwards.
    ''' </summary>
    Public Sub ReindentHtmlCode()

        Constant.WM_NOTIFY = 0
        SendEditor(Constant.SCI_BEGINUNDOACTION, 0, 0)

        ' Surrounds every tag with CR, so adjacent tags split apart. Example: <a><b> becomes
        ' CR<a>CR CR<b>CR, which leaves empty lines that DeleteBlankLines removes at the end.
        Call SearchReplaceAll("(<[^>]+>)", ControlChars.Cr & "\1" & ControlChars.Cr, False, True, True, False, False)
        ' The line count is read after the split so the loop covers the new lines; changing
        ' indentation below never changes the count.
        Dim LineCount As Integer = SendMessage(Constant.sci, Constant.SCI_GETLINECOUNT, 0, 0)
        Dim iCount As Integer
        Dim Checksum As Integer
        Dim LineNew As Integer
        Dim LineIndent = 0
        Dim Level As Integer = 0
        Dim LevelPrev As Integer = 0
        Dim IndentCheck As Integer

        For iCount = 0 To LineCount - 1

            ' SCI_GETLASTCHILD with -1 gives the last line of the fold block starting at iCount; a
            ' value other than iCount means the line opens a block.
            LineNew = SendMessage(Constant.sci, Constant.SCI_GETLASTCHILD, iCount, -1)

            ' Only block headers whose fold level is at least 9216 take this branch; every other
            ' line goes to the Else branch.
            If LineNew <> iCount And SendMessage(Constant.sci, Constant.SCI_GETFOLDLEVEL, iCount, 0) >= 9216 Then

                ' Level counts headers seen since the last reset; the first one stores its block
                ' end in LevelPrev, and once iCount passes that end indent and Level go back to 0.
                ' Example: header 0 ending at 10 sets LevelPrev 10; header 11 then resets, so it
                ' is indented 0 again.
                Level += 1

                If Level = 1 Then
                    LevelPrev = LineNew
                End If
                If iCount > LevelPrev Then
                    LineIndent = 0
                    Level = 0
                End If

                ' Header and the last line of its block get the same indent; each header then
                ' raises the indent for following lines by 4 columns.
                SendMessage(Constant.sci, Constant.SCI_SETLINEINDENTATION, iCount, LineIndent)
                Checksum = SendMessage(Constant.sci, Constant.SCI_GETLINEINDENTATION, iCount, 0)
                SendMessage(Constant.sci, Constant.SCI_SETLINEINDENTATION, LineNew, LineIndent)
                LineIndent += 4

            Else

                ' When this line is the last child of the line returned by message 2225, its
                ' indentation (set earlier by the header step) becomes the indent for the lines
                ' after it.
                IndentCheck = SendMessage(Constant.sci, 2225, iCount, -1)

                If SendMessage(Constant.sci, Constant.SCI_GETLASTCHILD, IndentCheck, -1) = iCount Then

                    LineIndent = SendMessage(Constant.sci, Constant.SCI_GETLINEINDENTATION, iCount, 0)

                End If

                ' Lines with fold level between 1025 and 2000 take the current indent, unless they
                ' are the closing line just handled above.
                If SendMessage(Constant.sci, Constant.SCI_GETFOLDLEVEL, iCount, 0) >= 1025 And SendMessage(Constant.sci, Constant.SCI_GETFOLDLEVEL, iCount, 0) <= 2000 Then

                    IndentCheck = SendMessage(Constant.sci, 2225, iCount, -1)

                    If SendMessage(Constant.sci, Constant.SCI_GETLASTCHILD, IndentCheck, -1) <> iCount Then
                        SendMessage(Constant.sci, Constant.SCI_SETLINEINDENTATION, iCount, LineIndent)
                    End If

                End If

                ' Lines at fold level exactly 1024 always take the current indent.
                If SendMessage(Constant.sci, Constant.SCI_GETFOLDLEVEL, iCount, 0) = 1024 Then
                    SendMessage(Constant.sci, Constant.SCI_SETLINEINDENTATION, iCount, LineIndent)
                End If

            End If

        Next

        ' Removes the empty lines left by the CR insertion before the undo action closes, so one
        ' undo reverts the whole reindent.
        Call DeleteBlankLines()
        SendEditor(Constant.SCI_ENDUNDOACTION, 0, 0)
        Constant.WM_NOTIFY = 78

    End Sub

    Private Sub ReindentHTMLCodeToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ReindentHtmlCode()
    End Sub

    Public Sub MatchLine()
        SendMessage(Constant.sci, Constant.SCI_MARKERDELETEALL, 3, 0)
        Dim CurrentPos As Integer
        Dim CurrentLine As Integer
        Dim LineNew As Integer

        CurrentPos = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        CurrentLine = SendMessage(Constant.sci, Constant.SCI_LINEFROMPOSITION, CurrentPos, 0)
        LineNew = SendMessage(Constant.sci, Constant.SCI_GETLASTCHILD, CurrentLine, -1)
        If LineNew <> CurrentLine And LineNew <> -1 Then
            SendMessage(Constant.sci, Constant.SCI_MARKERADD, CurrentLine, 3)
            SendMessage(Constant.sci, Constant.SCI_MARKERADD, LineNew, 3)
        Else
            LineNew = SendMessage(Constant.sci, 2225, CurrentLine, -1)
            If LineNew <> CurrentLine And LineNew <> -1 And SendMessage(Constant.sci, Constant.SCI_GETLASTCHILD, LineNew, -1) = CurrentLine Then
                SendMessage(Constant.sci, Constant.SCI_MARKERADD, CurrentLine, 3)
                SendMessage(Constant.sci, Constant.SCI_MARKERADD, LineNew, 3)
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the caret to the line matching the current one, using the same two lookups as
    ''' MatchLine.
    ''' </summary>
    Private Sub GotoMatchingLineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GotoMatchingLineToolStripMenuItem.Click

        Dim CurrentPos As Integer
        Dim CurrentLine As Integer
        Dim LineNew As Integer

        CurrentPos = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        CurrentLine = SendMessage(Constant.sci, Constant.SCI_LINEFROMPOSITION, CurrentPos, 0)
        LineNew = SendMessage(Constant.sci, Constant.SCI_GETLASTCHILD, CurrentLine, -1)

        If LineNew <> CurrentLine Then

            ' GotoLine is given LineNew + 1 because the editor's line numbers here are zero-based.
            GotoLine(LineNew + 1)

        Else

            LineNew = SendMessage(Constant.sci, 2225, CurrentLine, -1)

            If LineNew <> CurrentLine And SendMessage(Constant.sci, Constant.SCI_GETLASTCHILD, LineNew, -1) = CurrentLine Then

                GotoLine(LineNew + 1)

            Else

            End If
        End If

    End Sub

    Private Sub RemoveBlankLinesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveBlankLinesToolStripMenuItem.Click
        DeleteBlankLines()
    End Sub

    ''' <summary>
    ''' Inserts a PHP assignment from $_REQUEST for each name= attribute found in the document, at
    ''' the caret.
    ''' </summary>
    Private Sub AutomaticallyCreateREQUESTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutomaticallyCreateREQUESTToolStripMenuItem.Click

        ' Replace with CompareMethod.Text turns any casing of NAME= into name= so one lowercase
        ' pattern finds them all.
        FileString = Replace(GetText(), "NAME=", "name=", , , CompareMethod.Text)
        ' A match needs a space before name= and after the value, and the value may hold only
        ' letters and quotes. Example: <input name='user' > yields " name='user' ", which becomes
        ' user after trimming and stripping quotes and the prefix.
        Dim regex As New Regex(" name=([a-zA-Z\'\""]+) ")
        Dim collection As MatchCollection
        Dim str As String
        collection = regex.Matches(FileString)
        For iCount = 0 To collection.Count - 1

            ' Stops at the 1001st match, so at most 1000 lines are inserted.
            If iCount = 1000 Then
                Return
            End If

            str = Trim(collection(iCount).Value).Replace("'", "").Replace("""", "")
            str = Replace(str, "NAME=", "", , , CompareMethod.Text)
            Dim pos As Integer
            pos = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
            ' Example output for user: $user=$_REQUEST[user]; followed by a CR.
            SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, "$" + str + "=$_REQUEST[" + str + "];" + vbCr)
        Next

    End Sub

    Private Sub AddToFavoritesToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles AddToFavoritesToolStripMenuItem2.Click

        ' ToolTipText is used as the tab's file path; only its folder is saved, and only if that
        ' folder exists. A new document has no path and so nothing to save.
        If TabControl1.SelectedTab.ToolTipText = "" Then Exit Sub
        ' FileInfo.Directory gives the file's folder, so C:\site\index.php saves C:\site.
        Dim file As New IO.FileInfo(TabControl1.SelectedTab.ToolTipText)
        Dim path As String = file.Directory.ToString
        If IO.Directory.Exists(path) Then
            SaveFavoritesDirs(path)
        End If

    End Sub

    ''' <summary>
    ''' Same as the other add-to-favorites handler: saves the current tab's folder when the tab has
    ''' a path and that folder exists.
    ''' </summary>
    Private Sub AddCurrentDirectoryPathToFavoritesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddCurrentDirectoryPathToFavoritesToolStripMenuItem.Click

        If Not TabControl1.SelectedTab.ToolTipText = "" Then
            Dim file As New IO.FileInfo(TabControl1.SelectedTab.ToolTipText)
            Dim path As String = file.Directory.ToString
            If IO.Directory.Exists(path) Then
                SaveFavoritesDirs(path)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Inserts at the caret a fixed jQuery slider block: script and stylesheet includes, a
    ''' SliderDiv with three linked images, a ready handler that starts the slider with hoverPause
    ''' false, and a defaults object with its settings.
    ''' </summary>
    Private Sub CoinSliderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoinSliderToolStripMenuItem.Click

        Dim strJS As String = "<script type='text/javascript' src='http://maker.example/editor/jquery-min.js'></script>" + vbCrLf _
        + "<script type='text/javascript' src='http://maker.example/editor/coin.js'></script>" + vbCrLf _
        + "<link rel='stylesheet' href='http://maker.example/editor/coin.css' type='text/css'>" + vbCrLf _
        + "<div id='SliderDiv'>" _
        + vbCrLf + vbTab + "<a href='http://www.maker.example/' target='_blank'><img src='http://maker.example/editor/slider/1.jpg' alt='Price of Persia'></a>" _
        + vbCrLf + vbTab + "<a href='http://www.client-one.example/' target='_blank'><img src='http://maker.example/editor/slider/2.jpg' alt='Price of Persia'></a>" _
        + vbCrLf + vbTab + "<a href='http://www.client-two.example/' target='_blank'><img src='http://maker.example/editor/slider/3.jpg' alt='Price of Persia'></a>" _
        + vbCrLf + "</div>" _
        + vbCrLf + "<script type='text/javascript'>" _
        + vbCrLf + "$(document).ready(function() " _
        + vbCrLf + "{" _
        + vbCrLf + vbTab + "$('#SliderDiv').coinslider({ hoverPause: false });" _
        + vbCrLf + "});" _
        + vbCrLf + "// default values" _
        + vbCrLf + "$.fn.coinslider.defaults = {" _
        + vbCrLf + vbTab + "width: 500, // width of slider panel" _
        + vbCrLf + vbTab + "height: 240, // height of slider panel" _
        + vbCrLf + vbTab + "spw: 7, // squares per width" _
        + vbCrLf + vbTab + "sph: 5, // squares per height" _
        + vbCrLf + vbTab + "delay: 3000, // delay between images in ms" _
        + vbCrLf + vbTab + "sDelay: 30, // delay beetwen squares in ms" _
        + vbCrLf + vbTab + "opacity: 0.7, // opacity of title and navigation" _
        + vbCrLf + vbTab + "titleSpeed: 500, // speed of title appereance in ms" _
        + vbCrLf + vbTab + "effect: '', // random, swirl, rain, straight" _
        + vbCrLf + vbTab + "navigation: true, // prev next and buttons" _
        + vbCrLf + vbTab + "links : true, // show images as links " _
        + vbCrLf + vbTab + "hoverPause: true // pause on hover" _
        + vbCrLf + "};" + vbTab _
        + vbCrLf + "</script>"

        Dim Length As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, Length, strJS)

    End Sub

    ''' <summary>
    ''' Links in the embedded browser whose URL holds a # followed by text are taken as download
    ''' requests; the text after the first # is the remote path.
    ''' </summary>
    Private Sub AxWebBrowser1_BeforeNavigate2(sender As Object, e As AxSHDocVw.DWebBrowserEvents2_BeforeNavigate2Event) Handles AxWebBrowser1.BeforeNavigate2

        ' A URL ending in # is skipped because it gives no file name.
        If e.uRL.ToString.Contains("#") And Not e.uRL.ToString.EndsWith("#") Then

            ' Split returns all pieces, but only the piece after the first # is used. Example:
            ' ...#docs/a.php sets DownloadRemoteFilePath to /docs/a.php and DownloadFileName to
            ' \docs\a.php, so the target is LocalPath & \docs\a.php.
            Dim strA As String() = Split(e.uRL, "#")
            DownloadRemoteFilePath = "/" & strA(1)
            DownloadFileName = "\" & strA(1)
            DownloadFileName = DownloadFileName.Replace("/", "\")


            ' An existing local copy is deleted only after the user answers Yes; No ends the
            ' handler without downloading.
            If File.Exists(LocalPath & DownloadFileName) Then

                Dim result As Integer, msg As String = "Overwrite "+ LocalPath & DownloadFileName
                result = MessageBox.Show(msg, "Overwrite", MessageBoxButtons.YesNo)

                If result = vbYes Then
                    File.Delete(LocalPath & DownloadFileName)
                Else
                    Exit Sub
                End If

            End If

            ' With no site selected the Ftp form is shown instead, so the user can choose a site.
            If CurrentSiteName = "" Then
                Ftp.Visible = False
                Ftp.Show(Me)

            Else

                Download(CurrentSiteName)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the downloaded file once when RunOpenFileTimer is set; clearing the flag keeps later
    ''' ticks from opening it again.
    ''' </summary>
    Private Sub TimerOpenFile_Tick(sender As Object, e As EventArgs) Handles TimerOpenFile.Tick


        If RunOpenFileTimer Then
            FileOpen(LocalPath & DownloadFileName)
            RunOpenFileTimer = False
        End If

    End Sub

    ''' <summary>
    ''' Uploads the current tab's file, whose path is held in ToolTipText, to the current site, or
    ''' shows the Ftp form when no site is selected.
    ''' </summary>
    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButtonUploadLast.Click

        If CurrentSiteName = "" Then
            Ftp.Visible = False
            Ftp.Show(Me)

        Else
            Upload(CurrentSiteName, TabControl1.SelectedTab.ToolTipText)

        End If

    End Sub

    ''' <summary>
    ''' Collapses runs of adjacent identical lines into one line and marks the tab as modified.
    ''' </summary>
    Private Sub ToolStripMenuDeleteDuplicateLines_Click(sender As Object, e As EventArgs) Handles ToolStripMenuDeleteDuplicateLines.Click


        FileString = GetText()
        ' Multiline lets ^ and $ match at each line; \r?\n|\r accepts CR LF, LF or CR endings.
        ' IgnoreCase makes lines that differ only in case count as duplicates, and the first one
        ' is kept. Example: a, A, b, a becomes a, b, a, since only neighbours are merged.
        Dim regex As New Regex("^(.*)(?:(?:\r?\n|\r)\1)+$", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
        FileString = regex.Replace(FileString, "$1")
        ' SCI_SETTEXT replaces the entire document with the rewritten text.
        SendMessageString(Constant.sci, Constant.SCI_SETTEXT, 0, FileString)
        ' Image index 1, the enabled save buttons and SaveAllStatus mark the tab as holding
        ' unsaved changes.
        TabControl1.SelectedTab.ImageIndex = 1
        ToolStripButtonSave.Enabled = True
        MenuFileSave.Enabled = True
        MenuControlSave.Enabled = True
        SaveAllStatus()

    End Sub

    Private Sub HTMLValidatorToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Opens a fixed web address in the default browser.
    ''' </summary>
    Private Sub WwwgtewaycomegToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WwwgtewaycomegToolStripMenuItem.Click

        Process.Start("http://www.partner.example")

    End Sub

    Private Sub GoWebSite_Click(sender As Object, e As EventArgs) Handles GoWebSite.Click

        If CurrentSiteName <> "" Then
            Process.Start("http://" + CurrentSiteName)
        End If

    End Sub

    ''' <summary>
    ''' Inserts at the caret a fixed jQuery slider block: library and slider includes, a ready
    ''' handler that starts the slider on #Slider, and three slides of image and text.
    ''' </summary>
    Private Sub BsSliderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BsSliderToolStripMenuItem.Click

        Dim strJS As String = "<script src='http://code.jquery.com/jquery-latest.js' type='text/javascript'></script>" + vbCrLf _
        + "<script src='http://maker.example/include/js/bxslider.js' type='text/javascript'></script>" + vbCrLf _
        + "<script type='text/javascript'>" + vbCrLf _
        + vbTab + "$(document).ready(function(){" + vbCrLf _
        + vbTab + vbTab + "$('#Slider').bxSlider();" + vbCrLf _
        + vbTab + "});" + vbCrLf _
        + "</script>" + vbCrLf _
        + vbCrLf + "<div id='Slider'>" + vbCrLf _
        + vbTab + "<div>" + vbCrLf _
        + vbTab + vbTab + "<img src='http://www.client-three.example/module/property/image/category/administrative.gif' style='float: left; padding: 3px 3px 0px 3px;'>" + vbCrLf _
        + vbTab + vbTab + "Commercial Real Estate. Office/Retail Spaces. Office spaces in Cairo Egypt, New Cairo, Nile Corniche, Smart Village 6th of October. Modern administrative building with central A/C " + vbCrLf _
        + vbTab + "</div>" + vbCrLf _
        + vbCrLf + vbTab + "<div>" + vbCrLf _
        + vbTab + vbTab + "<img src='http://www.client-three.example/module/property/image/category/homeoffice.gif' style='float: left; padding: 3px 3px 0px 3px;'>" + vbCrLf _
        + vbTab + vbTab + "Home Office in Egypt. Cairo, Giza, 6th of October, Helwan. Search listing in Zamalek, Maadi, Heliopolis, Mohandeseen and New Cairo City. " + vbCrLf _
        + vbTab + "</div>" + vbCrLf _
        + vbCrLf + vbTab + "<div>" + vbCrLf _
        + vbTab + vbTab + "<img src='http://www.client-three.example/module/property/image/category/villas.gif' style='float: left; padding: 3px 3px 0px 3px;'>" + vbCrLf _
        + vbTab + vbTab + "Professional Egyptian Real Estate services and luxury villas for sale in Cairo and Giza by Select Egyptian Properties. Luxury Real Estate properties in Katameya Heights. " + vbCrLf _
        + vbTab + "</div>" + vbCrLf _
        + "</div>"

        Dim Length As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, Length, strJS)

    End Sub


    ''' <summary>
    ''' Starts the same external executable from a fixed path as the two handlers further down.
    ''' </summary>
    Private Sub TextCrawlerToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TextCrawlerToolStripMenuItem1.Click

        Process.Start("C:\Mirevik\E++\TextCrawler.exe")

    End Sub

    Private Sub SearchReplaceInFilesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SearchReplaceInFilesToolStripMenuItem.Click
        Process.Start("C:\Mirevik\E++\TextCrawler.exe")
    End Sub

    Private Sub TreeViewDebug_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeViewDebug.AfterSelect

        ' The selected debug entry chooses the replacement: a node mentioning the typed script tag
        ' adds that type to every bare <script>, and a node mentioning </from> rewrites every
        ' occurrence into </form>.
        If TreeViewDebug.SelectedNode.Text.Contains("<script type='text/javascript'>") Then
            Call SearchReplaceAll("<script>", "<script type='text/javascript'>", False, False, False, False, False)
        ElseIf TreeViewDebug.SelectedNode.Text.Contains("</from>") Then
            Call SearchReplaceAll("</from>", "</form>", False, False, False, False, False)
        Else
        End If

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub ToolStripMenuItem28_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem28.Click

    End Sub

    Private Sub UPPERCASEToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles UPPERCASEToolStripMenuItem2.Click

        ' Scintilla's case commands change only the selected text.
        SendMessage(Constant.sci, Constant.SCI_UPPERCASE, 0, 0)
    End Sub

    Private Sub LowercaseToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles LowercaseToolStripMenuItem2.Click
        SendMessage(Constant.sci, Constant.SCI_LOWERCASE, 0, 0)

    End Sub

    Private Sub ToolStripButton11_Click_2(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        Process.Start("C:\Mirevik\E++\TextCrawler.exe")
    End Sub

    Private Sub CopyCurrentLineToClipboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyCurrentLineToClipboardToolStripMenuItem.Click
        ' SCI_LINECOPY copies the caret's line, or the lines covered by the selection, to the
        ' clipboard.
        SendMessage(Constant.sci, Constant.SCI_LINECOPY, 0, 0)
    End Sub

    ''' <summary>
    ''' One handler serves two menu items.
    ''' </summary>
    Private Sub DeleteCurrentLineToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DeleteCurrentLineToolStripMenuItem1.Click, DeleteCurrentLineToolStripMenuItem.Click
        SendMessage(Constant.sci, Constant.SCI_LINEDELETE, 0, 0)
    End Sub

    Private Sub CutCurrentLineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CutCurrentLineToolStripMenuItem.Click
        SendMessage(Constant.sci, Constant.SCI_LINECUT, 0, 0)
    End Sub

    Private Sub DownloadFileToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DownloadFileToolStripMenuItem1.Click


        ' Visible is cleared before Show(Me) for the same reason as with the Ftp form.
        DownloadFile.Visible = False
        DownloadFile.Show(Me)

        ' The path of the item selected in ExpTree1 becomes the text of the selected tab in the
        ' form's FlatTabTarget.
        DownloadFile.FlatTabTarget.SelectedTab.Text = ExpTree1.SelectedItem.Path.ToString

    End Sub

    Private Sub DownloadFileToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToolStripMenuItem31_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Rewrites PHP mysql_* calls into mysqli object calls with SearchReplaceAll, keeping the caret
    ''' with SavePos and RestorePos. Calls whose pattern uses regex syntax pass True as the fifth
    ''' argument, the plain ones False.
    ''' </summary>
    Private Sub MySQLToMySQLiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MySQLToMySQLiToolStripMenuItem.Click

        SavePos()

        Dim TextString As String = GetText()
        Dim DbString As String = Nothing

        If TextString <> "" Then

            ' Takes the database name from the first mysql_select_db call before that call is
            ' deleted below. Example: mysql_select_db('shop', $link) gives DbString 'shop', quotes
            ' included.
            Dim regex As New Regex("mysql_select_db\([a-zA-Z0-9\'\""_\$]+")
            Dim collection As MatchCollection
            collection = regex.Matches(TextString)

            If collection.Count >= 1 Then
                DbString = collection(0).Value.Replace("mysql_select_db(", "")
            End If

            ' Order matters: the next two patterns look for new mysqli, which exists only after
            ' this replacement.
            SearchReplaceAll("mysql_connect", "new mysqli", False, False, False, False, False)
            ' Renames the connection variable. Example: $link=mysql_connect($h,$u,$p); has become
            ' $link=new mysqli(...), and now becomes $mysqli=new mysqli(...).
            SearchReplaceAll("\$([a-zA-Z0-9\s_]*)=new mysqli", "$mysqli=new mysqli", False, False, True, False, False)
            ' A three-argument constructor gets DbString as the fourth argument. Example: new
            ' mysqli($h,$u,$p,'shop'); arguments may hold only letters, digits, spaces, $ and _.
            SearchReplaceAll("new mysqli\(([a-zA-Z0-9\s\$_]*),([a-zA-Z0-9\s\$_]*),([a-zA-Z0-9\s\$_]*)\);", "new mysqli(\1,\2,\3," & DbString & ");", False, False, True, False, False)
            ' Deletes each mysql_select_db statement, together with any assignment in front of it.
            SearchReplaceAll("([a-zA-Z0-9\s\=\$_]*)mysql_select_db([a-zA-Z0-9\s\(\)\,\$_]*);", "", False, False, True, False, False)

        End If

        ' The replacements from here on run even on an empty document.
        SearchReplaceAll("mysql_query", "$mysqli->query", False, False, False, False, False)
        SearchReplaceAll("mysql_unbuffered_query", "$mysqli->query", False, False, False, False, False)
        SearchReplaceAll("mysql_set_charset", "$mysqli->set_charset", False, False, False, False, False)
        SearchReplaceAll("mysql_real_escape_string", "$mysqli->real_escape_string", False, False, False, False, False)
        SearchReplaceAll("mysql_error()", "$mysqli->error", False, False, False, False, False)
        SearchReplaceAll("mysql_insert_id()", "$mysqli->insert_id", False, False, False, False, False)
        SearchReplaceAll("mysql_affected_rows()", "$mysqli->affected_rows", False, False, False, False, False)
        SearchReplaceAll("mysql_get_server_info()", "$mysqli->server_info", False, False, False, False, False)
        SearchReplaceAll("mysql_get_client_info()", "$mysqli->get_client_info", False, False, False, False, False)
        SearchReplaceAll("mysql_get_proto_info()", "$mysqli->protocol_version", False, False, False, False, False)
        SearchReplaceAll("mysql_get_host_info()", "$mysqli->host_info", False, False, False, False, False)
        ' Each fetch and close call is listed twice, with and without a space before the
        ' parenthesis. Example: mysql_fetch_array($res) becomes $res->fetch_assoc().
        SearchReplaceAll("mysql_fetch_array\((\$[a-zA-Z0-9_]*)\)", "\1->fetch_assoc()", False, False, True, False, False)
        SearchReplaceAll("mysql_fetch_array \((\$[a-zA-Z0-9_]*)\)", "\1->fetch_assoc()", False, False, True, False, False)
        SearchReplaceAll("mysql_fetch_assoc\((\$[a-zA-Z0-9_]*)\)", "\1->fetch_assoc()", False, False, True, False, False)
        SearchReplaceAll("mysql_fetch_assoc \((\$[a-zA-Z0-9_]*)\)", "\1->fetch_assoc()", False, False, True, False, False)
        SearchReplaceAll("mysql_close\((\$[a-zA-Z0-9_]*)\)", "$mysqli->close()", False, False, True, False, False)
        SearchReplaceAll("mysql_close \((\$[a-zA-Z0-9_]*)\)", "$mysqli->close()", False, False, True, False, False)
        ' The lazy group stops at the first ); so mysql_num_rows($res); becomes $res->num_rows;
        ' and the num_fields form below takes no semicolon.
        SearchReplaceAll("mysql_num_rows\((.*?)\);", "\1->num_rows;", False, False, True, False, False)
        SearchReplaceAll("mysql_num_rows \((.*?)\);", "\1->num_rows;", False, False, True, False, False)
        SearchReplaceAll("mysql_num_fields\((.*?)\)", "\1->field_count", False, False, True, False, False)
        SearchReplaceAll("mysql_num_fields \((.*?)\)", "\1->field_count", False, False, True, False, False)

        RestorePos()

    End Sub

    Private Sub SessionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SessionToolStripMenuItem.Click

    End Sub

    Private Sub SaveSessionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveSessionToolStripMenuItem.Click
        SaveSession(False)
    End Sub

    Private Sub AddToFavoritesToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles AddToFavoritesToolStripMenuItem3.Click

        ' The folder is saved only when the selected path exists, so an empty path saves nothing.
        FolderBrowserDialog1.ShowDialog()
        If IO.Directory.Exists(FolderBrowserDialog1.SelectedPath) Then
            SaveFavoritesDirs(FolderBrowserDialog1.SelectedPath)
        End If

    End Sub

    Private Sub SaveSessionToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SaveSessionToolStripMenuItem1.Click
        SaveSession(False)
    End Sub

    Private Sub SaveSnippetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveSnippetToolStripMenuItem.Click
        SaveSnippet(False)
    End Sub

    ''' <summary>
    ''' Serves both the Start menu item and the Start split button.
    ''' </summary>
    Private Sub StartToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartToolStripMenuItem.Click, ToolStripSplitStart.Click
        Run()
    End Sub

    Private Sub DebugToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DebugToolStripMenuItem1.Click
        ' Files ending in lowercase .php go to DebugPHP; EndsWith is case-sensitive here, so other
        ' casings go to Debug.
        SendMessage(Constant.sci, 2547, 0, 0)
        If TabControl1.SelectedTab.ToolTipText.EndsWith(".php") Then
            DebugPHP(True)
        Else
            Debug()
        End If
    End Sub

    Private Sub PHPHelpToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PHPHelpToolStripMenuItem1.Click

        Dim str As String = GetCurrentWord()

        ' The PHP manual page for the word at the caret opens only for words listed in PHPCommands
        ' and not blank.
        If PHPCommands.Contains(str) And Not Trim(str) = "" Then
            Process.Start("http://php.net/" + str)
        End If

    End Sub

    Private Sub HTMLSpecialCharactersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HTMLSpecialCharactersToolStripMenuItem.Click

        Character.Visible = False
        Character.Show(Me)

    End Sub

    ''' <summary>
    ''' Each snippet handler below inserts a tag at the caret, then moves the caret inside it; the
    ''' offsets count ASCII characters, which equal Scintilla positions. Here offset 10 falls
    ''' between the quotes of src.
    ''' </summary>
    Private Sub ImageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImageToolStripMenuItem.Click

        Dim pos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, "<img src=""" + """" + " border=0 alt=" + Chr(34) + Chr(34) + ">")
        SendMessage(Constant.sci, Constant.SCI_SETSEL, pos + 10, pos + 10)

    End Sub

    Private Sub AnchorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnchorToolStripMenuItem.Click

        Dim pos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, "<a href=" + Chr(34) + Chr(34) + "></a>")
        ' Offset 9 is just after <a href=" , between the empty quotes.
        SendMessage(Constant.sci, Constant.SCI_SETSEL, pos + 9, pos + 9)

    End Sub

    Private Sub CommentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CommentToolStripMenuItem.Click

        Dim pos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, "<!--  -->")
        ' Offset 5 places the caret between the two spaces of <!--  -->.
        SendMessage(Constant.sci, Constant.SCI_SETSEL, pos + 5, pos + 5)

    End Sub

    Private Sub BlockQuotationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlockQuotationToolStripMenuItem.Click

        Dim pos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, "<blockquote></blockquote>")
        ' Offset 12 is right after <blockquote>.
        SendMessage(Constant.sci, Constant.SCI_SETSEL, pos + 12, pos + 12)

    End Sub

    Private Sub StyleToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StyleToolStripMenuItem1.Click

        Dim pos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, "<style type=" + Chr(34) + "text/css" + Chr(34) + ">" + vbCrLf + vbCrLf + "</style>")
        ' <style type="text/css"> plus one CR LF is 25 characters, so the caret lands on the empty
        ' line.
        SendMessage(Constant.sci, Constant.SCI_SETSEL, pos + 25, pos + 25)

    End Sub

    Private Sub ScriptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ScriptToolStripMenuItem.Click

        Dim pos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, "<script type=" + Chr(34) + "text/javascript" + Chr(34) + ">" + vbCrLf + vbCrLf + "</script>")
        ' <script type="text/javascript"> plus one CR LF is 33 characters, placing the caret on
        ' the empty line.
        SendMessage(Constant.sci, Constant.SCI_SETSEL, pos + 33, pos + 33)

    End Sub

    Private Sub DivToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DivToolStripMenuItem.Click

        Dim pos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, "<div id=" + Chr(34) + Chr(34) + " class=" + Chr(34) + Chr(34) + ">" + vbCrLf + vbCrLf + "</div>")
        ' <div id="" class=""> plus one CR LF is 22 characters, so the caret lands on the empty
        ' line.
        SendMessage(Constant.sci, Constant.SCI_SETSEL, pos + 22, pos + 22)

    End Sub

    Private Sub SpanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SpanToolStripMenuItem.Click

        Dim pos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, "<span class=" + Chr(34) + Chr(34) + "></span>")
        ' Offset 15 is just after <span class=""> and before the closing tag.
        SendMessage(Constant.sci, Constant.SCI_SETSEL, pos + 15, pos + 15)

    End Sub

    Private Sub TextBoxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TextBoxToolStripMenuItem.Click

        Dim pos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, "<input type=" + Chr(34) + "text" + Chr(34) + " name=" + Chr(34) + Chr(34) + ">")
        ' Offset 25 falls between the quotes of name.
        SendMessage(Constant.sci, Constant.SCI_SETSEL, pos + 25, pos + 25)

    End Sub

    Private Sub ListBoxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListBoxToolStripMenuItem.Click

        Dim pos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, "<select name=" + Chr(34) + Chr(34) + ">" + vbCrLf + "<option value=" + Chr(34) + Chr(34) + " selected>" + vbCrLf + "<option value=" + Chr(34) + Chr(34) + ">" + vbCrLf + "</select>")
        ' Offset 14 falls between the quotes of the select's name.
        SendMessage(Constant.sci, Constant.SCI_SETSEL, pos + 14, pos + 14)

    End Sub


End Class
