''' <summary>
''' Acts as one quiz page: the student types an answer, and the check routine grades it by its last
''' one or two letters, shows a verdict, then opens another form and closes this one. Page buttons
''' and the keys F8 to F12 jump straight to the same set of forms, each by showing the target before
''' closing this form. Other buttons, keys, the logo and the link labels show help text in message
''' boxes or open web pages. Every check, whatever its outcome, resets the stored visit2 setting to
''' zero and saves it.
''' </summary>
Public Class Form6

    ''' <summary>
    ''' Shows the same reminder text that F3 shows from the keyboard handler.
    ''' </summary>
    Private Sub InfoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoButton.Click
        MsgBox("Link to the student handout for this program", MsgBoxStyle.OkOnly, "Reminder")
    End Sub

    ''' <summary>
    ''' The F1 key shows identical text, so a change to this guide should be copied to that branch
    ''' as well.
    ''' </summary>
    Private Sub AboutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutButton.Click
        MsgBox("Quick Guide" & vbNewLine & vbNewLine & "Before taking a quiz, General Review is the best command to memorize the major endings for each declension and gender. Each time you take the quiz, rather than just get the right answers, take the time to understand the grammar knowledge." & vbNewLine & vbNewLine & "Use the Declension and Grammar Paradigms command buttons for the following:" & vbNewLine & "The Grammar Parradigms command button consists of a database that provides an extensive collection of noun, pronoun and verb paradigms. Use the File menu with appropriate selection to display the screen with the correct grammar paradigm. Use either your mouse or the <up> and <down> keys. After selecting a paradigm, press the <Enter> key to provide the desired declension example" & vbNewLine & vbNewLine & "General grammar review links are used sparingly. In most cases, a more sophisticated grammar system is being taught by the instructor. Major differences should be noted with the system being taught. Students should always defer to learning the material in the book and defined by the instructor when making choices for homework and quizzes.", MsgBoxStyle.OkOnly, "Reminder")
    End Sub

    ''' <summary>
    ''' Each page button shows its target before closing this form. F8 to F12 repeat these five
    ''' jumps in the same order, from F8 opening Form2 to F12 opening Form7.
    ''' </summary>
    Private Sub PageOneButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageOneButton.Click
        Form2.Show()
        Me.Close()
    End Sub

    Private Sub PageTwoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageTwoButton.Click
        Form3.Show()
        Me.Close()
    End Sub

    Private Sub PageThreeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageThreeButton.Click
        Form4.Show()
        Me.Close()
    End Sub

    Private Sub PageFourButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageFourButton.Click
        Form5.Show()
        Me.Close()
    End Sub

    Private Sub PageFiveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageFiveButton.Click
        Form7.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each key is tested in its own If rather than ElseIf, but one key event carries one KeyCode,
    ''' so at most one branch runs per press. A new key only needs another independent block.
    ''' </summary>
    Private Sub Form6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            MsgBox("Quick Guide" & vbNewLine & vbNewLine & "Before taking a quiz, General Review is the best command to memorize the major endings for each declension and gender. Each time you take the quiz, rather than just get the right answers, take the time to understand the grammar knowledge." & vbNewLine & vbNewLine & "Use the Declension and Grammar Paradigms command buttons for the following:" & vbNewLine & "The Grammar Parradigms command button consists of a database that provides an extensive collection of noun, pronoun and verb paradigms. Use the File menu with appropriate selection to display the screen with the correct grammar paradigm. Use either your mouse or the <up> and <down> keys. After selecting a paradigm, press the <Enter> key to provide the desired declension example" & vbNewLine & vbNewLine & "General grammar review links are used sparingly. In most cases, a more sophisticated grammar system is being taught by the instructor. Major differences should be noted with the system being taught. Students should always defer to learning the material in the book and defined by the instructor when making choices for homework and quizzes.", MsgBoxStyle.OkOnly, "Reminder")
        End If
        If e.KeyCode = Keys.F2 Then
            ' Process.Start with a web address has the shell open it in the default browser.
            System.Diagnostics.Process.Start("http://www.latin-tutor.example/latin/README.htm")
        End If
        If e.KeyCode = Keys.F3 Then
            MsgBox("Link to the student handout for this program", MsgBoxStyle.OkOnly, "Reminder")
        End If
        If e.KeyCode = Keys.F4 Then
            System.Diagnostics.Process.Start("http://www.latin-exercises.example/latin1.htm")
        End If
        If e.KeyCode = Keys.F5 Then
            MsgBox("Practice your learning by learning your English forms first and doing the opposite forms." & vbNewLine & vbNewLine & "Use the Declension and Grammar Paradigms for the following:" & vbNewLine & "The Grammar Parradigms command button consists of a database that provides an extensive collection of noun, pronoun and verb paradigms. Use the File menu with appropriate selection to display the screen with the correct grammar paradigm. " & vbNewLine & vbNewLine & "Common Mistakes:" & vbNewLine & "1) Not knowing the major endings for a noun." & vbNewLine & "2) Incorrect usage of the accusative presence after a preposition.", MsgBoxStyle.OkOnly, "Reminder")
        End If
        If e.KeyCode = Keys.F6 Then 'does the same thing as the check button
            ' The check handler reads only the text box, so passing the form as sender and a fresh
            ' EventArgs grades exactly as a click would.
            CheckButton_Click(sender, New System.EventArgs)
        End If
        If e.KeyCode = Keys.F7 Then
            ' F7 only moves focus to NotesButton. It does not open Form9.
            NotesButton.Focus()
        End If
        If e.KeyCode = Keys.F8 Then
            Form2.Show()
            Me.Close()
        End If

        If e.KeyCode = Keys.F9 Then
            Form3.Show()
            Me.Close()
        End If

        If e.KeyCode = Keys.F10 Then
            Form4.Show()
            Me.Close()
        End If

        If e.KeyCode = Keys.F11 Then
            Form5.Show()
            Me.Close()
        End If
        If e.KeyCode = Keys.F12 Then
            Form7.Show()
            Me.Close()
        End If
    End Sub
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The logo and the second link label open the same page.
    ''' </summary>
    Private Sub LogoPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoPictureBox.Click
        System.Diagnostics.Process.Start("http://www.latin-tutor.example/latin/index.htm")
    End Sub

    ''' <summary>
    ''' Grades by suffix only and never compares the whole word. Right returns the whole text when
    ''' it is shorter than the count, and an empty box gives an empty string. That matches no branch
    ''' and falls through to the warning. The two-letter endings end in n or s, and the one-letter
    ''' tests look for a or i, so no input can match two branches and their order does not change
    ''' the result.
    ''' </summary>
    Private Sub CheckButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckButton.Click

        ' Example: "abcen" is marked correct and opens Form7. "abcos" opens Form2, "abca" or
        ' "abci" opens Form3, "abcas" opens Form4 and "abces" opens Form5. "abcen " with a
        ' trailing space ends in "n " and is reported as no answer.
        If Microsoft.VisualBasic.Right(AnswerTextBox.Text, 2) = "en" Then

            MsgBox("Correct", MsgBoxStyle.OkOnly, "Reminder")
            ' A correct answer opens Form7, the same form PageFiveButton and F12 open.
            Form7.Show()
            Me.Close()

        ElseIf Microsoft.VisualBasic.Right(AnswerTextBox.Text, 2) = "os" Then

            MsgBox("Incorrect", MsgBoxStyle.OkOnly, "Reminder")
            Form2.Show()
            Me.Close()

        ElseIf Microsoft.VisualBasic.Right(AnswerTextBox.Text, 1) = "a" Then

            MsgBox("Incorrect", MsgBoxStyle.OkOnly, "Reminder")
            Form3.Show()
            Me.Close()

        ElseIf Microsoft.VisualBasic.Right(AnswerTextBox.Text, 1) = "i" Then

            MsgBox("Incorrect", MsgBoxStyle.OkOnly, "Reminder")
            Form3.Show()
            Me.Close()

        ElseIf Microsoft.VisualBasic.Right(AnswerTextBox.Text, 2) = "as" Then

            MsgBox("Incorrect", MsgBoxStyle.OkOnly, "Reminder")
            Form4.Show()
            Me.Close()

        ElseIf Microsoft.VisualBasic.Right(AnswerTextBox.Text, 2) = "es" Then

            MsgBox("Incorrect", MsgBoxStyle.OkOnly, "Reminder")
            Form5.Show()
            Me.Close()

        Else : MsgBox("No answer given?", MsgBoxStyle.Critical, "Reminder")

        End If

        ' Runs after every branch. That includes the no-answer case, where the form stays open,
        ' and the graded cases after Close, because Close does not end this handler. Save writes
        ' the value to the settings store, and Reload re-reads stored values so the in-memory
        ' settings match what was saved.
        My.Settings.visit2 = CStr(0)
        My.Settings.Save()
        My.Settings.Reload()

    End Sub

    Private Sub SecondLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SecondLinkLabel.LinkClicked
        System.Diagnostics.Process.Start("http://www.latin-tutor.example/latin/index.htm")
    End Sub

    ''' <summary>
    ''' Opens a different site from the logo and the second link label. It takes no part in grading.
    ''' </summary>
    Private Sub FirstLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles FirstLinkLabel.LinkClicked
        System.Diagnostics.Process.Start("http://graphics.compassion.com/bin/findhtml.exe?aab28sa.l,aaf0afa.l,aaf0fd2.l")
    End Sub

    ''' <summary>
    ''' The hint is fixed text and does not depend on what has been typed.
    ''' </summary>
    Private Sub HintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HintButton.Click
        MsgBox("The accusative form refers to the object of the sentence." & vbNewLine & vbNewLine & "The books enjoy the examination.", MsgBoxStyle.OkOnly, "Reminder")
    End Sub

    ''' <summary>
    ''' Form9 is reached only through this button. No function key in the keyboard handler opens it.
    ''' </summary>
    Private Sub NotesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotesButton.Click
        Form9.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Uses the Information icon, while the quiz reminders use OkOnly with no icon, so this notice
    ''' looks different from them.
    ''' </summary>
    Private Sub FooterLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FooterLabel.Click
        MsgBox("Note: copyrights and trademarks are the property of their respective owners.", MsgBoxStyle.Information, "Reminder")
    End Sub
End Class
