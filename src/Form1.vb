Public Class Form1

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    SenderChecker.Show()
  End Sub

  Public Sub SendLink(ByVal link As String)
    Using client As New System.Net.WebClient
      client.DownloadString(link)
    End Using
  End Sub

  Public Function GetHwID() As String
    ' The first physical address in the order of the adapters' ids stays the same from start to start.
    For Each adapter In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces().OrderBy(Function(a) a.Id)
      Dim address As String = adapter.GetPhysicalAddress().ToString()
      If address.Trim("0"c) <> "" Then Return address
    Next
    Return Environment.MachineName
  End Function
End Class
