Imports System.Reflection
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh data folder, the main window opened as the program opens it,
''' raising a control's events as Windows Forms does, and answering the modal dialogs that the
''' code opens, from a timer, as a user would.
''' </summary>
Public Module Helpers

    ''' <summary>A new empty data folder, made the current folder as the suite runs the Designer.</summary>
    Public Function NewDataFolder() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "designer-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        ChDir(folder)
        Return folder
    End Function

    ''' <summary>The main window on letterhead 1, in a new data folder unless keepFolder.</summary>
    Public Function OpenDesigner(Optional ByVal keepFolder As Boolean = False) As Letterhead
        If Not keepFolder Then NewDataFolder()
        headnum = 1
        Dim form As New Letterhead
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Closes the main window and disposes the dialogs that the program keeps as default
    ''' instances, here on the window's thread: Mono fails to dispose a window in the finalizer.
    ''' </summary>
    Public Sub CloseDesigner(ByVal form As Letterhead)
        form.Close()
        Global.Designer.My.MyProject.Forms.PINDialog = Nothing
        Global.Designer.My.MyProject.Forms.PasswordForm = Nothing
        Global.Designer.My.MyProject.Forms.utilform = Nothing
    End Sub

    Public Sub Raise(ByVal target As Control, ByVal name As String, ByVal e As EventArgs)
        target.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>
    ''' Drags an item of the layout as the mouse does under Mono: pressed on the item at grab, moved
    ''' over the layout to drop (the item is disabled while dragged, so the layout has the moves), let
    ''' go with the release on the item itself, then moved on over the layout.
    ''' </summary>
    Public Sub Drag(ByVal form As Letterhead, ByVal item As Control, ByVal grab As Point, ByVal drop As Point)
        Raise(item, "MouseDown", Mouse(grab.X, grab.Y))
        Raise(form.DisplayPanel, "MouseMove", Mouse(drop.X, drop.Y))
        Raise(item, "MouseUp", Mouse(grab.X, grab.Y))
        Raise(form.DisplayPanel, "MouseMove", Mouse(drop.X - 40, drop.Y - 30))
    End Sub

    Public Function Mouse(ByVal x As Integer, ByVal y As Integer, Optional ByVal button As MouseButtons = MouseButtons.Left) As MouseEventArgs
        Return New MouseEventArgs(button, 1, x, y, 0)
    End Function

    ''' <summary>Types text into a box: the text changes, then the key comes up.</summary>
    Public Sub TypeInto(ByVal box As TextBox, ByVal text As String)
        box.Focus()
        box.Text = text
        Raise(box, "KeyUp", New KeyEventArgs(Keys.End))
    End Sub

    Private ReadOnly steps As New Queue(Of Action(Of Form))
    Private WithEvents dialogTimer As New Timer With {.Interval = 100}
    Private lastDialog As Form

    ''' <summary>Each step is done, in turn, to the next modal window that opens.</summary>
    Public Sub OnDialogs(ByVal ParamArray answers As Action(Of Form)())
        steps.Clear()
        For Each answer As Action(Of Form) In answers
            steps.Enqueue(answer)
        Next
        lastDialog = Nothing
        dialogTimer.Start()
    End Sub

    Private Sub dialogTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles dialogTimer.Tick
        Dim open As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Dim dialog As Form = open.LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing Or steps.Count = 0 Then Exit Sub
        If dialog Is lastDialog Then Exit Sub
        lastDialog = dialog
        ' A dialog that closes may be shown again, as the same window.
        AddHandler dialog.VisibleChanged, Sub() If Not dialog.Visible And dialog Is lastDialog Then lastDialog = Nothing
        ' Done after the tick, so that a dialog the step opens gets its own step.
        Dim thisStep As Action(Of Form) = steps.Dequeue()
        dialog.BeginInvoke(New MethodInvoker(Sub()
                                                 Try
                                                     thisStep(dialog)
                                                 Catch failed As Exception
                                                     ' A step that fails closes its dialog, so the test fails, not hangs.
                                                     Console.WriteLine(failed)
                                                     dialog.Close()
                                                 End Try
                                             End Sub))
        If steps.Count = 0 Then dialogTimer.Stop()
    End Sub

    ''' <summary>A step that clicks the dialog's button of that text.</summary>
    Public Function Click(ByVal text As String) As Action(Of Form)
        Return Sub(dialog) FindAll(Of Button)(dialog).First(Function(b) b.Visible And b.Text.Replace("&", "").Trim() = text).PerformClick()
    End Function

    ''' <summary>Types text into the dialog's first text box and presses the button.</summary>
    Public Sub Answer(ByVal dialog As Form, ByVal text As String, Optional ByVal button As String = "OK")
        FindAll(Of TextBox)(dialog).First().Text = text
        Click(button)(dialog)
    End Sub

    ''' <summary>A step that picks a file in the open-file dialog.</summary>
    Public Function ChooseFile(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   FindAll(Of ComboBox)(dialog).First(Function(c) c.Text = "").Text = path
                   ' Mono's file dialog hangs if Open is pressed while it still makes thumbnails.
                   Dim waitUntil As Date = Now.AddSeconds(1)
                   Do While Now < waitUntil
                       Application.DoEvents()
                       Threading.Thread.Sleep(10)
                   Loop
                   Click("Open")(dialog)
               End Sub
    End Function

    ''' <summary>An image file of one colour, in a folder of its own.</summary>
    Public Function ImageFile(ByVal name As String, ByVal colour As Color, ByVal width As Integer, ByVal height As Integer) As String
        Dim picture As New Bitmap(width, height)
        Graphics.FromImage(picture).Clear(colour)
        IO.Directory.CreateDirectory("pictures")
        picture.Save(IO.Path.Combine("pictures", name), Imaging.ImageFormat.Png)
        Return IO.Path.GetFullPath(IO.Path.Combine("pictures", name))
    End Function

    ''' <summary>Whether any pixel in the rectangle is dark: ink of text or a line.</summary>
    Public Function Inked(ByVal page As Bitmap, ByVal area As Rectangle) As Boolean
        For x As Integer = area.Left To area.Right - 1
            For y As Integer = area.Top To area.Bottom - 1
                If page.GetPixel(x, y).GetBrightness() < 0.4 Then Return True
            Next
        Next
        Return False
    End Function

    Public Function FindAll(Of T As Control)(ByVal parent As Control) As List(Of T)
        Dim found As New List(Of T)
        For Each child As Control In parent.Controls
            If TypeOf child Is T Then found.Add(CType(child, T))
            found.AddRange(FindAll(Of T)(child))
        Next
        Return found
    End Function

End Module
