''' <summary>
''' Maps the device's EEPROM layout and moves calibration between it and Form1. The layout is a
''' 16-byte description at address 0, followed by one byte each for servo open position, servo
''' difference, RPM detection and servo recalibration, ending before &amp;H14.
''' ReadDescriptionFromAvr and ReadAllEep fetch bytes through AVR_SetAddress and the EEPROM read
''' calls, checking comErr after each. CollectCalibration turns the form into a string of 20 encoded
''' bytes, and ShowCalibration reads the same positions back, so the two must keep matching order
''' and offsets.
''' </summary>
Module device_mod
    Public Const DEVICE_NAME As String = "PPV-MT10"
    Public Const DEVICE_CODE As UInt16 = 206
    Public Const DESCRIPTION_ADDR As Int16 = 0
    Public Const SERVO_OPEN_POSITION_ADDR As Int16 = &H10
    Public Const SERVO_DIF_ADDR As Int16 = &H11
    Public Const RPM_DETECTION_ENABLE_ADDR As Int16 = &H12
    Public Const RECAL_SERVO_COMMAND_ADDR As Int16 = &H13
    Public Const LAST_AVR_ADDR As Int16 = &H14

    Public Function ReadDescriptionFromAvr() As String
        Dim data As Byte
        ReadDescriptionFromAvr = ""

        AVR_SetAddress(DESCRIPTION_ADDR)
        If (comErr = 1) Then
            Exit Function
        End If

        ' Reads 16 bytes from address 0 one at a time; an error stops the loop and leaves the
        ' characters read so far, with comErr at 1.
        For i As Byte = 0 To &HF Step 1
            data = AVR_ReadEeprom()
            If (comErr = 1) Then
                Exit For
            End If
            ReadDescriptionFromAvr = ReadDescriptionFromAvr + Chr(data)
        Next
    End Function

    ''' <summary>
    ''' Reads length bytes from address 0, ten at a time, as two hex characters a byte: the form
    ''' that CollectCalibration builds and ShowCalibration reads. On an error comErr is 1.
    ''' </summary>
    Public Function ReadAllEep(ByVal length As Integer) As String
        ReadAllEep = ""

        AVR_SetAddress(0)
        If (comErr = 1) Then
            Exit Function
        End If

        Do While (ReadAllEep.Length < length * 2)
            ReadAllEep = ReadAllEep + AVR_ReadEepromBlock()
            If (comErr = 1) Then
                Exit Function
            End If
            ' Scales progress to the range 0 to 100: for length 20, the first ten-byte block gives
            ' 20 characters and 20 * 50 / 20 = 50, and the second gives 100. With length 0 the
            ' loop never runs, so no division by zero occurs.
            Form1.ProgressBar.Value = Math.Min(ReadAllEep.Length, length * 2) * 50 / length
        Loop

        ' Blocks arrive in ten-byte steps, so characters beyond length bytes are cut off here.
        ReadAllEep = ReadAllEep.Substring(0, length * 2)
    End Function

    Public Function GetDeviceName(ByVal Device As UInt32) As String
        Select Case (Device)
            Case DEVICE_CODE
                Return DEVICE_NAME
            Case Else

        End Select

        Return "****"
    End Function

    ' read all calibration from mem.tab.
    Public Sub ShowCalibration(ByVal dataString As String)
        Dim index As Integer = 0

        Try
            ' Values are stored multiplied by 50, so a stored 100 shows as 2; offsets 32, 34, 36
            ' and 38 are bytes &H10 to &H13. A string under 40 characters or a bad value shows the
            ' message, and fields already set keep their new values.
            Form1.OpenPosition.Text = ConvertStrToDec(dataString.Substring(32, 2)) / 50
            Form1.Deviation.Text = ConvertStrToSignedDec(dataString.Substring(34, 2)) / 50
            Form1.RpmDetection.Checked = ConvertStrToDec(dataString.Substring(36, 2))
            Form1.RecallExup.Checked = ConvertStrToDec(dataString.Substring(38, 2))
        Catch
            MsgBox("Some data points exceeds limits.", MsgBoxStyle.OkOnly, "Error!")
        End Try
    End Sub

    Public Function CollectCalibration() As String
        Dim tempString As String

        ' create a string with data from formular.
        CollectCalibration = ""

        ' Description text.
        tempString = Form1.LabelDescription.Text
        If (tempString.Length < &H10) Then
            ' Pads the description with spaces to 16 characters; the loop below takes only the
            ' first 16, so longer text is cut.
            For i As Byte = tempString.Length To &HF Step 1
                tempString = tempString + " "
            Next
        End If

        For j As Byte = 0 To &HF Step 1
            CollectCalibration = CollectCalibration + ConvertDecToStr(Asc(tempString.Substring(j, 1)))
        Next j

        ' Scaled by 50 to match ShowCalibration, so 2.5 becomes 125.
        CollectCalibration = CollectCalibration + ConvertDecToStr(Convert.ToInt16(Form1.OpenPosition.Value * 50))
        CollectCalibration = CollectCalibration + ConvertDecToStr(Convert.ToInt16(Form1.Deviation.Value * 50))
        ' CType of True to Int16 gives -1, and And 1 turns it into 1; False gives 0.
        CollectCalibration = CollectCalibration + ConvertDecToStr(CType(Form1.RpmDetection.Checked, Int16) And 1)
        CollectCalibration = CollectCalibration + ConvertDecToStr(CType(Form1.RecallExup.Checked, Int16) And 1)
    End Function
End Module
