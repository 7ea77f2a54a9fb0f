' Runs a spell check over a letterhead form's text boxes and, in the mod_head module, declares the
' fixed-width record layouts and program-wide variables that go with them. Button1_Click walks the
' name, address, city, phone, ABN, email, spare and twelve pay boxes in a set order. It writes
' each checked string back to its box and stops as soon as the spell checker reports a cancel. The
' module declares three setup structures and a head structure whose fields carry VBFixedString
' widths, so the sum of the widths fixes each record's length when written with Visual Basic file
' functions. The setup instances, the length constants and the HEAD0 array of head records are
' module-level, so one copy is shared by every form.
Partial Public Class Letterhead
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The pay boxes form a grid named PayNBoxM, with N from 1 to 4 and M from 1 to 3, and
    ''' Button1_Click checks them row by row from Pay1Box1 to Pay4Box3, so adding a box to the grid
    ''' also needs a matching pair of lines there.
    ''' </summary>
    Friend WithEvents Pay1Box3 As System.Windows.Forms.TextBox
    Friend WithEvents Pay1Box2 As System.Windows.Forms.TextBox
    Friend WithEvents Pay4Box3 As System.Windows.Forms.TextBox
    Friend WithEvents Pay4Box2 As System.Windows.Forms.TextBox
    Friend WithEvents Pay4Box1 As System.Windows.Forms.TextBox
    Friend WithEvents Pay3Box3 As System.Windows.Forms.TextBox
    Friend WithEvents Pay3Box2 As System.Windows.Forms.TextBox
    Friend WithEvents Pay3Box1 As System.Windows.Forms.TextBox
    Friend WithEvents Pay2Box3 As System.Windows.Forms.TextBox
    Friend WithEvents Pay2Box2 As System.Windows.Forms.TextBox
    Friend WithEvents Pay2Box1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A single spell checker instance is used for every box, so its CancelSpelling property
    ''' reflects the most recent CheckString call and is read straight after each one.
    ''' </summary>
    Friend WithEvents C1Spell1 As C1.Win.C1Spell.C1Spell

    ''' <summary>
    ''' Checks each box through C1Spell1.CheckString with the enhanced dialog, one box at a time,
    ''' replacing the box's text with the string returned; the order is fixed and the user sees the
    ''' dialogs in this sequence, so reordering these pairs changes which boxes are checked before a
    ''' cancel.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The assignment happens before the cancel test, so whatever CheckString returned for this
        ' box is kept even when the user cancels during it.
        NameBox.Text = C1Spell1.CheckString(NameBox.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        ' Leaving the sub on cancel means boxes later in the sequence are not checked at all,
        ' while every box already processed keeps its corrected text; for example, cancelling
        ' during CityBox leaves NameBox and AddressBox corrected and PhoneBox onward untouched.
        If C1Spell1.CancelSpelling Then Exit Sub
        AddressBox.Text = C1Spell1.CheckString(AddressBox.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        CityBox.Text = C1Spell1.CheckString(CityBox.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        PhoneBox.Text = C1Spell1.CheckString(PhoneBox.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        ABNBox.Text = C1Spell1.CheckString(ABNBox.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        EmailBox.Text = C1Spell1.CheckString(EmailBox.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Spare1Box.Text = C1Spell1.CheckString(Spare1Box.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Spare2Box.Text = C1Spell1.CheckString(Spare2Box.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        ' After the eight single boxes the pay grid follows, three boxes per row, so a cancel
        ' anywhere in row 2 still leaves all of row 1 checked.
        Pay1Box1.Text = C1Spell1.CheckString(Pay1Box1.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Pay1Box2.Text = C1Spell1.CheckString(Pay1Box2.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Pay1Box3.Text = C1Spell1.CheckString(Pay1Box3.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Pay2Box1.Text = C1Spell1.CheckString(Pay2Box1.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Pay2Box2.Text = C1Spell1.CheckString(Pay2Box2.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Pay2Box3.Text = C1Spell1.CheckString(Pay2Box3.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Pay3Box1.Text = C1Spell1.CheckString(Pay3Box1.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Pay3Box2.Text = C1Spell1.CheckString(Pay3Box2.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Pay3Box3.Text = C1Spell1.CheckString(Pay3Box3.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Pay4Box1.Text = C1Spell1.CheckString(Pay4Box1.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Pay4Box2.Text = C1Spell1.CheckString(Pay4Box2.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
        Pay4Box3.Text = C1Spell1.CheckString(Pay4Box3.Text, C1.Win.C1Spell.BadWordDialogEnum.EnhancedDialog)
        If C1Spell1.CancelSpelling Then Exit Sub
    End Sub
End Class

''' <summary>
''' Holds shared state for the program: record lengths, setup structures and their single instances,
''' the letterhead records and some working variables.
''' </summary>
Module mod_head

    ''' <summary>
    ''' HEAD0 below is declared with this as its upper bound, and Visual Basic arrays run from 0 to
    ''' the bound, so with 18 the array has 19 head records, indexes 0 through 18.
    ''' </summary>
    Public Const NUM_RECORDS As Integer = 18
    ''' <summary>
    ''' Starts at 1 rather than 0, so with no other assignment the first record indexed by it is
    ''' HEAD0(1), not HEAD0(0).
    ''' </summary>
    Public headnum As Integer = 1
    Public pageNum As Integer
    Public compsetupln As Integer = 2048 'length of record with 50 bytes at end
    Public utln As Integer = 1275
    ''' <summary>
    ''' Matches the pinSetup layout exactly: its field widths add up to 376 before the trailing
    ''' spare0, and 376 plus 124 gives 500.
    ''' </summary>
    Public pinsetupln As Integer = 500
    Public NetPath, computer As String
    Public doctype As Integer
    Public CompSetup0 As CompSetup
    ''' <summary>
    ''' The VBFixedString widths only fix field size for Visual Basic file functions such as FilePut
    ''' and FileGet; in memory a field can hold a string of any length until it is written, when it
    ''' is padded or cut to its width. Fields are read by position, so inserting, removing or
    ''' resizing one shifts every field after it in stored records.
    ''' </summary>
    Public Structure CompSetup
        <VBFixedString(3)> Public TOPaline0 As String
        <VBFixedString(3)> Public LEFTaline0 As String
        <VBFixedString(1)> Public findName0 As String
        <VBFixedString(1)> Public findFirstName0 As String
        <VBFixedString(1)> Public findAddress0 As String
        <VBFixedString(1)> Public findCity0 As String
        <VBFixedString(1)> Public findPostCode0 As String
        <VBFixedString(1)> Public findPhone0 As String
        <VBFixedString(1)> Public findContact0 As String
        <VBFixedString(1)> Public findSpare0 As String
        <VBFixedString(1)> Public findCode0 As String
        <VBFixedString(1)> Public findmob0 As String
        <VBFixedString(1)> Public findemail0 As String
        <VBFixedString(1)> Public ivprefix0 As String
        <VBFixedString(26)> Public ivprelist0 As String
        <VBFixedString(1)> Public lastcontact0 As String
        <VBFixedString(1)> Public lastservice0 As String
        <VBFixedString(1)> Public ShowDueTotals0 As String
        <VBFixedString(1)> Public GST0 As String
        <VBFixedString(1)> Public autotax0 As String
        <VBFixedString(1)> Public round0 As String
        <VBFixedString(1)> Public Calc4Dec0 As String
        <VBFixedString(1)> Public ShowPrintedOnly0 As String
        <VBFixedString(1)> Public showpaid0 As String
        <VBFixedString(2)> Public PaidOnStateDays0 As String
        <VBFixedString(1)> Public PrintSpare0 As String
        <VBFixedString(1)> Public PrintCode0 As String
        ''' <summary>
        ''' Ten note fields of 60 characters each, from invnote10 to EstNote0, take 600 characters
        ''' of the record between them.
        ''' </summary>
        <VBFixedString(60)> Public invnote10 As String
        <VBFixedString(60)> Public invnote20 As String
        <VBFixedString(60)> Public notPaidNote0 As String
        <VBFixedString(60)> Public LaybuyNote0 As String
        <VBFixedString(60)> Public HireNote0 As String
        <VBFixedString(60)> Public paidNote0 As String
        <VBFixedString(60)> Public overDueNote0 As String
        <VBFixedString(60)> Public StateNote0 As String
        <VBFixedString(60)> Public QuoteNote0 As String
        <VBFixedString(60)> Public EstNote0 As String
        <VBFixedString(3)> Public incat0 As String
        <VBFixedString(2)> Public inbank0 As String
        <VBFixedString(1)> Public printLhead0 As String
        <VBFixedString(1)> Public printBox0 As String  'ibox
        <VBFixedString(1)> Public blueBox0 As String
        <VBFixedString(1)> Public ItemizeState0 As String
        <VBFixedString(1)> Public Printretail0 As String
        <VBFixedString(1)> Public printExTax0 As String
        <VBFixedString(1)> Public printNoPart0 As String
        <VBFixedString(1)> Public ColumnPart0 As String
        <VBFixedString(1)> Public AskAmounts0 As String
        <VBFixedString(1)> Public InvStatement0 As String
        <VBFixedString(1)> Public HideLines0 As String
        <VBFixedString(1)> Public InvLayout0 As String
        <VBFixedString(1)> Public JobLayout0 As String
        <VBFixedString(1)> Public QutLayout0 As String
        <VBFixedString(1)> Public stateLayout0 As String
        <VBFixedString(1)> Public DelLayout0 As String
        <VBFixedString(1)> Public IxTwo0 As String
        <VBFixedString(1)> Public JxTwo0 As String
        <VBFixedString(1)> Public QxTwo0 As String
        <VBFixedString(1)> Public SxTwo0 As String
        <VBFixedString(1)> Public DxTwo0 As String
        ''' <summary>
        ''' Eight characters only, so any file name stored here is cut to eight characters when the
        ''' record is written.
        ''' </summary>
        <VBFixedString(8)> Public PartFileName0 As String
        <VBFixedString(1)> Public Isoundoff0 As String
        <VBFixedString(1)> Public IAskQut0 As String
        <VBFixedString(1)> Public IAskPrice0 As String
        <VBFixedString(1)> Public IAskDis0 As String

        <VBFixedString(1)> Public findpartnum0 As String
        <VBFixedString(1)> Public findpartdes0 As String
        <VBFixedString(1)> Public findpartcatalog0 As String
        <VBFixedString(1)> Public findpartgroup0 As String
        <VBFixedString(1)> Public findpartnote0 As String
        <VBFixedString(1)> Public printSlip0 As String
        <VBFixedString(1)> Public ServContDate0 As String
        <VBFixedString(1)> Public wordRAP0 As String
        <VBFixedString(1)> Public depositYN0 As String
        <VBFixedString(6)> Public LastEditIvNum0 As String
        <VBFixedString(30)> Public condition0 As String
        <VBFixedString(1)> Public condPrn0 As String
        <VBFixedString(1)> Public PrintTaxPrice0 As String
        <VBFixedString(1)> Public labouramt0 As String
        <VBFixedString(1)> Public IstockListFull0 As String
        <VBFixedString(1)> Public Ihotkeyshow0 As String
        <VBFixedString(1)> Public ReselectScan0 As String
        <VBFixedString(1)> Public AskPdaSend0 As String

        <VBFixedString(1)> Public IDockPrint0 As String
        <VBFixedString(1)> Public IDocketBrand0 As String
        ''' <summary>
        ''' Port and baud fields are stored as text, 4 and 6 characters wide, and the same pair of
        ''' widths is used for the drawer settings below and for PhComPort0 and PhBaudRate0 in
        ''' pinSetup.
        ''' </summary>
        <VBFixedString(4)> Public IDocketPort0 As String
        <VBFixedString(6)> Public IDocketBaud0 As String
        <VBFixedString(1)> Public IDCuter0 As String
        <VBFixedString(1)> Public IDrawPrint0 As String
        <VBFixedString(4)> Public IDrawPort0 As String
        <VBFixedString(6)> Public IDrawBaud0 As String
        <VBFixedString(1)> Public IusePrinterOpt0 As String
        <VBFixedString(2)> Public docLines0 As String
        <VBFixedString(40)> Public docketName0 As String
        <VBFixedString(4)> Public IDPictSize0 As String
        <VBFixedString(1)> Public ExportShow0 As String
        <VBFixedString(1)> Public ExportView0 As String
        <VBFixedString(1)> Public DontCollate0 As String
        <VBFixedString(2)> Public DocketWD0 As String
        <VBFixedString(1)> Public listbooktype0 As String  'select pdf or print book

        <VBFixedString(1)> Public PayOptOnQuote0 As String  'option buttons on quotes
        <VBFixedString(1)> Public noPrintQty0 As String    ' option button on quotes
        <VBFixedString(1)> Public StatementTaxInv0 As String
        <VBFixedString(1)> Public printunitwithTax0 As String
        <VBFixedString(1)> Public mailReadReceipt0 As String

        <VBFixedString(1)> Public useXML20 As String  'newinvael 2
        <VBFixedString(1)> Public buildAskQty0 As String
        <VBFixedString(26)> Public Jobprefixlist0 As String
        <VBFixedString(2)> Public JobDays10 As String
        <VBFixedString(2)> Public JobDays20 As String
        <VBFixedString(2)> Public JobDays30 As String
        <VBFixedString(2)> Public JobDays40 As String
        <VBFixedString(1)> Public listQuotes0 As String
        <VBFixedString(1)> Public TaxxQut0 As String

        <VBFixedString(1)> Public RepNoPrt0 As String  'report no price repno1
        <VBFixedString(1)> Public vlineJobPrint0 As String    'job vline
        <VBFixedString(1)> Public PrintBin0 As String

        <VBFixedString(1)> Public AutoPicShow0 As String  'show only first image       
        <VBFixedString(1)> Public TwoAddress0 As String
        <VBFixedString(1)> Public copyemail0 As String
        <VBFixedString(1)> Public allacttotals0 As String
        <VBFixedString(1)> Public Sign40 As String
        <VBFixedString(1)> Public ScrNo0 As String
        <VBFixedString(1)> Public LStkXtax0 As String
        <VBFixedString(1)> Public servPrt0 As String
        <VBFixedString(1)> Public PrtCatNum0 As String
        <VBFixedString(1)> Public Prtdiscount0 As String

        <VBFixedString(1)> Public condPaid0 As String 'not used conditions
        <VBFixedString(1)> Public conditionsF20 As String ' not used condition f2 restore
        <VBFixedString(1)> Public WeightCalc0 As String
        ''' <summary>
        ''' Trailing spare space keeps the record length fixed; a new field can take its width from
        ''' here, for example adding a one-character field and reducing this to 1159 leaves the
        ''' total unchanged and older records still line up.
        ''' </summary>
        <VBFixedString(1160)> Public spare0 As String  'bytes       
    End Structure

    ''' <summary>
    ''' Each of the ten name and path pairs takes 25 plus 100 characters, so the pairs alone use
    ''' 1250 characters of this record.
    ''' </summary>
    Public Utilfile0 As Utilfil
    Public Structure Utilfil    '' added putline() and getLine() 
        <VBFixedString(1)> Public EmgNum0 As String
        <VBFixedString(15)> Public serialNum0 As String
        <VBFixedString(2)> Public ComputerNum0 As String
        <VBFixedString(1)> Public OLDCompanyNum0 As String
        <VBFixedString(1)> Public windowsXP0 As String
        <VBFixedString(25)> Public Bname10 As String
        <VBFixedString(100)> Public Bpath10 As String
        <VBFixedString(25)> Public Bname20 As String
        <VBFixedString(100)> Public Bpath20 As String
        <VBFixedString(25)> Public Bname30 As String
        <VBFixedString(100)> Public Bpath30 As String
        <VBFixedString(25)> Public Bname40 As String
        <VBFixedString(100)> Public Bpath40 As String
        <VBFixedString(25)> Public Bname50 As String
        <VBFixedString(100)> Public Bpath50 As String

        ''' <summary>
        ''' These two 2-character fields sit between the fifth and sixth name and path pairs, so
        ''' they must stay in that position or every later pair would be read from the wrong offset.
        ''' </summary>
        <VBFixedString(2)> Public memoCompanyNum0 As String
        <VBFixedString(2)> Public CompanyNum0 As String         'letterheads       
        <VBFixedString(25)> Public Bname60 As String
        <VBFixedString(100)> Public Bpath60 As String
        <VBFixedString(25)> Public Bname70 As String
        <VBFixedString(100)> Public Bpath70 As String
        <VBFixedString(25)> Public Bname80 As String
        <VBFixedString(100)> Public Bpath80 As String
        <VBFixedString(25)> Public Bname90 As String
        <VBFixedString(100)> Public Bpath90 As String
        <VBFixedString(25)> Public Bname100 As String
        <VBFixedString(100)> Public Bpath100 As String
    End Structure '1275

    Public pinSetup0 As pinSetup
    ''' <summary>
    ''' Holds setup values with explicit widths that sum to 500: nineteen 4-character fields, then
    ''' settings and flags, then spare0 filling the remainder.
    ''' </summary>
    Public Structure pinSetup
        ''' <summary>
        ''' The nineteen fields from pinMaster0 to pinwages0 are each 4 characters wide, 76
        ''' characters in all at the start of the record.
        ''' </summary>
        <VBFixedString(4)> Public pinMaster0 As String
        <VBFixedString(4)> Public pinBackup0 As String
        <VBFixedString(4)> Public pinUNins0 As String
        <VBFixedString(4)> Public pinPhone0 As String
        <VBFixedString(4)> Public pinDiary0 As String
        <VBFixedString(4)> Public pinPrice0 As String
        <VBFixedString(4)> Public pinOrder0 As String
        <VBFixedString(4)> Public pinCredit0 As String
        <VBFixedString(4)> Public pinPoint0 As String
        <VBFixedString(4)> Public pinLedger0 As String
        <VBFixedString(4)> Public pinInvoice0 As String
        <VBFixedString(4)> Public pinChangeIv0 As String
        <VBFixedString(4)> Public pincredlimit0 As String
        <VBFixedString(4)> Public pinChangeOrd0 As String
        <VBFixedString(4)> Public pinChangePos0 As String

        <VBFixedString(4)> Public pinChangeSk0 As String
        <VBFixedString(4)> Public pinArchive0 As String
        <VBFixedString(4)> Public pinPosSetup0 As String
        <VBFixedString(4)> Public pinwages0 As String

        ''' <summary>
        ''' The email settings take 1, 3, 12, 40, 1 and 2 characters in that order, so their widths
        ''' here and the ones after them must stay as they are for stored records to line up.
        ''' </summary>
        <VBFixedString(1)> Public SSL0 As String  
        <VBFixedString(3)> Public port0 As String  'email 
        <VBFixedString(12)> Public notused0 As String
        <VBFixedString(40)> Public EmailAdd0 As String
        <VBFixedString(1)> Public useOutlook0 As String
        <VBFixedString(2)> Public user0 As String

        <VBFixedString(1)> Public catsort0 As String

        <VBFixedString(4)> Public PhComPort0 As String
        <VBFixedString(6)> Public PhBaudRate0 As String
        <VBFixedString(40)> Public smtpUser0 As String
        <VBFixedString(1)> Public GetContacts0 As String
        <VBFixedString(50)> Public EmailSMTP0 As String

        ''This is the setup of the first 
        ''eight miss ticks boxes
        ''of the last invoice printed.
        ''When you reprint an invoice  
        ''Missticks will move about
        ''(Good) Customer does not need
        ''to know the location. That is
        ''each time it prints a page the
        ''boxes will change location.(good)
        ''today (5/1/2007)
        ''I am doing a thing called
        ''padstate (There is a description of it in sub padstate
        ''which loads it with 7 (If we are using quads the 
        ''we ignore lining up (becuase they can't)
        ''I have had some luck lining up the 7th
        ''so I turned off filling in the quads
        ''I will see how  we go

        <VBFixedString(1)> Public AcctCk0 As String
        ''' <summary>
        ''' Together with AcctCk0 above, the eleven one-character fields ending in Ck0 from AcctCk0
        ''' to BranchCk0 occupy 11 consecutive characters.
        ''' </summary>
        <VBFixedString(1)> Public NameCk0 As String
        <VBFixedString(1)> Public InvoiceCk0 As String
        <VBFixedString(1)> Public chekCk0 As String
        <VBFixedString(1)> Public DesCk0 As String
        <VBFixedString(1)> Public OrderCk0 As String
        <VBFixedString(1)> Public RemitCk0 As String
        <VBFixedString(1)> Public DepositCk0 As String
        <VBFixedString(1)> Public bknamCk0 As String
        <VBFixedString(1)> Public AccNamCk0 As String
        <VBFixedString(1)> Public BranchCk0 As String

        <VBFixedString(1)> Public MaxList0 As String
        <VBFixedString(1)> Public Maxheight0 As String

        ''If you are a person of
        ''talent then you can change this manually in
        ''the registry with the picznha(each as number ie 000123456)
        ''string key


        <VBFixedString(1)> Public scrollbut0 As String 'not used stock customer scroll buttons
        <VBFixedString(1)> Public autoKeys0 As String  
        <VBFixedString(1)> Public keysOn0 As String
        <VBFixedString(1)> Public letterheadnum0 As String
        <VBFixedString(1)> Public autohideoff0 As String

        ''' <summary>
        ''' At 100 characters this matches the width of the Bpath fields in Utilfil.
        ''' </summary>
        <VBFixedString(100)> Public cloudDrive0 As String

        <VBFixedString(1)> Public bulkdepCk0 As String
        ' setup for bulk deposit slip box 1 printers head
        <VBFixedString(20)> Public smtpPassword0 As String
        ''' <summary>
        ''' Fills the record out to 500: the fields above use 376 characters, so this takes the last
        ''' 124, and any field added here must take its width from this value to keep the total at
        ''' pinsetupln.
        ''' </summary>
        <VBFixedString(124)> Public spare0 As String
    End Structure

    ''' <summary>
    ''' One letterhead line: its text plus the font, colour, size, style flags, position and box
    ''' size used to place it, all held as fixed-width text, with widths that add up to 192
    ''' characters per record.
    ''' </summary>
    Public Structure head
        <VBFixedString(100)> Public textdata0 As String
        <VBFixedString(40)> Public fontname0 As String
        <VBFixedString(20)> Public colorname0 As String
        ''' <summary>
        ''' Size, style, position and box measures are kept as digits in text fields of 2, 1, 6 and
        ''' 3 characters, so a value needing more digits than its width is cut when the record is
        ''' written.
        ''' </summary>
        <VBFixedString(2)> Public sizenum0 As String
        <VBFixedString(1)> Public boldtype0 As String
        <VBFixedString(1)> Public ittype0 As String
        <VBFixedString(1)> Public underline0 As String
        <VBFixedString(6)> Public toppos0 As String
        <VBFixedString(6)> Public leftpos0 As String
        <VBFixedString(3)> Public width0 As String
        <VBFixedString(3)> Public height0 As String
        ''' <summary>
        ''' Pads the record to 192 characters; the fields above it take 183, so taking width from
        ''' here for a new field keeps the record length the same.
        ''' </summary>
        <VBFixedString(9)> Public spare0 As String
    End Structure
    ''' <summary>
    ''' With an upper bound of NUM_RECORDS this array has 19 elements, 0 through 18, each a head
    ''' record of 192 characters.
    ''' </summary>
    Public HEAD0(NUM_RECORDS) As head


    ''' <summary>
    ''' Public variables in a Module have one shared copy for the whole program, so a value set here
    ''' by any routine is the value every other routine reads next, including when two routines use
    ''' the same name as a counter.
    ''' </summary>
    Public A, Rub As String
    Public i, h, j, K As Integer
    Public tagCompany As Integer
    Public cat As Integer
    Public keysfind As String
    Public password As Integer

End Module
