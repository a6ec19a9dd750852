Imports System.Text

''' <summary>
''' Each test starts from Fresh, so the shared main window holds an empty, unmodified, untitled text
''' document before the step under test.
''' </summary>
Public Class FileTests
    <Fact>
    Public Sub FileOpenShowsShiftJisHtmlWithItsNameAndType()
        Fresh()
        Dim path = TempFile("sjis.html")
        ' The bytes are written in code page 932 (Shift JIS), so FileOpen has to work out the
        ' encoding from the bytes, and the assertions expect the .html extension to select
        ' CONTENTTYPE_HTML.
        IO.File.WriteAllBytes(path, Encoding.GetEncoding(932).GetBytes("<p>日本語のテキスト</p>"))

        FileAccess.FileOpen(path)

        Assert.Equal("<p>日本語のテキスト</p>", Win.EditControl1.EditBox.Text)
        Assert.Equal("sjis.html - Markup Lunguage Writer", Win.Text)
        Assert.Equal(CInt(Consts.CONTENTTYPE_HTML), Win.Toolbar_Contenttype.SelectedIndex)
    End Sub

    <Fact>
    Public Sub SavingWritesCrLfAndMarksTheTextAsSaved()
        Fresh()
        Dim path = TempFile("saved.ini")
        ' The LF-only text is marked modified, so the assertions check both that FileSave turns LF
        ' into CRLF and that saving clears the edited flag.
        TypeText("a" & vbLf & "b")

        FileAccess.FileSave(path, Win.EditControl1.EditBox.Text)

        Assert.Equal("a" & vbCrLf & "b", IO.File.ReadAllText(path))
        Assert.False(AccessControl.ChkEdited())
        Assert.Equal(path, Common.ActiveFile)
        Assert.Equal("saved.ini - Markup Lunguage Writer", Win.Text)
        Assert.Equal(CInt(Consts.CONTENTTYPE_INIF), Win.Toolbar_Contenttype.SelectedIndex)
    End Sub

    <Fact>
    Public Sub DroppedFileOpens()
        Fresh()
        Dim path = TempFile("dropped.txt", "dropped text")

        ' Raise calls the protected OnDragDrop, so the box's DragDrop handling gets a FileDrop of
        ' one path without a real drag, and the unmodified document means no save question may
        ' appear.
        Raise(Win.EditControl1.EditBox, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, {path}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))

        Assert.Equal("dropped text", Win.EditControl1.EditBox.Text)
        Assert.Empty(Dialogs.Shown)
    End Sub

    <Fact>
    Public Sub NewAfterAnOpenGivesAnEmptyUntitledDocument()
        Fresh()
        Dim path = TempFile("opened.txt", "opened text")
        FileAccess.FileOpen(path)

        ' New after an unmodified open is expected to clear ActiveFile and reset the title to 無題
        ' (untitled) without showing any message box.
        Win.Filemenu_New.PerformClick()

        Assert.Equal("", Win.EditControl1.EditBox.Text)
        Assert.Equal("", Common.ActiveFile)
        Assert.Equal("無題 - Markup Lunguage Writer", Win.Text)
        Assert.Empty(Dialogs.Shown)
    End Sub

    <Theory>
    <InlineData(DialogResult.Cancel)>
    <InlineData(DialogResult.Yes)>
    Public Sub CancelAtTheSaveQuestionOrInTheSaveDialogKeepsTheEditsAndTheFile(ByVal answer As DialogResult)
        ' With Cancel the save question itself is cancelled; with Yes the save dialog that follows
        ' is cancelled by Dialogs and never counted in Shown, so in both cases only the question's
        ' text is recorded and the edits stay.
        Fresh(answer)
        Dim path = TempFile("other.txt", "other text")
        TypeText("my edits")

        FileAccess.FileOpen(path)

        Assert.Equal({"ファイルの変更を保存しますか？"}, Dialogs.Shown)
        Assert.Equal("my edits", Win.EditControl1.EditBox.Text)
        Assert.True(AccessControl.ChkEdited())
        Assert.Equal("", Common.ActiveFile)
    End Sub

    <Fact>
    Public Sub AnOpenAfterNoLeavesNothingToSave()
        ' No discards the edits at the first open, so the second open meets an unmodified document
        ' and exactly one question is shown in all.
        Fresh(DialogResult.No)
        Dim first = TempFile("first.txt", "first")
        Dim second = TempFile("second.txt", "second")
        TypeText("my edits")

        FileAccess.FileOpen(first)
        FileAccess.FileOpen(second)

        Assert.Single(Dialogs.Shown)
        Assert.Equal("second", Win.EditControl1.EditBox.Text)
        Assert.False(AccessControl.ChkEdited())
    End Sub

    <Theory>
    <InlineData("utf-8", "日本語")>
    <InlineData("euc-jp", "日本語")>
    <InlineData("iso-2022-jp", "日本語")>
    <InlineData("utf-16", "abc")>
    Public Sub GetCodeTellsTheEncodingApart(ByVal name As String, ByVal sample As String)
        ' The detected encoding must have the code page that made the bytes; the utf-16 row uses
        ' plain letters, so "abc" gives 61 00 62 00 63 00 with no byte order mark.
        Dim enc = Encoding.GetEncoding(name)
        Assert.Equal(enc.CodePage, CharFunc.GetCode(enc.GetBytes(sample)).CodePage)
    End Sub

    <Fact>
    Public Sub GetCodeGivesNothingForPlainAsciiAndBinary()
        ' Nothing means no encoding was recognised, both for pure ASCII and for the three control
        ' bytes 01 02 03.
        Assert.Null(CharFunc.GetCode(Encoding.ASCII.GetBytes("plain")))
        Assert.Null(CharFunc.GetCode({&H1, &H2, &H3}))
    End Sub

    <Fact>
    Public Sub ErrorDialogPromptsForAndWritesABugReport()
        Fresh(DialogResult.Yes)
        ' Error_report writes bugreport.txt relative to the current folder, so the test deletes
        ' any old report, switches the current directory to the temporary folder and restores it
        ' in Finally.
        Dim here = Environment.CurrentDirectory
        Dim dir = IO.Path.GetDirectoryName(TempFile("x"))
        IO.File.Delete(IO.Path.Combine(dir, ErrorReporting.BUG_REPORT_FILE))
        Try
            Environment.CurrentDirectory = dir
            OnError.ErrorDialog(OnError._ERROR.FILE_ACCESS)
        Finally
            Environment.CurrentDirectory = here
        End Try

        Assert.Contains("An error occured please file a bug report", Dialogs.Shown)
        Dim report = IO.File.ReadAllText(IO.Path.Combine(dir, ErrorReporting.BUG_REPORT_FILE))
        ' The assertions expect FILE_ACCESS to be written as 1, and the product line joins
        ' _ProjectName and _ProjectVer with a space.
        Assert.Contains("Code: 1", report)
        Assert.Contains("Markup Lunguage Writer Beta2", report)
    End Sub
End Class
