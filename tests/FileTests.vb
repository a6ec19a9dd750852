Public Class FileTests
    <Fact>
    Public Sub FileOpenShowsShiftJisHtmlWithItsNameAndType()
        Fresh()
        Dim path = TempFile("sjis.html")
        IO.File.WriteAllBytes(path, Text.Encoding.GetEncoding(932).GetBytes("<p>日本語のテキスト</p>"))

        FileAccess.FileOpen(path)

        Console.WriteLine("thread " & Threading.Thread.CurrentThread.ManagedThreadId & String.Join("|", Dialogs.Shown))
        Assert.Equal("<p>日本語のテキスト</p>", Win.EditControl1.EditBox.Text)
        Assert.Equal("sjis.html - Markup Lunguage Writer", Win.Text)
        Assert.Equal(CInt(Consts.CONTENTTYPE_HTML), Win.Toolbar_Contenttype.SelectedIndex)
    End Sub
End Class
