''' <summary>Settings reach the chip's shadows; Run/Stop; writing and restoring the configuration.</summary>
Public Class SettingsTests

    ''' <summary>
    ''' Each key is an EEPROM word number, and its action changes one control held in that word. The
    ''' word's shadow must change and then equal the form's own word, so a control wired to the
    ''' wrong word fails. PWM_Button1 is checked first because, while stopped, word 17's shadow
    ''' holds a demand of 0 (see the Run/Stop test), and the demand change at key 17 would not show.
    ''' </summary>
    <Fact>
    Sub EachSettingWordIsWrittenToItsShadow()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   form.PWM_Button1.Checked = True
                   Dim changes As New Dictionary(Of Integer, Action) From {
                       {8, Sub() form.RatedSpeed.Value = 1000}, {9, Sub() form.AccelerationAtStartup.Value = 77},
                       {10, Sub() form.RatedCurrent.Value = 500}, {11, Sub() UI.Click(form, form.StartupMode_2pulseIpd)},
                       {12, Sub() form.PositionObserverP.Value = 33}, {13, Sub() form.PositionObserverI.Value = 44},
                       {14, Sub() form.TrackBar34_DS.Value = 9}, {15, Sub() form.DeadTime.Value = 5},
                       {16, Sub() UI.Click(form, form.OcpFilter_240ns)}, {17, Sub() form.I2CDemandValue.Value = 300},
                       {18, Sub() UI.Click(form, form.GateSlewRate_1)}, {19, Sub() form.TrackBar27_DS.Value = 99},
                       {20, Sub() form.RatedVoltage.Value = 120}, {21, Sub() UI.Click(form, form.Standby_Disabled)},
                       {22, Sub() UI.Click(form, form.BrakeMode_Uncontrolled)}}
                   For Each change In changes
                       Dim before = UI.ReadWord(form, change.Key, shadow:=True)
                       change.Value.Invoke()
                       Dim expected = form.generateEepromData()(change.Key)
                       Assert.NotEqual(before, expected)
                       Assert.Equal(expected, UI.ReadWord(form, change.Key, shadow:=True))
                   Next
                   form.PWM_Button1.Checked = False
               End Sub)
    End Sub

    ''' <summary>
    ''' Word 17 keeps the demand in its low 9 bits (And 0x1FF), so 511 is 100 % and 200 is 39 %. The
    ''' shadow holds the demand only while running and drops back to 0 on Stop. Continuous PWM
    ''' rewrites register 81 (0x51 = 64 + 17, word 17's shadow) 3 to 6 times in 1000 ms, and nothing
    ''' is written once it is cleared.
    ''' </summary>
    <Fact>
    Sub RunStopSendsTheDemandAndContinuousPwmRepeatsIt()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   form.PWM_Button1.Checked = False
                   form.I2CDemandValue.Value = 511
                   Assert.Equal("100% speed demand", form.PWM_Label.Text)
                   Assert.Equal(0, UI.ReadWord(form, 17, shadow:=True) And &H1FF)
                   form.PWM_Button1.Checked = True
                   Assert.Equal(511, UI.ReadWord(form, 17, shadow:=True) And &H1FF)
                   form.I2CDemandValue.Value = 200
                   Assert.Equal("39% speed demand", form.PWM_Label.Text)
                   Assert.Equal(200, UI.ReadWord(form, 17, shadow:=True) And &H1FF)
                   form.PWM_Button1.Checked = False
                   Assert.Equal(0, UI.ReadWord(form, 17, shadow:=True) And &H1FF)
                   form.WritePwmContinuously.Checked = True
                   Dim log = UI.ConsoleOf(form, Sub() UI.Pump(1000))
                   Assert.InRange(log.Split({"Wrote to 81 :"}, StringSplitOptions.None).Length - 1, 3, 6)
                   form.WritePwmContinuously.Checked = False
                   Assert.Equal("", UI.ConsoleOf(form, Sub() UI.Pump(500)))
               End Sub)
    End Sub

    ''' <summary>
    ''' RatedSpeed is changed normally and RatedCurrent with syncing set. The full write must still
    ''' verify and leave words 8, 10 and 22 equal in EEPROM and shadow. At the wrong address 0x56
    ''' the write stops at the missing ACK before the trim check, unless ignoreNack_DS is set.
    ''' UI.Connect at the end restarts transfers, which stay stopped after a wrong address.
    ''' </summary>
    <Fact>
    Sub WriteAllSettingsProgramsVerifiesAndWritesTheShadows()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   form.RatedSpeed.Value = 1234
                   form.syncing = True
                   form.RatedCurrent.Value = 321
                   form.syncing = False
                   Dim log = UI.ConsoleOf(form, Sub() form.WriteEEPROM.PerformClick())
                   Assert.Contains("EEPROM data was verified OK", log)
                   Assert.DoesNotContain("mismatch", log)
                   Dim words = form.generateEepromData()
                   For Each n In {8, 10, 22}
                       Assert.Equal(words(n), UI.ReadWord(form, n))
                       Assert.Equal(words(n), UI.ReadWord(form, n, shadow:=True))
                   Next
                   form.add_in_DS.Text = "56"
                   log = UI.ConsoleOf(form, Sub() form.WriteEEPROM.PerformClick())
                   Assert.Contains("No ACK received from the device at address 0x56", log)
                   Assert.DoesNotContain("Checking trim data", log)
                   form.ignoreNack_DS.Checked = True
                   Assert.Contains("Checking trim data", UI.ConsoleOf(form, Sub() form.WriteEEPROM.PerformClick()))
                   form.ignoreNack_DS.Checked = False
                   UI.Connect(form)
               End Sub)
    End Sub

    ''' <summary>
    ''' The trim word is flagged when all its bits are 0 or all are 1. 0x0102 passes silently and
    ''' hides the warning again.
    ''' </summary>
    <Fact>
    Sub TrimWordOfZerosOrOnesIsFlagged()
        UI.Run(Sub(form)
                   For Each word In {0, &HFFFF}
                       Assert.Contains("Trim data invalid!", UI.ConsoleOf(form, Sub() form.checkTrim(word)))
                       Assert.True(form.trimWarn.Visible)
                   Next
                   Assert.Equal("", UI.ConsoleOf(form, Sub() form.checkTrim(&H102)))
                   Assert.False(form.trimWarn.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' loadDefault runs once, as the confirmation box's OK does, and the words are then written,
    ''' verified and shadowed. Its second call only supplies the expected words. Word 8's low 11
    ''' bits (And 0x7FF) are the rated speed.
    ''' </summary>
    <Fact>
    Sub RestoreDefaultsReachesTheFormTheEepromAndTheShadows()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   form.RatedSpeed.Value = 777
                   ' The menu's OK: the method behind the confirmation box.
                   form.loadDefault()
                   form.writeVerifyEepromWriteShadow()
                   Dim defaults = form.loadDefault()
                   Assert.Equal(defaults(8).ToString("X4"), form.tbRegSet(8).Text)
                   Assert.Equal(defaults(8) And &H7FF, form.RatedSpeed.Value)
                   For Each n In {8, 15, 20}
                       Assert.Equal(defaults(n), UI.ReadWord(form, n))
                       Assert.Equal(defaults(n), UI.ReadWord(form, n, shadow:=True))
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' Each word prints as four hex digits, three spaces and its word number.
    ''' </summary>
    <Fact>
    Sub WriteConfigToConsoleListsTheWords()
        UI.Run(Sub(form)
                   Dim words = form.generateEepromData()
                   Dim log = UI.ConsoleOf(form, Sub() form.configToConsole.PerformClick())
                   For n = 0 To 23
                       Assert.Contains(words(n).ToString("X4") & "   " & n & vbCrLf, log)
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' Starting the test turns vibration lock detect off and writes register 165 (0xA5) within
    ''' about 100 ms. While it runs, the tabs cannot change. Stopping puts back both the lock detect
    ''' setting and the word 17 shadow read before the start.
    ''' </summary>
    <Fact>
    Sub CissTestRunsBlocksTabsAndPutsTheSettingsBack()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   UI.Click(form, form.VibrationLockDetect_Enabled)
                   form.TabControl1.SelectedTab = form.TabPage20
                   Dim demand = UI.ReadWord(form, 17, shadow:=True)
                   form.TabControl1.SelectedTab = form.TabPage20
                   form.CheckBox72.Checked = True
                   Assert.True(form.VibrationLockDetect_Disabled.Checked)
                   Assert.Contains("Wrote to 165", UI.ConsoleOf(form, Sub() UI.Pump(100)))
                   Assert.Contains("Please stop test to change tabs", UI.ConsoleOf(form, Sub() form.TabControl1.SelectedTab = form.TabPage9))
                   Assert.Same(form.TabPage20, form.TabControl1.SelectedTab)
                   form.CheckBox72.Checked = False
                   Assert.True(form.VibrationLockDetect_Enabled.Checked)
                   Assert.Equal(demand, UI.ReadWord(form, 17, shadow:=True))
                   ' Stopped after the adapter is gone: the tabs are free again.
                   form.CheckBox72.Checked = True
                   form.SelectPortToolStripMenuItem.ShowDropDown()
                   Dim disconnect = form.SelectPortToolStripMenuItem.DropDownItems(0)
                   form.SelectPortToolStripMenuItem.HideDropDown()
                   disconnect.PerformClick()
                   form.CheckBox72.Checked = False
                   form.TabControl1.SelectedTab = form.TabPage9
                   Assert.Same(form.TabPage9, form.TabControl1.SelectedTab)
                   UI.Connect(form)
                   ' 0x51 is register 81, word 17's shadow, and these two bytes put back the
                   ' demand read at the start.
                   form.writeReg(&H51, 2, demand)
               End Sub)
    End Sub
End Class
