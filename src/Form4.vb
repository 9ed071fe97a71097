''' <summary>
''' Builds a space-separated map rotation from map files in the game's data folder and the user's
''' application-data folder, and hands it to Form1. Form1 is re-enabled whichever way the dialog is
''' left, but only adding copies the text back.
''' </summary>
Public Class Form4

    Private Settings As cls_TSC_Settings
    Dim appdata As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)

    Private Sub Form4_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        cmdCancelMap_Click(Nothing, Nothing)
    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Settings = New cls_TSC_Settings
        ' Settings keeps its default values if the file is missing or unreadable, because the
        ' loader swallows errors.
        Form5.LoadFromXmlFile(Settings, appdata & "\Teeworlds\TSC_Settings.xml")

        ' refreshmaps may have filled the list already; without this each map would be listed twice.
        listMap.Items.Clear()
        Form1.LoadFilesIntoComboBox(Settings.TeeworldsPath & "\data\maps", "*.map", listMap)
        ' Game maps are listed first, then user maps, in the same list.
        Form1.LoadFilesIntoComboBox(appdata & "\Teeworlds\maps", "*.map", listMap)

    End Sub

    Private Sub cmdAddMap_Click(sender As Object, e As EventArgs) Handles cmdAddMap.Click
        Form1.Enabled = True
        Form1.txtMaprotation.Text = txtlistMap.Text
        Me.Hide()
        Form1.Focus()
    End Sub

    Private Sub listMap_SelectedIndexChanged(sender As Object, e As EventArgs) Handles listMap.SelectedIndexChanged

        If listMap.SelectedIndices.Count <= 0 Then
            Exit Sub
        End If
        Dim intselectedindex As Integer = listMap.SelectedIndices(0)
        If intselectedindex >= 0 Then
            ' Each pick appends with a leading space, so picking dm1 then ctf2 gives " dm1 ctf2".
            txtlistMap.Text = txtlistMap.Text & " " & listMap.Items(intselectedindex).Text
            Exit Sub
        End If
    End Sub

    Private Sub cmdCancelMap_Click(sender As Object, e As EventArgs) Handles cmdCancelMap.Click
        Form1.Enabled = True
        Me.Hide()
        Form1.Focus()
        txtlistMap.Text = ""
    End Sub
End Class
