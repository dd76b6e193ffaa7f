''' <summary>
''' Runs Main with an unknown dialog name while standard output is captured. It checks that no form
''' opens and that the usage line lists the four names in the order Main adds them.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub UnknownNameOpensNothingAndPrintsTheNames()
        Dim output As New IO.StringWriter()
        Dim standardOut As IO.TextWriter = Console.Out
        Console.SetOut(output)
        Try
            DrasaTra.Program.Main({"nope"})
        Finally
            Console.SetOut(standardOut)
        End Try

        Assert.Equal(0, Application.OpenForms.Count)
        Assert.Equal("App.exe buynow | filters | proxy | schedule", output.ToString().Trim())
    End Sub
End Class
