''' <summary>
''' Runs the program against the display process on a pseudo-terminal and checks the lines that
''' process prints.
''' </summary>
Public Class DisplayTests

    <Fact>
    Public Sub TheBuzzerButtonsFrameReachesTheDisplayAndItsAnswerTurnsItGreen()
        Using display As New DisplayStandIn
            BelviLia.Publish = True
            Dim board As BelviLia.FrmScoreBoard = Forms.FrmScoreBoard
            board.Show()
            board.TextBoxBuzzerDelay.Text = "07"
            board.BuzzerBut.PerformClick()
            ' Expects a buzzer frame for address 01 with data 07. The green colour depends on the
            ' display's OK answer.
            Assert.True(display.Shown("01 buzzer 07"))
            Assert.Equal(Color.Green, board.BuzzerBut.ForeColor)
            board.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub NothingReachesTheDisplayWhilePublishIsFalse()
        Using display As New DisplayStandIn
            BelviLia.Publish = False
            Assert.Equal("", BelviLia.ShowText("HELLO", 1))
            Pump(500)
            ' Only the startup "display at" line is present, so no frame arrived.
            Assert.Equal(1, display.Lines.Count)
        End Using
    End Sub

    <Fact>
    Public Sub WithNoDisplayOnThePortSendToDisplayGivesNothingAtOnce()
        Using display As New DisplayStandIn
            BelviLia.Publish = True
            ' After the kill the port stays open but nothing answers. The 300 ms ReadTimeout
            ' limits the wait.
            display.Kill()
            Dim watch As Stopwatch = Stopwatch.StartNew()
            Assert.Equal("", BelviLia.ShowText("HELLO", 1))
            Assert.True(watch.ElapsedMilliseconds < 1000)
        End Using
    End Sub

End Class
