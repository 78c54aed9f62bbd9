Imports System.IO.Ports

Partial Public Class MainForm

    ''' <summary>
    ''' The plot's three lines (speed, current, Q current): newest point at index 0, savedPoints + 1
    ''' slots a line, as addPoint shifts them. Times are ms since startMs.
    ''' </summary>
    Friend numPoints(2) As Integer
    Friend dataPoints(2, savedPoints) As Point
    Friend startMs As Double

    ''' <summary>
    ''' Appends a line to the console and to the history. An error is also shown in DialogError.
    ''' </summary>
    Sub Add(ByVal text As String, ByVal isError As Boolean)
        history &= text & vbCrLf
        MessageConsole_DS.AppendText(text & vbCrLf)
        If isError Then
            DialogError.TextBox1.Text = text
            DialogError.Show()
        End If
    End Sub

    ''' <summary>
    ''' Hex text to Integer: "0BE8" gives 3048, "0xFFFF" gives 65535. Blank or non-hex text gives 0.
    ''' </summary>
    Function HexToDecimal(ByVal text As String) As Integer
        Dim value As Integer
        text = Trim(text)
        If text.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then text = text.Substring(2)
        If Integer.TryParse(text, Globalization.NumberStyles.AllowHexSpecifier, Nothing, value) Then Return value
        Return 0
    End Function

    ''' <summary>
    ''' True in offline mode or with the port open; otherwise opens the port chosen under Select Port.
    ''' Nothing reaches the port before the form has loaded.
    ''' </summary>
    Function CheckOrMakeConnection() As Boolean
        If Not formOpened Then Return False
        If offline.Checked OrElse port.IsOpen Then Return True
        If String.IsNullOrEmpty(selectedPortName) Then
            Add("No port selected: choose the adapter under Select Port", False)
            Return False
        End If
        Try
            port.PortName = selectedPortName
            port.Open()
            adapterOK = True
            Add("Connected to " & selectedPortName, False)
            Return True
        Catch ex As Exception
            Add("Could not open " & selectedPortName & ": " & ex.Message, False)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The mirror of smaller: one point more on every listed font, and the form scaled by 1.1.
    ''' </summary>
    Sub bigger(Optional ByRef doUpdateUser As Boolean = True)
        If doUpdateUser Then userScale += 1
        Me.Font = New Font(Me.Font.FontFamily, Me.Font.SizeInPoints + 1)
        DialogHistory.Font = New Font(DialogHistory.Font.FontFamily, DialogHistory.Font.SizeInPoints + 1)
        DialogInfo.Font = New Font(DialogInfo.Font.FontFamily, DialogInfo.Font.SizeInPoints + 1)
        DialogError.Font = New Font(DialogError.Font.FontFamily, DialogError.Font.SizeInPoints + 1)
        MessageConsole_DS.Font = New Font(MessageConsole_DS.Font.FontFamily, MessageConsole_DS.Font.SizeInPoints + 1)
        MenuStrip1.Font = New Font(MenuStrip1.Font.FontFamily, MenuStrip1.Font.SizeInPoints + 1)

        Me.Scale(New System.Drawing.SizeF(1.1!, 1.1!))
    End Sub

    Sub setTitle()
        Me.Text = appName & " - " & openFileName
    End Sub

    ''' <summary>
    ''' The 24 EEPROM words from the form: the inverse of parseEepromData. Words 0-7 and 23 are the
    ''' ones last parsed; words 8-22 are packed from their controls.
    ''' </summary>
    Function generateEepromData() As Integer()
        Return {_ee0, _ee1, _ee2, _ee3, _ee4, _ee5, _ee6, _ee7,
                eepromWord8(), eepromWord9(), eepromWord10(), eepromWord11(), eepromWord12(), eepromWord13(), eepromWord14(), eepromWord15(),
                eepromWord16(), eepromWord17(), eepromWord18(), eepromWord19(), eepromWord20(), eepromWord21(), eepromWord22(), _ee23}
    End Function

    ''' <summary>
    ''' The position of the checked button in the list, which is the field's code; 0 when none is.
    ''' </summary>
    Function checkedIndex(ParamArray buttons() As RadioButton) As Integer
        Return Math.Max(0, Array.FindIndex(buttons, Function(b) b.Checked))
    End Function

    Function eepromWord16() As Integer
        Return checkedIndex(OcpFilter_NoFilter, OcpFilter_120ns, OcpFilter_240ns, OcpFilter_360ns, OcpFilter_480ns, OcpFilter_DisableHsOcp, OcpFilter_DisableLsOcp, OcpFilter_DisableOcp) +
            (checkedIndex(OcpResetMode_MotorRestart, OcpResetMode_5econds) << 3) +
            (checkedIndex(OcpMasking_NoMasking, OcpMasking_320ns, OcpMasking_640ns, OcpMasking_1280ns) << 4) +
            (checkedIndex(FirstCycleSpeed_p55Hz, FirstCycleSpeed_1p1Hz, FirstCycleSpeed_2p2Hz, FirstCycleSpeed_4p4Hz) << 6) +
            (checkedIndex(OpenLoopAccelBuffer_None, OpenLoopAccelBuffer_Fast, OpenLoopAccelBuffer_Medium, OpenLoopAccelBuffer_Slow) << 8) +
            (checkedIndex(ClosedLoopAccelBuffer_None, ClosedLoopAccelBuffer_Fast, ClosedLoopAccelBuffer_Medium, ClosedLoopAccelBuffer_Slow) << 10) +
            (checkedIndex(BemfLockDetectFilter_LockDisabled, BemfLockDetectFilter_Robust, BemfLockDetectFilter_Medium, BemfLockDetectFilter_Sensitive) << 12) +
            (checkedIndex(RadioButton132, RadioButton131) << 14) +
            (checkedIndex(RadioButton134, RadioButton133) << 15)
    End Function

    Function eepromWord17() As Integer
        Return I2CDemandValue.Value +
            (If(SetDemandViaI2C.Checked, 1, 0) << 9) +
            (checkedIndex(RadioButton196, RadioButton195) << 10) +
            (checkedIndex(RadioButton194, RadioButton192, RadioButton190, RadioButton188) << 11) +
            (checkedIndex(RadioButton186, RadioButton184, RadioButton182, RadioButton180, RadioButton185, RadioButton183, RadioButton181, RadioButton179) << 13)
    End Function

    Function eepromWord18() As Integer
        Return TrackBar36.Value + (TrackBar35_DS.Value << 4) +
            (checkedIndex(RadioButton144, RadioButton143, RadioButton142, RadioButton141) << 6) +
            (IpdCurrentThreshold.Value << 8) +
            (checkedIndex(GateSlewRate_0, GateSlewRate_1, GateSlewRate_2) << 14)
    End Function

    Function eepromWord19() As Integer
        Return TrackBar27_DS.Value + (CissFalling.Value << 8) + (CissRising.Value << 12)
    End Function

    Function eepromWord20() As Integer
        Return RatedVoltage.Value + (SenseResistor.Value << 8)
    End Function

    Function eepromWord21() As Integer
        Return checkedIndex(RadioButton148, RadioButton147, RadioButton146, RadioButton145) +
            (SlightMoveControlDemand.Value << 5) +
            (checkedIndex(SpeedInputOff_9p7, SpeedInputOff_5p8, SpeedInputOff_12p8, SpeedInputOff_19p5) << 8) +
            (checkedIndex(RadioButton170, RadioButton169, RadioButton168, RadioButton167) << 10) +
            (checkedIndex(RadioButton172, RadioButton171) << 12) +
            (checkedIndex(RadioButton174, RadioButton173) << 13) +
            (checkedIndex(RadioButton178, RadioButton177) << 14) +
            (checkedIndex(Standby_Enabled, Standby_Disabled) << 15)
    End Function

    Function eepromWord22() As Integer
        Return SpeedResponseTimeConstant_FreqToRPM.Value +
            (checkedIndex(LockDetectRestartAttempt_Always, LockDetectRestartAttempt_3x, LockDetectRestartAttempt_5x, LockDetectRestartAttempt_10x) << 6) +
            (checkedIndex(BrakeMode_WhenSafe, BrakeMode_Uncontrolled) << 8) +
            (checkedIndex(SoftOffTime_1s, SoftOffTime_4s) << 9) +
            (checkedIndex(VibrationLockDetect_Disabled, VibrationLockDetect_Enabled) << 10) +
            (checkedIndex(LockDetectReset_5s, LockDetectReset_10s) << 11) +
            (checkedIndex(DeadtimeCompensation_Disabled, DeadtimeCompensation_Enabled) << 12) +
            (checkedIndex(RadioButton214, RadioButton213) << 13) +
            (checkedIndex(RadioButton218, RadioButton217) << 14) +
            (checkedIndex(OcpVdsThreshold_1V, OcpVdsThreshold_2V) << 15)
    End Function

    ''' <summary>
    ''' Words 16-22 go to their shadow register on every change, as update_shadow8-15 send theirs.
    ''' </summary>
    Private Sub update_shadow16(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OcpFilter_NoFilter.Click, OcpFilter_120ns.Click, OcpFilter_240ns.Click, OcpFilter_360ns.Click, OcpFilter_480ns.Click, OcpFilter_DisableHsOcp.Click, OcpFilter_DisableLsOcp.Click, OcpFilter_DisableOcp.Click, OcpResetMode_MotorRestart.Click, OcpResetMode_5econds.Click, OcpMasking_NoMasking.Click, OcpMasking_320ns.Click, OcpMasking_640ns.Click, OcpMasking_1280ns.Click, FirstCycleSpeed_p55Hz.Click, FirstCycleSpeed_1p1Hz.Click, FirstCycleSpeed_2p2Hz.Click, FirstCycleSpeed_4p4Hz.Click, OpenLoopAccelBuffer_None.Click, OpenLoopAccelBuffer_Fast.Click, OpenLoopAccelBuffer_Medium.Click, OpenLoopAccelBuffer_Slow.Click, ClosedLoopAccelBuffer_None.Click, ClosedLoopAccelBuffer_Fast.Click, ClosedLoopAccelBuffer_Medium.Click, ClosedLoopAccelBuffer_Slow.Click, BemfLockDetectFilter_LockDisabled.Click, BemfLockDetectFilter_Robust.Click, BemfLockDetectFilter_Medium.Click, BemfLockDetectFilter_Sensitive.Click, RadioButton132.Click, RadioButton131.Click, RadioButton134.Click, RadioButton133.Click
        writeShadow(16, 2, eepromWord16())
    End Sub

    ''' <summary>
    ''' Word 17's shadow is the speed demand (regPwmDutyI2c): the demand goes out while Run is
    ''' on, 0 while stopped, so moving the slider does not start the motor. Continuous PWM repeats it.
    ''' </summary>
    Private Sub update_shadow17(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton196.Click, RadioButton195.Click, RadioButton194.Click, RadioButton192.Click, RadioButton190.Click, RadioButton188.Click, RadioButton186.Click, RadioButton184.Click, RadioButton182.Click, RadioButton180.Click, RadioButton185.Click, RadioButton183.Click, RadioButton181.Click, RadioButton179.Click, I2CDemandValue.ValueChanged, SetDemandViaI2C.CheckedChanged, PWM_Button1.CheckedChanged, Timer4.Tick
        writeShadow(17, 2, If(PWM_Button1.Checked, eepromWord17(), eepromWord17() And Not &H1FF))
    End Sub

    Private Sub update_shadow18(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton144.Click, RadioButton143.Click, RadioButton142.Click, RadioButton141.Click, GateSlewRate_0.Click, GateSlewRate_1.Click, GateSlewRate_2.Click, TrackBar36.ValueChanged, TrackBar35_DS.ValueChanged, IpdCurrentThreshold.ValueChanged
        writeShadow(18, 2, eepromWord18())
    End Sub

    Private Sub update_shadow19(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar27_DS.ValueChanged, CissFalling.ValueChanged, CissRising.ValueChanged
        writeShadow(19, 2, eepromWord19())
    End Sub

    Private Sub update_shadow20(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatedVoltage.ValueChanged, SenseResistor.ValueChanged
        writeShadow(20, 2, eepromWord20())
    End Sub

    Private Sub update_shadow21(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton148.Click, RadioButton147.Click, RadioButton146.Click, RadioButton145.Click, SpeedInputOff_9p7.Click, SpeedInputOff_5p8.Click, SpeedInputOff_12p8.Click, SpeedInputOff_19p5.Click, RadioButton170.Click, RadioButton169.Click, RadioButton168.Click, RadioButton167.Click, RadioButton172.Click, RadioButton171.Click, RadioButton174.Click, RadioButton173.Click, RadioButton178.Click, RadioButton177.Click, Standby_Enabled.Click, Standby_Disabled.Click, SlightMoveControlDemand.ValueChanged
        writeShadow(21, 2, eepromWord21())
    End Sub

    Private Sub update_shadow22(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockDetectRestartAttempt_Always.Click, LockDetectRestartAttempt_3x.Click, LockDetectRestartAttempt_5x.Click, LockDetectRestartAttempt_10x.Click, BrakeMode_WhenSafe.Click, BrakeMode_Uncontrolled.Click, SoftOffTime_1s.Click, SoftOffTime_4s.Click, VibrationLockDetect_Disabled.Click, VibrationLockDetect_Enabled.Click, LockDetectReset_5s.Click, LockDetectReset_10s.Click, DeadtimeCompensation_Disabled.Click, DeadtimeCompensation_Enabled.Click, RadioButton214.Click, RadioButton213.Click, RadioButton218.Click, RadioButton217.Click, OcpVdsThreshold_1V.Click, OcpVdsThreshold_2V.Click, SpeedResponseTimeConstant_FreqToRPM.ValueChanged
        writeShadow(22, 2, eepromWord22())
    End Sub

    Private Sub I2CDemandValue_ValueChanged(sender As Object, e As EventArgs) Handles I2CDemandValue.ValueChanged
        PWM_Label.Text = (I2CDemandValue.Value * 100 / I2CDemandValue.Maximum).ToString("0") + "% speed demand"
    End Sub

    Private Sub WritePwmContinuously_CheckedChanged(sender As Object, e As EventArgs) Handles WritePwmContinuously.CheckedChanged
        Timer4.Enabled = WritePwmContinuously.Checked
    End Sub

    ''' <summary>
    ''' Writes the 24 words of the R/W EEPROM tab through writeEE, which skips 0-7 and 23, and stops
    ''' at the first failed transfer.
    ''' </summary>
    Sub writeEEAll()
        For i = 0 To numAddr - 1
            writeEE(i, HexToDecimal(tbRegSet(i).Text))
            If Not adapterOK AndAlso Not offline.Checked Then Exit Sub
        Next
    End Sub

    Sub writeShadowAll()
        For i = 0 To numAddr - 1
            If dontSkip(i) Then writeShadow(i, 2, HexToDecimal(tbRegSet(i).Text))
        Next
    End Sub

    ''' <summary>
    ''' True, with a log line, when the chip did not acknowledge; False when "Ignore no ACK" is checked.
    ''' </summary>
    Function noAckRecived() As Boolean
        If adapterOK OrElse offline.Checked OrElse ignoreNack_DS.Checked Then Return False
        Add("No ACK received from the device at address 0x" & add_in_DS.Text & ": nothing more was written", False)
        Return True
    End Function

    ''' <summary>
    ''' Word 23 (trim / version) of 0000 or FFFF means the chip's trim data is missing.
    ''' </summary>
    Sub checkTrim(ByVal word As Integer)
        Dim invalid As Boolean = word = 0 Or word = &HFFFF
        trimWarn.Visible = invalid
        If invalid Then Add(trimWarn.Text, False)
    End Sub

    ''' <summary>
    ''' The plot's current axis: the rated current in mA plus 20 %, unless the plot scales itself.
    ''' </summary>
    Sub updateGaugeScale()
        If Not formOpened OrElse DialogPlot.AutoYaxisScaleToolStripMenuItem.Checked Then Exit Sub
        DialogPlot.yMax2.Text = (1.2 * RatedCurrent.Value / (SenseResistor.Value / 125)).ToString("0")
    End Sub

    '///////////////////////////////////////////////////////////////////////////
    '//////////////////////////start and window-level handlers//////////////////
    '///////////////////////////////////////////////////////////////////////////

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        appName = My.Application.Info.ProductName
        appCompany = My.Application.Info.CompanyName
        formName = Me.Name
        ' A silent adapter ends in the timeout that ReadAdapter and WriteAdapter catch.
        port = New SerialPort With {.ReadTimeout = 1000, .WriteTimeout = 1000}
        tbRegSet = {manualData00, manualData01, manualData02, manualData03, manualData04, manualData05, manualData06, manualData07,
                    manualData08, manualData09, manualData10, manualData11, manualData12, manualData13, manualData14, manualData15,
                    manualData16, manualData17, manualData18, manualData19, manualData20, manualData21, manualData22, manualData23}
        ' The live-data block, registers regSpeedReadback (120) to regTemperature (156).
        ReDim longRead(regTemperature - regSpeedReadback)
        ReDim angleDataPoints(angleSavedPoints)
        ReDim lockDataPoints(lockSavedPoints)
        ReDim cissButtonsChecked(13)
        angleSeconds = 10
        lockSeconds = 10
        startMs = Now.Ticks / 10000
        angleStartMs = startMs
        lockStartMs = startMs
        ' The files hold no other default words than the form as designed.
        defaultData = generateEepromData()
        openFileName = "<no filename specified>"
        setTitle()
        userScale = GetSetting(appCompany, appName, "TextSize", 0)
        setUserScale()
        formOpened = True
    End Sub

    Private Sub MainForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SaveSetting(appCompany, appName, "TextSize", userScale)
    End Sub

    Private Sub BiggerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BiggerToolStripMenuItem.Click
        bigger(True)
    End Sub

    Private Sub SmallToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SmallToolStripMenuItem.Click
        smaller(True)
    End Sub

    Private Sub ApplicationInfo_Click(sender As Object, e As EventArgs) Handles ApplicationInfoToolStripMenuItem.Click, PictureBox1.Click
        DialogInfo.Show()
    End Sub

    Private Sub HistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HistoryToolStripMenuItem.Click
        DialogHistory.TextBox1.Text = history
        DialogHistory.Show()
    End Sub

    Private Sub DisclaimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisclaimerToolStripMenuItem.Click
        MsgBox("This program is provided as is, without warranty of any kind. Check every setting against the chip's data sheet before writing it: a wrong setting can damage the motor or the board.", MsgBoxStyle.OkOnly, "Disclaimer")
    End Sub

    Private Sub offline_CheckedChanged(sender As Object, e As EventArgs) Handles offline.CheckedChanged
        ' Offline mode stays on until the program restarts, as Label244 says.
        Label244.Visible = offline.Checked
        offline.Enabled = Not offline.Checked
    End Sub

    '///////////////////////////////////////////////////////////////////////////
    '//////////////////////////EEPROM to form, configuration files//////////////
    '///////////////////////////////////////////////////////////////////////////

    ''' <summary>
    ''' Reads the 24 EEPROM words into the R/W EEPROM tab and the settings tabs, and checks the trim
    ''' word. Stops with a log line when the adapter fails part way.
    ''' </summary>
    Private Sub ReadEEPROM_Click(sender As Object, e As EventArgs) Handles ReadEEPROM.Click
        If Not CheckOrMakeConnection() Then Exit Sub
        Dim eedata(numAddr - 1) As Integer
        For i = 0 To numAddr - 1
            eedata(i) = readEE(i)
            If Not adapterOK AndAlso Not offline.Checked Then
                Add("Reading the EEPROM stopped at address " & i & ": the adapter failed", False)
                Exit Sub
            End If
        Next
        showEepromData(eedata)
        checkTrim(eedata(23))
    End Sub

    ''' <summary>
    ''' Puts the words on the R/W EEPROM tab and into the settings tabs. syncing keeps the shown
    ''' settings from being written back to the shadows.
    ''' </summary>
    Sub showEepromData(eedata() As Integer)
        syncing = True
        For i = 0 To numAddr - 1
            tbRegSet(i).Text = eedata(i).ToString("X4")
        Next
        parseEepromData(eedata)
        syncing = False
    End Sub

    ''' <summary>
    ''' A word typed on the R/W EEPROM tab moves the settings controls, without writing the shadows.
    ''' Text written while syncing, or before the form has loaded, does not.
    ''' </summary>
    Private Sub manualData_TextChanged(sender As Object, e As EventArgs) Handles manualData00.TextChanged, manualData01.TextChanged, manualData02.TextChanged, manualData03.TextChanged, manualData04.TextChanged, manualData05.TextChanged, manualData06.TextChanged, manualData07.TextChanged, manualData08.TextChanged, manualData09.TextChanged, manualData10.TextChanged, manualData11.TextChanged, manualData12.TextChanged, manualData13.TextChanged, manualData14.TextChanged, manualData15.TextChanged, manualData16.TextChanged, manualData17.TextChanged, manualData18.TextChanged, manualData19.TextChanged, manualData20.TextChanged, manualData21.TextChanged, manualData22.TextChanged, manualData23.TextChanged
        If syncing OrElse Not formOpened Then Exit Sub
        syncing = True
        ManualToUser()
        syncing = False
    End Sub

    Private Sub SaveCurrentConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveCurrentConfigurationToolStripMenuItem.Click
        SaveFileDialog1.Reset()
        SaveFileDialog1.Filter = "text files |*.txt"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then saveConfiguration(SaveFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' The configuration file: the 24 words generateEepromData builds, one 4-digit hex word a line.
    ''' </summary>
    Sub saveConfiguration(fileName As String)
        If SaveTextToFile(String.Join(vbCrLf, generateEepromData().Select(Function(w) w.ToString("X4"))) & vbCrLf, fileName) Then
            openFileName = fileName
            setTitle()
            Add("Configuration saved to " & fileName, False)
        Else
            Add("Could not save " & fileName, False)
        End If
    End Sub

    Private Sub LoadSavedConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadSavedConfigurationToolStripMenuItem.Click
        OpenFileDialog1.Reset()
        OpenFileDialog1.Filter = "text files |*.txt"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then openConfiguration(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' Reads a configuration file into the R/W EEPROM tab and the settings tabs; nothing is written
    ''' to the chip. A file in another format is refused and changes nothing.
    ''' </summary>
    Sub openConfiguration(fileName As String)
        Dim words = IO.File.ReadAllLines(fileName).Select(Function(l) l.Trim()).Where(Function(l) l <> "").ToArray()
        Dim word As Integer
        If words.Length <> numAddr OrElse Not words.All(Function(w) w.Length = 4 AndAlso Integer.TryParse(w, Globalization.NumberStyles.AllowHexSpecifier, Nothing, word)) Then
            Add(fileName & " is not a configuration file (24 lines of 4 hex digits): nothing was changed", False)
            Exit Sub
        End If
        showEepromData(words.Select(Function(w) HexToDecimal(w)).ToArray())
        openFileName = fileName
        setTitle()
        Add("Opened " & fileName, False)
    End Sub

    '///////////////////////////////////////////////////////////////////////////
    '//////////////////////////live data, I2C line buttons//////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Private Sub readDataOne_Click(sender As Object, e As EventArgs) Handles readDataOne.Click, ReadStatusOne.Click
        readLiveData()
    End Sub

    Private Sub ReadDataContinuous_CheckedChanged(sender As Object, e As EventArgs) Handles ReadDataContinuous.CheckedChanged
        ContinuousDataRead.Enabled = ReadDataContinuous.Checked
    End Sub

    Private Sub ContinuousDataRead_Tick(sender As Object, e As EventArgs) Handles ContinuousDataRead.Tick
        If Not readLiveData() Then ReadDataContinuous.Checked = False
    End Sub

    ''' <summary>
    ''' One multi-byte read of the live-data block, registers regSpeedReadback (120) to
    ''' regTemperature (156), into longRead (index = register - 120), shown on the top labels, the
    ''' Status tab, the plot, the IPD dial and the Lock Detect trace. False when the transfer failed.
    ''' </summary>
    Function readLiveData() As Boolean
        If Not CheckOrMakeConnection() Then Return False
        readReg(regSpeedReadback, 2 * longRead.Length)
        If Not adapterOK AndAlso Not offline.Checked Then Return False

        Dim speedHz As Double = toHz(longRead(0))
        SpeedStatus1.Text = "Speed = " + speedHz.ToString("0.0") + " Hz"
        SpeedStatus2.Text = "Speed = " + toRpm(speedHz).ToString("0") + " RPM"
        CurrentStatus.Text = "Current = " + toMilliamps(longRead(1)).ToString("0") + " mA"
        QCurrentStatus.Text = "Q current = " + toMilliamps(longRead(2)).ToString("0") + " mA"
        PhaseAngleStatus.Text = "Phase angle = " + longRead(135 - regSpeedReadback).ToString + " deg"
        AppliedDutyStatus.Text = "Applied duty = " + (longRead(134 - regSpeedReadback) * 100 / 511).ToString("0.0") + " %"

        ' Status tab: raw values as Button115_Click shows them, then converted.
        Dim boxes() As TextBox = {r128_DS, r129_DS, r130_DS, r131_DS, Nothing, r133_DS, r134_DS, TextBox29}
        For i = 0 To boxes.Length - 1
            Dim d As Integer = longRead(128 - regSpeedReadback + i)
            If boxes(i) IsNot Nothing Then boxes(i).Text = "0x" + d.ToString("X4") + ", " + d.ToString
        Next
        Dim motorHz As Double = toHz(longRead(128 - regSpeedReadback))
        Label47.Text = "= " + motorHz.ToString("0.0") + " Hz, " + toRpm(motorHz).ToString("0") + " RPM"
        Label48.Text = "= " + toMilliamps(longRead(129 - regSpeedReadback)).ToString("0") + " mA"
        Label46.Text = "= " + toMilliamps(longRead(130 - regSpeedReadback)).ToString("0") + " mA"
        Label88.Text = "= " + (longRead(131 - regSpeedReadback) / 5).ToString("0.0") + " V"
        Dim stateBits As Integer = longRead(132 - regSpeedReadback)
        Dim stateLabels() As Label = {ls0, ls1, ls2, ls3, ls4, ls5, ls6, ls7}
        For bit = 0 To 7
            stateLabels(bit).ForeColor = If((stateBits >> bit And 1) = 1, Color.Red, Color.DimGray)
        Next
        Dim faultLabels() As Label = {r1310, r1311, r1312, r1313, r1314, r1315}
        For bit = 10 To 15
            faultLabels(bit - 10).ForeColor = If((stateBits >> bit And 1) = 1, Color.Red, Color.Green)
        Next
        Label208.Text = "= " + (longRead(133 - regSpeedReadback) * 100 / 511).ToString("0.0") + " %"
        Label207.Text = "= " + (longRead(134 - regSpeedReadback) * 100 / 511).ToString("0.0") + " %"
        Label292.Text = "= " + longRead(135 - regSpeedReadback).ToString + " deg"
        Dim degC As Integer = getDegC(longRead(regTemperature - regSpeedReadback))
        Label253.Text = "= " + degC.ToString + " deg C"
        Label255.Text = "= " + (degC * 9 / 5 + 32).ToString("0") + " deg F"

        addPoint(0, speedHz, False)
        addPoint(1, toMilliamps(longRead(1)), False)
        addPoint(2, toMilliamps(longRead(2)), True)
        readAngle()
        read143()

        If longRead.All(Function(value) value = longRead(0)) Then
            Label278.Visible = True
            Button99.Visible = True
        End If
        Return True
    End Function

    ''' <summary>Speed counts to Hz, as timerSS_Tick and RatedSpeed_ValueChanged convert them.</summary>
    Function toHz(ByVal counts As Integer) As Double
        Return counts / Double.Parse(SpeedRatio.Text, Globalization.CultureInfo.InvariantCulture)
    End Function

    Function toRpm(ByVal hz As Double) As Double
        Return 60 * hz / Val(PolePairs.Text)
    End Function

    ''' <summary>Current counts to mA, as updateFormCurrentReferences converts them.</summary>
    Function toMilliamps(ByVal counts As Integer) As Double
        Return counts / (SenseResistor.Value / 125)
    End Function

    ''' <summary>
    ''' The Manual tab's line buttons, named "SCL s SDA d": regTestControl2 bit 0 is the SDA level,
    ''' bit 1 the SCL level, bit 2 drives the lines and bit 3 holds SCL low (Hold SCK low).
    ''' </summary>
    Private Sub lineLevels_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button3.Click, Button123.Click, Button121.Click
        Dim scl As Integer = If(sender Is Button3 OrElse sender Is Button121, 2, 0)
        Dim sda As Integer = If(sender Is Button123 OrElse sender Is Button121, 1, 0)
        highZ = False
        writeReg(regTestControl2, 2, 4 + scl + sda + If(CheckBox24.Checked, 8, 0))
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        highZ = True
        writeReg(regTestControl2, 2, If(CheckBox24.Checked, 8, 0))
    End Sub

    Private Sub ExitI2CMode_Click(sender As Object, e As EventArgs) Handles Button22.Click, Button227.Click
        writeReg(regTestControl1, 2, 0)
    End Sub

    Private Sub CheckBox24_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox24.CheckedChanged
        Dim d As Integer = readReg(regTestControl2, 2)
        writeReg(regTestControl2, 2, If(CheckBox24.Checked, d Or 8, d And Not 8))
    End Sub

End Class
