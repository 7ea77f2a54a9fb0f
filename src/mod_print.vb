''' <summary>
''' The print settings and helpers that the print routines share. e is a PrintPageEventArgs or the
''' exporter's PrintGraphicsWrapper, used through e.Graphics. Positions are the layout's pixels,
''' which are hundredths of an inch on the page; alinex and aliney, the print alignment, are added
''' to every position.
''' </summary>
Module mod_print

    ''' <summary>The answer (MsgBoxResult) to "print payment options".</summary>
    Public PAYOPT As Integer
    Public alinex, aliney As Single
    Public PFontName As String
    Public PFontSize As Single
    Public PFontBold, PFontItalic, PFontUnderline As Boolean
    Public PForeColor As Color = Color.Black

    ''' <summary>
    ''' Prints text at x, y in the PFont settings and PForeColor. With align False the print
    ''' alignment is not added.
    ''' </summary>
    Public Sub PrintText(ByVal e As Object, ByVal text As String, ByVal x As Single, ByVal y As Single, ByVal align As Boolean)
        Dim style As FontStyle = FontStyle.Regular
        If PFontBold Then style = style Or FontStyle.Bold
        If PFontItalic Then style = style Or FontStyle.Italic
        If PFontUnderline Then style = style Or FontStyle.Underline
        If align Then
            x = x + alinex
            y = y + aliney
        End If
        Using thefont As New Font(PFontName, PFontSize, style), brush As New SolidBrush(PForeColor)
            e.Graphics.DrawString(text, thefont, brush, x, y)
        End Using
    End Sub

    ''' <summary>Prints an image stretched to width by height; no image prints nothing.</summary>
    Public Sub PrintImage(ByVal e As Object, ByVal image As Image, ByVal left As Single, ByVal top As Single, ByVal width As Single, ByVal height As Single)
        If image Is Nothing Then Exit Sub
        e.Graphics.DrawImage(image, left + alinex, top + aliney, width, height)
    End Sub

    Public Sub PrintLine(ByVal e As Object, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
        Using pen As New Pen(PForeColor)
            e.Graphics.DrawLine(pen, x1 + alinex, y1 + aliney, x2 + alinex, y2 + aliney)
        End Using
    End Sub

    '   *******************************************************************************
    '   Name:       PrinterSetup
    '   Calls       non
    '   Purpose:    Shows the print dialog for a document on the paper given
    '   Variables:  returns the number of copies chosen, 0 when cancelled
    '   *******************************************************************************
    Public Function PrinterSetup(ByVal doc As PrintDocument, ByVal useEX As Boolean, ByVal landscape As Boolean, ByVal paper As PaperKind, ByVal copies As Short) As Integer
        Dim dialog As New PrintDialog
        dialog.Document = doc
        dialog.UseEXDialog = useEX
        doc.DefaultPageSettings.Landscape = landscape
        For Each size As PaperSize In doc.PrinterSettings.PaperSizes
            If size.Kind = paper Then doc.DefaultPageSettings.PaperSize = size
        Next
        doc.PrinterSettings.Copies = copies
        If dialog.ShowDialog() <> DialogResult.OK Then Return 0
        PrinterSetup = doc.PrinterSettings.Copies
        ' The caller prints each copy as a job of its own.
        doc.PrinterSettings.Copies = 1
    End Function

End Module
