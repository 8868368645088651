''' <summary>
''' Drives the motor tab and reads back both the logged calls and the position labels. Single-axis
''' buttons send the axis index, 0 for X, 1 for Y and 2 for Z. The all-motors buttons send the three
''' values in one call instead. Moves pass a relative flag and a mode flag, and the labels follow
''' each target at once. Switching the motor group reads that group's positions back.
''' </summary>
Public Class MotorTests

    ''' <summary>
    ''' Position label texts in X, Y, Z order, read on the form's thread.
    ''' </summary>
    Private Shared Function Positions(ByVal box As RunningForm) As String()
        Return {box.Text("MotorXPositionLabel"), box.Text("MotorYPositionLabel"), box.Text("MotorZPositionLabel")}
    End Function

    <Fact>
    Public Sub SetAccelerationSendsOneAxisOrAllThree()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("MotorXAccelerationControl", 1500)
            box.SetValue("MotorYAccelerationControl", 1600)
            box.SetValue("MotorZAccelerationControl", 1700)
            box.Click("MotorYAccelerationButton")
            box.Click("AllMotorsAccelerationButton")

            ' The axis button sends only Y's value, with index 1. The all-axes button sends X, Y
            ' and Z together in that order.
            Assert.Equal({"SetMotorAcceleration(-1, 1, 1600)", "SetMotorAccelerationAllAxes(-1, 1500, 1600, 1700)"}, box.Log())
        End Using
    End Sub

    <Fact>
    Public Sub SetSpeedSendsOneAxisOrAllThree()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("MotorXSpeedControl", 300)
            box.SetValue("MotorYSpeedControl", 400)
            box.SetValue("MotorZSpeedControl", 500)
            box.Click("MotorZSpeedButton")
            box.Click("AllMotorsSpeedButton")

            ' Same pattern as acceleration: index 2 for Z alone, then all three values in X, Y, Z
            ' order.
            Assert.Equal({"SetMotorSpeed(-1, 2, 500)", "SetMotorSpeedAllAxes(-1, 300, 400, 500)"}, box.Log())
        End Using
    End Sub

    <Fact>
    Public Sub SetInitialPositionSendsItAndShowsIt()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("MotorXInitialPositionControl", 250)
            box.Click("MotorXInitialPositionButton")

            Assert.Equal({"SetMotorInitialPosition(-1, 0, 250)"}, box.Log())
            ' Setting the initial position also updates the label at once.
            Assert.Equal("250", box.Text("MotorXPositionLabel"))
        End Using
    End Sub

    <Fact>
    Public Sub MoveAbsoluteSendsTheTargetAndShowsIt()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("MotorZMoveAbsoluteControl", -700)
            box.Click("MotorZMoveAbsoluteButton")

            ' The fourth argument 0 marks an absolute move, and the fifth 0 selects the mode that
            ' returns after the move completes. Negative targets pass through unchanged.
            Assert.Equal({"MoveMotor(-1, 2, -700, 0, 0)"}, box.Log())
            Assert.Equal("-700", box.Text("MotorZPositionLabel"))
        End Using
    End Sub

    <Fact>
    Public Sub MoveRelativeAddsUpOnTheLabelsAndInTheBox()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("MotorYMoveAbsoluteControl", 100)
            box.Click("MotorYMoveAbsoluteButton")
            box.SetValue("MotorYMoveRelativeControl", 25)
            box.Click("MotorYMoveRelativeButton")
            box.Click("MotorYMoveRelativeButton")
            ' Labels add up relative moves: 100 + 25 + 25 = 150.
            Assert.Equal("150", box.Text("MotorYPositionLabel"))

            box.ClearLog()
            box.Click("MotorYReadPositionButton")
            ' Reading the position sends one query for axis 1, and the label still shows 150
            ' afterwards.
            Assert.Equal({"GetMotorPosition(-1, 1)"}, box.Log())
            Assert.Equal("150", box.Text("MotorYPositionLabel"))
        End Using
    End Sub

    <Fact>
    Public Sub AllAxesMovesSendOneCallAndMoveEveryLabel()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("MotorXMoveAbsoluteControl", 10)
            box.SetValue("MotorYMoveAbsoluteControl", 20)
            box.SetValue("MotorZMoveAbsoluteControl", 30)
            box.SetValue("MotorXMoveRelativeControl", 1)
            box.SetValue("MotorYMoveRelativeControl", 2)
            box.SetValue("MotorZMoveRelativeControl", 3)
            box.Click("AllMotorsMoveAbsoluteButton")
            box.Click("AllMotorsMoveRelativeButton")

            ' Absolute moves carry flag 0 and relative moves carry flag 1. Each label ends at its
            ' target plus its offset, for example 10 + 1 = 11.
            Assert.Equal({"MoveMotorAllAxes(-1, 10, 20, 30, 0, 0)", "MoveMotorAllAxes(-1, 1, 2, 3, 1, 0)"}, box.Log())
            Assert.Equal({"11", "22", "33"}, Positions(box))
        End Using
    End Sub

    <Fact>
    Public Sub MoveModeSwitchReturnsControlAtOnce()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.Flip("MotorMoveModeSwitch", True)
            ' With the switch on, moves carry mode 1. The absolute box was left at its starting
            ' value, which is logged as 0.
            Assert.Equal("Return control immediately after starting motor movement.", box.Text("MotorMoveModeLabel"))
            box.SetValue("MotorXMoveRelativeControl", 5)
            box.Click("MotorXMoveRelativeButton")
            box.Click("MotorXMoveAbsoluteButton")

            box.Flip("MotorMoveModeSwitch", False)
            Assert.Equal("Return control after completing motor movement.", box.Text("MotorMoveModeLabel"))
            box.Click("MotorXMoveRelativeButton")

            ' The mode flag is read at each click: 1 for the two moves made while the switch was
            ' on, and 0 once it is off again.
            Assert.Equal({"MoveMotor(-1, 0, 5, 1, 1)", "MoveMotor(-1, 0, 0, 0, 1)", "MoveMotor(-1, 0, 5, 1, 0)"}, box.Log())
        End Using
    End Sub

    <Fact>
    Public Sub ChangingTheMotorGroupReadsThatGroupsPositions()
        Using box As New RunningForm()
            box.InitializeCommunication()
            box.SetValue("MotorXInitialPositionControl", 1)
            box.SetValue("MotorYInitialPositionControl", 2)
            box.SetValue("MotorZInitialPositionControl", 3)
            box.Click("AllMotorsPositionButton")
            ' Index 3 picks another motor group. Positions set there must not overwrite those of
            ' group 0.
            box.Use(Of ComboBox)("MotorGroupControl", Sub(group) group.SelectedIndex = 3)
            box.SetValue("MotorXInitialPositionControl", 31)
            box.SetValue("MotorYInitialPositionControl", 32)
            box.SetValue("MotorZInitialPositionControl", 33)
            box.Click("AllMotorsPositionButton")

            box.ClearLog()
            box.Use(Of ComboBox)("MotorGroupControl", Sub(group) group.SelectedIndex = 0)
            ' Switching groups sends a single all-axes position read, and the labels then show
            ' that group's values.
            Assert.Equal({"GetMotorPositionAllAxes(-1)"}, box.Log())
            Assert.Equal({"1", "2", "3"}, Positions(box))

            box.Use(Of ComboBox)("MotorGroupControl", Sub(group) group.SelectedIndex = 3)
            Assert.Equal({"31", "32", "33"}, Positions(box))
        End Using
    End Sub

End Class
