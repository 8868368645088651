Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' ========================================================
    ' Load Form
    ' ========================================================

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs once when the form loads and leaves only the initialize button usable, so the
        ' motor, shutter/DAC and digital switch panels cannot be used before InitMotorBox has run.
        ' An exception raised while setting the controls is shown in a message box with its stack
        ' trace, and the form still opens.
        Try

            ' Enable appropriate controls
            InitializeCommunicationButton.Enabled = True
            MotorPanel.Enabled = False
            ' Index 0 of the group selector is the entry GetMotorGroupSelection turns into -1, so
            ' the form starts with that choice selected.
            MotorGroupControl.SelectedIndex = 0
            ShutterDACPanel.Enabled = False
            DigitalIOSwitchPanel.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub


    ' ========================================================
    ' Initialize Communication
    ' ========================================================

    Private Sub InitializeCommunicationButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InitializeCommunicationButton.Click
        ' The five serial settings go straight from their controls to InitMotorBox without any
        ' check here. There is no Try block, so if InitMotorBox throws, none of the lines below
        ' run: the panels stay disabled and m_CommInitialized stays False.
        InitMotorBox(SerialPortControl.Value, BaudRateControl.Value, DataBitsControl.Value, StopBitsControl.Value, ParityControl.Value)
        MotorPanel.Enabled = True
        ShutterDACPanel.Enabled = True
        DigitalIOSwitchPanel.Enabled = True
        ' The button is disabled after the first successful call, and nothing in this file enables
        ' it again, so initialization runs at most once per form session.
        InitializeCommunicationButton.Enabled = False
        ' m_CommInitialized is the gate that the hardware handlers below check before talking to
        ' the box. It is set last, so it turns True only after InitMotorBox has returned normally.
        m_CommInitialized = True
    End Sub


    ' ========================================================
    ' Helper function
    ' ========================================================

    Private Function GetMotorGroupSelection() As Short
        ' Maps the selector index to the group number given to every motor routine: index 0
        ' becomes -1, and any other index passes through unchanged (index 3 gives 3). The Integer
        ' index is narrowed to Short on return.
        If MotorGroupControl.SelectedIndex = 0 Then
            Return -1
        Else
            Return MotorGroupControl.SelectedIndex
        End If
    End Function


    ' =============================================
    ' Set Motor Acceleration
    ' =============================================

    Private Sub MotorXAccelerationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorXAccelerationButton.Click
        Dim GroupNumber As Short
        ' Every motor handler reads the group first, at the moment of the click, so changing the
        ' selector affects only later commands, not ones already sent.
        GroupNumber = GetMotorGroupSelection()
        ' Before initialization the click does nothing here. Each acceleration button sends only
        ' its own axis's control value.
        If m_CommInitialized Then SetMotorAcceleration(GroupNumber, XMotor, MotorXAccelerationControl.Value)
    End Sub


    Private Sub MotorYAccelerationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorYAccelerationButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Same pattern as the X handler, with YMotor and the Y acceleration control.
        If m_CommInitialized Then SetMotorAcceleration(GroupNumber, YMotor, MotorYAccelerationControl.Value)
    End Sub

    Private Sub MotorZAccelerationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorZAccelerationButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Same pattern as the X handler, with ZMotor and the Z acceleration control.
        If m_CommInitialized Then SetMotorAcceleration(GroupNumber, ZMotor, MotorZAccelerationControl.Value)
    End Sub

    Private Sub AllMotorsAccelerationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllMotorsAccelerationButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Sends all three acceleration values in X, Y, Z order in one call rather than three
        ' separate single-axis calls, so each value comes from that axis's own control.
        If m_CommInitialized Then SetMotorAccelerationAllAxes(GroupNumber, MotorXAccelerationControl.Value, MotorYAccelerationControl.Value, MotorZAccelerationControl.Value)
    End Sub

    ' =============================================
    ' Set Motor Speed
    ' =============================================

    Private Sub MotorXSpeedButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorXSpeedButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Speed is set the same way as acceleration: the group comes from the selector, the value
        ' from the axis's own control, and the call happens only after initialization.
        If m_CommInitialized Then SetMotorSpeed(GroupNumber, XMotor, MotorXSpeedControl.Value)
    End Sub


    Private Sub MotorYSpeedButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorYSpeedButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Same as the X speed handler, with YMotor and the Y speed control.
        If m_CommInitialized Then SetMotorSpeed(GroupNumber, YMotor, MotorYSpeedControl.Value)
    End Sub


    Private Sub MotorZSpeedButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorZSpeedButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Same as the X speed handler, with ZMotor and the Z speed control.
        If m_CommInitialized Then SetMotorSpeed(GroupNumber, ZMotor, MotorZSpeedControl.Value)
    End Sub


    Private Sub AllMotorsSpeedButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllMotorsSpeedButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Sends the three speed values in X, Y, Z order in one all-axes call.
        If m_CommInitialized Then SetMotorSpeedAllAxes(GroupNumber, MotorXSpeedControl.Value, MotorYSpeedControl.Value, MotorZSpeedControl.Value)
    End Sub

    ' =============================================
    ' Set Initial Motor Position
    ' =============================================

    Private Sub MotorXInitialPositionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorXInitialPositionButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Sends the initial position for X only once communication is initialized.
        If m_CommInitialized Then SetMotorInitialPosition(GroupNumber, XMotor, MotorXInitialPositionControl.Value)
        ' m_XMotorPosition is the form's own record of where X is. Relative moves add to it, so
        ' setting it here makes the initial value the base for later relative arithmetic.
        m_XMotorPosition = MotorXInitialPositionControl.Value
        ' The label always shows the tracked field, never a value read from the box. Only the
        ' read-position buttons replace the field with a reported value.
        MotorXPositionLabel.Text = m_XMotorPosition.ToString
    End Sub


    Private Sub MotorYInitialPositionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorYInitialPositionButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Same as the X handler for the Y axis; the Y field and label are set from the same
        ' control value.
        If m_CommInitialized Then SetMotorInitialPosition(GroupNumber, YMotor, MotorYInitialPositionControl.Value)
        m_YMotorPosition = MotorYInitialPositionControl.Value
        MotorYPositionLabel.Text = m_YMotorPosition.ToString
    End Sub

    Private Sub MotorZInitialPositionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorZInitialPositionButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Same as the X handler for the Z axis; the Z field and label are set from the same
        ' control value.
        If m_CommInitialized Then SetMotorInitialPosition(GroupNumber, ZMotor, MotorZInitialPositionControl.Value)
        m_ZMotorPosition = MotorZInitialPositionControl.Value
        MotorZPositionLabel.Text = m_ZMotorPosition.ToString
    End Sub


    Private Sub AllMotorsPositionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllMotorsPositionButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' One all-axes call with X, Y, Z initial positions in that order. The three tracked fields
        ' below are then set from the same three controls, so field and label match what was sent.
        If m_CommInitialized Then SetMotorInitialPositionAllAxes(GroupNumber, MotorXInitialPositionControl.Value, MotorYInitialPositionControl.Value, MotorZInitialPositionControl.Value)
        m_XMotorPosition = MotorXInitialPositionControl.Value
        m_YMotorPosition = MotorYInitialPositionControl.Value
        m_ZMotorPosition = MotorZInitialPositionControl.Value
        MotorXPositionLabel.Text = m_XMotorPosition.ToString
        MotorYPositionLabel.Text = m_YMotorPosition.ToString
        MotorZPositionLabel.Text = m_ZMotorPosition.ToString
    End Sub


    ' =============================================
    ' Move Controls
    ' =============================================
    Private Sub MotorMoveModeSwitch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles MotorMoveModeSwitch.StateChanged
        ' The switch's value also decides the last argument of every MoveMotor and
        ' MoveMotorAllAxes call below: True is passed as 1, matching this "return immediately"
        ' text, and False is passed as 0, matching the "after completing" text.
        If MotorMoveModeSwitch.Value Then
            MotorMoveModeLabel.Text = "Return control immediately after starting motor movement."
        Else
            MotorMoveModeLabel.Text = "Return control after completing motor movement."
        End If
    End Sub

    ' Move Motor Absolute
    Private Sub MotorXMoveAbsoluteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorXMoveAbsoluteButton.Click
        Dim GroupNumber As Short
        ' The absolute and relative handlers differ only in the fourth MoveMotor argument, 0 here
        ' and 1 in the relative handlers, and in how the tracked position is updated afterwards.
        GroupNumber = GetMotorGroupSelection()
        If m_CommInitialized Then
            ' Only the last argument changes between the two branches; the target value and the 0
            ' are the same.
            If MotorMoveModeSwitch.Value Then
                MoveMotor(GroupNumber, XMotor, MotorXMoveAbsoluteControl.Value, 0, 1)
            Else
                MoveMotor(GroupNumber, XMotor, MotorXMoveAbsoluteControl.Value, 0, 0)
            End If
        End If
        ' The tracked X position becomes the commanded target itself, not a value read back. The
        ' label therefore shows where X was sent, even when the call returned before the move
        ' finished.
        m_XMotorPosition = MotorXMoveAbsoluteControl.Value
        MotorXPositionLabel.Text = m_XMotorPosition.ToString
    End Sub

    Private Sub MotorYMoveAbsoluteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorYMoveAbsoluteButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        If m_CommInitialized Then
            If MotorMoveModeSwitch.Value Then
                ' Same as the X absolute move, with YMotor and the Y absolute target.
                MoveMotor(GroupNumber, YMotor, MotorYMoveAbsoluteControl.Value, 0, 1)
            Else
                MoveMotor(GroupNumber, YMotor, MotorYMoveAbsoluteControl.Value, 0, 0)
            End If
        End If
        ' As for X, the Y field takes the commanded target.
        m_YMotorPosition = MotorYMoveAbsoluteControl.Value
        MotorYPositionLabel.Text = m_YMotorPosition.ToString
    End Sub

    Private Sub MotorZMoveAbsoluteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorZMoveAbsoluteButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        If m_CommInitialized Then
            If MotorMoveModeSwitch.Value Then
                ' Same as the X absolute move, with ZMotor and the Z absolute target.
                MoveMotor(GroupNumber, ZMotor, MotorZMoveAbsoluteControl.Value, 0, 1)
            Else
                MoveMotor(GroupNumber, ZMotor, MotorZMoveAbsoluteControl.Value, 0, 0)
            End If
        End If
        ' As for X, the Z field takes the commanded target.
        m_ZMotorPosition = MotorZMoveAbsoluteControl.Value
        MotorZPositionLabel.Text = m_ZMotorPosition.ToString
    End Sub


    ' Move Motor Relative 
    Private Sub MotorXMoveRelativeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorXMoveRelativeButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' The relative control value is sent as the offset, with 1 as the fourth argument, and the
        ' wait mode again comes from MotorMoveModeSwitch.
        If m_CommInitialized Then
            If MotorMoveModeSwitch.Value Then
                MoveMotor(GroupNumber, XMotor, MotorXMoveRelativeControl.Value, 1, 1)
            Else
                MoveMotor(GroupNumber, XMotor, MotorXMoveRelativeControl.Value, 1, 0)
            End If
        End If
        ' The offset is added to the tracked position, so each relative click accumulates. CInt
        ' rounds a fractional offset to the nearest integer with halves going to even: from 100,
        ' an offset of 2.5 gives 102 and 3.5 gives 104. Errors in the tracked value persist until
        ' a read-position button replaces it.
        m_XMotorPosition = m_XMotorPosition + CInt(MotorXMoveRelativeControl.Value)
        MotorXPositionLabel.Text = m_XMotorPosition.ToString
    End Sub


    Private Sub MotorYMoveRelativeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorYMoveRelativeButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        If m_CommInitialized Then
            If MotorMoveModeSwitch.Value Then
                ' Same as the X relative move, with YMotor and the Y offset.
                MoveMotor(GroupNumber, YMotor, MotorYMoveRelativeControl.Value, 1, 1)
            Else
                MoveMotor(GroupNumber, YMotor, MotorYMoveRelativeControl.Value, 1, 0)
            End If
        End If
        ' Y accumulates the rounded offset the same way as X.
        m_YMotorPosition = m_YMotorPosition + CInt(MotorYMoveRelativeControl.Value)
        MotorYPositionLabel.Text = m_YMotorPosition.ToString
    End Sub

    Private Sub MotorZMoveRelativeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorZMoveRelativeButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        If m_CommInitialized Then
            If MotorMoveModeSwitch.Value Then
                ' Same as the X relative move, with ZMotor and the Z offset.
                MoveMotor(GroupNumber, ZMotor, MotorZMoveRelativeControl.Value, 1, 1)
            Else
                MoveMotor(GroupNumber, ZMotor, MotorZMoveRelativeControl.Value, 1, 0)
            End If
        End If
        ' Z accumulates the rounded offset the same way as X.
        m_ZMotorPosition = m_ZMotorPosition + CInt(MotorZMoveRelativeControl.Value)
        MotorZPositionLabel.Text = m_ZMotorPosition.ToString
    End Sub


    ' Move Motors All Axes 
    Private Sub AllMotorsMoveAbsoluteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllMotorsMoveAbsoluteButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Moves all three axes in one call, reusing the same three absolute target controls as the
        ' single-axis buttons, with 0 marking absolute targets as in those handlers.
        If m_CommInitialized Then
            If MotorMoveModeSwitch.Value Then
                MoveMotorAllAxes(GroupNumber, MotorXMoveAbsoluteControl.Value, MotorYMoveAbsoluteControl.Value, MotorZMoveAbsoluteControl.Value, 0, 1)
            Else
                MoveMotorAllAxes(GroupNumber, MotorXMoveAbsoluteControl.Value, MotorYMoveAbsoluteControl.Value, MotorZMoveAbsoluteControl.Value, 0, 0)
            End If
        End If
        ' Each axis's tracked field and label take its commanded target, the same way the
        ' single-axis absolute handlers do.
        m_XMotorPosition = MotorXMoveAbsoluteControl.Value
        MotorXPositionLabel.Text = m_XMotorPosition.ToString
        m_YMotorPosition = MotorYMoveAbsoluteControl.Value
        MotorYPositionLabel.Text = m_YMotorPosition.ToString
        m_ZMotorPosition = MotorZMoveAbsoluteControl.Value
        MotorZPositionLabel.Text = m_ZMotorPosition.ToString
    End Sub

    Private Sub AllMotorsMoveRelativeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllMotorsMoveRelativeButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        If m_CommInitialized Then
            If MotorMoveModeSwitch.Value Then
                ' Relative all-axes move: the same three offset controls as the single-axis
                ' relative buttons, with 1 as the relative marker.
                MoveMotorAllAxes(GroupNumber, MotorXMoveRelativeControl.Value, MotorYMoveRelativeControl.Value, MotorZMoveRelativeControl.Value, 1, 1)
            Else
                MoveMotorAllAxes(GroupNumber, MotorXMoveRelativeControl.Value, MotorYMoveRelativeControl.Value, MotorZMoveRelativeControl.Value, 1, 0)
            End If
        End If
        ' Each axis adds its own rounded offset to its tracked value. For example, X at 50 with an
        ' offset of -7 becomes 43, independently of Y and Z.
        m_XMotorPosition = m_XMotorPosition + CInt(MotorXMoveRelativeControl.Value)
        MotorXPositionLabel.Text = m_XMotorPosition.ToString
        m_YMotorPosition = m_YMotorPosition + CInt(MotorYMoveRelativeControl.Value)
        MotorYPositionLabel.Text = m_YMotorPosition.ToString
        m_ZMotorPosition = m_ZMotorPosition + CInt(MotorZMoveRelativeControl.Value)
        MotorZPositionLabel.Text = m_ZMotorPosition.ToString
    End Sub


    ' =============================================
    ' Read Motor Position
    ' =============================================

    Private Sub MotorXReadPositionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorXReadPositionButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        ' Reading is the only path that replaces the tracked X position with a value reported by
        ' the box. It resets any drift built up by the commanded and accumulated updates above;
        ' before initialization nothing changes.
        If m_CommInitialized Then
            m_XMotorPosition = GetMotorPosition(GroupNumber, XMotor)
            MotorXPositionLabel.Text = m_XMotorPosition.ToString
        End If
    End Sub


    Private Sub MotorYReadPositionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorYReadPositionButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        If m_CommInitialized Then
            ' Same as the X read, for Y.
            m_YMotorPosition = GetMotorPosition(GroupNumber, YMotor)
            MotorYPositionLabel.Text = m_YMotorPosition.ToString
        End If
    End Sub


    Private Sub MotorZReadPositionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorZReadPositionButton.Click
        Dim GroupNumber As Short
        GroupNumber = GetMotorGroupSelection()
        If m_CommInitialized Then
            ' Same as the X read, for Z.
            m_ZMotorPosition = GetMotorPosition(GroupNumber, ZMotor)
            MotorZPositionLabel.Text = m_ZMotorPosition.ToString
        End If
    End Sub


    Private Sub AllMotorsReadPositionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllMotorsReadPositionButton.Click
        Dim GroupNumber As Short
        Dim ReturnVal As Integer
        Dim XPosition As Integer
        Dim YPosition As Integer
        Dim ZPosition As Integer
        ' The three locals start at 0 and are handed to GetMotorPositionAllAxes. Whatever they
        ' hold after the call is copied into the tracked fields and labels in X, Y, Z order.
        GroupNumber = GetMotorGroupSelection()
        If m_CommInitialized Then
            ReturnVal = GetMotorPositionAllAxes(GroupNumber, XPosition, YPosition, ZPosition)
            m_XMotorPosition = XPosition
            MotorXPositionLabel.Text = XPosition.ToString
            m_YMotorPosition = YPosition
            MotorYPositionLabel.Text = YPosition.ToString
            m_ZMotorPosition = ZPosition
            MotorZPositionLabel.Text = ZPosition.ToString
        End If
    End Sub

    ' ========================================================
    ' Shutter Digital IO
    ' ========================================================

    ' High Voltage Switch
    Private Sub ShutterHighVoltageSwitch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles ShutterHighVoltageSwitch.StateChanged
        Dim ReturnVal As Integer
        ' The switch can still be flipped before initialization. In that case nothing is sent and
        ' m_ShutterHVPulseCircuit is left as it was, so the field only tracks switch changes made
        ' after initialization.
        If m_CommInitialized Then
            If ShutterHighVoltageSwitch.Value Then
                ReturnVal = SetShutterPulseGenerationCircuitry(True)
                ' m_ShutterHVPulseCircuit records the state last sent to
                ' SetShutterPulseGenerationCircuitry; the two branches differ only in the Boolean.
                m_ShutterHVPulseCircuit = True
            Else
                ReturnVal = SetShutterPulseGenerationCircuitry(False)
                m_ShutterHVPulseCircuit = False
            End If
        End If
    End Sub

    ' Shutter 1 Digital Switch
    Private Sub Shutter1Switch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles Shutter1Switch.StateChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            ' Shutters are addressed by their 1-based numbers 1 to 3, unlike the DAC channels
            ' below, which start at 0.
            If Shutter1Switch.Value Then
                ReturnVal = SetShutterState(1, True)
            Else
                ReturnVal = SetShutterState(1, False)
            End If
        End If
    End Sub

    ' Shutter 2 Digital Switch
    Private Sub Shutter2Switch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles Shutter2Switch.StateChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            ' Same as shutter 1, with shutter number 2.
            If Shutter2Switch.Value Then
                ReturnVal = SetShutterState(2, True)
            Else
                ReturnVal = SetShutterState(2, False)
            End If
        End If
    End Sub

    ' Shutter 3 Digital Switch
    Private Sub Shutter3Switch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles Shutter3Switch.StateChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            ' Same as shutter 1, with shutter number 3.
            If Shutter3Switch.Value Then
                ReturnVal = SetShutterState(3, True)
            Else
                ReturnVal = SetShutterState(3, False)
            End If
        End If
    End Sub

    ' Set shutter pulse duration
    Private Sub Shutter1PulseDurationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shutter1PulseDurationButton.Click
        Dim ReturnVal As Integer
        Dim ShutterPulseDuration As Short
        If m_CommInitialized Then
            ' The control value is multiplied by 10 and implicitly converted to Short, which
            ' rounds halves to even: 1.24 gives 12 and 1.25 gives 12. A product above 32767 cannot
            ' fit in a Short and raises an overflow exception, which this handler does not catch.
            ShutterPulseDuration = CDbl(Shutter1PulseDurationControl.Value) * 10
            ' The duration is sent for shutter 1 only; the other two shutters have their own
            ' buttons and controls.
            ReturnVal = SetShutterPulseDuration(1, ShutterPulseDuration)
        End If
    End Sub

    Private Sub Shutter2PulseDurationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shutter2PulseDurationButton.Click
        Dim ReturnVal As Integer
        Dim ShutterPulseDuration As Short
        If m_CommInitialized Then
            ' Same scaling by 10 and Short conversion as shutter 1.
            ShutterPulseDuration = CDbl(Shutter2PulseDurationControl.Value) * 10
            ReturnVal = SetShutterPulseDuration(2, ShutterPulseDuration)
        End If
    End Sub

    Private Sub Shutter3PulseDurationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shutter3PulseDurationButton.Click
        Dim ReturnVal As Integer
        Dim ShutterPulseDuration As Short
        If m_CommInitialized Then
            ' Same scaling by 10 and Short conversion as shutter 1.
            ShutterPulseDuration = CDbl(Shutter3PulseDurationControl.Value) * 10
            ReturnVal = SetShutterPulseDuration(3, ShutterPulseDuration)
        End If
    End Sub

    ' ========================================================
    ' DAC Control
    ' ========================================================

    Private Sub DAC1ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC1ZeroButton.Click
        ' Zeroing disables the scroll bar while both its value and the paired control are set to
        ' 0, then enables it again. The output is not written here.
        DAC1ScrollBar.Enabled = False
        DAC1ScrollBar.Value = 0
        ' Setting DAC1Control.Value is what reaches the hardware, through
        ' DAC1Control_ValueChanged. That handler does the m_CommInitialized and
        ' m_DisableDACControls checks, so before initialization zeroing changes only the display.
        DAC1Control.Value = 0
        DAC1ScrollBar.Enabled = True
    End Sub
    Private Sub DAC2ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC2ZeroButton.Click
        DAC2ScrollBar.Enabled = False
        DAC2ScrollBar.Value = 0
        ' Same sequence as DAC 1; the output change happens in DAC2Control_ValueChanged.
        DAC2Control.Value = 0
        DAC2ScrollBar.Enabled = True
    End Sub
    Private Sub DAC3ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC3ZeroButton.Click
        DAC3ScrollBar.Enabled = False
        DAC3ScrollBar.Value = 0
        ' Same sequence as DAC 1, for DAC 3.
        DAC3Control.Value = 0
        DAC3ScrollBar.Enabled = True
    End Sub
    Private Sub DAC4ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC4ZeroButton.Click
        DAC4ScrollBar.Enabled = False
        DAC4ScrollBar.Value = 0
        ' Same sequence as DAC 1, for DAC 4.
        DAC4Control.Value = 0
        DAC4ScrollBar.Enabled = True
    End Sub
    Private Sub DAC5ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC5ZeroButton.Click
        DAC5ScrollBar.Enabled = False
        DAC5ScrollBar.Value = 0
        ' Same sequence as DAC 1, for DAC 5.
        DAC5Control.Value = 0
        DAC5ScrollBar.Enabled = True
    End Sub
    Private Sub DAC6ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC6ZeroButton.Click
        DAC6ScrollBar.Enabled = False
        DAC6ScrollBar.Value = 0
        ' Same sequence as DAC 1, for DAC 6.
        DAC6Control.Value = 0
        DAC6ScrollBar.Enabled = True
    End Sub
    Private Sub DAC7ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC7ZeroButton.Click
        DAC7ScrollBar.Enabled = False
        DAC7ScrollBar.Value = 0
        ' Same sequence as DAC 1, for DAC 7.
        DAC7Control.Value = 0
        DAC7ScrollBar.Enabled = True
    End Sub
    Private Sub DAC8ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC8ZeroButton.Click
        DAC8ScrollBar.Enabled = False
        DAC8ScrollBar.Value = 0
        ' Same sequence as DAC 1, for DAC 8.
        DAC8Control.Value = 0
        DAC8ScrollBar.Enabled = True
    End Sub
    Private Sub DAC9ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC9ZeroButton.Click
        DAC9ScrollBar.Enabled = False
        DAC9ScrollBar.Value = 0
        ' Same sequence as DAC 1, for DAC 9.
        DAC9Control.Value = 0
        DAC9ScrollBar.Enabled = True
    End Sub
    Private Sub DAC10ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC10ZeroButton.Click
        DAC10ScrollBar.Enabled = False
        DAC10ScrollBar.Value = 0
        ' Same sequence as DAC 1, for DAC 10.
        DAC10Control.Value = 0
        DAC10ScrollBar.Enabled = True
    End Sub
    Private Sub DAC11ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC11ZeroButton.Click
        DAC11ScrollBar.Enabled = False
        DAC11ScrollBar.Value = 0
        ' Same sequence as DAC 1, for DAC 11.
        DAC11Control.Value = 0
        DAC11ScrollBar.Enabled = True
    End Sub
    Private Sub DAC12ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC12ZeroButton.Click
        DAC12ScrollBar.Enabled = False
        DAC12ScrollBar.Value = 0
        ' Same sequence as DAC 1, for DAC 12.
        DAC12Control.Value = 0
        DAC12ScrollBar.Enabled = True
    End Sub

    ' DAC Scroll Bar - Set DAC Controls on Self Scrolling (End Scroll)
    Private Sub DAC1ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC1ScrollBar.Scroll
        If m_CommInitialized Then
            ' The scroll bar's value is copied only on EndScroll, so a drag produces one copy when
            ' it ends rather than one per intermediate position. The copy into DAC1Control then
            ' triggers its ValueChanged handler, which writes the output.
            If e.Type = ScrollEventType.EndScroll Then DAC1Control.Value = DAC1ScrollBar.Value
        End If
    End Sub
    Private Sub DAC2ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC2ScrollBar.Scroll
        If m_CommInitialized Then
            ' Same EndScroll-only copy as DAC 1.
            If e.Type = ScrollEventType.EndScroll Then DAC2Control.Value = DAC2ScrollBar.Value
        End If
    End Sub
    Private Sub DAC3ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC3ScrollBar.Scroll
        If m_CommInitialized Then
            ' Same EndScroll-only copy as DAC 1.
            If e.Type = ScrollEventType.EndScroll Then DAC3Control.Value = DAC3ScrollBar.Value
        End If
    End Sub
    Private Sub DAC4ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC4ScrollBar.Scroll
        If m_CommInitialized Then
            ' Same EndScroll-only copy as DAC 1.
            If e.Type = ScrollEventType.EndScroll Then DAC4Control.Value = DAC4ScrollBar.Value
        End If
    End Sub
    Private Sub DAC5ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC5ScrollBar.Scroll
        If m_CommInitialized Then
            ' Same EndScroll-only copy as DAC 1.
            If e.Type = ScrollEventType.EndScroll Then DAC5Control.Value = DAC5ScrollBar.Value
        End If
    End Sub
    Private Sub DAC6ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC6ScrollBar.Scroll
        If m_CommInitialized Then
            ' Same EndScroll-only copy as DAC 1.
            If e.Type = ScrollEventType.EndScroll Then DAC6Control.Value = DAC6ScrollBar.Value
        End If
    End Sub
    Private Sub DAC7ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC7ScrollBar.Scroll
        If m_CommInitialized Then
            ' Same EndScroll-only copy as DAC 1.
            If e.Type = ScrollEventType.EndScroll Then DAC7Control.Value = DAC7ScrollBar.Value
        End If
    End Sub
    Private Sub DAC8ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC8ScrollBar.Scroll
        If m_CommInitialized Then
            ' Same EndScroll-only copy as DAC 1.
            If e.Type = ScrollEventType.EndScroll Then DAC8Control.Value = DAC8ScrollBar.Value
        End If
    End Sub
    Private Sub DAC9ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC9ScrollBar.Scroll
        If m_CommInitialized Then
            ' Same EndScroll-only copy as DAC 1.
            If e.Type = ScrollEventType.EndScroll Then DAC9Control.Value = DAC9ScrollBar.Value
        End If
    End Sub
    Private Sub DAC10ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC10ScrollBar.Scroll
        If m_CommInitialized Then
            ' Same EndScroll-only copy as DAC 1.
            If e.Type = ScrollEventType.EndScroll Then DAC10Control.Value = DAC10ScrollBar.Value
        End If
    End Sub
    Private Sub DAC11ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC11ScrollBar.Scroll
        If m_CommInitialized Then
            ' Same EndScroll-only copy as DAC 1.
            If e.Type = ScrollEventType.EndScroll Then DAC11Control.Value = DAC11ScrollBar.Value
        End If
    End Sub
    Private Sub DAC12ScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DAC12ScrollBar.Scroll
        If m_CommInitialized Then
            ' Same EndScroll-only copy as DAC 1.
            If e.Type = ScrollEventType.EndScroll Then DAC12Control.Value = DAC12ScrollBar.Value
        End If
    End Sub

    ' DAC Control - Set ScrollBar on Value Changed
    Private Sub DAC1Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC1Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            ' When m_DisableDACControls is True, a value change neither moves the scroll bar nor
            ' writes the output, so the control and the hardware can differ until the next change
            ' made while the flag is False.
            If Not m_DisableDACControls Then
                DAC1ScrollBar.Enabled = False
                ' The scroll bar is disabled around this assignment. A Windows Forms scroll bar
                ' throws if it is given a value outside its Minimum to Maximum range, so the
                ' control's range has to stay within the bar's.
                DAC1ScrollBar.Value = DAC1Control.Value
                ' DAC channels are 0-based: DAC1 writes channel 0, and each later DAC writes its
                ' number minus one, up to DAC12 on channel 11.
                ReturnVal = SetDACOutput(0, DAC1Control.Value)
                DAC1ScrollBar.Enabled = True
            End If
        End If
    End Sub
    Private Sub DAC2Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC2Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            If Not m_DisableDACControls Then
                DAC2ScrollBar.Enabled = False
                DAC2ScrollBar.Value = DAC2Control.Value
                ' Channel 1 for DAC2, with the same flag checks and scroll bar sync as DAC1.
                ReturnVal = SetDACOutput(1, DAC2Control.Value)
                DAC2ScrollBar.Enabled = True
            End If
        End If
    End Sub
    Private Sub DAC3Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC3Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            If Not m_DisableDACControls Then
                DAC3ScrollBar.Enabled = False
                DAC3ScrollBar.Value = DAC3Control.Value
                ' Channel 2 for DAC3.
                ReturnVal = SetDACOutput(2, DAC3Control.Value)
                DAC3ScrollBar.Enabled = True
            End If
        End If
    End Sub
    Private Sub DAC4Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC4Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            If Not m_DisableDACControls Then
                DAC4ScrollBar.Enabled = False
                DAC4ScrollBar.Value = DAC4Control.Value
                ' Channel 3 for DAC4.
                ReturnVal = SetDACOutput(3, DAC4Control.Value)
                DAC4ScrollBar.Enabled = True
            End If
        End If
    End Sub
    Private Sub DAC5Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC5Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            If Not m_DisableDACControls Then
                DAC5ScrollBar.Enabled = False
                DAC5ScrollBar.Value = DAC5Control.Value
                ' Channel 4 for DAC5.
                ReturnVal = SetDACOutput(4, DAC5Control.Value)
                DAC5ScrollBar.Enabled = True
            End If
        End If
    End Sub
    Private Sub DAC6Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC6Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            If Not m_DisableDACControls Then
                DAC6ScrollBar.Enabled = False
                DAC6ScrollBar.Value = DAC6Control.Value
                ' Channel 5 for DAC6.
                ReturnVal = SetDACOutput(5, DAC6Control.Value)
                DAC6ScrollBar.Enabled = True
            End If
        End If
    End Sub
    Private Sub DAC7Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC7Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            If Not m_DisableDACControls Then
                DAC7ScrollBar.Enabled = False
                DAC7ScrollBar.Value = DAC7Control.Value
                ' Channel 6 for DAC7.
                ReturnVal = SetDACOutput(6, DAC7Control.Value)
                DAC7ScrollBar.Enabled = True
            End If
        End If
    End Sub
    Private Sub DAC8Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC8Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            If Not m_DisableDACControls Then
                DAC8ScrollBar.Enabled = False
                DAC8ScrollBar.Value = DAC8Control.Value
                ' Channel 7 for DAC8.
                ReturnVal = SetDACOutput(7, DAC8Control.Value)
                DAC8ScrollBar.Enabled = True
            End If
        End If
    End Sub
    Private Sub DAC9Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC9Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            If Not m_DisableDACControls Then
                DAC9ScrollBar.Enabled = False
                DAC9ScrollBar.Value = DAC9Control.Value
                ' Channel 8 for DAC9.
                ReturnVal = SetDACOutput(8, DAC9Control.Value)
                DAC9ScrollBar.Enabled = True
            End If
        End If
    End Sub
    Private Sub DAC10Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC10Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            If Not m_DisableDACControls Then
                DAC10ScrollBar.Enabled = False
                DAC10ScrollBar.Value = DAC10Control.Value
                ' Channel 9 for DAC10.
                ReturnVal = SetDACOutput(9, DAC10Control.Value)
                DAC10ScrollBar.Enabled = True
            End If
        End If
    End Sub
    Private Sub DAC11Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC11Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            If Not m_DisableDACControls Then
                DAC11ScrollBar.Enabled = False
                DAC11ScrollBar.Value = DAC11Control.Value
                ' Channel 10 for DAC11.
                ReturnVal = SetDACOutput(10, DAC11Control.Value)
                DAC11ScrollBar.Enabled = True
            End If
        End If
    End Sub
    Private Sub DAC12Control_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAC12Control.ValueChanged
        Dim ReturnVal As Integer
        If m_CommInitialized Then
            If Not m_DisableDACControls Then
                DAC12ScrollBar.Enabled = False
                DAC12ScrollBar.Value = DAC12Control.Value
                ' Channel 11 for DAC12, the last channel handled here.
                ReturnVal = SetDACOutput(11, DAC12Control.Value)
                DAC12ScrollBar.Enabled = True
            End If
        End If
    End Sub


    ' Set Tri-State
    Private Sub DACTriStateSwitch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles DACTriStateSwitch.StateChanged
        Dim returnVal As Integer
        If m_CommInitialized Then
            ' Switch False sets the caption to "Off" and calls EnableDACs; switch True sets it to
            ' "On" and calls TriStateDACs. Before initialization neither the caption nor the
            ' hardware changes, so the caption can disagree with the switch position until the
            ' switch is flipped again.
            If DACTriStateSwitch.Value = False Then
                DACTriStateSwitch.Caption = "Off"
                returnVal = EnableDACs()
            Else
                DACTriStateSwitch.Caption = "On"
                returnVal = TriStateDACs()
            End If
        End If
    End Sub

End Class
