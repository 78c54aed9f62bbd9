Public Class DialogPlot

    Private Origin As New Point(40, 40) 'The upper left corner of the plot area; the axes are drawn from here.
    Private xAxisLength As Integer = 0
    Private yAxisLength As Integer = 0
    Private seconds As Integer = 0
    Private lastPaintMs As Long = 0
    Dim lineWidth = 1
    Dim ticksToUse As Long = 0
    Dim pause As Boolean = False

    Private Sub DialogPlot_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim penAxis As New Pen(Color.FromArgb(255, 0, 0, 0), 2) 'Axis
        Dim penGridLine As New Pen(Color.FromArgb(255, 220, 220, 220), 1) 'Grid lines

        Dim secondsTickSize As Integer = seconds
        ' Integer conversion rounds to even, so seconds = 20 gives 25 / 10 = 2.5, stored as 2, and
        ' seconds = 180 gives 18. The step stays at least 1 only while seconds is at least 1,
        ' which NumericUpDown1_ValueChanged enforces.
        Dim secondsTickStep As Integer = (5 + secondsTickSize) / 10

        ' Draw the x- and y-axes
        e.Graphics.DrawLine(penAxis, Origin.X, Origin.Y, Origin.X, Origin.Y + yAxisLength) ' Y-axis
        e.Graphics.DrawLine(penAxis, Origin.X, Origin.Y + yAxisLength, Origin.X + xAxisLength, Origin.Y + yAxisLength) ' X-axis

        ' Draw the x- and y-grid lines.
        For index = 0 To 6
            Dim y1 As Integer = Origin.Y + (index * yAxisLength / 6)
            Dim y2 As Integer = Origin.Y + (index * yAxisLength / 6)
            e.Graphics.DrawLine(penGridLine, Origin.X + xAxisLength, y1, Origin.X, y2)
        Next index
        ' The lines start at the right edge (index = seconds) and stop before index 0, where the
        ' y-axis already sits.
        For index = secondsTickSize To 1 Step -secondsTickStep
            Dim x1 As Integer = Origin.X + (index * xAxisLength / secondsTickSize)
            Dim x2 As Integer = Origin.X + (index * xAxisLength / secondsTickSize)
            e.Graphics.DrawLine(penGridLine, x1, Origin.Y + yAxisLength, x2, Origin.Y)
        Next index

        ' Draw the ticks.
        For index = 0 To 5
            Dim y1 As Integer = Origin.Y + (index * yAxisLength / 6)
            Dim y2 As Integer = Origin.Y + (index * yAxisLength / 6)
            e.Graphics.DrawLine(penAxis, Origin.X + 4, y1, Origin.X, y2)
        Next index
        For index = secondsTickSize To 1 Step -secondsTickStep
            Dim x1 As Integer = Origin.X + (index * xAxisLength / secondsTickSize)
            Dim x2 As Integer = Origin.X + (index * xAxisLength / secondsTickSize)
            e.Graphics.DrawLine(penAxis, x1, Origin.Y + yAxisLength, x2, Origin.Y + yAxisLength - 4)
        Next index

        ' Clean up.
        penAxis.Dispose()
        penGridLine.Dispose()

        'Calculate data to be displayed.
        Dim msPerPixel As Double = (-seconds * 1000) / xAxisLength 'How many ms each xAxis pixel represents.

        ' While paused, ticksToUse stays frozen, so ms does not advance and the curves neither
        ' scroll nor lose points.
        If Not pause Then
            ticksToUse = Now.Ticks()
        End If

        ' Ticks are 100 ns units, so dividing by 10000 gives ms on the same clock as
        ' MainForm.startMs.
        Dim ms As Long = (ticksToUse / 10000) - MainForm.startMs 'Milliseconds since start
        lastPaintMs = ms

        Dim xPoint As Integer
        Dim y As Integer
        For iPlot = 0 To 2

            ' Fix number of points. Get rid of points that are (way) too old.
            If MainForm.numPoints(iPlot) >= 2 Then

                ' Index 0 holds the newest point and numPoints - 1 the oldest, so trimming only
                ' lowers the count and never moves data.
                Dim xOldestInTime As Long = MainForm.dataPoints(iPlot, MainForm.numPoints(iPlot) - 1).X
                Dim msSinceOldest As Long = ms - xOldestInTime

                'Entferne die alte Datapointe nur wenn sie zu alt sind.
                While ((xOldestInTime = 0) Or (msSinceOldest > seconds * 1000))
                    MainForm.numPoints(iPlot) -= 1
                    If (MainForm.numPoints(iPlot) <= 0) Then Exit While
                    xOldestInTime = MainForm.dataPoints(iPlot, MainForm.numPoints(iPlot) - 1).X
                    msSinceOldest = ms - xOldestInTime
                End While

                ' DrawLines needs at least two points, so a trace trimmed below two is skipped for
                ' this paint.
                If MainForm.numPoints(iPlot) >= 2 Then
                    Dim myPoints(0 To MainForm.numPoints(iPlot) - 1) As Point
                    For i As Integer = 0 To MainForm.numPoints(iPlot) - 1
                        ' msPerPixel is negative, so a point's age in ms moves it left from the
                        ' right edge. For example, 20 s over 704 px gives about -28.4 ms per
                        ' pixel, so a point 10000 ms old lands 352 px left of the edge.
                        xPoint = Origin.X + xAxisLength + ((ms - MainForm.dataPoints(iPlot, i).X) / msPerPixel)
                        If iPlot = 0 Then
                            ' yMaxVar1 and yMaxVar2 only ever take values above 1, so these
                            ' divisions never divide by zero. Values are then clamped into the
                            ' plot area.
                            y = Origin.Y + yAxisLength - CInt(((MainForm.dataPoints(iPlot, i).Y) * yAxisLength) / yMaxVar1)
                            If y < Origin.Y Then
                                y = Origin.Y
                            ElseIf y > Origin.Y + yAxisLength Then
                                y = Origin.Y + yAxisLength
                            End If
                        Else
                            ' Traces 1 and 2 share the yMax2 scale.
                            y = Origin.Y + yAxisLength - CInt(((MainForm.dataPoints(iPlot, i).Y) * yAxisLength) / yMaxVar2)
                            If y < Origin.Y Then
                                y = Origin.Y
                            ElseIf y > Origin.Y + yAxisLength Then
                                y = Origin.Y + yAxisLength
                            End If
                        End If
                        myPoints(i) = New Point(xPoint, y)
                    Next

                    If iPlot = 0 Then
                        Dim penTrace0 As New Pen(Color.FromArgb(255, 10, 10, 250), lineWidth)
                        e.Graphics.DrawLines(penTrace0, myPoints)
                        penTrace0.Dispose()
                    ElseIf (iPlot = 1) Then
                        Dim penTrace1 As New Pen(Color.FromArgb(255, 250, 10, 10), lineWidth)
                        e.Graphics.DrawLines(penTrace1, myPoints)
                        penTrace1.Dispose()
                    ElseIf iPlot = 2 Then
                        Dim penTrace2 As New Pen(Color.FromArgb(255, 0, 0, 0), lineWidth)
                        e.Graphics.DrawLines(penTrace2, myPoints)
                        penTrace2.Dispose()
                    End If
                End If
            End If
        Next 'iPlot
    End Sub


    Private Sub DialogPlot_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ThickerLinesToolStripMenuItem.Checked = GetSetting(MainForm.appCompany, MainForm.appName, "Thick", False)
        NumericUpDown1.Text = GetSetting(MainForm.appCompany, MainForm.appName, "Seconds", 20).ToString

        Me.DoubleBuffered = True 'Reduces flickering of curves

        ' Give focus to a label in order to move focus away from numericupdown1.
        Label7.Select()
    End Sub

    Private Sub DialogPlot_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveSetting(MainForm.appCompany, MainForm.appName, "Thick", ThickerLinesToolStripMenuItem.Checked)
        SaveSetting(MainForm.appCompany, MainForm.appName, "Seconds", Val(NumericUpDown1.Text))

        ' Cancel the close, and hide the form instead.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Change scale on xAxis.
        Dim secondsOld As Integer = seconds
        ' The minimum is 0, so 0 can be entered; assigning 1 raises ValueChanged once more.
        If NumericUpDown1.Value < 1 Then
            NumericUpDown1.Value = 1
            seconds = 1
        Else
            seconds = NumericUpDown1.Value
        End If

        ' If old scale was less than new scale, we need to delete curve data to get rid of texts in wrong places in x-axis
        If (seconds > secondsOld) Then
            For i As Integer = 0 To MainForm.numPoints.Length - 1
                ' Raising the count lets the next paint rescan up to 2000 slots against the wider
                ' window and trim again from there.
                MainForm.numPoints(i) = 2000
            Next i
        End If

        ' Update x-axis label
        Label1.Text = "-" & seconds.ToString

        ' Redraw with new parameters
        Me.Refresh()
    End Sub

    'Changing the size of the main form
    Private Sub DialogPlot_Resize(sender As Object, e As System.EventArgs) Handles MyBase.Shown, Me.Resize
        ' The lengths come from the outer window size, so they include the border and title bar.
        xAxisLength = Me.Width - Origin.X - 25
        yAxisLength = Me.Height - Origin.Y - 75
    End Sub

    ' Pause or resume the curve.
    Private Sub StartStopToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles StartStopToolStripMenuItem.Click
        pause = Not pause
    End Sub

    'Saving as .png. Also has a correct crop.
    Private Sub SaveToPNGToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SaveToPNGToolStripMenuItem.Click
        Dim result As Integer
        Dim wasPaused As Boolean = pause
        pause = True 'pause the curve

        'Choosing where the image should be saved
        SaveFileDialog1.Reset()
        SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        SaveFileDialog1.FileName = MainForm.appName & " plot " & DateTime.Now.ToString("yyyy-MM-dd_hh-mm-ss") & ".png"
        SaveFileDialog1.Filter = "PNG files |*.png"
        result = SaveFileDialog1.ShowDialog()
        If Not result = Windows.Forms.DialogResult.Cancel Then
            ' save file...
            Using shot As Bitmap = TakeScreenShot(Me)
                shot.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Png)
            End Using
        End If
        pause = wasPaused ' Start curve again, unless it was paused before.
    End Sub

    'Crops the output image so it won't show the menu bar.
    Private Function TakeScreenShot(ByVal Control As Control) As Bitmap
        Dim width As Integer = Me.Width
        Dim height As Integer = Me.Height
        Dim fullImg As Bitmap = New Bitmap(width, height)
        Dim rect As Rectangle = New Rectangle(0, 0, width, height)
        Me.DrawToBitmap(fullImg, rect)

        Dim croppedWidth As Integer = Me.ClientSize.Width
        Dim croppedHeight As Integer = Me.ClientSize.Height - Me.MenuStrip1.Height
        Dim croppedImage As Bitmap = New Bitmap(croppedWidth, croppedHeight)
        Dim cropOffset As Point = New Point(0, 0)
        cropOffset = PointToScreen(cropOffset)
        ' DrawToBitmap captures the whole window, so the client-area offset plus the menu height
        ' gives where the cropped copy starts.
        Dim deltaX As Integer = cropOffset.X - Me.Left
        Dim deltaY As Integer = cropOffset.Y - Me.Top + Me.MenuStrip1.Height
        Dim g As Graphics = Graphics.FromImage(croppedImage)
        g.DrawImage(fullImg, 0, 0, New Rectangle(deltaX, deltaY, croppedWidth, croppedHeight), GraphicsUnit.Pixel)
        g.Dispose()
        fullImg.Dispose()
        Return croppedImage
    End Function

    ' Set line thickness to 2 when checked, otherwise 1.
    Private Sub ThickerLinesToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ThickerLinesToolStripMenuItem.CheckedChanged
        ' This handles CheckedChanged, so it also runs when Load restores the saved setting.
        If ThickerLinesToolStripMenuItem.Checked Then
            lineWidth = 2
        Else
            lineWidth = 1
        End If
    End Sub

    Friend yMaxVar1 = 100
    Friend yMaxVar2 = 100

    'Changes the y-axis scale when a value bigger than 1 is entered
    Private Sub yMax_TextChanged(sender As Object, e As System.EventArgs) Handles yMax1.TextChanged, yMax2.TextChanged
        ' Val returns 0 for empty or non-numeric text, so such input, or any value of 1 or below,
        ' keeps the previous scale.
        If Val(yMax1.Text) > 1 Then
            yMaxVar1 = Val(yMax1.Text)
        End If
        If Val(yMax2.Text) > 1 Then
            yMaxVar2 = Val(yMax2.Text)
        End If
    End Sub

    'When click at the text box the type of scale should be manual
    Private Sub yMax_Click(sender As Object, e As System.EventArgs) Handles yMax1.Click, yMax2.Click
        AutoYaxisScaleToolStripMenuItem.Checked = False
    End Sub

    'Sets Yaxis scale to rated speed +20%
    Private Sub SetYaxisScaleToRatedSpeed20ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SetYaxisScaleToRatedSpeed20ToolStripMenuItem.Click
        AutoYaxisScaleToolStripMenuItem.Checked = False
        ' For example, a rated speed of 3000 with a ratio of 10 gives 360. Setting Text raises
        ' yMax_TextChanged, which applies the value.
        yMax1.Text = (1.2 * MainForm.RatedSpeed.Value / Val(MainForm.SpeedRatio.Text)).ToString("0")
    End Sub

    'If auto was selected, both text boxes are set to 2.
    Private Sub AutoYaxisScaleToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles AutoYaxisScaleToolStripMenuItem.Click
        If AutoYaxisScaleToolStripMenuItem.Checked Then
            ' Setting Text raises yMax_TextChanged, so both scales become 2.
            yMax1.Text = 2
            yMax2.Text = 2
        End If
    End Sub

End Class
