Namespace ErrorReporting
    ''' <summary>
    ''' Writes the bug reports that ErrorDialog asks for.
    ''' </summary>
    Public Module ErrorReport
        ''' <summary>
        ''' The report file, relative to the current folder like help.pdf.
        ''' </summary>
        Public Const BUG_REPORT_FILE As String = "bugreport.txt"

        ''' <summary>
        ''' Appends a report of the error code, the current error message, the product name and
        ''' version, and the date and time to BUG_REPORT_FILE.
        ''' </summary>
        Public Sub Error_report(ByVal Code As Integer)
            My.Computer.FileSystem.WriteAllText(BUG_REPORT_FILE,
                "Date: " & Date.Now.ToString() & vbCrLf &
                "Product: " & My.Settings._ProjectName & " " & My.Settings._ProjectVer & vbCrLf &
                "Code: " & Code & vbCrLf &
                "Message: " & Err.Description & vbCrLf & vbCrLf, True)
        End Sub
    End Module
End Namespace
