' A form for editing four stored letterheads, one at a time. Each letterhead is a block of
' NUM_RECORDS records in HEADFILE, held in the HEAD0 array while it is shown. On Load, a setup
' record is read, then loadpage reads the records of letterhead headnum into HEAD0 and puts them
' on screen. The text boxes, check boxes and dragged display labels write back into HEAD0, and
' SaveAll writes the block back at the same record numbers; the headopt buttons save the current
' letterhead before changing headnum and loading the next. Dragging is shared state: MouseDown
' fills SelectedObject, MouseIsDown and the offsets, DisplayPanel's MouseMove moves or resizes,
' and MouseUp or leaving the panel releases and stores.
Partial Public Class Letterhead
    Inherits System.Windows.Forms.Form

    Friend WithEvents Pay3Check As System.Windows.Forms.CheckBox
    Friend WithEvents Pay2Check As System.Windows.Forms.CheckBox
    Friend WithEvents Pay4Check As System.Windows.Forms.CheckBox
    Friend WithEvents Pay1FontBut As System.Windows.Forms.Button
    Friend WithEvents Pay4FontBut As System.Windows.Forms.Button
    Friend WithEvents Pay3FontBut As System.Windows.Forms.Button
    Friend WithEvents Pay2FontBut As System.Windows.Forms.Button
    Friend WithEvents PrintAlignCheck As System.Windows.Forms.CheckBox
    Friend WithEvents UnderlineCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CursorLabelX As System.Windows.Forms.Label
    Friend WithEvents CursorLabelY As System.Windows.Forms.Label
    Friend WithEvents NameDisplayLabel As System.Windows.Forms.Label
    Friend WithEvents AddressDisplayLabel As System.Windows.Forms.Label
    Friend WithEvents Spare2DisplayLabel As System.Windows.Forms.Label
    Friend WithEvents Spare1Displaylabel As System.Windows.Forms.Label
    Friend WithEvents EmailDisplayLabel As System.Windows.Forms.Label
    Friend WithEvents ABNDisplayLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneDisplayLabel As System.Windows.Forms.Label
    Friend WithEvents CityDisplayLabel As System.Windows.Forms.Label
    Friend WithEvents TaxInvoiceDisplayLabel As System.Windows.Forms.Label
    Friend WithEvents UnderlineLabel As System.Windows.Forms.Label
    Friend WithEvents LogoImagePanel As System.Windows.Forms.Panel
    Friend WithEvents logoResizeLabel As System.Windows.Forms.Label
    Friend WithEvents Pay4PicBox As System.Windows.Forms.PictureBox
    Friend WithEvents Pay3PicBox As System.Windows.Forms.PictureBox
    Friend WithEvents Pay2PicBox As System.Windows.Forms.PictureBox
    Friend WithEvents Pay1PicBox As System.Windows.Forms.PictureBox
    Friend WithEvents LogoPicThumb As System.Windows.Forms.PictureBox
    Friend WithEvents helpbox As System.Windows.Forms.Label
    Friend WithEvents HelpBut As System.Windows.Forms.Button
    Friend WithEvents PO2Label As System.Windows.Forms.Label
    Friend WithEvents PO1Label As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents headopt3 As System.Windows.Forms.RadioButton
    Friend WithEvents headopt2 As System.Windows.Forms.RadioButton
    Friend WithEvents headopt1 As System.Windows.Forms.RadioButton
    Friend WithEvents headopt4 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Record numbers within one letterhead's block, used as indexes into HEAD0. The fourth payment
    ''' picture is addressed as 16 directly, both in Pay4ImageBut_Click and in loadpage.
    ''' </summary>
    Public Const PAY2TEXT As Integer = 10
    Public Const PAY3TEXT As Integer = 11
    Public Const PAY4TEXT As Integer = 12
    Public Const PAY1PIC As Integer = 13
    Public Const PAY2PIC As Integer = 14
    Public Const PAY3PIC As Integer = 15
    ''' <summary>
    ''' The LOGO record holds the logo's file path in textdata0 and its size in width0 and height0.
    ''' Its boldtype0 and underline0 also keep the print-align and underline check boxes.
    ''' </summary>
    Public Const LOGO As Integer = 17
    ''' <summary>The data file of the four letterheads, in the current folder.</summary>
    Public Const HEADFILE As String = "letterhead.fil"
    ''' <summary>
    ''' 1 while a control is being dragged and 0 otherwise. DisplayPanel_MouseMove tests it as a
    ''' Boolean, where any nonzero value counts as True.
    ''' </summary>
    Public MouseIsDown As Integer
    ''' <summary>
    ''' The control being dragged, or Nothing. It is typed Object, so members such as Top, backcolor
    ''' and name are resolved late, at run time.
    ''' </summary>
    Public SelectedObject As Object
    ''' <summary>
    ''' The point inside the grabbed control where the button went down. Subtracting it keeps that
    ''' same point under the cursor while the control moves.
    ''' </summary>
    Private offset_x As Integer
    Private offset_y As Integer
    ''' <summary>
    ''' The tax invoice label's designer position, taken at Load. Ticking PrintAlignCheck puts the
    ''' label back here.
    ''' </summary>
    Private TaxInvoiceDefaultPos As System.Drawing.Point
    ''' <summary>
    ''' The bitmap shown in both the logo panel and its thumbnail. When no logo file is found, it is
    ''' the white resource image.
    ''' </summary>
    Private LogoImage As System.Drawing.Bitmap

    Private Sub SaveBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBut.Click
        ' SaveAll writes the current letterhead before menu.exe is passed to rwmod.loadprogram and
        ' the program ends. The End after Application.Exit stops the process outright, so nothing
        ' else runs.
        SaveAll(1)
        NameBox.Focus()
        Me.Cursor = Cursors.AppStarting
        rwmod.loadprogram("menu.exe", 0, 0)
        Application.Exit()
        End
    End Sub

    '   *******************************************************************************
    '   Name:       NameFontBut_Click
    '   Calls       ChangeFont
    '   Purpose:    Used to change font and size of each field using a font dialog
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub NameFontBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameFontBut.Click, _
        Spare1FontBut.Click, EmailFontBut.Click, ABNFontBut.Click, PhoneFontBut.Click, _
        AddressFontBut.Click, CityFontBut.Click, Spare2FontBut.Click, _
        Pay1FontBut.Click, Pay2FontBut.Click, Pay3FontBut.Click, Pay4FontBut.Click
        ' ChangeFont is given the clicked button itself, which is the only thing that tells it
        ' which of the twelve fields is meant.
        ChangeFont(sender)
    End Sub

    '   *******************************************************************************
    '   Name:       Tminbut_Click
    '   Calls       non
    '   Purpose:    Minimises window
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        NameBox.Focus()
        Me.WindowState = FormWindowState.Minimized
    End Sub

    '   *******************************************************************************
    '   Name:       tmaxbut_Click
    '   Calls       non
    '   Purpose:    Maximises window
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Maximized
    End Sub

    '   *******************************************************************************
    '   Name:       texitbut_Click
    '   Calls       non
    '   Purpose:    Exits the program and ask for save
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click, ExitBut.Click
        Dim a As Integer
        NameBox.Focus()
        ' Yes saves and then leaves, No leaves without saving, and Cancel returns before the
        ' cursor or the program is touched.
        a = MsgBox("Would you like to SAVE your work?", MsgBoxStyle.YesNoCancel, "Exit")
        If a = MsgBoxResult.Yes Then SaveAll(1)
        If a = MsgBoxResult.Cancel Then Exit Sub
        Me.Cursor = Cursors.AppStarting
        rwmod.loadprogram("menu.exe", 0, 0)
        ' Lets waiting window messages, such as the cursor change, be handled before the
        ' application exits.
        Application.DoEvents()
        Application.Exit()
        End
    End Sub

    '   *******************************************************************************
    '   Name:       LogoClearBut_Click
    '   Calls       non
    '   Purpose:    Changes logo image back to white
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub LogoClearBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoClearBut.Click
        ' Puts the logo back to its starting state: the white image, a 100 by 100 panel at 20,20,
        ' and no file path. loadpage also calls this for a letterhead whose logo width was never
        ' saved.
        LogoImage = My.Resources.white
        LogoImagePanel.BackgroundImage = LogoImage
        LogoPicThumb.BackgroundImage = LogoImage
        LogoImagePanel.Height = 100
        LogoImagePanel.Width = 100
        LogoImagePanel.Top = 20
        LogoImagePanel.Left = 20
        ' An empty path makes LoadImage return Nothing, so the next loadpage of this letterhead
        ' falls back to the white image.
        HEAD0(LOGO).textdata0 = ""
    End Sub

    Private Sub headopt1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles headopt1.CheckedChanged
        ' A raised Top of 9, against 7 when unchecked, together with the other image, makes the
        ' chosen button look pressed in.
        If headopt1.Checked = True Then
            headopt1.BackgroundImage = My.Resources.inbut2
            headopt1.Top = 9
            ' Only this option returns early when its letterhead is already shown, so checking it
            ' again neither saves nor reloads.
            If headnum = 1 Then Exit Sub
            ' The letterhead being left must be saved before headnum changes, because SaveAll
            ' writes to the block of the current headnum.
            If headnum <> 1 Then SaveAll(0)
            headnum = 1
            NameBox.Focus()
            loadpage()
        Else
            headopt1.BackgroundImage = My.Resources.butplp
            headopt1.Top = 7
        End If

    End Sub

    ''' <summary>
    ''' Works as headopt1 does, except that when headnum is already 2 it skips the save but still
    ''' reloads the page from the file.
    ''' </summary>
    Private Sub headopt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles headopt2.CheckedChanged
        If headopt2.Checked = True Then
            headopt2.BackgroundImage = My.Resources.inbut2
            headopt2.Top = 9
            If headnum <> 2 Then SaveAll(0)
            headnum = 2
            NameBox.Focus()
            loadpage()
        Else
            headopt2.BackgroundImage = My.Resources.butplp
            headopt2.Top = 7
        End If
    End Sub

    Private Sub headopt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles headopt3.CheckedChanged
        If headopt3.Checked = True Then
            headopt3.BackgroundImage = My.Resources.inbut2
            headopt3.Top = 9
            If headnum <> 3 Then SaveAll(0)
            headnum = 3
            NameBox.Focus()
            loadpage()
        Else
            headopt3.BackgroundImage = My.Resources.butplp
            headopt3.Top = 7
        End If
    End Sub

    Private Sub headopt4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles headopt4.CheckedChanged
        If headopt4.Checked = True Then
            headopt4.BackgroundImage = My.Resources.inbut2
            headopt4.Top = 9
            If headnum <> 4 Then SaveAll(0)
            headnum = 4
            NameBox.Focus()
            loadpage()
        Else
            headopt4.BackgroundImage = My.Resources.butplp
            headopt4.Top = 7
        End If
    End Sub

    ''' <summary>
    ''' Copies by loading, not by writing. If letterhead 2 is shown and 3 is entered, loadpage reads
    ''' block 3 into HEAD0 and the screen, then headnum goes back to 2, so the next save writes the
    ''' copy over letterhead 2. Nothing reaches the file until then.
    ''' </summary>
    Private Sub copyBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copyBut.Click
        Dim headnumt As Integer
        headnumt = headnum
        ' Val turns an empty answer, a cancelled box or text that is not a number into 0, which
        ' falls outside 1 to 4 and only beeps.
        headnum = Val(InputBox("Which letter head [1-4] would you like to Copy to No." & headnum, "COPY A LETTER HEAD"))
        NameBox.Focus()
        If headnum > 4 Or headnum < 1 Then
            Beep()
        Else
            loadpage()
        End If
        headnum = headnumt
    End Sub

    '   *******************************************************************************
    '   Name:       PinNumbersBut
    '   Calls       non
    '   Purpose:    Button to display the PasswordForm
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub PinNumbersBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PinNumbersBut.Click
        NameBox.Focus()
        ' password is set to 1 before PasswordForm is shown, so only a 0 left after it closes
        ' stops the PIN dialog; a value left from an earlier run cannot decide it.
        password = 1
        PasswordForm.ShowDialog()
        If password = 0 Then Exit Sub
        PINDialog.ShowDialog()
        Me.BringToFront()
    End Sub

    '   *******************************************************************************
    '   Name:       HelpBut_Click
    '   Calls       loadhelp
    '   Purpose:    Button to load the help file
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub HelpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpBut.Click
        NameBox.Focus()
        loadhelp("dzmain.htm")
    End Sub

    '   *******************************************************************************
    '   Name:       PrintBut_Click
    '   Calls       SaveAll,printtype
    '   Purpose:    Button to save data to database then print or preview a doc
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub PrintBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBut.Click
        NameBox.Focus()
        ' The letterhead is saved first. doctype 1 is what makes PrintDocument1_PrintPage call
        ' PrintLetterhead.
        SaveAll(0)
        doctype = 1
        printtype()
        Me.Activate()
    End Sub


    '   *******************************************************************************
    '   Name:       NameDisplayLabel_MouseClick
    '   Calls       ChangeFont
    '   Purpose:    Handles right mouse click over a label and changes font
    '   Variables:  non returned but passes the matching font button to ChangeFont
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub NameDisplayLabel_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NameDisplayLabel.MouseClick, AddressDisplayLabel.MouseClick, CityDisplayLabel.MouseClick, PhoneDisplayLabel.MouseClick, _
        ABNDisplayLabel.MouseClick, EmailDisplayLabel.MouseClick, Spare1Displaylabel.MouseClick, Spare2DisplayLabel.MouseClick
        ' A right click opens the same font change as the field's own font button. Left clicks are
        ' taken by the MouseDown handler for dragging. The tax invoice label and the logo are not
        ' in this list.
        If e.Button = MouseButtons.Right Then
            If sender.Equals(NameDisplayLabel) Then ChangeFont(NameFontBut)
            If sender.Equals(AddressDisplayLabel) Then ChangeFont(AddressFontBut)
            If sender.Equals(CityDisplayLabel) Then ChangeFont(CityFontBut)
            If sender.Equals(PhoneDisplayLabel) Then ChangeFont(PhoneFontBut)
            If sender.Equals(ABNDisplayLabel) Then ChangeFont(ABNFontBut)
            If sender.Equals(EmailDisplayLabel) Then ChangeFont(EmailFontBut)
            If sender.Equals(Spare1Displaylabel) Then ChangeFont(Spare1FontBut)
            If sender.Equals(Spare2DisplayLabel) Then ChangeFont(Spare2FontBut)
        End If
    End Sub

    Private Sub LogoPicThumb_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoPicThumb.DoubleClick, LogoImageBut.Click
        ' The logo is taken back from the thumbnail's BackgroundImage, so the panel shows whatever
        ' SetPictureBoxImage left there.
        SetPictureBoxImage(LogoPicThumb, LOGO)
        LogoImage = LogoPicThumb.BackgroundImage
        LogoImagePanel.BackgroundImage = LogoImage
    End Sub


    Private Sub Pay1ImageBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pay1ImageBut.Click
        SetPictureBoxImage(Pay1PicBox, PAY1PIC)
    End Sub

    Private Sub Pay2ImageBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pay2ImageBut.Click
        SetPictureBoxImage(Pay2PicBox, PAY2PIC)
    End Sub

    Private Sub Pay3ImageBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pay3ImageBut.Click
        SetPictureBoxImage(Pay3PicBox, PAY3PIC)
    End Sub

    Private Sub Pay4ImageBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pay4ImageBut.Click
        ' Record 16 is the same one loadpage reads for Pay4PicBox.
        SetPictureBoxImage(Pay4PicBox, 16)
    End Sub

    '   *******************************************************************************
    '   Name:       NameDisplayLabel_MouseDown
    '   Calls       non
    '   Purpose:    Handles left mouse down over a label
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub NameDisplayLabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NameDisplayLabel.MouseDown, AddressDisplayLabel.MouseDown, CityDisplayLabel.MouseDown, PhoneDisplayLabel.MouseDown, _
        ABNDisplayLabel.MouseDown, EmailDisplayLabel.MouseDown, Spare1Displaylabel.MouseDown, Spare2DisplayLabel.MouseDown, _
        TaxInvoiceDisplayLabel.MouseDown, LogoImagePanel.MouseDown, logoResizeLabel.MouseDown
        ' A drag starts only on the left button and only when no drag is already running. e.X and
        ' e.Y are relative to the grabbed control, which is why they serve as the offset.
        If e.Button = MouseButtons.Left And MouseIsDown = 0 Then
            sender.BackColor = System.Drawing.Color.Yellow
            MouseIsDown = 1
            SelectedObject = sender
            offset_x = e.X
            offset_y = e.Y
            ' Every draggable control is disabled for the drag, so the mouse movement is handled
            ' by DisplayPanel_MouseMove in DisplayPanel's coordinates. The move arithmetic there
            ' depends on those coordinates.
            NameDisplayLabel.Enabled = False
            AddressDisplayLabel.Enabled = False
            CityDisplayLabel.Enabled = False
            PhoneDisplayLabel.Enabled = False
            EmailDisplayLabel.Enabled = False
            ABNDisplayLabel.Enabled = False
            Spare1Displaylabel.Enabled = False
            Spare2DisplayLabel.Enabled = False
            LogoImagePanel.Enabled = False
            logoResizeLabel.Enabled = False
            TaxInvoiceDisplayLabel.Enabled = False
        End If
    End Sub

    '   *******************************************************************************
    '   Name:       DisplayPanel_MouseUp
    '   Calls       GetRecordNum,Updaterecords
    '   Purpose:    Handles left mouse up after a label has been moved
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub DisplayPanel_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisplayPanel.MouseUp, NameDisplayLabel.MouseUp, AddressDisplayLabel.MouseUp, _
        CityDisplayLabel.MouseUp, PhoneDisplayLabel.MouseUp, ABNDisplayLabel.MouseUp, EmailDisplayLabel.MouseUp, Spare1Displaylabel.MouseUp, Spare2DisplayLabel.MouseUp, _
        TaxInvoiceDisplayLabel.MouseUp, LogoImagePanel.MouseUp, logoResizeLabel.MouseUp
        ' Also called by DisplayPanel_MouseLeave with e as Nothing. That is harmless, because e is
        ' not read here.
        Dim i As Integer

        If MouseIsDown = 1 Then
            MouseIsDown = 0
            ' The tax invoice label goes back to white and the other controls to light yellow,
            ' replacing the yellow that marked them as grabbed.
            If Not SelectedObject.Equals(TaxInvoiceDisplayLabel) Then
                SelectedObject.backcolor = System.Drawing.Color.LightYellow
            Else
                SelectedObject.backcolor = System.Drawing.Color.White
            End If
            NameDisplayLabel.Enabled = True
            AddressDisplayLabel.Enabled = True
            CityDisplayLabel.Enabled = True
            PhoneDisplayLabel.Enabled = True
            EmailDisplayLabel.Enabled = True
            ABNDisplayLabel.Enabled = True
            Spare1Displaylabel.Enabled = True
            Spare2DisplayLabel.Enabled = True
            logoResizeLabel.Enabled = True
            LogoImagePanel.Enabled = True
            ' The tax invoice label stays disabled while PrintAlignCheck holds it at its default
            ' position.
            TaxInvoiceDisplayLabel.Enabled = Not PrintAlignCheck.Checked
            ' GetRecordNum maps the control to its record. -1 means there is none, and then
            ' nothing is stored.
            i = GetRecordNum(SelectedObject)
            If (i <> -1) And SelectedObject IsNot Nothing Then
                UpdateRecords()
            Else
                MsgBox("Error saving: " & SelectedObject.name)
            End If
            ' Cleared last, because the error message above still reads the control's name.
            SelectedObject = Nothing
        End If
    End Sub


    '   *******************************************************************************
    '   Name:       ExitBut_MouseEnter
    '   Calls       non
    '   Purpose:    Changes helpbar message when over a text, exit or print button
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub ExitBut_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter, _
        ExitBut.MouseEnter, PrintBut.MouseEnter, _
        DisplayPanel.MouseEnter, Panel2.MouseEnter, NameFontBut.MouseEnter, NameBox.MouseEnter, NameLabel.MouseEnter, _
        Spare1FontBut.MouseEnter, Spare1Box.MouseEnter, Spare1Label.MouseEnter, _
        EmailFontBut.MouseEnter, EmailBox.MouseEnter, EmailLabel.MouseEnter, _
        ABNFontBut.MouseEnter, ABNBox.MouseEnter, ABNLabel.MouseEnter, _
        PhoneFontBut.MouseEnter, PhoneBox.MouseEnter, PhoneLabel.MouseEnter, _
        AddressFontBut.MouseEnter, AddressBox.MouseEnter, AddressLabel.MouseEnter, _
        CityFontBut.MouseEnter, CityBox.MouseEnter, CityLabel.MouseEnter, _
        Spare2FontBut.MouseEnter, Spare2Box.MouseEnter, Spare2Label.MouseEnter, _
        lblHeaderTitle.MouseEnter, Panel3.MouseEnter, Pay1ImageBut.MouseEnter, Pay1Check.MouseEnter, _
        Pay1Box1.MouseEnter, PaymentOptionsLabel.MouseEnter
        ' Each control carries its own help text in its Tag, so new controls only need a Tag and a
        ' place in this Handles list.
        helpbox.Text = sender.Tag
    End Sub

    Private Sub LogoImagePanel_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoImagePanel.MouseEnter
        ' The resize handle appears only once the mouse reaches the logo panel.
        ' DisplayPanel_MouseLeave hides it again.
        logoResizeLabel.Visible = True
        helpbox.Text = sender.tag
    End Sub

    Private Sub Panel5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel5.MouseEnter
        helpbox.Text = "Shows the location of the cursor over the letterhead. Useful for positioning objects."
    End Sub

    Private Sub DisplayPanel_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisplayPanel.MouseMove
        ' The position readout is the pixel count divided by 3.94, to one decimal. For example,
        ' e.X of 197 shows 50.0.
        CursorLabelX.Text = Format(e.X / 3.94, "0.0")
        CursorLabelY.Text = Format(e.Y / 3.94, "0.0")
        If MouseIsDown Then
            If SelectedObject.Equals(logoResizeLabel) Then
                ' The size allows 14 pixels for the handle. For example, with Top 20, offset_y 5
                ' and e.Y 150, the new height is 150 - 20 - (5 - 14) = 139.
                Dim y As Integer = e.Y - LogoImagePanel.Top - (offset_y - 14)
                Dim x As Integer = e.X - LogoImagePanel.Left - (offset_x - 14)
                ' Height is taken only when it is over 30 and the panel's bottom stays more than
                ' 10 inside DisplayPanel. With Top 20 and a DisplayPanel height of 500, y must be
                ' 31 to 469. Width is limited in the same way, with 15 on the right.
                If y > 30 And LogoImagePanel.Top + y < DisplayPanel.Height - 10 Then
                    LogoImagePanel.Height = y
                End If
                If x > 30 And LogoImagePanel.Left + x < DisplayPanel.Width - 15 Then
                    LogoImagePanel.Width = x
                End If
            Else
                ' Top becomes e.Y - offset_y only when the result is over 10 and the bottom stays
                ' more than 5 inside the panel. With offset_y 4, height 20 and a panel height of
                ' 400, e.Y must be 15 to 378, giving Top 11 to 374. Outside that range the control
                ' stops on that axis but can still move on the other.
                If (e.Y > 10 + offset_y) And (e.Y < (DisplayPanel.Height - 5 - (SelectedObject.height - offset_y))) Then SelectedObject.Top = e.Y - offset_y
                If (e.X > 10 + offset_x) And (e.X < (DisplayPanel.Width - 15 - (SelectedObject.width - offset_x))) Then SelectedObject.Left = e.X - offset_x
                ' While dragging, the readout shows the control's top-left corner rather than the
                ' cursor.
                CursorLabelX.Text = Format(SelectedObject.left / 3.94, "0.0")
                CursorLabelY.Text = Format(SelectedObject.top / 3.94, "0.0")
            End If
        End If
    End Sub

    Private Sub NameDisplayLabel_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NameDisplayLabel.MouseMove, AddressDisplayLabel.MouseMove, CityDisplayLabel.MouseMove, PhoneDisplayLabel.MouseMove, _
        ABNDisplayLabel.MouseMove, EmailDisplayLabel.MouseMove, Spare1Displaylabel.MouseMove, Spare2DisplayLabel.MouseMove
        ' e is relative to the label, so adding the label's Left and Top gives the same panel
        ' scale as DisplayPanel_MouseMove.
        CursorLabelX.Text = Format((e.X + sender.left) / 3.94, "0.0")
        CursorLabelY.Text = Format((e.Y + sender.top) / 3.94, "0.0")
    End Sub

    '   *******************************************************************************
    '   Name:       Panel2_MouseLeave
    '   Calls       non
    '   Purpose:    Change the help bar message when the mouse leaves a button area
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   ******************************************************************************
    Private Sub Panel2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.MouseLeave, _
        NameFontBut.MouseLeave, NameBox.MouseLeave, _
        Spare1FontBut.MouseLeave, Spare1Box.MouseLeave, _
        EmailFontBut.MouseLeave, EmailBox.MouseLeave, _
        ABNFontBut.MouseLeave, ABNBox.MouseLeave, _
        PhoneFontBut.MouseLeave, PhoneBox.MouseLeave, _
        AddressFontBut.MouseLeave, AddressBox.MouseLeave, _
        CityFontBut.MouseLeave, CityBox.MouseLeave, _
        Spare2FontBut.MouseLeave, Spare2Box.MouseLeave, _
        Panel3.MouseLeave, Pay1ImageBut.MouseLeave, Pay1Check.MouseLeave, Pay1Box1.MouseLeave
        helpbox.Text = "Help Bar"
    End Sub

    Private Sub DisplayPanel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DisplayPanel.MouseLeave
        ' Leaving the panel ends any drag as if the button were released, so a control cannot stay
        ' grabbed and disabled.
        DisplayPanel_MouseUp(DisplayPanel, Nothing)
        logoResizeLabel.Visible = False
    End Sub

    Private Sub Pay1Box1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pay1Box1.Leave
        ' Pay1Box1 has no KeyUp storing, so its text reaches HEAD0 through SavePayText when it
        ' loses focus, and again in SaveAll.
        SavePayText()
    End Sub

    Private Sub NameBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NameBox.KeyDown, _
        Spare1Box.KeyDown, EmailBox.KeyDown, ABNBox.KeyDown, PhoneBox.KeyDown, AddressBox.KeyDown, _
        CityBox.KeyDown, Spare2Box.KeyDown, Pay1Box1.KeyDown
        ' Enter and Down move to the next control in tab order, and Up to the previous one,
        ' wrapping at the ends. SuppressKeyPress keeps the key from reaching the box itself.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub NameBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NameBox.KeyUp, _
     Spare1Box.KeyUp, EmailBox.KeyUp, ABNBox.KeyUp, PhoneBox.KeyUp, AddressBox.KeyUp, CityBox.KeyUp, Spare2Box.KeyUp
        If e.KeyCode = Keys.F1 Then HelpBut_Click(HelpBut, Nothing)
        Dim i As Integer = -1
        Dim s As Label = Nothing
        ' The box is mapped to its record. Records 1 to 8 are the eight text fields, and any other
        ' number leaves HEAD0 as it is.
        i = GetRecordNum(sender)
        s = GetDisplayLabel(i)
        If i < 1 Or i > 8 Then Exit Sub
        ' The text is stored trimmed, and the matching display label is refreshed on every key
        ' release, so the preview follows typing.
        HEAD0(i).textdata0 = Trim(sender.text.ToString)
        If s IsNot Nothing Then UpdateLabel(s)
    End Sub

    '   *******************************************************************************
    '   Name:       Letterhead_KeyUp
    '   Calls       HelpBut_Click
    '   Purpose:    Shows help on the F1 key and toggles the payment options on F9 to F12
    '   Variables:  non returned
    '   History:    none
    '   Date:       03/04/08
    '   *******************************************************************************
    Private Sub Letterhead_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.F1 Then
            NameBox.Focus()
            HelpBut_Click(HelpBut, Nothing)
            ' Handled here, so the text box's own F1 does not open the page a second time.
            e.Handled = True
        End If
        ' F9 to F12 each toggle one payment check box. Focus goes to the matching font button
        ' first.
        If e.KeyCode = Keys.F9 Then
            Pay1FontBut.Focus()
            Pay1Check.Checked = Not Pay1Check.Checked
        End If
        If e.KeyCode = Keys.F10 Then
            Pay2FontBut.Focus()
            Pay2Check.Checked = Not Pay2Check.Checked
        End If
        If e.KeyCode = Keys.F11 Then
            Pay3FontBut.Focus()
            Pay3Check.Checked = Not Pay3Check.Checked
        End If
        If e.KeyCode = Keys.F12 Then
            Pay4FontBut.Focus()
            Pay4Check.Checked = Not Pay4Check.Checked
        End If
    End Sub

    Private Sub Pay1Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pay1Check.CheckedChanged
        Dim i As Integer
        i = GetRecordNum(sender)
        ' The check state is stored as the text "1" or "0" in boldtype0 of the record GetRecordNum
        ' gives for the box.
        If sender.Checked Then
            HEAD0(i).boldtype0 = "1"
        Else
            HEAD0(i).boldtype0 = "0"
        End If
    End Sub

    Private Sub PrintAlignCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAlignCheck.CheckedChanged
        ' Ticking puts the label back at its default position and locks it there. Unticking only
        ' unlocks it, leaving it where it is.
        If PrintAlignCheck.Checked Then
            TaxInvoiceDisplayLabel.Location = TaxInvoiceDefaultPos
            TaxInvoiceDisplayLabel.Enabled = False
        Else
            TaxInvoiceDisplayLabel.Enabled = True
        End If
        If PrintAlignCheck.Checked Then
            HEAD0(LOGO).boldtype0 = "1"
        Else
            HEAD0(LOGO).boldtype0 = "0"
        End If
        ' The tax invoice label's position is kept in record 1's width0 and height0, as pixel
        ' counts. Trim removes the leading space that Str gives positive numbers.
        HEAD0(1).width0 = Trim(Str(TaxInvoiceDisplayLabel.Left))
        HEAD0(1).height0 = Trim(Str(TaxInvoiceDisplayLabel.Top))
    End Sub

    Private Sub UnderlineCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnderlineCheck.CheckedChanged
        UnderlineLabel.Visible = UnderlineCheck.Checked
        If UnderlineCheck.Checked Then
            HEAD0(LOGO).underline0 = "1"
        Else
            HEAD0(LOGO).underline0 = "0"
        End If
    End Sub

    Private Sub Panel6_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel6.Paint
        panborder(sender, e, 202, 153, 40)
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If doctype = 1 Then
            PrintLetterhead(e)
        End If
        ' HasMorePages follows pageNum: 0 ends the job, and any other value asks for another page.
        ' Whatever draws the page must bring pageNum to 0 for printing to stop.
        If pageNum = 0 Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If
        Me.Focus()
    End Sub

    '   *******************************************************************************
    '   Name:       Letterhead_Load
    '   Calls       loadone,loadpage
    '   Purpose:    Reads the setup record and shows letterhead headnum
    '   Variables:  non returned
    '   *******************************************************************************
    Private Sub Letterhead_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Taken before anything moves the label, so it is the designer position.
        TaxInvoiceDefaultPos = TaxInvoiceDisplayLabel.Location
        ' The window takes its own size before the stored places are put on it, or the labels
        ' anchored on the right would move as it does.
        Me.PerformLayout()
        loadone("CompSetup" + computer + ".fil", 0, 1, 26, compsetupln)
        loadpage()
    End Sub

    '   *******************************************************************************
    '   Name:       loadpage
    '   Calls       getrecord,LoadImage,LoadValues
    '   Purpose:    Reads the NUM_RECORDS records of letterhead headnum from the data file
    '               and shows them
    '   Variables:  non returned
    '   *******************************************************************************
    Sub loadpage()
        Dim rcnum As Integer
        ' Letterhead n takes records (n-1)*NUM_RECORDS+1 to n*NUM_RECORDS. For example, headnum 3
        ' and rcnum 1 read record 2*NUM_RECORDS+1.
        For rcnum = 1 To NUM_RECORDS
            ' Each record starts as a new head, so no field of the letterhead shown before carries
            ' over.
            HEAD0(rcnum) = New head
            getrecord(HEADFILE, (headnum - 1) * NUM_RECORDS + rcnum, 27, 192, HEAD0(rcnum))
            ' A letterhead never saved, but before one saved later in the file, reads as NULs.
            If Strings.Left(HEAD0(rcnum).colorname0, 1) = Chr(0) Then HEAD0(rcnum) = New head
            ' A record never saved has no colour, which would show and print as invisible.
            If Trim(HEAD0(rcnum).colorname0) = "" Then HEAD0(rcnum).colorname0 = "Black"
        Next
        ' Only the logo falls back to the white image. A payment box whose path is empty or
        ' missing is left with no image.
        LogoImage = LoadImage(HEAD0(LOGO).textdata0)
        If LogoImage Is Nothing Then LogoImage = My.Resources.white
        LogoPicThumb.BackgroundImage = LogoImage
        Pay1PicBox.BackgroundImage = LoadImage(HEAD0(PAY1PIC).textdata0)
        Pay2PicBox.BackgroundImage = LoadImage(HEAD0(PAY2PIC).textdata0)
        Pay3PicBox.BackgroundImage = LoadImage(HEAD0(PAY3PIC).textdata0)
        Pay4PicBox.BackgroundImage = LoadImage(HEAD0(16).textdata0)
        ' LoadValues runs before the logo check, so the default size set by LogoClearBut_Click is
        ' what stays on screen.
        LoadValues()
        ' A letterhead never saved has no logo size; it starts as Clear leaves it.
        If Val(HEAD0(LOGO).width0) = 0 Then LogoClearBut_Click(LogoClearBut, Nothing)
    End Sub

    '   *******************************************************************************
    '   Name:       SaveAll
    '   Calls       UpdateRecords,SavePayText,putrecord
    '   Purpose:    Takes the screen into HEAD0 and writes the records of letterhead headnum
    '   Variables:  flag: 1 when the program ends, 0 otherwise; both save alike
    '   *******************************************************************************
    Sub SaveAll(ByVal flag As Integer)
        Dim rcnum As Integer
        ' The screen is taken into HEAD0 first, so the records written match what is shown. The
        ' flag itself is not read here.
        UpdateRecords()
        SavePayText()
        For rcnum = 1 To NUM_RECORDS
            ' Uses the same record numbers as loadpage, so a letterhead reads back from the place
            ' it was saved.
            putrecord(HEADFILE, (headnum - 1) * NUM_RECORDS + rcnum, 27, 192, HEAD0(rcnum))
        Next
    End Sub

    ''' <summary>The image in the file that a record names, or Nothing when there is none.</summary>
    Private Function LoadImage(ByVal path As String) As Bitmap
        ' The trimmed path is used both for the test and for the open. An empty or missing file
        ' gives Nothing instead of an exception.
        If Trim(path) = "" OrElse Not IO.File.Exists(Trim(path)) Then Return Nothing
        Return New Bitmap(Trim(path))
    End Function

    '   *******************************************************************************
    '   Name:       LogoScaleBut_Click
    '   Calls       non
    '   Purpose:    Sets the logo's height to keep the image's proportions at its width
    '   Variables:  non returned
    '   *******************************************************************************
    Private Sub LogoScaleBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoScaleBut.Click
        NameBox.Focus()
        ' The height follows the image's proportions at the current width. For example, width 120
        ' and a 300 by 200 image give 120 * 200 / 300 = 80. Only the height is stored here; the
        ' width is left as it is.
        LogoImagePanel.Height = LogoImagePanel.Width * LogoImage.Height / LogoImage.Width
        HEAD0(LOGO).height0 = Trim(Str$(LogoImagePanel.Height))
    End Sub

End Class
