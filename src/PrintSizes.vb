' Reads the default page settings of PrintDocument1 when the button is clicked, turns each value
' into text and appends them as labelled lines to ListBox1, under a header and a blank line.
Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms


Public Class PrintSizes

    ''' <summary>
    ''' Each click adds another full block of lines, since the list is never cleared first.
    ''' </summary>
    Private Sub btnGetPrintNfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPrintNfo.Click

        ' PrintableArea, Bounds and the hard margins are measured in hundredths of an inch.
        Dim prntArea As String = (PrintDocument1.DefaultPageSettings.PrintableArea.ToString)
        Dim PageLandscape As Boolean = (PrintDocument1.DefaultPageSettings.Landscape)
        Dim paperSize As String = (PrintDocument1.DefaultPageSettings.PaperSize.ToString)
        Dim bounds As String = PrintDocument1.DefaultPageSettings.Bounds.ToString
        ' Color is a Boolean and the hard margins are Singles, so they become text here by
        ' implicit conversion, and Color shows as True or False.
        Dim PrintColor As String = PrintDocument1.DefaultPageSettings.Color
        Dim hardMarginX As String = PrintDocument1.DefaultPageSettings.HardMarginX
        Dim hardMarginY As String = PrintDocument1.DefaultPageSettings.HardMarginY
        Dim myMargins As String = (PrintDocument1.DefaultPageSettings.Margins.ToString)
        Dim paperSource As String = (PrintDocument1.DefaultPageSettings.PaperSource.ToString)
        Dim prntrResolution As String = PrintDocument1.DefaultPageSettings.PrinterResolution.ToString
        Dim myPrintSettings As String = PrintDocument1.DefaultPageSettings.PrinterSettings.ToString

        'prints all the default print settings
        ListBox1.Items.Add("Default Printer Settings")

        ListBox1.Items.Add("")
        ListBox1.Items.Add("PrintableArea  " & prntArea)
        ListBox1.Items.Add("Landscape " & PageLandscape)
        ListBox1.Items.Add("PaperSize " & paperSize)
        ListBox1.Items.Add("Print Color " & PrintColor)
        ListBox1.Items.Add("Hard Margin x " & hardMarginX)
        ListBox1.Items.Add("Hard Margin y " & hardMarginY)
        ListBox1.Items.Add("Margins " & myMargins)
        ListBox1.Items.Add("Paper Source " & paperSource)
        ListBox1.Items.Add("Printer Resolution " & prntrResolution)
        ListBox1.Items.Add("Printer Settings " & myPrintSettings)
        ' Bounds is read with the other values above but is listed last, after the printer
        ' settings.
        ListBox1.Items.Add("Bounds " & bounds)

    End Sub
End Class
