' A dialog that takes an http(s) address or a local path and loads it into the editor through
' FileAccess. It closes with OK whatever the load's outcome, and any errors are reported by
' FileAccess.
Imports System.Text.RegularExpressions

Public Class InetDL

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Text that matches the address pattern is downloaded. Anything else is treated as a local
        ' file path.
        If (Regex.IsMatch(TextBox1.Text, "^s?https?://[-_.!~*'()a-zA-Z0-9;/?:@&=+$,%#]+$")) Then
            Console.WriteLine("URLが入力されています")
            InetDownloadStart(TextBox1.Text)
        Else
            Console.WriteLine("ローカルファイルパスです")
            FileAccess.FileOpen(TextBox1.Text)
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The browse button fills the box from the open dialog without loading anything.
        TextBox1.Text = FileOpenDialog()
    End Sub
End Class
