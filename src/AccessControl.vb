''' <summary>
''' Reads the main window editor's text and its unsaved-edit flag for the other modules.
''' </summary>
Module AccessControl

    Public Function EditingText() As String
        Return MainWindow.EditControl1.EditBox.Text
    End Function

    Public Function ChkEdited() As Boolean
        Return MainWindow.EditControl1.EditBox.Modified
    End Function

End Module
