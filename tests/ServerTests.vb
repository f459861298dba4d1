''' <summary>
''' 서버 관리 (Form_xServer) keeping TB_Server through Class_Data, as the main window's 관리 button
''' shows it.
''' </summary>
Public Class ServerTests

    ''' <summary>
    ''' Main's Ux_02 side button is what puts Form_xServer on screen in Manage.
    ''' </summary>
    Private ReadOnly Main As Form_Main = Ui.Main()
    Private ReadOnly View As Form_xServer = Ui.Run(Function() My.MyProject.Forms.Form_xServer)

    Private Shared Sub Store(ParamArray Names As String())
        Dim Data As New Class_Data
        ' Unlike ControlTests.Servers, every step is asserted here, so a broken database fails at
        ' this point rather than later.
        Assert.True(Data.Connect())
        For Each Name In Names
            Assert.True(Data.Execute("Insert Into TB_Server (xName, xIp, xId, xPass) Values ('" & Name & "', '10.0.0.1', 'admin', 'secret')"))
        Next
        Data.Exit()
    End Sub

    ''' <summary>
    ''' A new database holding the named servers, shown in 관리 as its side button shows it.
    ''' </summary>
    Private Sub Manage(ParamArray Servers As String())
        ' NewDatabase comes first so that Store writes into an empty table.
        Ui.Run(Sub() NewDatabase())
        Store(Servers)
        ' Clicking Ux_02 on Main shows the view, which loads its list from the stored rows.
        Ui.Run(Sub() Click(Main.Ux_02))
    End Sub

    Private Function Names() As String()
        ' Names come back in List_01 order, which the tests expect to be sorted by name.
        Return Ui.Run(Function() View.List_01.Select(Function(Item) Item.xName).ToArray())
    End Function

    Private Sub Fill(Name As String, Ip As String, Id As String, Pass As String)
        View.Text_01.Text = Name
        View.Text_02.Text = Ip
        View.Text_03.Text = Id
        View.Text_04.Text = Pass
    End Sub

    ''' <summary>
    ''' Clicks Button and gives back the second text of the notice it shows.
    ''' </summary>
    Private Function Notice(Button As Ux_Button) As String
        ' NextMessage is set up before the click. Texts(0) is the notice's title and Texts(1) its
        ' first line, which is returned.
        Dim Texts = NextMessage()
        Click(Button)
        Return Texts(1)
    End Function

    Private Sub SelectRow(Row As Integer)
        View.Grid_01.CurrentCell = View.Grid_01.Rows(Row).Cells(1)
        ' CurrentCell alone raises no CellClick, so the handler that fills Text_01 to Text_04 is
        ' raised by hand.
        Raise(View.Grid_01, "OnCellClick", New DataGridViewCellEventArgs(1, Row))
    End Sub

    <Fact>
    Public Sub ManageAndSearch_ListServersByName_WithCount()
        Manage("나", "가")
        Assert.Equal({"가", "나"}, Names())
        ' Because 다 is stored directly, it appears only after Ux_02 searches again.
        Store("다")
        Ui.Run(Sub() Click(View.Ux_02))
        Assert.Equal({"가", "나", "다"}, Names())
        ' Label_04 counts the rows found, three here.
        Assert.Equal("데이터 : 3", Ui.Run(Function() View.Label_04.Text))
    End Sub

    <Fact>
    Public Sub Save_WithAnEmptyField_NamesTheFirstOne_AndStoresNothing()
        Manage()
        ' Each case fills fields up to the first one left blank, and the notice names that field
        ' in the order name, IP, id, password. A single space counts as empty, as the IP and
        ' password cases show.
        Dim Cases = {({"", "", "", ""}, "서버 이름이 없습니다."),
                     ({"웹", " ", "", ""}, "서버 아이피가 없습니다."),
                     ({"웹", "10.0.0.1", "", "x"}, "서버 아이디가 없습니다."),
                     ({"웹", "10.0.0.1", "admin", " "}, "서버 패스워드가 없습니다.")}
        For Each Item In Cases
            Assert.Equal(Item.Item2, Ui.Run(Function()
                                                 ' Ux_01 clears every field, so each case starts from
                                                 ' a new record.
                                                 Click(View.Ux_01)
                                                 Fill(Item.Item1(0), Item.Item1(1), Item.Item1(2), Item.Item1(3))
                                                 Return Notice(View.Ux_03)
                                             End Function))
        Next
        ' After the four refused saves, a new search still finds no rows.
        Ui.Run(Sub() Click(View.Ux_02))
        Assert.Empty(Names())
        Assert.Equal("데이터 : 0", Ui.Run(Function() View.Label_04.Text))
    End Sub

    <Fact>
    Public Sub New_ThenSave_InsertsAsTyped_AndBothListsShowIt()
        Manage()
        Assert.Equal("데이터를 저장했습니다.", Ui.Run(Function()
                                                  ' The fields are filled before Ux_01 to show that
                                                  ' Ux_01 empties all four.
                                                  Fill("기존", "10.0.0.9", "a", "b")
                                                  Click(View.Ux_01)
                                                  Assert.Equal("", View.Text_01.Text & View.Text_02.Text & View.Text_03.Text & View.Text_04.Text)
                                                  ' The name has spaces around it, and both the name
                                                  ' and the password hold an apostrophe. The list
                                                  ' shows the name trimmed and the password unchanged.
                                                  Fill(" O'Neil 서버 ", "127.0.0.1", "admin", "p'w")
                                                  Return Notice(View.Ux_03)
                                              End Function))
        Assert.Equal({"O'Neil 서버"}, Names())
        Assert.Equal("p'w", Ui.Run(Function() View.List_01(0).xPass))
        ' The control view's list shows the new server too, without the test searching it.
        Assert.Equal({"O'Neil 서버"}, Ui.Run(Function() My.MyProject.Forms.Form_xControl.List_01.Select(Function(Item) Item.xName).ToArray()))
    End Sub

    <Fact>
    Public Sub ClickRow_FillsFields_ThenSaveUpdatesThatServer()
        Manage("가", "나")
        Assert.Equal("데이터를 수정했습니다.", Ui.Run(Function()
                                                  ' Row 1 (나) fills the fields. Changing only the IP
                                                  ' then makes Ux_03 update that row instead of
                                                  ' inserting one, so the names stay 가 and 나.
                                                  SelectRow(1)
                                                  Assert.Equal("나", View.Text_01.Text)
                                                  View.Text_02.Text = "192.168.0.2"
                                                  Return Notice(View.Ux_03)
                                              End Function))
        Assert.Equal({"가", "나"}, Names())
        Assert.Equal("192.168.0.2", Ui.Run(Function() View.List_01(1).xIp))
        ' Form_xControl's list follows the change as well.
        Assert.Equal("192.168.0.2", Ui.Run(Function() My.MyProject.Forms.Form_xControl.List_01(1).xIp))
    End Sub

    <Fact>
    Public Sub Delete_NeedsARow_AndDeletesOnlyWhenConfirmed()
        Manage("가", "나")
        Assert.Equal("삭제할 서버를 선택하세요.", Ui.Run(Function()
                                                   ' Ux_01 clears the selection, so Ux_04 refuses and
                                                   ' asks for a server to be chosen.
                                                   Click(View.Ux_01)
                                                   Return Notice(View.Ux_04)
                                               End Function))
        Dim Asked = ""
        ' The cancelled pass runs first, so 가 is still there to be selected for the confirmed
        ' pass. Both passes must ask the same question.
        For Each Confirm In {False, True}
            Ui.Run(Sub()
                       SelectRow(0)
                       Answer(Of Form_Quetion)(Sub(Prompt)
                                                   Asked = Prompt.Label_01.Text
                                                   Click(If(Confirm, Prompt.Ux_Ok, Prompt.Ux_Cancel))
                                               End Sub)
                       If Confirm Then
                           Assert.Equal("데이터를 삭제했습니다.", Notice(View.Ux_04))
                       Else
                           Click(View.Ux_04)
                       End If
                   End Sub)
            Assert.Equal("선택한 서버 정보를 삭제합니다.", Asked)
            Assert.Equal(If(Confirm, {"나"}, {"가", "나"}), Names())
        Next
        ' Only 나 remains, and the control view's list has dropped 가 as well.
        Assert.Equal(1, Ui.Run(Function() My.MyProject.Forms.Form_xControl.List_01.Count))
    End Sub

    <Fact>
    Public Sub Save_WhenTheStatementFails_SaysSo()
        Manage()
        Dim Data As New Class_Data
        Data.Connect()
        ' Dropping TB_Server makes the form's insert fail, and the form answers with a notice.
        Data.Execute("Drop Table TB_Server")
        Data.Exit()
        Assert.Equal("데이터 저장을 실패했습니다.", Ui.Run(Function()
                                                    Fill("가", "10.0.0.1", "admin", "secret")
                                                    Return Notice(View.Ux_03)
                                                End Function))
        ' With the table gone, the search lists nothing.
        Assert.Empty(Names())
    End Sub

    <Fact>
    Public Sub Search_WithNoDatabaseFile_SaysSo_AndListsNothing()
        Manage("가")
        ' The folder name ends in a dot, which is dropped when the path is read, so the database
        ' looked for is Missing/Data.mdb in the temp folder. That file does not exist, so Connect
        ' fails.
        Software.Connect = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(IO.Path.GetTempPath(), "Missing.\Data.mdb")
        Assert.Equal("데이터베이스에 연결할 수 없습니다.", Ui.Run(Function() Notice(View.Ux_02)))
        Assert.Empty(Names())
    End Sub

End Class
