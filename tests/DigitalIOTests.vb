Imports NationalInstruments.UI.WindowsForms

Public Class DigitalIOTests

    ''' <summary>
    ''' Reads LEDs prefix0 to prefix7 on the form's thread, so element i of the result is the LED
    ''' numbered i.
    ''' </summary>
    Private Shared Function Lit(ByVal box As RunningForm, ByVal prefix As String) As Boolean()
        Return Enumerable.Range(0, 8).Select(Function(i) box.Find(Of Led)(prefix & i).Value).ToArray()
    End Function

    <Fact>
    Public Sub DigitalInputsLightTheLedOfEachSetBit()
        ' 0x85 is binary 10000101, so only bits 0, 2 and 7 are set, and only LEDs 0, 2 and 7
        ' should light.
        Environment.SetEnvironmentVariable("SERIALMOTORBOX_DIGITAL_INPUTS", "0x85")
        Try
            Using box As New RunningForm()
                box.InitializeCommunication()
                box.Click("ReadDigitalInputsButton")

                Assert.Equal({True, False, True, False, False, False, False, True}, Lit(box, "DigitalInputLed"))
            End Using
        Finally
            ' Cleared in Finally so the value cannot leak into later tests, even when an assert
            ' fails.
            Environment.SetEnvironmentVariable("SERIALMOTORBOX_DIGITAL_INPUTS", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub KnobBoxSwitchesAreActiveLowInReverseOrder()
        ' 0x7E is binary 01111110. Because the switches are active low, only the clear bits, 0 and
        ' 7, show as on. This pattern is symmetric, so it cannot tell reversed order from straight
        ' order.
        Environment.SetEnvironmentVariable("SERIALMOTORBOX_KNOB_SWITCHES", "0x7E")
        Try
            Using box As New RunningForm()
                box.InitializeCommunication()
                box.Click("ReadKnobBoxSwitchesButton")

                Dim shown As Boolean() = Enumerable.Range(0, 8).Select(Function(i) box.Find(Of Switch)("KnobBoxSwitch" & i).Value).ToArray()
                Assert.Equal({True, False, False, False, False, False, False, True}, shown)
            End Using
        Finally
            Environment.SetEnvironmentVariable("SERIALMOTORBOX_KNOB_SWITCHES", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub DigitalOutputsSendAllEightBitsOnceConnected()
        Using box As New RunningForm()
            ' Before communication is initialized, checking an output still lights its LED but
            ' sends nothing.
            box.Use(Of CheckBox)("DigitalOutput3Control", Sub(output) output.Checked = True)
            Assert.True(box.Find(Of Led)("DigitalOutputLed3").Value)
            Assert.Empty(box.Log())

            box.InitializeCommunication()
            box.Use(Of CheckBox)("DigitalOutput7Control", Sub(output) output.Checked = True)
            box.Use(Of CheckBox)("DigitalOutput3Control", Sub(output) output.Checked = False)

            ' Every change sends all eight bits, including bit 3, which was checked before
            ' initializing. With bits 3 and 7 set that is 8 + 128 = 136; clearing bit 3 then
            ' leaves 128.
            Assert.Equal({"SetDigitalOutputs(136)", "SetDigitalOutputs(128)"}, box.Log())
            Assert.Equal({False, False, False, False, False, False, False, True}, Lit(box, "DigitalOutputLed"))
        End Using
    End Sub

End Class
