<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's forms as it reaches them (its default instances), and what the tests share.
''' </summary>
Friend Module Helpers

    Friend ReadOnly Property Forms As BelviLia.My.MyProject.MyForms
        Get
            Return BelviLia.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs an action while every dialog that it opens is answered, or else closed (Cancel), and
    ''' gives their titles.
    ''' </summary>
    Friend Function Dialogs(ByVal action As Action, Optional ByVal answer As String = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                        seen.Add(dialog.Text)
                                        Dim box As TextBox = dialog.Controls.OfType(Of TextBox).FirstOrDefault()
                                        If answer IsNot Nothing AndAlso box IsNot Nothing Then
                                            box.Text = answer
                                            dialog.AcceptButton.PerformClick()
                                        Else
                                            dialog.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
        End Try
        Return seen
    End Function

    ''' <summary>
    ''' Shows the main window once, as the start does; its licence prompts are cancelled.
    ''' </summary>
    Friend Function ShownMain() As BelviLia.Main
        If Not Forms.Main.Visible Then Dialogs(Sub() Forms.Main.Show())
        Return Forms.Main
    End Function

    ''' <summary>
    ''' Lets the window's timers run for a while.
    ''' </summary>
    Friend Sub Pump(ByVal milliseconds As Integer)
        PumpUntil(Function() False, milliseconds)
    End Sub

    Friend Function PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 3000) As Boolean
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        While Not condition() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Return condition()
    End Function

End Module

''' <summary>
''' The display stand-in (stubs/display) on a pseudo-terminal, with the program's port open on it.
''' </summary>
Friend Class DisplayStandIn
    Implements IDisposable

    Private ReadOnly process As Process
    Friend ReadOnly Lines As New List(Of String)

    Friend Sub New()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "belvilia-display-" & Guid.NewGuid.ToString("N"))
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "display", "bin", "Debug", "net48", "Display.exe")
        process = New Process With {.StartInfo = New ProcessStartInfo("mono", """" & exe & """ """ & path & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}}
        AddHandler process.OutputDataReceived, Sub(sender, e)
                                                   If e.Data IsNot Nothing Then SyncLock Lines : Lines.Add(e.Data) : End SyncLock
                                               End Sub
        process.Start()
        process.BeginOutputReadLine()
        PumpUntil(Function() Lines.Count > 0)
        BelviLia.SerialPort1.Close()
        BelviLia.SerialPort1.PortName = path
        BelviLia.SerialPort1.Open()
    End Sub

    ''' <summary>
    ''' Whether the display printed this line, waiting a little for it.
    ''' </summary>
    Friend Function Shown(ByVal line As String, Optional ByVal milliseconds As Integer = 3000) As Boolean
        Return PumpUntil(Function()
                             SyncLock Lines
                                 Return Lines.Contains(line)
                             End SyncLock
                         End Function, milliseconds)
    End Function

    Friend Sub Kill()
        If Not process.HasExited Then process.Kill()
        process.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        BelviLia.SerialPort1.Close()
        Kill()
    End Sub

End Class
