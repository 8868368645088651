Partial Public Class Form1
    Inherits Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls. Assigning a new control to a field
    ''' moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Controls on a TabPage that is not selected still exist and keep their values, so code can
    ''' read or set them whatever tab is showing.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents MotorPanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Decimal value goes to InitMotorBox's first Integer parameter. InitMotorBox takes
    ''' serialPort, baudRate, dataBits, stopbits, parity in that order, while these fields list
    ''' StopBitsControl before DataBitsControl. Pass arguments by the parameter order, not the field
    ''' order. All five are Integer, so swapping data bits and stop bits still compiles and the
    ''' values arrive in the wrong places.
    ''' </summary>
    Friend WithEvents SerialPortControl As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' NumericUpDown defaults to Minimum 0 and Maximum 100. A rate such as 9600 only works if
    ''' Maximum is raised in the designer. Otherwise setting Value throws
    ''' ArgumentOutOfRangeException and the user's arrows stop at 100.
    ''' </summary>
    Friend WithEvents BaudRateControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents StopBitsControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents DataBitsControl As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' InitMotorBox takes parity as a plain Integer, so the control's number is sent as it is.
    ''' Nothing maps it to the System.IO.Ports.Parity enumeration.
    ''' </summary>
    Friend WithEvents ParityControl As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' NumericUpDown.Value is Decimal. Converting it to the Integer or Short parameters below
    ''' rounds half to even (2.5 gives 2, 3.5 gives 4) and throws OverflowException outside the
    ''' target type's range.
    ''' </summary>
    Friend WithEvents MotorXAccelerationControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorYAccelerationControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorZAccelerationControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitializeCommunicationButton As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MotorZAccelerationButton As System.Windows.Forms.Button
    Friend WithEvents MotorYAccelerationButton As System.Windows.Forms.Button
    Friend WithEvents MotorXAccelerationButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Speeds reach SetMotorSpeed or SetMotorSpeedAllAxes as Integer, so a Decimal from this
    ''' control must fit within -2,147,483,648 to 2,147,483,647.
    ''' </summary>
    Friend WithEvents MotorZSpeedControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorZSpeedButton As System.Windows.Forms.Button
    Friend WithEvents MotorYSpeedControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorYSpeedButton As System.Windows.Forms.Button
    Friend WithEvents MotorXSpeedControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorXSpeedButton As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Among the declares, only SetMotorInitialPositionAllAxes sets an initial position, and it
    ''' takes x, y and z together. Setting one axis through it still means sending values for the
    ''' other two.
    ''' </summary>
    Friend WithEvents MotorXInitialPositionControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorXInitialPositionButton As System.Windows.Forms.Button
    Friend WithEvents MotorYInitialPositionControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorYInitialPositionButton As System.Windows.Forms.Button
    Friend WithEvents MotorZInitialPositionControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorZInitialPositionButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Per-axis acceleration goes through SetMotorAcceleration with a motor number. The all-axes
    ''' form takes x, y and z values by position after motorGroup, so the three controls must be
    ''' passed in that order.
    ''' </summary>
    Friend WithEvents AllMotorsAccelerationButton As System.Windows.Forms.Button
    Friend WithEvents AllMotorsSpeedButton As System.Windows.Forms.Button
    Friend WithEvents AllMotorsPositionButton As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' MoveMotorAllAxes is the only move declared here. Every move button, single-axis or all-axes,
    ''' absolute or relative, must supply three step counts plus mode and waitState in one call.
    ''' </summary>
    Friend WithEvents MotorXMoveAbsoluteControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorXMoveAbsoluteButton As System.Windows.Forms.Button
    Friend WithEvents MotorYMoveAbsoluteControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorYMoveAbsoluteButton As System.Windows.Forms.Button
    Friend WithEvents MotorZMoveAbsoluteControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorZMoveAbsoluteButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Relative steps are signed Integer, but NumericUpDown's default Minimum is 0. Moving backward
    ''' needs Minimum set below zero, or the control cannot produce a negative count.
    ''' </summary>
    Friend WithEvents MotorZMoveRelativeControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorZMoveRelativeButton As System.Windows.Forms.Button
    Friend WithEvents MotorYMoveRelativeControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorYMoveRelativeButton As System.Windows.Forms.Button
    Friend WithEvents MotorXMoveRelativeControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorXMoveRelativeButton As System.Windows.Forms.Button
    Friend WithEvents AllMotorsMoveAbsoluteButton As System.Windows.Forms.Button
    Friend WithEvents AllMotorsMoveRelativeButton As System.Windows.Forms.Button
    ''' <summary>
    ''' This Measurement Studio Switch exposes a Boolean Value, unlike the NumericUpDown controls
    ''' used for numbers.
    ''' </summary>
    Friend WithEvents MotorMoveModeSwitch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents MotorMoveModeLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label's Text holds the position only as a string. The Integer m_ fields are where a number
    ''' can be read back without parsing.
    ''' </summary>
    Friend WithEvents MotorXPositionLabel As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents MotorYPositionLabel As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents MotorZPositionLabel As System.Windows.Forms.Label
    Friend WithEvents MotorXReadPositionButton As System.Windows.Forms.Button
    Friend WithEvents MotorYReadPositionButton As System.Windows.Forms.Button
    Friend WithEvents MotorZReadPositionButton As System.Windows.Forms.Button
    Friend WithEvents AllMotorsReadPositionButton As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ShutterDACPanel As System.Windows.Forms.Panel
    Friend WithEvents ShuttersGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Its Boolean Value can go straight to SetShutterPulseGenerationCircuitry and has the same
    ''' type as m_ShutterHVPulseCircuit, so neither needs conversion.
    ''' </summary>
    Friend WithEvents ShutterHighVoltageSwitch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value passes to SetShutterState's Boolean without conversion. Only the shutter number needs
    ''' a Short, written for example as 1S or CShort(1).
    ''' </summary>
    Friend WithEvents Shutter1Switch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Shutter2Switch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Shutter3Switch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Shutter1PulseDurationButton As System.Windows.Forms.Button
    Friend WithEvents Shutter2PulseDurationButton As System.Windows.Forms.Button
    Friend WithEvents Shutter3PulseDurationButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Durations go to SetShutterPulseDuration as a Short. A control value of 40000 throws
    ''' OverflowException on conversion, so Maximum must stay at or below 32767.
    ''' </summary>
    Friend WithEvents Shutter1PulseDurationControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents Shutter2PulseDurationControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents Shutter3PulseDurationControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents DACsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' An HScrollBar lets the user reach only Maximum - LargeChange + 1. With Maximum 4095 and
    ''' LargeChange 10 the thumb stops at 4086, though code can still set Value to 4095.
    ''' </summary>
    Friend WithEvents DAC1ScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' It pairs with DAC1ScrollBar. ScrollBar.Value is Integer and NumericUpDown.Value is Decimal,
    ''' so copying between them needs a conversion in each direction. Each setter raises
    ''' ValueChanged only when the value actually changes. Mirroring the pair from both ValueChanged
    ''' handlers therefore settles after one round instead of looping.
    ''' </summary>
    Friend WithEvents DAC1Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both Value setters throw ArgumentOutOfRangeException outside the control's Minimum and
    ''' Maximum. Copying between a pair needs matching ranges. For example, with the scroll bar at
    ''' Maximum 4095 and the NumericUpDown left at its default 100, copying 200 across throws.
    ''' </summary>
    Friend WithEvents DAC2Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents DAC2ScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents DAC3Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents DAC3ScrollBar As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' The order of field declarations has no effect at run time. DAC6 appearing before DAC5
    ''' changes neither layout nor behavior.
    ''' </summary>
    Friend WithEvents DAC6Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents DAC6ScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents DAC5Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents DAC5ScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents DAC4Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents DAC4ScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents DAC12Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents DAC12ScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents DAC11Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents DAC11ScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents DAC10Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents DAC10ScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents DAC9Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents DAC9ScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents DAC8Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents DAC8ScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents DAC7Control As System.Windows.Forms.NumericUpDown
    Friend WithEvents DAC7ScrollBar As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' Assigning a control's current value again raises no ValueChanged. Code that sends a DAC
    ''' value only from ValueChanged will not resend 0 when the control already reads 0.
    ''' </summary>
    Friend WithEvents DAC1ZeroButton As System.Windows.Forms.Button
    Friend WithEvents DAC2ZeroButton As System.Windows.Forms.Button
    Friend WithEvents DAC4ZeroButton As System.Windows.Forms.Button
    Friend WithEvents DAC3ZeroButton As System.Windows.Forms.Button
    Friend WithEvents DAC8ZeroButton As System.Windows.Forms.Button
    Friend WithEvents DAC7ZeroButton As System.Windows.Forms.Button
    Friend WithEvents DAC6ZeroButton As System.Windows.Forms.Button
    Friend WithEvents DAC5ZeroButton As System.Windows.Forms.Button
    Friend WithEvents DAC12ZeroButton As System.Windows.Forms.Button
    Friend WithEvents DAC11ZeroButton As System.Windows.Forms.Button
    Friend WithEvents DAC10ZeroButton As System.Windows.Forms.Button
    Friend WithEvents DAC9ZeroButton As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its single Boolean state can choose between the two parameterless calls, TriStateDACs and
    ''' EnableDACs. Neither call carries the state as an argument.
    ''' </summary>
    Friend WithEvents DACTriStateSwitch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents DigitalIOSwitchPanel As System.Windows.Forms.Panel
    Friend WithEvents DigitalInputsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    ''' <summary>
    ''' Led exposes a Boolean Value. Like every control property it must be set on the UI thread. A
    ''' value obtained on another thread has to reach it through Invoke or BeginInvoke.
    ''' </summary>
    Friend WithEvents DigitalInputLed0 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents DigitalInputLed1 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents DigitalInputLed2 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents DigitalInputLed3 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents DigitalInputLed4 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents DigitalInputLed5 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents DigitalInputLed6 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents DigitalInputLed7 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents KnobBoxSwitch0 As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declare calls run synchronously on the calling thread. Work started from a click handler
    ''' keeps the form from repainting or responding until the DLL returns.
    ''' </summary>
    Friend WithEvents ReadKnobBoxSwitchesButton As System.Windows.Forms.Button
    Friend WithEvents ReadDigitalInputsButton As System.Windows.Forms.Button
    Friend WithEvents KnobBoxSwitch7 As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents KnobBoxSwitch6 As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents KnobBoxSwitch5 As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents KnobBoxSwitch4 As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents KnobBoxSwitch3 As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents KnobBoxSwitch2 As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents KnobBoxSwitch1 As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents DigitalOutputLed7 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents DigitalOutputLed6 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents DigitalOutputLed5 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents DigitalOutputLed4 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents DigitalOutputLed3 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents DigitalOutputLed2 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents DigitalOutputLed1 As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents DigitalOutputLed0 As NationalInstruments.UI.WindowsForms.Led
#End Region
    ''' <summary>
    ''' Integer matches the return type of GetMotorPosition and the ByRef Integer outputs of
    ''' GetMotorPositionAllAxes.
    ''' </summary>
    Private m_XMotorPosition As Integer
    ''' <summary>
    ''' Integer fields start at 0 until a read stores a position. A value of 0 cannot be told apart
    ''' from a position that was never read.
    ''' </summary>
    Private m_YMotorPosition As Integer
    Private m_ZMotorPosition As Integer
    ''' <summary>
    ''' A Boolean field defaults to False until assigned, and its type matches
    ''' SetShutterPulseGenerationCircuitry's circuitState parameter.
    ''' </summary>
    Private m_ShutterHVPulseCircuit As Boolean
    'Import all the necessary commands from SerialMotorBoxDll.dll
    Private Declare Auto Function InitMotorBox Lib "SerialMotorBoxDll.dll" (ByVal serialPort As Integer, ByVal baudRate As Integer, ByVal dataBits As Integer, ByVal stopbits As Integer, ByVal parity As Integer) As Integer
    ''' <summary>
    ''' Every declare here returns an Integer. Visual Basic lets a Function be called as a
    ''' statement, which discards that value, so the caller has to store it to act on it.
    ''' </summary>
    Private Declare Auto Function Reset Lib "SerialMotorBoxDll.dll" () As Integer
    ''' <summary>
    ''' motorGroup and motor are Short while acceleration is Integer. Under Option Strict On, each
    ''' Decimal or Integer argument for the Short parameters needs an explicit CShort.
    ''' </summary>
    Private Declare Auto Function SetMotorAcceleration Lib "SerialMotorBoxDll.dll" (ByVal motorGroup As Short, ByVal motor As Short, ByVal acceleration As Integer) As Integer
    Private Declare Auto Function SetMotorSpeed Lib "SerialMotorBoxDll.dll" (ByVal motorGroup As Short, ByVal motor As Short, ByVal speed As Integer) As Integer
    ''' <summary>
    ''' Arguments are positional after motorGroup: x, then y, then z. Named-argument calls must
    ''' spell the middle one yAcceleratoin, exactly as declared.
    ''' </summary>
    Private Declare Auto Function SetMotorAccelerationAllAxes Lib "SerialMotorBoxDll.dll" (ByVal motorGroup As Short, ByVal xAcceleration As Integer, ByVal yAcceleratoin As Integer, ByVal zAcceleration As Integer) As Integer
    ''' <summary>
    ''' Like the acceleration form, this takes one motorGroup and the three speeds as x, y, z.
    ''' Passing them out of order compiles silently, because all three are Integer.
    ''' </summary>
    Private Declare Auto Function SetMotorSpeedAllAxes Lib "SerialMotorBoxDll.dll" (ByVal motorGroup As Short, ByVal xSpeed As Integer, ByVal ySpeed As Integer, ByVal zSpeed As Integer) As Integer
    ''' <summary>
    ''' Positions are signed Integer, so negative starting values pass through as they are. Only the
    ''' NumericUpDown range limits them on the way in.
    ''' </summary>
    Private Declare Auto Function SetMotorInitialPositionAllAxes Lib "SerialMotorBoxDll.dll" (ByVal motorGroup As Short, ByVal xPosition As Integer, ByVal yPosition As Integer, ByVal zPosition As Integer) As Integer
    ''' <summary>
    ''' mode and waitState are Short. In Visual Basic, CShort(True) is -1 and CShort(False) is 0, so
    ''' a Boolean switch converted that way arrives as -1 or 0. If(MotorMoveModeSwitch.Value, 1S,
    ''' 0S) sends 1 or 0 instead.
    ''' </summary>
    Private Declare Auto Function MoveMotorAllAxes Lib "SerialMotorBoxDll.dll" (ByVal motorGroup As Short, ByVal xSteps As Integer, ByVal ySteps As Integer, ByVal zSteps As Integer, ByVal mode As Short, ByVal waitState As Short) As Integer
    ''' <summary>
    ''' Returns the position directly, while GetMotorPositionAllAxes returns positions through its
    ''' ByRef arguments.
    ''' </summary>
    Private Declare Auto Function GetMotorPosition Lib "SerialMotorBoxDll.dll" (ByVal motorGroup As Short, ByVal motor As Short) As Integer
    ''' <summary>
    ''' The DLL writes into the three ByRef arguments. Pass variables or fields here, because a
    ''' literal or expression would discard the result.
    ''' </summary>
    Private Declare Auto Function GetMotorPositionAllAxes Lib "SerialMotorBoxDll.dll" (ByVal motorGroup As Short, ByRef xPosition As Integer, ByRef yPosition As Integer, ByRef zPosition As Integer) As Integer
    ''' <summary>
    ''' Boolean parameters are marshaled by default as a 4-byte Win32 BOOL, so the DLL must read
    ''' them at that width.
    ''' </summary>
    Private Declare Auto Function SetShutterPulseGenerationCircuitry Lib "SerialMotorBoxDll.dll" (ByVal circuitState As Boolean) As Integer
    ''' <summary>
    ''' shutterNumber is Short and shutterState is Boolean. A switch's Value fills the second
    ''' parameter directly, and only the number needs a Short literal or conversion.
    ''' </summary>
    Private Declare Auto Function SetShutterState Lib "SerialMotorBoxDll.dll" (ByVal shutterNumber As Short, ByVal shutterState As Boolean) As Integer
    ''' <summary>
    ''' Both parameters are Short. The shutter number and the duration each need conversion from
    ''' Integer or Decimal, and any value outside -32768 to 32767 throws OverflowException before
    ''' the DLL is reached.
    ''' </summary>
    Private Declare Auto Function SetShutterPulseDuration Lib "SerialMotorBoxDll.dll" (ByVal shutterNumber As Short, ByVal pulseDuration As Short) As Integer
    ''' <summary>
    ''' It takes no arguments, so a single call carries no DAC number or value. Output levels are
    ''' set separately through SetDACOutput.
    ''' </summary>
    Private Declare Auto Function EnableDACs Lib "SerialMotorBoxDll.dll" () As Integer
    ''' <summary>
    ''' TriStateDACs and EnableDACs take no DAC number, so they cannot target a single output.
    ''' SetDACOutput addresses one DAC per call.
    ''' </summary>
    Private Declare Auto Function TriStateDACs Lib "SerialMotorBoxDll.dll" () As Integer
    ''' <summary>
    ''' dacValue is a signed Short, -32768 to 32767. Values from the scroll bars or numeric controls
    ''' must fit that range before conversion.
    ''' </summary>
    Private Declare Auto Function SetDACOutput Lib "SerialMotorBoxDll.dll" (ByVal dacNumber As Short, ByVal dacValue As Short) As Integer
    ''' <summary>
    ''' It has the same shape as SetMotorSpeed: motorGroup and motor as Short, then an Integer
    ''' speed. Calling one where the other was meant compiles without complaint, and only the entry
    ''' point differs.
    ''' </summary>
    Private Declare Auto Function SetMotorHomeSpeed Lib "SerialMotorBoxDll.dll" (ByVal motorGroup As Short, ByVal motor As Short, ByVal speed As Integer) As Integer

End Class
