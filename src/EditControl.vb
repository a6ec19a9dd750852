''' <summary>
''' A user control wrapped around the RichTextBox EditBox. On load it clears one language option bit
''' on the box and turns on file dropping. Menu clicks and shortcuts route into small wrappers such
''' as Cut, Undo and Insert. Insert is the shared path for snippet templates: it swaps the current
''' selection into a template and writes the result back over the selection. Each key press first
''' runs the shortcut checks, then a handler picked by the content type selected in MainWindow's
''' toolbar. Dropped files are passed to FileAccess to open.
''' </summary>
Public Class EditControl
    'Title: RichTextBoxで無駄にBackspaceを押してからキー入力が有効になる問題
    Private Declare Function SendMessage Lib "User32.dll" _
    Alias "SendMessageA" ( _
    ByVal hWnd As IntPtr, ByVal wMsg As Int32, _
    ByVal wParam As Int32, ByVal lParam As Int32 _
    ) As Int32

    ''' <summary>
    ''' Bit 128 of the RichTextBox language options; NoRichTextChange clears only this bit and
    ''' leaves every other option bit as it was.
    ''' </summary>
    Private Const IMF_DUALFONT As Int32 = 128
    Private Const WM_USER As Int32 = 1024
    ''' <summary>
    ''' Message numbers are offsets from WM_USER, so EM_SETLANGOPTIONS is 1024 + 120 = 1144 and
    ''' EM_GETLANGOPTIONS is 1024 + 121 = 1145.
    ''' </summary>
    Private Const EM_SETLANGOPTIONS As Int32 = WM_USER + 120
    Private Const EM_GETLANGOPTIONS As Int32 = WM_USER + 121

    ''' <summary>
    ''' Works as read, modify, write: it fetches the current option flags, masks out the dual-font
    ''' bit and sends the result back, so other options survive; an exception from either call is
    ''' caught and the Load handler carries on.
    ''' </summary>
    Private Sub NoRichTextChange(ByVal RichTextBoxCtrl As RichTextBox)
        Try
            Dim iOption As Int32

            ' Nothing passed for an Int32 argument becomes 0, so both wParam and lParam are 0 for
            ' this query.
            iOption = SendMessage(RichTextBoxCtrl.Handle, _
                EM_GETLANGOPTIONS, Nothing, Nothing)

            ' For example, options of 130 (128 + 2) become 2 here, while options of 2 stay 2.
            iOption = iOption And Not (IMF_DUALFONT)

            SendMessage(RichTextBoxCtrl.Handle, _
                EM_SETLANGOPTIONS, Nothing, iOption)

        Catch
        End Try
    End Sub

    Private Sub EditControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs at Load, once the control exists, because the messages are sent to EditBox's window
        ' handle.
        Call NoRichTextChange(EditBox)
        ' Without AllowDrop the box would never raise DragEnter or DragDrop, so dropped files
        ' could not be opened.
        EditBox.AllowDrop = True
    End Sub

    '----------------------------------------------
    '挿入カテゴリー
    Public Sub ShowSnippets(Optional ByVal sender As Object = Nothing, Optional ByVal e As System.EventArgs = Nothing) Handles コードの挿入SToolStripMenuItem.Click
        ' The optional parameters let code call this directly with no arguments, as well as
        ' through the menu click; the work itself is done by MainWindow.CodeAdd1.
        MainWindow.CodeAdd1.ShowSnippets()
    End Sub

    '----------------------------------------------
    '編集用関数
    Public Sub Cut()
        EditBox.Cut()
    End Sub

    Public Sub Copy()
        EditBox.Copy()
    End Sub

    Public Sub Paste()
        EditBox.Paste()
    End Sub

    Public Sub Delete()
        ' Writing an empty string over the selection removes it; with nothing selected the text
        ' stays unchanged.
        EditBox.SelectedText = ""
    End Sub

    Public Sub SelectAll()
        EditBox.SelectAll()
    End Sub
    ''' <summary>
    ''' Replaces the selection with TextBase. With PrmtrSW, every Mask match takes the old
    ''' selection, e.g. "&lt;b&gt;%TEXT&lt;/b&gt;" with "abc" selected gives
    ''' "&lt;b&gt;abc&lt;/b&gt;", and with no selection gives "&lt;b&gt;&lt;/b&gt;".
    ''' </summary>
    Public Sub Insert(ByVal TextBase As String, Optional ByVal PrmtrSW As Boolean = False, Optional ByVal Mask As String = EDIT_MASK_DEFAULT)
        ' The selection is read before anything is written, because assigning SelectedText below
        ' replaces it; Mask is applied as a regular expression pattern, not as literal text.
        Dim selection As String = EditBox.SelectedText
        Dim buff = TextBase

        If PrmtrSW Then
            ' Without PrmtrSW the template goes in as-is, including any %TEXT.
            ' "$" in the selection is doubled, so the selection goes in literally.
            buff = System.Text.RegularExpressions.Regex.Replace(TextBase, Mask, selection.Replace("$", "$$"))
        End If

        ' Replaces the selected text, or inserts at the caret when nothing is selected.
        EditBox.SelectedText = buff
    End Sub
    ''' <summary>
    ''' Calls Undo once per count; Cnt is a Byte, so it ranges from 0 to 255, and a count of 0 runs
    ''' the loop zero times and changes nothing.
    ''' </summary>
    Public Sub Undo(Optional ByVal Cnt As Byte = 1)
        For i = 1 To Cnt
            EditBox.Undo()
        Next
    End Sub

    ''' <summary>
    ''' Same loop as Undo: Cnt steps of Redo, none when Cnt is 0.
    ''' </summary>
    Public Sub Redo(Optional ByVal Cnt As Byte = 1)
        For i = 1 To Cnt
            EditBox.Redo()
        Next
    End Sub

    '----------------------------------------------
    'アクセラレータ制御部
    Private Sub ChkAccelerator(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Each shortcut is tested on its own rather than through ElseIf; the Control test only
        ' requires the Control bit, so Ctrl+Shift+D also deletes.
        If (e.Modifiers And Keys.Control) = Keys.Control And e.KeyCode = Keys.D Then
            '選択オブジェクトの削除
            Call Me.Delete()
        End If

        If (e.Modifiers And Keys.Control) = Keys.Control And e.KeyCode = Keys.N Then
            '新規ファイルの生成
            FileAccess.SetNewFile()
        End If

        ' The path the dialog returns goes straight to FileOpen, using the default filter
        ' DIALOG_FILEOPEN_FILTER_DEF.
        If (e.Modifiers And Keys.Control) = Keys.Control And e.KeyCode = Keys.O Then
            '選択したファイルを操作領域に開く
            FileAccess.FileOpen(FileAccess.FileOpenDialog(DIALOG_FILEOPEN_FILTER_DEF))
        End If

        If (e.Modifiers And Keys.Control) = Keys.Control And e.KeyCode = Keys.S Then
            '操作中のファイルを保存する
            FileAccess.SaveOn()
        End If

        If (e.Modifiers And Keys.Control) = Keys.Control And e.KeyCode = Keys.I Then
            '条件付き置換Window
            Consts.Null()
        End If

        ' KeyData carries the modifiers too, so only a plain F1 matches; Shift+F1 does not.
        If e.KeyData = Keys.F1 Then
            'ヘルプの呼び出し
            FileAccess.OpenHelp()
        End If

        If e.KeyData = Keys.F5 Then
            ' PrmtrSW is left False, so the time text goes in as-is and replaces any selected
            ' text.
            Call Insert(Consts.GetTime())
        End If

    End Sub
    '----------------------------------------------
    '各ContentType時のオプション制御

    Private Sub EditControlOnHtml(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' The tag goes in only while 書式 > [Enter]キーで改行タグを挿入 (BrTagOnEnter) is on.
        If e.KeyCode = Keys.Enter And My.Settings.BrTagOnEnter Then
            ' Shift+Enter skips the tag. The event is not marked handled, so the box still
            ' processes Enter as usual after the tag is inserted.
            If (e.Modifiers And Keys.Shift) <> Keys.Shift Then
                ' Goes through Insert with the switch on, so a Mask match in EDIT_ADDTAG_BR would
                ' take the selected text, and any selection not matched is overwritten.
                Call Insert(EDIT_ADDTAG_BR, True) '置きかえない
            End If
        End If
    End Sub

    '----------------------------------------------
    '編集TextBoxのイベント

    Private Sub EditBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EditBox.KeyDown
        ' Shortcuts are checked on every key press whatever the content type; then the toolbar's
        ' selected index picks the per-type handler.
        Call ChkAccelerator(sender, e)
        Select Case MainWindow.Toolbar_Contenttype.SelectedIndex

            Case CONTENTTYPE_HTML
                Call EditControlOnHtml(sender, e)
            ' Keys in this content type get only the shortcut handling above.
            Case CONTENTTYPE_INIF

        End Select

    End Sub

    '----------------------------------------------
    '操作系関数
    '編集機能
    Private Sub UndoOnEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles 元に戻すUToolStripMenuItem.Click
        ' Uses the default count of 1, so one menu click undoes one step.
        Call Undo()
    End Sub

    Private Sub CutOnEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles 切り取りCToolStripMenuItem.Click
        Call Cut()
    End Sub

    Private Sub CopyOnEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles コピーCToolStripMenuItem.Click
        Call Copy()
    End Sub

    Private Sub PasteOnEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles 貼り付けPToolStripMenuItem.Click
        Call Paste()
    End Sub

    Private Sub DeleteOnEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles 削除DToolStripMenuItem.Click
        Call Delete()
    End Sub

    Private Sub SelectAllOnEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles 全て選択AToolStripMenuItem.Click
        Call SelectAll()
    End Sub

    'HTML multimedia
    Private Sub HTMLテンプレートTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The page template puts the selection inside the body element.
        Insert(HTML.HTML_PageBase, True)
    End Sub
    Private Sub コメントアウトCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Insert(HTML.HTML_Commentout, True)
    End Sub
    Private Sub ページのタイトルTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Insert(HTML.HTML_TitleName, True)
    End Sub
    Private Sub 太字BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Insert(HTML.HTML_TEXT_BOLD, True)
    End Sub
    Private Sub イタリックToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Insert(HTML.HTML_TEXT_ITALIC, True)
    End Sub
    Private Sub 強調SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Insert(HTML.HTML_TEXT_STRONG, True)
    End Sub

    Private Sub 色指定CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Cancelling the InputBox returns an empty string, which leaves the color attribute empty,
        ' as in color="".
        Dim buf As String = InputBox("#RRGGBB形式の色を指定してください", "色属性の指定", "#0000FF")
        ' Filled in two stages: the color first, then Insert fills the text, so "#0000FF" with
        ' "abc" selected gives <font color="#0000FF">abc</font>.
        Dim repl As String = System.Text.RegularExpressions.Regex.Replace(HTML.HTML_TEXT_COLOR, HTML.HTML_TEXT_COLOR_MASK, buf)
        Insert(repl, True)
    End Sub
    Private Sub 左寄せLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Insert(HTML_LAYOUT_DIV_LEFT, True)
    End Sub

    Private Sub 中央寄せCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Insert(HTML_LAYOUT_DIV_CENTER, True)
    End Sub
    Private Sub 右寄せRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Insert(HTML_LAYOUT_DIV_RIGHT, True)
    End Sub
    Private Sub ハイパーリンクLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Cancelling gives an empty string, so the link becomes href="" around the selection.
        Dim buf As String = InputBox("リンク先のファイル名を指定してください" + vbCrLf + "(相対パス/絶対パス 両方可)", "リンクの挿入", "")
        ' The target is substituted before Insert runs; for example "a.html" with "top" selected
        ' gives <a href="a.html">top</a>.
        Dim repl As String = System.Text.RegularExpressions.Regex.Replace(HTML.HTML_FILE_LINK, HTML.HTML_FILE_LINK_MASK, buf)
        Insert(repl, True)
    End Sub

    'eventドラッグ
    Private Sub EditBox_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles EditBox.DragEnter
        'コントロール内にドラッグされたとき実行される
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            'ドラッグされたデータがファイルの場合、コピーとする
            e.Effect = DragDropEffects.Copy
        Else
            '何でもない場合は、何もしない
            e.Effect = DragDropEffects.None
        End If
    End Sub
    'ドラッグアンドドロップされたとき
    Private Sub EditBox_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles EditBox.DragDrop

        'ドロップされたすべてのファイル名を取得する
        Dim fileName As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        ' Every dropped path is passed as one array, so several files dropped together are opened
        ' in a single call.
        Call FileAccess.FileOpenMulti(fileName)
    End Sub

End Class
