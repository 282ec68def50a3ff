' The main window and the station checker as the program opens them, with a radio stream served
' on 127.0.0.1 and the station server stand-in from stubs/ behind the proxy setting.
Public Class SenderCheckerTests
  ''' <summary>
  ''' Built once when the class is first used; the listener runs in the background for every test,
  ''' and the returned address ends in "/", so links are formed as Radio &amp; "radio.mp3".
  ''' </summary>
  Private Shared ReadOnly Radio As String = ServeRadio()

  <Fact>
  Public Sub MainWindowOpensTheStationChecker()
    Dim checker As SimuRadio18.SenderChecker = OpenChecker()
    Assert.True(checker.Visible)
    ' Opening the checker leaves the main window's station list empty.
    Assert.Empty(MainForm.ListBox1.Items)
    checker.Close()
    MainForm.Close()
  End Sub

  <Fact>
  Public Sub LinkCheckUnlocksAddingOnlyForAnAudioAnswer()
    Dim checker As SimuRadio18.SenderChecker = OpenChecker()
    TestLink(checker, Radio & "radio.mp3")
    Assert.Equal("Alles in ordnung", checker.Label6.Text)
    Assert.Equal(Color.Green, checker.Label6.ForeColor)
    Assert.True(checker.Button2.Enabled)
    checker.Close()
    ' The first checker was closed, and OpenChecker needs exactly one checker open, so a new one
    ' is opened.
    checker = OpenChecker()
    TestLink(checker, Radio & "missing.mp3")
    Assert.Equal("Fehler...", checker.Label6.Text)
    Assert.Equal(Color.Red, checker.Label6.ForeColor)
    Assert.False(checker.Button2.Enabled)
    checker.Close()
    MainForm.Close()
  End Sub

  <Fact>
  Public Sub AddingSendsTheStationAndAnEmptyNameSendsNothing()
    Dim port As Integer = FreePort()
    Dim stations As String = Path.GetTempFileName()
    Dim server As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StationServer.exe")
    Dim start As New ProcessStartInfo("mono", """" & server & """ " & port & " """ & stations & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
    ' Saved here and restored in Finally, so the proxy change does not reach other tests.
    Dim proxy As IWebProxy = WebRequest.DefaultWebProxy
    Using station As Process = Process.Start(start)
      Try
        ' Blocks until the server prints its start line, so it is listening before any request.
        station.StandardOutput.ReadLine()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port, True)
        Dim checker As SimuRadio18.SenderChecker = OpenChecker()
        TestLink(checker, Radio & "radio.mp3")
        ' Two dialogs are answered: the name prompt, then an OK box.
        Assert.Equal(2, Answer(checker, "Radio Eins & Co"))
        ' The stored line holds the decoded name, the link and the machine id; the "&" in the name
        ' checks that it reaches the server intact.
        Assert.Equal({"Radio Eins & Co", Radio & "radio.mp3", MainForm.GetHwID()}, File.ReadAllText(stations).TrimEnd(vbLf).Split(vbTab))
        Assert.True(checker.IsDisposed)
        checker = OpenChecker()
        TestLink(checker, Radio & "radio.mp3")
        ' An empty name still brings up two dialogs but appends no line.
        Assert.Equal(2, Answer(checker, ""))
        Assert.Single(File.ReadAllLines(stations))
        Assert.Empty(MainForm.ListBox1.Items)
        ' With the station server out of reach the name prompt and an error are shown, and the checker stays open.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & FreePort(), True)
        Assert.Equal(2, Answer(checker, "Radio Eins & Co"))
        Assert.False(checker.IsDisposed)
        checker.Close()
        MainForm.Close()
      Finally
        WebRequest.DefaultWebProxy = proxy
        ' The server loops forever, so it must be killed.
        station.Kill()
        File.Delete(stations)
      End Try
    End Using
  End Sub

  Private Shared Function MainForm() As SimuRadio18.Form1
    Return SimuRadio18.My.MyProject.Forms.Form1
  End Function

  Private Shared Function OpenChecker() As SimuRadio18.SenderChecker
    MainForm.Show()
    MainForm.Button1.PerformClick()
    ' Single throws if no checker or more than one is open.
    Return Application.OpenForms.OfType(Of SimuRadio18.SenderChecker)().Single()
  End Function

  Private Shared Sub TestLink(ByVal checker As SimuRadio18.SenderChecker, ByVal link As String)
    checker.LinkBox.Text = link
    checker.Button1.PerformClick()
    Dim deadline As Date = Date.Now.AddSeconds(20)
    ' After 20 seconds the loop gives up and the assertions report the failure.
    Do Until checker.Label1.Text = "3" OrElse checker.Label1.Text = "10" OrElse Date.Now > deadline
      Application.DoEvents()
      Threading.Thread.Sleep(20)
    Loop
  End Sub

  ' Clicks "Sender Hinzufügen" and answers each dialog it opens: the name, then OK. Returns how many.
  Private Shared Function Answer(ByVal checker As SimuRadio18.SenderChecker, ByVal name As String) As Integer
    Dim answered As Integer = 0
    ' A forms timer ticks on the UI thread, including inside the modal loops of the dialogs that
    ' Button2's click opens, so PerformClick returns only after every dialog is answered.
    Dim timer As New Timer With {.Interval = 200}
    AddHandler timer.Tick, Sub()
                             ' The last open form that is neither window is the dialog on top.
                             Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) Not TypeOf f Is SimuRadio18.Form1 AndAlso Not TypeOf f Is SimuRadio18.SenderChecker)
                             If dialog Is Nothing Then Return
                             For Each box As TextBox In dialog.Controls.OfType(Of TextBox)()
                               box.Text = name
                             Next
                             ' First throws if the dialog has no OK button.
                             dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                             answered += 1
                           End Sub
    timer.Start()
    checker.Button2.PerformClick()
    timer.Dispose()
    Return answered
  End Function

  Private Shared Function FreePort() As Integer
    ' Port 0 lets the system choose; the port is released on Stop, so another process could take
    ' it before it is used.
    Dim probe As New TcpListener(IPAddress.Loopback, 0)
    probe.Start()
    FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
    probe.Stop()
  End Function

  ' Answers /radio.mp3 as an audio stream and everything else with 404.
  Private Shared Function ServeRadio() As String
    Dim listener As New HttpListener
    Dim address As String = "http://127.0.0.1:" & FreePort() & "/"
    listener.Prefixes.Add(address)
    listener.Start()
    Task.Run(Sub()
               Do
                 Dim context As HttpListenerContext = listener.GetContext()
                 If context.Request.Url.AbsolutePath = "/radio.mp3" Then
                   context.Response.ContentType = "audio/mpeg"
                 Else
                   context.Response.StatusCode = 404
                 End If
                 context.Response.Close()
               Loop
             End Sub)
    Return address
  End Function
End Class
