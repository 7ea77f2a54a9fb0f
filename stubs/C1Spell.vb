' Stand-in for the C1.Win.C1Spell spell checker, which no package registry serves. It has only the
' members that the Designer calls or sets; the checking itself is handed to WeCantSpell.Hunspell
' with Debian's hunspell-en-au dictionary, plus the words of the custom dictionary files.

Namespace C1.Win.C1Spell

    Public Enum BadWordDialogEnum
        EnhancedDialog
    End Enum

    Public Class DialogProperties
        Public Property Font As Font
        Public Property Location As Point
        Public Property Title As String = ""
    End Class

    Public Class C1Spell
        Inherits System.ComponentModel.Component

        Public Property CustomDictFiles As String() = New String() {}
        Public Property DialogChangedWord As String = ""
        Public ReadOnly Property DialogProp As New DialogProperties
        Public Property HelpBtnVisible As Boolean
        Public Property IgnoreWithNumbers As Boolean
        Public Property IntegerTag As Integer
        Public Property MainDictFile As String = ""
        Public Property OptionBtnVisible As Boolean
        Public Property Tag As Object
        Public Property UnderlineColor As Color = Color.Red
        ''' <summary>Set when the user cancels the dialog; each CheckString starts with it cleared.</summary>
        Public Property CancelSpelling As Boolean

        Private words As WordList
        Private ReadOnly joined As New List(Of Control)

        Private Function Known(ByVal word As String) As Boolean
            If IgnoreWithNumbers AndAlso word.Any(AddressOf Char.IsDigit) Then Return True
            If words Is Nothing Then
                Dim dic As String = If(MainDictFile = "", "/usr/share/hunspell/en_AU.dic", MainDictFile)
                words = WordList.CreateFromFiles(dic, IO.Path.ChangeExtension(dic, ".aff"))
                For Each f As String In CustomDictFiles.Where(AddressOf IO.File.Exists)
                    For Each w As String In IO.File.ReadAllLines(f).Where(Function(l) l.Trim() <> "")
                        words.Add(w.Trim())
                    Next
                Next
            End If
            Return words.Check(word)
        End Function

        ''' <summary>
        ''' Shows the dialog for each unknown word of text and returns the text with the user's
        ''' changes. Cancel sets CancelSpelling and returns the changes made so far.
        ''' </summary>
        Public Function CheckString(ByVal text As String, ByVal dialog As BadWordDialogEnum) As String
            CancelSpelling = False
            Dim result As New Text.StringBuilder
            Dim last As Integer = 0
            For Each m As Match In Regex.Matches(text, "\w+(?:'\w+)*")
                result.Append(text, last, m.Index - last)
                last = m.Index + m.Length
                Dim word As String = m.Value
                If Not Known(word) Then word = AskWord(word)
                If CancelSpelling Then
                    last = m.Index
                    Exit For
                End If
                result.Append(word)
            Next
            Return result.Append(text.Substring(last)).ToString()
        End Function

        ''' <summary>The dialog for one unknown word: Change, Ignore, Add or Cancel.</summary>
        Private Function AskWord(ByVal word As String) As String
            Dim form As New Form With {.Text = DialogProp.Title, .Font = If(DialogProp.Font, Control.DefaultFont),
                .FormBorderStyle = FormBorderStyle.FixedDialog, .ClientSize = New Size(330, 190), .ShowInTaskbar = False}
            Dim suggestions As New ListBox With {.Location = New Point(10, 60), .Size = New Size(200, 120)}
            suggestions.Items.AddRange(words.Suggest(word).ToArray())
            Dim changeTo As New TextBox With {.Location = New Point(10, 32), .Width = 200,
                .Text = If(suggestions.Items.Count > 0, CStr(suggestions.Items(0)), word)}
            AddHandler suggestions.SelectedIndexChanged, Sub() changeTo.Text = CStr(suggestions.SelectedItem)
            form.Controls.AddRange(New Control() {New Label With {.Text = "Not in dictionary: " & word, .Location = New Point(10, 10), .AutoSize = True}, changeTo, suggestions})
            Dim answer As String = ""
            Dim top As Integer = 30
            For Each name As String In New String() {"Change", "Ignore", "Add", "Cancel"}
                Dim button As New Button With {.Text = name, .Location = New Point(225, top), .Width = 95}
                AddHandler button.Click, Sub()
                                             answer = button.Text
                                             form.Close()
                                         End Sub
                form.Controls.Add(button)
                top += 36
            Next
            form.ShowDialog()
            form.Dispose()
            Select Case answer
                Case "Change"
                    Return changeTo.Text
                Case "Add"
                    words.Add(word)
                    If CustomDictFiles.Length > 0 Then IO.File.AppendAllText(CustomDictFiles(0), word & Environment.NewLine)
                Case "Ignore"
                Case Else
                    CancelSpelling = True
            End Select
            Return word
        End Function

        ''' <summary>
        ''' Checks the box while the user types: while it holds an unknown word its text shows in
        ''' UnderlineColor. A box is joined once.
        ''' </summary>
        Public Sub CheckTyping(ByVal box As Control)
            If joined.Contains(box) Then Return
            joined.Add(box)
            Dim normal As Color = box.ForeColor
            Dim check As EventHandler = Sub()
                                            Dim unknown As Boolean = Regex.Matches(box.Text, "\w+(?:'\w+)*").Cast(Of Match).Any(Function(m) Not Known(m.Value))
                                            box.ForeColor = If(unknown, UnderlineColor, normal)
                                        End Sub
            AddHandler box.TextChanged, check
            check(box, EventArgs.Empty)
        End Sub
    End Class

End Namespace
