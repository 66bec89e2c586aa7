''' <summary>One test for each job of PelviRel (../shared/JOBS.md), then the rules that the jobs rest on.</summary>
Public Class Jobs

    ''' <summary>Job 1, and the ribbon's three ways in: a tab's button, a start-menu entry, a shortcut.</summary>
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

    ''' <summary>Job 18: the About box shows its image, is dragged by its panel, and Ok closes it.</summary>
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

    ''' <summary>Job 19: a right-click in the editor shows ContextMenu1; its items act on the editor's text.</summary>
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

    ''' <summary>Job 12: Find selects the first match and keeps its text for Replace; absent text selects nothing.</summary>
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
    ''' Job 13: after a Cancel, Replace All replaces every match, also when the replacement holds the
    ''' search text, and reports the count; a search text that is absent is reported too.
    ''' </summary>
    Public Shared Sub ReplaceAllReplacesEveryMatchAndCountsThem()
        Type("one two one")
        Choose("Edit")
        Choose("Replace")
        Answer("Replace", "Cancel")
        Check(Function() Closed("Replace"), "the dialog closed")
        Keys("key ctrl+r")
        Dim replace = Dialog("Replace")
        Fill(replace, "TextBoxX1", "one")
        Fill(replace, "TextBoxX2", "one one")
        Press(replace, "Replace All")
        Dim report = Dialog(" Ha finalizado Reemplazar todo")
        Check(Function() Message(report).Contains("Encontrado y reemplazado: 2 palabra."), "the count")
        Check(Function() Text.Text = "one one two one one", "every match replaced")
        Press(report, "OK")
        Fill(replace, "TextBoxX1", "six")
        Press(replace, "Replace All")
        Answer("Not Found", "OK")
    End Sub

    ''' <summary>Find Next goes on from one past the match start, and at the end offers to start again from the top.</summary>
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

    ''' <summary>Jobs 3 and 4: Open loads a chosen file as text and remembers it; Save then writes over it as it is.</summary>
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
    ''' no file chosen, Save asks for a name each time and writes the text with a line break added.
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
        Choose("Archivo > &Save...")
        Answer("Save As", "Cancel")
    End Sub

End Class
