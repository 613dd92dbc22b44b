''' <summary>Form2, the decliner, reached from the start form's first page button.</summary>
Public Class Form2Tests
    ''' <summary>
    ''' The twelve case buttons, in the order the expected messages are listed. Decline clicks all
    ''' of them when it is given no list.
    ''' </summary>
    Private Shared ReadOnly Cases As String() = {"AnswerZeroButton2", "AnswerOneButton2", "AnswerTwoButton2", "AnswerThreeButton2", "AnswerFourButton2", "AnswerFiveButton2",
                                                 "AnswerSixButton2", "AnswerSevenButton2", "AnswerEightButton2", "AnswerNineButton2", "AnswerTenButton2", "AnswerElevenButton2"}

    ''' <summary>
    ''' Opens Form2 through PageOneButton, fills the three boxes and presses F5 to validate,
    ''' dropping F5's messages. It then clicks each button and collects every message in click
    ''' order. All of this runs inside OnUi.
    ''' </summary>
    Private Shared Function Decline(ending As String, nominal As String, endingType As String, Optional buttons As String() = Nothing) As List(Of String)
        Dim result As New List(Of String)
        OnUi(Sub()
                 Dim f = Reach("PageOneButton")
                 Fill(f, "SingularEndingInput", ending, "NominalInput", nominal, "EndingTypeInput", endingType)
                 Boxes(f, "F5")
                 ' If falls back to all twelve cases when buttons is Nothing.
                 For Each b In If(buttons, Cases)
                     result.AddRange(Boxes(f, b))
                 Next
             End Sub)
        Return result
    End Function

    <Fact>
    Sub LogoClickWithAllBoxesShowsTheCaseButtonsAndEachShowsItsForm()
        OnUi(Sub()
                 Dim f = Reach("PageOneButton")
                 Fill(f, "SingularEndingInput", "-ossa/i/o", "NominalInput", "abc", "EndingTypeInput", "rosa")
                 ' The logo click shows the upgrade notice and also validates. ResultPanel is
                 ' hidden after a valid entry, but it stays visible while a box is empty.
                 Assert.StartsWith("This program is currently being upgraded", Boxes(f, "LogoPictureBox").Single())
                 Assert.False(Find(f, "ResultPanel").Visible)
                 Dim shown = Cases.Select(Function(b) Boxes(f, b).Single())
                 ' With the nominal abc, every text after the first ends in ab. With an empty
                 ' nominal, as in the next Theory, nothing follows the ae.
                 Assert.Equal({"rosaae-ossa/i/o", "rosaaeab", "rosaaeab", "rosaaeabis/ni", "frosaaeab", "rosaaeab",
                               "rosaeaeab", "rosaeaeab", "rosaeaeabT3/o", "rosaeaeab", "rosaeaeab", "rosaeaeabT3/o"}, shown)
             End Sub)
    End Sub

    <Fact>
    Sub EachEmptyBoxIsNamedAndTheButtonsStayHidden()
        OnUi(Sub()
                 Dim f = Reach("PageOneButton")
                 ' With all three boxes empty, F5 names each one, in the order the boxes are
                 ' listed.
                 Assert.Equal({"Please enter in the nominal singular ending", "Please enter in the nominal", "Please enter in the type of the ending"}, Boxes(f, "F5"))
                 Assert.True(Find(f, "ResultPanel").Visible)
             End Sub)
    End Sub

    <Theory>
    <InlineData("abb/u", "Form5", "not reaching out to")>
    <InlineData("ae/u", "Form3", "not putting together 1 + 2")>
    <InlineData("aT3/o", "Form8", "no ending phrase")>
    <InlineData("aos/ei/e", "Form4", "E + U = anything")>
    Sub NominalEndingRoutesToItsForm(nominal As String, screen As String, message As String)
        OnUi(Sub()
                 Dim f = Reach("PageOneButton")
                 Fill(f, "SingularEndingInput", "x", "NominalInput", nominal, "EndingTypeInput", "rosa")
                 Assert.Contains(message, Boxes(f, "F5").Single())
                 Assert.Equal(screen, Shown())
             End Sub)
    End Sub

    ''' <summary>
    ''' Only the first, second and seventh case buttons are clicked. The "nom" ending expects an
    ''' empty join, so none of those three buttons shows a message for it.
    ''' </summary>
    <Theory>
    <InlineData("i/o", "abc", "puer", "pueraei/o|pueraeab|pueraeaeab")>
    <InlineData("i/o", "", "puer", "pueraei/o|puerae|pueraeae")>
    <InlineData("domos/ei/e", "abc", "rosa", "rosaaedomos/ei|rosaaedomos/ei/e|rosaeaedomos/ei/e")>
    <InlineData("ignis/ni", "abc", "rosa", "rosaaeignis/is/ni|rosaaeignis/|rosaeaeignis/")>
    <InlineData("nom", "abc", "rosa", "")>
    Sub SingularEndingPicksTheStemAndTheType(ending As String, nominal As String, endingType As String, expected As String)
        Dim shown = Decline(ending, nominal, endingType, {"AnswerZeroButton2", "AnswerOneButton2", "AnswerSixButton2"})
        Assert.Equal(expected, String.Join("|", shown))
    End Sub

    <Theory>
    <InlineData("OpenMainMenuButton")>
    <InlineData("F3")>
    Sub ExitAndF3GoBackToTheMainMenu(trigger As String)
        OnUi(Sub()
                 Act(Reach("PageOneButton"), trigger)
                 Assert.Equal("Form6", Shown())
             End Sub)
    End Sub

    <Theory>
    <InlineData("HelpButton2", "Help 101.")>
    <InlineData("F1", "Help 101.")>
    <InlineData("AboutButton2", "© 2010")>
    <InlineData("F6", "http://en.wikipedia.org/wiki/Technology")>
    <InlineData("F7", "MD.htm#exmple")>
    <InlineData("F11", "If you would like to buy")>
    <InlineData("F12", "Correct Algorithum")>
    Sub HelpAboutAndInfoKeys(trigger As String, text As String)
        OnUi(Sub() Assert.StartsWith(text, Boxes(Reach("PageOneButton"), trigger).Single()))
    End Sub

    <Theory>
    <InlineData("F8", "EndingTypeInput")>
    <InlineData("F9", "SingularEndingInput")>
    <InlineData("F10", "NominalInput")>
    Sub FocusKeys(key As String, box As String)
        OnUi(Sub()
                 Dim f = Reach("PageOneButton")
                 Act(f, key)
                 Assert.Same(Find(f, box), f.ActiveControl)
             End Sub)
    End Sub
End Class
