''' <summary>
''' Splits text on the separator's first character, treating Nothing as empty, which yields one
''' empty part.
''' </summary>
Public Class StringTool
    '拆分编码
    Public Shared Function SplitString(ByVal parDataCode As String, ByVal parSplitSign As String) As String()
        If parDataCode Is Nothing Then parDataCode = ""
        SplitString = parDataCode.Split(CChar(parSplitSign))
    End Function
End Class
