Imports System.Text

''' <summary>
''' Drives the main window against units plugged in through the Unit helper. The tests cover
''' identifying a unit on connect, showing its live RAM values, and the Program and Read buttons
''' writing and reading the 20 EEPROM bytes. Attach ticks Timer1 twice, so the window sees the cable
''' and then the unit arrive. Timer2 ticks are raised by hand to refresh the live values.
''' </summary>
Public Class UnitTests
    <Fact>
    Public Sub ConnectIdentifiesTheUnitChecksItsIdentAndNoticesItLeave()
        Ui.Run(Sub()
                   Dim main = Ui.Main
                   ' Code 207 passes the cable check but is not a supported unit, so Read and
                   ' Program stay disabled.
                   Dim other As New Unit(207)
                   other.Attach()
                   Assert.Equal("connected", main.TextBoxFTconnect.Text)
                   Assert.True(main.FileToolStripMenuItem.Enabled)
                   Assert.Equal("not supported", main.TextBoxAVRconnect.Text)
                   Assert.False(main.ButtonRead.Enabled)
                   Assert.False(main.ButtonProgram.Enabled)

                   Dim unit As New Unit(206)
                   unit.Attach()
                   Assert.Equal("PPV-MT10", main.TextBoxAVRconnect.Text)
                   ' The version text joins device code 206 with the software digits 00.250304
                   ' from the ident bytes that Unit writes.
                   Assert.Equal("206.00.250304", main.TextBoxSoftwareVer.Text)
                   Assert.True(main.ButtonRead.Enabled)
                   Assert.True(main.ButtonProgram.Enabled)

                   ' Deleting the unit's file keeps the cable in, so only the unit's box drops
                   ' back to "not connected".
                   unit.Detach()
                   Ui.Raise(main, "Timer1_Tick")
                   Assert.Equal("connected", main.TextBoxFTconnect.Text)
                   Assert.Equal("not connected", main.TextBoxAVRconnect.Text)
                   Assert.False(main.ButtonRead.Enabled)

                   ' A nonzero byte at NOISE is added into the ident checksum, so the unit fails
                   ' the check and is never identified.
                   unit.Content(Unit.NOISE) = 1
                   unit.Attach()
                   Assert.Equal("not connected", main.TextBoxAVRconnect.Text)
                   Assert.False(main.ButtonRead.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub LiveValuesShowTheUnitsRam()
        Ui.Run(Sub()
                   Dim main = Ui.Main
                   Dim unit As New Unit(206)
                   unit.Attach()
                   Ui.Raise(main, "Timer2_Tick")
                   Assert.Equal({"no", "open", "0.0V", "standard"}, {main.RpmDetected.Text, main.SwitchPosition.Text, main.ExupPositionVolt.Text, main.ExupPosition.Text})

                   ' RAM byte 0 drives RpmDetected and byte 7 drives SwitchPosition. Byte 31 gives
                   ' the voltage at 0.02 V a count, so 125 shows as 2.5V. Byte 32 picks the
                   ' position text.
                   unit.Content(Unit.RAM + 0) = 1
                   unit.Content(Unit.RAM + 7) = 1
                   unit.Content(Unit.RAM + 31) = 125
                   unit.Content(Unit.RAM + 32) = 1
                   unit.Save()
                   Ui.Raise(main, "Timer2_Tick")
                   Assert.Equal({"yes", "close", "2.5V", "open"}, {main.RpmDetected.Text, main.SwitchPosition.Text, main.ExupPositionVolt.Text, main.ExupPosition.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub ProgramWritesTheCalibrationIntoTheUnit()
        Ui.Run(Sub()
                   Dim main = Ui.Main
                   Dim unit As New Unit(206)
                   unit.Attach()
                   main.LabelDescription.Text = "rear valve"
                   main.OpenPosition.Value = 2.4D
                   main.Deviation.Value = 0.3D
                   main.RpmDetection.Checked = True
                   main.RecallExup.Checked = False

                   main.ButtonProgram.PerformClick()

                   Assert.Equal("ok", main.LabelProgram.Text)
                   ' Sixteen bytes of space-padded description come first. Next come 2.4 and 0.3
                   ' in fiftieths (120 and 15). Last are RpmDetection as 1 and RecallExup as 0.
                   Dim expected = Encoding.ASCII.GetBytes("rear valve      ").Concat({CByte(120), CByte(15), CByte(1), CByte(0)})
                   Assert.Equal(expected, unit.Eeprom())
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadShowsTheUnitsDescriptionAndCalibration()
        Ui.Run(Sub()
                   Dim main = Ui.Main
                   Dim unit As New Unit(206)
                   ' The same layout is read back: 60 and 10 show as 1.2 and 0.2, and the flags 0
                   ' and 1 clear RpmDetection and set RecallExup.
                   Encoding.ASCII.GetBytes("front valve 7   ").Concat({CByte(60), CByte(10), CByte(0), CByte(1)}).ToArray().CopyTo(unit.Content, 0)
                   unit.Attach()
                   main.LabelFileName.Text = "old.zee"
                   main.RpmDetection.Checked = True

                   main.ButtonRead.PerformClick()

                   Assert.Equal("ok", main.LabelRead.Text)
                   Assert.Equal("front valve 7   ", main.LabelDescription.Text)
                   Assert.Equal("1.2", main.OpenPosition.Text)
                   Assert.Equal("0.2", main.Deviation.Text)
                   Assert.False(main.RpmDetection.Checked)
                   Assert.True(main.RecallExup.Checked)
                   Assert.Equal("", main.LabelFileName.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProgramAndReadWithTheUnitDetachedShowError()
        Ui.Run(Sub()
                   Dim main = Ui.Main
                   Dim unit As New Unit(206)
                   unit.Attach()
                   ' The unit is detached after it was identified, so the buttons are still
                   ' enabled but nothing answers.
                   unit.Detach()

                   main.ButtonProgram.PerformClick()
                   Assert.Equal("error", main.LabelProgram.Text)

                   ' Program reports only through its label. Read also shows this message box, so
                   ' its answer is queued before the click.
                   Dim said = Ui.AnswerMessage("Error!")
                   main.ButtonRead.PerformClick()
                   Assert.Equal("error", main.LabelRead.Text)
                   Assert.Equal("Some data points exceeds limits.", said())
               End Sub)
    End Sub
End Class
