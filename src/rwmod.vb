''' <summary>
''' The suite's shared routines: fixed-length records in the data files of the current folder,
''' starting another program of the suite, help pages and panel borders.
''' </summary>
Module rwmod

    '   *******************************************************************************
    '   Name:       loadprogram
    '   Calls       non
    '   Purpose:    Starts another program of the suite from this program's folder, in the
    '               current (data) folder. The Designer passes 0, 0: a normal window, not
    '               waited for.
    '   Variables:  non returned
    '   *******************************************************************************
    Public Sub loadprogram(ByVal progname As String, ByVal winstyle As Integer, ByVal waitflag As Integer)
        Dim prog As New Process
        prog.StartInfo.FileName = IO.Path.Combine(My.Application.Info.DirectoryPath, progname)
        prog.StartInfo.WorkingDirectory = CurDir()
        prog.StartInfo.UseShellExecute = False
        prog.Start()
    End Sub

    ''' <summary>
    ''' Reads record recnum of a setup file into pinSetup0 or CompSetup0, chosen by the record
    ''' length. The file is looked for in the current folder (folder 0) as file number filenum. A
    ''' record that is not in the file reads as blank.
    ''' </summary>
    Public Sub loadone(ByVal filename As String, ByVal folder As Integer, ByVal recnum As Integer, ByVal filenum As Integer, ByVal reclen As Integer)
        If reclen = pinsetupln Then
            pinSetup0 = New pinSetup
            getrecord(filename, recnum, filenum, reclen, pinSetup0)
        Else
            CompSetup0 = New CompSetup
            getrecord(filename, recnum, filenum, reclen, CompSetup0)
        End If
    End Sub

    ''' <summary>Writes pinSetup0 or CompSetup0 back as loadone reads it.</summary>
    Public Sub saveone(ByVal filename As String, ByVal folder As Integer, ByVal recnum As Integer, ByVal filenum As Integer, ByVal reclen As Integer)
        If reclen = pinsetupln Then
            putrecord(filename, recnum, filenum, reclen, pinSetup0)
        Else
            putrecord(filename, recnum, filenum, reclen, CompSetup0)
        End If
    End Sub

    ''' <summary>Reads one record of a Random-access file; a record past its end leaves rec as it is.</summary>
    Public Sub getrecord(ByVal filename As String, ByVal recnum As Integer, ByVal filenum As Integer, ByVal reclen As Integer, ByRef rec As ValueType)
        FileOpen(filenum, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Shared, reclen)
        If LOF(filenum) >= recnum * reclen Then FileGet(filenum, rec, recnum)
        FileClose(filenum)
    End Sub

    Public Sub putrecord(ByVal filename As String, ByVal recnum As Integer, ByVal filenum As Integer, ByVal reclen As Integer, ByVal rec As ValueType)
        FileOpen(filenum, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Shared, reclen)
        FilePut(filenum, rec, recnum)
        FileClose(filenum)
    End Sub

    '   *******************************************************************************
    '   Name:       loadhelp
    '   Calls       non
    '   Purpose:    Opens a help page shipped beside the program
    '   Variables:  non returned
    '   *******************************************************************************
    Public Sub loadhelp(ByVal page As String)
        Dim path As String = IO.Path.Combine(My.Application.Info.DirectoryPath, page)
        ' Mono opens no document by itself; the desktop's opener does.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", """" & path & """")
        Else
            Process.Start(path)
        End If
    End Sub

    '   *******************************************************************************
    '   Name:       panborder
    '   Calls       non
    '   Purpose:    Draws a one pixel border of the colour r, g, b round a panel being painted
    '   Variables:  non returned
    '   *******************************************************************************
    Public Sub panborder(ByVal sender As Object, ByVal e As PaintEventArgs, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer)
        Using pen As New Pen(Color.FromArgb(r, g, b))
            e.Graphics.DrawRectangle(pen, 0, 0, sender.Width - 1, sender.Height - 1)
        End Using
    End Sub

End Module
