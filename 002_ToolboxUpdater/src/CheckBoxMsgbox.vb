''' <summary>
''' Builds and shows a modal, themed prompt with a message, a "Don't show this update again."
''' checkbox, and either Yes and No buttons or a single OK button, then returns the checkbox state
''' and the button pressed. The form, checkbox and pressed button live in shared fields, so the
''' shared click handlers can record the choice and close the form; only one prompt can be tracked
''' at a time.
''' </summary>
Public Class CheckBoxMsgbox

    Private Shared prompt As Form
    Private Shared chk As CheckBox
    Private Shared ButtonClicked As String

    Public Shared Function ShowDialog(Text As String, caption As String,
         Optional OKMessage As Boolean = False) As (DontShowAgain As Boolean, Button As String)
        prompt = New Form()
        ButtonClicked = Nothing
        ' The form has no controls yet, so this only sets its back color from
        ' ApplyTheme.ToolboxTheme; the rich text box copies that color below.
        ApplyTheme.SetTheme(prompt)
        prompt.ForeColor = Color.White
        chk = New CheckBox()

        prompt.StartPosition = FormStartPosition.CenterParent
        prompt.Width = 420
        prompt.Height = 180
        prompt.Text = caption
        prompt.TopMost = True
        prompt.MinimumSize = prompt.Size
        prompt.MaximumSize = prompt.Size
        prompt.MaximizeBox = False
        prompt.MinimizeBox = False

        Dim FlowLayoutPanel1 As New FlowLayoutPanel
        FlowLayoutPanel1.Size = New Size(prompt.Width - 15, prompt.Height - 15)
        FlowLayoutPanel1.AutoSize = True
        FlowLayoutPanel1.FlowDirection = FlowDirection.TopDown
        FlowLayoutPanel1.WrapContents = False

        Dim FlowLayoutPanel2 As New FlowLayoutPanel
        FlowLayoutPanel2.AutoSize = True
        FlowLayoutPanel2.WrapContents = False

        Dim textLabel As New RichTextBox() With {
            .Text = Text,
            .Size = New Size(396, 100),
            .BackColor = prompt.BackColor,
            .ForeColor = prompt.ForeColor,
            .ReadOnly = True
        }

        chk.Text = "Don't show this update again."
        chk.AutoSize = True

        ' In OK mode the No button is hidden and the left margin grows from 72 to 141 to shift the
        ' lone button right.
        Dim confirmation As New Button() With {
            .Text = If(OKMessage = True, "OK", "Yes"),
            .AutoSize = True,
            .Margin = New Padding(If(OKMessage = True, 141, 72), 3, 0, 0)
        }
        AddHandler confirmation.Click, AddressOf OKClick

        Dim reject As New Button() With {
            .Text = "No",
            .AutoSize = True,
            .Visible = Not OKMessage
            }
        AddHandler reject.Click, AddressOf NoClick

        FlowLayoutPanel1.Controls.Add(textLabel)
        FlowLayoutPanel1.Controls.Add(FlowLayoutPanel2)
        FlowLayoutPanel2.Controls.Add(chk)
        FlowLayoutPanel2.Controls.Add(confirmation)
        FlowLayoutPanel2.Controls.Add(reject)
        prompt.Controls.Add(FlowLayoutPanel1)
        prompt.Activate()
        ' Blocks until the window closes; ButtonClicked is set only by the two handlers, to "Yes"
        ' or "No", and stays Nothing when the window is closed another way.
        prompt.ShowDialog()
        prompt.Dispose()
        ' The OK button also reports "Yes", so the result does not show which mode the prompt was
        ' in.
        Return (chk.Checked, ButtonClicked)
    End Function

    Private Shared Sub NoClick(sender As Object, e As EventArgs)
        ButtonClicked = "No"
        prompt.Close()
    End Sub

    Private Shared Sub OKClick(sender As Object, e As EventArgs)
        ButtonClicked = "Yes"
        prompt.Close()
    End Sub
End Class
