Public Class FrmFootball

    ''' <summary>
    ''' Steps the box that a +1 or -1 button names, such as TextGuest for ButGuestPlus.
    ''' </summary>
    Private Sub ChangeValue(ByVal sender As Object, ByVal delta As Integer)
        Dim Box As Control = Controls(sender.Name.Replace("But", "Text").Replace("Plus", "").Replace("Minus", ""))
        Box.Text = CStr(Math.Max(0, CInt(Box.Text) + delta))
    End Sub

    Private Sub ButPlus_Click(sender As Object, e As EventArgs) Handles ButHomePlus.Click, ButGuestPlus.Click, ButPeriodPlus.Click
        ChangeValue(sender, 1)
    End Sub

    Private Sub ButMinus_Click(sender As Object, e As EventArgs) Handles ButHomeMinus.Click, ButGuestMinus.Click, ButPeriodMinus.Click
        ChangeValue(sender, -1)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Timer 1 of the main window is the game time.
        TextTime.Text = Main.TimerText(1)
    End Sub

    Private Sub Text_TextChanged(sender As Object, e As EventArgs) Handles TextHome.TextChanged, TextGuest.TextChanged, TextPeriod.TextChanged, TextTime.TextChanged
        ShowText(TextHome.Text & " " & TextGuest.Text & " " & TextPeriod.Text & " " & TextTime.Text, Address)
    End Sub

End Class
