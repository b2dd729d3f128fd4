''' <summary>
''' Splits version:value text into its parts through StringTool, either as the raw array or as ByRef
''' outputs.
''' </summary>
Public Class PlanOulCodeTool
    '拆分编码
    Public Shared Sub SplitCode(ByVal parDataCode As String, ByRef parCodCodeVer As Integer, ByRef parValueCode As String)
        Dim tmpArrValue() As String
        tmpArrValue = StringTool.SplitString(parDataCode, ":")
        If UBound(tmpArrValue) > 0 Then
            ' Val reads leading digits, so "3:ABC" gives 3 and "ABC"; any text after a second
            ' colon is dropped.
            parCodCodeVer = Val(tmpArrValue(0) & "")
            parValueCode = tmpArrValue(1) & ""
        Else
            parCodCodeVer = 0
            parValueCode = tmpArrValue(0)
        End If
    End Sub

    Public Shared Function SplitCode(ByVal parDataCode As String) As String()
        SplitCode = StringTool.SplitString(parDataCode, ":")
    End Function

End Class
