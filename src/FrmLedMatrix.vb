''' <summary>
''' Sends the typed line to display Address when Send is clicked.
''' </summary>
Public Class FrmLedMatrix

    Private Sub ButSend_Click(sender As Object, e As EventArgs) Handles ButSend.Click
        ShowText(TextLine.Text, Address)
    End Sub

End Class
