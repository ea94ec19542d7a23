''' <summary>
''' Keeps a tennis score for two sides and mirrors it on display Address. Each + or - button steps
''' its own box through ChangeValue. Any change to one of the six boxes then resends all six, joined
''' by spaces.
''' </summary>
Public Class FrmTennis

    ''' <summary>
    ''' A points box moves only along this ladder. It never shows a number outside these steps.
    ''' </summary>
    Private Points() As String = {"0", "15", "30", "40", "AD"}

    ''' <summary>
    ''' Steps the box that a + or - button names, such as TextGames2 for ButGames2Plus.
    ''' </summary>
    Private Sub ChangeValue(ByVal sender As Object, ByVal delta As Integer)
        Dim Box As Control = Controls(sender.Name.Replace("But", "Text").Replace("Plus", "").Replace("Minus", ""))
        If Box.Name.StartsWith("TextPoints") Then
            ' Clamped at both ends, so "40" plus one gives "AD" and "AD" plus one stays "AD". Text
            ' not in Points has index -1, so both plus one and minus one give "0".
            Box.Text = Points(Math.Max(0, Math.Min(Points.Length - 1, Array.IndexOf(Points, Box.Text) + delta)))
        Else
            ' Games and sets stop at zero. A box that holds no integer makes CInt throw.
            Box.Text = CStr(Math.Max(0, CInt(Box.Text) + delta))
        End If
    End Sub

    Private Sub ButPlus_Click(sender As Object, e As EventArgs) Handles ButPoints1Plus.Click, ButGames1Plus.Click, ButSets1Plus.Click, ButPoints2Plus.Click, ButGames2Plus.Click, ButSets2Plus.Click
        ChangeValue(sender, 1)
    End Sub

    Private Sub ButMinus_Click(sender As Object, e As EventArgs) Handles ButPoints1Minus.Click, ButGames1Minus.Click, ButSets1Minus.Click, ButPoints2Minus.Click, ButGames2Minus.Click, ButSets2Minus.Click
        ChangeValue(sender, -1)
    End Sub

    Private Sub Text_TextChanged(sender As Object, e As EventArgs) Handles TextPoints1.TextChanged, TextGames1.TextChanged, TextSets1.TextChanged, TextPoints2.TextChanged, TextGames2.TextChanged, TextSets2.TextChanged
        ShowText(TextPoints1.Text & " " & TextGames1.Text & " " & TextSets1.Text & " " & TextPoints2.Text & " " & TextGames2.Text & " " & TextSets2.Text, Address)
    End Sub

End Class
