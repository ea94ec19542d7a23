Public Class WindowTests
    Implements IDisposable

    Private ReadOnly main As BelviLia.Main = ShownMain()
    Private ReadOnly display As New DisplayStandIn

    Public Sub New()
        BelviLia.Publish = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        BelviLia.Publish = False
        display.Dispose()
    End Sub

    <Fact>
    Public Sub TennisPointsReachTheDisplayAndStepFromFortyToAdvantageAndBack()
        main.TennisScoreBoardToolStripMenuItem.PerformClick()
        Dim tennis As BelviLia.FrmTennis = Forms.FrmTennis
        tennis.ButGames2Plus.PerformClick()
        ' A game for player 2 shows in the fifth of six fields.
        Assert.True(display.Shown("01 shows 0 0 0 0 1 0"))
        For i = 1 To 3
            ' Three points from zero reach 40, a fourth gives AD, a fifth stays at AD, and minus
            ' goes back to 40.
            tennis.ButPoints1Plus.PerformClick()
        Next
        Assert.Equal("40", tennis.TextPoints1.Text)
        tennis.ButPoints1Plus.PerformClick()
        Assert.Equal("AD", tennis.TextPoints1.Text)
        Assert.True(display.Shown("01 shows AD 0 0 0 1 0"))
        tennis.ButPoints1Plus.PerformClick()
        Assert.Equal("AD", tennis.TextPoints1.Text)
        tennis.ButPoints1Minus.PerformClick()
        Assert.Equal("40", tennis.TextPoints1.Text)
        tennis.Dispose()
    End Sub

    <Fact>
    Public Sub FootballScoresPeriodAndTimerOneReachTheDisplay()
        BelviLia.Offset_timespan(1) = New TimeSpan(0, 45, 0)
        main.Stopwatch1.Reset()
        main.ComboUP1.SelectedIndex = 0
        main.FootballToolStripMenuItem.PerformClick()
        Dim football As BelviLia.FrmFootball = Forms.FrmFootball
        Pump(300)
        football.ButGuestPlus.PerformClick()
        ' Home 0 and guest 1 are followed by 1 and by timer 1 at 00:45:00, which is its offset,
        ' since its stopwatch was reset.
        Assert.True(display.Shown("01 shows 0 1 1 00:45:00"))
        football.Dispose()
    End Sub

    <Fact>
    Public Sub GasPricesReachTheDisplayTogether()
        main.GasPricesToolStripMenuItem.PerformClick()
        Dim gas As BelviLia.FrmGasPrices = Forms.FrmGasPrices
        gas.TextPrice2.Text = "1.459"
        ' Changing one price sends all four together, with the unset ones as 0.000.
        Assert.True(display.Shown("01 shows 0.000 1.459 0.000 0.000"))
        gas.Dispose()
    End Sub

    <Fact>
    Public Sub TheLedMatrixLineReachesTheDisplayOnSend()
        main.LEDMatrixToolStripMenuItem.PerformClick()
        Dim led As BelviLia.FrmLedMatrix = Forms.FrmLedMatrix
        led.TextLine.Text = "OPEN 24H"
        Pump(300)
        ' Typing alone sends nothing, even after 300 ms; only Send does.
        Assert.DoesNotContain("01 shows OPEN 24H", display.Lines)
        led.ButSend.PerformClick()
        Assert.True(display.Shown("01 shows OPEN 24H"))
        led.Dispose()
    End Sub

End Class
