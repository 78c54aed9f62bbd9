Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label133 As Label
    Friend WithEvents StartupLockDetect_5deg As RadioButton
    Friend WithEvents StartupLockDetect_Disabled As RadioButton
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label106 As Label
    Friend WithEvents DeadTime As TrackBar
    Friend WithEvents Label132 As Label
    Friend WithEvents Panel69 As Panel
    Friend WithEvents BemfLockDetectFilter_Sensitive As RadioButton
    Friend WithEvents BemfLockDetectFilter_Medium As RadioButton
    Friend WithEvents Label166 As Label
    Friend WithEvents BemfLockDetectFilter_Robust As RadioButton
    Friend WithEvents BemfLockDetectFilter_LockDisabled As RadioButton
    Friend WithEvents Panel68 As Panel
    Friend WithEvents OpenLoopAccelBuffer_Slow As RadioButton
    Friend WithEvents OpenLoopAccelBuffer_Medium As RadioButton
    Friend WithEvents Label165 As Label
    Friend WithEvents OpenLoopAccelBuffer_Fast As RadioButton
    Friend WithEvents OpenLoopAccelBuffer_None As RadioButton
    Friend WithEvents Panel66 As Panel
    Friend WithEvents ClosedLoopAccelBuffer_Slow As RadioButton
    Friend WithEvents ClosedLoopAccelBuffer_Medium As RadioButton
    Friend WithEvents Label164 As Label
    Friend WithEvents ClosedLoopAccelBuffer_Fast As RadioButton
    Friend WithEvents ClosedLoopAccelBuffer_None As RadioButton
    Friend WithEvents Panel65 As Panel
    Friend WithEvents FirstCycleSpeed_4p4Hz As RadioButton
    Friend WithEvents FirstCycleSpeed_2p2Hz As RadioButton
    Friend WithEvents Label163 As Label
    Friend WithEvents FirstCycleSpeed_1p1Hz As RadioButton
    Friend WithEvents FirstCycleSpeed_p55Hz As RadioButton
    Friend WithEvents Panel64 As Panel
    Friend WithEvents OcpMasking_1280ns As RadioButton
    Friend WithEvents OcpMasking_640ns As RadioButton
    Friend WithEvents Label162 As Label
    Friend WithEvents OcpMasking_320ns As RadioButton
    Friend WithEvents OcpMasking_NoMasking As RadioButton
    Friend WithEvents Panel54 As Panel
    Friend WithEvents OcpFilter_DisableOcp As RadioButton
    Friend WithEvents OcpFilter_DisableLsOcp As RadioButton
    Friend WithEvents OcpFilter_DisableHsOcp As RadioButton
    Friend WithEvents OcpFilter_480ns As RadioButton
    Friend WithEvents OcpFilter_360ns As RadioButton
End Class
