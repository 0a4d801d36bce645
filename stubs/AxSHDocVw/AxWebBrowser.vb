' Stand-in for Internet Explorer's ActiveX WebBrowser control (AxSHDocVw), which doesn't exist
' here, and no browser engine runs here either: Navigate fetches the page over HTTP and lists its
' links; choosing one raises BeforeNavigate2 with that link.
Imports System.ComponentModel
Imports System.Net
Imports System.Text.RegularExpressions

Namespace AxSHDocVw
    ''' <summary>
    ''' Only uRL is carried here; the real event class also has pDisp, flags, targetFrameName,
    ''' postData, headers and cancel, through which a handler can stop the navigation.
    ''' </summary>
    Public Class DWebBrowserEvents2_BeforeNavigate2Event
        Public uRL As Object

        Public Sub New(ByVal uRL As Object)
            Me.uRL = uRL
        End Sub
    End Class

    Public Delegate Sub DWebBrowserEvents2_BeforeNavigate2EventHandler(ByVal sender As Object, ByVal e As DWebBrowserEvents2_BeforeNavigate2Event)

    Public Class AxWebBrowser
        Inherits Control
        Implements ISupportInitialize

        Public Event BeforeNavigate2 As DWebBrowserEvents2_BeforeNavigate2EventHandler

        Private WithEvents Links As New ListBox With {.Dock = DockStyle.Fill, .IntegralHeight = False}

        Public Property OcxState As AxHost.State

        Public Sub New()
            Controls.Add(Links)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub Navigate(ByVal URL As String)
            RaiseEvent BeforeNavigate2(Me, New DWebBrowserEvents2_BeforeNavigate2Event(URL))
            Links.Items.Clear()
            Dim Page As String
            Try
                Using Client As New WebClient()
                    Page = Client.DownloadString(URL)
                End Using
            Catch ex As WebException
                Links.Items.Add(ex.Message)
                Return
            End Try
            Dim BaseUri As New Uri(URL)
            For Each Found As Match In Regex.Matches(Page, "href\s*=\s*[""']([^""']*)[""']", RegexOptions.IgnoreCase)
                Dim Link As Uri = Nothing
                If Uri.TryCreate(BaseUri, Found.Groups(1).Value, Link) Then Links.Items.Add(Link.OriginalString)
            Next
        End Sub

        Private Sub Links_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Links.DoubleClick
            If Links.SelectedItem IsNot Nothing Then
                RaiseEvent BeforeNavigate2(Me, New DWebBrowserEvents2_BeforeNavigate2Event(Links.SelectedItem.ToString()))
            End If
        End Sub
    End Class
End Namespace
