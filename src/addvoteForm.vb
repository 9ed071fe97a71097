''' <summary>
''' Collects vote entries typed into a text box into a list and updates a count label after each add
''' or delete. On OK it re-enables Form1 and then closes itself through Form1.CloseWindow.
''' </summary>
Public Class addvoteForm
    Private Sub cmdVotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVotes.Click
        ' An empty box adds nothing.
        If txtVotes.Text <> "" Then
            listVotes.Items.Add(txtVotes.Text)
            txtVotes.Text = ""
        End If
        Label1.Text = listVotes.Items.Count & " Votes"
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' SelectedIndex is -1 when nothing is selected, so Delete then only rewrites the label.
        If listVotes.SelectedIndex >= 0 Then
            listVotes.Items.RemoveAt(listVotes.SelectedIndex)
        End If
        Label1.Text = listVotes.Items.Count & " Votes"
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Form1 must be enabled first; a disabled form cannot take focus.
        Form1.Enabled = True
        Form1.CloseWindow(Me)
        Form1.Focus()
    End Sub
End Class
