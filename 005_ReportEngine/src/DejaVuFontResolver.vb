Imports PdfSharp.Fonts

''' <summary>
''' MigraDoc finds no fonts by itself on Linux: every family it asks for is served by DejaVu Sans
''' from Debian's fonts-dejavu-core package.
''' </summary>
Friend Class DejaVuFontResolver
    Implements IFontResolver

    Private Const FontFolder As String = "/usr/share/fonts/truetype/dejavu/"

    Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
        Dim face As String = "DejaVuSans"
        If isBold Then face &= "-Bold"
        If isItalic Then face &= If(isBold, "Oblique", "-Oblique")
        Return New FontResolverInfo(face)
    End Function

    Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
        Return IO.File.ReadAllBytes(FontFolder & faceName & ".ttf")
    End Function
End Class
