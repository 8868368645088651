Imports NationalInstruments.UI.WindowsForms

Public Class ShutterDacTests

    <Fact>
    Public Sub HighVoltageSwitchTurnsThePulseCircuitOffAndOn()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.Flip("ShutterHighVoltageSwitch", False)
            box.Flip("ShutterHighVoltageSwitch", True)

            ' Two logged calls show the switch starts on, because Switch raises StateChanged only
            ' when its value changes. Off sends 0 and on sends 1.
            Assert.Equal({"SetShutterPulseGenerationCircuitry(0)", "SetShutterPulseGenerationCircuitry(1)"}, box.Log())
        End Using
    End Sub

    <Fact>
    Public Sub ShutterSwitchOpensAndClosesItsShutter()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.Flip("Shutter2Switch", True)
            box.Flip("Shutter2Switch", False)

            ' The shutter number is passed unchanged, 2 for Shutter2Switch, with 1 when the switch
            ' is on and 0 when it is off.
            Assert.Equal({"SetShutterState(2, 1)", "SetShutterState(2, 0)"}, box.Log())
        End Using
    End Sub

    <Fact>
    Public Sub ShutterPulseDurationIsSentInTenths()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("Shutter3PulseDurationControl", 12.5D)
            box.Click("Shutter3PulseDurationButton")

            ' The box value is sent in tenths, so 12.5 becomes 125, and shutter 3 keeps its own
            ' number.
            Assert.Equal({"SetShutterPulseDuration(3, 125)"}, box.Log())
        End Using
    End Sub

    <Fact>
    Public Sub DacValueFromItsBoxScrollBarAndZeroButton()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("DAC4Control", 1200)
            ' Setting the box moves the scroll bar to the same value.
            Assert.Equal(1200, box.Find(Of HScrollBar)("DAC4ScrollBar").Value)

            box.Use(Of HScrollBar)("DAC12ScrollBar",
                    Sub(bar)
                        bar.Value = 700
                        ' Setting Value alone raises no Scroll event, so OnScroll is called
                        ' through reflection to act as a finished drag.
                        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ScrollEventArgs(ScrollEventType.EndScroll, 700)})
                    End Sub)
            Assert.Equal(700D, box.Find(Of NumericUpDown)("DAC12Control").Value)

            box.Click("DAC4ZeroButton")
            Assert.Equal(0, box.Find(Of HScrollBar)("DAC4ScrollBar").Value)

            ' DAC numbers are sent zero-based: DAC4 as 3 and DAC12 as 11. The Zero button sends 0
            ' and moves the bar back to 0.
            Assert.Equal({"SetDACOutput(3, 1200)", "SetDACOutput(11, 700)", "SetDACOutput(3, 0)"}, box.Log())
        End Using
    End Sub

    <Fact>
    Public Sub TriStateSwitchTriStatesOrEnablesTheDacs()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.Flip("DACTriStateSwitch", True)
            ' On tri-states the DACs and off enables them. The caption follows the state as On or
            ' Off.
            Assert.Equal("On", box.Find(Of Switch)("DACTriStateSwitch").Caption)
            box.Flip("DACTriStateSwitch", False)
            Assert.Equal("Off", box.Find(Of Switch)("DACTriStateSwitch").Caption)

            Assert.Equal({"TriStateDACs()", "EnableDACs()"}, box.Log())
        End Using
    End Sub

End Class
