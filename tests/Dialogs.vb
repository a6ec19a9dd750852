''' <summary>
''' Answers the message boxes that the program shows during a test, and keeps their texts. A file
''' dialog is always cancelled.
''' </summary>
Module Dialogs
    Public Shown As New List(Of String)
    Public Answer As DialogResult
    Private WithEvents Watch As New Timer With {.Interval = 20}

    Public Sub Reset(Optional ByVal reply As DialogResult = DialogResult.Yes)
        Shown.Clear()
        Answer = reply
        Watch.Start()
    End Sub

    Private Sub Watch_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watch.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Shown.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
            box.DialogResult = Answer
        Next
        For Each fileDialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "DialogForm").ToList()
            fileDialog.DialogResult = DialogResult.Cancel
        Next
    End Sub
End Module
