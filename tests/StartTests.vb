''' <summary>
''' Checks the main window by handing each test's lambda to UI.Run, which runs it on the one thread
''' that owns the program's default MainForm. That one form instance is reused by every test and the
''' tests run one after another, so several tests put back what they change (run state, text size,
''' offline mode, open dialogs) before returning. Most checks drive the window as a user would, by
''' clicking menu items and buttons or by raising protected On... methods through UI.Raise. They
''' then read the resulting control values.
''' </summary>
Public Class StartTests

    <Fact>
    Sub MainWindowLoads()
        UI.Run(Sub(form)
                   Assert.True(form.Visible)
                   Assert.Equal(13, form.TabControl1.TabPages.Count)
                   Assert.StartsWith("89301 - ", form.Text)
                   ' The 24 register-set boxes match the 24-word arrays used in the EEPROM
                   ' round-trip test below.
                   Assert.Equal(24, form.tbRegSet.Length)
               End Sub)
    End Sub

    <Fact>
    Sub EepromWordsRoundTripThroughTheForm()
        ' Each image has 24 words. Parsing it into the form's controls and generating it back must
        ' give the identical array, so no bit is lost between the words and the fields.
        Dim allFieldsHigh = {&H1234, 1, 2, 3, 4, 5, 6, 7, &HFFFF, &HFFFF, &HFFFF, &HFFFF, &HBFFF, &HFFFF, &H1FFF, &HFFFF, &HFFFF, &HFFFF, &HBFFF, &HFFFF, &HFFFF, &HFFE3, &HFFE9, &HABCD}
        Dim mixed = {0, 0, 0, 0, 0, 0, 0, 0, &H5555, &H1234, &H5555, &H5555, &H2A55, &H6A55, &H1A5A, &H5A55, &H5555, &H5555, &H5A5A, &H5A5A, &H5A5A, &H5AA1, &H5A94, 0}
        UI.Run(Sub(form)
                   form.syncing = True
                   For Each words In {allFieldsHigh, mixed}
                       form.parseEepromData(words)
                       Assert.Equal(words, form.generateEepromData())
                   Next
                   ' The flag is put back because the same form instance is used by later tests.
                   form.syncing = False
               End Sub)
    End Sub

    <Fact>
    Sub HexToDecimalReadsHexText()
        UI.Run(Sub(form)
                   ' Worked example: 0BE8 is 11*256 + 14*16 + 8 = 3048.
                   Assert.Equal(3048, form.HexToDecimal("0BE8"))
                   Assert.Equal(65535, form.HexToDecimal("FFFF"))
                   ' A leading 0x is accepted, so 0x55 gives 5*16 + 5 = 85.
                   Assert.Equal(85, form.HexToDecimal("0x55"))
                   ' Empty or non-hex text is expected to give 0 rather than throw.
                   Assert.Equal(0, form.HexToDecimal(""))
                   Assert.Equal(0, form.HexToDecimal("xyz"))
               End Sub)
    End Sub

    <Fact>
    Sub CBinWritesBinaryDigits()
        UI.Run(Sub(form)
                   ' The result has no leading zeros or fixed width.
                   Assert.Equal("11", form.CBin(3))
                   Assert.Equal("110", form.CBin(6))
               End Sub)
    End Sub

    <Fact>
    Sub SelectPortMenuOpensWithNoPortChosen()
        UI.Run(Sub(form)
                   ' Connect fails at once unless DEVICE_PORT is set, and it leaves that port
                   ' selected.
                   UI.Connect(form)
                   form.SelectPortToolStripMenuItem.ShowDropDown()
                   form.SelectPortToolStripMenuItem.DropDownItems(0).PerformClick()
                   form.SelectPortToolStripMenuItem.ShowDropDown()
                   ' After the first item is clicked, reopening the menu must still list the
                   ' DEVICE_PORT port.
                   Assert.Contains(Environment.GetEnvironmentVariable("DEVICE_PORT"), form.SelectPortToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
                   form.SelectPortToolStripMenuItem.HideDropDown()
               End Sub)
    End Sub

    <Fact>
    Sub TextSizeMenuChangesTheFontAndTheSizeIsSavedOnClose()
        UI.Run(Sub(form)
                   Dim size = form.Font.SizeInPoints
                   ' Raising OnFormClosing runs the closing handler, which saves settings, without
                   ' calling Close, so the shared form stays open.
                   Dim saved = Sub() UI.Raise(form, "OnFormClosing", New FormClosingEventArgs(CloseReason.UserClosing, False))
                   form.BiggerToolStripMenuItem.PerformClick()
                   Assert.Equal(size + 1, form.Font.SizeInPoints)
                   saved()
                   ' After one Bigger click, the stored TextSize setting is expected to read 1.
                   Assert.Equal(1, CInt(GetSetting(form.appCompany, form.appName, "TextSize")))
                   form.SmallToolStripMenuItem.PerformClick()
                   Assert.Equal(size, form.Font.SizeInPoints)
                   ' Saving again after returning to the starting size keeps the stored setting
                   ' from carrying into later runs.
                   saved()
               End Sub)
    End Sub

    <Fact>
    Sub AboutMenuAndLogoOpenTheirWindows()
        UI.Run(Sub(form)
                   ' These are the program's default form instances, the same objects later tests
                   ' see.
                   Dim forms = Global._89301.My.MyProject.Forms
                   form.ApplicationInfoToolStripMenuItem.PerformClick()
                   Assert.True(forms.DialogInfo.Visible)
                   Assert.StartsWith("89301" & vbCrLf & "Version ", forms.DialogInfo.TextBox1.Text)
                   forms.DialogInfo.OK_Button.PerformClick()
                   ' Clicking the logo must reopen the same info dialog that OK just closed.
                   UI.Raise(form.PictureBox1, "OnClick", EventArgs.Empty)
                   Assert.True(forms.DialogInfo.Visible)
                   ' Hide rather than Close keeps the default instance usable by other tests.
                   forms.DialogInfo.Hide()
                   form.Add("a line for the history", False)
                   form.HistoryToolStripMenuItem.PerformClick()
                   Assert.Contains("a line for the history", forms.DialogHistory.TextBox1.Text)
                   forms.DialogHistory.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub ConsoleKeysToggleRunStopAndChangeTheTextSize()
        UI.Run(Sub(form)
                   ' The starting state is recorded so the second space and the minus key can
                   ' return to it.
                   Dim running = form.PWM_Button1.Checked
                   Dim size = form.Font.SizeInPoints
                   UI.Raise(form.MessageConsole_DS, "OnKeyPress", New KeyPressEventArgs(" "c))
                   Assert.NotEqual(running, form.PWM_Button1.Checked)
                   UI.Raise(form.MessageConsole_DS, "OnKeyPress", New KeyPressEventArgs(" "c))
                   UI.Raise(form.MessageConsole_DS, "OnKeyPress", New KeyPressEventArgs("+"c))
                   Assert.Equal(size + 1, form.Font.SizeInPoints)
                   UI.Raise(form.MessageConsole_DS, "OnKeyPress", New KeyPressEventArgs("-"c))
                   Assert.Equal(running, form.PWM_Button1.Checked)
                   Assert.Equal(size, form.Font.SizeInPoints)
               End Sub)
    End Sub

    <Fact>
    Sub OfflineModeShowsItsNoticeStaysOnAndReadsTheOfflineValue()
        UI.Run(Sub(form)
                   form.offline.Checked = True
                   Assert.True(form.Label244.Visible)
                   ' Once offline mode is on, its checkbox is disabled, so only code can turn it
                   ' off again.
                   Assert.False(form.offline.Enabled)
                   form.TabControl1.SelectedTab = form.TabPage2_DS
                   form.TextBox62.Text = "123456"
                   form.HexOutput.Checked = True
                   ' In offline mode the read shows the value typed into TextBox62, prefixed with
                   ' 0x because HexOutput is checked.
                   form.r2.PerformClick()
                   Assert.Equal("0x123456", form.readData.Text)
                   form.offline.Checked = False ' as after a restart
               End Sub)
    End Sub
End Class
