' Hosts a browser form that a caller sets up through shared fields before the form loads. Load
' chooses one of three paths: an embedded YouTube iframe, an audio player, or plain navigation to
' VideoURL. Both embed paths write generated HTML into WebBrowser1.DocumentText. The browser's
' navigation events keep the title and loading panel up to date. Button3 shows and hides the tool
' panel, and ResizeEnd moves the controls when resizing is allowed.
Imports System.ComponentModel

Public Class ViewVideo

#Region "Settings"
    ''' <summary>
    ''' Shared settings outlive any single form, so each value set for one launch is still in place
    ''' for the next unless the caller resets it.
    ''' </summary>
    Public Shared VideoURL As String = ""
    Public Shared ShowURL As Boolean = True

    Public Shared AllowDefaultBrwsr As Boolean = True
    Public Shared EmbedContent As Boolean = False
    Public Shared HideControls As Boolean = False
    Public Shared EmbedTitle As String = ""

    Public Shared AllowResize As Boolean = False
    Public Shared PadWebpage As Boolean = False
    Public Shared AllowTopMost As Boolean = True

    ''' <summary>
    ''' This number is joined straight into the iframe query string. For example, 1 gives
    ''' "?autoplay=1".
    ''' </summary>
    Public Shared AutoplayVideo As Integer = 1

    Public Shared AllowBackForward As Boolean = False

    Public Shared PlayAudio As Boolean = False
#End Region

#Region "Embedding Video"
    Function EmbedVideo(VideoId As String) 'get the youtube video's id
        Dim strHTML As String

        strHTML = "<html><head>"
        ' The X-UA-Compatible meta asks the WebBrowser control to use its Edge document mode
        ' instead of an older default mode.
        strHTML = strHTML & "<meta content='IE=Edge' http-equiv='X-UA-Compatible'/>"
        strHTML = strHTML & "<iframe id='video' src='https://www.youtube.com/embed/" & VideoId & "?autoplay=" & AutoplayVideo & "' width='640' height='480' frameborder='0'></iframe>"
        strHTML = strHTML & "</body></html>"
        WebBrowser1.DocumentText = strHTML

        Return Nothing
    End Function
#End Region

#Region "Play Audio (Mp3)"
    ''' <summary>
    ''' Builds a page with an autoplaying HTML5 audio element whose source is the given path, and
    ''' loads it into WebBrowser1. It always returns Nothing.
    ''' </summary>
    Function PlayAudioClip(AudioClipPath As String)
        Dim strHTML As String

        strHTML = "<html><head>"
        strHTML = strHTML & "<meta content='IE=Edge' http-equiv='X-UA-Compatible'/>"
        strHTML = strHTML & "<audio controls autoplay>"
        strHTML = strHTML & String.Format("<source src=""{0}"">", AudioClipPath)
        strHTML = strHTML & "</audio></body></html>"

        WebBrowser1.DocumentText = strHTML

        Return Nothing
    End Function
#End Region

#Region "Load Form"
    ''' <summary>
    ''' Runs once per form. The branch order means EmbedContent wins over PlayAudio when both are
    ''' True.
    ''' </summary>
    Private Sub ViewVideo_Load(sender As Object, e As EventArgs) Handles Me.Load
        MainMenu.Log("Toolbox Web Browser", "Tool launched")

        ' The form is kept on top only when the setting allows it and MainMenu is itself top-most.
        If (AllowTopMost = True) Then
            If (MainMenu.TopMost = True) Then
                Me.TopMost = True
            End If
        End If

        If (ShowURL = True) Then
            Invoke(Sub() Me.Text = "Toolbox Web Browser (URL: " & VideoURL & ")")
        Else
            Invoke(Sub() Me.Text = MainMenu.Text & "Toolbox Web Browser")
        End If

        'Check if the form should be used to loading in a media file (YouTube) ect.
        If EmbedContent = True Then
            EmbedVideo(VideoURL)
            ' The fixed size replaces the designer size only for embedded video. Pass-through
            ' navigation keeps the designer size.
            Invoke(Sub() Me.Size = New Size(671, 536))
            Invoke(Sub() Me.Text = EmbedTitle)
            Invoke(Sub() Me.pnlLoading.Enabled = False)
            Invoke(Sub() Me.Button3.Visible = False)
            ' With this set, the NewWindow handler no longer cancels pop-ups. Because the field is
            ' shared, this also holds for later forms.
            AllowDefaultBrwsr = True
        ElseIf PlayAudio = True Then
            PlayAudioClip(VideoURL)
        Else
            WebBrowser1.Navigate(VideoURL)
            MainMenu.Log("Toolbox Web Browser", "Set the Hompage to:" & Chr(34) & VideoURL & Chr(34))
        End If

        'Set the location of the Web Browser & Form size 
        If AllowResize = True Then
            ' Without this the designer border style stays, and ResizeEnd does nothing useful
            ' because the user can't resize.
            FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        End If

        If PadWebpage = True Then
            WebBrowser1.Location = New Point(7, 2)
        End If

        If AllowBackForward = False Then
            ' Shrinks the tool panel so the back and forward buttons inside it are cut off.
            pnlTools.Size = New Size(292, 29)
        End If
    End Sub
#End Region

#Region "Navigate Back To Home"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        WebBrowser1.Navigate(VideoURL)
        ' Clicking Button3 here closes the tool panel after the action, because Button3's text is
        ' "X" while the panel is open.
        Button3.PerformClick()
    End Sub
#End Region

#Region "Load Page In Default Browser"
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        System.Diagnostics.Process.Start(VideoURL)
        Button3.PerformClick()
    End Sub
#End Region

#Region "Show Menu"
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The panel's open state is kept only in Button3's text: "+" means closed and "X" means
        ' open.
        If Button3.Text = "+" Then
            pnlTools.Visible = True
            Button3.Text = "X"
        Else
            pnlTools.Visible = False
            Button3.Text = "+"
        End If
    End Sub
#End Region

#Region "Change Form Title"
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If ShowURL = False Then
            Text = "Toolbox Web Browser"
        Else
            ' Shows the URL that actually completed loading, which can differ from VideoURL after
            ' a redirect or a link.
            Text = "Toolbox Web Browser (URL: " & e.Url.ToString() & ")"
        End If

        pnlLoading.Visible = False
    End Sub

    Private Sub WebBrowser1_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        If EmbedContent = False Then 'The top bar will be scewed by a duplicate of the "Loading webpage" (By the video)
            Text = "Toolbox Web Browser - Loading Webpage..."
            pnlLoading.Visible = True
        End If
    End Sub

    Private Sub WebBrowser1_Navigated(sender As Object, e As WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        If EmbedContent = False Then 'The top bar will be scewed by a duplicate of the "Loading webpage" (By the video)
            ' DocumentTitle may still be empty at this point if the page has not parsed its title
            ' yet.
            Text = "Toolbox Web Browser - " & WebBrowser1.DocumentTitle
            pnlLoading.Visible = False
        End If
    End Sub

    Private Sub lblLoad_Click(sender As Object, e As EventArgs) Handles lblLoad.Click

    End Sub

    Private Sub Load1_Click(sender As Object, e As EventArgs) Handles Load1.Click

    End Sub
#End Region

#Region "Disable Default Browser"
    Private Sub WebBrowser1_NewWindow(sender As Object, e As CancelEventArgs) Handles WebBrowser1.NewWindow
        ' Instead of opening a new window, the link of the focused element is loaded in this
        ' control. With no focused link the new window is only stopped.
        If AllowDefaultBrwsr = False Then
            'Prevent links from opening in the default web browser
            Dim WebLink As String = WebBrowser1.Document.ActiveElement?.GetAttribute("href")
            ' The new window is cancelled even when no link is found.
            e.Cancel = True
            ' When ActiveElement is Nothing, the ?. makes WebLink Nothing. VB treats Nothing as
            ' equal to "", so no navigation happens.
            If WebLink <> "" Then WebBrowser1.Navigate(WebLink)
        End If
    End Sub
#End Region

#Region "Show Toolbar Menu"
    Private Sub pnlTools_Paint(sender As Object, e As PaintEventArgs) Handles pnlTools.Paint

    End Sub
#End Region

#Region "Set Theme"
    Private Sub ViewVideo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The theme is applied on Shown, after Load has changed the form's size and text.
        ApplyTheme.SetTheme(Me)
    End Sub
#End Region

#Region "Load Form As Resizable"
    Private Sub ViewVideo_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        If AllowResize = True Then 'Move Web browser
            ' Turns the Size text into numbers. "{Width=800, Height=600}" becomes "800 600" and
            ' then the parts ("800", "600").
            Dim browserSize() As String = Me.Size.ToString.Replace("{Width=", "").Replace("}", "").Replace("Height=", "").Replace(",", "").Split(" ".ToCharArray, StringSplitOptions.RemoveEmptyEntries)
            Dim browserWidth As String = browserSize(0)
            Dim browserHeight As String = browserSize(1)

            ' With an 800x600 form, the loading panel moves to (619, 500).
            Dim calBrowerWidth As Double = CDbl(browserWidth) - 181
            Dim calBrowerHeight As Double = CDbl(browserHeight) - 100

            pnlLoading.Location = New Point(CInt(calBrowerWidth), CInt(calBrowerHeight))

            ' With a 600 height, Button3 and pnlTools both move to y=509.
            calBrowerHeight = CDbl(browserHeight) - 91

            Button3.Location = New Point(12, CInt(calBrowerHeight))
            pnlTools.Location = New Point(50, CInt(calBrowerHeight))

            ' The browser takes the whole form size, borders included.
            WebBrowser1.Size = Me.Size
        End If
    End Sub
#End Region

#Region "Allow Form Resizing"
    Private Sub ViewVideo_ResizeBegin(sender As Object, e As EventArgs) Handles Me.ResizeBegin

    End Sub
#End Region

#Region "Cleanup Webpage When Form Closes"
    Private Sub ViewVideo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close also releases the browser control and its page.
        Dispose()
    End Sub
#End Region

#Region "Go Back (Page)"
    Private Sub btnBackPage_Click(sender As Object, e As EventArgs) Handles btnBackPage.Click
        WebBrowser1.GoBack()
    End Sub
#End Region

#Region "Go Forward (Page)"
    Private Sub btnForwardPage_Click(sender As Object, e As EventArgs) Handles btnForwardPage.Click
        WebBrowser1.GoForward()
    End Sub
#End Region

#Region "Display Back Toolip (When Hovering Over Back Button)"
    Private Sub btnBackPage_MouseHover(sender As Object, e As EventArgs) Handles btnBackPage.MouseHover
        ' Static keeps one ToolTip per form instance, so repeated hovers reuse it instead of
        ' creating a new one each time.
        Static ToolTip1 As ToolTip = New ToolTip()
        ToolTip1.SetToolTip(btnBackPage, "Back: Go back to the previous webpage.")
    End Sub
#End Region

#Region "Display Forward Toolip (When Hovering Over Forward Button)"
    Private Sub btnForwardPage_MouseHover(sender As Object, e As EventArgs) Handles btnForwardPage.MouseHover
        Static ToolTip1 As ToolTip = New ToolTip()
        ToolTip1.SetToolTip(btnForwardPage, "Forward: Go back to the most recently viewed webpage.")
    End Sub
#End Region

End Class
