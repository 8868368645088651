''' <summary>
''' Checks that initializing communication sends the five port settings in one call and unlocks the
''' rest of the form.
''' </summary>
Public Class CommunicationTests

    <Fact>
    Public Sub InitializeCommunicationSendsThePortSettingsAndEnablesThePanels()
        Using box As New RunningForm()
            box.SetValue("SerialPortControl", 3)
            box.SetValue("BaudRateControl", 9600)
            box.SetValue("DataBitsControl", 7)
            box.SetValue("StopBitsControl", 2)
            box.SetValue("ParityControl", 1)
            box.Click("InitializeCommunicationButton")

            ' The settings reach InitMotorBox in the order port, baud rate, data bits, stop bits,
            ' parity. Afterwards the Initialize button is disabled and all three panels are
            ' enabled.
            Assert.Equal({"InitMotorBox(3, 9600, 7, 2, 1)"}, box.Log())
            Assert.True(box.Find(Of Panel)("MotorPanel").Enabled)
            Assert.True(box.Find(Of Panel)("ShutterDACPanel").Enabled)
            Assert.True(box.Find(Of Panel)("DigitalIOSwitchPanel").Enabled)
            Assert.False(box.Find(Of Button)("InitializeCommunicationButton").Enabled)
        End Using
    End Sub

End Class
