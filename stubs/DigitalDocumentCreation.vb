' Stand-in for the RareFind.DigitalDocumentCreation document exporter, which no package registry
' serves. It has only the members that the Designer calls or sets. The program draws each page on
' an A4 page image through PrintGraphicsWrapper, in hundredths of an inch as on a printed page;
' EndDoc writes the pages in the selected format: a JPEG image, a PDF (through PDFsharp), or for
' Word, Excel and HTML a plain HTML page that shows the page images kept beside it. No licence key
' is accepted: every page carries the words "Unlicensed copy".
Namespace RareFind.DigitalDocumentCreation

    Public Enum DocumentFormats
        Word
        Excel
        Jpeg
        PDF
        Html
    End Enum

    ' Types that only carry the designer's settings.
    Public Class DocumentProperties : End Class
    Public Class ImageProperties : End Class
    Public Class PageInfo : End Class

    Public Class SaveProperties
        Public Property FileName As String = ""
    End Class

    ''' <summary>
    ''' The settings of one format. The designer assigns Nothing to the sub-objects that its
    ''' resources do not hold, so Save is made again when it is read after that.
    ''' </summary>
    Public Class FormatProperties
        Private saveTo As SaveProperties
        Public Property DocumentInfo As DocumentProperties
        Public Property Image As ImageProperties
        Public Property PageProperties As PageInfo
        Public Property Save As SaveProperties
            Get
                If saveTo Is Nothing Then saveTo = New SaveProperties
                Return saveTo
            End Get
            Set(ByVal value As SaveProperties)
                saveTo = value
            End Set
        End Property
    End Class

    Namespace WordDocument
        Public Class DocOutputAccuracy : End Class
        Public Class DocProperties
            Inherits FormatProperties
            Public Property GraphicDataInBinary As Boolean
            Public Property OutputAccuracy As DocOutputAccuracy
        End Class
    End Namespace

    Namespace ExcelDocument
        Public Class CellProperties : End Class
        Public Class ObjectProperties : End Class
        Public Class SheetProperties : End Class
        Public Class ExcelProperties
            Inherits FormatProperties
            Public Property Cells As CellProperties
            Public Property Objects As ObjectProperties
            Public Property Sheets As SheetProperties
        End Class
    End Namespace

    Namespace HTMLDocument
        Public Class HTMLJavaScript : End Class
        Public Class HTMLPageNavigation : End Class
        Public Class HTMLPages : End Class
        Public Class HTMLStyleSheet : End Class
        Public Class HTMLProperties
            Inherits FormatProperties
            Public Property GenerateIndexPage As Boolean
            Public Property ImageFolder As String = ""
            Public Property JavaScript As HTMLJavaScript
            Public Property Navigator As HTMLPageNavigation
            Public Property Pages As HTMLPages
            Public Property StyleSheet As HTMLStyleSheet
        End Class
    End Namespace

    Namespace Images
        Public Class ImageProperties : End Class
        Public Class ImageExportProperties
            Inherits FormatProperties
            Public Property ImageAttributes As ImageProperties
        End Class
    End Namespace

    Namespace PDFDocument
        Public Class PDFCompression : End Class
        Public Class PDFDocumentSecurity : End Class
        Public Class PDFFontEmbedding : End Class
        Public Class PDFSlideShow : End Class
        Public Class PDFViewerPreferences : End Class
        Public Class PDFProperties
            Inherits FormatProperties
            Public Property Compression As PDFCompression
            Public Property DocumentSecurity As PDFDocumentSecurity
            Public Property FontEmbedding As PDFFontEmbedding
            Public Property SlideShow As PDFSlideShow
            Public Property ViewerPreferences As PDFViewerPreferences
        End Class
    End Namespace

    Namespace XMLDocument
        Public Class XMLProperties : End Class
        Public Class XMLDocumentProperties
            Inherits FormatProperties
            Public Property XMLSettings As XMLProperties
        End Class
    End Namespace

    ''' <summary>The exporter component: a document of A4 pages drawn through PrintGraphicsWrapper.</summary>
    Public Class Graphics
        Inherits System.ComponentModel.Component

        Private ReadOnly pages As New List(Of Bitmap)
        Friend PageGraphics As System.Drawing.Graphics

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property DOCProperties As New WordDocument.DocProperties
        Public Property ExcelProperties As New ExcelDocument.ExcelProperties
        Public Property HTMLProperties As New HTMLDocument.HTMLProperties
        Public Property ImageProperties As New Images.ImageExportProperties
        Public Property PDFProperties As New PDFDocument.PDFProperties
        Public Property XMLProperties As New XMLDocument.XMLDocumentProperties
        Public Property LicenseKey As String = ""
        Public Property SelectedFormat As DocumentFormats = DocumentFormats.PDF
        Public Property SilentMode As Boolean
        Public Property ShowPropertiesDialog As Boolean
        Public Property ShowProgressDialog As Boolean
        Public Property OutputToStream As Boolean
        Public Property UserStream As IO.Stream

        Public Sub BeginDoc()
            pages.Clear()
        End Sub

        ''' <summary>Starts an A4 page at 100 dots an inch: a pixel is a hundredth of an inch.</summary>
        Public Sub BeginPage()
            Dim page As New Bitmap(827, 1169)
            page.SetResolution(100, 100)
            pages.Add(page)
            PageGraphics = System.Drawing.Graphics.FromImage(page)
            PageGraphics.Clear(Color.White)
        End Sub

        Public Sub EndPage()
            PageGraphics.DrawString("Unlicensed copy", New Font(FontFamily.GenericSansSerif, 10), Brushes.Gray, 20, 1130)
            PageGraphics.Dispose()
        End Sub

        ''' <summary>Writes the pages to the Save.FileName of the selected format, making its folder.</summary>
        Public Sub EndDoc()
            Dim formats As FormatProperties() = {DOCProperties, ExcelProperties, ImageProperties, PDFProperties, HTMLProperties}
            Dim target As String = formats(SelectedFormat).Save.FileName.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Dim folder As String = IO.Path.GetDirectoryName(IO.Path.GetFullPath(target))
            IO.Directory.CreateDirectory(folder)
            Select Case SelectedFormat
                Case DocumentFormats.Jpeg
                    pages(0).Save(target, Imaging.ImageFormat.Jpeg)
                Case DocumentFormats.PDF
                    Dim pdf As New PdfSharp.Pdf.PdfDocument
                    For Each page As Bitmap In pages
                        Dim pdfpage As PdfSharp.Pdf.PdfPage = pdf.AddPage()
                        pdfpage.Size = PdfSharp.PageSize.A4
                        Dim jpeg As New IO.MemoryStream
                        page.Save(jpeg, Imaging.ImageFormat.Jpeg)
                        jpeg.Position = 0
                        Using xg As PdfSharp.Drawing.XGraphics = PdfSharp.Drawing.XGraphics.FromPdfPage(pdfpage)
                            xg.DrawImage(PdfSharp.Drawing.XImage.FromStream(jpeg), 0, 0, pdfpage.Width.Point, pdfpage.Height.Point)
                        End Using
                    Next
                    pdf.Save(target)
                Case Else
                    Dim html As New Text.StringBuilder("<html><body>")
                    For n As Integer = 1 To pages.Count
                        Dim image As String = IO.Path.GetFileNameWithoutExtension(target) & "_" & n & ".jpg"
                        pages(n - 1).Save(IO.Path.Combine(folder, image), Imaging.ImageFormat.Jpeg)
                        html.Append("<img src=""" & image & """ width=""827""><br>")
                    Next
                    IO.File.WriteAllText(target, html.Append("</body></html>").ToString())
            End Select
        End Sub
    End Class

    ''' <summary>Hands the page being drawn to code that draws on a printed page through e.Graphics.</summary>
    Public Class PrintGraphicsWrapper
        Private ReadOnly document As Global.RareFind.DigitalDocumentCreation.Graphics

        Public Sub New(ByVal document As Global.RareFind.DigitalDocumentCreation.Graphics)
            Me.document = document
        End Sub

        Public ReadOnly Property Graphics As System.Drawing.Graphics
            Get
                Return document.PageGraphics
            End Get
        End Property
    End Class

End Namespace
