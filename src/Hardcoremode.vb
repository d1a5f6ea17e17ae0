Imports GTA
Imports System.IO.Directory

Public Class Hardcoremode
    Inherits Script
    ''' <summary>
    ''' Health cap; holds the first line of the ini file as a string, or 200, so it is an untyped
    ''' Object.
    ''' </summary>
    Private hp
    Private Rand As Random

    Sub New()

        Dim iniFile As IO.StreamReader
        Dim currentDirectory As String
        currentDirectory = GetCurrentDirectory()

        ' Tick fires every 10000 ms, so health is capped once per ten seconds.
        Interval = 10000

        If System.IO.File.Exists(currentDirectory & "\scripts\Hardcoremode.ini") Then

            iniFile = IO.File.OpenText(currentDirectory & "\scripts\Hardcoremode.ini")
            hp = iniFile.ReadLine
            iniFile.Close()


        Else
            hp = 200
            Console.WriteLine("Error")
        End If
    End Sub

    Private Sub general_tick(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Tick

        ' Only lowers health that is above the cap; lower health is left as it is.
        If (Player.Character.Health > hp) Then
            Player.Character.Health = hp
        End If

    End Sub
End Class
