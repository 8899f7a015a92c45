Imports System.Runtime.CompilerServices
Imports PdfSharp.Drawing

''' <summary>
''' The reports draw their lines between System.Drawing points, which PDFsharp's DrawLine does
''' not take; this hands them on as four numbers.
''' </summary>
Module XGraphicsExtensions

    <Extension()>
    Public Sub DrawLine(gfx As XGraphics, pen As XPen, pt1 As Point, pt2 As Point)
        gfx.DrawLine(pen, pt1.X, pt1.Y, pt2.X, pt2.Y)
    End Sub
End Module
