Imports System.Text

''' <summary>
''' URL download and FTP upload run against servers on loopback ports that FreePort gets by binding
''' port 0 and releasing it.
''' </summary>
Public Class NetworkTests
    <Fact>
    Public Sub OpenFromUrlShowsTheServedShiftJisHtml()
        Fresh()
        Dim port = FreePort()
        Dim server As New Net.HttpListener()
        server.Prefixes.Add("http://127.0.0.1:" & port & "/")
        server.Start()
        ' The listener answers a single request with Shift JIS bytes and sets no content type, so
        ' the download has to detect the encoding from the bytes alone.
        Dim serving = server.GetContextAsync().ContinueWith(
            Sub(t)
                Dim body = Encoding.GetEncoding(932).GetBytes("<p>ネットの日本語</p>")
                t.Result.Response.OutputStream.Write(body, 0, body.Length)
                t.Result.Response.Close()
            End Sub)
        Try
            Dim dialog As New InetDL()
            dialog.Show()
            ' The last segment of the URL, web.html, is expected to become the title and select
            ' HTML, while ActiveFile must not name an existing local file.
            dialog.TextBox1.Text = "http://127.0.0.1:" & port & "/pages/web.html"
            dialog.OK_Button.PerformClick()
        Finally
            ' Waiting for the serving task before stopping lets the response finish, and the
            ' five-second limit keeps a request that never came from hanging the test.
            serving.Wait(5000)
            server.Stop()
        End Try

        Assert.Equal("<p>ネットの日本語</p>", Win.EditControl1.EditBox.Text)
        Assert.Equal("web.html - Markup Lunguage Writer", Win.Text)
        Assert.Equal(CInt(Consts.CONTENTTYPE_HTML), Win.Toolbar_Contenttype.SelectedIndex)
        Assert.False(My.Computer.FileSystem.FileExists(Common.ActiveFile))
    End Sub

    <Fact>
    Public Sub OpenFromUrlWhereNothingAnswersShowsTheNetworkError()
        Fresh()
        ' Nothing listens on the port just released, so the connection fails and the network error
        ' text is matched as a substring of what the box showed.
        FileAccess.InetDownloadStart("http://127.0.0.1:" & FreePort() & "/none.html")

        Assert.Contains(Dialogs.Shown, Function(text) text.Contains("ネットワーク関連のエラーが発生しました"))
    End Sub

    <Fact>
    Public Sub ChoosingToExitAfterAFailedUrlOpenEndsTheMainLoop()
        ' No answers every message box, including the question whether to keep running to save
        ' urgently, which OnErrorWaitExiting being on makes the program ask.
        Fresh(DialogResult.No)
        Settings.OnErrorWaitExiting = True
        Dim started As New MainWindow()
        ' A loop that no quit reaches any more is left by an exception out of Application.Run.
        Dim watchdog As New Timer With {.Interval = 10000}
        AddHandler watchdog.Tick, Sub()
                                      ' Stopping first makes the timer fire only once.
                                      watchdog.Stop()
                                      Throw New TimeoutException("the main loop did not end")
                                  End Sub
        ' The click comes from a message of the dialog's own loop, as a user's would.
        AddHandler started.Shown, Sub() started.BeginInvoke(New MethodInvoker(
            Sub()
                Dim dialog As New InetDL()
                dialog.TextBox1.Text = "http://127.0.0.1:" & FreePort() & "/none.html"
                Dim clicked = False
                ' Paint first arrives once the modal loop runs; the clicked flag lets only the
                ' first Paint press OK, as later repaints would start more downloads.
                AddHandler dialog.Paint, Sub()
                                             If clicked Then Exit Sub
                                             clicked = True
                                             dialog.OK_Button.PerformClick()
                                         End Sub
                ' Started just before the modal dialog, so the ten seconds cover the download, the
                ' error and the exit.
                watchdog.Start()
                dialog.ShowDialog()
            End Sub))

        Application.Run(started)
        ' Reached only when Application.Run returned normally; stopping keeps the tick from firing
        ' during a later test.
        watchdog.Stop()

        Assert.Contains("緊急にファイルを保存するため、アプリケーションの実行を続けますか？", Dialogs.Shown)
    End Sub

    <Fact>
    Public Sub FtpUploadSendsTheTextOnlyWhileTheOptionIsOn()
        Fresh()
        ' A new folder named by a GUID keeps files from earlier runs out of the existence check.
        Dim root = IO.Path.Combine(IO.Path.GetTempPath(), "mlpad-ftp-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(root)
        Dim port = FreePort()
        ' pyftpdlib serves root with write access for user and pass on the chosen port; Finally
        ' kills the process.
        Dim ftp = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p " & port & " -w -u user -P pass -d " & root) With {.UseShellExecute = False})
        Try
            ' Each call builds and submits a new InetUp, so both passes send the same URL and
            ' credentials.
            Dim up = Sub()
                         Dim dialog As New InetUp()
                         dialog.Show()
                         dialog.TextBox_URL.Text = "ftp://127.0.0.1:" & port & "/up.html"
                         dialog.TextBox_User.Text = "user"
                         dialog.TextBox_Password.Text = "pass"
                         dialog.OK_Button.PerformClick()
                     End Sub
            WaitForPort(port)
            ' LF-only text lets the second pass check that the upload turns line ends into CRLF.
            Win.EditControl1.EditBox.Text = "line1" & vbLf & "line2"

            ' With the option off, OK shows one information box and sends nothing, so no file
            ' appears and Shown holds just that text.
            Settings.EnableFTPEdit = False
            up()
            Assert.False(IO.File.Exists(IO.Path.Combine(root, "up.html")))
            Assert.Single(Dialogs.Shown)

            ' Shown is not cleared here; a successful upload reports through the status bar and
            ' adds no message box.
            Settings.EnableFTPEdit = True
            up()
            Assert.Equal("line1" & vbCrLf & "line2", IO.File.ReadAllText(IO.Path.Combine(root, "up.html")))
        Finally
            ' Settings are shared by all tests, so the option is turned back on even when an
            ' assertion fails.
            Settings.EnableFTPEdit = True
            ftp.Kill()
        End Try
    End Sub

    Private Sub WaitForPort(ByVal port As Integer)
        ' Tries up to 100 connections 100 ms apart, about ten seconds, until the FTP server
        ' listens, and returns without error either way.
        For i = 1 To 100
            Try
                Using client As New Net.Sockets.TcpClient("127.0.0.1", port)
                    Exit Sub
                End Using
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub
End Class
