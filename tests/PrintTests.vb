Imports System.Drawing.Printing

''' <summary>
''' Checks the Print and Page Setup items. Printing captures the main window as a bitmap and draws
''' it inside the margins of a landscape page. Margins chosen in Page Setup carry over to the print
''' document. Pages go to an in-memory preview, so each printed page can be inspected as an image.
''' </summary>
Public Class PrintTests
    ''' <summary>Prints with the window's Print item, its dialog answered OK, to a preview.</summary>
    Private Shared Function Print(ByVal main As Form1) As PrintDocument
        ' Field finds the designer's WithEvents property, so this is the same document the Print
        ' item prints.
        Dim document = CType(Ui.Field(main, "printDocument1"), PrintDocument)
        ' A preview controller renders the page to an image the test can read, instead of sending
        ' it to a printer.
        document.PrintController = New PreviewPrintController()
        ' Queued before the click, because the print dialog runs modally inside it.
        Ui.Answer("Print", Sub(dialog) Ui.Click(dialog, "OK"))
        main.PrintToolStripMenuItem.PerformClick()
        Return document
    End Function

    <Fact>
    Public Sub PrintPutsTheCapturedWindowOnALandscapePage()
        Ui.Run(Sub()
                   ' A new main window, on which Page Setup has not run.
                   Global.DalveLin.My.MyProject.Forms.Form1 = Nothing
                   Dim main = Ui.Main
                   ' With the cable out, one tick gives the status boxes the salmon "not
                   ' connected" look that the page check searches for.
                   Unit.Unplug()
                   Ui.Raise(main, "Timer1_Tick")

                   Dim document = Print(main)

                   Assert.Same(main.Misc, main.TabControl.SelectedTab)
                   Assert.True(document.DefaultPageSettings.Landscape)
                   Dim shot = CType(Ui.Field(main, "memoryImage"), Bitmap)
                   Assert.Equal(main.Size, shot.Size)
                   Dim page = CType(Assert.Single(CType(document.PrintController, PreviewPrintController).GetPreviewPageInfo()).Image, Bitmap)
                   ' The margin stays blank; inside it stand the window's salmon "not connected" boxes.
                   Dim margin = document.DefaultPageSettings.Margins
                   ' A point halfway into the left and top margins lies outside the printed image.
                   Assert.Equal(Color.White.ToArgb(), page.GetPixel(margin.Left \ 2, margin.Top \ 2).ToArgb())
                   Dim salmon = From x In Enumerable.Range(margin.Left, page.Width - margin.Left)
                                From y In Enumerable.Range(margin.Top, page.Height - margin.Top)
                                Where page.GetPixel(x, y).ToArgb() = Color.Salmon.ToArgb()
                   Assert.NotEmpty(salmon)
               End Sub)
    End Sub

    <Fact>
    Public Sub PageSetupKeepsLandscapeAndItsMarginsGoToPrint()
        Ui.Run(Sub()
                   Dim main = Ui.Main
                   Dim orientationLocked As Boolean
                   Ui.Answer("Page Setup", Sub(dialog)
                                               Dim landscape = Ui.Controls(Of RadioButton)(dialog).First(Function(r) r.Name = "radio_landscape")
                                               ' Landscape must already be chosen and greyed out,
                                               ' so portrait cannot be picked.
                                               orientationLocked = landscape.Checked AndAlso Not landscape.Enabled
                                               Ui.Controls(Of TextBox)(dialog).First(Function(t) t.Name = "textbox_left").Text = "10"
                                               Ui.Click(dialog, "OK")
                                           End Sub)
                   main.PageSetupToolStripMenuItem.PerformClick()

                   Assert.True(orientationLocked)
                   Dim margins = CType(Ui.Field(main, "pageSetupDialog1"), PageSetupDialog).PageSettings.Margins
                   ' Margins count hundredths of an inch, so the 10 mm typed in becomes 39 (0.3937
                   ' inch, truncated).
                   Assert.Equal(39, margins.Left)

                   Dim document = Print(main)
                   Assert.True(document.DefaultPageSettings.Landscape)
                   Assert.Equal(margins, document.DefaultPageSettings.Margins)
               End Sub)
    End Sub
End Class
