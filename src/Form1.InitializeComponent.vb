Imports System.IO.Ports


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    'Required method for Designer support - do not modify
    'the contents of this method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.InitializeCommunicationButton = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ParityControl = New System.Windows.Forms.NumericUpDown
        Me.StopBitsControl = New System.Windows.Forms.NumericUpDown
        Me.DataBitsControl = New System.Windows.Forms.NumericUpDown
        Me.BaudRateControl = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SerialPortControl = New System.Windows.Forms.NumericUpDown
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.MotorPanel = New System.Windows.Forms.Panel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.MotorHomeSpeedButton = New System.Windows.Forms.Button
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.AllMotorsHomeButton = New System.Windows.Forms.Button
        Me.MotorZHomeButton = New System.Windows.Forms.Button
        Me.MotorYHomeButton = New System.Windows.Forms.Button
        Me.MotorXHomeButton = New System.Windows.Forms.Button
        Me.MotorYHomeBackoffControl = New System.Windows.Forms.NumericUpDown
        Me.Label95 = New System.Windows.Forms.Label
        Me.MotorZHomeBackoffControl = New System.Windows.Forms.NumericUpDown
        Me.MotorXHomeBackoffControl = New System.Windows.Forms.NumericUpDown
        Me.MotorHomeSpeedControl = New System.Windows.Forms.NumericUpDown
        Me.MotorGroupControl = New System.Windows.Forms.ComboBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.AllMotorsReadPositionButton = New System.Windows.Forms.Button
        Me.MotorZReadPositionButton = New System.Windows.Forms.Button
        Me.MotorYReadPositionButton = New System.Windows.Forms.Button
        Me.MotorXReadPositionButton = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.MotorZPositionLabel = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.MotorYPositionLabel = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.MotorXPositionLabel = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.MotorYMoveRelativeControl = New System.Windows.Forms.NumericUpDown
        Me.MotorYMoveRelativeButton = New System.Windows.Forms.Button
        Me.MotorYMoveAbsoluteControl = New System.Windows.Forms.NumericUpDown
        Me.MotorYMoveAbsoluteButton = New System.Windows.Forms.Button
        Me.MotorXMoveRelativeControl = New System.Windows.Forms.NumericUpDown
        Me.MotorXMoveRelativeButton = New System.Windows.Forms.Button
        Me.MotorZMoveRelativeControl = New System.Windows.Forms.NumericUpDown
        Me.MotorZMoveRelativeButton = New System.Windows.Forms.Button
        Me.MotorXMoveAbsoluteButton = New System.Windows.Forms.Button
        Me.MotorXMoveAbsoluteControl = New System.Windows.Forms.NumericUpDown
        Me.MotorZMoveAbsoluteControl = New System.Windows.Forms.NumericUpDown
        Me.MotorZMoveAbsoluteButton = New System.Windows.Forms.Button
        Me.AllMotorsMoveAbsoluteButton = New System.Windows.Forms.Button
        Me.AllMotorsMoveRelativeButton = New System.Windows.Forms.Button
        Me.MotorMoveModeSwitch = New NationalInstruments.UI.WindowsForms.Switch
        Me.MotorMoveModeLabel = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MotorXInitialPositionButton = New System.Windows.Forms.Button
        Me.MotorXInitialPositionControl = New System.Windows.Forms.NumericUpDown
        Me.MotorYInitialPositionButton = New System.Windows.Forms.Button
        Me.MotorYInitialPositionControl = New System.Windows.Forms.NumericUpDown
        Me.MotorXAccelerationButton = New System.Windows.Forms.Button
        Me.MotorXAccelerationControl = New System.Windows.Forms.NumericUpDown
        Me.MotorYAccelerationButton = New System.Windows.Forms.Button
        Me.MotorYAccelerationControl = New System.Windows.Forms.NumericUpDown
        Me.MotorXSpeedButton = New System.Windows.Forms.Button
        Me.MotorXSpeedControl = New System.Windows.Forms.NumericUpDown
        Me.MotorYSpeedButton = New System.Windows.Forms.Button
        Me.MotorYSpeedControl = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.MotorZInitialPositionButton = New System.Windows.Forms.Button
        Me.MotorZInitialPositionControl = New System.Windows.Forms.NumericUpDown
        Me.AllMotorsAccelerationButton = New System.Windows.Forms.Button
        Me.AllMotorsSpeedButton = New System.Windows.Forms.Button
        Me.AllMotorsPositionButton = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.MotorZAccelerationButton = New System.Windows.Forms.Button
        Me.MotorZAccelerationControl = New System.Windows.Forms.NumericUpDown
        Me.MotorZSpeedButton = New System.Windows.Forms.Button
        Me.MotorZSpeedControl = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.ShutterDACPanel = New System.Windows.Forms.Panel
        Me.DACsGroupBox = New System.Windows.Forms.GroupBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.DACTriStateSwitch = New NationalInstruments.UI.WindowsForms.Switch
        Me.DAC12ZeroButton = New System.Windows.Forms.Button
        Me.DAC11ZeroButton = New System.Windows.Forms.Button
        Me.DAC10ZeroButton = New System.Windows.Forms.Button
        Me.DAC9ZeroButton = New System.Windows.Forms.Button
        Me.DAC8ZeroButton = New System.Windows.Forms.Button
        Me.DAC7ZeroButton = New System.Windows.Forms.Button
        Me.DAC6ZeroButton = New System.Windows.Forms.Button
        Me.DAC5ZeroButton = New System.Windows.Forms.Button
        Me.DAC4ZeroButton = New System.Windows.Forms.Button
        Me.DAC3ZeroButton = New System.Windows.Forms.Button
        Me.DAC2ZeroButton = New System.Windows.Forms.Button
        Me.DAC1ZeroButton = New System.Windows.Forms.Button
        Me.DAC12Control = New System.Windows.Forms.NumericUpDown
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.DAC12ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label50 = New System.Windows.Forms.Label
        Me.DAC11Control = New System.Windows.Forms.NumericUpDown
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.DAC11ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label53 = New System.Windows.Forms.Label
        Me.DAC10Control = New System.Windows.Forms.NumericUpDown
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.DAC10ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label56 = New System.Windows.Forms.Label
        Me.DAC9Control = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.DAC9ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label59 = New System.Windows.Forms.Label
        Me.DAC8Control = New System.Windows.Forms.NumericUpDown
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.DAC8ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label62 = New System.Windows.Forms.Label
        Me.DAC7Control = New System.Windows.Forms.NumericUpDown
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.DAC7ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label65 = New System.Windows.Forms.Label
        Me.DAC6Control = New System.Windows.Forms.NumericUpDown
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.DAC6ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label41 = New System.Windows.Forms.Label
        Me.DAC5Control = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.DAC5ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label44 = New System.Windows.Forms.Label
        Me.DAC4Control = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.DAC4ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label47 = New System.Windows.Forms.Label
        Me.DAC3Control = New System.Windows.Forms.NumericUpDown
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.DAC3ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label38 = New System.Windows.Forms.Label
        Me.DAC2Control = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.DAC2ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label35 = New System.Windows.Forms.Label
        Me.DAC1Control = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.DAC1ScrollBar = New System.Windows.Forms.HScrollBar
        Me.Label30 = New System.Windows.Forms.Label
        Me.ShuttersGroupBox = New System.Windows.Forms.GroupBox
        Me.Shutter3PulseDurationButton = New System.Windows.Forms.Button
        Me.Shutter2PulseDurationButton = New System.Windows.Forms.Button
        Me.Shutter1PulseDurationButton = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Shutter3PulseDurationControl = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Shutter2PulseDurationControl = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Shutter1PulseDurationControl = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.Shutter3Switch = New NationalInstruments.UI.WindowsForms.Switch
        Me.Label22 = New System.Windows.Forms.Label
        Me.Shutter2Switch = New NationalInstruments.UI.WindowsForms.Switch
        Me.Label21 = New System.Windows.Forms.Label
        Me.Shutter1Switch = New NationalInstruments.UI.WindowsForms.Switch
        Me.Label20 = New System.Windows.Forms.Label
        Me.ShutterHighVoltageSwitch = New NationalInstruments.UI.WindowsForms.Switch
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.DigitalIOSwitchPanel = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DigitalOutput7Control = New System.Windows.Forms.CheckBox
        Me.DigitalOutput6Control = New System.Windows.Forms.CheckBox
        Me.DigitalOutput5Control = New System.Windows.Forms.CheckBox
        Me.DigitalOutput4Control = New System.Windows.Forms.CheckBox
        Me.DigitalOutput3Control = New System.Windows.Forms.CheckBox
        Me.DigitalOutput2Control = New System.Windows.Forms.CheckBox
        Me.DigitalOutput1Control = New System.Windows.Forms.CheckBox
        Me.DigitalOutput0Control = New System.Windows.Forms.CheckBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.DigitalOutputLed7 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label85 = New System.Windows.Forms.Label
        Me.DigitalOutputLed6 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label86 = New System.Windows.Forms.Label
        Me.DigitalOutputLed5 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label87 = New System.Windows.Forms.Label
        Me.DigitalOutputLed4 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label88 = New System.Windows.Forms.Label
        Me.DigitalOutputLed3 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label89 = New System.Windows.Forms.Label
        Me.DigitalOutputLed2 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label90 = New System.Windows.Forms.Label
        Me.DigitalOutputLed1 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label91 = New System.Windows.Forms.Label
        Me.DigitalOutputLed0 = New NationalInstruments.UI.WindowsForms.Led
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.KnobBoxSwitch7 = New NationalInstruments.UI.WindowsForms.Switch
        Me.Label83 = New System.Windows.Forms.Label
        Me.KnobBoxSwitch6 = New NationalInstruments.UI.WindowsForms.Switch
        Me.Label82 = New System.Windows.Forms.Label
        Me.KnobBoxSwitch5 = New NationalInstruments.UI.WindowsForms.Switch
        Me.Label81 = New System.Windows.Forms.Label
        Me.KnobBoxSwitch4 = New NationalInstruments.UI.WindowsForms.Switch
        Me.Label80 = New System.Windows.Forms.Label
        Me.KnobBoxSwitch3 = New NationalInstruments.UI.WindowsForms.Switch
        Me.Label79 = New System.Windows.Forms.Label
        Me.KnobBoxSwitch2 = New NationalInstruments.UI.WindowsForms.Switch
        Me.Label78 = New System.Windows.Forms.Label
        Me.KnobBoxSwitch1 = New NationalInstruments.UI.WindowsForms.Switch
        Me.Label77 = New System.Windows.Forms.Label
        Me.KnobBoxSwitch0 = New NationalInstruments.UI.WindowsForms.Switch
        Me.Label76 = New System.Windows.Forms.Label
        Me.ReadKnobBoxSwitchesButton = New System.Windows.Forms.Button
        Me.DigitalInputsGroupBox = New System.Windows.Forms.GroupBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.DigitalInputLed7 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label74 = New System.Windows.Forms.Label
        Me.DigitalInputLed6 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label73 = New System.Windows.Forms.Label
        Me.DigitalInputLed5 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label72 = New System.Windows.Forms.Label
        Me.DigitalInputLed4 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label71 = New System.Windows.Forms.Label
        Me.DigitalInputLed3 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label70 = New System.Windows.Forms.Label
        Me.DigitalInputLed2 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label69 = New System.Windows.Forms.Label
        Me.DigitalInputLed1 = New NationalInstruments.UI.WindowsForms.Led
        Me.Label68 = New System.Windows.Forms.Label
        Me.DigitalInputLed0 = New NationalInstruments.UI.WindowsForms.Led
        Me.ReadDigitalInputsButton = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ParityControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopBitsControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBitsControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaudRateControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialPortControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.MotorPanel.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.MotorYHomeBackoffControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorZHomeBackoffControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorXHomeBackoffControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorHomeSpeedControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.MotorYMoveRelativeControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorYMoveAbsoluteControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorXMoveRelativeControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorZMoveRelativeControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorXMoveAbsoluteControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorZMoveAbsoluteControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorMoveModeSwitch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MotorXInitialPositionControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorYInitialPositionControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorXAccelerationControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorYAccelerationControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorXSpeedControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorYSpeedControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorZInitialPositionControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorZAccelerationControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorZSpeedControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.ShutterDACPanel.SuspendLayout()
        Me.DACsGroupBox.SuspendLayout()
        CType(Me.DACTriStateSwitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC12Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC11Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC10Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC9Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC8Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC7Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC6Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC5Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC4Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC3Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC2Control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAC1Control, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ShuttersGroupBox.SuspendLayout()
        CType(Me.Shutter3PulseDurationControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shutter2PulseDurationControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shutter1PulseDurationControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shutter3Switch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shutter2Switch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shutter1Switch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShutterHighVoltageSwitch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.DigitalIOSwitchPanel.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DigitalOutputLed7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalOutputLed6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalOutputLed5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalOutputLed4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalOutputLed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalOutputLed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalOutputLed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalOutputLed0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.KnobBoxSwitch7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KnobBoxSwitch6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KnobBoxSwitch5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KnobBoxSwitch4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KnobBoxSwitch3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KnobBoxSwitch2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KnobBoxSwitch1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KnobBoxSwitch0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DigitalInputsGroupBox.SuspendLayout()
        CType(Me.DigitalInputLed7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalInputLed6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalInputLed5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalInputLed4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalInputLed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalInputLed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalInputLed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalInputLed0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(16, 32)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1016, 660)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.InitializeCommunicationButton)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.ParityControl)
        Me.TabPage1.Controls.Add(Me.StopBitsControl)
        Me.TabPage1.Controls.Add(Me.DataBitsControl)
        Me.TabPage1.Controls.Add(Me.BaudRateControl)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.SerialPortControl)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1008, 634)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Communications"
        '
        'InitializeCommunicationButton
        '
        Me.InitializeCommunicationButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeCommunicationButton.Location = New System.Drawing.Point(24, 168)
        Me.InitializeCommunicationButton.Name = "InitializeCommunicationButton"
        Me.InitializeCommunicationButton.Size = New System.Drawing.Size(144, 52)
        Me.InitializeCommunicationButton.TabIndex = 12
        Me.InitializeCommunicationButton.Text = "Initialize Communication"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(172, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(264, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "(1=1, 2=2, 3=1.5)"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(172, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(264, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "(0=none, 1=odd, 2=even, 3=mark, 4=space):"
        '
        'ParityControl
        '
        Me.ParityControl.Location = New System.Drawing.Point(100, 116)
        Me.ParityControl.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.ParityControl.Name = "ParityControl"
        Me.ParityControl.Size = New System.Drawing.Size(68, 20)
        Me.ParityControl.TabIndex = 9
        Me.ParityControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StopBitsControl
        '
        Me.StopBitsControl.Location = New System.Drawing.Point(100, 92)
        Me.StopBitsControl.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.StopBitsControl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StopBitsControl.Name = "StopBitsControl"
        Me.StopBitsControl.Size = New System.Drawing.Size(68, 20)
        Me.StopBitsControl.TabIndex = 8
        Me.StopBitsControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.StopBitsControl.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataBitsControl
        '
        Me.DataBitsControl.Location = New System.Drawing.Point(100, 68)
        Me.DataBitsControl.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.DataBitsControl.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.DataBitsControl.Name = "DataBitsControl"
        Me.DataBitsControl.Size = New System.Drawing.Size(68, 20)
        Me.DataBitsControl.TabIndex = 7
        Me.DataBitsControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataBitsControl.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'BaudRateControl
        '
        Me.BaudRateControl.Location = New System.Drawing.Point(100, 44)
        Me.BaudRateControl.Maximum = New Decimal(New Integer() {115200, 0, 0, 0})
        Me.BaudRateControl.Minimum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.BaudRateControl.Name = "BaudRateControl"
        Me.BaudRateControl.Size = New System.Drawing.Size(68, 20)
        Me.BaudRateControl.TabIndex = 6
        Me.BaudRateControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BaudRateControl.Value = New Decimal(New Integer() {19200, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Parity:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Stop Bits:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Data Bits:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Baud Rate:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Serial Port:"
        '
        'SerialPortControl
        '
        Me.SerialPortControl.Location = New System.Drawing.Point(100, 20)
        Me.SerialPortControl.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SerialPortControl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SerialPortControl.Name = "SerialPortControl"
        Me.SerialPortControl.Size = New System.Drawing.Size(68, 20)
        Me.SerialPortControl.TabIndex = 0
        Me.SerialPortControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SerialPortControl.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.MotorPanel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1008, 634)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Motor Control"
        '
        'MotorPanel
        '
        Me.MotorPanel.Controls.Add(Me.GroupBox5)
        Me.MotorPanel.Controls.Add(Me.MotorGroupControl)
        Me.MotorPanel.Controls.Add(Me.Label92)
        Me.MotorPanel.Controls.Add(Me.GroupBox2)
        Me.MotorPanel.Controls.Add(Me.GroupBox1)
        Me.MotorPanel.Location = New System.Drawing.Point(8, 8)
        Me.MotorPanel.Name = "MotorPanel"
        Me.MotorPanel.Size = New System.Drawing.Size(988, 616)
        Me.MotorPanel.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.MotorHomeSpeedButton)
        Me.GroupBox5.Controls.Add(Me.Label102)
        Me.GroupBox5.Controls.Add(Me.Label100)
        Me.GroupBox5.Controls.Add(Me.Label99)
        Me.GroupBox5.Controls.Add(Me.Label96)
        Me.GroupBox5.Controls.Add(Me.Label97)
        Me.GroupBox5.Controls.Add(Me.Label98)
        Me.GroupBox5.Controls.Add(Me.AllMotorsHomeButton)
        Me.GroupBox5.Controls.Add(Me.MotorZHomeButton)
        Me.GroupBox5.Controls.Add(Me.MotorYHomeButton)
        Me.GroupBox5.Controls.Add(Me.MotorXHomeButton)
        Me.GroupBox5.Controls.Add(Me.MotorYHomeBackoffControl)
        Me.GroupBox5.Controls.Add(Me.Label95)
        Me.GroupBox5.Controls.Add(Me.MotorZHomeBackoffControl)
        Me.GroupBox5.Controls.Add(Me.MotorXHomeBackoffControl)
        Me.GroupBox5.Controls.Add(Me.MotorHomeSpeedControl)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 240)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(956, 144)
        Me.GroupBox5.TabIndex = 47
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Motor Homing"
        '
        'MotorHomeSpeedButton
        '
        Me.MotorHomeSpeedButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorHomeSpeedButton.Location = New System.Drawing.Point(128, 16)
        Me.MotorHomeSpeedButton.Name = "MotorHomeSpeedButton"
        Me.MotorHomeSpeedButton.Size = New System.Drawing.Size(160, 28)
        Me.MotorHomeSpeedButton.TabIndex = 60
        Me.MotorHomeSpeedButton.Text = "Homing Speed (X, Y, and Z)"
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(520, 80)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(80, 16)
        Me.Label102.TabIndex = 59
        Me.Label102.Text = "Home Backoff"
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(264, 80)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(80, 16)
        Me.Label100.TabIndex = 57
        Me.Label100.Text = "Home Backoff"
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(804, 20)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(136, 24)
        Me.Label99.TabIndex = 32
        Me.Label99.Text = "X, Y, and Z"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(76, 48)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(24, 24)
        Me.Label96.TabIndex = 29
        Me.Label96.Text = "X"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(332, 48)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(24, 24)
        Me.Label97.TabIndex = 30
        Me.Label97.Text = "Y"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(596, 48)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(24, 24)
        Me.Label98.TabIndex = 31
        Me.Label98.Text = "Z"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AllMotorsHomeButton
        '
        Me.AllMotorsHomeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllMotorsHomeButton.Location = New System.Drawing.Point(804, 104)
        Me.AllMotorsHomeButton.Name = "AllMotorsHomeButton"
        Me.AllMotorsHomeButton.Size = New System.Drawing.Size(136, 32)
        Me.AllMotorsHomeButton.TabIndex = 55
        Me.AllMotorsHomeButton.Text = "Home Motor - All 3 Axes"
        '
        'MotorZHomeButton
        '
        Me.MotorZHomeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZHomeButton.Location = New System.Drawing.Point(520, 104)
        Me.MotorZHomeButton.Name = "MotorZHomeButton"
        Me.MotorZHomeButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorZHomeButton.TabIndex = 54
        Me.MotorZHomeButton.Text = "Home Motor"
        '
        'MotorYHomeButton
        '
        Me.MotorYHomeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYHomeButton.Location = New System.Drawing.Point(264, 104)
        Me.MotorYHomeButton.Name = "MotorYHomeButton"
        Me.MotorYHomeButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorYHomeButton.TabIndex = 53
        Me.MotorYHomeButton.Text = "Home Motor"
        '
        'MotorXHomeButton
        '
        Me.MotorXHomeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXHomeButton.Location = New System.Drawing.Point(8, 104)
        Me.MotorXHomeButton.Name = "MotorXHomeButton"
        Me.MotorXHomeButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorXHomeButton.TabIndex = 52
        Me.MotorXHomeButton.Text = "Home Motor"
        '
        'MotorYHomeBackoffControl
        '
        Me.MotorYHomeBackoffControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYHomeBackoffControl.Location = New System.Drawing.Point(344, 76)
        Me.MotorYHomeBackoffControl.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.MotorYHomeBackoffControl.Minimum = New Decimal(New Integer() {100000000, 0, 0, -2147483648})
        Me.MotorYHomeBackoffControl.Name = "MotorYHomeBackoffControl"
        Me.MotorYHomeBackoffControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorYHomeBackoffControl.TabIndex = 36
        Me.MotorYHomeBackoffControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotorYHomeBackoffControl.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(8, 80)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(80, 16)
        Me.Label95.TabIndex = 40
        Me.Label95.Text = "Home Backoff"
        '
        'MotorZHomeBackoffControl
        '
        Me.MotorZHomeBackoffControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZHomeBackoffControl.Location = New System.Drawing.Point(600, 76)
        Me.MotorZHomeBackoffControl.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.MotorZHomeBackoffControl.Minimum = New Decimal(New Integer() {100000000, 0, 0, -2147483648})
        Me.MotorZHomeBackoffControl.Name = "MotorZHomeBackoffControl"
        Me.MotorZHomeBackoffControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorZHomeBackoffControl.TabIndex = 38
        Me.MotorZHomeBackoffControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotorZHomeBackoffControl.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'MotorXHomeBackoffControl
        '
        Me.MotorXHomeBackoffControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXHomeBackoffControl.Location = New System.Drawing.Point(88, 76)
        Me.MotorXHomeBackoffControl.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.MotorXHomeBackoffControl.Minimum = New Decimal(New Integer() {100000000, 0, 0, -2147483648})
        Me.MotorXHomeBackoffControl.Name = "MotorXHomeBackoffControl"
        Me.MotorXHomeBackoffControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorXHomeBackoffControl.TabIndex = 34
        Me.MotorXHomeBackoffControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotorXHomeBackoffControl.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'MotorHomeSpeedControl
        '
        Me.MotorHomeSpeedControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorHomeSpeedControl.Location = New System.Drawing.Point(292, 20)
        Me.MotorHomeSpeedControl.Maximum = New Decimal(New Integer() {9980, 0, 0, 0})
        Me.MotorHomeSpeedControl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MotorHomeSpeedControl.Name = "MotorHomeSpeedControl"
        Me.MotorHomeSpeedControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorHomeSpeedControl.TabIndex = 27
        Me.MotorHomeSpeedControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotorHomeSpeedControl.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'MotorGroupControl
        '
        Me.MotorGroupControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorGroupControl.Items.AddRange(New Object() {"Primary Motor Group (Default)", "Auxiliary Motor Group 1", "Auxiliary Motor Group 2", "Auxiliary Motor Group 3", "Auxiliary Motor Group 4", "Auxiliary Motor Group 5"})
        Me.MotorGroupControl.Location = New System.Drawing.Point(204, 8)
        Me.MotorGroupControl.Name = "MotorGroupControl"
        Me.MotorGroupControl.Size = New System.Drawing.Size(288, 28)
        Me.MotorGroupControl.TabIndex = 46
        Me.MotorGroupControl.Text = "ComboBox1"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(8, 12)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(192, 20)
        Me.Label92.TabIndex = 45
        Me.Label92.Text = "Motor Group Selection:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.AllMotorsReadPositionButton)
        Me.GroupBox2.Controls.Add(Me.MotorZReadPositionButton)
        Me.GroupBox2.Controls.Add(Me.MotorYReadPositionButton)
        Me.GroupBox2.Controls.Add(Me.MotorXReadPositionButton)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.MotorZPositionLabel)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.MotorYPositionLabel)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.MotorXPositionLabel)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.MotorYMoveRelativeControl)
        Me.GroupBox2.Controls.Add(Me.MotorYMoveRelativeButton)
        Me.GroupBox2.Controls.Add(Me.MotorYMoveAbsoluteControl)
        Me.GroupBox2.Controls.Add(Me.MotorYMoveAbsoluteButton)
        Me.GroupBox2.Controls.Add(Me.MotorXMoveRelativeControl)
        Me.GroupBox2.Controls.Add(Me.MotorXMoveRelativeButton)
        Me.GroupBox2.Controls.Add(Me.MotorZMoveRelativeControl)
        Me.GroupBox2.Controls.Add(Me.MotorZMoveRelativeButton)
        Me.GroupBox2.Controls.Add(Me.MotorXMoveAbsoluteButton)
        Me.GroupBox2.Controls.Add(Me.MotorXMoveAbsoluteControl)
        Me.GroupBox2.Controls.Add(Me.MotorZMoveAbsoluteControl)
        Me.GroupBox2.Controls.Add(Me.MotorZMoveAbsoluteButton)
        Me.GroupBox2.Controls.Add(Me.AllMotorsMoveAbsoluteButton)
        Me.GroupBox2.Controls.Add(Me.AllMotorsMoveRelativeButton)
        Me.GroupBox2.Controls.Add(Me.MotorMoveModeSwitch)
        Me.GroupBox2.Controls.Add(Me.MotorMoveModeLabel)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 388)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(960, 220)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Motor Movement"
        '
        'AllMotorsReadPositionButton
        '
        Me.AllMotorsReadPositionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllMotorsReadPositionButton.Location = New System.Drawing.Point(808, 148)
        Me.AllMotorsReadPositionButton.Name = "AllMotorsReadPositionButton"
        Me.AllMotorsReadPositionButton.Size = New System.Drawing.Size(136, 32)
        Me.AllMotorsReadPositionButton.TabIndex = 51
        Me.AllMotorsReadPositionButton.Text = "Read Current Motor  Position - All 3 Axes"
        '
        'MotorZReadPositionButton
        '
        Me.MotorZReadPositionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZReadPositionButton.Location = New System.Drawing.Point(520, 148)
        Me.MotorZReadPositionButton.Name = "MotorZReadPositionButton"
        Me.MotorZReadPositionButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorZReadPositionButton.TabIndex = 50
        Me.MotorZReadPositionButton.Text = "Read Current Motor Position (steps)"
        '
        'MotorYReadPositionButton
        '
        Me.MotorYReadPositionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYReadPositionButton.Location = New System.Drawing.Point(264, 148)
        Me.MotorYReadPositionButton.Name = "MotorYReadPositionButton"
        Me.MotorYReadPositionButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorYReadPositionButton.TabIndex = 49
        Me.MotorYReadPositionButton.Text = "Read Current Motor Position (steps)"
        '
        'MotorXReadPositionButton
        '
        Me.MotorXReadPositionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXReadPositionButton.Location = New System.Drawing.Point(8, 148)
        Me.MotorXReadPositionButton.Name = "MotorXReadPositionButton"
        Me.MotorXReadPositionButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorXReadPositionButton.TabIndex = 48
        Me.MotorXReadPositionButton.Text = "Read Current Motor Position (steps)"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(520, 192)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 16)
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "Current Position (steps):"
        '
        'MotorZPositionLabel
        '
        Me.MotorZPositionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZPositionLabel.Location = New System.Drawing.Point(684, 192)
        Me.MotorZPositionLabel.Name = "MotorZPositionLabel"
        Me.MotorZPositionLabel.Size = New System.Drawing.Size(68, 16)
        Me.MotorZPositionLabel.TabIndex = 46
        Me.MotorZPositionLabel.Text = "0"
        Me.MotorZPositionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(264, 192)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 16)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "Current Position (steps):"
        '
        'MotorYPositionLabel
        '
        Me.MotorYPositionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYPositionLabel.Location = New System.Drawing.Point(428, 192)
        Me.MotorYPositionLabel.Name = "MotorYPositionLabel"
        Me.MotorYPositionLabel.Size = New System.Drawing.Size(68, 16)
        Me.MotorYPositionLabel.TabIndex = 44
        Me.MotorYPositionLabel.Text = "0"
        Me.MotorYPositionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 192)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 16)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "Current Position (steps):"
        '
        'MotorXPositionLabel
        '
        Me.MotorXPositionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXPositionLabel.Location = New System.Drawing.Point(172, 192)
        Me.MotorXPositionLabel.Name = "MotorXPositionLabel"
        Me.MotorXPositionLabel.Size = New System.Drawing.Size(68, 16)
        Me.MotorXPositionLabel.TabIndex = 42
        Me.MotorXPositionLabel.Text = "0"
        Me.MotorXPositionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(76, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 24)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "X"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(332, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 24)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Y"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(596, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 24)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Z"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(808, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(136, 24)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "X, Y, and Z"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MotorYMoveRelativeControl
        '
        Me.MotorYMoveRelativeControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYMoveRelativeControl.Location = New System.Drawing.Point(424, 120)
        Me.MotorYMoveRelativeControl.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.MotorYMoveRelativeControl.Minimum = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        Me.MotorYMoveRelativeControl.Name = "MotorYMoveRelativeControl"
        Me.MotorYMoveRelativeControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorYMoveRelativeControl.TabIndex = 35
        Me.MotorYMoveRelativeControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MotorYMoveRelativeButton
        '
        Me.MotorYMoveRelativeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYMoveRelativeButton.Location = New System.Drawing.Point(264, 108)
        Me.MotorYMoveRelativeButton.Name = "MotorYMoveRelativeButton"
        Me.MotorYMoveRelativeButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorYMoveRelativeButton.TabIndex = 34
        Me.MotorYMoveRelativeButton.Text = "Move Motor Relative Position (steps)"
        '
        'MotorYMoveAbsoluteControl
        '
        Me.MotorYMoveAbsoluteControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYMoveAbsoluteControl.Location = New System.Drawing.Point(424, 80)
        Me.MotorYMoveAbsoluteControl.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.MotorYMoveAbsoluteControl.Minimum = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        Me.MotorYMoveAbsoluteControl.Name = "MotorYMoveAbsoluteControl"
        Me.MotorYMoveAbsoluteControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorYMoveAbsoluteControl.TabIndex = 29
        Me.MotorYMoveAbsoluteControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MotorYMoveAbsoluteButton
        '
        Me.MotorYMoveAbsoluteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYMoveAbsoluteButton.Location = New System.Drawing.Point(264, 68)
        Me.MotorYMoveAbsoluteButton.Name = "MotorYMoveAbsoluteButton"
        Me.MotorYMoveAbsoluteButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorYMoveAbsoluteButton.TabIndex = 28
        Me.MotorYMoveAbsoluteButton.Text = "Move Motor to Absolute Position (steps)"
        '
        'MotorXMoveRelativeControl
        '
        Me.MotorXMoveRelativeControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXMoveRelativeControl.Location = New System.Drawing.Point(168, 120)
        Me.MotorXMoveRelativeControl.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.MotorXMoveRelativeControl.Minimum = New Decimal(New Integer() {1000000000, 0, 0, -2147483648})
        Me.MotorXMoveRelativeControl.Name = "MotorXMoveRelativeControl"
        Me.MotorXMoveRelativeControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorXMoveRelativeControl.TabIndex = 33
        Me.MotorXMoveRelativeControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MotorXMoveRelativeButton
        '
        Me.MotorXMoveRelativeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXMoveRelativeButton.Location = New System.Drawing.Point(8, 108)
        Me.MotorXMoveRelativeButton.Name = "MotorXMoveRelativeButton"
        Me.MotorXMoveRelativeButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorXMoveRelativeButton.TabIndex = 32
        Me.MotorXMoveRelativeButton.Text = "Move Motor Relative Position (steps)"
        '
        'MotorZMoveRelativeControl
        '
        Me.MotorZMoveRelativeControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZMoveRelativeControl.Location = New System.Drawing.Point(680, 120)
        Me.MotorZMoveRelativeControl.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.MotorZMoveRelativeControl.Minimum = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        Me.MotorZMoveRelativeControl.Name = "MotorZMoveRelativeControl"
        Me.MotorZMoveRelativeControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorZMoveRelativeControl.TabIndex = 37
        Me.MotorZMoveRelativeControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MotorZMoveRelativeButton
        '
        Me.MotorZMoveRelativeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZMoveRelativeButton.Location = New System.Drawing.Point(520, 108)
        Me.MotorZMoveRelativeButton.Name = "MotorZMoveRelativeButton"
        Me.MotorZMoveRelativeButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorZMoveRelativeButton.TabIndex = 36
        Me.MotorZMoveRelativeButton.Text = "Move Motor Relative Position (steps)"
        '
        'MotorXMoveAbsoluteButton
        '
        Me.MotorXMoveAbsoluteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXMoveAbsoluteButton.Location = New System.Drawing.Point(8, 68)
        Me.MotorXMoveAbsoluteButton.Name = "MotorXMoveAbsoluteButton"
        Me.MotorXMoveAbsoluteButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorXMoveAbsoluteButton.TabIndex = 26
        Me.MotorXMoveAbsoluteButton.Text = "Move Motor to Absolute Position (steps)"
        '
        'MotorXMoveAbsoluteControl
        '
        Me.MotorXMoveAbsoluteControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXMoveAbsoluteControl.Location = New System.Drawing.Point(168, 80)
        Me.MotorXMoveAbsoluteControl.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.MotorXMoveAbsoluteControl.Minimum = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        Me.MotorXMoveAbsoluteControl.Name = "MotorXMoveAbsoluteControl"
        Me.MotorXMoveAbsoluteControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorXMoveAbsoluteControl.TabIndex = 27
        Me.MotorXMoveAbsoluteControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MotorZMoveAbsoluteControl
        '
        Me.MotorZMoveAbsoluteControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZMoveAbsoluteControl.Location = New System.Drawing.Point(680, 80)
        Me.MotorZMoveAbsoluteControl.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.MotorZMoveAbsoluteControl.Minimum = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        Me.MotorZMoveAbsoluteControl.Name = "MotorZMoveAbsoluteControl"
        Me.MotorZMoveAbsoluteControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorZMoveAbsoluteControl.TabIndex = 31
        Me.MotorZMoveAbsoluteControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MotorZMoveAbsoluteButton
        '
        Me.MotorZMoveAbsoluteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZMoveAbsoluteButton.Location = New System.Drawing.Point(520, 68)
        Me.MotorZMoveAbsoluteButton.Name = "MotorZMoveAbsoluteButton"
        Me.MotorZMoveAbsoluteButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorZMoveAbsoluteButton.TabIndex = 30
        Me.MotorZMoveAbsoluteButton.Text = "Move Motor to Absolute Position (steps)"
        '
        'AllMotorsMoveAbsoluteButton
        '
        Me.AllMotorsMoveAbsoluteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllMotorsMoveAbsoluteButton.Location = New System.Drawing.Point(808, 68)
        Me.AllMotorsMoveAbsoluteButton.Name = "AllMotorsMoveAbsoluteButton"
        Me.AllMotorsMoveAbsoluteButton.Size = New System.Drawing.Size(136, 32)
        Me.AllMotorsMoveAbsoluteButton.TabIndex = 38
        Me.AllMotorsMoveAbsoluteButton.Text = "Move Motor to Absolute Position - All 3 Axes"
        '
        'AllMotorsMoveRelativeButton
        '
        Me.AllMotorsMoveRelativeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllMotorsMoveRelativeButton.Location = New System.Drawing.Point(808, 108)
        Me.AllMotorsMoveRelativeButton.Name = "AllMotorsMoveRelativeButton"
        Me.AllMotorsMoveRelativeButton.Size = New System.Drawing.Size(136, 32)
        Me.AllMotorsMoveRelativeButton.TabIndex = 39
        Me.AllMotorsMoveRelativeButton.Text = "Move Motor Relative Position - All 3 Axes"
        '
        'MotorMoveModeSwitch
        '
        Me.MotorMoveModeSwitch.Location = New System.Drawing.Point(212, 16)
        Me.MotorMoveModeSwitch.Name = "MotorMoveModeSwitch"
        Me.MotorMoveModeSwitch.Size = New System.Drawing.Size(48, 28)
        Me.MotorMoveModeSwitch.TabIndex = 40
        '
        'MotorMoveModeLabel
        '
        Me.MotorMoveModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorMoveModeLabel.Location = New System.Drawing.Point(260, 24)
        Me.MotorMoveModeLabel.Name = "MotorMoveModeLabel"
        Me.MotorMoveModeLabel.Size = New System.Drawing.Size(344, 16)
        Me.MotorMoveModeLabel.TabIndex = 41
        Me.MotorMoveModeLabel.Text = "Return control after completing motor movement."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MotorXInitialPositionButton)
        Me.GroupBox1.Controls.Add(Me.MotorXInitialPositionControl)
        Me.GroupBox1.Controls.Add(Me.MotorYInitialPositionButton)
        Me.GroupBox1.Controls.Add(Me.MotorYInitialPositionControl)
        Me.GroupBox1.Controls.Add(Me.MotorXAccelerationButton)
        Me.GroupBox1.Controls.Add(Me.MotorXAccelerationControl)
        Me.GroupBox1.Controls.Add(Me.MotorYAccelerationButton)
        Me.GroupBox1.Controls.Add(Me.MotorYAccelerationControl)
        Me.GroupBox1.Controls.Add(Me.MotorXSpeedButton)
        Me.GroupBox1.Controls.Add(Me.MotorXSpeedControl)
        Me.GroupBox1.Controls.Add(Me.MotorYSpeedButton)
        Me.GroupBox1.Controls.Add(Me.MotorYSpeedControl)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.MotorZInitialPositionButton)
        Me.GroupBox1.Controls.Add(Me.MotorZInitialPositionControl)
        Me.GroupBox1.Controls.Add(Me.AllMotorsAccelerationButton)
        Me.GroupBox1.Controls.Add(Me.AllMotorsSpeedButton)
        Me.GroupBox1.Controls.Add(Me.AllMotorsPositionButton)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.MotorZAccelerationButton)
        Me.GroupBox1.Controls.Add(Me.MotorZAccelerationControl)
        Me.GroupBox1.Controls.Add(Me.MotorZSpeedButton)
        Me.GroupBox1.Controls.Add(Me.MotorZSpeedControl)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(960, 184)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Motor Setup"
        '
        'MotorXInitialPositionButton
        '
        Me.MotorXInitialPositionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXInitialPositionButton.Location = New System.Drawing.Point(8, 144)
        Me.MotorXInitialPositionButton.Name = "MotorXInitialPositionButton"
        Me.MotorXInitialPositionButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorXInitialPositionButton.TabIndex = 16
        Me.MotorXInitialPositionButton.Text = "Set Motor Initial Position (steps)"
        '
        'MotorXInitialPositionControl
        '
        Me.MotorXInitialPositionControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXInitialPositionControl.Location = New System.Drawing.Point(168, 156)
        Me.MotorXInitialPositionControl.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.MotorXInitialPositionControl.Minimum = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        Me.MotorXInitialPositionControl.Name = "MotorXInitialPositionControl"
        Me.MotorXInitialPositionControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorXInitialPositionControl.TabIndex = 17
        Me.MotorXInitialPositionControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MotorYInitialPositionButton
        '
        Me.MotorYInitialPositionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYInitialPositionButton.Location = New System.Drawing.Point(264, 144)
        Me.MotorYInitialPositionButton.Name = "MotorYInitialPositionButton"
        Me.MotorYInitialPositionButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorYInitialPositionButton.TabIndex = 18
        Me.MotorYInitialPositionButton.Text = "Set Motor Initial Position (steps)"
        '
        'MotorYInitialPositionControl
        '
        Me.MotorYInitialPositionControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYInitialPositionControl.Location = New System.Drawing.Point(424, 156)
        Me.MotorYInitialPositionControl.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.MotorYInitialPositionControl.Minimum = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        Me.MotorYInitialPositionControl.Name = "MotorYInitialPositionControl"
        Me.MotorYInitialPositionControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorYInitialPositionControl.TabIndex = 19
        Me.MotorYInitialPositionControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MotorXAccelerationButton
        '
        Me.MotorXAccelerationButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXAccelerationButton.Location = New System.Drawing.Point(8, 64)
        Me.MotorXAccelerationButton.Name = "MotorXAccelerationButton"
        Me.MotorXAccelerationButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorXAccelerationButton.TabIndex = 0
        Me.MotorXAccelerationButton.Text = "Set Motor Acceleration (microSteps/s^2)"
        '
        'MotorXAccelerationControl
        '
        Me.MotorXAccelerationControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXAccelerationControl.Location = New System.Drawing.Point(168, 76)
        Me.MotorXAccelerationControl.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.MotorXAccelerationControl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MotorXAccelerationControl.Name = "MotorXAccelerationControl"
        Me.MotorXAccelerationControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorXAccelerationControl.TabIndex = 1
        Me.MotorXAccelerationControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotorXAccelerationControl.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'MotorYAccelerationButton
        '
        Me.MotorYAccelerationButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYAccelerationButton.Location = New System.Drawing.Point(264, 64)
        Me.MotorYAccelerationButton.Name = "MotorYAccelerationButton"
        Me.MotorYAccelerationButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorYAccelerationButton.TabIndex = 2
        Me.MotorYAccelerationButton.Text = "Set Motor Acceleration (microSteps/s^2)"
        '
        'MotorYAccelerationControl
        '
        Me.MotorYAccelerationControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYAccelerationControl.Location = New System.Drawing.Point(424, 72)
        Me.MotorYAccelerationControl.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.MotorYAccelerationControl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MotorYAccelerationControl.Name = "MotorYAccelerationControl"
        Me.MotorYAccelerationControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorYAccelerationControl.TabIndex = 3
        Me.MotorYAccelerationControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotorYAccelerationControl.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'MotorXSpeedButton
        '
        Me.MotorXSpeedButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXSpeedButton.Location = New System.Drawing.Point(8, 104)
        Me.MotorXSpeedButton.Name = "MotorXSpeedButton"
        Me.MotorXSpeedButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorXSpeedButton.TabIndex = 7
        Me.MotorXSpeedButton.Text = "Set Motor Speed (microSteps/s)"
        '
        'MotorXSpeedControl
        '
        Me.MotorXSpeedControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorXSpeedControl.Location = New System.Drawing.Point(168, 116)
        Me.MotorXSpeedControl.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.MotorXSpeedControl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MotorXSpeedControl.Name = "MotorXSpeedControl"
        Me.MotorXSpeedControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorXSpeedControl.TabIndex = 8
        Me.MotorXSpeedControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotorXSpeedControl.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'MotorYSpeedButton
        '
        Me.MotorYSpeedButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYSpeedButton.Location = New System.Drawing.Point(264, 104)
        Me.MotorYSpeedButton.Name = "MotorYSpeedButton"
        Me.MotorYSpeedButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorYSpeedButton.TabIndex = 9
        Me.MotorYSpeedButton.Text = "Set Motor Speed (microSteps/s)"
        '
        'MotorYSpeedControl
        '
        Me.MotorYSpeedControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorYSpeedControl.Location = New System.Drawing.Point(424, 112)
        Me.MotorYSpeedControl.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.MotorYSpeedControl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MotorYSpeedControl.Name = "MotorYSpeedControl"
        Me.MotorYSpeedControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorYSpeedControl.TabIndex = 10
        Me.MotorYSpeedControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotorYSpeedControl.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(80, 36)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 24)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "X"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(336, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 24)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Y"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(600, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 24)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Z"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MotorZInitialPositionButton
        '
        Me.MotorZInitialPositionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZInitialPositionButton.Location = New System.Drawing.Point(520, 144)
        Me.MotorZInitialPositionButton.Name = "MotorZInitialPositionButton"
        Me.MotorZInitialPositionButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorZInitialPositionButton.TabIndex = 20
        Me.MotorZInitialPositionButton.Text = "Set Motor Initial Position (steps)"
        '
        'MotorZInitialPositionControl
        '
        Me.MotorZInitialPositionControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZInitialPositionControl.Location = New System.Drawing.Point(680, 156)
        Me.MotorZInitialPositionControl.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.MotorZInitialPositionControl.Minimum = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        Me.MotorZInitialPositionControl.Name = "MotorZInitialPositionControl"
        Me.MotorZInitialPositionControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorZInitialPositionControl.TabIndex = 21
        Me.MotorZInitialPositionControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AllMotorsAccelerationButton
        '
        Me.AllMotorsAccelerationButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllMotorsAccelerationButton.Location = New System.Drawing.Point(808, 60)
        Me.AllMotorsAccelerationButton.Name = "AllMotorsAccelerationButton"
        Me.AllMotorsAccelerationButton.Size = New System.Drawing.Size(136, 32)
        Me.AllMotorsAccelerationButton.TabIndex = 22
        Me.AllMotorsAccelerationButton.Text = "Set Motor Acceleration All 3 Axes"
        '
        'AllMotorsSpeedButton
        '
        Me.AllMotorsSpeedButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllMotorsSpeedButton.Location = New System.Drawing.Point(808, 100)
        Me.AllMotorsSpeedButton.Name = "AllMotorsSpeedButton"
        Me.AllMotorsSpeedButton.Size = New System.Drawing.Size(136, 32)
        Me.AllMotorsSpeedButton.TabIndex = 23
        Me.AllMotorsSpeedButton.Text = "Set Motor Speed           All 3 Axes"
        '
        'AllMotorsPositionButton
        '
        Me.AllMotorsPositionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllMotorsPositionButton.Location = New System.Drawing.Point(808, 140)
        Me.AllMotorsPositionButton.Name = "AllMotorsPositionButton"
        Me.AllMotorsPositionButton.Size = New System.Drawing.Size(136, 32)
        Me.AllMotorsPositionButton.TabIndex = 24
        Me.AllMotorsPositionButton.Text = "Set Motor Initial Position     All 3 Axes"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(808, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(136, 24)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "X, Y, and Z"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MotorZAccelerationButton
        '
        Me.MotorZAccelerationButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZAccelerationButton.Location = New System.Drawing.Point(520, 64)
        Me.MotorZAccelerationButton.Name = "MotorZAccelerationButton"
        Me.MotorZAccelerationButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorZAccelerationButton.TabIndex = 4
        Me.MotorZAccelerationButton.Text = "Set Motor Acceleration (microSteps/s^2)"
        '
        'MotorZAccelerationControl
        '
        Me.MotorZAccelerationControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZAccelerationControl.Location = New System.Drawing.Point(680, 72)
        Me.MotorZAccelerationControl.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.MotorZAccelerationControl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MotorZAccelerationControl.Name = "MotorZAccelerationControl"
        Me.MotorZAccelerationControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorZAccelerationControl.TabIndex = 5
        Me.MotorZAccelerationControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotorZAccelerationControl.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'MotorZSpeedButton
        '
        Me.MotorZSpeedButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZSpeedButton.Location = New System.Drawing.Point(520, 104)
        Me.MotorZSpeedButton.Name = "MotorZSpeedButton"
        Me.MotorZSpeedButton.Size = New System.Drawing.Size(156, 32)
        Me.MotorZSpeedButton.TabIndex = 11
        Me.MotorZSpeedButton.Text = "Set Motor Speed (microSteps/s)"
        '
        'MotorZSpeedControl
        '
        Me.MotorZSpeedControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorZSpeedControl.Location = New System.Drawing.Point(680, 112)
        Me.MotorZSpeedControl.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.MotorZSpeedControl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MotorZSpeedControl.Name = "MotorZSpeedControl"
        Me.MotorZSpeedControl.Size = New System.Drawing.Size(76, 20)
        Me.MotorZSpeedControl.TabIndex = 12
        Me.MotorZSpeedControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotorZSpeedControl.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(120, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(480, 20)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Motor Acceleration and Speed are automatically retained in the Motor Box."
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ShutterDACPanel)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1008, 634)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Shutters & DACs"
        '
        'ShutterDACPanel
        '
        Me.ShutterDACPanel.Controls.Add(Me.DACsGroupBox)
        Me.ShutterDACPanel.Controls.Add(Me.ShuttersGroupBox)
        Me.ShutterDACPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShutterDACPanel.Location = New System.Drawing.Point(4, 4)
        Me.ShutterDACPanel.Name = "ShutterDACPanel"
        Me.ShutterDACPanel.Size = New System.Drawing.Size(1000, 508)
        Me.ShutterDACPanel.TabIndex = 0
        '
        'DACsGroupBox
        '
        Me.DACsGroupBox.Controls.Add(Me.Label67)
        Me.DACsGroupBox.Controls.Add(Me.Label66)
        Me.DACsGroupBox.Controls.Add(Me.DACTriStateSwitch)
        Me.DACsGroupBox.Controls.Add(Me.DAC12ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC11ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC10ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC9ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC8ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC7ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC6ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC5ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC4ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC3ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC2ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC1ZeroButton)
        Me.DACsGroupBox.Controls.Add(Me.DAC12Control)
        Me.DACsGroupBox.Controls.Add(Me.Label48)
        Me.DACsGroupBox.Controls.Add(Me.Label49)
        Me.DACsGroupBox.Controls.Add(Me.DAC12ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label50)
        Me.DACsGroupBox.Controls.Add(Me.DAC11Control)
        Me.DACsGroupBox.Controls.Add(Me.Label51)
        Me.DACsGroupBox.Controls.Add(Me.Label52)
        Me.DACsGroupBox.Controls.Add(Me.DAC11ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label53)
        Me.DACsGroupBox.Controls.Add(Me.DAC10Control)
        Me.DACsGroupBox.Controls.Add(Me.Label54)
        Me.DACsGroupBox.Controls.Add(Me.Label55)
        Me.DACsGroupBox.Controls.Add(Me.DAC10ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label56)
        Me.DACsGroupBox.Controls.Add(Me.DAC9Control)
        Me.DACsGroupBox.Controls.Add(Me.Label57)
        Me.DACsGroupBox.Controls.Add(Me.Label58)
        Me.DACsGroupBox.Controls.Add(Me.DAC9ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label59)
        Me.DACsGroupBox.Controls.Add(Me.DAC8Control)
        Me.DACsGroupBox.Controls.Add(Me.Label60)
        Me.DACsGroupBox.Controls.Add(Me.Label61)
        Me.DACsGroupBox.Controls.Add(Me.DAC8ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label62)
        Me.DACsGroupBox.Controls.Add(Me.DAC7Control)
        Me.DACsGroupBox.Controls.Add(Me.Label63)
        Me.DACsGroupBox.Controls.Add(Me.Label64)
        Me.DACsGroupBox.Controls.Add(Me.DAC7ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label65)
        Me.DACsGroupBox.Controls.Add(Me.DAC6Control)
        Me.DACsGroupBox.Controls.Add(Me.Label39)
        Me.DACsGroupBox.Controls.Add(Me.Label40)
        Me.DACsGroupBox.Controls.Add(Me.DAC6ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label41)
        Me.DACsGroupBox.Controls.Add(Me.DAC5Control)
        Me.DACsGroupBox.Controls.Add(Me.Label42)
        Me.DACsGroupBox.Controls.Add(Me.Label43)
        Me.DACsGroupBox.Controls.Add(Me.DAC5ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label44)
        Me.DACsGroupBox.Controls.Add(Me.DAC4Control)
        Me.DACsGroupBox.Controls.Add(Me.Label45)
        Me.DACsGroupBox.Controls.Add(Me.Label46)
        Me.DACsGroupBox.Controls.Add(Me.DAC4ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label47)
        Me.DACsGroupBox.Controls.Add(Me.DAC3Control)
        Me.DACsGroupBox.Controls.Add(Me.Label36)
        Me.DACsGroupBox.Controls.Add(Me.Label37)
        Me.DACsGroupBox.Controls.Add(Me.DAC3ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label38)
        Me.DACsGroupBox.Controls.Add(Me.DAC2Control)
        Me.DACsGroupBox.Controls.Add(Me.Label33)
        Me.DACsGroupBox.Controls.Add(Me.Label34)
        Me.DACsGroupBox.Controls.Add(Me.DAC2ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label35)
        Me.DACsGroupBox.Controls.Add(Me.DAC1Control)
        Me.DACsGroupBox.Controls.Add(Me.Label32)
        Me.DACsGroupBox.Controls.Add(Me.Label31)
        Me.DACsGroupBox.Controls.Add(Me.DAC1ScrollBar)
        Me.DACsGroupBox.Controls.Add(Me.Label30)
        Me.DACsGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DACsGroupBox.Location = New System.Drawing.Point(8, 188)
        Me.DACsGroupBox.Name = "DACsGroupBox"
        Me.DACsGroupBox.Size = New System.Drawing.Size(756, 312)
        Me.DACsGroupBox.TabIndex = 1
        Me.DACsGroupBox.TabStop = False
        Me.DACsGroupBox.Text = "DACs"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(620, 232)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(128, 68)
        Me.Label67.TabIndex = 75
        Me.Label67.Text = "NOTE:                         Actual DAC output voltages are dependent upo" & _
            "n the circuitry in the electronics box."
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(644, 68)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(68, 28)
        Me.Label66.TabIndex = 74
        Me.Label66.Text = "Tristate All DACs"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DACTriStateSwitch
        '
        Me.DACTriStateSwitch.Caption = "Off"
        Me.DACTriStateSwitch.CaptionBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.DACTriStateSwitch.CaptionForeColor = System.Drawing.SystemColors.WindowText
        Me.DACTriStateSwitch.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.DACTriStateSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DACTriStateSwitch.Location = New System.Drawing.Point(652, 100)
        Me.DACTriStateSwitch.Name = "DACTriStateSwitch"
        Me.DACTriStateSwitch.Size = New System.Drawing.Size(52, 108)
        Me.DACTriStateSwitch.TabIndex = 73
        '
        'DAC12ZeroButton
        '
        Me.DAC12ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC12ZeroButton.Location = New System.Drawing.Point(564, 282)
        Me.DAC12ZeroButton.Name = "DAC12ZeroButton"
        Me.DAC12ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC12ZeroButton.TabIndex = 72
        Me.DAC12ZeroButton.Text = "Zero"
        '
        'DAC11ZeroButton
        '
        Me.DAC11ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC11ZeroButton.Location = New System.Drawing.Point(564, 258)
        Me.DAC11ZeroButton.Name = "DAC11ZeroButton"
        Me.DAC11ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC11ZeroButton.TabIndex = 71
        Me.DAC11ZeroButton.Text = "Zero"
        '
        'DAC10ZeroButton
        '
        Me.DAC10ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC10ZeroButton.Location = New System.Drawing.Point(564, 234)
        Me.DAC10ZeroButton.Name = "DAC10ZeroButton"
        Me.DAC10ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC10ZeroButton.TabIndex = 70
        Me.DAC10ZeroButton.Text = "Zero"
        '
        'DAC9ZeroButton
        '
        Me.DAC9ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC9ZeroButton.Location = New System.Drawing.Point(564, 210)
        Me.DAC9ZeroButton.Name = "DAC9ZeroButton"
        Me.DAC9ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC9ZeroButton.TabIndex = 69
        Me.DAC9ZeroButton.Text = "Zero"
        '
        'DAC8ZeroButton
        '
        Me.DAC8ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC8ZeroButton.Location = New System.Drawing.Point(564, 186)
        Me.DAC8ZeroButton.Name = "DAC8ZeroButton"
        Me.DAC8ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC8ZeroButton.TabIndex = 68
        Me.DAC8ZeroButton.Text = "Zero"
        '
        'DAC7ZeroButton
        '
        Me.DAC7ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC7ZeroButton.Location = New System.Drawing.Point(564, 162)
        Me.DAC7ZeroButton.Name = "DAC7ZeroButton"
        Me.DAC7ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC7ZeroButton.TabIndex = 67
        Me.DAC7ZeroButton.Text = "Zero"
        '
        'DAC6ZeroButton
        '
        Me.DAC6ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC6ZeroButton.Location = New System.Drawing.Point(564, 138)
        Me.DAC6ZeroButton.Name = "DAC6ZeroButton"
        Me.DAC6ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC6ZeroButton.TabIndex = 66
        Me.DAC6ZeroButton.Text = "Zero"
        '
        'DAC5ZeroButton
        '
        Me.DAC5ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC5ZeroButton.Location = New System.Drawing.Point(564, 114)
        Me.DAC5ZeroButton.Name = "DAC5ZeroButton"
        Me.DAC5ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC5ZeroButton.TabIndex = 65
        Me.DAC5ZeroButton.Text = "Zero"
        '
        'DAC4ZeroButton
        '
        Me.DAC4ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC4ZeroButton.Location = New System.Drawing.Point(564, 90)
        Me.DAC4ZeroButton.Name = "DAC4ZeroButton"
        Me.DAC4ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC4ZeroButton.TabIndex = 64
        Me.DAC4ZeroButton.Text = "Zero"
        '
        'DAC3ZeroButton
        '
        Me.DAC3ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC3ZeroButton.Location = New System.Drawing.Point(564, 66)
        Me.DAC3ZeroButton.Name = "DAC3ZeroButton"
        Me.DAC3ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC3ZeroButton.TabIndex = 63
        Me.DAC3ZeroButton.Text = "Zero"
        '
        'DAC2ZeroButton
        '
        Me.DAC2ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC2ZeroButton.Location = New System.Drawing.Point(564, 42)
        Me.DAC2ZeroButton.Name = "DAC2ZeroButton"
        Me.DAC2ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC2ZeroButton.TabIndex = 62
        Me.DAC2ZeroButton.Text = "Zero"
        '
        'DAC1ZeroButton
        '
        Me.DAC1ZeroButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC1ZeroButton.Location = New System.Drawing.Point(564, 18)
        Me.DAC1ZeroButton.Name = "DAC1ZeroButton"
        Me.DAC1ZeroButton.Size = New System.Drawing.Size(36, 20)
        Me.DAC1ZeroButton.TabIndex = 61
        Me.DAC1ZeroButton.Text = "Zero"
        '
        'DAC12Control
        '
        Me.DAC12Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC12Control.Location = New System.Drawing.Point(508, 282)
        Me.DAC12Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC12Control.Name = "DAC12Control"
        Me.DAC12Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC12Control.TabIndex = 59
        Me.DAC12Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(468, 284)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(32, 16)
        Me.Label48.TabIndex = 58
        Me.Label48.Text = "4095"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(68, 284)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(18, 16)
        Me.Label49.TabIndex = 57
        Me.Label49.Text = "0"
        '
        'DAC12ScrollBar
        '
        Me.DAC12ScrollBar.Location = New System.Drawing.Point(92, 284)
        Me.DAC12ScrollBar.Maximum = 4104
        Me.DAC12ScrollBar.Name = "DAC12ScrollBar"
        Me.DAC12ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC12ScrollBar.TabIndex = 56
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(12, 284)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(44, 16)
        Me.Label50.TabIndex = 55
        Me.Label50.Text = "DAC 12"
        '
        'DAC11Control
        '
        Me.DAC11Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC11Control.Location = New System.Drawing.Point(508, 258)
        Me.DAC11Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC11Control.Name = "DAC11Control"
        Me.DAC11Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC11Control.TabIndex = 54
        Me.DAC11Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(468, 260)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(32, 16)
        Me.Label51.TabIndex = 53
        Me.Label51.Text = "4095"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(68, 260)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(18, 16)
        Me.Label52.TabIndex = 52
        Me.Label52.Text = "0"
        '
        'DAC11ScrollBar
        '
        Me.DAC11ScrollBar.Location = New System.Drawing.Point(92, 260)
        Me.DAC11ScrollBar.Maximum = 4104
        Me.DAC11ScrollBar.Name = "DAC11ScrollBar"
        Me.DAC11ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC11ScrollBar.TabIndex = 51
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(12, 260)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(44, 16)
        Me.Label53.TabIndex = 50
        Me.Label53.Text = "DAC 11"
        '
        'DAC10Control
        '
        Me.DAC10Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC10Control.Location = New System.Drawing.Point(508, 234)
        Me.DAC10Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC10Control.Name = "DAC10Control"
        Me.DAC10Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC10Control.TabIndex = 49
        Me.DAC10Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(468, 236)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(32, 16)
        Me.Label54.TabIndex = 48
        Me.Label54.Text = "4095"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(68, 236)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(18, 16)
        Me.Label55.TabIndex = 47
        Me.Label55.Text = "0"
        '
        'DAC10ScrollBar
        '
        Me.DAC10ScrollBar.Location = New System.Drawing.Point(92, 236)
        Me.DAC10ScrollBar.Maximum = 4104
        Me.DAC10ScrollBar.Name = "DAC10ScrollBar"
        Me.DAC10ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC10ScrollBar.TabIndex = 46
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(12, 236)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(44, 16)
        Me.Label56.TabIndex = 45
        Me.Label56.Text = "DAC 10"
        '
        'DAC9Control
        '
        Me.DAC9Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC9Control.Location = New System.Drawing.Point(508, 210)
        Me.DAC9Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC9Control.Name = "DAC9Control"
        Me.DAC9Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC9Control.TabIndex = 44
        Me.DAC9Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(468, 212)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(32, 16)
        Me.Label57.TabIndex = 43
        Me.Label57.Text = "4095"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(68, 212)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(18, 16)
        Me.Label58.TabIndex = 42
        Me.Label58.Text = "0"
        '
        'DAC9ScrollBar
        '
        Me.DAC9ScrollBar.Location = New System.Drawing.Point(92, 212)
        Me.DAC9ScrollBar.Maximum = 4104
        Me.DAC9ScrollBar.Name = "DAC9ScrollBar"
        Me.DAC9ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC9ScrollBar.TabIndex = 41
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(12, 212)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 16)
        Me.Label59.TabIndex = 40
        Me.Label59.Text = "DAC 9"
        '
        'DAC8Control
        '
        Me.DAC8Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC8Control.Location = New System.Drawing.Point(508, 186)
        Me.DAC8Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC8Control.Name = "DAC8Control"
        Me.DAC8Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC8Control.TabIndex = 39
        Me.DAC8Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(468, 188)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(32, 16)
        Me.Label60.TabIndex = 38
        Me.Label60.Text = "4095"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(68, 188)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(18, 16)
        Me.Label61.TabIndex = 37
        Me.Label61.Text = "0"
        '
        'DAC8ScrollBar
        '
        Me.DAC8ScrollBar.Location = New System.Drawing.Point(92, 188)
        Me.DAC8ScrollBar.Maximum = 4104
        Me.DAC8ScrollBar.Name = "DAC8ScrollBar"
        Me.DAC8ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC8ScrollBar.TabIndex = 36
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(12, 188)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(40, 16)
        Me.Label62.TabIndex = 35
        Me.Label62.Text = "DAC 8"
        '
        'DAC7Control
        '
        Me.DAC7Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC7Control.Location = New System.Drawing.Point(508, 162)
        Me.DAC7Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC7Control.Name = "DAC7Control"
        Me.DAC7Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC7Control.TabIndex = 34
        Me.DAC7Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(468, 164)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(32, 16)
        Me.Label63.TabIndex = 33
        Me.Label63.Text = "4095"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(68, 164)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(18, 16)
        Me.Label64.TabIndex = 32
        Me.Label64.Text = "0"
        '
        'DAC7ScrollBar
        '
        Me.DAC7ScrollBar.Location = New System.Drawing.Point(92, 164)
        Me.DAC7ScrollBar.Maximum = 4104
        Me.DAC7ScrollBar.Name = "DAC7ScrollBar"
        Me.DAC7ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC7ScrollBar.TabIndex = 31
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(12, 164)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(40, 16)
        Me.Label65.TabIndex = 30
        Me.Label65.Text = "DAC 7"
        '
        'DAC6Control
        '
        Me.DAC6Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC6Control.Location = New System.Drawing.Point(508, 138)
        Me.DAC6Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC6Control.Name = "DAC6Control"
        Me.DAC6Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC6Control.TabIndex = 29
        Me.DAC6Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(468, 140)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(32, 16)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "4095"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(68, 140)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(18, 16)
        Me.Label40.TabIndex = 27
        Me.Label40.Text = "0"
        '
        'DAC6ScrollBar
        '
        Me.DAC6ScrollBar.Location = New System.Drawing.Point(92, 140)
        Me.DAC6ScrollBar.Maximum = 4104
        Me.DAC6ScrollBar.Name = "DAC6ScrollBar"
        Me.DAC6ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC6ScrollBar.TabIndex = 26
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(12, 140)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(40, 16)
        Me.Label41.TabIndex = 25
        Me.Label41.Text = "DAC 6"
        '
        'DAC5Control
        '
        Me.DAC5Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC5Control.Location = New System.Drawing.Point(508, 114)
        Me.DAC5Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC5Control.Name = "DAC5Control"
        Me.DAC5Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC5Control.TabIndex = 24
        Me.DAC5Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(468, 116)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 16)
        Me.Label42.TabIndex = 23
        Me.Label42.Text = "4095"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(68, 116)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(18, 16)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "0"
        '
        'DAC5ScrollBar
        '
        Me.DAC5ScrollBar.Location = New System.Drawing.Point(92, 116)
        Me.DAC5ScrollBar.Maximum = 4104
        Me.DAC5ScrollBar.Name = "DAC5ScrollBar"
        Me.DAC5ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC5ScrollBar.TabIndex = 21
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(12, 116)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 16)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "DAC 5"
        '
        'DAC4Control
        '
        Me.DAC4Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC4Control.Location = New System.Drawing.Point(508, 90)
        Me.DAC4Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC4Control.Name = "DAC4Control"
        Me.DAC4Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC4Control.TabIndex = 19
        Me.DAC4Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(468, 92)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(32, 16)
        Me.Label45.TabIndex = 18
        Me.Label45.Text = "4095"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(68, 92)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(18, 16)
        Me.Label46.TabIndex = 17
        Me.Label46.Text = "0"
        '
        'DAC4ScrollBar
        '
        Me.DAC4ScrollBar.Location = New System.Drawing.Point(92, 92)
        Me.DAC4ScrollBar.Maximum = 4104
        Me.DAC4ScrollBar.Name = "DAC4ScrollBar"
        Me.DAC4ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC4ScrollBar.TabIndex = 16
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(12, 92)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 16)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "DAC 4"
        '
        'DAC3Control
        '
        Me.DAC3Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC3Control.Location = New System.Drawing.Point(508, 66)
        Me.DAC3Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC3Control.Name = "DAC3Control"
        Me.DAC3Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC3Control.TabIndex = 14
        Me.DAC3Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(468, 68)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 16)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = "4095"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(68, 68)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(18, 16)
        Me.Label37.TabIndex = 12
        Me.Label37.Text = "0"
        '
        'DAC3ScrollBar
        '
        Me.DAC3ScrollBar.Location = New System.Drawing.Point(92, 68)
        Me.DAC3ScrollBar.Maximum = 4104
        Me.DAC3ScrollBar.Name = "DAC3ScrollBar"
        Me.DAC3ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC3ScrollBar.TabIndex = 11
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(12, 68)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 16)
        Me.Label38.TabIndex = 10
        Me.Label38.Text = "DAC 3"
        '
        'DAC2Control
        '
        Me.DAC2Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC2Control.Location = New System.Drawing.Point(508, 42)
        Me.DAC2Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC2Control.Name = "DAC2Control"
        Me.DAC2Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC2Control.TabIndex = 9
        Me.DAC2Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(468, 44)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 16)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "4095"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(68, 44)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(18, 16)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "0"
        '
        'DAC2ScrollBar
        '
        Me.DAC2ScrollBar.Location = New System.Drawing.Point(92, 44)
        Me.DAC2ScrollBar.Maximum = 4104
        Me.DAC2ScrollBar.Name = "DAC2ScrollBar"
        Me.DAC2ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC2ScrollBar.TabIndex = 6
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(12, 44)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 16)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "DAC 2"
        '
        'DAC1Control
        '
        Me.DAC1Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAC1Control.Location = New System.Drawing.Point(508, 18)
        Me.DAC1Control.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.DAC1Control.Name = "DAC1Control"
        Me.DAC1Control.Size = New System.Drawing.Size(52, 20)
        Me.DAC1Control.TabIndex = 4
        Me.DAC1Control.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(468, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 16)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "4095"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(68, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(18, 16)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "0"
        '
        'DAC1ScrollBar
        '
        Me.DAC1ScrollBar.Location = New System.Drawing.Point(92, 20)
        Me.DAC1ScrollBar.Maximum = 4104
        Me.DAC1ScrollBar.Name = "DAC1ScrollBar"
        Me.DAC1ScrollBar.Size = New System.Drawing.Size(372, 16)
        Me.DAC1ScrollBar.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(12, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 16)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "DAC 1"
        '
        'ShuttersGroupBox
        '
        Me.ShuttersGroupBox.Controls.Add(Me.Shutter3PulseDurationButton)
        Me.ShuttersGroupBox.Controls.Add(Me.Shutter2PulseDurationButton)
        Me.ShuttersGroupBox.Controls.Add(Me.Shutter1PulseDurationButton)
        Me.ShuttersGroupBox.Controls.Add(Me.Label29)
        Me.ShuttersGroupBox.Controls.Add(Me.Label28)
        Me.ShuttersGroupBox.Controls.Add(Me.Shutter3PulseDurationControl)
        Me.ShuttersGroupBox.Controls.Add(Me.Label26)
        Me.ShuttersGroupBox.Controls.Add(Me.Label27)
        Me.ShuttersGroupBox.Controls.Add(Me.Shutter2PulseDurationControl)
        Me.ShuttersGroupBox.Controls.Add(Me.Label25)
        Me.ShuttersGroupBox.Controls.Add(Me.Label24)
        Me.ShuttersGroupBox.Controls.Add(Me.Shutter1PulseDurationControl)
        Me.ShuttersGroupBox.Controls.Add(Me.Label23)
        Me.ShuttersGroupBox.Controls.Add(Me.Shutter3Switch)
        Me.ShuttersGroupBox.Controls.Add(Me.Label22)
        Me.ShuttersGroupBox.Controls.Add(Me.Shutter2Switch)
        Me.ShuttersGroupBox.Controls.Add(Me.Label21)
        Me.ShuttersGroupBox.Controls.Add(Me.Shutter1Switch)
        Me.ShuttersGroupBox.Controls.Add(Me.Label20)
        Me.ShuttersGroupBox.Controls.Add(Me.ShutterHighVoltageSwitch)
        Me.ShuttersGroupBox.Location = New System.Drawing.Point(8, 8)
        Me.ShuttersGroupBox.Name = "ShuttersGroupBox"
        Me.ShuttersGroupBox.Size = New System.Drawing.Size(756, 168)
        Me.ShuttersGroupBox.TabIndex = 0
        Me.ShuttersGroupBox.TabStop = False
        Me.ShuttersGroupBox.Text = "Shutters"
        '
        'Shutter3PulseDurationButton
        '
        Me.Shutter3PulseDurationButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shutter3PulseDurationButton.Location = New System.Drawing.Point(672, 120)
        Me.Shutter3PulseDurationButton.Name = "Shutter3PulseDurationButton"
        Me.Shutter3PulseDurationButton.Size = New System.Drawing.Size(68, 20)
        Me.Shutter3PulseDurationButton.TabIndex = 19
        Me.Shutter3PulseDurationButton.Text = "Set Value"
        '
        'Shutter2PulseDurationButton
        '
        Me.Shutter2PulseDurationButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shutter2PulseDurationButton.Location = New System.Drawing.Point(672, 92)
        Me.Shutter2PulseDurationButton.Name = "Shutter2PulseDurationButton"
        Me.Shutter2PulseDurationButton.Size = New System.Drawing.Size(68, 20)
        Me.Shutter2PulseDurationButton.TabIndex = 18
        Me.Shutter2PulseDurationButton.Text = "Set Value"
        '
        'Shutter1PulseDurationButton
        '
        Me.Shutter1PulseDurationButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shutter1PulseDurationButton.Location = New System.Drawing.Point(672, 64)
        Me.Shutter1PulseDurationButton.Name = "Shutter1PulseDurationButton"
        Me.Shutter1PulseDurationButton.Size = New System.Drawing.Size(68, 20)
        Me.Shutter1PulseDurationButton.TabIndex = 17
        Me.Shutter1PulseDurationButton.Text = "Set Value"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(632, 124)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 16)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "ms"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(432, 124)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(128, 16)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "Shutter 3 Pulse Duration"
        '
        'Shutter3PulseDurationControl
        '
        Me.Shutter3PulseDurationControl.DecimalPlaces = 1
        Me.Shutter3PulseDurationControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shutter3PulseDurationControl.Location = New System.Drawing.Point(572, 120)
        Me.Shutter3PulseDurationControl.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.Shutter3PulseDurationControl.Name = "Shutter3PulseDurationControl"
        Me.Shutter3PulseDurationControl.Size = New System.Drawing.Size(56, 20)
        Me.Shutter3PulseDurationControl.TabIndex = 14
        Me.Shutter3PulseDurationControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shutter3PulseDurationControl.Value = New Decimal(New Integer() {17, 0, 0, 65536})
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(432, 96)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 16)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Shutter 2 Pulse Duration"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(632, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 16)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "ms"
        '
        'Shutter2PulseDurationControl
        '
        Me.Shutter2PulseDurationControl.DecimalPlaces = 1
        Me.Shutter2PulseDurationControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shutter2PulseDurationControl.Location = New System.Drawing.Point(572, 92)
        Me.Shutter2PulseDurationControl.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.Shutter2PulseDurationControl.Name = "Shutter2PulseDurationControl"
        Me.Shutter2PulseDurationControl.Size = New System.Drawing.Size(56, 20)
        Me.Shutter2PulseDurationControl.TabIndex = 11
        Me.Shutter2PulseDurationControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shutter2PulseDurationControl.Value = New Decimal(New Integer() {17, 0, 0, 65536})
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(432, 68)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(128, 16)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "Shutter 1 Pulse Duration"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(632, 68)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 16)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "ms"
        '
        'Shutter1PulseDurationControl
        '
        Me.Shutter1PulseDurationControl.DecimalPlaces = 1
        Me.Shutter1PulseDurationControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shutter1PulseDurationControl.Location = New System.Drawing.Point(572, 64)
        Me.Shutter1PulseDurationControl.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.Shutter1PulseDurationControl.Name = "Shutter1PulseDurationControl"
        Me.Shutter1PulseDurationControl.Size = New System.Drawing.Size(56, 20)
        Me.Shutter1PulseDurationControl.TabIndex = 8
        Me.Shutter1PulseDurationControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shutter1PulseDurationControl.Value = New Decimal(New Integer() {17, 0, 0, 65536})
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(324, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(68, 28)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "Shutter 3"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Shutter3Switch
        '
        Me.Shutter3Switch.Caption = "Closed"
        Me.Shutter3Switch.CaptionBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Shutter3Switch.CaptionForeColor = System.Drawing.SystemColors.WindowText
        Me.Shutter3Switch.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.Shutter3Switch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shutter3Switch.Location = New System.Drawing.Point(332, 52)
        Me.Shutter3Switch.Name = "Shutter3Switch"
        Me.Shutter3Switch.Size = New System.Drawing.Size(52, 108)
        Me.Shutter3Switch.TabIndex = 6
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(252, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 28)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Shutter 2"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Shutter2Switch
        '
        Me.Shutter2Switch.Caption = "Closed"
        Me.Shutter2Switch.CaptionBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Shutter2Switch.CaptionForeColor = System.Drawing.SystemColors.WindowText
        Me.Shutter2Switch.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.Shutter2Switch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shutter2Switch.Location = New System.Drawing.Point(260, 52)
        Me.Shutter2Switch.Name = "Shutter2Switch"
        Me.Shutter2Switch.Size = New System.Drawing.Size(52, 108)
        Me.Shutter2Switch.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(180, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 28)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Shutter 1"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Shutter1Switch
        '
        Me.Shutter1Switch.Caption = "Closed"
        Me.Shutter1Switch.CaptionBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Shutter1Switch.CaptionForeColor = System.Drawing.SystemColors.WindowText
        Me.Shutter1Switch.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.Shutter1Switch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shutter1Switch.Location = New System.Drawing.Point(188, 52)
        Me.Shutter1Switch.Name = "Shutter1Switch"
        Me.Shutter1Switch.Size = New System.Drawing.Size(52, 108)
        Me.Shutter1Switch.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(128, 28)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Shutter High Voltage Pulse Generation Circuit"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShutterHighVoltageSwitch
        '
        Me.ShutterHighVoltageSwitch.Caption = "Off"
        Me.ShutterHighVoltageSwitch.CaptionBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ShutterHighVoltageSwitch.CaptionForeColor = System.Drawing.SystemColors.WindowText
        Me.ShutterHighVoltageSwitch.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.ShutterHighVoltageSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShutterHighVoltageSwitch.Location = New System.Drawing.Point(52, 52)
        Me.ShutterHighVoltageSwitch.Name = "ShutterHighVoltageSwitch"
        Me.ShutterHighVoltageSwitch.Size = New System.Drawing.Size(52, 108)
        Me.ShutterHighVoltageSwitch.TabIndex = 0
        Me.ShutterHighVoltageSwitch.Value = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DigitalIOSwitchPanel)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1008, 634)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Digital Inputs/Outputs & Switches"
        '
        'DigitalIOSwitchPanel
        '
        Me.DigitalIOSwitchPanel.Controls.Add(Me.GroupBox4)
        Me.DigitalIOSwitchPanel.Controls.Add(Me.GroupBox3)
        Me.DigitalIOSwitchPanel.Controls.Add(Me.DigitalInputsGroupBox)
        Me.DigitalIOSwitchPanel.Location = New System.Drawing.Point(4, 4)
        Me.DigitalIOSwitchPanel.Name = "DigitalIOSwitchPanel"
        Me.DigitalIOSwitchPanel.Size = New System.Drawing.Size(1000, 512)
        Me.DigitalIOSwitchPanel.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DigitalOutput7Control)
        Me.GroupBox4.Controls.Add(Me.DigitalOutput6Control)
        Me.GroupBox4.Controls.Add(Me.DigitalOutput5Control)
        Me.GroupBox4.Controls.Add(Me.DigitalOutput4Control)
        Me.GroupBox4.Controls.Add(Me.DigitalOutput3Control)
        Me.GroupBox4.Controls.Add(Me.DigitalOutput2Control)
        Me.GroupBox4.Controls.Add(Me.DigitalOutput1Control)
        Me.GroupBox4.Controls.Add(Me.DigitalOutput0Control)
        Me.GroupBox4.Controls.Add(Me.Label84)
        Me.GroupBox4.Controls.Add(Me.DigitalOutputLed7)
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Controls.Add(Me.DigitalOutputLed6)
        Me.GroupBox4.Controls.Add(Me.Label86)
        Me.GroupBox4.Controls.Add(Me.DigitalOutputLed5)
        Me.GroupBox4.Controls.Add(Me.Label87)
        Me.GroupBox4.Controls.Add(Me.DigitalOutputLed4)
        Me.GroupBox4.Controls.Add(Me.Label88)
        Me.GroupBox4.Controls.Add(Me.DigitalOutputLed3)
        Me.GroupBox4.Controls.Add(Me.Label89)
        Me.GroupBox4.Controls.Add(Me.DigitalOutputLed2)
        Me.GroupBox4.Controls.Add(Me.Label90)
        Me.GroupBox4.Controls.Add(Me.DigitalOutputLed1)
        Me.GroupBox4.Controls.Add(Me.Label91)
        Me.GroupBox4.Controls.Add(Me.DigitalOutputLed0)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(8, 268)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(548, 124)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Digital Outputs"
        '
        'DigitalOutput7Control
        '
        Me.DigitalOutput7Control.Location = New System.Drawing.Point(116, 44)
        Me.DigitalOutput7Control.Name = "DigitalOutput7Control"
        Me.DigitalOutput7Control.Size = New System.Drawing.Size(20, 20)
        Me.DigitalOutput7Control.TabIndex = 24
        '
        'DigitalOutput6Control
        '
        Me.DigitalOutput6Control.Location = New System.Drawing.Point(172, 44)
        Me.DigitalOutput6Control.Name = "DigitalOutput6Control"
        Me.DigitalOutput6Control.Size = New System.Drawing.Size(20, 20)
        Me.DigitalOutput6Control.TabIndex = 23
        '
        'DigitalOutput5Control
        '
        Me.DigitalOutput5Control.Location = New System.Drawing.Point(228, 44)
        Me.DigitalOutput5Control.Name = "DigitalOutput5Control"
        Me.DigitalOutput5Control.Size = New System.Drawing.Size(20, 20)
        Me.DigitalOutput5Control.TabIndex = 22
        '
        'DigitalOutput4Control
        '
        Me.DigitalOutput4Control.Location = New System.Drawing.Point(284, 44)
        Me.DigitalOutput4Control.Name = "DigitalOutput4Control"
        Me.DigitalOutput4Control.Size = New System.Drawing.Size(20, 20)
        Me.DigitalOutput4Control.TabIndex = 21
        '
        'DigitalOutput3Control
        '
        Me.DigitalOutput3Control.Location = New System.Drawing.Point(340, 44)
        Me.DigitalOutput3Control.Name = "DigitalOutput3Control"
        Me.DigitalOutput3Control.Size = New System.Drawing.Size(20, 20)
        Me.DigitalOutput3Control.TabIndex = 20
        '
        'DigitalOutput2Control
        '
        Me.DigitalOutput2Control.Location = New System.Drawing.Point(396, 44)
        Me.DigitalOutput2Control.Name = "DigitalOutput2Control"
        Me.DigitalOutput2Control.Size = New System.Drawing.Size(20, 20)
        Me.DigitalOutput2Control.TabIndex = 19
        '
        'DigitalOutput1Control
        '
        Me.DigitalOutput1Control.Location = New System.Drawing.Point(452, 44)
        Me.DigitalOutput1Control.Name = "DigitalOutput1Control"
        Me.DigitalOutput1Control.Size = New System.Drawing.Size(20, 20)
        Me.DigitalOutput1Control.TabIndex = 18
        '
        'DigitalOutput0Control
        '
        Me.DigitalOutput0Control.Location = New System.Drawing.Point(508, 44)
        Me.DigitalOutput0Control.Name = "DigitalOutput0Control"
        Me.DigitalOutput0Control.Size = New System.Drawing.Size(20, 20)
        Me.DigitalOutput0Control.TabIndex = 17
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(108, 20)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(28, 16)
        Me.Label84.TabIndex = 16
        Me.Label84.Text = "Bit 7"
        '
        'DigitalOutputLed7
        '
        Me.DigitalOutputLed7.Location = New System.Drawing.Point(104, 80)
        Me.DigitalOutputLed7.Name = "DigitalOutputLed7"
        Me.DigitalOutputLed7.OnColor = System.Drawing.Color.Red
        Me.DigitalOutputLed7.Size = New System.Drawing.Size(36, 36)
        Me.DigitalOutputLed7.TabIndex = 15
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(164, 20)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(28, 16)
        Me.Label85.TabIndex = 14
        Me.Label85.Text = "Bit 6"
        '
        'DigitalOutputLed6
        '
        Me.DigitalOutputLed6.Location = New System.Drawing.Point(160, 80)
        Me.DigitalOutputLed6.Name = "DigitalOutputLed6"
        Me.DigitalOutputLed6.OnColor = System.Drawing.Color.Red
        Me.DigitalOutputLed6.Size = New System.Drawing.Size(36, 36)
        Me.DigitalOutputLed6.TabIndex = 13
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(220, 20)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(28, 16)
        Me.Label86.TabIndex = 12
        Me.Label86.Text = "Bit 5"
        '
        'DigitalOutputLed5
        '
        Me.DigitalOutputLed5.Location = New System.Drawing.Point(216, 80)
        Me.DigitalOutputLed5.Name = "DigitalOutputLed5"
        Me.DigitalOutputLed5.OnColor = System.Drawing.Color.Red
        Me.DigitalOutputLed5.Size = New System.Drawing.Size(36, 36)
        Me.DigitalOutputLed5.TabIndex = 11
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(276, 20)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(28, 16)
        Me.Label87.TabIndex = 10
        Me.Label87.Text = "Bit 4"
        '
        'DigitalOutputLed4
        '
        Me.DigitalOutputLed4.Location = New System.Drawing.Point(272, 80)
        Me.DigitalOutputLed4.Name = "DigitalOutputLed4"
        Me.DigitalOutputLed4.OnColor = System.Drawing.Color.Red
        Me.DigitalOutputLed4.Size = New System.Drawing.Size(36, 36)
        Me.DigitalOutputLed4.TabIndex = 9
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(332, 20)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(28, 16)
        Me.Label88.TabIndex = 8
        Me.Label88.Text = "Bit 3"
        '
        'DigitalOutputLed3
        '
        Me.DigitalOutputLed3.Location = New System.Drawing.Point(328, 80)
        Me.DigitalOutputLed3.Name = "DigitalOutputLed3"
        Me.DigitalOutputLed3.OnColor = System.Drawing.Color.Red
        Me.DigitalOutputLed3.Size = New System.Drawing.Size(36, 36)
        Me.DigitalOutputLed3.TabIndex = 7
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(388, 18)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(28, 16)
        Me.Label89.TabIndex = 6
        Me.Label89.Text = "Bit 2"
        '
        'DigitalOutputLed2
        '
        Me.DigitalOutputLed2.Location = New System.Drawing.Point(384, 80)
        Me.DigitalOutputLed2.Name = "DigitalOutputLed2"
        Me.DigitalOutputLed2.OnColor = System.Drawing.Color.Red
        Me.DigitalOutputLed2.Size = New System.Drawing.Size(36, 36)
        Me.DigitalOutputLed2.TabIndex = 5
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(444, 20)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(28, 16)
        Me.Label90.TabIndex = 4
        Me.Label90.Text = "Bit 1"
        '
        'DigitalOutputLed1
        '
        Me.DigitalOutputLed1.Location = New System.Drawing.Point(440, 80)
        Me.DigitalOutputLed1.Name = "DigitalOutputLed1"
        Me.DigitalOutputLed1.OnColor = System.Drawing.Color.Red
        Me.DigitalOutputLed1.Size = New System.Drawing.Size(36, 36)
        Me.DigitalOutputLed1.TabIndex = 3
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(500, 20)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(28, 16)
        Me.Label91.TabIndex = 2
        Me.Label91.Text = "Bit 0"
        '
        'DigitalOutputLed0
        '
        Me.DigitalOutputLed0.Location = New System.Drawing.Point(496, 80)
        Me.DigitalOutputLed0.Name = "DigitalOutputLed0"
        Me.DigitalOutputLed0.OnColor = System.Drawing.Color.Red
        Me.DigitalOutputLed0.Size = New System.Drawing.Size(36, 36)
        Me.DigitalOutputLed0.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.KnobBoxSwitch7)
        Me.GroupBox3.Controls.Add(Me.Label83)
        Me.GroupBox3.Controls.Add(Me.KnobBoxSwitch6)
        Me.GroupBox3.Controls.Add(Me.Label82)
        Me.GroupBox3.Controls.Add(Me.KnobBoxSwitch5)
        Me.GroupBox3.Controls.Add(Me.Label81)
        Me.GroupBox3.Controls.Add(Me.KnobBoxSwitch4)
        Me.GroupBox3.Controls.Add(Me.Label80)
        Me.GroupBox3.Controls.Add(Me.KnobBoxSwitch3)
        Me.GroupBox3.Controls.Add(Me.Label79)
        Me.GroupBox3.Controls.Add(Me.KnobBoxSwitch2)
        Me.GroupBox3.Controls.Add(Me.Label78)
        Me.GroupBox3.Controls.Add(Me.KnobBoxSwitch1)
        Me.GroupBox3.Controls.Add(Me.Label77)
        Me.GroupBox3.Controls.Add(Me.KnobBoxSwitch0)
        Me.GroupBox3.Controls.Add(Me.Label76)
        Me.GroupBox3.Controls.Add(Me.ReadKnobBoxSwitchesButton)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 116)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(548, 136)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Knob Box Switches"
        '
        'KnobBoxSwitch7
        '
        Me.KnobBoxSwitch7.CaptionBackColor = System.Drawing.SystemColors.Control
        Me.KnobBoxSwitch7.CaptionForeColor = System.Drawing.SystemColors.ControlText
        Me.KnobBoxSwitch7.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.KnobBoxSwitch7.Enabled = False
        Me.KnobBoxSwitch7.Location = New System.Drawing.Point(104, 48)
        Me.KnobBoxSwitch7.Name = "KnobBoxSwitch7"
        Me.KnobBoxSwitch7.Size = New System.Drawing.Size(32, 76)
        Me.KnobBoxSwitch7.TabIndex = 18
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(96, 24)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(48, 16)
        Me.Label83.TabIndex = 17
        Me.Label83.Text = "Switch 7"
        '
        'KnobBoxSwitch6
        '
        Me.KnobBoxSwitch6.CaptionBackColor = System.Drawing.SystemColors.Control
        Me.KnobBoxSwitch6.CaptionForeColor = System.Drawing.SystemColors.ControlText
        Me.KnobBoxSwitch6.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.KnobBoxSwitch6.Enabled = False
        Me.KnobBoxSwitch6.Location = New System.Drawing.Point(160, 48)
        Me.KnobBoxSwitch6.Name = "KnobBoxSwitch6"
        Me.KnobBoxSwitch6.Size = New System.Drawing.Size(32, 76)
        Me.KnobBoxSwitch6.TabIndex = 16
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(152, 24)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(48, 16)
        Me.Label82.TabIndex = 15
        Me.Label82.Text = "Switch 6"
        '
        'KnobBoxSwitch5
        '
        Me.KnobBoxSwitch5.CaptionBackColor = System.Drawing.SystemColors.Control
        Me.KnobBoxSwitch5.CaptionForeColor = System.Drawing.SystemColors.ControlText
        Me.KnobBoxSwitch5.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.KnobBoxSwitch5.Enabled = False
        Me.KnobBoxSwitch5.Location = New System.Drawing.Point(216, 48)
        Me.KnobBoxSwitch5.Name = "KnobBoxSwitch5"
        Me.KnobBoxSwitch5.Size = New System.Drawing.Size(32, 76)
        Me.KnobBoxSwitch5.TabIndex = 14
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(208, 24)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(48, 16)
        Me.Label81.TabIndex = 13
        Me.Label81.Text = "Switch 5"
        '
        'KnobBoxSwitch4
        '
        Me.KnobBoxSwitch4.CaptionBackColor = System.Drawing.SystemColors.Control
        Me.KnobBoxSwitch4.CaptionForeColor = System.Drawing.SystemColors.ControlText
        Me.KnobBoxSwitch4.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.KnobBoxSwitch4.Enabled = False
        Me.KnobBoxSwitch4.Location = New System.Drawing.Point(272, 48)
        Me.KnobBoxSwitch4.Name = "KnobBoxSwitch4"
        Me.KnobBoxSwitch4.Size = New System.Drawing.Size(32, 76)
        Me.KnobBoxSwitch4.TabIndex = 12
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(264, 24)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(48, 16)
        Me.Label80.TabIndex = 11
        Me.Label80.Text = "Switch 4"
        '
        'KnobBoxSwitch3
        '
        Me.KnobBoxSwitch3.CaptionBackColor = System.Drawing.SystemColors.Control
        Me.KnobBoxSwitch3.CaptionForeColor = System.Drawing.SystemColors.ControlText
        Me.KnobBoxSwitch3.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.KnobBoxSwitch3.Enabled = False
        Me.KnobBoxSwitch3.Location = New System.Drawing.Point(328, 48)
        Me.KnobBoxSwitch3.Name = "KnobBoxSwitch3"
        Me.KnobBoxSwitch3.Size = New System.Drawing.Size(32, 76)
        Me.KnobBoxSwitch3.TabIndex = 10
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(320, 24)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(48, 16)
        Me.Label79.TabIndex = 9
        Me.Label79.Text = "Switch 3"
        '
        'KnobBoxSwitch2
        '
        Me.KnobBoxSwitch2.CaptionBackColor = System.Drawing.SystemColors.Control
        Me.KnobBoxSwitch2.CaptionForeColor = System.Drawing.SystemColors.ControlText
        Me.KnobBoxSwitch2.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.KnobBoxSwitch2.Enabled = False
        Me.KnobBoxSwitch2.Location = New System.Drawing.Point(384, 48)
        Me.KnobBoxSwitch2.Name = "KnobBoxSwitch2"
        Me.KnobBoxSwitch2.Size = New System.Drawing.Size(32, 76)
        Me.KnobBoxSwitch2.TabIndex = 8
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(376, 24)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(48, 16)
        Me.Label78.TabIndex = 7
        Me.Label78.Text = "Switch 2"
        '
        'KnobBoxSwitch1
        '
        Me.KnobBoxSwitch1.CaptionBackColor = System.Drawing.SystemColors.Control
        Me.KnobBoxSwitch1.CaptionForeColor = System.Drawing.SystemColors.ControlText
        Me.KnobBoxSwitch1.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.KnobBoxSwitch1.Enabled = False
        Me.KnobBoxSwitch1.Location = New System.Drawing.Point(440, 48)
        Me.KnobBoxSwitch1.Name = "KnobBoxSwitch1"
        Me.KnobBoxSwitch1.Size = New System.Drawing.Size(32, 76)
        Me.KnobBoxSwitch1.TabIndex = 6
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(432, 24)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(48, 16)
        Me.Label77.TabIndex = 5
        Me.Label77.Text = "Switch 1"
        '
        'KnobBoxSwitch0
        '
        Me.KnobBoxSwitch0.CaptionBackColor = System.Drawing.SystemColors.Control
        Me.KnobBoxSwitch0.CaptionForeColor = System.Drawing.SystemColors.ControlText
        Me.KnobBoxSwitch0.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top
        Me.KnobBoxSwitch0.Enabled = False
        Me.KnobBoxSwitch0.Location = New System.Drawing.Point(496, 48)
        Me.KnobBoxSwitch0.Name = "KnobBoxSwitch0"
        Me.KnobBoxSwitch0.Size = New System.Drawing.Size(32, 76)
        Me.KnobBoxSwitch0.TabIndex = 4
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(488, 24)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(48, 16)
        Me.Label76.TabIndex = 3
        Me.Label76.Text = "Switch 0"
        '
        'ReadKnobBoxSwitchesButton
        '
        Me.ReadKnobBoxSwitchesButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadKnobBoxSwitchesButton.Location = New System.Drawing.Point(12, 24)
        Me.ReadKnobBoxSwitchesButton.Name = "ReadKnobBoxSwitchesButton"
        Me.ReadKnobBoxSwitchesButton.Size = New System.Drawing.Size(68, 56)
        Me.ReadKnobBoxSwitchesButton.TabIndex = 0
        Me.ReadKnobBoxSwitchesButton.Text = "Read the Knob Box Switches"
        '
        'DigitalInputsGroupBox
        '
        Me.DigitalInputsGroupBox.Controls.Add(Me.Label75)
        Me.DigitalInputsGroupBox.Controls.Add(Me.DigitalInputLed7)
        Me.DigitalInputsGroupBox.Controls.Add(Me.Label74)
        Me.DigitalInputsGroupBox.Controls.Add(Me.DigitalInputLed6)
        Me.DigitalInputsGroupBox.Controls.Add(Me.Label73)
        Me.DigitalInputsGroupBox.Controls.Add(Me.DigitalInputLed5)
        Me.DigitalInputsGroupBox.Controls.Add(Me.Label72)
        Me.DigitalInputsGroupBox.Controls.Add(Me.DigitalInputLed4)
        Me.DigitalInputsGroupBox.Controls.Add(Me.Label71)
        Me.DigitalInputsGroupBox.Controls.Add(Me.DigitalInputLed3)
        Me.DigitalInputsGroupBox.Controls.Add(Me.Label70)
        Me.DigitalInputsGroupBox.Controls.Add(Me.DigitalInputLed2)
        Me.DigitalInputsGroupBox.Controls.Add(Me.Label69)
        Me.DigitalInputsGroupBox.Controls.Add(Me.DigitalInputLed1)
        Me.DigitalInputsGroupBox.Controls.Add(Me.Label68)
        Me.DigitalInputsGroupBox.Controls.Add(Me.DigitalInputLed0)
        Me.DigitalInputsGroupBox.Controls.Add(Me.ReadDigitalInputsButton)
        Me.DigitalInputsGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DigitalInputsGroupBox.Location = New System.Drawing.Point(8, 8)
        Me.DigitalInputsGroupBox.Name = "DigitalInputsGroupBox"
        Me.DigitalInputsGroupBox.Size = New System.Drawing.Size(548, 88)
        Me.DigitalInputsGroupBox.TabIndex = 0
        Me.DigitalInputsGroupBox.TabStop = False
        Me.DigitalInputsGroupBox.Text = "Digital Inputs"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(108, 20)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(28, 16)
        Me.Label75.TabIndex = 16
        Me.Label75.Text = "Bit 7"
        '
        'DigitalInputLed7
        '
        Me.DigitalInputLed7.Location = New System.Drawing.Point(104, 44)
        Me.DigitalInputLed7.Name = "DigitalInputLed7"
        Me.DigitalInputLed7.OnColor = System.Drawing.Color.Red
        Me.DigitalInputLed7.Size = New System.Drawing.Size(36, 36)
        Me.DigitalInputLed7.TabIndex = 15
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(164, 20)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(28, 16)
        Me.Label74.TabIndex = 14
        Me.Label74.Text = "Bit 6"
        '
        'DigitalInputLed6
        '
        Me.DigitalInputLed6.Location = New System.Drawing.Point(160, 44)
        Me.DigitalInputLed6.Name = "DigitalInputLed6"
        Me.DigitalInputLed6.OnColor = System.Drawing.Color.Red
        Me.DigitalInputLed6.Size = New System.Drawing.Size(36, 36)
        Me.DigitalInputLed6.TabIndex = 13
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(220, 20)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(28, 16)
        Me.Label73.TabIndex = 12
        Me.Label73.Text = "Bit 5"
        '
        'DigitalInputLed5
        '
        Me.DigitalInputLed5.Location = New System.Drawing.Point(216, 44)
        Me.DigitalInputLed5.Name = "DigitalInputLed5"
        Me.DigitalInputLed5.OnColor = System.Drawing.Color.Red
        Me.DigitalInputLed5.Size = New System.Drawing.Size(36, 36)
        Me.DigitalInputLed5.TabIndex = 11
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(276, 20)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(28, 16)
        Me.Label72.TabIndex = 10
        Me.Label72.Text = "Bit 4"
        '
        'DigitalInputLed4
        '
        Me.DigitalInputLed4.Location = New System.Drawing.Point(272, 44)
        Me.DigitalInputLed4.Name = "DigitalInputLed4"
        Me.DigitalInputLed4.OnColor = System.Drawing.Color.Red
        Me.DigitalInputLed4.Size = New System.Drawing.Size(36, 36)
        Me.DigitalInputLed4.TabIndex = 9
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(332, 20)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(28, 16)
        Me.Label71.TabIndex = 8
        Me.Label71.Text = "Bit 3"
        '
        'DigitalInputLed3
        '
        Me.DigitalInputLed3.Location = New System.Drawing.Point(328, 44)
        Me.DigitalInputLed3.Name = "DigitalInputLed3"
        Me.DigitalInputLed3.OnColor = System.Drawing.Color.Red
        Me.DigitalInputLed3.Size = New System.Drawing.Size(36, 36)
        Me.DigitalInputLed3.TabIndex = 7
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(388, 18)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(28, 16)
        Me.Label70.TabIndex = 6
        Me.Label70.Text = "Bit 2"
        '
        'DigitalInputLed2
        '
        Me.DigitalInputLed2.Location = New System.Drawing.Point(384, 44)
        Me.DigitalInputLed2.Name = "DigitalInputLed2"
        Me.DigitalInputLed2.OnColor = System.Drawing.Color.Red
        Me.DigitalInputLed2.Size = New System.Drawing.Size(36, 36)
        Me.DigitalInputLed2.TabIndex = 5
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(444, 20)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(28, 16)
        Me.Label69.TabIndex = 4
        Me.Label69.Text = "Bit 1"
        '
        'DigitalInputLed1
        '
        Me.DigitalInputLed1.Location = New System.Drawing.Point(440, 44)
        Me.DigitalInputLed1.Name = "DigitalInputLed1"
        Me.DigitalInputLed1.OnColor = System.Drawing.Color.Red
        Me.DigitalInputLed1.Size = New System.Drawing.Size(36, 36)
        Me.DigitalInputLed1.TabIndex = 3
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(500, 20)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(28, 16)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "Bit 0"
        '
        'DigitalInputLed0
        '
        Me.DigitalInputLed0.Location = New System.Drawing.Point(496, 44)
        Me.DigitalInputLed0.Name = "DigitalInputLed0"
        Me.DigitalInputLed0.OnColor = System.Drawing.Color.Red
        Me.DigitalInputLed0.Size = New System.Drawing.Size(36, 36)
        Me.DigitalInputLed0.TabIndex = 1
        '
        'ReadDigitalInputsButton
        '
        Me.ReadDigitalInputsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadDigitalInputsButton.Location = New System.Drawing.Point(12, 24)
        Me.ReadDigitalInputsButton.Name = "ReadDigitalInputsButton"
        Me.ReadDigitalInputsButton.Size = New System.Drawing.Size(68, 56)
        Me.ReadDigitalInputsButton.TabIndex = 0
        Me.ReadDigitalInputsButton.Text = "Read the Digital Inputs"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1060, 697)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "Device Control Box 1.1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.ParityControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopBitsControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBitsControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaudRateControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialPortControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.MotorPanel.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.MotorYHomeBackoffControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorZHomeBackoffControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorXHomeBackoffControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorHomeSpeedControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.MotorYMoveRelativeControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorYMoveAbsoluteControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorXMoveRelativeControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorZMoveRelativeControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorXMoveAbsoluteControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorZMoveAbsoluteControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorMoveModeSwitch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.MotorXInitialPositionControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorYInitialPositionControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorXAccelerationControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorYAccelerationControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorXSpeedControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorYSpeedControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorZInitialPositionControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorZAccelerationControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorZSpeedControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.ShutterDACPanel.ResumeLayout(False)
        Me.DACsGroupBox.ResumeLayout(False)
        CType(Me.DACTriStateSwitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC12Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC11Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC10Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC9Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC8Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC7Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC6Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC5Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC4Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC3Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC2Control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAC1Control, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShuttersGroupBox.ResumeLayout(False)
        CType(Me.Shutter3PulseDurationControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shutter2PulseDurationControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shutter1PulseDurationControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shutter3Switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shutter2Switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shutter1Switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShutterHighVoltageSwitch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.DigitalIOSwitchPanel.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DigitalOutputLed7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalOutputLed6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalOutputLed5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalOutputLed4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalOutputLed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalOutputLed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalOutputLed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalOutputLed0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.KnobBoxSwitch7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KnobBoxSwitch6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KnobBoxSwitch5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KnobBoxSwitch4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KnobBoxSwitch3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KnobBoxSwitch2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KnobBoxSwitch1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KnobBoxSwitch0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DigitalInputsGroupBox.ResumeLayout(False)
        CType(Me.DigitalInputLed7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalInputLed6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalInputLed5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalInputLed4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalInputLed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalInputLed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalInputLed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalInputLed0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region



End Class
