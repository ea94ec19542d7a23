' Stand-in for the LED displays, a device these machines lack. It opens a pseudo-terminal, links it
' at the path given (else prints the terminal's own path), decodes each frame that the program sends
' (Chr(1) "U" Chr(170), two-digit address, command byte, data, Chr(4)), prints what each address
' shows and answers "NNOK!" with the frame's address. Mono's SerialPort needs ptyshim.c beside it.
Module Display

    Const O_RDWR As Integer = 2
    Const O_NOCTTY As Integer = &H100

    <DllImport("libc", SetLastError:=True)> Function posix_openpt(ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")> Function grantpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Function unlockpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Function ptsname(ByVal fd As Integer) As IntPtr
    End Function
    <DllImport("libc")> Function open(ByVal path As String, ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")> Function tcgetattr(ByVal fd As Integer, ByVal termios As IntPtr) As Integer
    End Function
    <DllImport("libc")> Sub cfmakeraw(ByVal termios As IntPtr)
    End Sub
    <DllImport("libc")> Function tcsetattr(ByVal fd As Integer, ByVal actions As Integer, ByVal termios As IntPtr) As Integer
    End Function
    <DllImport("libc")> Function read(ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Function write(ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Function symlink(ByVal target As String, ByVal path As String) As Integer
    End Function

    Sub Main(ByVal args As String())
        Dim Latin1 As Text.Encoding = Text.Encoding.GetEncoding(28591)
        Dim master As Integer = posix_openpt(O_RDWR Or O_NOCTTY)
        grantpt(master)
        unlockpt(master)
        Dim terminal As String = Marshal.PtrToStringAnsi(ptsname(master))
        ' The stand-in holds the terminal open itself, in raw mode, so that it stays readable
        ' between the program's opens.
        Dim slave As Integer = open(terminal, O_RDWR Or O_NOCTTY)
        Dim termios As IntPtr = Marshal.AllocHGlobal(256)
        tcgetattr(slave, termios)
        cfmakeraw(termios)
        tcsetattr(slave, 0, termios)
        Dim path As String = terminal
        If args.Length > 0 Then
            path = args(0)
            File.Delete(path)
            symlink(terminal, path)
        End If
        Console.WriteLine("display at " & path)
        Console.Out.Flush()

        Dim frame As New Text.StringBuilder
        Dim buffer(255) As Byte
        Do
            Dim count As Integer = read(master, buffer, New IntPtr(buffer.Length)).ToInt32
            If count <= 0 Then
                Threading.Thread.Sleep(50)
                Continue Do
            End If
            For Each c As Char In Latin1.GetString(buffer, 0, count)
                If c = Chr(1) Then frame.Clear()
                frame.Append(c)
                If c = Chr(4) AndAlso frame.Length >= 7 AndAlso frame(1) = "U"c AndAlso AscW(frame(2)) = 170 Then
                    Dim address As String = frame.ToString(3, 2)
                    Dim data As String = frame.ToString(6, frame.Length - 7)
                    Select Case AscW(frame(5))
                        Case 204
                            Console.WriteLine(address & " buzzer " & data)
                        Case 221
                            Console.WriteLine(address & " shows " & data)
                        Case Else
                            Console.WriteLine(address & " command " & AscW(frame(5)) & " " & data)
                    End Select
                    Console.Out.Flush()
                    Dim answer As Byte() = Latin1.GetBytes(address & "OK!")
                    write(master, answer, New IntPtr(answer.Length))
                    frame.Clear()
                End If
            Next
        Loop
    End Sub

End Module
