''' <summary>
''' Check box drawn by hand: a white box framed in UxColor1, with a tick in UxColor2 while UxCheck is
''' set. A click toggles UxCheck.
''' </summary>
Public Class Ux_Check
    Inherits UserControl

    Public Property UxColor1 As Color
    Public Property UxColor2 As Color

    Private Check_Ux As Boolean

    Public Property UxCheck As Boolean
        Get
            Return Check_Ux
        End Get
        Set(Value As Boolean)
            Check_Ux = Value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnClick(e As EventArgs)
        UxCheck = Not UxCheck
        MyBase.OnClick(e)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        With e.Graphics
            .Clear(UxColor1)
            .FillRectangle(Brushes.White, 3, 3, Width - 6, Height - 6)
            If UxCheck Then
                Using Mark As New Pen(UxColor2, 3)
                    .DrawLines(Mark, {New Point(6, Height \ 2), New Point(Width \ 2 - 2, Height - 7), New Point(Width - 6, 6)})
                End Using
            End If
        End With
    End Sub

End Class
