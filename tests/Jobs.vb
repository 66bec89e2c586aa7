''' <summary>One test for each job of PelviRel, then the rules that the jobs rest on.</summary>
Public Class Jobs

    ''' <summary>The start, and the ribbon's three ways in: a tab's button, a start-menu entry, a shortcut.</summary>
    Public Shared Sub StartShowsTheEditorWithItsRibbon()
        Check(Function() Editor.Text = "PelviRel" AndAlso Application.OpenForms(0) Is Editor, "the main window titled PelviRel")
        Dim ribbon = Find(Editor, "RibbonControl1")
        Check(Function() String.Join(",", ribbon.Controls.OfType(Of ToolStrip)().Single().Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text)) = "&Archivo,File,Edit,Format", "the start button and the tabs")
        Check(Function() Find(Editor, "Label1").Text = "Lines:" AndAlso Find(Editor, "Label2").Text = "Charachters:", "the labels")
        Choose("Edit")
        Check(Function() Find(Editor, "RibbonPanel2").Visible AndAlso Not Find(Editor, "RibbonPanel1").Visible, "the Edit tab shown")
        Choose("Replace")
        Answer("Replace", "Cancel")
        Choose("Archivo > &About PelviRel.INC")
        Answer("About PelviRel", "Ok")
        Keys("key ctrl+f")
        Answer("Search...", "Cancel")
    End Sub

    ''' <summary>The About box shows its image, is dragged by its panel, and Ok closes it.</summary>
    Public Shared Sub AboutShowsItsImageMovesByItsPanelAndOkCloses()
        Choose("Archivo > &About PelviRel.INC")
        Dim about = Dialog("About PelviRel")
        Check(Function() DirectCast(Find(about, "ReflectionImage1"), PictureBox).Image IsNot Nothing, "the About image")
        Dim before = Ui(Function() about.Location)
        ' The panel's bottom right corner: no control of its own covers it.
        Dim grip = Ui(Function() Find(about, "GroupPanel1").PointToScreen(New Point(about.ClientSize.Width - 10, about.ClientSize.Height - 5)))
        X("mousemove " & grip.X & " " & grip.Y & " mousedown 1")
        X("mousemove " & grip.X + 40 & " " & grip.Y + 30)
        X("mouseup 1")
        Check(Function() about.Location = before + New Size(40, 30), "the About box dragged")
        Press(about, "Ok")
        Check(Function() Not about.Visible, "the About box closed")
    End Sub

    ''' <summary>A right-click in the editor shows ContextMenu1; its items act on the editor's text.</summary>
    Public Shared Sub RightClickMenuActsOnTheEditor()
        Type("abc")
        Dim menu = Ui(Function() Text.ContextMenu)
        Dim shown = False
        Ui(Sub() AddHandler menu.Popup, Sub() shown = True)
        Keys("click 3")
        Wait(Function() shown, "the menu shown by a right-click")
        Keys("key Escape")
        Dim choose = Sub(item As String) Ui(Sub() menu.MenuItems.Cast(Of MenuItem)().First(Function(i) i.Text = item).PerformClick())
        choose("Undo")
        Check(Function() Text.Text = "", "the typing undone")
        Type("abc")
        choose("Select All")
        Check(Function() Text.SelectionLength = 3, "all selected")
        choose("Copy")
        Ui(Sub() Text.Select(3, 0))
        choose("Paste")
        ' Mono's RichTextBox ends pasted rich text with a line break of its own.
        Check(Function() Text.Text.TrimEnd() = "abcabc", "the copy pasted")
        Ui(Sub() Text.Select(0, 3))
        choose("Cut")
        Check(Function() Text.Text.TrimEnd() = "abc", "the selection cut")
    End Sub

    ''' <summary>Find selects the first match and keeps its text for Replace; absent text selects nothing.</summary>
    Public Shared Sub FindSelectsTheFirstMatchForReplace()
        Type("one two two")
        Choose("Edit")
        Choose("Find")
        Input("Search...", "six")
        Check(Function() Text.SelectionStart = 11 AndAlso Text.SelectionLength = 0, "the selection unchanged")
        Keys("key ctrl+f")
        Input("Search...", "two")
        Check(Function() Text.SelectionStart = 4 AndAlso Text.SelectionLength = 3, "the first match selected")
        Keys("key ctrl+r")
        Check(Function() Find(Dialog("Replace"), "TextBoxX1").Text = "two", "the Replace dialog opened with it")
    End Sub

    ''' <summary>
    ''' After a Cancel, Replace All replaces every match, also when the replacement holds the
    ''' search text, and reports the count; a search text that is absent is reported too.
    ''' </summary>
    Public Shared Sub ReplaceAllReplacesEveryMatchAndCountsThem()
        Type("one two one")
        Choose("Edit")
        Choose("Replace")
        Answer("Replace", "Cancel")
        Keys("key ctrl+r")
        Dim replace = Dialog("Replace")
        Fill(replace, "TextBoxX1", "one")
        Fill(replace, "TextBoxX2", "one one")
        Press(replace, "Replace All")
        Dim report = Dialog(" Ha finalizado Reemplazar todo")
        Check(Function() Message(report).Contains("Encontrado y reemplazado: 2 palabra."), "the count")
        Check(Function() Text.Text = "one one two one one", "every match replaced")
        Answer(" Ha finalizado Reemplazar todo", "OK")
        Check(Function() replace.Text = "Find/Search y Replace - Replaced: 2Word", "the title counts what was replaced")
        Fill(replace, "TextBoxX1", "six")
        Press(replace, "Replace All")
        Answer("Not Found", "OK")
        Check(Function() replace.Text = "Find/Search y Replace - Replaced: 0Word", "the title counts nothing")
    End Sub

    ''' <summary>
    ''' Find Next goes on from one past the match start, and at the end offers to start again from the
    ''' top; in a text shortened since, it searches again instead of failing.
    ''' </summary>
    Public Shared Sub FindNextGoesOnAndStartsAgainFromTheTop()
        Type("aaa")
        Keys("key ctrl+r")
        Dim replace = Dialog("Replace")
        Fill(replace, "TextBoxX1", "aa")
        For Each first As Integer In {0, 1}
            Press(replace, "Find Next")
            Check(Function() Text.SelectionStart = first AndAlso Text.SelectionLength = 2, "the match at " & first)
        Next
        Press(replace, "Find Next")
        Answer("Text Not Found", "Yes")
        Press(replace, "Find Next")
        Check(Function() Text.SelectionStart = 0 AndAlso Text.SelectionLength = 2, "the first match again")
        Answer("Replace", "Cancel")
        Ui(Sub() Text.Text = "")
        Keys("key ctrl+r")
        replace = Dialog("Replace")
        Fill(replace, "TextBoxX1", "a")
        Press(replace, "Find Next")
        Answer("Text Not Found", "No")
    End Sub

    ''' <summary>Replace changes only a selection equal to the search text; Match Case decides what is equal.</summary>
    Public Shared Sub ReplaceChangesOnlyTheSearchTextAsMatchCaseSays()
        Type("One one")
        Keys("key ctrl+r")
        Dim replace = Dialog("Replace")
        Fill(replace, "TextBoxX1", "one")
        Fill(replace, "TextBoxX2", "x")
        Dim matchCase = DirectCast(Find(replace, "CheckBoxX1"), CheckBox)
        For Each checked In {True, False}
            Ui(Sub() matchCase.Checked = checked)
            Ui(Sub() Text.Select(0, 3))
            Press(replace, "Replace")
            Check(Function() Text.Text = If(checked, "One one", "x one"), "Replace with Match Case " & checked)
        Next
    End Sub

    ''' <summary>Find Next needs the search text; Replace and Replace All need both fields.</summary>
    Public Shared Sub ReplaceButtonsNeedTextInTheFields()
        Keys("key ctrl+r")
        Dim replace = Dialog("Replace")
        Dim states = Function() String.Join(",", {"Button2", "Button3", "Button4"}.Select(Function(b) Find(replace, b).Enabled))
        Check(Function() states() = "False,False,False", "all disabled at first")
        Fill(replace, "TextBoxX1", "a")
        Check(Function() states() = "True,False,False", "Find Next enabled")
        Fill(replace, "TextBoxX2", "b")
        Check(Function() states() = "True,True,True", "all enabled")
        Fill(replace, "TextBoxX1", "")
        Check(Function() states() = "False,False,False", "all disabled again")
    End Sub

    ''' <summary>Open loads a chosen file as text and remembers it; Save then writes over it as it is.</summary>
    Public Shared Sub OpenLoadsAFileThatSaveWritesOver()
        Dim path = TempFile("open.txt")
        IO.File.WriteAllText(path, "first" & vbLf & "second")
        Choose("Open...")
        FileName("Select Document.", path, "Open")
        Check(Function() Text.Text = "first" & vbLf & "second" AndAlso Not Text.Modified, "the file loaded")
        Type("!")
        Choose("Save...")
        Wait(Function() IO.File.ReadAllText(path) = Text.Text, "the file written over")
    End Sub

    ''' <summary>
    ''' Open asks to save modified text first: Cancel keeps all, No goes on to the file dialog. With
    ''' no file chosen, Save asks for a name each time and writes the text with a line break added;
    ''' Cancel there writes nothing.
    ''' </summary>
    Public Shared Sub OpenAsksFirstAndSaveWithoutAFileAsksForAName()
        Type("abc")
        Choose("Archivo > &Open...")
        Answer("Save Document?", "Cancel")
        Keys("key ctrl+o")
        Answer("Save Document?", "No")
        Answer("Select Document", "Cancel")
        Dim path = TempFile("saved.txt")
        Keys("key ctrl+s")
        FileName("Save As", path, "Save")
        Wait(Function() IO.File.Exists(path) AndAlso IO.File.ReadAllText(path) = "abc" & vbCrLf, "the text saved by PrintLine")
        Check(Function() Text.Text = "abc" AndAlso Not Text.Modified, "the text kept, no longer modified")
        Type("d")
        Choose("Archivo > &Save...")
        Answer("Save As", "Cancel")
        Check(Function() Text.Modified AndAlso IO.File.ReadAllText(path) = "abc" & vbCrLf, "Cancel writes nothing, the text still modified")
    End Sub

    ''' <summary>New asks to save modified text: Cancel keeps it, Yes saves it and clears it, No clears it.</summary>
    Public Shared Sub NewAsksToSaveModifiedText()
        Type("abc")
        Choose("New")
        Answer("Save Document?", "Cancel")
        Dim path = TempFile("new.txt")
        Keys("key ctrl+n")
        Answer("Save Document?", "Yes")
        FileName("Save As", path, "Save")
        Wait(Function() IO.File.Exists(path) AndAlso IO.File.ReadAllText(path) = "abc" & vbCrLf, "the text saved first")
        Check(Function() Text.Text = "" AndAlso Not Text.Modified, "then cleared")
        Type("abc")
        Choose("Archivo > &New")
        Answer("Save Document?", "No")
        Check(Function() Text.Text = "", "the text cleared")
    End Sub

    ''' <summary>Save As writes the text as it is, and Save then writes over the name it chose.</summary>
    Public Shared Sub SaveAsWritesTheTextAsItIs()
        Type("abc")
        Dim path = TempFile("as.txt")
        Choose("Save As...")
        FileName("Save As...", path, "Save")
        Wait(Function() IO.File.Exists(path) AndAlso IO.File.ReadAllText(path) = "abc", "the text written")
        Check(Function() Not Text.Modified, "the text no longer modified")
        Type("d")
        Choose("Archivo > Save As...")
        FileName("Seleccionar el documento.", path & "2", "Save")
        Wait(Function() IO.File.Exists(path & "2") AndAlso IO.File.ReadAllText(path & "2") = "abcd", "the text written under the other name")
    End Sub

    ''' <summary>Print shows the print dialog and leaves the text as it is, after OK and after Cancel.</summary>
    Public Shared Sub PrintShowsItsDialogAndLeavesTheText()
        Type("abc")
        Choose("Print")
        Answer("Print", "OK")
        Check(Function() Text.Text = "abc", "the text kept after OK")
        Keys("key ctrl+p")
        Answer("Print", "Cancel")
        Check(Function() Text.Text = "abc", "the text kept after Cancel")
    End Sub

    ''' <summary>Page Setup shows its dialog, from the File tab and from the start menu.</summary>
    Public Shared Sub PageSetupShowsItsDialog()
        Choose("Page Setup")
        Answer("Page Setup", "OK")
        Choose("Archivo > Page Setup")
        Answer("Page Setup", "Cancel")
    End Sub

    ''' <summary>Close offers to save modified text: Cancel keeps the window, No closes it.</summary>
    Public Shared Sub CloseOffersToSaveModifiedText()
        Type("abc")
        Choose("Close")
        Answer("Save Document?", "Cancel")
        Check(Function() Editor.Visible AndAlso Text.Text = "abc", "the window kept")
        Choose("Archivo > &Close")
        Answer("Save Document?", "No")
        Wait(Function() Editor.IsDisposed, "the window closed")
    End Sub

    ''' <summary>
    ''' The window's close box offers the same: Yes saves the text first, then closes; Cancel in the
    ''' save dialog keeps the window.
    ''' </summary>
    Public Shared Sub TheCloseBoxSavesOnYes()
        Type("abc")
        Keys("key alt+F4")
        Answer("Save Document?", "Yes")
        Answer("Save As", "Cancel")
        Check(Function() Editor.Visible AndAlso Text.Modified, "the window kept, the text unsaved")
        Keys("key alt+F4")
        Answer("Save Document?", "Yes")
        Dim path = TempFile("closed.txt")
        FileName("Save As", path, "Save")
        Wait(Function() Editor.IsDisposed AndAlso IO.File.ReadAllText(path) = "abc" & vbCrLf, "the text saved and the window closed")
    End Sub

    ''' <summary>The font chosen in the font dialog applies to the whole editor.</summary>
    Public Shared Sub FontAppliesToTheEditor()
        Choose("Format")
        Choose("Font")
        Dim font = Dialog("Font")
        Ui(Sub() All(font).OfType(Of ListBox)().First(Function(l) l.Items.Contains("20")).SelectedItem = "20")
        Answer("Font", "OK")
        Check(Function() Text.Font.Size = 20, "the font's size")
    End Sub

    ''' <summary>The colour chosen in the colour dialog becomes the editor's text colour.</summary>
    Public Shared Sub ColorAppliesToTheText()
        Choose("Format")
        Choose("Color")
        Dim color = Dialog("Color")
        ' A base colour's swatch, clicked; Mono keeps its colour in a field of the swatch.
        Dim colorOf = Function(c As Control) DirectCast(c.GetType().GetField("internalcolor", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(c), Color)
        Dim swatch = Ui(Function() All(color).Where(Function(c) c.GetType().Name = "SmallColorControl").First(Function(c) colorOf(c).ToArgb() = Drawing.Color.Red.ToArgb()))
        Dim p = Ui(Function() swatch.PointToScreen(New Point(swatch.Width \ 2, swatch.Height \ 2)))
        X("mousemove " & p.X & " " & p.Y & " click 1")
        Answer("Color", "OK")
        Check(Function() Text.ForeColor.ToArgb() = Drawing.Color.Red.ToArgb(), "red text")
    End Sub

    ''' <summary>Undo and Redo, and Select All, from the Edit tab and their shortcuts.</summary>
    Public Shared Sub UndoRedoAndSelectAll()
        Type("abc")
        Choose("Edit")
        Choose("Undo")
        Check(Function() Text.Text = "", "the typing undone")
        Choose("Redo")
        Check(Function() Text.Text = "abc", "the typing redone")
        Keys("key ctrl+z")
        Check(Function() Text.Text = "", "the typing undone by Ctrl+Z")
        Type("abc")
        Choose("Select All")
        Check(Function() Text.SelectionLength = 3, "all selected")
        Ui(Sub() Text.Select(1, 0))
        Keys("key ctrl+e")
        Check(Function() Text.SelectionLength = 3, "all selected by Ctrl+E")
    End Sub

    ''' <summary>Cut, Copy and Paste from the Edit tab and by their shortcuts, each acting once.</summary>
    Public Shared Sub CutCopyAndPaste()
        ' Mono's RichTextBox ends pasted rich text with a line break of its own.
        Dim plain = Function() Text.Text.Replace(vbLf, "")
        Type("abc")
        Choose("Edit")
        Ui(Sub() Text.Select(0, 1))
        Choose("Copy")
        Ui(Sub() Text.Select(3, 0))
        Keys("key ctrl+v")
        Check(Function() plain() = "abca", "pasted once")
        Ui(Sub() Text.Text = "abc")
        Ui(Sub() Text.Select(0, 1))
        Choose("Cut")
        Check(Function() Text.Text = "bc", "cut")
        Ui(Sub() Text.Select(0, 1))
        Keys("key ctrl+c")
        Ui(Sub() Text.Select(2, 0))
        Choose("Paste")
        Check(Function() plain() = "bcb", "the copy pasted")
        Ui(Sub() Text.Text = "abc")
        Ui(Sub() Text.Select(0, 2))
        Keys("key ctrl+x")
        Check(Function() Text.Text = "c", "cut by Ctrl+X")
    End Sub

    ''' <summary>Time, Day, and Time and Day put the time, the MM-dd-yyyy date, or both at the caret.</summary>
    Public Shared Sub TimeAndDayGoInAtTheCaret()
        Type("abc ")
        Choose("Format")
        Dim today = Date.Now.ToString("MM-dd-yyyy")
        Choose("Day")
        Check(Function() Text.Text = "abc " & today, "the date after the text")
        Dim now = Function(time As String) Math.Abs((Date.Parse(time) - Date.Now).TotalMinutes) < 1
        Choose("Time and Day")
        Check(Function() Text.Text.StartsWith("abc " & today) AndAlso Text.Text.EndsWith(" ---- " & today) AndAlso now(Text.Text.Substring(14).Replace(" ---- " & today, "")), "the time and the date after it")
        Dim rest = Ui(Function() Text.Text.Substring(4))
        Ui(Sub() Text.Select(0, 4))
        Choose("Time")
        Check(Function() Text.Text.EndsWith(rest) AndAlso now(Text.Text.Substring(0, Text.TextLength - rest.Length)), "the time in place of the selection")
    End Sub

    ''' <summary>The labels count the lines and characters as the text changes.</summary>
    Public Shared Sub LinesAndCharactersFollowTheText()
        Type("a")
        Keys("key Return")
        Type("b")
        Check(Function() Find(Editor, "Label1").Text = "Lines : 2" AndAlso Find(Editor, "Label2").Text = "Charachters : 3", "2 lines and 3 characters")
    End Sub

End Class
