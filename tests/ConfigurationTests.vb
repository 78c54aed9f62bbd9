''' <summary>The EEPROM into the form, the R/W EEPROM words, configuration files.</summary>
Public Class ConfigurationTests

    ''' <summary>
    ''' Round trip through the chip: the configuration file is opened and written to the EEPROM
    ''' words, and then the form is cleared with 24 zero words. ReadEEPROM must then bring every
    ''' field back from the chip alone, with no "Wrote to" line, so the shadows keep what they held.
    ''' </summary>
    <Fact>
    Sub ReadEepromShowsEveryFieldAndLeavesTheShadows()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   Dim image = IO.File.ReadAllLines(UI.ImagePath()).Select(Function(w) form.HexToDecimal(w)).ToArray()
                   form.openConfiguration(UI.ImagePath())
                   form.writeEEAll()
                   form.showEepromData(New Integer(23) {})
                   Dim log = UI.ConsoleOf(form, Sub() form.ReadEEPROM.PerformClick())
                   Assert.DoesNotContain("Wrote to", log)
                   Assert.Equal(image, form.generateEepromData())
                   ' The low bits of 0x49F4 are 0x1F4 = 500, which matches the RatedCurrent
                   ' asserted below.
                   Assert.Equal("49F4", form.tbRegSet(10).Text)
                   Assert.Equal(1000, form.RatedSpeed.Value)
                   Assert.True(form.SpeedControl_ClosedLoop.Checked)
                   Assert.Equal(500, form.RatedCurrent.Value)
                   Assert.True(form.StartupCurrentLimit_3_8.Checked)
                   Assert.True(form.SafeBraking_2x.Checked)
                   Assert.Equal(100, form.I2CDemandValue.Value)
                   Assert.True(form.SetDemandViaI2C.Checked)
                   Assert.Equal(37, form.SenseResistor.Value)
                   Assert.True(form.BrakeMode_Uncontrolled.Checked)
                   Assert.False(form.trimWarn.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' Word 8 carries the speed in its low 11 bits (0x0BE8 And 0x7FF = 0x3E8 = 1000). Going from
    ''' 0x0BE8 to 0x03E8 clears only bit 0x800, and that alone turns closed loop into open loop.
    ''' Typing in the word box must move the controls without any write to the chip.
    ''' </summary>
    <Fact>
    Sub EditingAWordMovesTheSettingsWithoutWritingTheChip()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   Dim log = UI.ConsoleOf(form, Sub() form.tbRegSet(8).Text = "0BE8")
                   Assert.DoesNotContain("Wrote to", log)
                   Assert.Equal(1000, form.RatedSpeed.Value)
                   Assert.True(form.SpeedControl_ClosedLoop.Checked)
                   form.tbRegSet(8).Text = "03E8"
                   Assert.True(form.SpeedControl_OpenLoop.Checked)
               End Sub)
    End Sub

    ''' <summary>
    ''' Saving names the file in the form's title. The two edits made after saving must be undone by
    ''' opening the file again. A file that is not a configuration is refused with a console message
    ''' and leaves RatedSpeed at 200.
    ''' </summary>
    <Fact>
    Sub SavedConfigurationOpensAgainAndOtherFilesAreRefused()
        UI.Run(Sub(form)
                   Dim file = IO.Path.GetTempFileName()
                   form.RatedSpeed.Value = 1500
                   form.saveConfiguration(file)
                   Assert.Equal("89301 - " & file, form.Text)
                   Dim saved = form.generateEepromData()
                   form.RatedSpeed.Value = 200
                   UI.Click(form, form.OcpFilter_DisableOcp)
                   form.openConfiguration(file)
                   Assert.Equal(saved, form.generateEepromData())
                   Assert.Equal(1500, form.RatedSpeed.Value)
                   IO.File.WriteAllText(file, "not a configuration" & vbCrLf)
                   form.RatedSpeed.Value = 200
                   Assert.Contains("is not a configuration file", UI.ConsoleOf(form, Sub() form.openConfiguration(file)))
                   Assert.Equal(200, form.RatedSpeed.Value)
                   IO.File.Delete(file)
               End Sub)
    End Sub

    ''' <summary>
    ''' The readable export writes one setting per line as the name, a comma, a tab and the value.
    ''' </summary>
    <Fact>
    Sub ReadableExportListsTheSettings()
        UI.Run(Sub(form)
                   Dim file = IO.Path.GetTempFileName()
                   form.RatedSpeed.Value = 1000
                   Assert.True(form.saveToFileReadable(file))
                   Dim text = IO.File.ReadAllText(file)
                   Assert.Contains("RatedSpeed," & vbTab & "1000", text)
                   Assert.Contains("PolePairs," & vbTab & "4", text)
                   IO.File.Delete(file)
               End Sub)
    End Sub
End Class
