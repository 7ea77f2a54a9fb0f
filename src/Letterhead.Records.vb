' Keeps a letterhead layout in the shared HEAD0 record array and moves it between the form's
' controls, the printer and exported documents. Each record holds strings: text, font name, size,
' colour name, positions, and "1"/"0" flags for bold, italic and underline, some of which serve as
' switches for the logo and payment options. LoadValues copies records into boxes, labels and
' checkboxes, and UpdateRecords, SavePayText and SetFontInRecord copy edits back. printtype picks
' the output and runs PrintLetterhead, which draws from the records through the shared P* font
' settings and signals the end of the page by clearing pageNum. Record numbers are the common key:
' GetRecordNum maps a control to its record, and GetDisplayLabel and GetTextBox map a record back
' to its controls.
Imports System.Drawing.Printing
Imports RareFind.DigitalDocumentCreation
Partial Public Class Letterhead
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Asks whether to include payment options, lets utilform choose the output in K, then prints
    ''' once (1), prints the number of copies the printer setup returns (2), or exports one page in
    ''' a chosen format (3).
    ''' </summary>
    Sub printtype()

        ' Cleared first, so if utilform sets nothing K stays 0 and the sub exits without printing.
        K = 0

        ' MsgBox returns 6 for Yes; PrintLetterhead reads PAYOPT = 6 to decide whether to draw the
        ' payment options.
        PAYOPT = MsgBox("DO YOU WISH TO PRINT PAYMENT OPTIONS", MsgBoxStyle.YesNo + MsgBoxStyle.Question)

        utilform.PrintPanel.Visible = True

        utilform.ShowDialog()

        Me.BringToFront()

        If K = 0 Then Exit Sub

        If K = 1 Then

            Me.Cursor = Cursors.WaitCursor

            j = 0

            i = 0

            pageNum = 1

            ' The stored alignment offsets are scaled by 3.935, so a left offset of "5" gives
            ' alinex 19.675.
            alinex = Val(CompSetup0.LEFTaline0) * 3.935

            aliney = Val(CompSetup0.TOPaline0) * 3.935

            PrintDocument1.Print()

        End If

        If K = 2 Then

            Me.Cursor = Cursors.WaitCursor

            Dim reply As Integer

            Dim copynum, c As Integer

            ' A reply of 0 means the setup was cancelled; any other reply is used below as the
            ' number of copies.
            reply = PrinterSetup(PrintDocument1, True, False, PaperKind.A4, 1)

            If reply = 0 Then

                Me.Cursor = Cursors.Default

                Exit Sub

            End If

            alinex = Val(CompSetup0.LEFTaline0) * 3.935

            aliney = Val(CompSetup0.TOPaline0) * 3.935

            copynum = reply

            ' j, i and pageNum are reset before each copy, so every copy starts from the first
            ' page.
            For c = 1 To copynum

                j = 0

                i = 0

                pageNum = 1

                PrintDocument1.Print()

            Next

            reply = 0

            c = 0

        End If

        If K = 3 Then

            Dim thedir As String

            ' Here i first carries the format chosen in utilform's format panel: 0 means nothing
            ' chosen, and 1 to 5 select Word, Excel, JPEG, PDF or HTML.
            i = 0

            utilform.formatPanel.Visible = True

            utilform.ShowDialog()

            Me.BringToFront()

            If i = 0 Then Exit Sub

            Me.Cursor = Cursors.WaitCursor

            ' The current directory is saved before the export starts, and ChDir restores it after
            ' BeginDoc and BeginPage.
            thedir = CurDir() & "\"

            Dim digdoc As New RareFind.DigitalDocumentCreation.Graphics

            Dim printGraphics As New PrintGraphicsWrapper(digdoc)

            digdoc.LicenseKey = "YOUR-LICENSE-KEY"

            If i = 1 Then digdoc.SelectedFormat = DocumentFormats.Word

            If i = 2 Then digdoc.SelectedFormat = DocumentFormats.Excel

            If i = 3 Then digdoc.SelectedFormat = DocumentFormats.Jpeg

            If i = 4 Then digdoc.SelectedFormat = DocumentFormats.PDF

            If i = 5 Then digdoc.SelectedFormat = DocumentFormats.Html

            digdoc.SilentMode = False

            digdoc.ShowPropertiesDialog = False

            digdoc.DOCProperties = RareGraphicsExport.DOCProperties

            digdoc.HTMLProperties = RareGraphicsExport.HTMLProperties

            digdoc.ImageProperties = RareGraphicsExport.ImageProperties

            digdoc.PDFProperties = RareGraphicsExport.PDFProperties

            digdoc.ExcelProperties = RareGraphicsExport.ExcelProperties

            ' Each format gets its own file name under documents, built from doctype: doctype 1
            ' gives BWlist1.DOC, because Trim removes the leading space that Str$ adds.
            digdoc.DOCProperties.Save.FileName = CurDir() & "\documents\BWlist" & Trim$(Str$(doctype)) & ".DOC"

            digdoc.HTMLProperties.Save.FileName = CurDir() & "\documents\BWlist" & Trim$(Str$(doctype)) & ".HTM"

            digdoc.ImageProperties.Save.FileName = CurDir() & "\documents\BWlist" & Trim$(Str$(doctype)) & ".JPG"

            digdoc.PDFProperties.Save.FileName = CurDir() & "\documents\BWlist" & Trim$(Str$(doctype)) & ".PDF"

            digdoc.ExcelProperties.Save.FileName = CurDir() & "\documents\BWlist" & Trim$(Str$(doctype)) & ".XLS"

            ' i is cleared again once the format is set, so it starts each export at 0 like the
            ' other counters.
            j = 0

            i = 0

            pageNum = 1

            alinex = Val(CompSetup0.LEFTaline0) * 3.935

            aliney = Val(CompSetup0.TOPaline0) * 3.935

            digdoc.BeginDoc()

            digdoc.BeginPage()

            ChDir(thedir)

forLoop1:

            ' pageNum starts at 1. With doctype 1, PrintLetterhead sets it to 0, so no extra page
            ' is opened and the loop exits on its second check, giving one page.
            If pageNum = 0 Then GoTo endloop

            If doctype = 1 Then PrintLetterhead(printGraphics)

            If pageNum > 0 Then

                digdoc.EndPage()

                digdoc.BeginPage()

            End If

            GoTo forLoop1

endloop:

            Me.Focus()

            digdoc.EndPage()

            digdoc.EndDoc()

        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' e is only passed on to PrintImage, PrintText, PrintLine and PrintPaymentOption; the export
    ''' path passes its graphics wrapper here.
    ''' </summary>
    Private Sub PrintLetterhead(ByVal e As Object)

        Dim rcnum As Integer

        ' The logo is drawn at the place and size saved from LogoImagePanel by UpdateRecords.
        PrintImage(e, LogoImage, Val(Trim(HEAD0(LOGO).leftpos0)), Val(Trim(HEAD0(LOGO).toppos0)), Val(Trim(HEAD0(LOGO).width0)), Val(Trim(HEAD0(LOGO).height0)))

        ' Records 1 to 8 each set the shared P* font settings before their PrintText call, so each
        ' line is drawn in its own font and colour.
        For rcnum = 1 To 8

            PFontName = Trim(HEAD0(rcnum).fontname0)

            PFontSize = Val(Trim(HEAD0(rcnum).sizenum0))

            ' A flag counts as set only when it reads exactly 1; a blank or NUL-filled field gives
            ' False.
            PFontBold = Val(Trim(HEAD0(rcnum).boldtype0)) = 1

            PFontItalic = Val(Trim(HEAD0(rcnum).ittype0)) = 1

            PFontUnderline = Val(Trim(HEAD0(rcnum).underline0)) = 1

            PForeColor = Color.FromName(Trim(HEAD0(rcnum).colorname0))

            PrintText(e, Trim(HEAD0(rcnum).textdata0), Val(HEAD0(rcnum).leftpos0), Val(HEAD0(rcnum).toppos0), True)

        Next

        ' Colour is reset to black so the rule and any later text do not inherit the last record's
        ' colour.
        PForeColor = Color.Black

        If UnderlineCheck.Checked Then

            PrintLine(e, 10, 200, 777, 200)

        End If

        ' Payment options are drawn in a two-by-two grid, columns at x 60 and 420 and rows at y
        ' 960 and 1030, each only when its image record's bold flag is "1".
        If PAYOPT = 6 Then

            If Trim(HEAD0(PAY1PIC).boldtype0) = "1" Then

                PrintPaymentOption(e, 9, 60, 960)

            End If

            If Trim(HEAD0(PAY2PIC).boldtype0) = "1" Then

                PrintPaymentOption(e, PAY2TEXT, 60, 1030)

            End If

            If Trim(HEAD0(PAY3PIC).boldtype0) = "1" Then

                PrintPaymentOption(e, PAY3TEXT, 420, 960)

            End If

            If Trim(HEAD0(16).boldtype0) = "1" Then

                PrintPaymentOption(e, PAY4TEXT, 420, 1030)

            End If

        End If

        ' Setting pageNum to 0 tells the export loop in printtype that the page is finished.
        pageNum = 0

    End Sub
    ''' <summary>
    ''' Fills the edit boxes, layout labels and checkboxes from HEAD0. Payment boxes 1 are first
    ''' given the whole record text and then replaced by the first 33-character field from
    ''' SplitPayText.
    ''' </summary>
    Sub LoadValues()

        NameBox.Text = Trim(HEAD0(1).textdata0)
        AddressBox.Text = Trim(HEAD0(2).textdata0)
        CityBox.Text = Trim(HEAD0(3).textdata0)
        PhoneBox.Text = Trim(HEAD0(4).textdata0)
        ABNBox.Text = Trim(HEAD0(5).textdata0)
        EmailBox.Text = Trim(HEAD0(6).textdata0)
        Spare1Box.Text = Trim(HEAD0(7).textdata0)
        Spare2Box.Text = Trim(HEAD0(8).textdata0)
        Pay1Box1.Text = Trim(HEAD0(9).textdata0)
        Pay2Box1.Text = Trim(HEAD0(PAY2TEXT).textdata0)
        Pay3Box1.Text = Trim(HEAD0(PAY3TEXT).textdata0)
        Pay4Box1.Text = Trim(HEAD0(PAY4TEXT).textdata0)

        UpdateLabel(NameDisplayLabel)
        UpdateLabel(AddressDisplayLabel)
        UpdateLabel(CityDisplayLabel)
        UpdateLabel(PhoneDisplayLabel)
        UpdateLabel(ABNDisplayLabel)
        UpdateLabel(EmailDisplayLabel)
        UpdateLabel(Spare1Displaylabel)
        UpdateLabel(Spare2DisplayLabel)

        ' The tax invoice label has no record of its own; its top and left are kept in record 1's
        ' height0 and width0, which UpdateRecords writes back.
        TaxInvoiceDisplayLabel.Top = Val(HEAD0(1).height0)
        TaxInvoiceDisplayLabel.Left = Val(HEAD0(1).width0)

        LogoImagePanel.Top = Val(Trim(HEAD0(LOGO).toppos0))
        LogoImagePanel.Left = Val(Trim(HEAD0(LOGO).leftpos0))
        LogoImagePanel.Width = Val(Trim(HEAD0(LOGO).width0))
        LogoImagePanel.Height = Val(Trim(HEAD0(LOGO).height0))
        LogoImagePanel.BackgroundImage = LogoImage

        Pay1Check.Checked = Trim(HEAD0(PAY1PIC).boldtype0) = "1"
        Pay2Check.Checked = Trim(HEAD0(PAY2PIC).boldtype0) = "1"
        Pay3Check.Checked = Trim(HEAD0(PAY3PIC).boldtype0) = "1"
        Pay4Check.Checked = Trim(HEAD0(16).boldtype0) = "1"

        Dim temps As String()

        temps = SplitPayText(9)
        Pay1Box1.Text = temps(1)
        Pay1Box2.Text = temps(2)
        Pay1Box3.Text = temps(3)

        temps = SplitPayText(PAY2TEXT)
        Pay2Box1.Text = temps(1)
        Pay2Box2.Text = temps(2)
        Pay2Box3.Text = temps(3)

        temps = SplitPayText(PAY3TEXT)
        Pay3Box1.Text = temps(1)
        Pay3Box2.Text = temps(2)
        Pay3Box3.Text = temps(3)

        temps = SplitPayText(PAY4TEXT)
        Pay4Box1.Text = temps(1)
        Pay4Box2.Text = temps(2)
        Pay4Box3.Text = temps(3)

        ' The logo record's bold and underline fields store the print-align and underline-rule
        ' switches, not font styles.
        PrintAlignCheck.Checked = Trim(HEAD0(LOGO).boldtype0) = "1"
        UnderlineCheck.Checked = Trim(HEAD0(LOGO).underline0) = "1"

    End Sub
    ''' <summary>
    ''' Copies the edit boxes, the layout labels' fonts, colours and positions, the payment switches
    ''' and the logo place back into HEAD0.
    ''' </summary>
    Private Sub UpdateRecords()

        Dim rcnum As Integer
        Dim reclabel As Label
        Dim rectext As TextBox

        For rcnum = 1 To 8
            reclabel = GetDisplayLabel(rcnum)
            rectext = GetTextBox(rcnum)
            ' A space is added to each text, and the reading code trims it again.
            HEAD0(rcnum).textdata0 = rectext.Text & " "
            HEAD0(rcnum).fontname0 = reclabel.Font.Name & " "
            ' The size is rounded to a whole number, so a 12.75 point font is stored as "13".
            HEAD0(rcnum).sizenum0 = Format(Val(reclabel.Font.Size), "0")
            HEAD0(rcnum).colorname0 = reclabel.ForeColor.Name & " "
            If reclabel.Font.Bold Then HEAD0(rcnum).boldtype0 = "1" Else HEAD0(rcnum).boldtype0 = "0"
            If reclabel.Font.Italic Then HEAD0(rcnum).ittype0 = "1" Else HEAD0(rcnum).ittype0 = "0"
            If reclabel.Font.Underline Then HEAD0(rcnum).underline0 = "1" Else HEAD0(rcnum).underline0 = "0"
            ' Str$ puts a leading space before positive numbers, which Val ignores when the
            ' positions are read back.
            HEAD0(rcnum).leftpos0 = Str$(reclabel.Left)
            HEAD0(rcnum).toppos0 = Str$(reclabel.Top)
        Next

        ' This loop writes only box 1 of each payment option, so it replaces any three-field text
        ' that SavePayText stored in the same records.
        For rcnum = 9 To PAY4TEXT
            rectext = GetTextBox(rcnum)
            HEAD0(rcnum).textdata0 = rectext.Text & " "
        Next


        If Pay1Check.Checked Then HEAD0(PAY1PIC).boldtype0 = "1" Else HEAD0(PAY1PIC).boldtype0 = "0"
        If Pay2Check.Checked Then HEAD0(PAY2PIC).boldtype0 = "1" Else HEAD0(PAY2PIC).boldtype0 = "0"
        If Pay3Check.Checked Then HEAD0(PAY3PIC).boldtype0 = "1" Else HEAD0(PAY3PIC).boldtype0 = "0"
        If Pay4Check.Checked Then HEAD0(16).boldtype0 = "1" Else HEAD0(16).boldtype0 = "0"

        HEAD0(LOGO).toppos0 = Trim(Str$(LogoImagePanel.Top))
        HEAD0(LOGO).leftpos0 = Trim(Str$(LogoImagePanel.Left))
        HEAD0(LOGO).height0 = Trim(Str$(LogoImagePanel.Height))
        HEAD0(LOGO).width0 = Trim(Str$(LogoImagePanel.Width))

        HEAD0(1).width0 = Trim(Str$(TaxInvoiceDisplayLabel.Left))
        HEAD0(1).height0 = Trim(Str$(TaxInvoiceDisplayLabel.Top))

    End Sub
    ''' <summary>
    ''' Stores a chosen font and colour in a record as trimmed names and "1"/"0" style flags, the
    ''' form that GetFontFromRecord reads back.
    ''' </summary>
    Private Sub SetFontInRecord(ByVal thefont As System.Drawing.Font, _
                                ByVal fontcolor As System.Drawing.Color, _
                                ByVal rcnum As Integer)

        HEAD0(rcnum).fontname0 = Trim(thefont.Name)
        HEAD0(rcnum).sizenum0 = Format(Val(thefont.Size), "0")
        HEAD0(rcnum).colorname0 = Trim(fontcolor.Name)
        If thefont.Bold Then HEAD0(rcnum).boldtype0 = "1" Else HEAD0(rcnum).boldtype0 = "0"
        If thefont.Italic Then HEAD0(rcnum).ittype0 = "1" Else HEAD0(rcnum).ittype0 = "0"
        If thefont.Underline Then HEAD0(rcnum).underline0 = "1" Else HEAD0(rcnum).underline0 = "0"
    End Sub
    ''' <summary>
    ''' The Font that a record names; a record with no font name (a name never set reads back from
    ''' the file as NULs) gives a default font.
    ''' </summary>
    Private Function GetFontFromRecord(ByVal rcnum As Integer) As Font

        Dim style As FontStyle = FontStyle.Regular

        If Trim(Replace(HEAD0(rcnum).fontname0, Chr(0), "")) = "" Then Return New Font("Microsoft Sans Serif", 12)
        ' Styles are combined with Or: bold "1" and underline "1" give Bold Or Underline.
        If Trim(HEAD0(rcnum).boldtype0) = "1" Then style = style Or FontStyle.Bold
        If Trim(HEAD0(rcnum).ittype0) = "1" Then style = style Or FontStyle.Italic
        If Trim(HEAD0(rcnum).underline0) = "1" Then style = style Or FontStyle.Underline

        Return New Font(Trim(HEAD0(rcnum).fontname0), CSng(Val(HEAD0(rcnum).sizenum0)), style)

    End Function
    ''' <summary>
    ''' Lets the user pick the font and colour of the record that sender stands for, keeps them in
    ''' the record and shows them on its layout label.
    ''' </summary>
    Private Sub ChangeFont(ByVal sender As Object)

        ' For the payment records (9 and up) GetDisplayLabel returns Nothing, so only the record
        ' changes and no label is updated.
        Dim rcnum As Integer = GetRecordNum(sender)
        Dim s As Label = GetDisplayLabel(rcnum)

        ' The dialog opens with the record's current font and colour, so OK without changes stores
        ' the same values again.
        FontDialog1.Font = GetFontFromRecord(rcnum)
        FontDialog1.Color = Color.FromName(Trim(HEAD0(rcnum).colorname0))
        ' Cancel leaves both the record and the label unchanged.
        If FontDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        SetFontInRecord(FontDialog1.Font, FontDialog1.Color, rcnum)
        If s IsNot Nothing Then UpdateLabel(s)

    End Sub
    ''' <summary>
    ''' Lets the user pick an image file: the box shows it and the record keeps its path. Cancel
    ''' changes nothing.
    ''' </summary>
    Private Sub SetPictureBoxImage(ByVal box As PictureBox, ByVal rcnum As Integer)

        ' The file name is cleared so the dialog does not suggest the file picked last time.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.gif;*.png|All files|*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        box.BackgroundImage = LoadImage(OpenFileDialog1.FileName)
        HEAD0(rcnum).textdata0 = OpenFileDialog1.FileName

    End Sub
    ''' <summary>
    ''' Prints one payment option at x, y: its image (the record four after its text record) at
    ''' the size of its box on screen, and its three lines beside it in the text record's font.
    ''' </summary>
    Private Sub PrintPaymentOption(ByVal e As Object, ByVal textrec As Integer, ByVal x As Integer, ByVal y As Integer)

        Dim lines As String() = SplitPayText(textrec)
        Dim thefont As Font = GetFontFromRecord(textrec)
        Dim n As Integer

        ' Each image is drawn at 53 by 57 units, and the text starts 59 units to the right, just
        ' past it.
        PrintImage(e, LoadImage(HEAD0(textrec + 4).textdata0), x, y, 53, 57)

        PFontName = thefont.Name
        PFontSize = thefont.Size
        PFontBold = thefont.Bold
        PFontItalic = thefont.Italic
        PFontUnderline = thefont.Underline
        PForeColor = Color.FromName(Trim(HEAD0(textrec).colorname0))

        For n = 1 To 3
            ' Lines are 19 units apart: for an option at (60, 960) the text lines start at x 119,
            ' y 960, 979 and 998.
            PrintText(e, lines(n), x + 59, y + 19 * (n - 1), True)
        Next

    End Sub
    Private Sub UpdateLabel(ByVal sender As Label)

        Dim rcnum As Integer

        rcnum = GetRecordNum(sender)

        ' Text and font come before the place: an auto-sized label anchored on the right grows
        ' to the left, which would move it off its stored place.
        sender.Text = Trim(HEAD0(rcnum).textdata0)
        sender.Font = GetFontFromRecord(rcnum)
        sender.Left = Val(HEAD0(rcnum).leftpos0)
        sender.Top = Val(HEAD0(rcnum).toppos0)

        ' A stored position of 0 counts as unset. An unset left goes to the middle of
        ' DisplayPanel, and an unset top is 10 + 20 per record, so record 3 goes to 70.
        If Val(HEAD0(rcnum).leftpos0) = 0 Then sender.Left = DisplayPanel.Width / 2

        If Val(HEAD0(rcnum).toppos0) = 0 Then sender.Top = 10 + (20 * rcnum)
        sender.ForeColor = Color.FromName(Trim(HEAD0(rcnum).colorname0))

        ' The business name label follows the name line only while it is not blank, so clearing
        ' the name keeps the last shown name.
        If sender.Equals(NameDisplayLabel) And Trim(NameDisplayLabel.Text) <> "" Then biznamelabel.Text = NameDisplayLabel.Text

    End Sub
    ''' <summary>
    ''' Maps any control tied to a record to that record's number, and returns -1 for any other
    ''' control. The tax invoice label maps to 1 because its place is stored in record 1.
    ''' </summary>
    Private Function GetRecordNum(ByVal s As Object) As Integer

        If s.Equals(NameDisplayLabel) Or _
           s.Equals(NameFontBut) Or _
           s.Equals(NameBox) Or _
           s.Equals(TaxInvoiceDisplayLabel) Then Return 1

        If s.Equals(AddressDisplayLabel) Or s.Equals(AddressFontBut) Or s.Equals(AddressBox) Then Return 2

        If s.Equals(CityDisplayLabel) Or s.Equals(CityFontBut) Or s.Equals(CityBox) Then Return 3

        If s.Equals(PhoneDisplayLabel) Or s.Equals(PhoneFontBut) Or s.Equals(PhoneBox) Then Return 4


        If s.Equals(ABNDisplayLabel) Or s.Equals(ABNFontBut) Or s.Equals(ABNBox) Then Return 5

        If s.Equals(EmailDisplayLabel) Or _
           s.Equals(EmailFontBut) Or _
           s.Equals(EmailBox) Then Return 6


        If s.Equals(Spare1Displaylabel) Or s.Equals(Spare1FontBut) Or s.Equals(Spare1Box) Then Return 7

        If s.Equals(Spare2DisplayLabel) Or s.Equals(Spare2FontBut) Or s.Equals(Spare2Box) Then Return 8

        If s.Equals(Pay1Box1) Or s.Equals(Pay1FontBut) Then Return 9

        If s.Equals(Pay2Box1) Or s.Equals(Pay2FontBut) Then Return PAY2TEXT


        If s.Equals(Pay3Box1) Or s.Equals(Pay3FontBut) Then Return PAY3TEXT

        If s.Equals(Pay4Box1) Or s.Equals(Pay4FontBut) Then Return PAY4TEXT


        If s.Equals(Pay1ImageBut) Or s.Equals(Pay1PicBox) Or s.Equals(Pay1Check) Then Return PAY1PIC

        If s.Equals(Pay2ImageBut) Or s.Equals(Pay2PicBox) Or s.Equals(Pay2Check) Then Return PAY2PIC

        If s.Equals(Pay3ImageBut) Or s.Equals(Pay3PicBox) Or s.Equals(Pay3Check) Then Return PAY3PIC

        If s.Equals(Pay4ImageBut) Or s.Equals(Pay4PicBox) Or s.Equals(Pay4Check) Then Return 16

        If s.Equals(LogoImageBut) Or s.Equals(LogoScaleBut) Or s.Equals(LogoClearBut) Or s.Equals(LogoPicThumb) Or _
            s.Equals(LogoImagePanel) Or s.Equals(logoResizeLabel) Then Return LOGO

        Return -1

    End Function
    ''' <summary>
    ''' Only records 1 to 8 have layout labels; any other number gives Nothing, which ChangeFont
    ''' checks before updating.
    ''' </summary>
    Private Function GetDisplayLabel(ByVal rcnum As Integer) As Label

        Select Case rcnum

            Case 1

                Return NameDisplayLabel

            Case 2

                Return AddressDisplayLabel

            Case 3

                Return CityDisplayLabel

            Case 4

                Return PhoneDisplayLabel

            Case 5

                Return ABNDisplayLabel

            Case 6

                Return EmailDisplayLabel

            Case 7

                Return Spare1Displaylabel

            Case 8

                Return Spare2DisplayLabel

            Case Else

                Return Nothing

        End Select

    End Function

    ''' <summary>
    ''' For the payment records only box 1 is returned; boxes 2 and 3 are reached only through
    ''' SavePayText and SplitPayText.
    ''' </summary>
    Private Function GetTextBox(ByVal rcnum As Integer) As TextBox

        Select Case rcnum

            Case 1

                Return NameBox

            Case 2

                Return AddressBox

            Case 3

                Return CityBox

            Case 4

                Return PhoneBox

            Case 5

                Return ABNBox

            Case 6

                Return EmailBox

            Case 7

                Return Spare1Box

            Case 8

                Return Spare2Box

            Case 9

                Return Pay1Box1

            Case PAY2TEXT

                Return Pay2Box1

            Case PAY3TEXT

                Return Pay3Box1

            Case PAY4TEXT

                Return Pay4Box1

            Case Else

                Return Nothing

        End Select

    End Function
    ''' <summary>
    ''' Stores each payment option as its three boxes padded to 33 characters and joined, plus a
    ''' trailing space, so SplitPayText can cut the fields at 1, 34 and 67.
    ''' </summary>
    Private Sub SavePayText()

        Dim rectext As String

        rectext = GetStringToSave(Pay1Box1)
        rectext = rectext & GetStringToSave(Pay1Box2)
        rectext = rectext & GetStringToSave(Pay1Box3)
        HEAD0(9).textdata0 = rectext & " "

        rectext = GetStringToSave(Pay2Box1)
        rectext = rectext & GetStringToSave(Pay2Box2)
        rectext = rectext & GetStringToSave(Pay2Box3)
        HEAD0(PAY2TEXT).textdata0 = rectext & " "

        rectext = GetStringToSave(Pay3Box1)
        rectext = rectext & GetStringToSave(Pay3Box2)
        rectext = rectext & GetStringToSave(Pay3Box3)
        HEAD0(PAY3TEXT).textdata0 = rectext & " "

        rectext = GetStringToSave(Pay4Box1)
        rectext = rectext & GetStringToSave(Pay4Box2)
        rectext = rectext & GetStringToSave(Pay4Box3)
        HEAD0(PAY4TEXT).textdata0 = rectext & " "

    End Sub
    ''' <summary>
    ''' Pads a box's text with spaces to 33 characters: "Bank" (4 characters) gets 29 spaces. A
    ''' missing box gives Nothing, which joins as an empty string.
    ''' </summary>
    Private Function GetStringToSave(ByVal box As TextBox) As String
        Dim temps As String

        If box Is Nothing Then Return Nothing

        temps = box.Text
        temps = temps & Space(33 - temps.Length)

        Return temps

    End Function
    ''' <summary>
    ''' Returns a four-slot array whose slot 0 is never set; slots 1 to 3 hold the 33-character
    ''' fields written by SavePayText. The record is trimmed at its end only, so a blank first
    ''' field keeps the others in place, and a short record leaves the later slots as "".
    ''' </summary>
    Private Function SplitPayText(ByVal rcnum As Integer) As String()

        Dim temps(3) As String
        Dim mystring As String

        ' Only the trailing padding and space are removed, so the fixed 33-character offsets of
        ' the fields still hold.
        mystring = RTrim(HEAD0(rcnum).textdata0)

        If mystring.Length > 0 Then
            temps(1) = Trim(Mid(mystring, 1, 33))
        Else
            temps(1) = ""
        End If

        ' A field exists only if the text reaches its start: with a blank third field, RTrim
        ' leaves at most 66 characters and slot 3 becomes "".
        If mystring.Length > 33 Then
            temps(2) = Trim(Mid(mystring, 34, 33))
        Else
            temps(2) = ""
        End If


        If mystring.Length > 66 Then
            temps(3) = Trim(Mid(mystring, 67, 33))
        Else
            temps(3) = ""
        End If

        Return temps

    End Function


    ''' <summary>
    ''' One handler serves the eight letterhead boxes and the first payment box, passing the box
    ''' being entered to C1Spell1.CheckTyping.
    ''' </summary>
    Private Sub NameBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NameBox.Enter, Spare1Box.Enter, EmailBox.Enter, ABNBox.Enter, PhoneBox.Enter, AddressBox.Enter, CityBox.Enter, Spare2Box.Enter, Pay1Box1.Enter
        C1Spell1.CheckTyping(sender)
    End Sub
End Class
