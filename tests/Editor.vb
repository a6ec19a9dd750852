''' <summary>
''' The program's own main window, shown once, with a clean document for each test.
''' </summary>
Module Editor
    Public ReadOnly Property Win As MainWindow
        Get
            Return Global.MarkupLanguageNotepad.My.MyProject.Forms.MainWindow
        End Get
    End Property

    Public ReadOnly Property Settings As Global.MarkupLanguageNotepad.My.MySettings
        Get
            Return Global.MarkupLanguageNotepad.My.MySettings.Default
        End Get
    End Property

    Public Sub Fresh(Optional ByVal reply As DialogResult = DialogResult.Yes)
        Dialogs.Reset(reply)
        If Not Win.Visible Then
            Win.Show()
            Application.DoEvents()
            Dialogs.Shown.Clear()
        End If
        Win.EditControl1.EditBox.Text = ""
        Win.EditControl1.EditBox.Modified = False
        Common.ActiveFile = ""
        Win.Toolbar_Contenttype.SelectedIndex = Consts.CONTENTTYPE_TEXT
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Leaves text in the editor as typing does: not yet saved.
    ''' </summary>
    Public Sub TypeText(ByVal text As String)
        Win.EditControl1.EditBox.Text = text
        Win.EditControl1.EditBox.Modified = True
    End Sub

    ''' <summary>
    ''' A path in the tests' temporary folder, written with text when text is given.
    ''' </summary>
    Public Function TempFile(ByVal name As String, Optional ByVal text As String = Nothing) As String
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "mlpad-tests")
        IO.Directory.CreateDirectory(dir)
        TempFile = IO.Path.Combine(dir, name)
        If text IsNot Nothing Then IO.File.WriteAllText(TempFile, text)
    End Function

    Public Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' Calls a control's protected event raiser, as a key press or a drop would.
    ''' </summary>
    Public Sub Raise(ByVal target As Control, ByVal raiser As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(raiser, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {args})
    End Sub
End Module
