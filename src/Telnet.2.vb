' Holds the form's telnet connection state: a TCP client with a fixed host and port, one Windows
' Forms timer, shutdown and restart flags, last-run timestamps and enable switches per task, and a
' constructor that builds the form's controls.
Imports System.Net.Sockets

Partial Class Telnet
    Inherits System.Windows.Forms.Form

#Region "TELNET Variables"

    ''' <summary>
    ''' Evaluated as the form is constructed, before InitializeComponent runs.
    ''' </summary>
    Dim telnetTXtext As String = UsData(0)
    Private RemoteHost As String = "bld.dxscape.com"
    Private RemotePort As Integer = 8000
    ''' <summary>
    ''' Created unconnected when the form is constructed.
    ''' </summary>
    Friend objSck As New TcpClient
    Private Property UnifiedTimer As New System.Windows.Forms.Timer
    Dim requestTelnetShutdown As Boolean = False
    Dim requestTelnetRestart As Boolean = False

    ''' <summary>
    ''' MinValue is the earliest possible DateTime, marking each task as never run.
    ''' </summary>
    Private lastRun_TELNET As DateTime = DateTime.MinValue
    Private lastRun_TelnetDEL As DateTime = DateTime.MinValue
    Private lastRun_Msg As DateTime = DateTime.MinValue
    Private lastRun_PEDck As DateTime = DateTime.MinValue

    ''' <summary>
    ''' Only the two telnet tasks start enabled.
    ''' </summary>
    Private telnetEnabled As Boolean = True
    Private telnetDelEnabled As Boolean = True
    Private msgEnabled As Boolean = False
    Private msgProcessEnabled As Boolean = False
    Private pedckEnabled As Boolean = False

    Private NextWarningCount As Integer = 0
    Dim isRunning As Boolean = False

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
