' Stand-in for the suite's menu program (menu.exe), which the Designer starts when it ends. It
' only shows that it was started, and from which folder.
Module menu
    Sub Main()
        Dim msg As String = "menu.exe started in " & IO.Directory.GetCurrentDirectory()
        Console.WriteLine(msg)
        System.Windows.Forms.MessageBox.Show(msg, "Menu")
    End Sub
End Module
