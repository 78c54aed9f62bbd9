Partial Public Class MainForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(8, 4)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(10, 14)
        Me.Label42.TabIndex = 32
        Me.Label42.Text = "."
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(266, 2)
        Me.RadioButton9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton9.TabIndex = 28
        Me.RadioButton9.Text = "1"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Checked = True
        Me.RadioButton10.Location = New System.Drawing.Point(182, 2)
        Me.RadioButton10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton10.TabIndex = 27
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "0"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'Panel59
        '
        Me.Panel59.Controls.Add(Me.Label81)
        Me.Panel59.Controls.Add(Me.RadioButton68)
        Me.Panel59.Controls.Add(Me.RadioButton69)
        Me.Panel59.Location = New System.Drawing.Point(10, 259)
        Me.Panel59.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(362, 22)
        Me.Panel59.TabIndex = 47
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(8, 4)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(10, 14)
        Me.Label81.TabIndex = 32
        Me.Label81.Text = "."
        '
        'RadioButton68
        '
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.Checked = True
        Me.RadioButton68.Location = New System.Drawing.Point(266, 4)
        Me.RadioButton68.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton68.TabIndex = 28
        Me.RadioButton68.TabStop = True
        Me.RadioButton68.Text = "1"
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'RadioButton69
        '
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.Location = New System.Drawing.Point(182, 4)
        Me.RadioButton69.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton69.TabIndex = 27
        Me.RadioButton69.Text = "0"
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'Panel62
        '
        Me.Panel62.Controls.Add(Me.Label85)
        Me.Panel62.Controls.Add(Me.RadioButton74)
        Me.Panel62.Controls.Add(Me.RadioButton75)
        Me.Panel62.Location = New System.Drawing.Point(10, 214)
        Me.Panel62.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(362, 22)
        Me.Panel62.TabIndex = 45
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(8, 4)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(10, 14)
        Me.Label85.TabIndex = 32
        Me.Label85.Text = "."
        '
        'RadioButton74
        '
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.Location = New System.Drawing.Point(266, 2)
        Me.RadioButton74.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton74.TabIndex = 28
        Me.RadioButton74.Text = "1"
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'RadioButton75
        '
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.Checked = True
        Me.RadioButton75.Location = New System.Drawing.Point(182, 2)
        Me.RadioButton75.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton75.TabIndex = 27
        Me.RadioButton75.TabStop = True
        Me.RadioButton75.Text = "0"
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'Panel63
        '
        Me.Panel63.Controls.Add(Me.Label96)
        Me.Panel63.Controls.Add(Me.RadioButton76)
        Me.Panel63.Controls.Add(Me.RadioButton77)
        Me.Panel63.Location = New System.Drawing.Point(10, 140)
        Me.Panel63.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(362, 22)
        Me.Panel63.TabIndex = 42
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(8, 4)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(10, 14)
        Me.Label96.TabIndex = 32
        Me.Label96.Text = "."
        '
        'RadioButton76
        '
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.Location = New System.Drawing.Point(266, 2)
        Me.RadioButton76.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton76.TabIndex = 28
        Me.RadioButton76.Text = "1"
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'RadioButton77
        '
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.Checked = True
        Me.RadioButton77.Location = New System.Drawing.Point(182, 2)
        Me.RadioButton77.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton77.TabIndex = 27
        Me.RadioButton77.TabStop = True
        Me.RadioButton77.Text = "0"
        Me.RadioButton77.UseVisualStyleBackColor = True
        '
        'Panel70
        '
        Me.Panel70.Controls.Add(Me.Label122)
        Me.Panel70.Controls.Add(Me.RadioButton78)
        Me.Panel70.Controls.Add(Me.RadioButton79)
        Me.Panel70.Location = New System.Drawing.Point(10, 175)
        Me.Panel70.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(362, 22)
        Me.Panel70.TabIndex = 41
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(8, 4)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(10, 14)
        Me.Label122.TabIndex = 32
        Me.Label122.Text = "."
        '
        'RadioButton78
        '
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.Location = New System.Drawing.Point(266, 2)
        Me.RadioButton78.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton78.TabIndex = 28
        Me.RadioButton78.Text = "1"
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'RadioButton79
        '
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.Checked = True
        Me.RadioButton79.Location = New System.Drawing.Point(182, 2)
        Me.RadioButton79.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton79.TabIndex = 27
        Me.RadioButton79.TabStop = True
        Me.RadioButton79.Text = "0"
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Label108)
        Me.Panel18.Controls.Add(Me.RadioButton34)
        Me.Panel18.Controls.Add(Me.RadioButton35)
        Me.Panel18.Location = New System.Drawing.Point(10, 16)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(362, 22)
        Me.Panel18.TabIndex = 34
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(8, 4)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(10, 14)
        Me.Label108.TabIndex = 32
        Me.Label108.Text = "."
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(266, 2)
        Me.RadioButton34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton34.TabIndex = 28
        Me.RadioButton34.Text = "1"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Checked = True
        Me.RadioButton35.Location = New System.Drawing.Point(182, 2)
        Me.RadioButton35.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton35.TabIndex = 27
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "0"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label100)
        Me.Panel13.Controls.Add(Me.RadioButton26)
        Me.Panel13.Controls.Add(Me.RadioButton27)
        Me.Panel13.Location = New System.Drawing.Point(10, 39)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(362, 22)
        Me.Panel13.TabIndex = 33
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(8, 4)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(10, 14)
        Me.Label100.TabIndex = 32
        Me.Label100.Text = "."
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(266, 3)
        Me.RadioButton26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton26.TabIndex = 28
        Me.RadioButton26.Text = "1"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Checked = True
        Me.RadioButton27.Location = New System.Drawing.Point(182, 3)
        Me.RadioButton27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton27.TabIndex = 27
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "0"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'Panel57
        '
        Me.Panel57.Controls.Add(Me.Label72)
        Me.Panel57.Controls.Add(Me.ExtendLockDetectMask_Enabled)
        Me.Panel57.Controls.Add(Me.ExtendLockDetectMask_Disabled)
        Me.Panel57.Location = New System.Drawing.Point(441, 132)
        Me.Panel57.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(362, 22)
        Me.Panel57.TabIndex = 48
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(8, 4)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(123, 14)
        Me.Label72.TabIndex = 32
        Me.Label72.Text = "Extend lock detect mask"
        '
        'ExtendLockDetectMask_Enabled
        '
        Me.ExtendLockDetectMask_Enabled.AutoSize = True
        Me.ExtendLockDetectMask_Enabled.Checked = True
        Me.ExtendLockDetectMask_Enabled.Location = New System.Drawing.Point(245, 3)
        Me.ExtendLockDetectMask_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ExtendLockDetectMask_Enabled.Name = "ExtendLockDetectMask_Enabled"
        Me.ExtendLockDetectMask_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.ExtendLockDetectMask_Enabled.TabIndex = 28
        Me.ExtendLockDetectMask_Enabled.TabStop = True
        Me.ExtendLockDetectMask_Enabled.Text = "Enabled"
        Me.ExtendLockDetectMask_Enabled.UseVisualStyleBackColor = True
        '
        'ExtendLockDetectMask_Disabled
        '
        Me.ExtendLockDetectMask_Disabled.AutoSize = True
        Me.ExtendLockDetectMask_Disabled.Location = New System.Drawing.Point(141, 3)
        Me.ExtendLockDetectMask_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ExtendLockDetectMask_Disabled.Name = "ExtendLockDetectMask_Disabled"
        Me.ExtendLockDetectMask_Disabled.Size = New System.Drawing.Size(66, 18)
        Me.ExtendLockDetectMask_Disabled.TabIndex = 27
        Me.ExtendLockDetectMask_Disabled.Text = "Disabled"
        Me.ExtendLockDetectMask_Disabled.UseVisualStyleBackColor = True
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Label68)
        Me.Panel34.Controls.Add(Me.MaxStartCurrent_Enabled)
        Me.Panel34.Controls.Add(Me.MaxStartCurrent_Disabled)
        Me.Panel34.Location = New System.Drawing.Point(52, 377)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(362, 22)
        Me.Panel34.TabIndex = 40
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(8, 5)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(90, 14)
        Me.Label68.TabIndex = 32
        Me.Label68.Text = "Max start current"
        '
        'MaxStartCurrent_Enabled
        '
        Me.MaxStartCurrent_Enabled.AutoSize = True
        Me.MaxStartCurrent_Enabled.Location = New System.Drawing.Point(237, 3)
        Me.MaxStartCurrent_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaxStartCurrent_Enabled.Name = "MaxStartCurrent_Enabled"
        Me.MaxStartCurrent_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.MaxStartCurrent_Enabled.TabIndex = 28
        Me.MaxStartCurrent_Enabled.Text = "Enabled"
        Me.MaxStartCurrent_Enabled.UseVisualStyleBackColor = True
        '
        'MaxStartCurrent_Disabled
        '
        Me.MaxStartCurrent_Disabled.AutoSize = True
        Me.MaxStartCurrent_Disabled.Checked = True
        Me.MaxStartCurrent_Disabled.Location = New System.Drawing.Point(126, 3)
        Me.MaxStartCurrent_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaxStartCurrent_Disabled.Name = "MaxStartCurrent_Disabled"
        Me.MaxStartCurrent_Disabled.Size = New System.Drawing.Size(66, 18)
        Me.MaxStartCurrent_Disabled.TabIndex = 27
        Me.MaxStartCurrent_Disabled.TabStop = True
        Me.MaxStartCurrent_Disabled.Text = "Disabled"
        Me.MaxStartCurrent_Disabled.UseVisualStyleBackColor = True
        '
        'Panel101
        '
        Me.Panel101.Controls.Add(Me.Label223)
        Me.Panel101.Controls.Add(Me.DelayStart_Enabled)
        Me.Panel101.Controls.Add(Me.DelayStart_Disabled)
        Me.Panel101.Location = New System.Drawing.Point(435, 88)
        Me.Panel101.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(362, 22)
        Me.Panel101.TabIndex = 48
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(8, 4)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(59, 14)
        Me.Label223.TabIndex = 32
        Me.Label223.Text = "Delay start"
        '
        'DelayStart_Enabled
        '
        Me.DelayStart_Enabled.AutoSize = True
        Me.DelayStart_Enabled.Location = New System.Drawing.Point(245, 3)
        Me.DelayStart_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DelayStart_Enabled.Name = "DelayStart_Enabled"
        Me.DelayStart_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.DelayStart_Enabled.TabIndex = 28
        Me.DelayStart_Enabled.Text = "Enabled"
        Me.DelayStart_Enabled.UseVisualStyleBackColor = True
        '
        'DelayStart_Disabled
        '
        Me.DelayStart_Disabled.AutoSize = True
        Me.DelayStart_Disabled.Checked = True
        Me.DelayStart_Disabled.Location = New System.Drawing.Point(134, 3)
        Me.DelayStart_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DelayStart_Disabled.Name = "DelayStart_Disabled"
        Me.DelayStart_Disabled.Size = New System.Drawing.Size(66, 18)
        Me.DelayStart_Disabled.TabIndex = 27
        Me.DelayStart_Disabled.TabStop = True
        Me.DelayStart_Disabled.Text = "Disabled"
        Me.DelayStart_Disabled.UseVisualStyleBackColor = True
        '
        'Panel61
        '
        Me.Panel61.Controls.Add(Me.Label83)
        Me.Panel61.Controls.Add(Me.DelayStandbyUntilStationary_Enabled)
        Me.Panel61.Controls.Add(Me.DelayStandbyUntilStationary_Disabled)
        Me.Panel61.Location = New System.Drawing.Point(50, 55)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(362, 22)
        Me.Panel61.TabIndex = 46
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(8, 4)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(145, 14)
        Me.Label83.TabIndex = 32
        Me.Label83.Text = "Delay standly until stationary"
        '
        'DelayStandbyUntilStationary_Enabled
        '
        Me.DelayStandbyUntilStationary_Enabled.AutoSize = True
        Me.DelayStandbyUntilStationary_Enabled.Checked = True
        Me.DelayStandbyUntilStationary_Enabled.Location = New System.Drawing.Point(266, 2)
        Me.DelayStandbyUntilStationary_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DelayStandbyUntilStationary_Enabled.Name = "DelayStandbyUntilStationary_Enabled"
        Me.DelayStandbyUntilStationary_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.DelayStandbyUntilStationary_Enabled.TabIndex = 28
        Me.DelayStandbyUntilStationary_Enabled.TabStop = True
        Me.DelayStandbyUntilStationary_Enabled.Text = "Enabled"
        Me.DelayStandbyUntilStationary_Enabled.UseVisualStyleBackColor = True
        '
        'DelayStandbyUntilStationary_Disabled
        '
        Me.DelayStandbyUntilStationary_Disabled.AutoSize = True
        Me.DelayStandbyUntilStationary_Disabled.Location = New System.Drawing.Point(173, 2)
        Me.DelayStandbyUntilStationary_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DelayStandbyUntilStationary_Disabled.Name = "DelayStandbyUntilStationary_Disabled"
        Me.DelayStandbyUntilStationary_Disabled.Size = New System.Drawing.Size(66, 18)
        Me.DelayStandbyUntilStationary_Disabled.TabIndex = 27
        Me.DelayStandbyUntilStationary_Disabled.Text = "Disabled"
        Me.DelayStandbyUntilStationary_Disabled.UseVisualStyleBackColor = True
        '
        'Panel56
        '
        Me.Panel56.Controls.Add(Me.Label71)
        Me.Panel56.Controls.Add(Me.DirectDriveAngle_Enabled)
        Me.Panel56.Controls.Add(Me.DirectDriveAngle_Disabled)
        Me.Panel56.Location = New System.Drawing.Point(50, 269)
        Me.Panel56.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(362, 22)
        Me.Panel56.TabIndex = 37
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(8, 4)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(91, 14)
        Me.Label71.TabIndex = 32
        Me.Label71.Text = "Direct drive angle"
        '
        'DirectDriveAngle_Enabled
        '
        Me.DirectDriveAngle_Enabled.AutoSize = True
        Me.DirectDriveAngle_Enabled.Location = New System.Drawing.Point(240, 3)
        Me.DirectDriveAngle_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DirectDriveAngle_Enabled.Name = "DirectDriveAngle_Enabled"
        Me.DirectDriveAngle_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.DirectDriveAngle_Enabled.TabIndex = 28
        Me.DirectDriveAngle_Enabled.Text = "Enabled"
        Me.DirectDriveAngle_Enabled.UseVisualStyleBackColor = True
        '
        'DirectDriveAngle_Disabled
        '
        Me.DirectDriveAngle_Disabled.AutoSize = True
        Me.DirectDriveAngle_Disabled.Checked = True
        Me.DirectDriveAngle_Disabled.Location = New System.Drawing.Point(145, 3)
        Me.DirectDriveAngle_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DirectDriveAngle_Disabled.Name = "DirectDriveAngle_Disabled"
        Me.DirectDriveAngle_Disabled.Size = New System.Drawing.Size(66, 18)
        Me.DirectDriveAngle_Disabled.TabIndex = 27
        Me.DirectDriveAngle_Disabled.TabStop = True
        Me.DirectDriveAngle_Disabled.Text = "Disabled"
        Me.DirectDriveAngle_Disabled.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.TrackBar8_DS)
        Me.Panel1.Location = New System.Drawing.Point(403, 178)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(362, 44)
        Me.Panel1.TabIndex = 139
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(8, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 14)
        Me.Label36.TabIndex = 135
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(285, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(22, 14)
        Me.Label37.TabIndex = 131
        Me.Label37.Text = "= 0"
        '
        'TrackBar8_DS
        '
        Me.TrackBar8_DS.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar8_DS.LargeChange = 1
        Me.TrackBar8_DS.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar8_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TrackBar8_DS.Maximum = 31
        Me.TrackBar8_DS.Name = "TrackBar8_DS"
        Me.TrackBar8_DS.Size = New System.Drawing.Size(196, 45)
        Me.TrackBar8_DS.TabIndex = 134
        Me.TrackBar8_DS.TickFrequency = 4
        '
        'Panel60
        '
        Me.Panel60.Controls.Add(Me.Label82)
        Me.Panel60.Controls.Add(Me.OpenWindowTestmode_Enabled)
        Me.Panel60.Controls.Add(Me.OpenWindowTestmode_Disabled)
        Me.Panel60.Location = New System.Drawing.Point(435, 61)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(362, 22)
        Me.Panel60.TabIndex = 47
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(8, 4)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(123, 14)
        Me.Label82.TabIndex = 32
        Me.Label82.Text = "Open window testmode"
        '
        'OpenWindowTestmode_Enabled
        '
        Me.OpenWindowTestmode_Enabled.AutoSize = True
        Me.OpenWindowTestmode_Enabled.Location = New System.Drawing.Point(245, 2)
        Me.OpenWindowTestmode_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OpenWindowTestmode_Enabled.Name = "OpenWindowTestmode_Enabled"
        Me.OpenWindowTestmode_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.OpenWindowTestmode_Enabled.TabIndex = 28
        Me.OpenWindowTestmode_Enabled.Text = "Enabled"
        Me.OpenWindowTestmode_Enabled.UseVisualStyleBackColor = True
        '
        'OpenWindowTestmode_Disabled
        '
        Me.OpenWindowTestmode_Disabled.AutoSize = True
        Me.OpenWindowTestmode_Disabled.Checked = True
        Me.OpenWindowTestmode_Disabled.Location = New System.Drawing.Point(134, 2)
        Me.OpenWindowTestmode_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OpenWindowTestmode_Disabled.Name = "OpenWindowTestmode_Disabled"
        Me.OpenWindowTestmode_Disabled.Size = New System.Drawing.Size(66, 18)
        Me.OpenWindowTestmode_Disabled.TabIndex = 27
        Me.OpenWindowTestmode_Disabled.TabStop = True
        Me.OpenWindowTestmode_Disabled.Text = "Disabled"
        Me.OpenWindowTestmode_Disabled.UseVisualStyleBackColor = True
        '
        'Panel55
        '
        Me.Panel55.Controls.Add(Me.Label67)
        Me.Panel55.Controls.Add(Me.IpdCurrentThreshold)
        Me.Panel55.Controls.Add(Me.Label123)
        Me.Panel55.Location = New System.Drawing.Point(50, 52)
        Me.Panel55.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(362, 44)
        Me.Panel55.TabIndex = 138
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(285, 8)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 14)
        Me.Label67.TabIndex = 131
        Me.Label67.Text = "= 0"
        '
        'IpdCurrentThreshold
        '
        Me.IpdCurrentThreshold.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.IpdCurrentThreshold.LargeChange = 1
        Me.IpdCurrentThreshold.Location = New System.Drawing.Point(93, 2)
        Me.IpdCurrentThreshold.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IpdCurrentThreshold.Maximum = 63
        Me.IpdCurrentThreshold.Name = "IpdCurrentThreshold"
        Me.IpdCurrentThreshold.Size = New System.Drawing.Size(196, 45)
        Me.IpdCurrentThreshold.TabIndex = 134
        Me.IpdCurrentThreshold.TickFrequency = 4
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(8, 3)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(61, 28)
        Me.Label123.TabIndex = 31
        Me.Label123.Text = "IPD Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "threshold"
        '
        'Panel58
        '
        Me.Panel58.Controls.Add(Me.StartupMode_AlignGo)
        Me.Panel58.Controls.Add(Me.StartupMode_SlightMove)
        Me.Panel58.Controls.Add(Me.Label76)
        Me.Panel58.Controls.Add(Me.StartupMode_2pulseIpd)
        Me.Panel58.Controls.Add(Me.StartupMode_6pulseIpd)
        Me.Panel58.Location = New System.Drawing.Point(50, 7)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(362, 46)
        Me.Panel58.TabIndex = 44
        '
        'StartupMode_AlignGo
        '
        Me.StartupMode_AlignGo.AutoSize = True
        Me.StartupMode_AlignGo.Location = New System.Drawing.Point(206, 23)
        Me.StartupMode_AlignGo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupMode_AlignGo.Name = "StartupMode_AlignGo"
        Me.StartupMode_AlignGo.Size = New System.Drawing.Size(74, 18)
        Me.StartupMode_AlignGo.TabIndex = 34
        Me.StartupMode_AlignGo.Text = "Align && go"
        Me.StartupMode_AlignGo.UseVisualStyleBackColor = True
        '
        'StartupMode_SlightMove
        '
        Me.StartupMode_SlightMove.AutoSize = True
        Me.StartupMode_SlightMove.Location = New System.Drawing.Point(206, 5)
        Me.StartupMode_SlightMove.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupMode_SlightMove.Name = "StartupMode_SlightMove"
        Me.StartupMode_SlightMove.Size = New System.Drawing.Size(80, 18)
        Me.StartupMode_SlightMove.TabIndex = 33
        Me.StartupMode_SlightMove.Text = "Slight move"
        Me.StartupMode_SlightMove.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(8, 9)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(71, 14)
        Me.Label76.TabIndex = 32
        Me.Label76.Text = "Startup mode"
        '
        'StartupMode_2pulseIpd
        '
        Me.StartupMode_2pulseIpd.AutoSize = True
        Me.StartupMode_2pulseIpd.Location = New System.Drawing.Point(101, 5)
        Me.StartupMode_2pulseIpd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupMode_2pulseIpd.Name = "StartupMode_2pulseIpd"
        Me.StartupMode_2pulseIpd.Size = New System.Drawing.Size(79, 18)
        Me.StartupMode_2pulseIpd.TabIndex = 28
        Me.StartupMode_2pulseIpd.Text = "2-pulse IPD"
        Me.StartupMode_2pulseIpd.UseVisualStyleBackColor = True
        '
        'StartupMode_6pulseIpd
        '
        Me.StartupMode_6pulseIpd.AutoSize = True
        Me.StartupMode_6pulseIpd.Checked = True
        Me.StartupMode_6pulseIpd.Location = New System.Drawing.Point(101, 23)
        Me.StartupMode_6pulseIpd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupMode_6pulseIpd.Name = "StartupMode_6pulseIpd"
        Me.StartupMode_6pulseIpd.Size = New System.Drawing.Size(79, 18)
        Me.StartupMode_6pulseIpd.TabIndex = 27
        Me.StartupMode_6pulseIpd.TabStop = True
        Me.StartupMode_6pulseIpd.Text = "6-pulse IPD"
        Me.StartupMode_6pulseIpd.UseVisualStyleBackColor = True
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.Label69)
        Me.Panel35.Controls.Add(Me.CurrentControl_Enabled)
        Me.Panel35.Controls.Add(Me.CurrentControl_Disabled)
        Me.Panel35.Location = New System.Drawing.Point(435, 34)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(362, 22)
        Me.Panel35.TabIndex = 39
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(8, 4)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(79, 14)
        Me.Label69.TabIndex = 32
        Me.Label69.Text = "Current control"
        '
        'CurrentControl_Enabled
        '
        Me.CurrentControl_Enabled.AutoSize = True
        Me.CurrentControl_Enabled.Location = New System.Drawing.Point(257, 4)
        Me.CurrentControl_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CurrentControl_Enabled.Name = "CurrentControl_Enabled"
        Me.CurrentControl_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.CurrentControl_Enabled.TabIndex = 28
        Me.CurrentControl_Enabled.Text = "Enabled"
        Me.CurrentControl_Enabled.UseVisualStyleBackColor = True
        '
        'CurrentControl_Disabled
        '
        Me.CurrentControl_Disabled.AutoSize = True
        Me.CurrentControl_Disabled.Checked = True
        Me.CurrentControl_Disabled.Location = New System.Drawing.Point(134, 4)
        Me.CurrentControl_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CurrentControl_Disabled.Name = "CurrentControl_Disabled"
        Me.CurrentControl_Disabled.Size = New System.Drawing.Size(114, 18)
        Me.CurrentControl_Disabled.TabIndex = 27
        Me.CurrentControl_Disabled.TabStop = True
        Me.CurrentControl_Disabled.Text = "Disabled (caution!)"
        Me.CurrentControl_Disabled.UseVisualStyleBackColor = True
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.Label45)
        Me.Panel33.Controls.Add(Me.OpedDriveTestmode_Enabled)
        Me.Panel33.Controls.Add(Me.OpedDriveTestmode_Disabled)
        Me.Panel33.Location = New System.Drawing.Point(435, 7)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(362, 22)
        Me.Panel33.TabIndex = 35
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(8, 4)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(107, 14)
        Me.Label45.TabIndex = 32
        Me.Label45.Text = "Open drive testmode"
        '
        'OpedDriveTestmode_Enabled
        '
        Me.OpedDriveTestmode_Enabled.AutoSize = True
        Me.OpedDriveTestmode_Enabled.Location = New System.Drawing.Point(245, 4)
        Me.OpedDriveTestmode_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OpedDriveTestmode_Enabled.Name = "OpedDriveTestmode_Enabled"
        Me.OpedDriveTestmode_Enabled.Size = New System.Drawing.Size(63, 18)
        Me.OpedDriveTestmode_Enabled.TabIndex = 28
        Me.OpedDriveTestmode_Enabled.Text = "Enabled"
        Me.OpedDriveTestmode_Enabled.UseVisualStyleBackColor = True
        '
        'OpedDriveTestmode_Disabled
        '
        Me.OpedDriveTestmode_Disabled.AutoSize = True
        Me.OpedDriveTestmode_Disabled.Checked = True
        Me.OpedDriveTestmode_Disabled.Location = New System.Drawing.Point(134, 4)
        Me.OpedDriveTestmode_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OpedDriveTestmode_Disabled.Name = "OpedDriveTestmode_Disabled"
        Me.OpedDriveTestmode_Disabled.Size = New System.Drawing.Size(66, 18)
        Me.OpedDriveTestmode_Disabled.TabIndex = 27
        Me.OpedDriveTestmode_Disabled.TabStop = True
        Me.OpedDriveTestmode_Disabled.Text = "Disabled"
        Me.OpedDriveTestmode_Disabled.UseVisualStyleBackColor = True
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.RadioButton60)
        Me.Panel38.Controls.Add(Me.RadioButton61)
        Me.Panel38.Location = New System.Drawing.Point(17, 257)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(362, 22)
        Me.Panel38.TabIndex = 38
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.Location = New System.Drawing.Point(245, 4)
        Me.RadioButton60.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton60.TabIndex = 28
        Me.RadioButton60.Text = "1"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.Checked = True
        Me.RadioButton61.Location = New System.Drawing.Point(141, 4)
        Me.RadioButton61.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton61.TabIndex = 27
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.Text = "0"
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label113)
        Me.Panel20.Controls.Add(Me.Label111)
        Me.Panel20.Controls.Add(Me.MotorInductance)
        Me.Panel20.Controls.Add(Me.Label112)
        Me.Panel20.Location = New System.Drawing.Point(50, 226)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(362, 44)
        Me.Panel20.TabIndex = 136
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(8, 16)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(0, 14)
        Me.Label113.TabIndex = 135
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(285, 8)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(22, 14)
        Me.Label111.TabIndex = 131
        Me.Label111.Text = "= 0"
        '
        'MotorInductance
        '
        Me.MotorInductance.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.MotorInductance.LargeChange = 1
        Me.MotorInductance.Location = New System.Drawing.Point(93, 2)
        Me.MotorInductance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MotorInductance.Maximum = 31
        Me.MotorInductance.Name = "MotorInductance"
        Me.MotorInductance.Size = New System.Drawing.Size(196, 45)
        Me.MotorInductance.TabIndex = 134
        Me.MotorInductance.TickFrequency = 4
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(8, 3)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(60, 28)
        Me.Label112.TabIndex = 31
        Me.Label112.Text = "Motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "inductance"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label109)
        Me.Panel19.Controls.Add(Me.PositionObserverI)
        Me.Panel19.Controls.Add(Me.Label110)
        Me.Panel19.Location = New System.Drawing.Point(50, 183)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(362, 44)
        Me.Panel19.TabIndex = 135
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(291, 8)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(22, 14)
        Me.Label109.TabIndex = 131
        Me.Label109.Text = "= 0"
        '
        'PositionObserverI
        '
        Me.PositionObserverI.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PositionObserverI.LargeChange = 1
        Me.PositionObserverI.Location = New System.Drawing.Point(99, 2)
        Me.PositionObserverI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PositionObserverI.Maximum = 255
        Me.PositionObserverI.Name = "PositionObserverI"
        Me.PositionObserverI.Size = New System.Drawing.Size(196, 45)
        Me.PositionObserverI.TabIndex = 134
        Me.PositionObserverI.TickFrequency = 16
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(8, 6)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(94, 28)
        Me.Label110.TabIndex = 31
        Me.Label110.Text = "Position observer " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "loop I gain"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label105)
        Me.Panel14.Controls.Add(Me.PositionObserverP)
        Me.Panel14.Controls.Add(Me.Label101)
        Me.Panel14.Location = New System.Drawing.Point(50, 138)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(362, 44)
        Me.Panel14.TabIndex = 30
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(291, 8)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(22, 14)
        Me.Label105.TabIndex = 131
        Me.Label105.Text = "= 0"
        '
        'PositionObserverP
        '
        Me.PositionObserverP.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PositionObserverP.LargeChange = 1
        Me.PositionObserverP.Location = New System.Drawing.Point(99, 2)
        Me.PositionObserverP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PositionObserverP.Maximum = 255
        Me.PositionObserverP.Name = "PositionObserverP"
        Me.PositionObserverP.Size = New System.Drawing.Size(196, 45)
        Me.PositionObserverP.TabIndex = 134
        Me.PositionObserverP.TickFrequency = 16
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(8, 6)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(94, 28)
        Me.Label101.TabIndex = 31
        Me.Label101.Text = "Position observer " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "loop P gain"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(1149, 408)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(97, 14)
        Me.Label181.TabIndex = 1196
        Me.Label181.Text = "VBB / current ratio"
        '
        'VbbCurrentRatio_DS
        '
        Me.VbbCurrentRatio_DS.Enabled = False
        Me.VbbCurrentRatio_DS.Location = New System.Drawing.Point(1263, 405)
        Me.VbbCurrentRatio_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VbbCurrentRatio_DS.Name = "VbbCurrentRatio_DS"
        Me.VbbCurrentRatio_DS.Size = New System.Drawing.Size(52, 20)
        Me.VbbCurrentRatio_DS.TabIndex = 1197
        Me.VbbCurrentRatio_DS.TabStop = False
        Me.VbbCurrentRatio_DS.Text = "20"
        Me.VbbCurrentRatio_DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(12, 6)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(75, 14)
        Me.Label97.TabIndex = 1194
        Me.Label97.Text = "*Resistor ratio"
        '
        'TextBox8_DS
        '
        Me.TextBox8_DS.Location = New System.Drawing.Point(97, 3)
        Me.TextBox8_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox8_DS.Name = "TextBox8_DS"
        Me.TextBox8_DS.ReadOnly = True
        Me.TextBox8_DS.Size = New System.Drawing.Size(52, 20)
        Me.TextBox8_DS.TabIndex = 1195
        Me.TextBox8_DS.TabStop = False
        Me.TextBox8_DS.Text = "20"
        Me.TextBox8_DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(1162, 338)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(62, 14)
        Me.Label87.TabIndex = 1190
        Me.Label87.Text = "Speed ratio"
        '
        'SpeedRatio
        '
        Me.SpeedRatio.Location = New System.Drawing.Point(1234, 335)
        Me.SpeedRatio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpeedRatio.Name = "SpeedRatio"
        Me.SpeedRatio.Size = New System.Drawing.Size(60, 20)
        Me.SpeedRatio.TabIndex = 1191
        Me.SpeedRatio.TabStop = False
        Me.SpeedRatio.Text = "1.88679"
        Me.SpeedRatio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.StartupCurrentLimit_1)
        Me.Panel15.Controls.Add(Me.StartupCurrentLimit_7_8)
        Me.Panel15.Controls.Add(Me.StartupCurrentLimit_3_4)
        Me.Panel15.Controls.Add(Me.StartupCurrentLimit_5_8)
        Me.Panel15.Controls.Add(Me.StartupCurrentLimit_1_2)
        Me.Panel15.Controls.Add(Me.StartupCurrentLimit_3_8)
        Me.Panel15.Controls.Add(Me.Label102)
        Me.Panel15.Controls.Add(Me.StartupCurrentLimit_1_4)
        Me.Panel15.Controls.Add(Me.StartupCurrentLimit_2)
        Me.Panel15.Location = New System.Drawing.Point(52, 278)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(358, 92)
        Me.Panel15.TabIndex = 29
        '
        'StartupCurrentLimit_1
        '
        Me.StartupCurrentLimit_1.AutoSize = True
        Me.StartupCurrentLimit_1.Location = New System.Drawing.Point(126, 65)
        Me.StartupCurrentLimit_1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupCurrentLimit_1.Name = "StartupCurrentLimit_1"
        Me.StartupCurrentLimit_1.Size = New System.Drawing.Size(54, 18)
        Me.StartupCurrentLimit_1.TabIndex = 38
        Me.StartupCurrentLimit_1.Text = "1x (?)"
        Me.StartupCurrentLimit_1.UseVisualStyleBackColor = True
        '
        'StartupCurrentLimit_7_8
        '
        Me.StartupCurrentLimit_7_8.AutoSize = True
        Me.StartupCurrentLimit_7_8.Location = New System.Drawing.Point(237, 44)
        Me.StartupCurrentLimit_7_8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupCurrentLimit_7_8.Name = "StartupCurrentLimit_7_8"
        Me.StartupCurrentLimit_7_8.Size = New System.Drawing.Size(63, 18)
        Me.StartupCurrentLimit_7_8.TabIndex = 37
        Me.StartupCurrentLimit_7_8.Text = "7/8x (?)"
        Me.StartupCurrentLimit_7_8.UseVisualStyleBackColor = True
        '
        'StartupCurrentLimit_3_4
        '
        Me.StartupCurrentLimit_3_4.AutoSize = True
        Me.StartupCurrentLimit_3_4.Location = New System.Drawing.Point(126, 44)
        Me.StartupCurrentLimit_3_4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupCurrentLimit_3_4.Name = "StartupCurrentLimit_3_4"
        Me.StartupCurrentLimit_3_4.Size = New System.Drawing.Size(63, 18)
        Me.StartupCurrentLimit_3_4.TabIndex = 36
        Me.StartupCurrentLimit_3_4.Text = "3/4x (?)"
        Me.StartupCurrentLimit_3_4.UseVisualStyleBackColor = True
        '
        'StartupCurrentLimit_5_8
        '
        Me.StartupCurrentLimit_5_8.AutoSize = True
        Me.StartupCurrentLimit_5_8.Location = New System.Drawing.Point(237, 22)
        Me.StartupCurrentLimit_5_8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupCurrentLimit_5_8.Name = "StartupCurrentLimit_5_8"
        Me.StartupCurrentLimit_5_8.Size = New System.Drawing.Size(63, 18)
        Me.StartupCurrentLimit_5_8.TabIndex = 35
        Me.StartupCurrentLimit_5_8.Text = "5/8x (?)"
        Me.StartupCurrentLimit_5_8.UseVisualStyleBackColor = True
        '
        'StartupCurrentLimit_1_2
        '
        Me.StartupCurrentLimit_1_2.AutoSize = True
        Me.StartupCurrentLimit_1_2.Checked = True
        Me.StartupCurrentLimit_1_2.Location = New System.Drawing.Point(126, 22)
        Me.StartupCurrentLimit_1_2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupCurrentLimit_1_2.Name = "StartupCurrentLimit_1_2"
        Me.StartupCurrentLimit_1_2.Size = New System.Drawing.Size(63, 18)
        Me.StartupCurrentLimit_1_2.TabIndex = 34
        Me.StartupCurrentLimit_1_2.TabStop = True
        Me.StartupCurrentLimit_1_2.Text = "1/2x (?)"
        Me.StartupCurrentLimit_1_2.UseVisualStyleBackColor = True
        '
        'StartupCurrentLimit_3_8
        '
        Me.StartupCurrentLimit_3_8.AutoSize = True
        Me.StartupCurrentLimit_3_8.Location = New System.Drawing.Point(237, 4)
        Me.StartupCurrentLimit_3_8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupCurrentLimit_3_8.Name = "StartupCurrentLimit_3_8"
        Me.StartupCurrentLimit_3_8.Size = New System.Drawing.Size(63, 18)
        Me.StartupCurrentLimit_3_8.TabIndex = 33
        Me.StartupCurrentLimit_3_8.Text = "3/8x (?)"
        Me.StartupCurrentLimit_3_8.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(8, 4)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(80, 42)
        Me.Label102.TabIndex = 32
        Me.Label102.Text = "Startup current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "limit (relative to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rated current)"
        '
        'StartupCurrentLimit_1_4
        '
        Me.StartupCurrentLimit_1_4.AutoSize = True
        Me.StartupCurrentLimit_1_4.Location = New System.Drawing.Point(126, 4)
        Me.StartupCurrentLimit_1_4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupCurrentLimit_1_4.Name = "StartupCurrentLimit_1_4"
        Me.StartupCurrentLimit_1_4.Size = New System.Drawing.Size(63, 18)
        Me.StartupCurrentLimit_1_4.TabIndex = 28
        Me.StartupCurrentLimit_1_4.Text = "1/4x (?)"
        Me.StartupCurrentLimit_1_4.UseVisualStyleBackColor = True
        '
        'StartupCurrentLimit_2
        '
        Me.StartupCurrentLimit_2.AutoSize = True
        Me.StartupCurrentLimit_2.Location = New System.Drawing.Point(237, 65)
        Me.StartupCurrentLimit_2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StartupCurrentLimit_2.Name = "StartupCurrentLimit_2"
        Me.StartupCurrentLimit_2.Size = New System.Drawing.Size(54, 18)
        Me.StartupCurrentLimit_2.TabIndex = 27
        Me.StartupCurrentLimit_2.Text = "2x (?)"
        Me.StartupCurrentLimit_2.UseVisualStyleBackColor = True
        Me.StartupCurrentLimit_2.Visible = False
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.PolePairs)
        Me.TabPage9.Controls.Add(Me.Label227)
        Me.TabPage9.Controls.Add(Me.Panel91)
        Me.TabPage9.Controls.Add(Me.Panel24)
        Me.TabPage9.Controls.Add(Me.Panel85)
        Me.TabPage9.Controls.Add(Me.Panel125)
        Me.TabPage9.Controls.Add(Me.Panel81)
        Me.TabPage9.Controls.Add(Me.Panel29)
        Me.TabPage9.Controls.Add(Me.Panel15)
        Me.TabPage9.Controls.Add(Me.Panel34)
        Me.TabPage9.Controls.Add(Me.Panel25)
        Me.TabPage9.Controls.Add(Me.Panel30)
        Me.TabPage9.Controls.Add(Me.Label77)
        Me.TabPage9.Controls.Add(Me.Panel22)
        Me.TabPage9.Controls.Add(Me.Panel27)
        Me.TabPage9.Controls.Add(Me.Panel97)
        Me.TabPage9.Controls.Add(Me.Panel98)
        Me.TabPage9.Controls.Add(Me.Panel28)
        Me.TabPage9.Controls.Add(Me.Panel114)
        Me.TabPage9.Location = New System.Drawing.Point(4, 23)
        Me.TabPage9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage9.Size = New System.Drawing.Size(864, 413)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "General"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'PolePairs
        '
        Me.PolePairs.Location = New System.Drawing.Point(123, 19)
        Me.PolePairs.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PolePairs.Name = "PolePairs"
        Me.PolePairs.Size = New System.Drawing.Size(52, 20)
        Me.PolePairs.TabIndex = 1189
        Me.PolePairs.TabStop = False
        Me.PolePairs.Text = "4"
        Me.PolePairs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(185, 16)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(208, 28)
        Me.Label227.TabIndex = 1284
        Me.Label227.Text = "(used only for calculations here; saved in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the settings file bu" &
    "t not saved in EEPROM)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Panel91
        '
        Me.Panel91.Controls.Add(Me.SpeedInputOff_19p5)
        Me.Panel91.Controls.Add(Me.SpeedInputOff_12p8)
        Me.Panel91.Controls.Add(Me.Label190)
        Me.Panel91.Controls.Add(Me.SpeedInputOff_5p8)
        Me.Panel91.Controls.Add(Me.SpeedInputOff_9p7)
        Me.Panel91.Location = New System.Drawing.Point(444, 297)
        Me.Panel91.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(362, 47)
        Me.Panel91.TabIndex = 145
        '
        'SpeedInputOff_19p5
        '
        Me.SpeedInputOff_19p5.AutoSize = True
        Me.SpeedInputOff_19p5.Location = New System.Drawing.Point(223, 22)
        Me.SpeedInputOff_19p5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpeedInputOff_19p5.Name = "SpeedInputOff_19p5"
        Me.SpeedInputOff_19p5.Size = New System.Drawing.Size(56, 18)
        Me.SpeedInputOff_19p5.TabIndex = 34
        Me.SpeedInputOff_19p5.Text = "19.5%"
        Me.SpeedInputOff_19p5.UseVisualStyleBackColor = True
        '
        'SpeedInputOff_12p8
        '
        Me.SpeedInputOff_12p8.AutoSize = True
        Me.SpeedInputOff_12p8.Location = New System.Drawing.Point(125, 22)
        Me.SpeedInputOff_12p8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpeedInputOff_12p8.Name = "SpeedInputOff_12p8"
        Me.SpeedInputOff_12p8.Size = New System.Drawing.Size(56, 18)
        Me.SpeedInputOff_12p8.TabIndex = 33
        Me.SpeedInputOff_12p8.Text = "12.8%"
        Me.SpeedInputOff_12p8.UseVisualStyleBackColor = True
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(8, 3)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(105, 42)
        Me.Label190.TabIndex = 32
        Me.Label190.Text = "Speed input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OFF threshold" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ON " &
    "= setting+2.2%)"
        '
        'SpeedInputOff_5p8
        '
        Me.SpeedInputOff_5p8.AutoSize = True
        Me.SpeedInputOff_5p8.Location = New System.Drawing.Point(223, 4)
        Me.SpeedInputOff_5p8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpeedInputOff_5p8.Name = "SpeedInputOff_5p8"
        Me.SpeedInputOff_5p8.Size = New System.Drawing.Size(50, 18)
        Me.SpeedInputOff_5p8.TabIndex = 28
        Me.SpeedInputOff_5p8.Text = "5.8%"
        Me.SpeedInputOff_5p8.UseVisualStyleBackColor = True
        '
        'SpeedInputOff_9p7
        '
        Me.SpeedInputOff_9p7.AutoSize = True
        Me.SpeedInputOff_9p7.Checked = True
        Me.SpeedInputOff_9p7.Location = New System.Drawing.Point(125, 4)
        Me.SpeedInputOff_9p7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpeedInputOff_9p7.Name = "SpeedInputOff_9p7"
        Me.SpeedInputOff_9p7.Size = New System.Drawing.Size(50, 18)
        Me.SpeedInputOff_9p7.TabIndex = 27
        Me.SpeedInputOff_9p7.TabStop = True
        Me.SpeedInputOff_9p7.Text = "9.7%"
        Me.SpeedInputOff_9p7.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.Label114)
        Me.Panel24.Controls.Add(Me.AccelRange_High)
        Me.Panel24.Controls.Add(Me.AccelRange_Low)
        Me.Panel24.Location = New System.Drawing.Point(444, 71)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(358, 22)
        Me.Panel24.TabIndex = 35
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(8, 5)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(132, 14)
        Me.Label114.TabIndex = 32
        Me.Label114.Text = "Acceleration range (Hz/s)"
        '
        'AccelRange_High
        '
        Me.AccelRange_High.AutoSize = True
        Me.AccelRange_High.Location = New System.Drawing.Point(251, 3)
        Me.AccelRange_High.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AccelRange_High.Name = "AccelRange_High"
        Me.AccelRange_High.Size = New System.Drawing.Size(65, 18)
        Me.AccelRange_High.TabIndex = 28
        Me.AccelRange_High.Text = "0 to 816"
        Me.AccelRange_High.UseVisualStyleBackColor = True
        '
        'AccelRange_Low
        '
        Me.AccelRange_Low.AutoSize = True
        Me.AccelRange_Low.Checked = True
        Me.AccelRange_Low.Location = New System.Drawing.Point(155, 3)
        Me.AccelRange_Low.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AccelRange_Low.Name = "AccelRange_Low"
        Me.AccelRange_Low.Size = New System.Drawing.Size(73, 18)
        Me.AccelRange_Low.TabIndex = 27
        Me.AccelRange_Low.TabStop = True
        Me.AccelRange_Low.Text = "0 to 12.75"
        Me.AccelRange_Low.UseVisualStyleBackColor = True
        '
        'Panel85
        '
        Me.Panel85.Controls.Add(Me.Label199)
        Me.Panel85.Controls.Add(Me.SpeedResponseTimeConstant_FreqToRPM)
        Me.Panel85.Controls.Add(Me.Label201)
        Me.Panel85.Enabled = False
        Me.Panel85.Location = New System.Drawing.Point(444, 250)
        Me.Panel85.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(374, 42)
        Me.Panel85.TabIndex = 138
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(284, 8)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(52, 14)
        Me.Label199.TabIndex = 131
        Me.Label199.Text = "= 0.5 sec"
        '
        'SpeedResponseTimeConstant_FreqToRPM
        '
        Me.SpeedResponseTimeConstant_FreqToRPM.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SpeedResponseTimeConstant_FreqToRPM.Location = New System.Drawing.Point(93, 2)
        Me.SpeedResponseTimeConstant_FreqToRPM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpeedResponseTimeConstant_FreqToRPM.Maximum = 41
        Me.SpeedResponseTimeConstant_FreqToRPM.Minimum = 1
        Me.SpeedResponseTimeConstant_FreqToRPM.Name = "SpeedResponseTimeConstant_FreqToRPM"
        Me.SpeedResponseTimeConstant_FreqToRPM.Size = New System.Drawing.Size(196, 45)
        Me.SpeedResponseTimeConstant_FreqToRPM.TabIndex = 134
        Me.SpeedResponseTimeConstant_FreqToRPM.TickFrequency = 16
        Me.SpeedResponseTimeConstant_FreqToRPM.Value = 1
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(8, 6)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(87, 28)
        Me.Label201.TabIndex = 31
        Me.Label201.Text = "Speed response" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "time constant"
        '
        'Panel125
        '
        Me.Panel125.Controls.Add(Me.Label273)
        Me.Panel125.Controls.Add(Me.FgPinMode_Disabled)
        Me.Panel125.Controls.Add(Me.FgPinMode_Enabled)
        Me.Panel125.Location = New System.Drawing.Point(444, 351)
        Me.Panel125.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(362, 44)
        Me.Panel125.TabIndex = 1203
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(8, 4)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(38, 28)
        Me.Label273.TabIndex = 32
        Me.Label273.Text = "FG pin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mode"
        '
        'FgPinMode_Disabled
        '
        Me.FgPinMode_Disabled.AutoSize = True
        Me.FgPinMode_Disabled.Location = New System.Drawing.Point(74, 22)
        Me.FgPinMode_Disabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FgPinMode_Disabled.Name = "FgPinMode_Disabled"
        Me.FgPinMode_Disabled.Size = New System.Drawing.Size(253, 18)
        Me.FgPinMode_Disabled.TabIndex = 28
        Me.FgPinMode_Disabled.Text = "Disabled as FG output, for I2C-only applications"
        Me.FgPinMode_Disabled.UseVisualStyleBackColor = True
        '
        'FgPinMode_Enabled
        '
        Me.FgPinMode_Enabled.AutoSize = True
        Me.FgPinMode_Enabled.Checked = True
        Me.FgPinMode_Enabled.Location = New System.Drawing.Point(74, 3)
        Me.FgPinMode_Enabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FgPinMode_Enabled.Name = "FgPinMode_Enabled"
        Me.FgPinMode_Enabled.Size = New System.Drawing.Size(268, 18)
        Me.FgPinMode_Enabled.TabIndex = 27
        Me.FgPinMode_Enabled.TabStop = True
        Me.FgPinMode_Enabled.Text = "Enabled as FG output, until 1st I2C transfer occurs"
        Me.FgPinMode_Enabled.UseVisualStyleBackColor = True
        '
        'Panel81
        '
        Me.Panel81.Controls.Add(Me.Label175)
        Me.Panel81.Controls.Add(Me.RatedVoltage)
        Me.Panel81.Controls.Add(Me.Label176)
        Me.Panel81.Location = New System.Drawing.Point(52, 61)
        Me.Panel81.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(358, 48)
        Me.Panel81.TabIndex = 1190
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(284, 8)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(22, 14)
        Me.Label175.TabIndex = 131
        Me.Label175.Text = "= 1"
        '
        'RatedVoltage
        '
        Me.RatedVoltage.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.RatedVoltage.Location = New System.Drawing.Point(93, 2)
        Me.RatedVoltage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RatedVoltage.Maximum = 255
        Me.RatedVoltage.Minimum = 1
        Me.RatedVoltage.Name = "RatedVoltage"
        Me.RatedVoltage.Size = New System.Drawing.Size(196, 45)
        Me.RatedVoltage.TabIndex = 134
        Me.RatedVoltage.TickFrequency = 16
        Me.RatedVoltage.Value = 58
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(7, 6)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(73, 14)
        Me.Label176.TabIndex = 31
        Me.Label176.Text = "Rated voltage"
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.Label121)
        Me.Panel29.Controls.Add(Me.PwmInputFreq_Low)
        Me.Panel29.Controls.Add(Me.PwmInputFreq_High)
        Me.Panel29.Location = New System.Drawing.Point(444, 222)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(358, 22)
        Me.Panel29.TabIndex = 36
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(8, 5)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(80, 14)
        Me.Label121.TabIndex = 32
        Me.Label121.Text = "PWM input freq"
        '
        'PwmInputFreq_Low
        '
        Me.PwmInputFreq_Low.AutoSize = True
        Me.PwmInputFreq_Low.Location = New System.Drawing.Point(221, 3)
        Me.PwmInputFreq_Low.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PwmInputFreq_Low.Name = "PwmInputFreq_Low"
        Me.PwmInputFreq_Low.Size = New System.Drawing.Size(76, 18)
        Me.PwmInputFreq_Low.TabIndex = 28
        Me.PwmInputFreq_Low.Text = "<= 2.8 kHz"
        Me.PwmInputFreq_Low.UseVisualStyleBackColor = True
        '
        'PwmInputFreq_High
        '
        Me.PwmInputFreq_High.AutoSize = True
        Me.PwmInputFreq_High.Checked = True
        Me.PwmInputFreq_High.Location = New System.Drawing.Point(118, 3)
        Me.PwmInputFreq_High.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PwmInputFreq_High.Name = "PwmInputFreq_High"
        Me.PwmInputFreq_High.Size = New System.Drawing.Size(70, 18)
        Me.PwmInputFreq_High.TabIndex = 27
        Me.PwmInputFreq_High.TabStop = True
        Me.PwmInputFreq_High.Text = "> 2.8 kHz"
        Me.PwmInputFreq_High.UseVisualStyleBackColor = True
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Label115)
        Me.Panel25.Controls.Add(Me.AccelerationAtStartup)
        Me.Panel25.Controls.Add(Me.Label116)
        Me.Panel25.Location = New System.Drawing.Point(444, 22)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(358, 44)
        Me.Panel25.TabIndex = 136
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(284, 8)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(47, 14)
        Me.Label115.TabIndex = 131
        Me.Label115.Text = "= 0 Hz/s"

    End Sub

End Class
