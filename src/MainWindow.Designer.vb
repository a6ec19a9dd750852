<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWindow))
        Me.MainMenu = New System.Windows.Forms.MenuStrip
        Me.Mainmenu_File = New System.Windows.Forms.ToolStripMenuItem
        Me.Filemenu_New = New System.Windows.Forms.ToolStripMenuItem
        Me.Filemenu_Open = New System.Windows.Forms.ToolStripMenuItem
        Me.Filemenu_URL = New System.Windows.Forms.ToolStripMenuItem
        Me.Filemenu_Save = New System.Windows.Forms.ToolStripMenuItem
        Me.Filemenu_Namedsave = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Exit = New System.Windows.Forms.ToolStripMenuItem
        Me.Mainmenu_Edit = New System.Windows.Forms.ToolStripMenuItem
        Me.Editmenu_Undo = New System.Windows.Forms.ToolStripMenuItem
        Me.Editmenu_Redo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.Editmenu_Cut = New System.Windows.Forms.ToolStripMenuItem
        Me.Editmenu_Copy = New System.Windows.Forms.ToolStripMenuItem
        Me.Editmenu_Paste = New System.Windows.Forms.ToolStripMenuItem
        Me.Editmenu_Delete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.Editmenu_Insert = New System.Windows.Forms.ToolStripMenuItem
        Me.Editmenu_TXTCom = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.Editmenu_SelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.Editmenu_Dateandtime = New System.Windows.Forms.ToolStripMenuItem
        Me.Mainmenu_Format = New System.Windows.Forms.ToolStripMenuItem
        Me.Formatmenu_Wordwrap = New System.Windows.Forms.ToolStripMenuItem
        Me.Formatmenu_Br = New System.Windows.Forms.ToolStripMenuItem
        Me.Mainmenu_View = New System.Windows.Forms.ToolStripMenuItem
        Me.Viewmenu_Toolbar = New System.Windows.Forms.ToolStripMenuItem
        Me.Viewmenu_Stat = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.Viewmenu_Fixtoolbars = New System.Windows.Forms.ToolStripMenuItem
        Me.Mainmenu_Tools = New System.Windows.Forms.ToolStripMenuItem
        Me.Toolmenu_Net = New System.Windows.Forms.ToolStripMenuItem
        Me.Networkmenu_UpFTP = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.Toolmenu_Option = New System.Windows.Forms.ToolStripMenuItem
        Me.DebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.エラー発生時の緊急終了を猶予するToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Mainmenu_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.Helpmenu_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.Helpmenu_About = New System.Windows.Forms.ToolStripMenuItem
        Me.Statbar = New System.Windows.Forms.StatusStrip
        Me.StatLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Toolbar_Nomal = New System.Windows.Forms.ToolStrip
        Me.Toolbar_New = New System.Windows.Forms.ToolStripButton
        Me.Toolbar_Open = New System.Windows.Forms.ToolStripButton
        Me.Toolbar_save = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.Toolbar_Cut = New System.Windows.Forms.ToolStripButton
        Me.Toolbar_Copy = New System.Windows.Forms.ToolStripButton
        Me.Toolbar_Paste = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Toolbar_undo = New System.Windows.Forms.ToolStripButton
        Me.Toolbar_redo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Toolbar_Contenttype = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Toolbar_Help = New System.Windows.Forms.ToolStripButton
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel
        Me.ToolStripPanel1 = New System.Windows.Forms.ToolStripPanel
        Me.SplitContainer = New System.Windows.Forms.SplitContainer
        Me.EditControl1 = New MarkupLanguageNotepad.EditControl
        Me.CodeAdd1 = New MarkupLanguageNotepad.CodeAdd
        Me.MainMenu.SuspendLayout()
        Me.Statbar.SuspendLayout()
        Me.Toolbar_Nomal.SuspendLayout()
        Me.SplitContainer.Panel1.SuspendLayout()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mainmenu_File, Me.Mainmenu_Edit, Me.Mainmenu_Format, Me.Mainmenu_View, Me.Mainmenu_Tools, Me.Mainmenu_Help})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MainMenu.Size = New System.Drawing.Size(542, 24)
        Me.MainMenu.TabIndex = 0
        Me.MainMenu.Text = "Menu"
        '
        'Mainmenu_File
        '
        Me.Mainmenu_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Filemenu_New, Me.Filemenu_Open, Me.Filemenu_URL, Me.Filemenu_Save, Me.Filemenu_Namedsave, Me.ToolStripMenuItem3, Me.Menu_Exit})
        Me.Mainmenu_File.Name = "Mainmenu_File"
        Me.Mainmenu_File.Size = New System.Drawing.Size(66, 20)
        Me.Mainmenu_File.Text = "ファイル(&F)"
        '
        'Filemenu_New
        '
        Me.Filemenu_New.Name = "Filemenu_New"
        Me.Filemenu_New.ShortcutKeyDisplayString = "Ctrl+N"
        Me.Filemenu_New.Size = New System.Drawing.Size(179, 22)
        Me.Filemenu_New.Text = "新規作成(&N)"
        '
        'Filemenu_Open
        '
        Me.Filemenu_Open.Name = "Filemenu_Open"
        Me.Filemenu_Open.ShortcutKeyDisplayString = "Ctrl+O"
        Me.Filemenu_Open.Size = New System.Drawing.Size(179, 22)
        Me.Filemenu_Open.Text = "開く(&O)"
        '
        'Filemenu_URL
        '
        Me.Filemenu_URL.Name = "Filemenu_URL"
        Me.Filemenu_URL.Size = New System.Drawing.Size(179, 22)
        Me.Filemenu_URL.Text = "URLから開く(&U)..."
        Me.Filemenu_URL.Visible = My.MySettings.Default.EnableInternetAccess
        '
        'Filemenu_Save
        '
        Me.Filemenu_Save.Name = "Filemenu_Save"
        Me.Filemenu_Save.ShortcutKeyDisplayString = "Ctrl+S"
        Me.Filemenu_Save.Size = New System.Drawing.Size(179, 22)
        Me.Filemenu_Save.Text = "上書き保存(&S)"
        '
        'Filemenu_Namedsave
        '
        Me.Filemenu_Namedsave.Name = "Filemenu_Namedsave"
        Me.Filemenu_Namedsave.Size = New System.Drawing.Size(179, 22)
        Me.Filemenu_Namedsave.Text = "名前をつけて保存(&A)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(176, 6)
        '
        'Menu_Exit
        '
        Me.Menu_Exit.Name = "Menu_Exit"
        Me.Menu_Exit.Size = New System.Drawing.Size(179, 22)
        Me.Menu_Exit.Text = "終了(&X)"
        '
        'Mainmenu_Edit
        '
        Me.Mainmenu_Edit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Mainmenu_Edit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Editmenu_Undo, Me.Editmenu_Redo, Me.ToolStripMenuItem1, Me.Editmenu_Cut, Me.Editmenu_Copy, Me.Editmenu_Paste, Me.Editmenu_Delete, Me.ToolStripMenuItem2, Me.Editmenu_Insert, Me.Editmenu_TXTCom, Me.ToolStripMenuItem6, Me.Editmenu_SelectAll, Me.Editmenu_Dateandtime})
        Me.Mainmenu_Edit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Mainmenu_Edit.Name = "Mainmenu_Edit"
        Me.Mainmenu_Edit.Size = New System.Drawing.Size(56, 20)
        Me.Mainmenu_Edit.Text = "編集(&E)"
        '
        'Editmenu_Undo
        '
        Me.Editmenu_Undo.Name = "Editmenu_Undo"
        Me.Editmenu_Undo.Padding = New System.Windows.Forms.Padding(0)
        Me.Editmenu_Undo.ShortcutKeyDisplayString = "Ctrl+Z"
        Me.Editmenu_Undo.Size = New System.Drawing.Size(177, 20)
        Me.Editmenu_Undo.Text = "元に戻す(&U)"
        '
        'Editmenu_Redo
        '
        Me.Editmenu_Redo.Name = "Editmenu_Redo"
        Me.Editmenu_Redo.Padding = New System.Windows.Forms.Padding(0)
        Me.Editmenu_Redo.ShortcutKeyDisplayString = "Ctrl+Y"
        Me.Editmenu_Redo.Size = New System.Drawing.Size(177, 20)
        Me.Editmenu_Redo.Text = "やり直し(&R)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(174, 6)
        '
        'Editmenu_Cut
        '
        Me.Editmenu_Cut.Name = "Editmenu_Cut"
        Me.Editmenu_Cut.Padding = New System.Windows.Forms.Padding(0)
        Me.Editmenu_Cut.ShortcutKeyDisplayString = "Ctrl+T"
        Me.Editmenu_Cut.Size = New System.Drawing.Size(177, 20)
        Me.Editmenu_Cut.Text = "切り取り(&C)"
        '
        'Editmenu_Copy
        '
        Me.Editmenu_Copy.Name = "Editmenu_Copy"
        Me.Editmenu_Copy.Padding = New System.Windows.Forms.Padding(0)
        Me.Editmenu_Copy.ShortcutKeyDisplayString = "Ctrl+C"
        Me.Editmenu_Copy.Size = New System.Drawing.Size(177, 20)
        Me.Editmenu_Copy.Text = "コピー(&C)"
        '
        'Editmenu_Paste
        '
        Me.Editmenu_Paste.Name = "Editmenu_Paste"
        Me.Editmenu_Paste.Padding = New System.Windows.Forms.Padding(0)
        Me.Editmenu_Paste.ShortcutKeyDisplayString = "Ctrl+P"
        Me.Editmenu_Paste.Size = New System.Drawing.Size(177, 20)
        Me.Editmenu_Paste.Text = "貼り付け(&P)"
        '
        'Editmenu_Delete
        '
        Me.Editmenu_Delete.Name = "Editmenu_Delete"
        Me.Editmenu_Delete.Padding = New System.Windows.Forms.Padding(0)
        Me.Editmenu_Delete.ShortcutKeyDisplayString = "Ctrl+D"
        Me.Editmenu_Delete.Size = New System.Drawing.Size(177, 20)
        Me.Editmenu_Delete.Text = "削除(&D)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(174, 6)
        '
        'Editmenu_Insert
        '
        Me.Editmenu_Insert.Name = "Editmenu_Insert"
        Me.Editmenu_Insert.Size = New System.Drawing.Size(177, 22)
        Me.Editmenu_Insert.Text = "コードの挿入(&I)"
        '
        'Editmenu_TXTCom
        '
        Me.Editmenu_TXTCom.Name = "Editmenu_TXTCom"
        Me.Editmenu_TXTCom.Size = New System.Drawing.Size(177, 22)
        Me.Editmenu_TXTCom.Text = "テキスト変換(&H)"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(174, 6)
        '
        'Editmenu_SelectAll
        '
        Me.Editmenu_SelectAll.Name = "Editmenu_SelectAll"
        Me.Editmenu_SelectAll.ShortcutKeyDisplayString = "Ctrl+A"
        Me.Editmenu_SelectAll.Size = New System.Drawing.Size(177, 22)
        Me.Editmenu_SelectAll.Text = "すべて選択(&A)"
        '
        'Editmenu_Dateandtime
        '
        Me.Editmenu_Dateandtime.Name = "Editmenu_Dateandtime"
        Me.Editmenu_Dateandtime.ShortcutKeyDisplayString = "F5"
        Me.Editmenu_Dateandtime.Size = New System.Drawing.Size(177, 22)
        Me.Editmenu_Dateandtime.Text = "日付と時刻(&D)"
        '
        'Mainmenu_Format
        '
        Me.Mainmenu_Format.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Formatmenu_Wordwrap, Me.Formatmenu_Br})
        Me.Mainmenu_Format.Name = "Mainmenu_Format"
        Me.Mainmenu_Format.Size = New System.Drawing.Size(57, 20)
        Me.Mainmenu_Format.Text = "書式(&O)"
        '
        'Formatmenu_Wordwrap
        '
        Me.Formatmenu_Wordwrap.Checked = My.MySettings.Default.EditControlWordWrap
        Me.Formatmenu_Wordwrap.CheckOnClick = True
        Me.Formatmenu_Wordwrap.Name = "Formatmenu_Wordwrap"
        Me.Formatmenu_Wordwrap.Size = New System.Drawing.Size(225, 22)
        Me.Formatmenu_Wordwrap.Text = "右端で折り返す(&W)"
        '
        'Formatmenu_Br
        '
        Me.Formatmenu_Br.Checked = My.MySettings.Default.BrTagOnEnter
        Me.Formatmenu_Br.CheckOnClick = True
        Me.Formatmenu_Br.Name = "Formatmenu_Br"
        Me.Formatmenu_Br.Size = New System.Drawing.Size(225, 22)
        Me.Formatmenu_Br.Text = "[Enter]キーで改行タグを挿入(&B)"
        '
        'Mainmenu_View
        '
        Me.Mainmenu_View.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Viewmenu_Toolbar, Me.Viewmenu_Stat, Me.ToolStripMenuItem4, Me.Viewmenu_Fixtoolbars})
        Me.Mainmenu_View.Name = "Mainmenu_View"
        Me.Mainmenu_View.Size = New System.Drawing.Size(57, 20)
        Me.Mainmenu_View.Text = "表示(&V)"
        '
        'Viewmenu_Toolbar
        '
        Me.Viewmenu_Toolbar.Checked = My.MySettings.Default.ToolbarNomalVisible
        Me.Viewmenu_Toolbar.CheckOnClick = True
        Me.Viewmenu_Toolbar.Name = "Viewmenu_Toolbar"
        Me.Viewmenu_Toolbar.Size = New System.Drawing.Size(186, 22)
        Me.Viewmenu_Toolbar.Text = "ツールバー(&T)"
        '
        'Viewmenu_Stat
        '
        Me.Viewmenu_Stat.Checked = My.MySettings.Default.StatbarVisible
        Me.Viewmenu_Stat.CheckOnClick = True
        Me.Viewmenu_Stat.Name = "Viewmenu_Stat"
        Me.Viewmenu_Stat.Size = New System.Drawing.Size(186, 22)
        Me.Viewmenu_Stat.Text = "ステータスバー(&S)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(183, 6)
        '
        'Viewmenu_Fixtoolbars
        '
        Me.Viewmenu_Fixtoolbars.Checked = My.MySettings.Default.FixToolbar
        Me.Viewmenu_Fixtoolbars.CheckOnClick = True
        Me.Viewmenu_Fixtoolbars.Name = "Viewmenu_Fixtoolbars"
        Me.Viewmenu_Fixtoolbars.Size = New System.Drawing.Size(186, 22)
        Me.Viewmenu_Fixtoolbars.Text = "ツールバーを固定する(&F)"
        '
        'Mainmenu_Tools
        '
        Me.Mainmenu_Tools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolmenu_Net, Me.ToolStripMenuItem5, Me.Toolmenu_Option, Me.DebugToolStripMenuItem, Me.エラー発生時の緊急終了を猶予するToolStripMenuItem})
        Me.Mainmenu_Tools.Name = "Mainmenu_Tools"
        Me.Mainmenu_Tools.Size = New System.Drawing.Size(61, 20)
        Me.Mainmenu_Tools.Text = "ツール(&T)"
        '
        'Toolmenu_Net
        '
        Me.Toolmenu_Net.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Networkmenu_UpFTP})
        Me.Toolmenu_Net.Name = "Toolmenu_Net"
        Me.Toolmenu_Net.Size = New System.Drawing.Size(275, 22)
        Me.Toolmenu_Net.Text = "ネットワーク(&N)"
        Me.Toolmenu_Net.Visible = My.MySettings.Default.EnableInternetAccess
        '
        'Networkmenu_UpFTP
        '
        Me.Networkmenu_UpFTP.Name = "Networkmenu_UpFTP"
        Me.Networkmenu_UpFTP.Size = New System.Drawing.Size(160, 22)
        Me.Networkmenu_UpFTP.Text = "FTPアップロード(&U)"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(272, 6)
        '
        'Toolmenu_Option
        '
        Me.Toolmenu_Option.Name = "Toolmenu_Option"
        Me.Toolmenu_Option.Size = New System.Drawing.Size(275, 22)
        Me.Toolmenu_Option.Text = "オプション(&O)"
        '
        'DebugToolStripMenuItem
        '
        Me.DebugToolStripMenuItem.Name = "DebugToolStripMenuItem"
        Me.DebugToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.DebugToolStripMenuItem.Text = "Debug"
        Me.DebugToolStripMenuItem.Visible = My.MySettings.Default.__Debugging
        '
        'エラー発生時の緊急終了を猶予するToolStripMenuItem
        '
        Me.エラー発生時の緊急終了を猶予するToolStripMenuItem.Checked = My.MySettings.Default.OnErrorWaitExiting
        Me.エラー発生時の緊急終了を猶予するToolStripMenuItem.Name = "エラー発生時の緊急終了を猶予するToolStripMenuItem"
        Me.エラー発生時の緊急終了を猶予するToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.エラー発生時の緊急終了を猶予するToolStripMenuItem.Text = "エラー発生時の緊急終了を猶予する(Beta)"
        '
        'Mainmenu_Help
        '
        Me.Mainmenu_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Helpmenu_Help, Me.Helpmenu_About})
        Me.Mainmenu_Help.Name = "Mainmenu_Help"
        Me.Mainmenu_Help.Size = New System.Drawing.Size(62, 20)
        Me.Mainmenu_Help.Text = "ヘルプ(&H)"
        '
        'Helpmenu_Help
        '
        Me.Helpmenu_Help.Name = "Helpmenu_Help"
        Me.Helpmenu_Help.ShortcutKeyDisplayString = "F1"
        Me.Helpmenu_Help.Size = New System.Drawing.Size(155, 22)
        Me.Helpmenu_Help.Text = "ヘルプ(&H)"
        '
        'Helpmenu_About
        '
        Me.Helpmenu_About.Name = "Helpmenu_About"
        Me.Helpmenu_About.Size = New System.Drawing.Size(155, 22)
        Me.Helpmenu_About.Text = "バージョン情報(&A)"
        '
        'Statbar
        '
        Me.Statbar.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "StatbarVisible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Statbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatLabel1, Me.StatLabel2, Me.ToolStripStatusLabel1})
        Me.Statbar.Location = New System.Drawing.Point(0, 303)
        Me.Statbar.Name = "Statbar"
        Me.Statbar.Size = New System.Drawing.Size(542, 22)
        Me.Statbar.TabIndex = 4
        Me.Statbar.Text = "StatusStrip1"
        Me.Statbar.Visible = My.MySettings.Default.StatbarVisible
        '
        'StatLabel1
        '
        Me.StatLabel1.BackColor = System.Drawing.Color.Transparent
        Me.StatLabel1.Name = "StatLabel1"
        Me.StatLabel1.Size = New System.Drawing.Size(461, 17)
        Me.StatLabel1.Spring = True
        Me.StatLabel1.Text = "コマンド"
        Me.StatLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatLabel2
        '
        Me.StatLabel2.BackColor = System.Drawing.Color.Transparent
        Me.StatLabel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.StatLabel2.BorderStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.StatLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.StatLabel2.Name = "StatLabel2"
        Me.StatLabel2.Size = New System.Drawing.Size(39, 17)
        Me.StatLabel2.Text = My.MySettings.Default._ProjectVer
        Me.StatLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(27, 17)
        Me.ToolStripStatusLabel1.Text = " ver."
        '
        'Toolbar_Nomal
        '
        Me.Toolbar_Nomal.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "ToolbarNomalVisible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Toolbar_Nomal.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Toolbar_Nomal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolbar_New, Me.Toolbar_Open, Me.Toolbar_save, Me.toolStripSeparator, Me.Toolbar_Cut, Me.Toolbar_Copy, Me.Toolbar_Paste, Me.toolStripSeparator1, Me.Toolbar_undo, Me.Toolbar_redo, Me.ToolStripSeparator2, Me.Toolbar_Contenttype, Me.ToolStripSeparator3, Me.Toolbar_Help})
        Me.Toolbar_Nomal.Location = New System.Drawing.Point(0, 24)
        Me.Toolbar_Nomal.Name = "Toolbar_Nomal"
        Me.Toolbar_Nomal.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Toolbar_Nomal.Size = New System.Drawing.Size(542, 25)
        Me.Toolbar_Nomal.TabIndex = 1
        Me.Toolbar_Nomal.Visible = My.MySettings.Default.ToolbarNomalVisible
        '
        'Toolbar_New
        '
        Me.Toolbar_New.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_New.Image = CType(resources.GetObject("Toolbar_New.Image"), System.Drawing.Image)
        Me.Toolbar_New.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_New.Name = "Toolbar_New"
        Me.Toolbar_New.Size = New System.Drawing.Size(23, 22)
        Me.Toolbar_New.Text = "新規作成(&N)"
        '
        'Toolbar_Open
        '
        Me.Toolbar_Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_Open.Image = CType(resources.GetObject("Toolbar_Open.Image"), System.Drawing.Image)
        Me.Toolbar_Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_Open.Name = "Toolbar_Open"
        Me.Toolbar_Open.Size = New System.Drawing.Size(23, 22)
        Me.Toolbar_Open.Text = "開く(&O)"
        '
        'Toolbar_save
        '
        Me.Toolbar_save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_save.Image = CType(resources.GetObject("Toolbar_save.Image"), System.Drawing.Image)
        Me.Toolbar_save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_save.Name = "Toolbar_save"
        Me.Toolbar_save.Size = New System.Drawing.Size(23, 22)
        Me.Toolbar_save.Text = "上書き保存(&S)"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'Toolbar_Cut
        '
        Me.Toolbar_Cut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_Cut.Image = CType(resources.GetObject("Toolbar_Cut.Image"), System.Drawing.Image)
        Me.Toolbar_Cut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_Cut.Name = "Toolbar_Cut"
        Me.Toolbar_Cut.Size = New System.Drawing.Size(23, 22)
        Me.Toolbar_Cut.Text = "切り取り(&U)"
        '
        'Toolbar_Copy
        '
        Me.Toolbar_Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_Copy.Image = CType(resources.GetObject("Toolbar_Copy.Image"), System.Drawing.Image)
        Me.Toolbar_Copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_Copy.Name = "Toolbar_Copy"
        Me.Toolbar_Copy.Size = New System.Drawing.Size(23, 22)
        Me.Toolbar_Copy.Text = "コピー(&C)"
        '
        'Toolbar_Paste
        '
        Me.Toolbar_Paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_Paste.Image = CType(resources.GetObject("Toolbar_Paste.Image"), System.Drawing.Image)
        Me.Toolbar_Paste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_Paste.Name = "Toolbar_Paste"
        Me.Toolbar_Paste.Size = New System.Drawing.Size(23, 22)
        Me.Toolbar_Paste.Text = "貼り付け(&P)"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'Toolbar_undo
        '
        Me.Toolbar_undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_undo.Image = My.Resources.Resources.UndoToolStripMenuItem
        Me.Toolbar_undo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_undo.Name = "Toolbar_undo"
        Me.Toolbar_undo.Size = New System.Drawing.Size(23, 22)
        Me.Toolbar_undo.Text = "元に戻す"
        '
        'Toolbar_redo
        '
        Me.Toolbar_redo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_redo.Image = My.Resources.Resources.RedoToolStripMenuItem
        Me.Toolbar_redo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_redo.Name = "Toolbar_redo"
        Me.Toolbar_redo.Size = New System.Drawing.Size(23, 22)
        Me.Toolbar_redo.Text = "やり直し"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Toolbar_Contenttype
        '
        Me.Toolbar_Contenttype.Items.AddRange(New Object() {"Text File", "HTML File", "INI File"})
        Me.Toolbar_Contenttype.Name = "Toolbar_Contenttype"
        Me.Toolbar_Contenttype.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'Toolbar_Help
        '
        Me.Toolbar_Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_Help.Image = My.Resources.Resources.IndexToolStripMenuItem
        Me.Toolbar_Help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_Help.Name = "Toolbar_Help"
        Me.Toolbar_Help.Size = New System.Drawing.Size(23, 22)
        Me.Toolbar_Help.Text = "ヘルプ(&L)"
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.BackColor = System.Drawing.SystemColors.Control
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.BackColor = System.Drawing.SystemColors.Control
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.BackColor = System.Drawing.SystemColors.Control
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.AutoScroll = True
        Me.ContentPanel.Size = New System.Drawing.Size(233, 180)
        '
        'ToolStripPanel1
        '
        Me.ToolStripPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStripPanel1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripPanel1.Name = "ToolStripPanel1"
        Me.ToolStripPanel1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.ToolStripPanel1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripPanel1.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripPanel1.Size = New System.Drawing.Size(542, 0)
        '
        'SplitContainer
        '
        Me.SplitContainer.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer.Location = New System.Drawing.Point(0, 49)
        Me.SplitContainer.Name = "SplitContainer"
        '
        'SplitContainer.Panel1
        '
        Me.SplitContainer.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.SplitContainer.Panel1.Controls.Add(Me.EditControl1)
        Me.SplitContainer.Panel1MinSize = 0
        '
        'SplitContainer.Panel2
        '
        Me.SplitContainer.Panel2.Controls.Add(Me.CodeAdd1)
        Me.SplitContainer.Panel2MinSize = 0
        Me.SplitContainer.Size = New System.Drawing.Size(542, 254)
        Me.SplitContainer.SplitterDistance = 396
        Me.SplitContainer.TabIndex = 8
        '
        'EditControl1
        '
        Me.EditControl1.AllowDrop = True
        Me.EditControl1.BackColor = System.Drawing.SystemColors.Control
        Me.EditControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EditControl1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditControl1.Location = New System.Drawing.Point(0, 0)
        Me.EditControl1.Name = "EditControl1"
        Me.EditControl1.Size = New System.Drawing.Size(396, 254)
        Me.EditControl1.TabIndex = 6
        '
        'CodeAdd1
        '
        Me.CodeAdd1.BackColor = System.Drawing.SystemColors.Window
        Me.CodeAdd1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CodeAdd1.Location = New System.Drawing.Point(0, 0)
        Me.CodeAdd1.Name = "CodeAdd1"
        Me.CodeAdd1.Size = New System.Drawing.Size(142, 254)
        Me.CodeAdd1.TabIndex = 0
        '
        'MainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(542, 325)
        Me.Controls.Add(Me.SplitContainer)
        Me.Controls.Add(Me.Toolbar_Nomal)
        Me.Controls.Add(Me.Statbar)
        Me.Controls.Add(Me.MainMenu)
        Me.Controls.Add(Me.ToolStripPanel1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("StartPosition", My.MySettings.Default, "WindowLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenu
        Me.Name = "MainWindow"
        Me.StartPosition = My.MySettings.Default.WindowLocation
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.Statbar.ResumeLayout(False)
        Me.Statbar.PerformLayout()
        Me.Toolbar_Nomal.ResumeLayout(False)
        Me.Toolbar_Nomal.PerformLayout()
        Me.SplitContainer.Panel1.ResumeLayout(False)
        Me.SplitContainer.Panel2.ResumeLayout(False)
        Me.SplitContainer.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents Statbar As System.Windows.Forms.StatusStrip
    Friend WithEvents Mainmenu_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_Nomal As System.Windows.Forms.ToolStrip
    Friend WithEvents Toolbar_New As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolbar_Open As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolbar_save As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Toolbar_Cut As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolbar_Copy As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolbar_Paste As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Toolbar_Help As System.Windows.Forms.ToolStripButton
    Friend WithEvents Mainmenu_Edit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mainmenu_View As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mainmenu_Tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mainmenu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Editmenu_Undo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Editmenu_Redo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Editmenu_Cut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Editmenu_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Editmenu_Paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Editmenu_Delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Filemenu_New As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Filemenu_Open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Filemenu_Save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Filemenu_Namedsave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Editmenu_SelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Editmenu_Dateandtime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Viewmenu_Toolbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Viewmenu_Stat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolmenu_Option As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Filemenu_URL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Toolmenu_Net As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Networkmenu_UpFTP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Helpmenu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Helpmenu_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Viewmenu_Fixtoolbars As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Toolbar_undo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolbar_redo As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Mainmenu_Format As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Formatmenu_Wordwrap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Formatmenu_Br As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DebugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Toolbar_Contenttype As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents ToolStripPanel1 As System.Windows.Forms.ToolStripPanel
    Friend WithEvents EditControl1 As MarkupLanguageNotepad.EditControl
    Friend WithEvents エラー発生時の緊急終了を猶予するToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Editmenu_Insert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Editmenu_TXTCom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents CodeAdd1 As MarkupLanguageNotepad.CodeAdd
End Class
