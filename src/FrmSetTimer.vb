''' <summary>
''' Lets the user view and set the time of one of ten stopwatches, picked by the shared
''' OffsetSetIndex. On load the picker shows that clock's current reading: in scoreboard countdown
''' mode, the time left; otherwise the elapsed time plus the stored offset. Confirming stores the
''' picked time of day as the new offset, saves it per index, and resets the matching stopwatch so
''' the reading restarts from the offset. Enter confirms and Escape closes without saving.
''' </summary>
Public Class FrmSetTimer
    Private Sub FrmSetTimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Scoreboard mode shows only minutes and seconds, so hours can be neither seen nor edited
        ' there.
        If ScoreBoardOn Then
            DateTimePicker1.CustomFormat = "mm:ss"
        Else
            DateTimePicker1.CustomFormat = "HH:mm:ss"
        End If
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        Me.Location = New Point((Main.Location.X) + 50, Main.Location.Y)

        Dim tempspan As TimeSpan = Main.Watch(OffsetSetIndex).Elapsed
        If ScoreBoardOn And FrmSettings.RadioDown.Checked Then
            If Not (offset_On) Then
                ' Only the minutes part of the saved start time is used, so the default 00:20:00
                ' gives a 20-minute countdown.
                countdown = TimeSpan.FromMinutes(Format(CDate(GetSetting("BelviLia", "StartUp", "SetTimePicker1", "1/1/1971 00:20:00 AM")), "mm"))
                tempspan = countdown - tempspan

            Else
                ' Once an offset has been set, it replaces the saved start time as the countdown
                ' length.
                tempspan = Offset_timespan(1) - tempspan
            End If
            ' Once the clock has run past its length the time left is zero, as the game clock shows.
            If tempspan < TimeSpan.Zero Then tempspan = TimeSpan.Zero
        Else
            ' Counting up, the offset is added to the elapsed time. For example, 2:10 elapsed plus
            ' a 1:00:00 offset shows 1:02:10.
            tempspan = tempspan + Offset_timespan(OffsetSetIndex)

        End If
        ' The date part is fixed and only the time is read back, so whole days in the span are
        ' dropped. For example, 1:05:30 becomes 01/01/1971 01:05:30.
        DateTimePicker1.Value = String.Format("{0:00}/{1:00}/{2:00} {3:00}:{4:00}:{5:00}", 1, 1, 1971, tempspan.Hours, tempspan.Minutes, (tempspan.Seconds))
        DateTimePicker1.ShowUpDown = True
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim thisDate As Date = DateTimePicker1.Value
        ' Only TimeOfDay is kept, so the offset is always under 24 hours.
        Offset_timespan(OffsetSetIndex) = thisDate.TimeOfDay
        Last_timespan(1, 0) = 255
        Last_timespan(1, 1) = 255
        SaveSetting("BelviLia", "StartUp", "countdowntime" & OffsetSetIndex, thisDate.TimeOfDay.ToString)
        ' Resetting zeroes the elapsed time, so the clock now reads exactly the new offset. A
        ' running watch is started again at once, and a stopped one stays stopped.
        Select Case OffsetSetIndex
            Case 1
                offset_On = True
                If Main.Stopwatch1.IsRunning Then
                    Main.Stopwatch1.Reset()
                    Main.Stopwatch1.Start()
                Else
                    Main.Stopwatch1.Reset()
                End If
            Case 2
                If Main.Stopwatch2.IsRunning Then
                    Main.Stopwatch2.Reset()
                    Main.Stopwatch2.Start()
                Else
                    Main.Stopwatch2.Reset()
                End If
            Case 3
                If Main.Stopwatch3.IsRunning Then
                    Main.Stopwatch3.Reset()
                    Main.Stopwatch3.Start()
                Else
                    Main.Stopwatch3.Reset()
                End If
            Case 4
                If Main.Stopwatch4.IsRunning Then
                    Main.Stopwatch4.Reset()
                    Main.Stopwatch4.Start()
                Else
                    Main.Stopwatch4.Reset()
                End If
            Case 5
                If Main.Stopwatch5.IsRunning Then
                    Main.Stopwatch5.Reset()
                    Main.Stopwatch5.Start()
                Else
                    Main.Stopwatch5.Reset()
                End If
            Case 6
                If Main.Stopwatch6.IsRunning Then
                    Main.Stopwatch6.Reset()
                    Main.Stopwatch6.Start()
                Else
                    Main.Stopwatch6.Reset()
                End If
            Case 7
                If Main.Stopwatch7.IsRunning Then
                    Main.Stopwatch7.Reset()
                    Main.Stopwatch7.Start()
                Else
                    Main.Stopwatch7.Reset()
                End If
            Case 8
                If Main.Stopwatch8.IsRunning Then
                    Main.Stopwatch8.Reset()
                    Main.Stopwatch8.Start()
                Else
                    Main.Stopwatch8.Reset()
                End If
            Case 9
                If Main.Stopwatch9.IsRunning Then
                    Main.Stopwatch9.Reset()
                    Main.Stopwatch9.Start()
                Else
                    Main.Stopwatch9.Reset()
                End If
            Case 10
                If Main.Stopwatch10.IsRunning Then
                    Main.Stopwatch10.Reset()
                    Main.Stopwatch10.Start()
                Else
                    Main.Stopwatch10.Reset()
                End If
        End Select
        Close()
    End Sub

    Private Sub FrmSetTimer_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter runs the same save path as the button, including closing the form.
                Button1_Click(sender, e)

            Case Keys.Escape
                Close()

        End Select
     
    End Sub
End Class
