Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents DigitalOutput0Control As System.Windows.Forms.CheckBox
    Friend WithEvents DigitalOutput1Control As System.Windows.Forms.CheckBox
    Friend WithEvents DigitalOutput2Control As System.Windows.Forms.CheckBox
    Friend WithEvents DigitalOutput3Control As System.Windows.Forms.CheckBox
    Friend WithEvents DigitalOutput4Control As System.Windows.Forms.CheckBox
    Friend WithEvents DigitalOutput5Control As System.Windows.Forms.CheckBox
    Friend WithEvents DigitalOutput6Control As System.Windows.Forms.CheckBox
    Friend WithEvents DigitalOutput7Control As System.Windows.Forms.CheckBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents MotorGroupControl As System.Windows.Forms.ComboBox
    Friend WithEvents MotorXHomeButton As System.Windows.Forms.Button
    Friend WithEvents MotorYHomeButton As System.Windows.Forms.Button
    Friend WithEvents MotorZHomeButton As System.Windows.Forms.Button
    Friend WithEvents AllMotorsHomeButton As System.Windows.Forms.Button
    Friend WithEvents MotorXHomeBackoffControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorYHomeBackoffControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorZHomeBackoffControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents MotorHomeSpeedControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MotorHomeSpeedButton As System.Windows.Forms.Button

End Class
