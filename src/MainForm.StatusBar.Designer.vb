Partial Class MainForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.RadioButton231.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton231.Name = "RadioButton231"
        Me.RadioButton231.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton231.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton231.TabIndex = 28
        Me.RadioButton231.Text = "Stages 1 && 2"
        Me.RadioButton231.UseVisualStyleBackColor = True
        '
        'RadioButton232
        '
        Me.RadioButton232.AutoSize = True
        Me.RadioButton232.Location = New System.Drawing.Point(9, 54)
        Me.RadioButton232.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton232.Name = "RadioButton232"
        Me.RadioButton232.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton232.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton232.TabIndex = 28
        Me.RadioButton232.Text = "Stage 1"
        Me.RadioButton232.UseVisualStyleBackColor = True
        '
        'RadioButton233
        '
        Me.RadioButton233.AutoSize = True
        Me.RadioButton233.Checked = True
        Me.RadioButton233.Location = New System.Drawing.Point(9, 30)
        Me.RadioButton233.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton233.Name = "RadioButton233"
        Me.RadioButton233.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton233.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton233.TabIndex = 27
        Me.RadioButton233.TabStop = True
        Me.RadioButton233.Text = "Disabled"
        Me.RadioButton233.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(1160, 440)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(92, 18)
        Me.CheckBox24.TabIndex = 1291
        Me.CheckBox24.Text = "Hold SCK low"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(599, 57)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(39, 14)
        Me.Label117.TabIndex = 1293
        Me.Label117.Text = "Show:"
        '
        'AppliedDutyStatus
        '
        Me.AppliedDutyStatus.AutoSize = True
        Me.AppliedDutyStatus.Location = New System.Drawing.Point(940, 43)
        Me.AppliedDutyStatus.Name = "AppliedDutyStatus"
        Me.AppliedDutyStatus.Size = New System.Drawing.Size(76, 14)
        Me.AppliedDutyStatus.TabIndex = 1321
        Me.AppliedDutyStatus.Text = "Applied duty ="
        '
        'SpeedStatus1
        '
        Me.SpeedStatus1.AutoSize = True
        Me.SpeedStatus1.Location = New System.Drawing.Point(763, 27)
        Me.SpeedStatus1.Name = "SpeedStatus1"
        Me.SpeedStatus1.Size = New System.Drawing.Size(47, 14)
        Me.SpeedStatus1.TabIndex = 1322
        Me.SpeedStatus1.Text = "Speed ="
        '
        'PhaseAngleStatus
        '
        Me.PhaseAngleStatus.AutoSize = True
        Me.PhaseAngleStatus.Location = New System.Drawing.Point(940, 27)
        Me.PhaseAngleStatus.Name = "PhaseAngleStatus"
        Me.PhaseAngleStatus.Size = New System.Drawing.Size(78, 14)
        Me.PhaseAngleStatus.TabIndex = 1340
        Me.PhaseAngleStatus.Text = "Phase angle = "
        '
        'Button227
        '
        Me.Button227.Location = New System.Drawing.Point(1155, 172)
        Me.Button227.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button227.Name = "Button227"
        Me.Button227.Size = New System.Drawing.Size(154, 24)
        Me.Button227.TabIndex = 1344
        Me.Button227.Text = "Exit I2C mode"
        Me.Button227.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(1155, 198)
        Me.Button20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(154, 24)
        Me.Button20.TabIndex = 1343
        Me.Button20.Text = "Close FTDI"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Location = New System.Drawing.Point(1157, 114)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(88, 14)
        Me.Label463.TabIndex = 1348
        Me.Label463.Text = "Offline read data"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(1246, 111)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(60, 20)
        Me.TextBox62.TabIndex = 1349
        Me.TextBox62.TabStop = False
        Me.TextBox62.Text = "0"
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DoubleBufferPanel5
        '
        Me.DoubleBufferPanel5.Location = New System.Drawing.Point(29, 191)
        Me.DoubleBufferPanel5.Name = "DoubleBufferPanel5"
        Me.DoubleBufferPanel5.Size = New System.Drawing.Size(718, 216)
        Me.DoubleBufferPanel5.TabIndex = 1314
        '
        'DoubleBufferPanel6
        '
        Me.DoubleBufferPanel6.Location = New System.Drawing.Point(611, 40)
        Me.DoubleBufferPanel6.Name = "DoubleBufferPanel6"
        Me.DoubleBufferPanel6.Size = New System.Drawing.Size(100, 100)
        Me.DoubleBufferPanel6.TabIndex = 1312
        '
        'MainForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(1892, 795)
        Me.Controls.Add(Me.Label463)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.Button227)
        Me.Controls.Add(Me.Panel67)
        Me.Controls.Add(Me.Label181)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.QCurrentStatus)
        Me.Controls.Add(Me.PhaseAngleStatus)
        Me.Controls.Add(Me.SpeedStatus1)
        Me.Controls.Add(Me.VbbCurrentRatio_DS)
        Me.Controls.Add(Me.AppliedDutyStatus)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.CheckBox24)
        Me.Controls.Add(Me.CheckBox69)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.SetDemandViaI2C)
        Me.Controls.Add(Me.CurrentStatus)
        Me.Controls.Add(Me.ReadDataContinuous)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label244)
        Me.Controls.Add(Me.SpeedRatio)
        Me.Controls.Add(Me.readDataOne)
        Me.Controls.Add(Me.SpeedStatus2)
        Me.Controls.Add(Me.Label185)
        Me.Controls.Add(Me.offline)
        Me.Controls.Add(Me.WritePwmContinuously)
        Me.Controls.Add(Me.WriteEEPROM)
        Me.Controls.Add(Me.ReadEEPROM)
        Me.Controls.Add(Me.dafaultToForms)
        Me.Controls.Add(Me.ignoreNack_DS)
        Me.Controls.Add(Me.configToConsole)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MessageConsole_DS)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PWM_Label)
        Me.Controls.Add(Me.add_in_DS)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.trimWarn)
        Me.Controls.Add(Me.PWM_Button1)
        Me.Controls.Add(Me.I2CDemandValue)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "89301"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.I2CDemandValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        CType(Me.TrackBar23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.TrackBar39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage2_DS.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3_DS.ResumeLayout(False)
        Me.TabPage3_DS.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel103.ResumeLayout(False)
        Me.Panel103.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel99.ResumeLayout(False)
        Me.Panel99.PerformLayout()
        Me.Panel78.ResumeLayout(False)
        Me.Panel78.PerformLayout()
        Me.Panel77.ResumeLayout(False)
        Me.Panel77.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.DeadTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.TabPage6_DS.ResumeLayout(False)
        Me.Panel102.ResumeLayout(False)
        Me.Panel102.PerformLayout()
        Me.Panel100.ResumeLayout(False)
        Me.Panel100.PerformLayout()
        Me.Panel72.ResumeLayout(False)
        Me.Panel72.PerformLayout()
        CType(Me.TrackBar13_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel101.ResumeLayout(False)
        Me.Panel101.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TrackBar8_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        CType(Me.IpdCurrentThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.MotorInductance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.PositionObserverI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PositionObserverP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.Panel91.ResumeLayout(False)
        Me.Panel91.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel85.ResumeLayout(False)
        Me.Panel85.PerformLayout()
        CType(Me.SpeedResponseTimeConstant_FreqToRPM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel125.ResumeLayout(False)
        Me.Panel125.PerformLayout()
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        CType(Me.RatedVoltage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.AccelerationAtStartup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        CType(Me.RatedCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.RatedSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        CType(Me.MotorResistance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel97.ResumeLayout(False)
        Me.Panel97.PerformLayout()
        Me.Panel98.ResumeLayout(False)
        Me.Panel98.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel114.ResumeLayout(False)
        Me.Panel114.PerformLayout()
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        Me.Panel116.ResumeLayout(False)
        Me.Panel116.PerformLayout()
        Me.Panel115.ResumeLayout(False)
        Me.Panel115.PerformLayout()
        Me.Panel113.ResumeLayout(False)
        Me.Panel113.PerformLayout()
        Me.Panel119.ResumeLayout(False)
        Me.Panel119.PerformLayout()
        Me.Panel105.ResumeLayout(False)
        Me.Panel105.PerformLayout()
        Me.Panel104.ResumeLayout(False)
        Me.Panel104.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel83.ResumeLayout(False)
        Me.Panel83.PerformLayout()
        CType(Me.TrackBar27_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        CType(Me.SenseResistor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.Panel82.ResumeLayout(False)
        Me.Panel82.PerformLayout()
        Me.Panel90.ResumeLayout(False)
        Me.Panel90.PerformLayout()
        CType(Me.SlightMoveControlDemand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel117.ResumeLayout(False)
        Me.Panel117.PerformLayout()
        Me.Panel110.ResumeLayout(False)
        Me.Panel110.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.Panel111.ResumeLayout(False)
        Me.Panel111.PerformLayout()
        Me.Panel95.ResumeLayout(False)
        Me.Panel95.PerformLayout()
        Me.Panel122.ResumeLayout(False)
        Me.Panel122.PerformLayout()
        Me.TabPage21_DS.ResumeLayout(False)
        Me.TabPage21_DS.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        CType(Me.CissRising, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel88.ResumeLayout(False)
        Me.Panel88.PerformLayout()
        CType(Me.CissFalling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7_DS.ResumeLayout(False)
        Me.TabPage7_DS.PerformLayout()
        Me.DoubleBufferPanel2.ResumeLayout(False)
        Me.DoubleBufferPanel2.PerformLayout()
        Me.TabPage10_DS.ResumeLayout(False)
        Me.TabPage10_DS.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TabPage19_DS.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.OffTime_DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OnTime_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18_DS.ResumeLayout(False)
        Me.Panel108.ResumeLayout(False)
        Me.Panel108.PerformLayout()
        CType(Me.TrackBar35_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel109.ResumeLayout(False)
        Me.Panel109.PerformLayout()
        CType(Me.TrackBar36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel106.ResumeLayout(False)
        Me.Panel106.PerformLayout()
        CType(Me.TrackBar34_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel112.ResumeLayout(False)
        Me.Panel112.PerformLayout()
        Me.Panel94.ResumeLayout(False)
        Me.Panel94.PerformLayout()
        Me.Panel123.ResumeLayout(False)
        Me.Panel123.PerformLayout()
        Me.Panel118.ResumeLayout(False)
        Me.Panel118.PerformLayout()
        Me.Panel120.ResumeLayout(False)
        Me.Panel120.PerformLayout()
        Me.Panel124.ResumeLayout(False)
        Me.Panel124.PerformLayout()
        Me.Panel96.ResumeLayout(False)
        Me.Panel96.PerformLayout()
        Me.Panel126.ResumeLayout(False)
        Me.Panel126.PerformLayout()
        Me.Panel93.ResumeLayout(False)
        Me.Panel93.PerformLayout()
        Me.Panel86.ResumeLayout(False)
        Me.Panel86.PerformLayout()
        Me.Panel92.ResumeLayout(False)
        Me.Panel92.PerformLayout()
        Me.Panel87.ResumeLayout(False)
        Me.Panel87.PerformLayout()
        Me.Panel80.ResumeLayout(False)
        Me.Panel80.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
