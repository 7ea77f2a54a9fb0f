''' <summary>
''' The suite's print choices. The caller makes one panel visible before ShowDialog: PrintPanel
''' sets K (1 print, 2 printer setup, 3 export to a file, 0 cancel) and formatPanel sets i (1 Word,
''' 2 Excel, 3 JPEG, 4 PDF, 5 HTML, 0 cancel). A choice hides its panel again and closes the form.
''' </summary>
Public Class utilform

    Private Sub PrintChoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelPrintBut.Click, _
        PrintNowBut.Click, SetupBut.Click, ExportBut.Click
        K = Array.IndexOf(New Object() {CancelPrintBut, PrintNowBut, SetupBut, ExportBut}, sender)
        PrintPanel.Visible = False
        Close()
    End Sub

    Private Sub FormatChoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelFormatBut.Click, _
        WordBut.Click, ExcelBut.Click, JpegBut.Click, PdfBut.Click, HtmlBut.Click
        i = Array.IndexOf(New Object() {CancelFormatBut, WordBut, ExcelBut, JpegBut, PdfBut, HtmlBut}, sender)
        formatPanel.Visible = False
        Close()
    End Sub

End Class
