Partial Class MainForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.AccelerationAtStartup.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.AccelerationAtStartup.Location = New System.Drawing.Point(93, 2)
        Me.AccelerationAtStartup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AccelerationAtStartup.Maximum = 255
        Me.AccelerationAtStartup.Name = "AccelerationAtStartup"
        Me.AccelerationAtStartup.Size = New System.Drawing.Size(196, 45)
        Me.AccelerationAtStartup.TabIndex = 134
        Me.AccelerationAtStartup.TickFrequency = 16
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(8, 6)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(68, 28)
        Me.Label116.TabIndex = 31
        Me.Label116.Text = "Acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at startup"
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.Label127)
        Me.Panel30.Controls.Add(Me.RatedCurrent)
        Me.Panel30.Controls.Add(Me.Label128)
        Me.Panel30.Location = New System.Drawing.Point(52, 226)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(358, 44)
        Me.Panel30.TabIndex = 137
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(284, 8)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(41, 14)
        Me.Label127.TabIndex = 131
        Me.Label127.Text = "= 0 mA"
        '
        'RatedCurrent
        '
        Me.RatedCurrent.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.RatedCurrent.Location = New System.Drawing.Point(93, 2)
        Me.RatedCurrent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RatedCurrent.Maximum = 2047
        Me.RatedCurrent.Name = "RatedCurrent"
        Me.RatedCurrent.Size = New System.Drawing.Size(196, 45)
        Me.RatedCurrent.TabIndex = 1023
        Me.RatedCurrent.TickFrequency = 200
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(8, 6)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(73, 14)
        Me.Label128.TabIndex = 31
        Me.Label128.Text = "Rated current"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(59, 22)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(54, 14)
        Me.Label77.TabIndex = 1188
        Me.Label77.Text = "Pole pairs"
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Label103)
        Me.Panel22.Controls.Add(Me.Label209)
        Me.Panel22.Controls.Add(Me.Label98)
        Me.Panel22.Controls.Add(Me.RatedSpeed)
        Me.Panel22.Location = New System.Drawing.Point(52, 113)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(358, 60)
        Me.Panel22.TabIndex = 135
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(8, 6)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(68, 14)
        Me.Label103.TabIndex = 31
        Me.Label103.Text = "Rated speed"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(284, 26)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(46, 14)
        Me.Label209.TabIndex = 135
        Me.Label209.Text = "= 0 RPM"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(284, 8)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 14)
        Me.Label98.TabIndex = 131
        Me.Label98.Text = "= 0 Hz"
        '
        'RatedSpeed
        '
        Me.RatedSpeed.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.RatedSpeed.LargeChange = 32
        Me.RatedSpeed.Location = New System.Drawing.Point(93, 2)
        Me.RatedSpeed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RatedSpeed.Maximum = 2047
        Me.RatedSpeed.Name = "RatedSpeed"
        Me.RatedSpeed.Size = New System.Drawing.Size(196, 45)
        Me.RatedSpeed.TabIndex = 134
        Me.RatedSpeed.TickFrequency = 128
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label119)
        Me.Panel27.Controls.Add(Me.MotorResistance)
        Me.Panel27.Controls.Add(Me.Label120)
        Me.Panel27.Location = New System.Drawing.Point(52, 177)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(358, 44)
        Me.Panel27.TabIndex = 137
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(284, 8)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(51, 14)
        Me.Label119.TabIndex = 131
        Me.Label119.Text = "= 0 ohms"
        '
        'MotorResistance
        '
        Me.MotorResistance.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.MotorResistance.Location = New System.Drawing.Point(93, 2)
        Me.MotorResistance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MotorResistance.Maximum = 255
        Me.MotorResistance.Name = "MotorResistance"
        Me.MotorResistance.Size = New System.Drawing.Size(196, 45)
        Me.MotorResistance.TabIndex = 134
        Me.MotorResistance.TickFrequency = 16
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(8, 6)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(88, 14)
        Me.Label120.TabIndex = 31
        Me.Label120.Text = "Motor resistance"
        '
        'Panel97
        '
        Me.Panel97.Controls.Add(Me.Label202)
        Me.Panel97.Controls.Add(Me.SpeedControl_ClosedLoop)
        Me.Panel97.Controls.Add(Me.SpeedControl_OpenLoop)
        Me.Panel97.Location = New System.Drawing.Point(444, 102)
        Me.Panel97.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(358, 24)
        Me.Panel97.TabIndex = 1198
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(8, 5)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(74, 14)
        Me.Label202.TabIndex = 32
        Me.Label202.Text = "Speed control"
        '
        'SpeedControl_ClosedLoop
        '
        Me.SpeedControl_ClosedLoop.AutoSize = True
        Me.SpeedControl_ClosedLoop.Location = New System.Drawing.Point(221, 3)
        Me.SpeedControl_ClosedLoop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpeedControl_ClosedLoop.Name = "SpeedControl_ClosedLoop"
        Me.SpeedControl_ClosedLoop.Size = New System.Drawing.Size(81, 18)
        Me.SpeedControl_ClosedLoop.TabIndex = 28
        Me.SpeedControl_ClosedLoop.Text = "Closed loop"
        Me.SpeedControl_ClosedLoop.UseVisualStyleBackColor = True
        '
        'SpeedControl_OpenLoop
        '
        Me.SpeedControl_OpenLoop.AutoSize = True
        Me.SpeedControl_OpenLoop.Checked = True
        Me.SpeedControl_OpenLoop.Location = New System.Drawing.Point(118, 3)
        Me.SpeedControl_OpenLoop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpeedControl_OpenLoop.Name = "SpeedControl_OpenLoop"
        Me.SpeedControl_OpenLoop.Size = New System.Drawing.Size(74, 18)
        Me.SpeedControl_OpenLoop.TabIndex = 27
        Me.SpeedControl_OpenLoop.TabStop = True
        Me.SpeedControl_OpenLoop.Text = "Open loop"
        Me.SpeedControl_OpenLoop.UseVisualStyleBackColor = True
        '
        'Panel98
        '
        Me.Panel98.Controls.Add(Me.Label203)
        Me.Panel98.Controls.Add(Me.DigitalSpeedMode_Clock)
        Me.Panel98.Controls.Add(Me.DigitalSpeedMode_PWM)
        Me.Panel98.Location = New System.Drawing.Point(444, 187)
        Me.Panel98.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(377, 32)
        Me.Panel98.TabIndex = 36
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(8, 5)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(94, 14)
        Me.Label203.TabIndex = 32
        Me.Label203.Text = "Digital speed input"
        '
        'DigitalSpeedMode_Clock
        '
        Me.DigitalSpeedMode_Clock.AutoSize = True
        Me.DigitalSpeedMode_Clock.Location = New System.Drawing.Point(221, -2)
        Me.DigitalSpeedMode_Clock.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DigitalSpeedMode_Clock.Name = "DigitalSpeedMode_Clock"
        Me.DigitalSpeedMode_Clock.Size = New System.Drawing.Size(155, 32)
        Me.DigitalSpeedMode_Clock.TabIndex = 28
        Me.DigitalSpeedMode_Clock.Text = "Clock mode - freq to speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(for closed loop only)"
        Me.DigitalSpeedMode_Clock.UseVisualStyleBackColor = True
        '
        'DigitalSpeedMode_PWM
        '
        Me.DigitalSpeedMode_PWM.AutoSize = True
        Me.DigitalSpeedMode_PWM.Checked = True
        Me.DigitalSpeedMode_PWM.Location = New System.Drawing.Point(118, 4)
        Me.DigitalSpeedMode_PWM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DigitalSpeedMode_PWM.Name = "DigitalSpeedMode_PWM"
        Me.DigitalSpeedMode_PWM.Size = New System.Drawing.Size(49, 18)
        Me.DigitalSpeedMode_PWM.TabIndex = 27
        Me.DigitalSpeedMode_PWM.TabStop = True
        Me.DigitalSpeedMode_PWM.Text = "PWM"
        Me.DigitalSpeedMode_PWM.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Label84)
        Me.Panel28.Controls.Add(Me.Direction_ABC)
        Me.Panel28.Controls.Add(Me.Direction_ACB)
        Me.Panel28.Location = New System.Drawing.Point(444, 130)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(358, 24)
        Me.Panel28.TabIndex = 36
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(8, 5)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(49, 14)
        Me.Label84.TabIndex = 32
        Me.Label84.Text = "Direction"
        '
        'Direction_ABC
        '
        Me.Direction_ABC.AutoSize = True
        Me.Direction_ABC.Location = New System.Drawing.Point(221, 3)
        Me.Direction_ABC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Direction_ABC.Name = "Direction_ABC"
        Me.Direction_ABC.Size = New System.Drawing.Size(47, 18)
        Me.Direction_ABC.TabIndex = 28
        Me.Direction_ABC.Text = "ABC"
        Me.Direction_ABC.UseVisualStyleBackColor = True
        '
        'Direction_ACB
        '
        Me.Direction_ACB.AutoSize = True
        Me.Direction_ACB.Checked = True
        Me.Direction_ACB.Location = New System.Drawing.Point(118, 3)
        Me.Direction_ACB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Direction_ACB.Name = "Direction_ACB"
        Me.Direction_ACB.Size = New System.Drawing.Size(47, 18)
        Me.Direction_ACB.TabIndex = 27
        Me.Direction_ACB.TabStop = True
        Me.Direction_ACB.Text = "ACB"
        Me.Direction_ACB.UseVisualStyleBackColor = True
        '
        'Panel114
        '
        Me.Panel114.Controls.Add(Me.Label243)
        Me.Panel114.Controls.Add(Me.SpdMode_Analog)
        Me.Panel114.Controls.Add(Me.SpdMode_Digital)
        Me.Panel114.Location = New System.Drawing.Point(444, 157)
        Me.Panel114.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(358, 24)
        Me.Panel114.TabIndex = 37
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(8, 5)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(82, 14)
        Me.Label243.TabIndex = 32
        Me.Label243.Text = "SPD input mode"
        '
        'SpdMode_Analog
        '
        Me.SpdMode_Analog.AutoSize = True
        Me.SpdMode_Analog.Location = New System.Drawing.Point(221, 3)
        Me.SpdMode_Analog.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpdMode_Analog.Name = "SpdMode_Analog"
        Me.SpdMode_Analog.Size = New System.Drawing.Size(59, 18)
        Me.SpdMode_Analog.TabIndex = 28
        Me.SpdMode_Analog.Text = "Analog"
        Me.SpdMode_Analog.UseVisualStyleBackColor = True
        '
        'SpdMode_Digital
        '
        Me.SpdMode_Digital.AutoSize = True
        Me.SpdMode_Digital.Checked = True
        Me.SpdMode_Digital.Location = New System.Drawing.Point(118, 3)
        Me.SpdMode_Digital.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpdMode_Digital.Name = "SpdMode_Digital"
        Me.SpdMode_Digital.Size = New System.Drawing.Size(53, 18)
        Me.SpdMode_Digital.TabIndex = 27
        Me.SpdMode_Digital.TabStop = True
        Me.SpdMode_Digital.Text = "Digital"
        Me.SpdMode_Digital.UseVisualStyleBackColor = True
        '
        'Panel67
        '
        Me.Panel67.Controls.Add(Me.Label97)
        Me.Panel67.Controls.Add(Me.TextBox8_DS)
        Me.Panel67.Location = New System.Drawing.Point(1142, 357)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(173, 26)
        Me.Panel67.TabIndex = 1285
        '
        'Panel116
        '
        Me.Panel116.Controls.Add(Me.Label258)
        Me.Panel116.Controls.Add(Me.VibrationLockDetect_Enabled)
        Me.Panel116.Controls.Add(Me.VibrationLockDetect_Disabled)
        Me.Panel116.Location = New System.Drawing.Point(441, 161)
        Me.Panel116.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(358, 24)
        Me.Panel116.TabIndex = 1203
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(8, 4)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(105, 14)
        Me.Label258.TabIndex = 32
        Me.Label258.Text = "Vibration lock detect"
        '
        'VibrationLockDetect_Enabled
        '
        Me.VibrationLockDetect_Enabled.AutoSize = True
        Me.VibrationLockDetect_Enabled.Location = New System.Drawing.Point(245, 4)
        Me.VibrationLockDetect_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VibrationLockDetect_Enabled.Name = "VibrationLockDetect_Enabled"
        Me.VibrationLockDetect_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.VibrationLockDetect_Enabled.TabIndex = 28
        Me.VibrationLockDetect_Enabled.Text = "Enabled"
        Me.VibrationLockDetect_Enabled.UseVisualStyleBackColor = True
        '
        'VibrationLockDetect_Disabled
        '
        Me.VibrationLockDetect_Disabled.AutoSize = True
        Me.VibrationLockDetect_Disabled.Checked = True
        Me.VibrationLockDetect_Disabled.Location = New System.Drawing.Point(141, 4)
        Me.VibrationLockDetect_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VibrationLockDetect_Disabled.Name = "VibrationLockDetect_Disabled"
        Me.VibrationLockDetect_Disabled.Size = New System.Drawing.Size(66, 18)
        Me.VibrationLockDetect_Disabled.TabIndex = 27
        Me.VibrationLockDetect_Disabled.TabStop = True
        Me.VibrationLockDetect_Disabled.Text = "Disabled"
        Me.VibrationLockDetect_Disabled.UseVisualStyleBackColor = True
        '
        'Panel115
        '
        Me.Panel115.Controls.Add(Me.Label246)
        Me.Panel115.Controls.Add(Me.BrakeMode_Uncontrolled)
        Me.Panel115.Controls.Add(Me.BrakeMode_WhenSafe)
        Me.Panel115.Location = New System.Drawing.Point(54, 94)
        Me.Panel115.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(358, 24)
        Me.Panel115.TabIndex = 37
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(8, 4)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(64, 14)
        Me.Label246.TabIndex = 32
        Me.Label246.Text = "Brake mode"
        '
        'BrakeMode_Uncontrolled
        '
        Me.BrakeMode_Uncontrolled.AutoSize = True
        Me.BrakeMode_Uncontrolled.Location = New System.Drawing.Point(241, 3)
        Me.BrakeMode_Uncontrolled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BrakeMode_Uncontrolled.Name = "BrakeMode_Uncontrolled"
        Me.BrakeMode_Uncontrolled.Size = New System.Drawing.Size(115, 18)
        Me.BrakeMode_Uncontrolled.TabIndex = 28
        Me.BrakeMode_Uncontrolled.Text = "100% uncontrolled"
        Me.BrakeMode_Uncontrolled.UseVisualStyleBackColor = True
        '
        'BrakeMode_WhenSafe
        '
        Me.BrakeMode_WhenSafe.AutoSize = True
        Me.BrakeMode_WhenSafe.Checked = True
        Me.BrakeMode_WhenSafe.Location = New System.Drawing.Point(111, 3)
        Me.BrakeMode_WhenSafe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BrakeMode_WhenSafe.Name = "BrakeMode_WhenSafe"
        Me.BrakeMode_WhenSafe.Size = New System.Drawing.Size(109, 18)
        Me.BrakeMode_WhenSafe.TabIndex = 27
        Me.BrakeMode_WhenSafe.TabStop = True
        Me.BrakeMode_WhenSafe.Text = "Brake when safe"
        Me.BrakeMode_WhenSafe.UseVisualStyleBackColor = True
        '
        'Panel113
        '
        Me.Panel113.Controls.Add(Me.LockDetectRestartAttempt_10x)
        Me.Panel113.Controls.Add(Me.LockDetectRestartAttempt_5x)
        Me.Panel113.Controls.Add(Me.Label242)
        Me.Panel113.Controls.Add(Me.LockDetectRestartAttempt_3x)
        Me.Panel113.Controls.Add(Me.LockDetectRestartAttempt_Always)
        Me.Panel113.Location = New System.Drawing.Point(441, 248)
        Me.Panel113.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(358, 46)
        Me.Panel113.TabIndex = 1199
        '
        'LockDetectRestartAttempt_10x
        '
        Me.LockDetectRestartAttempt_10x.AutoSize = True
        Me.LockDetectRestartAttempt_10x.Location = New System.Drawing.Point(245, 24)
        Me.LockDetectRestartAttempt_10x.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LockDetectRestartAttempt_10x.Name = "LockDetectRestartAttempt_10x"
        Me.LockDetectRestartAttempt_10x.Size = New System.Drawing.Size(65, 18)
        Me.LockDetectRestartAttempt_10x.TabIndex = 34
        Me.LockDetectRestartAttempt_10x.Text = "10 times"
        Me.LockDetectRestartAttempt_10x.UseVisualStyleBackColor = True
        '
        'LockDetectRestartAttempt_5x
        '
        Me.LockDetectRestartAttempt_5x.AutoSize = True
        Me.LockDetectRestartAttempt_5x.Location = New System.Drawing.Point(141, 24)
        Me.LockDetectRestartAttempt_5x.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LockDetectRestartAttempt_5x.Name = "LockDetectRestartAttempt_5x"
        Me.LockDetectRestartAttempt_5x.Size = New System.Drawing.Size(59, 18)
        Me.LockDetectRestartAttempt_5x.TabIndex = 33
        Me.LockDetectRestartAttempt_5x.Text = "5 times"
        Me.LockDetectRestartAttempt_5x.UseVisualStyleBackColor = True
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(8, 6)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(83, 28)
        Me.Label242.TabIndex = 32
        Me.Label242.Text = "Lock detect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "restart attempts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LockDetectRestartAttempt_3x
        '
        Me.LockDetectRestartAttempt_3x.AutoSize = True
        Me.LockDetectRestartAttempt_3x.Location = New System.Drawing.Point(245, 4)
        Me.LockDetectRestartAttempt_3x.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LockDetectRestartAttempt_3x.Name = "LockDetectRestartAttempt_3x"
        Me.LockDetectRestartAttempt_3x.Size = New System.Drawing.Size(59, 18)
        Me.LockDetectRestartAttempt_3x.TabIndex = 28
        Me.LockDetectRestartAttempt_3x.Text = "3 times"
        Me.LockDetectRestartAttempt_3x.UseVisualStyleBackColor = True
        '
        'LockDetectRestartAttempt_Always
        '
        Me.LockDetectRestartAttempt_Always.AutoSize = True
        Me.LockDetectRestartAttempt_Always.Checked = True
        Me.LockDetectRestartAttempt_Always.Location = New System.Drawing.Point(141, 4)
        Me.LockDetectRestartAttempt_Always.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LockDetectRestartAttempt_Always.Name = "LockDetectRestartAttempt_Always"
        Me.LockDetectRestartAttempt_Always.Size = New System.Drawing.Size(63, 18)
        Me.LockDetectRestartAttempt_Always.TabIndex = 27
        Me.LockDetectRestartAttempt_Always.TabStop = True
        Me.LockDetectRestartAttempt_Always.Text = "Always"
        Me.LockDetectRestartAttempt_Always.UseVisualStyleBackColor = True
        '
        'Panel119
        '
        Me.Panel119.Controls.Add(Me.Label262)
        Me.Panel119.Controls.Add(Me.LockDetectReset_10s)
        Me.Panel119.Controls.Add(Me.LockDetectReset_5s)
        Me.Panel119.Location = New System.Drawing.Point(441, 298)
        Me.Panel119.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(358, 42)
        Me.Panel119.TabIndex = 1201
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(8, 5)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(91, 28)
        Me.Label262.TabIndex = 32
        Me.Label262.Text = "Lock detect reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "attempt duration"
        '
        'LockDetectReset_10s
        '
        Me.LockDetectReset_10s.AutoSize = True
        Me.LockDetectReset_10s.Location = New System.Drawing.Point(245, 8)
        Me.LockDetectReset_10s.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LockDetectReset_10s.Name = "LockDetectReset_10s"
        Me.LockDetectReset_10s.Size = New System.Drawing.Size(46, 18)
        Me.LockDetectReset_10s.TabIndex = 28
        Me.LockDetectReset_10s.Text = "10 s"
        Me.LockDetectReset_10s.UseVisualStyleBackColor = True
        '
        'LockDetectReset_5s
        '
        Me.LockDetectReset_5s.AutoSize = True
        Me.LockDetectReset_5s.Checked = True
        Me.LockDetectReset_5s.Location = New System.Drawing.Point(141, 8)
        Me.LockDetectReset_5s.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LockDetectReset_5s.Name = "LockDetectReset_5s"
        Me.LockDetectReset_5s.Size = New System.Drawing.Size(40, 18)
        Me.LockDetectReset_5s.TabIndex = 27
        Me.LockDetectReset_5s.TabStop = True
        Me.LockDetectReset_5s.Text = "5 s"
        Me.LockDetectReset_5s.UseVisualStyleBackColor = True
        '
        'Panel105
        '
        Me.Panel105.Controls.Add(Me.RadioButton188)
        Me.Panel105.Controls.Add(Me.RadioButton190)
        Me.Panel105.Controls.Add(Me.RadioButton192)
        Me.Panel105.Controls.Add(Me.Label229)
        Me.Panel105.Controls.Add(Me.RadioButton194)
        Me.Panel105.Location = New System.Drawing.Point(96, 256)
        Me.Panel105.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(358, 92)
        Me.Panel105.TabIndex = 40
        '
        'RadioButton188
        '
        Me.RadioButton188.AutoSize = True
        Me.RadioButton188.Location = New System.Drawing.Point(107, 64)
        Me.RadioButton188.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton188.Name = "RadioButton188"
        Me.RadioButton188.Size = New System.Drawing.Size(109, 18)
        Me.RadioButton188.TabIndex = 37
        Me.RadioButton188.Text = "1.5s after startup"
        Me.RadioButton188.UseVisualStyleBackColor = True
        '
        'RadioButton190
        '
        Me.RadioButton190.AutoSize = True
        Me.RadioButton190.Location = New System.Drawing.Point(107, 44)
        Me.RadioButton190.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton190.Name = "RadioButton190"
        Me.RadioButton190.Size = New System.Drawing.Size(109, 18)
        Me.RadioButton190.TabIndex = 35
        Me.RadioButton190.Text = "1.0s after startup"
        Me.RadioButton190.UseVisualStyleBackColor = True
        '
        'RadioButton192
        '
        Me.RadioButton192.AutoSize = True
        Me.RadioButton192.Location = New System.Drawing.Point(107, 24)
        Me.RadioButton192.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton192.Name = "RadioButton192"
        Me.RadioButton192.Size = New System.Drawing.Size(109, 18)
        Me.RadioButton192.TabIndex = 33
        Me.RadioButton192.Text = "0.5s after startup"
        Me.RadioButton192.UseVisualStyleBackColor = True
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(8, 7)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(83, 14)
        Me.Label229.TabIndex = 32
        Me.Label229.Text = "FG output delay"
        '
        'RadioButton194
        '
        Me.RadioButton194.AutoSize = True
        Me.RadioButton194.Checked = True
        Me.RadioButton194.Location = New System.Drawing.Point(107, 4)
        Me.RadioButton194.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton194.Name = "RadioButton194"
        Me.RadioButton194.Size = New System.Drawing.Size(144, 18)
        Me.RadioButton194.TabIndex = 27
        Me.RadioButton194.TabStop = True
        Me.RadioButton194.Text = "During startup - no delay"
        Me.RadioButton194.UseVisualStyleBackColor = True
        '
        'Panel104
        '
        Me.Panel104.Controls.Add(Me.RadioButton179)
        Me.Panel104.Controls.Add(Me.RadioButton180)
        Me.Panel104.Controls.Add(Me.RadioButton181)
        Me.Panel104.Controls.Add(Me.RadioButton182)
        Me.Panel104.Controls.Add(Me.RadioButton183)
        Me.Panel104.Controls.Add(Me.RadioButton184)
        Me.Panel104.Controls.Add(Me.Label228)
        Me.Panel104.Controls.Add(Me.RadioButton185)
        Me.Panel104.Controls.Add(Me.RadioButton186)
        Me.Panel104.Location = New System.Drawing.Point(118, 72)
        Me.Panel104.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(358, 176)
        Me.Panel104.TabIndex = 39
        '
        'RadioButton179
        '
        Me.RadioButton179.AutoSize = True
        Me.RadioButton179.Location = New System.Drawing.Point(85, 144)
        Me.RadioButton179.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton179.Name = "RadioButton179"
        Me.RadioButton179.Size = New System.Drawing.Size(221, 18)
        Me.RadioButton179.TabIndex = 38
        Me.RadioButton179.Text = "1 pulse per 4 electrical cycles (16 poles)"
        Me.RadioButton179.UseVisualStyleBackColor = True
        '
        'RadioButton180
        '
        Me.RadioButton180.AutoSize = True
        Me.RadioButton180.Location = New System.Drawing.Point(85, 64)
        Me.RadioButton180.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton180.Name = "RadioButton180"
        Me.RadioButton180.Size = New System.Drawing.Size(215, 18)
        Me.RadioButton180.TabIndex = 37
        Me.RadioButton180.Text = "1 pulse per 2 electrical cycles (8 poles)"
        Me.RadioButton180.UseVisualStyleBackColor = True
        '
        'RadioButton181
        '
        Me.RadioButton181.AutoSize = True
        Me.RadioButton181.Location = New System.Drawing.Point(85, 124)
        Me.RadioButton181.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton181.Name = "RadioButton181"
        Me.RadioButton181.Size = New System.Drawing.Size(230, 18)
        Me.RadioButton181.TabIndex = 36
        Me.RadioButton181.Text = "1 pulse per 3.5 electrical cycles (14 poles)"
        Me.RadioButton181.UseVisualStyleBackColor = True
        '
        'RadioButton182
        '
        Me.RadioButton182.AutoSize = True
        Me.RadioButton182.Location = New System.Drawing.Point(85, 44)
        Me.RadioButton182.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton182.Name = "RadioButton182"
        Me.RadioButton182.Size = New System.Drawing.Size(221, 18)
        Me.RadioButton182.TabIndex = 35
        Me.RadioButton182.Text = "1 pulse per 1.5electrical cycles (6 poles)"
        Me.RadioButton182.UseVisualStyleBackColor = True
        '
        'RadioButton183
        '
        Me.RadioButton183.AutoSize = True
        Me.RadioButton183.Location = New System.Drawing.Point(85, 104)
        Me.RadioButton183.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton183.Name = "RadioButton183"
        Me.RadioButton183.Size = New System.Drawing.Size(221, 18)
        Me.RadioButton183.TabIndex = 34
        Me.RadioButton183.Text = "1 pulse per 3 electrical cycles (12 poles)"
        Me.RadioButton183.UseVisualStyleBackColor = True
        '
        'RadioButton184
        '
        Me.RadioButton184.AutoSize = True
        Me.RadioButton184.Checked = True
        Me.RadioButton184.Location = New System.Drawing.Point(85, 24)
        Me.RadioButton184.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton184.Name = "RadioButton184"
        Me.RadioButton184.Size = New System.Drawing.Size(200, 18)
        Me.RadioButton184.TabIndex = 33
        Me.RadioButton184.TabStop = True
        Me.RadioButton184.Text = "1 pulse per electrical cycle (4 poles)"
        Me.RadioButton184.UseVisualStyleBackColor = True
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(8, 4)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(54, 14)
        Me.Label228.TabIndex = 32
        Me.Label228.Text = "FG output"
        '
        'RadioButton185
        '
        Me.RadioButton185.AutoSize = True
        Me.RadioButton185.Location = New System.Drawing.Point(85, 84)
        Me.RadioButton185.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton185.Name = "RadioButton185"
        Me.RadioButton185.Size = New System.Drawing.Size(230, 18)
        Me.RadioButton185.TabIndex = 28
        Me.RadioButton185.Text = "1 pulse per 2.5 electrical cycles (10 poles)"
        Me.RadioButton185.UseVisualStyleBackColor = True
        '
        'RadioButton186
        '
        Me.RadioButton186.AutoSize = True
        Me.RadioButton186.Location = New System.Drawing.Point(85, 4)
        Me.RadioButton186.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton186.Name = "RadioButton186"
        Me.RadioButton186.Size = New System.Drawing.Size(160, 18)
        Me.RadioButton186.TabIndex = 27
        Me.RadioButton186.Text = "2 pulses per electrical cycle"
        Me.RadioButton186.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.RadioButtonA12)
        Me.Panel23.Controls.Add(Me.RadioButtonA11)
        Me.Panel23.Location = New System.Drawing.Point(17, 15)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(358, 24)
        Me.Panel23.TabIndex = 35
        '
        'RadioButtonA12
        '
        Me.RadioButtonA12.AutoSize = True
        Me.RadioButtonA12.Location = New System.Drawing.Point(213, 3)
        Me.RadioButtonA12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonA12.Name = "RadioButtonA12"
        Me.RadioButtonA12.Size = New System.Drawing.Size(31, 18)
        Me.RadioButtonA12.TabIndex = 28
        Me.RadioButtonA12.Text = "1"
        Me.RadioButtonA12.UseVisualStyleBackColor = True
        '
        'RadioButtonA11
        '
        Me.RadioButtonA11.AutoSize = True
        Me.RadioButtonA11.Checked = True
        Me.RadioButtonA11.Location = New System.Drawing.Point(119, 3)
        Me.RadioButtonA11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonA11.Name = "RadioButtonA11"
        Me.RadioButtonA11.Size = New System.Drawing.Size(31, 18)
        Me.RadioButtonA11.TabIndex = 27
        Me.RadioButtonA11.TabStop = True
        Me.RadioButtonA11.Text = "0"
        Me.RadioButtonA11.UseVisualStyleBackColor = True
        '
        'Panel83
        '
        Me.Panel83.Controls.Add(Me.Label177)
        Me.Panel83.Controls.Add(Me.TrackBar27_DS)
        Me.Panel83.Location = New System.Drawing.Point(17, 73)
        Me.Panel83.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(362, 44)
        Me.Panel83.TabIndex = 138
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(285, 8)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(22, 14)
        Me.Label177.TabIndex = 131
        Me.Label177.Text = "= 0"
        '
        'TrackBar27_DS
        '
        Me.TrackBar27_DS.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar27_DS.LargeChange = 1
        Me.TrackBar27_DS.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar27_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TrackBar27_DS.Maximum = 255
        Me.TrackBar27_DS.Name = "TrackBar27_DS"
        Me.TrackBar27_DS.Size = New System.Drawing.Size(196, 45)
        Me.TrackBar27_DS.TabIndex = 134
        Me.TrackBar27_DS.TickFrequency = 4
        '
        'Panel79
        '
        Me.Panel79.Controls.Add(Me.Label171)
        Me.Panel79.Controls.Add(Me.SenseResistor)
        Me.Panel79.Controls.Add(Me.Label172)
        Me.Panel79.Location = New System.Drawing.Point(51, 294)
        Me.Panel79.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(372, 44)
        Me.Panel79.TabIndex = 137
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(284, 8)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(74, 14)
        Me.Label171.TabIndex = 131
        Me.Label171.Text = "= 12.4 mohms"
        '
        'SenseResistor
        '
        Me.SenseResistor.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SenseResistor.Location = New System.Drawing.Point(93, 2)
        Me.SenseResistor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SenseResistor.Maximum = 255
        Me.SenseResistor.Minimum = 1
        Me.SenseResistor.Name = "SenseResistor"
        Me.SenseResistor.Size = New System.Drawing.Size(196, 45)
        Me.SenseResistor.TabIndex = 134
        Me.SenseResistor.TickFrequency = 16
        Me.SenseResistor.Value = 46
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(7, 5)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(78, 28)
        Me.Label172.TabIndex = 31
        Me.Label172.Text = "Sense resistor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "value"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(1028, 452)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(0, 14)
        Me.Label185.TabIndex = 1183
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Controls.Add(Me.TabPage21_DS)
        Me.TabControl1.Controls.Add(Me.TabPage20)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7_DS)
        Me.TabControl1.Controls.Add(Me.TabPage10_DS)
        Me.TabControl1.Controls.Add(Me.TabPage19_DS)
        Me.TabControl1.Controls.Add(Me.TabPage18_DS)
        Me.TabControl1.Controls.Add(Me.TabPage6_DS)
        Me.TabControl1.Controls.Add(Me.TabPage2_DS)
        Me.TabControl1.Controls.Add(Me.TabPage3_DS)
        Me.TabControl1.Location = New System.Drawing.Point(4, 88)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(872, 440)
        Me.TabControl1.TabIndex = 112
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Button125)
        Me.TabPage8.Controls.Add(Me.Button34)
        Me.TabPage8.Controls.Add(Me.Label58)
        Me.TabPage8.Controls.Add(Me.Panel82)
        Me.TabPage8.Controls.Add(Me.Panel90)
        Me.TabPage8.Controls.Add(Me.Panel33)
        Me.TabPage8.Controls.Add(Me.Panel117)
        Me.TabPage8.Controls.Add(Me.Panel101)
        Me.TabPage8.Controls.Add(Me.Panel35)
        Me.TabPage8.Controls.Add(Me.Panel58)
        Me.TabPage8.Controls.Add(Me.Panel53)
        Me.TabPage8.Controls.Add(Me.Panel99)
        Me.TabPage8.Controls.Add(Me.Panel56)
        Me.TabPage8.Controls.Add(Me.Panel14)
        Me.TabPage8.Controls.Add(Me.Panel110)
        Me.TabPage8.Controls.Add(Me.Panel17)
        Me.TabPage8.Controls.Add(Me.Panel19)
        Me.TabPage8.Controls.Add(Me.Panel68)
        Me.TabPage8.Controls.Add(Me.Panel55)
        Me.TabPage8.Controls.Add(Me.Panel20)
        Me.TabPage8.Controls.Add(Me.Panel66)
        Me.TabPage8.Controls.Add(Me.Panel79)
        Me.TabPage8.Controls.Add(Me.Panel60)
        Me.TabPage8.Controls.Add(Me.Panel65)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(864, 414)
        Me.TabPage8.TabIndex = 19
        Me.TabPage8.Text = "Advanced"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(729, 387)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(128, 23)
        Me.Button125.TabIndex = 1293
        Me.Button125.Text = "Revert to FAULT output"
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(649, 387)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(75, 23)
        Me.Button34.TabIndex = 1292
        Me.Button34.Text = "Set as FG output"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(443, 391)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(203, 14)
        Me.Label58.TabIndex = 35
        Me.Label58.Text = "FAULT pin output (not stored in EEPROM)"
        '
        'Panel82
        '
        Me.Panel82.Controls.Add(Me.Label180)
        Me.Panel82.Controls.Add(Me.GateSlewRate_2)
        Me.Panel82.Controls.Add(Me.Label179)
        Me.Panel82.Controls.Add(Me.GateSlewRate_1)
        Me.Panel82.Controls.Add(Me.GateSlewRate_0)
        Me.Panel82.Location = New System.Drawing.Point(436, 337)
        Me.Panel82.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(368, 46)
        Me.Panel82.TabIndex = 1291
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(6, 24)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(84, 14)
        Me.Label180.TabIndex = 34
        Me.Label180.Text = "(see datasheet)"
        '
        'GateSlewRate_2
        '
        Me.GateSlewRate_2.AutoSize = True
        Me.GateSlewRate_2.Location = New System.Drawing.Point(275, 13)
        Me.GateSlewRate_2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GateSlewRate_2.Name = "GateSlewRate_2"
        Me.GateSlewRate_2.Size = New System.Drawing.Size(60, 18)
        Me.GateSlewRate_2.TabIndex = 33
        Me.GateSlewRate_2.Text = "Level 2"
        Me.GateSlewRate_2.UseVisualStyleBackColor = True
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(7, 7)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(79, 14)
        Me.Label179.TabIndex = 32
        Me.Label179.Text = "Gate slew rate"
        '
        'GateSlewRate_1
        '
        Me.GateSlewRate_1.AutoSize = True
        Me.GateSlewRate_1.Location = New System.Drawing.Point(198, 13)
        Me.GateSlewRate_1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GateSlewRate_1.Name = "GateSlewRate_1"
        Me.GateSlewRate_1.Size = New System.Drawing.Size(60, 18)
        Me.GateSlewRate_1.TabIndex = 28
        Me.GateSlewRate_1.Text = "Level 1"
        Me.GateSlewRate_1.UseVisualStyleBackColor = True
        '
        'GateSlewRate_0
        '
        Me.GateSlewRate_0.AutoSize = True
        Me.GateSlewRate_0.Checked = True
        Me.GateSlewRate_0.Location = New System.Drawing.Point(121, 13)
        Me.GateSlewRate_0.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GateSlewRate_0.Name = "GateSlewRate_0"
        Me.GateSlewRate_0.Size = New System.Drawing.Size(60, 18)
        Me.GateSlewRate_0.TabIndex = 27
        Me.GateSlewRate_0.TabStop = True
        Me.GateSlewRate_0.Text = "Level 0"
        Me.GateSlewRate_0.UseVisualStyleBackColor = True
        '
        'Panel90
        '
        Me.Panel90.Controls.Add(Me.Label189)
        Me.Panel90.Controls.Add(Me.SlightMoveControlDemand)
        Me.Panel90.Controls.Add(Me.Label196)
        Me.Panel90.Location = New System.Drawing.Point(50, 95)
        Me.Panel90.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(362, 44)
        Me.Panel90.TabIndex = 149
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(292, 8)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(44, 14)
        Me.Label189.TabIndex = 131
        Me.Label189.Text = "= 2.4 %"
        '
        'SlightMoveControlDemand
        '
        Me.SlightMoveControlDemand.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SlightMoveControlDemand.LargeChange = 1
        Me.SlightMoveControlDemand.Location = New System.Drawing.Point(100, 2)
        Me.SlightMoveControlDemand.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SlightMoveControlDemand.Maximum = 7
        Me.SlightMoveControlDemand.Name = "SlightMoveControlDemand"
        Me.SlightMoveControlDemand.Size = New System.Drawing.Size(196, 45)
        Me.SlightMoveControlDemand.TabIndex = 134
        Me.SlightMoveControlDemand.TickFrequency = 4
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(8, 6)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(81, 28)
        Me.Label196.TabIndex = 31
        Me.Label196.Text = "Slight move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control demand"
        '
        'Panel117
        '
        Me.Panel117.Controls.Add(Me.Label259)
        Me.Panel117.Controls.Add(Me.DeadtimeCompensation_Enabled)
        Me.Panel117.Controls.Add(Me.DeadtimeCompensation_Disabled)
        Me.Panel117.Location = New System.Drawing.Point(49, 380)
        Me.Panel117.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(358, 24)
        Me.Panel117.TabIndex = 1199
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(8, 4)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(121, 14)
        Me.Label259.TabIndex = 32
        Me.Label259.Text = "Deadtime compensation"
        '
        'DeadtimeCompensation_Enabled
        '
        Me.DeadtimeCompensation_Enabled.AutoSize = True
        Me.DeadtimeCompensation_Enabled.Location = New System.Drawing.Point(241, 3)
        Me.DeadtimeCompensation_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DeadtimeCompensation_Enabled.Name = "DeadtimeCompensation_Enabled"
        Me.DeadtimeCompensation_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.DeadtimeCompensation_Enabled.TabIndex = 28
        Me.DeadtimeCompensation_Enabled.Text = "Enabled"
        Me.DeadtimeCompensation_Enabled.UseVisualStyleBackColor = True
        '
        'DeadtimeCompensation_Disabled
        '
        Me.DeadtimeCompensation_Disabled.AutoSize = True
        Me.DeadtimeCompensation_Disabled.Checked = True
        Me.DeadtimeCompensation_Disabled.Location = New System.Drawing.Point(146, 3)
        Me.DeadtimeCompensation_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DeadtimeCompensation_Disabled.Name = "DeadtimeCompensation_Disabled"
        Me.DeadtimeCompensation_Disabled.Size = New System.Drawing.Size(66, 18)
        Me.DeadtimeCompensation_Disabled.TabIndex = 27
        Me.DeadtimeCompensation_Disabled.TabStop = True
        Me.DeadtimeCompensation_Disabled.Text = "Disabled"
        Me.DeadtimeCompensation_Disabled.UseVisualStyleBackColor = True
        '
        'Panel110
        '
        Me.Panel110.Controls.Add(Me.Label257)
        Me.Panel110.Controls.Add(Me.SoftOffTime_4s)
        Me.Panel110.Controls.Add(Me.SoftOffTime_1s)
        Me.Panel110.Location = New System.Drawing.Point(435, 168)
        Me.Panel110.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(358, 24)
        Me.Panel110.TabIndex = 1202
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(8, 4)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(73, 14)
        Me.Label257.TabIndex = 32
        Me.Label257.Text = "Soft-OFF time"
        '
        'SoftOffTime_4s
        '
        Me.SoftOffTime_4s.AutoSize = True
        Me.SoftOffTime_4s.Checked = True
        Me.SoftOffTime_4s.Location = New System.Drawing.Point(245, 3)
        Me.SoftOffTime_4s.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SoftOffTime_4s.Name = "SoftOffTime_4s"
        Me.SoftOffTime_4s.Size = New System.Drawing.Size(40, 18)
        Me.SoftOffTime_4s.TabIndex = 28
        Me.SoftOffTime_4s.TabStop = True
        Me.SoftOffTime_4s.Text = "4 s"
        Me.SoftOffTime_4s.UseVisualStyleBackColor = True
        '
        'SoftOffTime_1s
        '
        Me.SoftOffTime_1s.AutoSize = True
        Me.SoftOffTime_1s.Location = New System.Drawing.Point(134, 3)
        Me.SoftOffTime_1s.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SoftOffTime_1s.Name = "SoftOffTime_1s"
        Me.SoftOffTime_1s.Size = New System.Drawing.Size(40, 18)
        Me.SoftOffTime_1s.TabIndex = 27
        Me.SoftOffTime_1s.Text = "1 s"
        Me.SoftOffTime_1s.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.Panel78)
        Me.TabPage17.Controls.Add(Me.Panel111)
        Me.TabPage17.Controls.Add(Me.Panel95)
        Me.TabPage17.Controls.Add(Me.Panel52)
        Me.TabPage17.Controls.Add(Me.Panel57)
        Me.TabPage17.Controls.Add(Me.Panel69)
        Me.TabPage17.Controls.Add(Me.Panel61)
        Me.TabPage17.Controls.Add(Me.Panel122)
        Me.TabPage17.Controls.Add(Me.Panel113)
        Me.TabPage17.Controls.Add(Me.Panel119)
        Me.TabPage17.Controls.Add(Me.Panel115)
        Me.TabPage17.Controls.Add(Me.Panel116)
        Me.TabPage17.Controls.Add(Me.Panel64)
        Me.TabPage17.Controls.Add(Me.Panel54)
        Me.TabPage17.Controls.Add(Me.Panel16)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(864, 414)
        Me.TabPage17.TabIndex = 21
        Me.TabPage17.Text = "Standby / Protection"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Panel111
        '
        Me.Panel111.Controls.Add(Me.Label239)
        Me.Panel111.Controls.Add(Me.OverSpeedFault_Enabled)
        Me.Panel111.Controls.Add(Me.OverSpeedFault_Disabled)
        Me.Panel111.Location = New System.Drawing.Point(441, 191)
        Me.Panel111.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(358, 52)
        Me.Panel111.TabIndex = 1199
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(8, 4)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(106, 42)
        Me.Label239.TabIndex = 32
        Me.Label239.Text = "Over-speed fault " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(2x the rated speed)"
        '
        'OverSpeedFault_Enabled
        '
        Me.OverSpeedFault_Enabled.AutoSize = True
        Me.OverSpeedFault_Enabled.Location = New System.Drawing.Point(245, 4)
        Me.OverSpeedFault_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OverSpeedFault_Enabled.Name = "OverSpeedFault_Enabled"
        Me.OverSpeedFault_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.OverSpeedFault_Enabled.TabIndex = 28
        Me.OverSpeedFault_Enabled.Text = "Enabled"
        Me.OverSpeedFault_Enabled.UseVisualStyleBackColor = True
        '
        'OverSpeedFault_Disabled
        '
        Me.OverSpeedFault_Disabled.AutoSize = True
        Me.OverSpeedFault_Disabled.Checked = True
        Me.OverSpeedFault_Disabled.Location = New System.Drawing.Point(142, 4)
        Me.OverSpeedFault_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OverSpeedFault_Disabled.Name = "OverSpeedFault_Disabled"
        Me.OverSpeedFault_Disabled.Size = New System.Drawing.Size(66, 18)
        Me.OverSpeedFault_Disabled.TabIndex = 27
        Me.OverSpeedFault_Disabled.TabStop = True
        Me.OverSpeedFault_Disabled.Text = "Disabled"
        Me.OverSpeedFault_Disabled.UseVisualStyleBackColor = True
        '
        'Panel95
        '
        Me.Panel95.Controls.Add(Me.Label194)
        Me.Panel95.Controls.Add(Me.Standby_Disabled)
        Me.Panel95.Controls.Add(Me.Standby_Enabled)
        Me.Panel95.Location = New System.Drawing.Point(50, 25)
        Me.Panel95.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(362, 24)
        Me.Panel95.TabIndex = 148
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(8, 4)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(76, 14)
        Me.Label194.TabIndex = 32
        Me.Label194.Text = "Standby mode"
        '
        'Standby_Disabled
        '
        Me.Standby_Disabled.AutoSize = True
        Me.Standby_Disabled.Location = New System.Drawing.Point(241, 3)
        Me.Standby_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Standby_Disabled.Name = "Standby_Disabled"
        Me.Standby_Disabled.Size = New System.Drawing.Size(66, 18)
        Me.Standby_Disabled.TabIndex = 28
        Me.Standby_Disabled.Text = "Disabled"
        Me.Standby_Disabled.UseVisualStyleBackColor = True
        '
        'Standby_Enabled
        '
        Me.Standby_Enabled.AutoSize = True
        Me.Standby_Enabled.Checked = True
        Me.Standby_Enabled.Location = New System.Drawing.Point(111, 3)
        Me.Standby_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Standby_Enabled.Name = "Standby_Enabled"
        Me.Standby_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.Standby_Enabled.TabIndex = 27
        Me.Standby_Enabled.TabStop = True
        Me.Standby_Enabled.Text = "Enabled"
        Me.Standby_Enabled.UseVisualStyleBackColor = True
        '
        'Panel122
        '
        Me.Panel122.Controls.Add(Me.Label270)
        Me.Panel122.Controls.Add(Me.OcpVdsThreshold_2V)
        Me.Panel122.Controls.Add(Me.OcpVdsThreshold_1V)
        Me.Panel122.Location = New System.Drawing.Point(54, 364)
        Me.Panel122.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(358, 24)
        Me.Panel122.TabIndex = 1202
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(8, 4)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(101, 14)
        Me.Label270.TabIndex = 32
        Me.Label270.Text = "OCP VDS threshold"
        '
        'OcpVdsThreshold_2V
        '
        Me.OcpVdsThreshold_2V.AutoSize = True
        Me.OcpVdsThreshold_2V.Location = New System.Drawing.Point(241, 3)
        Me.OcpVdsThreshold_2V.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OcpVdsThreshold_2V.Name = "OcpVdsThreshold_2V"
        Me.OcpVdsThreshold_2V.Size = New System.Drawing.Size(42, 18)
        Me.OcpVdsThreshold_2V.TabIndex = 28
        Me.OcpVdsThreshold_2V.Text = "2 V"
        Me.OcpVdsThreshold_2V.UseVisualStyleBackColor = True
        '
        'OcpVdsThreshold_1V
        '
        Me.OcpVdsThreshold_1V.AutoSize = True
        Me.OcpVdsThreshold_1V.Checked = True
        Me.OcpVdsThreshold_1V.Location = New System.Drawing.Point(145, 3)
        Me.OcpVdsThreshold_1V.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OcpVdsThreshold_1V.Name = "OcpVdsThreshold_1V"
        Me.OcpVdsThreshold_1V.Size = New System.Drawing.Size(42, 18)
        Me.OcpVdsThreshold_1V.TabIndex = 27
        Me.OcpVdsThreshold_1V.TabStop = True
        Me.OcpVdsThreshold_1V.Text = "1 V"
        Me.OcpVdsThreshold_1V.UseVisualStyleBackColor = True
        '
        'TabPage21_DS
        '
        Me.TabPage21_DS.Controls.Add(Me.Panel104)
        Me.TabPage21_DS.Controls.Add(Me.Label170)
        Me.TabPage21_DS.Controls.Add(Me.Panel105)
        Me.TabPage21_DS.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21_DS.Name = "TabPage21_DS"
        Me.TabPage21_DS.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21_DS.Size = New System.Drawing.Size(864, 414)
        Me.TabPage21_DS.TabIndex = 28
        Me.TabPage21_DS.Text = "FG"
        Me.TabPage21_DS.UseVisualStyleBackColor = True
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(91, 27)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(92, 14)
        Me.Label170.TabIndex = 129
        Me.Label170.Text = "FG output options"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.Label293)
        Me.TabPage20.Controls.Add(Me.Label291)
        Me.TabPage20.Controls.Add(Me.Label204)
        Me.TabPage20.Controls.Add(Me.Label157)
        Me.TabPage20.Controls.Add(Me.CheckBox72)
        Me.TabPage20.Controls.Add(Me.Panel46)
        Me.TabPage20.Controls.Add(Me.Panel88)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(864, 414)
        Me.TabPage20.TabIndex = 27
        Me.TabPage20.Text = "CISS"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(97, 43)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(261, 14)
        Me.Label293.TabIndex = 1302
        Me.Label293.Text = "Mosfet CISS (small signal input capacitance) settings"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Location = New System.Drawing.Point(97, 84)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(210, 14)
        Me.Label291.TabIndex = 1301
        Me.Label291.Text = "Please see the application note for details."
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(97, 68)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(622, 14)
        Me.Label204.TabIndex = 1300
        Me.Label204.Text = "Preferrably, these parameters are set using the testmode functionality here, but c" & _
    "an also be set using the table in the datasheet."
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(246, 286)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(255, 14)
        Me.Label157.TabIndex = 1293
        Me.Label157.Text = "(The test must be stopped to switch to another tab)"
        '
        'CheckBox72
        '
        Me.CheckBox72.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox72.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.CheckBox72.FlatAppearance.CheckedBackColor = System.Drawing.Color.RosyBrown
        Me.CheckBox72.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox72.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Turquoise
        Me.CheckBox72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox72.Location = New System.Drawing.Point(125, 280)
        Me.CheckBox72.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(115, 27)
        Me.CheckBox72.TabIndex = 1292
        Me.CheckBox72.Text = "Run / stop test"
        Me.CheckBox72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.Label299)
        Me.Panel46.Controls.Add(Me.CissRising)
        Me.Panel46.Controls.Add(Me.Label300)
        Me.Panel46.Location = New System.Drawing.Point(76, 207)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(538, 44)
        Me.Panel46.TabIndex = 151
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(315, 8)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(22, 14)
        Me.Label299.TabIndex = 131
        Me.Label299.Text = "= 0"
        '
        'CissRising
        '
        Me.CissRising.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CissRising.LargeChange = 1
        Me.CissRising.Location = New System.Drawing.Point(123, 2)
        Me.CissRising.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CissRising.Maximum = 15
        Me.CissRising.Name = "CissRising"
        Me.CissRising.Size = New System.Drawing.Size(196, 45)
        Me.CissRising.TabIndex = 134
        Me.CissRising.TickFrequency = 4
        Me.CissRising.Value = 7
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(8, 6)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(103, 28)
        Me.Label300.TabIndex = 31
        Me.Label300.Text = "Mosfet CISS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compensation rising"
        '
        'Panel88
        '
        Me.Panel88.Controls.Add(Me.Label187)
        Me.Panel88.Controls.Add(Me.CissFalling)
        Me.Panel88.Controls.Add(Me.Label188)
        Me.Panel88.Location = New System.Drawing.Point(76, 161)
        Me.Panel88.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(538, 44)
        Me.Panel88.TabIndex = 150
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(315, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(22, 14)
        Me.Label187.TabIndex = 131
        Me.Label187.Text = "= 0"
        '
        'CissFalling
        '
        Me.CissFalling.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CissFalling.LargeChange = 1
        Me.CissFalling.Location = New System.Drawing.Point(123, 2)
        Me.CissFalling.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CissFalling.Maximum = 15
        Me.CissFalling.Name = "CissFalling"
        Me.CissFalling.Size = New System.Drawing.Size(196, 45)
        Me.CissFalling.TabIndex = 134
        Me.CissFalling.TickFrequency = 4
        Me.CissFalling.Value = 7
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(8, 6)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(105, 28)
        Me.Label188.TabIndex = 31
        Me.Label188.Text = "Mosfet CISS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compensation falling"
        '
        'TabPage7_DS
        '
        Me.TabPage7_DS.Controls.Add(Me.Label49)
        Me.TabPage7_DS.Controls.Add(Me.Label289)
        Me.TabPage7_DS.Controls.Add(Me.Label288)
        Me.TabPage7_DS.Controls.Add(Me.Label290)
        Me.TabPage7_DS.Controls.Add(Me.Label284)
        Me.TabPage7_DS.Controls.Add(Me.Label282)
        Me.TabPage7_DS.Controls.Add(Me.Label287)
        Me.TabPage7_DS.Controls.Add(Me.Label283)
        Me.TabPage7_DS.Controls.Add(Me.Label286)
        Me.TabPage7_DS.Controls.Add(Me.Label280)
        Me.TabPage7_DS.Controls.Add(Me.Label281)
        Me.TabPage7_DS.Controls.Add(Me.DoubleBufferPanel2)
        Me.TabPage7_DS.Controls.Add(Me.DoubleBufferPanel1)
    End Sub

End Class
