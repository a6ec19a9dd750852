' Shows a tree of HTML snippets in the main window's second split panel and inserts the chosen one
' into the main editor. Nodes whose names contain "/" are categories and only open their branch;
' other nodes map by lower-cased name to a template constant. Selection changes refresh two labels
' that describe the node, while Enter, Escape, Button1 and Button2 drive insertion and hiding.
' Showing and hiding work only by toggling the panel's collapsed state, not by changing this
' control's visibility.
Imports System.Text.RegularExpressions
Public Class CodeAdd

    Public Sub ShowSnippets()
        MainWindow.SplitContainer.Panel2Collapsed = False
        Me.TreeView1.Focus()
    End Sub

    ''' <summary>
    ''' Gives focus back to the editor so that typing continues where the snippet would go.
    ''' </summary>
    Public Sub Hide()
        MainWindow.SplitContainer.Panel2Collapsed = True
        MainWindow.EditControl1.Focus()
    End Sub

    ''' <summary>
    ''' Any exception, such as having no selected node, is caught and discarded, so the call then
    ''' does nothing.
    ''' </summary>
    Private Sub InsertSelectedNode()
        Try
            ' A "/" in the name marks a category node, which is expanded instead of inserted.
            If Regex.IsMatch(Me.TreeView1.SelectedNode.Name, "/") = False Then
                With MainWindow.EditControl1
                    ' Leaf names are compared in lower case and must match the names used in
                    ' TreeView1_AfterSelect; a name with no case here inserts nothing but still
                    ' collapses the panel.
                    Select Case TreeView1.SelectedNode.Name.ToLower
                        Case "html"
                            .Insert(HTML_PageBase, True, EDIT_MASK_DEFAULT)
                        Case "title"
                            .Insert(HTML_TitleName, True, EDIT_MASK_DEFAULT)
                        Case "comments"
                            .Insert(HTML_Commentout, True, EDIT_MASK_DEFAULT)
                        Case "left"
                            .Insert(HTML_LAYOUT_DIV_LEFT, True, EDIT_MASK_DEFAULT)
                        Case "center"
                            .Insert(HTML_LAYOUT_DIV_CENTER, True, EDIT_MASK_DEFAULT)
                        Case "right"
                            .Insert(HTML_LAYOUT_DIV_RIGHT, True, EDIT_MASK_DEFAULT)
                        Case "bold"
                            .Insert(HTML_TEXT_BOLD, True, EDIT_MASK_DEFAULT)
                        Case "italic"
                            .Insert(HTML_TEXT_ITALIC, True, EDIT_MASK_DEFAULT)
                        Case "strong"
                            .Insert(HTML_TEXT_STRONG, True, EDIT_MASK_DEFAULT)
                        Case "textcolor"
                            ' The user's colour text replaces HTML_TEXT_COLOR_MASK inside the
                            ' template. For example, accepting the default gives the template with
                            ' "#0000FF" in place of the mask.
                            .Insert(HTML_TEXT_COLOR.Replace(HTML_TEXT_COLOR_MASK, InputBox("#RRGGBB形式の色を指定してください", "色属性の指定", "#0000FF")), True, EDIT_MASK_DEFAULT)
                        Case "link"
                            .Insert(HTML_FILE_LINK.Replace(HTML_FILE_LINK_MASK, InputBox("リンク先のファイル名を指定してください" & vbCrLf & "(相対パス/絶対パス 両方可)", "リンクの挿入", "")), True, EDIT_MASK_DEFAULT)
                    End Select
                End With

                ' Collapses the panel after inserting, but unlike Hide it does not move focus to
                ' the editor.
                MainWindow.SplitContainer.Panel2Collapsed = True
                Exit Sub
            End If

            Me.TreeView1.SelectedNode.Expand()
            ' Once the branch is expanded, the next visible node is normally its first child.
            ' Pressing Enter on "/layout" therefore moves the selection to its first entry, such
            ' as "left".
            Me.TreeView1.SelectedNode = Me.TreeView1.SelectedNode.NextVisibleNode
            Me.TreeView1.SelectedNode.EnsureVisible()

        Catch
        End Try
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Enter is handled only while the tree has focus. Returning True marks the key as
        ' consumed, so the form's default dialog handling does not also act on it.
        If Me.TreeView1.Focused = True AndAlso (keyData And Keys.KeyCode) = Keys.Enter Then
            If TreeView1.Focused Then
                Me.InsertSelectedNode()
            ElseIf Me.Button1.Focused Then
                Me.Button1_Click(Nothing, Nothing)
            End If
            Return True
        ElseIf (keyData And Keys.KeyCode) = Keys.Escape Then
            Me.Hide()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.InsertSelectedNode()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Category nodes get a group heading and leaf nodes get their tag text. A name not listed
        ' below leaves both labels showing the previous node's text.
        With Me.Static_TagDet
            Select Case Me.TreeView1.SelectedNode.Name.ToLower
                Case "/html"
                    Me.Label_tagName.Text = "ページ制御"
                    .Text = "HTML文章の制御を行うタグです。"
                Case "html"
                    Me.Label_tagName.Text = "<html>"
                    .Text = "HTML文章のテンプレート。"
                Case "title"
                    Me.Label_tagName.Text = "<title>"
                    .Text = "ページ タイトル部に表示される文字列です。"
                Case "comments"
                    Me.Label_tagName.Text = "<!--"
                    .Text = "表示されない注釈です。"
                Case "/layout"
                    Me.Label_tagName.Text = "レイアウト制御"
                    .Text = "配置の制御を行うタグです。"
                Case "left"
                    Me.Label_tagName.Text = "<div align=""left"">"
                    .Text = "要素を左側に詰めます。"
                Case "center"
                    Me.Label_tagName.Text = "<div align=""center"">"
                    .Text = "要素を中央に詰めます。"
                Case "right"
                    Me.Label_tagName.Text = "<div align=""right"">"
                    .Text = "要素を右側に詰めます。"
                Case "/font"
                    Me.Label_tagName.Text = "フォント制御"
                    .Text = "テキスト表示を制御するタグです。"
                Case "bold"
                    Me.Label_tagName.Text = "<B>"
                    .Text = "テキストを太字にします。"
                Case "italic"
                    Me.Label_tagName.Text = "<I>"
                    .Text = "テキストを斜体(イタリック)にします。"
                Case "strong"
                    Me.Label_tagName.Text = "<Strong>"
                    .Text = "強調表示されたテキストにします。"
                Case "textcolor"
                    Me.Label_tagName.Text = "<font color>"
                    .Text = "テキストに色を付けます。"
                Case "/file"
                    Me.Label_tagName.Text = "外部ファイル制御"
                    .Text = "リンクや画像などの外部ファイル制御を行うタグです。"
                Case "link"
                    Me.Label_tagName.Text = "<A href>"
                    .Text = "他のHTML文章へのリンクを行います。"
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Button2 only hides the panel and inserts nothing.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

End Class
