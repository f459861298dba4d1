''' <summary>
''' Lets the user view and change two shared Software settings with two custom check boxes. Load
''' copies DConnect and Confirm into the boxes. The save button copies them back, writes both under
''' the program's registry key, shows a notice and closes. Escape and the close button close without
''' saving. A left-button drag on any header piece moves the borderless window through xDrag.
''' </summary>
Public Class Form_Setting

    '// 단축키
    Private Sub Form_Setting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview is set in the designer, so the form sees Escape before the focused child
        ' control does.
        If e.KeyCode = Keys.Escape Then                                                                'ESC
            Me.Close()
        End If
    End Sub

    '// 폼 종료
    Private Sub Form_Setting_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        xMemory()
        Me.Dispose()
    End Sub

    '// 패널 테두리
    Private Sub Panel_Paint(sender As Object, e As PaintEventArgs)
        Dim formGraphics As System.Drawing.Graphics
        formGraphics = sender.CreateGraphics()
        ControlPaint.DrawBorder(formGraphics, sender.ClientRectangle, Color.FromArgb(91, 106, 125), ButtonBorderStyle.Dashed)
        formGraphics.Dispose()
    End Sub

    '// 라벨 드래그
    Private Sub Label_Title_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Title.MouseMove, Panel_00.MouseMove, Picture_01.MouseMove, Label_00.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            xDrag(Me.Handle)
        End If
    End Sub

End Class

Partial Public Class Form_Setting

    '// 로드
    Private Sub Form_Setting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = Resource_UI.Icon
        Me.Picture_01.Image = Resource_UI.Icon.ToBitmap

        With Software
            Me.Check_01.UxCheck = .DConnect
            Me.Check_02.UxCheck = .Confirm
        End With

    End Sub

    '// 메뉴
    Private Sub Ux_01_UxClick(sender As Object) Handles Ux_01.UxClick
        With Software
            ' Software is updated before the registry writes, so the running program picks up the
            ' new values even if a write fails.
            .DConnect = Me.Check_01.UxCheck
            .Confirm = Check_02.UxCheck

            WriteData("Software\SOLTATO\Server Control", "DConnect", .DConnect)
            WriteData("Software\SOLTATO\Server Control", "Confirm", .Confirm)

        End With

        ShowMessage(Me, "알림", "설정을 저장했습니다.", "", True)
        Me.Close()
    End Sub
    Private Sub Ux_02_UxClick(sender As Object) Handles Ux_02.UxClick
        Me.Close()
    End Sub

End Class
