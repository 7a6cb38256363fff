' Stand-in for a PDF page renderer, which is not rebuilt here: it draws only the page's letters, in
' black at their places and sizes on a white page. Pictures, lines and the PDF's own fonts are left out.
Friend Module PageRenderer
    ''' <summary>The page as a bitmap of its width × dpi / 72 by its height × dpi / 72 pixels.</summary>
    Function Render(page As Page, dpi As Integer) As Bitmap
        Dim scale As Double = dpi / 72
        Dim picture As New Bitmap(CInt(page.Width * scale), CInt(page.Height * scale))
        picture.SetResolution(dpi, dpi)
        Using g As Graphics = Graphics.FromImage(picture)
            g.Clear(Color.White)
            g.TextRenderingHint = Text.TextRenderingHint.AntiAlias
            For Each letter As Letter In page.Letters
                Using font As New Font(FontFamily.GenericSansSerif, CSng(Math.Max(1, letter.PointSize * scale)), GraphicsUnit.Pixel)
                    Dim ascent As Double = font.Size * font.FontFamily.GetCellAscent(font.Style) / font.FontFamily.GetEmHeight(font.Style)
                    g.DrawString(letter.Value, font, Brushes.Black, CSng(letter.StartBaseLine.X * scale),
                                 CSng((page.Height - letter.StartBaseLine.Y) * scale - ascent), StringFormat.GenericTypographic)
                End Using
            Next
        End Using
        Return picture
    End Function
End Module
