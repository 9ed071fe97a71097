''' <summary>
''' Starts the program's main window through the Ui module's shared thread and checks what a user
''' sees and what lands in the per-user Teeworlds folder. Each test calls Restart first, so it gets
''' a freshly opened Form1. The default form instances live on that one thread, so all work goes
''' through Run. Later tests then rely on the settings file that Restart and the language buttons
''' write.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartOpensNormalModeWithSettingsAndFolders()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                Assert.True(main.Visible)
                ' Comparing whole arrays means any extra tab shown at start fails this test, not
                ' just a missing normal tab.
                Assert.Equal({main.TabPageNormal}, main.tabOne.TabPages.Cast(Of TabPage)().ToArray())
                Assert.Equal("dm", main.txtGametype.Text)
                Assert.True(main.cmdNormalServer.Checked)
                Assert.Equal("Servername:", main.Label1.Text)
                Assert.True(File.Exists(Path.Combine(AppData(), "TSC_Settings.xml")))
                For Each folder In {"maps", "downloadedmaps", "lang"}
                    Assert.True(Directory.Exists(Path.Combine(AppData(), folder)), folder)
                Next
            End Sub)
    End Sub
End Class

Public Class WindowTests
    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                main.cmdExit.PerformClick()
                ' The click alone may leave the close unhandled; pumping lets the window thread
                ' process it before IsDisposed is read.
                Pump()
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeutschIsAppliedSavedAndKeptForTheNextStart()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                main.cmdDeutsch.PerformClick()
                Assert.Equal("Beenden", main.cmdExit.Text)
                Assert.Equal("Zuschauerplätze:", main.Label9.Text)
                ' The language also reaches addvoteForm, a different default form, not just the
                ' main window.
                Assert.Equal("Löschen", Forms.addvoteForm.cmdDelete.Text)
                Assert.Contains("<Language>ger</Language>", File.ReadAllText(Path.Combine(AppData(), "TSC_Settings.xml")))

                ' Restart closes and reopens Form1, so German text here can only come from the
                ' saved settings file.
                main = Restart()
                Assert.Equal("Beenden", main.cmdExit.Text)
                main.cmdEnglish.PerformClick()
                Assert.Equal("Exit", main.cmdExit.Text)
                ' A further restart showing English proves the switch back was saved too.
                Assert.Equal("Spectatorslots:", Restart().Label9.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersion()
        Run(Sub()
                Restart().AboutToolStripMenuItem.PerformClick()
                Pump()
                Assert.True(Forms.Form6.Visible)
                Assert.Contains("TSC", Forms.Form6.Label1.Text)
                Assert.Contains(GetType(TSC.Form1).Assembly.GetName().Version.ToString(), Forms.Form6.Label1.Text)
                Forms.Form6.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpWritesTheHelpFileBeforeOpeningIt()
        Run(Sub()
                Dim main As TSC.Form1 = Restart()
                Try
                    main.cmdHelp.PerformClick()
                Catch ex As ComponentModel.Win32Exception
                    ' Mono cannot open a document through the shell.
                End Try
                ' The catch lets this check run even when opening fails, so the written file must
                ' still match the embedded resource byte for byte.
                Assert.Equal(TSC.My.Resources.tsc_help, File.ReadAllBytes(Path.Combine(AppData(), "tsc_help.chm")))
            End Sub)
    End Sub
End Class
