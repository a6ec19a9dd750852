' Application event handlers. Startup registers each file in the Tools folder so RunFromClipboard
' can launch it, unhandled exceptions open ErrorDialog, and shutdown saves settings when enabled.
Namespace My

    Partial Friend Class MyApplication

        Public Sub AppStartup() Handles Me.Startup
            ' Every file in the Tools folder beside the program may be run by テキスト変換.
            Dim tools As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tools")
            If IO.Directory.Exists(tools) Then
                For Each tool As String In IO.Directory.GetFiles(tools)
                    ' Only the file name is stored, to match the name RunFromClipboard receives.
                    ' Without a Tools folder the list stays empty.
                    ExternalTools.ToolNames.Add(IO.Path.GetFileName(tool))
                Next
            End If
        End Sub

        Public Sub UnhandledError() Handles Me.UnhandledException
            Global.MarkupLanguageNotepad.OnError.ErrorDialog(-1)
        End Sub

        Public Sub AppShutdown() Handles Me.Shutdown
            If My.Settings.SaveSettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

    End Class

End Namespace
