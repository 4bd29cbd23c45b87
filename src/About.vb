Public Class About

  Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.Label1.Text = "System Detected:"
    Me.Label2.Text = "Version:"
    Me.Label3.Text = "Copyright:"
    Me.Label4.Text = "Author:"
    Me.Label5.Text = "Comments:"
    ' IntPtr.Size gives the bitness of this process, not of Windows, so a 32-bit build on 64-bit
    ' Windows shows the x86 text.
    If IntPtr.Size = 8 Then
      Me.Label6.Text = "x64 Bit System Detected." ' '64-bit code
    ElseIf IntPtr.Size = 4 Then
      Me.Label6.Text = "x86 Bit System Detected." ' '32-bit code
    End If
    Me.Label7.Text = "15.0.5"
    Me.Label8.Text = "   © 2007-2011 GALDADEX. All Rights Reserved."
    Me.Label9.Text = "GALDADEX Development Team"
    Me.Label10.Text = "This software is specially and only designed for Windows 7 Users. This software helps the user to select his/her background to set as a LogonUI background Image. This is a tool which let you customize the background of LogonUI the way user want."
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    ' Passing a web address to Process.Start lets the shell open it in the default browser.
    Process.Start("http://support.example")
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    ' Hiding keeps this form instance alive, so showing it again does not rerun Load.
    Me.Hide()
  End Sub

End Class
