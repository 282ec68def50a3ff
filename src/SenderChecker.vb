''' <summary>
''' Lets the user test a link and then register it as a station. Button1 hands the link to LinkCheck
''' and starts TimerCheck, whose ticks poll LinkCheck.playState and show a status. Button2 is
''' enabled only on state "3" while the box still holds the tested link. It then asks for a name and
''' sends name, link and Form1.GetHwID to a server through Form1.SendLink.
''' </summary>
Public Class SenderChecker

  Private Sub TimerCheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCheck.Tick
    ' The state is compared as text, and a state other than 3, 10 or 6 leaves Label6 unchanged.
    Label1.Text = LinkCheck.playState
    If Label1.Text = "3" Then
      ' Only the link that was tested may be added.
      Button2.Enabled = (LinkBox.Text = LinkCheck.URL)
      Label6.Text = "Alles in ordnung"
      Label6.ForeColor = Color.Green
    End If
    If Label1.Text = "10" Then
      Label6.Text = "Fehler..."
      Label6.ForeColor = Color.Red
    End If
    If Label1.Text = "6" Then
      Label6.Text = "Bitte warten..."
      Label6.ForeColor = Color.Orange
    End If
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    LinkCheck.URL = LinkBox.Text
    ' Disabled again so that an earlier success cannot be added while the new link is checked.
    Button2.Enabled = False
    TimerCheck.Enabled = True
  End Sub

  Private Sub SenderChecker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Button2.Enabled = False
    LinkCheck.settings.volume = 0
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    Dim SenderName As String = InputBox("Bitte gebe jetzt den Sendernamen an")
    If SenderName = "" Then
      MessageBox.Show("Du musst schon einen namen für den Sender angeben!", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
      For Each str As String In Form1.ListBox1.Items
        If str.Contains(SenderName) Then
        End If
      Next
    Else
      Try
        ' Name and link are percent-escaped so that spaces or "&" cannot break the query string.
        Form1.SendLink("http://203.0.113.10/add.php?name=" & Uri.EscapeDataString(SenderName) & "&url=" & Uri.EscapeDataString(LinkBox.Text) & "&code=" & Form1.GetHwID)
      Catch ex As System.Net.WebException
        MessageBox.Show("Der Sender konnte nicht hinzugefügt werden: " & ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return
      End Try
      MsgBox("Der Sender wurde Erfolgreich hinzugefügt")
      Me.Close()
    End If
  End Sub
End Class
