''' <summary>
''' Runs a small Latin third-declension noun drill. The learner types three words, and a click on
''' the picture (or F5) checks them and stores derived pieces in form fields. Each numbered answer
''' button then builds a message from those stored pieces plus its own ending, chosen by the
''' DoingThis flag. Function keys show help and case definitions, open web pages, move focus between
''' the three boxes or switch to Form6. The answer buttons depend on state left by an earlier check,
''' so they show a message only after a check has seen a first word ending in "r", and a second word
''' with a wrong-declension ending closes this form in favour of another.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' Stem part of the answers. It is the first word minus its final "or", or for other "r"
    ''' endings a leading slice of the second word; buttons append DeclineCJ to it.
    ''' </summary>
    Dim ConjugateAN As String
    ''' <summary>
    ''' First word exactly as typed. Only Button1 shows it, in place of a stem and ending.
    ''' </summary>
    Dim DdeclineEss As String
    ''' <summary>
    ''' Length of the first word, taken during the check and used to decide how much to cut for
    ''' ConjugateAN.
    ''' </summary>
    Dim x As Integer
    ''' <summary>
    ''' Third word unchanged. Buttons 1 through 6 show it at the start of their message.
    ''' </summary>
    Dim NewString2 As String
    ''' <summary>
    ''' Third word with a final "a" swapped for "ae", or with "ae" appended otherwise. Buttons 7
    ''' through 12 show it instead of NewString2.
    ''' </summary>
    Dim NewString As String
    ''' <summary>
    ''' Ending the answer buttons set just before building their message. It is overwritten on every
    ''' click, so no value carries from one button to the next.
    ''' </summary>
    Dim DeclineCJ As String
    Dim DeclineCJS As String
    ''' <summary>
    ''' Header text with a line break, placed between the third-word form and the stem in every
    ''' answer message.
    ''' </summary>
    Dim NounEss As String
    ''' <summary>
    ''' "Yes" after a first word ending in "or", "No" after any other final "r", and Nothing before
    ''' either has been seen. Buttons compare it to the exact strings, so Nothing shows no message
    ''' at all.
    ''' </summary>
    Dim DoingThis As String
    Dim PopUpMeaning As String

    ''' <summary>
    ''' Each key is tested in its own If. KeyCode holds one key, so a press reaches at most one
    ''' branch. Keys with no branch are ignored.
    ''' </summary>
    Private Sub Form4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' Same text as Button13, so the F1 help and the button stay in sync only if both
            ' strings are edited together.
            MsgBox("Basic Instructions:" & vbCrLf &
               "Basically what your going to do to learn how to decline nouns like a verb, is just conjugate the verb" & vbCrLf &
                            "Related Pages: Latin Terms used in myth, English grammar: Prepositions, English Noun case: Subject (predicate)t" & vbCrLf &
                            " - " & vbCrLf &
                            " Username: <username>" & vbCrLf &
                            " Password: <password>", MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If e.KeyCode = Keys.F2 Then
            ' Process.Start with a web address hands it to the system's default handler, normally
            ' the browser. This form stays open.
            System.Diagnostics.Process.Start("http://www.noun-lessons.example/Usge2Web")
        End If
        If e.KeyCode = Keys.F3 Then
            ' Form6 is shown before this form closes, so the program moves to the next page rather
            ' than leaving no form on screen. Button15 does the same.
            My.Forms.Form6.Show()
            Me.Close()
        End If
        If e.KeyCode = Keys.F4 Then
            System.Diagnostics.Process.Start("http://www.english-terms.example/latin-terms-used-myth/")
        End If
        If e.KeyCode = Keys.F5 Then
            ' Reuses the check handler so F5 behaves like a click on the picture. The sender
            ' passed is the form itself, which the handler never reads.
            Form4_Click(sender, New System.EventArgs)
        End If
        If e.KeyCode = Keys.F6 Then
            MsgBox("F6 - Title:Ablative" & vbCrLf &
                        "Definition:A grammatical case in the Latin, Sanskrit and other languages indicating motion or direction away from, or an instrumental relationship with, a noun or pronoun." & vbCrLf &
                       "Related pages: English Grammar: prepositions..", MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If e.KeyCode = Keys.F7 Then
            MsgBox("F7 - Title:Dative" & vbCrLf &
                   "Definition:The dative case (abbreviated DAT) is the grammatical case which in some languages indicates the recipient of the action of the verb (usually of an Indo-European language)." & vbCrLf &
                       "Related pages: English Noun Case: Indirect Object", MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If e.KeyCode = Keys.F8 Then
            ' F8, F9 and F10 move focus to the third, first and second box respectively, not in
            ' box order.
            TextBox3.Focus()
        End If
        If e.KeyCode = Keys.F9 Then
            TextBox1.Focus()
        End If
        If e.KeyCode = Keys.F10 Then
            TextBox2.Focus()
        End If
        If e.KeyCode = Keys.F11 Then
            MsgBox("F11 - Title:Genetive" & vbCrLf &
                        "Definition:The grammatical case with the main function of showing the relation between two nouns, often corresponding to the English ‘of’, or forming a possessive phrase." & vbCrLf &
                        "Related pages: English Noun case: genetive.", MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If e.KeyCode = Keys.F12 Then
            MsgBox("F12 - Title:Nominative" & vbCrLf &
                      "Definition:the grammatical case of a noun or pronoun when it is the subject of a verb, or after the verb " & ChrW(8220) & "To-be" & ChrW(8221) & "." & vbCrLf &
                       "Related pages: English Noun case: subject, predicate nominative.", MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")

        End If
    End Sub
    ''' <summary>
    ''' Check step. It first derives the stored pieces from the first and third words, then warns
    ''' about empty boxes, then rejects second-word endings from other declensions. It hides Panel2
    ''' only if all three boxes have text. The warnings are modal message boxes but do not end the
    ''' method.
    ''' </summary>
    Private Sub Form4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        NounEss = "Basic Information Recap:" & vbCrLf
        ' Worked case: first word "amor" ends in "or", so x = 4, ConjugateAN = "am", DdeclineEss =
        ' "amor", and DoingThis = "Yes".
        If Microsoft.VisualBasic.Right(TextBox1.Text, 2) = "or" Then
            ' x stays in the field after this method ends.
            x = Len(TextBox1.Text)
            ' Third word ending in "a" has that letter replaced. "terra" has z = 5, Left keeps
            ' "terr", and NewString becomes "terrae".
            If Microsoft.VisualBasic.Right(TextBox3.Text, 1) = "a" Then
                NewString2 = TextBox3.Text
                Dim z As Integer
                z = Len(TextBox3.Text)
                ' z is at least 1 here because the text ends in "a", so Left is never given a
                ' negative length.
                NewString = Microsoft.VisualBasic.Left(TextBox3.Text, z - 1) + "ae"
            Else
                NewString2 = TextBox3.Text
                ' Any other third word, including an empty one, just gets "ae" appended. "rex"
                ' gives "rexae", and an empty box gives "ae".
                NewString = TextBox3.Text + "ae"
            End If
            ' x is at least 2 because the word ends in "or", so Left(x - 2) drops exactly those
            ' two letters.
            ConjugateAN = Microsoft.VisualBasic.Left(TextBox1.Text, x - 2)
            DdeclineEss = TextBox1.Text
            DoingThis = "Yes"
        End If
        ' A first word ending in "or" is left to the block above, so its values remain.
        If Microsoft.VisualBasic.Right(TextBox1.Text, 1) = "r" And Microsoft.VisualBasic.Right(TextBox1.Text, 2) <> "or" Then
            ' Reached only for a final "r" not preceded by "o". For example, "pater" gives x = 5.
            x = Len(TextBox1.Text)
            If Microsoft.VisualBasic.Right(TextBox3.Text, 1) = "a" Then
                NewString2 = TextBox3.Text
                Dim z As Integer
                z = Len(TextBox3.Text)
                NewString = Microsoft.VisualBasic.Left(TextBox3.Text, z - 1) + "ae"
            Else
                NewString2 = TextBox3.Text
                NewString = TextBox3.Text + "ae"
            End If
            DdeclineEss = TextBox1.Text
            ' Slices the second box, not the first, keeping x - 1 characters of it. With first
            ' word "pater" (x = 5) and second word "patris", ConjugateAN is "patr". Left returns
            ' the whole text when it is shorter than the count asked for.
            ConjugateAN = Microsoft.VisualBasic.Left(TextBox2.Text, x - 1)
            ' A first word that ends in neither branch leaves DoingThis, the stems and the
            ' third-word forms at whatever an earlier check stored.
            DoingThis = "No"
        End If

        ' These three warnings only inform. The method continues to the ending tests and the final
        ' check.
        If TextBox1.Text = String.Empty Then
            MsgBox("Make sure to have something on the First Word Box?", MsgBoxStyle.Critical, "Album The Noun (3rd Declension)")
        End If
        If TextBox2.Text = String.Empty Then
            MsgBox("Make sure to have something on the Second Word Box?", MsgBoxStyle.Critical, "Album The Noun (3rd Declension)")
        End If
        If TextBox3.Text = String.Empty Then
            MsgBox("Make sure to have something on the Third Word Box?", MsgBoxStyle.Critical, "Album The Noun (3rd Declension)")
        End If
        ' Only the first matching ending is acted on. Each one leaves this method after another
        ' form is shown, so the check at the end does not run.
        If Microsoft.VisualBasic.Right(TextBox2.Text, 2) = "us" Then
            ' Second words like "dominus" land here. The message box is modal, so the masculine
            ' form appears only after the learner dismisses it.
            MsgBox("You have created a Masculine Noun, that you can't use here.", MsgBoxStyle.Critical, "Album The Noun (3rd Declension)")
            My.Forms.MasculineNounForm.Show()
            ' Close does not stop the running handler, so the Exit Sub after it is what keeps the
            ' final success check from running.
            Me.Close()
            Exit Sub
        ElseIf Microsoft.VisualBasic.Right(TextBox2.Text, 2) = "en" Then
            MsgBox("You have created a Feminine Noun, that you can't use here.", MsgBoxStyle.Critical, "Album The Noun (3rd Declension)")
            My.Forms.FeminineNounForm.Show()
            Me.Close()
            Exit Sub
        ElseIf Microsoft.VisualBasic.Right(TextBox2.Text, 1) = "a" Then
            ' Any second word whose last letter is "a" lands here. A word ending in "ae" has last
            ' letter "e", so it falls through to the next test instead.
            MsgBox("You have created a 1st Declension Noun, that you can't use here.", MsgBoxStyle.Critical, "Album The Noun (3rd Declension)")
            My.Forms.Form3.Show()
            Me.Close()
            Exit Sub
        ElseIf Microsoft.VisualBasic.Right(TextBox2.Text, 2) = "ae" Then
            ' Sends "ae" endings to the same first-declension form as a final "a".
            MsgBox("You have created a 1st Declension Noun, that you can't use here.", MsgBoxStyle.Critical, "Album The Noun (3rd Declension)")
            My.Forms.Form3.Show()
            Me.Close()
            Exit Sub
        ElseIf Microsoft.VisualBasic.Right(TextBox2.Text, 2) = "um" Then
            ' Second words ending in "um" go to the neuter form. This is the last rejected ending;
            ' anything else, including an empty box, continues.
            MsgBox("You have created a N. Neuter Noun, that you can't use here.", MsgBoxStyle.Critical, "Album The Noun (3rd Declension)")
            My.Forms.NeuterNounForm.Show()
            Me.Close()
            Exit Sub
        End If


        ' Success needs only three nonempty boxes and an allowed second-word ending. A first word
        ' without a final "r" still passes, leaving DoingThis as before.
        If TextBox1.Text <> String.Empty And TextBox2.Text <> String.Empty And TextBox3.Text <> String.Empty Then
            MsgBox("You Entered a Correct Noun!" & vbCrLf &
                                                 "Read Directions", MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
            Panel2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Shows the third word, header and whole first word. Both states build the same text, so the
    ''' only visible difference from other buttons is that no stem or ending is used.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DoingThis = "Yes" Then
            MsgBox("Basic Information Recap:" & vbCrLf &
               "Long vowel and conjugated verb:" & vbCrLf &
                   "---------------------------" & vbCrLf &
                   NewString2 & NounEss & DdeclineEss, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            MsgBox("Basic Information Recap:" & vbCrLf &
               "Long vowel and conjugated verb:" & vbCrLf &
                   "---------------------------" & vbCrLf &
                   NewString2 & NounEss & DdeclineEss, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' With DoingThis "Yes", "amor" and "terra", the message body is "terra", the header line, then
    ''' "am" plus "or". Both states append "or".
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If DoingThis = "Yes" Then
            DeclineCJ = "or"
            MsgBox("Basic Information Recap:" & vbCrLf &
               "Short vowel and conjugated verb:" & vbCrLf &
                   "---------------------------" & vbCrLf &
                   NewString2 & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            DeclineCJ = "or"
            MsgBox("Basic Information Recap:" & vbCrLf &
               "Short vowel and conjugated verb:" & vbCrLf &
                   "---------------------------" & vbCrLf &
                   NewString2 & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' Appends nothing in the "Yes" state, so the stem stands alone, and "r" in the "No" state.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If DoingThis = "Yes" Then
            DeclineCJ = ""
            MsgBox("Basic Information Recap:" & vbCrLf &
               "Short vowel and conjugated verb:" & vbCrLf &
                   "---------------------------" & vbCrLf &
                   NewString2 & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            DeclineCJ = "r"
            MsgBox("Basic Information Recap:" & vbCrLf &
               "Short vowel and conjugated verb:" & vbCrLf &
                   "---------------------------" & vbCrLf &
                   NewString2 & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' Same endings as Button3: nothing for "Yes", "r" for "No".
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If DoingThis = "Yes" Then
            DeclineCJ = ""
            MsgBox("Basic Information Recap:" & vbCrLf &
             "Short vowel and conjugated verb:" & vbCrLf &
                 "---------------------------" & vbCrLf &
                 NewString2 & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            DeclineCJ = "r"
            MsgBox("Basic Information Recap:" & vbCrLf &
             "Short vowel and conjugated verb:" & vbCrLf &
                 "---------------------------" & vbCrLf &
                 NewString2 & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' Appends "or" for "Yes" and "r" for "No". After a check of "pater" and "patris" that gives
    ''' "patr" plus "r".
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If DoingThis = "Yes" Then
            DeclineCJ = "or"
            MsgBox("Basic Information Recap:" & vbCrLf &
              "Short vowel and conjugated verb:" & vbCrLf &
                  "---------------------------" & vbCrLf &
                  NewString2 & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            DeclineCJ = "r"
            MsgBox("Basic Information Recap:" & vbCrLf &
              "Short vowel and conjugated verb:" & vbCrLf &
                  "---------------------------" & vbCrLf &
                  NewString2 & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' Appends "r" in both states. Its header line differs from Buttons 2 through 5.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If DoingThis = "Yes" Then
            DeclineCJ = "r"
            MsgBox("Basic Information Recap:" & vbCrLf &
               "Long Vowel & Not Amplifing the Noun" & vbCrLf &
                    "---------------------------" & vbCrLf &
                    NewString2 & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            DeclineCJ = "r"
            MsgBox("Basic Information Recap:" & vbCrLf &
               "Long Vowel & Not Amplifing the Noun" & vbCrLf &
                    "---------------------------" & vbCrLf &
                    NewString2 & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' First of the buttons that open with NewString, the third word with "ae". With "terra" and
    ''' "amor" the body is "terrae", the header, then "amor". The "No" state appends nothing.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If DoingThis = "Yes" Then
            DeclineCJ = "or"
            MsgBox("Basic Information Recap:" & vbCrLf &
               "Short vowel and conjugated verb:" & vbCrLf &
                   "---------------------------" & vbCrLf &
                   NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            DeclineCJ = ""
            MsgBox("Basic Information Recap:" & vbCrLf &
               "Short vowel and conjugated verb:" & vbCrLf &
                   "---------------------------" & vbCrLf &
                   NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' Appends nothing in either state, so the message ends with the bare stem.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If DoingThis = "Yes" Then
            DeclineCJ = ""
            MsgBox("Basic Information Recap:" & vbCrLf &
              "Short vowel and conjugated verb:" & vbCrLf &
                  "---------------------------" & vbCrLf &
                  NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            DeclineCJ = ""
            MsgBox("Basic Information Recap:" & vbCrLf &
              "Short vowel and conjugated verb:" & vbCrLf &
                  "---------------------------" & vbCrLf &
                  NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' Appends "Am" with a capital A in both states, so "amor" gives "amAm".
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If DoingThis = "Yes" Then
            DeclineCJ = "Am"
            MsgBox("Basic Information Recap:" & vbCrLf &
              "Short vowel and conjugated verb:" & vbCrLf &
                  "---------------------------" & vbCrLf &
                  NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            DeclineCJ = "Am"
            MsgBox("Basic Information Recap:" & vbCrLf &
              "Short vowel and conjugated verb:" & vbCrLf &
                  "---------------------------" & vbCrLf &
                  NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' Same endings as Button12: "or" for "Yes", nothing for "No".
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If DoingThis = "Yes" Then
            DeclineCJ = "or"
            MsgBox("Basic Information Recap:" & vbCrLf &
              "Short vowel and conjugated verb:" & vbCrLf &
                  "---------------------------" & vbCrLf &
                  NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            DeclineCJ = ""
            MsgBox("Basic Information Recap:" & vbCrLf &
              "Short vowel and conjugated verb:" & vbCrLf &
                  "---------------------------" & vbCrLf &
                  NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' Same endings as Button9 but with the "Long Vowel &amp; Not Amplifing the Noun" header line.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If DoingThis = "Yes" Then
            DeclineCJ = "or"
            MsgBox("Basic Information Recap:" & vbCrLf &
                    "Long Vowel & Not Amplifing the Noun" & vbCrLf &
                         "---------------------------" & vbCrLf &
                         NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            DeclineCJ = ""
            MsgBox("Basic Information Recap:" & vbCrLf &
                    "Long Vowel & Not Amplifing the Noun" & vbCrLf &
                         "---------------------------" & vbCrLf &
                         NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' Appends "Am" in both states like Button10, under the long-vowel header line.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If DoingThis = "Yes" Then
            DeclineCJ = "Am"
            MsgBox("Basic Information Recap:" & vbCrLf &
                    "Long vowel and conjugated verb:" & vbCrLf &
                        "---------------------------" & vbCrLf &
                        NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
        If DoingThis = "No" Then
            DeclineCJ = "Am"
            MsgBox("Basic Information Recap:" & vbCrLf &
                    "Long vowel and conjugated verb:" & vbCrLf &
                        "---------------------------" & vbCrLf &
                        NewString & NounEss & ConjugateAN & DeclineCJ, MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
        End If
    End Sub

    ''' <summary>
    ''' Same help text as F1 in the KeyDown handler.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        MsgBox("Basic Instructions:" & vbCrLf &
               "Basically what your going to do to learn how to decline nouns like a verb, is just conjugate the verb" & vbCrLf &
                            "Related Pages: Latin Terms used in myth, English grammar: Prepositions, English Noun case: Subject (predicate)t" & vbCrLf &
                            " - " & vbCrLf &
                            " Username: <username>" & vbCrLf &
                            " Password: <password>", MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")
    End Sub

    ''' <summary>
    ''' Differs from Button13 only in its opening lines. It reads no form state.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        MsgBox("Instructions:" & vbCrLf &
           "Basically what your going to do to learn how to decline nouns, is alittle different" & vbCrLf &
                "Related Pages: Latin Terms used in myth, English grammar: Prepositions, English Noun case: Subject (predicate)t" & vbCrLf &
                " - " & vbCrLf &
                " Username: <username>" & vbCrLf &
                " Password: <password>", MsgBoxStyle.OkOnly, "Album The Noun (3rd Declension)")

    End Sub

    ''' <summary>
    ''' Same move as F3: show Form6, then close this form.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        My.Forms.Form6.Show()
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.noun-lessons.example/_LatinWordExplainer/LatinVideo/Latinvideos1advanced.htm")
    End Sub

    ''' <summary>
    ''' Opens the same page as F4.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.english-terms.example/latin-terms-used-myth/")
    End Sub
End Class
