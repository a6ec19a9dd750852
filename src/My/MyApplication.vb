Namespace My

    Partial Friend Class MyApplication

        Public Sub AppStartup() Handles Me.Startup
        End Sub

        Public Sub UnhandledError() Handles Me.UnhandledException
            ' Any exception not caught elsewhere ends up here and shows the bug-report prompt.
            Global.MarkupLanguageNotepad.OnError.ErrorDialog(-1)
        End Sub

        Public Sub AppShutdown() Handles Me.Shutdown
            If My.Settings.SaveSettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

    End Class

End Namespace
