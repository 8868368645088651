''' <summary>
''' Checks the state Main leaves the form in: its title, only the Initialize button usable, the
''' three panels disabled, the primary motor group selected and nothing sent to the box.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainShowsTheFormWithOnlyCommunicationEnabled()
        Using box As New RunningForm()
            Assert.Equal("Device Control Box 1.1", box.Get(Function(f) f.Text))
            Assert.True(box.Find(Of Button)("InitializeCommunicationButton").Enabled)
            Assert.False(box.Find(Of Panel)("MotorPanel").Enabled)
            Assert.False(box.Find(Of Panel)("ShutterDACPanel").Enabled)
            Assert.False(box.Find(Of Panel)("DigitalIOSwitchPanel").Enabled)
            Assert.Equal("Primary Motor Group (Default)", box.Text("MotorGroupControl"))
            Assert.Empty(box.Log())
        End Using
    End Sub

End Class
