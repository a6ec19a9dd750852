' Stand-in for View_XML.exe, the outside XML viewer that テキスト変換 runs from the Tools folder.
' A window shows the XML text it got as its argument, indented, or the parse error where the text
' is not well-formed XML.
Module Program
    <STAThread>
    Sub Main(ByVal args() As String)
        Dim shown As String
        Try
            shown = Xml.Linq.XDocument.Parse(If(args.Length > 0, args(0), "")).ToString()
        Catch ex As Xml.XmlException
            shown = ex.Message
        End Try

        Dim window As New Form With {.Text = "View_XML", .Width = 500, .Height = 400}
        window.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
                                              .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Text = shown})
        Application.Run(window)
    End Sub
End Module
