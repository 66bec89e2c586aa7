Public Class Form2
    ''' <summary>
    ''' This one setting drives both the searches and the equality check in Replace.
    ''' </summary>
    Private strCompare As StringComparison = StringComparison.OrdinalIgnoreCase
    Private cursorPosition As Integer
    Private Cancel As Boolean = False

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'If There Is No Search String Disable Find Next Button 
        If String.IsNullOrEmpty(Form1.searchString) = True Then
            Button2.Enabled = False
        Else
            TextBoxX1.Text = Form1.searchString
            Button2.Enabled = True
        End If
        ' Until Match Case is toggled, searches use culture-aware case-insensitive comparison; the
        ' checkbox then switches to ordinal modes.
        strCompare = StringComparison.CurrentCultureIgnoreCase
    End Sub

    'Find Next
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            'KEEP CURSOR POSITION FROM OVERRUNING END OF TEXTBOX
            If cursorPosition > Form1.RichTextBox1.TextLength Then
                ' IndexOf throws when the start index is past the end of the text, which can
                ' happen if the editor text was shortened since the last search.
                ' So this check comes before the search.
                cursorPosition = Form1.RichTextBox1.TextLength
            End If

            'Recover 'Index Of' From Cursor Position
            Dim FoundIndex As Integer = Form1.RichTextBox1.Text.IndexOf(TextBoxX1.Text, cursorPosition, _
                                                       strCompare)     'FIND NEXT INSTANCE OF THE SEARCH STRING
            If FoundIndex <> -1 Then                                 'IF A INTANCE WAS FOUND SET THE CURSOR INDEX POSITION
                Form1.RichTextBox1.Focus()                           'FOCUS RICHTEXTBOX
                Form1.RichTextBox1.Select(FoundIndex, TextBoxX1.TextLength)  'SELECT FOUND TEXT
                Form1.RichTextBox1.ScrollToCaret()                   'MAKE SURE FOUND TEXT IS IN VISIBLE
                ' The next search starts one character after the match start, not after its end,
                ' so overlapping matches are found: "aa" in "aaa" is found at 0, then at 1.
                cursorPosition = Form1.RichTextBox1.SelectionStart + 1           'SET CURSOR POSITION AT CHAR AFTER THE FOUND TEXT
            Else
                ' A local answer: setting the form's DialogResult would close this modal dialog.
                Dim answer As DialogResult = MessageBox.Show("7Notepad Cannot find: """ & _
                                TextBoxX1.Text & """ - Do You Want to start the search from the beginning?", _
                                 "Text Not Found", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)

                If answer = Windows.Forms.DialogResult.Yes Then
                    ' This only resets the start point; the search itself runs on the next Find
                    ' Next click.
                    cursorPosition = 0
                    Form1.RichTextBox1.SelectionStart = 0
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Replace
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Not Form1.RichTextBox1.SelectedText.Length = 0 Then           'IF ARE SOME SELECTED TEXT
            ' Only a selection equal to the search text under the current comparison is replaced,
            ' so a selection moved elsewhere is left alone.
            If String.Equals(Form1.RichTextBox1.SelectedText, TextBoxX1.Text, strCompare) Then
                Form1.RichTextBox1.SelectedText = TextBoxX2.Text         'REPLACE TEXT
                Form1.RichTextBox1.Focus()                               'GIVE RICHTEXTBOX FOCUS
            End If
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim intFoundAt As Integer
        Dim countOccurances As Integer = 0
        Cancel = False   'A CANCEL THAT CLOSED THE DIALOG BEFORE MUST NOT STOP THIS RUN
        Form1.RichTextBox1.SelectionStart = 0  'GO TO FIRST CHAR IN TEXTBOX

        Do
            ' This lets the Cancel click run while the loop holds the UI thread; its flag is
            ' checked in the loop condition.
            My.Application.DoEvents()            'EVERY LOOP, RECAPTURE CONTROL OF SYSTEM (CATCHING CANCEL EVENT)
            ' Setting SelectedText leaves the caret after the inserted text, so each search
            ' resumes past the last replacement and never matches inside the replacement text.
            intFoundAt = Form1.RichTextBox1.Text.IndexOf(TextBoxX1.Text, _
                                    Form1.RichTextBox1.SelectionStart, _
                            strCompare)
            If intFoundAt <> -1 Then
                Form1.RichTextBox1.Select(intFoundAt, TextBoxX1.TextLength)
                Form1.RichTextBox1.ScrollToCaret()
                Form1.RichTextBox1.SelectedText = TextBoxX2.Text
                countOccurances += 1
            Else
                If countOccurances = 0 Then   'IF NO INSTANCE WAS EVER FOUND, 
                    MessageBox.Show("7Notepad Cannot find: " & _
                            TextBoxX1.Text, "Not Found", MessageBoxButtons.OK, _
                            MessageBoxIcon.None)      'TELL USER TEXT DID NOT EXIST	
                Else                                  'IF INSTANCES WERE ENCOUNTERED DISPLAY NUMBER OF OCCURANCES FOUND & REPLACED
                    MessageBox.Show("Finished searching for: " & TextBoxX1.Text & vbCrLf & vbCrLf & _
                                    "Encontrado y reemplazado: " & countOccurances.ToString & " palabra.", " Ha finalizado Reemplazar todo", MessageBoxButtons.OK, MessageBoxIcon.None)

                End If  'COUNTOCCURANCES = 0?

            End If  'INTFOUNDAT <> -1?

            Me.Text = "Find/Search y Replace - Replaced: " & countOccurances.ToString & "Word"
        Loop While intFoundAt >= 0 AndAlso Cancel = False	'Repeat Until End Of Text Or User Cancel
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Cancel = True
        Me.Close()
    End Sub

    Private Sub CheckBoxX1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX1.CheckedChanged
        If CheckBoxX1.Checked Then
            strCompare = StringComparison.Ordinal
        Else
            strCompare = StringComparison.OrdinalIgnoreCase
        End If

    End Sub

    Private Sub TextBoxX1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX1.TextChanged
        If String.IsNullOrEmpty(TextBoxX1.Text) Then
            ' Find Next needs only search text; both replace buttons also need replacement text.
            Button2.Enabled = False     'DISABLE BUTTONS IF NO TEXT IN TEXTBOXES
            Button3.Enabled = False
            Button4.Enabled = False
        Else
            Button2.Enabled = True      'ENABLE BUTTONS IF TEXT IN TEXTBOXES				
            If Not TextBoxX2.Text = vbNullString Then   'ENABLE BUTTONS IF TEXT IN TEXTBOXES				
                Button3.Enabled = True  'ENABLE BUTTONS IF TEXT IN TEXTBOXES				
                Button4.Enabled = True
            End If
        End If
    End Sub

    Private Sub TextBoxX2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX2.TextChanged
        If String.IsNullOrEmpty(TextBoxX2.Text) Then
            Button3.Enabled = False           'Disable Buttons If No Text In Text Boxes
            Button4.Enabled = False
        Else
            If Not TextBoxX1.Text = vbNullString Then
                Button3.Enabled = True           'Enable Buttons If Text In Text Boxes
                Button4.Enabled = True
            End If
        End If
    End Sub

End Class
