' Manages Teeworlds map files: maps in the downloaded folder can be copied into the user's map
' folder, and maps in the user or install map folders can be renamed or deleted. After a copy, a
' delete or a successful rename, refreshmaps reloads the settings and refills this form's two
' lists as well as Form1.txtMap and Form4.listMap. Delete and rename read Settings.TeeworldsPath,
' which refreshmaps first assigns during Load. Renaming takes two clicks: the rename button
' reveals the text box and accept button, and a successful accept or the OK button hides them
' again.
Imports System.Windows.Forms.ListBox
Imports System.IO
''' <summary>
''' When OK is clicked, Form1 is re-enabled, passed this window through CloseWindow, then focused.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Replaced by a new instance on each refreshmaps call, so delete and rename use the install
    ''' path as last read from the XML file.
    ''' </summary>
    Dim Settings As cls_TSC_Settings
    ''' <summary>
    ''' The roaming application data folder; the user, downloaded and settings paths are all built
    ''' by appending "\Teeworlds\..." to it.
    ''' </summary>
    Dim appdata As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    Public toolMapRename As String = "Renames a Map"
    Public toolMapDelete As String = "Deletes a Map"
    Public toolMapCopy As String = "Copys a Map"
    Public msgChooseDelete As String = "Choose a map to delete."
    Public msgChooseRename As String = "Choose a map to rename."
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        refreshmaps()
        ToolTip1.SetToolTip(cmdMapRename, toolMapRename)
        ToolTip1.SetToolTip(cmdMapDelete, toolMapDelete)
        ToolTip1.SetToolTip(cmdCopyToMyMaps, toolMapCopy)
    End Sub
    Private Sub cmdCopyToMyMaps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopyToMyMaps.Click
        ' The list text gets .map appended, so entries are bare map names. With none chosen,
        ' nothing is copied.
        If listOtherMaps.Text <> Nothing Then
            FileCopy(appdata & "\Teeworlds\downloadedmaps\" & listOtherMaps.Text & ".map", appdata & "\Teeworlds\maps\" & listOtherMaps.Text & ".map")
        End If
        refreshmaps()
    End Sub
    Private Sub cmdMapRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMapRename.Click
        ' In VB a String compared with Nothing is also equal when empty, so having no selection
        ' shows the message.
        If listMyMaps.Text = Nothing Then
            MsgBox(msgChooseRename, MsgBoxStyle.Exclamation, "Error")
        Else
            ' The box starts with the current bare name, without .map, and the accept handler adds
            ' the extension back.
            txtRename.Text = listMyMaps.Text
            txtRename.Visible = True
            cmdAcceptRename.Visible = True
        End If
    End Sub
    Sub refreshmaps()
        Settings = New cls_TSC_Settings
        Form5.LoadFromXmlFile(Settings, appdata & "\Teeworlds\TSC_Settings.xml")
        listOtherMaps.Items.Clear()
        Form1.LoadFilesIntoComboBox(appdata & "\Teeworlds\downloadedmaps", "*.map", listOtherMaps)
        listMyMaps.Items.Clear()
        Form1.LoadFilesIntoComboBox(appdata & "\Teeworlds\maps", "*.map", listMyMaps)
        ' listMyMaps takes the user folder's entries and then the install folder's, so delete and
        ' rename must work out which folder holds a chosen name.
        Form1.LoadFilesIntoComboBox(Settings.TeeworldsPath & "\data\maps", "*.map", listMyMaps)
        'txtMap
        Form1.txtMap.Items.Clear()
        ' These two lists are filled install folder first, the reverse of the order used for
        ' listMyMaps.
        Form1.LoadFilesIntoComboBox(Settings.TeeworldsPath & "\data\maps", "*.map", Form1.txtMap)
        Form1.LoadFilesIntoComboBox(appdata & "\Teeworlds\maps", "*.map", Form1.txtMap)
        'Edit Collision Box
        Form4.listMap.Items.Clear()
        Form1.LoadFilesIntoComboBox(Settings.TeeworldsPath & "\data\maps", "*.map", Form4.listMap)
        Form1.LoadFilesIntoComboBox(appdata & "\Teeworlds\maps", "*.map", Form4.listMap)
    End Sub
    Private Sub cmdMapDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMapDelete.Click
        If listMyMaps.Text = Nothing Then
            MsgBox(msgChooseDelete, MsgBoxStyle.Exclamation, "Error")
        Else
            ' The user folder wins, so a name present in both folders deletes only the user copy
            ' and the install copy stays listed.
            If File.Exists(appdata & "\Teeworlds\maps\" & listMyMaps.Text & ".map") = True Then
                Kill(appdata & "\Teeworlds\maps\" & listMyMaps.Text & ".map")
            Else
                Kill(Settings.TeeworldsPath & "\data\maps\" & listMyMaps.Text & ".map")
            End If
        End If
        refreshmaps()
    End Sub
    Private Sub cmdAcceptRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcceptRename.Click
        ' Same precedence as delete: the user folder is tried first, otherwise the install folder.
        ' An empty name, or one that the folder holds already, renames nothing and the box stays.
        If txtRename.Text = Nothing Then Exit Sub
        Try
            If File.Exists(appdata & "\Teeworlds\maps\" & listMyMaps.Text & ".map") = True Then
                Rename(appdata & "\Teeworlds\maps\" & listMyMaps.Text & ".map", appdata & "\Teeworlds\maps\" & txtRename.Text & ".map")
            Else
                Rename(Settings.TeeworldsPath & "\data\maps\" & listMyMaps.Text & ".map", Settings.TeeworldsPath & "\data\maps\" & txtRename.Text & ".map")
            End If
        Catch ex As IOException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try
        txtRename.Visible = False
        cmdAcceptRename.Visible = False
        refreshmaps()
    End Sub

    Private Sub cmdMapManagerOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMapManagerOK.Click
        ' Hiding rather than closing keeps this form instance, and resetting the rename controls
        ' means a reopened form shows no half-finished rename.
        Me.Hide()
        txtRename.Visible = False
        cmdAcceptRename.Visible = False
    End Sub
End Class
