' Stand-in for the caller-ID device: it sends a caller's number as one UDP datagram to the
' program's listener (Portdinle) on 127.0.0.1.
Imports System.Net.Sockets
Imports System.Text

Module ArayanNumara
    Sub Gonder(numara As String, port As Integer)
        Using istemci As New UdpClient()
            Dim veri As Byte() = Encoding.UTF8.GetBytes(numara)
            istemci.Send(veri, veri.Length, "127.0.0.1", port)
        End Using
    End Sub
End Module
