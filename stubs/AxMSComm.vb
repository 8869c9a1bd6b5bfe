' Stand-in for the MSComm ActiveX control (AxMSCommLib.AxMSComm and the MSCommLib constants),
' which is not to be had here. It moves bytes between the program and the unit: COM<n> is reached
' at the host:port that the environment variable COM<n> names, over TCP on this machine, since no
' serial port is here. Received bytes are taken on the UI thread by a Windows Forms timer, which
' raises OnComm with CommEvent = comEvReceive. Only the members that frmMon calls.
Imports System.Net.Sockets
Imports System.Text

Namespace MSCommLib

    Public Enum CommEventConstants
        comEventBreak = 1001
        comEventCTSTO = 1002
        comEventDSRTO = 1003
        comEventFrame = 1004
        comEventOverrun = 1006
        comEventCDTO = 1007
        comEventRxOver = 1008
        comEventRxParity = 1009
        comEventTxFull = 1010
    End Enum

    Public Enum OnCommConstants
        comEvSend = 1
        comEvReceive = 2
        comEvCTS = 3
        comEvDSR = 4
        comEvCD = 5
        comEvRing = 6
    End Enum

End Namespace

Namespace AxMSCommLib

    Public Class AxMSComm
        Inherits Control
        Implements ISupportInitialize

        Private client As TcpClient
        Private ReadOnly received As New StringBuilder
        Private WithEvents poll As New Timer With {.Interval = 10}

        Public Property CommPort As Short = 1
        Public Property Settings As String = ""
        Public Property RThreshold As Short
        Public Property SThreshold As Short
        Public Property OcxState As AxHost.State
        Public Property CommEvent As Short

        Public Event OnComm As EventHandler

        Public Sub New()
            MyBase.Visible = False
        End Sub

        Public Property PortOpen As Boolean
            Get
                Return client IsNot Nothing
            End Get
            Set(ByVal value As Boolean)
                If value = PortOpen Then Return
                If value Then
                    Dim address As String = Environment.GetEnvironmentVariable("COM" & CommPort)
                    If String.IsNullOrEmpty(address) Then Throw New InvalidOperationException("COM" & CommPort & " is not set")
                    Dim parts As String() = address.Split(":"c)
                    client = New TcpClient(parts(0), CInt(parts(1)))
                    received.Clear()
                    poll.Start()
                Else
                    poll.Stop()
                    client.Close()
                    client = Nothing
                End If
            End Set
        End Property

        Public WriteOnly Property Output As Object
            Set(ByVal value As Object)
                Dim bytes As Byte() = Encoding.GetEncoding(28591).GetBytes(CStr(value))
                Try
                    client.GetStream().Write(bytes, 0, bytes.Length)
                Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is InvalidOperationException
                    ' A line whose far end is gone loses what is written, as a serial line does.
                End Try
            End Set
        End Property

        Public ReadOnly Property Input As Object
            Get
                Dim text As String = received.ToString()
                received.Clear()
                Return text
            End Get
        End Property

        Public ReadOnly Property InBufferCount As Short
            Get
                Return CShort(received.Length)
            End Get
        End Property

        Private Sub poll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles poll.Tick
            If client Is Nothing Then Return
            Dim socket As Socket = client.Client
            Try
                Dim count As Integer = socket.Available
                If count > 0 Then
                    Dim bytes(count - 1) As Byte
                    count = socket.Receive(bytes)
                    received.Append(Encoding.GetEncoding(28591).GetString(bytes, 0, count))
                End If
            Catch ex As SocketException
                Return
            End Try
            If received.Length > 0 AndAlso RThreshold > 0 Then
                CommEvent = MSCommLib.OnCommConstants.comEvReceive
                RaiseEvent OnComm(Me, EventArgs.Empty)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
