' Runs bench tests on a motor driver reached over a serial port, draws a live plot of recent data,
' and exports settings and CSV data to files. Two form timers act as state machines that re-arm
' themselves after each tick: one cycles the PWM control on and off and counts startups whose
' measured speed lands in a window, and the other alternates register writes while a checkbox is
' held. The plot trims shared point data on every paint, so a later paint sees only what earlier
' ones kept. While the register loop runs, preventChange makes the Selecting handler refuse tab
' changes. Settings export opens a numbered file into the FileNo field, walks the control tree
' recursively writing selected values, then closes it.
Imports System.IO.Ports
Partial Public Class MainForm

    ''' <summary>
    ''' Register addresses passed to readReg and writeReg, which take a two-byte width here.
    ''' </summary>
    Const regSpeedReadback As Integer = &H78
    Const regPwmDutyI2c As Integer = &H51

    Private Sub DoubleBufferPanel7_Paint(sender As Object, e As PaintEventArgs) Handles DoubleBufferPanel7.Paint
        'style
        lockXAxisLength = DoubleBufferPanel7.Width - Origin.X - 3
        lockYAxisLength = DoubleBufferPanel7.Height - Origin.Y - 3
        Dim axisPen As New Pen(Color.FromArgb(255, 0, 0, 0), 2) 'black, thick
        Dim gridPen As New Pen(Color.FromArgb(255, 220, 220, 220), 1) 'grey
        Dim gridPenRed As New Pen(Color.FromArgb(255, 220, 50, 50), 1) 'red-ish

        'draw axes
        Dim secondsF As Integer = lockSeconds
        ' VB's / yields a Double that is rounded to even when stored as Integer: 30 seconds gives
        ' 3.5 and a step of 4, while 20 seconds gives 2.5 and a step of 2.
        Dim notchX As Integer = ((5 + secondsF) / 10) 'step between tick marks (on x axis)

        e.Graphics.DrawLine(axisPen, Origin.X, Origin.Y, Origin.X, Origin.Y + lockYAxisLength)
        e.Graphics.DrawLine(axisPen, Origin.X, Origin.Y + lockYAxisLength, Origin.X + lockXAxisLength, Origin.Y + lockYAxisLength)
        'draw value guidelines + y axis labels
        For i As Integer = 0 To 8
            Dim y1, y2 As Int32
            ' Nine horizontal guidelines split the height into eighths. i = 1 and i = 7 lie one
            ' eighth below the top and one eighth above the bottom, which is where the value
            ' scaling below puts 2 × ref144 and ref144 / 2.
            y1 = Origin.Y + i * lockYAxisLength / 8
            y2 = Origin.Y + (i) * lockYAxisLength / 8
            If ((i = 1) Or (i = 7)) Then ' red lines for min and max rpm
                e.Graphics.DrawLine(gridPenRed, Origin.X + lockXAxisLength, y1, Origin.X, y2)
            Else
                e.Graphics.DrawLine(gridPen, Origin.X + lockXAxisLength, y1, Origin.X, y2)
            End If
        Next
        'draw x tick marks
        For i As Integer = secondsF To 1 Step -notchX
            Dim x1, x2 As Int32
            x1 = Origin.X + i * lockXAxisLength / secondsF
            x2 = Origin.X + i * lockXAxisLength / secondsF
            e.Graphics.DrawLine(gridPen, x1, Origin.Y + lockYAxisLength, x2, Origin.Y)
        Next
        'draw tick marks on axes
        For i As Integer = 0 To 7 Step 1
            Dim y1, y2 As Int32
            y1 = Origin.Y + i * lockYAxisLength / 8
            y2 = Origin.Y + i * lockYAxisLength / 8
            e.Graphics.DrawLine(axisPen, Origin.X + 4, y1, Origin.X, y2)
        Next
        For i As Integer = secondsF To 1 Step -notchX
            Dim x1, x2 As Int32
            x1 = Origin.X + (i) * lockXAxisLength / secondsF
            x2 = Origin.X + (i) * lockXAxisLength / secondsF
            e.Graphics.DrawLine(axisPen, x1, Origin.Y + lockYAxisLength, x2, Origin.Y + lockYAxisLength - 4)
        Next
        'graph data here...
        axisPen.Dispose()
        gridPen.Dispose()
        gridPenRed.Dispose()

        ' The value is negative, so larger ages move points left of the right edge. With 10
        ' seconds over 500 pixels it is -20 ms per pixel, and a point 2000 ms old sits 100 pixels
        ' left of the right end.
        Dim millisecondsPerPixel As Double = -1 * lockSeconds * 1000 / lockXAxisLength
        ' DateTime ticks are 100 ns, so dividing by 10000 gives milliseconds, taken relative to
        ' lockStartMs so the times match the X values stored in lockDataPoints.
        ticksToUse = System.DateTime.Now.Ticks
        Dim currentMs As Long = (ticksToUse / 10000) - lockStartMs
        lockLastPaintMs = currentMs
        Dim lastMs As Long
        ' Graphics.DrawLines needs at least two points, hence the checks before and after
        ' trimming.
        If (lockNumPoints >= 2) Then
            lastMs = lockDataPoints(lockNumPoints - 1).X
            ' Drops trailing entries that are unset (X = 0) or older than the visible window.
            ' lockNumPoints is shared state, so discarded points stay gone for later paints.
            While (lastMs = 0) Or ((currentMs - lastMs) > lockSeconds * 1000)
                lockNumPoints -= 1
                If lockNumPoints <= 0 Then Exit While
                lastMs = lockDataPoints(lockNumPoints - 1).X
            End While
            'calculate x,y for each point to draw a path of lines
            If (lockNumPoints >= 2) Then 'we might have thrown away all but 1 point above
                Dim pathPoints(lockNumPoints - 1) As Point
                Dim xp As Int32
                Dim yp As Int32
                For i As Integer = 0 To (lockNumPoints - 1) Step 1
                    'x, convert ms to pixels:
                    xp = Origin.X + lockXAxisLength + ((currentMs - lockDataPoints(i).X) / millisecondsPerPixel)
                    'y, scale the value to the plot height:
                    If (ref144 = 0) Then
                        yp = Origin.Y + lockYAxisLength
                    Else
                        ' The value is scaled as Y / (2 × ref144) − 1/8 of the height. With ref144
                        ' = 1000, Y = 500 gives 0.125 and lands on the lower red line, and Y =
                        ' 2000 gives 0.875 and lands on the upper one. Results outside the plot
                        ' are clamped to its edges.
                        yp = Origin.Y + lockYAxisLength - Math.Round(lockYAxisLength * (((lockDataPoints(i).Y) / ref144 / 2) - 1 / 8))
                        If (yp < Origin.Y) Then
                            yp = Origin.Y
                        ElseIf (yp > (Origin.Y + lockYAxisLength)) Then
                            yp = Origin.Y + lockYAxisLength
                        End If
                    End If
                    pathPoints(i) = New Point(xp, yp)
                Next
                Dim drawingPen As New Pen(Color.FromArgb(255, 10, 10, 250), CType(lockLineWidth, Single))
                e.Graphics.DrawLines(drawingPen, pathPoints) ' draw the line
                drawingPen.Dispose()
            End If
        End If
    End Sub

    Sub saveCSVfile(ByRef csv As String, pathN As String, fileN As String) 'add \ around path
        ' pathN is concatenated directly onto the Desktop folder, so "\Logs\" with fileN "run"
        ' yields Desktop\Logs\run <timestamp>.csv. The folder is created first if it is missing.
        Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & pathN
        If Not My.Computer.FileSystem.DirectoryExists(path) Then My.Computer.FileSystem.CreateDirectory(path)
        Dim csvFilename = fileN & " " & System.DateTime.Now.ToString("yyyy-MM-dd_hh-mm-ss") & ".csv"
        path &= csvFilename
        SaveTextToFile(csv, path, "")
        Add("", False)
        Add("Saved to file:", False)
        Add(path, False)
    End Sub

    Private Sub Direction_ABC_CheckedChanged(sender As Object, e As EventArgs) Handles Direction_ABC.CheckedChanged
        ' Only the B and C labels trade places between the two phase orders, and output A keeps
        ' bits 1312 and 1315 either way.
        If Direction_ABC.Checked Then
            r1310.Text = "Output B low"
            r1311.Text = "Output C low"
            r1312.Text = "Output A low"
            r1313.Text = "Output B high"
            r1314.Text = "Output C high"
            r1315.Text = "Output A high"
        Else
            r1310.Text = "Output C low"
            r1311.Text = "Output B low"
            r1312.Text = "Output A low"
            r1313.Text = "Output C high"
            r1314.Text = "Output B high"
            r1315.Text = "Output A high"
        End If
    End Sub

    Private Sub CheckBoxSS_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSS.CheckedChanged
        If CheckBoxSS.Checked = True Then
            ' The first tick comes 200 ms after the test is enabled; each later interval is set by
            ' the tick itself.
            TimerSS.Interval = 200
            TimerSS.Enabled = True
        Else
            TimerSS.Enabled = False
        End If
    End Sub

    Private Sub timerSS_Tick(sender As Object, e As EventArgs) Handles TimerSS.Tick 'start stop tick
        ' A lost adapter stops the whole test and unticks its checkbox, which runs
        ' CheckBoxSS_CheckedChanged and disables the timer again.
        If Not adapterOK Then
            PWM_Button1.Checked = False
            TimerSS.Enabled = False
            CheckBoxSS.Checked = False
            Add("Adapter error - disabling test", False)
            Exit Sub
        End If
        ' The timer is paused during the tick so that the new Interval takes effect from the
        ' moment it is re-enabled at the end.
        TimerSS.Enabled = False
        If PWM_Button1.Checked Then
            ' Converts the readback to a speed as 60 × reading / SpeedRatio / PolePairs. A reading
            ' of 100 with ratio 1 and 2 pole pairs gives 3000. Val returns 0 for non-numeric text,
            ' making the result Infinity or NaN, which fails the window check. Double.Parse throws
            ' on an unparsable ratio.
            Dim DSval As Double = 60 * readReg(regSpeedReadback, 2) / Double.Parse(SpeedRatio.Text, System.Globalization.CultureInfo.InvariantCulture) / Val(PolePairs.Text)
            ' Both bounds are exclusive, so a speed exactly equal to the min or max does not count
            ' as a success.
            If DSval > Val(TextBoxMin_DS.Text) And DSval < Val(TextBoxMax_DS.Text) Then
                ' A startup is judged at the end of the on-phase, just before PWM is switched off
                ' for the off-phase.
                successfuls += 1
            End If
            starts += 1
            LabelSucesses.Text = successfuls.ToString & " / " & starts.ToString & " successful startups"
            TimerSS.Interval = OffTime_DS.Value * 1000
            PWM_Button1.Checked = False
            Add("Waiting " + OffTime_DS.Value.ToString + " seconds", False)
        Else
            PWM_Button1.Checked = True
            TimerSS.Interval = OnTime_DS.Value * 1000
            Add("Waiting " + OnTime_DS.Value.ToString + " seconds", False)
        End If

        TimerSS.Enabled = True
    End Sub

    Private Sub OnTime_DS_ValueChanged(sender As Object, e As EventArgs) Handles OnTime_DS.ValueChanged
        LabelONTIME.Text = "= " + OnTime_DS.Value.ToString + " s"
    End Sub

    Private Sub OffTime_DS_ValueChanged(sender As Object, e As EventArgs) Handles OffTime_DS.ValueChanged
        LabelOT.Text = "= " + OffTime_DS.Value.ToString + " s"
    End Sub

    Private Sub ButtonCC_Click(sender As Object, e As EventArgs) Handles ButtonCC.Click
        successfuls = 0
        starts = 0
        LabelSucesses.Text = successfuls.ToString & " / " & starts.ToString & " successful startups"
    End Sub

    Public Sub Compare_Allegrobits_default(ByRef data_Read As Object)
        'Comparison of the internal bits
        Dim errorbits As Boolean = False
        Dim addresses As String = ""
        ' Registers 8 through 22 are compared, fifteen in all, each against the mask entry at j −
        ' 8.
        For j As Integer = 8 To 22 'start 8 until 22 for the registers of the internal bits
            Dim val As String = tbRegSet(j).Text
            Dim temp_int As Integer = HexToDecimal(val) 'Convert hex value to decimal
            tbRegSet(j).Text = val
            Dim ret As String = CBinS16(temp_int).Replace(" ", "") 'converting first to decimal and then to binary
            For i As Integer = 0 To 15
                ' Each mask string holds one character per bit, most significant first, and "X"
                ' means the bit is ignored. A mismatch at character 0 of register 10 is reported
                ' as "10(15),".
                If mask(j - 8)(i) <> "X" Then
                    If mask(j - 8)(i) <> ret(i) Then
                        errorbits = True

                        addresses &= j.ToString & "(" & (15 - i).ToString & "),"
                    End If
                End If
            Next
        Next
        If errorbits Then
            Add("Allegro internal bits ARE NOT DEFAULT!", False)
            Add("Addresses " + addresses + " are different", False)
        Else
            Add("Allegro internal bits are default.", False)
        End If
    End Sub

    Private Sub Timer2_Tick_1(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' The timer is disarmed first and re-armed only while CheckBox72 stays ticked, so
        ' unticking it ends the loop after the current write.
        Timer2.Enabled = False
        'start of Loop
        If first2 Then
            writeReg(&HA5, 2, 45)

        Else
            writeReg(&HA5, 2, &H91)
        End If
        ' Flipping first2 makes successive ticks alternate between the two values written to &HA5.
        first2 = Not first2
        If CheckBox72.Checked Then
            Timer2.Enabled = True
        End If
    End Sub

    Private Sub CheckBox72_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox72.CheckedChanged
        ' AndAlso means a connection is only attempted when starting. If it fails, the handler
        ' returns before any register or button is touched.
        If CheckBox72.Checked AndAlso CheckOrMakeConnection() = False Then Exit Sub
        If CheckBox72.Checked Then 'start
            writeReg(&HAC, 2, &H4000) 'enter RAM
            ' The tab holding these buttons is selected before they are clicked, and preventChange
            ' is set only after both tab switches. Setting it earlier would make the Selecting
            ' handler cancel them.
            TabControl1.SelectedTab = TabPage17 'recently added
            cissButtons = {StartupLockDetect_5deg, StartupLockDetect_Disabled, StartupLockDetect_13deg, StartupLockDetect_9deg,
                    BemfLockDetectFilter_Robust, BemfLockDetectFilter_LockDisabled,
                    BemfLockDetectFilter_Sensitive, BemfLockDetectFilter_Medium,
                    RadioButton60, RadioButton61,
                    OverSpeedFault_Enabled, OverSpeedFault_Disabled,
                    VibrationLockDetect_Disabled, VibrationLockDetect_Enabled}
            ' The indices here and in the restore loop rely on the order of cissButtons. Reordering
            ' the list changes which buttons are forced and restored.
            For c = 0 To 13
                ' Records each button's state so that stopping the test can click the same ones
                ' again.
                cissButtonsChecked(c) = cissButtons(c).Checked
            Next
            cissButtons(1).PerformClick() 'offset
            cissButtons(5).PerformClick() 'bemf
            cissButtons(9).PerformClick()
            cissButtons(12).PerformClick()
            cissButtons(11).PerformClick()
            TabControl1.SelectedTab = TabPage20 'recently added
            ' Saves the current duty value for restoration on stop before the fixed &H300 is
            ' written.
            savePWM = readReg(regPwmDutyI2c, 2) 'recently added
            writeReg(regPwmDutyI2c, 2, &H300)
            Timer2.Interval = 5
            Timer2.Enabled = True
            preventChange = True
        Else 'end
            ' Cleared before the tab switches below for the same reason it is set last when
            ' starting.
            preventChange = False
            writeReg(&HAC, 2, &H0) 'exit RAM

            TabControl1.SelectedTab = TabPage17
            For c = 0 To 13
                ' PerformClick on a radio button checks it, so clicking each originally checked
                ' button brings its group back to the saved choice.
                If cissButtonsChecked(c) Then cissButtons(c).PerformClick()
            Next
            TabControl1.SelectedTab = TabPage20
            writeReg(regPwmDutyI2c, 2, savePWM) 'recently added

            writeReg(&HA5, 2, &H0)
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub TabControl1_Selecting(sender As Object, e As TabControlCancelEventArgs) Handles TabControl1.Selecting
        If preventChange Then
            Add("Please stop test to change tabs", False)
            e.Cancel = True
        End If
    End Sub

    Private Sub Button211_Click(sender As Object, e As EventArgs)
        port.Close()
    End Sub
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        port.Close()
    End Sub
    Private Sub SelectPortToolStripMenuItem_DropDownOpening(sender As Object, e As EventArgs) Handles SelectPortToolStripMenuItem.DropDownOpening
        ' The menu is rebuilt every time it opens, so newly attached or removed ports show up.
        ' Adding "-" to a ToolStripItemCollection creates a separator.
        Dim itemCollection As ToolStripItemCollection = sender.DropDownItems
        itemCollection.Clear()
        If port.IsOpen Then
            itemCollection.Add("Disconnect", Nothing, New EventHandler(Sub(a, b) ClosePortWithMessage()))
            itemCollection.Add("-")
        End If
        ' Distinct drops repeated names that GetPortNames can report, and the sort orders them
        ' alphabetically as strings.
        Dim portList() As String = SerialPort.GetPortNames().Distinct().ToArray()

        If portList.Length > 0 Then
            Array.Sort(portList)
            For Each p As String In portList
                itemCollection.Add(p, Nothing, New EventHandler(AddressOf SelectPort))
            Next
        Else
            itemCollection.Add("No COM ports found").Enabled = False
        End If

    End Sub

    Private Sub SelectPort(sender As Object, e As EventArgs)
        ClosePortWithMessage()
        ' The clicked menu item's caption is the port name. The caption is updated only if
        ' CheckOrMakeConnection left the port open.
        selectedPortName = sender.Text
        CheckOrMakeConnection()
        If port.IsOpen Then SelectPortToolStripMenuItem.Text = "Port: " & selectedPortName
    End Sub

    Private Sub ClosePortWithMessage()
        ' The selection and caption are cleared even when no port was open, so the menu always
        ' returns to "Select Port".
        If port.IsOpen Then
            port.Close()
            Add("Disconnected from " & port.PortName, False)
        End If
        selectedPortName = ""
        SelectPortToolStripMenuItem.Text = "Select Port"
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click ' dropdown2
        ' Reset clears any earlier file name, so cancelling the dialog leaves FileName empty and
        ' reports an invalid name.
        SaveFileDialog1.Reset()
        SaveFileDialog1.Filter = "text files |*.txt"
        SaveFileDialog1.ShowDialog()
        If String.Compare(SaveFileDialog1.FileName, "") <> 0 Then
            saveToFileReadable(SaveFileDialog1.FileName)
        Else
            Add("invalid file name", False)
        End If
    End Sub

    Friend Function saveToFileReadable(fileName) As Boolean 'saves the settings to the chosen file
        If SaveSettings(Me, fileName) Then
            Add("", False)
            Add("Saved " + fileName, False)
            Return True
        Else
            Add("", False)
            Add("Could not save file", False)
            Return False
        End If
    End Function

    Public Function SaveSettings(ByVal Cntl As Control, ByVal File As String) As Boolean
        ' FileNo is a shared field that RSet writes to, so it must be set here before SaveControls
        ' runs.
        FileNo = FOpen(File, OpenMode.Output)
        If FileNo <> -1 Then
            '## Build my "hashtable"
            BuildHashTable(Cntl)

            '## Save my controls
            SaveControls(Cntl)

            '## Close the file...
            FClose(FileNo)
            Return True
        Else
            Return False
        End If
    End Function

    Public Sub BuildHashTable(ByVal myControl As Control, Optional ByVal isInit As Boolean = True)
        If isInit = True Then
            '## Avoid duplication of controls names...
            If myHashes Is Nothing Then myHashes = New Hashtable(myControl.Controls.Count)
            myHashes.Clear()
        End If
        If Not (myControl Is Nothing) Then
            If Not (myControl.Controls Is Nothing) Then
                If myControl.Controls.Count > 0 Then
                    For i As Integer = 0 To myControl.Controls.Count - 1
                        ' Unnamed controls and everything inside them are skipped.
                        If myControl.Controls.Item(i).Name.Length > 0 Then
                            '## OK, add our control...
                            myHashes.Add(myControl.Controls.Item(i).Name, myControl.Controls.Item(i))
                            '## Are there children of this control that we might be interested in?
                            BuildHashTable(myControl.Controls.Item(i), False)
                        End If
                    Next
                End If
            End If
        End If
    End Sub
    Private Sub RSet(ByVal Key As String, ByVal Value As String)
        ' Writes one line per setting in the form Name,<tab>Value.
        Print(FileNo, Key + "," & vbTab)
        Print(FileNo, Value + vbNewLine)
    End Sub
    Public Sub SaveControls(ByVal me1 As Control)
        If Not (me1 Is Nothing) Then
            If Not (me1.Controls Is Nothing) Then
                If me1.Controls.Count > 0 Then
                    For i As Integer = 0 To me1.Controls.Count - 1
                        Dim o As Object = me1.Controls(i)
                        ' A control whose name ends in _DS is skipped together with all its
                        ' children, because the recursive call sits inside this check.
                        If Not (o.name.ToString.EndsWith("_DS")) Then
                            Try
                                If Not (o.name.ToString.EndsWith("_DS")) And
                                        Not (o.name.ToString.EndsWith("_ds")) Then

                                    ' The match is on the exact runtime type name, so subclasses
                                    ' of these controls are not saved. Only PolePairs among text
                                    ' boxes and SetDemandViaI2C among check boxes are written,
                                    ' while every TrackBar and every radio button except
                                    ' StartupCurrentLimit_2 is written. Radio button and check box
                                    ' states are saved as "1" or "0".
                                    Select Case o.GetType.ToString
                                        Case "System.Windows.Forms.TextBox"
                                            If o.name = "PolePairs" Then
                                                RSet(o.name, CStr(o.text))
                                            End If

                                        Case "System.Windows.Forms.TrackBar"
                                            RSet(o.name, o.value.ToString)
                                        Case "System.Windows.Forms.RadioButton"
                                            If Not (o.name = "StartupCurrentLimit_2") Then
                                                If o.checked Then
                                                    RSet(o.name, "1")
                                                Else
                                                    RSet(o.name, "0")
                                                End If
                                            End If

                                        Case "System.Windows.Forms.CheckBox"
                                            If o.name = "SetDemandViaI2C" Then
                                                If o.checked Then
                                                    RSet(o.name, "1")
                                                Else
                                                    RSet(o.name, "0")
                                                End If
                                            End If
                                    End Select
                                End If
                            Catch ex As Exception

                            End Try
                            '## OK, see if we have controls inside this one that we need to save.
                            SaveControls(me1.Controls(i))
                        End If
                    Next
                End If
            End If
        End If
    End Sub
    Public Function FOpen(ByVal File As String, Optional ByVal Mode As OpenMode = OpenMode.Input) As Integer
        Dim FileNo As Integer
        ' FreeFile returns the next unused file number. On an open failure the number is released
        ' and -1 is returned, which SaveSettings treats as failure.
        FileNo = FreeFile()
        Try
            FileOpen(FileNo, File, Mode)
        Catch ex As Exception
            Try : FileClose(FileNo) : Catch : End Try
            FileNo = -1
        End Try
        Return FileNo
    End Function
    Public Function FClose(ByVal FILE As Integer) As Integer
        Try
            FileClose(FILE)
        Catch ex As Exception
            ' Returns -1 if closing throws and 0 otherwise.
            Return -1
        End Try
        Return 0
    End Function

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only during an explicit dispose, and the Finally makes sure
            ' the base Form is disposed even if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
