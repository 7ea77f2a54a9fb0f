<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PINDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PINDialog))
        Me.MasterLabel = New System.Windows.Forms.Label()
        Me.InvoiceChangeLabel = New System.Windows.Forms.Label()
        Me.CreditorsLabel = New System.Windows.Forms.Label()
        Me.PhoneBookLabel = New System.Windows.Forms.Label()
        Me.PriceBookLabel = New System.Windows.Forms.Label()
        Me.UninstallLabel = New System.Windows.Forms.Label()
        Me.BookKeepingLabel = New System.Windows.Forms.Label()
        Me.POSLabel = New System.Windows.Forms.Label()
        Me.DiaryLabel = New System.Windows.Forms.Label()
        Me.BackupLabel = New System.Windows.Forms.Label()
        Me.RemoteInvoiceLabel = New System.Windows.Forms.Label()
        Me.InvoiceLabel = New System.Windows.Forms.Label()
        Me.OrderBookLabel = New System.Windows.Forms.Label()
        Me.MasterBox = New System.Windows.Forms.TextBox()
        Me.InvoiceChangeBox = New System.Windows.Forms.TextBox()
        Me.PhoneBookBox = New System.Windows.Forms.TextBox()
        Me.CreditorsBox = New System.Windows.Forms.TextBox()
        Me.PriceBookBox = New System.Windows.Forms.TextBox()
        Me.UninstallBox = New System.Windows.Forms.TextBox()
        Me.credlimitBox = New System.Windows.Forms.TextBox()
        Me.InvoicingBox = New System.Windows.Forms.TextBox()
        Me.BookKeepingBox = New System.Windows.Forms.TextBox()
        Me.OrderBookBox = New System.Windows.Forms.TextBox()
        Me.POSBox = New System.Windows.Forms.TextBox()
        Me.DiaryBox = New System.Windows.Forms.TextBox()
        Me.BackupBox = New System.Windows.Forms.TextBox()
        Me.Exit_Button = New System.Windows.Forms.Button()
        Me.topbarPanel = New System.Windows.Forms.Panel()
        Me.topbutpanel = New System.Windows.Forms.Panel()
        Me.HelpBut = New System.Windows.Forms.Button()
        Me.biznamelabel = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.HelpPanel = New System.Windows.Forms.Panel()
        Me.helpbox = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PosUserBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OrderChangeBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StockChangeBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PosArkBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PosSetupBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.wagesBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.topbarPanel.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        Me.HelpPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MasterLabel
        '
        Me.MasterLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.MasterLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterLabel.ForeColor = System.Drawing.Color.Black
        Me.MasterLabel.Location = New System.Drawing.Point(27, 61)
        Me.MasterLabel.Name = "MasterLabel"
        Me.MasterLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.MasterLabel.Size = New System.Drawing.Size(441, 40)
        Me.MasterLabel.TabIndex = 2
        Me.MasterLabel.Tag = "Master PIN: prevents changes to other PINs."
        Me.MasterLabel.Text = "Master PIN:"
        Me.MasterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvoiceChangeLabel
        '
        Me.InvoiceChangeLabel.BackColor = System.Drawing.Color.Yellow
        Me.InvoiceChangeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceChangeLabel.ForeColor = System.Drawing.Color.Black
        Me.InvoiceChangeLabel.Location = New System.Drawing.Point(232, 265)
        Me.InvoiceChangeLabel.Name = "InvoiceChangeLabel"
        Me.InvoiceChangeLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.InvoiceChangeLabel.Size = New System.Drawing.Size(236, 24)
        Me.InvoiceChangeLabel.TabIndex = 3
        Me.InvoiceChangeLabel.Tag = "Prevents unauthorised changes to Invoices."
        Me.InvoiceChangeLabel.Text = "Invoice Change PIN:"
        Me.InvoiceChangeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CreditorsLabel
        '
        Me.CreditorsLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.CreditorsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditorsLabel.ForeColor = System.Drawing.Color.Black
        Me.CreditorsLabel.Location = New System.Drawing.Point(28, 244)
        Me.CreditorsLabel.Name = "CreditorsLabel"
        Me.CreditorsLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CreditorsLabel.Size = New System.Drawing.Size(182, 24)
        Me.CreditorsLabel.TabIndex = 4
        Me.CreditorsLabel.Tag = "Prevents unauthorised access to Creditors Program."
        Me.CreditorsLabel.Text = "Creditors PIN:"
        Me.CreditorsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PhoneBookLabel
        '
        Me.PhoneBookLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.PhoneBookLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneBookLabel.ForeColor = System.Drawing.Color.Black
        Me.PhoneBookLabel.Location = New System.Drawing.Point(28, 178)
        Me.PhoneBookLabel.Name = "PhoneBookLabel"
        Me.PhoneBookLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.PhoneBookLabel.Size = New System.Drawing.Size(182, 24)
        Me.PhoneBookLabel.TabIndex = 5
        Me.PhoneBookLabel.Tag = "Prevents unauthorised access to the Phone Book."
        Me.PhoneBookLabel.Text = "Phone Book PIN:"
        Me.PhoneBookLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PriceBookLabel
        '
        Me.PriceBookLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.PriceBookLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceBookLabel.ForeColor = System.Drawing.Color.Black
        Me.PriceBookLabel.Location = New System.Drawing.Point(232, 374)
        Me.PriceBookLabel.Name = "PriceBookLabel"
        Me.PriceBookLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.PriceBookLabel.Size = New System.Drawing.Size(236, 24)
        Me.PriceBookLabel.TabIndex = 6
        Me.PriceBookLabel.Tag = "Prevents unauthorised access to the Price Book Program."
        Me.PriceBookLabel.Text = "Stock Price Book PIN:"
        Me.PriceBookLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UninstallLabel
        '
        Me.UninstallLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.UninstallLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UninstallLabel.ForeColor = System.Drawing.Color.Black
        Me.UninstallLabel.Location = New System.Drawing.Point(28, 145)
        Me.UninstallLabel.Name = "UninstallLabel"
        Me.UninstallLabel.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.UninstallLabel.Size = New System.Drawing.Size(182, 24)
        Me.UninstallLabel.TabIndex = 7
        Me.UninstallLabel.Tag = "Prevents unauthorised Company setup changes."
        Me.UninstallLabel.Text = "Company Setup PIN:"
        Me.UninstallLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BookKeepingLabel
        '
        Me.BookKeepingLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.BookKeepingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BookKeepingLabel.ForeColor = System.Drawing.Color.Black
        Me.BookKeepingLabel.Location = New System.Drawing.Point(28, 277)
        Me.BookKeepingLabel.Name = "BookKeepingLabel"
        Me.BookKeepingLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BookKeepingLabel.Size = New System.Drawing.Size(182, 24)
        Me.BookKeepingLabel.TabIndex = 8
        Me.BookKeepingLabel.Tag = "Prevents unauthorised access to Book Keeping Ledger and Wages facilities."
        Me.BookKeepingLabel.Text = "Ledger PIN:"
        Me.BookKeepingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BookKeepingLabel.UseCompatibleTextRendering = True
        '
        'POSLabel
        '
        Me.POSLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.POSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POSLabel.ForeColor = System.Drawing.Color.Black
        Me.POSLabel.Location = New System.Drawing.Point(232, 113)
        Me.POSLabel.Name = "POSLabel"
        Me.POSLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.POSLabel.Size = New System.Drawing.Size(236, 24)
        Me.POSLabel.TabIndex = 9
        Me.POSLabel.Tag = "Prevents unauthorised access to Point of Sale Program."
        Me.POSLabel.Text = "Point Of Sale PIN:"
        Me.POSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DiaryLabel
        '
        Me.DiaryLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.DiaryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiaryLabel.ForeColor = System.Drawing.Color.Black
        Me.DiaryLabel.Location = New System.Drawing.Point(28, 211)
        Me.DiaryLabel.Name = "DiaryLabel"
        Me.DiaryLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.DiaryLabel.Size = New System.Drawing.Size(182, 24)
        Me.DiaryLabel.TabIndex = 10
        Me.DiaryLabel.Tag = "Prevents unauthorised access to the Diary."
        Me.DiaryLabel.Text = "Diary PIN:"
        Me.DiaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BackupLabel
        '
        Me.BackupLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.BackupLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupLabel.ForeColor = System.Drawing.Color.Black
        Me.BackupLabel.Location = New System.Drawing.Point(28, 113)
        Me.BackupLabel.Name = "BackupLabel"
        Me.BackupLabel.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.BackupLabel.Size = New System.Drawing.Size(182, 24)
        Me.BackupLabel.TabIndex = 11
        Me.BackupLabel.Tag = "Prevents unauthorised access to backup facilities."
        Me.BackupLabel.Text = "Backup Restore PIN:"
        Me.BackupLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RemoteInvoiceLabel
        '
        Me.RemoteInvoiceLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.RemoteInvoiceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteInvoiceLabel.ForeColor = System.Drawing.Color.Black
        Me.RemoteInvoiceLabel.Location = New System.Drawing.Point(28, 343)
        Me.RemoteInvoiceLabel.Name = "RemoteInvoiceLabel"
        Me.RemoteInvoiceLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RemoteInvoiceLabel.Size = New System.Drawing.Size(182, 24)
        Me.RemoteInvoiceLabel.TabIndex = 12
        Me.RemoteInvoiceLabel.Tag = "Prevents unauthorised access to credit limit bypass."
        Me.RemoteInvoiceLabel.Text = "Credit Limit Bypass"
        Me.RemoteInvoiceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvoiceLabel
        '
        Me.InvoiceLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.InvoiceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceLabel.ForeColor = System.Drawing.Color.Black
        Me.InvoiceLabel.Location = New System.Drawing.Point(232, 237)
        Me.InvoiceLabel.Name = "InvoiceLabel"
        Me.InvoiceLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.InvoiceLabel.Size = New System.Drawing.Size(236, 24)
        Me.InvoiceLabel.TabIndex = 13
        Me.InvoiceLabel.Tag = "Prevents unauthorised access to Invoicing Program."
        Me.InvoiceLabel.Text = "Invoicing PIN:"
        Me.InvoiceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OrderBookLabel
        '
        Me.OrderBookLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.OrderBookLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderBookLabel.ForeColor = System.Drawing.Color.Black
        Me.OrderBookLabel.Location = New System.Drawing.Point(232, 305)
        Me.OrderBookLabel.Name = "OrderBookLabel"
        Me.OrderBookLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.OrderBookLabel.Size = New System.Drawing.Size(236, 24)
        Me.OrderBookLabel.TabIndex = 14
        Me.OrderBookLabel.Tag = "Prevents unauthorised access to the Order Book Program."
        Me.OrderBookLabel.Text = "Order Book PIN:"
        Me.OrderBookLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MasterBox
        '
        Me.MasterBox.Location = New System.Drawing.Point(405, 71)
        Me.MasterBox.MaxLength = 4
        Me.MasterBox.Name = "MasterBox"
        Me.MasterBox.Size = New System.Drawing.Size(60, 20)
        Me.MasterBox.TabIndex = 0
        Me.MasterBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.MasterBox.Text = "0"
        Me.MasterBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InvoiceChangeBox
        '
        Me.InvoiceChangeBox.Location = New System.Drawing.Point(405, 267)
        Me.InvoiceChangeBox.MaxLength = 4
        Me.InvoiceChangeBox.Name = "InvoiceChangeBox"
        Me.InvoiceChangeBox.Size = New System.Drawing.Size(60, 20)
        Me.InvoiceChangeBox.TabIndex = 13
        Me.InvoiceChangeBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.InvoiceChangeBox.Text = "0"
        Me.InvoiceChangeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhoneBookBox
        '
        Me.PhoneBookBox.Location = New System.Drawing.Point(147, 180)
        Me.PhoneBookBox.MaxLength = 4
        Me.PhoneBookBox.Name = "PhoneBookBox"
        Me.PhoneBookBox.Size = New System.Drawing.Size(60, 20)
        Me.PhoneBookBox.TabIndex = 3
        Me.PhoneBookBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.PhoneBookBox.Text = "0"
        Me.PhoneBookBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CreditorsBox
        '
        Me.CreditorsBox.Location = New System.Drawing.Point(147, 246)
        Me.CreditorsBox.MaxLength = 4
        Me.CreditorsBox.Name = "CreditorsBox"
        Me.CreditorsBox.Size = New System.Drawing.Size(60, 20)
        Me.CreditorsBox.TabIndex = 5
        Me.CreditorsBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.CreditorsBox.Text = "0"
        Me.CreditorsBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PriceBookBox
        '
        Me.PriceBookBox.Location = New System.Drawing.Point(405, 376)
        Me.PriceBookBox.MaxLength = 4
        Me.PriceBookBox.Name = "PriceBookBox"
        Me.PriceBookBox.Size = New System.Drawing.Size(60, 20)
        Me.PriceBookBox.TabIndex = 16
        Me.PriceBookBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.PriceBookBox.Text = "0"
        Me.PriceBookBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UninstallBox
        '
        Me.UninstallBox.Location = New System.Drawing.Point(147, 147)
        Me.UninstallBox.MaxLength = 4
        Me.UninstallBox.Name = "UninstallBox"
        Me.UninstallBox.Size = New System.Drawing.Size(60, 20)
        Me.UninstallBox.TabIndex = 2
        Me.UninstallBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.UninstallBox.Text = "0"
        Me.UninstallBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'credlimitBox
        '
        Me.credlimitBox.Location = New System.Drawing.Point(148, 345)
        Me.credlimitBox.MaxLength = 4
        Me.credlimitBox.Name = "credlimitBox"
        Me.credlimitBox.Size = New System.Drawing.Size(60, 20)
        Me.credlimitBox.TabIndex = 7
        Me.credlimitBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.credlimitBox.Text = "0"
        Me.credlimitBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InvoicingBox
        '
        Me.InvoicingBox.Location = New System.Drawing.Point(405, 239)
        Me.InvoicingBox.MaxLength = 4
        Me.InvoicingBox.Name = "InvoicingBox"
        Me.InvoicingBox.Size = New System.Drawing.Size(60, 20)
        Me.InvoicingBox.TabIndex = 12
        Me.InvoicingBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.InvoicingBox.Text = "0"
        Me.InvoicingBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BookKeepingBox
        '
        Me.BookKeepingBox.Location = New System.Drawing.Point(148, 279)
        Me.BookKeepingBox.MaxLength = 4
        Me.BookKeepingBox.Name = "BookKeepingBox"
        Me.BookKeepingBox.Size = New System.Drawing.Size(60, 20)
        Me.BookKeepingBox.TabIndex = 6
        Me.BookKeepingBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.BookKeepingBox.Text = "0"
        Me.BookKeepingBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OrderBookBox
        '
        Me.OrderBookBox.Location = New System.Drawing.Point(405, 307)
        Me.OrderBookBox.MaxLength = 4
        Me.OrderBookBox.Name = "OrderBookBox"
        Me.OrderBookBox.Size = New System.Drawing.Size(60, 20)
        Me.OrderBookBox.TabIndex = 14
        Me.OrderBookBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.OrderBookBox.Text = "0"
        Me.OrderBookBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POSBox
        '
        Me.POSBox.Location = New System.Drawing.Point(405, 115)
        Me.POSBox.MaxLength = 4
        Me.POSBox.Name = "POSBox"
        Me.POSBox.Size = New System.Drawing.Size(60, 20)
        Me.POSBox.TabIndex = 8
        Me.POSBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.POSBox.Text = "0"
        Me.POSBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DiaryBox
        '
        Me.DiaryBox.Location = New System.Drawing.Point(147, 213)
        Me.DiaryBox.MaxLength = 4
        Me.DiaryBox.Name = "DiaryBox"
        Me.DiaryBox.Size = New System.Drawing.Size(60, 20)
        Me.DiaryBox.TabIndex = 4
        Me.DiaryBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.DiaryBox.Text = "0"
        Me.DiaryBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BackupBox
        '
        Me.BackupBox.Location = New System.Drawing.Point(147, 115)
        Me.BackupBox.MaxLength = 4
        Me.BackupBox.Name = "BackupBox"
        Me.BackupBox.Size = New System.Drawing.Size(60, 20)
        Me.BackupBox.TabIndex = 1
        Me.BackupBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.BackupBox.Text = "0"
        Me.BackupBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Exit_Button
        '
        Me.Exit_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Exit_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Exit_Button.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Exit_Button.FlatAppearance.BorderSize = 0
        Me.Exit_Button.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Exit_Button.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Exit_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Exit_Button.Image = Global.Designer.My.Resources.Resources._EXIT
        Me.Exit_Button.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Exit_Button.Location = New System.Drawing.Point(128, 376)
        Me.Exit_Button.Name = "Exit_Button"
        Me.Exit_Button.Size = New System.Drawing.Size(79, 53)
        Me.Exit_Button.TabIndex = 19
        Me.Exit_Button.Tag = "Exit without saving changes."
        Me.Exit_Button.Text = "Exit"
        Me.Exit_Button.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'topbarPanel
        '
        Me.topbarPanel.BackColor = System.Drawing.Color.Silver
        Me.topbarPanel.BackgroundImage = Global.Designer.My.Resources.Resources.butbarB2
        Me.topbarPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.topbarPanel.Controls.Add(Me.topbutpanel)
        Me.topbarPanel.Controls.Add(Me.biznamelabel)
        Me.topbarPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.topbarPanel.Location = New System.Drawing.Point(0, 0)
        Me.topbarPanel.Name = "topbarPanel"
        Me.topbarPanel.Size = New System.Drawing.Size(496, 48)
        Me.topbarPanel.TabIndex = 71
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.LightGray
        Me.topbutpanel.Controls.Add(Me.HelpBut)
        Me.topbutpanel.Location = New System.Drawing.Point(456, 9)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(28, 28)
        Me.topbutpanel.TabIndex = 57
        '
        'HelpBut
        '
        Me.HelpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HelpBut.BackgroundImage = CType(resources.GetObject("HelpBut.BackgroundImage"), System.Drawing.Image)
        Me.HelpBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpBut.Dock = System.Windows.Forms.DockStyle.Left
        Me.HelpBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.HelpBut.FlatAppearance.BorderSize = 0
        Me.HelpBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.HelpBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HelpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpBut.ForeColor = System.Drawing.Color.White
        Me.HelpBut.Location = New System.Drawing.Point(0, 0)
        Me.HelpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.HelpBut.Name = "HelpBut"
        Me.HelpBut.Size = New System.Drawing.Size(28, 28)
        Me.HelpBut.TabIndex = 0
        Me.HelpBut.TabStop = False
        Me.HelpBut.Tag = "Minimise this window."
        Me.HelpBut.UseVisualStyleBackColor = False
        '
        'biznamelabel
        '
        Me.biznamelabel.BackColor = System.Drawing.Color.Transparent
        Me.biznamelabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.biznamelabel.Font = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.biznamelabel.ForeColor = System.Drawing.Color.Indigo
        Me.biznamelabel.Location = New System.Drawing.Point(0, 0)
        Me.biznamelabel.Margin = New System.Windows.Forms.Padding(0)
        Me.biznamelabel.Name = "biznamelabel"
        Me.biznamelabel.Size = New System.Drawing.Size(496, 48)
        Me.biznamelabel.TabIndex = 0
        Me.biznamelabel.Text = "PIN Numbers"
        Me.biznamelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OK_Button.FlatAppearance.BorderSize = 0
        Me.OK_Button.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.OK_Button.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Image = Global.Designer.My.Resources.Resources.TICK
        Me.OK_Button.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OK_Button.Location = New System.Drawing.Point(28, 376)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(79, 53)
        Me.OK_Button.TabIndex = 18
        Me.OK_Button.Tag = "Save changes and exit."
        Me.OK_Button.Text = "OK"
        Me.OK_Button.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'HelpPanel
        '
        Me.HelpPanel.BackColor = System.Drawing.Color.Silver
        Me.HelpPanel.BackgroundImage = Global.Designer.My.Resources.Resources.butbarB2
        Me.HelpPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpPanel.Controls.Add(Me.helpbox)
        Me.HelpPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HelpPanel.Location = New System.Drawing.Point(0, 466)
        Me.HelpPanel.Name = "HelpPanel"
        Me.HelpPanel.Size = New System.Drawing.Size(496, 39)
        Me.HelpPanel.TabIndex = 70
        Me.HelpPanel.Tag = "Hover your mouse over "
        '
        'helpbox
        '
        Me.helpbox.BackColor = System.Drawing.Color.Transparent
        Me.helpbox.ForeColor = System.Drawing.Color.Indigo
        Me.helpbox.Location = New System.Drawing.Point(8, 13)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(476, 16)
        Me.helpbox.TabIndex = 7
        Me.helpbox.Tag = "Hover your mouse over "
        Me.helpbox.Text = "Help Bar"
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(112, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 26)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "You must remember this PIN to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "access this Screen in the future"
        '
        'PosUserBox
        '
        Me.PosUserBox.Location = New System.Drawing.Point(405, 143)
        Me.PosUserBox.MaxLength = 4
        Me.PosUserBox.Name = "PosUserBox"
        Me.PosUserBox.Size = New System.Drawing.Size(60, 20)
        Me.PosUserBox.TabIndex = 9
        Me.PosUserBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN. Prevents unauthorised changes " &
    "to Invoices."
        Me.PosUserBox.Text = "0"
        Me.PosUserBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(232, 141)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label2.Size = New System.Drawing.Size(236, 24)
        Me.Label2.TabIndex = 73
        Me.Label2.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN.  Prevents unauthorised changes" &
    " to Invoices."
        Me.Label2.Text = "POS Change && Refunds PIN:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OrderChangeBox
        '
        Me.OrderChangeBox.Location = New System.Drawing.Point(405, 336)
        Me.OrderChangeBox.MaxLength = 4
        Me.OrderChangeBox.Name = "OrderChangeBox"
        Me.OrderChangeBox.Size = New System.Drawing.Size(60, 20)
        Me.OrderChangeBox.TabIndex = 15
        Me.OrderChangeBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.OrderChangeBox.Text = "0"
        Me.OrderChangeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(232, 334)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label3.Size = New System.Drawing.Size(236, 24)
        Me.Label3.TabIndex = 75
        Me.Label3.Tag = "Prevents unauthorised changes to Invoices."
        Me.Label3.Text = "Order Change PIN:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StockChangeBox
        '
        Me.StockChangeBox.Location = New System.Drawing.Point(405, 405)
        Me.StockChangeBox.MaxLength = 4
        Me.StockChangeBox.Name = "StockChangeBox"
        Me.StockChangeBox.Size = New System.Drawing.Size(60, 20)
        Me.StockChangeBox.TabIndex = 17
        Me.StockChangeBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.StockChangeBox.Text = "0"
        Me.StockChangeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Yellow
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(232, 403)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label4.Size = New System.Drawing.Size(236, 24)
        Me.Label4.TabIndex = 77
        Me.Label4.Tag = "Prevents unauthorised changes to Invoices."
        Me.Label4.Text = "Stock Change PIN:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PosArkBox
        '
        Me.PosArkBox.Location = New System.Drawing.Point(405, 172)
        Me.PosArkBox.MaxLength = 4
        Me.PosArkBox.Name = "PosArkBox"
        Me.PosArkBox.Size = New System.Drawing.Size(60, 20)
        Me.PosArkBox.TabIndex = 10
        Me.PosArkBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.PosArkBox.Text = "0"
        Me.PosArkBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Yellow
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(232, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label5.Size = New System.Drawing.Size(236, 24)
        Me.Label5.TabIndex = 79
        Me.Label5.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN.  "
        Me.Label5.Text = "POS View Archive  PIN:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PosSetupBox
        '
        Me.PosSetupBox.Location = New System.Drawing.Point(405, 201)
        Me.PosSetupBox.MaxLength = 4
        Me.PosSetupBox.Name = "PosSetupBox"
        Me.PosSetupBox.Size = New System.Drawing.Size(60, 20)
        Me.PosSetupBox.TabIndex = 11
        Me.PosSetupBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.PosSetupBox.Text = "0"
        Me.PosSetupBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Yellow
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(232, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label6.Size = New System.Drawing.Size(236, 24)
        Me.Label6.TabIndex = 81
        Me.Label6.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.Label6.Text = "POS Open & Edit Setup's PIN:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseMnemonic = False
        '
        'wagesBox
        '
        Me.wagesBox.Location = New System.Drawing.Point(148, 312)
        Me.wagesBox.MaxLength = 4
        Me.wagesBox.Name = "wagesBox"
        Me.wagesBox.Size = New System.Drawing.Size(60, 20)
        Me.wagesBox.TabIndex = 82
        Me.wagesBox.Tag = "Enter desired PIN in box. Use 0 (zero) for no PIN."
        Me.wagesBox.Text = "0"
        Me.wagesBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(28, 310)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label7.Size = New System.Drawing.Size(182, 24)
        Me.Label7.TabIndex = 83
        Me.Label7.Tag = "Prevents unauthorised access to Book Keeping Ledger and Wages facilities."
        Me.Label7.Text = "Wages PIN:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Firebrick
        Me.Label8.Location = New System.Drawing.Point(31, 434)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(437, 29)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "NOTE: Supervisor Key Barcodes can be obtained from Velravan Cynefen!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for P.O.S., Orders , Invoices and Stock "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PINDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(496, 505)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.wagesBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PosSetupBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PosArkBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.StockChangeBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.OrderChangeBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PosUserBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Exit_Button)
        Me.Controls.Add(Me.topbarPanel)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.PriceBookBox)
        Me.Controls.Add(Me.PriceBookLabel)
        Me.Controls.Add(Me.HelpPanel)
        Me.Controls.Add(Me.OrderBookBox)
        Me.Controls.Add(Me.BackupBox)
        Me.Controls.Add(Me.DiaryBox)
        Me.Controls.Add(Me.POSBox)
        Me.Controls.Add(Me.BookKeepingBox)
        Me.Controls.Add(Me.InvoicingBox)
        Me.Controls.Add(Me.credlimitBox)
        Me.Controls.Add(Me.UninstallBox)
        Me.Controls.Add(Me.CreditorsBox)
        Me.Controls.Add(Me.PhoneBookBox)
        Me.Controls.Add(Me.InvoiceChangeBox)
        Me.Controls.Add(Me.MasterBox)
        Me.Controls.Add(Me.InvoiceLabel)
        Me.Controls.Add(Me.RemoteInvoiceLabel)
        Me.Controls.Add(Me.BackupLabel)
        Me.Controls.Add(Me.DiaryLabel)
        Me.Controls.Add(Me.POSLabel)
        Me.Controls.Add(Me.BookKeepingLabel)
        Me.Controls.Add(Me.UninstallLabel)
        Me.Controls.Add(Me.PhoneBookLabel)
        Me.Controls.Add(Me.CreditorsLabel)
        Me.Controls.Add(Me.InvoiceChangeLabel)
        Me.Controls.Add(Me.MasterLabel)
        Me.Controls.Add(Me.OrderBookLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PINDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Using a PIN of 0 (zero) will not require a PIN to access that module."
        Me.topbarPanel.ResumeLayout(False)
        Me.topbutpanel.ResumeLayout(False)
        Me.HelpPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OK_Button As Button
    Friend WithEvents Exit_Button As Button
    Friend WithEvents MasterLabel As Label
    Friend WithEvents InvoiceChangeLabel As Label
    Friend WithEvents CreditorsLabel As Label
    Friend WithEvents PhoneBookLabel As Label
    Friend WithEvents PriceBookLabel As Label
    Friend WithEvents UninstallLabel As Label
    Friend WithEvents BookKeepingLabel As Label
    Friend WithEvents POSLabel As Label
    Friend WithEvents DiaryLabel As Label
    Friend WithEvents BackupLabel As Label
    Friend WithEvents RemoteInvoiceLabel As Label
    Friend WithEvents InvoiceLabel As Label
    Friend WithEvents OrderBookLabel As Label
    Friend WithEvents MasterBox As TextBox
    Friend WithEvents InvoiceChangeBox As TextBox
    Friend WithEvents PhoneBookBox As TextBox
    Friend WithEvents CreditorsBox As TextBox
    Friend WithEvents PriceBookBox As TextBox
    Friend WithEvents UninstallBox As TextBox
    Friend WithEvents credlimitBox As TextBox
    Friend WithEvents InvoicingBox As TextBox
    Friend WithEvents BookKeepingBox As TextBox
    Friend WithEvents OrderBookBox As TextBox
    Friend WithEvents POSBox As TextBox
    Friend WithEvents DiaryBox As TextBox
    Friend WithEvents BackupBox As TextBox
    Friend WithEvents helpbox As Label
    Friend WithEvents HelpPanel As Panel
    Friend WithEvents topbarPanel As Panel
    Friend WithEvents biznamelabel As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents topbutpanel As Panel
    Friend WithEvents HelpBut As Button
    Friend WithEvents PosUserBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents OrderChangeBox As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents StockChangeBox As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents PosArkBox As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents PosSetupBox As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents wagesBox As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
End Class
