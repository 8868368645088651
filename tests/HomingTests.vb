''' <summary>
''' Checks the homing buttons. Each home command is followed by a backoff command, then a relative
''' move by the backoff distance only when that distance is nonzero, and finally a reset of the
''' position to zero. The home speed goes to the box as a single byte.
''' </summary>
Public Class HomingTests

    <Fact>
    Public Sub HomeRunsTheBackoffMovesThenZeroes()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("MotorXMoveAbsoluteControl", 900)
            box.Click("MotorXMoveAbsoluteButton")
            box.SetValue("MotorXHomeBackoffControl", 1500)
            box.ClearLog()
            box.Click("MotorXHomeButton")

            ' The backoff move carries the same flag, 1, that Move Relative sends. The earlier
            ' absolute move to 900 no longer shows, because the label is reset to 0.
            Assert.Equal({"HomeMotor(-1, 0)", "HomeMotorBackoff(-1)", "MoveMotor(-1, 0, 1500, 1, 0)", "SetMotorInitialPosition(-1, 0, 0)"}, box.Log())
            Assert.Equal("0", box.Text("MotorXPositionLabel"))
        End Using
    End Sub

    <Fact>
    Public Sub ZeroBackoffSkipsTheExtraMove()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("MotorZHomeBackoffControl", 0)
            box.Click("MotorZHomeButton")
            Assert.Equal({"HomeMotor(-1, 2)", "HomeMotorBackoff(-1)", "SetMotorInitialPosition(-1, 2, 0)"}, box.Log())

            box.ClearLog()
            box.SetValue("MotorXHomeBackoffControl", 10)
            box.SetValue("MotorYHomeBackoffControl", 0)
            box.Click("AllMotorsHomeButton")
            ' After homing all axes, only X gets a backoff move, because Y and Z are set to 0.
            ' Every axis is then zeroed in X, Y, Z order.
            Assert.Equal({"HomeMotorAllAxes(-1)", "HomeMotorBackoff(-1)", "MoveMotor(-1, 0, 10, 1, 0)",
                          "SetMotorInitialPosition(-1, 0, 0)", "SetMotorInitialPosition(-1, 1, 0)", "SetMotorInitialPosition(-1, 2, 0)"}, box.Log())
        End Using
    End Sub

    <Fact>
    Public Sub SetHomeSpeedSendsTheScaledByte()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("MotorHomeSpeedControl", 1000)
            box.Click("MotorHomeSpeedButton")
            box.Use(Of NumericUpDown)("MotorHomeSpeedControl", Sub(speed) speed.Value = speed.Maximum)
            box.Click("MotorHomeSpeedButton")

            ' 1000 becomes 26, while the control's maximum gives 255, the largest value a byte
            ' holds.
            Assert.Equal({"HomeMotorSpeed(-1, 26)", "HomeMotorSpeed(-1, 255)"}, box.Log())
        End Using
    End Sub

End Class
