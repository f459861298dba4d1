''' <summary>
''' Flat button used on every form. It takes the UxOver, UxDown, UxUp and UxLeave colours as the
''' mouse enters, presses, releases and leaves, shows UxImage as its background image, UxIcon at the
''' left and UxText in the centre, and raises UxClick on a left click.
''' </summary>
Public Class Ux_Button
    Inherits UserControl

    Public Event UxClick(sender As Object)

    Public Property UxUp As Color
    Public Property UxDown As Color
    Public Property UxOver As Color
    Public Property UxLeave As Color
    Public Property UxIcon As Image

    Private Text_Ux As String = ""

    Public Property UxText As String
        Get
            Return Text_Ux
        End Get
        Set(Value As String)
            Text_Ux = Value
            Invalidate()
        End Set
    End Property

    Public Property UxImage As Image
        Get
            Return BackgroundImage
        End Get
        Set(Value As Image)
            BackgroundImage = Value
        End Set
    End Property

    Protected Overrides Sub OnMouseEnter(e As EventArgs)
        BackColor = UxOver
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        BackColor = UxLeave
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        BackColor = UxDown
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        BackColor = UxUp
        MyBase.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        If e.Button = MouseButtons.Left Then RaiseEvent UxClick(Me)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        With e.Graphics
            If UxIcon IsNot Nothing Then .DrawImage(UxIcon, 6, (Height - UxIcon.Height) \ 2)
            TextRenderer.DrawText(e.Graphics, UxText, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End With
    End Sub

End Class
