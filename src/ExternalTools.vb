''' <summary>
''' Runs an external helper on the main window's edit box text, picked by name. The XML viewer gets
''' the text as one command-line argument quoted by QuoteArgument. Other names must be in ToolNames,
''' which startup fills from the Tools folder, and those tools receive the text on standard input.
''' </summary>
Module ExternalTools
    Public ToolNames As New List(Of String)
    Sub RunFromClipboard(c As String)
        Select Case c
            'XML Viewer
            Case "View_XML.exe"
                Dim viewer As New Process
                With viewer.StartInfo
                    .FileName = AppDomain.CurrentDomain.BaseDirectory & "/Tools/" & c
                    .Arguments = QuoteArgument(MainWindow.EditControl1.EditBox.Text)
                    .WindowStyle = ProcessWindowStyle.Hidden
                End With
                viewer.Start()
            Case Else
                ' Only tool names registered in ToolNames are launched; any other name just shows a
                ' message.
                If ToolNames.Contains(c) Then
                    Dim tool As New Process
                    With tool.StartInfo
                        .FileName = AppDomain.CurrentDomain.BaseDirectory & "\Tools\" & c
                        .CreateNoWindow = True
                        .WindowStyle = ProcessWindowStyle.Hidden
                        ' Shell execution must be off for standard input to be redirected.
                        .UseShellExecute = False
                        .RedirectStandardInput = True

                    End With
                    tool.Start()
                    tool.StandardInput.Write(MainWindow.EditControl1.EditBox.Text)
                    tool.StandardInput.Flush()
                    ' Closing the stream gives the tool end of input so it can finish reading.
                    tool.StandardInput.Close()

                Else
                    MsgBox("External Command not specified")
                End If
        End Select
    End Sub

    Private Function QuoteArgument(s As String) As String
        Dim sb As New System.Text.StringBuilder("""")
        Dim backslashes As Integer = 0
        For Each ch As Char In s
            If ch = "\"c Then
                backslashes += 1
            ElseIf ch = """"c Then
                ' Backslashes before a quote are doubled, and one more escapes the quote: a\"b
                ' becomes a\\\"b inside the quotes.
                sb.Append("\"c, backslashes * 2 + 1)
                sb.Append(""""c)
                backslashes = 0
            Else
                sb.Append("\"c, backslashes)
                sb.Append(ch)
                backslashes = 0
            End If
        Next
        ' Trailing backslashes are doubled so they don't escape the closing quote: C:\dir\ becomes
        ' "C:\dir\\".
        sb.Append("\"c, backslashes * 2)
        sb.Append(""""c)
        Return sb.ToString()
    End Function
End Module
