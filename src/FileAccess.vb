' Opens, saves and starts new documents in the main editor, keeping the current path in ActiveFile
' and the detected encoding in ActiveEncode. Loading reads raw bytes from a file or an http(s)
' address and hands them to CharFunc.GetCode. The decoded text then goes to ShowOpenedText, which
' prompts through SetNewFile before replacing the editor contents. Saving goes through SaveOn and
' FileSave: they ask for a path when ActiveFile is not an existing file, and they clear the
' editor's Modified flag only after a write. SetActiveFile keeps the title and the content-type
' combo in step with the path's extension, and that combo in turn picks the save dialog's filter.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Module FileAccess
    ''' <summary>
    ''' Within this module only ShowOpenedText assigns it, using the detector's result, which is
    ''' Nothing when no encoding was chosen.
    ''' </summary>
    Public ActiveEncode As Encoding = Encoding.GetEncoding("shift-jis")

    ''' <summary>
    ''' Asks first only when there are unsaved edits. Cancel, or Yes with a save that is cancelled
    ''' or fails, leaves the text and ActiveFile untouched and gives False. No discards the edits
    ''' without saving.
    ''' </summary>
    Public Function SetNewFile() As Boolean
        If (ChkEdited()) Then
            Dim ans As DialogResult = FileSaveQuestion()
            If (ans = DialogResult.Cancel) Then
                Return False
            End If
            If (ans = DialogResult.Yes) Then
                SaveOn()
                ' A cancelled or failed save leaves the edits marked; they stay as Cancel keeps them.
                If (ChkEdited()) Then Return False
            End If
        End If

        ActiveFile = ""
        MainWindow.EditControl1.EditBox.Text = ""
        ' Under Mono setting Text leaves Modified as it was.
        MainWindow.EditControl1.EditBox.Modified = False
        MainWindow.SetTitleFileName()
        Return True
    End Function

    Public Sub SaveOn()
        ' A new document, a downloaded address or a deleted file all lead to the dialog.
        ' Cancelling it passes Nothing, so FileSave writes nothing and Modified stays set, which
        ' SetNewFile then reads as a failed save.
        If (My.Computer.FileSystem.FileExists(ActiveFile)) Then
            FileSave(ActiveFile, MainWindow.EditControl1.EditBox.Text)
        Else
            FileSave(FileSaveDialog(), MainWindow.EditControl1.EditBox.Text)
        End If
    End Sub

    Public Function FileOpenDialog(Optional ByVal Mask As String = DIALOG_FILEOPEN_FILTER_DEF) As String

        Dim OpenFile As New System.Windows.Forms.OpenFileDialog()

        ' The dialog starts on the current file's name. Its folder is set only when ActiveFile
        ' exists on disk.
        OpenFile.FileName = Path.GetFileName(ActiveFile)
        If (My.Computer.FileSystem.FileExists(ActiveFile)) Then
            If (My.Computer.FileSystem.DirectoryExists(Path.GetDirectoryName(ActiveFile)) = False) Then
                OpenFile.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            Else
                OpenFile.InitialDirectory = Path.GetDirectoryName(ActiveFile)
            End If
        End If

        OpenFile.Filter = Mask
        OpenFile.FilterIndex = 1
        OpenFile.Title = "ファイルを開く"

        ' RestoreDirectory puts the process's current directory back after the dialog, so relative
        ' paths such as OpenHelp's help.pdf still resolve as before.
        OpenFile.RestoreDirectory = True
        OpenFile.CheckFileExists = True
        OpenFile.CheckPathExists = True

        If (OpenFile.ShowDialog() = DialogResult.OK) Then
            Return OpenFile.FileName
        Else
            Return Nothing
        End If
    End Function

    Public Function FileSaveDialog(Optional ByVal Mask As String = DIALOG_FILEOPEN_FILTER_DEF) As String


        Dim SaveFile As New System.Windows.Forms.SaveFileDialog()

        SaveFile.FileName = Path.GetFileName(ActiveFile)
        If (My.Computer.FileSystem.FileExists(ActiveFile)) Then
            If (My.Computer.FileSystem.DirectoryExists(Path.GetDirectoryName(ActiveFile)) = False) Then
                SaveFile.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            Else
                SaveFile.InitialDirectory = Path.GetDirectoryName(ActiveFile)
            End If
        End If

        SaveFile.Filter = Mask
        Dim typesel As Byte
        ' FilterIndex counts from 1, so the content type picks a filter entry in Mask by position:
        ' HTML selects the second and any unlisted type the fourth.
        Select Case MainWindow.Toolbar_Contenttype.SelectedIndex
            Case CONTENTTYPE_TEXT
                typesel = 1
            Case CONTENTTYPE_HTML
                typesel = 2
            Case CONTENTTYPE_INIF
                typesel = 3
            Case Else
                typesel = 4
        End Select
        SaveFile.FilterIndex = typesel
        SaveFile.Title = "ファイルの保存"

        SaveFile.RestoreDirectory = True
        SaveFile.OverwritePrompt = True
        SaveFile.CheckPathExists = True

        If (SaveFile.ShowDialog() = DialogResult.OK) Then
            Return SaveFile.FileName
        Else
            Return Nothing
        End If
    End Function

    Public Sub SetActiveFile(ByVal Filepath As String)
        ActiveFile = Filepath
        MainWindow.SetTitleFileName(Path.GetFileName(ActiveFile))
        ' The extension also sets the content-type combo, so the next save dialog offers the
        ' matching filter.
        ChangeTypeEdit(Path.GetExtension(ActiveFile))
    End Sub

    Public Sub FileOpen(ByVal Filepath As String)
        ' A path that doesn't exist returns here with no message.
        If (My.Computer.FileSystem.FileExists(Filepath)) Then
            Try
                Dim tstream As New FileStream(Filepath, FileMode.Open, System.IO.FileAccess.Read)
                Dim getbytes() As Byte
                ' The upper bound is Length - 1, so the array holds exactly the file's bytes, and
                ' an empty file gives an empty array.
                ReDim getbytes(tstream.Length - 1)
                tstream.Read(getbytes, 0, getbytes.Length)
                tstream.Close()

                Dim enc As Encoding = CharFunc.GetCode(getbytes)

                Dim ftext As String = ""
                If (enc IsNot Nothing) Then
                    ftext = enc.GetString(getbytes)
                Else
                    ' When the detector gives Nothing, ReadAllText reads the file a second time
                    ' and decodes it itself.
                    ftext = My.Computer.FileSystem.ReadAllText(Filepath)
                End If

                ShowOpenedText(ftext, enc, Filepath)
            Catch ex As Exception
                ' Any failure while reading or decoding ends here, and the editor is left as it
                ' was.
                ErrorDialog(_ERROR.FILE_ACCESS)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Downloads an http(s) address and opens its text as FileOpen opens a file. ActiveFile then
    ''' holds the address, which is no local path, so SaveOn asks for one.
    ''' </summary>
    Public Sub InetDownloadStart(ByVal Url As String)
        Try
            Dim getbytes() As Byte
            Using client As New System.Net.WebClient()
                getbytes = client.DownloadData(Url)
            End Using

            ' As in FileOpen, text the detector can't place is read with the default encoding.
            Dim enc As Encoding = CharFunc.GetCode(getbytes)
            ' GetLeftPart drops the query and fragment, so an address ending in a.html?x=1 is
            ' stored as ending in a.html, and SetActiveFile then chooses the HTML type.
            ShowOpenedText(If(enc, Encoding.Default).GetString(getbytes), enc, New Uri(Url).GetLeftPart(UriPartial.Path))
        Catch ex As Exception
            ErrorDialog(_ERROR.ON_INTERNET)
        End Try
    End Sub

    Private Sub ShowOpenedText(ByVal ftext As String, ByVal enc As Encoding, ByVal Filepath As String)
        ' The text is read before this prompt, so a file that fails to load never asks to
        ' save the current edits.
        If Not SetNewFile() Then Exit Sub
        MainWindow.EditControl1.EditBox.Text = ftext
        ' This is stored even when it is Nothing.
        ActiveEncode = enc

        SetActiveFile(Filepath)
        SetStatbar("ファイルを開きました", Nothing)
    End Sub

    Public Sub FileSave(ByVal Filepath As String, ByVal Contents As String)
        Try
            ' In VB an empty string equals Nothing, so a cancelled dialog or a blank path exits
            ' without writing or clearing Modified.
            If (Filepath = Nothing) Then
                Exit Sub
            End If
            ' The False argument overwrites the file rather than appending. The file is written in
            ' Encoding.Default, whatever encoding it was opened with.
            Dim writer As New StreamWriter(Filepath, False, Encoding.Default)
            ' Every LF, with or without a CR before it, becomes CRLF, so "a\nb\r\nc" is written as
            ' "a\r\nb\r\nc". A lone CR stays unchanged.
            Dim sencode As String = Regex.Replace(Contents, "\r?\n", vbCrLf)

            writer.Write(sencode)
            writer.Close()
            SetActiveFile(Filepath)
            ' This is reached only after a successful write. When an exception is thrown, Modified
            ' stays set, and SaveOn's callers treat the edits as still pending.
            MainWindow.EditControl1.EditBox.Modified = False
        Catch ex As Exception
            ErrorDialog(_ERROR.FILE_ACCESS)
        End Try

    End Sub

    Public Sub FileOpenMulti(ByVal Files() As String)

        ' Only the first of several given paths is opened.
        FileOpen(Files(0))

    End Sub

    Public Sub ChangeTypeEdit(ByVal Extension As String)
        ' Lowercasing makes ".HTML" match too. An empty extension falls through to plain text.
        Dim ext As String = Extension.ToLower
        Dim typsel As Byte

        If (ext = ".htm") Then
            typsel = CONTENTTYPE_HTML
        ElseIf (ext = ".html") Then
            typsel = CONTENTTYPE_HTML
        ElseIf (ext = ".ini") Then
            typsel = CONTENTTYPE_INIF
        Else
            typsel = CONTENTTYPE_TEXT
        End If

        MainWindow.Toolbar_Contenttype.SelectedIndex = typsel
    End Sub

    Public Sub OpenHelp()
        ' Process.Start doesn't wait for the viewer, so the window is enabled again straight after
        ' the launch.
        MainWindow.SetActive(False)
        Try
            System.Diagnostics.Process.Start("help.pdf")
        Catch ex As System.ComponentModel.Win32Exception
            ' Mono gives up on a document before it tries xdg-open, so that is called here.
            System.Diagnostics.Process.Start("xdg-open", "help.pdf")
        End Try
        MainWindow.SetActive(True)
    End Sub

End Module
