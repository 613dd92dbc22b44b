''' <summary>
''' Collects a prefix, a suffix and an ending in three text boxes, checks them when the logo is
''' clicked, and shows fixed grammar messages from twelve column buttons. The logo click either
''' hands off to another form, chosen by the last letters of the suffix, or fills the shared fields
''' that the column buttons read. Until it has run once with a suffix that passes its tests, label1
''' is unset and every column button does nothing. Function keys repeat the logo click, move focus
''' between boxes, show fixed messages, open web pages or return to Form4.
''' </summary>
Public Class Form5
    ''' <summary>
    ''' Holds the prefix as typed; the left column buttons show it.
    ''' </summary>
    Dim longword As String
    Dim ending As String
    ''' <summary>
    ''' Length of the suffix text, used only to cut the stem.
    ''' </summary>
    Dim wordlength As Integer
    Dim stem As String
    Dim suffix As String
    ''' <summary>
    ''' Set to "Right" by the logo click; each column button shows its message only when it holds
    ''' that value.
    ''' </summary>
    Dim label1 As String
    ''' <summary>
    ''' Each column button overwrites this just before showing it, so it only keeps the last
    ''' button's label.
    ''' </summary>
    Dim label2 As String
    Dim returnto As String
    Dim endingtext As String
    ''' <summary>
    ''' Holds the prefix with a final "a" turned into "um", or with "um" appended; the right column
    ''' buttons show it.
    ''' </summary>
    Dim longword2 As String

    ''' <summary>
    ''' The keys are tested with separate Ifs rather than ElseIf, but a KeyEventArgs carries one
    ''' KeyCode, so at most one branch acts per key press.
    ''' </summary>
    Private Sub Form5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            MsgBox("You are using Brivelia's Latin Decliner.", MsgBoxStyle.OkOnly, "Task Finished")
        End If

        If e.KeyCode = Keys.F2 Then
            System.Diagnostics.Process.Start("http://www.microsoft.com/express")
        End If

        If e.KeyCode = Keys.F3 Then
            Form4.Show()
            Me.Close()
        End If

        If e.KeyCode = Keys.F4 Then
            System.Diagnostics.Process.Start("http://software.example/buy-software")
        End If

        If e.KeyCode = Keys.F5 Then
            ' F5 runs the same checks as clicking the logo; a new empty EventArgs is passed
            ' because the handler does not read its arguments.
            logoPictureBox_Click(sender, New System.EventArgs)
        End If

        If e.KeyCode = Keys.F6 Then
            MsgBox("The password is PASSWORD_PLACEHOLDER.", MsgBoxStyle.OkOnly, "Task Finished")
        End If

        If e.KeyCode = Keys.F7 Then
            MsgBox("The pin number is 555-0100", MsgBoxStyle.OkOnly, "Task Finished")
        End If

        If e.KeyCode = Keys.F8 Then
            prefixBox.Focus()
        End If

        If e.KeyCode = Keys.F9 Then
            endingBox.Focus()
        End If

        If e.KeyCode = Keys.F10 Then
            suffixBox.Focus()
        End If

        If e.KeyCode = Keys.F11 Then
            MsgBox("The username is learner@mail.example", MsgBoxStyle.OkOnly, "Task Finished")
        End If

        If e.KeyCode = Keys.F12 Then
            MsgBox("The email is learner@mail.example", MsgBoxStyle.OkOnly, "Task Finished")
        End If
    End Sub

    Private Sub logoPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles logoPictureBox.Click
        ' These three checks are independent and do not return, so an empty form shows up to three
        ' warnings and still goes on to the suffix tests below.
        If endingBox.Text = String.Empty Then
            MsgBox("Please fill in the number and type of the ending.", MsgBoxStyle.Critical, "Task Finished")
        End If
        If suffixBox.Text = String.Empty Then
            MsgBox("Please fill in the suffix.", MsgBoxStyle.Critical, "Task Finished")
        End If
        If prefixBox.Text = String.Empty Then
            MsgBox("Please fill in the prefix.", MsgBoxStyle.Critical, "Task Finished")
        End If
        ' The branches are tested in order and the first match wins; each leaves this method. The
        ' second test leaves "ao" and "bo" to their own branches. Strings.Right returns the whole
        ' text when it is shorter than the count, so a one-letter "o" still matches the second test.
        If Strings.Right(suffixBox.Text, 2) = "eo" Then
            MsgBox("The ending indeterminate due to lack of sufficient length.", MsgBoxStyle.Critical, "Task Finished")
            ' Each branch shows the next form before closing this one, and Exit Sub keeps the
            ' field setup below from running for these suffixes.
            Form9.Show()
            Me.Close()
            Exit Sub
        ElseIf Strings.Right(suffixBox.Text, 1) = "o" And Strings.Right(suffixBox.Text, 2) <> "ao" And Strings.Right(suffixBox.Text, 2) <> "bo" Then
            MsgBox("This word is not present tense.", MsgBoxStyle.Critical, "Task Finished")
            Form10.Show()
            Me.Close()
            Exit Sub
        ElseIf Strings.Right(suffixBox.Text, 2) = "ao" Then
            MsgBox("This is the first conjugation.", MsgBoxStyle.Critical, "Task Finished")
            Form13.Show()
            Me.Close()
            Exit Sub
        ElseIf Strings.Right(suffixBox.Text, 2) = "bo" Then
            MsgBox("This is the idiosyncratic third conjugation.", MsgBoxStyle.Critical, "Task Finished")
            Form14.Show()
            Me.Close()
            Exit Sub
        End If
        ' From here on the suffix has passed the tests above; returnto is placed between the word
        ' and the stem in every column message.
        returnto = "Let's go back to the form."

        ' This unlocks the column buttons, and it is set before the empty-box checks below, so the
        ' buttons respond even when a box was left empty.
        label1 = "Right"

        wordlength = Len(suffixBox.Text)
        ' With prefix "puella", longword2 becomes "puell" & "um" = "puellum"; with "dominus" it
        ' becomes "dominusum". A lone "a" gives Left("a", 0), which is empty, so the result is
        ' "um"; an empty prefix fails this test and also gives "um".
        If Strings.Right(prefixBox.Text, 1) = "a" Then
            longword = prefixBox.Text
            Dim namelength As Integer = Len(prefixBox.Text)
            longword2 = Strings.Left(prefixBox.Text, (namelength - 1)) & "um"
        Else
            longword = prefixBox.Text
            longword2 = prefixBox.Text & "um"
        End If
        ' The stem is suffixBox less its last two characters, so "amat" gives "am". Math.Max keeps
        ' the count at zero or more for one-character input, because Strings.Left rejects a
        ' negative length.
        stem = Strings.Left(suffixBox.Text, Math.Max(wordlength - 2, 0))
        suffix = endingBox.Text
        ' An empty box ends the method here with no further message, because the warnings above
        ' have already been shown; the message and resultPanel.Hide run only when all three boxes
        ' hold text.
        If endingBox.Text = String.Empty Then
            Exit Sub

        End If
        If suffixBox.Text = String.Empty Then
            Exit Sub

        End If
        If prefixBox.Text = String.Empty Then
            Exit Sub
        Else
            MsgBox("All three texboxes are required to lauch the test.", MsgBoxStyle.OkOnly, "Task Finished")
            resultPanel.Hide()

        End If
    End Sub

    ''' <summary>
    ''' Unlike the other column buttons, this one shows the ending text from endingBox and sets no
    ''' label2.
    ''' </summary>
    Private Sub leftColumnButton62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leftColumnButton62.Click
        If label1 = "Right" Then
            MsgBox("The ending is " & longword & returnto & suffix, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    ''' <summary>
    ''' Each column message joins its parts with no spaces: prefix "puella" and suffix "amat" give
    ''' "The ending is puellaLet's go back to the form.ampresent active indicative".
    ''' </summary>
    Private Sub leftColumnButton52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leftColumnButton52.Click
        If label1 = "Right" Then
            label2 = "present active indicative"
            MsgBox("The ending is " & longword & returnto & stem & label2, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    Private Sub leftColumnButton42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leftColumnButton42.Click
        If label1 = "Right" Then
            label2 = "present active indicative"
            MsgBox("The ending is " & longword & returnto & stem & label2, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    Private Sub leftColumnButton32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leftColumnButton32.Click
        If label1 = "Right" Then
            label2 = "perfect active indicative"
            MsgBox("The ending is " & longword & returnto & stem & label2, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    Private Sub leftColumnButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leftColumnButton22.Click
        If label1 = "Right" Then
            label2 = "perfect active subjunctive"
            MsgBox("The ending is " & longword & returnto & stem & label2, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    Private Sub leftColumnButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leftColumnButton12.Click
        If label1 = "Right" Then
            label2 = "present passive indicative"
            MsgBox("The ending is " & longword & returnto & stem & label2, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    ''' <summary>
    ''' The right column buttons show longword2 instead of the prefix as typed; otherwise they build
    ''' the message the same way as the left column.
    ''' </summary>
    Private Sub rightColumnButton62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rightColumnButton62.Click
        If label1 = "Right" Then
            label2 = "perfect active subjunctive"
            MsgBox("The ending is " & longword2 & returnto & stem & label2, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    Private Sub rightColumnButton52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rightColumnButton52.Click
        If label1 = "Right" Then
            label2 = "moved from pluperfect active subjunctive"
            MsgBox("The ending is " & longword2 & returnto & stem & label2, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    Private Sub rightColumnButton42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rightColumnButton42.Click
        If label1 = "Right" Then
            label2 = "moved from pluperfect active indicative"
            MsgBox("The ending is " & longword2 & returnto & stem & label2, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    Private Sub rightColumnButton32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rightColumnButton32.Click
        If label1 = "Right" Then
            label2 = "perfect active subjunctive"
            MsgBox("The ending is " & longword2 & returnto & stem & label2, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    Private Sub rightColumnButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rightColumnButton22.Click
        If label1 = "Right" Then
            label2 = "perfect active subjunctive"
            MsgBox("The ending is " & longword2 & returnto & stem & label2, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    Private Sub rightColumnButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rightColumnButton12.Click
        If label1 = "Right" Then
            label2 = "moved from pluperfect active indicative"
            MsgBox("The ending is " & longword2 & returnto & stem & label2, MsgBoxStyle.OkOnly, "Task Finished")

        End If
    End Sub

    Private Sub aboutButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutButton2.Click
        MsgBox("You are using Brivelia's Latin Decliner.", MsgBoxStyle.OkOnly, "Task Finished")
    End Sub

    Private Sub helpButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpButton2.Click
        ' Shows the message only; no field or box is reset.
        MsgBox("The form has been reloaded.", MsgBoxStyle.OkOnly, "Task Finished")
    End Sub

    Private Sub backButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backButton.Click
        ' Form4 is shown before this form closes; F3 takes the same path.
        Form4.Show()
        Me.Close()
    End Sub

    Private Sub homepageLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles homepageLink.LinkClicked
        ' Opens the same page as F4 in the default browser.
        System.Diagnostics.Process.Start("http://software.example/buy-software")
    End Sub

    Private Sub supportLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles supportLink.LinkClicked
        ' Opens a fixed web page through the shell's default handler.
        System.Diagnostics.Process.Start("http://www.engadget.com/2010/10/16/instagrams-instant-messages-revealed-en-route-magnificent/")
    End Sub
End Class
