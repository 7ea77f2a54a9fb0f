''' <summary>The spell checker and the exporter, through the program's own calls.</summary>
Public Class SpellAndExportTests

    <Fact>
    Public Sub SpellCheckCorrectsAFieldAndCancelStopsTheRun()
        Dim form As Letterhead = OpenDesigner()
        form.NameBox.Text = "Best Plumbng"
        form.CityBox.Text = "Sydny 2000"
        form.Spare1Box.Text = "Speling"
        Dim reachedSpare1 As Boolean = False
        ' The handlers answer the spelling dialogs in turn: the first picks Plumbing and changes
        ' it, the second cancels at the city word, and the third would only run if the check went
        ' on to Spare1Box.
        OnDialogs(Sub(d) Answer(d, "Plumbing", "Change"), Click("Cancel"),
                  Sub(d)
                      reachedSpare1 = True
                      Click("Ignore")(d)
                  End Sub)
        form.Button1.PerformClick()
        Assert.Equal("Best Plumbing", form.NameBox.Text)
        Assert.Equal("Sydny 2000", form.CityBox.Text)
        ' Cancel ends the whole run, so the third handler never fires and the city keeps its
        ' misspelling.
        Assert.False(reachedSpare1)
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub CheckingWhileTypingShowsAnUnknownWord()
        Dim form As Letterhead = OpenDesigner()
        form.AddressBox.Focus()
        ' Enter is raised as well as focusing, so the box is in its checking-while-typing state
        ' before any text is set.
        Raise(form.AddressBox, "Enter", EventArgs.Empty)
        ' The colour is taken before any text, so the corrected word can be compared against it.
        Dim normal As Color = form.AddressBox.ForeColor
        form.AddressBox.Text = "12 Hight Stret"
        Assert.Equal(Color.Red, form.AddressBox.ForeColor)
        form.AddressBox.Text = "12 High Street"
        Assert.Equal(normal, form.AddressBox.ForeColor)
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub ExportedPdfAndJpegHoldTheLetterheadWhereTheLayoutPutsIt()
        Dim form As Letterhead = OpenDesigner()
        Dim logo As String = ImageFile("logo.png", Color.Red, 100, 100)
        OnDialogs(ChooseFile(logo))
        form.LogoImageBut.PerformClick()
        ' Trim strips the padding around the path stored in the LOGO entry of HEAD0.
        Assert.Equal(logo, Trim(HEAD0(Letterhead.LOGO).textdata0))
        TypeInto(form.NameBox, "WWWWWW")
        Drag(form, form.NameDisplayLabel, New Point(0, 0), New Point(300, 100))

        OnDialogs(Click("No"), Click("Export to a file"), Click("PDF"))
        form.PrintBut.PerformClick()
        ' At 100 dpi one pixel is a hundredth of an inch, matching the layout; the True argument
        ' waits, so page-1.png exists before it is read.
        Shell("pdftoppm -r 100 -png documents/BWlist1.PDF page", AppWinStyle.Hide, True)
        Dim page As New Bitmap("page-1.png")
        Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), Quantise(page.GetPixel(70, 70)))
        Assert.True(Inked(page, New Rectangle(300, 100, 60, 18)))
        ' The area just below where the name was dropped must stay blank.
        Assert.False(Inked(page, New Rectangle(300, 130, 60, 18)))

        OnDialogs(Click("No"), Click("Export to a file"), Click("JPEG"))
        form.PrintBut.PerformClick()
        Dim jpeg As New Bitmap("documents/BWlist1.JPG")
        Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), Quantise(jpeg.GetPixel(70, 70)))
        Assert.True(Inked(jpeg, New Rectangle(300, 100, 60, 18)))
        Assert.False(Inked(jpeg, New Rectangle(300, 130, 60, 18)))
        CloseDesigner(form)
    End Sub

    ''' <summary>A colour rounded to full or no red, green and blue, as JPEG and PDF blur it.</summary>
    Private Function Quantise(ByVal c As Color) As Integer
        ' Each channel over 127 becomes 255, otherwise 0; for example (240, 20, 30) becomes pure
        ' red.
        Return Color.FromArgb(If(c.R > 127, 255, 0), If(c.G > 127, 255, 0), If(c.B > 127, 255, 0)).ToArgb()
    End Function

End Class
