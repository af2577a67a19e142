Public Class clsMousePosition
    ' Define API type
    Private Declare Function GetCursorPos Lib "user32" (ByRef lpPoint As _
    POINTAPI) As Long

    ' User defined type
    Private Structure POINTAPI
        Dim X As Integer
        Dim Y As Integer
    End Structure

    ' This will get you the X mouse position
    Public Function GetXCursorPos() As Long
        Dim MP As POINTAPI
        Call GetCursorPos(MP)
        Return MP.X
    End Function

    ' This will get you the Y mouse position
    Public Function GetYCursorPos() As Long
        Dim MP As POINTAPI
        Call GetCursorPos(MP)
        Return MP.Y
    End Function
End Class
