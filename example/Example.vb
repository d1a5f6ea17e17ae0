' Plays the game's part.
Module Example
    Sub Main(args As String())
        Dim script As New Hardcoremode
        ' Each argument sets health, runs one tick, and prints the health left afterward.
        For Each health In args
            script.Player.Character.Health = health
            script.RaiseTick()
            Console.WriteLine(script.Player.Character.Health)
        Next
    End Sub
End Module
