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
            ' One font for each size on the page, not one for each letter.
            For Each sameSize In page.Letters.GroupBy(Function(letter) letter.PointSize)
                Using font As New Font(FontFamily.GenericSansSerif, CSng(Math.Max(1, sameSize.Key * scale)), GraphicsUnit.Pixel)
                    Dim ascent As Double = font.Size * font.FontFamily.GetCellAscent(font.Style) / font.FontFamily.GetEmHeight(font.Style)
                    For Each letter As Letter In sameSize
                        g.DrawString(letter.Value, font, Brushes.Black, CSng(letter.StartBaseLine.X * scale),
                                     CSng((page.Height - letter.StartBaseLine.Y) * scale - ascent), StringFormat.GenericTypographic)
                    Next
                End Using
            Next
        End Using
        Return picture
    End Function
End Module
