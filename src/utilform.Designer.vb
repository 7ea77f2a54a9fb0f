<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class utilform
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PrintPanel = New System.Windows.Forms.Panel()
        Me.PrintNowBut = New System.Windows.Forms.Button()
        Me.SetupBut = New System.Windows.Forms.Button()
        Me.ExportBut = New System.Windows.Forms.Button()
        Me.CancelPrintBut = New System.Windows.Forms.Button()
        Me.formatPanel = New System.Windows.Forms.Panel()
        Me.WordBut = New System.Windows.Forms.Button()
        Me.ExcelBut = New System.Windows.Forms.Button()
        Me.JpegBut = New System.Windows.Forms.Button()
        Me.PdfBut = New System.Windows.Forms.Button()
        Me.HtmlBut = New System.Windows.Forms.Button()
        Me.CancelFormatBut = New System.Windows.Forms.Button()
        Me.PrintPanel.SuspendLayout()
        Me.formatPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintPanel
        '
        Me.PrintPanel.Controls.Add(Me.PrintNowBut)
        Me.PrintPanel.Controls.Add(Me.SetupBut)
        Me.PrintPanel.Controls.Add(Me.ExportBut)
        Me.PrintPanel.Controls.Add(Me.CancelPrintBut)
        Me.PrintPanel.Location = New System.Drawing.Point(0, 0)
        Me.PrintPanel.Name = "PrintPanel"
        Me.PrintPanel.Size = New System.Drawing.Size(200, 216)
        Me.PrintPanel.TabIndex = 0
        Me.PrintPanel.Visible = False
        '
        'PrintNowBut
        '
        Me.PrintNowBut.Location = New System.Drawing.Point(12, 12)
        Me.PrintNowBut.Name = "PrintNowBut"
        Me.PrintNowBut.Size = New System.Drawing.Size(176, 30)
        Me.PrintNowBut.TabIndex = 0
        Me.PrintNowBut.Text = "&Print"
        '
        'SetupBut
        '
        Me.SetupBut.Location = New System.Drawing.Point(12, 48)
        Me.SetupBut.Name = "SetupBut"
        Me.SetupBut.Size = New System.Drawing.Size(176, 30)
        Me.SetupBut.TabIndex = 1
        Me.SetupBut.Text = "Printer &setup"
        '
        'ExportBut
        '
        Me.ExportBut.Location = New System.Drawing.Point(12, 84)
        Me.ExportBut.Name = "ExportBut"
        Me.ExportBut.Size = New System.Drawing.Size(176, 30)
        Me.ExportBut.TabIndex = 2
        Me.ExportBut.Text = "&Export to a file"
        '
        'CancelPrintBut
        '
        Me.CancelPrintBut.Location = New System.Drawing.Point(12, 120)
        Me.CancelPrintBut.Name = "CancelPrintBut"
        Me.CancelPrintBut.Size = New System.Drawing.Size(176, 30)
        Me.CancelPrintBut.TabIndex = 3
        Me.CancelPrintBut.Text = "Cancel"
        '
        'formatPanel
        '
        Me.formatPanel.Controls.Add(Me.WordBut)
        Me.formatPanel.Controls.Add(Me.ExcelBut)
        Me.formatPanel.Controls.Add(Me.JpegBut)
        Me.formatPanel.Controls.Add(Me.PdfBut)
        Me.formatPanel.Controls.Add(Me.HtmlBut)
        Me.formatPanel.Controls.Add(Me.CancelFormatBut)
        Me.formatPanel.Location = New System.Drawing.Point(0, 0)
        Me.formatPanel.Name = "formatPanel"
        Me.formatPanel.Size = New System.Drawing.Size(200, 216)
        Me.formatPanel.TabIndex = 1
        Me.formatPanel.Visible = False
        '
        'WordBut
        '
        Me.WordBut.Location = New System.Drawing.Point(12, 12)
        Me.WordBut.Name = "WordBut"
        Me.WordBut.Size = New System.Drawing.Size(176, 30)
        Me.WordBut.TabIndex = 0
        Me.WordBut.Text = "&Word"
        '
        'ExcelBut
        '
        Me.ExcelBut.Location = New System.Drawing.Point(12, 46)
        Me.ExcelBut.Name = "ExcelBut"
        Me.ExcelBut.Size = New System.Drawing.Size(176, 30)
        Me.ExcelBut.TabIndex = 1
        Me.ExcelBut.Text = "&Excel"
        '
        'JpegBut
        '
        Me.JpegBut.Location = New System.Drawing.Point(12, 80)
        Me.JpegBut.Name = "JpegBut"
        Me.JpegBut.Size = New System.Drawing.Size(176, 30)
        Me.JpegBut.TabIndex = 2
        Me.JpegBut.Text = "&JPEG"
        '
        'PdfBut
        '
        Me.PdfBut.Location = New System.Drawing.Point(12, 114)
        Me.PdfBut.Name = "PdfBut"
        Me.PdfBut.Size = New System.Drawing.Size(176, 30)
        Me.PdfBut.TabIndex = 3
        Me.PdfBut.Text = "&PDF"
        '
        'HtmlBut
        '
        Me.HtmlBut.Location = New System.Drawing.Point(12, 148)
        Me.HtmlBut.Name = "HtmlBut"
        Me.HtmlBut.Size = New System.Drawing.Size(176, 30)
        Me.HtmlBut.TabIndex = 4
        Me.HtmlBut.Text = "&HTML"
        '
        'CancelFormatBut
        '
        Me.CancelFormatBut.Location = New System.Drawing.Point(12, 182)
        Me.CancelFormatBut.Name = "CancelFormatBut"
        Me.CancelFormatBut.Size = New System.Drawing.Size(176, 30)
        Me.CancelFormatBut.TabIndex = 5
        Me.CancelFormatBut.Text = "Cancel"
        '
        'utilform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(200, 216)
        Me.ControlBox = False
        Me.Controls.Add(Me.PrintPanel)
        Me.Controls.Add(Me.formatPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "utilform"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print"
        Me.PrintPanel.ResumeLayout(False)
        Me.formatPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PrintPanel As System.Windows.Forms.Panel
    Friend WithEvents PrintNowBut As System.Windows.Forms.Button
    Friend WithEvents SetupBut As System.Windows.Forms.Button
    Friend WithEvents ExportBut As System.Windows.Forms.Button
    Friend WithEvents CancelPrintBut As System.Windows.Forms.Button
    Friend WithEvents formatPanel As System.Windows.Forms.Panel
    Friend WithEvents WordBut As System.Windows.Forms.Button
    Friend WithEvents ExcelBut As System.Windows.Forms.Button
    Friend WithEvents JpegBut As System.Windows.Forms.Button
    Friend WithEvents PdfBut As System.Windows.Forms.Button
    Friend WithEvents HtmlBut As System.Windows.Forms.Button
    Friend WithEvents CancelFormatBut As System.Windows.Forms.Button
End Class
