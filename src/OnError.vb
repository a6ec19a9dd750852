Imports MarkupLanguageNotepad.ErrorReporting
Public Module OnError
    ''' <summary>
    ''' The default of -1 matches no Case, so the unknown-error text is shown. After the error
    ''' message comes the bug-report prompt, then Error_report.
    ''' </summary>
    Public Sub ErrorDialog(Optional ByVal Code As Integer = -1)
        Try
            Dim ErrorMes As String = "不明なエラーです。"
            Select Case Code
                Case _ERROR.OBJECT_NULL
                    ErrorMes = "無効なオブジェクトへのアクセスが発生しました"
                Case _ERROR.FILE_ACCESS
                    ErrorMes = "ファイル処理中に例外が発生しました"
                Case _ERROR.ON_INTERNET
                    ErrorMes = "ネットワーク関連のエラーが発生しました"
                Case _ERROR.EDITCONTROL
                    ErrorMes = "テキスト エディタに例外処理が発生しています"
            End Select

            ' ErrorToString() with no argument gives the message for the current Err number.
            Call MessageBox.Show("アプリケーションの実行中にエラーが発生しました" & vbCrLf &
                                 "編集中の情報は失われた可能性があります" & vbCrLf & vbCrLf &
                                 "エラー内容:" & Str(Code) & """" & ErrorMes & """" & vbCrLf &
                                 "システムのメッセージ:" & ErrorToString(),
                                 My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            MsgBox("An error occured please file a bug report", MsgBoxStyle.OkOnly)
            Error_report(Code)
            ' Returning here skips the exit, so the caller keeps running and the user can save.
            If My.Settings.OnErrorWaitExiting Then
                If MessageBox.Show("緊急にファイルを保存するため、アプリケーションの実行を続けますか？",
                                   "Application error",
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                    Exit Sub
                End If
            End If

            ' Application.Exit returns to the caller, so code after the ErrorDialog call still
            ' runs before the forms close. Under Mono an exit inside a modal dialog (URLから開く,
            ' FTPアップロード) ends only the dialog's loop, so there it waits for the main window's.
            If Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Modal) Then
                MainWindow.BeginInvoke(New MethodInvoker(AddressOf Application.Exit))
            Else
                Application.Exit()
            End If
            Exit Sub
        Catch ex As Exception
            MessageBox.Show("エラー処理に失敗しました",
                            "Application error",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' If the dialogs themselves fail, the process ends at once with exit code 0 and
            ' without closing events.
            Environment.Exit(0)
        End Try
    End Sub

    ''' <summary>
    ''' The codes that ErrorDialog takes; each has its own message there.
    ''' </summary>
    Public Enum _ERROR As Integer
        OBJECT_NULL = 0
        FILE_ACCESS = 1
        ON_INTERNET = 2
        EDITCONTROL = 3

    End Enum

End Module
