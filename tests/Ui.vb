''' <summary>
''' Runs the program's forms on one UI thread shared by all tests, as the program runs them on its
''' own thread: the default form instances belong to the thread that first uses them. The helpers
''' click, press keys and answer modal dialogs the way a user's input reaches the forms.
''' </summary>
Friend Module Ui

    Private ReadOnly Host As Control = Start()

    Private Function Start() As Control
        Dim Ready As New ManualResetEvent(False)
        Dim Made As Control = Nothing
        Dim Worker As New Thread(Sub()
                                     Made = New Control()
                                     Made.CreateControl()
                                     Ready.Set()
                                     Application.Run()
                                 End Sub) With {.IsBackground = True}
        Worker.SetApartmentState(ApartmentState.STA)
        Worker.Start()
        Ready.WaitOne()
        Return Made
    End Function

    Public Sub Run(Action As Action)
        Host.Invoke(Action)
    End Sub

    Public Function Run(Of T)(Action As Func(Of T)) As T
        Return CType(Host.Invoke(Action), T)
    End Function

    ''' <summary>
    ''' The view title and the view in front right after the main window first showed.
    ''' </summary>
    Public StartTitle As String
    Public StartView As Control

    ''' <summary>
    ''' The main window, shown once as the program shows it at start.
    ''' </summary>
    Public Function Main() As Form_Main
        Return Run(Function()
                       With My.MyProject.Forms.Form_Main
                           If Not .Visible Then
                               .Show()
                               StartTitle = .Label_04.Text
                               StartView = .Panel_00.Controls(0)
                           End If
                       End With
                       Return My.MyProject.Forms.Form_Main
                   End Function)
    End Function

    ''' <summary>
    ''' Waits on the test thread, letting the UI thread work, until Condition holds on the UI thread.
    ''' </summary>
    Public Function WaitFor(Condition As Func(Of Boolean), Optional Seconds As Double = 5) As Boolean
        Dim Limit = Now.AddSeconds(Seconds)
        Do Until Run(Condition)
            If Now > Limit Then Return False
            Thread.Sleep(50)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Does Action, on the UI thread, to the first visible form of exactly type T once one is open,
    ''' so a test can answer a dialog that the code under test shows modally.
    ''' </summary>
    Public Sub Answer(Of T As Form)(Action As Action(Of T))
        Dim Poll As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Poll.Tick, Sub()
                                  For Each Open As Form In Application.OpenForms
                                      If Open.GetType() Is GetType(T) AndAlso Open.Visible Then
                                          Poll.Dispose()
                                          Action(CType(Open, T))
                                          Exit For
                                      End If
                                  Next
                              End Sub
        Poll.Start()
    End Sub

    ''' <summary>
    ''' Answers the next notice and gives back the texts it showed, title first.
    ''' </summary>
    Public Function NextMessage() As List(Of String)
        Dim Texts As New List(Of String)
        Answer(Of Form_Message)(Sub(Notice)
                                    Texts.AddRange({Notice.Label_Up.Text, Notice.Label_01.Text, Notice.Label_02.Text})
                                    Click(Notice.Ux_Ok)
                                End Sub)
        Return Texts
    End Function

    Public Sub Click(Target As Control)
        Raise(Target, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    Public Sub Press(Target As Control, Key As Keys)
        Raise(Target, "OnKeyDown", New KeyEventArgs(Key))
    End Sub

    ''' <summary>
    ''' Calls a control's protected On... method, as the control's own input handling does.
    ''' </summary>
    Public Sub Raise(Target As Control, Name As String, Args As EventArgs)
        Target.GetType().GetMethod(Name, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {Args.GetType()}, Nothing).Invoke(Target, {Args})
    End Sub

    ''' <summary>
    ''' Points Software.Connect at a new Data.mdb made from the shipped schema, named as Initial
    ''' names the one beside the program.
    ''' </summary>
    Public Sub NewDatabase()
        Dim Folder = IO.Path.Combine(IO.Path.GetTempPath(), "App_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Folder)
        IO.File.WriteAllBytes(IO.Path.Combine(Folder, "Data.mdb"), {})
        Software.Connect = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Folder & ".\Data.mdb"
        Dim Data As New Class_Data
        Assert.True(Data.Connect())
        Assert.True(Data.Execute(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data.sql"))))
        Data.Exit()
    End Sub

End Module
