''' <summary>
''' A settings dialog that shows and edits a set of numeric PINs held in a per-computer record. The
''' record is read into pinSetup0 through loadone whenever the form's visibility changes, and each
''' stored value is shown in its own box after CheckPIN normalises it. Shared KeyDown and Leave
''' handlers keep every box to plain digits, and they renormalise the text when focus leaves a box.
''' OK always writes the boxes back through Savepin. Exit first runs CheckForChange, which sets the
''' shared changed field, and asks before saving.
''' </summary>
Public Class PINDialog
    ''' <summary>
    ''' Written only by CheckForChange and read straight after by Exit_Button_Click; it reflects the
    ''' last comparison made.
    ''' </summary>
    Dim changed As Boolean
    Private Sub PINDialog_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' The title is the current working directory followed by "\ Designer".
        Text = CurDir() & "\ Designer"
        ' This also runs when the form is hidden, so every show or hide re-reads the file; Savepin
        ' uses the same file name and arguments.
        loadone("pinSetup" + computer + ".fil", 0, 1, 26, pinsetupln)

        ' Stored values with a non-digit or a zero value display as "0", e.g. "12a" or "000" both
        ' show "0".
        MasterBox.Text = CheckPIN(pinSetup0.pinMaster0)
        BackupBox.Text = CheckPIN(pinSetup0.pinBackup0)
        UninstallBox.Text = CheckPIN(pinSetup0.pinUNins0)
        PhoneBookBox.Text = CheckPIN(pinSetup0.pinPhone0)
        DiaryBox.Text = CheckPIN(pinSetup0.pinDiary0)
        PriceBookBox.Text = CheckPIN(pinSetup0.pinPrice0)
        OrderBookBox.Text = CheckPIN(pinSetup0.pinOrder0)
        CreditorsBox.Text = CheckPIN(pinSetup0.pinCredit0)
        POSBox.Text = CheckPIN(pinSetup0.pinPoint0)
        BookKeepingBox.Text = CheckPIN(pinSetup0.pinLedger0)
        InvoicingBox.Text = CheckPIN(pinSetup0.pinInvoice0)
        InvoiceChangeBox.Text = CheckPIN(pinSetup0.pinChangeIv0)
        credlimitBox.Text = CheckPIN(pinSetup0.pincredlimit0)
        OrderChangeBox.Text = CheckPIN(pinSetup0.pinChangeOrd0)
        PosUserBox.Text = CheckPIN(pinSetup0.pinChangePos0)
        StockChangeBox.Text = CheckPIN(pinSetup0.pinChangeSk0)
        PosArkBox.Text = CheckPIN(pinSetup0.pinArchive0)
        PosSetupBox.Text = CheckPIN(pinSetup0.pinPosSetup0)
        wagesBox.Text = CheckPIN(pinSetup0.pinwages0)
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' OK saves without comparing first, then closes the form rather than hiding it.
        Savepin()
        MasterBox.Focus()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Exit_Button_Click(sender As Object, e As EventArgs) Handles Exit_Button.Click
        ' The comparison is against pinSetup0 as last loaded, using trimmed text on both sides.
        CheckForChange()
        If changed = True Then
            Select Case MsgBox("Save changes?", vbYesNo, "Exit")
                Case MsgBoxResult.Yes
                    Savepin()
            End Select
        End If
        MasterBox.Focus()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' Hiding raises VisibleChanged, which reloads the file into the boxes, so edits that were
        ' declined here are discarded.
        Hide()
    End Sub
    Private Sub HelpBut_Click(sender As System.Object, e As System.EventArgs) Handles HelpBut.Click
        MasterBox.Focus()
        loadhelp("dzpin.htm")
    End Sub
    Private Sub PINDialog_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter, MasterLabel.MouseEnter, InvoiceChangeLabel.MouseEnter, CreditorsLabel.MouseEnter, PhoneBookLabel.MouseEnter, PriceBookLabel.MouseEnter, UninstallLabel.MouseEnter, BookKeepingLabel.MouseEnter, POSLabel.MouseEnter, DiaryLabel.MouseEnter, BackupLabel.MouseEnter, RemoteInvoiceLabel.MouseEnter, InvoiceLabel.MouseEnter, OrderBookLabel.MouseEnter, MasterBox.MouseEnter, InvoiceChangeBox.MouseEnter, PhoneBookBox.MouseEnter, CreditorsBox.MouseEnter, PriceBookBox.MouseEnter, UninstallBox.MouseEnter, credlimitBox.MouseEnter, InvoicingBox.MouseEnter, BookKeepingBox.MouseEnter, OrderBookBox.MouseEnter, POSBox.MouseEnter, DiaryBox.MouseEnter, BackupBox.MouseEnter, Exit_Button.MouseEnter, OK_Button.MouseEnter, PosUserBox.MouseEnter, OrderChangeBox.MouseEnter, StockChangeBox.MouseEnter, PosArkBox.MouseEnter, PosSetupBox.MouseEnter, wagesBox.MouseEnter
        ' Tag is read late-bound from whichever of the listed labels, boxes or buttons raised the
        ' event.
        helpbox.Text = sender.tag
    End Sub

    Private Sub MasterBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MasterBox.KeyDown, InvoiceChangeBox.KeyDown, PhoneBookBox.KeyDown, CreditorsBox.KeyDown, PriceBookBox.KeyDown, UninstallBox.KeyDown, credlimitBox.KeyDown, InvoicingBox.KeyDown, BookKeepingBox.KeyDown, OrderBookBox.KeyDown, POSBox.KeyDown, DiaryBox.KeyDown, BackupBox.KeyDown, PosUserBox.KeyDown, OrderChangeBox.KeyDown, StockChangeBox.KeyDown, PosArkBox.KeyDown, PosSetupBox.KeyDown, wagesBox.KeyDown
        ' The flag is reset for each key, and the checks below then decide it in order; a later
        ' line overrides an earlier one.
        e.SuppressKeyPress = False

        ' SelectNextControl arguments are forward, tab-stop controls only, nested containers and
        ' wrap-around, so Return or Down on the last box goes back to the first.
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Down Then
            SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If

        If e.KeyData = Keys.Up Then
            SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If

        ' Everything except the top-row and keypad digits is blocked here, and held modifiers
        ' block even digits, because Shift+1 would type a symbol.
        If Not ((e.KeyValue >= Keys.D0 And e.KeyValue <= Keys.D9) Or (e.KeyValue >= Keys.NumPad0 And e.KeyValue <= Keys.NumPad9)) Then e.SuppressKeyPress = True
        If e.Shift = True Then e.SuppressKeyPress = True
        If e.Control = True Then e.SuppressKeyPress = True
        If e.Alt = True Then e.SuppressKeyPress = True
        ' These editing keys are allowed again after the blocks above, and KeyCode ignores
        ' modifiers, so Shift+Left can still extend a selection.
        If e.KeyCode = Keys.Back Then e.SuppressKeyPress = False
        If e.KeyCode = Keys.Escape Then e.SuppressKeyPress = False
        If e.KeyCode = Keys.Delete Then e.SuppressKeyPress = False
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Then e.SuppressKeyPress = False

    End Sub
    Private Sub PINDialog_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.F1 Then
            MasterBox.Focus()
            ' Nothing is passed as the event argument; HelpBut_Click doesn't read it.
            HelpBut_Click(sender, Nothing)
            Exit Sub
        End If
    End Sub
    Private Sub MasterBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MasterBox.Leave, InvoiceChangeBox.Leave, PhoneBookBox.Leave, CreditorsBox.Leave, PriceBookBox.Leave, UninstallBox.Leave, credlimitBox.Leave, InvoicingBox.Leave, BookKeepingBox.Leave, OrderBookBox.Leave, POSBox.Leave, DiaryBox.Leave, BackupBox.Leave, PosUserBox.Leave, OrderChangeBox.Leave, StockChangeBox.Leave, PosArkBox.Leave, PosSetupBox.Leave, wagesBox.Leave
        ' The text before normalising is kept so the handler can tell whether CheckPIN altered it.
        Dim tmppin As String = sender.text
        sender.text = CheckPIN(sender.text)

        ' If the text was altered, the user is sent back to the box with it selected. For example,
        ' " 12" becomes "12" and a letter-bearing entry becomes "0"; both beep.
        If sender.text <> tmppin Then
            Beep()
            sender.Focus()
            sender.SelectAll()
        End If
    End Sub
    Private Function CheckPIN(ByVal pin As String) As String
        ' Each character of the trimmed text must be an ASCII digit, otherwise the result is "0".
        Dim pinChars As Char() = Trim(pin).ToCharArray
        For i As Integer = 0 To Trim(pin).Length - 1
            If Asc(pinChars(i)) < Asc("0") Or Asc(pinChars(i)) > Asc("9") Then
                Return "0"
            End If
        Next
        ' Val returns 0 for all-zero text such as "000", and that collapses to "0". Any other
        ' digit string comes back trimmed with its leading zeros, so "007" stays "007".
        If Val(pin) = 0 Then
            Return "0"
        Else
            Return Trim(pin)
        End If
    End Function
    Private Sub CheckForChange()
        ' The method stops at the first box that differs, since one difference is enough. It
        ' compares strings, so "07" against a stored "7" counts as a change.
        changed = False
        If Trim(pinSetup0.pinMaster0) <> Trim(MasterBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinBackup0) <> Trim(BackupBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinUNins0) <> Trim(UninstallBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinPhone0) <> Trim(PhoneBookBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinDiary0) <> Trim(DiaryBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinPrice0) <> Trim(PriceBookBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinOrder0) <> Trim(OrderBookBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinCredit0) <> Trim(CreditorsBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinPoint0) <> Trim(POSBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinLedger0) <> Trim(BookKeepingBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinInvoice0) <> Trim(InvoicingBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinChangeIv0) <> Trim(InvoiceChangeBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pincredlimit0) <> Trim(credlimitBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinChangeOrd0) <> Trim(OrderChangeBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinChangePos0) <> Trim(PosUserBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinChangeSk0) <> Trim(StockChangeBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinArchive0) <> Trim(PosArkBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinPosSetup0) <> Trim(PosSetupBox.Text) Then
            changed = True
            Exit Sub
        End If
        If Trim(pinSetup0.pinwages0) <> Trim(wagesBox.Text) Then
            changed = True
            Exit Sub
        End If
    End Sub
    Private Sub Savepin()
        ' The record is reloaded from file first, and then only the PIN fields are overwritten.
        loadone("pinSetup" + computer + ".fil", 0, 1, 26, pinsetupln)
        ' Text is trimmed but not passed through CheckPIN here, so the value relies on the key
        ' filter and the Leave handler having already normalised it.
        pinSetup0.pinMaster0 = Trim(MasterBox.Text)
        pinSetup0.pinBackup0 = Trim(BackupBox.Text)
        pinSetup0.pinUNins0 = Trim(UninstallBox.Text)
        pinSetup0.pinPhone0 = Trim(PhoneBookBox.Text)
        pinSetup0.pinDiary0 = Trim(DiaryBox.Text)
        pinSetup0.pinPrice0 = Trim(PriceBookBox.Text)
        pinSetup0.pinOrder0 = Trim(OrderBookBox.Text)
        pinSetup0.pinCredit0 = Trim(CreditorsBox.Text)
        pinSetup0.pinPoint0 = Trim(POSBox.Text)
        pinSetup0.pinLedger0 = Trim(BookKeepingBox.Text)
        pinSetup0.pinInvoice0 = Trim(InvoicingBox.Text)
        pinSetup0.pinChangeIv0 = Trim(InvoiceChangeBox.Text)
        pinSetup0.pincredlimit0 = Trim(credlimitBox.Text)
        pinSetup0.pinChangeOrd0 = Trim(OrderChangeBox.Text)
        pinSetup0.pinChangePos0 = Trim(PosUserBox.Text)
        pinSetup0.pinChangeSk0 = Trim(StockChangeBox.Text)
        pinSetup0.pinArchive0 = Trim(PosArkBox.Text)
        pinSetup0.pinPosSetup0 = Trim(PosSetupBox.Text)
        pinSetup0.pinwages0 = Trim(wagesBox.Text)

        ' The record is written back with the same file name and arguments used to read it.
        saveone("pinSetup" + computer + ".fil", 0, 1, 26, pinsetupln)
    End Sub

End Class
