Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents DelayStart_Enabled As System.Windows.Forms.RadioButton
    Friend WithEvents DelayStart_Disabled As System.Windows.Forms.RadioButton
    Friend WithEvents Panel100 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton151 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton152 As System.Windows.Forms.RadioButton
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents RadioButton153 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton154 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel102 As System.Windows.Forms.Panel
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents RadioButton157 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton158 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel103 As System.Windows.Forms.Panel
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents StartupCurrentLimit_1 As System.Windows.Forms.RadioButton
    Friend WithEvents StartupCurrentLimit_7_8 As System.Windows.Forms.RadioButton
    Friend WithEvents StartupCurrentLimit_3_4 As System.Windows.Forms.RadioButton
    Friend WithEvents StartupCurrentLimit_5_8 As System.Windows.Forms.RadioButton
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Panel105 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton188 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton190 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton192 As System.Windows.Forms.RadioButton
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents RadioButton194 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel104 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton179 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton180 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton181 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton182 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton183 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton184 As System.Windows.Forms.RadioButton
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents RadioButton185 As System.Windows.Forms.RadioButton
    Private WithEvents RadioButton186 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel106 As System.Windows.Forms.Panel
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents TrackBar34_DS As System.Windows.Forms.TrackBar
    Friend WithEvents Panel111 As System.Windows.Forms.Panel
    Friend WithEvents Label239 As System.Windows.Forms.Label

End Class
