' Stand-in for the multiplex unit itself, a device that these machines lack: a plain program that
' holds the unit's word memory (65536 words) and answers the serial frames that the support tool
' builds (src/mdlCom.vb), here over TCP, one connection at a time. A frame is ESC, "W" or "R",
' address (4 hex digits), word count (4), for "W" a 4-digit field and the data words, then a
' checksum (byte sum from ESC on, modulo 256, two hex digits) and CR LF. A wrong checksum gets
' NAK; a write stores its data words from its address and gets ACK CR LF; a read gets ESC "A",
' its count of words from its address, the checksum, CR LF. Nothing more than its memory.
Public Class UnitServer

    Public ReadOnly Words(65535) As Integer
    Public Log As Action(Of String) = AddressOf Console.WriteLine

    Private ReadOnly listener As TcpListener
    Private current As TcpClient

    Public Sub New(ByVal address As IPAddress, ByVal port As Integer)
        listener = New TcpListener(address, port)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    ''' <summary>Sets words from lines "AAAA=WWWW" (hex), as the unit's own inputs would.</summary>
    Public Sub SetWord(ByVal line As String)
        Dim parts As String() = line.Trim().Split("="c)
        If parts.Length <> 2 Then Return
        SyncLock Words
            Words(Convert.ToInt32(parts(0), 16)) = Convert.ToInt32(parts(1), 16)
        End SyncLock
    End Sub

    Public Sub Start()
        listener.Start()
        Dim serving As New Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
        If current IsNot Nothing Then current.Close()
    End Sub

    Private Sub Serve()
        Do
            Try
                current = listener.AcceptTcpClient()
            Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
                Return
            End Try
            Try
                Using client As TcpClient = current
                    Dim stream As NetworkStream = client.GetStream()
                    Dim frame As New StringBuilder
                    Dim b As Integer = stream.ReadByte()
                    Do While b >= 0
                        If b = 27 Then frame.Clear()
                        frame.Append(ChrW(b))
                        If b = 10 AndAlso frame.Length > 0 AndAlso frame(0) = ChrW(27) Then
                            Dim reply As Byte() = Encoding.GetEncoding(28591).GetBytes(Answer(frame.ToString()))
                            stream.Write(reply, 0, reply.Length)
                            frame.Clear()
                        End If
                        b = stream.ReadByte()
                    Loop
                End Using
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is ObjectDisposedException
            End Try
        Loop
    End Sub

    ''' <summary>The reply to one frame, ESC to CR LF.</summary>
    Public Function Answer(ByVal frame As String) As String
        Dim body As String = frame.TrimEnd(ChrW(13), ChrW(10))
        Dim reply As String
        If body.Length < 12 OrElse Sum(body.Substring(0, body.Length - 2)) <> body.Substring(body.Length - 2) Then
            reply = ChrW(&H15) & vbCrLf
        Else
            Dim address As Integer = Convert.ToInt32(body.Substring(2, 4), 16)
            Dim count As Integer = Convert.ToInt32(body.Substring(6, 4), 16)
            SyncLock Words
                If body(1) = "W"c Then
                    Dim data As String = body.Substring(14, body.Length - 16)
                    For i As Integer = 0 To data.Length \ 4 - 1
                        Words((address + i) And &HFFFF) = Convert.ToInt32(data.Substring(i * 4, 4), 16)
                    Next
                    reply = ChrW(6) & vbCrLf
                Else
                    Dim answerText As New StringBuilder(ChrW(27) & "A")
                    For i As Integer = 0 To count - 1
                        answerText.Append(Words((address + i) And &HFFFF).ToString("X4"))
                    Next
                    reply = answerText.ToString() & Sum(answerText.ToString()) & vbCrLf
                End If
            End SyncLock
        End If
        Log(Printable(body) & "  ->  " & Printable(reply.TrimEnd(ChrW(13), ChrW(10))))
        Return reply
    End Function

    Private Shared Function Sum(ByVal text As String) As String
        Dim total As Integer = 0
        For Each c As Char In text
            total += AscW(c)
        Next
        Return (total Mod 256).ToString("X2")
    End Function

    Private Shared Function Printable(ByVal text As String) As String
        Return text.Replace(ChrW(27), "<ESC>").Replace(ChrW(6), "<ACK>").Replace(ChrW(&H15), "<NAK>")
    End Function

End Class
