Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents MotorResistance As System.Windows.Forms.TrackBar
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents AccelerationAtStartup As System.Windows.Forms.TrackBar
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonA12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonA11 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents AccelRange_High As System.Windows.Forms.RadioButton
    Friend WithEvents AccelRange_Low As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents SpeedStatus2 As System.Windows.Forms.Label
    Friend WithEvents readDataOne As System.Windows.Forms.Button
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents ApplicationInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents ReadDataContinuous As System.Windows.Forms.CheckBox
    Friend WithEvents ContinuousDataRead As System.Windows.Forms.Timer
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents TextSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiggerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Direction_ABC As System.Windows.Forms.RadioButton
    Friend WithEvents Direction_ACB As System.Windows.Forms.RadioButton
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents PwmInputFreq_Low As System.Windows.Forms.RadioButton
    Friend WithEvents PwmInputFreq_High As System.Windows.Forms.RadioButton
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents ExtendLockDetectMask_Enabled As System.Windows.Forms.RadioButton
    Friend WithEvents ExtendLockDetectMask_Disabled As System.Windows.Forms.RadioButton
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents MaxStartCurrent_Enabled As System.Windows.Forms.RadioButton
    Friend WithEvents MaxStartCurrent_Disabled As System.Windows.Forms.RadioButton
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents StartupMode_2pulseIpd As System.Windows.Forms.RadioButton
    Friend WithEvents StartupMode_6pulseIpd As System.Windows.Forms.RadioButton
    Friend WithEvents Panel32 As System.Windows.Forms.Panel

End Class
