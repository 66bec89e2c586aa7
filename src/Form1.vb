''' <summary>
''' Turns the form into a plain-text editor around RichTextBox1, with toolbar buttons and menu items
''' that load text from a file, write it back, clear it, and run clipboard, undo, search, font,
''' color and print-setup actions. The fields savedToFile and savedFilename are state shared between
''' handlers: loading through an OpenFileDialog, or writing through a freshly created
''' SaveFileDialog, records the path and sets the flag, and the plain save handlers then write to
''' that path without asking. Clearing the buffer, or saving through SaveFileDialog1 after the
''' prompt in a New or Open handler, sets the flag back to False. RichTextBox1.Modified is the dirty
''' marker that the clearing, loading and closing paths check before offering the Yes/No/Cancel save
''' prompt. Any text change enables Timer1, whose ticks refresh the line and character counts, and
''' the MenuItem handlers forward to the ToolStrip items through PerformClick.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Set to True only by a load through an OpenFileDialog or a write through a new
    ''' SaveFileDialog; the SaveFileDialog1 paths leave it as it is, so until one of those runs, the
    ''' save handlers keep asking for a name.
    ''' </summary>
    Private savedToFile As Boolean = False        'A flag to indicate whether or not the file has been saved
    ''' <summary>
    ''' Read only while savedToFile is True. Clearing the flag does not clear this path, so an older
    ''' name stays here unused until a later load or save-as writes a new one.
    ''' </summary>
    Private savedFilename As String = ""           'The name of the file that the buffer has been saved with
    ''' <summary>
    ''' Overwritten with the user's input on each search, so it only ever holds the most recent
    ''' search text.
    ''' </summary>
    Public searchString As String = DBNull.Value.ToString 'Used for searching through the buffer

    ''' <summary>
    ''' Runs for every close of the form, including the Me.Close calls from ButtonItem7 and
    ''' ButtonItem18. Setting e.Cancel keeps the form open; leaving it unset lets the close go
    ''' ahead.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If RichTextBox1.Modified Then
            ' The result goes into the form's own DialogResult property, not a local variable, and
            ' the If chain below reads it back from there.
            DialogResult = MessageBox.Show("The document has been modified. Dou you Want to save now?", "Save Document?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

            If DialogResult = Windows.Forms.DialogResult.Yes Then
                '*******************************************************************************************************
                ' save file 
                SaveFileDialog1.Filter = "txt (*.txt|*.txt"
                ' SaveFileDialog1 is a form field, so FileName keeps the last name chosen through
                ' it, also after Cancel. The write therefore depends on the dialog's return value,
                ' and Cancel there keeps the form open with the text unsaved.
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' FileOpen in Output mode creates the file or truncates an existing one.
                    ' PrintLine writes a line terminator after the text, so a file saved this way
                    ' ends with one more line break than the StreamWriter saves write.
                    FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)        'Open the file for output
                    PrintLine(1, RichTextBox1.Text)        'Write the contents of the RichTextBox to the file
                    FileClose(1)        'Close the file for output

                Else
                    e.Cancel = True
                End If
                '*******************************************************************************************************
            ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                '************************************************************************************************************
                '    No save action
                '************************************************************************************************************
            Else
                ' Cancel on the prompt, or closing the prompt box, which reports Cancel as well,
                ' keeps the form and its text as they are.
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        ' Same steps as ButtonItem10_Click. After Yes the box is cleared once the text is saved,
        ' and No clears it at once. Cancel leaves the text and the flags as they were.
        If RichTextBox1.Modified Then

            ' Same prompt and default button as in Form1_FormClosing, so pressing Enter means Yes.
            DialogResult = MessageBox.Show("The document has been modified.Dou you Want to save now?", "Save Document?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

            If DialogResult = Windows.Forms.DialogResult.Yes Then
                '*******************************************************************************************************
                ' save file 
                SaveFileDialog1.Filter = "txt (*.txt|*.txt"
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)        'Open the file for output
                    PrintLine(1, RichTextBox1.Text)        'Write the contents of the RichTextBox to the file
                    FileClose(1)        'Close the file for output
                    ' If the save dialog is cancelled the text stays in the box, but savedToFile
                    ' is still set to False once this If ends.
                    RichTextBox1.Clear()        'Clear the contents of the buffer once they are saved

                End If
                '*******************************************************************************************************
                savedToFile = False
            ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                RichTextBox1.Clear()        'Clear the contents of the buffer 
                savedToFile = False
            End If
        Else
            ' An unmodified buffer is cleared without any prompt.
            RichTextBox1.Clear()        'Clear the contents of the buffer 
            savedToFile = False
        End If
    End Sub

    ''' <summary>
    ''' Loads a file into the box. On Yes the handler only writes the current text and ends, so no
    ''' file is opened in that click. Nothing here resets Modified after that write, so the next
    ''' click prompts again.
    ''' </summary>
    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        If RichTextBox1.Modified Then
            DialogResult = MessageBox.Show("The document has been modified.Dou you Want to save now?", "Save Document?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            ' Cancel matches neither branch and leaves the text, the flags and the file untouched.
            If DialogResult = Windows.Forms.DialogResult.Yes Then
                '*******************************************************************************************************
                ' save file 
                SaveFileDialog1.Filter = "txt (*.txt|*.txt"
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)        'Open the file for output
                    PrintLine(1, RichTextBox1.Text)        'Write the contents of the RichTextBox to the file
                    FileClose(1)        'Close the file for output

                End If
                '*******************************************************************************************************
                savedToFile = False
            ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                ' ------------------------------------------------------------------------------
                ' OPEN 

                Dim myOpenDlg As OpenFileDialog = New OpenFileDialog()

                ' Each description|pattern pair is one choice in the type list. The first pair
                ' combines .doc and .txt through the semicolon, and the second shows every file.
                myOpenDlg.Filter = "Text Files (*.doc, *.txt)|*.doc;*.txt|All Files (*.*)|*.*"

                myOpenDlg.Title = "Select Document"

                myOpenDlg.DefaultExt = ".txt"

                ' With AddExtension False, a name typed without an extension is used as it stands.
                myOpenDlg.AddExtension = False

                If myOpenDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then

                    ' Passing True lets a byte order mark at the start of the file choose the
                    ' encoding. Without a mark, StreamReader reads the file as UTF-8.
                    Dim sr As System.IO.StreamReader = New System.IO.StreamReader(myOpenDlg.FileName, True)

                    RichTextBox1.Text = sr.ReadToEnd()

                    ' Modified is cleared after the new text is in place, so the loaded content
                    ' counts as unchanged until the user edits it.
                    RichTextBox1.Modified = False
                    ' With the flag and path recorded, the save buttons write straight back to
                    ' this file without showing a dialog.
                    savedToFile = True
                    savedFilename = myOpenDlg.FileName

                    myOpenDlg.Dispose()
                    sr.Close()
                    sr.Dispose()

                End If
                ' ------------------------------------------------------------------------------
            End If
        Else
            ' ------------------------------------------------------------------------------
            ' OPEN 

            Dim myOpenDlg As OpenFileDialog = New OpenFileDialog()

            ' The buffer has no unsaved edits, so the file dialog opens at once, with the same
            ' settings and steps as the No branch above.
            myOpenDlg.Filter = "Text Files (*.doc, *.txt)|*.doc;*.txt|All Files (*.*)|*.*"

            myOpenDlg.Title = "Select Document"

            myOpenDlg.DefaultExt = ".txt"

            myOpenDlg.AddExtension = False

            If myOpenDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then

                Dim sr As System.IO.StreamReader = New System.IO.StreamReader(myOpenDlg.FileName, True)

                RichTextBox1.Text = sr.ReadToEnd()

                RichTextBox1.Modified = False
                savedToFile = True
                savedFilename = myOpenDlg.FileName

                myOpenDlg.Dispose()
                sr.Close()
                sr.Dispose()

            End If
            ' ------------------------------------------------------------------------------
        End If
    End Sub

    ''' <summary>
    ''' Saves the text. With a known path it overwrites that file through a StreamWriter. Otherwise
    ''' it asks through SaveFileDialog1 and writes with PrintLine. The second path does not record
    ''' the name, so the next click asks again. Example: for the text "abc" the first path writes 3
    ''' characters, and the second writes "abc" followed by a line break.
    ''' </summary>
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        '**********************************************************************************************************************
        '  SAVE 
        ' -------------------------------------------------------------------------------------------------------------------
        If savedToFile Then 'save...
            ' The False argument replaces the file's contents rather than appending to them.
            Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(savedFilename, False)
            sw.Write(RichTextBox1.Text)
            sw.Flush()
            RichTextBox1.Modified = False
            ' The flag is already True on this branch, so this assignment leaves it unchanged.
            savedToFile = True
            sw.Close()
            sw.Dispose()
        Else
            SaveFileDialog1.Filter = "txt (*.txt|*.txt"
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)        'Open the file for output
                PrintLine(1, RichTextBox1.Text)        'Write the contents of the RichTextBox to the file
                FileClose(1)        'Close the file for output
                ' Modified is cleared, but savedToFile and savedFilename are left unchanged, so
                ' this name is not reused later.
                RichTextBox1.Modified = False

            End If
        End If
        '**********************************************************************************************************************
    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        Try

            ' A new PageSettings object is created for each call, and the dialog is then tied to
            ' PrintDocument1.
            PageSetupDialog1.PageSettings = New System.Drawing.Printing.PageSettings
            PageSetupDialog1.Document = PrintDocument1

            PageSetupDialog1.ShowDialog(Me)

        Catch ex As Exception
            ' Any exception from the dialog, for example when no printer is available, is shown in
            ' a box instead of ending the program.
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        ' Closing goes through Form1_FormClosing, so unsaved edits still get the save prompt.
        Me.Close()
    End Sub

    Private Sub ButtonItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem14.Click
        ' Only PrintToFile is copied back into PrintDocument1, and it is copied whichever button
        ' closes the dialog. This handler does not start a print job.
        Dim myPrinterDialog As New PrintDialog()
        Try
            myPrinterDialog.ShowDialog()
            PrintDocument1.PrinterSettings.PrintToFile = myPrinterDialog.PrintToFile

        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as ButtonItem3_Click; only the title text of the open dialog differs.
    ''' </summary>
    Private Sub ButtonItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem11.Click
        If RichTextBox1.Modified Then
            DialogResult = MessageBox.Show("The document has been modified.Dou you Want to save now?", " Save Document?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If DialogResult = Windows.Forms.DialogResult.Yes Then
                '*******************************************************************************************************
                ' save file 
                SaveFileDialog1.Filter = "txt (*.txt|*.txt"
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)        'Open the file for output
                    PrintLine(1, RichTextBox1.Text)        'Write the contents of the RichTextBox to the file
                    FileClose(1)        'Close the file for output

                End If
                '*******************************************************************************************************
                savedToFile = False
            ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                ' ------------------------------------------------------------------------------
                ' OPEN 

                Dim myOpenDlg As OpenFileDialog = New OpenFileDialog()

                myOpenDlg.Filter = "Text Files (*.doc, *.txt)|*.doc;*.txt|All Files (*.*)|*.*"

                myOpenDlg.Title = "Select Document."

                myOpenDlg.DefaultExt = ".txt"

                myOpenDlg.AddExtension = False

                If myOpenDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then

                    Dim sr As System.IO.StreamReader = New System.IO.StreamReader(myOpenDlg.FileName, True)

                    RichTextBox1.Text = sr.ReadToEnd()

                    RichTextBox1.Modified = False
                    savedToFile = True
                    savedFilename = myOpenDlg.FileName

                    myOpenDlg.Dispose()
                    sr.Close()
                    sr.Dispose()

                End If
                ' ------------------------------------------------------------------------------
            End If
        Else
            ' ------------------------------------------------------------------------------
            ' OPEN 

            Dim myOpenDlg As OpenFileDialog = New OpenFileDialog()

            myOpenDlg.Filter = "Text Files (*.doc, *.txt)|*.doc;*.txt|All Files (*.*)|*.*"

            myOpenDlg.Title = "Select Document."

            myOpenDlg.DefaultExt = ".txt"

            myOpenDlg.AddExtension = False

            If myOpenDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then

                Dim sr As System.IO.StreamReader = New System.IO.StreamReader(myOpenDlg.FileName, True)

                RichTextBox1.Text = sr.ReadToEnd()

                RichTextBox1.Modified = False
                savedToFile = True
                savedFilename = myOpenDlg.FileName

                myOpenDlg.Dispose()
                sr.Close()
                sr.Dispose()

            End If
            ' ------------------------------------------------------------------------------
        End If
    End Sub

    ''' <summary>
    ''' Saves under a new name through a dialog created for this call, so its folder and file name
    ''' are not kept in SaveFileDialog1. It records the path and sets the flag, so the plain save
    ''' buttons write here from then on.
    ''' </summary>
    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        Dim saveTheFile As SaveFileDialog = New SaveFileDialog()
        saveTheFile.Filter = "Text Files (*.doc, *.txt)|*.doc;*.txt|All Files (*.*)|*.*"
        saveTheFile.Title = "Seleccionar el documento."
        saveTheFile.DefaultExt = ".txt"
        saveTheFile.AddExtension = False
        If (saveTheFile.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(saveTheFile.FileName, False)
            sw.Write(RichTextBox1.Text)
            sw.Flush()
            ' From this point savedFilename names the file just written, and ButtonItem4 and
            ' ButtonItem1 overwrite it without asking.
            savedToFile = True
            savedFilename = saveTheFile.FileName
            saveTheFile.Dispose()
            sw.Close()
            sw.Dispose()

            RichTextBox1.Modified = False
        End If

    End Sub

    ''' <summary>
    ''' Same steps as ButtonItem5_Click with a different dialog title.
    ''' </summary>
    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        Dim saveTheFile As SaveFileDialog = New SaveFileDialog()
        saveTheFile.Filter = "Text Files (*.doc, *.txt)|*.doc;*.txt|All Files (*.*)|*.*"
        saveTheFile.Title = "Save As..."
        saveTheFile.DefaultExt = ".txt"
        saveTheFile.AddExtension = False
        If (saveTheFile.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(saveTheFile.FileName, False)
            sw.Write(RichTextBox1.Text)
            sw.Flush()
            savedToFile = True
            savedFilename = saveTheFile.FileName
            saveTheFile.Dispose()
            sw.Close()
            sw.Dispose()
            RichTextBox1.Modified = False
        End If
    End Sub

    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        If RichTextBox1.Modified Then


            DialogResult = MessageBox.Show("The document has been modified.Dou you Want to save now?", "Save Document?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

            If DialogResult = Windows.Forms.DialogResult.Yes Then
                '*******************************************************************************************************
                ' save file 
                SaveFileDialog1.Filter = "txt (*.txt|*.txt"
                ' Cancelling this dialog keeps the text, while savedToFile is still set to False
                ' after the If.
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)        'Open the file for output
                    PrintLine(1, RichTextBox1.Text)        'Write the contents of the RichTextBox to the file
                    FileClose(1)        'Close the file for output
                    RichTextBox1.Clear()        'Clear the contents of the buffer once they are saved

                End If
                '*******************************************************************************************************
                savedToFile = False
            ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                RichTextBox1.Clear()        'Clear the contents of the buffer 
                savedToFile = False
            End If
        Else
            RichTextBox1.Clear()        'Clear the contents of the buffer 
            savedToFile = False
        End If
    End Sub

    ''' <summary>
    ''' Same steps as ButtonItem4_Click, including the two write paths and their different line
    ''' endings.
    ''' </summary>
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        '******************************************************************************************************************
        ' SAVE
        ' -----------------------------------------------------------------------------------------------------------------
        If savedToFile Then 'save...
            Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(savedFilename, False)
            sw.Write(RichTextBox1.Text)
            sw.Flush()
            RichTextBox1.Modified = False
            savedToFile = True
            sw.Close()
            sw.Dispose()
        Else
            SaveFileDialog1.Filter = "txt (*.txt|*.txt"
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)        'Open the file for output
                PrintLine(1, RichTextBox1.Text)        'Write the contents of the RichTextBox to the file
                FileClose(1)        'Close the file for output
                RichTextBox1.Modified = False

            End If
        End If
        '******************************************************************************************************************
    End Sub

    Private Sub ButtonItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem19.Click
        ' Undo and Redo below use the RichTextBox's own history.
        RichTextBox1.Undo()
    End Sub

    Private Sub ButtonItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem21.Click
        RichTextBox1.Redo()
    End Sub

    Private Sub ButtonItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem24.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub ButtonItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem25.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub ButtonItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem26.Click
        RichTextBox1.Paste()
    End Sub

    ''' <summary>
    ''' Selects the first match of the typed text, searching from the start of the buffer each time,
    ''' so a repeated search finds the same place again. IndexOf with a string argument compares
    ''' with the current culture and is case-sensitive. Example: in "abcabc", a search for "ca"
    ''' gives startIndex 2, so characters 2 and 3 are selected.
    ''' </summary>
    Private Sub ButtonItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem28.Click
        Dim startIndex As Integer  'The start index
        Try

            searchString = InputBox("Type you want to search.", "Search...")        'Get the search string from the user
            startIndex = RichTextBox1.Text.IndexOf(searchString, 0)        'Find the search string
            ' When there is no match, IndexOf returns -1 and the current selection is left as it
            ' was.
            If startIndex > -1 Then
                RichTextBox1.SelectionStart = startIndex
                RichTextBox1.SelectionLength = searchString.Length
            End If
            If RichTextBox1.SelectionStart <> RichTextBox1.Text.Length Then

            End If
        Catch ex As Exception
            ' Any exception from the input box or the selection is shown with its message and
            ' source.
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem30.Click
        ' ShowDialog on the My.Forms default instance is modal, so this form waits until Form2
        ' closes.
        My.Forms.Form2.ShowDialog()
    End Sub

    Private Sub ButtonItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem32.Click
        RichTextBox1.SelectAll()
    End Sub

    ''' <summary>
    ''' Assigning SelectedText puts the time at the caret, in place of any selection. TimeOfDay
    ''' carries no date part, so its string form shows only the time.
    ''' </summary>
    Private Sub ButtonItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem33.Click
        'Put the time into the buffer
        RichTextBox1.SelectedText = TimeOfDay
    End Sub

    ''' <summary>
    ''' DateString always has the MM-dd-yyyy form, whatever the regional settings. It goes in at
    ''' the caret, in place of any selection.
    ''' </summary>
    Private Sub ButtonItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem36.Click
        'Put the date into the buffer
        RichTextBox1.SelectedText = DateString
    End Sub

    ''' <summary>
    ''' The dialog opens with the current ForeColor, so Cancel leaves the color as it was. The
    ''' choice is set on the control's ForeColor, not on SelectionColor. Any exception is caught and
    ''' ignored, with no message.
    ''' </summary>
    Private Sub ButtonItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem35.Click
        Try
            ' Choose color  
            Dim myColorDialog As New ColorDialog
            myColorDialog.Color = RichTextBox1.ForeColor
            If myColorDialog.ShowDialog() = DialogResult.OK Then
                RichTextBox1.ForeColor = myColorDialog.Color
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem34.Click
        'Choose a font for the buffer contents
        Dim myFontDialog As New FontDialog()
        ' The dialog opens with the box's current font. Only the Font is read back after OK; the
        ' color this dialog also offers is not applied to the box.
        myFontDialog.Font = RichTextBox1.Font
        myFontDialog.ShowColor = True
        myFontDialog.ShowEffects = True
        If (myFontDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
            RichTextBox1.Font = myFontDialog.Font
        End If
    End Sub

    Private Sub ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        ' A modal Form3, shown from its My.Forms default instance, so the same instance comes back
        ' on each call.
        My.Forms.Form3.ShowDialog()
    End Sub

    ''' <summary>
    ''' These ToolStrip items repeat the toolbar edit actions, and the MenuItem handlers at the end
    ''' of the class forward to them.
    ''' </summary>
    Private Sub AtrasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtrasToolStripMenuItem.Click
        RichTextBox1.Undo()
    End Sub

    Private Sub CopiarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub CortarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CortarToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub PegarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarToolStripMenuItem.Click

        RichTextBox1.Paste()
    End Sub

    Private Sub SeleccionarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionarTodoToolStripMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        ' Same steps as ButtonItem14_Click.
        Dim myPrinterDialog As New PrintDialog()
        Try
            myPrinterDialog.ShowDialog()
            PrintDocument1.PrinterSettings.PrintToFile = myPrinterDialog.PrintToFile

        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as ButtonItem6_Click.
    ''' </summary>
    Private Sub ButtonItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem15.Click
        Try

            PageSetupDialog1.PageSettings = New System.Drawing.Printing.PageSettings
            PageSetupDialog1.Document = PrintDocument1

            PageSetupDialog1.ShowDialog(Me)

        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem18.Click
        ' Closes through Form1_FormClosing, as ButtonItem7 does.
        Me.Close()
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' The timer is only ever enabled in this class, so after the first change the labels
        ' refresh on every tick. Loading a file also changes Text, so a load turns the counts on
        ' too. Until then the labels keep the text they were created with.
        Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Text = "Lines : " & RichTextBox1.Lines.Length
        Label2.Text = "Charachters : " & RichTextBox1.TextLength
    End Sub

    Private Sub ButtonItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem29.Click
        'Put the time and date into the buffer
        RichTextBox1.SelectedText = TimeOfDay & " ---- " & DateString
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Forwarding through PerformClick keeps each edit action in a single ToolStrip handler.
        AtrasToolStripMenuItem.PerformClick()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        CortarToolStripMenuItem.PerformClick()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        CopiarToolStripMenuItem.PerformClick()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        PegarToolStripMenuItem.PerformClick()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        SeleccionarTodoToolStripMenuItem.PerformClick()
    End Sub

End Class
