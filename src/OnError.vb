Imports MarkupLanguageNotepad.ErrorReporting
Public Module OnError
    ''' <summary>
    ''' Shows the bug-report prompt, then calls Error_report.
    ''' </summary>
    Sub ErrorDialog(n As Integer)
        MsgBox("An error occured please file a bug report", MsgBoxStyle.OkOnly)
        Error_report(0)
    End Sub
End Module
