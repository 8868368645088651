' Lets the form drive a serial motor box through a native DLL: reading eight digital inputs and
' eight knob-box switches, writing eight digital outputs, homing the X, Y and Z motors, and
' setting the homing speed. Each handler that talks to the box first checks m_CommInitialized, so
' with no connection the hardware calls are skipped while some on-screen state still changes.
' Inputs are read as one value and split bit by bit onto indicator controls. Outputs are always
' rebuilt from all eight checkboxes and written as one value. Homing runs a fixed order of home,
' back off, optional extra move and zeroing, then resets the cached position fields and their
' labels.
Imports System.Runtime.InteropServices
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Initialized Variables / Functions"
#Region "External Functions"
    ''' <summary>
    ''' Imported from SerialMotorBoxDll.dll. Because SetLastError is True, Marshal.GetLastWin32Error
    ''' can be read after any of these calls. Every import returns an Integer, which the handlers in
    ''' this file never check. This one is called with 0 at the end of each homing sequence to zero
    ''' the axis at its final resting point.
    ''' </summary>
    <DllImport("SerialMotorBoxDll.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SetMotorInitialPosition(ByVal motorGroup As Int16, ByVal motor As Int16, ByVal position As Integer) As Integer
    End Function

    ''' <summary>
    ''' Moves one motor in a group by a step count. Every call in this file passes mode 1 and
    ''' waitState 0, and the step count comes from a per-axis backoff spin box.
    ''' </summary>
    <DllImport("SerialMotorBoxDll.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function MoveMotor(ByVal motorGroup As Int16, ByVal motor As Int16, ByVal steps As Integer, ByVal mode As Int16, ByVal waitState As Int16) As Integer
    End Function

    ''' <summary>
    ''' Homes a single motor in the given group; used by the per-axis home buttons.
    ''' </summary>
    <DllImport("SerialMotorBoxDll.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function HomeMotor(ByVal motorGroup As Int16, ByVal motor As Int16) As Integer
    End Function

    ''' <summary>
    ''' Homes every axis of a group with one call; used only by the all-motors home button.
    ''' </summary>
    <DllImport("SerialMotorBoxDll.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function HomeMotorAllAxes(ByVal motorGroup As Int16) As Integer
    End Function

    ''' <summary>
    ''' The value is passed ByRef, so the DLL writes the input state straight into the caller's
    ''' variable. Only the low eight bits are looked at.
    ''' </summary>
    <DllImport("SerialMotorBoxDll.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function ReadDigitalInputs(ByRef digitalInputs As Int16) As Integer
    End Function

    ''' <summary>
    ''' Same shape as ReadDigitalInputs, but it fills in the knob-box switch state instead.
    ''' </summary>
    <DllImport("SerialMotorBoxDll.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function ReadKnobBoxSwitches(ByRef digitalInputs As Int16) As Integer
    End Function

    ''' <summary>
    ''' Writes every output at once from a single value, so the caller has to supply the complete
    ''' pattern each time.
    ''' </summary>
    <DllImport("SerialMotorBoxDll.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SetDigitalOutputs(ByVal digitalOutputs As Int16) As Integer
    End Function

    ''' <summary>
    ''' Takes only the group and no motor. It is called right after every home, whether one axis or
    ''' all of them was homed.
    ''' </summary>
    <DllImport("SerialMotorBoxDll.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function HomeMotorBackoff(ByVal motorGroup As Int16) As Integer
    End Function

    ''' <summary>
    ''' Takes the homing speed as one byte. The spin-box value is converted into that byte in
    ''' MotorHomeSpeedButton_Click.
    ''' </summary>
    <DllImport("SerialMotorBoxDll.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function HomeMotorSpeed(ByVal motorGroup As Int16, ByVal speed As Byte) As Integer
    End Function
#End Region

#End Region

#Region "Read Digital Input Events"
    ''' <summary>
    ''' Reads the inputs once and shows bit n on DigitalInputLedn, where a set bit means the LED is
    ''' on. For example, a value of &amp;H05 lights LED0 and LED2 and clears the rest. The result
    ''' code is ignored, so the LEDs show whatever the call leaves in the local, which starts at 0.
    ''' </summary>
    Private Sub ReadDigitalInputsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadDigitalInputsButton.Click
        Dim digitialInputs As Int16
        Dim result As Integer

        ' With no connection the handler returns at once and the LEDs keep their last state.
        If (m_CommInitialized = True) Then
            result = ReadDigitalInputs(digitialInputs)

            ' Bits are checked from bit 7 down to bit 0. Each LED is set on both branches, so a
            ' read always overwrites every indicator.
            If ((digitialInputs And &H80) = 0) Then
                Me.DigitalInputLed7.Value = False
            Else
                Me.DigitalInputLed7.Value = True
            End If

            If ((digitialInputs And &H40) = 0) Then
                Me.DigitalInputLed6.Value = False
            Else
                Me.DigitalInputLed6.Value = True
            End If

            If ((digitialInputs And &H20) = 0) Then
                Me.DigitalInputLed5.Value = False
            Else
                Me.DigitalInputLed5.Value = True
            End If

            If ((digitialInputs And &H10) = 0) Then
                Me.DigitalInputLed4.Value = False
            Else
                Me.DigitalInputLed4.Value = True
            End If

            If ((digitialInputs And &H8) = 0) Then
                Me.DigitalInputLed3.Value = False
            Else
                Me.DigitalInputLed3.Value = True
            End If

            If ((digitialInputs And &H4) = 0) Then
                Me.DigitalInputLed2.Value = False
            Else
                Me.DigitalInputLed2.Value = True
            End If

            If ((digitialInputs And &H2) = 0) Then
                Me.DigitalInputLed1.Value = False
            Else
                Me.DigitalInputLed1.Value = True
            End If

            If ((digitialInputs And &H1) = 0) Then
                Me.DigitalInputLed0.Value = False
            Else
                Me.DigitalInputLed0.Value = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps the knob-box bits in reverse order and with the sense inverted. &amp;H80 (bit 7) drives
    ''' KnobBoxSwitch0 and &amp;H01 drives KnobBoxSwitch7, and a clear bit shows True. For example,
    ''' &amp;HFE sets bits 7 to 1, so switches 0 to 6 show False, and bit 0 is clear, so
    ''' KnobBoxSwitch7 shows True.
    ''' </summary>
    Private Sub ReadKnobBoxSwitchesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadKnobBoxSwitchesButton.Click
        Dim digitialInputs As Int16
        Dim result As Integer

        ' As with the digital inputs, nothing is read or updated without a connection.
        If (m_CommInitialized = True) Then
            result = ReadKnobBoxSwitches(digitialInputs)

            If ((digitialInputs And &H80) = 0) Then
                Me.KnobBoxSwitch0.Value = True
            Else
                Me.KnobBoxSwitch0.Value = False
            End If

            If ((digitialInputs And &H40) = 0) Then
                Me.KnobBoxSwitch1.Value = True
            Else
                Me.KnobBoxSwitch1.Value = False
            End If

            If ((digitialInputs And &H20) = 0) Then
                Me.KnobBoxSwitch2.Value = True
            Else
                Me.KnobBoxSwitch2.Value = False
            End If

            If ((digitialInputs And &H10) = 0) Then
                Me.KnobBoxSwitch3.Value = True
            Else
                Me.KnobBoxSwitch3.Value = False
            End If

            If ((digitialInputs And &H8) = 0) Then
                Me.KnobBoxSwitch4.Value = True
            Else
                Me.KnobBoxSwitch4.Value = False
            End If

            If ((digitialInputs And &H4) = 0) Then
                Me.KnobBoxSwitch5.Value = True
            Else
                Me.KnobBoxSwitch5.Value = False
            End If

            If ((digitialInputs And &H2) = 0) Then
                Me.KnobBoxSwitch6.Value = True
            Else
                Me.KnobBoxSwitch6.Value = False
            End If

            If ((digitialInputs And &H1) = 0) Then
                Me.KnobBoxSwitch7.Value = True
            Else
                Me.KnobBoxSwitch7.Value = False
            End If
        End If
    End Sub
#End Region

#Region "Digital Output Events"
    ''' <summary>
    ''' Mirrors checkbox 0 onto its LED, then rebuilds the whole output pattern from all eight
    ''' checkboxes. Because SetDigitalOutputs writes every output at once, sending only the changed
    ''' bit would clear the others. For example, with boxes 0 and 3 checked the sum is 1 + 8 = 9.
    ''' Adding distinct powers of two can never carry, so the sum equals the OR of the bits and tops
    ''' out at &amp;HFF = 255, well within Int16.
    ''' </summary>
    Private Sub DigitalOutput0Control_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalOutput0Control.CheckedChanged
        Dim digitialOutputs As Int16
        Dim result As Integer

        ' The LED follows the checkbox even when there is no connection, so it can show a state
        ' the box never received.
        Me.DigitalOutputLed0.Value = Me.DigitalOutput0Control.Checked

        digitialOutputs = 0

        If (Me.DigitalOutput0Control.Checked = True) Then
            digitialOutputs += &H1
        End If
        If (Me.DigitalOutput1Control.Checked = True) Then
            digitialOutputs += &H2
        End If
        If (Me.DigitalOutput2Control.Checked = True) Then
            digitialOutputs += &H4
        End If
        If (Me.DigitalOutput3Control.Checked = True) Then
            digitialOutputs += &H8
        End If
        If (Me.DigitalOutput4Control.Checked = True) Then
            digitialOutputs += &H10
        End If
        If (Me.DigitalOutput5Control.Checked = True) Then
            digitialOutputs += &H20
        End If
        If (Me.DigitalOutput6Control.Checked = True) Then
            digitialOutputs += &H40
        End If
        If (Me.DigitalOutput7Control.Checked = True) Then
            digitialOutputs += &H80
        End If

        ' The pattern is built either way but is only sent when connected. Once a connection
        ' exists, the next checkbox change sends all eight current states.
        If (m_CommInitialized = True) Then
            result = SetDigitalOutputs(digitialOutputs)
        End If
    End Sub

    ''' <summary>
    ''' Same rebuild-and-write as the output 0 handler. Only the LED it mirrors differs, and the
    ''' full eight-bit pattern is still sent.
    ''' </summary>
    Private Sub DigitalOutput1Control_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalOutput1Control.CheckedChanged
        Dim digitialOutputs As Int16
        Dim result As Integer

        Me.DigitalOutputLed1.Value = Me.DigitalOutput1Control.Checked

        digitialOutputs = 0

        If (Me.DigitalOutput0Control.Checked = True) Then
            digitialOutputs += &H1
        End If
        If (Me.DigitalOutput1Control.Checked = True) Then
            digitialOutputs += &H2
        End If
        If (Me.DigitalOutput2Control.Checked = True) Then
            digitialOutputs += &H4
        End If
        If (Me.DigitalOutput3Control.Checked = True) Then
            digitialOutputs += &H8
        End If
        If (Me.DigitalOutput4Control.Checked = True) Then
            digitialOutputs += &H10
        End If
        If (Me.DigitalOutput5Control.Checked = True) Then
            digitialOutputs += &H20
        End If
        If (Me.DigitalOutput6Control.Checked = True) Then
            digitialOutputs += &H40
        End If
        If (Me.DigitalOutput7Control.Checked = True) Then
            digitialOutputs += &H80
        End If

        If (m_CommInitialized = True) Then
            result = SetDigitalOutputs(digitialOutputs)
        End If
    End Sub

    ''' <summary>
    ''' Same as the other output handlers, mirroring output 2. Any change to the bit weights has to
    ''' be made in all eight copies to keep them in step.
    ''' </summary>
    Private Sub DigitalOutput2Control_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalOutput2Control.CheckedChanged
        Dim digitialOutputs As Int16
        Dim result As Integer

        Me.DigitalOutputLed2.Value = Me.DigitalOutput2Control.Checked

        digitialOutputs = 0

        If (Me.DigitalOutput0Control.Checked = True) Then
            digitialOutputs += &H1
        End If
        If (Me.DigitalOutput1Control.Checked = True) Then
            digitialOutputs += &H2
        End If
        If (Me.DigitalOutput2Control.Checked = True) Then
            digitialOutputs += &H4
        End If
        If (Me.DigitalOutput3Control.Checked = True) Then
            digitialOutputs += &H8
        End If
        If (Me.DigitalOutput4Control.Checked = True) Then
            digitialOutputs += &H10
        End If
        If (Me.DigitalOutput5Control.Checked = True) Then
            digitialOutputs += &H20
        End If
        If (Me.DigitalOutput6Control.Checked = True) Then
            digitialOutputs += &H40
        End If
        If (Me.DigitalOutput7Control.Checked = True) Then
            digitialOutputs += &H80
        End If

        If (m_CommInitialized = True) Then
            result = SetDigitalOutputs(digitialOutputs)
        End If
    End Sub

    ''' <summary>
    ''' Same full-pattern write, with DigitalOutputLed3 mirrored.
    ''' </summary>
    Private Sub DigitalOutput3Control_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalOutput3Control.CheckedChanged
        Dim digitialOutputs As Int16
        Dim result As Integer

        Me.DigitalOutputLed3.Value = Me.DigitalOutput3Control.Checked

        digitialOutputs = 0

        If (Me.DigitalOutput0Control.Checked = True) Then
            digitialOutputs += &H1
        End If
        If (Me.DigitalOutput1Control.Checked = True) Then
            digitialOutputs += &H2
        End If
        If (Me.DigitalOutput2Control.Checked = True) Then
            digitialOutputs += &H4
        End If
        If (Me.DigitalOutput3Control.Checked = True) Then
            digitialOutputs += &H8
        End If
        If (Me.DigitalOutput4Control.Checked = True) Then
            digitialOutputs += &H10
        End If
        If (Me.DigitalOutput5Control.Checked = True) Then
            digitialOutputs += &H20
        End If
        If (Me.DigitalOutput6Control.Checked = True) Then
            digitialOutputs += &H40
        End If
        If (Me.DigitalOutput7Control.Checked = True) Then
            digitialOutputs += &H80
        End If

        If (m_CommInitialized = True) Then
            result = SetDigitalOutputs(digitialOutputs)
        End If
    End Sub

    ''' <summary>
    ''' Same full-pattern write, with DigitalOutputLed4 mirrored.
    ''' </summary>
    Private Sub DigitalOutput4Control_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalOutput4Control.CheckedChanged
        Dim digitialOutputs As Int16
        Dim result As Integer

        Me.DigitalOutputLed4.Value = Me.DigitalOutput4Control.Checked

        digitialOutputs = 0

        If (Me.DigitalOutput0Control.Checked = True) Then
            digitialOutputs += &H1
        End If
        If (Me.DigitalOutput1Control.Checked = True) Then
            digitialOutputs += &H2
        End If
        If (Me.DigitalOutput2Control.Checked = True) Then
            digitialOutputs += &H4
        End If
        If (Me.DigitalOutput3Control.Checked = True) Then
            digitialOutputs += &H8
        End If
        If (Me.DigitalOutput4Control.Checked = True) Then
            digitialOutputs += &H10
        End If
        If (Me.DigitalOutput5Control.Checked = True) Then
            digitialOutputs += &H20
        End If
        If (Me.DigitalOutput6Control.Checked = True) Then
            digitialOutputs += &H40
        End If
        If (Me.DigitalOutput7Control.Checked = True) Then
            digitialOutputs += &H80
        End If

        If (m_CommInitialized = True) Then
            result = SetDigitalOutputs(digitialOutputs)
        End If
    End Sub

    ''' <summary>
    ''' Same full-pattern write, with DigitalOutputLed5 mirrored.
    ''' </summary>
    Private Sub DigitalOutput5Control_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalOutput5Control.CheckedChanged
        Dim digitialOutputs As Int16
        Dim result As Integer

        Me.DigitalOutputLed5.Value = Me.DigitalOutput5Control.Checked

        digitialOutputs = 0

        If (Me.DigitalOutput0Control.Checked = True) Then
            digitialOutputs += &H1
        End If
        If (Me.DigitalOutput1Control.Checked = True) Then
            digitialOutputs += &H2
        End If
        If (Me.DigitalOutput2Control.Checked = True) Then
            digitialOutputs += &H4
        End If
        If (Me.DigitalOutput3Control.Checked = True) Then
            digitialOutputs += &H8
        End If
        If (Me.DigitalOutput4Control.Checked = True) Then
            digitialOutputs += &H10
        End If
        If (Me.DigitalOutput5Control.Checked = True) Then
            digitialOutputs += &H20
        End If
        If (Me.DigitalOutput6Control.Checked = True) Then
            digitialOutputs += &H40
        End If
        If (Me.DigitalOutput7Control.Checked = True) Then
            digitialOutputs += &H80
        End If

        If (m_CommInitialized = True) Then
            result = SetDigitalOutputs(digitialOutputs)
        End If
    End Sub

    ''' <summary>
    ''' Same full-pattern write, with DigitalOutputLed6 mirrored.
    ''' </summary>
    Private Sub DigitalOutput6Control_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalOutput6Control.CheckedChanged
        Dim digitialOutputs As Int16
        Dim result As Integer

        Me.DigitalOutputLed6.Value = Me.DigitalOutput6Control.Checked

        digitialOutputs = 0

        If (Me.DigitalOutput0Control.Checked = True) Then
            digitialOutputs += &H1
        End If
        If (Me.DigitalOutput1Control.Checked = True) Then
            digitialOutputs += &H2
        End If
        If (Me.DigitalOutput2Control.Checked = True) Then
            digitialOutputs += &H4
        End If
        If (Me.DigitalOutput3Control.Checked = True) Then
            digitialOutputs += &H8
        End If
        If (Me.DigitalOutput4Control.Checked = True) Then
            digitialOutputs += &H10
        End If
        If (Me.DigitalOutput5Control.Checked = True) Then
            digitialOutputs += &H20
        End If
        If (Me.DigitalOutput6Control.Checked = True) Then
            digitialOutputs += &H40
        End If
        If (Me.DigitalOutput7Control.Checked = True) Then
            digitialOutputs += &H80
        End If

        If (m_CommInitialized = True) Then
            result = SetDigitalOutputs(digitialOutputs)
        End If
    End Sub

    ''' <summary>
    ''' Same full-pattern write, with DigitalOutputLed7 mirrored. &amp;H80 is the highest bit any
    ''' handler sets.
    ''' </summary>
    Private Sub DigitalOutput7Control_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalOutput7Control.CheckedChanged
        Dim digitialOutputs As Int16
        Dim result As Integer

        Me.DigitalOutputLed7.Value = Me.DigitalOutput7Control.Checked

        digitialOutputs = 0

        If (Me.DigitalOutput0Control.Checked = True) Then
            digitialOutputs += &H1
        End If
        If (Me.DigitalOutput1Control.Checked = True) Then
            digitialOutputs += &H2
        End If
        If (Me.DigitalOutput2Control.Checked = True) Then
            digitialOutputs += &H4
        End If
        If (Me.DigitalOutput3Control.Checked = True) Then
            digitialOutputs += &H8
        End If
        If (Me.DigitalOutput4Control.Checked = True) Then
            digitialOutputs += &H10
        End If
        If (Me.DigitalOutput5Control.Checked = True) Then
            digitialOutputs += &H20
        End If
        If (Me.DigitalOutput6Control.Checked = True) Then
            digitialOutputs += &H40
        End If
        If (Me.DigitalOutput7Control.Checked = True) Then
            digitialOutputs += &H80
        End If

        If (m_CommInitialized = True) Then
            result = SetDigitalOutputs(digitialOutputs)
        End If
    End Sub
#End Region

#Region "Home Motor Events"
    ''' <summary>
    ''' PerformClick raises the Click event of AllMotorsReadPositionButton, so its handler runs
    ''' every time the group selection changes. That refreshes the position readout for the newly
    ''' chosen group.
    ''' </summary>
    Private Sub MotorGroupControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorGroupControl.SelectedIndexChanged
        Me.AllMotorsReadPositionButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Homes X in a fixed order: home, back off, make an optional extra move, then zero the
    ''' position. Zeroing comes last so the extra move is not counted in the position. For example,
    ''' a backoff of 200 moves the motor 200 steps off home, and that point then reads 0.
    ''' </summary>
    Private Sub MotorXHomeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorXHomeButton.Click
        Dim motorGroupState As Int16
        Dim intializePosition As Integer

        intializePosition = 0

        ' The group is read before the connection check, so the selection is fetched even when no
        ' hardware call follows.
        motorGroupState = GetMotorGroupSelection()

        If (m_CommInitialized = True) Then
            HomeMotor(motorGroupState, XMotor)
            HomeMotorBackoff(motorGroupState)
            ' A backoff of zero skips the move entirely. Convert.ToInt32 on a Decimal rounds to
            ' the nearest whole number, with ties going to the even one, so 2.5 becomes 2.
            If (Me.MotorXHomeBackoffControl.Value <> Decimal.Zero) Then
                MoveMotor(motorGroupState, XMotor, Convert.ToInt32(Me.MotorXHomeBackoffControl.Value), 1, 0)
            End If
            ' Without this call the controller's position and m_XMotorPosition, which is set to 0
            ' below, would disagree by the size of the extra move.
            SetMotorInitialPosition(motorGroupState, XMotor, intializePosition)
        End If

        ' The cached position and label are reset even when not connected, so the display reads 0
        ' whether or not any homing happened.
        m_XMotorPosition = 0
        Me.MotorXPositionLabel.Text = m_XMotorPosition.ToString
    End Sub

    ''' <summary>
    ''' Same sequence as the X home button, but for YMotor, using MotorYHomeBackoffControl and
    ''' m_YMotorPosition.
    ''' </summary>
    Private Sub MotorYHomeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorYHomeButton.Click
        Dim motorGroupState As Int16
        Dim intializePosition As Integer

        intializePosition = 0

        motorGroupState = GetMotorGroupSelection()

        If (m_CommInitialized = True) Then
            HomeMotor(motorGroupState, YMotor)
            HomeMotorBackoff(motorGroupState)
            ' A zero backoff skips the extra Y move. The value is rounded the same way as for X.
            If (Me.MotorYHomeBackoffControl.Value <> Decimal.Zero) Then
                MoveMotor(motorGroupState, YMotor, Convert.ToInt32(Me.MotorYHomeBackoffControl.Value), 1, 0)
            End If
            SetMotorInitialPosition(motorGroupState, YMotor, intializePosition)
        End If

        m_YMotorPosition = 0
        Me.MotorYPositionLabel.Text = m_YMotorPosition.ToString
    End Sub

    ''' <summary>
    ''' Same sequence as the X home button, but for ZMotor, using MotorZHomeBackoffControl and
    ''' m_ZMotorPosition.
    ''' </summary>
    Private Sub MotorZHomeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorZHomeButton.Click
        Dim motorGroupState As Int16
        Dim intializePosition As Integer

        intializePosition = 0

        motorGroupState = GetMotorGroupSelection()

        If (m_CommInitialized = True) Then
            HomeMotor(motorGroupState, ZMotor)
            HomeMotorBackoff(motorGroupState)
            ' A zero backoff skips the extra Z move. The value is rounded the same way as for X.
            If (Me.MotorZHomeBackoffControl.Value <> Decimal.Zero) Then
                MoveMotor(motorGroupState, ZMotor, Convert.ToInt32(Me.MotorZHomeBackoffControl.Value), 1, 0)
            End If
            SetMotorInitialPosition(motorGroupState, ZMotor, intializePosition)
        End If

        m_ZMotorPosition = 0
        Me.MotorZPositionLabel.Text = m_ZMotorPosition.ToString
    End Sub

    ''' <summary>
    ''' Homes all three axes with a single call and a single group backoff. It then makes each
    ''' axis's extra move in the order X, Y, Z, skipping any axis whose backoff is zero, and only
    ''' after that zeros all three. Each axis uses the same backoff control as its own home button.
    ''' </summary>
    Private Sub AllMotorsHomeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllMotorsHomeButton.Click
        Dim motorGroupState As Int16
        Dim intializePosition As Integer

        intializePosition = 0

        motorGroupState = GetMotorGroupSelection()

        If (m_CommInitialized = True) Then
            HomeMotorAllAxes(motorGroupState)
            HomeMotorBackoff(motorGroupState)
            ' These are three separate MoveMotor calls, one per axis, each passing mode 1 and
            ' waitState 0 like the single-axis buttons.
            If (Me.MotorXHomeBackoffControl.Value <> Decimal.Zero) Then
                MoveMotor(motorGroupState, XMotor, Convert.ToInt32(Me.MotorXHomeBackoffControl.Value), 1, 0)
            End If
            If (Me.MotorYHomeBackoffControl.Value <> Decimal.Zero) Then
                MoveMotor(motorGroupState, YMotor, Convert.ToInt32(Me.MotorYHomeBackoffControl.Value), 1, 0)
            End If
            If (Me.MotorZHomeBackoffControl.Value <> Decimal.Zero) Then
                MoveMotor(motorGroupState, ZMotor, Convert.ToInt32(Me.MotorZHomeBackoffControl.Value), 1, 0)
            End If

            ' Zeroing waits until every extra move has been sent, so no axis is zeroed before its
            ' own move.
            SetMotorInitialPosition(motorGroupState, XMotor, intializePosition)
            SetMotorInitialPosition(motorGroupState, YMotor, intializePosition)
            SetMotorInitialPosition(motorGroupState, ZMotor, intializePosition)
        End If

        ' All three cached positions and labels are reset, as in the single-axis handlers, even
        ' without a connection.
        m_XMotorPosition = 0
        Me.MotorXPositionLabel.Text = m_XMotorPosition.ToString

        m_YMotorPosition = 0
        Me.MotorYPositionLabel.Text = m_YMotorPosition.ToString

        m_ZMotorPosition = 0
        Me.MotorZPositionLabel.Text = m_ZMotorPosition.ToString
    End Sub

    ''' <summary>
    ''' Sends one homing speed for the selected group. Only the converted byte reaches the box.
    ''' </summary>
    Private Sub MotorHomeSpeedButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorHomeSpeedButton.Click
        Dim motorGroupState As Int16
        Dim speedSettingChar As Byte

        motorGroupState = GetMotorGroupSelection()

        ' The spin-box value is scaled by 256 * 500 / 5000000, which is 0.0256 per unit, into the
        ' single byte the box takes for homing speed. For example, 1000 gives 25.6, which
        ' Convert.ToByte rounds to 26. The control's Maximum, 9980, gives 255, the largest byte.
        speedSettingChar = Convert.ToByte(256 * Me.MotorHomeSpeedControl.Value * 500 / 5000000)

        ' The conversion above runs before this check. Convert.ToByte throws an OverflowException
        ' if the scaled value rounds outside 0 to 255, so that can happen even without a
        ' connection.
        If (m_CommInitialized = True) Then
            HomeMotorSpeed(motorGroupState, speedSettingChar)
        End If
    End Sub
#End Region
End Class
