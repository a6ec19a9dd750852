<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditControl
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditControl))
        Me.EditBox = New System.Windows.Forms.RichTextBox()
        Me.EditorContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.元に戻すUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.切り取りCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.コピーCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.貼り付けPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.削除DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.コードの挿入SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.全て選択AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditorContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'EditBox
        '
        Me.EditBox.AcceptsTab = True
        Me.EditBox.AutoWordSelection = True
        Me.EditBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EditBox.ContextMenuStrip = Me.EditorContextMenu
        Me.EditBox.DataBindings.Add(New System.Windows.Forms.Binding("WordWrap", Global.MarkupLanguageNotepad.My.MySettings.Default, "EditControlWordWrap", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EditBox.DetectUrls = False
        resources.ApplyResources(Me.EditBox, "EditBox")
        Me.EditBox.EnableAutoDragDrop = True
        Me.EditBox.Name = "EditBox"
        Me.EditBox.WordWrap = Global.MarkupLanguageNotepad.My.MySettings.Default.EditControlWordWrap
        '
        'EditorContextMenu
        '
        Me.EditorContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元に戻すUToolStripMenuItem, Me.ToolStripMenuItem1, Me.切り取りCToolStripMenuItem, Me.コピーCToolStripMenuItem, Me.貼り付けPToolStripMenuItem, Me.削除DToolStripMenuItem, Me.ToolStripSeparator1, Me.コードの挿入SToolStripMenuItem, Me.ToolStripMenuItem2, Me.全て選択AToolStripMenuItem})
        Me.EditorContextMenu.Name = "ContextMenu"
        Me.EditorContextMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.EditorContextMenu.ShowImageMargin = False
        resources.ApplyResources(Me.EditorContextMenu, "EditorContextMenu")
        '
        '元に戻すUToolStripMenuItem
        '
        Me.元に戻すUToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.[Text]
        Me.元に戻すUToolStripMenuItem.Name = "元に戻すUToolStripMenuItem"
        Me.元に戻すUToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        resources.ApplyResources(Me.元に戻すUToolStripMenuItem, "元に戻すUToolStripMenuItem")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        '切り取りCToolStripMenuItem
        '
        Me.切り取りCToolStripMenuItem.Name = "切り取りCToolStripMenuItem"
        Me.切り取りCToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        resources.ApplyResources(Me.切り取りCToolStripMenuItem, "切り取りCToolStripMenuItem")
        '
        'コピーCToolStripMenuItem
        '
        Me.コピーCToolStripMenuItem.Name = "コピーCToolStripMenuItem"
        Me.コピーCToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        resources.ApplyResources(Me.コピーCToolStripMenuItem, "コピーCToolStripMenuItem")
        '
        '貼り付けPToolStripMenuItem
        '
        Me.貼り付けPToolStripMenuItem.Name = "貼り付けPToolStripMenuItem"
        Me.貼り付けPToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        resources.ApplyResources(Me.貼り付けPToolStripMenuItem, "貼り付けPToolStripMenuItem")
        '
        '削除DToolStripMenuItem
        '
        Me.削除DToolStripMenuItem.Name = "削除DToolStripMenuItem"
        Me.削除DToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        resources.ApplyResources(Me.削除DToolStripMenuItem, "削除DToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'コードの挿入SToolStripMenuItem
        '
        Me.コードの挿入SToolStripMenuItem.Name = "コードの挿入SToolStripMenuItem"
        Me.コードの挿入SToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        resources.ApplyResources(Me.コードの挿入SToolStripMenuItem, "コードの挿入SToolStripMenuItem")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        '全て選択AToolStripMenuItem
        '
        Me.全て選択AToolStripMenuItem.Name = "全て選択AToolStripMenuItem"
        Me.全て選択AToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        resources.ApplyResources(Me.全て選択AToolStripMenuItem, "全て選択AToolStripMenuItem")
        '
        'EditControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.EditBox)
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "EditControl"
        Me.EditorContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents EditBox As System.Windows.Forms.RichTextBox
    Friend WithEvents EditorContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 元に戻すUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切り取りCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コピーCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 貼り付けPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 削除DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 全て選択AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents コードの挿入SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
