Imports System.Drawing.Printing
''' <summary>Print, printer setup and export, from the Print button as a user runs them.</summary>
Public Class PrintTests

    ''' <summary>The main window printing into page images instead of to the printer.</summary>
    Private Function PrintToPreview(ByVal form As Letterhead) As PreviewPrintController
        Dim preview As New PreviewPrintController
        form.PrintDocument1.PrintController = preview
        Return preview
    End Function

    <Fact>
    Public Sub PrintSendsTheLetterheadAndTheTickedPaymentOptions()
        Dim form As Letterhead = OpenDesigner()
        Dim preview As PreviewPrintController = PrintToPreview(form)
        TypeInto(form.NameBox, "WWWWWW")
        Drag(form, form.NameDisplayLabel, New Point(0, 0), New Point(300, 100))
        form.UnderlineCheck.Checked = True
        form.Pay1Check.Checked = True
        OnDialogs(ChooseFile(ImageFile("bpay.png", Color.Blue, 53, 57)))
        form.Pay1ImageBut.PerformClick()
        form.Pay1Box1.Text = "Bpay"
        form.Pay1Box2.Text = "WWWWWW"
        form.Pay2Box1.Text = "WWWWWW"
        OnDialogs(Click("Yes"), Click("Print"))
        form.PrintBut.PerformClick()

        ' The page image has a pixel for each hundredth of an inch, as the layout does.
        Dim page As New Bitmap(preview.GetPreviewPageInfo()(0).Image)
        Assert.True(Inked(page, New Rectangle(300, 100, 60, 18)))
        Assert.True(Inked(page, New Rectangle(400, 199, 1, 3)))
        ' Payment option 1: its image, and its second line beside it; option 2 is not ticked.
        Assert.Equal(Color.Blue.ToArgb(), page.GetPixel(86, 988).ToArgb())
        Assert.True(Inked(page, New Rectangle(119, 979, 60, 18)))
        Assert.False(Inked(page, New Rectangle(119, 998, 60, 18)))
        Assert.False(Inked(page, New Rectangle(60, 1030, 300, 60)))

        ' Answering No prints no payment options.
        OnDialogs(Click("No"), Click("Print"))
        form.PrintBut.PerformClick()
        page = New Bitmap(preview.GetPreviewPageInfo()(0).Image)
        Assert.False(Inked(page, New Rectangle(60, 960, 300, 60)))

        ' Saved, then read back as a restart reads it: option 1's font was never chosen.
        form.headopt2.Checked = True
        CloseDesigner(form)
        form = OpenDesigner(keepFolder:=True)
        preview = PrintToPreview(form)
        OnDialogs(Click("Yes"), Click("Print"))
        form.PrintBut.PerformClick()
        page = New Bitmap(preview.GetPreviewPageInfo()(0).Image)
        Assert.True(Inked(page, New Rectangle(119, 979, 60, 18)))
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub PrinterSetupPrintsTheCopiesChosenAndCancelPrintsNothing()
        Dim form As Letterhead = OpenDesigner()
        PrintToPreview(form)
        Dim pages As Integer = 0
        AddHandler form.PrintDocument1.PrintPage, Sub() pages += 1
        OnDialogs(Click("No"), Click("Printer setup"),
                  Sub(d)
                      FindAll(Of NumericUpDown)(d).First().Value = 3
                      Click("OK")(d)
                  End Sub)
        form.PrintBut.PerformClick()
        Assert.Equal(3, pages)

        OnDialogs(Click("No"), Click("Printer setup"), Click("Cancel"))
        form.PrintBut.PerformClick()
        Assert.Equal(3, pages)
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub ExportWritesTheChosenFormatAndCancelWritesNothing()
        Dim form As Letterhead = OpenDesigner()
        TypeInto(form.NameBox, "Acme")
        OnDialogs(Click("No"), Click("Export to a file"), Click("Word"))
        form.PrintBut.PerformClick()
        Assert.Contains("<img src=""BWlist1_1.jpg""", IO.File.ReadAllText("documents/BWlist1.DOC"))
        Assert.True(IO.File.Exists("documents/BWlist1_1.jpg"))

        OnDialogs(Click("No"), Click("Export to a file"), Click("Cancel"))
        form.PrintBut.PerformClick()
        OnDialogs(Click("No"), Click("Cancel"))
        form.PrintBut.PerformClick()
        Assert.Equal(2, IO.Directory.GetFiles("documents").Length)
        CloseDesigner(form)
    End Sub

End Class
