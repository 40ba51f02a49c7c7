''' <summary>
''' Tests Module1 by redirecting console input and output, invoking its public static Main through
''' reflection, and comparing the captured text with a blank line followed by the expected numeral.
''' </summary>
Public Class Module1Tests

    ' Runs Module1's own Main with the given line on standard input and returns what it writes.
    Private Shared Function Run(input As String) As String
        Dim output As New StringWriter()
        Console.SetIn(New StringReader(input & Environment.NewLine))
        Console.SetOut(output)
        ' Passing True makes GetType throw when the type cannot be found in assembly App, instead
        ' of returning Nothing.
        Type.GetType("RIMSKI.Module1, App", True).GetMethod("Main", BindingFlags.Public Or BindingFlags.Static).Invoke(Nothing, Nothing)
        Return output.ToString()
    End Function

    <Theory>
    <InlineData("VI", "IV")>
    <InlineData("VIII", "VIII")>
    <InlineData("XVIII", "XVIII")>
    <InlineData("LXVIII", "XLVIII")>
    Public Sub PrintsAnEmptyLineThenTheRearrangedNumeral(input As String, expected As String)
        Assert.Equal(Environment.NewLine & expected & Environment.NewLine, Run(input))
    End Sub

    <Fact>
    Public Sub PrintsNothingForALineItDoesNotList()
        Assert.Equal("", Run("IIII"))
    End Sub

End Class
