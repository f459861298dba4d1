' Stand-in for the Remote Desktop ActiveX control (AxMSTSCLib / MSTSCLib), which exists only on
' Windows. It speaks no RDP: Connect opens a TCP connection to Server on AdvancedSettings9.RDPPort
' and reports the outcome through the control's events on the UI thread, and while logged in the
' control paints the server and the user name. Only the members the program calls are here.

Namespace MSTSCLib

    ''' <summary>
    ''' Connection settings; AdvancedSettings9 and AdvancedSettings2 give the same object here.
    ''' </summary>
    Public Class IMsRdpClientAdvancedSettings8
        Public Property RDPPort As Integer = 3389
        Public Property ClearTextPassword As String
        Public Property EnableCredSspSupport As Boolean
        Public Property SmartSizing As Boolean
    End Class

    Public Class IMsRdpClientNonScriptable4
        Public Property AllowCredentialSaving As Boolean
        Public Property PromptForCredentials As Boolean
        Public Property PromptForCredsOnClient As Boolean
    End Class

End Namespace

Namespace AxMSTSCLib

    ''' <summary>
    ''' The stand-in never fails a logon or fatally, so these two carry nothing; the program's
    ''' handlers only name their types.
    ''' </summary>
    Public Class IMsTscAxEvents_OnLogonErrorEvent
    End Class

    ''' <summary>
    ''' discReason 1 is a local disconnect, 516 a connection that could not be opened.
    ''' </summary>
    Public Class IMsTscAxEvents_OnDisconnectedEvent
        Public ReadOnly discReason As Integer
        Public Sub New(discReason As Integer)
            Me.discReason = discReason
        End Sub
    End Class

    Public Class IMsTscAxEvents_OnFatalErrorEvent
    End Class

    Public Class AxMsRdpClient9NotSafeForScripting
        Inherits Control

        Public Event OnConnecting As EventHandler
        Public Event OnConnected As EventHandler
        Public Event OnLoginComplete As EventHandler
        Public Event OnLogonError(sender As Object, e As IMsTscAxEvents_OnLogonErrorEvent)
        Public Event OnDisconnected(sender As Object, e As IMsTscAxEvents_OnDisconnectedEvent)
        Public Event OnFatalError(sender As Object, e As IMsTscAxEvents_OnFatalErrorEvent)

        Public Property Server As String
        Public Property UserName As String
        Public Property DesktopWidth As Integer
        Public Property DesktopHeight As Integer
        Public ReadOnly Property AdvancedSettings9 As New MSTSCLib.IMsRdpClientAdvancedSettings8

        Public ReadOnly Property AdvancedSettings2 As MSTSCLib.IMsRdpClientAdvancedSettings8
            Get
                Return AdvancedSettings9
            End Get
        End Property

        Private ReadOnly Ocx As New MSTSCLib.IMsRdpClientNonScriptable4
        Private Link As TcpClient
        Private LoggedIn As Boolean

        Public Function GetOcx() As Object
            Return Ocx
        End Function

        ''' <summary>
        ''' Returns at once after OnConnecting; OnConnected and OnLoginComplete, or OnDisconnected,
        ''' follow when the connection opens or fails.
        ''' </summary>
        Public Sub Connect()
            If Not IsHandleCreated Then CreateHandle()
            Dim Client As New TcpClient
            Link = Client
            RaiseEvent OnConnecting(Me, EventArgs.Empty)
            Client.BeginConnect(Server, AdvancedSettings9.RDPPort,
                                Sub(Result)
                                    Try
                                        BeginInvoke(New Action(Sub() Opened(Client, Result)))
                                    Catch
                                    End Try
                                End Sub, Nothing)
        End Sub

        Private Sub Opened(Client As TcpClient, Result As IAsyncResult)
            ' A Disconnect or a new Connect in the meantime has already dropped this connection.
            If Client IsNot Link Then Return
            Try
                Client.EndConnect(Result)
            Catch
                Link = Nothing
                Client.Close()
                RaiseEvent OnDisconnected(Me, New IMsTscAxEvents_OnDisconnectedEvent(516))
                Return
            End Try
            RaiseEvent OnConnected(Me, EventArgs.Empty)
            LoggedIn = True
            Invalidate()
            RaiseEvent OnLoginComplete(Me, EventArgs.Empty)
        End Sub

        Public Sub Disconnect()
            If Link Is Nothing Then Return
            Link.Close()
            Link = Nothing
            LoggedIn = False
            Invalidate()
            RaiseEvent OnDisconnected(Me, New IMsTscAxEvents_OnDisconnectedEvent(1))
        End Sub

        Public Sub UpdateSessionDisplaySettings(ulDesktopWidth As UInteger, ulDesktopHeight As UInteger, ulPhysicalWidth As UInteger, ulPhysicalHeight As UInteger, ulOrientation As UInteger, ulDesktopScaleFactor As UInteger, ulDeviceScaleFactor As UInteger)
            DesktopWidth = CInt(ulDesktopWidth)
            DesktopHeight = CInt(ulDesktopHeight)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If LoggedIn Then
                e.Graphics.Clear(Color.SteelBlue)
                TextRenderer.DrawText(e.Graphics, Server & vbCrLf & UserName, Font, ClientRectangle, Color.White, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If Link IsNot Nothing Then Link.Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
