''' <summary>Makes the PDFs that the tests add, with PdfPig's builder, in a folder of their own.</summary>
Friend Module SamplePdf
    ''' <summary>Page 1: a line of text, a table row and a small picture. Page 2: a line of text.</summary>
    Function Make(Optional name As String = "report.pdf") As String
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "makini-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim path = IO.Path.Combine(folder, name)
        Using builder As New PdfDocumentBuilder()
            Dim font = builder.AddStandard14Font(Standard14Font.Helvetica)
            Dim first = builder.AddPage(PageWidth, PageHeight)
            first.AddText("Invoice for March", 12, New PdfPoint(50, 780), font)
            first.AddText("Item", 12, New PdfPoint(50, 750), font)
            first.AddText("Amount", 12, New PdfPoint(300, 750), font)
            Using picture As New Bitmap(8, 8), png As New IO.MemoryStream()
                picture.Save(png, Imaging.ImageFormat.Png)
                first.AddPng(png.ToArray(), New PdfRectangle(50, 600, 130, 680))
            End Using
            builder.AddPage(PageWidth, PageHeight).AddText("Second page closing words", 12, New PdfPoint(50, 780), font)
            IO.File.WriteAllBytes(path, builder.Build())
        End Using
        Return path
    End Function

    Public Const PageWidth As Double = 595
    Public Const PageHeight As Double = 842
End Module
