''' <summary>
''' Runs the main window in a process of its own for the jobs that end the program: the test
''' starts this assembly with "ok", and it types a name and presses OK as a user does.
''' </summary>
Module Driver
    Sub Main(ByVal args As String())
        Dim form As Letterhead = OpenDesigner(keepFolder:=True)
        TypeInto(form.NameBox, "Saved on OK")
        If args(0) = "ok" Then form.SaveBut.PerformClick()
    End Sub
End Module
