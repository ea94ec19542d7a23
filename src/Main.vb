''' <summary>
''' Runs ten stopwatch timers, each counting up from, or down to, its own offset. It sends the
''' selected timer, or the open scoreboard, to the LED display. Each Timer1 tick stops or loops
''' finished countdowns and writes the selected timer's text into Timer_TextBox_A. While the
''' scoreboard is on, the same tick also works out its game and shot clocks. A change of
''' Timer_TextBox_A calls UpdateDisplay, which sends. Per-timer controls are found by name plus
''' number inside TimersGroup, so Watch, TimerControl and TimerIndex must all keep the same 1-to-10
''' numbering.
''' </summary>
Public Class Main

    ''' <summary>
    ''' Timer n uses Stopwatchn. Stopwatch1 also drives the scoreboard game clock, and Stopwatch2
    ''' its shot clock.
    ''' </summary>
    Public Stopwatch1 As New Stopwatch
    Public Stopwatch2 As New Stopwatch
    Public Stopwatch3 As New Stopwatch
    Public Stopwatch4 As New Stopwatch
    Public Stopwatch5 As New Stopwatch
    Public Stopwatch6 As New Stopwatch
    Public Stopwatch7 As New Stopwatch
    Public Stopwatch8 As New Stopwatch
    Public Stopwatch9 As New Stopwatch
    Public Stopwatch10 As New Stopwatch

    Private ComputerInfo As New clsComputerInfo

    ''' <summary>
    ''' The stopwatch of timer n, 1 to 10.
    ''' </summary>
    Friend Function Watch(ByVal n As Integer) As Stopwatch
        ' Builds the array on each call, so an n outside 1 to 10 throws IndexOutOfRangeException.
        ' For example, n = 3 picks index 2, which is Stopwatch3.
        Return {Stopwatch1, Stopwatch2, Stopwatch3, Stopwatch4, Stopwatch5, Stopwatch6, Stopwatch7, Stopwatch8, Stopwatch9, Stopwatch10}(n - 1)
    End Function

    ''' <summary>
    ''' The control of timer n, such as ButChangeTimer3 for ("ButChangeTimer", 3).
    ''' </summary>
    Private Function TimerControl(ByVal name As String, ByVal n As Integer) As Control
        ' Searches only the direct children of TimersGroup. A name not found there gives Nothing,
        ' and a caller that then uses the result fails with NullReferenceException.
        Return TimersGroup.Controls(name & n)
    End Function

    ''' <summary>
    ''' The timer number at the end of a control's name.
    ''' </summary>
    Private Function TimerIndex(ByVal ctrl As Control) As Integer
        ' Takes all trailing digits, so ButChangeTimer10 gives 10, not 0. A name with no trailing
        ' digits makes CInt("") throw.
        Return CInt(System.Text.RegularExpressions.Regex.Match(ctrl.Name, "\d+$").Value)
    End Function

    ''' <summary>
    ''' The timer of the checked radio, timer 1 while none is checked.
    ''' </summary>
    Friend Function SelectedTimer() As Integer
        ' The first checked radio in 1-to-10 order wins.
        For n = 1 To 10
            If CType(TimerControl("RadioTimer", n), RadioButton).Checked Then Return n
        Next
        Return 1
    End Function

    ''' <summary>
    ''' The value of timer n: its stopwatch counted from its offset, up or down. Down stops at zero.
    ''' </summary>
    Friend Function TimerTime(ByVal n As Integer) As TimeSpan
        ' Matches the combo text exactly, so any other text counts up.
        If TimerControl("ComboUP", n).Text = "DOWN" Then
            ' Clamps at zero: an offset of 00:05:00 with 00:06:10 elapsed gives zero, not a
            ' negative span. Stopping or looping the watch is left to Timer1_Tick.
            If Watch(n).Elapsed >= Offset_timespan(n) Then Return TimeSpan.Zero
            Return Offset_timespan(n) - Watch(n).Elapsed
        End If
        ' Counting up adds the two, so an offset of 01:00:00 with 00:00:30 elapsed gives 01:00:30.
        Return Offset_timespan(n) + Watch(n).Elapsed
    End Function

    Friend Function TimerText(ByVal n As Integer) As String
        Dim t As TimeSpan = TimerTime(n)
        ' Int(TotalHours) keeps hours past 24 instead of wrapping them. For example, 26 h 5 min 9
        ' s shows "26:05" here and "26:05:09" below.
        If CheckOnlyHours.Checked Then Return String.Format("{0:00}:{1:00}", Int(t.TotalHours), t.Minutes)
        Return String.Format("{0:00}:{1:00}:{2:00}", Int(t.TotalHours), t.Minutes, t.Seconds)
    End Function

    Private Sub StartTimer(ByVal n As Integer)
        Watch(n).Start()
        TimerControl("ButChangeTimer", n).Text = "STOP"
    End Sub

    Private Sub StopTimer(ByVal n As Integer)
        Watch(n).Stop()
        TimerControl("ButChangeTimer", n).Text = "START"
    End Sub

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lets the form see the function keys before the focused control does, so that
        ' Main_KeyDown receives them.
        Me.KeyPreview = True
        For n = 1 To 10
            CType(TimerControl("ComboUP", n), ComboBox).SelectedIndex = 0
            ' Each timer's offset is stored under countdowntime1 to countdowntime10, and index 0
            ' of Offset_timespan stays unused. A stored value that TimeSpan.Parse cannot read
            ' throws here.
            Offset_timespan(n) = TimeSpan.Parse(GetSetting("BelviLia", "StartUp", "countdowntime" & n, "00:00:00"))
        Next
        CheckOnlyHours.Checked = CBool(GetSetting("BelviLia", "StartUp", "CheckOnlyHours", CStr(False)))
        CheckLoop.Checked = CBool(GetSetting("BelviLia", "StartUp", "CheckLoop", CStr(False)))
        ' Checking the radio raises RadioTimer_CheckedChanged. That handler fills Timer_TextBox_A,
        ' which triggers the first send.
        RadioTimer1.Checked = True

        ' Activation is asked for only when this first check fails. Timer2 repeats the check but
        ' ignores its result.
        If Not ComputerInfo.checkinfo() Then ComputerInfo.DoActivation()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ComputerInfo.checkinfo()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        For n = 1 To 10
            ' A countdown has finished once its elapsed time reaches its offset. Timers that count
            ' up never finish here.
            If Watch(n).IsRunning AndAlso TimerControl("ComboUP", n).Text = "DOWN" AndAlso Watch(n).Elapsed >= Offset_timespan(n) Then
                If CheckLoop.Checked Then
                    ' Loop mode starts the countdown again from zero elapsed and keeps it running.
                    ' Otherwise StopTimer halts it and sets its button to START.
                    Watch(n).Restart()
                Else
                    StopTimer(n)
                End If
            End If
        Next
        ' Written on every tick, even when nothing changed. UpdateDisplay, reached through
        ' TextChanged, decides whether anything is sent.
        Timer_TextBox_A.Text = TimerText(SelectedTimer)

        If ScoreBoardOn Then
            Dim game As TimeSpan
            If FrmSettings.RadioDown.Checked Then
                ' Counts down from timer 1's offset when offset_On is set, otherwise from
                ' countdown. For example, 10:00 with 09:59.4 elapsed leaves 0.6 s, which shows as
                ' 00:00.
                game = If(offset_On, Offset_timespan(1), countdown) - Stopwatch1.Elapsed
                If game <= TimeSpan.Zero Then
                    game = TimeSpan.Zero
                    ' Only a tick that finds the clock still running at zero stops both clocks.
                    ' The buzzer sounds only while Buzzer_ready is True, and this step sets it to
                    ' False.
                    If Stopwatch1.IsRunning Then
                        StopTimer(1)
                        Stopwatch2.Stop()
                        If Buzzer_ready Then
                            Buzzer_ready = False
                            ' TextBoxBuzzerDelay must hold an integer, or CInt throws inside the
                            ' tick.
                            Buzzer(CInt(FrmScoreBoard.TextBoxBuzzerDelay.Text))
                        End If
                    End If
                End If
            Else
                game = Offset_timespan(1) + Stopwatch1.Elapsed
            End If
            ' Shows total minutes, so 75 min 3 s shows as 75:03.
            FrmScoreBoard.Timer_TextBox_A.Text = String.Format("{0:00}:{1:00}", Int(game.TotalMinutes), game.Seconds)

            ' The shot clock counts down from attack_countdown and stops at zero. Nothing here
            ' restarts it.
            Dim attack As TimeSpan = attack_countdown - Stopwatch2.Elapsed
            If attack <= TimeSpan.Zero Then
                attack = TimeSpan.Zero
                Stopwatch2.Stop()
            End If
            ' Int truncates, so 4.9 s left shows as 04.
            FrmScoreBoard.Attack_timerText.Text = Format(Int(attack.TotalSeconds), "00")
        End If
    End Sub

    Private Sub Timer_TextBox_A_TextChanged(sender As Object, e As EventArgs) Handles Timer_TextBox_A.TextChanged
        UpdateDisplay()
    End Sub

    ''' <summary>
    ''' Sends the scoreboard while it is open, else the selected timer, to display Address.
    ''' </summary>
    Public Sub UpdateDisplay()
        If ScoreBoardOn Then
            ' The frame data is the game time, both scores and the period, separated by spaces.
            ' Both team-foul counts are added when team fouls are enabled.
            Dim LocalText As String = FrmScoreBoard.Timer_TextBox_A.Text & " " & FrmScoreBoard.TextScore1.Text & " " & FrmScoreBoard.TextScore2.Text & " " & FrmScoreBoard.TextPeriod.Text
            If FrmScoreBoard.TeamFoulEnable.Checked Then
                LocalText = LocalText & " " & FrmScoreBoard.TextTF1.Text & " " & FrmScoreBoard.TextTF2.Text
            End If
            ShowText(LocalText, Address)
        Else
            ' Only a change of the shown hours, minutes or seconds goes out.
            Dim Fields() As String = Timer_TextBox_A.Text.Split(":"c)
            ' The split fields are compared with row 1 of Last_timespan. For example, "01:05:09"
            ' gives 1, 5 and 9 through Val. Only three columns exist, so both HH:MM and HH:MM:SS
            ' fit.
            Dim Changed As Boolean = False
            For i = 0 To Fields.Length - 1
                If Last_timespan(1, i) <> Val(Fields(i)) Then
                    Last_timespan(1, i) = Val(Fields(i))
                    Changed = True
                End If
            Next
            ' Repeated ticks showing the same time send nothing, which keeps serial traffic to one
            ' frame per visible change.
            If Changed Then ShowText(Timer_TextBox_A.Text, Address)
        End If
    End Sub

    ''' <summary>
    ''' Sends the shot clock to display n, unless there is a single display.
    ''' </summary>
    Public Sub UpdateAttackDisplay(ByVal text As String, ByVal n As Integer)
        ' With a single display, the shot-clock text is dropped rather than sent.
        If CheckSingleDisp.Checked Then Exit Sub
        ShowText(text, n)
    End Sub

    Public Sub ButtonStart_Click(sender As Object, e As EventArgs) Handles ButtonStart.Click
        StartTimer(SelectedTimer)
    End Sub

    Public Sub ButtonStop_Click(sender As Object, e As EventArgs) Handles ButtonStop.Click
        StopTimer(SelectedTimer)
    End Sub

    Public Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        ' Reset zeroes the elapsed time and also stops the watch. StopTimer then only sets the
        ' button caption back to START.
        Watch(SelectedTimer).Reset()
        StopTimer(SelectedTimer)
    End Sub

    Private Sub ButChangeTimer_Click(sender As Object, e As EventArgs) Handles ButChangeTimer1.Click, ButChangeTimer2.Click, ButChangeTimer3.Click, ButChangeTimer4.Click, ButChangeTimer5.Click, ButChangeTimer6.Click, ButChangeTimer7.Click, ButChangeTimer8.Click, ButChangeTimer9.Click, ButChangeTimer10.Click
        ' The clicked button's own number picks the timer, so ButChangeTimer7 gives 7.
        Dim n As Integer = TimerIndex(sender)
        If Watch(n).IsRunning Then
            StopTimer(n)
        Else
            StartTimer(n)
        End If
    End Sub

    Private Sub ButResetTimer_Click(sender As Object, e As EventArgs) Handles ButResetTimer1.Click, ButResetTimer2.Click, ButResetTimer3.Click, ButResetTimer4.Click, ButResetTimer5.Click, ButResetTimer6.Click, ButResetTimer7.Click, ButResetTimer8.Click, ButResetTimer9.Click, ButResetTimer10.Click
        Dim n As Integer = TimerIndex(sender)
        Watch(n).Reset()
        StopTimer(n)
    End Sub

    Private Sub ButSet_Click(sender As Object, e As EventArgs) Handles ButSet1.Click, ButSet2.Click, ButSet3.Click, ButSet4.Click, ButSet5.Click, ButSet6.Click, ButSet7.Click, ButSet8.Click, ButSet9.Click, ButSet10.Click
        ' Set before the window opens, because FrmSetTimer uses OffsetSetIndex to know which timer
        ' it edits.
        OffsetSetIndex = TimerIndex(sender)
        FrmSetTimer.Show()
        FrmSetTimer.Focus()
    End Sub

    Private Sub TimerValue_MouseClick(sender As Object, e As MouseEventArgs) Handles TimerValue.MouseClick
        ' SourceControl is the control the context menu was opened on. Its trailing number picks
        ' the timer.
        OffsetSetIndex = TimerIndex(TimerValue.SourceControl)
        FrmSetTimer.Show()
        FrmSetTimer.Focus()
    End Sub

    Private Sub TimersGroup_Enter(sender As Object, e As EventArgs) Handles TimersGroup.Enter
    End Sub

    Private Sub RadioTimer_CheckedChanged(sender As Object, e As EventArgs) Handles RadioTimer1.CheckedChanged, RadioTimer2.CheckedChanged, RadioTimer3.CheckedChanged, RadioTimer4.CheckedChanged, RadioTimer5.CheckedChanged, RadioTimer6.CheckedChanged, RadioTimer7.CheckedChanged, RadioTimer8.CheckedChanged, RadioTimer9.CheckedChanged, RadioTimer10.CheckedChanged
        ' Shows the newly selected timer at once instead of waiting for the next tick.
        Timer_TextBox_A.Text = TimerText(SelectedTimer)
    End Sub

    Private Sub ButtRecordTime_Click(sender As Object, e As EventArgs) Handles ButtRecordTime.Click
        ListBox1.Items.Add(Timer_TextBox_A.Text)
    End Sub

    Private Sub ButtClearList_Click(sender As Object, e As EventArgs) Handles ButtClearList.Click
        ListBox1.Items.Clear()
    End Sub

    Private Sub CheckOnlyHours_CheckedChanged(sender As Object, e As EventArgs) Handles CheckOnlyHours.CheckedChanged
        SaveSetting("BelviLia", "StartUp", "CheckOnlyHours", CStr(CheckOnlyHours.Checked))
        ' Forces the next UpdateDisplay to send, because switching the format can leave the hours
        ' and minutes unchanged.
        Last_timespan(1, 0) = 255
        Timer_TextBox_A.Text = TimerText(SelectedTimer)
    End Sub

    Private Sub CheckLoop_CheckedChanged(sender As Object, e As EventArgs) Handles CheckLoop.CheckedChanged
        SaveSetting("BelviLia", "StartUp", "CheckLoop", CStr(CheckLoop.Checked))
    End Sub

    Private Sub ButShow_Click(sender As Object, e As EventArgs) Handles ButShow.Click
        ShowText(TextShowNow.Text, Address)
    End Sub

    Private Sub TimerFTDI_Tick(sender As Object, e As EventArgs) Handles TimerFTDI.Tick
        If Not SerialPort1.IsOpen Then
            Try
                ' Retries on every tick with the port saved in settings. Open errors are
                ' swallowed, so a missing port only leaves the icon gray until the next try.
                SerialPort1.PortName = GetSetting("BelviLia", "StartUp", "TextBoxPort", "COM1")
                SerialPort1.Open()
            Catch ex As Exception
            End Try
        End If
        ToolStripStatusLabel1.Text = SerialPort1.PortName
        ToolStripUSB.Image = If(SerialPort1.IsOpen, My.Resources.Aqua_Ball_Green_icon, My.Resources.ledCornerGray)
    End Sub

    ''' <summary>
    ''' These are the same keys that the Help box lists.
    ''' </summary>
    Private Sub Main_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F12
                ButtonStart_Click(sender, e)
            Case Keys.Escape
                ButtonStop_Click(sender, e)
            Case Keys.F11
                ButtonReset_Click(sender, e)
            Case Keys.F10
                ButtRecordTime_Click(sender, e)
            Case Keys.F1
                ButShow_Click(sender, e)
        End Select
    End Sub

    Private Sub ButScoreboard_Click(sender As Object, e As EventArgs) Handles ButScoreboard.Click
        FrmScoreBoard.Show()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        FrmSettings.Show()
    End Sub

    Private Sub BasketballMatrixToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BasketballMatrixToolStripMenuItem.Click
        FrmBasketMatrix.Show()
    End Sub

    Private Sub TennisScoreBoardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TennisScoreBoardToolStripMenuItem.Click
        FrmTennis.Show()
    End Sub

    Private Sub FootballToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FootballToolStripMenuItem.Click
        FrmFootball.Show()
    End Sub

    Private Sub GasPricesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GasPricesToolStripMenuItem.Click
        FrmGasPrices.Show()
    End Sub

    Private Sub LEDMatrixToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LEDMatrixToolStripMenuItem.Click
        FrmLedMatrix.Show()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        MessageBox.Show("F12  Start the selected timer" & vbCrLf & "Esc  Stop the selected timer" & vbCrLf & "F11  Reset the selected timer" & vbCrLf & "F10  Record the shown time in the list" & vbCrLf & "F1   Show the typed text on the display now" & vbCrLf & "Right click on a timer to change its value.", "Help")
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Process.Start("https://www.scoreboard-vendor.example")
    End Sub

End Class
