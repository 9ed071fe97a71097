Public Class EditServerInfo
    Private Sub cmdServerInfoEditOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServerInfoEditOK.Click
        ' Form1 must be enabled first; a disabled form cannot take focus.
        Form1.Enabled = True
        Form1.CloseWindow(Me)
        Form1.Focus()
    End Sub
End Class
