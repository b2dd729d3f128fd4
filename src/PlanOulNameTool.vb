''' <summary>
''' Splits "code name" text at spaces, returning either the raw parts or ByRef code and name.
''' </summary>
Public Class PlanOulNameTool
    '拆分编码
    Public Shared Sub SplitCode(ByVal parDataText As String, ByRef parDataCode As String, ByRef parDataName As String)
        Dim tmpArrValue() As String
        tmpArrValue = StringTool.SplitString(parDataText, " ")
        If UBound(tmpArrValue) > 0 Then
            parDataCode = tmpArrValue(0) & ""
            parDataName = tmpArrValue(1) & ""
        Else
            ' Text without a space, such as "Steel", gives an empty code and the whole text as the
            ' name.
            parDataCode = ""
            parDataName = tmpArrValue(0)
        End If
    End Sub

    Public Shared Function SplitCode(ByVal parDataText As String) As String()
        SplitCode = StringTool.SplitString(parDataText, " ")
    End Function

End Class
