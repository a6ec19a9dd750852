Imports System.Text
Imports System.Text.RegularExpressions

Public Class InetUp

    Private Sub InetUp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The host goes in after ftp://; the active file's name is already there.
        TextBox_URL.Text = "ftp:///" & IO.Path.GetFileName(ActiveFile)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' While the option "FTP 編集を有効にする" is off nothing is uploaded.
        If Not My.Settings.EnableFTPEdit Then
            MessageBox.Show("FTP 編集が無効です。オプションで有効にしてください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Try
            Using client As New System.Net.WebClient()
                client.Credentials = New System.Net.NetworkCredential(TextBox_User.Text, TextBox_Password.Text)
                ' The text goes up as FileSave writes a file: CRLF line ends in Encoding.Default.
                client.UploadData(TextBox_URL.Text, Encoding.Default.GetBytes(Regex.Replace(AccessControl.EditingText(), "\r?\n", vbCrLf)))
            End Using
            SetStatbar("アップロードしました: " & TextBox_URL.Text, Nothing)
        Catch ex As Exception
            ErrorDialog(_ERROR.ON_INTERNET)
        End Try

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
