''' <summary>
''' Tests pin the splitting rules of three tools with xUnit facts. StringTool.SplitString cuts at
''' every separator, keeps empty pieces, and gives one empty part for Nothing. PlanOulCodeTool reads
''' colon-separated text as version then value, so "7:PX-12:x" gives 7 and "PX-12". A non-numeric
''' version like "v9" yields 0, and text without a colon yields 0, overwriting a preset -1, plus the
''' whole text. PlanOulNameTool splits at spaces into code and name; with no space the code is empty
''' and the name is the whole text.
''' </summary>
Public Class SplitToolsTests

    <Fact>
    Public Sub StringToolSplitsAtEverySignAndKeepsEmptyParts()
        Assert.Equal({"a", "", "b"}, StringTool.SplitString("a,,b", ","))
    End Sub

    <Fact>
    Public Sub StringToolGivesOneEmptyPartForNothing()
        Assert.Equal({""}, StringTool.SplitString(Nothing, ","))
    End Sub

    <Fact>
    Public Sub PlanOulCodeToolSplitsVersionAndValue()
        Dim ver As Integer, value As String = Nothing
        PlanOulCodeTool.SplitCode("7:PX-12:x", ver, value)
        Assert.Equal(7, ver)
        Assert.Equal("PX-12", value)
        Assert.Equal({"7", "PX-12", "x"}, PlanOulCodeTool.SplitCode("7:PX-12:x"))
        PlanOulCodeTool.SplitCode("v9:PX-12", ver, value)
        Assert.Equal(0, ver)
    End Sub

    <Fact>
    Public Sub PlanOulCodeToolWithoutColonGivesVersionZeroAndWholeText()
        Dim ver As Integer = -1, value As String = Nothing
        PlanOulCodeTool.SplitCode("PX-12", ver, value)
        Assert.Equal(0, ver)
        Assert.Equal("PX-12", value)
    End Sub

    <Fact>
    Public Sub PlanOulNameToolSplitsCodeAndName()
        Dim code As String = Nothing, name As String = Nothing
        PlanOulNameTool.SplitCode("PX-12 Bolt M8", code, name)
        Assert.Equal("PX-12", code)
        Assert.Equal("Bolt", name)
        Assert.Equal({"PX-12", "Bolt", "M8"}, PlanOulNameTool.SplitCode("PX-12 Bolt M8"))
    End Sub

    <Fact>
    Public Sub PlanOulNameToolWithoutSpaceGivesEmptyCodeAndWholeText()
        Dim code As String = Nothing, name As String = Nothing
        PlanOulNameTool.SplitCode("Bolt", code, name)
        Assert.Equal("", code)
        Assert.Equal("Bolt", name)
    End Sub

End Class
