''' <summary>
''' Start of ToolboxUpdater: the hidden ApplyTheme form settles the theme, then the question given
''' on the command line (text, caption and, for the OK-only form, "ok") is asked and the answer
''' printed as "&lt;Button&gt; &lt;DontShowAgain&gt;".
''' </summary>
Module Program
    Sub Main(args As String())
        If Not ApplyTheme.Settle() Then Return
        Dim answer = CheckBoxMsgbox.ShowDialog(args(0), args(1), args.Length > 2 AndAlso args(2) = "ok")
        Console.WriteLine($"{answer.Button} {answer.DontShowAgain}")
    End Sub
End Module
