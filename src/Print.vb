Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Printing

Public Class Print
    Sub New()
        InitializeComponent()
    End Sub


    Private Sub Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'connects print document via events, and sets preview dialog box preview to 
        'printing document (below)
        AddHandler PrintDocument2.PrintPage, AddressOf printDocument2_PrintPage
        PrintPreviewDialog1.Document = PrintDocument2

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'load image button

        'load image to bitmap
        If Not IO.File.Exists("C:\temp.png") Then Return
        Dim imageToPrint As New Bitmap("C:\temp.png")
        'create a graphics object on screen using panel
        Dim screenGraphics = PrintPreviewControl1.CreateGraphics
        ' This draws directly on the control, so the image is lost whenever the preview control
        ' repaints.
        screenGraphics.DrawImage(imageToPrint, 10, 10) 'draw the image on screen
        screenGraphics.Dispose()
        imageToPrint.Dispose()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'pagesetup dialog
        PageSetupDialog1.ShowDialog()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub printDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'sets printable area of the page:
        Dim pageOffsetX As Single = PrintDocument2.DefaultPageSettings.PrintableArea.X + 1     'page min x = print area x 
        Dim pageOffsetY As Single = PrintDocument2.DefaultPageSettings.PrintableArea.Y + 10     'page min y = print area y
        Dim pageWidth As Single = PrintDocument2.DefaultPageSettings.PrintableArea.Width   'x max
        Dim pageHeight As Single = PrintDocument2.DefaultPageSettings.PrintableArea.Height ' y max 

        Dim drawFont As New System.Drawing.Font("Verdana", 12) 'define font

        'create brush for filling shapes; pen for drawing borders
        Dim drawBrush As New SolidBrush(System.Drawing.Color.Black)
        Dim drawPen As New Pen(System.Drawing.Color.Black)
        Dim drawPen2 As New Pen(System.Drawing.Color.Black)


        Dim paperSize As String = ("Paper Size = " & PrintDocument2.DefaultPageSettings.PaperSize.ToString())
        Dim prntrArea As String = ("Printable Area = " & PrintDocument2.DefaultPageSettings.PrintableArea.ToString())

        'prints the info and how it appears on the screen
        e.Graphics.DrawString(paperSize, drawFont, Brushes.RosyBrown, 50, 70)
        e.Graphics.DrawString(prntrArea, drawFont, Brushes.Black, 50, 90)

        ' draws the rectangles
        e.Graphics.DrawRectangle(drawPen, 50, 150, 300, 150)
        ' PrintableArea and e.Graphics here both use hundredths of an inch. A printable width of
        ' 800 draws a box 750 wide.
        e.Graphics.DrawRectangle(drawPen2, pageOffsetX, pageOffsetY, pageWidth - 50, pageHeight - 25)
        drawBrush.Dispose()
        drawPen.Dispose()
        drawPen2.Dispose()

        ' The bitmap is loaded again from the fixed path on every page. Without the file the page
        ' has no image and no image info.
        If Not IO.File.Exists("C:\temp.png") Then
            drawFont.Dispose()
            Return
        End If
        Dim imageToPrint As New Bitmap("C:\temp.png")

        ' get height and width of the image
        Dim imageHeight As Single = imageToPrint.Height
        Dim imageWidth As Single = imageToPrint.Width

        'define crop area and "print area" (where the image will be printed)
        Dim cropArea As New Rectangle(0, 0, imageWidth, imageHeight)
        ' The Rectangle takes Integers, so the Single values are rounded. The image is stretched
        ' to fill this box whatever its aspect ratio, so a 400x300 image fills the width and 600
        ' height.
        Dim printArea As New Rectangle(40, 350, (pageWidth - 75), 600)

        'draws the image on the defined "print area", using the "cropArea"
        e.Graphics.DrawImage(imageToPrint, printArea, cropArea, GraphicsUnit.Pixel)

        Dim imageInfo As String = ("Image Width = " & imageWidth.ToString & "   Image Height = " & imageHeight.ToString)
        e.Graphics.DrawString(imageInfo, drawFont, Brushes.Blue, 50, 110) 'draw image info on page
        drawFont.Dispose()
        imageToPrint.Dispose()


    End Sub
End Class
