''' <summary>
''' 서버 제어 (Form_xControl) with the remote desktop stand-in; a listener on 127.0.0.1:3389 plays the
''' remote machine.
''' </summary>
Public Class ControlTests

    ''' <summary>
    ''' Main is clicked by Servers through its Ux_01 button, and the Expand test checks its panels
    ''' and Label_05.
    ''' </summary>
    Private ReadOnly Main As Form_Main = Ui.Main()
    ''' <summary>
    ''' My.MyProject.Forms gives the project's default instance. View is therefore the same
    ''' Form_xControl that StartTests finds as StartView.
    ''' </summary>
    Private ReadOnly View As Form_xControl = Ui.Run(Function() My.MyProject.Forms.Form_xControl)

    ''' <summary>
    ''' A new database holding the given servers, listed again in 제어 as its button does.
    ''' </summary>
    Private Sub Servers(ParamArray Rows As String())
        Ui.Run(Sub()
                   ' Starting from a new database keeps rows written by earlier tests out of
                   ' List_01.
                   NewDatabase()
                   Dim Data As New Class_Data
                   ' The result of Connect is not checked. If the connection fails, each Execute
                   ' below returns False and the later assertions fail instead.
                   Data.Connect()
                   For Each Row In Rows
                       ' Parts(0) is the name and Parts(1) the IP. A row without a '|' throws
                       ' IndexOutOfRangeException at Parts(1).
                       Dim Parts = Row.Split("|"c)
                       ' Every server gets the same id, admin, and password, secret, so only the
                       ' name and IP differ between tests.
                       Data.Execute("Insert Into TB_Server (xName, xIp, xId, xPass) Values ('" & Parts(0) & "', '" & Parts(1) & "', 'admin', 'secret')")
                   Next
                   ' Exit closes the connection before the form reads the database again.
                   Data.Exit()
                   ' Search reloads List_01 and the grid from the new rows. Ux_01 then puts this
                   ' view in the main window the way its side button does.
                   View.Search()
                   Click(Main.Ux_01)
               End Sub)
    End Sub

    Private Sub SelectRow(Row As Integer)
        ' Setting CurrentCell alone does not raise CellClick. The click handler is therefore
        ' raised by hand for the same row and column 1.
        View.Grid_01.CurrentCell = View.Grid_01.Rows(Row).Cells(1)
        Raise(View.Grid_01, "OnCellClick", New DataGridViewCellEventArgs(1, Row))
    End Sub

    ''' <summary>
    ''' Records each status text that row 0 shows beside its IP.
    ''' </summary>
    Private Function Statuses() As List(Of String)
        Dim Seen As New List(Of String)
        ' Only ItemChanged events at index 0 are counted, so adding rows or changing other servers
        ' leaves Seen alone. Each entry is row 0's xData at the moment of the change.
        Ui.Run(Sub() AddHandler View.List_01.ListChanged, Sub(sender As Object, e As ListChangedEventArgs)
                                                              If e.ListChangedType = ListChangedType.ItemChanged AndAlso e.NewIndex = 0 Then Seen.Add(View.List_01(0).xData)
                                                          End Sub)
        ' The list is returned empty and fills later. The handler is never removed, so it keeps
        ' recording for the rest of the test.
        Return Seen
    End Function

    Private Function Session() As Control
        ' The first server's xClient is the control that LoggedIn looks for inside Panel_05.
        Return View.List_01(0).xClient
    End Function

    Private Function LoggedIn() As Boolean
        ' All three conditions must hold. A state of "1" while Panel_05 is hidden, or while it
        ' holds another control, does not count as logged in.
        Return View.List_01(0).xState = "1" AndAlso View.Panel_05.Visible AndAlso View.Panel_05.Controls(0) Is Session()
    End Function

    <Fact>
    Public Sub Control_ListsServersByName_WithIpAndUnknownState()
        ' The rows are stored as 나 before 가, so the ascending order checked below comes from the
        ' form's sort and not from insertion order.
        Servers("나|10.0.0.2", "가|10.0.0.1")
        Ui.Run(Sub()
                   Assert.Equal({"가", "나"}, View.List_01.Select(Function(Item) Item.xName))
                   Assert.Equal({"10.0.0.1", "10.0.0.2"}, View.List_01.Select(Function(Item) Item.xIp))
                   ' No connection has been made yet, so no server may have xState "1".
                   Assert.DoesNotContain(View.List_01, Function(Item) Item.xState = "1")
                   Assert.Equal(2, View.Grid_01.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClickRow_ShowsNameAndIp()
        Servers("가|10.0.0.1", "나|10.0.0.2")
        Ui.Run(Sub()
                   ' Row 1 is chosen so the labels show that the clicked row is read, not the
                   ' first one.
                   SelectRow(1)
                   Assert.Equal("나", View.Label_01.Text)
                   Assert.Equal("10.0.0.2", View.Label_02.Text)
                   ' Label_08 joins the name and IP as "name - [ip]".
                   Assert.Equal("나 - [10.0.0.2]", View.Label_08.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Runs Test with the one server 가 at 127.0.0.1, while a listener there on port 3389 plays the
    ''' remote machine; then disconnects and turns both settings off again.
    ''' </summary>
    Private Sub WithRemote(Test As Action)
        Dim Remote As New TcpListener(IPAddress.Loopback, 3389)
        Remote.Start()
        Try
            Servers("가|127.0.0.1")
            Test()
        Finally
            ' Both flags are turned off before Ux_03, so the disconnect asks nothing and later
            ' tests start with both settings off.
            Software.DConnect = False
            Software.Confirm = False
            Ui.Run(Sub() Click(View.Ux_03))
            ' The listener is stopped only after Ux_03 has dropped the session.
            Remote.Stop()
        End Try
    End Sub

    Private Sub ConnectFirst()
        Ui.Run(Sub()
                   ' Selecting row 0 before Ux_02 makes it the server that Ux_02 connects.
                   SelectRow(0)
                   Click(View.Ux_02)
               End Sub)
    End Sub

    <Fact>
    Public Sub Connect_ToReachableServer_LogsInAndShowsTheSession()
        WithRemote(Sub()
                       Dim Seen = Statuses()
                       ConnectFirst()
                       ' The connect completes asynchronously, so the test waits for LoggedIn
                       ' instead of checking right after the click.
                       Assert.True(WaitFor(AddressOf LoggedIn))
                       ' The statuses follow the control's events: OnConnecting gives 연결중,
                       ' OnConnected gives 연결 완료 and OnLoginComplete gives 로그인 완료.
                       Assert.Equal({"연결중", "연결 완료", "로그인 완료"}, Seen)
                   End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClick_ConnectsOnlyWhenTheSettingIsOn()
        WithRemote(Sub()
                       ' False runs first: with the setting off no session may appear within the
                       ' wait. Then, with the setting on, the same double-click must log in.
                       For Each Setting In {False, True}
                           Ui.Run(Sub()
                                      Software.DConnect = Setting
                                      SelectRow(0)
                                      Raise(View.Grid_01, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                                  End Sub)
                           ' Expecting False means the whole wait ends without a login.
                           Assert.Equal(Setting, WaitFor(AddressOf LoggedIn, 2))
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub Disconnect_ClearsStatus_AndAsksFirstWhenTheSettingIsOn()
        WithRemote(Sub()
                       ConnectFirst()
                       Assert.True(WaitFor(AddressOf LoggedIn))
                       Dim Asked = ""
                       Ui.Run(Sub()
                                  Software.Confirm = True
                                  ' The answer is set up before the click, because
                                  ' Click(View.Ux_03) does not return until the question closes.
                                  Answer(Of Form_Quetion)(Sub(Prompt)
                                                              Asked = Prompt.Label_01.Text
                                                              Click(Prompt.Ux_Cancel)
                                                          End Sub)
                                  Click(View.Ux_03)
                              End Sub)
                       Assert.Equal("서버 연결을 해제합니다.", Asked)
                       ' Answering 취소 leaves the session connected, so xState stays "1".
                       Assert.Equal("1", Ui.Run(Function() View.List_01(0).xState))
                       Ui.Run(Sub()
                                  Answer(Of Form_Quetion)(Sub(Prompt) Click(Prompt.Ux_Ok))
                                  Click(View.Ux_03)
                                  ' After 확인 the disconnect sets the state to "0", clears the
                                  ' status text and hides Panel_05.
                                  Assert.Equal("0", View.List_01(0).xState)
                                  Assert.Equal("", View.List_01(0).xData)
                                  Assert.False(View.Panel_05.Visible)
                              End Sub)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Connect_ToUnreachableServer_EndsWithStatusClearedAndNoSession()
        ' No listener is started here, so the connect is refused and the control reports
        ' disconnect reason 516.
        Servers("가|127.0.0.1")
        Dim Seen = Statuses()
        ConnectFirst()
        ' The test waits for two statuses: 연결중, then the cleared text.
        Assert.True(WaitFor(Function() Seen.Count = 2))
        ' The extra 700 ms gives any later status change time to arrive, so the assertion checks
        ' the whole sequence and not just its start.
        Threading.Thread.Sleep(700)
        Assert.Equal({"연결중", ""}, Seen)
        Ui.Run(Sub()
                   Assert.Equal("0", View.List_01(0).xState)
                   Assert.False(View.Panel_05.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Expand_HidesListAndMainPanels_AndBackShowsThem()
        ' With no rows, Servers still builds a new database and shows the view.
        Servers()
        Ui.Run(Sub()
                   ' The first click expands: the button text becomes 이전, and the list and main
                   ' panels hide while Label_05 reports Panel_04's size.
                   Click(View.Ux_04)
                   Assert.Equal("이전", View.Ux_04.UxText)
                   Assert.False(View.Panel_06.Visible Or Main.Panel_01.Visible Or Main.Panel_02.Visible)
                   Assert.Equal("화면 크기 : " & View.Panel_04.Width & " x " & View.Panel_04.Height, Main.Label_05.Text)
                   ' A second click restores 확장 and shows all three panels again.
                   Click(View.Ux_04)
                   Assert.Equal("확장", View.Ux_04.UxText)
                   Assert.True(View.Panel_06.Visible And Main.Panel_01.Visible And Main.Panel_02.Visible)
               End Sub)
    End Sub

End Class
