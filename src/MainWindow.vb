' Main editor form that routes menu and toolbar clicks to the embedded edit control and to the
' FileAccess, AccessControl and dialog helpers. View and format choices copy their menu check
' states into My.Settings as they change. On load, LoadProfile(1) reads the window size and
' content type back and applies them. Closing the window and the Exit item both check
' AccessControl.ChkEdited and offer to save, and they stay open while the text is still marked
' edited. Dropped files are passed to FileAccess.FileOpenMulti.
Imports System.Text.RegularExpressions

Public Class MainWindow
    ''' <summary>
    ''' Show is modeless, so both the version window and the option dialog open together beside the
    ''' main window without blocking it.
    ''' </summary>
    Private Sub DebugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebugToolStripMenuItem.Click
        VersionInfo.Show()
        OptionDialog.Show()
    End Sub

    Public Sub SetTitleFileName(Optional ByVal title As String = "無題")
        ' The inner Replace runs first, so %2 becomes the project name before %1 becomes the
        ' title; with a template "%1 - %2" and project "P", passing "a.txt" gives "a.txt - P".
        Me.Text = Regex.Replace(Regex.Replace(MAINWINDOW_TITLE_TEXT, "%2", My.Settings._ProjectName), "%1", title)
    End Sub
    ''' <summary>
    ''' The two sides follow different rules. A left text of Nothing leaves the left label as it is,
    ''' and an empty left text shows the default "コマンド". On the right, VB's &lt;&gt; compares
    ''' Nothing as an empty string, so both Nothing and "" leave the right label unchanged.
    ''' </summary>
    Public Sub SetStatbarText(Optional ByVal TextLeft As String = Nothing, Optional ByVal TextRight As String = Nothing)
        If Not TextLeft Is Nothing Then
            If TextLeft = "" Then TextLeft = "コマンド"
            StatLabel1.Text = TextLeft
        End If
        If TextRight <> Nothing Then
            StatLabel2.Text = TextRight
        End If
    End Sub
    ''' <summary>
    ''' Editor, menu and normal toolbar switch together; the status bar and the content-type combo's
    ''' own state are not touched here.
    ''' </summary>
    Public Sub SetActive(ByVal Enabled As Boolean)
        EditControl1.Enabled = Enabled
        MainMenu.Enabled = Enabled
        Toolbar_Nomal.Enabled = Enabled
    End Sub

    ''' <summary>
    ''' Each argument gets its own blocking message box, one after another; with no arguments
    ''' nothing appears.
    ''' </summary>
    Private Sub ChkCmdLine()
        Dim sComArg As String
        For Each sComArg In My.Application.CommandLineArgs
            MessageBox.Show(sComArg)
        Next
    End Sub

#Region "イベント"
    Private Sub Helpmenu_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Helpmenu_About.Click
        VersionInfo.ShowDialog()
    End Sub
    Private Sub ToolbarNomal(ByVal sender As Object, ByVal e As System.EventArgs) Handles Viewmenu_Toolbar.Click
        ShowToolbar()
    End Sub
    Private Sub MainWindow_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' This runs on every resize, so the last size is what persists. The designer's size,
        ' set before the window is shown, would overwrite the saved size before LoadProfile, and
        ' a minimized window's size is no size to restore.
        If Me.Visible AndAlso Me.WindowState <> FormWindowState.Minimized Then My.Settings.WindowSize = Me.Size
    End Sub

    Private Sub Networkmenu_UpFTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Networkmenu_UpFTP.Click
        InetUp.ShowDialog()
    End Sub
#End Region


    ''' <summary>
    ''' Process 1 restores the window size and the content type, and applies the type and the saved
    ''' toolbar grip. Process 2 restores the type and reapplies word wrap. Any other value does nothing.
    ''' </summary>
    Private Sub LoadProfile(ByVal Process As Byte)
        Select Case Process
            Case 1
                Me.Size = My.Settings.WindowSize
                ' Setting SelectedIndex raises SelectedIndexChanged, which already calls
                ' ChangeContentType when the index really changes. The explicit call below covers
                ' the case where the stored index equals the current one and no event fires.
                Toolbar_Contenttype.SelectedIndex = My.Settings.ContentType
                ChangeContentType()
                ' FixToolbars reads the menu's check rather than the setting, then writes that
                ' check back to FixToolbar.
                FixToolbars()
            Case 2
                Toolbar_Contenttype.SelectedIndex = My.Settings.ContentType
                ' WordWrap copies the current menu check into both the edit box and the setting.
                WordWrap()
        End Select
    End Sub

    Private Sub MainWindow_Loading(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' KeyPreview lets the form receive key events before the focused edit control does.
            Me.KeyPreview = True
            SplitContainer.Panel2Collapsed = True
            ' The new empty document is set up before the title and the saved profile are applied.
            ' Any exception in these steps shows the OBJECT_NULL error whatever its cause, and the
            ' remaining steps are skipped.
            FileAccess.SetNewFile()
            SetTitleFileName("無題")
            LoadProfile(1)
        Catch
            OnError.ErrorDialog(_ERROR.OBJECT_NULL)
            Exit Sub
        End Try
    End Sub

    Private Sub MainWindow_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Runs on Shown rather than Load, so the main window is already on screen when the
        ' argument boxes appear.
        ChkCmdLine()
    End Sub

#Region "編集"

    Private Sub Me_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Yes saves through SaveOn, and a cancelled or failed save keeps the window open as Cancel
        ' does. No closes without saving.
        If AccessControl.ChkEdited Then
            Select Case Common.FileSaveQuestion()
                Case DialogResult.Yes
                    FileAccess.SaveOn()
                    e.Cancel = AccessControl.ChkEdited
                Case DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub NewFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_New.Click, Filemenu_New.Click
        FileAccess.SetNewFile()
    End Sub

    Private Sub Open(ByVal sender As Object, ByVal e As System.EventArgs) Handles Toolbar_Open.Click, Filemenu_Open.Click
        ' The open dialog's result goes straight to FileOpen, filtered with the same
        ' DIALOG_FILEOPEN_FILTER_DEF filter that the save dialogs use.
        FileAccess.FileOpen(FileAccess.FileOpenDialog(DIALOG_FILEOPEN_FILTER_DEF))
    End Sub

    Private Sub Toolmenu_Option_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolmenu_Option.Click
        OptionDialog.ShowDialog()
    End Sub

    Private Sub Cut(ByVal sender As Object, ByVal e As System.EventArgs) Handles Editmenu_Cut.Click, Toolbar_Cut.Click
        EditControl1.Cut()
    End Sub

    Private Sub Copy(ByVal sender As Object, ByVal e As System.EventArgs) Handles Editmenu_Copy.Click, Toolbar_Copy.Click
        EditControl1.Copy()
    End Sub

    Private Sub Paste(ByVal sender As Object, ByVal e As System.EventArgs) Handles Editmenu_Paste.Click, Toolbar_Paste.Click
        EditControl1.Paste()
    End Sub

    Private Sub Undo(ByVal sender As Object, ByVal e As System.EventArgs) Handles Editmenu_Undo.Click, Toolbar_undo.Click
        EditControl1.Undo(1)
    End Sub

    Private Sub Redo(ByVal sender As Object, ByVal e As System.EventArgs) Handles Editmenu_Redo.Click, Toolbar_redo.Click
        EditControl1.Redo(1)
    End Sub

    Private Sub Delete(ByVal sender As Object, ByVal e As System.EventArgs) Handles Editmenu_Delete.Click
        EditControl1.Delete()
    End Sub

    Private Sub SelectAll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Editmenu_SelectAll.Click
        EditControl1.SelectAll()
    End Sub

    Private Sub Save(ByVal sender As Object, ByVal e As System.EventArgs) Handles Toolbar_save.Click, Filemenu_Save.Click
        ' SaveOn is the plain save. Save As below always asks for a name and passes the edit box's
        ' current text.
        FileAccess.SaveOn()
    End Sub
    Private Sub SaveOnName(ByVal sender As Object, ByVal e As System.EventArgs) Handles Filemenu_Namedsave.Click
        FileAccess.FileSave(FileAccess.FileSaveDialog(DIALOG_FILEOPEN_FILTER_DEF), EditControl1.EditBox.Text)
    End Sub
#End Region

#Region "書式"

    Private Sub WordwrapOnEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles Formatmenu_Wordwrap.Click
        WordWrap()
    End Sub
    Private Sub Formatmenu_Br_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Formatmenu_Br.Click
        ' CheckOnClick has already toggled the check, as in WordWrap().
        My.Settings.BrTagOnEnter = Formatmenu_Br.Checked
    End Sub
    Public Sub ChangeContentType()
        ' Only HTML shows the Br-on-Enter item. An index matching none of the three constants,
        ' such as -1 with nothing selected, leaves the item's visibility unchanged but is still
        ' stored in ContentType below.
        Select Case Toolbar_Contenttype.SelectedIndex
            Case CONTENTTYPE_TEXT  'テキスト・対象外
                Formatmenu_Br.Visible = False
            Case CONTENTTYPE_HTML  'HTML
                Formatmenu_Br.Visible = True
            Case CONTENTTYPE_INIF  'iniファイル・対象外
                Formatmenu_Br.Visible = False
        End Select
        My.Settings.ContentType = Toolbar_Contenttype.SelectedIndex
    End Sub

    Public Sub WordWrap()
        ' The menu item has already toggled its check, so this copies the new state.
        ' LoadProfile(2) reuses this method to reapply the state.
        EditControl1.EditBox.WordWrap = Formatmenu_Wordwrap.Checked
        My.Settings.EditControlWordWrap = Formatmenu_Wordwrap.Checked
    End Sub
#End Region

#Region "表示"
    Public Sub ShowToolbar()
        ' Toolbar_Nomal.Visible is also bound to this setting, which is set first: the binding
        ' writes the setting back into Visible as the bar appears.
        My.Settings.ToolbarNomalVisible = Viewmenu_Toolbar.Checked
        Toolbar_Nomal.Visible = Viewmenu_Toolbar.Checked
    End Sub
    Public Sub FixToolbars()
        If Viewmenu_Fixtoolbars.Checked Then
            ' A hidden grip keeps the user from dragging the toolbar; the choice is persisted on
            ' every call.
            Toolbar_Nomal.GripStyle = ToolStripGripStyle.Hidden
        Else
            Toolbar_Nomal.GripStyle = ToolStripGripStyle.Visible
        End If
        My.Settings.FixToolbar = Viewmenu_Fixtoolbars.Checked
    End Sub
    Public Sub LocationToolbar()
        ' Stores the toolbar's current location in the ToolbarNomalPosition setting.
        My.Settings.ToolbarNomalPosition = Toolbar_Nomal.Location
    End Sub
    Private Sub FixtoolbarsOnEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles Viewmenu_Fixtoolbars.Click
        FixToolbars()
    End Sub
    Private Sub ShowStatbar()
        ' Follows the same order as ShowToolbar: the setting first, then Visible.
        My.Settings.StatbarVisible = Viewmenu_Stat.Checked
        Statbar.Visible = Viewmenu_Stat.Checked
    End Sub
    Private Sub ShowStatbarOnEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles Viewmenu_Stat.Click
        ShowStatbar()
    End Sub

#End Region

#Region "その他のメニュー"
    Private Sub ContentType_SelectIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_Contenttype.SelectedIndexChanged
        ' This also fires when LoadProfile assigns the saved index, which stores the same value
        ' back into the setting.
        ChangeContentType()
    End Sub

    Private Sub Filemenu_URL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Filemenu_URL.Click
        InetDL.ShowDialog()
    End Sub

    Private Sub ExitApplication(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_Exit.Click
        ' Yes always asks for a new file name, unlike SaveOn on close. Cancel, or a cancelled or
        ' failed save, returns without exiting. The answer stands, so closing the window does not
        ' ask again.
        If AccessControl.ChkEdited() Then
            Select Case Common.FileSaveQuestion()
                Case DialogResult.Yes
                    FileAccess.FileSave(FileAccess.FileSaveDialog(DIALOG_FILEOPEN_FILTER_DEF), AccessControl.EditingText())
                    If AccessControl.ChkEdited() Then Exit Sub
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        End If
        EditControl1.EditBox.Modified = False
        Application.Exit()
    End Sub

    Private Sub Editmenu_Dateandtime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Editmenu_Dateandtime.Click
        ' The text inserted comes from Consts.GetTime and goes through the edit control's Insert.
        EditControl1.Insert(Consts.GetTime(), False, EDIT_MASK_DEFAULT)
    End Sub
    Private Sub Editmenu_Insert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Editmenu_Insert.Click
        EditControl1.ShowSnippets(Nothing, Nothing)
    End Sub
#End Region

    Private Sub Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Helpmenu_Help.Click, Toolbar_Help.Click
        FileAccess.OpenHelp()
    End Sub

    Private Sub Editmenu_TXTCom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Editmenu_TXTCom.Click
        ' Clipboard.GetText returns an empty string when the clipboard holds no text, so
        ' RunFromClipboard may receive "".
        ExternalTools.RunFromClipboard(Clipboard.GetText())
    End Sub
    Private Sub ErrorWaitExiting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles エラー発生時の緊急終了を猶予するToolStripMenuItem.Click
        With エラー発生時の緊急終了を猶予するToolStripMenuItem
            ' The check is flipped in code through Common.ChangeBoolean and then copied into
            ' OnErrorWaitExiting, so the menu and the setting always agree after a click.
            .Checked = Common.ChangeBoolean(.Checked)
            My.Settings.OnErrorWaitExiting = .Checked
        End With
    End Sub
    Private Sub EditControl1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles EditControl1.DragEnter
        'ドラッグされているデータがファイルか調べる
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            'ファイルの場合はコピーとする
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub EditControl1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles EditControl1.DragDrop
        'ドロップされたすべてのファイル名を取得する
        Dim fileName As String() = CType(e.Data.GetData(DataFormats.FileDrop, False), String())
        FileAccess.FileOpenMulti(fileName)
    End Sub

End Class
