''' <summary>
''' Checks the main window's state with no cable, the New description dialog, and the About box,
''' which disables the main window while it is open.
''' </summary>
Public Class WindowTests
    <Fact>
    Public Sub MainWindowIsBuiltAndShowsNoCable()
        Ui.Run(Sub()
                   ' Clearing FTD2XX_UNIT and raising one Timer1 tick makes the status fields and
                   ' buttons show a missing cable.
                   Unit.Unplug()
                   Dim main = Ui.Main
                   Ui.Raise(main, "Timer1_Tick")

                   Assert.Equal(New Size(16, 16), main.Icon.Size)
                   Assert.Equal("not connected", main.TextBoxFTconnect.Text)
                   Assert.Equal("not connected", main.TextBoxAVRconnect.Text)
                   Assert.False(main.FileToolStripMenuItem.Enabled)
                   Assert.False(main.ButtonRead.Enabled)
                   Assert.False(main.ButtonProgram.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub NewDescriptionSetsItAndCancelLeavesIt()
        Ui.Run(Sub()
                   Dim main = Ui.Main
                   main.LabelDescription.Text = "old"

                   main.NewToolStripMenuItem.PerformClick()
                   Ui.Description.TextBoxDescription.Text = "left alone"
                   ' Cancel must keep the old description even after the text box was edited.
                   Ui.Description.ButtonCancel.PerformClick()
                   Assert.Equal("old", main.LabelDescription.Text)

                   main.NewToolStripMenuItem.PerformClick()
                   Ui.Description.TextBoxDescription.Text = "rear valve"
                   Ui.Description.ButtonOK.PerformClick()
                   Assert.Equal("rear valve", main.LabelDescription.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheLogoAndHoldsTheMainWindowUntilClosed()
        Ui.Run(Sub()
                   Dim main = Ui.Main
                   ' About opens without a modal loop, since no answer is queued, yet the main
                   ' window stays disabled until it closes.
                   main.AboutToolStripMenuItem.PerformClick()
                   Dim about = Ui.About

                   Assert.True(about.Visible)
                   Assert.Equal(New Size(200, 105), about.PictureBox1.Image.Size)
                   Assert.NotNull(about.Icon)
                   Assert.False(main.Enabled)

                   about.Close()
                   Assert.True(main.Enabled)
               End Sub)
    End Sub
End Class
