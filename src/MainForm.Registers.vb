' Forwards register reads and writes through a serial adapter to a target device whose bus address
' comes from the add_in_DS hex box, and builds register, shadow and EEPROM operations from them.
' WriteAdapter sends a 0x91 frame (device address, length, register, up to three data bytes).
' ReadAdapter sends a 0x92 header and collects the reply bytes. Both wait for a one-byte status
' from GetAdapterResponse. readReg and readShadow first write zero data bytes to set the register
' pointer, then read. Shadow copies sit at register + 64, and writeEE drives registers 0xA1 to
' 0xA3 in a fixed order with pauses and a read-back check. The adapterOK flag is shared: every
' step tests it, any failure clears it, and the offline checkbox bypasses the port entirely.
Imports System.Threading

Partial Public Class MainForm

    ''' <summary>
    ''' The shadow copy of register N is addressed at N + 64. For example, register 10 is reached at
    ''' 74. writeShadow, readShadow, engShadow and both shadow buttons add it.
    ''' </summary>
    Private Const shadowOffset As Integer = 64
    ''' <summary>
    ''' Register addresses that writeEE writes in its EEPROM sequence. Control receives the command
    ''' values 3 and 5, address-and-mode receives the EEPROM address, and data-in receives the
    ''' 16-bit word.
    ''' </summary>
    Private Const regEepromControl As Integer = &HA1
    Private Const regEepromAddressAndMode As Integer = &HA2
    Private Const regEepromDataIn As Integer = &HA3

    '///////////////////////////////////////////////////////////////////////////
    '////////////////////////////opening subprograms//////////////////////////// 
    '///////////////////////////////////////////////////////////////////////////

    Friend Function ReadAdapter(ByVal numDataBytesToRead As Byte, ByVal addressToDisplay As Byte) As Integer
        ' Returns the reply as one big-endian number for counts 1 to 3. Any other count fills
        ' longRead with 16-bit words and returns 0, and 0 is also returned when neither the
        ' adapter nor offline mode allows the read. The address argument is used only to label log
        ' lines.
        Dim address As Byte
        Dim returnData As Integer
        ' Three-byte header: read command, device bus address, byte count.
        Dim readData(2) As Byte     ' read header into this
        ' Holds up to 101 reply bytes, so numDataBytesToRead must not exceed that.
        Dim dataBuf(100) As Byte    ' read data values into this

        ' When the adapter is marked failed and offline mode is off, nothing is sent and
        ' returnData keeps its default of 0.
        If (adapterOK) Or (offline.Checked) Then

            ' Parsed from the hex text on every call, so editing the box redirects later reads at
            ' once.
            address = HexToDecimal(add_in_DS.Text)
            readData(0) = &H92
            readData(1) = address
            readData(2) = numDataBytesToRead

            If Not offline.Checked Then
                Try
                    ' The register pointer must already be set, which readReg and readShadow do
                    ' with a zero-byte WriteAdapter before calling here.
                    port.Write(readData, 0, 3)

                    ' Wait for response.
                    adapterOK = GetAdapterResponse()

                    ' Read numDataBytesToRead from the adapter - will block here till the reads complete
                    ReadPortBlocking(dataBuf, 0, numDataBytesToRead)

                    ' debug:
                    If (port.BytesToRead <> 0) Then
                        ' Surplus bytes stay in the port buffer, where the next GetAdapterResponse
                        ' would take one of them as its status byte.
                        Add(String.Format("Warning: {0} bytes left to read", port.BytesToRead), False)
                    End If

                Catch ex As Exception
                    ' After a port exception adapterOK is False, so decoding below is skipped and
                    ' 0 is returned.
                    Add(ex.Message, False)
                    adapterOK = False
                    ClosePortWithMessage()
                End Try
            Else                ' offline
                ' Offline mode fills the buffer with the TextBox62 value as repeating big-endian
                ' 3-byte groups. For example, 0x123456 gives 12 34 56 12 34 56 and so on, so a
                ' 1-byte read yields 0x12 and a 2-byte read yields 0x1234. The index runs 2, 5, …
                ' 98, so bytes 99 and 100 stay 0.
                For index As Integer = 2 To dataBuf.Length - 1 Step 3
                    dataBuf(index - 2) = (HexToDecimal(TextBox62.Text) >> 16) And &HFF
                    dataBuf(index - 1) = (HexToDecimal(TextBox62.Text) >> 8) And &HFF
                    dataBuf(index) = HexToDecimal(TextBox62.Text) And &HFF
                Next
            End If

            ' Re-tested because the exchange above may have cleared adapterOK.
            If (adapterOK) Or offline.Checked = True Then   ' distinguish an offline chip writing to itself
                If (numDataBytesToRead = 1) Then
                    ' Single bytes are logged as hex and decimal unless quiet is set.
                    If quiet = False Then Add("Read from " & addressToDisplay.ToString & " : 0x" & dataBuf(0).ToString("X2") & " (" & dataBuf(0).ToString & ")", False)
                    returnData = dataBuf(0)
                ElseIf (numDataBytesToRead = 2) Then
                    If quiet = False Then Add("Read from " & addressToDisplay.ToString & " : 0x" & dataBuf(0).ToString("X2") & dataBuf(1).ToString("X2") & " (" & (dataBuf(0) * 256 + dataBuf(1)).ToString & ")", False)
                    ' Big-endian 16-bit value. For example, bytes 0x01 0x2C give 256 + 44 = 300.
                    returnData = dataBuf(0) * 256 + dataBuf(1)
                ElseIf (numDataBytesToRead = 3) Then
                    If quiet = False Then Add("Read from " & addressToDisplay.ToString & " : 0x" & dataBuf(0).ToString("X2") & dataBuf(1).ToString("X2") & dataBuf(2).ToString("X2") & " (" & (dataBuf(0) * 256 * 256 + dataBuf(1) * 256 + dataBuf(2)).ToString & ")", False)
                    ' Big-endian 24-bit value. For example, 0x01 0x00 0x00 gives 65536.
                    returnData = dataBuf(0) * 256 * 256 + dataBuf(1) * 256 + dataBuf(2)
                Else
                    ' Each byte pair becomes one word labelled as consecutive registers from
                    ' addressToDisplay. These lines are logged even when quiet is set. A count of
                    ' 0 skips the loop.
                    For i As Integer = 0 To numDataBytesToRead - 1 Step 2 ' this presumes  numDataBytesToRead is even  
                        Add("Read from " & (addressToDisplay + i / 2).ToString & " = 0x" & dataBuf(i).ToString("X2") & dataBuf(i + 1).ToString("X2"), False)
                        longRead(i / 2) = dataBuf(i) * 256 + dataBuf(i + 1)
                    Next
                    ' Multi-word results are returned only through longRead.
                    returnData = 0
                End If
            End If
        End If

        Return returnData

    End Function

    ''' <summary>
    ''' Builds the frame 0x91, device address, 1 + N, register, then N data bytes big-endian. For
    ''' example, register 0x10, N = 2 and data 0x1234 send 91 addr 03 10 12 34. With N = 0 only the
    ''' register byte follows, which sets the device's register pointer for a following ReadAdapter.
    ''' </summary>
    Friend Sub WriteAdapter(ByVal writeAddress As Byte, ByVal NumDataBytesToWrite As Byte, ByVal writeData As UInt32)

        ' writeBuf has room for exactly three data bytes after the four header bytes.
        If NumDataBytesToWrite > 3 Then
            Throw New ArgumentOutOfRangeException()
        End If

        Dim addr As Byte
        Dim writeBuf(6) As Byte

        If (adapterOK) Or (offline.Checked) Then

            addr = HexToDecimal(add_in_DS.Text)
            writeBuf(0) = &H91
            writeBuf(1) = addr
            ' The length byte counts the register address as well as the data bytes.
            writeBuf(2) = 1 + NumDataBytesToWrite ' control byte + NumDataBytesToWrite bytes of data
            writeBuf(3) = writeAddress

            ' Bits above the requested byte count are dropped. For example, 0x12345 written as 2
            ' bytes sends 0x2345.
            If NumDataBytesToWrite = 1 Then
                writeBuf(4) = writeData And &HFFUL
            ElseIf NumDataBytesToWrite = 2 Then
                writeBuf(4) = (writeData >> 8) And &HFFUL
                writeBuf(5) = writeData And &HFFUL
            ElseIf NumDataBytesToWrite = 3 Then
                writeBuf(4) = (writeData >> 16) And &HFFUL
                writeBuf(5) = (writeData >> 8) And &HFFUL
                writeBuf(6) = writeData And &HFFUL
            End If

            If Not offline.Checked Then
                Try
                    ' Only 4 + N bytes go out, so unused tail slots of writeBuf are never sent.
                    port.Write(writeBuf, 0, 4 + NumDataBytesToWrite)
                    ' A nonzero status leaves adapterOK False, and every later writeReg/readReg in
                    ' a sequence such as writeEE checks that.
                    adapterOK = GetAdapterResponse()  ' Wait for response.
                Catch ex As Exception
                    ' Something went wrong with the interface.
                    Add(ex.Message, False)
                    ' Marks the adapter failed so callers that test adapterOK stop their
                    ' sequences.
                    adapterOK = False
                    ClosePortWithMessage()
                End Try
            End If

            If (adapterOK) Or offline.Checked Then   ' distinguish an offline chip writing to itself
                ' Zero-byte pointer writes are never logged, which keeps each readReg to one log
                ' line.
                If quiet = False AndAlso NumDataBytesToWrite <> 0 Then
                    If (NumDataBytesToWrite = 1) Then
                        ' The register is shown as a two-digit decimal and the data as hex and
                        ' decimal.
                        Add("Wrote to " & writeBuf(3).ToString("D2") & " : 0x" & writeBuf(4).ToString("X2") & " (" & writeBuf(4).ToString & ")", False)
                    ElseIf (NumDataBytesToWrite = 2) Then
                        Add("Wrote to " & writeBuf(3).ToString("D2") & " : 0x" & writeBuf(4).ToString("X2") & writeBuf(5).ToString("X2") & " (" & (writeBuf(4) * 256 + writeBuf(5)).ToString & ")", False)
                    ElseIf (NumDataBytesToWrite = 3) Then
                        Add("Wrote to " & writeBuf(3).ToString("D2") & " : 0x" & writeBuf(4).ToString("X2") & writeBuf(5).ToString("X2") & writeBuf(6).ToString("X2") & " (" & (writeBuf(4) * 256 * 256 + writeBuf(5) * 256 + writeBuf(6)).ToString & ")", False)
                    End If
                End If
            End If

        End If

    End Sub


    ''' <summary>
    ''' SerialPort.Read may return fewer bytes than asked, so it loops, advancing offset and
    ''' reducing count until all bytes have arrived. It blocks for as long as data is missing, and
    ''' any exception from Read reaches the caller's Try block. Callers ignore the return value.
    ''' </summary>
    Private Function ReadPortBlocking(ByRef buffer() As Byte, ByVal offset As Integer, ByVal count As Integer) As Integer
        Dim bytesRead As Integer

        While (count > 0)
            bytesRead = port.Read(buffer, offset, count)
            offset += bytesRead
            count -= bytesRead
        End While
    End Function

    ''' <summary>
    ''' Reads the single status byte the adapter sends after every command. 0 means success. Any
    ''' other value is logged with its text and yields False, which callers store into adapterOK.
    ''' </summary>
    Private Function GetAdapterResponse() As Boolean
        Dim response As Byte
        Dim result As Boolean

        response = port.ReadByte()
        If response <> 0 Then
            Add("Adapter error: " & AdapterErrorCodeToMsg(response), True)

            result = False
        Else
            result = True
        End If

        Return result
    End Function

    ''' <summary>
    ''' Codes 7, 12 and above, and negative values have no text and fall through to the generic
    ''' "Error code n". Code 0 is never passed in by GetAdapterResponse, which calls this only for
    ''' nonzero status.
    ''' </summary>
    Private Function AdapterErrorCodeToMsg(ByVal errorCode As Integer) As String
        Select Case errorCode
            Case 0
                Return "None"
            Case 1
                Return "Protocol error"
            Case 2
                Return "Timeout from previous command"
            Case 3
                Return "Timeout"
            Case 4
                Return "Timeout while sending address"
            Case 5
                Return "Timeout while transmtiting"
            Case 6
                Return "Timeout while receiving"
            Case 8
                Return "Target device did not respond"
            Case 9
                Return "Received NACK for TX data"
            Case 10
                Return "Bus error"
            Case 11
                Return "Arbitration lost"
            Case Else
                Return "Error code " & errorCode
        End Select
    End Function

    ''' <summary>
    ''' Console shortcuts: space toggles PWM_Button1, and + and - call bigger and smaller with True.
    ''' Any other key does nothing here.
    ''' </summary>
    Friend Sub MessageConsole_DS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MessageConsole_DS.KeyPress
        Dim c As Char = e.KeyChar
        If (c = " ") Then
            Me.PWM_Button1.Checked = Not Me.PWM_Button1.Checked
        End If
        If (c = "+") Then
            bigger(True)
        End If
        If (c = "-") Then
            smaller(True)
        End If
    End Sub


    '///////////////////////////////////////////////////////////////////////////
    '//////////////////////////setUser/NormalScale//////////////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Sub setNormalScale()
        ' Calls the step opposite to setUserScale the same number of times: a positive userScale
        ' calls smaller once per unit and a negative one calls bigger. userScale itself is left
        ' unchanged.
        Dim i As Integer
        If userScale > 0 Then
            For i = 1 To userScale
                smaller(False)
            Next
        ElseIf userScale < 0 Then
            For i = 1 To -userScale
                bigger(False)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Applies userScale as that many bigger(False) steps when positive, or smaller(False) steps
    ''' when negative. Zero does nothing.
    ''' </summary>
    Sub setUserScale()
        Dim i As Integer
        If userScale > 0 Then
            For i = 1 To userScale
                bigger(False)
            Next
        ElseIf userScale < 0 Then
            For i = 1 To -userScale
                smaller(False)
            Next
        End If
    End Sub





    '///////////////////////////////////////////////////////////////////////////
    '//////////////////////////Initializing Board///////////////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Sub setTabs()
        ' Takes these five pages out of TabControl1 so they are not shown.
        TabControl1.TabPages.Remove(TabPage21_DS)
        TabControl1.TabPages.Remove(TabPage18_DS)
        TabControl1.TabPages.Remove(TabPage6_DS)
        TabControl1.TabPages.Remove(TabPage3_DS)
        TabControl1.TabPages.Remove(TabPage2_DS)

    End Sub

    '///////////////////////////////////////////////////////////////////////////
    '//////////////////////////write////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Public Sub writeReg(ByVal writeAddress As Integer, ByVal numWriteBytes As Integer, ByRef writeData As Integer)
        ' Nothing is sent when CheckOrMakeConnection fails. The Integer arguments are narrowed to
        ' Byte and UInt32 for WriteAdapter, so the address must fit a byte and the data must not
        ' be negative.
        If CheckOrMakeConnection() Then
            WriteAdapter(writeAddress, numWriteBytes, writeData)
        End If
    End Sub



    '///////////////////////////////////////////////////////////////////////////
    '//////////////////////////read/////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Private Function readReg(ByVal readAddress As Integer, ByRef numReadBytes As Integer) As Integer
        ' Sets the register pointer with a zero-byte write, then reads. If CheckOrMakeConnection
        ' fails, the function ends without a Return and yields 0.
        If CheckOrMakeConnection() Then
            WriteAdapter(readAddress, 0, 0) ' do write zero bytes to set address
            Return ReadAdapter(numReadBytes, readAddress)
        End If
    End Function

    '///////////////////////////////////////////////////////////////////////////
    '//////////////////////////writeShadow//////////////////////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Private Sub writeShadow(ByVal writeAddress As Integer, ByVal numWriteBytes As Integer, ByRef writeData As Integer)
        ' Suppressed while syncing is set, so shadow writes do not fire during that state.
        If syncing Then Exit Sub
        If CheckOrMakeConnection() Then
            ' For example, register 5 is written at shadow address 69.
            WriteAdapter(writeAddress + shadowOffset, numWriteBytes, writeData)
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////
    '//////////////////////////readShadow///////////////////////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Private Function readShadow(ByVal readAddress As Integer, ByRef numReadBytes As Integer) As Integer
        ' Same pointer-then-read pattern as readReg, offset by 64. The log line shows the shadow
        ' address, not the base register.
        If CheckOrMakeConnection() Then
            WriteAdapter(readAddress + shadowOffset, 0, 0) ' do write zero bytes to set address
            Return ReadAdapter(numReadBytes, readAddress + shadowOffset)
        End If
    End Function

    '///////////////////////////////////////////////////////////////////////////
    '//////////////////////////write to EE//////////////////////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Private Sub writeEE(ByRef writeAddrEE As Integer, ByRef writeDataEE As Integer)
        ' only write to addresses 8 to 23
        ' address 23 is reserved for software version control
        If (writeAddrEE < 8) Or (writeAddrEE = 23) Then Exit Sub

        ' The sequence is: clear data-in; set the address; control 3 and a 15 ms pause; write the
        ' data; set the address again; control 5 and a 15 ms pause; then read back. Each step runs
        ' only if the previous one left adapterOK True, so a failure part-way stops the rest. The
        ' read-back takes the word from register address writeAddrEE through readEE.
        writeReg(regEepromDataIn, 2, 0) ' reset data in for all 2 bytes to write 0x00
        If (adapterOK) Then
            writeReg(regEepromAddressAndMode, 2, writeAddrEE)
            If (adapterOK) Then
                writeReg(regEepromControl, 2, 3) 'Enable Write
                ' Thread.Sleep blocks the calling UI thread for the whole pause, so the form does
                ' not respond during each EEPROM step.
                Thread.Sleep(15)
                If (adapterOK) Then
                    writeReg(regEepromDataIn, 2, writeDataEE)
                    If (adapterOK) Then
                        writeReg(regEepromAddressAndMode, 2, writeAddrEE) ' Point to location
                        If (adapterOK) Then
                            writeReg(regEepromControl, 2, 5) 'Trigger Write
                            ' The second pause comes after the trigger and before the read-back.
                            Thread.Sleep(15)
                            ' The check is skipped in offline mode and for addresses where
                            ' dontSkip is False. Both operands are evaluated because And does not
                            ' short-circuit.
                            If Not offline.Checked And dontSkip(writeAddrEE) Then
                                Dim readEEdata As Integer = readEE(writeAddrEE)
                                ' The read-back is 16 bits, but writeReg sends only the low two
                                ' bytes. A writeDataEE above 0xFFFF therefore always reports a
                                ' mismatch: for example, 0x12345 is stored as 0x2345.
                                If (readEEdata <> writeDataEE) Then
                                    ' eeCheckFailed is only ever set here and never cleared, so it
                                    ' stays True after any mismatch.
                                    eeCheckFailed = True
                                    Add("eeprom data verification mismatch" + vbCrLf + "addr: " + writeAddrEE.ToString + vbCrLf + "expected: " + writeDataEE.ToString + vbCrLf + "read: " + readEEdata.ToString, False)
                                    MsgBox("eeprom data verification mismatch" + vbCrLf + "addr: " + writeAddrEE.ToString + vbCrLf + "expected: " + writeDataEE.ToString + vbCrLf + "read: " + readEEdata.ToString)
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////
    '//////////////////////////read EE//////////////////////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Private Function readEE(ByRef readAddrEE As Integer) As Integer
        ' Reads two bytes from the register whose address equals the EEPROM address, which is how
        ' writeEE and btnReadEEAll see EEPROM content.
        Return readReg(readAddrEE, 2)
    End Function

    '///////////////////////////////////////////////////////////////////////////   
    '////////////write to buttons to eeprom (btnWriteEE)////////////////////////
    '///////////////////////////////////////////////////////////////////////////
    Private Sub writeEE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteEE.Click
        ' Accepts 0 to 23, but writeEE then silently ignores addresses below 8 and 23. Val reads
        ' non-numeric text as 0, which passes this check and is then dropped by writeEE.
        If ((Val(writeAddrEE.Text) >= 0) And (Val(writeAddrEE.Text) <= 23)) Then
            Dim _writeAddrEE As Integer
            ' The address is always decimal. Only the data follows the HexInEE choice.
            If HexInEE.Checked Then
                _writeAddrEE = Val(writeAddrEE.Text)
                Dim _writeDataEE As Integer = HexToDecimal(writeDataEE.Text)
                writeEE(_writeAddrEE, _writeDataEE)
            Else
                _writeAddrEE = Val(writeAddrEE.Text)
                Dim _writeDataEE As Integer = Val(writeDataEE.Text)
                writeEE(_writeAddrEE, _writeDataEE)
            End If
        Else
            MsgBox("Please enter an EEPROM address between 0 and 23")
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////   
    '////////////write to shadow and to eeprom (btnWriteEEs)////////////////////////
    '///////////////////////////////////////////////////////////////////////////
    Private Sub writeEEshadow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteEEs.Click
        ' Writes straight to the shadow register at address + 64 with one 2-byte write. It skips
        ' the EEPROM sequence, the syncing check in writeShadow and writeEE's lower limit of 8, so
        ' 0 to 23 are all written.
        If ((Val(writeAddrEE.Text) >= 0) And (Val(writeAddrEE.Text) <= 23)) Then
            If HexInEE.Checked Then
                Dim _writeAddrEEs As Integer = Val(writeAddrEE.Text) + shadowOffset
                Dim _writeDataEEs As Integer = HexToDecimal(writeDataEE.Text)
                writeReg(_writeAddrEEs, 2, _writeDataEEs)
            Else
                Dim _writeAddrEEs As Integer = Val(writeAddrEE.Text) + shadowOffset
                Dim _writeDataEEs As Integer = Val(writeDataEE.Text)
                writeReg(_writeAddrEEs, 2, _writeDataEEs)
            End If
        Else
            MsgBox("Please enter an EEPROM address between 0 and 23")
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////   
    '////////////read from buttons from eeprom (btnReadEE)////////////////////////
    '///////////////////////////////////////////////////////////////////////////
    Private Sub readEE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadEE.Click
        ' In hex mode the result is padded to four hex digits. For example, 300 shows as 0x012C.
        If ((Val(readAddrEE.Text) >= 0) And (Val(readAddrEE.Text) <= 23)) Then
            If HexOutEE.Checked Then
                readDataEE.Text = "0x" + readEE(Val(readAddrEE.Text)).ToString("X4")
            Else
                readDataEE.Text = readEE(Val(readAddrEE.Text)).ToString
            End If
        Else
            MsgBox("Please enter an EEPROM address between 0 and 23")
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////   
    '////////////read from buttons from eeprom (btnReadEEs)////////////////////////
    '///////////////////////////////////////////////////////////////////////////
    Private Sub readEEshadow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmReadEEs.Click
        ' Reads the shadow copy at address + 64, for example 9 → 73, instead of the EEPROM-mapped
        ' register.
        If ((Val(readAddrEE.Text) >= 0) And (Val(readAddrEE.Text) <= 23)) Then
            If HexOutEE.Checked Then
                readDataEE.Text = "0x" + readReg(Val(readAddrEE.Text) + shadowOffset, 2).ToString("X4")
            Else
                readDataEE.Text = readReg(Val(readAddrEE.Text) + shadowOffset, 2).ToString
            End If
        Else
            MsgBox("Please enter an EEPROM address between 0 and 23")
        End If
    End Sub


    '///////////////////////////////////////////////////////////////////////////   
    '///////////////CHECK BUTTONS: button_w1_Click//////////////////////////////
    '//////////////////////////button_w2_Click//////////////////////////////////
    '//////////////////////////button_r1_Click//////////////////////////////////
    '//////////////////////////button_r2_Click//////////////////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Private Sub button_w1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles w1.Click
        ' Writes 2 bytes to any register. The address is always parsed as decimal, and only the
        ' data follows HexInput.
        If HexInput.Checked Then
            writeReg(Val(writeAddr.Text), 2, HexToDecimal(writeData.Text))
        Else
            writeReg(Val(writeAddr.Text), 2, Val(writeData.Text))
        End If

    End Sub

    ''' <summary>
    ''' Same as w1 but writes 3 bytes, so data up to 0xFFFFFF is sent in full.
    ''' </summary>
    Private Sub button_w2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles w2.Click
        If HexInput.Checked Then
            writeReg(Val(writeAddr.Text), 3, HexToDecimal(writeData.Text))
        Else
            writeReg(Val(writeAddr.Text), 3, Val(writeData.Text))
        End If
    End Sub

    ''' <summary>
    ''' Two-byte read shown as four hex digits or decimal.
    ''' </summary>
    Private Sub button_r1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1.Click
        If HexOutput.Checked Then
            readData.Text = "0x" + readReg(Val(readAddr.Text), 2).ToString("X4")
        Else
            readData.Text = readReg(Val(readAddr.Text), 2).ToString
        End If
    End Sub

    ''' <summary>
    ''' Three-byte read shown as six hex digits. For example, 107187 shows as 0x01A2B3.
    ''' </summary>
    Private Sub button_r2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2.Click
        If HexOutput.Checked Then
            readData.Text = "0x" + readReg(Val(readAddr.Text), 3).ToString("X6")
        Else
            readData.Text = readReg(Val(readAddr.Text), 3).ToString
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////
    '////////////////////////////CHECK PROGRAM SPECIFIC/////////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Only after OK are the defaults loaded into the form and passed to
        ' writeVerifyEepromWriteShadow. Cancel leaves both the form and the device untouched.
        Dim result As DialogResult = MessageBox.Show("Are you sure you want overwrite current configuration?", appName, MessageBoxButtons.OKCancel)
        If result = Windows.Forms.DialogResult.OK Then
            loadDefault()
            writeVerifyEepromWriteShadow()
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////
    '////////////////////////////CHECK PROGRAM SPECIFIC/////////////////////////
    '///////////////////////////////////////////////////////////////////////////
    Private Sub LoadDefaultToForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dafaultToForms.Click
        ' Fills the form only. Nothing is written to the device, and the returned array is
        ' ignored.
        loadDefault()
    End Sub

    ''' <summary>
    ''' Fills the 24 register boxes with defaultData as four hex digits and blanks the entries where
    ''' dontSkip is False. It marks the form as having no file and refreshes the title. It returns
    ''' defaultData itself.
    ''' </summary>
    Public Function loadDefault() As Integer()
        Dim i As Integer
        For i = 0 To 23
            If dontSkip(i) Then
                tbRegSet(i).Text = defaultData(i).ToString("X4")
            Else
                tbRegSet(i).Text = ""
            End If
        Next
        openFileName = "<no filename specified>"
        setTitle()
        Return defaultData
    End Function

    '///////////////////////////////////////////////////////////////////////////
    '////////////////////////////engineering Buttons writting to Chip///////////
    '/////////////////////////////shadow////////////////////////////////////////
    '///////////////////////////////////////////////////////////////////////////

    Private Sub engEE(ByVal num As Integer)
        ' Converts the hex text box for this index and runs the full writeEE sequence. Indices 0
        ' to 7 and 23 are rejected inside writeEE, so their buttons have no effect.
        Dim values As Integer = HexToDecimal(tbRegSet(num).Text)
        writeEE(num, values)
    End Sub

    Private Sub engShadow(ByVal num As Integer)
        ' Writes the text box value directly to the shadow register (index + 64). Unlike
        ' writeShadow, it does not check syncing.
        Dim values As Integer
        values = HexToDecimal(tbRegSet(num).Text)
        writeReg(num + shadowOffset, 2, values)
    End Sub

    '///////////////////////////////////////////////////////////////////////////
    '////////////////////////////engineering Buttons Writing to Eeprom//////////
    '///////////////////////////////////////////////////////////////////////////


    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Each handler passes a fixed index. Button numbers do not follow index order, so this
        ' block alone defines which button programs which EEPROM address.
        engEE(0)
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        engEE(1)
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        engEE(2)
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        engEE(3)
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        engEE(4)
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        engEE(5)
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        engEE(6)
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        engEE(7)
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        engEE(8)
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        engEE(9)
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        engEE(10)
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        engEE(11)
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        engEE(12)
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        engEE(13)
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        engEE(14)
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        engEE(15)
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        engEE(16)
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        engEE(17)
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        engEE(18)
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        engEE(19)
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        engEE(20)
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        engEE(21)
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        engEE(22)
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        engEE(23)
    End Sub

    '///////////////////////////////////////////////////////////////////////////
    '////////////////////////////engineering Buttons Writing to Shadow//////////
    '///////////////////////////////////////////////////////////////////////////

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' Shadow handlers use the same per-index mapping as the EEPROM ones but with different
        ' buttons.
        engShadow(0)
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        engShadow(1)
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        engShadow(2)
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        engShadow(3)
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        engShadow(4)
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        engShadow(5)
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        engShadow(6)
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        engShadow(7)
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        engShadow(8)
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        engShadow(9)
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        engShadow(10)
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        engShadow(11)
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        engShadow(12)
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        engShadow(13)
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        engShadow(14)
    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        engShadow(15)
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        engShadow(16)
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        engShadow(17)
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        engShadow(18)
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        engShadow(19)
    End Sub

    Private Sub Button32_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        engShadow(20)
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        engShadow(21)
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        engShadow(22)
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        engShadow(23)
    End Sub

    '/////////////////////////////////////////////////////////////////////////////
    '//////////////////CHECK EEPROM BTN//////////////////////////////////////////
    '//////////////////Reading Back all adresses and verifies the config.////////////////////////
    '/////////////////////////////////////////////////////////////////////////////

    Private Sub btnReadEEAll_Click_1(sender As Object, e As EventArgs) Handles btnReadEEAll.Click
        ' Reads every EEPROM word 0 to 23 and lists it in the log, marking with an arrow each
        ' address where it differs from the form's value. Addresses where dontSkip is False are
        ' listed but never counted as mismatches. The arrays have 25 slots, but only 0 to 23 are
        ' used.
        If CheckOrMakeConnection() Then
            Dim configAddrdata(24) As Integer
            Dim i As Integer
            For i = 0 To 23
                ' Taken from the form before any device access, so the comparison is against what
                ' is currently displayed.
                configAddrdata(i) = HexToDecimal(tbRegSet(i).Text)
            Next
            Dim eepromData(24) As Integer
            For i = 0 To 23
                ' Checked before each read, so a failure on address i stops before i + 1 and the
                ' sub exits without printing anything.
                If Not adapterOK Then Exit Sub
                eepromData(i) = readEE(i)
            Next

            Dim eepromMatches As Boolean = True
            Dim eepromMisMatched As String = ""
            Add("", False)
            Add("Read from EEPROM:", False)
            Add("(Address :: EEPROM Data)", False)
            For i = 0 To 23
                ' And evaluates both sides, so the value comparison runs even for skipped
                ' addresses, but only dontSkip entries are marked.
                If eepromData(i) <> configAddrdata(i) And dontSkip(i) Then
                    Add(i.ToString("D2") & " :: 0x" & eepromData(i).ToString("X4") & " (" & eepromData(i).ToString & ") <---", False)
                    eepromMatches = False
                    ' Builds a comma-terminated list. For example, mismatches at 9 and 12 give
                    ' "9,12,".
                    eepromMisMatched = eepromMisMatched & i.ToString() & ","
                Else
                    Add(i.ToString("D2") & " :: 0x" & eepromData(i).ToString("X4") & " (" & eepromData(i).ToString & ")", False)
                End If
            Next
            Add("", False)
            If eepromMatches = False Then
                Add("EEPROM data doesn't match for address:", False)
                Add(eepromMisMatched, False)
            Else Add("EEPROM matches current configuration", False)
            End If
        End If
    End Sub


End Class
