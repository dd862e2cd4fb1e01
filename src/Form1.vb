' Runs the main window of a desktop tool that exchanges a block of settings with a connected
' microcontroller through an interface adapter, and saves or loads the same settings as tagged
' text files. A polling timer tracks whether the adapter and the device are connected, and enables
' Read and Program only for the supported device. A second timer reads a few live values from
' fixed device addresses. Program and Read pause both timers, lock the controls, and check the
' shared comErr flag after each device call, treating a value of 1 as failure. The form can also
' capture its own screen area and print it in landscape.
Imports System.ComponentModel
Imports System.IO
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Printing draws the bitmap held in memoryImage, which CaptureScreen fills just before the
    ''' print dialog opens.
    ''' </summary>
    Private WithEvents printDocument1 As New System.Drawing.Printing.PrintDocument
    Private memoryImage As Bitmap
    Private pageSetupDialog1 As New PageSetupDialog
    Private PrintDialog1 As New PrintDialog

    Private strFilename As String = ""

    Private data As UInt32
    Private bW As UInt32
    Private cnt As Byte = 0
    Private rxData(256) As Byte
    ''' <summary>
    ''' rxSize, txSize and bW receive output values from the adapter status and write calls in
    ''' Timer1_Tick.
    ''' </summary>
    Private rxSize As UInt32
    Private txSize As UInt32

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initPageSetupDialog()
    End Sub

    Private Sub SaveToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem1.Click

        Dim eepStr As String
        Dim deviceCode As String

        Dim StreamToWrite As StreamWriter

        Dim x As UInt32

        deviceCode = DEVICE_CODE

        ' The DN and DC lines each end in a space before the line break, and the loader uses that
        ' space to find the end of the device code. D1 holds a 16-character description, and ED
        ' holds the calibration text up to the end of the file.
        eepStr = "DN:VELVOZO-MT10 " + vbCrLf
        eepStr = eepStr + "DC:" + deviceCode + " " + vbCrLf
        ' Pads the label itself, so the padding stays in the form afterwards. For example, "Pump"
        ' (4 characters) gets a space for each x from 5 to 16, twelve in all, giving 16
        ' characters. A longer text is written whole, but Open reads back only its first 16
        ' characters.
        If LabelDescription.Text.Length < 16 Then
            For x = LabelDescription.Text.Length + 1 To 16
                LabelDescription.Text += " "
            Next
        End If
        eepStr = eepStr + "D1:" + LabelDescription.Text + vbCrLf
        eepStr = eepStr + "ED:" + CollectCalibration()


        If eepStr = Nothing Then
            MsgBox("Nothing to save!", MsgBoxStyle.OkOnly, "Error!")
        Else
            With SaveFileDialog1
                .DefaultExt = "zee"
                .FileName = "*.zee"
                .Filter = "*.zee|*.zee"
                ' Set this to the default file type.
                .FilterIndex = 1
                .InitialDirectory = ""
                .OverwritePrompt = True
                .Title = "Save .zee File"
                ' Restores the current directory to what it was before.
                .RestoreDirectory = True
            End With


            ' Cancelling the dialog writes nothing and leaves strFilename and the file label
            ' unchanged.
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                strFilename = SaveFileDialog1.FileName
                LabelFileName.Text = System.IO.Path.GetFileName(strFilename)

                ' Instantiate the stream object.
                StreamToWrite = New StreamWriter(strFilename, False)
                StreamToWrite.Write(eepStr)
                ' Close the StreamWriter object.
                StreamToWrite.Close()
            End If

        End If


    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        Dim eepStr As String = ""

        Dim fStream As StreamReader
        Dim i As UInt32
        Dim j As UInt32

        OpenFileDialog1.FileName = "*.zee"
        ' Set filter options and filter index.
        With OpenFileDialog1
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .Title = "Open .zee File"
            ' Restores the current directory to what it was before.
            .RestoreDirectory = True
        End With

        ' If the dialog is cancelled, eepStr stays empty and the length check below ends the
        ' method.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            strFilename = OpenFileDialog1.FileName
            LabelFileName.Text = System.IO.Path.GetFileName(strFilename)

            ' Instantiate the stream object.
            fStream = New StreamReader(strFilename)
            eepStr = fStream.ReadToEnd
            fStream.Close()

        End If

        If eepStr.Length = 0 Then Exit Sub

        ' Tags are found by scanning one character at a time. If "DC:" or the space after the code
        ' is missing, Substring runs past the end and throws, and the Catch reports incompatible
        ' data.
        Try
            i = 0
            'find device code
            While eepStr.Substring(i, 3) <> "DC:"
                i = i + 1
            End While
            i = i + 3
            'calculate device code length
            j = 0
            While eepStr.Substring(i + j, 1) <> " "
                j = j + 1
            End While
        Catch
            MsgBox("Incompatible data!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        End Try

        ' The code is compared as a number, so "206" and "206.0" both match; text that isn't a
        ' number is incompatible too.
        If Not IsNumeric(eepStr.Substring(i, j)) OrElse eepStr.Substring(i, j) <> DEVICE_CODE Then
            MsgBox("Incompatible data!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        End If

        Try
            i = 0
            ' Each search restarts at position 0, so the D1 and ED tags may appear in either order
            ' in the file.
            While eepStr.Substring(i, 3) <> "D1:"
                i = i + 1
            End While
            i = i + 3
            'set device description
            LabelDescription.Text = eepStr.Substring(i, 16)

            i = 0
            While eepStr.Substring(i, 3) <> "ED:"
                i = i + 1
            End While
            i = i + 3

            ' Everything after "ED:" to the end of the file, including any trailing line break, is
            ' passed to ShowCalibration.
            ShowCalibration(eepStr.Substring(i, eepStr.Length - i))

        Catch
            MsgBox("Incompatible data!", MsgBoxStyle.OkOnly, "Error!")
        End Try

    End Sub

    Private Sub ButtonProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProgram.Click

        Dim eepStr As String = ""
        ' This local buffer of 2049 bytes hides the 257-byte field of the same name.
        Dim rxData(2048) As Byte
        Dim i As UInt32
        Dim addr As UInt32
        Dim err As Byte

        'interface must be connected
        If ftConnectStatus = 0 Then GoTo ProgramDone

        LabelRead.Text = "---"
        LabelRead.BackColor = Color.Gainsboro

        ' The timers stop so their polling does not send device commands while the write and
        ' verify run.
        Timer1.Enabled = False
        Timer2.Enabled = False

        EnableAllFunctions(False)

        ProgressBar.Value = 0
        ProgressBar.Visible = True

        err = 0

        eepStr = CollectCalibration()

        'write eeprom
        'aici -1
        For i = 0 To (eepStr.Length / 2) - 1
            rxData(i) = ConvertStrToDec(eepStr.Substring(i * 2, 2))
        Next

        LabelProgram.BackColor = Color.Khaki
        LabelProgram.Text = "programming"
        Application.DoEvents()
        ' The address is set once here and again only after a failed write, so the bytes go out
        ' one after another starting at address 0.
        AVR_SetAddress(0)
        addr = 0
        While addr < i
            AVR_WriteEeprom(rxData(addr)) 'write one byte into eeprom
            ' A failed write re-sends the current address and retries the same byte. err counts
            ' consecutive failures and is reset on each success, so three failures in a row on one
            ' byte abort with comErr = 1.
            If comErr = 0 Then
                addr += 1
                err = 0
            Else
                AVR_SetAddress(addr)
                err += 1
                If err = 3 Then
                    comErr = 1
                    GoTo WriteExit
                End If
            End If
            ' For example, after 3 of 5 bytes the bar shows (3 / 5) * 100 = 60.
            ProgressBar.Value = (addr / i) * 100
            Application.DoEvents()
        End While


        'read eeprom 
        If comErr = 1 Then GoTo WriteExit
        LabelProgram.BackColor = Color.Gold
        LabelProgram.Text = "verifying"
        Application.DoEvents()


        ' The device memory is read back up to LAST_AVR_ADDR and compared as text with the hex
        ' string just written. Only an exact match makes the device apply the new settings.
        If eepStr = ReadAllEep(LAST_AVR_ADDR) Then
            AVR_ApplyNewSettings()
        Else
            comErr = 1
        End If


' Reached on success, after three failed writes, and after a verify mismatch. The label reflects
' the final value of comErr.
WriteExit:

        If comErr = 0 Then
            LabelProgram.BackColor = Color.LightGreen
            LabelProgram.Text = "ok"
        End If
        If comErr = 1 Then
            LabelProgram.BackColor = Color.Salmon
            LabelProgram.Text = "error"
        End If

        EnableAllFunctions(True)

ProgramDone:

        ProgressBar.Visible = False

        Timer1.Enabled = True
        Timer2.Enabled = True

    End Sub

    Private Sub ButtonRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRead.Click

        Dim eepromStr As String

        'interface must be connected
        If ftConnectStatus = 0 Then GoTo ReadFinished

        LabelProgram.Text = "---"
        LabelProgram.BackColor = Color.Gainsboro

        Timer1.Enabled = False
        Timer2.Enabled = False

        EnableAllFunctions(False)

        ProgressBar.Value = 0
        ProgressBar.Visible = True

        LabelRead.BackColor = Color.Khaki
        LabelRead.Text = "reading"
        Application.DoEvents()
        ' The memory is read twice, and the two results must be identical before the read counts
        ' as good.
        eepromStr = ReadAllEep(LAST_AVR_ADDR)

        If comErr = 1 Then GoTo DoneRead
        LabelRead.BackColor = Color.Gold
        LabelRead.Text = "verifying"
        Application.DoEvents()

        If eepromStr <> ReadAllEep(LAST_AVR_ADDR) Then comErr = 1
        If comErr = 1 Then GoTo DoneRead

        ' The description and file label change only after a good read. The file name is cleared
        ' because the shown data no longer comes from a file.
        LabelDescription.Text = ReadDescriptionFromAvr()
        LabelRead.BackColor = Color.LightGreen
        LabelRead.Text = "ok"
        LabelFileName.Text = ""

DoneRead:

        If comErr = 1 Then
            LabelRead.BackColor = Color.Salmon
            LabelRead.Text = "error"
        End If

        ' ShowCalibration also runs on the error path, with whatever the first read returned.
        ShowCalibration(eepromStr)

        EnableAllFunctions(True)

ReadFinished:

        ProgressBar.Visible = False


        Timer1.Enabled = True
        Timer2.Enabled = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        'ignore random exceptions
        Try

            ' With no adapter open, each tick tries to connect and, on success, sets RTS to 0.
            ' With one open, a nonzero status result counts as a lost adapter and clears both
            ' connect flags.
            If ftConnectStatus = 0 Then
                AVR_FT_Connect()
                If comErr = 1 Then GoTo Timer1TickExit
                AVR_SetRTS(0)

            Else

                If D2XX_mod.FT_GetStatus(ftHandle, rxSize, txSize, bW) <> 0 Then
                    ftConnectStatus = 0
                    avrConnectStatus = 0
                    GoTo Timer1TickExit
                End If
            End If

            'test if avr is connected
            If AVR_GetCTS() = 0 Then
                avrConnectStatus = 0
                FT_Write(ftHandle, Chr(0), 1, bW) 'write com test byte
            Else
                ' Device setup runs only on the first tick where CTS is on after being off,
                ' because avrConnectStatus stays 1 until CTS drops.
                If avrConnectStatus = 1 Then GoTo Timer1TickExit
                ' A nonzero purge result counts as True here; it sets comErr and skips the display
                ' update for this tick.
                If FT_Purge(ftHandle, FT_PURGE_.FT_PURGE_RX Or FT_PURGE_.FT_PURGE_TX) Then
                    comErr = 1
                    GoTo Timer1TickCheckErr
                End If
                'something has been changed , restat avr
                EnableAllFunctions(False)
                ' The controls are locked during the test and identification. The block below then
                ' disables Read and Program again if the device name is not the supported one.
                AVR_TestCom()
                AVR_ReadDeviceIdent()
                EnableAllFunctions(True)
                If comErr = 1 Then
                    avrConnectStatus = 0
                Else
                    avrConnectStatus = 1
                End If
            End If

' The display below is driven only by the two connect flags. A disconnected adapter also disables
' the File menu.
Timer1TickExit:

            If ftConnectStatus = 0 Then
                FileToolStripMenuItem.Enabled = False
                TextBoxFTconnect.BackColor = Color.Salmon
                TextBoxFTconnect.Text = "not connected"
            End If
            If ftConnectStatus = 1 Then
                FileToolStripMenuItem.Enabled = True
                TextBoxFTconnect.BackColor = Color.LightGreen
                TextBoxFTconnect.Text = "connected"
            End If

            If avrConnectStatus = 0 Then
                TextBoxAVRconnect.BackColor = Color.Salmon
                TextBoxAVRconnect.Text = "not connected"
                TextBoxSoftwareVer.BackColor = Color.Gainsboro
                TextBoxSoftwareVer.Text = ""
                ButtonRead.Enabled = False
                ButtonProgram.Enabled = False
                AvrDeviceVerTxt = ""
                AvrSoftwareVer = ""
                LabelProgram.Text = "---"
                LabelProgram.BackColor = Color.Gainsboro
                LabelRead.Text = "---"
                LabelRead.BackColor = Color.Gainsboro
            End If

            If avrConnectStatus = 1 Then

                TextBoxAVRconnect.BackColor = Color.SkyBlue
                ' Only the supported product, DEVICE_NAME, enables Read and Program.
                If AvrDeviceVerTxt = DEVICE_NAME Then
                    TextBoxAVRconnect.Text = AvrDeviceVerTxt
                    ButtonRead.Enabled = True
                    ButtonProgram.Enabled = True
                End If
                If AvrDeviceVerTxt <> DEVICE_NAME Then
                    TextBoxAVRconnect.Text = "not supported"
                    ButtonRead.Enabled = False
                    ButtonProgram.Enabled = False
                End If
                TextBoxSoftwareVer.BackColor = Color.SkyBlue
                TextBoxSoftwareVer.Text = AvrSoftwareVer
            End If

Timer1TickCheckErr:

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Passing True enables Read and Program whatever device is attached; the next Timer1 tick
    ''' disables them again for an unsupported or missing device.
    ''' </summary>
    Public Sub EnableAllFunctions(ByVal _Enable As Boolean)

        If _Enable = False Then
            ButtonProgram.Enabled = False
            ButtonRead.Enabled = False
            FileToolStripMenuItem.Enabled = False
            AboutToolStripMenuItem.Enabled = False
        End If

        If _Enable = True Then
            ButtonProgram.Enabled = True
            ButtonRead.Enabled = True
            FileToolStripMenuItem.Enabled = True
            AboutToolStripMenuItem.Enabled = True
        End If

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        FormAbout.Show()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        FormDescription.Show()
    End Sub


    Private Sub CaptureScreen()
        ' Copies the screen pixels at the form's position and size, so the image includes the
        ' title bar and anything lying over the form.
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printDocument1.PrintPage
        e.Graphics.DrawImage(memoryImage, e.MarginBounds)
    End Sub

    Private Sub initPageSetupDialog()
        pageSetupDialog1.PageSettings = New System.Drawing.Printing.PageSettings
    End Sub

    Private Sub printExecute()
        ' Repainting first makes the capture show current values.
        Me.Refresh()
        CaptureScreen()
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            printDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            printDocument1.DefaultPageSettings.Landscape = True
            ' Margins come from the page setup dialog, and orientation is always forced to
            ' landscape.
            printDocument1.DefaultPageSettings.Margins = pageSetupDialog1.PageSettings.Margins
            printDocument1.Print()
        End If
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click

        ' A new PageSettings is created each time, which resets margins chosen earlier to defaults
        ' before the dialog opens.
        pageSetupDialog1.PageSettings = New System.Drawing.Printing.PageSettings
        pageSetupDialog1.PageSettings.Landscape = True
        pageSetupDialog1.AllowOrientation = False ' disable landscape or portrait selection in the PageSetupDialog
        pageSetupDialog1.ShowDialog()

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click

        ' Switching to the Misc tab first makes that tab the one captured and printed.
        TabControl.SelectedTab = Misc 'misc
        printExecute()

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        Dim memoryData As String
        Dim dec As Decimal
        Dim str As String

        ' Depends on the text Timer1 writes, so a device shown as "not supported" is still polled
        ' here.
        If TextBoxAVRconnect.Text = "not connected" Then

            RpmDetected.Text = "--"
            SwitchPosition.Text = "--"
            ExupPositionVolt.Text = "--"
            ExupPosition.Text = "--"


            Exit Sub
        End If

        ' Each live value is one byte read at a fixed address as hex text. Any comErr ends the
        ' tick, so fields already updated keep their new text and later ones keep their old text.
        AVR_SetAddress(0)

        If comErr = 1 Then Exit Sub

        memoryData = Avr_ReadData()
        If comErr = 1 Then Exit Sub
        ' Convert.ToInt16 with base 16 parses the hex text. Only the value 1 selects the first
        ' wording; any other value selects the second.
        dec = Convert.ToInt16(memoryData, 16)

        If dec = 1 Then
            RpmDetected.Text = "yes"
        Else
            RpmDetected.Text = "no"
        End If

        AVR_SetAddress(7)

        If comErr = 1 Then Exit Sub

        memoryData = Avr_ReadData()
        If comErr = 1 Then Exit Sub
        dec = Convert.ToInt16(memoryData, 16)

        If dec = 1 Then
            SwitchPosition.Text = "close"
        Else
            SwitchPosition.Text = "open"
        End If

        AVR_SetAddress(31)

        If comErr = 1 Then Exit Sub

        memoryData = Avr_ReadData()
        If comErr = 1 Then Exit Sub
        ' The raw byte is divided by 50. For example, hex 7D = 125 gives 2.5, formatted with two
        ' decimals as "2.50" and cut to "2.5V". The "F" format uses the current culture's decimal
        ' separator.
        dec = Convert.ToInt16(memoryData, 16) / 50

        str = dec.ToString("F")
        ExupPositionVolt.Text = str.Substring(0, 3) + "V"

        AVR_SetAddress(32)

        If comErr = 1 Then Exit Sub

        memoryData = Avr_ReadData()
        If comErr = 1 Then Exit Sub
        dec = Convert.ToInt16(memoryData, 16)

        If dec = 1 Then
            ExupPosition.Text = "open"
        Else
            ExupPosition.Text = "standard"
        End If

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is disposed only when disposing is True; the base Dispose runs in every
            ' case because it sits in the Finally block.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
