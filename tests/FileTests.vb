Imports System.IO

''' <summary>
''' Checks that the File menu saves the form's description and calibration to a .zee file and reads
''' them back, and that Open refuses files whose device code does not match. Each test queues its
''' dialog and message box answers before the menu click, because those windows open modally inside
''' the click and hold the UI thread until something answers them. Every file gets a fresh temporary
''' path.
''' </summary>
Public Class FileTests
    ''' <summary>
    ''' A new GUID name on each call, so no test opens a file left by another.
    ''' </summary>
    Private Shared Function TempZee() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".zee")
    End Function

    <Fact>
    Public Sub SaveAsAndOpenRoundTripAZeeFile()
        Dim file = TempZee()
        Ui.Run(Sub()
                   Dim main = Ui.Main
                   main.LabelDescription.Text = "rear valve"
                   main.OpenPosition.Value = 2.4D
                   main.Deviation.Value = 0.3D
                   main.RpmDetection.Checked = True
                   main.RecallExup.Checked = True
                   Ui.AnswerFile("Save .zee File", file, "Save")
                   main.SaveToolStripMenuItem1.PerformClick()
                   Assert.Equal(Path.GetFileName(file), main.LabelFileName.Text)

                   ' Every field is reset and the file name cleared, so the asserts after Open can
                   ' only pass on values read back from the file.
                   main.LabelDescription.Text = ""
                   main.OpenPosition.Value = 1D
                   main.Deviation.Value = 0.1D
                   main.RpmDetection.Checked = False
                   main.RecallExup.Checked = False
                   main.LabelFileName.Text = ""
                   Ui.AnswerFile("Open .zee File", file, "Open")
                   main.OpenToolStripMenuItem.PerformClick()

                   Assert.Equal(Path.GetFileName(file), main.LabelFileName.Text)
                   ' The description comes back padded with spaces to 16 characters.
                   Assert.Equal("rear valve      ", main.LabelDescription.Text)
                   Assert.Equal("2.4", main.OpenPosition.Text)
                   Assert.Equal("0.3", main.Deviation.Text)
                   Assert.True(main.RpmDetection.Checked)
                   Assert.True(main.RecallExup.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenRefusesAFileWithAnotherUnreadableOrNoDeviceCode()
        Dim other = TempZee(), unreadable = TempZee(), none = TempZee()
        ' The three files differ in their DC line: code 207, a non-number, and no DC line at all.
        ' Each must be refused in the same way.
        File.WriteAllText(other, "DN:OTHER " & vbCrLf & "DC:207 " & vbCrLf & "D1:other product   " & vbCrLf & "ED:78787878787878787878787878787878780F0101")
        File.WriteAllText(unreadable, "DN:SAME " & vbCrLf & "DC:abc " & vbCrLf & "D1:no number     " & vbCrLf & "ED:78787878787878787878787878787878780F0101")
        File.WriteAllText(none, "D1:no code at all   " & vbCrLf & "ED:78787878787878787878787878787878780F0101")
        Ui.Run(Sub()
                   Dim main = Ui.Main
                   main.LabelDescription.Text = "kept"
                   main.OpenPosition.Value = 1D
                   For Each file In {other, unreadable, none}
                       Ui.AnswerFile("Open .zee File", file, "Open")
                       Dim said = Ui.AnswerMessage("Error!")
                       main.OpenToolStripMenuItem.PerformClick()

                       Assert.Equal("Incompatible data!", said())
                       Assert.Equal("kept", main.LabelDescription.Text)
                       ' The form is left as it was after each refusal, and OpenPosition still
                       ' shows one decimal place.
                       Assert.Equal("1.0", main.OpenPosition.Text)
                   Next
               End Sub)
    End Sub
End Class
