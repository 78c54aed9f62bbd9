Partial Public Class MainForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Button43
        '
        Me.Button43.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(40, 24)
        Me.Button43.TabIndex = 1080
        Me.Button43.Text = "Reg"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(54, -56)
        Me.Button44.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(40, 24)
        Me.Button44.TabIndex = 1099
        Me.Button44.Text = "EE"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'readDataEE
        '
        Me.readDataEE.Location = New System.Drawing.Point(173, 70)
        Me.readDataEE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.readDataEE.Name = "readDataEE"
        Me.readDataEE.Size = New System.Drawing.Size(67, 20)
        Me.readDataEE.TabIndex = 1
        Me.readDataEE.Text = "0"
        Me.readDataEE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DecOutEE
        '
        Me.DecOutEE.AutoSize = True
        Me.DecOutEE.Checked = True
        Me.DecOutEE.Location = New System.Drawing.Point(100, 71)
        Me.DecOutEE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DecOutEE.Name = "DecOutEE"
        Me.DecOutEE.Size = New System.Drawing.Size(62, 18)
        Me.DecOutEE.TabIndex = 3
        Me.DecOutEE.TabStop = True
        Me.DecOutEE.Text = "Decimal"
        Me.DecOutEE.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.Location = New System.Drawing.Point(10, -32)
        Me.Button45.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(40, 24)
        Me.Button45.TabIndex = 1090
        Me.Button45.Text = "Reg"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'HexOutEE
        '
        Me.HexOutEE.AutoSize = True
        Me.HexOutEE.Location = New System.Drawing.Point(50, 70)
        Me.HexOutEE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.HexOutEE.Name = "HexOutEE"
        Me.HexOutEE.Size = New System.Drawing.Size(44, 18)
        Me.HexOutEE.TabIndex = 2
        Me.HexOutEE.Text = "Hex"
        Me.HexOutEE.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(54, -82)
        Me.Button46.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(40, 24)
        Me.Button46.TabIndex = 1098
        Me.Button46.Text = "EE"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(10, -56)
        Me.Button47.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(40, 24)
        Me.Button47.TabIndex = 1086
        Me.Button47.Text = "Reg"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.Location = New System.Drawing.Point(10, -108)
        Me.Button48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(40, 24)
        Me.Button48.TabIndex = 1082
        Me.Button48.Text = "Reg"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.Location = New System.Drawing.Point(54, -180)
        Me.Button49.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(40, 24)
        Me.Button49.TabIndex = 1094
        Me.Button49.Text = "EE"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.Location = New System.Drawing.Point(54, -108)
        Me.Button50.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(40, 24)
        Me.Button50.TabIndex = 1097
        Me.Button50.Text = "EE"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.Location = New System.Drawing.Point(54, -156)
        Me.Button51.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(40, 24)
        Me.Button51.TabIndex = 1095
        Me.Button51.Text = "EE"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.Location = New System.Drawing.Point(10, -82)
        Me.Button52.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(40, 24)
        Me.Button52.TabIndex = 1084
        Me.Button52.Text = "Reg"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.Location = New System.Drawing.Point(54, -132)
        Me.Button53.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(40, 24)
        Me.Button53.TabIndex = 1096
        Me.Button53.Text = "EE"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'TabPage3_DS
        '
        Me.TabPage3_DS.Controls.Add(Me.Label279)
        Me.TabPage3_DS.Controls.Add(Me.Label295)
        Me.TabPage3_DS.Controls.Add(Me.Label296)
        Me.TabPage3_DS.Controls.Add(Me.Label297)
        Me.TabPage3_DS.Controls.Add(Me.Label186)
        Me.TabPage3_DS.Controls.Add(Me.Button23)
        Me.TabPage3_DS.Controls.Add(Me.manualData23)
        Me.TabPage3_DS.Controls.Add(Me.manualData22)
        Me.TabPage3_DS.Controls.Add(Me.manualData21)
        Me.TabPage3_DS.Controls.Add(Me.manualData20)
        Me.TabPage3_DS.Controls.Add(Me.manualData19)
        Me.TabPage3_DS.Controls.Add(Me.manualData18)
        Me.TabPage3_DS.Controls.Add(Me.manualData17)
        Me.TabPage3_DS.Controls.Add(Me.manualData16)
        Me.TabPage3_DS.Controls.Add(Me.manualData15)
        Me.TabPage3_DS.Controls.Add(Me.manualData14)
        Me.TabPage3_DS.Controls.Add(Me.manualData13)
        Me.TabPage3_DS.Controls.Add(Me.manualData12)
        Me.TabPage3_DS.Controls.Add(Me.manualData11)
        Me.TabPage3_DS.Controls.Add(Me.manualData10)
        Me.TabPage3_DS.Controls.Add(Me.manualData09)
        Me.TabPage3_DS.Controls.Add(Me.manualData08)
        Me.TabPage3_DS.Controls.Add(Me.manualData07)
        Me.TabPage3_DS.Controls.Add(Me.manualData06)
        Me.TabPage3_DS.Controls.Add(Me.manualData05)
        Me.TabPage3_DS.Controls.Add(Me.manualData04)
        Me.TabPage3_DS.Controls.Add(Me.manualData03)
        Me.TabPage3_DS.Controls.Add(Me.manualData02)
        Me.TabPage3_DS.Controls.Add(Me.manualData01)
        Me.TabPage3_DS.Controls.Add(Me.manualData00)
        Me.TabPage3_DS.Controls.Add(Me.Button24)
        Me.TabPage3_DS.Controls.Add(Me.Button25)
        Me.TabPage3_DS.Controls.Add(Me.Button26)
        Me.TabPage3_DS.Controls.Add(Me.Button28)
        Me.TabPage3_DS.Controls.Add(Me.Button31)
        Me.TabPage3_DS.Controls.Add(Me.Button32)
        Me.TabPage3_DS.Controls.Add(Me.Button33)
        Me.TabPage3_DS.Controls.Add(Me.Button4)
        Me.TabPage3_DS.Controls.Add(Me.Button5)
        Me.TabPage3_DS.Controls.Add(Me.Button1)
        Me.TabPage3_DS.Controls.Add(Me.Label75)
        Me.TabPage3_DS.Controls.Add(Me.Label35)
        Me.TabPage3_DS.Controls.Add(Me.Label21)
        Me.TabPage3_DS.Controls.Add(Me.Label19)
        Me.TabPage3_DS.Controls.Add(Me.xferEEtoShadow)
        Me.TabPage3_DS.Controls.Add(Me.btnWriteShadowAll)
        Me.TabPage3_DS.Controls.Add(Me.btnWriteEEAll)
        Me.TabPage3_DS.Controls.Add(Me.Label20)
        Me.TabPage3_DS.Controls.Add(Me.Label17)
        Me.TabPage3_DS.Controls.Add(Me.btnReadShadowAll)
        Me.TabPage3_DS.Controls.Add(Me.Label16)
        Me.TabPage3_DS.Controls.Add(Me.Label15)
        Me.TabPage3_DS.Controls.Add(Me.btnReadEEAll)
        Me.TabPage3_DS.Controls.Add(Me.Button69)
        Me.TabPage3_DS.Controls.Add(Me.Button70)
        Me.TabPage3_DS.Controls.Add(Me.Button71)
        Me.TabPage3_DS.Controls.Add(Me.Button72)
        Me.TabPage3_DS.Controls.Add(Me.Button73)
        Me.TabPage3_DS.Controls.Add(Me.Button74)
        Me.TabPage3_DS.Controls.Add(Me.Button75)
        Me.TabPage3_DS.Controls.Add(Me.Button76)
        Me.TabPage3_DS.Controls.Add(Me.Button77)
        Me.TabPage3_DS.Controls.Add(Me.Button78)
        Me.TabPage3_DS.Controls.Add(Me.Button79)
        Me.TabPage3_DS.Controls.Add(Me.Button80)
        Me.TabPage3_DS.Controls.Add(Me.Button81)
        Me.TabPage3_DS.Controls.Add(Me.Button82)
        Me.TabPage3_DS.Controls.Add(Me.Button83)
        Me.TabPage3_DS.Controls.Add(Me.Button84)
        Me.TabPage3_DS.Controls.Add(Me.Button85)
        Me.TabPage3_DS.Controls.Add(Me.Button86)
        Me.TabPage3_DS.Controls.Add(Me.Button87)
        Me.TabPage3_DS.Controls.Add(Me.Button88)
        Me.TabPage3_DS.Controls.Add(Me.Button65)
        Me.TabPage3_DS.Controls.Add(Me.Button66)
        Me.TabPage3_DS.Controls.Add(Me.Button67)
        Me.TabPage3_DS.Controls.Add(Me.Button68)
        Me.TabPage3_DS.Controls.Add(Me.Button57)
        Me.TabPage3_DS.Controls.Add(Me.Button58)
        Me.TabPage3_DS.Controls.Add(Me.Button59)
        Me.TabPage3_DS.Controls.Add(Me.Button60)
        Me.TabPage3_DS.Controls.Add(Me.Button61)
        Me.TabPage3_DS.Controls.Add(Me.Button62)
        Me.TabPage3_DS.Controls.Add(Me.Button63)
        Me.TabPage3_DS.Controls.Add(Me.Button64)
        Me.TabPage3_DS.Controls.Add(Me.Button55)
        Me.TabPage3_DS.Controls.Add(Me.Button56)
        Me.TabPage3_DS.Controls.Add(Me.Button42)
        Me.TabPage3_DS.Controls.Add(Me.Button54)
        Me.TabPage3_DS.Controls.Add(Me.Button37)
        Me.TabPage3_DS.Controls.Add(Me.Button38)
        Me.TabPage3_DS.Controls.Add(Me.Button36)
        Me.TabPage3_DS.Controls.Add(Me.Button35)
        Me.TabPage3_DS.Controls.Add(Me.Label8)
        Me.TabPage3_DS.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3_DS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage3_DS.Name = "TabPage3_DS"
        Me.TabPage3_DS.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage3_DS.Size = New System.Drawing.Size(864, 414)
        Me.TabPage3_DS.TabIndex = 2
        Me.TabPage3_DS.Text = "R/W EEPROM"
        Me.TabPage3_DS.UseVisualStyleBackColor = True
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(502, 112)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(18, 14)
        Me.Label279.TabIndex = 1315
        Me.Label279.Text = "◄"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(698, 184)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(18, 14)
        Me.Label295.TabIndex = 1314
        Me.Label295.Text = "►"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(698, 152)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(18, 14)
        Me.Label296.TabIndex = 1313
        Me.Label296.Text = "►"
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(502, 80)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(18, 14)
        Me.Label297.TabIndex = 1312
        Me.Label297.Text = "◄"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(215, 395)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(284, 14)
        Me.Label186.TabIndex = 1180
        Me.Label186.Text = "* app will unlock trim, write EEPROM data, and re-lock trim"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(430, 363)
        Me.Button23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(51, 24)
        Me.Button23.TabIndex = 1177
        Me.Button23.Text = "87"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'manualData23
        '
        Me.manualData23.Location = New System.Drawing.Point(270, 363)
        Me.manualData23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData23.Name = "manualData23"
        Me.manualData23.Size = New System.Drawing.Size(100, 20)
        Me.manualData23.TabIndex = 1176
        Me.manualData23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData22
        '
        Me.manualData22.Location = New System.Drawing.Point(270, 337)
        Me.manualData22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData22.Name = "manualData22"
        Me.manualData22.Size = New System.Drawing.Size(100, 20)
        Me.manualData22.TabIndex = 1173
        Me.manualData22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData21
        '
        Me.manualData21.Location = New System.Drawing.Point(270, 311)
        Me.manualData21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData21.Name = "manualData21"
        Me.manualData21.Size = New System.Drawing.Size(100, 20)
        Me.manualData21.TabIndex = 1170
        Me.manualData21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData20
        '
        Me.manualData20.Location = New System.Drawing.Point(270, 281)
        Me.manualData20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData20.Name = "manualData20"
        Me.manualData20.Size = New System.Drawing.Size(100, 20)
        Me.manualData20.TabIndex = 1167
        Me.manualData20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData19
        '
        Me.manualData19.Location = New System.Drawing.Point(270, 251)
        Me.manualData19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData19.Name = "manualData19"
        Me.manualData19.Size = New System.Drawing.Size(100, 20)
        Me.manualData19.TabIndex = 1143
        Me.manualData19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData18
        '
        Me.manualData18.Location = New System.Drawing.Point(270, 225)
        Me.manualData18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData18.Name = "manualData18"
        Me.manualData18.Size = New System.Drawing.Size(100, 20)
        Me.manualData18.TabIndex = 1140
        Me.manualData18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData17
        '
        Me.manualData17.Location = New System.Drawing.Point(270, 199)
        Me.manualData17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData17.Name = "manualData17"
        Me.manualData17.Size = New System.Drawing.Size(100, 20)
        Me.manualData17.TabIndex = 1137
        Me.manualData17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData16
        '
        Me.manualData16.Location = New System.Drawing.Point(270, 169)
        Me.manualData16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData16.Name = "manualData16"
        Me.manualData16.Size = New System.Drawing.Size(100, 20)
        Me.manualData16.TabIndex = 1134
        Me.manualData16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData15
        '
        Me.manualData15.Location = New System.Drawing.Point(270, 139)
        Me.manualData15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData15.Name = "manualData15"
        Me.manualData15.Size = New System.Drawing.Size(100, 20)
        Me.manualData15.TabIndex = 1131
        Me.manualData15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData14
        '
        Me.manualData14.Location = New System.Drawing.Point(270, 113)
        Me.manualData14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData14.Name = "manualData14"
        Me.manualData14.Size = New System.Drawing.Size(100, 20)
        Me.manualData14.TabIndex = 1128
        Me.manualData14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData13
        '
        Me.manualData13.Location = New System.Drawing.Point(270, 87)
        Me.manualData13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData13.Name = "manualData13"
        Me.manualData13.Size = New System.Drawing.Size(100, 20)
        Me.manualData13.TabIndex = 1125
        Me.manualData13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData12
        '
        Me.manualData12.Location = New System.Drawing.Point(270, 58)
        Me.manualData12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData12.Name = "manualData12"
        Me.manualData12.Size = New System.Drawing.Size(100, 20)
        Me.manualData12.TabIndex = 1122
        Me.manualData12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData11
        '
        Me.manualData11.Location = New System.Drawing.Point(16, 363)
        Me.manualData11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData11.Name = "manualData11"
        Me.manualData11.Size = New System.Drawing.Size(100, 20)
        Me.manualData11.TabIndex = 1119
        Me.manualData11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData10
        '
        Me.manualData10.Location = New System.Drawing.Point(16, 337)
        Me.manualData10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData10.Name = "manualData10"
        Me.manualData10.Size = New System.Drawing.Size(100, 20)
        Me.manualData10.TabIndex = 1116
        Me.manualData10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData09
        '
        Me.manualData09.Location = New System.Drawing.Point(16, 311)
        Me.manualData09.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData09.Name = "manualData09"
        Me.manualData09.Size = New System.Drawing.Size(100, 20)
        Me.manualData09.TabIndex = 1113
        Me.manualData09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData08
        '
        Me.manualData08.Location = New System.Drawing.Point(16, 281)
        Me.manualData08.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData08.Name = "manualData08"
        Me.manualData08.Size = New System.Drawing.Size(100, 20)
        Me.manualData08.TabIndex = 1110
        Me.manualData08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData07
        '
        Me.manualData07.Location = New System.Drawing.Point(16, 251)
        Me.manualData07.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData07.Name = "manualData07"
        Me.manualData07.Size = New System.Drawing.Size(100, 20)
        Me.manualData07.TabIndex = 1107
        Me.manualData07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData06
        '
        Me.manualData06.Location = New System.Drawing.Point(16, 225)
        Me.manualData06.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData06.Name = "manualData06"
        Me.manualData06.Size = New System.Drawing.Size(100, 20)
        Me.manualData06.TabIndex = 1104
        Me.manualData06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData05
        '
        Me.manualData05.Location = New System.Drawing.Point(16, 199)
        Me.manualData05.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData05.Name = "manualData05"
        Me.manualData05.Size = New System.Drawing.Size(100, 20)
        Me.manualData05.TabIndex = 1101
        Me.manualData05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData04
        '
        Me.manualData04.Location = New System.Drawing.Point(16, 169)
        Me.manualData04.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData04.Name = "manualData04"
        Me.manualData04.Size = New System.Drawing.Size(100, 20)
        Me.manualData04.TabIndex = 1098
        Me.manualData04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData03
        '
        Me.manualData03.Location = New System.Drawing.Point(16, 139)
        Me.manualData03.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData03.Name = "manualData03"
        Me.manualData03.Size = New System.Drawing.Size(100, 20)
        Me.manualData03.TabIndex = 1095
        Me.manualData03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData02
        '
        Me.manualData02.Location = New System.Drawing.Point(16, 113)
        Me.manualData02.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData02.Name = "manualData02"
        Me.manualData02.Size = New System.Drawing.Size(100, 20)
        Me.manualData02.TabIndex = 1092
        Me.manualData02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData01
        '
        Me.manualData01.Location = New System.Drawing.Point(16, 87)
        Me.manualData01.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData01.Name = "manualData01"
        Me.manualData01.Size = New System.Drawing.Size(100, 20)
        Me.manualData01.TabIndex = 1089
        Me.manualData01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualData00
        '
        Me.manualData00.Location = New System.Drawing.Point(16, 58)
        Me.manualData00.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.manualData00.Name = "manualData00"
        Me.manualData00.Size = New System.Drawing.Size(100, 20)
        Me.manualData00.TabIndex = 1086
        Me.manualData00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(376, 363)
        Me.Button24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(51, 24)
        Me.Button24.TabIndex = 1175
        Me.Button24.Text = "*23"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(430, 335)
        Me.Button25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(51, 24)
        Me.Button25.TabIndex = 1174
        Me.Button25.Text = "86"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(376, 335)
        Me.Button26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(51, 24)
        Me.Button26.TabIndex = 1172
        Me.Button26.Text = "22"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(430, 307)
        Me.Button28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(51, 24)
        Me.Button28.TabIndex = 1171
        Me.Button28.Text = "85"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(376, 307)
        Me.Button31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(51, 24)
        Me.Button31.TabIndex = 1169
        Me.Button31.Text = "21"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(430, 279)
        Me.Button32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(51, 24)
        Me.Button32.TabIndex = 1168
        Me.Button32.Text = "84"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(376, 279)
        Me.Button33.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(51, 24)
        Me.Button33.TabIndex = 1166
        Me.Button33.Text = "20"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(534, 103)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(147, 32)
        Me.Button4.TabIndex = 1165
        Me.Button4.Text = "Read shadow to form"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(534, 71)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(147, 32)
        Me.Button5.TabIndex = 1164
        Me.Button5.Text = "Read EEPROM to form"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(533, 31)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(147, 32)
        Me.Button1.TabIndex = 1163
        Me.Button1.Text = "Check if EEPROM is default"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(530, 347)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(161, 42)
        Me.Label75.TabIndex = 1160
        Me.Label75.Text = "(compares contents to this form" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and reports result in console - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ignores addre" &
    "ss <8, 23)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(544, 207)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(124, 14)
        Me.Label35.TabIndex = 1159
        Me.Label35.Text = "(except address <8, 23)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(432, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 28)
        Me.Label21.TabIndex = 1157
        Me.Label21.Text = "Write" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Shadow"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(378, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 28)
        Me.Label19.TabIndex = 1156
        Me.Label19.Text = "Write" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EEPROM"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'xferEEtoShadow
        '
        Me.xferEEtoShadow.Location = New System.Drawing.Point(534, 233)
        Me.xferEEtoShadow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.xferEEtoShadow.Name = "xferEEtoShadow"
        Me.xferEEtoShadow.Size = New System.Drawing.Size(147, 42)
        Me.xferEEtoShadow.TabIndex = 1155
        Me.xferEEtoShadow.Text = "Transfer EEPROM to shadow"
        Me.xferEEtoShadow.UseVisualStyleBackColor = True
        '
        'btnWriteShadowAll
        '
        Me.btnWriteShadowAll.Location = New System.Drawing.Point(534, 175)
        Me.btnWriteShadowAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnWriteShadowAll.Name = "btnWriteShadowAll"
        Me.btnWriteShadowAll.Size = New System.Drawing.Size(147, 32)
        Me.btnWriteShadowAll.TabIndex = 1154
        Me.btnWriteShadowAll.Text = "Write form to shadow"
        Me.btnWriteShadowAll.UseVisualStyleBackColor = True
        '
        'btnWriteEEAll
        '
        Me.btnWriteEEAll.Location = New System.Drawing.Point(534, 143)
        Me.btnWriteEEAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnWriteEEAll.Name = "btnWriteEEAll"
        Me.btnWriteEEAll.Size = New System.Drawing.Size(147, 32)
        Me.btnWriteEEAll.TabIndex = 1153
        Me.btnWriteEEAll.Text = "Write form to EEPROM"
        Me.btnWriteEEAll.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(274, 34)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(87, 14)
        Me.Label20.TabIndex = 1148
        Me.Label20.Text = "16-bits Hex Data"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(178, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 28)
        Me.Label17.TabIndex = 1147
        Me.Label17.Text = "Write" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Shadow"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnReadShadowAll
        '
        Me.btnReadShadowAll.Location = New System.Drawing.Point(534, 313)
        Me.btnReadShadowAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnReadShadowAll.Name = "btnReadShadowAll"
        Me.btnReadShadowAll.Size = New System.Drawing.Size(147, 32)
        Me.btnReadShadowAll.TabIndex = 1152
        Me.btnReadShadowAll.Text = "Compare shadow to form"
        Me.btnReadShadowAll.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(124, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 28)
        Me.Label16.TabIndex = 1146
        Me.Label16.Text = "Write" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EEPROM"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 34)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 14)
        Me.Label15.TabIndex = 1145
        Me.Label15.Text = "16-bits Hex Data"
        '
        'btnReadEEAll
        '
        Me.btnReadEEAll.Location = New System.Drawing.Point(534, 281)
        Me.btnReadEEAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnReadEEAll.Name = "btnReadEEAll"
        Me.btnReadEEAll.Size = New System.Drawing.Size(147, 32)
        Me.btnReadEEAll.TabIndex = 1151
        Me.btnReadEEAll.Text = "Compare EEPROM to form"
        Me.btnReadEEAll.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(430, 251)
        Me.Button69.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(51, 24)
        Me.Button69.TabIndex = 1144
        Me.Button69.Text = "83"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(376, 251)
        Me.Button70.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(51, 24)
        Me.Button70.TabIndex = 1142
        Me.Button70.Text = "19"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(430, 223)
        Me.Button71.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(51, 24)
        Me.Button71.TabIndex = 1141
        Me.Button71.Text = "82"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(376, 223)
        Me.Button72.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(51, 24)
        Me.Button72.TabIndex = 1139
        Me.Button72.Text = "18"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(430, 195)
        Me.Button73.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(51, 24)
        Me.Button73.TabIndex = 1138
        Me.Button73.Text = "81"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(376, 195)
        Me.Button74.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(51, 24)
        Me.Button74.TabIndex = 1136
        Me.Button74.Text = "17"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(430, 167)
        Me.Button75.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(51, 24)
        Me.Button75.TabIndex = 1135
        Me.Button75.Text = "80"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(376, 167)
        Me.Button76.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(51, 24)
        Me.Button76.TabIndex = 1133
        Me.Button76.Text = "16"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(430, 139)
        Me.Button77.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(51, 24)
        Me.Button77.TabIndex = 1132
        Me.Button77.Text = "79"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(376, 139)
        Me.Button78.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(51, 24)
        Me.Button78.TabIndex = 1130
        Me.Button78.Text = "15"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(430, 111)
        Me.Button79.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(51, 24)
        Me.Button79.TabIndex = 1129
        Me.Button79.Text = "78"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(376, 111)
        Me.Button80.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(51, 24)
        Me.Button80.TabIndex = 1127
        Me.Button80.Text = "14"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(430, 83)
        Me.Button81.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(51, 24)
        Me.Button81.TabIndex = 1126
        Me.Button81.Text = "77"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(376, 83)
        Me.Button82.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(51, 24)
        Me.Button82.TabIndex = 1124
        Me.Button82.Text = "13"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(430, 56)
        Me.Button83.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(51, 24)
        Me.Button83.TabIndex = 1123
        Me.Button83.Text = "76"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(376, 56)
        Me.Button84.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(51, 24)
        Me.Button84.TabIndex = 1121
        Me.Button84.Text = "12"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(177, 361)
        Me.Button85.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(51, 24)
        Me.Button85.TabIndex = 1120
        Me.Button85.Text = "75"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Location = New System.Drawing.Point(122, 361)
        Me.Button86.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(51, 24)
        Me.Button86.TabIndex = 1118
        Me.Button86.Text = "11"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(177, 333)
        Me.Button87.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(51, 24)
        Me.Button87.TabIndex = 1117
        Me.Button87.Text = "74"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(122, 333)
        Me.Button88.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(51, 24)
        Me.Button88.TabIndex = 1115
        Me.Button88.Text = "10"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(177, 307)
        Me.Button65.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(51, 24)
        Me.Button65.TabIndex = 1114
        Me.Button65.Text = "73"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(122, 307)
        Me.Button66.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(51, 24)
        Me.Button66.TabIndex = 1112
        Me.Button66.Text = "9"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(177, 279)
        Me.Button67.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(51, 24)
        Me.Button67.TabIndex = 1111
        Me.Button67.Text = "72"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(122, 279)
        Me.Button68.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(51, 24)
        Me.Button68.TabIndex = 1109
        Me.Button68.Text = "8"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(177, 251)
        Me.Button57.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(51, 24)
        Me.Button57.TabIndex = 1108
        Me.Button57.Text = "71"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(122, 251)
        Me.Button58.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(51, 24)
        Me.Button58.TabIndex = 1106
        Me.Button58.Text = "7"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(177, 223)
        Me.Button59.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(51, 24)
        Me.Button59.TabIndex = 1105
        Me.Button59.Text = "70"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(122, 223)
        Me.Button60.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(51, 24)
        Me.Button60.TabIndex = 1103
        Me.Button60.Text = "6"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(177, 195)
        Me.Button61.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(51, 24)
        Me.Button61.TabIndex = 1102
        Me.Button61.Text = "69"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(122, 195)
        Me.Button62.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(51, 24)
        Me.Button62.TabIndex = 1100
        Me.Button62.Text = "*5"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(177, 167)
        Me.Button63.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(51, 24)
        Me.Button63.TabIndex = 1099
        Me.Button63.Text = "68"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(122, 167)
        Me.Button64.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(51, 24)
        Me.Button64.TabIndex = 1097
        Me.Button64.Text = "*4"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(177, 139)
        Me.Button55.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(51, 24)
        Me.Button55.TabIndex = 1096
        Me.Button55.Text = "67"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(122, 139)
        Me.Button56.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(51, 24)
        Me.Button56.TabIndex = 1094
        Me.Button56.Text = "*3"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(177, 111)
        Me.Button42.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(51, 24)
        Me.Button42.TabIndex = 1093
        Me.Button42.Text = "66"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(122, 111)
        Me.Button54.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(51, 24)
        Me.Button54.TabIndex = 1091
        Me.Button54.Text = "*2"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(177, 83)
        Me.Button37.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(51, 24)
        Me.Button37.TabIndex = 1090
        Me.Button37.Text = "65"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(122, 83)
        Me.Button38.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(51, 24)
        Me.Button38.TabIndex = 1088
        Me.Button38.Text = "*1"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(177, 56)
        Me.Button36.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(51, 24)
        Me.Button36.TabIndex = 1087
        Me.Button36.Text = "64"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(122, 56)
        Me.Button35.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(51, 24)
        Me.Button35.TabIndex = 1085
        Me.Button35.Text = "*0"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(39, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 14)
        Me.Label8.TabIndex = 1084
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage4.Size = New System.Drawing.Size(864, 414)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Status"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label118)
        Me.GroupBox3.Controls.Add(Me.Label131)
        Me.GroupBox3.Controls.Add(Me.r1315)
        Me.GroupBox3.Controls.Add(Me.r1314)
        Me.GroupBox3.Controls.Add(Me.r1313)
        Me.GroupBox3.Controls.Add(Me.r1312)
        Me.GroupBox3.Controls.Add(Me.r1311)
        Me.GroupBox3.Controls.Add(Me.r1310)
        Me.GroupBox3.Controls.Add(Me.Label62)
        Me.GroupBox3.Controls.Add(Me.Label292)
        Me.GroupBox3.Controls.Add(Me.Label294)
        Me.GroupBox3.Controls.Add(Me.TextBox29)
        Me.GroupBox3.Controls.Add(Me.Label278)
        Me.GroupBox3.Controls.Add(Me.Button99)
        Me.GroupBox3.Controls.Add(Me.Label275)
        Me.GroupBox3.Controls.Add(Me.Label207)
        Me.GroupBox3.Controls.Add(Me.ls7)
        Me.GroupBox3.Controls.Add(Me.Label208)
        Me.GroupBox3.Controls.Add(Me.ls6)
        Me.GroupBox3.Controls.Add(Me.Label63)
        Me.GroupBox3.Controls.Add(Me.ls5)
        Me.GroupBox3.Controls.Add(Me.ls4)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.Controls.Add(Me.ls3)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.ls2)
        Me.GroupBox3.Controls.Add(Me.ls1)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.ls0)
        Me.GroupBox3.Controls.Add(Me.Label255)
        Me.GroupBox3.Controls.Add(Me.Label88)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.Label253)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.Label254)
        Me.GroupBox3.Controls.Add(Me.r134_DS)
        Me.GroupBox3.Controls.Add(Me.r133_DS)
        Me.GroupBox3.Controls.Add(Me.r130_DS)
        Me.GroupBox3.Controls.Add(Me.r131_DS)
        Me.GroupBox3.Controls.Add(Me.Label60)
        Me.GroupBox3.Controls.Add(Me.ReadStatusOne)
        Me.GroupBox3.Controls.Add(Me.r128_DS)
        Me.GroupBox3.Controls.Add(Me.r129_DS)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(811, 386)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Status Registers"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(85, 71)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(160, 28)
        Me.Label118.TabIndex = 1336
        Me.Label118.Text = "Or read continuously with the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Continuous read"" button above"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(520, 208)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(61, 14)
        Me.Label131.TabIndex = 1334
        Me.Label131.Text = "OCP faults:"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r1315
        '
        Me.r1315.AutoSize = True
        Me.r1315.ForeColor = System.Drawing.Color.Green
        Me.r1315.Location = New System.Drawing.Point(520, 324)
        Me.r1315.Name = "r1315"
        Me.r1315.Size = New System.Drawing.Size(71, 14)
        Me.r1315.TabIndex = 1333
        Me.r1315.Text = "Output A high"
        '
        'r1314
        '
        Me.r1314.AutoSize = True
        Me.r1314.ForeColor = System.Drawing.Color.Green
        Me.r1314.Location = New System.Drawing.Point(520, 305)
        Me.r1314.Name = "r1314"
        Me.r1314.Size = New System.Drawing.Size(72, 14)
        Me.r1314.TabIndex = 1332
        Me.r1314.Text = "Output C high"
        '
        'r1313
        '
        Me.r1313.AutoSize = True
        Me.r1313.ForeColor = System.Drawing.Color.Green
        Me.r1313.Location = New System.Drawing.Point(520, 286)
        Me.r1313.Name = "r1313"
        Me.r1313.Size = New System.Drawing.Size(72, 14)
        Me.r1313.TabIndex = 1331
        Me.r1313.Text = "Output B high"
        '
        'r1312
        '
        Me.r1312.AutoSize = True
        Me.r1312.ForeColor = System.Drawing.Color.Green
        Me.r1312.Location = New System.Drawing.Point(520, 267)
        Me.r1312.Name = "r1312"
        Me.r1312.Size = New System.Drawing.Size(69, 14)
        Me.r1312.TabIndex = 1330
        Me.r1312.Text = "Output A low"
        '
        'r1311
        '
        Me.r1311.AutoSize = True
        Me.r1311.ForeColor = System.Drawing.Color.Green
        Me.r1311.Location = New System.Drawing.Point(520, 248)
        Me.r1311.Name = "r1311"
        Me.r1311.Size = New System.Drawing.Size(70, 14)
        Me.r1311.TabIndex = 1329
        Me.r1311.Text = "Output C low"
        '
        'r1310
        '
        Me.r1310.AutoSize = True
        Me.r1310.ForeColor = System.Drawing.Color.Green
        Me.r1310.Location = New System.Drawing.Point(520, 229)
        Me.r1310.Name = "r1310"
        Me.r1310.Size = New System.Drawing.Size(70, 14)
        Me.r1310.TabIndex = 1328
        Me.r1310.Text = "Output B low"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(351, 128)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(82, 14)
        Me.Label62.TabIndex = 1327
        Me.Label62.Text = "Control demand"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(578, 174)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(34, 14)
        Me.Label292.TabIndex = 1326
        Me.Label292.Text = "= deg"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(323, 174)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(111, 14)
        Me.Label294.TabIndex = 1325
        Me.Label294.Text = "Phase advance angle"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(440, 171)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(132, 20)
        Me.TextBox29.TabIndex = 1324
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.ForeColor = System.Drawing.Color.Red
        Me.Label278.Location = New System.Drawing.Point(73, 335)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(203, 14)
        Me.Label278.TabIndex = 1323
        Me.Label278.Text = "All registers similar - multi-byte disabled?"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label278.Visible = False
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(74, 350)
        Me.Button99.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(196, 28)
        Me.Button99.TabIndex = 1322
        Me.Button99.Text = "If needed, re-enable multi-byte read"
        Me.Button99.UseVisualStyleBackColor = True
        Me.Button99.Visible = False
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(366, 208)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(35, 14)
        Me.Label275.TabIndex = 1321
        Me.Label275.Text = "State:"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(578, 151)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(26, 14)
        Me.Label207.TabIndex = 1298
        Me.Label207.Text = "= %"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ls7
        '
        Me.ls7.AutoSize = True
        Me.ls7.ForeColor = System.Drawing.Color.DimGray
        Me.ls7.Location = New System.Drawing.Point(366, 362)
        Me.ls7.Name = "ls7"
        Me.ls7.Size = New System.Drawing.Size(52, 14)
        Me.ls7.TabIndex = 1320
        Me.ls7.Text = "Idle mode"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(578, 128)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(26, 14)
        Me.Label208.TabIndex = 1297
        Me.Label208.Text = "= %"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ls6
        '
        Me.ls6.AutoSize = True
        Me.ls6.ForeColor = System.Drawing.Color.DimGray
        Me.ls6.Location = New System.Drawing.Point(366, 343)
        Me.ls6.Name = "ls6"
        Me.ls6.Size = New System.Drawing.Size(58, 14)
        Me.ls6.TabIndex = 1319
        Me.ls6.Text = "Over-temp"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(330, 151)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(103, 14)
        Me.Label63.TabIndex = 25
        Me.Label63.Text = "Amplitude command"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ls5
        '
        Me.ls5.AutoSize = True
        Me.ls5.ForeColor = System.Drawing.Color.DimGray
        Me.ls5.Location = New System.Drawing.Point(366, 324)
        Me.ls5.Name = "ls5"
        Me.ls5.Size = New System.Drawing.Size(70, 14)
        Me.ls5.TabIndex = 1318
        Me.ls5.Text = "Over-current"
        '
        'ls4
        '
        Me.ls4.AutoSize = True
        Me.ls4.ForeColor = System.Drawing.Color.DimGray
        Me.ls4.Location = New System.Drawing.Point(366, 305)
        Me.ls4.Name = "ls4"
        Me.ls4.Size = New System.Drawing.Size(75, 14)
        Me.ls4.TabIndex = 1317
        Me.ls4.Text = "Under-voltage"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(354, 82)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(79, 14)
        Me.Label59.TabIndex = 17
        Me.Label59.Text = "Q axis current "
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ls3
        '
        Me.ls3.AutoSize = True
        Me.ls3.ForeColor = System.Drawing.Color.DimGray
        Me.ls3.Location = New System.Drawing.Point(366, 286)
        Me.ls3.Name = "ls3"
        Me.ls3.Size = New System.Drawing.Size(75, 14)
        Me.ls3.TabIndex = 1316
        Me.ls3.Text = "Lock detected"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(366, 36)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 14)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Motor speed"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ls2
        '
        Me.ls2.AutoSize = True
        Me.ls2.ForeColor = System.Drawing.Color.DimGray
        Me.ls2.Location = New System.Drawing.Point(366, 267)
        Me.ls2.Name = "ls2"
        Me.ls2.Size = New System.Drawing.Size(35, 14)
        Me.ls2.TabIndex = 1315
        Me.ls2.Text = "Brake"
        '
        'ls1
        '
        Me.ls1.AutoSize = True
        Me.ls1.ForeColor = System.Drawing.Color.DimGray
        Me.ls1.Location = New System.Drawing.Point(366, 248)
        Me.ls1.Name = "ls1"
        Me.ls1.Size = New System.Drawing.Size(48, 14)
        Me.ls1.TabIndex = 1314
        Me.ls1.Text = "Spinning"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(369, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 14)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Bus current"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ls0
        '
        Me.ls0.AutoSize = True
        Me.ls0.ForeColor = System.Drawing.Color.DimGray
        Me.ls0.Location = New System.Drawing.Point(366, 229)
        Me.ls0.Name = "ls0"
        Me.ls0.Size = New System.Drawing.Size(30, 14)
        Me.ls0.TabIndex = 1313
        Me.ls0.Text = "Initial"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(182, 159)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(52, 14)
        Me.Label255.TabIndex = 1190
        Me.Label255.Text = "= ? deg F"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(578, 105)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(24, 14)
        Me.Label88.TabIndex = 1286
        Me.Label88.Text = "= V"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(578, 81)
    End Sub
End Class
