Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents OffTime_DS As TrackBar
    Friend WithEvents Label318 As Label
    Friend WithEvents LabelONTIME As Label
    Friend WithEvents OnTime_DS As TrackBar
    Friend WithEvents Label319 As Label
    Friend WithEvents TimerSS As Timer
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents TabPage20 As TabPage
    Friend WithEvents Timer2 As Timer
    Friend WithEvents CheckBox72 As CheckBox
    Friend WithEvents Label157 As Label
    Friend WithEvents TabPage21_DS As TabPage
    Friend WithEvents Label170 As Label
    Friend WithEvents SpeedResponseTimeConstant_FreqToRPM As TrackBar
    Friend WithEvents Label117 As Label
    Friend WithEvents AppliedDutyStatus As Label
    Friend WithEvents Label118 As Label
    Friend WithEvents Label411 As Label
    Friend WithEvents SpeedStatus1 As Label
    Friend WithEvents PhaseAngleStatus As Label
    Friend WithEvents QCurrentStatus As Label
    Friend WithEvents Label293 As Label
    Friend WithEvents Label291 As Label
    Friend WithEvents Label204 As Label
    Friend WithEvents Button227 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents Label410 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Button125 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents Label58 As Label
    Friend WithEvents Label463 As Label
    Friend WithEvents TextBox62 As TextBox
    Friend WithEvents Panel108 As Panel
    Friend WithEvents Label234 As Label
    Friend WithEvents TrackBar35_DS As TrackBar
    Friend WithEvents Panel109 As Panel
    Friend WithEvents Label236 As Label
    Friend WithEvents TrackBar36 As TrackBar
    Friend WithEvents SelectPortToolStripMenuItem As ToolStripMenuItem
End Class
