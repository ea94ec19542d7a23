''' <summary>
''' Sends the four price boxes to display Address, joined by spaces, whenever any one of them
''' changes.
''' </summary>
Public Class FrmGasPrices

    Private Sub TextPrice_TextChanged(sender As Object, e As EventArgs) Handles TextPrice1.TextChanged, TextPrice2.TextChanged, TextPrice3.TextChanged, TextPrice4.TextChanged
        ShowText(TextPrice1.Text & " " & TextPrice2.Text & " " & TextPrice3.Text & " " & TextPrice4.Text, Address)
    End Sub

End Class
