' Stand-in for the outside usrSmoothProgressbar control, which can't be had here. It holds only what
' quaneRex uses: Minimum, Maximum, Value and ProgressBarColor, and paints the filled share of its
' width, (Value - Minimum) / (Maximum - Minimum), in ProgressBarColor.
Imports System.Drawing
Imports System.Windows.Forms

Namespace usrSmoothProgressbar
    Public Class SmoothProgressBar
        Inherits UserControl

        Private min As Integer = 0
        Private max As Integer = 100
        Private val As Integer = 0
        Private barColor As Color = Color.Blue

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public Property Minimum() As Integer
            Get
                Return min
            End Get
            Set(ByVal value As Integer)
                min = value
                If max < min Then max = min
                If val < min Then val = min
                Invalidate()
            End Set
        End Property

        Public Property Maximum() As Integer
            Get
                Return max
            End Get
            Set(ByVal value As Integer)
                max = value
                If min > max Then min = max
                If val > max Then val = max
                Invalidate()
            End Set
        End Property

        ' A value outside Minimum to Maximum is held at the nearer end.
        Public Property Value() As Integer
            Get
                Return val
            End Get
            Set(ByVal value As Integer)
                val = Math.Max(min, Math.Min(max, value))
                Invalidate()
            End Set
        End Property

        Public Property ProgressBarColor() As Color
            Get
                Return barColor
            End Get
            Set(ByVal value As Color)
                barColor = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If max > min Then
                Dim width As Integer = CInt(ClientRectangle.Width * CDbl(val - min) / (max - min))
                Using b As New SolidBrush(barColor)
                    e.Graphics.FillRectangle(b, 0, 0, width, ClientRectangle.Height)
                End Using
            End If
        End Sub
    End Class
End Namespace
