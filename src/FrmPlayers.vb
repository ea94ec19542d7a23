''' <summary>
''' The twelve players of team AddTeam (1 home, 2 guest); picking one adds a foul to that player.
''' </summary>
Public Class FrmPlayers

    Private Sub FrmPlayers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The names the scoreboard shows, read from the same keys.
        For i = 1 To 12
            ListPlayers.Items.Add(GetSetting("BelviLia", "StartUp", If(AddTeam = 1, "HomePlayer_lbl_", "GuestPlayer_lbl_") & i, "PLAYER " & CStr(i)))
        Next
    End Sub

    Private Sub ListPlayers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListPlayers.SelectedIndexChanged
        If AddFault Then
            ' The box's TextChanged handler updates the matrix and saves.
            Dim Player As TextBox = If(AddTeam = 1, FrmScoreBoard.HomePlayer_Flts, FrmScoreBoard.GuestPlayer_Flts)(ListPlayers.SelectedIndex)
            Player.Text = CStr(CInt(Player.Text) + 1)
        End If
        Close()
    End Sub

End Class
