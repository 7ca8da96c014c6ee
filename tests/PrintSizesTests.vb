''' <summary>
''' Checks the PrintSizes info button: two clicks must leave two identical 13-line blocks in
''' ListBox1, each headed "Default Printer Settings" and listing PrintDocument1's default page
''' settings.
''' </summary>
Public Class PrintSizesTests

    <Fact>
    Public Sub GetNfoAppendsTheDefaultPageSettingsOnEachClick()
        Using form As New PrintSizes()
            form.Show()
            form.btnGetPrintNfo.PerformClick()
            form.btnGetPrintNfo.PerformClick()
            Dim items = form.ListBox1.Items.Cast(Of String)().ToList()
            Dim settings = form.PrintDocument1.DefaultPageSettings

            ' Thirteen lines per click gives 26, and equal halves show that the second click
            ' appends rather than replaces.
            Assert.Equal(26, items.Count)
            Assert.Equal(items.Take(13), items.Skip(13))
            Assert.Equal("Default Printer Settings", items(0))
            ' Each setting must arrive as its own single-line item.
            Assert.DoesNotContain(items, Function(item) item.Contains(vbCr) OrElse item.Contains(vbLf))
            Assert.Equal({"PrintableArea  " & settings.PrintableArea.ToString(), "Landscape " & settings.Landscape, "PaperSize " & settings.PaperSize.ToString()}, items.Skip(2).Take(3))
            Assert.Equal({"Margins " & settings.Margins.ToString(), "Paper Source " & settings.PaperSource.ToString(), "Printer Resolution " & settings.PrinterResolution.ToString()}, items.Skip(8).Take(3))
            Assert.Equal("Bounds " & settings.Bounds.ToString(), items(12))
        End Using
    End Sub
End Class
