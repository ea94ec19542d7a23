''' <summary>
''' Drives the main window's numbered timers through their buttons and checks the shown text, the
''' stopwatches and the saved settings. Each test sets its timer's offset and picks up (index 0) or
''' down (index 1) in that timer's ComboUP box. Its radio is selected so that Timer_TextBox_A shows
''' it, and then time passes through Pump. Offsets and forms are shared, so started timers get
''' reset.
''' </summary>
Public Class MainTests

    <Fact>
    Public Sub AnUpTimerCountsUpFromItsOffsetAndItsButtonStopsIt()
        Dim main As BelviLia.Main = ShownMain()
        BelviLia.Offset_timespan(3) = New TimeSpan(1, 0, 0)
        main.ComboUP3.SelectedIndex = 0
        main.RadioTimer3.Checked = True
        main.ButChangeTimer3.PerformClick()
        Assert.Equal("STOP", main.ButChangeTimer3.Text)
        Pump(1200)
        main.ButChangeTimer3.PerformClick()
        Pump(50)
        Assert.Equal("START", main.ButChangeTimer3.Text)
        ' Counting up from one hour for a little over a second is expected to show 01:00:01, and
        ' Reset goes back to the offset rather than to zero.
        Assert.Equal("01:00:01", main.Timer_TextBox_A.Text)
        main.ButResetTimer3.PerformClick()
        Pump(50)
        Assert.Equal("01:00:00", main.Timer_TextBox_A.Text)
    End Sub

    <Fact>
    Public Sub ADownTimerCountsDownFromTheValueSetInFrmSetTimer()
        Dim main As BelviLia.Main = ShownMain()
        main.ComboUP4.SelectedIndex = 1
        main.RadioTimer4.Checked = True
        main.ButSet4.PerformClick()
        ' The expected saved value of 00:00:05 comes only from the picker's time of day.
        Forms.FrmSetTimer.DateTimePicker1.Value = New Date(1971, 1, 1, 0, 0, 5)
        Forms.FrmSetTimer.Button1.PerformClick()
        Assert.Equal("00:00:05", GetSetting("BelviLia", "StartUp", "countdowntime4"))
        main.ButtonStart.PerformClick()
        Pump(1200)
        main.ButtonStop.PerformClick()
        Pump(50)
        ' From five seconds, about 1.2 s of running leaves 3.8 s, which is expected to show as
        ' 00:00:03.
        Assert.Equal("00:00:03", main.Timer_TextBox_A.Text)
        main.ButtonReset.PerformClick()
    End Sub

    <Fact>
    Public Sub ADownTimerStopsAtZeroAndWithLoopCountdownStartsAgainFromItsValue()
        Dim main As BelviLia.Main = ShownMain()
        BelviLia.Offset_timespan(6) = TimeSpan.FromSeconds(1)
        main.ComboUP6.SelectedIndex = 1
        main.RadioTimer6.Checked = True
        main.CheckLoop.Checked = False
        main.ButChangeTimer6.PerformClick()
        ' With a one-second value and no loop, 1.3 s runs past zero, so the timer must hold at
        ' 00:00:00, stop its stopwatch and set its button back to START.
        Pump(1300)
        Assert.Equal("00:00:00", main.Timer_TextBox_A.Text)
        Assert.False(main.Stopwatch6.IsRunning)
        Assert.Equal("START", main.ButChangeTimer6.Text)

        main.CheckLoop.Checked = True
        main.ButResetTimer6.PerformClick()
        main.ButChangeTimer6.PerformClick()
        Pump(1300)
        Assert.True(main.Stopwatch6.IsRunning)
        ' With loop on, the same 1.3 s must start again from the value, so the stopwatch is
        ' running and shows less than one second, about 0.3 s.
        Assert.True(main.Stopwatch6.Elapsed < TimeSpan.FromSeconds(1))
        main.CheckLoop.Checked = False
        main.ButResetTimer6.PerformClick()
    End Sub

    <Fact>
    Public Sub AClickOnTheRightClickMenuOfATimerSetsThatTimer()
        Dim main As BelviLia.Main = ShownMain()
        main.ComboUP6.SelectedIndex = 0
        ' Calls the protected Control.WndProc through reflection so the control gets the message
        ' as if Windows had sent it, with position as the lParam.
        Dim send = Sub(target As Control, windowMessage As Integer, position As Integer)
                       GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {Message.Create(target.Handle, windowMessage, IntPtr.Zero, New IntPtr(position))})
                   End Sub
        ' The menu key on timer 6's radio, then a left click on the menu's first item.
        send(main.RadioTimer6, &H7B, -1)
        Dim item As Rectangle = main.TimerValue.Items(0).Bounds
        ' &H201 and &H202 are the Win32 left-button down and up messages. The lParam carries y in
        ' its high word and x in its low word, so an item at X 2, Y 3 gives (8 << 16) Or 7.
        send(main.TimerValue, &H201, (item.Y + 5) << 16 Or (item.X + 5))
        send(main.TimerValue, &H202, (item.Y + 5) << 16 Or (item.X + 5))
        Assert.True(Forms.FrmSetTimer.Visible)
        Forms.FrmSetTimer.DateTimePicker1.Value = New Date(1971, 1, 1, 0, 6, 0)
        Forms.FrmSetTimer.Button1.PerformClick()
        Assert.Equal(New TimeSpan(0, 6, 0), main.TimerTime(6))
    End Sub

    <Fact>
    Public Sub SetOnARunningUpTimerSevenKeepsItsValue()
        Dim main As BelviLia.Main = ShownMain()
        BelviLia.Offset_timespan(7) = TimeSpan.Zero
        main.ComboUP7.SelectedIndex = 0
        main.ButChangeTimer7.PerformClick()
        Pump(1200)
        main.ButSet7.PerformClick()
        Forms.FrmSetTimer.Button1.PerformClick()
        ' Confirming Set on a running up timer without touching the picker keeps the second
        ' already counted instead of resetting it.
        Assert.True(main.TimerTime(7) >= TimeSpan.FromSeconds(1))
        main.ButResetTimer7.PerformClick()
    End Sub

    <Fact>
    Public Sub RecordAddsTheShownValueAndClearListEmptiesTheList()
        Dim main As BelviLia.Main = ShownMain()
        BelviLia.Offset_timespan(5) = New TimeSpan(0, 12, 34)
        main.ComboUP5.SelectedIndex = 0
        main.RadioTimer5.Checked = True
        main.ButtRecordTime.PerformClick()
        Assert.Equal("00:12:34", main.ListBox1.Items(main.ListBox1.Items.Count - 1))
        main.ButtClearList.PerformClick()
        Assert.Empty(main.ListBox1.Items)
    End Sub

    <Fact>
    Public Sub ShowNowAndAChangeOfOnlyHoursReachTheDisplayAtOnce()
        Dim main As BelviLia.Main = ShownMain()
        Using display As New DisplayStandIn
            BelviLia.Publish = True
            main.TextShowNow.Text = "GOAL"
            main.ButShow.PerformClick()
            Assert.True(display.Shown("01 shows GOAL"))

            BelviLia.Offset_timespan(8) = New TimeSpan(2, 3, 0)
            main.ComboUP8.SelectedIndex = 0
            main.RadioTimer8.Checked = True
            Assert.True(display.Shown("01 shows 02:03:00"))
            main.CheckOnlyHours.Checked = True
            ' With only hours checked the seconds field is dropped, so 02:03:00 becomes 02:03 and
            ' is sent as soon as the box is ticked.
            Assert.True(display.Shown("01 shows 02:03"))
            main.CheckOnlyHours.Checked = False
            BelviLia.Publish = False
        End Using
    End Sub

End Class
