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

End Class
