''' <summary>Jobs that talk to the chip, run through the device stand-in.</summary>
Public Class DeviceTests

    ''' <summary>
    ''' Connecting logs the port named by DEVICE_PORT. The port menu's first drop-down item
    ''' disconnects and puts back the "Select Port" caption. After Button20, the next read connects
    ''' again, as its "Connected to" line shows.
    ''' </summary>
    <Fact>
    Sub SelectPortConnectsAndTheCloseButtonsDisconnect()
        UI.Run(Sub(form)
                   form.TabControl1.SelectedTab = form.TabPage2_DS
                   Dim log = UI.ConsoleOf(form, Sub() UI.Connect(form))
                   Assert.Contains("Connected to " & Environment.GetEnvironmentVariable("DEVICE_PORT"), log)
                   form.SelectPortToolStripMenuItem.ShowDropDown()
                   Dim disconnect = form.SelectPortToolStripMenuItem.DropDownItems(0)
                   form.SelectPortToolStripMenuItem.HideDropDown()
                   Assert.Contains("Disconnected from", UI.ConsoleOf(form, Sub() disconnect.PerformClick()))
                   Assert.Equal("Select Port", form.SelectPortToolStripMenuItem.Text)
                   UI.Connect(form)
                   form.TabControl1.SelectedTab = form.TabPage2_DS
                   form.Button20.PerformClick()
                   Assert.Contains("Connected to", UI.ConsoleOf(form, Sub() form.r1.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Sub WrongChipAddressStopsTransfersUntilThePortIsChosenAgain()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   form.TabControl1.SelectedTab = form.TabPage2_DS
                   form.add_in_DS.Text = "56"
                   Assert.Contains("Target device did not respond", UI.ConsoleOf(form, Sub() form.r1.PerformClick()))
                   form.add_in_DS.Text = "55"
                   Assert.DoesNotContain("Read from", UI.ConsoleOf(form, Sub() form.r1.PerformClick()))
                   UI.Connect(form)
                   form.TabControl1.SelectedTab = form.TabPage2_DS
                   Assert.Contains("Read from", UI.ConsoleOf(form, Sub() form.r1.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Sub ManualWritesReadBackInDecimalAndHex()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   form.TabControl1.SelectedTab = form.TabPage2_DS
                   form.writeAddr.Text = "170"
                   form.readAddr.Text = "170"
                   form.DecimalInput.Checked = True
                   form.writeData.Text = "1234"
                   form.w1.PerformClick()
                   form.DecimalOutput.Checked = True
                   form.r1.PerformClick()
                   Assert.Equal("1234", form.readData.Text)
                   form.HexInput.Checked = True
                   form.writeData.Text = "123456"
                   form.w2.PerformClick()
                   form.HexOutput.Checked = True
                   form.r2.PerformClick()
                   Assert.Equal("0x123456", form.readData.Text)
                   form.r1.PerformClick()
                   Assert.Equal("0x1234", form.readData.Text)
               End Sub)
    End Sub

    <Fact>
    Sub EepromWordIsProgrammedVerifiedAndReadBack()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   form.TabControl1.SelectedTab = form.TabPage2_DS
                   form.HexInEE.Checked = True
                   form.HexOutEE.Checked = True
                   form.writeAddrEE.Text = "9"
                   form.readAddrEE.Text = "9"
                   form.writeDataEE.Text = "1A2B"
                   Dim log = UI.ConsoleOf(form, Sub() form.btnWriteEE.PerformClick())
                   Assert.Contains("Wrote to 163 : 0x1A2B", log)
                   Assert.DoesNotContain("mismatch", log)
                   form.btnReadEE.PerformClick()
                   Assert.Equal("0x1A2B", form.readDataEE.Text)
                   form.writeDataEE.Text = "3C4D"
                   form.btnWriteEEs.PerformClick()
                   form.btmReadEEs.PerformClick()
                   Assert.Equal("0x3C4D", form.readDataEE.Text)
                   form.btnReadEE.PerformClick()
                   Assert.Equal("0x1A2B", form.readDataEE.Text)
               End Sub)
    End Sub

    <Fact>
    Sub RwEepromButtonsWriteTheirWordAndCompareNamesTheDifferences()
        UI.Run(Sub(form)
                   UI.Connect(form)
                   form.tbRegSet(10).Text = "0ABC"
                   UI.Click(form, form.Button88)
                   Assert.Equal(&HABC, UI.ReadWord(form, 10))
                   form.tbRegSet(11).Text = "0DEF"
                   UI.Click(form, form.Button85)
                   Assert.Equal(&HDEF, UI.ReadWord(form, 11, shadow:=True))
                   form.TabControl1.SelectedTab = form.TabPage3_DS
                   For i = 8 To 22
                       form.tbRegSet(i).Text = If(i = 10, "0ABC", "FFFF")
                   Next
                   Dim log = UI.ConsoleOf(form, Sub() form.btnReadEEAll.PerformClick())
                   Assert.Contains("10 :: 0x0ABC (2748)" & vbCrLf, log)
                   Assert.Contains("EEPROM data doesn't match for address:" & vbCrLf & "8,9,11,12,13,14,15,16,17,18,19,20,21,22," & vbCrLf, log)
               End Sub)
    End Sub
End Class
