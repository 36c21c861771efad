''' <summary>
''' Talks to the unit through the FTDI adapter. Each command is one letter, some with argument
''' bytes, and the unit answers every command:
'''   "I"               ident: device code, boot major, boot minor, software major, software minor,
'''                     data ver byte 1, data ver byte 2 (7 bytes)
'''   "A" low high      sets the address where the next reads and writes start; answers "A"
'''   "R"               reads one live-data byte at the address and moves on; answers the byte
'''   "D" byte          writes one live-data byte at the address and moves on; answers "D"
'''   "W" byte          writes one EEPROM byte at the address and moves on; answers "W"
'''   "E" low high      reads that many EEPROM bytes from the address on; answers the bytes
'''   "S"               applies the new settings; answers "S"
''' A CTS line that is set means a unit is attached.
''' </summary>
Module AVR_mod
    Public ftConnectStatus As Byte
    Public avrConnectStatus As Byte
    Public comErr As Byte
    Public blocks As Byte
    Public rxSize As Integer
    Public txSize As Integer
    Public bW As Integer

    Public AvrDeviceVerTxt As String
    Public AvrBootVer As String
    Public AvrSoftwareVer As String
    Public AvrDataVer As String

    ''' <summary>EEPROM address of dataArray(2), the first byte that ReadAllEep returns.</summary>
    Private Const EepDataStart As Integer = 9

    Public Sub AVR_FT_Connect()
        comErr = 1
        If FT_Open(0, ftHandle) <> FT_STATUS.FT_OK Then Exit Sub
        If FT_SetBaudRate(ftHandle, 9600) <> FT_STATUS.FT_OK _
            Or FT_SetDataCharacteristics(ftHandle, 8, 0, 0) <> FT_STATUS.FT_OK _
            Or FT_SetTimeouts(ftHandle, 500, 500) <> FT_STATUS.FT_OK Then
            FT_Close(ftHandle)
            Exit Sub
        End If
        ftConnectStatus = 1
        comErr = 0
    End Sub

    Public Function AVR_GetCTS() As Byte
        Dim modemStatus As Integer
        If FT_GetModemStatus(ftHandle, modemStatus) <> FT_STATUS.FT_OK Then Return 0
        If (modemStatus And &H10) = 0 Then Return 0
        Return 1
    End Function

    ''' <summary>
    ''' Sends one command and reads its answer of count bytes. comErr is 1 unless every byte went
    ''' out and the whole answer came back.
    ''' </summary>
    Private Function AvrCommand(ByVal command As Byte(), ByVal count As Integer) As Byte()
        Dim answer(count - 1) As Byte
        Dim done As Integer
        comErr = 1
        If FT_Write(ftHandle, command, command.Length, done) <> FT_STATUS.FT_OK Or done <> command.Length Then Return answer
        If FT_Read(ftHandle, answer, count, done) <> FT_STATUS.FT_OK Or done <> count Then Return answer
        comErr = 0
        Return answer
    End Function

    Public Sub AVR_ReadDeviceIdent()
        Dim answer As Byte() = AvrCommand(New Byte() {AscW("I")}, 7)
        If comErr = 1 Then Exit Sub
        AvrDeviceVerTxt = GetDeviceName(answer(0))
        AvrBootVer = answer(1) & "." & Format(answer(2), "00")
        AvrSoftwareVer = answer(3) & "." & Format(answer(4), "00")
        AvrDataVer = Format(answer(5), "00") & Format(answer(6), "00")
    End Sub

    Public Sub AVR_SetAddress(ByVal address As UInt16)
        AvrCommand(New Byte() {AscW("A"), address And 255, address >> 8}, 1)
    End Sub

    ''' <summary>One live-data byte as two hexadecimal characters.</summary>
    Public Function Avr_ReadData() As String
        Return AvrCommand(New Byte() {AscW("R")}, 1)(0).ToString("X2")
    End Function

    Public Sub AVR_WriteData(ByVal value As Byte)
        AvrCommand(New Byte() {AscW("D"), value}, 1)
    End Sub

    Public Sub AVR_WriteEeprom(ByVal value As Byte)
        AvrCommand(New Byte() {AscW("W"), value}, 1)
    End Sub

    Public Sub AVR_ApplyNewSettings()
        AvrCommand(New Byte() {AscW("S")}, 1)
    End Sub

    ''' <summary>
    ''' Reads the first count bytes of the EEPROM and returns those from dataArray(2) on, two
    ''' hexadecimal characters a byte. A failed read keeps its length, with zeros where the unit
    ''' did not answer.
    ''' </summary>
    Public Function ReadAllEep(ByVal count As UInt16) As String
        Dim memory(count - 1) As Byte
        AVR_SetAddress(0)
        If comErr = 0 Then memory = AvrCommand(New Byte() {AscW("E"), count And 255, count >> 8}, count)
        Return BitConverter.ToString(memory, EepDataStart).Replace("-", "")
    End Function
End Module
