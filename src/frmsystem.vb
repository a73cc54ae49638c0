''' <summary>
''' Defines the form with no handlers or members of its own.
''' </summary>
Public Class frmsystem
End Class
