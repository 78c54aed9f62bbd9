Partial Class MainForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
    '
    'Label46
    '
    Me.Label46.Name = "Label46"
    Me.Label46.Size = New System.Drawing.Size(32, 14)
    Me.Label46.TabIndex = 1285
    Me.Label46.Text = "= mA"
    Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label253
    '
    Me.Label253.AutoSize = True
    Me.Label253.Location = New System.Drawing.Point(182, 131)
    Me.Label253.Name = "Label253"
    Me.Label253.Size = New System.Drawing.Size(53, 14)
    Me.Label253.TabIndex = 152
    Me.Label253.Text = "= ? deg C"
    '
    'Label47
    '
    Me.Label47.AutoSize = True
    Me.Label47.Location = New System.Drawing.Point(578, 36)
    Me.Label47.Name = "Label47"
    Me.Label47.Size = New System.Drawing.Size(56, 14)
    Me.Label47.TabIndex = 1283
    Me.Label47.Text = "= Hz, RPM"
    Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label48
    '
    Me.Label48.AutoSize = True
    Me.Label48.Location = New System.Drawing.Point(578, 59)
    Me.Label48.Name = "Label48"
    Me.Label48.Size = New System.Drawing.Size(32, 14)
    Me.Label48.TabIndex = 1284
    Me.Label48.Text = "= mA"
    Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label254
    '
    Me.Label254.AutoSize = True
    Me.Label254.Location = New System.Drawing.Point(113, 145)
    Me.Label254.Name = "Label254"
    Me.Label254.Size = New System.Drawing.Size(50, 14)
    Me.Label254.TabIndex = 151
    Me.Label254.Text = "Die Temp"
    '
    'r134_DS
    '
    Me.r134_DS.Location = New System.Drawing.Point(440, 148)
    Me.r134_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.r134_DS.Name = "r134_DS"
    Me.r134_DS.Size = New System.Drawing.Size(132, 20)
    Me.r134_DS.TabIndex = 24
    Me.r134_DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'r133_DS
    '
    Me.r133_DS.Location = New System.Drawing.Point(440, 125)
    Me.r133_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.r133_DS.Name = "r133_DS"
    Me.r133_DS.Size = New System.Drawing.Size(132, 20)
    Me.r133_DS.TabIndex = 22
    Me.r133_DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'r130_DS
    '
    Me.r130_DS.Location = New System.Drawing.Point(440, 79)
    Me.r130_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.r130_DS.Name = "r130_DS"
    Me.r130_DS.Size = New System.Drawing.Size(132, 20)
    Me.r130_DS.TabIndex = 16
    Me.r130_DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'r131_DS
    '
    Me.r131_DS.Location = New System.Drawing.Point(440, 102)
    Me.r131_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.r131_DS.Name = "r131_DS"
    Me.r131_DS.Size = New System.Drawing.Size(132, 20)
    Me.r131_DS.TabIndex = 18
    Me.r131_DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label60
    '
    Me.Label60.AutoSize = True
    Me.Label60.Location = New System.Drawing.Point(382, 105)
    Me.Label60.Name = "Label60"
    Me.Label60.Size = New System.Drawing.Size(51, 14)
    Me.Label60.TabIndex = 19
    Me.Label60.Text = "Vbb ADC"
    Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'ReadStatusOne
    '
    Me.ReadStatusOne.Location = New System.Drawing.Point(116, 36)
    Me.ReadStatusOne.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.ReadStatusOne.Name = "ReadStatusOne"
    Me.ReadStatusOne.Size = New System.Drawing.Size(102, 28)
    Me.ReadStatusOne.TabIndex = 6
    Me.ReadStatusOne.Text = "Read Status"
    Me.ReadStatusOne.UseVisualStyleBackColor = True
    '
    'r128_DS
    '
    Me.r128_DS.Location = New System.Drawing.Point(440, 33)
    Me.r128_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.r128_DS.Name = "r128_DS"
    Me.r128_DS.Size = New System.Drawing.Size(132, 20)
    Me.r128_DS.TabIndex = 7
    Me.r128_DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'r129_DS
    '
    Me.r129_DS.Location = New System.Drawing.Point(440, 56)
    Me.r129_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.r129_DS.Name = "r129_DS"
    Me.r129_DS.Size = New System.Drawing.Size(132, 20)
    Me.r129_DS.TabIndex = 9
    Me.r129_DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Panel103
    '
    Me.Panel103.Controls.Add(Me.Label226)
    Me.Panel103.Controls.Add(Me.RadioButton29)
    Me.Panel103.Controls.Add(Me.RadioButton30)
    Me.Panel103.Location = New System.Drawing.Point(378, 179)
    Me.Panel103.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel103.Name = "Panel103"
    Me.Panel103.Size = New System.Drawing.Size(362, 24)
    Me.Panel103.TabIndex = 56
    '
    'Label226
    '
    Me.Label226.AutoSize = True
    Me.Label226.Location = New System.Drawing.Point(8, 4)
    Me.Label226.Name = "Label226"
    Me.Label226.Size = New System.Drawing.Size(10, 14)
    Me.Label226.TabIndex = 32
    Me.Label226.Text = "."
    '
    'RadioButton29
    '
    Me.RadioButton29.AutoSize = True
    Me.RadioButton29.Checked = True
    Me.RadioButton29.Location = New System.Drawing.Point(266, 4)
    Me.RadioButton29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton29.Name = "RadioButton29"
    Me.RadioButton29.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton29.TabIndex = 28
    Me.RadioButton29.TabStop = True
    Me.RadioButton29.Text = "1"
    Me.RadioButton29.UseVisualStyleBackColor = True
    '
    'RadioButton30
    '
    Me.RadioButton30.AutoSize = True
    Me.RadioButton30.Location = New System.Drawing.Point(182, 4)
    Me.RadioButton30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton30.Name = "RadioButton30"
    Me.RadioButton30.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton30.TabIndex = 27
    Me.RadioButton30.Text = "0"
    Me.RadioButton30.UseVisualStyleBackColor = True
    '
    'Panel51
    '
    Me.Panel51.Controls.Add(Me.Label130)
    Me.Panel51.Controls.Add(Me.RadioButton4)
    Me.Panel51.Controls.Add(Me.RadioButton28)
    Me.Panel51.Location = New System.Drawing.Point(378, 155)
    Me.Panel51.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel51.Name = "Panel51"
    Me.Panel51.Size = New System.Drawing.Size(362, 24)
    Me.Panel51.TabIndex = 55
    '
    'Label130
    '
    Me.Label130.AutoSize = True
    Me.Label130.Location = New System.Drawing.Point(8, 4)
    Me.Label130.Name = "Label130"
    Me.Label130.Size = New System.Drawing.Size(10, 14)
    Me.Label130.TabIndex = 32
    Me.Label130.Text = "."
    '
    'RadioButton4
    '
    Me.RadioButton4.AutoSize = True
    Me.RadioButton4.Location = New System.Drawing.Point(266, 4)
    Me.RadioButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton4.Name = "RadioButton4"
    Me.RadioButton4.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton4.TabIndex = 28
    Me.RadioButton4.Text = "1"
    Me.RadioButton4.UseVisualStyleBackColor = True
    '
    'RadioButton28
    '
    Me.RadioButton28.AutoSize = True
    Me.RadioButton28.Checked = True
    Me.RadioButton28.Location = New System.Drawing.Point(182, 4)
    Me.RadioButton28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton28.Name = "RadioButton28"
    Me.RadioButton28.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton28.TabIndex = 27
    Me.RadioButton28.TabStop = True
    Me.RadioButton28.Text = "0"
    Me.RadioButton28.UseVisualStyleBackColor = True
    '
    'Panel53
    '
    Me.Panel53.Controls.Add(Me.Label107)
    Me.Panel53.Controls.Add(Me.SoftOff_Disabled)
    Me.Panel53.Controls.Add(Me.SoftOff_Enabled)
    Me.Panel53.Location = New System.Drawing.Point(435, 115)
    Me.Panel53.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel53.Name = "Panel53"
    Me.Panel53.Size = New System.Drawing.Size(362, 24)
    Me.Panel53.TabIndex = 56
    '
    'Label107
    '
    Me.Label107.AutoSize = True
    Me.Label107.Location = New System.Drawing.Point(8, 4)
    Me.Label107.Name = "Label107"
    Me.Label107.Size = New System.Drawing.Size(51, 14)
    Me.Label107.TabIndex = 32
    Me.Label107.Text = "Soft-OFF"
    '
    'SoftOff_Disabled
    '
    Me.SoftOff_Disabled.AutoSize = True
    Me.SoftOff_Disabled.Location = New System.Drawing.Point(245, 4)
    Me.SoftOff_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SoftOff_Disabled.Name = "SoftOff_Disabled"
    Me.SoftOff_Disabled.Size = New System.Drawing.Size(66, 18)
    Me.SoftOff_Disabled.TabIndex = 28
    Me.SoftOff_Disabled.Text = "Disabled"
    Me.SoftOff_Disabled.UseVisualStyleBackColor = True
    '
    'SoftOff_Enabled
    '
    Me.SoftOff_Enabled.AutoSize = True
    Me.SoftOff_Enabled.Checked = True
    Me.SoftOff_Enabled.Location = New System.Drawing.Point(134, 4)
    Me.SoftOff_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SoftOff_Enabled.Name = "SoftOff_Enabled"
    Me.SoftOff_Enabled.Size = New System.Drawing.Size(63, 18)
    Me.SoftOff_Enabled.TabIndex = 27
    Me.SoftOff_Enabled.TabStop = True
    Me.SoftOff_Enabled.Text = "Enabled"
    Me.SoftOff_Enabled.UseVisualStyleBackColor = True
    '
    'Panel99
    '
    Me.Panel99.Controls.Add(Me.Label221)
    Me.Panel99.Controls.Add(Me.SoftOn_Enabled)
    Me.Panel99.Controls.Add(Me.SoftOn_Disabled)
    Me.Panel99.Location = New System.Drawing.Point(435, 142)
    Me.Panel99.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel99.Name = "Panel99"
    Me.Panel99.Size = New System.Drawing.Size(362, 24)
    Me.Panel99.TabIndex = 55
    '
    'Label221
    '
    Me.Label221.AutoSize = True
    Me.Label221.Location = New System.Drawing.Point(8, 4)
    Me.Label221.Name = "Label221"
    Me.Label221.Size = New System.Drawing.Size(46, 14)
    Me.Label221.TabIndex = 32
    Me.Label221.Text = "Soft-ON"
    '
    'SoftOn_Enabled
    '
    Me.SoftOn_Enabled.AutoSize = True
    Me.SoftOn_Enabled.Location = New System.Drawing.Point(245, 2)
    Me.SoftOn_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SoftOn_Enabled.Name = "SoftOn_Enabled"
    Me.SoftOn_Enabled.Size = New System.Drawing.Size(63, 18)
    Me.SoftOn_Enabled.TabIndex = 28
    Me.SoftOn_Enabled.Text = "Enabled"
    Me.SoftOn_Enabled.UseVisualStyleBackColor = True
    '
    'SoftOn_Disabled
    '
    Me.SoftOn_Disabled.AutoSize = True
    Me.SoftOn_Disabled.Checked = True
    Me.SoftOn_Disabled.Location = New System.Drawing.Point(134, 2)
    Me.SoftOn_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SoftOn_Disabled.Name = "SoftOn_Disabled"
    Me.SoftOn_Disabled.Size = New System.Drawing.Size(66, 18)
    Me.SoftOn_Disabled.TabIndex = 27
    Me.SoftOn_Disabled.TabStop = True
    Me.SoftOn_Disabled.Text = "Disabled"
    Me.SoftOn_Disabled.UseVisualStyleBackColor = True
    '
    'Panel78
    '
    Me.Panel78.Controls.Add(Me.Label168)
    Me.Panel78.Controls.Add(Me.OcpResetMode_5econds)
    Me.Panel78.Controls.Add(Me.OcpResetMode_MotorRestart)
    Me.Panel78.Location = New System.Drawing.Point(54, 187)
    Me.Panel78.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel78.Name = "Panel78"
    Me.Panel78.Size = New System.Drawing.Size(362, 24)
    Me.Panel78.TabIndex = 55
    '
    'Label168
    '
    Me.Label168.AutoSize = True
    Me.Label168.Location = New System.Drawing.Point(8, 4)
    Me.Label168.Name = "Label168"
    Me.Label168.Size = New System.Drawing.Size(85, 14)
    Me.Label168.TabIndex = 32
    Me.Label168.Text = "OCP reset mode"
    '
    'OcpResetMode_5econds
    '
    Me.OcpResetMode_5econds.AutoSize = True
    Me.OcpResetMode_5econds.Location = New System.Drawing.Point(241, 3)
    Me.OcpResetMode_5econds.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpResetMode_5econds.Name = "OcpResetMode_5econds"
    Me.OcpResetMode_5econds.Size = New System.Drawing.Size(104, 18)
    Me.OcpResetMode_5econds.TabIndex = 28
    Me.OcpResetMode_5econds.Text = "After 5 seconds"
    Me.OcpResetMode_5econds.UseVisualStyleBackColor = True
    '
    'OcpResetMode_MotorRestart
    '
    Me.OcpResetMode_MotorRestart.AutoSize = True
    Me.OcpResetMode_MotorRestart.Checked = True
    Me.OcpResetMode_MotorRestart.Location = New System.Drawing.Point(111, 3)
    Me.OcpResetMode_MotorRestart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpResetMode_MotorRestart.Name = "OcpResetMode_MotorRestart"
    Me.OcpResetMode_MotorRestart.Size = New System.Drawing.Size(115, 18)
    Me.OcpResetMode_MotorRestart.TabIndex = 27
    Me.OcpResetMode_MotorRestart.TabStop = True
    Me.OcpResetMode_MotorRestart.Text = "Upon motor restart"
    Me.OcpResetMode_MotorRestart.UseVisualStyleBackColor = True
    '
    'Panel77
    '
    Me.Panel77.Controls.Add(Me.Label167)
    Me.Panel77.Controls.Add(Me.RadioButton133)
    Me.Panel77.Controls.Add(Me.RadioButton134)
    Me.Panel77.Location = New System.Drawing.Point(10, 324)
    Me.Panel77.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel77.Name = "Panel77"
    Me.Panel77.Size = New System.Drawing.Size(362, 24)
    Me.Panel77.TabIndex = 55
    '
    'Label167
    '
    Me.Label167.AutoSize = True
    Me.Label167.Location = New System.Drawing.Point(8, 4)
    Me.Label167.Name = "Label167"
    Me.Label167.Size = New System.Drawing.Size(10, 14)
    Me.Label167.TabIndex = 32
    Me.Label167.Text = "."
    '
    'RadioButton133
    '
    Me.RadioButton133.AutoSize = True
    Me.RadioButton133.Location = New System.Drawing.Point(274, 4)
    Me.RadioButton133.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton133.Name = "RadioButton133"
    Me.RadioButton133.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton133.TabIndex = 28
    Me.RadioButton133.Text = "1"
    Me.RadioButton133.UseVisualStyleBackColor = True
    '
    'RadioButton134
    '
    Me.RadioButton134.AutoSize = True
    Me.RadioButton134.Checked = True
    Me.RadioButton134.Location = New System.Drawing.Point(190, 4)
    Me.RadioButton134.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton134.Name = "RadioButton134"
    Me.RadioButton134.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton134.TabIndex = 27
    Me.RadioButton134.TabStop = True
    Me.RadioButton134.Text = "0"
    Me.RadioButton134.UseVisualStyleBackColor = True
    '
    'Panel76
    '
    Me.Panel76.Controls.Add(Me.Label156)
    Me.Panel76.Controls.Add(Me.RadioButton131)
    Me.Panel76.Controls.Add(Me.RadioButton132)
    Me.Panel76.Location = New System.Drawing.Point(10, 301)
    Me.Panel76.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel76.Name = "Panel76"
    Me.Panel76.Size = New System.Drawing.Size(362, 24)
    Me.Panel76.TabIndex = 55
    '
    'Label156
    '
    Me.Label156.AutoSize = True
    Me.Label156.Location = New System.Drawing.Point(8, 4)
    Me.Label156.Name = "Label156"
    Me.Label156.Size = New System.Drawing.Size(10, 14)
    Me.Label156.TabIndex = 32
    Me.Label156.Text = "."
    '
    'RadioButton131
    '
    Me.RadioButton131.AutoSize = True
    Me.RadioButton131.Location = New System.Drawing.Point(274, 4)
    Me.RadioButton131.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton131.Name = "RadioButton131"
    Me.RadioButton131.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton131.TabIndex = 28
    Me.RadioButton131.Text = "1"
    Me.RadioButton131.UseVisualStyleBackColor = True
    '
    'RadioButton132
    '
    Me.RadioButton132.AutoSize = True
    Me.RadioButton132.Checked = True
    Me.RadioButton132.Location = New System.Drawing.Point(190, 4)
    Me.RadioButton132.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton132.Name = "RadioButton132"
    Me.RadioButton132.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton132.TabIndex = 27
    Me.RadioButton132.TabStop = True
    Me.RadioButton132.Text = "0"
    Me.RadioButton132.UseVisualStyleBackColor = True
    '
    'Panel69
    '
    Me.Panel69.Controls.Add(Me.BemfLockDetectFilter_Sensitive)
    Me.Panel69.Controls.Add(Me.BemfLockDetectFilter_Medium)
    Me.Panel69.Controls.Add(Me.Label166)
    Me.Panel69.Controls.Add(Me.BemfLockDetectFilter_Robust)
    Me.Panel69.Controls.Add(Me.BemfLockDetectFilter_LockDisabled)
    Me.Panel69.Location = New System.Drawing.Point(441, 80)
    Me.Panel69.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel69.Name = "Panel69"
    Me.Panel69.Size = New System.Drawing.Size(362, 46)
    Me.Panel69.TabIndex = 141
    '
    'BemfLockDetectFilter_Sensitive
    '
    Me.BemfLockDetectFilter_Sensitive.AutoSize = True
    Me.BemfLockDetectFilter_Sensitive.Location = New System.Drawing.Point(245, 24)
    Me.BemfLockDetectFilter_Sensitive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.BemfLockDetectFilter_Sensitive.Name = "BemfLockDetectFilter_Sensitive"
    Me.BemfLockDetectFilter_Sensitive.Size = New System.Drawing.Size(69, 18)
    Me.BemfLockDetectFilter_Sensitive.TabIndex = 34
    Me.BemfLockDetectFilter_Sensitive.Text = "Sensitive"
    Me.BemfLockDetectFilter_Sensitive.UseVisualStyleBackColor = True
    '
    'BemfLockDetectFilter_Medium
    '
    Me.BemfLockDetectFilter_Medium.AutoSize = True
    Me.BemfLockDetectFilter_Medium.Location = New System.Drawing.Point(141, 24)
    Me.BemfLockDetectFilter_Medium.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.BemfLockDetectFilter_Medium.Name = "BemfLockDetectFilter_Medium"
    Me.BemfLockDetectFilter_Medium.Size = New System.Drawing.Size(61, 18)
    Me.BemfLockDetectFilter_Medium.TabIndex = 33
    Me.BemfLockDetectFilter_Medium.Text = "Medium"
    Me.BemfLockDetectFilter_Medium.UseVisualStyleBackColor = True
    '
    'Label166
    '
    Me.Label166.AutoSize = True
    Me.Label166.Location = New System.Drawing.Point(8, 4)
    Me.Label166.Name = "Label166"
    Me.Label166.Size = New System.Drawing.Size(61, 28)
    Me.Label166.TabIndex = 32
    Me.Label166.Text = "BEMF lock" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "detect filter"
    '
    'BemfLockDetectFilter_Robust
    '
    Me.BemfLockDetectFilter_Robust.AutoSize = True
    Me.BemfLockDetectFilter_Robust.Location = New System.Drawing.Point(245, 4)
    Me.BemfLockDetectFilter_Robust.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.BemfLockDetectFilter_Robust.Name = "BemfLockDetectFilter_Robust"
    Me.BemfLockDetectFilter_Robust.Size = New System.Drawing.Size(59, 18)
    Me.BemfLockDetectFilter_Robust.TabIndex = 28
    Me.BemfLockDetectFilter_Robust.Text = "Robust"
    Me.BemfLockDetectFilter_Robust.UseVisualStyleBackColor = True
    '
    'BemfLockDetectFilter_LockDisabled
    '
    Me.BemfLockDetectFilter_LockDisabled.AutoSize = True
    Me.BemfLockDetectFilter_LockDisabled.Checked = True
    Me.BemfLockDetectFilter_LockDisabled.Location = New System.Drawing.Point(141, 4)
    Me.BemfLockDetectFilter_LockDisabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.BemfLockDetectFilter_LockDisabled.Name = "BemfLockDetectFilter_LockDisabled"
    Me.BemfLockDetectFilter_LockDisabled.Size = New System.Drawing.Size(91, 18)
    Me.BemfLockDetectFilter_LockDisabled.TabIndex = 27
    Me.BemfLockDetectFilter_LockDisabled.TabStop = True
    Me.BemfLockDetectFilter_LockDisabled.Text = "Lock disabled"
    Me.BemfLockDetectFilter_LockDisabled.UseVisualStyleBackColor = True
    '
    'Panel68
    '
    Me.Panel68.Controls.Add(Me.OpenLoopAccelBuffer_Slow)
    Me.Panel68.Controls.Add(Me.OpenLoopAccelBuffer_Medium)
    Me.Panel68.Controls.Add(Me.Label165)
    Me.Panel68.Controls.Add(Me.OpenLoopAccelBuffer_Fast)
    Me.Panel68.Controls.Add(Me.OpenLoopAccelBuffer_None)
    Me.Panel68.Location = New System.Drawing.Point(435, 242)
    Me.Panel68.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel68.Name = "Panel68"
    Me.Panel68.Size = New System.Drawing.Size(362, 46)
    Me.Panel68.TabIndex = 141
    '
    'OpenLoopAccelBuffer_Slow
    '
    Me.OpenLoopAccelBuffer_Slow.AutoSize = True
    Me.OpenLoopAccelBuffer_Slow.Location = New System.Drawing.Point(245, 24)
    Me.OpenLoopAccelBuffer_Slow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OpenLoopAccelBuffer_Slow.Name = "OpenLoopAccelBuffer_Slow"
    Me.OpenLoopAccelBuffer_Slow.Size = New System.Drawing.Size(50, 18)
    Me.OpenLoopAccelBuffer_Slow.TabIndex = 34
    Me.OpenLoopAccelBuffer_Slow.Text = "Slow"
    Me.OpenLoopAccelBuffer_Slow.UseVisualStyleBackColor = True
    '
    'OpenLoopAccelBuffer_Medium
    '
    Me.OpenLoopAccelBuffer_Medium.AutoSize = True
    Me.OpenLoopAccelBuffer_Medium.Location = New System.Drawing.Point(134, 24)
    Me.OpenLoopAccelBuffer_Medium.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OpenLoopAccelBuffer_Medium.Name = "OpenLoopAccelBuffer_Medium"
    Me.OpenLoopAccelBuffer_Medium.Size = New System.Drawing.Size(61, 18)
    Me.OpenLoopAccelBuffer_Medium.TabIndex = 33
    Me.OpenLoopAccelBuffer_Medium.Text = "Medium"
    Me.OpenLoopAccelBuffer_Medium.UseVisualStyleBackColor = True
    '
    'Label165
    '
    Me.Label165.AutoSize = True
    Me.Label165.Location = New System.Drawing.Point(8, 7)
    Me.Label165.Name = "Label165"
    Me.Label165.Size = New System.Drawing.Size(99, 28)
    Me.Label165.TabIndex = 32
    Me.Label165.Text = "Open-loop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "acceleration buffer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    '
    'OpenLoopAccelBuffer_Fast
    '
    Me.OpenLoopAccelBuffer_Fast.AutoSize = True
    Me.OpenLoopAccelBuffer_Fast.Location = New System.Drawing.Point(245, 4)
    Me.OpenLoopAccelBuffer_Fast.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OpenLoopAccelBuffer_Fast.Name = "OpenLoopAccelBuffer_Fast"
    Me.OpenLoopAccelBuffer_Fast.Size = New System.Drawing.Size(46, 18)
    Me.OpenLoopAccelBuffer_Fast.TabIndex = 28
    Me.OpenLoopAccelBuffer_Fast.Text = "Fast"
    Me.OpenLoopAccelBuffer_Fast.UseVisualStyleBackColor = True
    '
    'OpenLoopAccelBuffer_None
    '
    Me.OpenLoopAccelBuffer_None.AutoSize = True
    Me.OpenLoopAccelBuffer_None.Checked = True
    Me.OpenLoopAccelBuffer_None.Location = New System.Drawing.Point(134, 4)
    Me.OpenLoopAccelBuffer_None.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OpenLoopAccelBuffer_None.Name = "OpenLoopAccelBuffer_None"
    Me.OpenLoopAccelBuffer_None.Size = New System.Drawing.Size(50, 18)
    Me.OpenLoopAccelBuffer_None.TabIndex = 27
    Me.OpenLoopAccelBuffer_None.TabStop = True
    Me.OpenLoopAccelBuffer_None.Text = "None"
    Me.OpenLoopAccelBuffer_None.UseVisualStyleBackColor = True
    '
    'Panel66
    '
    Me.Panel66.Controls.Add(Me.ClosedLoopAccelBuffer_Slow)
    Me.Panel66.Controls.Add(Me.ClosedLoopAccelBuffer_Medium)
    Me.Panel66.Controls.Add(Me.Label164)
    Me.Panel66.Controls.Add(Me.ClosedLoopAccelBuffer_Fast)
    Me.Panel66.Controls.Add(Me.ClosedLoopAccelBuffer_None)
    Me.Panel66.Location = New System.Drawing.Point(435, 289)
    Me.Panel66.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel66.Name = "Panel66"
    Me.Panel66.Size = New System.Drawing.Size(362, 46)
    Me.Panel66.TabIndex = 141
    '
    'ClosedLoopAccelBuffer_Slow
    '
    Me.ClosedLoopAccelBuffer_Slow.AutoSize = True
    Me.ClosedLoopAccelBuffer_Slow.Location = New System.Drawing.Point(245, 24)
    Me.ClosedLoopAccelBuffer_Slow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.ClosedLoopAccelBuffer_Slow.Name = "ClosedLoopAccelBuffer_Slow"
    Me.ClosedLoopAccelBuffer_Slow.Size = New System.Drawing.Size(50, 18)
    Me.ClosedLoopAccelBuffer_Slow.TabIndex = 34
    Me.ClosedLoopAccelBuffer_Slow.Text = "Slow"
    Me.ClosedLoopAccelBuffer_Slow.UseVisualStyleBackColor = True
    '
    'ClosedLoopAccelBuffer_Medium
    '
    Me.ClosedLoopAccelBuffer_Medium.AutoSize = True
    Me.ClosedLoopAccelBuffer_Medium.Location = New System.Drawing.Point(134, 24)
    Me.ClosedLoopAccelBuffer_Medium.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.ClosedLoopAccelBuffer_Medium.Name = "ClosedLoopAccelBuffer_Medium"
    Me.ClosedLoopAccelBuffer_Medium.Size = New System.Drawing.Size(61, 18)
    Me.ClosedLoopAccelBuffer_Medium.TabIndex = 33
    Me.ClosedLoopAccelBuffer_Medium.Text = "Medium"
    Me.ClosedLoopAccelBuffer_Medium.UseVisualStyleBackColor = True
    '
    'Label164
    '
    Me.Label164.AutoSize = True
    Me.Label164.Location = New System.Drawing.Point(8, 7)
    Me.Label164.Name = "Label164"
    Me.Label164.Size = New System.Drawing.Size(99, 28)
    Me.Label164.TabIndex = 32
    Me.Label164.Text = "Open-loop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "deceleration buffer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    '
    'ClosedLoopAccelBuffer_Fast
    '
    Me.ClosedLoopAccelBuffer_Fast.AutoSize = True
    Me.ClosedLoopAccelBuffer_Fast.Location = New System.Drawing.Point(245, 4)
    Me.ClosedLoopAccelBuffer_Fast.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.ClosedLoopAccelBuffer_Fast.Name = "ClosedLoopAccelBuffer_Fast"
    Me.ClosedLoopAccelBuffer_Fast.Size = New System.Drawing.Size(46, 18)
    Me.ClosedLoopAccelBuffer_Fast.TabIndex = 28
    Me.ClosedLoopAccelBuffer_Fast.Text = "Fast"
    Me.ClosedLoopAccelBuffer_Fast.UseVisualStyleBackColor = True
    '
    'ClosedLoopAccelBuffer_None
    '
    Me.ClosedLoopAccelBuffer_None.AutoSize = True
    Me.ClosedLoopAccelBuffer_None.Checked = True
    Me.ClosedLoopAccelBuffer_None.Location = New System.Drawing.Point(134, 4)
    Me.ClosedLoopAccelBuffer_None.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.ClosedLoopAccelBuffer_None.Name = "ClosedLoopAccelBuffer_None"
    Me.ClosedLoopAccelBuffer_None.Size = New System.Drawing.Size(50, 18)
    Me.ClosedLoopAccelBuffer_None.TabIndex = 27
    Me.ClosedLoopAccelBuffer_None.TabStop = True
    Me.ClosedLoopAccelBuffer_None.Text = "None"
    Me.ClosedLoopAccelBuffer_None.UseVisualStyleBackColor = True
    '
    'Panel65
    '
    Me.Panel65.Controls.Add(Me.FirstCycleSpeed_4p4Hz)
    Me.Panel65.Controls.Add(Me.FirstCycleSpeed_2p2Hz)
    Me.Panel65.Controls.Add(Me.Label163)
    Me.Panel65.Controls.Add(Me.FirstCycleSpeed_1p1Hz)
    Me.Panel65.Controls.Add(Me.FirstCycleSpeed_p55Hz)
    Me.Panel65.Location = New System.Drawing.Point(435, 195)
    Me.Panel65.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel65.Name = "Panel65"
    Me.Panel65.Size = New System.Drawing.Size(362, 46)
    Me.Panel65.TabIndex = 141
    '
    'FirstCycleSpeed_4p4Hz
    '
    Me.FirstCycleSpeed_4p4Hz.AutoSize = True
    Me.FirstCycleSpeed_4p4Hz.Location = New System.Drawing.Point(245, 24)
    Me.FirstCycleSpeed_4p4Hz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.FirstCycleSpeed_4p4Hz.Name = "FirstCycleSpeed_4p4Hz"
    Me.FirstCycleSpeed_4p4Hz.Size = New System.Drawing.Size(56, 18)
    Me.FirstCycleSpeed_4p4Hz.TabIndex = 34
    Me.FirstCycleSpeed_4p4Hz.Text = "4.4 Hz"
    Me.FirstCycleSpeed_4p4Hz.UseVisualStyleBackColor = True
    '
    'FirstCycleSpeed_2p2Hz
    '
    Me.FirstCycleSpeed_2p2Hz.AutoSize = True
    Me.FirstCycleSpeed_2p2Hz.Location = New System.Drawing.Point(134, 24)
    Me.FirstCycleSpeed_2p2Hz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.FirstCycleSpeed_2p2Hz.Name = "FirstCycleSpeed_2p2Hz"
    Me.FirstCycleSpeed_2p2Hz.Size = New System.Drawing.Size(56, 18)
    Me.FirstCycleSpeed_2p2Hz.TabIndex = 33
    Me.FirstCycleSpeed_2p2Hz.Text = "2.2 Hz"
    Me.FirstCycleSpeed_2p2Hz.UseVisualStyleBackColor = True
    '
    'Label163
    '
    Me.Label163.AutoSize = True
    Me.Label163.Location = New System.Drawing.Point(8, 14)
    Me.Label163.Name = "Label163"
    Me.Label163.Size = New System.Drawing.Size(90, 14)
    Me.Label163.TabIndex = 32
    Me.Label163.Text = "First cycle speed"
    '
    'FirstCycleSpeed_1p1Hz
    '
    Me.FirstCycleSpeed_1p1Hz.AutoSize = True
    Me.FirstCycleSpeed_1p1Hz.Location = New System.Drawing.Point(245, 4)
    Me.FirstCycleSpeed_1p1Hz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.FirstCycleSpeed_1p1Hz.Name = "FirstCycleSpeed_1p1Hz"
    Me.FirstCycleSpeed_1p1Hz.Size = New System.Drawing.Size(56, 18)
    Me.FirstCycleSpeed_1p1Hz.TabIndex = 28
    Me.FirstCycleSpeed_1p1Hz.Text = "1.1 Hz"
    Me.FirstCycleSpeed_1p1Hz.UseVisualStyleBackColor = True
    '
    'FirstCycleSpeed_p55Hz
    '
    Me.FirstCycleSpeed_p55Hz.AutoSize = True
    Me.FirstCycleSpeed_p55Hz.Checked = True
    Me.FirstCycleSpeed_p55Hz.Location = New System.Drawing.Point(134, 4)
    Me.FirstCycleSpeed_p55Hz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.FirstCycleSpeed_p55Hz.Name = "FirstCycleSpeed_p55Hz"
    Me.FirstCycleSpeed_p55Hz.Size = New System.Drawing.Size(62, 18)
    Me.FirstCycleSpeed_p55Hz.TabIndex = 27
    Me.FirstCycleSpeed_p55Hz.TabStop = True
    Me.FirstCycleSpeed_p55Hz.Text = "0.55 Hz"
    Me.FirstCycleSpeed_p55Hz.UseVisualStyleBackColor = True
    '
    'Panel64
    '
    Me.Panel64.Controls.Add(Me.OcpMasking_1280ns)
    Me.Panel64.Controls.Add(Me.OcpMasking_640ns)
    Me.Panel64.Controls.Add(Me.Label162)
    Me.Panel64.Controls.Add(Me.OcpMasking_320ns)
    Me.Panel64.Controls.Add(Me.OcpMasking_NoMasking)
    Me.Panel64.Location = New System.Drawing.Point(54, 313)
    Me.Panel64.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel64.Name = "Panel64"
    Me.Panel64.Size = New System.Drawing.Size(362, 46)
    Me.Panel64.TabIndex = 140
    '
    'OcpMasking_1280ns
    '
    Me.OcpMasking_1280ns.AutoSize = True
    Me.OcpMasking_1280ns.Location = New System.Drawing.Point(241, 25)
    Me.OcpMasking_1280ns.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpMasking_1280ns.Name = "OcpMasking_1280ns"
    Me.OcpMasking_1280ns.Size = New System.Drawing.Size(64, 18)
    Me.OcpMasking_1280ns.TabIndex = 34
    Me.OcpMasking_1280ns.Text = "1280 ns"
    Me.OcpMasking_1280ns.UseVisualStyleBackColor = True
    '
    'OcpMasking_640ns
    '
    Me.OcpMasking_640ns.AutoSize = True
    Me.OcpMasking_640ns.Location = New System.Drawing.Point(111, 25)
    Me.OcpMasking_640ns.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpMasking_640ns.Name = "OcpMasking_640ns"
    Me.OcpMasking_640ns.Size = New System.Drawing.Size(58, 18)
    Me.OcpMasking_640ns.TabIndex = 33
    Me.OcpMasking_640ns.Text = "640 ns"
    Me.OcpMasking_640ns.UseVisualStyleBackColor = True
    '
    'Label162
    '
    Me.Label162.AutoSize = True
    Me.Label162.Location = New System.Drawing.Point(8, 4)
    Me.Label162.Name = "Label162"
    Me.Label162.Size = New System.Drawing.Size(70, 14)
    Me.Label162.TabIndex = 32
    Me.Label162.Text = "OCP masking"
    '
    'OcpMasking_320ns
    '
    Me.OcpMasking_320ns.AutoSize = True
    Me.OcpMasking_320ns.Location = New System.Drawing.Point(241, 3)
    Me.OcpMasking_320ns.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpMasking_320ns.Name = "OcpMasking_320ns"
    Me.OcpMasking_320ns.Size = New System.Drawing.Size(58, 18)
    Me.OcpMasking_320ns.TabIndex = 28
    Me.OcpMasking_320ns.Text = "320 ns"
    Me.OcpMasking_320ns.UseVisualStyleBackColor = True
    '
    'OcpMasking_NoMasking
    '
    Me.OcpMasking_NoMasking.AutoSize = True
    Me.OcpMasking_NoMasking.Checked = True
    Me.OcpMasking_NoMasking.Location = New System.Drawing.Point(111, 3)
    Me.OcpMasking_NoMasking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpMasking_NoMasking.Name = "OcpMasking_NoMasking"
    Me.OcpMasking_NoMasking.Size = New System.Drawing.Size(80, 18)
    Me.OcpMasking_NoMasking.TabIndex = 27
    Me.OcpMasking_NoMasking.TabStop = True
    Me.OcpMasking_NoMasking.Text = "No masking"
    Me.OcpMasking_NoMasking.UseVisualStyleBackColor = True
    '
    'Panel54
    '
    Me.Panel54.Controls.Add(Me.OcpFilter_DisableLsOcp)
    Me.Panel54.Controls.Add(Me.OcpFilter_DisableOcp)
    Me.Panel54.Controls.Add(Me.OcpFilter_480ns)
    Me.Panel54.Controls.Add(Me.OcpFilter_DisableHsOcp)
    Me.Panel54.Controls.Add(Me.Label161)
    Me.Panel54.Controls.Add(Me.OcpFilter_120ns)
    Me.Panel54.Controls.Add(Me.OcpFilter_360ns)
    Me.Panel54.Controls.Add(Me.OcpFilter_NoFilter)
    Me.Panel54.Controls.Add(Me.OcpFilter_240ns)
    Me.Panel54.Location = New System.Drawing.Point(54, 218)
    Me.Panel54.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel54.Name = "Panel54"
    Me.Panel54.Size = New System.Drawing.Size(362, 90)
    Me.Panel54.TabIndex = 139
    '
    'OcpFilter_DisableLsOcp
    '
    Me.OcpFilter_DisableLsOcp.AutoSize = True
    Me.OcpFilter_DisableLsOcp.Location = New System.Drawing.Point(111, 66)
    Me.OcpFilter_DisableLsOcp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpFilter_DisableLsOcp.Name = "OcpFilter_DisableLsOcp"
    Me.OcpFilter_DisableLsOcp.Size = New System.Drawing.Size(99, 18)
    Me.OcpFilter_DisableLsOcp.TabIndex = 41
    Me.OcpFilter_DisableLsOcp.Text = "disable LS OCP"
    Me.OcpFilter_DisableLsOcp.UseVisualStyleBackColor = True
    '
    'OcpFilter_DisableOcp
    '
    Me.OcpFilter_DisableOcp.AutoSize = True
    Me.OcpFilter_DisableOcp.Location = New System.Drawing.Point(241, 6)
    Me.OcpFilter_DisableOcp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpFilter_DisableOcp.Name = "OcpFilter_DisableOcp"
    Me.OcpFilter_DisableOcp.Size = New System.Drawing.Size(84, 18)
    Me.OcpFilter_DisableOcp.TabIndex = 42
    Me.OcpFilter_DisableOcp.Text = "Disable OCP"
    Me.OcpFilter_DisableOcp.UseVisualStyleBackColor = True
    '
    'OcpFilter_480ns
    '
    Me.OcpFilter_480ns.AutoSize = True
    Me.OcpFilter_480ns.Location = New System.Drawing.Point(111, 6)
    Me.OcpFilter_480ns.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpFilter_480ns.Name = "OcpFilter_480ns"
    Me.OcpFilter_480ns.Size = New System.Drawing.Size(58, 18)
    Me.OcpFilter_480ns.TabIndex = 39
    Me.OcpFilter_480ns.Text = "480 ns"
    Me.OcpFilter_480ns.UseVisualStyleBackColor = True
    '
    'OcpFilter_DisableHsOcp
    '
    Me.OcpFilter_DisableHsOcp.AutoSize = True
    Me.OcpFilter_DisableHsOcp.Location = New System.Drawing.Point(241, 66)
    Me.OcpFilter_DisableHsOcp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpFilter_DisableHsOcp.Name = "OcpFilter_DisableHsOcp"
    Me.OcpFilter_DisableHsOcp.Size = New System.Drawing.Size(100, 18)
    Me.OcpFilter_DisableHsOcp.TabIndex = 40
    Me.OcpFilter_DisableHsOcp.Text = "disable HS OCP"
    Me.OcpFilter_DisableHsOcp.UseVisualStyleBackColor = True
    '
    'Label161
    '
    Me.Label161.AutoSize = True
    Me.Label161.Location = New System.Drawing.Point(8, 8)
    Me.Label161.Name = "Label161"
    Me.Label161.Size = New System.Drawing.Size(52, 14)
    Me.Label161.TabIndex = 31
    Me.Label161.Text = "OCP filter"
    '
    'OcpFilter_120ns
    '
    Me.OcpFilter_120ns.AutoSize = True
    Me.OcpFilter_120ns.Location = New System.Drawing.Point(241, 26)
    Me.OcpFilter_120ns.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpFilter_120ns.Name = "OcpFilter_120ns"
    Me.OcpFilter_120ns.Size = New System.Drawing.Size(58, 18)
    Me.OcpFilter_120ns.TabIndex = 36
    Me.OcpFilter_120ns.Text = "120 ns"
    Me.OcpFilter_120ns.UseVisualStyleBackColor = True
    '
    'OcpFilter_360ns
    '
    Me.OcpFilter_360ns.AutoSize = True
    Me.OcpFilter_360ns.Location = New System.Drawing.Point(241, 46)
    Me.OcpFilter_360ns.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpFilter_360ns.Name = "OcpFilter_360ns"
    Me.OcpFilter_360ns.Size = New System.Drawing.Size(58, 18)
    Me.OcpFilter_360ns.TabIndex = 38
    Me.OcpFilter_360ns.Text = "360 ns"
    Me.OcpFilter_360ns.UseVisualStyleBackColor = True
    '
    'OcpFilter_NoFilter
    '
    Me.OcpFilter_NoFilter.AutoSize = True
    Me.OcpFilter_NoFilter.Checked = True
    Me.OcpFilter_NoFilter.Location = New System.Drawing.Point(111, 26)
    Me.OcpFilter_NoFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpFilter_NoFilter.Name = "OcpFilter_NoFilter"
    Me.OcpFilter_NoFilter.Size = New System.Drawing.Size(62, 18)
    Me.OcpFilter_NoFilter.TabIndex = 35
    Me.OcpFilter_NoFilter.TabStop = True
    Me.OcpFilter_NoFilter.Text = "No filter"
    Me.OcpFilter_NoFilter.UseVisualStyleBackColor = True
    '
    'OcpFilter_240ns
    '
    Me.OcpFilter_240ns.AutoSize = True
    Me.OcpFilter_240ns.Location = New System.Drawing.Point(111, 46)
    Me.OcpFilter_240ns.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.OcpFilter_240ns.Name = "OcpFilter_240ns"
    Me.OcpFilter_240ns.Size = New System.Drawing.Size(58, 18)
    Me.OcpFilter_240ns.TabIndex = 37
    Me.OcpFilter_240ns.Text = "240 ns"
    Me.OcpFilter_240ns.UseVisualStyleBackColor = True
    '
    'Panel17
    '
    Me.Panel17.Controls.Add(Me.Label106)
    Me.Panel17.Controls.Add(Me.DeadTime)
    Me.Panel17.Controls.Add(Me.Label132)
    Me.Panel17.Location = New System.Drawing.Point(50, 337)
    Me.Panel17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel17.Name = "Panel17"
    Me.Panel17.Size = New System.Drawing.Size(362, 44)
    Me.Panel17.TabIndex = 138
    '
    'Label106
    '
    Me.Label106.AutoSize = True
    Me.Label106.Location = New System.Drawing.Point(285, 8)
    Me.Label106.Name = "Label106"
    Me.Label106.Size = New System.Drawing.Size(43, 14)
    Me.Label106.TabIndex = 131
    Me.Label106.Text = "= 80 ns"
    '
    'DeadTime
    '
    Me.DeadTime.BackColor = System.Drawing.SystemColors.ControlLightLight
    Me.DeadTime.LargeChange = 1
    Me.DeadTime.Location = New System.Drawing.Point(93, 2)
    Me.DeadTime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.DeadTime.Maximum = 15
    Me.DeadTime.Minimum = 2
    Me.DeadTime.Name = "DeadTime"
    Me.DeadTime.Size = New System.Drawing.Size(196, 45)
    Me.DeadTime.TabIndex = 134
    Me.DeadTime.TickFrequency = 4
    Me.DeadTime.Value = 9
    '
    'Label132
    '
    Me.Label132.AutoSize = True
    Me.Label132.Location = New System.Drawing.Point(8, 6)
    Me.Label132.Name = "Label132"
    Me.Label132.Size = New System.Drawing.Size(54, 14)
    Me.Label132.TabIndex = 31
    Me.Label132.Text = "Dead time"
    '
    'Panel52
    '
    Me.Panel52.Controls.Add(Me.StartupLockDetect_13deg)
    Me.Panel52.Controls.Add(Me.StartupLockDetect_9deg)
    Me.Panel52.Controls.Add(Me.Label133)
    Me.Panel52.Controls.Add(Me.StartupLockDetect_5deg)
    Me.Panel52.Controls.Add(Me.StartupLockDetect_Disabled)
    Me.Panel52.Location = New System.Drawing.Point(441, 26)
    Me.Panel52.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel52.Name = "Panel52"
    Me.Panel52.Size = New System.Drawing.Size(362, 49)
    Me.Panel52.TabIndex = 45
    '
    'StartupLockDetect_13deg
    '
    Me.StartupLockDetect_13deg.AutoSize = True
    Me.StartupLockDetect_13deg.Location = New System.Drawing.Point(245, 24)
    Me.StartupLockDetect_13deg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.StartupLockDetect_13deg.Name = "StartupLockDetect_13deg"
    Me.StartupLockDetect_13deg.Size = New System.Drawing.Size(58, 18)
    Me.StartupLockDetect_13deg.TabIndex = 34
    Me.StartupLockDetect_13deg.Text = "13 deg"
    Me.StartupLockDetect_13deg.UseVisualStyleBackColor = True
    '
    'StartupLockDetect_9deg
    '
    Me.StartupLockDetect_9deg.AutoSize = True
    Me.StartupLockDetect_9deg.Location = New System.Drawing.Point(141, 24)
    Me.StartupLockDetect_9deg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.StartupLockDetect_9deg.Name = "StartupLockDetect_9deg"
    Me.StartupLockDetect_9deg.Size = New System.Drawing.Size(52, 18)
    Me.StartupLockDetect_9deg.TabIndex = 33
    Me.StartupLockDetect_9deg.Text = "9 deg"
    Me.StartupLockDetect_9deg.UseVisualStyleBackColor = True
    '
    'Label133
    '
    Me.Label133.AutoSize = True
    Me.Label133.Location = New System.Drawing.Point(8, 5)
    Me.Label133.Name = "Label133"
    Me.Label133.Size = New System.Drawing.Size(108, 28)
    Me.Label133.TabIndex = 32
    Me.Label133.Text = "Startup lock detect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "angle error threshold"
    '
    'StartupLockDetect_5deg
    '
    Me.StartupLockDetect_5deg.AutoSize = True
    Me.StartupLockDetect_5deg.Location = New System.Drawing.Point(245, 4)
    Me.StartupLockDetect_5deg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.StartupLockDetect_5deg.Name = "StartupLockDetect_5deg"
    Me.StartupLockDetect_5deg.Size = New System.Drawing.Size(52, 18)
    Me.StartupLockDetect_5deg.TabIndex = 28
    Me.StartupLockDetect_5deg.Text = "5 deg"
    Me.StartupLockDetect_5deg.UseVisualStyleBackColor = True
    '
    'StartupLockDetect_Disabled
    '
    Me.StartupLockDetect_Disabled.AutoSize = True
    Me.StartupLockDetect_Disabled.Checked = True
    Me.StartupLockDetect_Disabled.Location = New System.Drawing.Point(141, 4)
    Me.StartupLockDetect_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.StartupLockDetect_Disabled.Name = "StartupLockDetect_Disabled"
    Me.StartupLockDetect_Disabled.Size = New System.Drawing.Size(66, 18)
    Me.StartupLockDetect_Disabled.TabIndex = 27
    Me.StartupLockDetect_Disabled.TabStop = True
    Me.StartupLockDetect_Disabled.Text = "Disabled"
    Me.StartupLockDetect_Disabled.UseVisualStyleBackColor = True
    '
    'Panel16
    '
    Me.Panel16.Controls.Add(Me.Label74)
    Me.Panel16.Controls.Add(Me.SafeBraking_8x)
    Me.Panel16.Controls.Add(Me.SafeBraking_2x)
    Me.Panel16.Controls.Add(Me.SafeBraking_4x)
    Me.Panel16.Controls.Add(Me.SafeBraking_1x)
    Me.Panel16.Location = New System.Drawing.Point(54, 125)
    Me.Panel16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel16.Name = "Panel16"
    Me.Panel16.Size = New System.Drawing.Size(362, 54)
    Me.Panel16.TabIndex = 63
    '
    'Label74
    '
    Me.Label74.AutoSize = True
    Me.Label74.Location = New System.Drawing.Point(8, 4)
    Me.Label74.Name = "Label74"
    Me.Label74.Size = New System.Drawing.Size(90, 42)
    Me.Label74.TabIndex = 32
    Me.Label74.Text = "Safe braking" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "threshold current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(relative to rated)"
    '
    'SafeBraking_8x
    '
    Me.SafeBraking_8x.AutoSize = True
    Me.SafeBraking_8x.Location = New System.Drawing.Point(241, 26)
    Me.SafeBraking_8x.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SafeBraking_8x.Name = "SafeBraking_8x"
    Me.SafeBraking_8x.Size = New System.Drawing.Size(54, 18)
    Me.SafeBraking_8x.TabIndex = 28
    Me.SafeBraking_8x.Text = "8x (?)"
    Me.SafeBraking_8x.UseVisualStyleBackColor = True
    '
    'SafeBraking_2x
    '
    Me.SafeBraking_2x.AutoSize = True
    Me.SafeBraking_2x.Location = New System.Drawing.Point(241, 5)
    Me.SafeBraking_2x.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SafeBraking_2x.Name = "SafeBraking_2x"
    Me.SafeBraking_2x.Size = New System.Drawing.Size(54, 18)
    Me.SafeBraking_2x.TabIndex = 28
    Me.SafeBraking_2x.Text = "2x (?)"
    Me.SafeBraking_2x.UseVisualStyleBackColor = True
    '
    'SafeBraking_4x
    '
    Me.SafeBraking_4x.AutoSize = True
    Me.SafeBraking_4x.Location = New System.Drawing.Point(111, 26)
    Me.SafeBraking_4x.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SafeBraking_4x.Name = "SafeBraking_4x"
    Me.SafeBraking_4x.Size = New System.Drawing.Size(54, 18)
    Me.SafeBraking_4x.TabIndex = 27
    Me.SafeBraking_4x.Text = "4x (?)"
    Me.SafeBraking_4x.UseVisualStyleBackColor = True
    '
    'SafeBraking_1x
    '
    Me.SafeBraking_1x.AutoSize = True
    Me.SafeBraking_1x.Checked = True
    Me.SafeBraking_1x.Location = New System.Drawing.Point(111, 4)
    Me.SafeBraking_1x.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SafeBraking_1x.Name = "SafeBraking_1x"
    Me.SafeBraking_1x.Size = New System.Drawing.Size(54, 18)
    Me.SafeBraking_1x.TabIndex = 27
    Me.SafeBraking_1x.TabStop = True
    Me.SafeBraking_1x.Text = "1x (?)"
    Me.SafeBraking_1x.UseVisualStyleBackColor = True
    '
    'Panel71
    '
    Me.Panel71.Controls.Add(Me.Label134)
    Me.Panel71.Controls.Add(Me.RadioButton51)
    Me.Panel71.Controls.Add(Me.RadioButton52)
    Me.Panel71.Location = New System.Drawing.Point(378, 305)
    Me.Panel71.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel71.Name = "Panel71"
    Me.Panel71.Size = New System.Drawing.Size(362, 24)
    Me.Panel71.TabIndex = 61
    '
    'Label134
    '
    Me.Label134.AutoSize = True
    Me.Label134.Location = New System.Drawing.Point(8, 4)
    Me.Label134.Name = "Label134"
    Me.Label134.Size = New System.Drawing.Size(10, 14)
    Me.Label134.TabIndex = 32
    Me.Label134.Text = "."
    '
    'RadioButton51
    '
    Me.RadioButton51.AutoSize = True
    Me.RadioButton51.Checked = True
    Me.RadioButton51.Location = New System.Drawing.Point(266, 2)
    Me.RadioButton51.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton51.Name = "RadioButton51"
    Me.RadioButton51.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton51.TabIndex = 28
    Me.RadioButton51.TabStop = True
    Me.RadioButton51.Text = "1"
    Me.RadioButton51.UseVisualStyleBackColor = True
    '
    'RadioButton52
    '
    Me.RadioButton52.AutoSize = True
    Me.RadioButton52.Location = New System.Drawing.Point(182, 2)
    Me.RadioButton52.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton52.Name = "RadioButton52"
    Me.RadioButton52.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton52.TabIndex = 27
    Me.RadioButton52.Text = "0"
    Me.RadioButton52.UseVisualStyleBackColor = True
    '
    'Panel73
    '
    Me.Panel73.Controls.Add(Me.Label135)
    Me.Panel73.Controls.Add(Me.RadioButton53)
    Me.Panel73.Controls.Add(Me.RadioButton54)
    Me.Panel73.Location = New System.Drawing.Point(378, 209)
    Me.Panel73.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel73.Name = "Panel73"
    Me.Panel73.Size = New System.Drawing.Size(362, 24)
    Me.Panel73.TabIndex = 54
    '
    'Label135
    '
    Me.Label135.AutoSize = True
    Me.Label135.Location = New System.Drawing.Point(8, 4)
    Me.Label135.Name = "Label135"
    Me.Label135.Size = New System.Drawing.Size(10, 14)
    Me.Label135.TabIndex = 32
    Me.Label135.Text = "."
    '
    'RadioButton53
    '
    Me.RadioButton53.AutoSize = True
    Me.RadioButton53.Checked = True
    Me.RadioButton53.Location = New System.Drawing.Point(266, 4)
    Me.RadioButton53.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton53.Name = "RadioButton53"
    Me.RadioButton53.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton53.TabIndex = 28
    Me.RadioButton53.TabStop = True
    Me.RadioButton53.Text = "1"
    Me.RadioButton53.UseVisualStyleBackColor = True
    '
    'RadioButton54
    '
    Me.RadioButton54.AutoSize = True
    Me.RadioButton54.Location = New System.Drawing.Point(182, 4)
    Me.RadioButton54.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton54.Name = "RadioButton54"
    Me.RadioButton54.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton54.TabIndex = 27
    Me.RadioButton54.Text = "0"
    Me.RadioButton54.UseVisualStyleBackColor = True
    '
    'Panel74
    '
    Me.Panel74.Controls.Add(Me.Label136)
    Me.Panel74.Controls.Add(Me.RadioButton55)
    Me.Panel74.Controls.Add(Me.RadioButton82)
    Me.Panel74.Location = New System.Drawing.Point(378, 328)
    Me.Panel74.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel74.Name = "Panel74"
    Me.Panel74.Size = New System.Drawing.Size(362, 24)
    Me.Panel74.TabIndex = 60
    '
    'Label136
    '
    Me.Label136.AutoSize = True
    Me.Label136.Location = New System.Drawing.Point(8, 4)
    Me.Label136.Name = "Label136"
    Me.Label136.Size = New System.Drawing.Size(10, 14)
    Me.Label136.TabIndex = 32
    Me.Label136.Text = "."
    '
    'RadioButton55
    '
    Me.RadioButton55.AutoSize = True
    Me.RadioButton55.Location = New System.Drawing.Point(266, 2)
    Me.RadioButton55.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton55.Name = "RadioButton55"
    Me.RadioButton55.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton55.TabIndex = 28
    Me.RadioButton55.Text = "1"
    Me.RadioButton55.UseVisualStyleBackColor = True
    '
    'RadioButton82
    '
    Me.RadioButton82.AutoSize = True
    Me.RadioButton82.Checked = True
    Me.RadioButton82.Location = New System.Drawing.Point(182, 2)
    Me.RadioButton82.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton82.Name = "RadioButton82"
    Me.RadioButton82.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton82.TabIndex = 27
    Me.RadioButton82.TabStop = True
    Me.RadioButton82.Text = "0"
    Me.RadioButton82.UseVisualStyleBackColor = True
    '
    'Panel75
    '
    Me.Panel75.Controls.Add(Me.Label155)
    Me.Panel75.Controls.Add(Me.RadioButton83)
    Me.Panel75.Controls.Add(Me.RadioButton84)
    Me.Panel75.Location = New System.Drawing.Point(378, 232)
    Me.Panel75.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel75.Name = "Panel75"
    Me.Panel75.Size = New System.Drawing.Size(362, 24)
    Me.Panel75.TabIndex = 53
    '
    'Label155
    '
    Me.Label155.AutoSize = True
    Me.Label155.Location = New System.Drawing.Point(8, 4)
    Me.Label155.Name = "Label155"
    Me.Label155.Size = New System.Drawing.Size(10, 14)
    Me.Label155.TabIndex = 32
    Me.Label155.Text = "."
    '
    'RadioButton83
    '
    Me.RadioButton83.AutoSize = True
    Me.RadioButton83.Checked = True
    Me.RadioButton83.Location = New System.Drawing.Point(266, 2)
    Me.RadioButton83.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton83.Name = "RadioButton83"
    Me.RadioButton83.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton83.TabIndex = 28
    Me.RadioButton83.TabStop = True
    Me.RadioButton83.Text = "1"
    Me.RadioButton83.UseVisualStyleBackColor = True
    '
    'RadioButton84
    '
    Me.RadioButton84.AutoSize = True
    Me.RadioButton84.Location = New System.Drawing.Point(182, 2)
    Me.RadioButton84.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton84.Name = "RadioButton84"
    Me.RadioButton84.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton84.TabIndex = 27
    Me.RadioButton84.Text = "0"
    Me.RadioButton84.UseVisualStyleBackColor = True
    '
    'Panel43
    '
    Me.Panel43.Controls.Add(Me.Label50)
    Me.Panel43.Controls.Add(Me.RadioButton111)
    Me.Panel43.Controls.Add(Me.RadioButton107)
    Me.Panel43.Controls.Add(Me.RadioButton108)
    Me.Panel43.Location = New System.Drawing.Point(23, 31)
    Me.Panel43.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel43.Name = "Panel43"
    Me.Panel43.Size = New System.Drawing.Size(102, 117)
    Me.Panel43.TabIndex = 69
    '
    'Label50
    '
    Me.Label50.AutoSize = True
    Me.Label50.Location = New System.Drawing.Point(8, 5)
    Me.Label50.Name = "Label50"
    Me.Label50.Size = New System.Drawing.Size(43, 14)
    Me.Label50.TabIndex = 32
    Me.Label50.Text = "IPD test"
    '
    'RadioButton111
    '
    Me.RadioButton111.AutoSize = True
    Me.RadioButton111.Location = New System.Drawing.Point(9, 79)
    Me.RadioButton111.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton111.Name = "RadioButton111"
    Me.RadioButton111.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.RadioButton111.Size = New System.Drawing.Size(87, 18)
    Me.RadioButton111.TabIndex = 28
    Me.RadioButton111.Text = "Stages 1 && 2"
    Me.RadioButton111.UseVisualStyleBackColor = True
    '
    'RadioButton107
    '
    Me.RadioButton107.AutoSize = True
    Me.RadioButton107.Location = New System.Drawing.Point(9, 54)
    Me.RadioButton107.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton107.Name = "RadioButton107"
    Me.RadioButton107.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.RadioButton107.Size = New System.Drawing.Size(62, 18)
    Me.RadioButton107.TabIndex = 28
    Me.RadioButton107.Text = "Stage 1"
    Me.RadioButton107.UseVisualStyleBackColor = True
    '
    'RadioButton108
    '
    Me.RadioButton108.AutoSize = True
    Me.RadioButton108.Checked = True
    Me.RadioButton108.Location = New System.Drawing.Point(9, 30)
    Me.RadioButton108.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton108.Name = "RadioButton108"
    Me.RadioButton108.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.RadioButton108.Size = New System.Drawing.Size(66, 18)
    Me.RadioButton108.TabIndex = 27
    Me.RadioButton108.TabStop = True
    Me.RadioButton108.Text = "Disabled"
    Me.RadioButton108.UseVisualStyleBackColor = True
    '
    'TabPage6_DS
    '
    Me.TabPage6_DS.Controls.Add(Me.Panel103)
    Me.TabPage6_DS.Controls.Add(Me.Panel102)
    Me.TabPage6_DS.Controls.Add(Me.Panel51)
    Me.TabPage6_DS.Controls.Add(Me.Panel77)
    Me.TabPage6_DS.Controls.Add(Me.Panel100)
    Me.TabPage6_DS.Controls.Add(Me.Panel76)
    Me.TabPage6_DS.Controls.Add(Me.Panel72)
    Me.TabPage6_DS.Controls.Add(Me.Panel32)
    Me.TabPage6_DS.Controls.Add(Me.Panel59)
    Me.TabPage6_DS.Controls.Add(Me.Panel71)
    Me.TabPage6_DS.Controls.Add(Me.Panel62)
    Me.TabPage6_DS.Controls.Add(Me.Panel73)
    Me.TabPage6_DS.Controls.Add(Me.Panel63)
    Me.TabPage6_DS.Controls.Add(Me.Panel74)
    Me.TabPage6_DS.Controls.Add(Me.Panel70)
    Me.TabPage6_DS.Controls.Add(Me.Panel18)
    Me.TabPage6_DS.Controls.Add(Me.Panel75)
    Me.TabPage6_DS.Controls.Add(Me.Panel13)
    Me.TabPage6_DS.Location = New System.Drawing.Point(4, 22)
    Me.TabPage6_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TabPage6_DS.Name = "TabPage6_DS"
    Me.TabPage6_DS.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TabPage6_DS.Size = New System.Drawing.Size(864, 414)
    Me.TabPage6_DS.TabIndex = 5
    Me.TabPage6_DS.Text = "Set2"
    Me.TabPage6_DS.UseVisualStyleBackColor = True
    '
    'Panel102
    '
    Me.Panel102.Controls.Add(Me.Label225)
    Me.Panel102.Controls.Add(Me.RadioButton157)
    Me.Panel102.Controls.Add(Me.RadioButton158)
    Me.Panel102.Location = New System.Drawing.Point(378, 128)
    Me.Panel102.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel102.Name = "Panel102"
    Me.Panel102.Size = New System.Drawing.Size(362, 24)
    Me.Panel102.TabIndex = 49
    '
    'Label225
    '
    Me.Label225.AutoSize = True
    Me.Label225.Location = New System.Drawing.Point(8, 4)
    Me.Label225.Name = "Label225"
    Me.Label225.Size = New System.Drawing.Size(10, 14)
    Me.Label225.TabIndex = 32
    Me.Label225.Text = "."
    '
    'RadioButton157
    '
    Me.RadioButton157.AutoSize = True
    Me.RadioButton157.Location = New System.Drawing.Point(266, 3)
    Me.RadioButton157.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton157.Name = "RadioButton157"
    Me.RadioButton157.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton157.TabIndex = 28
    Me.RadioButton157.Text = "1"
    Me.RadioButton157.UseVisualStyleBackColor = True
    '
    'RadioButton158
    '
    Me.RadioButton158.AutoSize = True
    Me.RadioButton158.Checked = True
    Me.RadioButton158.Location = New System.Drawing.Point(182, 3)
    Me.RadioButton158.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton158.Name = "RadioButton158"
    Me.RadioButton158.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton158.TabIndex = 27
    Me.RadioButton158.TabStop = True
    Me.RadioButton158.Text = "0"
    Me.RadioButton158.UseVisualStyleBackColor = True
    '
    'Panel100
    '
    Me.Panel100.Controls.Add(Me.RadioButton151)
    Me.Panel100.Controls.Add(Me.RadioButton152)
    Me.Panel100.Controls.Add(Me.Label222)
    Me.Panel100.Controls.Add(Me.RadioButton153)
    Me.Panel100.Controls.Add(Me.RadioButton154)
    Me.Panel100.Location = New System.Drawing.Point(378, 60)
    Me.Panel100.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel100.Name = "Panel100"
    Me.Panel100.Size = New System.Drawing.Size(362, 46)
    Me.Panel100.TabIndex = 45
    '
    'RadioButton151
    '
    Me.RadioButton151.AutoSize = True
    Me.RadioButton151.Location = New System.Drawing.Point(266, 24)
    Me.RadioButton151.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton151.Name = "RadioButton151"
    Me.RadioButton151.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton151.TabIndex = 34
    Me.RadioButton151.Text = "3"
    Me.RadioButton151.UseVisualStyleBackColor = True
    '
    'RadioButton152
    '
    Me.RadioButton152.AutoSize = True
    Me.RadioButton152.Location = New System.Drawing.Point(182, 24)
    Me.RadioButton152.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton152.Name = "RadioButton152"
    Me.RadioButton152.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton152.TabIndex = 33
    Me.RadioButton152.Text = "2"
    Me.RadioButton152.UseVisualStyleBackColor = True
    '
    'Label222
    '
    Me.Label222.AutoSize = True
    Me.Label222.Location = New System.Drawing.Point(8, 4)
    Me.Label222.Name = "Label222"
    Me.Label222.Size = New System.Drawing.Size(10, 14)
    Me.Label222.TabIndex = 32
    Me.Label222.Text = "."
    '
    'RadioButton153
    '
    Me.RadioButton153.AutoSize = True
    Me.RadioButton153.Location = New System.Drawing.Point(266, 4)
    Me.RadioButton153.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton153.Name = "RadioButton153"
    Me.RadioButton153.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton153.TabIndex = 28
    Me.RadioButton153.Text = "1"
    Me.RadioButton153.UseVisualStyleBackColor = True
    '
    'RadioButton154
    '
    Me.RadioButton154.AutoSize = True
    Me.RadioButton154.Checked = True
    Me.RadioButton154.Location = New System.Drawing.Point(182, 4)
    Me.RadioButton154.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButton154.Name = "RadioButton154"
    Me.RadioButton154.Size = New System.Drawing.Size(31, 18)
    Me.RadioButton154.TabIndex = 27
    Me.RadioButton154.TabStop = True
    Me.RadioButton154.Text = "0"
    Me.RadioButton154.UseVisualStyleBackColor = True
    '
    'Panel72
    '
    Me.Panel72.Controls.Add(Me.Label124)
    Me.Panel72.Controls.Add(Me.TrackBar13_DS)
    Me.Panel72.Controls.Add(Me.Label129)
    Me.Panel72.Location = New System.Drawing.Point(378, 16)
    Me.Panel72.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel72.Name = "Panel72"
    Me.Panel72.Size = New System.Drawing.Size(362, 44)
    Me.Panel72.TabIndex = 137
    '
    'Label124
    '
    Me.Label124.AutoSize = True
    Me.Label124.Location = New System.Drawing.Point(285, 8)
    Me.Label124.Name = "Label124"
    Me.Label124.Size = New System.Drawing.Size(22, 14)
    Me.Label124.TabIndex = 131
    Me.Label124.Text = "= 0"
    '
    'TrackBar13_DS
    '
    Me.TrackBar13_DS.BackColor = System.Drawing.SystemColors.ControlLightLight
    Me.TrackBar13_DS.LargeChange = 1
    Me.TrackBar13_DS.Location = New System.Drawing.Point(93, 2)
    Me.TrackBar13_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TrackBar13_DS.Maximum = 15
    Me.TrackBar13_DS.Name = "TrackBar13_DS"
    Me.TrackBar13_DS.Size = New System.Drawing.Size(196, 45)
    Me.TrackBar13_DS.TabIndex = 134
    Me.TrackBar13_DS.TickFrequency = 4
    Me.TrackBar13_DS.Value = 1
    '
    'Label129
    '
    Me.Label129.AutoSize = True
    Me.Label129.Location = New System.Drawing.Point(8, 0)
    Me.Label129.Name = "Label129"
    Me.Label129.Size = New System.Drawing.Size(10, 14)
    Me.Label129.TabIndex = 31
    Me.Label129.Text = "."
    '
    'Panel32
    '
    Me.Panel32.Controls.Add(Me.Label42)
    Me.Panel32.Controls.Add(Me.RadioButton9)
    Me.Panel32.Controls.Add(Me.RadioButton10)
    Me.Panel32.Location = New System.Drawing.Point(10, 61)
    Me.Panel32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel32.Name = "Panel32"
    Me.Panel32.Size = New System.Drawing.Size(362, 24)
    Me.Panel32.TabIndex = 36
    '
    'Label42
    '
    Me.Label42.AutoSize = True
    End Sub

End Class
