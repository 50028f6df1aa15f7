Namespace Pelravia.WebLibrary
    Public Class JavaScriptHelper
        ''' <summary>
        ''' Makes text safe inside a JavaScript string literal, single- or double-quoted: the
        ''' backslash, both quotes and line breaks are escaped.
        ''' </summary>
        Public Shared Function ReplaceEscapeChars(ByVal text As String) As String
            If text Is Nothing Then Return Nothing
            Return text.Replace("\", "\\").Replace("'", "\'").Replace("""", "\""").Replace(vbCr, "\r").Replace(vbLf, "\n")
        End Function
    End Class
End Namespace
