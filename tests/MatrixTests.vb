''' <summary>
''' Checks the basketball matrix window: with a licence it builds twelve player rows per team and a
''' rounded time label, and it mirrors scoreboard changes. Without a licence it warns and builds
''' nothing. Dispose clears Publish, BasketMatrix_on and the default matrix form so that each test
''' starts fresh.
''' </summary>
Public Class MatrixTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        BelviLia.Publish = False
        BelviLia.BasketMatrix_on = False
        Forms.FrmBasketMatrix = Nothing
    End Sub

    <Fact>
    Public Sub LicensedTheMatrixBuildsTwelveRowsATeamWithRoundedLabels()
        Dim main As BelviLia.Main = ShownMain()
        BelviLia.Publish = True
        main.BasketballMatrixToolStripMenuItem.PerformClick()
        Dim matrix As BelviLia.FrmBasketMatrix = Forms.FrmBasketMatrix
        Assert.True(BelviLia.BasketMatrix_on)
        Assert.Equal(12, matrix.HomePlayer_lbl.Count)
        Assert.Equal(12, matrix.GuestPlayerFaults_lbl.Count)
        Dim region As Region = matrix.Time_lbl.Region
        Using g As Graphics = matrix.CreateGraphics()
            ' Corner points lie outside the label's region while edge and middle points lie
            ' inside, so the corners are cut round.
            Assert.False(region.IsVisible(0, 0, g))
            Assert.True(region.IsVisible(5, 0, g))
            Assert.True(region.IsVisible(90, 30, g))
            Assert.False(region.IsVisible(179, 59, g))
        End Using
    End Sub

    <Fact>
    Public Sub ScoreboardChangesShowOnTheMatrix()
        BelviLia.Publish = True
        Dim matrix As BelviLia.FrmBasketMatrix = Forms.FrmBasketMatrix
        matrix.Show()
        Dim board As BelviLia.FrmScoreBoard = Forms.FrmScoreBoard
        board.Show()
        board.TextScore1.Text = "07"
        Assert.Equal("07", matrix.ScoreHome_lbl.Text)
        ' The double-click handler takes the row from the sender's TabIndex, so a label with
        ' TabIndex 3 names home player 3, and the name prompt is answered with JONES.
        Dialogs(Sub() board.HomePlayer_lbl_DoubleClick(New Label With {.TabIndex = 3}, EventArgs.Empty), "JONES")
        Assert.Equal("JONES", matrix.HomePlayer_lbl(3).Text)
        board.GuestPlayer_Flts(1).Text = "4"
        ' Four fouls turn the matrix label yellow and five turn it red, and the box is set back to
        ' 0 afterwards.
        Assert.Equal(Color.Yellow, matrix.GuestPlayerFaults_lbl(1).ForeColor)
        board.GuestPlayer_Flts(1).Text = "5"
        Assert.Equal("5", matrix.GuestPlayerFaults_lbl(1).Text)
        Assert.Equal(Color.Red, matrix.GuestPlayerFaults_lbl(1).ForeColor)
        board.GuestPlayer_Flts(1).Text = "0"
        board.Dispose()
    End Sub

    <Fact>
    Public Sub UnlicensedTheMatrixWarnsAndAddsNoLabel()
        BelviLia.Publish = False
        Dim matrix As New BelviLia.FrmBasketMatrix
        Assert.Contains("Critical Warning", Dialogs(Sub() matrix.Show()))
        Assert.Empty(matrix.HomePlayer_lbl)
        Assert.False(BelviLia.BasketMatrix_on)
    End Sub

End Class
