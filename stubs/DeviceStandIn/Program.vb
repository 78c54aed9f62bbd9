' Stand-in for the USB-to-I2C adapter and the motor-driver chip behind it, so that the program runs
' and is tested without hardware. It speaks the adapter's protocol on one end of a pseudo-terminal
' pair (stubs/with-device makes the pair) and prints every transfer on its stdout.
'
' Adapter: 0x91 address count register data... writes, 0x92 address count reads; each is answered
' with one status byte (0 OK, 1 unknown command, 8 no device at that address), a read's status with
' count data bytes. Chip: 16-bit big-endian registers; a transfer starts at the register pointer,
' which the register byte of a write sets, and runs on into the following registers. Registers 0-23
' are the EEPROM words, written only by the programming sequence: data to A3, address to A2, A1 = 3
' to enable, then A1 = 5 to write. At power-up the shadow registers 64 + N take EEPROM word N.
'
' Usage: DeviceStandIn.exe PTY [CHIP-ADDRESS-HEX] [REGISTER-FILE] [EEPROM-IMAGE]
'   REGISTER-FILE: lines "register value", register in decimal, value decimal or 0x-hex.
'   EEPROM-IMAGE: 24 lines of 4-digit hex words, word 0 first (the program's configuration file).
Imports System.IO

Module Program
    Const EepromWords As Integer = 24
    Const ShadowOffset As Integer = 64
    Const RegEepromControl As Integer = &HA1
    Const RegEepromAddress As Integer = &HA2
    Const RegEepromData As Integer = &HA3

    ReadOnly memory(511) As Byte   ' 256 registers, two bytes each
    Dim pointer As Integer
    Dim chipAddress As Integer = &H55
    Dim writeEnabled As Boolean

    Sub Main(args() As String)
        If args.Length > 1 AndAlso args(1) <> "" Then chipAddress = Convert.ToInt32(args(1), 16)
        If args.Length > 2 AndAlso args(2) <> "" Then
            For Each line In File.ReadAllLines(args(2))
                Dim fields = line.Split({" "c, vbTab, ","c, "="c}, StringSplitOptions.RemoveEmptyEntries)
                If fields.Length >= 2 Then SetRegister(Integer.Parse(fields(0)), ParseNumber(fields(1)))
            Next
        End If
        If args.Length > 3 AndAlso args(3) <> "" Then
            Dim words = File.ReadAllLines(args(3)).Where(Function(l) l.Trim() <> "").ToArray()
            For n = 0 To Math.Min(words.Length, EepromWords) - 1
                SetRegister(n, Convert.ToInt32(words(n).Trim(), 16))
                SetRegister(n + ShadowOffset, Convert.ToInt32(words(n).Trim(), 16))
            Next
        End If
        Console.WriteLine("Device stand-in on " & args(0) & ", chip address 0x" & chipAddress.ToString("X2"))
        ' Separate streams: a FileStream that both reads and writes sends what it read back out.
        Using input As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1),
              output As New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            Do
                Serve(input, output)
            Loop
        End Using
    End Sub

    Sub Serve(input As Stream, link As Stream)
        Dim header = ReadBytes(input, 3)
        Dim command = header(0), address = header(1), count As Integer = header(2)
        Select Case command
            Case &H91
                Dim data = ReadBytes(input, count)
                If address <> chipAddress Then
                    Report("write to 0x" & address.ToString("X2") & ": no device", link, 8)
                ElseIf count = 0 Then
                    Report("write with no register byte", link, 1)
                Else
                    pointer = data(0)
                    For i = 1 To count - 1
                        WriteByte(pointer * 2 + i - 1, data(i))
                    Next
                    If count > 1 Then Program(pointer)
                    Report("write reg " & pointer & " (0x" & pointer.ToString("X2") & "): " & Hex(data.Skip(1)), link, 0)
                End If
            Case &H92
                Dim data(count - 1) As Byte
                If address <> chipAddress Then
                    Report("read from 0x" & address.ToString("X2") & ": no device", link, 8)
                Else
                    For i = 0 To count - 1
                        data(i) = memory((pointer * 2 + i) Mod memory.Length)
                    Next
                    Report("read reg " & pointer & " (0x" & pointer.ToString("X2") & "): " & Hex(data), link, 0)
                End If
                link.Write(data, 0, count)
                link.Flush()
            Case Else
                Report("unknown command 0x" & command.ToString("X2"), link, 1)
        End Select
    End Sub

    ''' <summary>The EEPROM programming sequence, run after each write that reaches the control register.</summary>
    Sub Program(register As Integer)
        If register <> RegEepromControl Then Return
        Select Case GetRegister(RegEepromControl)
            Case 3
                writeEnabled = True
            Case 5
                Dim word = GetRegister(RegEepromAddress)
                If writeEnabled AndAlso word < EepromWords Then
                    memory(word * 2) = memory(RegEepromData * 2)
                    memory(word * 2 + 1) = memory(RegEepromData * 2 + 1)
                    Console.WriteLine("  EEPROM word " & word & " programmed: 0x" & GetRegister(word).ToString("X4"))
                End If
                writeEnabled = False
        End Select
    End Sub

    ''' <summary>Writes one byte of register memory; the EEPROM words take no plain writes.</summary>
    Sub WriteByte(index As Integer, value As Byte)
        index = index Mod memory.Length
        If index >= EepromWords * 2 Then memory(index) = value
    End Sub

    Function GetRegister(register As Integer) As Integer
        Return memory(register * 2) * 256 + memory(register * 2 + 1)
    End Function

    Sub SetRegister(register As Integer, value As Integer)
        memory(register * 2) = CByte((value >> 8) And &HFF)
        memory(register * 2 + 1) = CByte(value And &HFF)
    End Sub

    Function ParseNumber(text As String) As Integer
        If text.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then Return Convert.ToInt32(text.Substring(2), 16)
        Return Integer.Parse(text)
    End Function

    Sub Report(text As String, link As Stream, status As Byte)
        Console.WriteLine(text & If(status = 0, "", " -> status " & status))
        link.WriteByte(status)
        link.Flush()
    End Sub

    Function Hex(bytes As IEnumerable(Of Byte)) As String
        Return String.Join(" ", bytes.Select(Function(b) b.ToString("X2")))
    End Function

    Function ReadBytes(link As Stream, count As Integer) As Byte()
        Dim data(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim got = link.Read(data, done, count - done)
            If got = 0 Then Environment.Exit(0)
            done += got
        End While
        Return data
    End Function
End Module
