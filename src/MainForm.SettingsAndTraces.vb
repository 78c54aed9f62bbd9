' Recomputes the unit-labelled readouts beside the setup controls whenever a value changes, and
' enables or disables panels to match the chosen speed, brake and startup modes. It also keeps
' rolling, timestamped sample histories (plot lines, angle, lock) in fixed arrays that shift one
' slot per new sample, and paints a needle dial and a scrolling angle trace from them. Register
' reads through readReg and the longRead cache feed those histories, and each follow-up step runs
' only while adapterOK stays true. SenseResistor.ValueChanged is handled by three methods here, so
' one change refreshes several labels and boxes.
Option Explicit On
Imports System.Math
Imports System.IO
Partial Public Class MainForm

    ''' <summary>
    ''' Drops every listed font by one point and scales the form by about 1/1.1; passing False
    ''' changes the layout without moving the userScale step counter.
    ''' </summary>
    Sub smaller(Optional ByRef doUpdateUser As Boolean = True)
        If doUpdateUser Then userScale -= 1
        Me.Font = New Font(Me.Font.FontFamily, Me.Font.SizeInPoints - 1)
        DialogHistory.Font = New Font(DialogHistory.Font.FontFamily, DialogHistory.Font.SizeInPoints - 1)
        DialogInfo.Font = New Font(DialogInfo.Font.FontFamily, DialogInfo.Font.SizeInPoints - 1)
        DialogError.Font = New Font(DialogError.Font.FontFamily, DialogError.Font.SizeInPoints - 1)
        MessageConsole_DS.Font = New Font(MessageConsole_DS.Font.FontFamily, MessageConsole_DS.Font.SizeInPoints - 1)
        MenuStrip1.Font = New Font(MenuStrip1.Font.FontFamily, MenuStrip1.Font.SizeInPoints - 1)

        Me.Scale(New System.Drawing.SizeF(0.90909094!, 0.90909094!))
    End Sub

    Function dontSkip(ByVal q As Object)
        ' Both comparisons are evaluated because And does not short-circuit; for whole numbers
        ' only 8 through 22 give True, and the untyped q is compared late-bound.
        Return q > 7 And q < 23
    End Function

    Private Sub TrackBar13_Scroll_1(sender As Object, e As EventArgs) Handles TrackBar13_DS.ValueChanged
        Label124.Text = "= " + TrackBar13_DS.Value.ToString
    End Sub

    Private Sub IpdCurrentThreshold_ValueChanged(sender As Object, e As EventArgs) Handles IpdCurrentThreshold.ValueChanged, SenseResistor.ValueChanged
        ' Runs on either control's change, e.g. threshold 64 and SenseResistor 37 give 64*0.015625
        ' = 1, /14.45 = 0.0692, /(37/3.7 = 10), *1000 = "6.92 A".
        Label67.Text = "= " + (IpdCurrentThreshold.Value * 0.015625 / 14.45 / (SenseResistor.Value / 3.7) * 1000).ToString("0.00") + " A"
    End Sub

    Private Sub TrackBar8_Scroll(sender As Object, e As EventArgs) Handles TrackBar8_DS.ValueChanged
        Label37.Text = "= " + TrackBar8_DS.Value.ToString
    End Sub

    Private Sub RatedSpeed_ValueChanged(sender As Object, e As EventArgs) Handles RatedSpeed.ValueChanged, PolePairs.TextChanged
        ' SpeedRatio is parsed with the invariant culture so "." is its decimal separator on any
        ' locale, and Double.Parse throws on empty or non-numeric text; RatedSpeed 200, ratio "2"
        ' and 2 pole pairs give 100 Hz, 3000 RPM and an over-speed limit of 200 Hz.
        Label98.Text = "= " + (RatedSpeed.Value / Double.Parse(SpeedRatio.Text, Globalization.CultureInfo.InvariantCulture)).ToString("0.0") + " Hz"
        Label209.Text = "= " + (60 * RatedSpeed.Value / Double.Parse(SpeedRatio.Text, Globalization.CultureInfo.InvariantCulture) / Val(PolePairs.Text)).ToString("0.0") + " RPM"
        Label239.Text = "Over-speed fault" + vbCrLf + "> " + (2 * RatedSpeed.Value / Double.Parse(SpeedRatio.Text, Globalization.CultureInfo.InvariantCulture)).ToString("0.0") + " Hz" + vbCrLf + "(2x the rated speed)"
    End Sub

    Private Sub AccelerationAtStartup_ValueChanged(sender As Object, e As EventArgs) Handles AccelerationAtStartup.ValueChanged, AccelRange_High.CheckedChanged
        ' The high range uses a step 64 times coarser, e.g. a value of 10 reads "32.00 Hz/s" when
        ' high and "0.50 Hz/s" otherwise.
        If AccelRange_High.Checked Then Label115.Text = "= " + (AccelerationAtStartup.Value * 3.2).ToString("0.00") + " Hz/s" Else Label115.Text = "= " + (AccelerationAtStartup.Value * 0.05).ToString("0.00") + " Hz/s"
    End Sub

    Private Sub MotorResistance_ValueChanged(sender As Object, e As EventArgs) Handles MotorResistance.ValueChanged, TextBox8_DS.TextChanged
        ' Val returns 0 for non-numeric text, and TextBox8_DS is rewritten by
        ' updateResistorRatioTB, so this label also follows sense resistor and rated voltage
        ' changes.
        Label119.Text = "= " + (MotorResistance.Value / Val(TextBox8_DS.Text)).ToString("0.00") + " ohms"
    End Sub

    Private Sub RatedCurrent_ValueChanged(sender As Object, e As EventArgs) Handles RatedCurrent.ValueChanged
        updateFormCurrentReferences()
    End Sub

    ''' <summary>
    ''' Turns RatedCurrent into a count scaled by SenseResistor/125 and labels every startup and
    ''' braking limit as a multiple of it; SenseResistor 250 and RatedCurrent 2000 give a count of
    ''' 1000, shown as "1.000 A", with the 1/4x option at "250 mA".
    ''' </summary>
    Sub updateFormCurrentReferences()
        Dim senseResistance As Double = SenseResistor.Value / 125
        Dim RatedCurrentCount As Double = RatedCurrent.Value / senseResistance
        Label127.Text = "= " + ampsMilliamps(RatedCurrentCount)
        StartupCurrentLimit_1_4.Text = "1/4x (" + threeSigDig(2 * RatedCurrentCount / 8) + ")"
        StartupCurrentLimit_3_8.Text = "3/8x (" + threeSigDig(3 * RatedCurrentCount / 8) + ")"
        StartupCurrentLimit_1_2.Text = "1/2x (" + threeSigDig(4 * RatedCurrentCount / 8) + ")"
        StartupCurrentLimit_5_8.Text = "5/8x (" + threeSigDig(5 * RatedCurrentCount / 8) + ")"
        StartupCurrentLimit_3_4.Text = "3/4x (" + threeSigDig(6 * RatedCurrentCount / 8) + ")"
        StartupCurrentLimit_7_8.Text = "7/8x (" + threeSigDig(7 * RatedCurrentCount / 8) + ")"
        StartupCurrentLimit_1.Text = "1x (" + threeSigDig(1 * RatedCurrentCount) + ")"
        StartupCurrentLimit_2.Text = "2x (" + threeSigDig(2 * RatedCurrentCount) + ")"
        SafeBraking_1x.Text = "1x (" + threeSigDig(1 * RatedCurrentCount) + ")"
        SafeBraking_2x.Text = "2x (" + threeSigDig(2 * RatedCurrentCount) + ")"
        SafeBraking_4x.Text = "4x (" + threeSigDig(4 * RatedCurrentCount) + ")"
        SafeBraking_8x.Text = "8x (" + threeSigDig(8 * RatedCurrentCount) + ")"
    End Sub

    'below outputs a string with a max of 3 digits
    Function threeSigDig(ByVal i As Double) As String
        ' Picks the format by magnitude so about three digits show, e.g. 500 gives "500 mA", 1500
        ' gives "1.50 A", 25000 gives "25.0 A" and 150000 gives "150 A"; negative values fall into
        ' the milliamp branch.
        Dim result As String
        If i < 1000 Then
            result = i.ToString("0") + " mA"
            Return result
        End If
        If i < 10000 Then
            result = (i / 1000).ToString("0.00") + " A"
            Return result
        End If
        If i < 100000 Then
            result = (i / 1000).ToString("0.0") + " A"
            Return result
        End If
        result = (i / 1000).ToString("0") + " A"
        Return result
    End Function

    ''' <summary>
    ''' Unlike threeSigDig, amps always get three decimals, e.g. 2500 gives "2.500 A".
    ''' </summary>
    Function ampsMilliamps(ByVal i As Double) As String
        Dim result As String
        If i < 1000 Then
            result = i.ToString("0") + " mA"
            Return result
        End If
        result = (i / 1000).ToString("0.000") + " A"
        Return result
    End Function


    Private Sub SenseResistor_ValueChanged(sender As Object, e As EventArgs) Handles SenseResistor.ValueChanged
        ' A SenseResistor value of 37 shows "10.0 mohms"; the three calls after it refresh the
        ' current labels, the gauge scale and the voltage-to-current ratio box, which all derive
        ' from this control.
        Dim senseResistance As Double = SenseResistor.Value / 3.7
        Label171.Text = "= " + senseResistance.ToString("0.0") + " mohms"

        updateFormCurrentReferences()
        updateGaugeScale()
        updateViRatioTB()
    End Sub

    Private Sub RatedVoltage_ValueChanged(sender As Object, e As EventArgs) Handles RatedVoltage.ValueChanged
        ' The label is RatedVoltage divided by 5, e.g. 100 shows "20.0 V".
        Label175.Text = "= " + (50 * RatedVoltage.Value / 250).ToString("0.0") + " V"
        updateViRatioTB()
    End Sub

    Sub updateViRatioTB()

        ' Recomputed from both RatedVoltage and SenseResistor handlers so the box follows either
        ' one, e.g. 100 and 250 give "0.40".
        VbbCurrentRatio_DS.Text = (RatedVoltage.Value / SenseResistor.Value).ToString("0.00")
    End Sub

    Private Sub TrackBar27_Scroll(sender As Object, e As EventArgs) Handles TrackBar27_DS.ValueChanged
        Label177.Text = "= " + TrackBar27_DS.Value.ToString
    End Sub

    Private Sub SlightMoveControlDemand_ValueChanged(sender As Object, e As EventArgs) Handles SlightMoveControlDemand.ValueChanged
        ' A value of 0 reads 2.4 % and each step adds 3.2 points; the number is not formatted, so
        ' every digit of the Double result is shown.
        Label189.Text = "= " + (2.4 + SlightMoveControlDemand.Value * 3.2).ToString + " %"
    End Sub

    Private Sub CissFalling_ValueChanged(sender As Object, e As EventArgs) Handles CissFalling.ValueChanged
        Label187.Text = "= " + CissFalling.Value.ToString
    End Sub

    Private Sub CissRising_ValueChanged(sender As Object, e As EventArgs) Handles CissRising.ValueChanged
        Label299.Text = "= " + CissRising.Value.ToString
    End Sub

    Private Sub SpeedResponseTimeConstant_FreqToRPM_ValueChanged(sender As Object, e As EventArgs) Handles SpeedResponseTimeConstant_FreqToRPM.ValueChanged, DigitalSpeedMode_Clock.CheckedChanged, PolePairs.TextChanged
        ' The same control means a time constant in normal mode, e.g. 30 gives "2.00 sec", and a
        ' frequency-to-speed ratio in clock mode, e.g. 60 with 4 pole pairs gives "15.00 RPM/Hz".
        If Not DigitalSpeedMode_Clock.Checked Then
            Label199.Text = (SpeedResponseTimeConstant_FreqToRPM.Value / 15).ToString("0.00") + " sec"
            Label201.Text = "Speed response" + vbCrLf + "time constant"
        Else
            ' Val gives 0 for empty or non-numeric text, so this check also stops a division by
            ' zero.
            If (Val(PolePairs.Text) > 0) Then
                Label199.Text = (SpeedResponseTimeConstant_FreqToRPM.Value / Val(PolePairs.Text)).ToString("0.00") + " RPM/Hz"
            Else
                Label199.Text = "set pole pairs"
            End If
            Label201.Text = "Frequency to" + vbCrLf + "speed ratio"
        End If
    End Sub

    Function SaveTextToFile(ByVal strData As String,
                            ByVal FullPath As String,
                            Optional ByVal ErrInfo As String = "") As Boolean
        ' Opening a StreamWriter on a path creates or overwrites the file; an exception from
        ' opening, writing or closing skips the True assignment, so the result is False.
        Dim bAns As Boolean = False
        Dim objReader As StreamWriter
        Try
            objReader = New StreamWriter(FullPath)
            objReader.Write(strData)
            objReader.Close()
            bAns = True
        Catch Ex As Exception
            ErrInfo = Ex.Message
        End Try
        Return bAns
    End Function

    Private Sub TrackBar34_Scroll(sender As Object, e As EventArgs) Handles TrackBar34_DS.ValueChanged
        Label232.Text = "= " + TrackBar34_DS.Value.ToString
    End Sub

    Private Sub Label158_Click(sender As Object, e As EventArgs) Handles Label158.Click
        ' The RefreshPlot timer then repaints the dialog on each Tick.
        DialogPlot.Show()
        DialogPlot.Focus()
        RefreshPlot.Enabled = True
    End Sub

    Sub addPoint(ByVal whichLine As Integer, ByVal data As Double, ByVal doRedrawPlot As Boolean)
        Dim absoluteOutOfRangeFactor As Double = 1.05

        If DialogPlot.AutoYaxisScaleToolStripMenuItem.Checked Then
            If whichLine = 0 Then
                If (data * absoluteOutOfRangeFactor) > DialogPlot.yMaxVar1 Then
                    DialogPlot.yMaxVar1 = data * absoluteOutOfRangeFactor
                    DialogPlot.yMax1.Text = (data * absoluteOutOfRangeFactor).ToString("0")
                End If
            Else
                If (data * absoluteOutOfRangeFactor) > DialogPlot.yMaxVar2 Then
                    DialogPlot.yMaxVar2 = data * absoluteOutOfRangeFactor
                    DialogPlot.yMax2.Text = (data * absoluteOutOfRangeFactor).ToString("0")
                End If
            End If
        End If

        ' Entry 0 is newest; the shift drops entry 2000, so each line needs at least 2001 slots.
        For i As Integer = 2000 To 1 Step -1
            dataPoints(whichLine, i) = dataPoints(whichLine, i - 1)
        Next
        ' Ticks count 100 ns units, so dividing by 10000 gives milliseconds, measured from
        ' startMs.
        Dim deltaT As Double = Now.Ticks / 10000 - startMs  'store new data elapsed ms
        ' Point stores Integers, so the elapsed time and the sample are rounded to whole numbers.
        dataPoints(whichLine, 0) = New Point(deltaT, data)    'store new data
        numPoints(whichLine) += 1

        ' A count reaching 2001 falls back to 1999, so it never exceeds the 2000 entries the paint
        ' code reads.
        If numPoints(whichLine) > 2000 Then numPoints(whichLine) -= 2
        If doRedrawPlot Then DialogPlot.Refresh()
    End Sub


    Private Sub RefreshPlot_Tick(sender As Object, e As EventArgs) Handles RefreshPlot.Tick
        DialogPlot.Refresh()
    End Sub

    Private Sub updateResistorRatioTB(sender As Object, e As EventArgs) Handles SenseResistor.ValueChanged, RatedVoltage.ValueChanged
        ' Because cRef is RatedVoltage/10, the voltage cancels and the box shows
        ' 5120/SenseResistor, e.g. 250 gives "20.5"; writing it fires TextBox8_DS.TextChanged,
        ' which updates the motor resistance label.
        Dim Vref As Double = 4.096
        Dim _Vdc_ADC_counts As Double
        Dim effectiveRS As Double = SenseResistor.Value / 125
        Dim cRef As Double = 50 * RatedVoltage.Value / 250 / 2
        _Vdc_ADC_counts = RatedVoltage.Value * Vref / effectiveRS / cRef
        TextBox8_DS.Text = _Vdc_ADC_counts.ToString("0.0")
    End Sub

    Public Function CDeci(ByRef s As String) As Double
        '********************************************************************************
        'Purpose: Converts Binary Strings To Decimal Numbers.
        'Relies: Nothing
        '********************************************************************************
        Dim ctr As Long
        ' Each character from the right is weighted by 2 to its position, e.g. "101" gives 5;
        ' empty text returns 0, CDbl throws on a non-digit, and digits above 1 are still summed,
        ' so "12" gives 4.
        CDeci = 0
        For ctr = 0 To Len(s) - 1
            CDeci = CDeci + CDbl(Mid$(s, Len(s) - ctr, 1)) * 2 ^ ctr
        Next
    End Function


    Public Function CBin(n As Double) As String
        '********************************************************************************
        'Purpose: Converts Decimal Numbers To Binary Strings/Numbers.
        'Relies: Nothing
        'Notes: * Binary Value Is Calculated To The Nearest Integer.
        '********************************************************************************
        Dim lngF As Double, lngN As Long, lngI As Double
        Dim strB As Long

        ' Math.Round rounds halves to even, so 2.5 becomes 2; negative input skips the loop and
        ' returns "0".
        n = Math.Round(n)
        If n = 0 Then
            CBin = "0"
        Else
            If n > 0 Then
                ' The start power comes from a rounded log, which can overshoot by one, e.g. 6
                ' starts at 8; strB is a Long, so the leading 0 that produces is lost when the
                ' digits are converted back to a number.
                lngF = 2 ^ CLng(Math.Log(n) / Math.Log(2) + 0.1)
                lngI = lngF
                Do While lngI >= 1
                    lngN = Fix(n / lngI)
                    ' Each append goes through a string and back to Long, so 3 builds "0", then 1,
                    ' then 11; input of 2^19 or more needs 20 digits and overflows the Long.
                    strB = CStr(strB) & CStr(lngN)
                    n = n - lngI * lngN
                    lngI = lngI / 2
                Loop
            End If
            CBin = strB.ToString
        End If
    End Function

    Public Function CBinS16(ByVal n As Double) As String
        '********************************************************************************
        'Purpose: Converts Decimal Numbers To Binary Strings/Numbers.
        'Relies: Nothing
        '********************************************************************************
        Dim lngF As Double
        Dim strB As String = Nothing
        Dim i As Double
        ' Always emits 16 digits from 2^15 down, e.g. 5 gives "0000000000000101"; starting from
        ' Nothing acts like an empty string, and only 0 to 65535 yields plain binary, since 65536
        ' gives a leading "2" and negatives give minus signs.
        lngF = 2 ^ 15
        i = lngF
        Do While i >= 1
            strB = strB & Fix(n / i)
            n = n - i * Fix(n / i)
            i = i / 2
        Loop
        Return strB
    End Function

    Function getDegC(ByVal num) As Integer
        ' num is untyped and CInt rounds the difference, e.g. 78 gives 25.
        Return CInt(num - 53)
    End Function

    Private Sub SpeedMode_CheckedChanged(sender As Object, e As EventArgs) Handles SpeedControl_OpenLoop.CheckedChanged, DigitalSpeedMode_PWM.CheckedChanged, SpdMode_Digital.CheckedChanged

        ' Panel98 is enabled only outside analog mode, and Panel29 only when digital PWM speed
        ' input is also chosen.
        If SpdMode_Analog.Checked Then
            Panel98.Enabled = False
            Panel29.Enabled = False
        Else
            Panel98.Enabled = True

            If DigitalSpeedMode_PWM.Checked Then
                Panel29.Enabled = True
            Else
                Panel29.Enabled = False
            End If
        End If

        ' Closed loop enables Panel85 and disables Panel68 and Panel66; open loop swaps all three.
        If SpeedControl_ClosedLoop.Checked Then
            Panel68.Enabled = False
            Panel66.Enabled = False
            Panel85.Enabled = True
        Else
            Panel68.Enabled = True
            Panel66.Enabled = True
            Panel85.Enabled = False
        End If

    End Sub

    Private Sub BrakeMode_WhenSafe_CheckedChanged(sender As Object, e As EventArgs) Handles BrakeMode_WhenSafe.CheckedChanged
        If BrakeMode_WhenSafe.Checked Then
            Panel16.Enabled = True
        Else
            Panel16.Enabled = False
        End If
    End Sub

    Private Sub StartupMode_CheckedChanged(sender As Object, e As EventArgs) Handles StartupMode_6pulseIpd.CheckedChanged, StartupMode_AlignGo.CheckedChanged, StartupMode_2pulseIpd.CheckedChanged, StartupMode_SlightMove.CheckedChanged
        ' The tab is found by its caption, so renaming "IPD" would leave it enabled in
        ' align-and-go mode.
        For Each tab As TabPage In TabControl1.TabPages
            If tab.Text = "IPD" Then tab.Enabled = Not StartupMode_AlignGo.Checked
        Next
        RadioButton107.Enabled = Not StartupMode_6pulseIpd.Checked
        RadioButton111.Enabled = Not StartupMode_SlightMove.Checked

        ' Button115 reads registers 140, 151 and 152, and is blocked in 6-pulse IPD and
        ' slight-move startup.
        Button115.Enabled = Not (StartupMode_6pulseIpd.Checked Or StartupMode_SlightMove.Checked)

        Panel55.Enabled = StartupMode_6pulseIpd.Checked Or StartupMode_2pulseIpd.Checked
        Panel1.Enabled = StartupMode_6pulseIpd.Checked Or StartupMode_2pulseIpd.Checked
        Panel90.Enabled = StartupMode_SlightMove.Checked
    End Sub

    Private Sub DigitalSpeedMode_Clock_CheckedChanged(sender As Object, e As EventArgs) Handles DigitalSpeedMode_Clock.CheckedChanged
        If DigitalSpeedMode_Clock.Checked Then
            ' Checking closed loop unchecks open loop if it was set, which reruns the panel logic
            ' in SpeedMode_CheckedChanged. Panel97 stays disabled while clock mode is on.
            SpeedControl_ClosedLoop.Checked = True
            Panel97.Enabled = False
        Else
            Panel97.Enabled = True
        End If
    End Sub

    Private Sub enableMultiClick(sender As Object, e As EventArgs) Handles Button99.Click
        enableMulti()
    End Sub
    ''' <summary>
    ''' The button and its label are hidden once the register write starts, so it cannot be clicked
    ''' again; disableMulti issues the same write.
    ''' </summary>
    Sub enableMulti()
        Button99.Visible = False
        Label278.Visible = False
        write166()
    End Sub
    Sub disableMulti()
        write166()
    End Sub

    Sub write166()
        ' The write is skipped when no connection can be made, and nothing reports that.
        If CheckOrMakeConnection() Then
            writeReg(regTestControl1, 2, 16)
        End If
    End Sub

    Private Sub Button115_Click(sender As Object, e As EventArgs) Handles Button115.Click

        Dim d As Integer = 0
        ' Each later read happens only if adapterOK is still true after the one before, so a
        ' failed read stops the chain; values show as hex and decimal, e.g. 300 gives "0x012C,
        ' 300".
        d = readReg(140, 2)
        TextBox28.Text = "0x" + d.ToString("X4") + ", " + d.ToString
        If adapterOK Then
            angle = d
            addAnglePoint(angle)
            DoubleBufferPanel1.Refresh()
            Dim d2 As Integer
            d = readReg(151, 2)
            TextBox7.Text = "0x" + d.ToString("X4") + ", " + d.ToString
            If adapterOK Then
                d2 = readReg(152, 2)
                TextBox27.Text = "0x" + d2.ToString("X4") + ", " + d2.ToString
                If adapterOK Then
                    ' d now holds register 151; a negative difference turns the label green, and
                    ' zero or positive turns it blue.
                    Dim deltaTorqueI As Integer = d - d2
                    Label287.Text = deltaTorqueI.ToString
                    If deltaTorqueI < 0 Then
                        Label287.ForeColor = Color.Green
                    Else
                        Label287.ForeColor = Color.Blue
                    End If
                End If

            End If
        End If

    End Sub

    Sub readAngle()
        If CheckOrMakeConnection() = True Then
            Dim d As Integer = 0
            ' Slot 20 of the longRead cache is shown here instead of a fresh register read.
            d = longRead(20)
            TextBox28.Text = "0x" + d.ToString("X4") + ", " + d.ToString
            If adapterOK Then
                angle = d
                addAnglePoint(angle)
                DoubleBufferPanel1.Refresh()
            End If
        End If
    End Sub

    Private Sub DoubleBufferPanel1_Paint(sender As Object, e As PaintEventArgs) Handles DoubleBufferPanel1.Paint
        Dim textboxMargin As Integer = 4
        Dim radius As Integer = textboxMargin
        Dim penBlack As New Pen(Drawing.Color.Black, 1)
        Dim penBlue As New Pen(Drawing.Color.MediumBlue, 3)
        Dim solidBrush_Blue As New SolidBrush(Drawing.Color.Blue)
        ' The dial fills the panel less a 4-pixel margin on each side, and the center is rounded
        ' to whole pixels.
        Dim wid As Integer = (DoubleBufferPanel1.Width - 2 * radius)
        Dim hei As Integer = DoubleBufferPanel1.Height - 2 * radius
        Dim centerX As Integer = wid / 2 + radius
        Dim centerY As Integer = hei / 2 + radius
        'outer box:
        e.Graphics.DrawEllipse(penBlack, radius, radius, wid, hei)
        'pointer:
        Dim angle2 As Double = angle * (System.Math.PI / 180)
        ' Zero degrees points right and angles turn counterclockwise because y is subtracted on
        ' screen, e.g. 90 points straight up.
        Dim x2 As Double = Cos(angle2) * (wid / 2)
        Dim y2 As Double = Sin(angle2) * (hei / 2)
        e.Graphics.DrawLine(penBlue, centerX, centerY, CInt(centerX + x2), CInt(centerY - y2))
        'Circle around tip:
        e.Graphics.FillEllipse(solidBrush_Blue, CInt(centerX - textboxMargin / 2), CInt(centerY - textboxMargin / 2), textboxMargin, textboxMargin)
        ' Dots 4 pixels across mark the center and the needle tip.
        e.Graphics.FillEllipse(solidBrush_Blue, CInt(centerX + x2 - textboxMargin / 2), CInt(centerY - y2 - textboxMargin / 2), textboxMargin, textboxMargin)
        e.Graphics.DrawEllipse(penBlue, CInt(centerX - textboxMargin / 2), CInt(centerY - textboxMargin / 2), textboxMargin, textboxMargin)
        e.Graphics.DrawEllipse(penBlue, CInt(centerX + x2 - textboxMargin / 2), CInt(centerY - y2 - textboxMargin / 2), textboxMargin, textboxMargin)
        penBlack.Dispose()
        penBlue.Dispose()
        solidBrush_Blue.Dispose()
    End Sub

    ''' <summary>
    ''' This uses the same history scheme as addPoint, for the angle series, so angleDataPoints
    ''' needs at least 2001 entries.
    ''' </summary>
    Sub addAnglePoint(ByVal data As Integer)
        For i As Integer = 2000 To 1 Step -1
            angleDataPoints(i) = angleDataPoints(i - 1)
        Next
        Dim deltaT As Double = Now.Ticks / 10000 - angleStartMs   'store new data elapsed ms
        angleDataPoints(0) = New Point(deltaT, data)    'store new data
        angleNumPoints += 1
        ' Same cap as addPoint, and the trace panel is repainted for every new sample.
        If angleNumPoints > 2000 Then angleNumPoints -= 2
        DoubleBufferPanel2.Refresh()
    End Sub

    Private Sub DoubleBufferPanel2_Paint(sender As Object, e As PaintEventArgs) Handles DoubleBufferPanel2.Paint

        ' The axis lengths are shared fields recomputed from the panel size on each paint.
        xAxisLength = DoubleBufferPanel2.Width - Origin.X - 3
        yAxisLength = DoubleBufferPanel2.Height - Origin.Y - 3
        Dim penBlack As New Pen(Color.FromArgb(255, 0, 0, 0), 2)
        Dim penLtGray As New Pen(Color.FromArgb(255, 220, 220, 220), 1)
        Dim numGridLinesX As Integer = angleSeconds
        ' This is the grid step in seconds, rounded to even: 10 gives 2, 20 gives 2, 30 gives 4.
        ' angleSeconds must be at least 1, since it is also a divisor below.
        Dim d As Integer = (5 + numGridLinesX) / 10
        e.Graphics.DrawLine(penBlack, Origin.X, Origin.Y, Origin.X, Origin.Y + yAxisLength)
        e.Graphics.DrawLine(penBlack, Origin.X, Origin.Y + yAxisLength, Origin.X + xAxisLength, Origin.Y + yAxisLength)
        'grid lines:
        For i As Integer = 0 To 6
            ' Seven horizontal lines split the height into sixths, top to bottom.
            Dim y1 As Integer = Origin.Y + i * yAxisLength / 6
            Dim y2 As Integer = Origin.Y + i * yAxisLength / 6
            e.Graphics.DrawLine(penLtGray, Origin.X + xAxisLength, y1, Origin.X, y2)
        Next
        ' Vertical lines run from the right edge leftward every d seconds, so 10 seconds gives
        ' lines at 10, 8, 6, 4 and 2.
        For i As Integer = numGridLinesX To 1 Step -d
            Dim x1 As Integer = Origin.X + i * xAxisLength / numGridLinesX
            Dim x2 As Integer = Origin.X + i * xAxisLength / numGridLinesX
            e.Graphics.DrawLine(penLtGray, x1, Origin.Y + yAxisLength, x2, Origin.Y)
        Next
        'tick marks:
        For i As Integer = 0 To 5
            ' Only six ticks are drawn, because the seventh position is the x axis itself.
            Dim y1 As Integer = Origin.Y + i * yAxisLength / 6
            Dim y2 As Integer = Origin.Y + i * yAxisLength / 6
            e.Graphics.DrawLine(penBlack, Origin.X + 4, y1, Origin.X, y2)
        Next
        For i As Integer = numGridLinesX To 1 Step -d
            Dim x1 As Integer = Origin.X + i * xAxisLength / numGridLinesX
            Dim x2 As Integer = Origin.X + i * xAxisLength / numGridLinesX
            e.Graphics.DrawLine(penBlack, x1, Origin.Y + yAxisLength, x2, Origin.Y + yAxisLength - 4)
        Next
        penBlack.Dispose()
        penLtGray.Dispose()
        ' A negative ms-per-pixel value puts newer points further right. With angleSeconds = 10
        ' and a 500 px axis it is -20, so a point 2000 ms old lands 100 px left of the right edge.
        Dim timeFactor As Double = -angleSeconds * 1000 / xAxisLength 'ms per pixel
        ' The paint time is kept in shared fields, and each point's x is measured from it.
        ticksToUse = Now.Ticks
        Dim dt As Long = CType(ticksToUse / 10000 - angleStartMs, Long)
        lastPaintMs = dt
        If angleNumPoints < 2 Then Exit Sub
        Dim lastTime As Long = angleDataPoints(angleNumPoints - 1).X
        Dim ts2 As Long = dt - lastTime
        ' The oldest points sit at the end; they are dropped while they are older than the window
        ' or still zero (never filled). Trimmed slots stay in the array but lie beyond the count.
        Do While lastTime = 0 Or ts2 > angleSeconds * 1000
            angleNumPoints -= 1
            If angleNumPoints <= 0 Then Exit Do
            lastTime = angleDataPoints(angleNumPoints - 1).X
            ts2 = dt - lastTime
        Loop
        Dim x As Integer
        Dim y As Integer
        If angleNumPoints < 2 Then Exit Sub
        Dim points(angleNumPoints - 1) As Point
        For i As Integer = 0 To (angleNumPoints - 1)
            x = Origin.X + xAxisLength + ((dt - angleDataPoints(i).X) / timeFactor)
            ' Angles from 0 to 359 span the height with 0 at the bottom, e.g. 180 lands near the
            ' middle; values outside that range are clamped to the axis.
            y = Origin.Y + yAxisLength - CInt(angleDataPoints(i).Y * yAxisLength / 359)
            If y < Origin.Y Then y = Origin.Y Else If y > Origin.Y + yAxisLength Then y = Origin.Y + yAxisLength
            points(i) = New Point(x, y)
        Next

        Dim penGraph As New Pen(Color.FromArgb(255, 10, 10, 250), CSng(lineWidth))
        ' DrawLines needs at least two points, which the count checks above ensure.
        e.Graphics.DrawLines(penGraph, points)
        penGraph.Dispose()
    End Sub

    Private Sub Button118_Click(sender As Object, e As EventArgs) Handles Button118.Click
        ' Cache slots 24 and 23 are filled from registers 144 and 143 before read143 displays
        ' them.
        longRead(24) = readReg(144, 2)
        longRead(23) = readReg(143, 2)
        read143()
    End Sub

    Sub read143()
        ' adapterOK here reflects the last readReg in Button118, since reading the cache does not
        ' touch the adapter; slot 24 is kept in ref144 and slot 23 is plotted.
        Dim d As Integer = 0
        d = longRead(24)
        TextBox35.Text = "0x" + d.ToString("X4") + ", " + d.ToString
        If adapterOK Then
            ref144 = d
            d = longRead(23)
            TextBox36.Text = "0x" + d.ToString("X4") + ", " + d.ToString
            If adapterOK Then
                addLockPoint(d)
            End If
        End If
    End Sub

    Sub addLockPoint(ByVal data As Integer)
        ' Same shifting history as addPoint, so lockDataPoints needs at least 2001 entries; each
        ' sample repaints DoubleBufferPanel7.
        For i As Integer = 2000 To 1 Step -1
            lockDataPoints(i) = lockDataPoints(i - 1)
        Next
        Dim deltaT As Double = Now.Ticks / 10000 - lockStartMs   'store new data elapsed ms
        lockDataPoints(0) = New Point(deltaT, data)    'store new data
        lockNumPoints += 1
        If lockNumPoints > 2000 Then lockNumPoints -= 2
        DoubleBufferPanel7.Refresh()
    End Sub

End Class
