Imports System.IO

''' <summary>
''' Hidden form that settles ToolboxTheme when it loads; SetTheme then paints any form from that
''' name.
''' </summary>
Public Class ApplyTheme

    Public Shared rootDirectory As String = My.Application.Info.DirectoryPath
    Public Shared ToolboxTheme As String = "Terminal"
    Public Shared fgcolor As Color
    Public Shared bkcolor As Color
    Public Shared SuccessColor As Color
    ''' <summary>
    ''' Matching is exact and case-sensitive; each name also needs a branch in SetTheme, otherwise
    ''' it keeps the Terminal colours set first.
    ''' </summary>
    Private Shared SupportedThemes() As String = {"Terminal", "ClassicBlue", "Teal", "EurasianTeal", "DeepRed", "PurPur"}

    ''' <summary>
    ''' Shows the hidden form, so that it settles ToolboxTheme. False when an unsupported theme
    ''' ended the program while the form was being shown.
    ''' </summary>
    Public Shared Function Settle() As Boolean
        Try
            My.Forms.ApplyTheme.Show()
            Return True
        Catch ex As ObjectDisposedException
            Return False
        End Try
    End Function

    Private Sub ApplyTheme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Hide() 'hides the window that's not meant to be shown.

        'Set Toolbox Theme
        SetToolboxTheme()
    End Sub

    Function SetToolboxTheme(Optional SelectedTheme As String = "")
        'set toolbox theme
        Dim FoundTheme As String
        ' With no name given, the theme comes from the first settings line containing
        ' "ToolboxTheme=", e.g. "ToolboxTheme=DeepRed" gives "DeepRed".
        ' A file with no such line gives no name, which is then refused as unsupported.
        If SelectedTheme = "" Then
            Dim LoadedSettings() As String = File.ReadAllLines($"{rootDirectory}\bin\Settings\Settings.txt")
            FoundTheme = LoadedSettings.FirstOrDefault(Function(x) x.Contains("ToolboxTheme="))?.Replace("ToolboxTheme=", "")
        Else
            FoundTheme = SelectedTheme
            ' Spaces are dropped so "Classic Blue" matches "ClassicBlue".
            If FoundTheme.Contains(" ") Then
                FoundTheme = FoundTheme.Replace(" ", "")
            End If
        End If
        If SupportedThemes.Contains(FoundTheme) Then
            ToolboxTheme = FoundTheme
        Else
            ' An unsupported name leaves ToolboxTheme unchanged and ends the application.
            MsgBox($"Couldn't load theme. ""{FoundTheme}"" is not a supported theme. Check your configuration!")
            Application.Exit()
        End If
    End Function

    Public Sub SetTheme(window As Form)
        ' Defaults, kept when ToolboxTheme matches no branch below.
        fgcolor = Color.White
        bkcolor = SystemColors.ActiveCaptionText
        'Fix multi word themes
        If ToolboxTheme.Contains(" ") Then
            ToolboxTheme = ToolboxTheme.Replace(" ", "")
        End If
        If ToolboxTheme = "Terminal" Then
            fgcolor = Color.White
            bkcolor = Color.Black
            SuccessColor = Color.Lime
        ElseIf ToolboxTheme = "ClassicBlue" Then
            fgcolor = Color.White
            bkcolor = SystemColors.HotTrack
            SuccessColor = Color.Lime
        ElseIf ToolboxTheme = "Teal" Or ToolboxTheme = "EurasianTeal" Then
            fgcolor = Color.White
            bkcolor = Color.Teal
            SuccessColor = Color.Lime
        ElseIf ToolboxTheme = "DeepRed" Then
            fgcolor = Color.Yellow
            bkcolor = Color.Brown
            SuccessColor = Color.Lime
        ElseIf ToolboxTheme = "PurPur" Then
            fgcolor = Color.Black
            bkcolor = Color.Purple
            SuccessColor = Color.Lime
        End If

        'change background colors of window
        Try
            For Each control As Control In window.Controls
                ' A control that fails is skipped so the remaining controls still get coloured.
                Try
                    changecontrolsBackground(control)
                    childControls(control)
                Catch ex As Exception

                End Try
            Next
            ' Only background colours are set here; ForeColor is left to the caller.
            window.BackColor = bkcolor
        Catch ex As Exception
            'error applying themes
        End Try
    End Sub
    Public Sub childControls(ByVal parentControl As Control)
        ' Recursion reaches any nesting depth and stops at controls without children.
        If parentControl.HasChildren Then 'IMPORTANT
            For Each curControl As Control In parentControl.Controls
                changecontrolsBackground(curControl)
                childControls(curControl)
            Next curControl
        End If
    End Sub
    Public Sub changecontrolsBackground(ByVal curControl As Control)
        curControl.BackColor = bkcolor
    End Sub
End Class
