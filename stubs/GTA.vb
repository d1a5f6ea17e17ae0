' Stand-in for the game's script host.
Namespace GTA
    Public Class Ped
        Public Health As Integer
    End Class
    Public Class Player
        Public Character As New Ped
    End Class
    Public Class Script
        ''' <summary>
        ''' Unlike the real host, Interval is ignored.
        ''' </summary>
        Public Interval As Integer
        Public Player As New Player
        Public Event Tick As EventHandler
        Sub RaiseTick()
            RaiseEvent Tick(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
