''' <summary>
''' About window: the program's title and version.
''' </summary>
Public Class Form6
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = My.Application.Info.Title
        Label1.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString()
    End Sub
End Class
