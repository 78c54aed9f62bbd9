Public Class StartTests

    <Fact>
    Sub MainWindowLoads()
        UI.Run(Sub(form)
                   Assert.True(form.Visible)
                   Assert.Equal(13, form.TabControl1.TabPages.Count)
                   Assert.Equal("89301 - <no filename specified>", form.Text)
                   Assert.Equal(24, form.tbRegSet.Length)
               End Sub)
    End Sub

    <Fact>
    Sub EepromWordsRoundTripThroughTheForm()
        Dim allFieldsHigh = {&H1234, 1, 2, 3, 4, 5, 6, 7, &HFFFF, &HFFFF, &HFFFF, &HFFFF, &HBFFF, &HFFFF, &H1FFF, &HFFFF, &HFFFF, &HFFFF, &HBFFF, &HFFFF, &HFFFF, &HFFE3, &HFFE9, &HABCD}
        Dim mixed = {0, 0, 0, 0, 0, 0, 0, 0, &H5555, &H1234, &H5555, &H5555, &H2A55, &H6A55, &H1A5A, &H5A55, &H5555, &H5555, &H5A5A, &H5A5A, &H5A5A, &H5AA1, &H5A94, 0}
        UI.Run(Sub(form)
                   form.syncing = True
                   For Each words In {allFieldsHigh, mixed}
                       form.parseEepromData(words)
                       Assert.Equal(words, form.generateEepromData())
                   Next
                   form.syncing = False
               End Sub)
    End Sub

    <Fact>
    Sub HexToDecimalReadsHexText()
        UI.Run(Sub(form)
                   Assert.Equal(3048, form.HexToDecimal("0BE8"))
                   Assert.Equal(65535, form.HexToDecimal("FFFF"))
                   Assert.Equal(85, form.HexToDecimal("0x55"))
                   Assert.Equal(0, form.HexToDecimal(""))
                   Assert.Equal(0, form.HexToDecimal("xyz"))
               End Sub)
    End Sub
End Class
