' The library's one short example: prints how each tool splits every command-line argument.
Module Program
    Sub Main(args As String())
        For Each arg In args
            Dim ver As Integer, value As String = Nothing
            Dim code As String = Nothing, name As String = Nothing
            ' The three-argument overloads write the leading fields into these variables, while
            ' the one-argument overloads below return every part, joined with "|" for display.
            PlanOulCodeTool.SplitCode(arg, ver, value)
            PlanOulNameTool.SplitCode(arg, code, name)
            ' The argument is printed in quotes so that empty or space-padded input stays visible.
            Console.WriteLine("""" & arg & """")
            Console.WriteLine("  PlanOulCodeTool: version " & ver & ", value """ & value & """, parts [" & String.Join("|", PlanOulCodeTool.SplitCode(arg)) & "]")
            Console.WriteLine("  PlanOulNameTool: code """ & code & """, name """ & name & """, parts [" & String.Join("|", PlanOulNameTool.SplitCode(arg)) & "]")
        Next
    End Sub
End Module
