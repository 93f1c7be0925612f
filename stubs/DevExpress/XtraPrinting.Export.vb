' Stand-in for the PDF export of DevExpress.XtraPrinting, which can't be had here: the printing system's pages are
' written as a PDF through PDFsharp (a served package), with the TrueType fonts of the machine.
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace DevExpress.XtraPrinting

    Friend Module PdfExport

        Friend Sub Write(ByVal ps As PrintingSystemBase, ByVal filePath As String)
            Using stream As System.IO.FileStream = System.IO.File.Create(filePath)
                Write(ps, stream)
            End Using
        End Sub

        Friend Sub Write(ByVal ps As PrintingSystemBase, ByVal stream As System.IO.Stream)
            FontFiles.Install()
            Using document As New PdfDocument()
                document.Info.Title = ps.DocumentName
                For Each page As Page In ps.Pages
                    Dim pdfPage As PdfPage = document.AddPage()
                    ' Pages count in hundredths of an inch, PDF in points (1/72 inch).
                    pdfPage.Width = XUnit.FromPoint(page.PageSize.Width * 0.72)
                    pdfPage.Height = XUnit.FromPoint(page.PageSize.Height * 0.72)
                    Using graphics As XGraphics = XGraphics.FromPdfPage(pdfPage)
                        graphics.ScaleTransform(0.72)
                        page.Draw(New PdfPageCanvas(graphics), ps.Watermark)
                    End Using
                Next
                document.Save(stream, False)
            End Using
        End Sub

    End Module

    ''' <summary>Draws a page on a PDF page; one unit is a hundredth of an inch.</summary>
    Friend Class PdfPageCanvas
        Inherits PageCanvas

        Private ReadOnly _graphics As XGraphics
        Private ReadOnly _images As New Dictionary(Of Image, XImage)

        Friend Sub New(ByVal graphics As XGraphics)
            _graphics = graphics
        End Sub

        Private Shared Function ToXColor(ByVal color As Color) As XColor
            Return XColor.FromArgb(color.A, color.R, color.G, color.B)
        End Function

        Private Shared Function ToXFont(ByVal font As Font) As XFont
            Dim style As XFontStyleEx = XFontStyleEx.Regular
            If font.Bold Then style = style Or XFontStyleEx.Bold
            If font.Italic Then style = style Or XFontStyleEx.Italic
            If font.Underline Then style = style Or XFontStyleEx.Underline
            Return New XFont(font.FontFamily.Name, TextLayout.EmSize(font), style)
        End Function

        Public Overrides Sub FillRect(ByVal color As Color, ByVal rect As RectangleF)
            _graphics.DrawRectangle(New XSolidBrush(ToXColor(color)), rect.X, rect.Y, rect.Width, rect.Height)
        End Sub

        Public Overrides Sub DrawLine(ByVal color As Color, ByVal width As Single, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
            _graphics.DrawLine(New XPen(ToXColor(color), width), x1, y1, x2, y2)
        End Sub

        Public Overrides Sub DrawText(ByVal text As String, ByVal font As Font, ByVal color As Color, ByVal x As Single, ByVal y As Single)
            _graphics.DrawString(text, ToXFont(font), New XSolidBrush(ToXColor(color)), x, y, XStringFormats.TopLeft)
        End Sub

        Public Overrides Sub DrawImage(ByVal image As Image, ByVal rect As RectangleF)
            Dim picture As XImage = Nothing
            If Not _images.TryGetValue(image, picture) Then
                Dim stream As New System.IO.MemoryStream()
                image.Save(stream, System.Drawing.Imaging.ImageFormat.Png)
                stream.Position = 0
                picture = XImage.FromStream(stream)
                _images(image) = picture
            End If
            _graphics.DrawImage(picture, rect.X, rect.Y, rect.Width, rect.Height)
        End Sub

        Public Overrides Sub DrawRotatedText(ByVal text As String, ByVal font As Font, ByVal color As Color, ByVal center As PointF, ByVal angle As Single)
            Dim state As XGraphicsState = _graphics.Save()
            _graphics.TranslateTransform(center.X, center.Y)
            _graphics.RotateTransform(-angle)
            Dim width As Single = TextLayout.MeasureWidth(text, font)
            DrawText(text, font, color, -width / 2, -TextLayout.EmSize(font) / 2)
            _graphics.Restore(state)
        End Sub
    End Class

    ''' <summary>
    ''' Finds the TrueType files of a font family for PDFsharp: a file named after the family if there is
    ''' one, else the machine's usual sans-serif face (DejaVu Sans, Liberation Sans), else any face found.
    ''' </summary>
    Friend Class FontFiles
        Implements IFontResolver

        Private Shared _installed As Boolean
        Private ReadOnly _files As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Friend Shared Sub Install()
            If _installed Then Return
            _installed = True
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New FontFiles()
        End Sub

        Private Sub New()
            Dim folders As New List(Of String) From {
                Environment.GetFolderPath(Environment.SpecialFolder.Fonts), "/usr/share/fonts", "/usr/local/share/fonts"}
            For Each folder As String In folders
                If folder = "" OrElse Not System.IO.Directory.Exists(folder) Then Continue For
                For Each file As String In System.IO.Directory.GetFiles(folder, "*.ttf", System.IO.SearchOption.AllDirectories)
                    Dim key As String = System.IO.Path.GetFileNameWithoutExtension(file)
                    If Not _files.ContainsKey(key) Then _files(key) = file
                Next
            Next
        End Sub

        Private Function Find(ByVal family As String, ByVal bold As Boolean, ByVal italic As Boolean) As String
            Dim suffixes As String()
            If bold AndAlso italic Then
                suffixes = {"-BoldOblique", "-BoldItalic", "bi", "z"}
            ElseIf bold Then
                suffixes = {"-Bold", "bd", "b"}
            ElseIf italic Then
                suffixes = {"-Oblique", "-Italic", "i"}
            Else
                suffixes = {"", "-Regular", "-Book"}
            End If
            For Each suffix As String In suffixes
                If _files.ContainsKey(family & suffix) Then Return family & suffix
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Font faces are matched by file name with the spaces removed, so a family whose file is
        ''' named otherwise falls through to DejaVu Sans, Liberation Sans, FreeSans or the first
        ''' face found. For example, on Windows "Arial" bold finds arialbd.ttf, while "Times New
        ''' Roman" looks for TimesNewRoman files, finds none, and is drawn in a fallback face. When
        ''' a family has only its regular file, bold and italic are passed as flags on that regular
        ''' face instead of using a real styled file. The real export draws text in the installed
        ''' font the page names.
        ''' </summary>
        Public Function ResolveTypeface(ByVal familyName As String, ByVal bold As Boolean, ByVal italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            For Each family As String In {familyName.Replace(" ", ""), "DejaVuSans", "LiberationSans", "FreeSans"}
                Dim face As String = Find(family, bold, italic)
                If face IsNot Nothing Then Return New FontResolverInfo(face)
                face = Find(family, False, False)
                If face IsNot Nothing Then Return New FontResolverInfo(face, bold, italic)
            Next
            For Each face As String In _files.Keys
                Return New FontResolverInfo(face, bold, italic)
            Next
            Return Nothing
        End Function

        Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
            Return System.IO.File.ReadAllBytes(_files(faceName))
        End Function
    End Class

End Namespace
