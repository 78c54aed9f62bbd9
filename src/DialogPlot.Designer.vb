<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogPlot
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.RPMMIN = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.StartStopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToPNGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThickerLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoYaxisScaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetYaxisScaleToRatedSpeed20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.yMax1 = New System.Windows.Forms.TextBox()
        Me.yMax2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.NumericUpDown1.Location = New System.Drawing.Point(353, 424)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown1.TabIndex = 300
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'RPMMIN
        '
        Me.RPMMIN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RPMMIN.Location = New System.Drawing.Point(0, 401)
        Me.RPMMIN.Name = "RPMMIN"
        Me.RPMMIN.Size = New System.Drawing.Size(38, 18)
        Me.RPMMIN.TabIndex = 1192
        Me.RPMMIN.Text = "0"
        Me.RPMMIN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(33, 419)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 18)
        Me.Label1.TabIndex = 1196
        Me.Label1.Text = "-5"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Location = New System.Drawing.Point(719, 419)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 18)
        Me.Label3.TabIndex = 1197
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(0, 202)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 28)
        Me.Label4.TabIndex = 1198
        Me.Label4.Text = "RPM"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label5.Location = New System.Drawing.Point(259, 424)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 18)
        Me.Label5.TabIndex = 1199
        Me.Label5.Text = "Seconds, range = "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Location = New System.Drawing.Point(591, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 18)
        Me.Label6.TabIndex = 1200
        Me.Label6.Text = "0"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Location = New System.Drawing.Point(591, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 18)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartStopToolStripMenuItem, Me.SaveToPNGToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(769, 24)
        Me.MenuStrip1.TabIndex = 1202
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'StartStopToolStripMenuItem
        '
        Me.StartStopToolStripMenuItem.Name = "StartStopToolStripMenuItem"
        Me.StartStopToolStripMenuItem.Size = New System.Drawing.Size(97, 20)
        Me.StartStopToolStripMenuItem.Text = "Pause/Resume"
        '
        'SaveToPNGToolStripMenuItem
        '
        Me.SaveToPNGToolStripMenuItem.Name = "SaveToPNGToolStripMenuItem"
        Me.SaveToPNGToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.SaveToPNGToolStripMenuItem.Text = "Save to PNG"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThickerLinesToolStripMenuItem, Me.AutoYaxisScaleToolStripMenuItem, Me.SetYaxisScaleToRatedSpeed20ToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'ThickerLinesToolStripMenuItem
        '
        Me.ThickerLinesToolStripMenuItem.CheckOnClick = True
        Me.ThickerLinesToolStripMenuItem.Name = "ThickerLinesToolStripMenuItem"
        Me.ThickerLinesToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ThickerLinesToolStripMenuItem.Text = "Thicker lines"
        '
        'AutoYaxisScaleToolStripMenuItem
        '
        Me.AutoYaxisScaleToolStripMenuItem.Checked = True
        Me.AutoYaxisScaleToolStripMenuItem.CheckOnClick = True
        Me.AutoYaxisScaleToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoYaxisScaleToolStripMenuItem.Name = "AutoYaxisScaleToolStripMenuItem"
        Me.AutoYaxisScaleToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.AutoYaxisScaleToolStripMenuItem.Text = "Auto Y-axis scale"
        '
        'SetYaxisScaleToRatedSpeed20ToolStripMenuItem
        '
        Me.SetYaxisScaleToRatedSpeed20ToolStripMenuItem.Name = "SetYaxisScaleToRatedSpeed20ToolStripMenuItem"
        Me.SetYaxisScaleToRatedSpeed20ToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.SetYaxisScaleToRatedSpeed20ToolStripMenuItem.Text = "Set Y-axis scale to rated speed + 20%"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(591, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 18)
        Me.Label2.TabIndex = 1203
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Visible = False
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Location = New System.Drawing.Point(591, 170)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 18)
        Me.Label8.TabIndex = 1204
        Me.Label8.Text = "0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Visible = False
        '
        'yMax1
        '
        Me.yMax1.ForeColor = System.Drawing.Color.MediumBlue
        Me.yMax1.Location = New System.Drawing.Point(1, 29)
        Me.yMax1.Name = "yMax1"
        Me.yMax1.Size = New System.Drawing.Size(38, 20)
        Me.yMax1.TabIndex = 1206
        Me.yMax1.Text = "100"
        '
        'yMax2
        '
        Me.yMax2.ForeColor = System.Drawing.Color.Crimson
        Me.yMax2.Location = New System.Drawing.Point(1, 51)
        Me.yMax2.Name = "yMax2"
        Me.yMax2.Size = New System.Drawing.Size(38, 20)
        Me.yMax2.TabIndex = 1207
        Me.yMax2.Text = "100"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label9.ForeColor = System.Drawing.Color.Crimson
        Me.Label9.Location = New System.Drawing.Point(1, 223)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 28)
        Me.Label9.TabIndex = 1208
        Me.Label9.Text = "I (mA)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DialogPlot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(769, 453)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.yMax2)
        Me.Controls.Add(Me.yMax1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RPMMIN)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label5)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "DialogPlot"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Plot"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents RPMMIN As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Label2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents StartStopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToPNGToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents SettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ThickerLinesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AutoYaxisScaleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents yMax1 As TextBox
    Friend WithEvents yMax2 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents SetYaxisScaleToRatedSpeed20ToolStripMenuItem As ToolStripMenuItem
End Class
