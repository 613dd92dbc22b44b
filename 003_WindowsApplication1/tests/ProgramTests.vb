''' <summary>The start, the quiz hub Form6, the alert Form7 and the Breaktime browser Form8.</summary>
Public Class ProgramTests

    <Fact>
    Sub StartsOnForm6AndRunsUntilTheLastFormCloses()
        OnUi(Sub()
                 Dim seen As New List(Of String)
                 Dim ticks = 0
                 ' Using disposes the timer, so it cannot keep ticking once Run has returned.
                 Using tick As New Timer With {.Interval = 200}
                     AddHandler tick.Tick,
                         Sub()
                             ticks += 1
                             seen.Add(Shown())
                             If ticks = 1 Then Act(Current(), "PageOneButton")
                             If ticks >= 2 Then Current().Close()
                         End Sub
                     tick.Start()
                     MyApp().Run(New String() {})
                 End Using
                 Assert.Equal({"Form6", "Form2"}, seen)
             End Sub)
    End Sub

    <Fact>
    Sub QuizCheckOfTheRightAnswerLeadsOnAndSavesTheSetting()
        OnUi(Sub()
                 Dim f = Start()
                 ' visit2 is set to 9 and saved first, so the 0 read back proves that a correct
                 ' check overwrote it.
                 Settings().visit2 = "9"
                 Settings().Save()
                 Fill(f, "AnswerTextBox", "oxen")
                 Assert.Equal("Correct", Boxes(f, "CheckButton").First())
                 Assert.Equal("Form2", Shown())
                 Assert.Equal("0", Settings().visit2)
             End Sub)
    End Sub

    <Theory>
    <InlineData("F6", "oxen", "Correct", "Form2")>
    <InlineData("CheckButton", "servos", "Incorrect", "Form2")>
    <InlineData("CheckButton", "rosa", "Incorrect", "Form3")>
    <InlineData("CheckButton", "servi", "Incorrect", "Form3")>
    <InlineData("CheckButton", "rosas", "Incorrect", "Form4")>
    <InlineData("CheckButton", "reges", "Incorrect", "Form5")>
    <InlineData("CheckButton", "", "No answer given?", "Form6")>
    Sub QuizAnswerEndingPicksTheScreen(trigger As String, answer As String, message As String, screen As String)
        OnUi(Sub()
                 Dim f = Start()
                 Fill(f, "AnswerTextBox", answer)
                 ' Only the first message is compared, since more may follow the verdict.
                 Assert.Equal(message, Boxes(f, trigger).First())
                 Assert.Equal(screen, Shown())
             End Sub)
    End Sub

    <Theory>
    <InlineData("HintButton", "The accusative form refers to the object")>
    <InlineData("AboutButton", "Quick Guide")>
    <InlineData("F1", "Quick Guide")>
    <InlineData("InfoButton", "Link to the student handout")>
    <InlineData("F3", "Link to the student handout")>
    <InlineData("F5", "Practice your learning")>
    <InlineData("FooterLabel", "Note: copyrights")>
    Sub HintsAndAboutTexts(trigger As String, text As String)
        OnUi(Sub()
                 Dim f = Start()
                 Assert.StartsWith(text, Boxes(f, trigger).Single())
                 ' These texts leave the quiz form showing.
                 Assert.Equal("Form6", Shown())
             End Sub)
    End Sub

    <Theory>
    <InlineData("PageOneButton", "Form2")>
    <InlineData("PageTwoButton", "Form3")>
    <InlineData("PageThreeButton", "Form4")>
    <InlineData("PageFourButton", "Form5")>
    <InlineData("NotesButton", "Form9")>
    <InlineData("F8", "Form2")>
    <InlineData("F9", "Form3")>
    <InlineData("F10", "Form4")>
    <InlineData("F11", "Form5")>
    <InlineData("F12", "Form2")>
    Sub PageButtonsAndKeysOpenTheirScreen(trigger As String, screen As String)
        OnUi(Sub()
                 Boxes(Start(), trigger)
                 Assert.Equal(screen, Shown())
             End Sub)
    End Sub

    <Fact>
    Sub F7FocusesTheNotesButton()
        OnUi(Sub()
                 Dim f = Start()
                 Act(f, "F7")
                 Assert.Same(Find(f, "NotesButton"), f.ActiveControl)
             End Sub)
    End Sub

    <Fact>
    Sub AlertThenForm2()
        OnUi(Sub()
                 ' PageFiveButton shows its alert and then opens Form2.
                 Dim alert = Boxes(Start(), "PageFiveButton")
                 Assert.StartsWith("Sorry! Your Java Runtime Environment", alert.Single())
                 Assert.Equal("Form2", Shown())
             End Sub)
    End Sub

    <Fact>
    Sub BreaktimePageAndGoBackToForm2()
        OnUi(Sub()
                 Dim f2 = Reach("PageOneButton")
                 ' The nominal aT3/o sends the logo click to the Breaktime form, whose Button1
                 ' returns to Form2.
                 Fill(f2, "SingularEndingInput", "x", "NominalInput", "aT3/o", "EndingTypeInput", "rosa")
                 Boxes(f2, "LogoPictureBox")
                 Dim f8 = Current()
                 Assert.Equal("Breaktime", f8.Text)
                 Act(f8, "Button1")
                 Assert.Equal("Form2", Shown())
             End Sub)
    End Sub
End Class
