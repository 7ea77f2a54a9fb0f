''' <summary>
''' Asks for the Master PIN before the PIN numbers can be changed. The caller sets password to 1;
''' a wrong PIN or Cancel sets it to 0. A Master PIN of 0 means no PIN is set, and the form lets
''' the user through without asking.
''' </summary>
Public Class PasswordForm

    Private Sub PasswordForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        loadone("pinSetup" + computer + ".fil", 0, 1, 26, pinsetupln)
        PinBox.Text = ""
        PinBox.Focus()
        If Val(pinSetup0.pinMaster0) = 0 Then Close()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If Trim(PinBox.Text) <> Trim(pinSetup0.pinMaster0) Then
            Beep()
            password = 0
        End If
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        password = 0
        Close()
    End Sub

End Class
