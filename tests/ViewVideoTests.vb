Imports System.Reflection
Imports AmazonFireToolbox

Public Class ViewVideoTests
    Private root As String

    ''' <summary>A program folder of the test's own, and the browser's shared settings as they start.</summary>
    Public Sub New()
        root = MakeRoot("ToolboxTheme=Terminal")
        ' These are shared fields that outlive a test, so each is reset here before every test;
        ' AllowDefaultBrwsr starts True.
        ViewVideo.VideoURL = ""
        ViewVideo.EmbedContent = False
        ViewVideo.EmbedTitle = ""
        ViewVideo.PlayAudio = False
        ViewVideo.AllowResize = False
        ViewVideo.AllowBackForward = False
        ViewVideo.AllowDefaultBrwsr = True
    End Sub

    Private Function LogText() As String
        Dim logFile As String = Path.Combine(root, "bin", "Toolbox.log")
        ' An absent log reads as "", so DoesNotContain passes when nothing was logged.
        Return If(File.Exists(logFile), File.ReadAllText(logFile), "")
    End Function

    <Fact>
    Sub UrlModeShowsTheAddressAndItsToolbar()
        ViewVideo.VideoURL = "https://example.com/"
        Using browser As New ViewVideo()
            browser.Show()
            Assert.Equal("Toolbox Web Browser (URL: https://example.com/)", browser.Text)
            Assert.Contains("[Toolbox Web Browser] Tool launched", LogText())
            Assert.Contains("[Toolbox Web Browser] Set the Hompage to:""https://example.com/""", LogText())
            ' In URL mode the toolbar panel is 292 wide and, with back and forward not allowed,
            ' the back button lies at or past its right edge.
            Assert.Equal(292, browser.pnlTools.Width)
            Assert.True(browser.btnBackPage.Left >= browser.pnlTools.Width)
            ' Button3 toggles the toolbar, showing "X" while it is open; Button1 closes it and
            ' Button3 returns to "+".
            browser.Button3.PerformClick()
            Assert.True(browser.pnlTools.Visible)
            Assert.Equal("X", browser.Button3.Text)
            browser.Button1.PerformClick()
            Assert.False(browser.pnlTools.Visible)
            Assert.Equal("+", browser.Button3.Text)
        End Using
    End Sub

    <Fact>
    Sub BackAndForwardShowOnlyWhenAllowed()
        ViewVideo.VideoURL = "https://example.com/"
        ViewVideo.AllowBackForward = True
        Using browser As New ViewVideo()
            browser.Show()
            ' With back and forward allowed, the forward button fits within the panel's width
            ' instead.
            Assert.True(browser.btnForwardPage.Right <= browser.pnlTools.Width)
        End Using
    End Sub

    <Fact>
    Sub EmbedModeSizesTheWindowForTheVideo()
        ViewVideo.VideoURL = "dQw4w9WgXcQ"
        ViewVideo.EmbedContent = True
        ViewVideo.EmbedTitle = "A video"
        ViewVideo.AllowDefaultBrwsr = False
        Using browser As New ViewVideo()
            browser.Show()
            ' In embed mode the window is sized 671 by 536 and titled from EmbedTitle instead of
            ' the URL.
            Assert.Equal(New Size(671, 536), browser.Size)
            Assert.Equal("A video", browser.Text)
            Assert.False(browser.Button3.Visible)
            Assert.False(browser.pnlLoading.Enabled)
            ' Set False before showing, it reads True afterwards, so showing the form restores it.
            Assert.True(ViewVideo.AllowDefaultBrwsr)
            ' Embed mode logs no homepage line.
            Assert.DoesNotContain("Set the Hompage", LogText())
        End Using
    End Sub

    <Fact>
    Sub AudioModeShowsTheClipsPageWithNoMessage()
        ViewVideo.VideoURL = "clip.mp3"
        ViewVideo.PlayAudio = True
        Using browser As New ViewVideo()
            ' Made before Show, so it can click any message box raised while the form loads;
            ' staying enabled shows none was raised.
            Dim message As Windows.Forms.Timer = ClickWhenShown("OK")
            browser.Show()
            Assert.True(message.Enabled, "a message was there to click")
            ' Stopped so it cannot click a message in a later test.
            message.Stop()
            Assert.Equal("Toolbox Web Browser (URL: clip.mp3)", browser.Text)
            Assert.True(browser.Button3.Visible)
            Assert.DoesNotContain("Set the Hompage", LogText())
        End Using
    End Sub

    <Fact>
    Sub ResizingMovesTheLoadingPanelAndTheButtonRow()
        ViewVideo.VideoURL = "https://example.com/"
        ViewVideo.AllowResize = True
        Using browser As New ViewVideo()
            browser.Show()
            Assert.Equal(FormBorderStyle.Sizable, browser.FormBorderStyle)
            browser.Size = New Size(927, 518)
            ' Setting Size alone does not raise ResizeEnd, which Windows Forms raises only after a
            ' user's resize, so its handler is invoked directly.
            GetType(Form).GetMethod("OnResizeEnd", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(browser, {EventArgs.Empty})
            ' For a 927 by 518 window the loading panel moves to (746, 418) and the button row to
            ' y 427, while the browser takes the window's full size.
            Assert.Equal(New Point(746, 418), browser.pnlLoading.Location)
            Assert.Equal(New Point(12, 427), browser.Button3.Location)
            Assert.Equal(New Point(50, 427), browser.pnlTools.Location)
            Assert.Equal(New Size(927, 518), browser.WebBrowser1.Size)
        End Using
    End Sub
End Class
