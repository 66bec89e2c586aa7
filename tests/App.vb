Imports System.Threading

''' <summary>The running program, driven as its user drives it.</summary>
Module App
    ''' <summary>The main form that the program's start shows: the default instance of Form1.</summary>
    Public Editor As PelviRel.Form1
    Public Text As RichTextBox

    ''' <summary>Starts PelviRel through its own entry point (My.Application) and waits for its window.</summary>
    Sub Start()
        Dim ui As New Thread(Sub() GetType(PelviRel.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}))
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Editor = Wait(Function() Application.OpenForms.OfType(Of PelviRel.Form1)().FirstOrDefault(Function(f) f.IsHandleCreated AndAlso f.Visible), "the main window")
        Text = DirectCast(Find(Editor, "RichTextBox1"), RichTextBox)
    End Sub

    ''' <summary>Runs on the program's UI thread and returns the result; Nothing once the window has closed.</summary>
    Function Ui(Of T)(f As Func(Of T)) As T
        Try
            Return DirectCast(Editor.Invoke(f), T)
        Catch ex As InvalidOperationException When Editor.IsDisposed
            Return Nothing
        End Try
    End Function

    Sub Ui(a As Action)
        Ui(Function()
               a()
               Return True
           End Function)
    End Sub

    ''' <summary>Polls until the value is there (not Nothing, not False); fails after 15 seconds.</summary>
    Function Wait(Of T)(f As Func(Of T), what As String) As T
        Dim deadline = Date.Now.AddSeconds(15)
        Do
            Dim value = f()
            If value IsNot Nothing AndAlso Not Equals(value, False) Then Return value
            If Date.Now > deadline Then Throw New Exception("timed out waiting for " & what)
            Thread.Sleep(50)
        Loop
    End Function

    Sub Check(condition As Func(Of Boolean), what As String)
        Wait(Function() Ui(condition), what)
    End Sub

    Function Find(parent As Control, name As String) As Control
        Return Ui(Function() parent.Controls.Find(name, True).First())
    End Function

    Function All(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(k) {k}.Concat(All(k)))
    End Function

    ''' <summary>
    ''' Clicks the ribbon's item with this text, as a user does: a tab, a button of the shown tab,
    ''' or, after "Archivo >", an entry of the start menu. Returns at once, since a dialog may open.
    ''' </summary>
    Sub Choose(item As String)
        Editor.BeginInvoke(Sub()
                               Dim ribbon = Editor.Controls.Find("RibbonControl1", True)(0)
                               Dim entries = All(ribbon).OfType(Of ToolStrip)().Where(Function(s) s.Visible).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)())
                               If item.StartsWith("Archivo > ") Then
                                   Dim start = DirectCast(entries.First(Function(e) e.Text = "&Archivo"), ToolStripDropDownButton)
                                   start.ShowDropDown()
                                   entries = start.DropDownItems.Cast(Of ToolStripItem)()
                                   item = item.Substring(10)
                               End If
                               entries.First(Function(e) e.Text = item).PerformClick()
                           End Sub)
        Ui(Sub() Application.DoEvents())
    End Sub

    ''' <summary>Sends mouse and keyboard input through the X server, as a user's hands do.</summary>
    Sub X(xdotoolArgs As String)
        Process.Start("xdotool", xdotoolArgs).WaitForExit()
        Thread.Sleep(300)
    End Sub

    ''' <summary>Sends keys (xdotool's "key ..." or "type ...") with the pointer over the editor.</summary>
    Sub Keys(xdotoolArgs As String)
        Dim centre = Ui(Function() Text.PointToScreen(New Point(Text.Width \ 2, Text.Height \ 2)))
        X("mousemove " & centre.X & " " & centre.Y & " " & xdotoolArgs)
    End Sub

    ''' <summary>Types into the editor; it counts as modified, as after any typing.</summary>
    Sub Type(s As String)
        Dim length = Ui(Function() Text.TextLength) + s.Length
        Ui(Sub() Text.Focus())
        Keys("type """ & s & """")
        Check(Function() Text.TextLength = length, "the typed text")
    End Sub

    ''' <summary>Waits for an open dialog with this title.</summary>
    Function Dialog(title As String) As Form
        Return Wait(Function() Ui(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = title AndAlso f.Visible)), "the dialog " & title)
    End Function

    ''' <summary>Clicks the dialog's button with this text.</summary>
    Sub Press(dialog As Form, button As String)
        Editor.BeginInvoke(Sub() All(dialog).OfType(Of Button)().First(Function(b) b.Text = button).PerformClick())
        Ui(Sub() Application.DoEvents())
    End Sub

    ''' <summary>Closes the dialog with this title by its button, and waits until it has closed.</summary>
    Sub Answer(title As String, button As String)
        Dim d = Dialog(title)
        Press(d, button)
        Wait(Function() Editor.IsDisposed OrElse Ui(Function() Not d.Visible AndAlso Not d.Modal), title & " closed")
    End Sub

    ''' <summary>Fills in a file dialog's name field and presses its OK button (Save or Open).</summary>
    Sub FileName(title As String, path As String, button As String)
        Dim d = Dialog(title)
        Ui(Sub() All(d).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path)
        Answer(title, button)
    End Sub

    ''' <summary>Sets the text of the dialog's text box with this name.</summary>
    Sub Fill(dialog As Form, box As String, value As String)
        Ui(Sub() Find(dialog, box).Text = value)
    End Sub

    ''' <summary>Answers an InputBox: types the value into it and presses OK.</summary>
    Sub Input(title As String, value As String)
        Dim d = Dialog(title)
        Ui(Sub() All(d).OfType(Of TextBox)().First().Text = value)
        Answer(title, "OK")
    End Sub

    ''' <summary>The text that a message box shows (Mono draws it, so it is read from the box's fields).</summary>
    Function Message(box As Form) As String
        Return String.Join(" ", box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) f.GetValue(box)))
    End Function

    Function TempFile(name As String) As String
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "pelvirel-tests-" & Process.GetCurrentProcess().Id)
        IO.Directory.CreateDirectory(dir)
        Return IO.Path.Combine(dir, name)
    End Function
End Module
