''' <summary>
''' The program's own main window, shown once, with a clean document for each test.
''' </summary>
Module Editor
    Public ReadOnly Property Win As MainWindow
        Get
            Return Global.MarkupLanguageNotepad.My.MyProject.Forms.MainWindow
        End Get
    End Property

    Public Sub Fresh(Optional ByVal reply As DialogResult = DialogResult.Yes)
        Dialogs.Reset(reply)
        If Not Win.Visible Then Win.Show()
        Win.EditControl1.EditBox.Text = ""
        Win.EditControl1.EditBox.Modified = False
        Common.ActiveFile = ""
        Application.DoEvents()
    End Sub

    Public Function TempFile(ByVal name As String) As String
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "mlpad-tests")
        IO.Directory.CreateDirectory(dir)
        Return IO.Path.Combine(dir, name)
    End Function
End Module
