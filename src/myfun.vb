''' <summary>
''' Holds program-wide state: the message-box title, the current language code with its known codes,
''' and a mapping from language code to suffix.
''' </summary>
Module myfun
    Public strMyName As String = String.Empty
    Public Sub Errors(strMessage As String)
        MsgBox(strMessage, MsgBoxStyle.Information, strMyName)
    End Sub

    Public ArLang() As String
    Public CurLang As String = String.Empty
    Public Const LangRU As String = "ru"
    Public Const LangFR As String = "fr"
    Public Const LangEN As String = "en"
    Public Const LangUA As String = "uk"
    Public Function LangSuffix(strLang As String) As String
        ' Only "uk" becomes "ua"; every other code, including an empty one, is returned unchanged,
        ' so "ru" yields "ru".
        Return If(strLang = LangUA, "ua", strLang)
    End Function
End Module
