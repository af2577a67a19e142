''' <summary>
''' Exposes one ArrayList, created once and shared without any instance.
''' </summary>
Public Class FormsCollection
    Public Shared Forms As New ArrayList()

End Class
