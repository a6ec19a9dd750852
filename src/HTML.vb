''' <summary>
''' Holds the HTML snippet templates that EditControl passes to Insert with its switch on, each
''' marking the selection's place with %TEXT. The color and link templates carry a second marker,
''' named by HTML_TEXT_COLOR_MASK or HTML_FILE_LINK_MASK, which the menu handlers fill from an
''' InputBox before Insert runs.
''' </summary>
Module HTML
    Public Const HTML_PageBase = "<html>" & vbCrLf &
            vbTab & "<head>" & vbCrLf &
            vbTab & vbCrLf &
            vbTab & vbCrLf &
            vbTab & vbCrLf &
            vbTab & "</head>" & vbCrLf &
            vbTab & "<body>" & vbCrLf &
            vbTab & vbTab & "%TEXT" & vbCrLf &
            vbTab & vbTab & vbCrLf &
            vbTab & vbTab & vbCrLf &
            vbTab & vbTab & vbCrLf &
            vbTab & "</body>" & vbCrLf &
            "</html>"
    Public Const HTML_Commentout = "<!-- %TEXT //-->"
    Public Const HTML_TitleName = "<title>%TEXT</title>"
    Public Const HTML_TEXT_BOLD = "<b>%TEXT</b>"
    Public Const HTML_TEXT_ITALIC = "<i>%TEXT</i>"
    Public Const HTML_TEXT_STRONG = "<strong>%TEXT</strong>"
    Public Const HTML_TEXT_COLOR = "<font color=""%COLOR"">%TEXT</font>"
    ''' <summary>
    ''' Used as a regular expression pattern, but "%" and letters have no special meaning there, so
    ''' it matches the literal %COLOR.
    ''' </summary>
    Public Const HTML_TEXT_COLOR_MASK = "%COLOR"
    Public Const HTML_LAYOUT_DIV_LEFT = "<div align =""left"">%TEXT</div>"
    Public Const HTML_LAYOUT_DIV_CENTER = "<div align =""center"">%TEXT</div>"
    Public Const HTML_LAYOUT_DIV_RIGHT = "<div align =""right"">%TEXT</div>"
    Public Const HTML_FILE_LINK = "<a href=""%URL"">%TEXT</a>"
    Public Const HTML_FILE_LINK_MASK = "%URL"
End Module
