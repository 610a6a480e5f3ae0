''' <summary>
''' Model of the view Overview: every location with its maintenance mode, and the global mode.
''' </summary>
Public Class MaintenanceViewModel
    Public Property Locations As List(Of LocationIdentity)
    Public Property GlobalMode As String
End Class
