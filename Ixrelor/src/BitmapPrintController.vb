Imports System.Drawing.Printing

''' <summary>
''' Prints each page through a bitmap. Under Mono the printer's Graphics (libgdiplus) has no
''' visible area, so text drawn into a layout rectangle, as PrintDocument1_PrintPage draws it,
''' never reaches the page; an image drawn on it does. The page is drawn at 300 dpi in the
''' printer's units (1/100 inch) and put on the printer's page whole.
''' </summary>
Friend Class BitmapPrintController
    Inherits PrintController

    Private ReadOnly Printer As New StandardPrintController
    Private PrinterGraphics As Graphics
    Private Page As Bitmap

    Public Overrides Sub OnStartPrint(ByVal document As PrintDocument, ByVal e As PrintEventArgs)
        Printer.OnStartPrint(document, e)
    End Sub

    Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
        PrinterGraphics = Printer.OnStartPage(document, e)
        Page = New Bitmap(e.PageBounds.Width * 3, e.PageBounds.Height * 3)
        ' One unit a 1/100 inch, as on the printer: 100 dpi for the fonts, three pixels a unit.
        Page.SetResolution(100, 100)
        Dim g As Graphics = Graphics.FromImage(Page)
        g.Clear(Color.White)
        g.ScaleTransform(3, 3)
        Return g
    End Function

    Public Overrides Sub OnEndPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs)
        e.Graphics.Dispose()
        PrinterGraphics.DrawImage(Page, e.PageBounds)
        Page.Dispose()
        Printer.OnEndPage(document, e)
    End Sub

    Public Overrides Sub OnEndPrint(ByVal document As PrintDocument, ByVal e As PrintEventArgs)
        Printer.OnEndPrint(document, e)
    End Sub
End Class
