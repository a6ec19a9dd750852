''' <summary>
''' Holds shared constants and helpers. EDIT_MASK_DEFAULT is the placeholder every snippet template
''' in CodeAdd carries.
''' </summary>
Module Consts
    ''' <summary>
    ''' 編集マスク用- デフォルト値
    ''' </summary>
    ''' <remarks>
    ''' 編集情報の標準テキストマスク
    ''' </remarks>
    Public Const EDIT_MASK_DEFAULT As String = "%TEXT"

    ''' <summary>
    ''' 改行挿入用文字列
    ''' </summary>
    ''' <remarks>
    ''' <Br>挿入時の使用文字列
    ''' </remarks>
    Public Const EDIT_ADDTAG_BR As String = "<br>%TEXT"

    ''' <summary>
    ''' Entries come in description and pattern pairs. The 1-based filter index picks a pair, so
    ''' index 2 is HTML.
    ''' </summary>
    Public Const DIALOG_FILEOPEN_FILTER_DEF As String = "テキストファイル(*.txt)|*.txt|HTMLファイル(*.html;*.htm)|*.html;*.htm|構成ファイル(*.ini)|*.ini|すべてのファイル(*.*)|*.*"
    ''' <summary>
    ''' メインウィンドウのタイトル
    ''' </summary>
    ''' <remarks>
    ''' %1は、ファイルが設定されていない場合のタイトル。
    ''' %2は、ファイルが設定されている場合のタイトル。
    ''' </remarks>
    Public Const MAINWINDOW_TITLE_TEXT As String = "%1 - %2"

    ''' <summary>
    ''' CONTENTTYPE - テキスト
    ''' </summary>
    Public Const CONTENTTYPE_TEXT As Byte = 0

    ''' <summary>
    ''' CONTENTTYPE - HTML
    ''' </summary>
    Public Const CONTENTTYPE_HTML As Byte = 1

    ''' <summary>
    ''' CONTENTTYPE - INIファイル
    ''' </summary>
    Public Const CONTENTTYPE_INIF As Byte = 2

    ''' <summary>
    ''' 現在時刻をフォーマット後取得します。
    ''' </summary>
    ''' <returns>時刻文字列</returns>
    Public Function GetTime() As String
        Dim wtmp As String
        ' Time comes before the date, each in the current culture's short format.
        wtmp = Date.Now.ToShortTimeString & " " & Date.Today.ToShortDateString
        Console.WriteLine(wtmp)
        Return wtmp
    End Function


    Public Sub Null()
    End Sub

    ''' <summary>
    ''' ステータスバーを更新します。
    ''' 引数の指定がない場合、デフォルトのステータスバーを表示します。
    ''' </summary>
    ''' <param name="TextLeft">左部に表示する文字列</param>
    ''' <param name="TextRight">右部に表示する文字列</param>
    Public Sub SetStatbar(Optional ByVal TextLeft As String = Nothing, Optional ByVal TextRight As String = Nothing)
        ' Omitted arguments are passed on unchanged as Nothing.
        MainWindow.SetStatbarText(TextLeft, TextRight)
    End Sub
End Module
