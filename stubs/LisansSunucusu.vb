' Stand-in for the membership (licence) server that Form7 asks over HTTP. It listens on
' 127.0.0.1 and answers every request with "0" (no member record): it always refuses.
' The program reaches it as its HTTP proxy: http_proxy=http://127.0.0.1:PORT.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module LisansSunucusu
    Sub Dinle(port As Integer)
        Dim dinleyici As New TcpListener(IPAddress.Loopback, port)
        dinleyici.Start()
        Do
            Using istemci As TcpClient = dinleyici.AcceptTcpClient(), akis As NetworkStream = istemci.GetStream()
                Dim okuyucu As New StreamReader(akis, Encoding.ASCII)
                ' The request line and headers end with an empty line; a GET has no body.
                Do
                    Dim satir As String = okuyucu.ReadLine()
                    If String.IsNullOrEmpty(satir) Then Exit Do
                Loop
                Dim yanit As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/plain" & vbCrLf & "Content-Length: 1" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & "0")
                akis.Write(yanit, 0, yanit.Length)
            End Using
        Loop
    End Sub
End Module
