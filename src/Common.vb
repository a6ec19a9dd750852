''' <summary>
''' Holds the path of the file being edited in ActiveFile, asks with a Yes/No/Cancel box whether to
''' save changes to that file, and returns the negation of a Boolean.
''' </summary>
Module Common
    Public ActiveFile As String = ""

    Public Function FileSaveQuestion() As DialogResult
        Return MessageBox.Show(IO.Path.GetFileName(ActiveFile) & "ファイルの変更を保存しますか？", "Ml Writer", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
    End Function

    Public Function ChangeBoolean(ByVal SW As Boolean) As Boolean
        If SW = True Then
            Return False
        Else
            Return True
        End If
    End Function

End Module
