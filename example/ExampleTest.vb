''' <summary>
''' Runs Main with the scripts ini holding 150, expecting 300 to print 150 and 100 unchanged, then
''' without the file, expecting Error then 200.
''' </summary>
Public Class ExampleTest
    <Xunit.Fact>
    Sub CapsHealth()
        IO.Directory.CreateDirectory("scripts")
        IO.File.WriteAllText("scripts/Hardcoremode.ini", "150")
        Dim output As New IO.StringWriter
        Console.SetOut(output)
        Example.Main({"300", "100"})
        IO.File.Delete("scripts/Hardcoremode.ini")
        Example.Main({"300"})
        Xunit.Assert.Equal("150 100 Error 200 ", output.ToString.Replace(vbLf, " "))
    End Sub
End Class
