Public Class StringTool
    '拆分编码
    Public Shared Function SplitString(ByVal parDataCode As String, ByVal parSplitSign As String) As String()
        Dim tmpSplitString(0) As Char
        ' Nothing becomes an empty string, so callers always get at least one element.
        If parDataCode Is Nothing Then parDataCode = ""
        tmpSplitString(0) = CChar(parSplitSign)
        SplitString = CType(parDataCode.ToString(), String).Split(tmpSplitString)
    End Function
End Class
