''' <summary>
''' Checks that licensing turns down what it should not accept: with the saved key cleared, the
''' check fails and Publish and Timer2 stay off. Wrong keys are refused and the stored value is left
''' alone, and activation asks for a key and then refuses it.
''' </summary>
Public Class LicenceTests

    <Fact>
    Public Sub WithNoSavedKeyCheckinfoFailsAndPublishStaysFalse()
        ' "--" in setting A stands for no saved key, and it is written first so an earlier
        ' activation cannot carry over into this test.
        SaveSetting("BelviLia", "StartUp", "A", "--")
        BelviLia.Publish = False
        Assert.False(New BelviLia.clsComputerInfo().checkinfo())
        Assert.False(BelviLia.Publish)
        Assert.False(Forms.Main.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub AWrongKeyIsRefusedAndNothingIsSaved()
        SaveSetting("BelviLia", "StartUp", "A", "--")
        Dim info As New BelviLia.clsComputerInfo()
        Assert.False(info.CheckIncomkey("ABC"))
        Assert.False(info.CheckIncomkey(New String("0"c, 32) & "12"))
        ' A refused key must leave the stored value exactly as it was.
        Assert.Equal("--", GetSetting("BelviLia", "StartUp", "A"))
    End Sub

    <Fact>
    Public Sub ActivationAsksForAKeyWithTheHardwareIdAndRefusesAWrongOne()
        Dim info As New BelviLia.clsComputerInfo()
        Dim activated As Boolean = True
        ' The prompt is answered with 34 "F" characters, and the titles of the dialogs seen are
        ' collected so the activation prompt can be checked.
        Dim seen As List(Of String) = Dialogs(Sub() activated = info.DoActivation(), New String("F"c, 34))
        Assert.Contains("Software Activation", seen)
        Assert.False(activated)
        Assert.False(BelviLia.Publish)
    End Sub

End Class
