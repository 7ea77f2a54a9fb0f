Partial Class Letterhead
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field is declared WithEvents, so any handler whose Handles clause names it follows
    ''' whichever control is assigned, and replacing or clearing the field detaches handlers from
    ''' the previous control.
    ''' </summary>
    Friend WithEvents DisplayPanel As Panel
    Friend WithEvents Panel2 As Panel
    ''' <summary>
    ''' The same Button, TextBox and Label trio repeats for eight prefixes, from Name through
    ''' Spare2, so adding another entry follows this three-field pattern.
    ''' </summary>
    Friend WithEvents NameFontBut As Button
    Friend WithEvents NameBox As TextBox
    Friend WithEvents NameLabel As Label
    Friend WithEvents Spare1FontBut As Button
    Friend WithEvents Spare1Box As TextBox
    Friend WithEvents Spare1Label As Label
    Friend WithEvents EmailFontBut As Button
    Friend WithEvents EmailBox As TextBox
    Friend WithEvents EmailLabel As Label
    Friend WithEvents ABNFontBut As Button
    Friend WithEvents ABNBox As TextBox
    Friend WithEvents ABNLabel As Label
    Friend WithEvents PhoneFontBut As Button
    Friend WithEvents PhoneBox As TextBox
    Friend WithEvents PhoneLabel As Label
    Friend WithEvents AddressFontBut As Button
    Friend WithEvents AddressBox As TextBox
    Friend WithEvents AddressLabel As Label
    Friend WithEvents CityFontBut As Button
    Friend WithEvents CityBox As TextBox
    Friend WithEvents CityLabel As Label
    Friend WithEvents Spare2FontBut As Button
    Friend WithEvents Spare2Box As TextBox
    Friend WithEvents Spare2Label As Label
    Friend WithEvents lblHeaderTitle As Label
    Friend WithEvents Panel3 As Panel
    ''' <summary>
    ''' The Pay1 fields add a CheckBox beside the Button and TextBox.
    ''' </summary>
    Friend WithEvents Pay1ImageBut As Button
    Friend WithEvents Pay1Check As CheckBox
    Friend WithEvents Pay1Box1 As TextBox
    Friend WithEvents PaymentOptionsLabel As Label
End Class
