''' <summary>
''' Holds only a Q2C value, with no id or other fields.
''' </summary>
Public Class OrderScheduleRequired
    Public Property Q2C As String

End Class
