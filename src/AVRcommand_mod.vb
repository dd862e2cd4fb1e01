''' <summary>
''' Drives a device over an FTDI USB-serial link through the D2XX calls. AVR_FT_Connect opens the
''' first FTDI device and sets up the port. Every other routine sends a one-letter command byte,
''' sometimes followed by operands, then reads a reply of fixed length. All routines share ftHandle,
''' the receive buffer rxData and the error flag comErr, and most clear comErr on entry and set it
''' to 1 on a driver failure, short reply or bad reply, so callers test comErr right after each
''' call. AVR_FT_Connect must run first so that ftHandle is valid. Some commands retry on a missing
''' or wrong reply, while driver errors end a routine at once.
''' </summary>
Module AVRcommand_mod
' USB to UART only
    Public WaitDataCnt As UInt32 ' max readdata after write command
    ''' <summary>
    ''' Handle filled by FT_Open in AVR_FT_Connect and passed to every later driver call.
    ''' </summary>
    Public ftHandle As UInt32
    ''' <summary>
    ''' Result of the latest routine: 0 for success, 1 for failure; most routines reset it to 0
    ''' first, so it reflects only the last call.
    ''' </summary>
    Public comErr As Byte
    ''' <summary>
    ''' Set to 1 only once every port setup step in AVR_FT_Connect succeeds; nothing here sets it
    ''' back to 0.
    ''' </summary>
    Public ftConnectStatus As Byte
    Public avrConnectStatus As Byte
    Public AvrDeviceVer As UInt32
    Public AvrDeviceVerTxt As String
    Public AvrBootVer As String
    Public AvrSoftwareVer As String
    Public AvrDataVer As String
    Public AvrUsername As String
    Public AvrPassword As String

    Dim bW As UInt32
    ''' <summary>
    ''' Shared receive buffer of 257 bytes (indices 0 to 256); the largest reply read here is 11
    ''' bytes, and each call overwrites what the previous one left.
    ''' </summary>
    Dim rxData(256) As Byte
    Dim rxSize As UInt32
    Dim txSize As UInt32

    Public Sub AVR_ReadUsernameAndPassword()
        Dim tData(1) As Byte

        comErr = 0

        tData(0) = 117  ' 'u'
        If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
            comErr = 1
        Else
            If (FT_Read(ftHandle, rxData, 10, rxSize) <> 0) Then
                comErr = 1
            Else
                If (rxSize <> 10) Then
                    comErr = 1
                Else
                    ' The 10-byte reply splits into four characters of user name followed by six
                    ' of password, each byte mapped to a character by Chr; on any error both
                    ' strings keep their earlier values.
                    AvrUsername = Chr(rxData(0)) & Chr(rxData(1)) & Chr(rxData(2)) & Chr(rxData(3))
                    AvrPassword = Chr(rxData(4)) & Chr(rxData(5)) & Chr(rxData(6)) & Chr(rxData(7)) & Chr(rxData(8)) & Chr(rxData(9))
                End If
            End If
        End If
    End Sub

    Public Sub AVR_FT_Connect()
        Dim numDevs As Integer
        Dim devFlags As Integer
        comErr = 0

        ' The device count is fetched but not used; FT_Open then takes device index 0, the first
        ' FTDI device found.
        FT_ListDevices(numDevs, devFlags, FT_LIST_NUMBER_ONLY)

        FT_Open(0, ftHandle)
        If (FT_SetBaudRate(ftHandle, FT_BAUD.FT_BAUD_9600) <> 0) Then
            comErr = 1
        Else
            ' Frames are 8 data bits, one stop bit and even parity at 9600 baud, so the device end
            ' has to use the same settings.
            If (FT_SetDataCharacteristics(ftHandle, FT_BITS.FT_BITS_8, FT_STOP.FT_STOP_BITS_1, FT_PARITY.FT_PARITY_EVEN) <> 0) Then
                comErr = 1
            Else
                If (FT_SetRts(ftHandle) <> 0) Then
                    comErr = 1
                Else
                    ' Read timeout of 100 ms: an FT_Read that gets fewer bytes than asked returns
                    ' after the timeout with the real count in rxSize, which is why every command
                    ' checks rxSize.
                    If (FT_SetTimeouts(ftHandle, 100, 0) <> 0) Then
                        comErr = 1
                    Else
                        ftConnectStatus = 1
                    End If
                End If
            End If
        End If
    End Sub

    Public Sub AVR_SetRTS(ByVal rts As Byte)

        ' An argument of 1 clears RTS and 0 sets it, the opposite of the value's sense; any other
        ' value leaves the line untouched. comErr is not cleared here, so an earlier error stays
        ' set.
        If (rts = 1) Then
            If (FT_ClrRts(ftHandle) <> 0) Then
                comErr = 1
                Exit Sub
            Else
            End If
        Else
            If (rts = 0) Then
                If (FT_SetRts(ftHandle) <> 0) Then
                    comErr = 1
                Else
                End If
            End If
        End If
    End Sub

    Public Function AVR_GetCTS() As Long
        Dim modemStatus As Long

        If (FT_GetModemStatus(ftHandle, modemStatus) <> 0) Then
            AVR_GetCTS = 0
        Else
            ' Bit 4 (&H10) of the D2XX modem status is CTS; for example, status &H30 gives &H10 >>
            ' 4 = 1. A failed status call also returns 0, so it reads the same as CTS low.
            AVR_GetCTS = (modemStatus And &H10) >> 4
        End If
    End Function

    Public Sub AVR_TestCom()
        Dim tData(1) As Byte
        Dim cnt As Byte

        cnt = 0
        comErr = 0

        ' Up to two attempts: a timeout or any byte other than &H06 uses one attempt and resends
        ' 'Q', while a driver error ends the routine at once. Leaving the loop with cnt at 2 means
        ' neither attempt got &H06.
        Do While (cnt < 2)
            tData(0) = 81  ' 'Q'
            If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
                comErr = 1
                Exit Sub
            Else
                If (FT_Read(ftHandle, rxData, 1, rxSize) <> 0) Then
                    comErr = 1
                    Exit Sub
                Else
                    If (rxSize <> 1) Then
                        cnt = cnt + 1 ' No data available, resend command
                    Else
                        If (rxData(0) = &H6) Then
                            Exit Do ' break out of do loop, AVR responded OK
                        Else
                            cnt = cnt + 1
                        End If
                    End If
                End If
            End If
        Loop

        If (cnt >= 2) Then
            comErr = 1
        End If
    End Sub

    Public Sub AVR_ApplyNewSettings()
        Dim tData(1) As Byte
        Dim cnt As Byte

        cnt = 0
        comErr = 0

        ' Same two-attempt handshake as AVR_TestCom, with 'A' as the command and &H06 as the only
        ' accepted reply.
        Do While (cnt < 2)
            tData(0) = 65  ' 'A'
            If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
                comErr = 1
                Exit Sub
            Else
                If (FT_Read(ftHandle, rxData, 1, rxSize) <> 0) Then
                    comErr = 1
                    Exit Sub
                Else
                    If (rxSize <> 1) Then
                        cnt = cnt + 1 ' No data available, resend command
                    Else
                        If (rxData(0) = &H6) Then
                            Exit Do ' break out of do loop, AVR responded OK
                        Else
                            cnt = cnt + 1
                        End If
                    End If
                End If
            End If
        Loop

        If (cnt >= 2) Then
            comErr = 1
        End If
    End Sub

    Public Sub AVR_ReadDeviceIdent()
        Dim tData(1) As Byte
        Dim cnt As Byte
        Dim modemStatus As UInt32
        Dim checksum As UInt32

        comErr = 0

        ' Cleared first, so on failure these two strings are empty while the other identity fields
        ' keep their earlier values.
        AvrSoftwareVer = ""
        AvrDataVer = ""

        cnt = 0
        comErr = 0

        ' Up to five attempts; one is used up when the 10-byte reply is short, the modem status
        ' shows an unexpected bit, or the checksum fails.
        Do While (cnt < 5)
            tData(0) = 105  ' 'i'
            If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
                comErr = 1
                Exit Sub
            End If

            If (FT_Read(ftHandle, rxData, 10, rxSize) <> 0) Then
                comErr = 1
                Exit Sub
            End If

            If (rxSize <> 10) Then
                cnt = cnt + 1 ' No data available, resend command
            Else
                If (FT_GetModemStatus(ftHandle, modemStatus) <> 0) Then
                    comErr = 1
                    Exit Sub
                Else
                    ' Accepts the low status byte only when it is 0 or exactly &H10 (CTS alone);
                    ' any other set bit, for example &H30, rejects the reply and resends.
                    If (((modemStatus And &HFF) <> 0) And ((modemStatus And &HFF) <> &H10)) Then
                        cnt = cnt + 1
                    Else
                        ' The checksum is the low byte of the sum of bytes 0 to 8, compared with
                        ' byte 9; for bytes summing to &H1F3, byte 9 must be &HF3.
                        checksum = 0
                        For i As Byte = 0 To 8 Step 1
                            checksum = checksum + rxData(i)
                        Next

                        If (rxData(9) = (checksum And &HFF)) Then
                            Exit Do ' break out of do loop, AVR responded OK
                        Else
                            cnt = cnt + 1
                        End If ' End if(rxData(9) = (checksum and &hFF))
                    End If ' End if (((modemStatus AND &HFF) = 0) AND ((modemStatus and &hFF) != &H10)
                End If ' End else D2XX FT_GetModemStatus success
            End If ' End else data received
        Loop

        If (cnt >= 5) Then
            comErr = 1
            Exit Sub
        End If ' End if(cnt >= 5)

        ' Bytes 0 and 1 form the device code in the machine's byte order (low byte first on
        ' little-endian hosts); only code 206 gets a name from GetDeviceName, and others read
        ' "****".
        AvrDeviceVer = BitConverter.ToUInt16(rxData, 0)
        AvrDeviceVerTxt = GetDeviceName(AvrDeviceVer)
        AvrBootVer = ConvertDecToDecStr(rxData(2))
        ' The software version joins the device code, byte 3, and bytes 4 to 6 run together, with
        ' dots after the first two parts; bytes 7 and 8 together form the data version.
        AvrSoftwareVer = CStr(AvrDeviceVer) + "." + ConvertDecToDecStr(rxData(3)) + "." + ConvertDecToDecStr(rxData(4)) + ConvertDecToDecStr(rxData(5)) + ConvertDecToDecStr(rxData(6))
        AvrDataVer = ConvertDecToDecStr(rxData(7)) + ConvertDecToDecStr(rxData(8))
    End Sub

    Public Sub AVR_SetAddress(ByVal address As Integer)
        Dim tData(2) As Byte

        comErr = 0

        tData(0) = 97  ' 'a'
        If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
            comErr = 1
        Else
            ' The address goes out low byte first, so &H0123 sends &H23 then &H01. It must lie
            ' from 0 to 65535, or CByte raises OverflowException on the high byte.
            tData(0) = CByte(address And 255)
            tData(1) = CByte(address >> &H8)

            If (FT_Write(ftHandle, tData, 2, bW) <> 0) Then
                comErr = 1
            Else
                ' The device must echo both address bytes in the same order; any mismatch sets
                ' comErr.
                If (FT_Read(ftHandle, rxData, 2, rxSize) <> 0) Then
                    comErr = 1
                Else
                    If (rxSize <> 2) Then
                        ' Purge argument 3 clears both the receive and transmit buffers, so stray
                        ' bytes from the short reply do not shift the next command's reply.
                        FT_Purge(ftHandle, 3)
                        comErr = 1
                    Else
                        If (rxData(0) <> (address And &HFF)) Then
                            comErr = 1
                        Else
                            If (rxData(1) <> address >> 8) Then
                                comErr = 1
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Public Function AVR_ReadEeprom() As Byte
        Dim tData(1) As Byte
        Dim modemStatus As UInt32

        comErr = 0

        tData(0) = 100  ' 'd'
        If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
            comErr = 1
        Else
            ' Reads one byte with no retry; on any error the function returns 0, which looks like
            ' data, so callers must test comErr. The modem status is fetched, but only whether the
            ' call succeeded is checked.
            If (FT_Read(ftHandle, rxData, 1, rxSize) <> 0) Then
                comErr = 1
            Else
                If (rxSize <> 1) Then
                    comErr = 1 ' easier to add another byte to read...
                Else
                    If (FT_GetModemStatus(ftHandle, modemStatus) <> 0) Then
                        comErr = 1
                    Else
                        AVR_ReadEeprom = rxData(0)
                    End If
                End If
            End If
        End If
    End Function

    Public Sub AVR_WriteEeprom(ByVal data As Byte)
        Dim tData(1) As Byte

        comErr = 0

        tData(0) = 68 ' 'D'
        If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
            comErr = 1
        Else
            tData(0) = data
            If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
                comErr = 1
            Else
                ' The device echoes the written byte; a short reply or a different byte sets
                ' comErr, and nothing is resent.
                If (FT_Read(ftHandle, rxData, 1, rxSize) <> 0) Then
                    comErr = 1
                Else
                    If (rxSize <> 1) Then
                        comErr = 1
                    End If
                    If (rxData(0) <> data) Then
                        comErr = 1
                    End If
                End If
            End If
        End If
    End Sub

    Public Function AVR_ReadEepromBlock() As String
        Dim tData(1) As Byte
        Dim checksum As UInt32

        comErr = 0
        AVR_ReadEepromBlock = ""
        tData(0) = 98  ' 'b'
        If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
            comErr = 1
        Else
            If (FT_Read(ftHandle, rxData, 11, rxSize) <> 0) Then
                comErr = 1
            Else
                If (rxSize <> 11) Then
                    comErr = 1 ' easier to add another byte to read...
                Else
                    checksum = 0

                    ' Adds ten overlapping 16-bit words. On little-endian hosts word i is
                    ' rxData(i) + 256 * rxData(i + 1), and the multiples of 256 drop out of the
                    ' low byte, so the check equals the low byte of the sum of bytes 0 to 9,
                    ' compared with byte 10.
                    For i As Byte = 0 To 9 Step 1
                        checksum = checksum + BitConverter.ToUInt16(rxData, i)
                    Next

                    If (rxData(10) <> (checksum And &HFF)) Then
                        comErr = 1
                    Else
                        ' Only the ten data bytes are converted, each by ConvertDecToStr, and
                        ' appended in order; on failure the result stays empty.
                        For i As Byte = 0 To 9 Step 1
                            AVR_ReadEepromBlock = AVR_ReadEepromBlock + ConvertDecToStr(rxData(i))
                        Next
                    End If
                End If
            End If
        End If
    End Function

    Public Function Avr_ReadData() As String
        Dim tData(1) As Byte
        Dim modemStatus As UInt32
        Dim cnt As Byte

        cnt = 0
        comErr = 0

        If (cnt >= 2) Then
            comErr = 1 ' Use of this byte is not recommented, use eeprom block read instead...
        Else
            ' Sends 'm' and returns its single reply byte through ConvertDecToStr; every failure
            ' path falls through to the empty string at the end, with comErr set to 1.
            tData(0) = 109 ' 'm'
            If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
                comErr = 1
            Else
                If (FT_Read(ftHandle, rxData, 1, rxSize) <> 0) Then
                    comErr = 1
                Else
                    If (rxSize <> 1) Then
                        comErr = 1
                    Else
                        If (FT_GetModemStatus(ftHandle, modemStatus) <> 0) Then
                            comErr = 1
                        Else
                            If (rxSize <> 1) Then
                                FT_Purge(ftHandle, 3)
                                comErr = 1
                            Else
                                Return ConvertDecToStr(rxData(0))
                            End If
                        End If
                    End If
                End If
            End If
        End If

        Return ""
    End Function

    Public Sub AVR_WriteData(ByVal data As Byte)
        Dim tData(1) As Byte
        Dim cnt As Byte

        cnt = 0
        comErr = 0

        ' Two attempts; each one resends both 'M' and the data byte, and only an echo equal to
        ' data counts as success.
        Do While (cnt < 2)
            tData(0) = 77                   ' 'M'
            If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
                comErr = 1
                Exit Sub
            Else
                tData(0) = data
                If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
                    comErr = 1
                    Exit Sub
                Else
                    If (FT_Read(ftHandle, rxData, 1, rxSize) <> 0) Then
                        comErr = 1
                        Exit Sub
                    Else
                        If (rxSize <> 1) Then
                            cnt = cnt + 1 ' No data available, resend command
                        Else
                            If (rxData(0) = data) Then
                                Exit Do ' break out of do loop, AVR responded OK
                            Else
                                cnt = cnt + 1
                            End If
                        End If
                    End If
                End If
            End If
        Loop

        If (cnt >= 2) Then
            comErr = 1
        End If
    End Sub

    Public Sub AVR_SendCommand(ByVal data As Byte)
        Dim tData(1) As Byte
        Dim cnt As Byte

        cnt = 0
        comErr = 0

        ' Same two-attempt echo handshake as AVR_WriteData, but with 'C' as the command letter.
        Do While (cnt < 2)
            tData(0) = 67 ' 'C'
            If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
                comErr = 1
                Exit Sub
            Else
                tData(0) = data
                If (FT_Write(ftHandle, tData, 1, bW) <> 0) Then
                    comErr = 1
                    Exit Sub
                Else
                    If (FT_Read(ftHandle, rxData, 1, rxSize) <> 0) Then
                        comErr = 1
                        Exit Sub
                    Else
                        If (rxSize <> 1) Then
                            cnt = cnt + 1
                        Else
                            If (rxData(0) = data) Then 'Received Acknowledge from AVR
                                Exit Do
                            Else
                                cnt = cnt + 1 'no Acknowledge from AVR
                            End If
                        End If
                    End If
                End If
            End If
        Loop

        If (cnt >= 2) Then
            comErr = 1
        End If
    End Sub

End Module
