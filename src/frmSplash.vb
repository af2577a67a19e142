''' <summary>
''' Fades in then out, once Tick is hooked to a timer.
''' </summary>
Public Class frmSplash

    Dim increase As Boolean = True

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' Opacity is kept within 0 to 1, so 0.03 steps reach exactly 1, which reverses direction, and
    ''' 0, which closes the form.
    ''' </summary>
    Private Sub Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If increase Then
            Me.Opacity += 0.03
        Else
            Me.Opacity -= 0.03
        End If

        If Me.Opacity = 1 Then
            increase = False
        End If

        If Me.Opacity = 0 Then
            Me.Close()
        End If
    End Sub

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblSplash.AutoEllipsis = True
    End Sub
End Class
