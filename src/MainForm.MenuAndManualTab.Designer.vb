Partial Class MainForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.SaveCurrentConfigurationToolStripMenuItem.Name = "SaveCurrentConfigurationToolStripMenuItem"
        Me.SaveCurrentConfigurationToolStripMenuItem.Size = New System.Drawing.Size(344, 22)
        Me.SaveCurrentConfigurationToolStripMenuItem.Text = "Save this configuration to a file..."
        Me.LoadSavedConfigurationToolStripMenuItem.Name = "LoadSavedConfigurationToolStripMenuItem"
        Me.LoadSavedConfigurationToolStripMenuItem.Size = New System.Drawing.Size(344, 22)
        Me.LoadSavedConfigurationToolStripMenuItem.Text = "Open device configuration file..."
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(341, 6)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(344, 22)
        Me.ToolStripMenuItem2.Text = "Restore EEPROM to default configuration (Pololu md47a)"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(341, 6)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(344, 22)
        Me.ToolStripMenuItem3.Text = "Export this configuration as readable text..."
        '
        'TextSizeToolStripMenuItem
        '
        Me.TextSizeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BiggerToolStripMenuItem, Me.SmallToolStripMenuItem})
        Me.TextSizeToolStripMenuItem.Name = "TextSizeToolStripMenuItem"
        Me.TextSizeToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.TextSizeToolStripMenuItem.Text = "Text Size"
        '
        'BiggerToolStripMenuItem
        '
        Me.BiggerToolStripMenuItem.Name = "BiggerToolStripMenuItem"
        Me.BiggerToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.BiggerToolStripMenuItem.Text = "+ Bigger"
        '
        'SmallToolStripMenuItem
        '
        Me.SmallToolStripMenuItem.Name = "SmallToolStripMenuItem"
        Me.SmallToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.SmallToolStripMenuItem.Text = "- Smaller"
        '
        'ApplicationInfoToolStripMenuItem
        '
        Me.ApplicationInfoToolStripMenuItem.Name = "ApplicationInfoToolStripMenuItem"
        Me.ApplicationInfoToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ApplicationInfoToolStripMenuItem.Text = "About"
        '
        'DisclaimerToolStripMenuItem
        '
        Me.DisclaimerToolStripMenuItem.Name = "DisclaimerToolStripMenuItem"
        Me.DisclaimerToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.DisclaimerToolStripMenuItem.Text = "Disclaimer"
        Me.DisclaimerToolStripMenuItem.Visible = False
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.HistoryToolStripMenuItem.Text = "History"
        Me.HistoryToolStripMenuItem.Visible = False
        '
        'QCurrentStatus
        '
        Me.QCurrentStatus.AutoSize = True
        Me.QCurrentStatus.Location = New System.Drawing.Point(763, 72)
        Me.QCurrentStatus.Name = "QCurrentStatus"
        Me.QCurrentStatus.Size = New System.Drawing.Size(62, 14)
        Me.QCurrentStatus.TabIndex = 1342
        Me.QCurrentStatus.Text = "Q current ="
        Me.ToolTip2.SetToolTip(Me.QCurrentStatus, "Bus current")
        '
        'PWM_Label
        '
        Me.PWM_Label.AutoSize = True
        Me.PWM_Label.Location = New System.Drawing.Point(397, 44)
        Me.PWM_Label.Name = "PWM_Label"
        Me.PWM_Label.Size = New System.Drawing.Size(109, 14)
        Me.PWM_Label.TabIndex = 128
        Me.PWM_Label.Text = "100% speed demand"
        Me.PWM_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PWM_Button1
        '
        Me.PWM_Button1.Appearance = System.Windows.Forms.Appearance.Button
        Me.PWM_Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.PWM_Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.RosyBrown
        Me.PWM_Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PWM_Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Turquoise
        Me.PWM_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PWM_Button1.Location = New System.Drawing.Point(283, 26)
        Me.PWM_Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PWM_Button1.Name = "PWM_Button1"
        Me.PWM_Button1.Size = New System.Drawing.Size(104, 26)
        Me.PWM_Button1.TabIndex = 10
        Me.PWM_Button1.Text = "Toggle Run/Stop"
        Me.PWM_Button1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PWM_Button1.UseVisualStyleBackColor = True
        '
        'I2CDemandValue
        '
        Me.I2CDemandValue.BackColor = System.Drawing.SystemColors.Control
        Me.I2CDemandValue.LargeChange = 50
        Me.I2CDemandValue.Location = New System.Drawing.Point(278, 59)
        Me.I2CDemandValue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I2CDemandValue.Maximum = 511
        Me.I2CDemandValue.Name = "I2CDemandValue"
        Me.I2CDemandValue.Size = New System.Drawing.Size(268, 45)
        Me.I2CDemandValue.TabIndex = 2
        Me.I2CDemandValue.TickFrequency = 52
        Me.I2CDemandValue.Value = 200
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1164, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 28)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "7-bit I2C chip" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "address (Hex)"
        '
        'add_in_DS
        '
        Me.add_in_DS.Location = New System.Drawing.Point(1246, 139)
        Me.add_in_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.add_in_DS.Name = "add_in_DS"
        Me.add_in_DS.Size = New System.Drawing.Size(60, 20)
        Me.add_in_DS.TabIndex = 111
        Me.add_in_DS.TabStop = False
        Me.add_in_DS.Text = "55"
        Me.add_in_DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'trimWarn
        '
        Me.trimWarn.AutoSize = True
        Me.trimWarn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trimWarn.ForeColor = System.Drawing.Color.Red
        Me.trimWarn.Location = New System.Drawing.Point(7, 68)
        Me.trimWarn.Name = "trimWarn"
        Me.trimWarn.Size = New System.Drawing.Size(118, 16)
        Me.trimWarn.TabIndex = 132
        Me.trimWarn.Text = "Trim data invalid!"
        Me.trimWarn.Visible = False
        '
        'WriteEEPROM
        '
        Me.WriteEEPROM.FlatAppearance.BorderSize = 5
        Me.WriteEEPROM.Location = New System.Drawing.Point(126, 28)
        Me.WriteEEPROM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.WriteEEPROM.Name = "WriteEEPROM"
        Me.WriteEEPROM.Size = New System.Drawing.Size(116, 38)
        Me.WriteEEPROM.TabIndex = 9
        Me.WriteEEPROM.Text = "Write all settings to EEPROM"
        Me.WriteEEPROM.UseVisualStyleBackColor = True
        '
        'ReadEEPROM
        '
        Me.ReadEEPROM.Location = New System.Drawing.Point(6, 28)
        Me.ReadEEPROM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ReadEEPROM.Name = "ReadEEPROM"
        Me.ReadEEPROM.Size = New System.Drawing.Size(116, 38)
        Me.ReadEEPROM.TabIndex = 1
        Me.ReadEEPROM.Text = "Read EEPROM and show settings"
        Me.ReadEEPROM.UseVisualStyleBackColor = True
        '
        'configToConsole
        '
        Me.configToConsole.Location = New System.Drawing.Point(1155, 234)
        Me.configToConsole.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.configToConsole.Name = "configToConsole"
        Me.configToConsole.Size = New System.Drawing.Size(154, 24)
        Me.configToConsole.TabIndex = 11
        Me.configToConsole.Text = "Write config to console"
        Me.configToConsole.UseVisualStyleBackColor = True
        '
        'ignoreNack_DS
        '
        Me.ignoreNack_DS.AutoSize = True
        Me.ignoreNack_DS.Location = New System.Drawing.Point(1170, 56)
        Me.ignoreNack_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ignoreNack_DS.Name = "ignoreNack_DS"
        Me.ignoreNack_DS.Size = New System.Drawing.Size(95, 18)
        Me.ignoreNack_DS.TabIndex = 113
        Me.ignoreNack_DS.Text = "Ignore no ACK"
        Me.ignoreNack_DS.UseVisualStyleBackColor = True
        '
        'dafaultToForms
        '
        Me.dafaultToForms.Enabled = False
        Me.dafaultToForms.Location = New System.Drawing.Point(1155, 260)
        Me.dafaultToForms.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dafaultToForms.Name = "dafaultToForms"
        Me.dafaultToForms.Size = New System.Drawing.Size(154, 24)
        Me.dafaultToForms.TabIndex = 114
        Me.dafaultToForms.Text = "Load defaults to app forms"
        Me.dafaultToForms.UseVisualStyleBackColor = True
        '
        'WritePwmContinuously
        '
        Me.WritePwmContinuously.Appearance = System.Windows.Forms.Appearance.Button
        Me.WritePwmContinuously.Location = New System.Drawing.Point(1155, 286)
        Me.WritePwmContinuously.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.WritePwmContinuously.Name = "WritePwmContinuously"
        Me.WritePwmContinuously.Size = New System.Drawing.Size(154, 24)
        Me.WritePwmContinuously.TabIndex = 129
        Me.WritePwmContinuously.Text = "Continuously write PWM"
        Me.WritePwmContinuously.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WritePwmContinuously.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(268, 186)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(20, 13)
        Me.Label79.TabIndex = 128
        Me.Label79.Text = "ms"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label80)
        Me.Panel6.Controls.Add(Me.RadioButton3)
        Me.Panel6.Controls.Add(Me.RadioButton5)
        Me.Panel6.Location = New System.Drawing.Point(13, 127)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(316, 24)
        Me.Panel6.TabIndex = 33
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(7, 5)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(54, 13)
        Me.Label80.TabIndex = 32
        Me.Label80.Text = "Spindown"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(167, 3)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton3.TabIndex = 28
        Me.RadioButton3.Text = "Disabled"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(93, 3)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(64, 17)
        Me.RadioButton5.TabIndex = 27
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Enabled"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(19, 185)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(161, 13)
        Me.Label89.TabIndex = 130
        Me.Label89.Text = "Min electrical period (max speed)"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label90)
        Me.Panel7.Controls.Add(Me.RadioButton6)
        Me.Panel7.Controls.Add(Me.RadioButton13)
        Me.Panel7.Location = New System.Drawing.Point(13, 102)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(316, 24)
        Me.Panel7.TabIndex = 34
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(7, 5)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(64, 13)
        Me.Label90.TabIndex = 32
        Me.Label90.Text = "Startup retry"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(167, 3)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(92, 17)
        Me.RadioButton6.TabIndex = 28
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "1 second retry"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Location = New System.Drawing.Point(93, 3)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton13.TabIndex = 27
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "Disabled"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(190, 183)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(74, 20)
        Me.TextBox2.TabIndex = 129
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label91)
        Me.Panel8.Controls.Add(Me.RadioButton14)
        Me.Panel8.Controls.Add(Me.RadioButton15)
        Me.Panel8.Location = New System.Drawing.Point(13, 77)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(316, 24)
        Me.Panel8.TabIndex = 33
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(7, 5)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(21, 13)
        Me.Label91.TabIndex = 32
        Me.Label91.Text = "FG"
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(167, 3)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(131, 17)
        Me.RadioButton14.TabIndex = 28
        Me.RadioButton14.Text = "Enabled during startup"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Checked = True
        Me.RadioButton15.Location = New System.Drawing.Point(93, 3)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton15.TabIndex = 27
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "Normal"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label92)
        Me.Panel9.Controls.Add(Me.RadioButton16)
        Me.Panel9.Controls.Add(Me.RadioButton17)
        Me.Panel9.Controls.Add(Me.RadioButton18)
        Me.Panel9.Controls.Add(Me.RadioButton19)
        Me.Panel9.Location = New System.Drawing.Point(13, 52)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(316, 24)
        Me.Panel9.TabIndex = 30
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(7, 5)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(54, 13)
        Me.Label92.TabIndex = 31
        Me.Label92.Text = "Pole Pairs"
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(204, 3)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(31, 17)
        Me.RadioButton16.TabIndex = 30
        Me.RadioButton16.Text = "6"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(167, 3)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(31, 17)
        Me.RadioButton17.TabIndex = 29
        Me.RadioButton17.Text = "4"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(130, 3)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(31, 17)
        Me.RadioButton18.TabIndex = 28
        Me.RadioButton18.Text = "3"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Checked = True
        Me.RadioButton19.Location = New System.Drawing.Point(93, 3)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(31, 17)
        Me.RadioButton19.TabIndex = 27
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "2"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label93)
        Me.Panel10.Controls.Add(Me.RadioButton20)
        Me.Panel10.Controls.Add(Me.RadioButton21)
        Me.Panel10.Location = New System.Drawing.Point(13, 27)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(316, 24)
        Me.Panel10.TabIndex = 29
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(7, 5)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(65, 13)
        Me.Label93.TabIndex = 32
        Me.Label93.Text = "Speed Input"
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(167, 3)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(98, 17)
        Me.RadioButton20.TabIndex = 28
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "Analog (0-2.5V)"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Checked = True
        Me.RadioButton21.Location = New System.Drawing.Point(93, 3)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(75, 17)
        Me.RadioButton21.TabIndex = 27
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "PWM duty"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(20, 161)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(68, 13)
        Me.Label94.TabIndex = 26
        Me.Label94.Text = "Lock off-time"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(268, 160)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(12, 13)
        Me.Label95.TabIndex = 23
        Me.Label95.Text = "s"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(190, 157)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(74, 20)
        Me.TextBox3.TabIndex = 20
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Label137)
        Me.Panel37.Controls.Add(Me.TrackBar16)
        Me.Panel37.Controls.Add(Me.Label138)
        Me.Panel37.Location = New System.Drawing.Point(0, 42)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(362, 43)
        Me.Panel37.TabIndex = 136
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(296, 8)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(49, 13)
        Me.Label137.TabIndex = 131
        Me.Label137.Text = "= 0 RPM"
        '
        'TrackBar16
        '
        Me.TrackBar16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar16.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar16.Maximum = 4095
        Me.TrackBar16.Name = "TrackBar16"
        Me.TrackBar16.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar16.TabIndex = 134
        Me.TrackBar16.TickFrequency = 128
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(7, 11)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(56, 13)
        Me.Label138.TabIndex = 31
        Me.Label138.Text = "Min speed"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(296, 8)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(33, 13)
        Me.Label139.TabIndex = 131
        Me.Label139.Text = "= 0 %"
        '
        'TrackBar17
        '
        Me.TrackBar17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar17.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar17.Maximum = 127
        Me.TrackBar17.Name = "TrackBar17"
        Me.TrackBar17.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar17.TabIndex = 134
        Me.TrackBar17.TickFrequency = 4
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(7, 11)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(75, 13)
        Me.Label140.TabIndex = 31
        Me.Label140.Text = "Min duty cycle"
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.Label141)
        Me.Panel39.Controls.Add(Me.TrackBar18)
        Me.Panel39.Controls.Add(Me.Label142)
        Me.Panel39.Location = New System.Drawing.Point(0, 42)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(362, 43)
        Me.Panel39.TabIndex = 136
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(296, 8)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(49, 13)
        Me.Label141.TabIndex = 131
        Me.Label141.Text = "= 0 RPM"
        '
        'TrackBar18
        '
        Me.TrackBar18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar18.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar18.Maximum = 4095
        Me.TrackBar18.Name = "TrackBar18"
        Me.TrackBar18.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar18.TabIndex = 134
        Me.TrackBar18.TickFrequency = 128
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(7, 11)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(56, 13)
        Me.Label142.TabIndex = 31
        Me.Label142.Text = "Min speed"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(296, 8)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(33, 13)
        Me.Label143.TabIndex = 131
        Me.Label143.Text = "= 0 %"
        '
        'TrackBar19
        '
        Me.TrackBar19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar19.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar19.Maximum = 15
        Me.TrackBar19.Name = "TrackBar19"
        Me.TrackBar19.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar19.TabIndex = 134
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(7, 11)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(69, 13)
        Me.Label144.TabIndex = 31
        Me.Label144.Text = "Max duty hys"
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.Label145)
        Me.Panel41.Controls.Add(Me.TrackBar20)
        Me.Panel41.Controls.Add(Me.Label146)
        Me.Panel41.Location = New System.Drawing.Point(0, 42)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(362, 43)
        Me.Panel41.TabIndex = 136
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(296, 8)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(49, 13)
        Me.Label145.TabIndex = 131
        Me.Label145.Text = "= 0 RPM"
        '
        'TrackBar20
        '
        Me.TrackBar20.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar20.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar20.Maximum = 4095
        Me.TrackBar20.Name = "TrackBar20"
        Me.TrackBar20.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar20.TabIndex = 134
        Me.TrackBar20.TickFrequency = 128
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(7, 11)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(56, 13)
        Me.Label146.TabIndex = 31
        Me.Label146.Text = "Min speed"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(296, 8)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(33, 13)
        Me.Label147.TabIndex = 131
        Me.Label147.Text = "= 0 %"
        '
        'TrackBar21
        '
        Me.TrackBar21.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar21.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar21.Maximum = 15
        Me.TrackBar21.Name = "TrackBar21"
        Me.TrackBar21.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar21.TabIndex = 134
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(7, 11)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(78, 13)
        Me.Label148.TabIndex = 31
        Me.Label148.Text = "Max duty cycle"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(296, 8)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(33, 13)
        Me.Label149.TabIndex = 131
        Me.Label149.Text = "= 0 %"
        '
        'TrackBar22
        '
        Me.TrackBar22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar22.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar22.Maximum = 255
        Me.TrackBar22.Name = "TrackBar22"
        Me.TrackBar22.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar22.TabIndex = 134
        Me.TrackBar22.TickFrequency = 16
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(7, 11)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(39, 13)
        Me.Label150.TabIndex = 31
        Me.Label150.Text = "DC Off"
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.Label151)
        Me.Panel44.Controls.Add(Me.TrackBar23)
        Me.Panel44.Controls.Add(Me.Label152)
        Me.Panel44.Location = New System.Drawing.Point(0, 42)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(362, 43)
        Me.Panel44.TabIndex = 136
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(296, 8)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(49, 13)
        Me.Label151.TabIndex = 131
        Me.Label151.Text = "= 0 RPM"
        '
        'TrackBar23
        '
        Me.TrackBar23.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar23.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar23.Maximum = 4095
        Me.TrackBar23.Name = "TrackBar23"
        Me.TrackBar23.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar23.TabIndex = 134
        Me.TrackBar23.TickFrequency = 128
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(7, 11)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(56, 13)
        Me.Label152.TabIndex = 31
        Me.Label152.Text = "Min speed"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(296, 8)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(33, 13)
        Me.Label153.TabIndex = 131
        Me.Label153.Text = "= 0 %"
        '
        'TrackBar24
        '
        Me.TrackBar24.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar24.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar24.Maximum = 255
        Me.TrackBar24.Name = "TrackBar24"
        Me.TrackBar24.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar24.TabIndex = 134
        Me.TrackBar24.TickFrequency = 16
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(7, 11)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(39, 13)
        Me.Label154.TabIndex = 31
        Me.Label154.Text = "DC On"
        '
        'offline
        '
        Me.offline.AutoSize = True
        Me.offline.Location = New System.Drawing.Point(1170, 78)
        Me.offline.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.offline.Name = "offline"
        Me.offline.Size = New System.Drawing.Size(87, 18)
        Me.offline.TabIndex = 144
        Me.offline.Text = "Offline mode"
        Me.offline.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(284, 8)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(33, 13)
        Me.Label38.TabIndex = 131
        Me.Label38.Text = "= 0 %"
        '
        'TrackBar38
        '
        Me.TrackBar38.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar38.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar38.Maximum = 255
        Me.TrackBar38.Name = "TrackBar38"
        Me.TrackBar38.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar38.TabIndex = 134
        Me.TrackBar38.TickFrequency = 16
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(7, 11)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(72, 13)
        Me.Label39.TabIndex = 31
        Me.Label39.Text = "Duty cycle off"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.TrackBar39)
        Me.Panel4.Controls.Add(Me.Label41)
        Me.Panel4.Location = New System.Drawing.Point(0, 42)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(362, 43)
        Me.Panel4.TabIndex = 136
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(296, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(49, 13)
        Me.Label40.TabIndex = 131
        Me.Label40.Text = "= 0 RPM"
        '
        'TrackBar39
        '
        Me.TrackBar39.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar39.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar39.Maximum = 4095
        Me.TrackBar39.Name = "TrackBar39"
        Me.TrackBar39.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar39.TabIndex = 134
        Me.TrackBar39.TickFrequency = 128
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(7, 11)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(56, 13)
        Me.Label41.TabIndex = 31
        Me.Label41.Text = "Min speed"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(284, 8)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(33, 13)
        Me.Label43.TabIndex = 131
        Me.Label43.Text = "= 0 %"
        '
        'TrackBar40
        '
        Me.TrackBar40.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar40.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar40.Maximum = 255
        Me.TrackBar40.Name = "TrackBar40"
        Me.TrackBar40.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar40.TabIndex = 134
        Me.TrackBar40.TickFrequency = 16
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(7, 11)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 13)
        Me.Label44.TabIndex = 31
        Me.Label44.Text = "Duty cycle on"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(285, 8)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(36, 13)
        Me.Label205.TabIndex = 131
        Me.Label205.Text = "= 4 us"
        '
        'TrackBar62
        '
        Me.TrackBar62.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar62.LargeChange = 1
        Me.TrackBar62.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar62.Maximum = 3
        Me.TrackBar62.Name = "TrackBar62"
        Me.TrackBar62.RightToLeftLayout = True
        Me.TrackBar62.Size = New System.Drawing.Size(197, 45)
        Me.TrackBar62.TabIndex = 134
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(7, 6)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(61, 13)
        Me.Label206.TabIndex = 31
        Me.Label206.Text = "BEMF Filter"
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(169, 99)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(75, 23)
        Me.Button93.TabIndex = 1
        Me.Button93.Text = "Lock Trim"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(72, 99)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(75, 23)
        Me.Button94.TabIndex = 0
        Me.Button94.Text = "Unlock Trim"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.w2)
        Me.GroupBox5.Controls.Add(Me.writeAddr)
        Me.GroupBox5.Controls.Add(Me.w1)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.HexInput)
        Me.GroupBox5.Controls.Add(Me.DecimalInput)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.writeData)
        Me.GroupBox5.Location = New System.Drawing.Point(371, 8)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(363, 140)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Write Register"
        '
        'w2
        '
        Me.w2.Location = New System.Drawing.Point(259, 65)
        Me.w2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.w2.Name = "w2"
        Me.w2.Size = New System.Drawing.Size(89, 24)
        Me.w2.TabIndex = 3
        Me.w2.Text = "Write 3 bytes"
        Me.w2.UseVisualStyleBackColor = True
        '
        'writeAddr
        '
        Me.writeAddr.Location = New System.Drawing.Point(183, 37)
        Me.writeAddr.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.writeAddr.Name = "writeAddr"
        Me.writeAddr.Size = New System.Drawing.Size(67, 20)
        Me.writeAddr.TabIndex = 0
        Me.writeAddr.Text = "0"
        Me.writeAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'w1
        '
        Me.w1.Location = New System.Drawing.Point(259, 35)
        Me.w1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.w1.Name = "w1"
        Me.w1.Size = New System.Drawing.Size(89, 24)
        Me.w1.TabIndex = 2
        Me.w1.Text = "Write 2 bytes"
        Me.w1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 14)
        Me.Label1.TabIndex = 1080
        Me.Label1.Text = "Address (8 bit decimal)"
        '
        'HexInput
        '
        Me.HexInput.AutoSize = True
        Me.HexInput.Location = New System.Drawing.Point(60, 68)
        Me.HexInput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.HexInput.Name = "HexInput"
        Me.HexInput.Size = New System.Drawing.Size(44, 18)
        Me.HexInput.TabIndex = 1000
        Me.HexInput.Text = "Hex"
        Me.HexInput.UseVisualStyleBackColor = True
        '
        'DecimalInput
        '
        Me.DecimalInput.AutoSize = True
        Me.DecimalInput.Checked = True
        Me.DecimalInput.Location = New System.Drawing.Point(114, 68)
        Me.DecimalInput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DecimalInput.Name = "DecimalInput"
        Me.DecimalInput.Size = New System.Drawing.Size(62, 18)
        Me.DecimalInput.TabIndex = 1001
        Me.DecimalInput.TabStop = True
        Me.DecimalInput.Text = "Decimal"
        Me.DecimalInput.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 14)
        Me.Label3.TabIndex = 1081
        Me.Label3.Text = "Data"
        '
        'writeData
        '
        Me.writeData.Location = New System.Drawing.Point(183, 65)
        Me.writeData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.writeData.Name = "writeData"
        Me.writeData.Size = New System.Drawing.Size(67, 20)
        Me.writeData.TabIndex = 1
        Me.writeData.Text = "0"
        Me.writeData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.r2)
        Me.GroupBox4.Controls.Add(Me.Button19)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.r1)
        Me.GroupBox4.Controls.Add(Me.Button18)
        Me.GroupBox4.Controls.Add(Me.Button17)
        Me.GroupBox4.Controls.Add(Me.readAddr)
        Me.GroupBox4.Controls.Add(Me.Button16)
        Me.GroupBox4.Controls.Add(Me.Button15)
        Me.GroupBox4.Controls.Add(Me.readData)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.DecimalOutput)
        Me.GroupBox4.Controls.Add(Me.Button14)
        Me.GroupBox4.Controls.Add(Me.HexOutput)
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Controls.Add(Me.Button13)
        Me.GroupBox4.Controls.Add(Me.Button8)
        Me.GroupBox4.Controls.Add(Me.Button12)
        Me.GroupBox4.Controls.Add(Me.Button9)
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Location = New System.Drawing.Point(371, 155)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(363, 140)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Read Register"
        '
        'r2
        '
        Me.r2.Location = New System.Drawing.Point(261, 67)
        Me.r2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.r2.Name = "r2"
        Me.r2.Size = New System.Drawing.Size(89, 24)
        Me.r2.TabIndex = 3
        Me.r2.Text = "Read 3 bytes"
        Me.r2.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(10, -180)
        Me.Button19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(40, 24)
        Me.Button19.TabIndex = 1076
        Me.Button19.Text = "Reg"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 14)
        Me.Label4.TabIndex = 1084
        Me.Label4.Text = "Address (8 bit decimal)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 14)
        Me.Label5.TabIndex = 1084
        Me.Label5.Text = "Data"
        '
        'r1
        '
        Me.r1.Location = New System.Drawing.Point(261, 38)
        Me.r1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.r1.Name = "r1"
        Me.r1.Size = New System.Drawing.Size(89, 24)
        Me.r1.TabIndex = 2
        Me.r1.Text = "Read 2 bytes"
        Me.r1.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(10, -156)
        Me.Button18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(40, 24)
        Me.Button18.TabIndex = 1078
        Me.Button18.Text = "Reg"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(54, -32)
        Me.Button17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(40, 24)
        Me.Button17.TabIndex = 1101
        Me.Button17.Text = "EE"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'readAddr
        '
        Me.readAddr.Location = New System.Drawing.Point(185, 40)
        Me.readAddr.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.readAddr.Name = "readAddr"
        Me.readAddr.Size = New System.Drawing.Size(67, 20)
        Me.readAddr.TabIndex = 0
        Me.readAddr.Text = "0"
        Me.readAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(10, -132)
        Me.Button16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(40, 24)
        Me.Button16.TabIndex = 1080
        Me.Button16.Text = "Reg"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(54, -56)
        Me.Button15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(40, 24)
        Me.Button15.TabIndex = 1099
        Me.Button15.Text = "EE"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'readData
        '
        Me.readData.Location = New System.Drawing.Point(185, 66)
        Me.readData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.readData.Name = "readData"
        Me.readData.Size = New System.Drawing.Size(67, 20)
        Me.readData.TabIndex = 1
        Me.readData.Text = "0"
        Me.readData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(10, -32)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 24)
        Me.Button6.TabIndex = 1090
        Me.Button6.Text = "Reg"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DecimalOutput
        '
        Me.DecimalOutput.AutoSize = True
        Me.DecimalOutput.Checked = True
        Me.DecimalOutput.Location = New System.Drawing.Point(112, 67)
        Me.DecimalOutput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DecimalOutput.Name = "DecimalOutput"
        Me.DecimalOutput.Size = New System.Drawing.Size(62, 18)
        Me.DecimalOutput.TabIndex = 3
        Me.DecimalOutput.TabStop = True
        Me.DecimalOutput.Text = "Decimal"
        Me.DecimalOutput.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(54, -82)
        Me.Button14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(40, 24)
        Me.Button14.TabIndex = 1098
        Me.Button14.Text = "EE"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'HexOutput
        '
        Me.HexOutput.AutoSize = True
        Me.HexOutput.Location = New System.Drawing.Point(62, 67)
        Me.HexOutput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.HexOutput.Name = "HexOutput"
        Me.HexOutput.Size = New System.Drawing.Size(44, 18)
        Me.HexOutput.TabIndex = 2
        Me.HexOutput.Text = "Hex"
        Me.HexOutput.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(10, -56)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 24)
        Me.Button7.TabIndex = 1086
        Me.Button7.Text = "Reg"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(10, -108)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 24)
        Me.Button13.TabIndex = 1082
        Me.Button13.Text = "Reg"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(54, -180)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 24)
        Me.Button8.TabIndex = 1094
        Me.Button8.Text = "EE"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(54, -108)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 24)
        Me.Button12.TabIndex = 1097
        Me.Button12.Text = "EE"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(54, -156)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 24)
        Me.Button9.TabIndex = 1095
        Me.Button9.Text = "EE"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(10, -82)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(40, 24)
        Me.Button10.TabIndex = 1084
        Me.Button10.Text = "Reg"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(54, -132)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 24)
        Me.Button11.TabIndex = 1096
        Me.Button11.Text = "EE"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TabPage2_DS
        '
        Me.TabPage2_DS.Controls.Add(Me.GroupBox5)
        Me.TabPage2_DS.Controls.Add(Me.GroupBox7)
        Me.TabPage2_DS.Controls.Add(Me.GroupBox4)
        Me.TabPage2_DS.Controls.Add(Me.GroupBox1)
        Me.TabPage2_DS.Controls.Add(Me.GroupBox2)
        Me.TabPage2_DS.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2_DS.Name = "TabPage2_DS"
        Me.TabPage2_DS.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2_DS.Size = New System.Drawing.Size(864, 414)
        Me.TabPage2_DS.TabIndex = 1
        Me.TabPage2_DS.Text = "Manual"
        Me.TabPage2_DS.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button121)
        Me.GroupBox7.Controls.Add(Me.Button123)
        Me.GroupBox7.Controls.Add(Me.Button22)
        Me.GroupBox7.Controls.Add(Me.Button21)
        Me.GroupBox7.Controls.Add(Me.Button3)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Location = New System.Drawing.Point(179, 303)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(497, 102)
        Me.GroupBox7.TabIndex = 33
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SCL 0 SDA 0"
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(175, 59)
        Me.Button121.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(123, 28)
        Me.Button121.TabIndex = 5
        Me.Button121.Text = "SCL 1 SDA 1"
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(175, 27)
        Me.Button123.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(123, 28)
        Me.Button123.TabIndex = 4
        Me.Button123.Text = "SCL 0 SDA 1"
        Me.Button123.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(346, 58)
        Me.Button22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(122, 28)
        Me.Button22.TabIndex = 3
        Me.Button22.Text = "Exit I2C Mode"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(345, 26)
        Me.Button21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(123, 28)
        Me.Button21.TabIndex = 2
        Me.Button21.Text = "Set SCL/SDA High-Z"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(26, 58)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(123, 28)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "SCL 1 SDA 0"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(26, 26)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(123, 28)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "SCL 0 SDA 0"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnWriteEEs)
        Me.GroupBox1.Controls.Add(Me.btnWriteEE)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.DecInEE)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.HexInEE)
        Me.GroupBox1.Controls.Add(Me.writeAddrEE)
        Me.GroupBox1.Controls.Add(Me.writeDataEE)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 8)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(355, 140)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Write EEPROM/Shadow"
        '
        'btnWriteEEs
        '
        Me.btnWriteEEs.Location = New System.Drawing.Point(245, 69)
        Me.btnWriteEEs.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnWriteEEs.Name = "btnWriteEEs"
        Me.btnWriteEEs.Size = New System.Drawing.Size(83, 40)
        Me.btnWriteEEs.TabIndex = 1085
        Me.btnWriteEEs.Text = "Write 2 bytes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to shadow"
        Me.btnWriteEEs.UseVisualStyleBackColor = True
        '
        'btnWriteEE
        '
        Me.btnWriteEE.Location = New System.Drawing.Point(245, 26)
        Me.btnWriteEE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnWriteEE.Name = "btnWriteEE"
        Me.btnWriteEE.Size = New System.Drawing.Size(83, 40)
        Me.btnWriteEE.TabIndex = 2
        Me.btnWriteEE.Text = "Write 2 bytes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to EEPROM"
        Me.btnWriteEE.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(119, 14)
        Me.Label11.TabIndex = 1080
        Me.Label11.Text = "Address (8 bit decimal)"
        '
        'DecInEE
        '
        Me.DecInEE.AutoSize = True
        Me.DecInEE.Checked = True
        Me.DecInEE.Location = New System.Drawing.Point(106, 72)
        Me.DecInEE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DecInEE.Name = "DecInEE"
        Me.DecInEE.Size = New System.Drawing.Size(62, 18)
        Me.DecInEE.TabIndex = 1001
        Me.DecInEE.TabStop = True
        Me.DecInEE.Text = "Decimal"
        Me.DecInEE.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 73)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 14)
        Me.Label10.TabIndex = 1081
        Me.Label10.Text = "Data"
        '
        'HexInEE
        '
        Me.HexInEE.AutoSize = True
        Me.HexInEE.Location = New System.Drawing.Point(53, 72)
        Me.HexInEE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.HexInEE.Name = "HexInEE"
        Me.HexInEE.Size = New System.Drawing.Size(44, 18)
        Me.HexInEE.TabIndex = 1000
        Me.HexInEE.Text = "Hex"
        Me.HexInEE.UseVisualStyleBackColor = True
        '
        'writeAddrEE
        '
        Me.writeAddrEE.Location = New System.Drawing.Point(172, 40)
        Me.writeAddrEE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.writeAddrEE.Name = "writeAddrEE"
        Me.writeAddrEE.Size = New System.Drawing.Size(67, 20)
        Me.writeAddrEE.TabIndex = 0
        Me.writeAddrEE.Text = "0"
        Me.writeAddrEE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'writeDataEE
        '
        Me.writeDataEE.Location = New System.Drawing.Point(172, 72)
        Me.writeDataEE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.writeDataEE.Name = "writeDataEE"
        Me.writeDataEE.Size = New System.Drawing.Size(67, 20)
        Me.writeDataEE.TabIndex = 1
        Me.writeDataEE.Text = "0"
        Me.writeDataEE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Button39)
        Me.GroupBox2.Controls.Add(Me.Button40)
        Me.GroupBox2.Controls.Add(Me.Button41)
        Me.GroupBox2.Controls.Add(Me.btmReadEEs)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.btnReadEE)
        Me.GroupBox2.Controls.Add(Me.readAddrEE)
        Me.GroupBox2.Controls.Add(Me.Button43)
        Me.GroupBox2.Controls.Add(Me.Button44)
        Me.GroupBox2.Controls.Add(Me.readDataEE)
        Me.GroupBox2.Controls.Add(Me.DecOutEE)
        Me.GroupBox2.Controls.Add(Me.Button45)
        Me.GroupBox2.Controls.Add(Me.HexOutEE)
        Me.GroupBox2.Controls.Add(Me.Button46)
        Me.GroupBox2.Controls.Add(Me.Button47)
        Me.GroupBox2.Controls.Add(Me.Button48)
        Me.GroupBox2.Controls.Add(Me.Button49)
        Me.GroupBox2.Controls.Add(Me.Button50)
        Me.GroupBox2.Controls.Add(Me.Button51)
        Me.GroupBox2.Controls.Add(Me.Button52)
        Me.GroupBox2.Controls.Add(Me.Button53)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 155)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(355, 140)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Read EEPROM/Shadow"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 14)
        Me.Label13.TabIndex = 1084
        Me.Label13.Text = "Data"
        '
        'Button39
        '
        Me.Button39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(10, -180)
        Me.Button39.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(40, 24)
        Me.Button39.TabIndex = 1076
        Me.Button39.Text = "Reg"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(10, -156)
        Me.Button40.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(40, 24)
        Me.Button40.TabIndex = 1078
        Me.Button40.Text = "Reg"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.Location = New System.Drawing.Point(54, -32)
        Me.Button41.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(40, 24)
        Me.Button41.TabIndex = 1101
        Me.Button41.Text = "EE"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'btmReadEEs
        '
        Me.btmReadEEs.Location = New System.Drawing.Point(246, 68)
        Me.btmReadEEs.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btmReadEEs.Name = "btmReadEEs"
        Me.btmReadEEs.Size = New System.Drawing.Size(83, 40)
        Me.btmReadEEs.TabIndex = 2
        Me.btmReadEEs.Text = "Read 2 bytes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from shadow"
        Me.btmReadEEs.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(119, 14)
        Me.Label14.TabIndex = 1084
        Me.Label14.Text = "Address (8 bit decimal)"
        '
        'btnReadEE
        '
        Me.btnReadEE.Location = New System.Drawing.Point(246, 24)
        Me.btnReadEE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnReadEE.Name = "btnReadEE"
        Me.btnReadEE.Size = New System.Drawing.Size(83, 40)
        Me.btnReadEE.TabIndex = 2
        Me.btnReadEE.Text = "Read 2 bytes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from EEPROM"
        Me.btnReadEE.UseVisualStyleBackColor = True
        '
        'readAddrEE
        '
        Me.readAddrEE.Location = New System.Drawing.Point(173, 41)
        Me.readAddrEE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.readAddrEE.Name = "readAddrEE"
        Me.readAddrEE.Size = New System.Drawing.Size(67, 20)
        Me.readAddrEE.TabIndex = 0
        Me.readAddrEE.Text = "0"
        Me.readAddrEE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(10, -132)
    End Sub

End Class
