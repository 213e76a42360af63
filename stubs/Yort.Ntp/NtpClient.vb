' Stand-in for the Yort.Ntp library, which no registry here serves: a real SNTP request over UDP
' port 123 to the named server.
Imports System.Net.Sockets
Imports System.Threading.Tasks

Public Class NtpClient
    Private ReadOnly server As String

    Public Sub New(server As String)
        Me.server = server
    End Sub

    Public Function RequestTimeAsync() As Task(Of RequestTimeResult)
        Return Task.Run(AddressOf RequestTime)
    End Function

    Private Function RequestTime() As RequestTimeResult
        Dim packet(47) As Byte
        packet(0) = &H1B ' leap indicator 0, version 3, mode 3 (client)
        Using udp As New UdpClient()
            udp.Client.ReceiveTimeout = 5000
            udp.Connect(server, 123)
            udp.Send(packet, packet.Length)
            Dim remote As Net.IPEndPoint = Nothing
            Dim reply = udp.Receive(remote)
            ' Transmit timestamp: seconds since 1900 at bytes 40-43, the fraction at 44-47, big-endian.
            Dim seconds As ULong = 0, fraction As ULong = 0
            For i = 0 To 3
                seconds = (seconds << 8) Or reply(40 + i)
                fraction = (fraction << 8) Or reply(44 + i)
            Next
            Dim ms = seconds * 1000UL + (fraction * 1000UL) \ &H100000000UL
            Return New RequestTimeResult(New DateTime(1900, 1, 1, 0, 0, 0, DateTimeKind.Utc).AddMilliseconds(ms))
        End Using
    End Function
End Class

Public Class RequestTimeResult
    Public Sub New(ntpTime As DateTime)
        Me.NtpTime = ntpTime
    End Sub

    Public ReadOnly Property NtpTime As DateTime
End Class
