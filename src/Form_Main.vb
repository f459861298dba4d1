Option Explicit On
Option Compare Binary
Option Strict On

Imports System.ComponentModel
Imports System.Windows.Forms

''' <summary>
''' Frameless main window. It moves and resizes itself through the title bar and corner grip, checks
''' the trial period on load, and hosts two embedded forms that the side buttons switch between.
''' </summary>
Public Class Form_Main
    ''' <summary>
    ''' True only after Ux_Max_UxClick has maximized the window. While it is set, dragging and
    ''' corner resizing are ignored.
    ''' </summary>
    Dim IsState As Boolean = False

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Extra style bits are ORed onto the base parameters, so they take effect when the
            ' window handle is created.
            Dim cp As CreateParams = MyBase.CreateParams
            cp.Style = cp.Style Or &H20000
            cp.ClassStyle = cp.ClassStyle Or &H8
            Return cp
        End Get
    End Property


    Private Sub Panel_Resize_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_Resize.MouseMove
        If IsState = True Then Exit Sub
        ' Resizing starts only while the left button is held over the corner grip; plain hover
        ' moves do nothing.
        If e.Button = MouseButtons.Left Then
            xResize(CInt(Me.Handle))
        End If
    End Sub

    Private Sub Ux_Min_UxClick(sender As Object) Handles Ux_Min.UxClick
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Ux_Max_UxClick(sender As Object) Handles Ux_Max.UxClick
        ' Each click flips both the window state and the button image, so IsState stays in step
        ' with what the button shows.
        If IsState = True Then
            Me.Ux_Max.BackgroundImage = Resource_UI.크게
            Me.Ux_Max.UxImage = Resource_UI.크게
            Me.WindowState = FormWindowState.Normal
            IsState = False
        Else
            Me.Ux_Max.BackgroundImage = Resource_UI.이전
            Me.Ux_Max.UxImage = Resource_UI.이전
            Me.WindowState = FormWindowState.Maximized
            IsState = True
        End If
    End Sub

    Private Sub Ux_Close_UxClick(sender As Object) Handles Ux_Close.UxClick
        If ShowQuestion(Me,
                        "알림",
                        "프로그램을 종료합니다.",
                        "", True) = True Then
            End
        End If
    End Sub

    ''' <summary>
    ''' The title panel, its labels and the icon share this handler, so dragging from any of them
    ''' moves the window.
    ''' </summary>
    Private Sub Panel_Up_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_Up.MouseMove, Label_02.MouseMove, Label_01.MouseMove, Label_03.MouseMove, Picture_01.MouseMove
        If IsState = True Then Exit Sub
        xDrag(CInt(Me.Handle))
    End Sub

    Private Sub Panel_Up_Title_DoubleClick(sender As Object, e As System.EventArgs) Handles Panel_Up.DoubleClick, Label_02.DoubleClick, Label_01.DoubleClick, Label_03.DoubleClick, Picture_01.DoubleClick
        ' Passes Nothing as the sender because the toggle handler never reads it.
        Ux_Max_UxClick(Nothing)
    End Sub

    Private Sub Form_Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub Form_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Initial()

        '사용제한 알림
        Dim IsInstall As String = CStr(ReadData("Software\SOLTATO\Server Control", "Install", ""))
        ' An empty value means no install day has been stored yet, so today's date is written and
        ' later runs compare against it.
        If IsInstall = "" Then
            IsInstall = Format(Now, "yyyyMMdd")
            WriteData("Software\SOLTATO\Server Control", "Install", IsInstall)
        End If
        ' Fixed-width yyyyMMdd strings sort like dates. With install day D, the run continues
        ' while today minus 3 days is before D. That covers days D to D+2; on D+3 the program
        ' ends.
        If Not Format(DateAdd(DateInterval.Day, -3, Now), "yyyyMMdd") < IsInstall Then
            ShowMessage(Me, "알림", "체험판 사용기간이 만료되었습니다.", "", True)
            End
        End If

        SetFlat(Me)

        Me.Icon = Resource_UI.Icon
        Me.Picture_01.Image = Resource_UI.Icon.ToBitmap
        Me.Label_03.Text = Format(Now, "yyyy년MM월dd일 HH시mm분ss초")

        DoubleBuffer(Me.Panel_00)


        ' Each form must stop being top-level before it can be added as a child of Panel_00 and
        ' fill it.
        Form_xControl.TopLevel = False
        Form_xControl.Dock = DockStyle.Fill
        Me.Panel_00.Controls.Add(Form_xControl)
        Form_xControl.Show()

        Form_xServer.TopLevel = False
        Form_xServer.Dock = DockStyle.Fill
        Me.Panel_00.Controls.Add(Form_xServer)
        Form_xServer.Show()


        ' The server-management form was added last and would otherwise sit on top, so the control
        ' view is raised at startup.
        Call Ux_01_UxClick(Nothing)
    End Sub

    Private Sub Timer_01_Tick(sender As System.Object, e As EventArgs) Handles Timer_01.Tick
        Me.Label_03.Text = Format(Now, "yyyy년MM월dd일 HH시mm분ss초")
    End Sub

    Private Sub Ux_01_UxClick(sender As Object) Handles Ux_01.UxClick
        Label_04.Text = "서버 제어"
        Form_xControl.BringToFront()
    End Sub

    Private Sub Ux_02_UxClick(sender As Object) Handles Ux_02.UxClick
        Label_04.Text = "서버 관리"
        Form_xServer.BringToFront()
        ' The list is reloaded on every switch to this view.
        Form_xServer.Search()
    End Sub

    Private Sub Ux_03_UxClick(sender As Object) Handles Ux_03.UxClick
        Form_Setting.ShowDialog(Me)
    End Sub
End Class
