' Stand-in for the Windows Media Player ActiveX control (AxWMPLib), which needs COM and Windows.
' It plays nothing: setting URL opens the link in the background and sets playState as the player
' would: 6 (Buffering) while opening, 3 (Playing) for an audio answer, 10 (Ready) when it can't play.
Public Class AxWindowsMediaPlayer
  Inherits Control
  Implements ISupportInitialize

  Private _url As String

  Public Property OcxState As AxHost.State
  Public Property playState As Integer
  Public ReadOnly Property settings As New WMPSettings

  Public Property URL As String
    Get
      Return _url
    End Get
    Set(ByVal value As String)
      _url = value
      playState = 6
      Task.Run(Sub()
                 Dim state As Integer = Open(value)
                 ' A later link replaces this one; its result no longer counts.
                 If _url Is value Then playState = state
               End Sub)
    End Set
  End Property

  Private Shared Function Open(ByVal link As String) As Integer
    Try
      Dim request As WebRequest = WebRequest.Create(link)
      Using response As WebResponse = request.GetResponse()
        ' Only the headers are read: a radio stream never ends.
        Dim audio As Boolean = response.ContentType.StartsWith("audio/", StringComparison.OrdinalIgnoreCase)
        request.Abort()
        Return If(audio, 3, 10)
      End Using
    Catch ex As Exception
      Return 10
    End Try
  End Function

  Public Sub BeginInit() Implements ISupportInitialize.BeginInit
  End Sub

  Public Sub EndInit() Implements ISupportInitialize.EndInit
  End Sub
End Class

Public Class WMPSettings
  ' Kept only: the stand-in makes no sound.
  Public Property volume As Integer
End Class
