' Holds several Form1 handlers: resetting the catching-mode controls to defaults, toolbar buttons
' that forward to the menu handlers, and localisation. Choosing English or German writes an
' embedded language file under the appdata Teeworlds folder. It then fills each control caption
' from that file through ReadLine by line index, and stores the choice in the shared lang field
' and in Settings, saved to TSC_Settings.xml. Other handlers enable the start-weapon checkboxes
' only when weapons are on and instagib is off, fade dialogs in and out, open the generated
' settings text in Notepad, check that a typed map exists, and extract and open the help file.
Imports System.Xml.Serialization ' Für Settings
Imports System.IO
Imports System.Math


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Catching"
    ''' <summary>
    ''' Puts the catching-mode controls back to their defaults: all four start weapons, jetpack and
    ''' weapons on, every other option here off, and the numeric boxes filled as text. Setting
    ''' checkWeapons or checkInstagib raises their CheckedChanged handlers only when the value
    ''' actually differs. If either does, the final state of weapons on and instagib off leaves the
    ''' four start-weapon boxes enabled.
    ''' </summary>
    Private Sub resetCatching()
        checkStartGun.Checked = True '<- Startweapons
        checkStartShotgun.Checked = True ' <- Startweapons
        checkStartLaser.Checked = True ' <- Startweapons
        checkStartGrenade.Checked = True ' <- Startweapons
        txtRegeneration.Text = "0" '<- Character Regeneration
        txtSpeedUpMult2.Text = "10" '<- Speedup
        txtSpeedUpAdd2.Text = "0" '<- Speedup
        txtJumperAdd2.Text = "0" '<- Jumper
        txtGravityAdd.Text = "0" '<- Gravity
        txtNewRound.Text = "2" '<- New Round
        txtNextVote.Text = "1" '<- Nexte Vote
        txtTeleportNum.Text = "25" '<- Limit
        checkInfiniteJump.Checked = False '<- Infinite Jump
        checkJumpboost.Checked = False
        checkJetpack.Checked = True
        checkSpawnPickups.Checked = False
        checkSpawnWeapons.Checked = False
        checkSpecCatch.Checked = False
        checkRainbowAdmin.Checked = False
        checkRainbowAll.Checked = False
        checkRainbowTeam.Checked = False
        checkStrip2.Checked = False
        checkDeathtileChangeTeam.Checked = False
        checkWeapons.Checked = True
        checkSelfdamage.Checked = False
        checkTeleport3.Checked = False
        checkShowName.Checked = False
        checkInstagib.Checked = False
        checkLaserjumps2.Checked = False
    End Sub
#End Region


#Region "Toolbar"

    ''' <summary>
    ''' The toolbar buttons reuse the menu handlers and pass Nothing for sender and e, so those
    ''' handlers must not read either argument.
    ''' </summary>
    Private Sub cmdToolNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToolNew.Click
        cmdNew_Click(Nothing, Nothing)
    End Sub

    Private Sub cmdToolOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToolOpen.Click
        cmdOpen_Click(Nothing, Nothing)
    End Sub

    Private Sub cmdToolSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToolSave.Click
        cmdSave_Click(Nothing, Nothing)
    End Sub

#End Region

#Region "Language"


    ''' <summary>
    ''' Writes the embedded English resource to disk, overwriting any older copy, so the file
    ''' ReadLine reads matches the resource built in; then applies it and saves "eng" as the
    ''' language.
    ''' </summary>
    Private Sub cmdEnglish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnglish.Click
        ' CreateDirectory also creates the Teeworlds folder if needed and does nothing when the
        ' folder exists, so WriteAllText below has a target.
        Directory.CreateDirectory(appdata + "\Teeworlds\lang")

        File.WriteAllText(appdata + "\Teeworlds\lang\Eng.lng", My.Resources.Language_Eng)

        Language(appdata + "\Teeworlds\lang\Eng.lng")
        ' Captions are applied before lang changes; lang is then copied into Settings.Language
        ' below.
        lang = "eng"

        ' A new Settings object is passed to LoadFromXmlFile and WriteToXmlFile with the same
        ' path, and only Language is set in between, so other values read from the file go back
        ' into it.
        Settings = New cls_TSC_Settings
        LoadFromXmlFile(Settings, appdata + "\Teeworlds\TSC_Settings.xml")

        Settings.Language = lang

        WriteToXmlFile(Settings, appdata + "\Teeworlds\TSC_Settings.xml")
    End Sub

    Private Sub Language(ByVal pv_lngDateipfad As String)

      ' Each ReadLine call opens and splits the whole file again, so the file is read once per
      ' caption. A missing file or an index past the end makes ReadLine return Nothing, which
      ' leaves that caption empty.
      TabPageNormal.Text = ReadLine(pv_lngDateipfad, 1)
      radioOffline.Text = ReadLine(pv_lngDateipfad, 2)
      radioOnline.Text = ReadLine(pv_lngDateipfad, 3)
      checkHighBandwidth.Text = ReadLine(pv_lngDateipfad, 4)
      Label12.Text = ReadLine(pv_lngDateipfad, 5)
      Label13.Text = ReadLine(pv_lngDateipfad, 6)
      Label14.Text = ReadLine(pv_lngDateipfad, 7)
      Label1.Text = ReadLine(pv_lngDateipfad, 8)
      Label2.Text = ReadLine(pv_lngDateipfad, 9)
      Label3.Text = ReadLine(pv_lngDateipfad, 10)
      Label4.Text = ReadLine(pv_lngDateipfad, 11)
      Label5.Text = ReadLine(pv_lngDateipfad, 12)
      Label6.Text = ReadLine(pv_lngDateipfad, 13)
      CheckTournamentMode.Text = ReadLine(pv_lngDateipfad, 14)
      CheckPowerups.Text = ReadLine(pv_lngDateipfad, 15)
      CheckSpamprotection.Text = ReadLine(pv_lngDateipfad, 16)
      checkTeamdamage.Text = ReadLine(pv_lngDateipfad, 17)
      Label75.Text = ReadLine(pv_lngDateipfad, 18)
      CheckKickVote.Text = ReadLine(pv_lngDateipfad, 19)
      Label7.Text = ReadLine(pv_lngDateipfad, 20)
      Label8.Text = ReadLine(pv_lngDateipfad, 21)
      Label9.Text = ReadLine(pv_lngDateipfad, 22)
      Label10.Text = ReadLine(pv_lngDateipfad, 23)
      Label11.Text = ReadLine(pv_lngDateipfad, 24)
      cmdShowAddvote.Text = ReadLine(pv_lngDateipfad, 25)
      cmdShowServerInfo.Text = ReadLine(pv_lngDateipfad, 26)
      Label15.Text = ReadLine(pv_lngDateipfad, 27)
      Label16.Text = ReadLine(pv_lngDateipfad, 28)

        tabPageInsta.Text = ReadLine(pv_lngDateipfad, 29)
        checkBroadcastKills.Text = ReadLine(pv_lngDateipfad, 30)
        checkInstaBounceDmg.Text = ReadLine(pv_lngDateipfad, 31)
        checkInstaDmg.Text = ReadLine(pv_lngDateipfad, 32)
        CheckKillsSend.Text = ReadLine(pv_lngDateipfad, 33)
        checkLaserjumps.Text = ReadLine(pv_lngDateipfad, 34)
        checkKillingSpree.Text = ReadLine(pv_lngDateipfad, 35)
        Label18.Text = ReadLine(pv_lngDateipfad, 36)

        tabpageRace.Text = ReadLine(pv_lngDateipfad, 37)
        checkStrip.Text = ReadLine(pv_lngDateipfad, 38)
        checkInfiniteAmmo.Text = ReadLine(pv_lngDateipfad, 39)
        checkTeleport.Text = ReadLine(pv_lngDateipfad, 40)
        checkTeleportGrenade.Text = ReadLine(pv_lngDateipfad, 41)
        checkTeleportKill.Text = ReadLine(pv_lngDateipfad, 42)
        checkRocketJumpDmg.Text = ReadLine(pv_lngDateipfad, 43)
        checkCheckpointSave.Text = ReadLine(pv_lngDateipfad, 44)
        checkIpScore.Text = ReadLine(pv_lngDateipfad, 45)
        checkPlayerHooking.Text = ReadLine(pv_lngDateipfad, 46)
        checkPlayerCollision.Text = ReadLine(pv_lngDateipfad, 47)
        Label52.Text = ReadLine(pv_lngDateipfad, 48)
        Label53.Text = ReadLine(pv_lngDateipfad, 49)
        Label55.Text = ReadLine(pv_lngDateipfad, 50)
        Label56.Text = ReadLine(pv_lngDateipfad, 51)
        Label57.Text = ReadLine(pv_lngDateipfad, 52)
        Label50.Text = ReadLine(pv_lngDateipfad, 53)
        Label51.Text = ReadLine(pv_lngDateipfad, 54)
        Label54.Text = ReadLine(pv_lngDateipfad, 55)

        tabPageTuning.Text = ReadLine(pv_lngDateipfad, 56)
        TabPage2.Text = ReadLine(pv_lngDateipfad, 57)
        Label19.Text = ReadLine(pv_lngDateipfad, 58)
        Label20.Text = ReadLine(pv_lngDateipfad, 59)
        Label21.Text = ReadLine(pv_lngDateipfad, 60)
        Label22.Text = ReadLine(pv_lngDateipfad, 61)
        Label34.Text = ReadLine(pv_lngDateipfad, 62)
        Label33.Text = ReadLine(pv_lngDateipfad, 63)
        Label32.Text = ReadLine(pv_lngDateipfad, 64)
        Label31.Text = ReadLine(pv_lngDateipfad, 65)
        Label27.Text = ReadLine(pv_lngDateipfad, 66)
        Label28.Text = ReadLine(pv_lngDateipfad, 67)
        Label23.Text = ReadLine(pv_lngDateipfad, 68)
        Label24.Text = ReadLine(pv_lngDateipfad, 69)
        Label25.Text = ReadLine(pv_lngDateipfad, 70)
        Label26.Text = ReadLine(pv_lngDateipfad, 71)
        Label30.Text = ReadLine(pv_lngDateipfad, 72)
        Label29.Text = ReadLine(pv_lngDateipfad, 73)

        TabPage3.Text = ReadLine(pv_lngDateipfad, 74)
        Label36.Text = ReadLine(pv_lngDateipfad, 75)
        Label38.Text = ReadLine(pv_lngDateipfad, 76)
        Label40.Text = ReadLine(pv_lngDateipfad, 77)
        Label42.Text = ReadLine(pv_lngDateipfad, 78)
        Label49.Text = ReadLine(pv_lngDateipfad, 79)
        Label46.Text = ReadLine(pv_lngDateipfad, 80)
        Label45.Text = ReadLine(pv_lngDateipfad, 81)
        Label44.Text = ReadLine(pv_lngDateipfad, 82)
        Label43.Text = ReadLine(pv_lngDateipfad, 83)
        Label48.Text = ReadLine(pv_lngDateipfad, 84)
        Label47.Text = ReadLine(pv_lngDateipfad, 85)
        Label35.Text = ReadLine(pv_lngDateipfad, 86)
        Label37.Text = ReadLine(pv_lngDateipfad, 87)
        Label39.Text = ReadLine(pv_lngDateipfad, 88)
        Label41.Text = ReadLine(pv_lngDateipfad, 89)

      FileToolStripMenuItem.Text = ReadLine(pv_lngDateipfad, 90)
      cmdServerType.Text = ReadLine(pv_lngDateipfad, 91)
      RunToolStripMenuItem.Text = ReadLine(pv_lngDateipfad, 92)
      ExtrasToolStripMenuItem.Text = ReadLine(pv_lngDateipfad, 93)
      cmdSettings.Text = ReadLine(pv_lngDateipfad, 94)
      cmdToolNew.Text = ReadLine(pv_lngDateipfad, 95)
      cmdNew.Text = ReadLine(pv_lngDateipfad, 95)
      cmdToolOpen.Text = ReadLine(pv_lngDateipfad, 96)
      cmdOpen.Text = ReadLine(pv_lngDateipfad, 96)
      Form4.cmdAddMap.Text = ReadLine(pv_lngDateipfad, 96)
      cmdToolSave.Text = ReadLine(pv_lngDateipfad, 97)
      cmdSave.Text = ReadLine(pv_lngDateipfad, 97)
      cmdExit.Text = ReadLine(pv_lngDateipfad, 98)
      cmdNormalServer.Text = ReadLine(pv_lngDateipfad, 99)
      cmdInstagibServer.Text = ReadLine(pv_lngDateipfad, 100)
      cmdRaceServer.Text = ReadLine(pv_lngDateipfad, 101)
      cmdRunSrv.Text = ReadLine(pv_lngDateipfad, 102)
      cmdToolRunSrv.Text = ReadLine(pv_lngDateipfad, 103)
      cmdRunTW.Text = ReadLine(pv_lngDateipfad, 104)
      cmdToolRunTW.Text = ReadLine(pv_lngDateipfad, 105)
      cmdMapManager.Text = ReadLine(pv_lngDateipfad, 106)
      Form3.GroupBox1.Text = ReadLine(pv_lngDateipfad, 107)
      Form3.GroupBox2.Text = ReadLine(pv_lngDateipfad, 108)
      Form3.toolMapCopy = ReadLine(pv_lngDateipfad, 109)
      Form3.toolMapDelete = ReadLine(pv_lngDateipfad, 110)
      Form3.toolMapRename = ReadLine(pv_lngDateipfad, 111)
      Form3.msgChooseDelete = ReadLine(pv_lngDateipfad, 112)
      Form3.msgChooseRename = ReadLine(pv_lngDateipfad, 113)
      cmdLanguage.Text = ReadLine(pv_lngDateipfad, 114)
      cmdTeeworldsPath.Text = ReadLine(pv_lngDateipfad, 115)
      Form5.Text = ReadLine(pv_lngDateipfad, 116)
      Form5.Label1.Text = ReadLine(pv_lngDateipfad, 117)
      Form5.cmdPathCancel.Text = ReadLine(pv_lngDateipfad, 118)
      Form4.cmdCancelMap.Text = ReadLine(pv_lngDateipfad, 118)
      Form5.cmdPathOK.Text = ReadLine(pv_lngDateipfad, 119)
      EditServerInfo.cmdServerInfoEditOK.Text = ReadLine(pv_lngDateipfad, 119)
      Form3.cmdMapManagerOK.Text = ReadLine(pv_lngDateipfad, 119)
      Form4.Text = ReadLine(pv_lngDateipfad, 120)
      AboutToolStripMenuItem.Text = ReadLine(pv_lngDateipfad, 122)
      addvoteForm.cmdVotes.Text = ReadLine(pv_lngDateipfad, 124)
      addvoteForm.cmdOK.Text = ReadLine(pv_lngDateipfad, 119)
      addvoteForm.cmdDelete.Text = ReadLine(pv_lngDateipfad, 125)

      Label17.Text = ReadLine(pv_lngDateipfad, 126)
      Label58.Text = ReadLine(pv_lngDateipfad, 127)
      Label59.Text = ReadLine(pv_lngDateipfad, 128)
      Label60.Text = ReadLine(pv_lngDateipfad, 129)
      checkShowMedic.Text = ReadLine(pv_lngDateipfad, 130)
      checkUseEngineer.Text = ReadLine(pv_lngDateipfad, 131)
      checkUseSpy.Text = ReadLine(pv_lngDateipfad, 132)
      checkUseGeneral.Text = ReadLine(pv_lngDateipfad, 133)
      checkUseHooker.Text = ReadLine(pv_lngDateipfad, 134)
      checkUseMedic.Text = ReadLine(pv_lngDateipfad, 135)
      checkCanOverheat.Text = ReadLine(pv_lngDateipfad, 136)
      cmdCode.Text = ReadLine(pv_lngDateipfad, 137)
      Label63.Text = ReadLine(pv_lngDateipfad, 50)
      Label62.Text = ReadLine(pv_lngDateipfad, 51)
      Label61.Text = ReadLine(pv_lngDateipfad, 52)
      checkTeleport2.Text = ReadLine(pv_lngDateipfad, 40)

      Label64.Text = ReadLine(pv_lngDateipfad, 138)
      Label65.Text = ReadLine(pv_lngDateipfad, 139)
      checkDummyHook.Text = ReadLine(pv_lngDateipfad, 140)
      checkEndlessDrag.Text = ReadLine(pv_lngDateipfad, 141)
      Label66.Text = ReadLine(pv_lngDateipfad, 142)
      checkStartGun.Text = ReadLine(pv_lngDateipfad, 143)
      checkStartShotgun.Text = ReadLine(pv_lngDateipfad, 144)
      checkStartLaser.Text = ReadLine(pv_lngDateipfad, 145)
      checkStartGrenade.Text = ReadLine(pv_lngDateipfad, 146)
      GroupBox11.Text = ReadLine(pv_lngDateipfad, 147)
      Label69.Text = ReadLine(pv_lngDateipfad, 48)
      Label70.Text = ReadLine(pv_lngDateipfad, 50)
      Label68.Text = ReadLine(pv_lngDateipfad, 51)
      Label67.Text = ReadLine(pv_lngDateipfad, 52)
      Label72.Text = ReadLine(pv_lngDateipfad, 148)
      Label73.Text = ReadLine(pv_lngDateipfad, 149)
      Label71.Text = ReadLine(pv_lngDateipfad, 150)
      Label74.Text = ReadLine(pv_lngDateipfad, 151)
      checkInfiniteJump.Text = ReadLine(pv_lngDateipfad, 152)
      checkJetpack.Text = ReadLine(pv_lngDateipfad, 153)
      checkJumpboost.Text = ReadLine(pv_lngDateipfad, 154)
      GroupBox12.Text = ReadLine(pv_lngDateipfad, 155)
      checkShowName.Text = ReadLine(pv_lngDateipfad, 156)
      checkLaserjumps2.Text = ReadLine(pv_lngDateipfad, 34)
      checkSpecCatch.Text = ReadLine(pv_lngDateipfad, 157)
      checkSpawnWeapons.Text = ReadLine(pv_lngDateipfad, 158)
      checkSpawnPickups.Text = ReadLine(pv_lngDateipfad, 159)
      checkInstagib.Text = ReadLine(pv_lngDateipfad, 160)
      checkRainbowTeam.Text = ReadLine(pv_lngDateipfad, 161)
      checkRainbowAdmin.Text = ReadLine(pv_lngDateipfad, 162)
      checkRainbowAll.Text = ReadLine(pv_lngDateipfad, 163)
      checkStrip2.Text = ReadLine(pv_lngDateipfad, 38)
      checkDeathtileChangeTeam.Text = ReadLine(pv_lngDateipfad, 164)
      checkWeapons.Text = ReadLine(pv_lngDateipfad, 165)
      checkSelfdamage.Text = ReadLine(pv_lngDateipfad, 166)
      checkTeleport3.Text = ReadLine(pv_lngDateipfad, 40)
      cmdHelp.Text = ReadLine(pv_lngDateipfad, 167)

        End Sub

    ''' <summary>
    ''' Returns line nLine of sFile through the late-bound Scripting.FileSystemObject COM object.
    ''' Positive numbers count from the top (1 is the first line), negative numbers from the bottom.
    ''' Zero matches neither Case, so the result stays Nothing, as it does when the file does not
    ''' exist.
    ''' </summary>
    Function ReadLine(ByVal sFile As String, Optional ByVal nLine As Long = 1) As String
        ' Any runtime error, such as an index outside the array, jumps to exit_function, so the
        ' caller gets Nothing instead of an exception.
        On Error GoTo exit_function
        Dim objFSO, objFile
        Dim sLines() As String

        objFSO = CreateObject("Scripting.FileSystemObject")
        If objFSO.FileExists(sFile) Then
            objFile = objFSO.OpenTextFile(sFile)
            ' Lines are split on CR+LF only. A file with bare LF yields a single element, so any
            ' index above 1 goes to the error path, and a trailing CR+LF adds an empty last
            ' element.
            sLines = Split(objFile.ReadAll, vbCrLf)
            objFile.Close()

            ' Sign picks the direction: +1 for positive nLine, -1 for negative.
            Select Case Sign(nLine)
                ' nLine is 1-based, so element nLine - 1 is taken. The nested Replace calls turn
                ' five two-character sequences, which is how UTF-8 umlauts look when read as
                ' single-byte text, into Ö, ä, ü, ö and Ü.
                Case +1
                    'nLine = 1 = Erste Zeile, 2 = Zweite Zeile, usw..
                    ReadLine = Replace(Replace(Replace(Replace(Replace(sLines(nLine - 1), "Ã–", "Ö"), "Ã¤", "ä"), "Ã¼", "ü"), "Ã¶", "ö"), "Ãœ", "Ü")
                ' Worked example: with three lines UBound is 2, so nLine = -1 gives index 2 (the
                ' last line) and -2 gives index 1. -4 gives index -1, which raises an error and
                ' returns Nothing.
                Case -1
                    'nLine = -1 = Letzte Zeile, -2 = Vprletzte Zeile, usw..
                    ReadLine = Replace(Replace(Replace(Replace(Replace(sLines(UBound(sLines) + nLine + 1), "Ã–", "Ö"), "Ã¤", "ä"), "Ã¼", "ü"), "Ã¶", "ö"), "Ãœ", "Ü")
            End Select
        End If

' Reached both after a normal read and after an error; clears both COM references.
exit_function:
        objFile = Nothing
        objFSO = Nothing
    End Function


    ''' <summary>
    ''' Same sequence as cmdEnglish_Click, with the German resource, Ger.lng and the code "ger".
    ''' </summary>
    Private Sub cmdDeutsch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeutsch.Click
        Directory.CreateDirectory(appdata + "\Teeworlds\lang")

        File.WriteAllText(appdata + "\Teeworlds\lang\Ger.lng", My.Resources.lang_ger)

        Language(appdata + "\Teeworlds\lang\Ger.lng")
        lang = "ger"

        Settings = New cls_TSC_Settings
        LoadFromXmlFile(Settings, appdata + "\Teeworlds\TSC_Settings.xml")

        Settings.Language = lang
        WriteToXmlFile(Settings, appdata + "\Teeworlds\TSC_Settings.xml")
    End Sub

#End Region

#Region "About"

    ''' <summary>
    ''' Show opens Form6 modelessly, so the main form stays usable while it is open.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Form6.Show()
    End Sub

#End Region


#Region "Addvote Form"

    ''' <summary>
    ''' Positions addvoteForm by adding the locations of this form, tabOne, GroupBox3 and the
    ''' button, which puts the dialog roughly at the button's place on screen. It then disables
    ''' Form1 so it takes no input while the dialog fades in.
    ''' </summary>
    Private Sub cmdShowAddvote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowAddvote.Click
        addvoteForm.Location = Me.Location + tabOne.Location + GroupBox3.Location + cmdShowAddvote.Location
        Me.Enabled = False
        OpenWindow(addvoteForm)


    End Sub

#End Region

#Region "Code"

    ''' <summary>
    ''' Writes the text returned by DoSettings to a new file from Path.GetTempFileName, which
    ''' creates an empty file with a unique name, and opens it in Notepad. The writer is closed
    ''' first, so the text is flushed before Notepad reads the file.
    ''' </summary>
    Private Sub cmdCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCode.Click
        Dim tempFile As String = Path.GetTempFileName
        Dim writer As New StreamWriter(tempFile)
        writer.Write(DoSettings)
        writer.Close()

        Process.Start("notepad.exe", tempFile)
    End Sub

#End Region

#Region "Kickoptions"

    ''' <summary>
    ''' When kick voting is off, the ban-time box is disabled and reset to "5", so the value shown
    ''' while it cannot be edited is that default; turning voting on only re-enables the box and
    ''' keeps the value.
    ''' </summary>
    Private Sub CheckKickVote_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckKickVote.CheckedChanged
        If CheckKickVote.Checked = False Then
            txtVoteKickBantime.Enabled = False
            txtVoteKickBantime.Text = "5"
        Else : txtVoteKickBantime.Enabled = True

        End If
    End Sub

#End Region

#Region "Weaponcheck"
    ''' <summary>
    ''' The start-weapon boxes are enabled only when checkWeapons is checked and checkInstagib is
    ''' not. checkInstagib_CheckedChanged keeps the same rule from the other side, so either change
    ''' alone can disable them, but only both conditions together enable them. Their Checked states
    ''' are left unchanged.
    ''' </summary>
    Private Sub checkWeapons_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkWeapons.CheckedChanged
        If checkWeapons.Checked = False Then
            checkStartGrenade.Enabled = False
            checkStartGun.Enabled = False
            checkStartLaser.Enabled = False
            checkStartShotgun.Enabled = False
        Else
            If checkInstagib.Checked = False Then
                checkStartGrenade.Enabled = True
                checkStartGun.Enabled = True
                checkStartLaser.Enabled = True
                checkStartShotgun.Enabled = True
            End If
        End If
    End Sub
#End Region

#Region "Open/close window with animation"
    ''' <summary>
    ''' Shows Window at once and raises Opacity from 0 to 1 in 101 steps of I/100, pausing 4 ms
    ''' each, so the fade takes at least about 0.4 s. Window is untyped, so Show and Opacity are
    ''' resolved at run time and any object with those members works.
    ''' </summary>
    Sub OpenWindow(ByVal Window)
        Window.show()
        For I = 0 To 100
            ' DoEvents lets the window repaint between steps; it also handles other queued input
            ' during the fade.
            Application.DoEvents()
            Threading.Thread.Sleep(4)
            Window.Opacity = I / 100
        Next
    End Sub

    ''' <summary>
    ''' Mirror of OpenWindow: lowers Opacity from 1 to 0 in 101 steps, then hides the window,
    ''' leaving Opacity at 0 until OpenWindow raises it again.
    ''' </summary>
    Sub CloseWindow(ByVal Window)
        For I = 100 To 0 Step -1
            Application.DoEvents()
            Threading.Thread.Sleep(4)
            Window.Opacity = I / 100
        Next
        Window.hide()
    End Sub
#End Region

#Region "Instagib CheckedChanged"
    ''' <summary>
    ''' Mirror of checkWeapons_CheckedChanged: turning instagib on disables the four start-weapon
    ''' boxes, and turning it off enables them only if checkWeapons is still checked.
    ''' </summary>
    Private Sub checkInstagib_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkInstagib.CheckedChanged
        If checkInstagib.Checked = True Then
            checkStartGrenade.Enabled = False
            checkStartGun.Enabled = False
            checkStartLaser.Enabled = False
            checkStartShotgun.Enabled = False
        Else
            If checkWeapons.Checked = True Then
                checkStartGrenade.Enabled = True
                checkStartGun.Enabled = True
                checkStartLaser.Enabled = True
                checkStartShotgun.Enabled = True
            End If
        End If
    End Sub

#End Region

#Region "Checking if map exist"
    ''' <summary>
    ''' Runs when focus leaves the map box. The map counts as present if the file is found in either
    ''' the Teeworlds install's data\maps folder or the maps folder under appdata.
    ''' </summary>
    Private Sub txtMap_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMap.Leave
        ' TeeworldsPath is joined with a separator, as Form3 joins it. An empty
        ' box is checked as ".map", so leaving it empty shows the message unless that file exists.
        If (Not IO.File.Exists(Settings.TeeworldsPath & "\data\maps\" & txtMap.Text & ".map")) AndAlso (Not IO.File.Exists(appdata + "\Teeworlds\maps\" & txtMap.Text & ".map")) Then
            MsgBox(txtMap.Text & ".map not exist!", MsgBoxStyle.Exclamation, "Error")
            ' Clearing the box keeps a name that was not found from staying in the form.
            txtMap.Text = ""
        End If
    End Sub
#End Region

#Region "Help"
    ''' <summary>
    ''' Extracts the embedded help file to the appdata Teeworlds folder only when it is not there
    ''' yet, so an existing copy is never replaced, then opens it.
    ''' </summary>
    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click

        If Not IO.File.Exists(appdata + "\Teeworlds\tsc_help.chm") Then
            Dim outFile As New System.IO.FileStream(appdata + "\Teeworlds\tsc_help.chm", System.IO.FileMode.Create)
            outFile.Write(My.Resources.tsc_help, 0, My.Resources.tsc_help.Length)
            outFile.Close()
        End If

        Dim Hilfe As New System.Diagnostics.Process()
        With Hilfe
            ' The .chm path itself is started, so the shell's file association chooses the viewer;
            ' the working directory is the folder holding the file.
            .StartInfo = New ProcessStartInfo(appdata + "\Teeworlds\tsc_help.chm")
            .StartInfo.WorkingDirectory = appdata + "\Teeworlds"
            .Start()
        End With
    End Sub
#End Region

End Class
