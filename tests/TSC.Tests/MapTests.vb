''' <summary>
''' Tests the install-folder setting, the map name check, the map rotation picker and the map
''' manager, all through windows opened from the main form. Each test runs inside Run on the form
''' that Restart returns. Map files are written to, and looked for in, the folders that Stubs and
''' AppData return. Items turns any list's entries into plain names, so the same assertions work for
''' list boxes, the map field and list views.
''' </summary>
Public Class MapTests
    ''' <summary>
    ''' list is typed Object, so Items and Text are resolved at run time. ListViewItem entries give
    ''' their Text, and everything else goes through CStr.
    ''' </summary>
    Private Shared Function Items(ByVal list As Object) As String()
        Dim names As New List(Of String)
        For Each item In list.Items
            names.Add(If(TypeOf item Is ListViewItem, item.Text, CStr(item)))
        Next
        Return names.ToArray()
    End Function

    <Fact>
    Public Sub InstallFolderIsSavedAndFillsTheMapLists()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                Dim install As String = Path.Combine(Stubs(), "teeworlds")
                ' A settings file that doesn't load is written anew.
                File.WriteAllText(Path.Combine(AppData(), "TSC_Settings.xml"), "broken")
                main.cmdTeeworldsPath.PerformClick()
                Assert.False(main.Enabled)
                Assert.True(Forms.Form5.Visible)
                Forms.Form5.txtTeeworldsPath.Text = install
                ' OK stores the path, re-enables the main form and fills the map list from maps
                ' found under the install folder.
                Forms.Form5.cmdPathOK.PerformClick()
                Assert.True(main.Enabled)
                Assert.Contains("<TeeworldsPath>" & install & "</TeeworldsPath>", File.ReadAllText(Path.Combine(AppData(), "TSC_Settings.xml")))
                Assert.Contains("dm1", Items(main.txtMap))
                Assert.Contains("ctf1", Items(main.txtMap))

                ' Opening the window again shows the stored path. Cancel also re-enables the main
                ' form.
                main.cmdTeeworldsPath.PerformClick()
                Assert.Equal(install, Forms.Form5.txtTeeworldsPath.Text)
                Forms.Form5.cmdPathCancel.PerformClick()
                Assert.True(main.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub MapCheckKeepsKnownMapsAndClearsOthers()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                SetInstallFolder(main)
                main.tabOne.SelectedTab = main.TabPageNormal
                main.txtMap.Focus()
                main.txtMap.Text = "dm1"
                ' Focus leaves txtMap before the result is checked. A known name such as dm1 is
                ' kept.
                main.txtServername.Focus()
                Pump()
                Assert.Equal("dm1", main.txtMap.Text)

                Dim caption As String = Nothing
                ' An unknown name brings up the Error box and empties the field.
                AnswerMessageBox(Sub(text) caption = text)
                main.txtMap.Focus()
                main.txtMap.Text = "nomap"
                main.txtServername.Focus()
                Pump()
                Assert.Equal("Error", caption)
                Assert.Equal("", main.txtMap.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MapRotationTakesThePickedMaps()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                SetInstallFolder(main)
                main.cmdOpenDialogMaprotation.PerformClick()
                Pump()
                Assert.False(main.Enabled)
                Dim maps As ListView = Forms.Form4.listMap
                Assert.Equal({"ctf1", "dm1"}, Items(maps).OrderBy(Function(n) n).ToArray())
                ' After these selection steps, the rotation holds dm1 then ctf1, each with a space
                ' in front.
                maps.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "dm1").Selected = True
                maps.SelectedItems.Clear()
                maps.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "ctf1").Selected = True
                Forms.Form4.cmdAddMap.PerformClick()
                Assert.True(main.Enabled)
                Assert.Equal(" dm1 ctf1", main.txtMaprotation.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MapManagerCopiesRenamesAndDeletes()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                ' A file placed in downloadedmaps is listed by its name without the extension.
                File.WriteAllText(Path.Combine(AppData(), "downloadedmaps", "fresh.map"), "")
                main.cmdMapManager.PerformClick()
                Pump()
                Dim manager As TSC.Form3 = Forms.Form3
                Assert.True(manager.Visible)
                ' With nothing selected, copying must not create a nameless .map file.
                manager.listOtherMaps.SelectedIndex = -1
                manager.cmdCopyToMyMaps.PerformClick()
                Assert.False(File.Exists(Path.Combine(AppData(), "maps", ".map")))
                manager.listOtherMaps.SelectedItem = "fresh"
                ' Copying adds the map to the manager's own list and to the main form's map list.
                manager.cmdCopyToMyMaps.PerformClick()
                Assert.True(File.Exists(Path.Combine(AppData(), "maps", "fresh.map")))
                Assert.Contains("fresh", Items(manager.listMyMaps))
                Assert.Contains("fresh", Items(main.txtMap))

                manager.listMyMaps.SelectedItem = "fresh"
                manager.cmdMapRename.PerformClick()
                Assert.True(manager.txtRename.Visible)
                ' An empty name or one that is taken renames nothing, and the box stays open.
                Dim other As String = Path.Combine(AppData(), "maps", "other.map")
                File.WriteAllText(other, "")
                Dim caption As String = Nothing
                AnswerMessageBox(Sub(text) caption = text)
                manager.txtRename.Text = "other"
                manager.cmdAcceptRename.PerformClick()
                Assert.Equal("Error", caption)
                manager.txtRename.Text = ""
                manager.cmdAcceptRename.PerformClick()
                File.Delete(other)
                Assert.True(File.Exists(Path.Combine(AppData(), "maps", "fresh.map")))
                Assert.True(manager.txtRename.Visible)
                manager.txtRename.Text = "renamed"
                ' A valid name moves the file and updates the main map list.
                manager.cmdAcceptRename.PerformClick()
                Assert.False(File.Exists(Path.Combine(AppData(), "maps", "fresh.map")))
                Assert.True(File.Exists(Path.Combine(AppData(), "maps", "renamed.map")))
                Assert.Contains("renamed", Items(main.txtMap))

                manager.listMyMaps.SelectedItem = "renamed"
                ' Delete removes the file and drops the name from both lists.
                manager.cmdMapDelete.PerformClick()
                Assert.False(File.Exists(Path.Combine(AppData(), "maps", "renamed.map")))
                Assert.DoesNotContain("renamed", Items(manager.listMyMaps))
                Assert.DoesNotContain("renamed", Items(main.txtMap))
                manager.cmdMapManagerOK.PerformClick()
                Assert.False(manager.Visible)
            End Sub)
    End Sub
End Class
