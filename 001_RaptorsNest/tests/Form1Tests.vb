Imports System.Reflection
Imports Raptor_sNest

''' <summary>
''' Each test begins with Start or Launch. These close the previous run's forms and UDP socket,
''' clear the saved settings and save only the name/value pairs given, so a test sees just the
''' settings it names.
''' </summary>
Public Class Form1Tests

    <Fact>
    Sub StartShowsTheSavedPlaceTheWatchedNameAndInactive()
        ' The watched name is saved in lower case and shown upper-cased; MainWindowTop 150 and
        ' MainWindowLeft 260 become Location (260, 150).
        Dim Main = Start("ComputerToWatch", "office-pc", "MainWindowTop", "150", "MainWindowLeft", "260")
        Assert.True(Main.Visible)
        Assert.Equal(New Drawing.Point(260, 150), Main.Location)
        Assert.Equal("OFFICE-PC", Main.Label9.Text)
        Assert.Equal("OFFICE-PC", Forms.FrmPanel.ThirteenForm1.Text)
        Assert.Equal("Inactive", Main.lblStatus.Text)
        Assert.False(Forms.FrmDiagnostics.Visible)
    End Sub

    <Fact>
    Sub StartInSystemTrayStartsHiddenAndDiagnosticsOpenWhenAsked()
        ' Launch(True, ...) writes diagnostics.add into the working folder before the window is
        ' shown, and that file is what brings up FrmDiagnostics here.
        Dim Main = Launch(True, "StartInSystemTray", "True")
        Assert.False(Main.Visible)
        Assert.False(Main.ShowInTaskbar)
        ' Checked through X as well as Visible, because under Mono a form's Visible can be False
        ' while its window is still on screen.
        Assert.False(OnScreen("Raptor's Nest"))
        Assert.True(Forms.FrmDiagnostics.Visible)
    End Sub

    <Fact>
    Sub ReportsForTheWatchedComputerUpdateTheWindowAndThePanel()
        ' The name is saved in lower case, yet the later report naming REMOTE_PC still matches, so
        ' the comparison ignores case.
        Dim Main = Start("ComputerToWatch", "remote_pc")
        Forms.FrmPanel.Show()
        ' A report is code, name and time joined by " . ". FrmDiagnostics shows the three parts on
        ' three lines, and the panel takes the code as its message text.
        Report("L-001 . remote_pc . 10:00")
        Assert.Equal("Locked", Main.lblStatus.Text)
        Assert.True(Main.PictureBox5.Visible)
        Assert.Equal("Active", Main.lblActiveText.Text)
        Assert.Equal("Locked", Forms.FrmPanel.lblLockText.Text)
        Assert.Equal("Active", Forms.FrmPanel.lblActiveText.Text)
        Assert.Equal("L-001", Forms.FrmPanel.lblMesgText.Text)
        Assert.Equal("L-001" & vbCrLf & "remote_pc" & vbCrLf & "10:00", Forms.FrmDiagnostics.LblInText.Text)

        ' A report for another computer changes nothing, even though U-000 would mean Unlocked.
        Report("U-000 . OTHER_PC . 10:01")
        Assert.Equal("Locked", Main.lblStatus.Text)

        ' R-002 sets everything back to Inactive and No Value, and it stops the lost timer instead
        ' of restarting it.
        Report("R-002 . REMOTE_PC . 10:02")
        Assert.Equal("Inactive", Main.lblStatus.Text)
        Assert.Equal("Inactive", Forms.FrmPanel.lblActiveText.Text)
        Assert.Equal("No Value", Main.lblLockText.Text)
        Assert.True(Main.PictureBox1.Visible)
        Assert.False(Main.TmrLost.Enabled)
    End Sub

    ' Each code the Select handles: status text, armed and lock texts of the window and panel.
    <Theory>
    <InlineData("L-000", "Locked", "", "Locked")>
    <InlineData("L-003", "Locked", "", "Locked")>
    <InlineData("U-002", "Unlocked", "", "Unlocked")>
    <InlineData("U-010", "Unlocked", "", "Unlocked")>
    <InlineData("R-003", "Locked", "", "Locked")>
    <InlineData("R-004", "Unlocked", "Armed", "Unlocked")>
    <InlineData("R-005", "Disarmed", "Disarmed", "Unlocked")>
    <InlineData("R-006", "Disabled", "Disabled", "Unlocked")>
    <InlineData("R-007", "Disarmed", "Disarmed", "Unlocked")>
    <InlineData("R-008", "Disabled", "Disabled", "Unlocked")>
    <InlineData("R-010", "Armed", "Armed", "")>
    Sub EachHandledCodeSetsItsState(code As String, status As String, armed As String, lock As String)
        ' With no settings given the watched computer is REMOTE_PC, so every report below names
        ' it.
        Dim Main = Start()
        Report(code & " . REMOTE_PC . 10:00")
        Assert.Equal(status, Main.lblStatus.Text)
        Assert.Equal(armed, Main.lblArmedText.Text)
        Assert.Equal(lock, Main.lblLockText.Text)
        Assert.Equal(armed, Forms.FrmPanel.lblArmedText.Text)
        Assert.Equal(lock, Forms.FrmPanel.lblLockText.Text)
        ' Every handled code marks the computer Active and restarts the lost countdown, whatever
        ' state it sets.
        Assert.Equal("Active", Main.lblActiveText.Text)
        Assert.True(Main.TmrLost.Enabled)
    End Sub

    ' Codes with no branch keep the status but still mark the computer Active and restart the lost timer.
    <Theory>
    <InlineData("W-001")>
    <InlineData("R-009")>
    Sub CodesWithNoBranchOnlyMarkTheComputerActive(code As String)
        Dim Main = Start()
        Report(code & " . REMOTE_PC . 10:00")
        ' The status stays at the Inactive shown at start, while the code still reaches
        ' lblMesgText.
        Assert.Equal("Inactive", Main.lblStatus.Text)
        Assert.Equal("Active", Main.lblActiveText.Text)
        Assert.Equal(code, Main.lblMesgText.Text)
        Assert.True(Main.TmrLost.Enabled)
    End Sub

    <Fact>
    Sub LockedThenUnlockedWarnsWithTheNameAndTime()
        Start()
        ' The first report only locks, and the warning comes on the move from Locked to Unlocked.
        Report("L-002 . REMOTE_PC . 10:00")
        Assert.False(Forms.FrmWarnMessage.Visible)
        Report("U-001 . REMOTE_PC . 10:01")
        Assert.True(Forms.FrmWarnMessage.Visible)
        Assert.Equal("UNLOCKED", Forms.FrmWarnMessage.lblWarnStatus.Text)
        Assert.StartsWith("The computer REMOTE_PC just unlocked." & vbCrLf, Forms.FrmWarnMessage.lblWarnText.Text)
    End Sub

    <Fact>
    Sub UnlockWarnsOnlyAfterLockedAndOnlyWhenAsked()
        Start()
        ' R-005 leaves the status Disarmed rather than Locked, so the U-000 that follows warns of
        ' nothing.
        Report("R-005 . REMOTE_PC . 10:00")
        Report("U-000 . REMOTE_PC . 10:01")
        Assert.False(Forms.FrmWarnMessage.Visible)

        ' A second Start within one test resets the settings again; MessageWhenUnlocked False
        ' keeps the status change but silences the warning.
        Start("MessageWhenUnlocked", "False")
        Report("L-000 . REMOTE_PC . 10:00")
        Report("U-000 . REMOTE_PC . 10:01")
        Assert.Equal("Unlocked", Forms.Form1.lblStatus.Text)
        Assert.False(Forms.FrmWarnMessage.Visible)
    End Sub

    <Fact>
    Sub SilenceAfterAReportTurnsTheStateToLostAndWarnsOnce()
        Dim Main = Start()
        Report("L-001 . REMOTE_PC . 10:00")
        ' After 5 seconds of silence the state is still Locked and the countdown bar is part way.
        ' The 3 to 7 range allows for the timers' drift.
        Pump(5000)
        Assert.Equal("Locked", Main.lblStatus.Text)
        Assert.InRange(Forms.FrmDiagnostics.ProgressBar1.Value, 3, 7)
        ' After 12 seconds in all the countdown has run out: the status becomes Lost, the LOST
        ' warning shows, and the timer stops, so no second warning follows.
        Pump(7000)
        Assert.Equal("Lost", Main.lblStatus.Text)
        Assert.Equal("Lost", Forms.FrmPanel.lblActiveText.Text)
        Assert.Equal("LOST", Forms.FrmWarnMessage.lblWarnStatus.Text)
        Assert.False(Main.TmrLost.Enabled)
    End Sub

    <Fact>
    Sub SettingsShowTheCurrentValuesAndOkAppliesThem()
        Dim Main = Start("ComputerToWatch", "REMOTE_PC", "WarnWhenLost", "False")
        ' WithDialog arms a 200 ms timer before the click, so the answer runs inside the modal
        ' settings dialog's own message loop, and the call returns once the dialog closes.
        WithDialog(Sub() Main.ThirteenButton4.PerformClick(),
                   Sub()
                       Dim Settings = Forms.FrmSettings
                       Assert.Equal("REMOTE_PC", Settings.ThirteenTextBox1.Text)
                       Assert.False(Settings.ThirteenCheckBox6.Checked)
                       ' ThirteenCheckBox2 is enabled only while ThirteenCheckBox1 is checked.
                       Assert.False(Settings.ThirteenCheckBox2.Enabled)
                       Settings.ThirteenTextBox1.Text = "laptop"
                       Settings.ThirteenCheckBox1.Checked = True
                       Assert.True(Settings.ThirteenCheckBox2.Enabled)
                       Settings.ThirteenCheckBox2.Checked = True
                       Settings.ThirteenCheckBox6.Checked = True
                       Settings.ThirteenCheckBox7.Checked = True
                       ' ThirteenButton2 is OK. The new name is upper-cased into the label, the
                       ' panel title and the tray text, and the ticked boxes show Panel1 and the
                       ' last code, set WarnWhenLost and save StartInSystemTray.
                       Settings.ThirteenButton2.PerformClick()
                   End Sub)
        Assert.Equal("LAPTOP", Main.Label9.Text)
        Assert.Equal("LAPTOP", Forms.FrmPanel.ThirteenForm1.Text)
        Assert.Equal("Raptor's Nest" & vbNewLine & "LAPTOP", Main.NotyIcon.Text)
        Assert.True(Main.Panel1.Visible)
        Assert.True(Main.lblMesgText.Visible)
        Assert.True(WarnWhenLost)
        Assert.Equal("True", Setting("StartInSystemTray"))

        ' After the change, reports for the new name are the ones matched.
        Report("L-000 . LAPTOP . 10:00")
        Assert.Equal("Locked", Main.lblStatus.Text)
    End Sub

    <Fact>
    Sub SettingsCancelChangesNothing()
        Dim Main = Start()
        WithDialog(Sub() Main.ThirteenButton4.PerformClick(),
                   Sub()
                       Forms.FrmSettings.ThirteenTextBox1.Text = "laptop"
                       Forms.FrmSettings.ThirteenCheckBox1.Checked = True
                       ' ThirteenButton1 cancels, so neither the name nor StartInSystemTray is
                       ' saved.
                       Forms.FrmSettings.ThirteenButton1.PerformClick()
                   End Sub)
        Assert.Equal("REMOTE_PC", Main.Label9.Text)
        Assert.False(Main.Panel1.Visible)
        Assert.Equal("", Setting("StartInSystemTray"))
    End Sub

    <Fact>
    Sub ClosingSavesTheSettingsAndTheNextStartShowsThem()
        Dim Main = Start("ComputerToWatch", "desk", "ShowInformational", "True", "ShowLastCode", "True", "WarnWhenLost", "False")
        ' Closing saves the window's place as it is at that moment: top 220, left 310.
        Main.Location = New Drawing.Point(310, 220)
        Main.Close()
        Assert.Equal("DESK", Setting("ComputerToWatch"))
        Assert.Equal("220", Setting("MainWindowTop"))
        Assert.Equal("310", Setting("MainWindowLeft"))
        Assert.Equal("True", Setting("ShowLastCode"))
        Assert.Equal("False", Setting("WarnWhenLost"))

        ' Reads back the six values the close wrote, as name/value pairs. Reset clears the
        ' registry, so the second start can restore only what is passed to it.
        Dim Saved = {"ComputerToWatch", "MainWindowTop", "MainWindowLeft", "ShowInformational", "ShowLastCode", "WarnWhenLost"}.SelectMany(Function(Name) {Name, Setting(Name)}).ToArray()
        Dim Again = Start(Saved)
        Assert.Equal("DESK", Again.Label9.Text)
        Assert.Equal(New Drawing.Point(310, 220), Again.Location)
        Assert.True(Again.Panel1.Visible)
        Assert.True(Again.lblMesgText.Visible)
        Assert.False(WarnWhenLost)
    End Sub

    <Fact>
    Sub ExitActionsHideOrAskAndRememberTheChoice()
        ' With DefaultExitAction 2 saved, the exit button hides the window without asking.
        Dim Main = Start("DefaultExitAction", "2")
        Main.ThirteenButton2.PerformClick()
        Assert.False(Main.Visible)
        Assert.False(OnScreen("Raptor's Nest"))

        Main = Start()
        ' With no saved action the exit dialog opens; ThirteenButton3 just closes it, so the
        ' window stays and nothing is saved.
        WithDialog(Sub() Main.ThirteenButton1.PerformClick(), Sub() Forms.FrmExit.ThirteenButton3.PerformClick())
        Assert.True(Main.Visible)
        Assert.Equal("", Setting("DefaultExitAction"))

        WithDialog(Sub() Main.ThirteenButton2.PerformClick(),
                   Sub()
                       Forms.FrmExit.ThirteenCheckBox1.Checked = True
                       ' Ticking the box before Hide to tray saves 2 for later starts.
                       Forms.FrmExit.ThirteenButton2.PerformClick()
                   End Sub)
        Assert.False(Main.Visible)
        Assert.False(OnScreen("Raptor's Nest"))
        Assert.Equal("2", Setting("DefaultExitAction"))

        Main = Start()
        WithDialog(Sub() Main.ThirteenButton1.PerformClick(),
                   Sub()
                       Forms.FrmExit.ThirteenCheckBox1.Checked = True
                       Forms.FrmExit.ThirteenButton1.PerformClick()
                   End Sub)
        ' Exit closes the main window, and the settings are still written on the way out.
        Assert.True(Main.IsDisposed)
        Assert.Equal("1", Setting("DefaultExitAction"))
        Assert.Equal("REMOTE_PC", Setting("ComputerToWatch"))

        Main = Start("DefaultExitAction", "1")
        ' With DefaultExitAction 1 saved, the same button closes the program without asking.
        Main.ThirteenButton2.PerformClick()
        Assert.True(Main.IsDisposed)
    End Sub

    <Fact>
    Sub HideAndTheTrayMenuBringTheWindowBackAndForth()
        Dim Main = Start()
        Main.ThirteenButton6.PerformClick()
        Assert.False(Main.Visible)
        Assert.False(OnScreen("Raptor's Nest"))
        Main.ShowToolStripMenuItem.PerformClick()
        Assert.True(OnScreen("Raptor's Nest"))
        ' With no saved place the window comes back at (200, 100).
        Assert.Equal(New Drawing.Point(200, 100), Main.Location)

        Main.ThirteenButton6.PerformClick()
        ' The double-click handler is private, so it is invoked through reflection with a
        ' two-click left-button event.
        GetType(Form1).GetMethod("NotyIcon_MouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main, {Main.NotyIcon, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
        Assert.True(Main.Visible)
        Assert.True(Main.ShowInTaskbar)

        Main.ShowPanelToolStripMenuItem.PerformClick()
        Assert.True(Forms.FrmPanel.Visible)
        WithDialog(Sub() Main.SettingsToolStripMenuItem.PerformClick(), Sub() Forms.FrmSettings.ThirteenButton1.PerformClick())
        Main.CloseToolStripMenuItem.PerformClick()
        Assert.True(Main.IsDisposed)
        Assert.Equal("REMOTE_PC", Setting("ComputerToWatch"))
    End Sub

    <Fact>
    Sub ThePanelSavesItsPlaceOnCloseAndReopensThere()
        Dim Main = Start()
        ' ThirteenButton7 opens the panel. Pumping lets it take its place, which is (5, 5) when
        ' none is saved.
        Main.ThirteenButton7.PerformClick()
        Pump(200)
        Dim Panel = Forms.FrmPanel
        Assert.Equal(New Drawing.Point(5, 5), Panel.Location)
        Panel.Location = New Drawing.Point(400, 300)
        ' A real X click at the button's middle, so that whatever lies over the button takes the
        ' click, as it would for a user. The close saves the panel's place, and the next opening
        ' uses it.
        MouseClick(Panel.ThirteenButton2)
        Assert.False(Panel.Visible)
        Assert.Equal("300", Setting("PanelWindowTop"))
        Main.ThirteenButton7.PerformClick()
        Pump(200)
        Assert.Equal(New Drawing.Point(400, 300), Forms.FrmPanel.Location)
        Assert.Equal("REMOTE_PC", Forms.FrmPanel.ThirteenForm1.Text)
    End Sub

    <Fact>
    Sub AboutShowsTheVersionAndBuildDate()
        Dim Main = Start()
        WithDialog(Sub() Main.ThirteenButton5.PerformClick(),
                   Sub()
                       ' The version label shows "ver. " with the version, and the build line
                       ' begins "Build: ".
                       Assert.Equal("ver. 1.0.0", Forms.FrmAbout.lblVersion.Text)
                       Assert.StartsWith("Build: ", Forms.FrmAbout.LblDate.Text)
                       Forms.FrmAbout.ThirteenButton1.PerformClick()
                   End Sub)
    End Sub
End Class
