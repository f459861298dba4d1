''' <summary>
''' Modal yes/no prompt that records the answer in Result and then closes. OK or Enter give True;
''' Cancel, Escape or the auto-close timer give False. Callers set AutoClose and the labels before
''' showing it, because Load reads AutoClose to decide whether the timer starts.
''' </summary>
Public Class Form_Quetion

    Public Result As Boolean = False
    Public AutoClose As Boolean = False

    Private Sub Form_Question_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dispose()
    End Sub

    Private Sub Form_Question_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Key presses reach this handler from any focused control because the designer turns on
        ' KeyPreview.
        If e.KeyCode = Keys.Enter Then
            Result = True
            Close()
            Return
        End If
        If e.KeyCode = Keys.Escape Then
            Result = False
            Close()
            Return
        End If

    End Sub

    Private Sub Form_Question_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = Resource_UI.Icon
        TopMost = Form_Main.TopMost

        My.Computer.Audio.Play(Resource_UI.효과음_알림, AudioPlayMode.Background)

        ' Replaces the designer's 1000 ms interval, so an unanswered prompt closes as a No after
        ' seven seconds.
        If AutoClose Then
            Timer_01.Interval = 7000
            Timer_01.Start()
        End If
    End Sub

    Private Sub Timer_01_Tick(sender As Object, e As EventArgs) Handles Timer_01.Tick
        Result = False
        Close()
    End Sub

    Private Sub Label_Up_MouseMove(sender As Object, e As MouseEventArgs) Handles Label_Up.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then xDrag(Handle)
    End Sub
    Private Sub Panel_Up_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_Up.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then xDrag(Handle)
    End Sub

    Private Sub Ux_Ok_UxClick(sender As Object) Handles Ux_Ok.UxClick
        Result = True
        Close()
    End Sub

    Private Sub Ux_Cancel_UxClick(sender As Object) Handles Ux_Cancel.UxClick
        Result = False
        Close()
    End Sub

End Class
