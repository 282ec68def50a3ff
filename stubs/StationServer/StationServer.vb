' Stand-in for the station server behind add.php, which can't be had here.
' Usage: StationServer PORT STATIONSFILE. It listens on 127.0.0.1 only and answers GET .../add.php,
' asked directly or through it as a proxy, by appending the decoded name, url and code as one
' tab-separated line to STATIONSFILE.
Module StationServer

  Sub Main(ByVal args As String())
    Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
    listener.Start()
    Console.WriteLine("Station server stand-in on 127.0.0.1:" & args(0))
    Do
      Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
        Dim reader As New StreamReader(stream)
        Dim request As String() = reader.ReadLine().Split(" "c)
        Do While reader.ReadLine() <> ""
        Loop
        Dim target As String() = request(1).Split({"?"c}, 2)
        Dim status As String = "404 Not Found"
        If request(0) = "GET" AndAlso target(0).EndsWith("/add.php") Then
          Dim fields = Web.HttpUtility.ParseQueryString(If(target.Length > 1, target(1), ""))
          File.AppendAllText(args(1), fields("name") & vbTab & fields("url") & vbTab & fields("code") & vbLf)
          status = "200 OK"
        End If
        Dim answer As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: 0" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(answer, 0, answer.Length)
      End Using
    Loop
  End Sub
End Module
