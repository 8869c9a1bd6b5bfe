' Stand-in for WMI (the "winmgmts:" monikers of GetObject), which this machine lacks. This
' GetObject, in namespace TOLVSUPT, shadows Interaction.GetObject for the program: a "winmgmts:"
' moniker gets an object whose ExecQuery lists this machine's serial ports, one for each
' environment variable COM<n> (host:port), with StatusInfo 3 (usable) where that address accepts
' a connection and 4 (not usable) where it does not. Every other moniker goes on to
' Interaction.GetObject.
Imports System.Net.Sockets

Namespace TOLVSUPT

    Public Module WmiStandIn

        Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
            If PathName IsNot Nothing AndAlso PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then
                Return New WmiServices()
            End If
            Return Interaction.GetObject(PathName, [Class])
        End Function

    End Module

    Public Class WmiServices

        Public Function ExecQuery(ByVal query As String) As List(Of SerialPortInfo)
            Dim ports As New List(Of SerialPortInfo)
            For Each entry As DictionaryEntry In Environment.GetEnvironmentVariables()
                Dim name As String = CStr(entry.Key).ToUpperInvariant()
                If name Like "COM#" OrElse name Like "COM##" Then
                    ports.Add(New SerialPortInfo With {
                        .Caption = "Communications Port (" & name & ")",
                        .ProviderType = "RS232 Serial Port",
                        .StatusInfo = If(Answers(CStr(entry.Value)), 3, 4)})
                End If
            Next
            Return ports
        End Function

        Private Shared Function Answers(ByVal address As String) As Boolean
            Dim parts As String() = address.Split(":"c)
            If parts.Length <> 2 Then Return False
            Try
                Using client As New TcpClient()
                    Return client.ConnectAsync(parts(0), CInt(parts(1))).Wait(1000) AndAlso client.Connected
                End Using
            Catch ex As Exception
                Return False
            End Try
        End Function

    End Class

    Public Class SerialPortInfo
        Public Property Caption As String
        Public Property ProviderType As String
        Public Property StatusInfo As Integer
    End Class

End Namespace
