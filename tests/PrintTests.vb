''' <summary>
''' Tests the Print form against a 40 by 30 red PNG written to C:\temp.png. Each test shows the
''' form, then either clicks Button1 and samples the screen over PrintPreviewControl1, or prints the
''' preview dialog's document into memory and inspects the single page. Tests that need the picture
''' call WriteImage first; one deletes the file to check the form copes without it.
''' </summary>
Public Class PrintTests
    ''' <summary>
    ''' Compared through ToArgb, because Color equality also weighs names.
    ''' </summary>
    Private Shared ReadOnly ImageColour As Color = Color.FromArgb(255, 0, 0)

    ' Load Image and the preview read C:\temp.png, under Mono a file of that name in the working directory.
    Private Shared Sub WriteImage()
        Using picture As New Bitmap(40, 30)
            Using g = Graphics.FromImage(picture)
                g.Clear(ImageColour)
            End Using
            picture.Save("C:\temp.png", Imaging.ImageFormat.Png)
        End Using
    End Sub

    ' Prints the document that Button3's dialog previews and returns its only page.
    Private Shared Function PreviewPage(form As Print) As PreviewPageInfo
        Dim controller As New PreviewPrintController()
        Dim document = form.PrintPreviewDialog1.Document
        ' Swapping the controller renders pages as in-memory images instead of sending them to a
        ' printer.
        document.PrintController = controller
        document.Print()
        ' Fails if the document produced zero or several pages.
        Return Assert.Single(controller.GetPreviewPageInfo())
    End Function

    Private Shared Function RowHasImageColour(page As Bitmap, y As Integer) As Boolean
        Return Enumerable.Range(0, page.Width).Any(Function(x) page.GetPixel(x, y).ToArgb() = ImageColour.ToArgb())
    End Function

    <Fact>
    Public Sub LoadImageDrawsTheImageOnThePreviewArea()
        WriteImage()
        Using form As New Print()
            form.Show()
            ' Pumps pending messages so the form is laid out and painted before the click.
            Application.DoEvents()
            form.Button1.PerformClick()
            Using shot As New Bitmap(40, 30)
                Using g = Graphics.FromImage(shot)
                    ' Copies from 10 pixels inside the control, so pixel (20, 15) is control point
                    ' (30, 25).
                    g.CopyFromScreen(form.PrintPreviewControl1.PointToScreen(New Point(10, 10)), Point.Empty, shot.Size)
                End Using
                Assert.Equal(ImageColour.ToArgb(), shot.GetPixel(20, 15).ToArgb())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PreviewDrawsTheBoxAndTheImageBelowIt()
        WriteImage()
        Using form As New Print()
            form.Show()
            Dim page = CType(PreviewPage(form).Image, Bitmap)
            Assert.Equal(Color.Black.ToArgb(), page.GetPixel(200, 150).ToArgb())
            ' No red on row 340 but red on row 400 places the image below the black box.
            Assert.False(RowHasImageColour(page, 340))
            Assert.True(RowHasImageColour(page, 400))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutTheImageFileLoadImageAndThePreviewStillWork()
        IO.File.Delete("C:\temp.png")
        Using form As New Print()
            form.Show()
            form.Button1.PerformClick()
            Assert.Equal(Color.Black.ToArgb(), CType(PreviewPage(form).Image, Bitmap).GetPixel(200, 150).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub PageSetupPaperSizeReachesThePreviewPage()
        WriteImage()
        Using form As New Print()
            form.Show()
            Dim settings = form.PageSetupDialog1.Document.DefaultPageSettings
            settings.PaperSize = settings.PrinterSettings.PaperSizes.Cast(Of PaperSize)().First(Function(p) p.PaperName = "A5")
            ' PhysicalSize follows the paper set through PageSetupDialog1's document.
            Assert.Equal(New Size(584, 826), PreviewPage(form).PhysicalSize)
        End Using
    End Sub
End Class
