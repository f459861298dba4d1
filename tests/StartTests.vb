''' <summary>
''' Checks start-up, the title-bar buttons, the side buttons and the settings dialog. Part of this
''' runs in this process through Ui.Main, and part launches App.exe under Mono on a private Xvfb
''' display. The launched program gets a new HOME, so its Mono registry, where the install day is
''' kept, starts empty unless a test writes values.xml there first. EndsWhileAnswering then drives
''' it with xdotool, pressing Enter each second to answer any open notice or question, and reports
''' whether it exited.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' This is the program's own key, not the test key of RegistryTests. The install day and both
    ''' settings are read from here.
    ''' </summary>
    Private Const Key = "Software\SOLTATO\Server Control"

    <Fact>
    Public Sub Start_ShowsControlView_TicksClock_AndRecordsInstallDay()
        Dim Main = Ui.Main()
        Dim First = Ui.Run(Function() Main.Label_03.Text)
        ' Just over a second lets the clock label change at least once.
        Threading.Thread.Sleep(1100)
        Ui.Run(Sub()
                   Assert.Equal("서버 제어", StartTitle)
                   Assert.Same(My.MyProject.Forms.Form_xControl, StartView)
                   Assert.NotEqual(First, Main.Label_03.Text)
                   Assert.NotNull(Main.Picture_01.Image)
                   ' Start records today's date as yyyyMMdd under Install.
                   Assert.Equal(Format(Now, "yyyyMMdd"), ReadData(Key, "Install", ""))
               End Sub)
    End Sub

    <Fact>
    Public Sub Start_AfterThreeDays_ShowsExpiryAndEnds()
        Dim Home = NewHome()
        ' Mono keeps CurrentUser registry values as XML under the home folder, with the key path
        ' in lower case. Writing values.xml here gives the new program an install day three days
        ' ago.
        Dim Values = Path.Combine(Home, ".mono/registry/CurrentUser/software/soltato/server control")
        Directory.CreateDirectory(Values)
        File.WriteAllText(Path.Combine(Values, "values.xml"), "<values><value name=""Install"" type=""string"">" & Format(Now.AddDays(-3), "yyyyMMdd") & "</value></values>")
        Using Screen As New Display(), App = Launch(Home, Screen)
            ' The notice closes on Enter; the program must then end without showing its window.
            Assert.True(EndsWhileAnswering(App, Screen, Nothing))
            Assert.Equal(0, App.ExitCode)
            ' Exit code 0, together with an empty search, shows the program ended normally without
            ' a visible SERVER CONTROL window.
            Assert.Equal("", Xdotool(Screen, "search --onlyvisible --name ""^SERVER CONTROL$"""))
        End Using
    End Sub

    <Fact>
    Public Sub Close_EndsOnlyWhenConfirmed()
        Dim Main = Ui.Main()
        Dim Asked = ""
        ' The close question is answered with 취소, and Asked keeps its text for the check below.
        Ui.Answer(Of Form_Quetion)(Sub(Prompt)
                                       Asked = Prompt.Label_01.Text
                                       Click(Prompt.Ux_Cancel)
                                   End Sub)
        Ui.Run(Sub() Click(Main.Ux_Close))
        Assert.Equal("프로그램을 종료합니다.", Asked)
        ' After 취소 the main window stays visible.
        Assert.True(Ui.Run(Function() Main.Visible))

        ' The confirmed close is tried in a separately launched App.exe with its own home.
        Using Screen As New Display(), App = Launch(NewHome(), Screen)
            ' --sync makes xdotool wait until the window is visible before the click is sent.
            Xdotool(Screen, "search --sync --onlyvisible --name ""^SERVER CONTROL$""")
            ' The 952 x 634 window opens centred on the 1280 x 1024 screen; the close button's centre
            ' is at (937, 15) in it.
            Dim X = (1280 - 952) \ 2 + 937
            Dim Y = (1024 - 634) \ 2 + 15
            ' Enter answers the close question as 확인, since ShowQuestion returns True for Enter.
            Assert.True(EndsWhileAnswering(App, Screen, "mousemove " & X & " " & Y & " click 1"))
            Assert.Equal(0, App.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub TitleButtons_MaximizeAndRestore_SwapTheImage()
        Dim Main = Ui.Main()
        ' IsState is private and is read by reflection; True means maximised.
        Dim Maximized = GetType(Form_Main).GetField("IsState", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Ui.Run(Sub()
                   Dim Before = Main.Ux_Max.UxImage
                   Click(Main.Ux_Max)
                   Assert.True(CBool(Maximized.GetValue(Main)))
                   Assert.NotSame(Before, Main.Ux_Max.UxImage)
                   ' A double click on Label_02 restores the window again.
                   Raise(Main.Label_02, "OnDoubleClick", EventArgs.Empty)
                   Assert.False(CBool(Maximized.GetValue(Main)))
               End Sub)
    End Sub

    <Fact>
    Public Sub SideButtons_SwitchViews_AndOpenSettings()
        Dim Main = Ui.Main()
        Dim Opened = False
        Ui.Answer(Of Form_Setting)(Sub(Setting)
                                       Opened = True
                                       ' Ux_02 closes the dialog without saving, as the last test
                                       ' checks.
                                       Click(Setting.Ux_02)
                                   End Sub)
        Ui.Run(Sub()
                   Click(Main.Ux_03)
                   Assert.True(Opened)
                   ' A new database is made first so that the server view's search has something
                   ' to read.
                   NewDatabase()
                   Click(Main.Ux_02)
                   Assert.Equal("서버 관리", Main.Label_04.Text)
                   Assert.Same(My.MyProject.Forms.Form_xServer, Main.Panel_00.Controls(0))
                   Click(Main.Ux_01)
                   Assert.Equal("서버 제어", StartTitle)
                   Assert.Same(My.MyProject.Forms.Form_xControl, StartView)
               End Sub)
    End Sub

    <Fact>
    Public Sub Settings_ShowSavedFlags_SaveStoresBoth_CloseAndEscapeDiscard()
        Dim Main = Ui.Main()
        Dim Shown As Boolean() = Nothing
        Dim Notice As List(Of String) = Nothing
        Ui.Run(Sub()
                   Software.DConnect = True
                   ' The flags are set to True and False in code, so the dialog must show exactly
                   ' these values.
                   Software.Confirm = False
                   Answer(Of Form_Setting)(Sub(Setting)
                                               Shown = {Setting.Check_01.UxCheck, Setting.Check_02.UxCheck}
                                               ' Clicking each box toggles it, turning the pair
                                               ' into False and True.
                                               Raise(Setting.Check_01, "OnClick", EventArgs.Empty)
                                               Raise(Setting.Check_02, "OnClick", EventArgs.Empty)
                                               ' NextMessage is set up before Ux_01 saves, so it
                                               ' captures the notice that follows.
                                               Notice = NextMessage()
                                               Click(Setting.Ux_01)
                                           End Sub)
                   Click(Main.Ux_03)
               End Sub)
        Assert.Equal({True, False}, Shown)
        Assert.Equal("설정을 저장했습니다.", Notice(1))
        ' Saving changes both flags in memory and writes them to the registry as text.
        Assert.False(Software.DConnect)
        Assert.True(Software.Confirm)
        Assert.Equal("False", ReadData(Key, "DConnect", ""))
        Assert.Equal("True", ReadData(Key, "Confirm", ""))

        ' Each pass toggles Check_02 and then leaves by Ux_02 or by Escape. Confirm must stay True
        ' in memory and in the registry both times.
        For Each Leave As Action(Of Form_Setting) In {Sub(Setting As Form_Setting) Click(Setting.Ux_02), Sub(Setting As Form_Setting) Press(Setting, Keys.Escape)}
            Ui.Run(Sub()
                       Answer(Of Form_Setting)(Sub(Setting)
                                                   Raise(Setting.Check_02, "OnClick", EventArgs.Empty)
                                                   Leave(Setting)
                                               End Sub)
                       Click(Main.Ux_03)
                   End Sub)
            Assert.True(Software.Confirm)
            Assert.Equal("True", ReadData(Key, "Confirm", ""))
        Next
    End Sub

    Private Shared Function NewHome() As String
        ' A unique folder under temp, so each launched program starts with an empty Mono registry.
        Dim Home = Path.Combine(Path.GetTempPath(), "Home_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Home)
        Return Home
    End Function

''' <summary>
    ''' A new X display of its own for a separate App.exe, so that xdotool sees only that program.
    ''' </summary>
    Private Class Display
        Implements IDisposable

        ''' <summary>
        ''' -displayfd 1 makes Xvfb pick a free display number and write it to standard output. The
        ''' 1280x1024 screen is what the close-button click is computed from.
        ''' </summary>
        Public ReadOnly Server As Process = Process.Start(New ProcessStartInfo("Xvfb", "-displayfd 1 -nolisten tcp -screen 0 1280x1024x24") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ''' <summary>
        ''' Name is ':' followed by that number, the form that DISPLAY expects.
        ''' </summary>
        Public ReadOnly Name As String = ":" & Server.StandardOutput.ReadLine()

        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Kill()
        End Sub
    End Class

    ''' <summary>
    ''' Starts App.exe under Mono on Screen as a new user whose home is Home.
    ''' </summary>
    Private Shared Function Launch(Home As String, Screen As Display) As Process
        ' App.exe is taken from beside the test assembly, and its path is quoted so spaces in it
        ' survive.
        Dim Start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App.exe") & """") With {.UseShellExecute = False}
        ' HOME decides where Mono keeps this user's registry, and DISPLAY puts the program's
        ' windows on Screen.
        Start.EnvironmentVariables("HOME") = Home
        Start.EnvironmentVariables("DISPLAY") = Screen.Name
        Return Process.Start(Start)
    End Function

    ''' <summary>
    ''' Does Action with xdotool once, then presses Enter each second until the program ends or
    ''' twenty seconds pass.
    ''' </summary>
    Private Shared Function EndsWhileAnswering(App As Process, Screen As Display, Action As String) As Boolean
        If Action IsNot Nothing Then Xdotool(Screen, Action)
        ' There are up to twenty one-second waits. Enter is sent only after a wait in which the
        ' program did not exit.
        For Each Attempt In Enumerable.Range(0, 20)
            If App.WaitForExit(1000) Then Return True
            Xdotool(Screen, "key Return")
        Next
        ' A program still running after the last wait is killed so it does not outlive the test.
        App.Kill()
        Return False
    End Function

    Private Shared Function Xdotool(Screen As Display, Arguments As String) As String
        ' timeout stops xdotool after twenty seconds, so a --sync search that never matches cannot
        ' hang the test.
        Dim Start As New ProcessStartInfo("timeout", "20 xdotool " & Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Start.EnvironmentVariables("DISPLAY") = Screen.Name
        Using Tool = Process.Start(Start)
            ' Reading the output to the end before WaitForExit keeps a full pipe from blocking
            ' xdotool.
            Dim Output = Tool.StandardOutput.ReadToEnd()
            Tool.WaitForExit()
            ' Trimming makes a search that finds nothing come back as "".
            Return Output.Trim()
        End Using
    End Function

End Class
