''' <summary>
''' Every setting that the other forms read. Each control is named as its key, and its designer
''' value is the default that the readers use.
''' </summary>
Public Class FrmSettings

    Public Sub New()
        InitializeComponent()
        ' Loaded here rather than in Load, since FrmSetTimer reads RadioDown from the default
        ' instance without opening the window.
        For Each ctrl As Object In Controls
            Select Case True
                Case TypeOf ctrl Is DateTimePicker
                    ctrl.Value = CDate(GetSetting("BelviLia", "StartUp", ctrl.Name, ctrl.Value.ToString))
                Case TypeOf ctrl Is CheckBox, TypeOf ctrl Is RadioButton
                    ctrl.Checked = CBool(GetSetting("BelviLia", "StartUp", ctrl.Name, CStr(ctrl.Checked)))
                Case TypeOf ctrl Is TextBox
                    ctrl.Text = GetSetting("BelviLia", "StartUp", ctrl.Name, ctrl.Text)
            End Select
        Next
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        For Each ctrl As Object In Controls
            Select Case True
                Case TypeOf ctrl Is DateTimePicker
                    SaveSetting("BelviLia", "StartUp", ctrl.Name, ctrl.Value.ToString)
                Case TypeOf ctrl Is CheckBox, TypeOf ctrl Is RadioButton
                    SaveSetting("BelviLia", "StartUp", ctrl.Name, CStr(ctrl.Checked))
                Case TypeOf ctrl Is TextBox
                    SaveSetting("BelviLia", "StartUp", ctrl.Name, ctrl.Text)
            End Select
        Next
        Address = CInt(TextBoxAddress.Text)
        ' TimerFTDI opens the port that is now saved.
        SerialPort1.Close()
        Close()
    End Sub

End Class
