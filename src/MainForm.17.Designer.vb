Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel91 As System.Windows.Forms.Panel
    Friend WithEvents SpeedInputOff_19p5 As System.Windows.Forms.RadioButton
    Friend WithEvents SpeedInputOff_12p8 As System.Windows.Forms.RadioButton
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents SpeedInputOff_5p8 As System.Windows.Forms.RadioButton
    Friend WithEvents SpeedInputOff_9p7 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel92 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton167 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton168 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton169 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton170 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel87 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton145 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton146 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton147 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton148 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel90 As System.Windows.Forms.Panel
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents SlightMoveControlDemand As System.Windows.Forms.TrackBar
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents CissFalling As System.Windows.Forms.TrackBar
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents VbbCurrentRatio_DS As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Panel97 As System.Windows.Forms.Panel
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents SpeedControl_ClosedLoop As System.Windows.Forms.RadioButton
    Friend WithEvents SpeedControl_OpenLoop As System.Windows.Forms.RadioButton
    Friend WithEvents Panel98 As System.Windows.Forms.Panel
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents DigitalSpeedMode_Clock As System.Windows.Forms.RadioButton
    Friend WithEvents DigitalSpeedMode_PWM As System.Windows.Forms.RadioButton
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents SoftOff_Disabled As System.Windows.Forms.RadioButton
    Friend WithEvents SoftOff_Enabled As System.Windows.Forms.RadioButton
    Friend WithEvents Panel99 As System.Windows.Forms.Panel
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents SoftOn_Enabled As System.Windows.Forms.RadioButton
    Friend WithEvents SoftOn_Disabled As System.Windows.Forms.RadioButton
    Friend WithEvents Panel101 As System.Windows.Forms.Panel
    Friend WithEvents Label223 As System.Windows.Forms.Label

End Class
