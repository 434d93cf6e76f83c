''' <summary>
''' Start of ToolboxUpdater: settles the theme, asks the question given on the command line
''' (text, caption and, for the OK-only form, "ok") and prints the answer as
''' "&lt;Button&gt; &lt;DontShowAgain&gt;".
''' </summary>
Module Program
    Sub Main(args As String())
        ApplyTheme.Show()
        Dim answer = CheckBoxMsgbox.ShowDialog(args(0), args(1), args.Length > 2 AndAlso args(2) = "ok")
        Console.WriteLine($"{answer.Button} {answer.DontShowAgain}")
    End Sub
End Module
