Imports PdfSharp.Fonts

''' <summary>
''' PDFsharp looks fonts up through Windows; here it is handed Debian's Carlito, metric-compatible
''' with the Calibri that the reports ask for.
''' </summary>
Public Class CarlitoFontResolver
    Implements IFontResolver

    Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
        Return New FontResolverInfo(If(isBold, "Carlito-Bold", "Carlito-Regular"))
    End Function

    Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
        Return IO.File.ReadAllBytes("/usr/share/fonts/truetype/crosextra/" & faceName & ".ttf")
    End Function
End Class
