''' <summary>
''' Drives the shared main window, new MainWindow instances and the option dialog through menu
''' clicks, raised key events and message loops, checking both the controls and the shared Settings
''' they write. Fresh gives each test an empty untitled document and resets Dialogs, whose timer
''' answers message boxes with the chosen reply and records their texts. Several tests put Settings
''' back in Finally or at their end, since later tests and later starts read the same values. Tests
''' that need a running loop call Application.Run and queue the click with BeginInvoke or a Paint
''' handler so it happens inside that loop.
''' </summary>
Public Class WindowTests
    Private Sub PressEnter()
        ' OnKeyDown is protected, so Raise calls it by reflection with Enter, reaching the box's
        ' KeyDown handlers as a key press would.
        Raise(Win.EditControl1.EditBox, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub EnterInsertsBrInHtmlOnlyWhileTheMenuIsChecked()
        Fresh()
        ' Choosing HTML is expected to make the br menu available and to store the type in
        ' Settings.ContentType as a byte.
        Win.Toolbar_Contenttype.SelectedIndex = Consts.CONTENTTYPE_HTML
        Assert.True(Win.Formatmenu_Br.Available)
        Assert.Equal(CByte(Consts.CONTENTTYPE_HTML), Settings.ContentType)

        ' Unchecking first makes the click turn BrTagOnEnter on whatever the saved value was.
        Win.Formatmenu_Br.Checked = False
        Win.Formatmenu_Br.PerformClick()
        Assert.True(Settings.BrTagOnEnter)
        PressEnter()
        ' Raising KeyDown only runs the handlers and types no line break, so the text holds
        ' exactly the inserted tag.
        Assert.Equal("<br>", Win.EditControl1.EditBox.Text)

        Win.Formatmenu_Br.PerformClick()
        Assert.False(Settings.BrTagOnEnter)
        PressEnter()
        ' After the second click turns the option off, Enter adds nothing and the text stays
        ' "<br>".
        Assert.Equal("<br>", Win.EditControl1.EditBox.Text)
    End Sub

    <Fact>
    Public Sub StartRestoresTheSavedContentTypeAndSize()
        Fresh()
        Settings.ContentType = Consts.CONTENTTYPE_INIF
        Settings.WindowSize = New Drawing.Size(700, 450)

        ' A second MainWindow, not the shared one, so its start reads the values just set; these
        ' settings are not put back afterwards.
        Dim started As New MainWindow()
        started.Show()
        Application.DoEvents()

        Assert.Equal(CInt(Consts.CONTENTTYPE_INIF), started.Toolbar_Contenttype.SelectedIndex)
        Assert.Equal(New Drawing.Size(700, 450), started.Size)
        started.Close()
    End Sub

    <Fact>
    Public Sub ViewSettingsSavedOffStartUncheckedAndOneClickShowsTheBar()
        Fresh()
        Settings.ToolbarNomalVisible = False
        Settings.StatbarVisible = False
        Settings.FixToolbar = False
        ' Set off so that the single click on the menu item is expected to turn OnErrorWaitExiting
        ' on.
        Settings.OnErrorWaitExiting = False
        Dim started As New MainWindow()
        Try
            started.Show()
            Application.DoEvents()
            Assert.False(started.Viewmenu_Toolbar.Checked)
            Assert.False(started.Viewmenu_Stat.Checked)
            ' FixToolbar off is expected to show the toolbar's grip.
            Assert.Equal(ToolStripGripStyle.Visible, started.Toolbar_Nomal.GripStyle)

            started.Viewmenu_Toolbar.PerformClick()
            started.Viewmenu_Stat.PerformClick()
            started.エラー発生時の緊急終了を猶予するToolStripMenuItem.PerformClick()
            Application.DoEvents()

            Assert.True(started.Toolbar_Nomal.Visible)
            Assert.True(Settings.ToolbarNomalVisible)
            Assert.True(started.Statbar.Visible)
            Assert.True(Settings.StatbarVisible)
            Assert.True(Settings.OnErrorWaitExiting)
        Finally
            ' The close and the resets run even when an assertion fails, leaving the values other
            ' tests expect.
            started.Close()
            Settings.ToolbarNomalVisible = True
            Settings.StatbarVisible = True
            Settings.OnErrorWaitExiting = True
        End Try
    End Sub

    <Fact>
    Public Sub ExitAsksTheSaveQuestionOnce()
        Fresh(DialogResult.No)
        TypeText("my edits")
        ' BeginInvoke queues the exit click to run inside Application.Run's loop; No lets the exit
        ' end that loop, and a repeated question would add a second entry to Shown.
        Win.BeginInvoke(New MethodInvoker(AddressOf Win.Menu_Exit.PerformClick))

        Application.Run(Win)

        Assert.Equal({"ファイルの変更を保存しますか？"}, Dialogs.Shown)
    End Sub

    <Fact>
    Public Sub CancellingTheSaveDialogAtExitOrCloseKeepsTheWindowAndTheEdits()
        Fresh(DialogResult.Yes)
        ' Keeps this instance, since the default form property gives a new form once the old one
        ' is disposed.
        Dim shown = Win
        TypeText("my edits")

        ' Yes at each question leads to a save dialog that Dialogs cancels, so both Exit and Close
        ' are expected to be abandoned, giving two questions in Shown.
        shown.Menu_Exit.PerformClick()
        shown.Close()
        Application.DoEvents()

        Assert.Equal(2, Dialogs.Shown.Count)
        Assert.True(shown.Visible)
        Assert.Equal("my edits", shown.EditControl1.EditBox.Text)
        Assert.True(AccessControl.ChkEdited())
    End Sub

    <Fact>
    Public Sub ApplyKeepsValuesThroughALaterCancel()
        Fresh()
        Settings.StatbarVisible = True
        Settings.FixToolbar = False
        Dim options As New OptionDialog()
        options.Show()
        options.TabControl1.SelectedTab = options.TabPage_Option2
        Application.DoEvents()

        options.CheckBox6.Checked = False
        ' Button1 applies at once, so StatbarVisible becomes false; the asserts tie CheckBox6 to
        ' StatbarVisible and CheckBox5 to FixToolbar, which is written as soon as the box changes.
        options.Button1.PerformClick()
        options.CheckBox6.Checked = True
        options.CheckBox5.Checked = True
        Assert.True(Settings.FixToolbar)
        ' Cancel is expected to return to the last applied state: StatbarVisible stays false from
        ' Apply, while FixToolbar, changed after Apply, goes back to false.
        options.Cancel_Button.PerformClick()

        Assert.False(Settings.StatbarVisible)
        Assert.False(Settings.FixToolbar)
        Settings.StatbarVisible = True
    End Sub

    <Fact>
    Public Sub TextConversionRunsTheToolNamedOnTheClipboard()
        Fresh()
        Dim tools = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tools")
        IO.Directory.CreateDirectory(tools)
        Dim output = TempFile("tool-input.txt")
        IO.File.Delete(output)
        Dim tool = IO.Path.Combine(tools, "save-input.sh")
        ' The script copies its standard input into output, so that file shows what text the tool
        ' received.
        IO.File.WriteAllText(tool, "#!/bin/sh" & vbLf & "cat > '" & output & "'" & vbLf)
        Process.Start("chmod", "+x " & tool).WaitForExit()
        ' AppStartup runs after the script exists, as the program does at start.
        Call New Global.MarkupLanguageNotepad.My.MyApplication().AppStartup()
        Win.EditControl1.EditBox.Text = "text for the tool"

        Clipboard.SetText("save-input.sh")
        Win.Editmenu_TXTCom.PerformClick()
        ' The tool runs as a separate process, so this polls up to 50 times at 100 ms, about five
        ' seconds, until the file has text.
        For i = 1 To 50
            If IO.File.Exists(output) AndAlso IO.File.ReadAllText(output) <> "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal("text for the tool", IO.File.ReadAllText(output))

        ' A clipboard name that matches no tool shows the only message box, since Fresh cleared
        ' Shown and the successful run added none.
        Clipboard.SetText("unknown-tool")
        Win.Editmenu_TXTCom.PerformClick()
        Assert.Equal({"External Command not specified"}, Dialogs.Shown)
    End Sub

    <Fact>
    Public Sub SavedSettingsKeepTheirValues()
        ' Saving runs the SettingsSaving handler that reads every setting first, so the project
        ' name and version still have their values in the file.
        Settings.Save()

        ' Searching all folders under local application data and taking the most recently written
        ' user.config finds the file Save just wrote.
        Dim files = IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", IO.SearchOption.AllDirectories)
        Dim saved = IO.File.ReadAllText(files.OrderBy(Function(f) IO.File.GetLastWriteTimeUtc(f)).Last())
        Assert.Contains("<value>Markup Lunguage Writer</value>", saved)
        Assert.Contains("<value>Beta2</value>", saved)
    End Sub
End Class
