Public Class HelpSoftware

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    ' Hiding instead of closing keeps the default instance, so F1 can show it again.
    Me.Hide()
  End Sub

End Class
