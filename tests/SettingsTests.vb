''' <summary>
''' Checks that values saved in FrmSettings are the ones the scoreboard later uses, and that
''' RadioDown comes from the saved settings when the window is first created.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub AGameLengthAndAShotClockPresetSavedInTheWindowAreWhatNewGameAndSet1Use()
        ShownMain().SettingsToolStripMenuItem.PerformClick()
        Dim settings As BelviLia.FrmSettings = Forms.FrmSettings
        settings.SetTimePicker1.Value = New Date(1971, 1, 1, 0, 7, 0)
        settings.SetTimePicker2.Value = New Date(1971, 1, 1, 0, 0, 30)
        settings.CheckShootClock.Checked = True
        settings.ButtonSave.PerformClick()
        ' Save also closes the window.
        Assert.True(settings.IsDisposed)

        Dim board As BelviLia.FrmScoreBoard = Forms.FrmScoreBoard
        board.Show()
        Assert.True(board.GroupBoxShootClock.Visible)
        ' The preset's seconds show in the button text. New Game (But_Reset) loads seven minutes
        ' into countdown, and Set 1 loads 30 s into attack_countdown.
        Assert.Equal("Set 30", board.ButAttackSet1.Text)
        board.But_Reset.PerformClick()
        Assert.Equal(TimeSpan.FromMinutes(7), BelviLia.countdown)
        BelviLia.attack_countdown = TimeSpan.Zero
        board.ButAttackSet1.PerformClick()
        Assert.Equal(TimeSpan.FromSeconds(30), BelviLia.attack_countdown)
        board.Dispose()
    End Sub

    <Fact>
    Public Sub RadioDownReadFromTheUnopenedWindowGivesTheSavedChoice()
        SaveSetting("BelviLia", "StartUp", "RadioUp", CStr(False))
        SaveSetting("BelviLia", "StartUp", "RadioDown", CStr(True))
        ' Setting the default instance to Nothing makes the next access create a new form, which
        ' reads the settings saved just before.
        Forms.FrmSettings = Nothing
        Assert.True(Forms.FrmSettings.RadioDown.Checked)
        SaveSetting("BelviLia", "StartUp", "RadioUp", CStr(True))
        SaveSetting("BelviLia", "StartUp", "RadioDown", CStr(False))
        Forms.FrmSettings = Nothing
        Assert.False(Forms.FrmSettings.RadioDown.Checked)
    End Sub

End Class
