<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SenderChecker
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
  Me.components = New System.ComponentModel.Container
  Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SenderChecker))
  Me.Button2 = New System.Windows.Forms.Button
  Me.Label6 = New System.Windows.Forms.Label
  Me.Label5 = New System.Windows.Forms.Label
  Me.Button1 = New System.Windows.Forms.Button
  Me.Label4 = New System.Windows.Forms.Label
  Me.Label3 = New System.Windows.Forms.Label
  Me.LinkBox = New System.Windows.Forms.TextBox
  Me.Label2 = New System.Windows.Forms.Label
  Me.Label1 = New System.Windows.Forms.Label
  Me.LinkCheck = New AxWMPLib.AxWindowsMediaPlayer
  Me.TimerCheck = New System.Windows.Forms.Timer(Me.components)
  CType(Me.LinkCheck, System.ComponentModel.ISupportInitialize).BeginInit()
  Me.SuspendLayout()
  '
  'Button2
  '
  Me.Button2.Location = New System.Drawing.Point(112, 242)
  Me.Button2.Name = "Button2"
  Me.Button2.Size = New System.Drawing.Size(278, 23)
  Me.Button2.TabIndex = 19
  Me.Button2.Text = "Sender Hinzufügen"
  Me.Button2.UseVisualStyleBackColor = True
  '
  'Label6
  '
  Me.Label6.AutoSize = True
  Me.Label6.Location = New System.Drawing.Point(81, 275)
  Me.Label6.Name = "Label6"
  Me.Label6.Size = New System.Drawing.Size(64, 13)
  Me.Label6.TabIndex = 18
  Me.Label6.Text = "%Ergebnis%"
  '
  'Label5
  '
  Me.Label5.AutoSize = True
  Me.Label5.Location = New System.Drawing.Point(24, 275)
  Me.Label5.Name = "Label5"
  Me.Label5.Size = New System.Drawing.Size(51, 13)
  Me.Label5.TabIndex = 17
  Me.Label5.Text = "Ergebnis:"
  '
  'Button1
  '
  Me.Button1.Location = New System.Drawing.Point(112, 66)
  Me.Button1.Name = "Button1"
  Me.Button1.Size = New System.Drawing.Size(278, 23)
  Me.Button1.TabIndex = 16
  Me.Button1.Text = "Test Starten"
  Me.Button1.UseVisualStyleBackColor = True
  '
  'Label4
  '
  Me.Label4.AutoSize = True
  Me.Label4.Location = New System.Drawing.Point(27, 71)
  Me.Label4.Name = "Label4"
  Me.Label4.Size = New System.Drawing.Size(80, 13)
  Me.Label4.TabIndex = 15
  Me.Label4.Text = "2. Test Starten:"
  '
  'Label3
  '
  Me.Label3.AutoSize = True
  Me.Label3.Location = New System.Drawing.Point(24, 40)
  Me.Label3.Name = "Label3"
  Me.Label3.Size = New System.Drawing.Size(87, 13)
  Me.Label3.TabIndex = 14
  Me.Label3.Text = "1. Link Einfügen:"
  '
  'LinkBox
  '
  Me.LinkBox.Location = New System.Drawing.Point(112, 36)
  Me.LinkBox.Name = "LinkBox"
  Me.LinkBox.Size = New System.Drawing.Size(278, 20)
  Me.LinkBox.TabIndex = 13
  '
  'Label2
  '
  Me.Label2.AutoSize = True
  Me.Label2.Location = New System.Drawing.Point(109, 9)
  Me.Label2.Name = "Label2"
  Me.Label2.Size = New System.Drawing.Size(281, 13)
  Me.Label2.TabIndex = 12
  Me.Label2.Text = "Bitte führe kurz diesen Test durch um fehler zu vermeiden!"
  '
  'Label1
  '
  Me.Label1.AutoSize = True
  Me.Label1.Location = New System.Drawing.Point(419, 150)
  Me.Label1.Name = "Label1"
  Me.Label1.Size = New System.Drawing.Size(13, 13)
  Me.Label1.TabIndex = 11
  Me.Label1.Text = "0"
  '
  'LinkCheck
  '
  Me.LinkCheck.Enabled = True
  Me.LinkCheck.Location = New System.Drawing.Point(475, 183)
  Me.LinkCheck.Name = "LinkCheck"
  Me.LinkCheck.OcxState = CType(resources.GetObject("LinkCheck.OcxState"), System.Windows.Forms.AxHost.State)
  Me.LinkCheck.Size = New System.Drawing.Size(471, 45)
  Me.LinkCheck.TabIndex = 10
  Me.LinkCheck.Visible = False
  '
  'SenderChecker
  '
  Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
  Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
  Me.ClientSize = New System.Drawing.Size(487, 369)
  Me.Controls.Add(Me.Button2)
  Me.Controls.Add(Me.Label6)
  Me.Controls.Add(Me.Label5)
  Me.Controls.Add(Me.Button1)
  Me.Controls.Add(Me.Label4)
  Me.Controls.Add(Me.Label3)
  Me.Controls.Add(Me.LinkBox)
  Me.Controls.Add(Me.Label2)
  Me.Controls.Add(Me.Label1)
  Me.Controls.Add(Me.LinkCheck)
  Me.Name = "SenderChecker"
  Me.Text = "SenderChecker"
  CType(Me.LinkCheck, System.ComponentModel.ISupportInitialize).EndInit()
  Me.ResumeLayout(False)
  Me.PerformLayout()

  End Sub
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents LinkBox As System.Windows.Forms.TextBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents LinkCheck As AxWMPLib.AxWindowsMediaPlayer
  Friend WithEvents TimerCheck As System.Windows.Forms.Timer
End Class
