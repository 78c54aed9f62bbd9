''' <summary>Live data from the stand-in's registers (tests/registers.txt); the I2C line buttons.</summary>
Public Class LiveDataTests

    ''' <summary>
    ''' These are the scales that turn raw register readings into the label texts. The expected
    ''' texts in these tests hold only with these three values.
    ''' </summary>
    Private Shared Sub SetScales(form As MainForm)
        form.SpeedRatio.Text = "2"
        form.PolePairs.Text = "4"
        form.SenseResistor.Value = 125
    End Sub

    ''' <summary>
    ''' With 4 pole pairs the two speed labels agree as Hz × 60 / 4: 200.0 Hz gives 3000 RPM.
    ''' </summary>
    <Fact>
    Sub ReadFillsTheTopLabels()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   SetScales(form)
                   form.readDataOne.PerformClick()
                   Assert.Equal("Speed = 200.0 Hz", form.SpeedStatus1.Text)
                   Assert.Equal("Speed = 3000 RPM", form.SpeedStatus2.Text)
                   Assert.Equal("Current = 230 mA", form.CurrentStatus.Text)
                   Assert.Equal("Q current = 120 mA", form.QCurrentStatus.Text)
                   Assert.Equal("Phase angle = 30 deg", form.PhaseAngleStatus.Text)
                   Assert.Equal("Applied duty = 100.0 %", form.AppliedDutyStatus.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' The same check runs on the status tab: 150.0 Hz × 60 / 4 = 2250 RPM, and 25 deg C = 77 deg
    ''' F. Each raw word shows as hex, then decimal (0x012C = 300, 0x001E = 30). Only ls1, r1310 and
    ''' r1315 may turn red, and r1310's text follows the chosen phase direction.
    ''' </summary>
    <Fact>
    Sub ReadStatusFillsTheStatusTabAndLightsTheSetBits()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   SetScales(form)
                   form.TabControl1.SelectedTab = form.TabPage4
                   form.ReadStatusOne.PerformClick()
                   Assert.Equal("0x012C, 300", form.r128_DS.Text)
                   Assert.Equal("= 150.0 Hz, 2250 RPM", form.Label47.Text)
                   Assert.Equal("= 250 mA", form.Label48.Text)
                   Assert.Equal("= 100 mA", form.Label46.Text)
                   Assert.Equal("= 24.0 V", form.Label88.Text)
                   Assert.Equal("= 50.1 %", form.Label208.Text)
                   Assert.Equal("= 100.0 %", form.Label207.Text)
                   Assert.Equal("0x001E, 30", form.TextBox29.Text)
                   Assert.Equal("= 25 deg C", form.Label253.Text)
                   Assert.Equal("= 77 deg F", form.Label255.Text)
                   Dim lit = {form.ls0, form.ls1, form.ls2, form.ls3, form.ls4, form.ls5, form.ls6, form.ls7, form.r1310, form.r1311, form.r1312, form.r1313, form.r1314, form.r1315}.
                       Where(Function(l) l.ForeColor = Drawing.Color.Red).Select(Function(l) l.Name)
                   Assert.Equal({"ls1", "r1310", "r1315"}, lit)
                   UI.Click(form, form.Direction_ABC)
                   Assert.Equal("Output B low", form.r1310.Text)
                   UI.Click(form, form.Direction_ACB)
                   Assert.Equal("Output C low", form.r1310.Text)
                   Assert.False(form.Label278.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' With offline checked no transfer reaches the adapter, so the status registers all read the
    ''' same and the form raises its multi-byte notice. Button99 dismisses that notice.
    ''' </summary>
    <Fact>
    Sub RegistersThatAllReadTheSameShowTheMultiByteNotice()
        UI.Run(Sub(form)
                   form.TabControl1.SelectedTab = form.TabPage4
                   form.offline.Checked = True
                   form.TextBox62.Text = "0"
                   form.ReadStatusOne.PerformClick()
                   Assert.True(form.Label278.Visible)
                   Assert.True(form.Button99.Visible)
                   form.Button99.PerformClick()
                   Assert.False(form.Label278.Visible)
                   form.offline.Checked = False ' as after a restart
               End Sub)
    End Sub

    ''' <summary>
    ''' Label158's click is raised directly. The DialogPlot hidden at the end is the default
    ''' instance that My.Forms keeps alive past this test. About 600 ms of continuous reading must
    ''' leave each trace with between 3 and 2000 points. Their first values must match the single
    ''' read: speed 200 and current 230.
    ''' </summary>
    <Fact>
    Sub ContinuousReadDrawsThePlotTheAngleAndTheLockDetectTraces()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   SetScales(form)
                   UI.Raise(form.Label158, "OnClick", EventArgs.Empty)
                   form.ReadDataContinuous.Checked = True
                   UI.Pump(600)
                   form.ReadDataContinuous.Checked = False
                   Assert.All(form.numPoints, Sub(n) Assert.InRange(n, 3, 2000))
                   Assert.Equal(200, form.dataPoints(0, 0).Y)
                   Assert.Equal(230, form.dataPoints(1, 0).Y)
                   Assert.Equal("0x005A, 90", form.TextBox28.Text)
                   Assert.Equal("0x0320, 800", form.TextBox35.Text)
                   Assert.Equal("0x03E8, 1000", form.TextBox36.Text)
                   Global._89301.My.MyProject.Forms.DialogPlot.Hide()
               End Sub)
    End Sub

    ''' <summary>
    ''' The two IPD readings differ by 500 - 700 = -200, the figure shown in Label287. Button118
    ''' then reads the lock-detect value on its own.
    ''' </summary>
    <Fact>
    Sub IpdAndLockDetectReadOnce()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   UI.Click(form, form.StartupMode_2pulseIpd)
                   UI.Click(form, form.Button115)
                   Assert.Equal("0x01F4, 500", form.TextBox7.Text)
                   Assert.Equal("0x02BC, 700", form.TextBox27.Text)
                   Assert.Equal("-200", form.Label287.Text)
                   UI.Click(form, form.Button118)
                   Assert.Equal("0x0320, 800", form.TextBox35.Text)
               End Sub)
    End Sub

    <Fact>
    Sub StartupTestCountsStartupsWithinTheLimits()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   SetScales(form)
                   UI.Click(form, form.ButtonCC)
                   form.TextBoxMin_DS.Text = "2900"
                   form.TextBoxMax_DS.Text = "3100"
                   form.OnTime_DS.Value = 2
                   form.CheckBoxSS.Checked = True
                   UI.Pump(2600)
                   form.CheckBoxSS.Checked = False
                   Assert.Equal("1 / 1 successful startups", form.LabelSucesses.Text)
                   UI.Click(form, form.ButtonCC)
                   Assert.Equal("0 / 0 successful startups", form.LabelSucesses.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' The line buttons write register 167 (0xA7) with 4, 6, 5, 7 and 0 in turn. Checking
    ''' CheckBox24 adds 0x0008, so after Button3's 6 it writes 0x000E, and unchecking goes back to
    ''' 0x0006. Button22 writes 0 to register 166 (0xA6).
    ''' </summary>
    <Fact>
    Sub LineButtonsWriteTheTestControlRegister()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   form.TabControl1.SelectedTab = form.TabPage2_DS
                   form.CheckBox24.Checked = False
                   For Each pair In {(form.Button2, 4), (form.Button3, 6), (form.Button123, 5), (form.Button121, 7), (form.Button21, 0)}
                       Assert.Contains("Wrote to 167 : 0x000" & pair.Item2 & " ", UI.ConsoleOf(form, Sub() pair.Item1.PerformClick()))
                   Next
                   form.Button3.PerformClick()
                   Assert.Contains("Wrote to 167 : 0x000E ", UI.ConsoleOf(form, Sub() form.CheckBox24.Checked = True))
                   Assert.Contains("Wrote to 167 : 0x0006 ", UI.ConsoleOf(form, Sub() form.CheckBox24.Checked = False))
                   Assert.Contains("Wrote to 166 : 0x0000 ", UI.ConsoleOf(form, Sub() form.Button22.PerformClick()))
               End Sub)
    End Sub
End Class
