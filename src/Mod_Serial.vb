''' <summary>
''' The link to the LED displays: one serial port (a USB serial adapter) shared by every display,
''' and the state that the forms share.
''' </summary>
Module Mod_Serial

    Public ScoreBoardOn As Boolean
    Public BasketMatrix_on As Boolean
    Public OffsetSetIndex As Integer
    Public offset_On As Boolean
    Public countdown As TimeSpan
    Public attack_countdown As TimeSpan
    ' One per timer, 1 to 10.
    Public Offset_timespan(10) As TimeSpan
    ' What a display (1 to 3) was last sent: hours, minutes and seconds. 255 forces a resend.
    Public Last_timespan(3, 2) As Integer
    Public Buzzer_ready As Boolean = True
    Public AddFault As Boolean
    Public AddPoints As Integer
    Public AddTeam As Integer
    Public Address As Integer = CInt(GetSetting("BelviLia", "StartUp", "TextBoxAddress", "1"))
    ' The licence result; nothing reaches a display while it is False.
    Public Publish As Boolean

    Public SerialPort1 As New SerialPort With {.Encoding = System.Text.Encoding.GetEncoding(28591), .ReadTimeout = 300, .WriteTimeout = 300}

    ' The command byte of a frame whose data is text to show.
    Const TextCommand As Char = ChrW(221)

    ''' <summary>
    ''' Writes the first n characters of a frame and returns what the display answered, or "".
    ''' </summary>
    Public Function SendToDisplay(ByVal text As String, ByVal n As Integer) As String
        If Not Publish Or Not SerialPort1.IsOpen Then Return ""
        Try
            SerialPort1.DiscardInBuffer()
            SerialPort1.Write(text.ToCharArray, 0, n)
            Return SerialPort1.ReadTo("!") & "!"
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Sends one frame: Chr(1) "U" Chr(170), the two-digit address, the command byte, the data, Chr(4).
    ''' </summary>
    Private Function SendFrame(ByVal display As Integer, ByVal command As Char, ByVal data As String) As String
        Dim LocalText As String = Chr(1) & "U" & Chr(170) & Format(display, "00") & command & data & Chr(4)
        Return SendToDisplay(LocalText, LocalText.Length)
    End Function

    Public Function ShowText(ByVal text As String, ByVal display As Integer) As String
        Return SendFrame(display, TextCommand, text)
    End Function

    Public Function Buzzer(ByVal time As Integer) As Boolean
        Return SendFrame(Address, Chr(204), Format(time, "00")).Contains(Format(Address, "00") & "OK!")
    End Function

    Public Function TimeToUnix(ByVal time As Date) As Integer
        Return CInt((time - New Date(1970, 1, 1)).TotalSeconds)
    End Function

    Public Function UnixToTime(ByVal seconds As String) As Date
        Return New Date(1970, 1, 1).AddSeconds(CDbl(seconds))
    End Function

End Module
