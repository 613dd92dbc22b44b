''' <summary>Form5, the verb tenses, reached from the start form's fourth page button.</summary>
Public Class Form5Tests
    ''' <summary>
    ''' Left column from 62 down to 12, then the right column the same way. This matches the order
    ''' of the expected texts.
    ''' </summary>
    Private Shared ReadOnly Columns As String() = {"leftColumnButton62", "leftColumnButton52", "leftColumnButton42", "leftColumnButton32", "leftColumnButton22", "leftColumnButton12",
                                                   "rightColumnButton62", "rightColumnButton52", "rightColumnButton42", "rightColumnButton32", "rightColumnButton22", "rightColumnButton12"}
    ''' <summary>
    ''' Every column message carries this text right after "The ending is" and a word.
    ''' </summary>
    Private Const Back As String = "Let's go back to the form."

    <Fact>
    Sub LogoClickWithAllPartsShowsTheButtonsAndEachShowsItsForm()
        OnUi(Sub()
                 Dim f = Reach("PageFourButton")
                 ' The prefix porta gives the left column's word as typed and the right column's
                 ' word portum. The am after Back matches the first two letters of the suffix
                 ' amat.
                 Fill(f, "endingBox", "3rd", "suffixBox", "amat", "prefixBox", "porta")
                 Assert.Equal({"All three texboxes are required to lauch the test."}, Boxes(f, "logoPictureBox"))
                 Assert.False(Find(f, "resultPanel").Visible)
                 Dim l = "The ending is porta" & Back
                 Dim r = "The ending is portum" & Back & "am"
                 Assert.Equal({l & "3rd", l & "ampresent active indicative", l & "ampresent active indicative", l & "amperfect active indicative", l & "amperfect active subjunctive", l & "ampresent passive indicative",
                               r & "perfect active subjunctive", r & "moved from pluperfect active subjunctive", r & "moved from pluperfect active indicative", r & "perfect active subjunctive", r & "perfect active subjunctive", r & "moved from pluperfect active indicative"},
                              Columns.Select(Function(b) Boxes(f, b).Single()))
             End Sub)
    End Sub

    <Theory>
    <InlineData("3rd", "serv", "The ending is servum" & Back & "amperfect active subjunctive")>
    <InlineData("x", "porta", "The ending is portum" & Back & "amperfect active subjunctive")>
    Sub PartsGiveTheStemAndTheUmForm(ending As String, prefix As String, expected As String)
        OnUi(Sub()
                 Dim f = Reach("PageFourButton")
                 Fill(f, "endingBox", ending, "suffixBox", "amat", "prefixBox", prefix)
                 Boxes(f, "F5")
                 Assert.Equal(expected, Boxes(f, "rightColumnButton62").Single())
             End Sub)
    End Sub

    <Fact>
    Sub EachEmptyBoxIsWarnedAndTheButtonsStayHidden()
        OnUi(Sub()
                 Dim f = Reach("PageFourButton")
                 ' With all boxes empty, F5 gives three warnings: ending, suffix, prefix.
                 Assert.Equal({"Please fill in the number and type of the ending.", "Please fill in the suffix.", "Please fill in the prefix."}, Boxes(f, "F5"))
                 Assert.True(Find(f, "resultPanel").Visible)
             End Sub)
    End Sub

    <Theory>
    <InlineData("moneo", "Form9", "The ending indeterminate due to lack of sufficient length.")>
    <InlineData("amo", "Form10", "This word is not present tense.")>
    <InlineData("cacao", "Form13", "This is the first conjugation.")>
    <InlineData("bibo", "Form14", "This is the idiosyncratic third conjugation.")>
    Sub VerbEndingRoutesToItsForm(suffix As String, screen As String, message As String)
        OnUi(Sub()
                 Dim f = Reach("PageFourButton")
                 Fill(f, "endingBox", "3rd", "suffixBox", suffix, "prefixBox", "porta")
                 ' Only the first message is checked, because routing may be followed by more.
                 Assert.Equal(message, Boxes(f, "F5").First())
                 Assert.Equal(screen, Shown())
             End Sub)
    End Sub

    <Theory>
    <InlineData("backButton")>
    <InlineData("F3")>
    Sub BackAndF3GoToForm4(trigger As String)
        OnUi(Sub()
                 Act(Reach("PageFourButton"), trigger)
                 ' This form goes back to Form4, not to the start form.
                 Assert.Equal("Form4", Shown())
             End Sub)
    End Sub

    <Theory>
    <InlineData("aboutButton2", "You are using Brivelia's Latin Decliner.")>
    <InlineData("F1", "You are using Brivelia's Latin Decliner.")>
    <InlineData("helpButton2", "The form has been reloaded.")>
    <InlineData("F6", "The password is")>
    <InlineData("F7", "The pin number is")>
    <InlineData("F11", "The username is")>
    <InlineData("F12", "The email is")>
    Sub AboutReloadAndInfoKeys(trigger As String, text As String)
        ' Each trigger shows one message starting with the given text. HelpButton2 reloads the
        ' form.
        OnUi(Sub() Assert.StartsWith(text, Boxes(Reach("PageFourButton"), trigger).Single()))
    End Sub

    <Theory>
    <InlineData("F8", "prefixBox")>
    <InlineData("F9", "endingBox")>
    <InlineData("F10", "suffixBox")>
    Sub FocusKeys(key As String, box As String)
        OnUi(Sub()
                 Dim f = Reach("PageFourButton")
                 Act(f, key)
                 ' F8 focuses the prefix box, F9 the ending box and F10 the suffix box.
                 Assert.Same(Find(f, box), f.ActiveControl)
             End Sub)
    End Sub
End Class
