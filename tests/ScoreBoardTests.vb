Public Class ScoreBoardTests
    Implements IDisposable

    Private ReadOnly main As BelviLia.Main = ShownMain()
    Private ReadOnly board As BelviLia.FrmScoreBoard

    Public Sub New()
        SaveSetting("BelviLia", "StartUp", "CheckShootClock", CStr(True))
        main.ButScoreboard.PerformClick()
        board = Forms.FrmScoreBoard
        Forms.FrmSettings.RadioDown.Checked = True
        BelviLia.offset_On = False
        ' The presets are stored as date strings, and only their time of day, two minutes and 24
        ' seconds, matters.
        SaveSetting("BelviLia", "StartUp", "SetTimePicker1", New Date(1971, 1, 1, 0, 2, 0).ToString)
        SaveSetting("BelviLia", "StartUp", "SetTimePicker2", New Date(1971, 1, 1, 0, 0, 24).ToString)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        board.ButtonStop.PerformClick()
        BelviLia.Publish = False
        main.CheckSingleDisp.Checked = False
        board.Dispose()
    End Sub

    <Fact>
    Public Sub StartRunsTheGameClockDownFromTheSetMinutesAndTheShotClockFromItsPreset()
        board.But_Reset.PerformClick()
        board.ButAttackSet1.PerformClick()
        board.ButtonStart.PerformClick()
        Pump(1200)
        ' About 1.2 s off two minutes leaves 118.8 s, expected as 01:58, and 1.2 s off 24 s leaves
        ' 22.8 s, expected as 22.
        Assert.Equal("01:58", board.Timer_TextBox_A.Text)
        Assert.Equal("22", board.Attack_timerText.Text)
    End Sub

    <Fact>
    Public Sub TheGameClockAtZeroStopsBothClocksAndSoundsTheBuzzerOnce()
        Using display As New DisplayStandIn
            BelviLia.Publish = True
            board.But_Reset.PerformClick()
            BelviLia.offset_On = True
            BelviLia.Offset_timespan(1) = TimeSpan.FromSeconds(1)
            board.ButtonStart.PerformClick()
            ' With offsets on, a one-second offset on timer 1 lets the game clock reach zero
            ' within the pumped 500 ms, and the buzzer line is expected as soon as Start is
            ' clicked.
            Assert.True(display.Shown("01 buzzer 10"))
            Pump(500)
            Assert.Equal("00:00", board.Timer_TextBox_A.Text)
            Assert.False(main.Stopwatch1.IsRunning)
            Assert.False(main.Stopwatch2.IsRunning)
            ' Reaching zero must stop both stopwatches without sending a second buzzer line.
            Assert.Equal(1, display.Lines.Where(Function(l) l.StartsWith("01 buzzer")).Count)
        End Using
    End Sub

    <Fact>
    Public Sub AScoreChangeReachesTheDisplayWithTimePeriodAndTeamFouls()
        Using display As New DisplayStandIn
            BelviLia.Publish = True
            board.But_Reset.PerformClick()
            board.TeamFoulEnable.Checked = True
            board.ButScore1Plus2.PerformClick()
            ' Home +2 gives 02 00 after the time. With team fouls enabled, two more fields follow
            ' the single one left when they are off.
            Assert.True(display.Shown("01 shows 02:00 02 00 0 0 0"))
            board.TeamFoulEnable.Checked = False
            board.ButScore2Plus.PerformClick()
            Assert.True(display.Shown("01 shows 02:00 02 01 0"))
        End Using
    End Sub

    <Fact>
    Public Sub TheShotClockReachesDisplaysTwoAndThreeButNotWithASingleDisplay()
        Using display As New DisplayStandIn
            BelviLia.Publish = True
            board.Attack_timerText.Text = "17"
            Assert.True(display.Shown("02 shows 17"))
            Assert.True(display.Shown("03 shows 17"))
            main.CheckSingleDisp.Checked = True
            board.Attack_timerText.Text = "16"
            Pump(500)
            ' With a single display checked, the shot clock reaches neither display 02 nor display
            ' 03.
            Assert.DoesNotContain("02 shows 16", display.Lines)
            Assert.DoesNotContain("03 shows 16", display.Lines)
        End Using
    End Sub

    <Fact>
    Public Sub AFoulPickedInFrmPlayersLandsInThatPlayersBox()
        board.GuestPlayer_Flts(2).Text = "1"
        board.ButtonTF2Plus.PerformClick()
        Dim players As BelviLia.FrmPlayers = Forms.FrmPlayers
        ' The guests' team foul plus opens FrmPlayers, and picking index 2 adds one to that
        ' player's fouls, saves it and closes the list.
        Assert.Equal("PLAYER 3", players.ListPlayers.Items(2))
        players.ListPlayers.SelectedIndex = 2
        Assert.Equal("2", board.GuestPlayer_Flts(2).Text)
        Assert.Equal("2", GetSetting("BelviLia", "StartUp", "GuestPlayer_Flts2"))
        Assert.True(players.IsDisposed)
    End Sub

    <Fact>
    Public Sub PlusThreeAtNinetyEightWrapsAtAHundred()
        board.TextScore1.Text = "98"
        board.ButScore1Plus3.PerformClick()
        ' 98 + 3 = 101 and 97 + 3 = 100 are both expected to show as 00.
        Assert.Equal("00", board.TextScore1.Text)
        board.TextScore2.Text = "97"
        board.ButScore2Plus3.PerformClick()
        Assert.Equal("00", board.TextScore2.Text)
    End Sub

    <Fact>
    Public Sub F11OpensTheGameClockSetterWhichShowsZeroOnceTheClockRanPastItsLength()
        board.But_Reset.PerformClick()
        board.ButtonStart.PerformClick()
        Pump(1200)
        board.ButtonStop.PerformClick()
        SaveSetting("BelviLia", "StartUp", "SetTimePicker1", New Date(1971, 1, 1, 0, 0, 30).ToString)
        ' Calls the protected OnKeyDown through reflection to press F11 on the board.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(board, {New KeyEventArgs(Keys.F11)})
        Assert.True(Forms.FrmSetTimer.Visible)
        ' After about 1.2 s of a two-minute game, with the saved length then set to 30 s, the
        ' setter is expected to open at zero.
        Assert.Equal(TimeSpan.Zero, Forms.FrmSetTimer.DateTimePicker1.Value.TimeOfDay)
        Forms.FrmSetTimer.Close()
    End Sub

    <Fact>
    Public Sub AFoulBoxClearedToTypeANewValueKeepsTheOldOneUntilTheNewOneIsTyped()
        Dim boxes = {board.HomePlayer_Flts(1), board.GuestPlayer_Flts(1), board.TextTF1, board.TextTF2}
        Dim keys = {"HomePlayer_Flts1", "GuestPlayer_Flts1", "TextTF1", "TextTF2"}
        For i = 0 To 3
            boxes(i).Text = "2"
            boxes(i).Text = ""
            ' Emptying a box must not overwrite its saved value; only a newly typed value replaces
            ' it.
            Assert.Equal("2", GetSetting("BelviLia", "StartUp", keys(i)))
            boxes(i).Text = "3"
            Assert.Equal("3", GetSetting("BelviLia", "StartUp", keys(i)))
        Next
    End Sub

End Class
