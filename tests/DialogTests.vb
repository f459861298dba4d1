''' <summary>
''' Exercises the modal helpers ShowQuestion, ShowMessage and ShowSelect, using the window from
''' Ui.Main() as owner, and checks what each returns or shows for each way of closing it. Ask and
''' Pick register an action that works the dialog while it is open, then call the helper and hand
''' back its result. Passing Nothing to Ask leaves the question unanswered, so it has to close on
''' its own. Each test calls Ui.Main before any dialog is shown.
''' </summary>
Public Class DialogTests

    Private Shared Function Ask(Answer As Action(Of Form_Quetion)) As Boolean
        Return Ui.Run(Function()
                          ' With no answer registered, nothing touches the dialog and it has to
                          ' end on its own.
                          If Answer IsNot Nothing Then Ui.Answer(Answer)
                          Return ShowQuestion(Ui.Main(), "알림", "질문", "", True)
                      End Function)
    End Function

    <Fact>
    Public Sub ShowQuestion_OkAndEnterGiveTrue_CancelAndEscapeGiveFalse()
        Ui.Main()
        Assert.True(Ask(Sub(Prompt) Click(Prompt.Ux_Ok)))
        Assert.True(Ask(Sub(Prompt) Press(Prompt, Keys.Enter)))
        Assert.False(Ask(Sub(Prompt) Click(Prompt.Ux_Cancel)))
        Assert.False(Ask(Sub(Prompt) Press(Prompt, Keys.Escape)))
    End Sub

    <Fact>
    Public Sub ShowQuestion_Unanswered_ClosesAsFalseAfterSevenSeconds()
        Ui.Main()
        Dim Started = Now
        Assert.False(Ask(Nothing))
        ' The range around seven seconds allows for slow showing and closing of the form.
        Assert.InRange((Now - Started).TotalSeconds, 6.5, 12)
    End Sub

    <Fact>
    Public Sub ShowMessage_ShowsItsTexts_AndClosesOnOkOrEscape()
        Ui.Main()
        Dim Texts = Ui.Run(Function()
                               ' NextMessage is set up before ShowMessage so it captures the title
                               ' and both lines of the notice shown next.
                               Dim Shown = NextMessage()
                               ShowMessage(Ui.Main(), "제목", "첫째 줄", "둘째 줄")
                               Return Shown
                           End Function)
        Assert.Equal({"제목", "첫째 줄", "둘째 줄"}, Texts)
        ' CancelShown starts as True, so the assertion fails if the answer action never runs.
        Dim CancelShown = True
        Ui.Run(Sub()
                   Answer(Of Form_Message)(Sub(Notice)
                                               ' A message hides 취소, unlike a question, which shows
                                               ' it.
                                               CancelShown = Notice.Ux_Cancel.Visible
                                               Press(Notice, Keys.Escape)
                                           End Sub)
                   ShowMessage(Ui.Main(), "제목", "내용")
               End Sub)
        Assert.False(CancelShown)
    End Sub

    Private Shared Function Pick(Answer As Action(Of Form_Select)) As String
        Return Ui.Run(Function()
                          Ui.Answer(Answer)
                          Return ShowSelect(Ui.Main(), "선택", {"가", "나", "다"})
                      End Function)
    End Function

    Private Shared Sub MoveTo(List As Form_Select, Row As Integer)
        List.Grid_01.CurrentCell = List.Grid_01.Rows(Row).Cells(1)
    End Sub

    <Fact>
    Public Sub ShowSelect_EnterOrDoubleClickGiveTheRow_EscapeOrCloseGiveEmpty()
        Ui.Main()
        ' Row 1 holds 나 among the choices 가, 나 and 다.
        Assert.Equal("나", Pick(Sub(List)
                                   MoveTo(List, 1)
                                   Press(List.Grid_01, Keys.Enter)
                               End Sub))
        Assert.Equal("다", Pick(Sub(List)
                                   MoveTo(List, 2)
                                   Raise(List.Grid_01, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 2))
                               End Sub))
        ' Escape and the close button both leave without a pick, so the result is an empty string.
        Assert.Equal("", Pick(Sub(List) Press(List, Keys.Escape)))
        Assert.Equal("", Pick(Sub(List) Click(List.Ux_Close)))
    End Sub

End Class
