''' <summary>Fonts, the logo and payment images, and the PIN numbers.</summary>
Public Class FontImagePinTests

    ''' <summary>A step that picks a style and a colour in the font dialog and presses OK.</summary>
    Private Function PickFont(ByVal style As String, ByVal colour As Color) As Action(Of Form)
        ' The step finds the style list as the list box whose items include the style, and the
        ' colour list as the combo box whose first item is Black, so it needs no control names
        ' from the dialog; the colour item is matched on Color.Name, so Color.Red looks for the
        ' item "Red".
        Return Sub(dialog)
                   FindAll(Of ListBox)(dialog).First(Function(l) l.Items.Contains(style)).SelectedItem = style
                   Dim colours As ComboBox = FindAll(Of ComboBox)(dialog).First(Function(c) c.Items.Count > 0 AndAlso c.Items(0).ToString() = "Black")
                   colours.SelectedItem = colours.Items.Cast(Of Object)().First(Function(item) item.ToString() = colour.Name)
                   Click("OK")(dialog)
               End Sub
    End Function

    <Fact>
    Public Sub FontAndColourOfALineAndOfAPaymentOptionAreKept()
        Dim form As Letterhead = OpenDesigner()
        TypeInto(form.NameBox, "Acme")
        ' The step is queued before the click because the click opens the modal font dialog and
        ' returns only after the timer's step has pressed OK.
        OnDialogs(PickFont("Bold", Color.Red))
        form.NameFontBut.PerformClick()
        Assert.True(form.NameDisplayLabel.Font.Bold)
        Assert.Equal(Color.Red, form.NameDisplayLabel.ForeColor)

        ' A right click on a label opens the same dialog; Cancel changes nothing.
        OnDialogs(PickFont("Italic", Color.Blue))
        ' Raise calls the label's protected OnMouseClick, so the label's own handlers run as for a
        ' real right click at 1, 1.
        Raise(form.AddressDisplayLabel, "MouseClick", Mouse(1, 1, MouseButtons.Right))
        Assert.True(form.AddressDisplayLabel.Font.Italic)
        ' The second dialog is cancelled, so the check that follows shows that the blue picked
        ' before survives it.
        OnDialogs(Click("Cancel"))
        Raise(form.AddressDisplayLabel, "MouseClick", Mouse(1, 1, MouseButtons.Right))
        Assert.Equal(Color.Blue, form.AddressDisplayLabel.ForeColor)

        ' Payment option 2's font is stored in the HEAD0 record at Letterhead.PAY2TEXT, which is
        ' read at the end: ittype0 "1" for Italic and colorname0 "Green".
        OnDialogs(PickFont("Italic", Color.Green))
        form.Pay2FontBut.PerformClick()

        ' Switching to layout 2 and back to 1 makes the window show letterhead 1 again, so the
        ' asserts below check what was kept, not only what the controls showed before.
        form.headopt2.Checked = True
        form.headopt1.Checked = True
        Assert.True(form.NameDisplayLabel.Font.Bold)
        Assert.Equal(Color.Red, form.NameDisplayLabel.ForeColor)
        Assert.Equal("1", Trim(HEAD0(Letterhead.PAY2TEXT).ittype0))
        Assert.Equal("Green", Trim(HEAD0(Letterhead.PAY2TEXT).colorname0))
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub LogoAndPaymentImagesScaleAndClearAreKept()
        Dim form As Letterhead = OpenDesigner()
        ' The image is 200 by 100, so the scale button is expected to give a 100 by 50 panel with
        ' the same 2 to 1 shape.
        Dim wide As String = ImageFile("wide.png", Color.Red, 200, 100)
        OnDialogs(ChooseFile(wide))
        form.LogoImageBut.PerformClick()
        Assert.Equal(New Size(200, 100), form.LogoImagePanel.BackgroundImage.Size)
        form.LogoScaleBut.PerformClick()
        Assert.Equal(New Size(100, 50), form.LogoImagePanel.Size)

        OnDialogs(ChooseFile(ImageFile("bpay.png", Color.Blue, 40, 40)))
        form.Pay2ImageBut.PerformClick()
        ' Cancel in the file dialog must leave payment option 3 with no image.
        OnDialogs(Click("Cancel"))
        form.Pay3ImageBut.PerformClick()
        Assert.Null(form.Pay3PicBox.BackgroundImage)

        form.headopt2.Checked = True
        form.headopt1.Checked = True
        ' The logo is kept as the full path of its file, which is why ImageFile returns a full
        ' path.
        Assert.Equal(wide, Trim(HEAD0(Letterhead.LOGO).textdata0))
        Assert.Equal(New Size(100, 50), form.LogoImagePanel.Size)
        Assert.Equal(New Size(40, 40), form.Pay2PicBox.BackgroundImage.Size)

        ' Clear empties the stored path and paints the panel white; the pixel is compared through
        ' ToArgb because a Color read back with GetPixel does not equal the named Color.White.
        form.LogoClearBut.PerformClick()
        Assert.Equal("", Trim(HEAD0(Letterhead.LOGO).textdata0))
        Assert.Equal(Color.White.ToArgb(), CType(form.LogoImagePanel.BackgroundImage, Bitmap).GetPixel(0, 0).ToArgb())
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub WithNoMasterPinThePinWindowOpensAtOnceAndSavesThePins()
        Dim form As Letterhead = OpenDesigner()
        ' In a fresh folder no Master PIN is set, so the first modal window is the PIN dialog
        ' itself and the step can cast it.
        OnDialogs(Sub(d)
                      Dim pins As PINDialog = CType(d, PINDialog)
                      pins.MasterBox.Text = "1234"
                      pins.PhoneBookBox.Text = "0042"
                      Click("OK")(d)
                  End Sub)
        form.PinNumbersBut.PerformClick()
        ' The saved file is read back with loadone so the asserts test the file, not the dialog;
        ' the Diary PIN, never typed, is stored as "0".
        loadone("pinSetup.fil", 0, 1, 26, pinsetupln)
        Assert.Equal("1234", Trim(pinSetup0.pinMaster0))
        Assert.Equal("0042", Trim(pinSetup0.pinPhone0))
        Assert.Equal("0", Trim(pinSetup0.pinDiary0))

        ' Only the right Master PIN opens it now.
        Dim opened As Boolean = False
        ' closePins notes whether the window after the Master PIN question is the PIN dialog and
        ' leaves it by Exit; if no such window opens the step never runs, and OnDialogs clears it
        ' before the next try.
        Dim closePins As Action(Of Form) = Sub(d)
                                               opened = TypeOf d Is PINDialog
                                               Click("Exit")(d)
                                           End Sub
        OnDialogs(Sub(d) Answer(d, "9999"), closePins)
        form.PinNumbersBut.PerformClick()
        Assert.False(opened)
        OnDialogs(Click("Cancel"), closePins)
        form.PinNumbersBut.PerformClick()
        Assert.False(opened)
        OnDialogs(Sub(d) Answer(d, "1234"), closePins)
        form.PinNumbersBut.PerformClick()
        Assert.True(opened)
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub PinBoxesTakeDigitsOnlyAndExitAsksToSaveChanges()
        Dim form As Letterhead = OpenDesigner()
        ' The event arguments are kept so that SuppressKeyPress can be read after the dialog has
        ' closed: the letter must be suppressed and the digit let through.
        Dim letter As New KeyEventArgs(Keys.A)
        Dim digit As New KeyEventArgs(Keys.D5)
        Dim pasted As String = ""
        Dim shown As String = ""
        OnDialogs(Sub(d)
                      Dim pins As PINDialog = CType(d, PINDialog)
                      Raise(pins.DiaryBox, "KeyDown", letter)
                      Raise(pins.DiaryBox, "KeyDown", digit)
                      ' Pasted text that is not a number turns to 0 on leaving the box.
                      pins.DiaryBox.Text = "12a"
                      ' Leave is raised by hand because setting Text does not move the focus.
                      Raise(pins.DiaryBox, "Leave", EventArgs.Empty)
                      pasted = pins.DiaryBox.Text
                      pins.BackupBox.Text = "777"
                      ' Exit with a changed box asks whether to save, and the second step answers
                      ' Yes; the third step belongs to the second click and reads the backup PIN
                      ' that was saved.
                      Click("Exit")(d)
                  End Sub, Click("Yes"),
                  Sub(d)
                      shown = CType(d, PINDialog).BackupBox.Text
                      Click("Exit")(d)
                  End Sub)
        ' The first click uses the first two steps and the second click opens the dialog again for
        ' the third, at once, as no Master PIN was set.
        form.PinNumbersBut.PerformClick()
        form.PinNumbersBut.PerformClick()
        Assert.True(letter.SuppressKeyPress)
        Assert.False(digit.SuppressKeyPress)
        Assert.Equal("0", pasted)
        Assert.Equal("777", shown)
        CloseDesigner(form)
    End Sub

End Class
