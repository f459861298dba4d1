Imports System.ComponentModel

Public Class Form_xControl
    Public List_01 As New BindingList(Of ServerType)
    ''' <summary>
    ''' GDI and user32 entry points that xCapture uses to copy pixels from a session control's
    ''' window into a bitmap.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32" (ByVal hDestDC As Integer, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hSrcDC As Integer, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal dwRop As Integer) As Integer
    Private Declare Function GetDC Lib "user32" (ByVal hwnd As Int32) As Integer
    Private Declare Function ReleaseDC Lib "user32" (ByVal hwnd As Integer, ByVal hdc As Integer) As Integer

    ''' <summary>
    ''' Binds the grid to List_01 before Search fills it, so every row the grid paints maps by index
    ''' to the server item at the same position.
    ''' </summary>
    Private Sub Form_xControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Grid_01.DataSource = List_01

        DoubleBuffer(Panel_01)
        DoubleBuffer(Grid_01)

        Search()
    End Sub
    ''' <summary>
    ''' Draws a grey outline around each row after it is painted, because the grid's own cell
    ''' borders are turned off.
    ''' </summary>
    Private Sub Data_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles Grid_01.RowPostPaint
        Using xPen As New Pen(Color.FromArgb(80, 80, 80))
            e.Graphics.DrawRectangle(xPen, e.RowBounds)
        End Using
    End Sub
    ''' <summary>
    ''' Paints every data cell by hand and sets Handled, so the grid's default text never shows.
    ''' Column 0 gets a status icon and column 1 gets three strings from the bound item. With zero
    ''' padding and 44-pixel rows, the name sits at top+9 and the IP at top+26, each in a box 12
    ''' pixels high.
    ''' </summary>
    Private Sub Grid_01_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles Grid_01.CellPainting
        ' Header cells have RowIndex -1 and must not index List_01.
        If e.RowIndex < 0 Then Exit Sub
        With e.Graphics
            Dim xSelected As Boolean = (e.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected
            Dim xColorText As Color = IIf(xSelected, Color.White, Color.White)
            Dim xColorBack As Color = IIf(xSelected, Color.FromArgb(51, 153, 255), Color.FromArgb(98, 98, 98))

            Dim xFont As New Font("굴림", 9)

            Dim PosX As Integer = e.CellBounds.Left + e.CellStyle.Padding.Left
            Dim PosY As Integer = e.CellBounds.Top + e.CellStyle.Padding.Top
            Dim Width As Integer = e.CellBounds.Width - (e.CellStyle.Padding.Left + e.CellStyle.Padding.Right)
            Dim Height As Integer = e.CellStyle.Padding.Top + e.CellStyle.Padding.Bottom + 12

            Using xBrush As New SolidBrush(xColorBack)
                .FillRectangle(xBrush, e.CellBounds)
            End Using

            Select Case e.ColumnIndex
                Case 0
                    ' State "1" is set only by OnLoginComplete, so the selected-state icon marks
                    ' sessions that have finished logging in.
                    If List_01(e.RowIndex).xState = "1" Then
                        Dim xIcon As Bitmap
                        xIcon = Resource_UI.상태_선택
                        xIcon.MakeTransparent(Color.FromArgb(255, 255, 255))

                        .DrawImage(xIcon, PosX + 6, PosY + 6, 13, 13)
                        xIcon.Dispose()
                    Else
                        Dim xIcon As Bitmap
                        xIcon = Resource_UI.상태_미확인
                        xIcon.MakeTransparent(Color.FromArgb(255, 255, 255))

                        .DrawImage(xIcon, PosX + 6, PosY + 6, 13, 13)
                        xIcon.Dispose()
                    End If

                Case 1
                    TextRenderer.DrawText(e.Graphics, List_01(e.RowIndex).xName, xFont, New Rectangle(PosX + 2, PosY + 9, Width, Height), xColorText, TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.EndEllipsis)
                    TextRenderer.DrawText(e.Graphics, List_01(e.RowIndex).xIp, xFont, New Rectangle(PosX + 2, PosY + 26, Width, Height), xColorText, TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.EndEllipsis)

                    ' The status text is drawn right-aligned on the same line as the IP, with two
                    ' trailing spaces to keep it off the cell edge.
                    TextRenderer.DrawText(e.Graphics, List_01(e.RowIndex).xData & "  ", xFont, New Rectangle(PosX + 2, PosY + 26, Width, Height), xColorText, TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.Right)

            End Select
            xFont.Dispose()

            e.Handled = True
        End With
    End Sub

    ''' <summary>
    ''' Detaches this form's handlers from every session control and disposes it, then blanks the
    ''' caption labels. Each item has its own Try, so one failing control does not stop the rest
    ''' from being released.
    ''' </summary>
    Private Sub xClear()
        Dim xLoop As Integer
        For xLoop = 0 To List_01.Count - 1
            Try
                With List_01(xLoop).xClient
                    RemoveHandler .OnConnecting, AddressOf OnConnecting
                    RemoveHandler .OnConnected, AddressOf OnConnected
                    RemoveHandler .OnLogonError, AddressOf OnLogonError
                    RemoveHandler .OnLoginComplete, AddressOf OnLoginComplete
                    RemoveHandler .OnDisconnected, AddressOf OnDisconnected
                    RemoveHandler .OnFatalError, AddressOf OnFatalError

                    .Dispose()
                End With
            Catch
            End Try
        Next

        Label_01.Text = String.Empty
        Label_02.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Rebuilds the server list from TB_Server, ordered by name. Each server gets its own remote
    ''' desktop control stacked in Panel_05, and all of them share this form's event handlers.
    ''' </summary>
    Public Sub Search()

        Dim Data As New Class_Data

        ' xClear walks List_01, so it has to run before the list is cleared, or the old controls
        ' would be left in place.
        xClear()
        Panel_05.Visible = True

        List_01.Clear()

        ' If the database connection fails, the list stays empty, but the panel is still hidden
        ' and the selection sync below still runs.
        If Data.Connect Then
            Data.ExecuteRead("Select xNo, xName, xIp, xId, xPass From TB_Server Order by xName")
            Do While Data.ReadNext
                Dim xItem As New ServerType
                With xItem
                    .xNo = Data.Read(0)
                    .xName = Data.Read(1)
                    .xIp = Data.Read(2)
                    .xId = Data.Read(3)
                    .xPass = Data.Read(4)

                    .xClient = New AxMSTSCLib.AxMsRdpClient9NotSafeForScripting
                    ' The control name is "x" followed by xNo. The event handlers strip the first
                    ' character to find the row again, so for xNo 17 the name is "x17" and
                    ' Mid(name, 2) gives "17".
                    .xClient.Name = "x" & .xNo

                    Panel_05.Controls.Add(.xClient)

                    .xClient.Dock = DockStyle.Fill
                    ' Turns off credential saving and both credential prompts, so a session logs
                    ' in only with the stored ID and password set at connect time.
                    Dim NsOcx As MSTSCLib.IMsRdpClientNonScriptable4 = TryCast(.xClient.GetOcx(), MSTSCLib.IMsRdpClientNonScriptable4)
                    NsOcx.AllowCredentialSaving = False
                    NsOcx.PromptForCredentials = False
                    NsOcx.PromptForCredsOnClient = False

                    AddHandler .xClient.OnConnecting, AddressOf OnConnecting
                    AddHandler .xClient.OnConnected, AddressOf OnConnected
                    AddHandler .xClient.OnLogonError, AddressOf OnLogonError
                    AddHandler .xClient.OnLoginComplete, AddressOf OnLoginComplete
                    AddHandler .xClient.OnDisconnected, AddressOf OnDisconnected
                    AddHandler .xClient.OnFatalError, AddressOf OnFatalError
                End With
                List_01.Add(xItem)
            Loop
        End If

        Data.Exit()

        Panel_05.Visible = False

        ' Syncs the labels and the visible session with whatever row is current after the reload;
        ' the handler ignores its arguments.
        Grid_01_CellClick(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Shows the current row's session by bringing its control to the front. Panel_05 is shown only
    ''' when that session is logged in, otherwise the centred name and IP labels show through. The
    ''' timer is stopped first, which makes each timer tick a single delayed refresh.
    ''' </summary>
    Private Sub Grid_01_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid_01.CellClick
        Timer_01.Stop()

        If List_01.Count = 0 Then Exit Sub

        Panel_05.Visible = False

        Try
            With List_01(Grid_01.CurrentRow.Index)
                Label_01.Text = .xName
                Label_02.Text = .xIp

                Label_08.Text = .xName & " - [" & .xIp & "]"

                .xClient.BringToFront()

                If .xState = "1" Then Panel_05.Visible = True
            End With
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' On double-click, connects the selected server on port 3389 (the standard remote desktop
    ''' port) with its stored login, but only when Software.DConnect allows it and the session is
    ''' not already logged in.
    ''' </summary>
    Private Sub Grid_01_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid_01.CellDoubleClick
        If Software.DConnect = False Then Exit Sub

        If List_01.Count = 0 Then Exit Sub
        Try
            With List_01(Grid_01.CurrentRow.Index)
                If .xState = "1" Then Exit Sub

                .xClient.Server = .xIp
                .xClient.AdvancedSettings9.RDPPort = 3389
                .xClient.UserName = .xId
                .xClient.AdvancedSettings9.ClearTextPassword = .xPass

                .xClient.AdvancedSettings9.EnableCredSspSupport = True

                ' SmartSizing scales the remote desktop to fit the control, so the session follows
                ' the panel size.
                .xClient.AdvancedSettings2.SmartSizing = True

                .xClient.DesktopWidth = 0
                .xClient.DesktopHeight = 0

                .xClient.Connect()
            End With
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Saves a screenshot only of a logged-in session. The suggested file name carries a 14-digit
    ''' timestamp from yyyyMMddHHmmss.
    ''' </summary>
    Private Sub Ux_01_UxClick(sender As Object) Handles Ux_01.UxClick
        If List_01.Count = 0 Then Exit Sub

        Try
            With List_01(Grid_01.CurrentRow.Index)
                If .xState = "1" Then
                    xCapture(.xClient, "Capture_" & Format(Now, "yyyyMMddHHmmss") & ".bmp")
                End If
            End With
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Sets the same connection settings as the double-click path and calls Connect, without
    ''' checking DConnect or the current state.
    ''' </summary>
    Private Sub Ux_02_UxClick(sender As Object) Handles Ux_02.UxClick
        If List_01.Count = 0 Then Exit Sub
        Try
            With List_01(Grid_01.CurrentRow.Index)
                .xClient.Server = .xIp
                .xClient.AdvancedSettings9.RDPPort = 3389
                .xClient.UserName = .xId
                .xClient.AdvancedSettings9.ClearTextPassword = .xPass

                .xClient.AdvancedSettings9.EnableCredSspSupport = True

                .xClient.AdvancedSettings2.SmartSizing = True

                .xClient.DesktopWidth = 0
                .xClient.DesktopHeight = 0

                .xClient.Connect()
            End With
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Asks for confirmation only when Software.Confirm is set and the session is logged in.
    ''' Declining leaves the session connected and Panel_05 as it was.
    ''' </summary>
    Private Sub Ux_03_UxClick(sender As Object) Handles Ux_03.UxClick
        If List_01.Count = 0 Then Exit Sub

        Try
            With List_01(Grid_01.CurrentRow.Index)
                If Software.Confirm Then
                    If .xState = "1" Then
                        If Not ShowQuestion(Me, "알림", "서버 연결을 해제합니다.", "", True) Then
                            Exit Sub
                        End If
                    End If
                End If

                .xClient.Disconnect()
            End With
        Catch
        End Try

        ' Hides the session view whatever the outcome, so the labels show again.
        Panel_05.Visible = False
    End Sub
    ''' <summary>
    ''' The connection event handlers each recover xNo from the sender's name and pass it to xUpdate
    ''' with a state code and a status string. Only OnLoginComplete sets state "1".
    ''' </summary>
    Private Sub OnConnecting(sender As Object, e As EventArgs)
        Dim xSender As AxMSTSCLib.AxMsRdpClient9NotSafeForScripting = TryCast(sender, AxMSTSCLib.AxMsRdpClient9NotSafeForScripting)
        Dim xNo As String = Mid(xSender.Name, 2)
        xUpdate(xNo, "0", "연결중")
    End Sub
    Private Sub OnConnected(sender As Object, e As EventArgs)
        Dim xSender As AxMSTSCLib.AxMsRdpClient9NotSafeForScripting = TryCast(sender, AxMSTSCLib.AxMsRdpClient9NotSafeForScripting)
        Dim xNo As String = Mid(xSender.Name, 2)
        xUpdate(xNo, "0", "연결 완료")
    End Sub
    Private Sub OnLogonError(sender As Object, e As AxMSTSCLib.IMsTscAxEvents_OnLogonErrorEvent)
        Dim xSender As AxMSTSCLib.AxMsRdpClient9NotSafeForScripting = TryCast(sender, AxMSTSCLib.AxMsRdpClient9NotSafeForScripting)
        Dim xNo As String = Mid(xSender.Name, 2)
        xUpdate(xNo, "0", "로그인 실패")
    End Sub
    Private Sub OnLoginComplete(sender As Object, e As EventArgs)
        Dim xSender As AxMSTSCLib.AxMsRdpClient9NotSafeForScripting = TryCast(sender, AxMSTSCLib.AxMsRdpClient9NotSafeForScripting)
        Dim xNo As String = Mid(xSender.Name, 2)
        xUpdate(xNo, "1", "로그인 완료")

        ' Timer_01 fires after 500 ms and runs the click handler, which stops the timer. This
        ' shows the session panel if the newly logged-in server is the selected one.
        Timer_01.Start()
    End Sub
    Private Sub OnDisconnected(sender As Object, e As AxMSTSCLib.IMsTscAxEvents_OnDisconnectedEvent)
        Dim xSender As AxMSTSCLib.AxMsRdpClient9NotSafeForScripting = TryCast(sender, AxMSTSCLib.AxMsRdpClient9NotSafeForScripting)
        Dim xNo As String = Mid(xSender.Name, 2)
        ' An empty status string clears the text drawn beside the IP.
        xUpdate(xNo, "0", "")
    End Sub
    Private Sub OnFatalError(sender As Object, e As AxMSTSCLib.IMsTscAxEvents_OnFatalErrorEvent)
        Dim xSender As AxMSTSCLib.AxMsRdpClient9NotSafeForScripting = TryCast(sender, AxMSTSCLib.AxMsRdpClient9NotSafeForScripting)
        Dim xNo As String = Mid(xSender.Name, 2)
        xUpdate(xNo, "0", "오류 발생")
    End Sub
    ''' <summary>
    ''' Tells every session the new control size, so the remote desktop resolution follows the
    ''' panel. A client that rejects the call, for example one with no session, is skipped.
    ''' </summary>
    Private Sub Panel_05_Resize(sender As Object, e As EventArgs) Handles Panel_05.Resize
        Dim xLoop As Integer
        For xLoop = 0 To List_01.Count - 1
            Try
                With List_01(xLoop).xClient
                    .UpdateSessionDisplaySettings(CUInt(.Width), CUInt(.Height), CUInt(.Width), CUInt(.Height), 0, 100, 100)
                End With
            Catch
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Finds the item whose xNo equals Id, sets its state code and status text, and stops at the
    ''' first match. Unknown ids change nothing, but the grid is still repainted.
    ''' </summary>
    Private Sub xUpdate(ByVal Id As String, ByVal Code As String, ByVal Data As String)

        Dim xLoop As Integer
        For xLoop = 0 To List_01.Count - 1
            Dim xItem As ServerType = List_01.Item(xLoop)
            With xItem
                If .xNo = Id Then
                    .xState = Code
                    .xData = Data

                    ' ServerType is a value type, so the edits are kept only by writing the item back
                    ' through the BindingList indexer, which also raises a change notification.
                    List_01(xLoop) = xItem

                    Exit For
                End If
            End With
        Next

        Grid_01.Refresh()
    End Sub
    ''' <summary>
    ''' Drops every key press, so the selection changes only by mouse click. That keeps the shown
    ''' session in step with CellClick, which only clicks trigger.
    ''' </summary>
    Private Sub Grid_01_KeyDown(sender As Object, e As KeyEventArgs) Handles Grid_01.KeyDown
        e.SuppressKeyPress = True
    End Sub
    Private Sub Timer_01_Tick(sender As Object, e As EventArgs) Handles Timer_01.Tick
        Grid_01_CellClick(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Copies the control's on-screen pixels into a 32-bit bitmap through the window's device
    ''' context, releasing both DCs before the Graphics is disposed. It then asks for a path and
    ''' saves only on OK. Any failure is swallowed and nothing is written.
    ''' </summary>
    Private Sub xCapture(ByVal Dest As AxMSTSCLib.AxMsRdpClient9NotSafeForScripting, ByVal Name As String)
        Try
            Using b As New Bitmap(Dest.Width, Dest.Height, Imaging.PixelFormat.Format32bppArgb)
                Using g As Graphics = Graphics.FromImage(b)
                    Dim ComDc As Integer = GetDC(Dest.Handle)
                    BitBlt(g.GetHdc, 0, 0, Dest.Width, Dest.Height, ComDc, 0, 0, 1087111200)
                    g.ReleaseHdc()
                    ReleaseDC(Dest.Handle, ComDc)
                End Using
                Save_01.FileName = Name

                If Save_01.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Name = Save_01.FileName
                    b.Save(Name)
                Else : Exit Sub
                End If
            End Using
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shows the session area's size in the main form's status label.
    ''' </summary>
    Private Sub Panel_04_Resize(sender As Object, e As EventArgs) Handles Panel_04.Resize
        Form_Main.Label_05.Text = "화면 크기 : " & Panel_04.Width & " x " & Panel_04.Height
    End Sub
    ''' <summary>
    ''' The button text doubles as the toggle state. "확장" hides the server list and the main form's
    ''' two panels to enlarge the session view, and "이전" shows them again.
    ''' </summary>
    Private Sub Ux_04_UxClick(sender As Object) Handles Ux_04.UxClick
        If Ux_04.UxText = "확장" Then
            Ux_04.UxText = "이전"

            Panel_06.Visible = False

            Form_Main.Panel_01.Visible = False
            Form_Main.Panel_02.Visible = False
        Else
            Ux_04.UxText = "확장"

            Panel_06.Visible = True

            Form_Main.Panel_01.Visible = True
            Form_Main.Panel_02.Visible = True
        End If
    End Sub
End Class
