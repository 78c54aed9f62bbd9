Partial Public Class MainForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TabPage7_DS.Controls.Add(Me.TextBox7)
        Me.TabPage7_DS.Controls.Add(Me.TextBox27)
        Me.TabPage7_DS.Controls.Add(Me.Label285)
        Me.TabPage7_DS.Controls.Add(Me.Button115)
        Me.TabPage7_DS.Controls.Add(Me.TextBox28)
        Me.TabPage7_DS.Controls.Add(Me.Panel43)
        Me.TabPage7_DS.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7_DS.Name = "TabPage7_DS"
        Me.TabPage7_DS.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7_DS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabPage7_DS.Size = New System.Drawing.Size(864, 414)
        Me.TabPage7_DS.TabIndex = 24
        Me.TabPage7_DS.Text = "IPD"
        Me.TabPage7_DS.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(141, 93)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(185, 28)
        Me.Label49.TabIndex = 1318
        Me.Label49.Text = "Read the angle continuously with the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Continuous read"" button above"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(650, 144)
        Me.Label289.Name = "Label289"
        Me.Label289.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label289.Size = New System.Drawing.Size(25, 14)
        Me.Label289.TabIndex = 1317
        Me.Label289.Text = "270"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(652, 22)
        Me.Label288.Name = "Label288"
        Me.Label288.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label288.Size = New System.Drawing.Size(19, 14)
        Me.Label288.TabIndex = 1316
        Me.Label288.Text = "90"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(3, 186)
        Me.Label290.Name = "Label290"
        Me.Label290.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label290.Size = New System.Drawing.Size(25, 14)
        Me.Label290.TabIndex = 1312
        Me.Label290.Text = "359"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(582, 83)
        Me.Label284.Name = "Label284"
        Me.Label284.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label284.Size = New System.Drawing.Size(25, 14)
        Me.Label284.TabIndex = 1315
        Me.Label284.Text = "180"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(10, 393)
        Me.Label282.Name = "Label282"
        Me.Label282.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label282.Size = New System.Drawing.Size(13, 14)
        Me.Label282.TabIndex = 1311
        Me.Label282.Text = "0"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Arial", 22.0!)
        Me.Label287.Location = New System.Drawing.Point(466, 84)
        Me.Label287.Name = "Label287"
        Me.Label287.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label287.Size = New System.Drawing.Size(32, 35)
        Me.Label287.TabIndex = 1309
        Me.Label287.Text = "0"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(715, 84)
        Me.Label283.Name = "Label283"
        Me.Label283.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label283.Size = New System.Drawing.Size(13, 14)
        Me.Label283.TabIndex = 1314
        Me.Label283.Text = "0"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(362, 86)
        Me.Label286.Name = "Label286"
        Me.Label286.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label286.Size = New System.Drawing.Size(57, 28)
        Me.Label286.TabIndex = 1308
        Me.Label286.Text = "Count 1/2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "difference"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Location = New System.Drawing.Point(375, 36)
        Me.Label280.Name = "Label280"
        Me.Label280.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label280.Size = New System.Drawing.Size(44, 14)
        Me.Label280.TabIndex = 1301
        Me.Label280.Text = "Count 1"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Location = New System.Drawing.Point(340, 130)
        Me.Label281.Name = "Label281"
        Me.Label281.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label281.Size = New System.Drawing.Size(79, 28)
        Me.Label281.TabIndex = 1299
        Me.Label281.Text = "Estimated rotor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "position (deg)"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DoubleBufferPanel2
        '
        Me.DoubleBufferPanel2.Controls.Add(Me.Label410)
        Me.DoubleBufferPanel2.Location = New System.Drawing.Point(29, 191)
        Me.DoubleBufferPanel2.Name = "DoubleBufferPanel2"
        Me.DoubleBufferPanel2.Size = New System.Drawing.Size(718, 216)
        Me.DoubleBufferPanel2.TabIndex = 1314
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(113, -101)
        Me.Label410.Name = "Label410"
        Me.Label410.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label410.Size = New System.Drawing.Size(185, 28)
        Me.Label410.TabIndex = 1318
        Me.Label410.Text = "Read the angle continuously with the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Continuous read"" button above"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'DoubleBufferPanel1
        '
        Me.DoubleBufferPanel1.Location = New System.Drawing.Point(611, 40)
        Me.DoubleBufferPanel1.Name = "DoubleBufferPanel1"
        Me.DoubleBufferPanel1.Size = New System.Drawing.Size(100, 100)
        Me.DoubleBufferPanel1.TabIndex = 1312
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(422, 33)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(118, 20)
        Me.TextBox7.TabIndex = 1300
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(422, 56)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(118, 20)
        Me.TextBox27.TabIndex = 1302
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(375, 59)
        Me.Label285.Name = "Label285"
        Me.Label285.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label285.Size = New System.Drawing.Size(44, 14)
        Me.Label285.TabIndex = 1303
        Me.Label285.Text = "Count 2"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(155, 48)
        Me.Button115.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(145, 28)
        Me.Button115.TabIndex = 1297
        Me.Button115.Text = "Read 2 pusle counts"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(422, 133)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(118, 20)
        Me.TextBox28.TabIndex = 1298
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage10_DS
        '
        Me.TabPage10_DS.Controls.Add(Me.Label411)
        Me.TabPage10_DS.Controls.Add(Me.GroupBox18)
        Me.TabPage10_DS.Controls.Add(Me.Label52)
        Me.TabPage10_DS.Controls.Add(Me.Label316)
        Me.TabPage10_DS.Controls.Add(Me.Label317)
        Me.TabPage10_DS.Controls.Add(Me.Label314)
        Me.TabPage10_DS.Controls.Add(Me.TextBox35)
        Me.TabPage10_DS.Controls.Add(Me.TextBox36)
        Me.TabPage10_DS.Controls.Add(Me.Label315)
        Me.TabPage10_DS.Controls.Add(Me.Button118)
        Me.TabPage10_DS.Controls.Add(Me.DoubleBufferPanel7)
        Me.TabPage10_DS.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10_DS.Name = "TabPage10_DS"
        Me.TabPage10_DS.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10_DS.Size = New System.Drawing.Size(864, 414)
        Me.TabPage10_DS.TabIndex = 25
        Me.TabPage10_DS.Text = "Lock Detect"
        Me.TabPage10_DS.UseVisualStyleBackColor = True
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(78, 72)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(160, 28)
        Me.Label411.TabIndex = 1337
        Me.Label411.Text = "Read continuously with the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Continuous read"" button above"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Button120)
        Me.GroupBox18.Controls.Add(Me.Label169)
        Me.GroupBox18.Controls.Add(Me.Button119)
        Me.GroupBox18.Controls.Add(Me.Button116)
        Me.GroupBox18.Location = New System.Drawing.Point(354, 13)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(375, 162)
        Me.GroupBox18.TabIndex = 1326
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Debug vibration lock detect"
        '
        'Button120
        '
        Me.Button120.Location = New System.Drawing.Point(55, 118)
        Me.Button120.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(238, 28)
        Me.Button120.TabIndex = 1326
        Me.Button120.Text = "Disable, set FAULT to normal function"
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(25, 54)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(180, 14)
        Me.Label169.TabIndex = 1325
        Me.Label169.Text = "Set FAULT pin to comparator output:"
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(230, 62)
        Me.Button119.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(116, 28)
        Me.Button119.TabIndex = 1324
        Me.Button119.Text = "Threshold low"
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(230, 30)
        Me.Button116.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(116, 28)
        Me.Button116.TabIndex = 1323
        Me.Button116.Text = "Threhsold high"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(3, 317)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label52.Size = New System.Drawing.Size(35, 14)
        Me.Label52.TabIndex = 1322
        Me.Label52.Text = "100%"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(3, 213)
        Me.Label316.Name = "Label316"
        Me.Label316.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label316.Size = New System.Drawing.Size(35, 14)
        Me.Label316.TabIndex = 1314
        Me.Label316.Text = "200%"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(9, 371)
        Me.Label317.Name = "Label317"
        Me.Label317.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label317.Size = New System.Drawing.Size(29, 14)
        Me.Label317.TabIndex = 1313
        Me.Label317.Text = "50%"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(76, 121)
        Me.Label314.Name = "Label314"
        Me.Label314.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label314.Size = New System.Drawing.Size(58, 14)
        Me.Label314.TabIndex = 1317
        Me.Label314.Text = "Reference"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(139, 118)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(118, 20)
        Me.TextBox35.TabIndex = 1316
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(139, 141)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(118, 20)
        Me.TextBox36.TabIndex = 1318
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(76, 144)
        Me.Label315.Name = "Label315"
        Me.Label315.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label315.Size = New System.Drawing.Size(55, 14)
        Me.Label315.TabIndex = 1319
        Me.Label315.Text = "Measured"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(89, 38)
        Me.Button118.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(145, 28)
        Me.Button118.TabIndex = 1315
        Me.Button118.Text = "Read once"
        Me.Button118.UseVisualStyleBackColor = True
        '
        'DoubleBufferPanel7
        '
        Me.DoubleBufferPanel7.Location = New System.Drawing.Point(44, 191)
        Me.DoubleBufferPanel7.Name = "DoubleBufferPanel7"
        Me.DoubleBufferPanel7.Size = New System.Drawing.Size(703, 216)
        Me.DoubleBufferPanel7.TabIndex = 1321
        '
        'TabPage19_DS
        '
        Me.TabPage19_DS.Controls.Add(Me.GroupBox19)
        Me.TabPage19_DS.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19_DS.Name = "TabPage19_DS"
        Me.TabPage19_DS.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19_DS.Size = New System.Drawing.Size(864, 414)
        Me.TabPage19_DS.TabIndex = 26
        Me.TabPage19_DS.Text = "Startup test"
        Me.TabPage19_DS.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label322)
        Me.GroupBox19.Controls.Add(Me.Label321)
        Me.GroupBox19.Controls.Add(Me.Label320)
        Me.GroupBox19.Controls.Add(Me.TextBoxMax_DS)
        Me.GroupBox19.Controls.Add(Me.TextBoxMin_DS)
        Me.GroupBox19.Controls.Add(Me.Label301)
        Me.GroupBox19.Controls.Add(Me.LabelSucesses)
        Me.GroupBox19.Controls.Add(Me.ButtonCC)
        Me.GroupBox19.Controls.Add(Me.LabelOT)
        Me.GroupBox19.Controls.Add(Me.CheckBoxSS)
        Me.GroupBox19.Controls.Add(Me.OffTime_DS)
        Me.GroupBox19.Controls.Add(Me.Label318)
        Me.GroupBox19.Controls.Add(Me.LabelONTIME)
        Me.GroupBox19.Controls.Add(Me.OnTime_DS)
        Me.GroupBox19.Controls.Add(Me.Label319)
        Me.GroupBox19.Location = New System.Drawing.Point(69, 59)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox19.Size = New System.Drawing.Size(510, 237)
        Me.GroupBox19.TabIndex = 1183
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Startup evaluation"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(39, 136)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(99, 14)
        Me.Label322.TabIndex = 1183
        Me.Label322.Text = "on-time is between"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(210, 136)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(25, 14)
        Me.Label321.TabIndex = 1294
        Me.Label321.Text = "and"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(307, 136)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(28, 14)
        Me.Label320.TabIndex = 1293
        Me.Label320.Text = "RPM"
        '
        'TextBoxMax_DS
        '
        Me.TextBoxMax_DS.Location = New System.Drawing.Point(241, 133)
        Me.TextBoxMax_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxMax_DS.Name = "TextBoxMax_DS"
        Me.TextBoxMax_DS.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMax_DS.TabIndex = 1292
        Me.TextBoxMax_DS.TabStop = False
        Me.TextBoxMax_DS.Text = "200"
        Me.TextBoxMax_DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMin_DS
        '
        Me.TextBoxMin_DS.Location = New System.Drawing.Point(144, 133)
        Me.TextBoxMin_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxMin_DS.Name = "TextBoxMin_DS"
        Me.TextBoxMin_DS.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMin_DS.TabIndex = 1291
        Me.TextBoxMin_DS.TabStop = False
        Me.TextBoxMin_DS.Text = "150"
        Me.TextBoxMin_DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(33, 113)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(335, 14)
        Me.Label301.TabIndex = 159
        Me.Label301.Text = "A startup is determined to be successful if the RPM at the end of the"
        '
        'LabelSucesses
        '
        Me.LabelSucesses.AutoSize = True
        Me.LabelSucesses.Location = New System.Drawing.Point(160, 189)
        Me.LabelSucesses.Name = "LabelSucesses"
        Me.LabelSucesses.Size = New System.Drawing.Size(128, 14)
        Me.LabelSucesses.TabIndex = 150
        Me.LabelSucesses.Text = "? / ? successful startups"
        '
        'ButtonCC
        '
        Me.ButtonCC.Location = New System.Drawing.Point(32, 184)
        Me.ButtonCC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonCC.Name = "ButtonCC"
        Me.ButtonCC.Size = New System.Drawing.Size(86, 24)
        Me.ButtonCC.TabIndex = 152
        Me.ButtonCC.Text = "Clear counts"
        Me.ButtonCC.UseVisualStyleBackColor = True
        '
        'LabelOT
        '
        Me.LabelOT.AutoSize = True
        Me.LabelOT.Location = New System.Drawing.Point(374, 58)
        Me.LabelOT.Name = "LabelOT"
        Me.LabelOT.Size = New System.Drawing.Size(37, 14)
        Me.LabelOT.TabIndex = 157
        Me.LabelOT.Text = "= 10 s"
        '
        'CheckBoxSS
        '
        Me.CheckBoxSS.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxSS.Location = New System.Drawing.Point(12, 22)
        Me.CheckBoxSS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxSS.Name = "CheckBoxSS"
        Me.CheckBoxSS.Size = New System.Drawing.Size(118, 54)
        Me.CheckBoxSS.TabIndex = 149
        Me.CheckBoxSS.Text = "Continuously" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "toggle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Run/Stop"
        Me.CheckBoxSS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxSS.UseVisualStyleBackColor = True
        '
        'OffTime_DS
        '
        Me.OffTime_DS.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.OffTime_DS.LargeChange = 8
        Me.OffTime_DS.Location = New System.Drawing.Point(182, 52)
        Me.OffTime_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OffTime_DS.Maximum = 60
        Me.OffTime_DS.Minimum = 2
        Me.OffTime_DS.Name = "OffTime_DS"
        Me.OffTime_DS.Size = New System.Drawing.Size(186, 45)
        Me.OffTime_DS.TabIndex = 158
        Me.OffTime_DS.TickFrequency = 5
        Me.OffTime_DS.Value = 10
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(138, 58)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(45, 14)
        Me.Label318.TabIndex = 156
        Me.Label318.Text = "Off time"
        '
        'LabelONTIME
        '
        Me.LabelONTIME.AutoSize = True
        Me.LabelONTIME.Location = New System.Drawing.Point(374, 26)
        Me.LabelONTIME.Name = "LabelONTIME"
        Me.LabelONTIME.Size = New System.Drawing.Size(37, 14)
        Me.LabelONTIME.TabIndex = 154
        Me.LabelONTIME.Text = "= 10 s"
        '
        'OnTime_DS
        '
        Me.OnTime_DS.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.OnTime_DS.Cursor = System.Windows.Forms.Cursors.Default
        Me.OnTime_DS.LargeChange = 8
        Me.OnTime_DS.Location = New System.Drawing.Point(182, 20)
        Me.OnTime_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OnTime_DS.Maximum = 60
        Me.OnTime_DS.Minimum = 2
        Me.OnTime_DS.Name = "OnTime_DS"
        Me.OnTime_DS.Size = New System.Drawing.Size(186, 45)
        Me.OnTime_DS.TabIndex = 155
        Me.OnTime_DS.TickFrequency = 5
        Me.OnTime_DS.Value = 10
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(138, 26)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(43, 14)
        Me.Label319.TabIndex = 153
        Me.Label319.Text = "On time"
        '
        'TabPage18_DS
        '
        Me.TabPage18_DS.Controls.Add(Me.Panel108)
        Me.TabPage18_DS.Controls.Add(Me.Panel109)
        Me.TabPage18_DS.Controls.Add(Me.Panel106)
        Me.TabPage18_DS.Controls.Add(Me.Panel112)
        Me.TabPage18_DS.Controls.Add(Me.Panel23)
        Me.TabPage18_DS.Controls.Add(Me.Panel94)
        Me.TabPage18_DS.Controls.Add(Me.Panel123)
        Me.TabPage18_DS.Controls.Add(Me.Panel118)
        Me.TabPage18_DS.Controls.Add(Me.Panel1)
        Me.TabPage18_DS.Controls.Add(Me.Panel120)
        Me.TabPage18_DS.Controls.Add(Me.Panel124)
        Me.TabPage18_DS.Controls.Add(Me.Panel96)
        Me.TabPage18_DS.Controls.Add(Me.Panel83)
        Me.TabPage18_DS.Controls.Add(Me.Panel126)
        Me.TabPage18_DS.Controls.Add(Me.Panel93)
        Me.TabPage18_DS.Controls.Add(Me.Panel38)
        Me.TabPage18_DS.Controls.Add(Me.Panel86)
        Me.TabPage18_DS.Controls.Add(Me.Panel92)
        Me.TabPage18_DS.Controls.Add(Me.Panel87)
        Me.TabPage18_DS.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18_DS.Name = "TabPage18_DS"
        Me.TabPage18_DS.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18_DS.Size = New System.Drawing.Size(864, 414)
        Me.TabPage18_DS.TabIndex = 23
        Me.TabPage18_DS.Text = "Set1"
        Me.TabPage18_DS.UseVisualStyleBackColor = True
        '
        'Panel108
        '
        Me.Panel108.Controls.Add(Me.Label234)
        Me.Panel108.Controls.Add(Me.TrackBar35_DS)
        Me.Panel108.Location = New System.Drawing.Point(17, 345)
        Me.Panel108.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(362, 44)
        Me.Panel108.TabIndex = 1286
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(285, 8)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(22, 14)
        Me.Label234.TabIndex = 131
        Me.Label234.Text = "= 0"
        '
        'TrackBar35_DS
        '
        Me.TrackBar35_DS.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar35_DS.LargeChange = 1
        Me.TrackBar35_DS.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar35_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TrackBar35_DS.Maximum = 3
        Me.TrackBar35_DS.Name = "TrackBar35_DS"
        Me.TrackBar35_DS.Size = New System.Drawing.Size(196, 45)
        Me.TrackBar35_DS.TabIndex = 134
        Me.TrackBar35_DS.TickFrequency = 16
        '
        'Panel109
        '
        Me.Panel109.Controls.Add(Me.Label236)
        Me.Panel109.Controls.Add(Me.TrackBar36)
        Me.Panel109.Location = New System.Drawing.Point(17, 303)
        Me.Panel109.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(362, 44)
        Me.Panel109.TabIndex = 1285
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(285, 8)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(22, 14)
        Me.Label236.TabIndex = 131
        Me.Label236.Text = "= 0"
        '
        'TrackBar36
        '
        Me.TrackBar36.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar36.LargeChange = 1
        Me.TrackBar36.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar36.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TrackBar36.Maximum = 15
        Me.TrackBar36.Name = "TrackBar36"
        Me.TrackBar36.Size = New System.Drawing.Size(196, 45)
        Me.TrackBar36.TabIndex = 134
        Me.TrackBar36.TickFrequency = 16
        Me.TrackBar36.Value = 13
        '
        'Panel106
        '
        Me.Panel106.Controls.Add(Me.Label232)
        Me.Panel106.Controls.Add(Me.TrackBar34_DS)
        Me.Panel106.Location = New System.Drawing.Point(403, 126)
        Me.Panel106.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(358, 49)
        Me.Panel106.TabIndex = 1284
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(285, 7)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(22, 14)
        Me.Label232.TabIndex = 131
        Me.Label232.Text = "= 0"
        '
        'TrackBar34_DS
        '
        Me.TrackBar34_DS.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar34_DS.Location = New System.Drawing.Point(93, 2)
        Me.TrackBar34_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TrackBar34_DS.Maximum = 15
        Me.TrackBar34_DS.Name = "TrackBar34_DS"
        Me.TrackBar34_DS.Size = New System.Drawing.Size(196, 45)
        Me.TrackBar34_DS.TabIndex = 134
        Me.TrackBar34_DS.TickFrequency = 16
        Me.TrackBar34_DS.Value = 4
        '
        'Panel112
        '
        Me.Panel112.Controls.Add(Me.RadioButton195)
        Me.Panel112.Controls.Add(Me.RadioButton196)
        Me.Panel112.Location = New System.Drawing.Point(17, 122)
        Me.Panel112.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(358, 24)
        Me.Panel112.TabIndex = 1199
        '
        'RadioButton195
        '
        Me.RadioButton195.AutoSize = True
        Me.RadioButton195.Location = New System.Drawing.Point(236, 4)
        Me.RadioButton195.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton195.Name = "RadioButton195"
        Me.RadioButton195.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton195.TabIndex = 28
        Me.RadioButton195.Text = "1"
        Me.RadioButton195.UseVisualStyleBackColor = True
        '
        'RadioButton196
        '
        Me.RadioButton196.AutoSize = True
        Me.RadioButton196.Checked = True
        Me.RadioButton196.Location = New System.Drawing.Point(142, 4)
        Me.RadioButton196.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton196.Name = "RadioButton196"
        Me.RadioButton196.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton196.TabIndex = 27
        Me.RadioButton196.TabStop = True
        Me.RadioButton196.Text = "0"
        Me.RadioButton196.UseVisualStyleBackColor = True
        '
        'Panel94
        '
        Me.Panel94.Controls.Add(Me.RadioButton173)
        Me.Panel94.Controls.Add(Me.RadioButton174)
        Me.Panel94.Location = New System.Drawing.Point(403, 314)
        Me.Panel94.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(362, 24)
        Me.Panel94.TabIndex = 146
        '
        'RadioButton173
        '
        Me.RadioButton173.AutoSize = True
        Me.RadioButton173.Location = New System.Drawing.Point(266, 4)
        Me.RadioButton173.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton173.Name = "RadioButton173"
        Me.RadioButton173.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton173.TabIndex = 28
        Me.RadioButton173.Text = "1"
        Me.RadioButton173.UseVisualStyleBackColor = True
        '
        'RadioButton174
        '
        Me.RadioButton174.AutoSize = True
        Me.RadioButton174.Checked = True
        Me.RadioButton174.Location = New System.Drawing.Point(182, 4)
        Me.RadioButton174.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton174.Name = "RadioButton174"
        Me.RadioButton174.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton174.TabIndex = 27
        Me.RadioButton174.TabStop = True
        Me.RadioButton174.Text = "0"
        Me.RadioButton174.UseVisualStyleBackColor = True
        '
        'Panel123
        '
        Me.Panel123.Controls.Add(Me.RadioButton221)
        Me.Panel123.Controls.Add(Me.RadioButton222)
        Me.Panel123.Location = New System.Drawing.Point(17, 197)
        Me.Panel123.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(358, 24)
        Me.Panel123.TabIndex = 1206
        '
        'RadioButton221
        '
        Me.RadioButton221.AutoSize = True
        Me.RadioButton221.Location = New System.Drawing.Point(212, 4)
        Me.RadioButton221.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton221.Name = "RadioButton221"
        Me.RadioButton221.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton221.TabIndex = 28
        Me.RadioButton221.Text = "1"
        Me.RadioButton221.UseVisualStyleBackColor = True
        '
        'RadioButton222
        '
        Me.RadioButton222.AutoSize = True
        Me.RadioButton222.Checked = True
        Me.RadioButton222.Location = New System.Drawing.Point(118, 4)
        Me.RadioButton222.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton222.Name = "RadioButton222"
        Me.RadioButton222.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton222.TabIndex = 27
        Me.RadioButton222.TabStop = True
        Me.RadioButton222.Text = "0"
        Me.RadioButton222.UseVisualStyleBackColor = True
        '
        'Panel118
        '
        Me.Panel118.Controls.Add(Me.RadioButton213)
        Me.Panel118.Controls.Add(Me.RadioButton214)
        Me.Panel118.Location = New System.Drawing.Point(17, 44)
        Me.Panel118.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(358, 24)
        Me.Panel118.TabIndex = 1200
        '
        'RadioButton213
        '
        Me.RadioButton213.AutoSize = True
        Me.RadioButton213.Location = New System.Drawing.Point(212, 3)
        Me.RadioButton213.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton213.Name = "RadioButton213"
        Me.RadioButton213.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton213.TabIndex = 28
        Me.RadioButton213.Text = "1"
        Me.RadioButton213.UseVisualStyleBackColor = True
        '
        'RadioButton214
        '
        Me.RadioButton214.AutoSize = True
        Me.RadioButton214.Checked = True
        Me.RadioButton214.Location = New System.Drawing.Point(118, 3)
        Me.RadioButton214.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton214.Name = "RadioButton214"
        Me.RadioButton214.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton214.TabIndex = 27
        Me.RadioButton214.TabStop = True
        Me.RadioButton214.Text = "0"
        Me.RadioButton214.UseVisualStyleBackColor = True
        '
        'Panel120
        '
        Me.Panel120.Controls.Add(Me.RadioButton217)
        Me.Panel120.Controls.Add(Me.RadioButton218)
        Me.Panel120.Location = New System.Drawing.Point(17, 227)
        Me.Panel120.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(358, 24)
        Me.Panel120.TabIndex = 1201
        '
        'RadioButton217
        '
        Me.RadioButton217.AutoSize = True
        Me.RadioButton217.Location = New System.Drawing.Point(212, 4)
        Me.RadioButton217.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton217.Name = "RadioButton217"
        Me.RadioButton217.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton217.TabIndex = 28
        Me.RadioButton217.Text = "1"
        Me.RadioButton217.UseVisualStyleBackColor = True
        '
        'RadioButton218
        '
        Me.RadioButton218.AutoSize = True
        Me.RadioButton218.Checked = True
        Me.RadioButton218.Location = New System.Drawing.Point(118, 4)
        Me.RadioButton218.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton218.Name = "RadioButton218"
        Me.RadioButton218.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton218.TabIndex = 27
        Me.RadioButton218.TabStop = True
        Me.RadioButton218.Text = "0"
        Me.RadioButton218.UseVisualStyleBackColor = True
        '
        'Panel124
        '
        Me.Panel124.Controls.Add(Me.RadioButton223)
        Me.Panel124.Controls.Add(Me.RadioButton224)
        Me.Panel124.Location = New System.Drawing.Point(17, 174)
        Me.Panel124.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(358, 24)
        Me.Panel124.TabIndex = 1205
        '
        'RadioButton223
        '
        Me.RadioButton223.AutoSize = True
        Me.RadioButton223.Location = New System.Drawing.Point(212, 4)
        Me.RadioButton223.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton223.Name = "RadioButton223"
        Me.RadioButton223.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton223.TabIndex = 28
        Me.RadioButton223.Text = "1"
        Me.RadioButton223.UseVisualStyleBackColor = True
        '
        'RadioButton224
        '
        Me.RadioButton224.AutoSize = True
        Me.RadioButton224.Checked = True
        Me.RadioButton224.Location = New System.Drawing.Point(118, 4)
        Me.RadioButton224.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton224.Name = "RadioButton224"
        Me.RadioButton224.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton224.TabIndex = 27
        Me.RadioButton224.TabStop = True
        Me.RadioButton224.Text = "0"
        Me.RadioButton224.UseVisualStyleBackColor = True
        '
        'Panel96
        '
        Me.Panel96.Controls.Add(Me.RadioButton177)
        Me.Panel96.Controls.Add(Me.RadioButton178)
        Me.Panel96.Location = New System.Drawing.Point(403, 341)
        Me.Panel96.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(362, 24)
        Me.Panel96.TabIndex = 147
        '
        'RadioButton177
        '
        Me.RadioButton177.AutoSize = True
        Me.RadioButton177.Checked = True
        Me.RadioButton177.Location = New System.Drawing.Point(266, 4)
        Me.RadioButton177.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton177.Name = "RadioButton177"
        Me.RadioButton177.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton177.TabIndex = 28
        Me.RadioButton177.TabStop = True
        Me.RadioButton177.Text = "1"
        Me.RadioButton177.UseVisualStyleBackColor = True
        '
        'RadioButton178
        '
        Me.RadioButton178.AutoSize = True
        Me.RadioButton178.Location = New System.Drawing.Point(182, 4)
        Me.RadioButton178.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton178.Name = "RadioButton178"
        Me.RadioButton178.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton178.TabIndex = 27
        Me.RadioButton178.Text = "0"
        Me.RadioButton178.UseVisualStyleBackColor = True
        '
        'Panel126
        '
        Me.Panel126.Controls.Add(Me.RadioButton227)
        Me.Panel126.Controls.Add(Me.RadioButton228)
        Me.Panel126.Location = New System.Drawing.Point(17, 152)
        Me.Panel126.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(358, 24)
        Me.Panel126.TabIndex = 1204
        '
        'RadioButton227
        '
        Me.RadioButton227.AutoSize = True
        Me.RadioButton227.Location = New System.Drawing.Point(212, 4)
        Me.RadioButton227.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton227.Name = "RadioButton227"
        Me.RadioButton227.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton227.TabIndex = 28
        Me.RadioButton227.Text = "1"
        Me.RadioButton227.UseVisualStyleBackColor = True
        '
        'RadioButton228
        '
        Me.RadioButton228.AutoSize = True
        Me.RadioButton228.Checked = True
        Me.RadioButton228.Location = New System.Drawing.Point(118, 4)
        Me.RadioButton228.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton228.Name = "RadioButton228"
        Me.RadioButton228.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton228.TabIndex = 27
        Me.RadioButton228.TabStop = True
        Me.RadioButton228.Text = "0"
        Me.RadioButton228.UseVisualStyleBackColor = True
        '
        'Panel93
        '
        Me.Panel93.Controls.Add(Me.RadioButton171)
        Me.Panel93.Controls.Add(Me.RadioButton172)
        Me.Panel93.Location = New System.Drawing.Point(403, 287)
        Me.Panel93.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(362, 24)
        Me.Panel93.TabIndex = 145
        '
        'RadioButton171
        '
        Me.RadioButton171.AutoSize = True
        Me.RadioButton171.Location = New System.Drawing.Point(266, 4)
        Me.RadioButton171.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton171.Name = "RadioButton171"
        Me.RadioButton171.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton171.TabIndex = 28
        Me.RadioButton171.Text = "1"
        Me.RadioButton171.UseVisualStyleBackColor = True
        '
        'RadioButton172
        '
        Me.RadioButton172.AutoSize = True
        Me.RadioButton172.Checked = True
        Me.RadioButton172.Location = New System.Drawing.Point(182, 4)
        Me.RadioButton172.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton172.Name = "RadioButton172"
        Me.RadioButton172.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton172.TabIndex = 27
        Me.RadioButton172.TabStop = True
        Me.RadioButton172.Text = "0"
        Me.RadioButton172.UseVisualStyleBackColor = True
        '
        'Panel86
        '
        Me.Panel86.Controls.Add(Me.RadioButton141)
        Me.Panel86.Controls.Add(Me.RadioButton142)
        Me.Panel86.Controls.Add(Me.RadioButton143)
        Me.Panel86.Controls.Add(Me.RadioButton144)
        Me.Panel86.Location = New System.Drawing.Point(403, 28)
        Me.Panel86.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(362, 46)
        Me.Panel86.TabIndex = 142
        '
        'RadioButton141
        '
        Me.RadioButton141.AutoSize = True
        Me.RadioButton141.Location = New System.Drawing.Point(253, 24)
        Me.RadioButton141.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton141.Name = "RadioButton141"
        Me.RadioButton141.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton141.TabIndex = 34
        Me.RadioButton141.Text = "3"
        Me.RadioButton141.UseVisualStyleBackColor = True
        '
        'RadioButton142
        '
        Me.RadioButton142.AutoSize = True
        Me.RadioButton142.Location = New System.Drawing.Point(126, 24)
        Me.RadioButton142.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton142.Name = "RadioButton142"
        Me.RadioButton142.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton142.TabIndex = 33
        Me.RadioButton142.Text = "2"
        Me.RadioButton142.UseVisualStyleBackColor = True
        '
        'RadioButton143
        '
        Me.RadioButton143.AutoSize = True
        Me.RadioButton143.Location = New System.Drawing.Point(253, 4)
        Me.RadioButton143.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton143.Name = "RadioButton143"
        Me.RadioButton143.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton143.TabIndex = 28
        Me.RadioButton143.Text = "1"
        Me.RadioButton143.UseVisualStyleBackColor = True
        '
        'RadioButton144
        '
        Me.RadioButton144.AutoSize = True
        Me.RadioButton144.Checked = True
        Me.RadioButton144.Location = New System.Drawing.Point(126, 4)
        Me.RadioButton144.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton144.Name = "RadioButton144"
        Me.RadioButton144.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton144.TabIndex = 27
        Me.RadioButton144.TabStop = True
        Me.RadioButton144.Text = "0"
        Me.RadioButton144.UseVisualStyleBackColor = True
        '
        'Panel92
        '
        Me.Panel92.Controls.Add(Me.RadioButton167)
        Me.Panel92.Controls.Add(Me.RadioButton168)
        Me.Panel92.Controls.Add(Me.RadioButton169)
        Me.Panel92.Controls.Add(Me.RadioButton170)
        Me.Panel92.Location = New System.Drawing.Point(403, 238)
        Me.Panel92.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(362, 46)
        Me.Panel92.TabIndex = 144
        '
        'RadioButton167
        '
        Me.RadioButton167.AutoSize = True
        Me.RadioButton167.Location = New System.Drawing.Point(253, 24)
        Me.RadioButton167.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton167.Name = "RadioButton167"
        Me.RadioButton167.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton167.TabIndex = 34
        Me.RadioButton167.Text = "3"
        Me.RadioButton167.UseVisualStyleBackColor = True
        '
        'RadioButton168
        '
        Me.RadioButton168.AutoSize = True
        Me.RadioButton168.Location = New System.Drawing.Point(126, 24)
        Me.RadioButton168.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton168.Name = "RadioButton168"
        Me.RadioButton168.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton168.TabIndex = 33
        Me.RadioButton168.Text = "2"
        Me.RadioButton168.UseVisualStyleBackColor = True
        '
        'RadioButton169
        '
        Me.RadioButton169.AutoSize = True
        Me.RadioButton169.Location = New System.Drawing.Point(253, 4)
        Me.RadioButton169.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton169.Name = "RadioButton169"
        Me.RadioButton169.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton169.TabIndex = 28
        Me.RadioButton169.Text = "1"
        Me.RadioButton169.UseVisualStyleBackColor = True
        '
        'RadioButton170
        '
        Me.RadioButton170.AutoSize = True
        Me.RadioButton170.Checked = True
        Me.RadioButton170.Location = New System.Drawing.Point(126, 4)
        Me.RadioButton170.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton170.Name = "RadioButton170"
        Me.RadioButton170.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton170.TabIndex = 27
        Me.RadioButton170.TabStop = True
        Me.RadioButton170.Text = "0"
        Me.RadioButton170.UseVisualStyleBackColor = True
        '
        'Panel87
        '
        Me.Panel87.Controls.Add(Me.RadioButton145)
        Me.Panel87.Controls.Add(Me.RadioButton146)
        Me.Panel87.Controls.Add(Me.RadioButton147)
        Me.Panel87.Controls.Add(Me.RadioButton148)
        Me.Panel87.Location = New System.Drawing.Point(403, 76)
        Me.Panel87.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(362, 46)
        Me.Panel87.TabIndex = 143
        '
        'RadioButton145
        '
        Me.RadioButton145.AutoSize = True
        Me.RadioButton145.Location = New System.Drawing.Point(253, 24)
        Me.RadioButton145.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton145.Name = "RadioButton145"
        Me.RadioButton145.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton145.TabIndex = 34
        Me.RadioButton145.Text = "3"
        Me.RadioButton145.UseVisualStyleBackColor = True
        '
        'RadioButton146
        '
        Me.RadioButton146.AutoSize = True
        Me.RadioButton146.Location = New System.Drawing.Point(126, 24)
        Me.RadioButton146.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton146.Name = "RadioButton146"
        Me.RadioButton146.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton146.TabIndex = 33
        Me.RadioButton146.Text = "2"
        Me.RadioButton146.UseVisualStyleBackColor = True
        '
        'RadioButton147
        '
        Me.RadioButton147.AutoSize = True
        Me.RadioButton147.Location = New System.Drawing.Point(253, 4)
        Me.RadioButton147.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton147.Name = "RadioButton147"
        Me.RadioButton147.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton147.TabIndex = 28
        Me.RadioButton147.Text = "1"
        Me.RadioButton147.UseVisualStyleBackColor = True
        '
        'RadioButton148
        '
        Me.RadioButton148.AutoSize = True
        Me.RadioButton148.Checked = True
        Me.RadioButton148.Location = New System.Drawing.Point(126, 4)
        Me.RadioButton148.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton148.Name = "RadioButton148"
        Me.RadioButton148.Size = New System.Drawing.Size(31, 18)
        Me.RadioButton148.TabIndex = 27
        Me.RadioButton148.TabStop = True
        Me.RadioButton148.Text = "0"
        Me.RadioButton148.UseVisualStyleBackColor = True
        '
        'SpeedStatus2
        '
        Me.SpeedStatus2.AutoSize = True
        Me.SpeedStatus2.Location = New System.Drawing.Point(763, 42)
        Me.SpeedStatus2.Name = "SpeedStatus2"
        Me.SpeedStatus2.Size = New System.Drawing.Size(47, 14)
        Me.SpeedStatus2.TabIndex = 1179
        Me.SpeedStatus2.Text = "Speed ="
        '
        'readDataOne
        '
        Me.readDataOne.Location = New System.Drawing.Point(576, 24)
        Me.readDataOne.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.readDataOne.Name = "readDataOne"
        Me.readDataOne.Size = New System.Drawing.Size(66, 26)
        Me.readDataOne.TabIndex = 1180
        Me.readDataOne.Text = "Read"
        Me.readDataOne.UseVisualStyleBackColor = True
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.Red
        Me.Label244.Location = New System.Drawing.Point(654, 4)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(353, 15)
        Me.Label244.TabIndex = 1184
        Me.Label244.Text = "Eval mode does not write to demo board - restart app to clear"
        Me.Label244.Visible = False
        '
        'ReadDataContinuous
        '
        Me.ReadDataContinuous.Appearance = System.Windows.Forms.Appearance.Button
        Me.ReadDataContinuous.Location = New System.Drawing.Point(646, 24)
        Me.ReadDataContinuous.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ReadDataContinuous.Name = "ReadDataContinuous"
        Me.ReadDataContinuous.Size = New System.Drawing.Size(103, 26)
        Me.ReadDataContinuous.TabIndex = 1186
        Me.ReadDataContinuous.Text = "Continuous read"
        Me.ReadDataContinuous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadDataContinuous.UseVisualStyleBackColor = True
        '
        'ContinuousDataRead
        '
        Me.ContinuousDataRead.Interval = 60
        '
        'Timer4
        '
        Me.Timer4.Interval = 200
        '
        'CurrentStatus
        '
        Me.CurrentStatus.AutoSize = True
        Me.CurrentStatus.Location = New System.Drawing.Point(763, 57)
        Me.CurrentStatus.Name = "CurrentStatus"
        Me.CurrentStatus.Size = New System.Drawing.Size(52, 14)
        Me.CurrentStatus.TabIndex = 1188
        Me.CurrentStatus.Text = "Current ="
        '
        'SetDemandViaI2C
        '
        Me.SetDemandViaI2C.AutoSize = True
        Me.SetDemandViaI2C.Location = New System.Drawing.Point(397, 23)
        Me.SetDemandViaI2C.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SetDemandViaI2C.Name = "SetDemandViaI2C"
        Me.SetDemandViaI2C.Size = New System.Drawing.Size(151, 18)
        Me.SetDemandViaI2C.TabIndex = 1195
        Me.SetDemandViaI2C.Text = "Set speed demand via I2C"
        Me.SetDemandViaI2C.UseVisualStyleBackColor = True
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(8, 4)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(90, 13)
        Me.Label182.TabIndex = 32
        Me.Label182.Text = "Current limit boost"
        '
        'RadioButton139
        '
        Me.RadioButton139.AutoSize = True
        Me.RadioButton139.Location = New System.Drawing.Point(266, 4)
        Me.RadioButton139.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton139.Name = "RadioButton139"
        Me.RadioButton139.Size = New System.Drawing.Size(64, 17)
        Me.RadioButton139.TabIndex = 28
        Me.RadioButton139.Text = "Enabled"
        Me.RadioButton139.UseVisualStyleBackColor = True
        '
        'RadioButton140
        '
        Me.RadioButton140.AutoSize = True
        Me.RadioButton140.Checked = True
        Me.RadioButton140.Location = New System.Drawing.Point(182, 4)
        Me.RadioButton140.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton140.Name = "RadioButton140"
        Me.RadioButton140.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton140.TabIndex = 27
        Me.RadioButton140.TabStop = True
        Me.RadioButton140.Text = "Disabled"
        Me.RadioButton140.UseVisualStyleBackColor = True
        '
        'RadioButton197
        '
        Me.RadioButton197.AutoSize = True
        Me.RadioButton197.Location = New System.Drawing.Point(253, 24)
        Me.RadioButton197.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton197.Name = "RadioButton197"
        Me.RadioButton197.Size = New System.Drawing.Size(72, 17)
        Me.RadioButton197.TabIndex = 34
        Me.RadioButton197.Text = "Align && go"
        Me.RadioButton197.UseVisualStyleBackColor = True
        '
        'RadioButton198
        '
        Me.RadioButton198.AutoSize = True
        Me.RadioButton198.Location = New System.Drawing.Point(126, 24)
        Me.RadioButton198.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton198.Name = "RadioButton198"
        Me.RadioButton198.Size = New System.Drawing.Size(80, 17)
        Me.RadioButton198.TabIndex = 33
        Me.RadioButton198.Text = "Slight move"
        Me.RadioButton198.UseVisualStyleBackColor = True
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(8, 4)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(70, 13)
        Me.Label241.TabIndex = 32
        Me.Label241.Text = "Startup mode"
        '
        'RadioButton199
        '
        Me.RadioButton199.AutoSize = True
        Me.RadioButton199.Location = New System.Drawing.Point(253, 4)
        Me.RadioButton199.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton199.Name = "RadioButton199"
        Me.RadioButton199.Size = New System.Drawing.Size(80, 17)
        Me.RadioButton199.TabIndex = 28
        Me.RadioButton199.Text = "2 pulse IPD"
        Me.RadioButton199.UseVisualStyleBackColor = True
        '
        'RadioButton200
        '
        Me.RadioButton200.AutoSize = True
        Me.RadioButton200.Checked = True
        Me.RadioButton200.Location = New System.Drawing.Point(126, 4)
        Me.RadioButton200.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton200.Name = "RadioButton200"
        Me.RadioButton200.Size = New System.Drawing.Size(80, 17)
        Me.RadioButton200.TabIndex = 27
        Me.RadioButton200.TabStop = True
        Me.RadioButton200.Text = "6 pulse IPD"
        Me.RadioButton200.UseVisualStyleBackColor = True
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.ForeColor = System.Drawing.Color.Blue
        Me.Label158.Location = New System.Drawing.Point(651, 57)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(24, 14)
        Me.Label158.TabIndex = 1284
        Me.Label158.Text = "Plot"
        '
        'RefreshPlot
        '
        Me.RefreshPlot.Interval = 15
        '
        'Timer5
        '
        Me.Timer5.Interval = 5
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(1170, 34)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(78, 18)
        Me.CheckBox69.TabIndex = 1287
        Me.CheckBox69.Text = "slower I2C"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(375, 36)
        Me.Label302.Name = "Label302"
        Me.Label302.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label302.Size = New System.Drawing.Size(44, 13)
        Me.Label302.TabIndex = 1301
        Me.Label302.Text = "Count 1"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(422, 33)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(118, 20)
        Me.TextBox32.TabIndex = 1300
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(422, 56)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(118, 20)
        Me.TextBox33.TabIndex = 1302
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(650, 144)
        Me.Label303.Name = "Label303"
        Me.Label303.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label303.Size = New System.Drawing.Size(25, 13)
        Me.Label303.TabIndex = 1317
        Me.Label303.Text = "270"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(652, 22)
        Me.Label304.Name = "Label304"
        Me.Label304.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label304.Size = New System.Drawing.Size(19, 13)
        Me.Label304.TabIndex = 1316
        Me.Label304.Text = "90"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(3, 186)
        Me.Label305.Name = "Label305"
        Me.Label305.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label305.Size = New System.Drawing.Size(25, 13)
        Me.Label305.TabIndex = 1312
        Me.Label305.Text = "359"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(582, 83)
        Me.Label306.Name = "Label306"
        Me.Label306.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label306.Size = New System.Drawing.Size(25, 13)
        Me.Label306.TabIndex = 1315
        Me.Label306.Text = "180"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(10, 393)
        Me.Label307.Name = "Label307"
        Me.Label307.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label307.Size = New System.Drawing.Size(13, 13)
        Me.Label307.TabIndex = 1311
        Me.Label307.Text = "0"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Arial", 22.0!)
        Me.Label308.Location = New System.Drawing.Point(466, 84)
        Me.Label308.Name = "Label308"
        Me.Label308.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label308.Size = New System.Drawing.Size(32, 35)
        Me.Label308.TabIndex = 1309
        Me.Label308.Text = "0"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(715, 84)
        Me.Label309.Name = "Label309"
        Me.Label309.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label309.Size = New System.Drawing.Size(13, 13)
        Me.Label309.TabIndex = 1314
        Me.Label309.Text = "0"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(362, 86)
        Me.Label310.Name = "Label310"
        Me.Label310.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label310.Size = New System.Drawing.Size(55, 26)
        Me.Label310.TabIndex = 1308
        Me.Label310.Text = "Count 1/2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "difference"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(340, 130)
        Me.Label311.Name = "Label311"
        Me.Label311.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label311.Size = New System.Drawing.Size(77, 26)
        Me.Label311.TabIndex = 1299
        Me.Label311.Text = "Estimated rotor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "position (deg)"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox70
        '
        Me.CheckBox70.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox70.Location = New System.Drawing.Point(155, 96)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(145, 28)
        Me.CheckBox70.TabIndex = 1307
        Me.CheckBox70.Text = "Continuously read angle"
        Me.CheckBox70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(375, 59)
        Me.Label312.Name = "Label312"
        Me.Label312.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label312.Size = New System.Drawing.Size(44, 13)
        Me.Label312.TabIndex = 1303
        Me.Label312.Text = "Count 2"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(155, 48)
        Me.Button117.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(145, 28)
        Me.Button117.TabIndex = 1297
        Me.Button117.Text = "Read 2 pusle counts"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(422, 133)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(118, 20)
        Me.TextBox34.TabIndex = 1298
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel80
        '
        Me.Panel80.Controls.Add(Me.Label313)
        Me.Panel80.Controls.Add(Me.RadioButton231)
        Me.Panel80.Controls.Add(Me.RadioButton232)
        Me.Panel80.Controls.Add(Me.RadioButton233)
        Me.Panel80.Location = New System.Drawing.Point(23, 31)
        Me.Panel80.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(102, 117)
        Me.Panel80.TabIndex = 69
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(8, 5)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(45, 13)
        Me.Label313.TabIndex = 32
        Me.Label313.Text = "IPD test"
        '
        'RadioButton231
        '
        Me.RadioButton231.AutoSize = True
        Me.RadioButton231.Location = New System.Drawing.Point(9, 79)
    End Sub

End Class
