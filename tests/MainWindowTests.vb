''' <summary>The main window's own jobs: start, typing, dragging, the four layouts, help, leaving.</summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartShowsLetterheadOneFromTheDataFile()
        ' NewDataFolder makes the new folder current, so the letterhead.fil written below is the
        ' one the window opened with keepFolder reads.
        NewDataFolder()
        ' Written as the Designer writes it: NUM_RECORDS records of 192 characters a letterhead.
        FileOpen(1, "letterhead.fil", OpenMode.Random, , , 192)
        ' Letterhead 1 starts at record 1, which the window shows as the name line, and letterhead
        ' 2 starts at record NUM_RECORDS + 1, so its text must not appear with headnum at 1.
        FilePut(1, New head With {.textdata0 = "Acme Plumbing", .fontname0 = "Liberation Serif", .sizenum0 = "20",
                                  .colorname0 = "Blue", .boldtype0 = "1", .leftpos0 = "40", .toppos0 = "30"}, 1)
        FilePut(1, New head With {.textdata0 = "Second letterhead"}, NUM_RECORDS + 1)
        FileClose(1)

        Dim form As Letterhead = OpenDesigner(keepFolder:=True)

        Assert.Equal("Acme Plumbing", form.NameBox.Text)
        Assert.Equal("Acme Plumbing", form.NameDisplayLabel.Text)
        Assert.Equal("Acme Plumbing", form.biznamelabel.Text)
        Assert.Equal(New Point(40, 30), form.NameDisplayLabel.Location)
        Assert.Equal(Color.Blue, form.NameDisplayLabel.ForeColor)
        Assert.True(form.NameDisplayLabel.Font.Bold)
        ' A line never saved shows in black, not in the blank colour.
        Assert.Equal(Color.Black, form.AddressDisplayLabel.ForeColor)
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub TypingInAFieldUpdatesItsLabelAtOnce()
        Dim form As Letterhead = OpenDesigner()
        Dim boxes As TextBox() = {form.NameBox, form.AddressBox, form.CityBox, form.PhoneBox, form.ABNBox, form.EmailBox, form.Spare1Box, form.Spare2Box}
        Dim labels As Label() = {form.NameDisplayLabel, form.AddressDisplayLabel, form.CityDisplayLabel, form.PhoneDisplayLabel,
                                 form.ABNDisplayLabel, form.EmailDisplayLabel, form.Spare1Displaylabel, form.Spare2DisplayLabel}
        For n As Integer = 0 To 7
            TypeInto(boxes(n), " line " & n & " ")
            Assert.Equal("line " & n, labels(n).Text)
        Next
        Assert.Equal("line 0", form.biznamelabel.Text)
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub DraggingMovesAndStoresAndTheLogoCornerResizes()
        Dim form As Letterhead = OpenDesigner()
        TypeInto(form.NameBox, "Acme")

        ' Grabbed at 5, 5 inside the label and dropped at 305, 105 on the layout, the label is
        ' expected at 300, 100, and that place is stored at once in record 1 of HEAD0.
        Drag(form, form.NameDisplayLabel, New Point(5, 5), New Point(305, 105))
        Assert.Equal(New Point(300, 100), form.NameDisplayLabel.Location)
        Assert.Equal("300", Trim(HEAD0(1).leftpos0))
        Assert.Equal("100", Trim(HEAD0(1).toppos0))
        ' The expected text is built with Format so that it uses the running culture's decimal
        ' sign.
        Raise(form.NameDisplayLabel, "MouseMove", Mouse(94, 0))
        Assert.Equal(Format(100, "0.0"), form.CursorLabelX.Text)

        ' The logo starts as Clear leaves it, 100 by 100 at 20, 20.
        Drag(form, form.logoResizeLabel, New Point(2, 2), New Point(200, 150))
        ' The drag of the resize corner from 2, 2 to 200, 150 is expected to give a panel of 192
        ' by 142, and the LOGO record keeps the new width.
        Assert.Equal(New Size(192, 142), form.LogoImagePanel.Size)
        Assert.Equal("192", Trim(HEAD0(Letterhead.LOGO).width0))
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub FourLayoutsAreKeptAndOneCopiesIntoAnother()
        Dim form As Letterhead = OpenDesigner()
        TypeInto(form.NameBox, "First")
        ' In a fresh folder layout 2 starts empty, and going back to layout 1 brings its own name
        ' back.
        form.headopt2.Checked = True
        Assert.Equal("", form.NameBox.Text)
        TypeInto(form.NameBox, "Second")
        form.headopt1.Checked = True
        Assert.Equal("First", form.NameBox.Text)

        ' copyBut asks for a layout number; the answer 2 copies layout 2 into the layout shown,
        ' while headnum stays at 1.
        OnDialogs(Sub(d) Answer(d, "2"))
        form.copyBut.PerformClick()
        Assert.Equal("Second", form.NameBox.Text)
        Assert.Equal(1, headnum)

        ' A number outside 1 to 4 copies nothing.
        TypeInto(form.NameBox, "Third")
        OnDialogs(Sub(d) Answer(d, "7"))
        form.copyBut.PerformClick()
        Assert.Equal("Third", form.NameBox.Text)
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub UnderlineAndTaxInvoiceLockAreKeptWithTheLetterhead()
        Dim form As Letterhead = OpenDesigner()
        ' Its place in the designer, where the lock puts it.
        Dim home As New Point(515, 70)
        ' The label is first dragged away from its home, so the assert after the lock shows that
        ' the lock moved it back.
        Drag(form, form.TaxInvoiceDisplayLabel, New Point(5, 5), New Point(405, 105))
        Assert.NotEqual(home, form.TaxInvoiceDisplayLabel.Location)

        form.UnderlineCheck.Checked = True
        form.PrintAlignCheck.Checked = True
        Assert.True(form.UnderlineLabel.Visible)
        Assert.Equal(home, form.TaxInvoiceDisplayLabel.Location)
        Assert.False(form.TaxInvoiceDisplayLabel.Enabled)

        ' Layout 2 has its own unticked underline; back on layout 1 both ticks and the home place
        ' must be restored.
        form.headopt2.Checked = True
        Assert.False(form.UnderlineCheck.Checked)
        form.headopt1.Checked = True
        Assert.True(form.UnderlineCheck.Checked)
        Assert.True(form.PrintAlignCheck.Checked)
        Assert.Equal(home, form.TaxInvoiceDisplayLabel.Location)
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub PaymentOptionsAreKeptWithTheLetterhead()
        Dim form As Letterhead = OpenDesigner()
        ' F11 is raised on the form itself, so it must reach the form's KeyUp handler, which is
        ' expected to tick payment option 3.
        Raise(form, "KeyUp", New KeyEventArgs(Keys.F11))
        Assert.True(form.Pay3Check.Checked)
        form.Pay3Box1.Text = "Direct Debit"
        form.Pay3Box2.Text = "BSB 062-000"
        form.Pay3Box3.Text = "Account 1234 5678"
        form.Pay4Box2.Text = "Cheques to J Smith"

        form.headopt2.Checked = True
        form.headopt1.Checked = True
        Assert.True(form.Pay3Check.Checked)
        Assert.False(form.Pay1Check.Checked)
        Assert.Equal("Direct Debit", form.Pay3Box1.Text)
        Assert.Equal("BSB 062-000", form.Pay3Box2.Text)
        Assert.Equal("Account 1234 5678", form.Pay3Box3.Text)
        ' A blank first line keeps the second in its own box.
        Assert.Equal("", form.Pay4Box1.Text)
        Assert.Equal("Cheques to J Smith", form.Pay4Box2.Text)
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub HelpBarShowsTheTagAndF1OpensTheHelpPage()
        Dim form As Letterhead = OpenDesigner()
        ' MouseEnter puts a control's help text in helpbox; for the logo panel that text is its
        ' Tag.
        Raise(form.PrintBut, "MouseEnter", EventArgs.Empty)
        Assert.Equal("Print your letterhead.", form.helpbox.Text)
        Raise(form.LogoImagePanel, "MouseEnter", EventArgs.Empty)
        Assert.Equal(form.LogoImagePanel.Tag, form.helpbox.Text)

        ' BROWSER points at a script that appends its first argument to opened.txt, so the page F1
        ' opens is caught without a browser; the loop waits up to 50 times 100 ms, as the script
        ' runs in another process.
        Dim opened As String = IO.Path.GetFullPath("opened.txt")
        IO.File.WriteAllText("browser.sh", "#!/bin/sh" & vbLf & "echo ""$1"" >> " & opened & vbLf)
        Shell("chmod +x browser.sh", AppWinStyle.Hide, True)
        Environment.SetEnvironmentVariable("BROWSER", IO.Path.GetFullPath("browser.sh"))
        Raise(form, "KeyUp", New KeyEventArgs(Keys.F1))
        Dim waited As Integer = 0
        While Not IO.File.Exists(opened) And waited < 50
            Threading.Thread.Sleep(100)
            waited += 1
        End While
        ' The help page must be dzmain.htm in the folder of the Designer assembly, and that file
        ' must exist.
        Assert.Equal(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Letterhead).Assembly.Location), "dzmain.htm"), IO.File.ReadAllText(opened).Trim())
        Assert.True(IO.File.Exists(IO.File.ReadAllText(opened).Trim()))
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub ExitCancelStaysAndMinimiseMinimises()
        Dim form As Letterhead = OpenDesigner()
        ' Cancel on the exit question must leave the window shown.
        OnDialogs(Click("Cancel"))
        form.ExitBut.PerformClick()
        Assert.True(form.Visible)
        form.Tminbut.PerformClick()
        Assert.Equal(FormWindowState.Minimized, form.WindowState)
        CloseDesigner(form)
    End Sub

    <Fact>
    Public Sub OkSavesAndHandsOverToTheMenuProgram()
        ' OK ends the program and starts menu.exe, so it runs in a process of its own through
        ' Driver; the first line read from its output is expected to be menu.exe's start line, and
        ' pkill ends the menu left open by its message box.
        Dim folder As String = NewDataFolder()
        Dim run As New Process
        run.StartInfo = New ProcessStartInfo("mono", """" & GetType(Driver).Assembly.Location & """ ok") With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True}
        run.Start()
        Dim menuLine As String = run.StandardOutput.ReadLine()
        Assert.True(run.WaitForExit(30000))
        Shell("pkill -f menu.exe", AppWinStyle.Hide, True)
        Assert.Equal("menu.exe started in " & folder, menuLine)

        ' Opened again on the same folder, the window must show the name that OK saved.
        Dim form As Letterhead = OpenDesigner(keepFolder:=True)
        Assert.Equal("Saved on OK", form.NameBox.Text)
        CloseDesigner(form)
    End Sub

End Class
