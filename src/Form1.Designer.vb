<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
  Me.ListBox1 = New System.Windows.Forms.ListBox
  Me.Button1 = New System.Windows.Forms.Button
  Me.SuspendLayout()
  '
  'ListBox1
  '
  Me.ListBox1.FormattingEnabled = True
  Me.ListBox1.Location = New System.Drawing.Point(12, 12)
  Me.ListBox1.Name = "ListBox1"
  Me.ListBox1.Size = New System.Drawing.Size(260, 199)
  Me.ListBox1.TabIndex = 0
  '
  'Button1
  '
  Me.Button1.Location = New System.Drawing.Point(12, 222)
  Me.Button1.Name = "Button1"
  Me.Button1.Size = New System.Drawing.Size(260, 23)
  Me.Button1.TabIndex = 1
  Me.Button1.Text = "Sender Hinzufügen"
  Me.Button1.UseVisualStyleBackColor = True
  '
  'Form1
  '
  Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
  Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
  Me.ClientSize = New System.Drawing.Size(284, 257)
  Me.Controls.Add(Me.Button1)
  Me.Controls.Add(Me.ListBox1)
  Me.Name = "Form1"
  Me.Text = "SimuRadio18"
  Me.ResumeLayout(False)

  End Sub
  Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
  Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
