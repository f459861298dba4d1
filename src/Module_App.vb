Imports System.Security.AccessControl
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System.Reflection
Imports AxMSTSCLib

''' <summary>
''' Holds shared application state and helpers. Initial fills Software with the database connection
''' string and two flags kept in the registry, and the rest of the program reads them from there.
''' The Show functions put text into a dialog, show it modally over Owner and return what it
''' recorded. The other helpers drag or resize borderless windows through Win32 messages, trim the
''' working set, turn on double buffering and flatten an MDI client area.
''' </summary>
Public Module Module_App

    ''' <summary>
    ''' One row of the server list, kept together with the Remote Desktop control that belongs to
    ''' it.
    ''' </summary>
    Public Structure ServerType
        Public xNo As String
        Public xName As String
        Public xIp As String
        Public xId As String
        Public xPass As String
        Public xState As String
        Public xData As String
        Public xClient As AxMsRdpClient9NotSafeForScripting
    End Structure

    Public Structure SoftwareType
        Public Connect As String
        Public DConnect As Boolean
        Public Confirm As Boolean
    End Structure

    Public Software As SoftwareType


    <DllImport("user32", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Private Function ReleaseCapture() As Integer
    End Function

    Private Declare Function GetWindowLong Lib "user32" Alias "GetWindowLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer) As Integer
    Private Declare Function SetWindowLong Lib "user32" Alias "SetWindowLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
    Private Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Integer

    Public Sub Initial()
        With Software

            ' The path is built from Application.StartupPath and the file name Data.mdb, opened
            ' through the Jet 4.0 OLE DB provider.
            .Connect = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & ".\Data.mdb"
            ' On first run ReadData writes the default False, so both flags exist under the key
            ' afterwards.
            .DConnect = ReadData("Software\SOLTATO\Server Control", "DConnect", False)
            .Confirm = ReadData("Software\SOLTATO\Server Control", "Confirm", False)

        End With
    End Sub

#Region "xDrag"
    Public Sub xDrag(Handle As Integer)
        ' Releasing the capture first lets the sent WM_NCLBUTTONDOWN with HTCAPTION (2) start the
        ' system move loop, as if a title bar had been grabbed.
        ReleaseCapture()
        SendMessage(Handle, &HA1, &H2, 0)
    End Sub

    Private Const GWL_EXSTYLE = (-20)
    Private Const WS_EX_CLIENTEDGE = &H200
    Private Const SWP_NOSIZE = &H1UI
    Private Const SWP_NOMOVE = &H2UI
    Private Const SWP_NOZORDER = &H4UI
    Private Const SWP_NOACTIVATE = &H10UI
    Private Const SWP_FRAMECHANGED = &H20UI
    Private Const SWP_NOOWNERZORDER = &H200UI
    Public Sub xResize(Handle As Integer)
        ReleaseCapture()
        ' Same approach with hit-test HTBOTTOMRIGHT (&H11), which starts a resize from the
        ' lower-right corner.
        SendMessage(Handle, &HA1, &H11, 0)
    End Sub
#End Region

#Region "ShowMessage , Question"
    Public Sub ShowMessage(Owner As Form, Title As String, Data1 As String, Optional Data2 As String = "", Optional Close As Boolean = True)
        With Form_Message
            .Text = Title
            .Label_Up.Text = Title
            .Label_01.Text = Data1
            .Label_02.Text = Data2
            .AutoClose = Close
            .ShowDialog(Owner)
        End With
    End Sub
    '
    Public Function ShowQuestion(Owner As Form, Title As String, Data1 As String, Optional Data2 As String = "", Optional Close As Boolean = True) As Boolean
        With Form_Quetion
            .Text = Title
            .Label_Up.Text = Title
            .Label_01.Text = Data1
            .Label_02.Text = Data2
            ' This is set before ShowDialog because the dialog's Load handler reads it.
            .AutoClose = Close
            .ShowDialog(Owner)
            ' The With expression is evaluated once, so Result comes from the instance that was
            ' shown, even though that form disposes itself while closing.
            Return .Result
        End With
    End Function

#End Region

    Public Function ShowSelect(Owner As Form, Title As String, Data As String()) As String
        With Form_Select
            .Text = Title
            .Label_Up.Text = Title
            .List = Data
            .ShowDialog(Owner)
            Return .Result
        End With
    End Function

#Region "xMemory"
    <DllImport("kernel32", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True, _
     CallingConvention:=CallingConvention.StdCall)> _
    Private Function SetProcessWorkingSetSize( _
       ByVal hProcess As IntPtr, _
       ByVal dwMinimumWorkingSetSize As Int32, _
       ByVal dwMaximumWorkingSetSize As Int32) _
           As Int32
    End Function

    Public Sub xMemory()
        Try
            System.GC.Collect()
            System.GC.WaitForPendingFinalizers()
            Dim ps = System.Diagnostics.Process.GetCurrentProcess()
            ' Passing -1 for both sizes asks Windows to trim the working set. The collection and
            ' finalizer wait run first so that freed managed memory is already released. Any
            ' failure is ignored.
            Call SetProcessWorkingSetSize(ps.Handle, -1, -1)
        Catch
        End Try
    End Sub
#End Region

#Region "DoubleBuffer"
    Public Sub DoubleBuffer(Grid As DataGridView)

        ' DoubleBuffered is protected, so it is set through reflection. The overloads differ only
        ' in parameter type.
        Dim piGrid As PropertyInfo = Grid.GetType.GetProperty("DoubleBuffered", BindingFlags.NonPublic Or BindingFlags.Instance)
        piGrid.SetValue(Grid, True, Nothing)

    End Sub
    Public Sub DoubleBuffer(View As ListView)

        Dim piView As PropertyInfo = View.GetType.GetProperty("DoubleBuffered", BindingFlags.NonPublic Or BindingFlags.Instance)
        piView.SetValue(View, True, Nothing)

    End Sub
    Public Sub DoubleBuffer(Panel As Panel)

        Dim piPanel As PropertyInfo = Panel.GetType.GetProperty("DoubleBuffered", BindingFlags.NonPublic Or BindingFlags.Instance)
        piPanel.SetValue(Panel, True, Nothing)

    End Sub


#End Region

#Region "Mdi Flat"
    Public Sub SetFlat(Form As Form)

        ' Only the first MdiClient among the direct children is changed; the loop then exits.
        For Each Child As Control In Form.Controls

            Dim Flat = TryCast(Child, MdiClient)
            If Flat Is Nothing Then Continue For

            Dim StyleEx = GetWindowLong(Child.Handle, GWL_EXSTYLE)
            StyleEx = StyleEx And Not WS_EX_CLIENTEDGE
            SetWindowLong(Child.Handle, GWL_EXSTYLE, StyleEx)
            ' The window keeps its size, position and z-order, and only its frame is recalculated so
            ' the removed edge disappears.
            SetWindowPos(Flat.Handle, IntPtr.Zero, 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE Or SWP_NOZORDER Or SWP_NOACTIVATE Or SWP_FRAMECHANGED Or SWP_NOOWNERZORDER)
            Flat.BackColor = Color.FromArgb(38, 38, 38)

            Exit For

        Next

    End Sub
#End Region


End Module
