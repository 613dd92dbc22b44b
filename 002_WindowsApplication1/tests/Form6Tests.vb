' Form6, as the menu's Third button opens it. No test clicks a web link or presses F2/F4:
' Process.Start of an address throws under this Mono.
Public Class Form6Tests

    Private Const Nominative = "Insert your verb's nominatīvus cāsus (Nom. Sg.)!"
    Private Const Infinitive = "Insert your verb's īnfīnītīvus (Pres. Act. Inf.)!"
    Private Const Stem = "Insert your verb's sīgmātic stem (Aor. Stem)!"
    Private Const Perfect = "Insert your verb's perfect īnfīnītīvus (Perf. Act. Inf.)!"
    Private Const Paradigm = "Insert your verb's paradigm (e.g. frʋ*1)!"

    ''' <summary>
    ''' Each test reaches Form6 the way a user does: it starts the program, clicks the menu's
    ''' ThirdButton and takes the Form6 instance held in Program.Forms. The CType throws
    ''' InvalidCastException if the start form is not a Form5.
    ''' </summary>
    Private Shared Function OpenForm6() As Form6
        Dim menu = CType(StartProgram(), Form5)
        menu.ThirdButton.PerformClick()
        Return Program.Forms.Form6
    End Function

    ' Boxes in the order the validate step checks them: nominative, infinitive, stem, perfect, paradigm.
    Private Shared Sub Fill(f As Form6, nominative As String, infinitive As String, stem As String, perfect As String, paradigm As String)
        ' The box numbers do not follow the check order. TextBox05 is the nominative, 02 the
        ' infinitive, 04 the stem, 03 the perfect and 01 the paradigm. The Theory below indexes
        ' the boxes by these numbers.
        f.TextBox05.Text = nominative
        f.TextBox02.Text = infinitive
        f.TextBox04.Text = stem
        f.TextBox03.Text = perfect
        f.TextBox01.Text = paradigm
    End Sub

    ''' <summary>
    ''' Fills the one standard valid entry and clicks button1, so the first result view is showing.
    ''' The validation messages are thrown away. Tests that read result cells build on this entry:
    ''' rego, laudare, scrips, monuisse, p1.
    ''' </summary>
    Private Shared Function Validated() As Form6
        Dim f = OpenForm6()
        Fill(f, "rego", "laudare", "scrips", "monuisse", "p1")
        Messages(Sub() f.button1.PerformClick())
        Return f
    End Function

    ''' <summary>
    ''' Matches on the runtime type name and skips hidden forms. It returns Nothing when no visible
    ''' form of that type is open, so Assert.NotNull proves that a route really opened its target.
    ''' </summary>
    Private Shared Function OpenOf(name As String) As Form
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = name AndAlso x.Visible)
    End Function

    ' ---- jobs ----

    <Fact>
    Public Sub ValidateShowsTheResultsWhenAllFiveAreFilled()
        Dim f = OpenForm6()
        Assert.True(f.Visible)
        ' Before validation, neither the first view's panels nor any of the three view links may
        ' show.
        Assert.False(f.Panel01.Visible Or f.Panel02.Visible Or f.LinkLabel03.Visible Or f.LinkLabel02.Visible Or f.LinkLabel012.Visible)
        Fill(f, "rego", "laudare", "scrips", "monuisse", "p1")
        ' A valid entry gives exactly one message, the editing hint.
        Dim shown = Messages(Sub() f.button1.PerformClick())
        Assert.Single(shown)
        Assert.StartsWith("Verb editing is done inside the parentheses", shown(0))
        ' Validation opens the first view: Panel01 and Panel02 together with all three view links.
        ' The second and third views stay hidden.
        Assert.True(f.Panel01.Visible And f.Panel02.Visible And f.LinkLabel03.Visible And f.LinkLabel02.Visible And f.LinkLabel012.Visible)
        Assert.False(f.Panel03.Visible Or f.Panel012.Visible Or f.ContentPanel.Visible)
    End Sub

    ''' <summary>
    ''' Each row empties one box of an otherwise valid entry. It then expects exactly that box's
    ''' message and nothing else, and the results must stay hidden.
    ''' </summary>
    <Theory>
    <InlineData(5, Nominative)>
    <InlineData(2, Infinitive)>
    <InlineData(4, Stem)>
    <InlineData(3, Perfect)>
    <InlineData(1, Paradigm)>
    Public Sub EachEmptyBoxIsNamedAndKeepsTheResultsHidden(box As Integer, message As String)
        Dim f = OpenForm6()
        Fill(f, "rego", "laudare", "scrips", "monuisse", "p1")
        ' Slot 0 is Nothing so that the array index equals the TextBox number. The InlineData
        ' values 1 to 5 never reach it.
        Dim boxes = {Nothing, f.TextBox01, f.TextBox02, f.TextBox03, f.TextBox04, f.TextBox05}
        boxes(box).Text = ""
        Assert.Equal({message}, Messages(Sub() f.button1.PerformClick()))
        Assert.False(f.Panel01.Visible Or f.Panel02.Visible Or f.LinkLabel012.Visible)
    End Sub

    <Fact>
    Public Sub EveryCellShowsItsMessage()
        ' Visits every cell of all four result panels, in the order the view links reveal them.
        ' Each cell must show its own message, and the cells are counted at the end.
        Dim f = Validated()
        Dim cells As New List(Of Control)
        Dim clickAll = Sub(panel As Panel)
                           For Each c As Control In panel.Controls
                               ' The two page links sit among the panel's controls, but they
                               ' switch pages rather than show a message. They are skipped and
                               ' left out of the count.
                               If c Is f.PageTwoLink Or c Is f.PageOneLink Then Continue For
                               Dim shown = Messages(Sub()
                                                        ' LinkLabels go through ClickLink. Any other control
                                                        ' is cast to Button, so a control of any other type
                                                        ' in these panels would throw InvalidCastException.
                                                        If TypeOf c Is LinkLabel Then ClickLink(CType(c, LinkLabel)) Else CType(c, Button).PerformClick()
                                                    End Sub)
                               ' Exactly one message must appear, and it must start with the
                               ' cell's own caption. The failure text names the control and joins
                               ' everything that was shown.
                               Assert.True(shown.Count = 1 AndAlso shown(0).StartsWith(c.Text), c.Name & ": " & String.Join("|", shown))
                               cells.Add(c)
                           Next
                       End Sub
        clickAll(f.Panel01)
        clickAll(f.Panel02)
        ' PageTwoLink is clicked before the second view's cells. Page cells show nothing until a
        ' page is chosen, and they would fail the one-message check.
        ClickLink(f.LinkLabel02)
        ClickLink(f.PageTwoLink)
        clickAll(f.Panel03)
        clickAll(f.Panel012)
        ClickLink(f.LinkLabel012)
        clickAll(f.ContentPanel)
        ' 151 is every cell across the four panels except the two page links. Adding or removing a
        ' cell changes this number.
        Assert.Equal(151, cells.Count)
    End Sub

    <Fact>
    Public Sub ViewLinksSwitchThePanels()
        Dim f = Validated()
        ' The three view links are cycled. Each one shows its own view and hides its own link,
        ' while the other two links stay visible.
        ClickLink(f.LinkLabel02)
        Assert.True(f.Panel03.Visible And f.Panel012.Visible And f.LinkLabel03.Visible And f.LinkLabel012.Visible)
        Assert.False(f.Panel01.Visible Or f.Panel02.Visible Or f.ContentPanel.Visible Or f.LinkLabel02.Visible)
        ClickLink(f.LinkLabel012)
        Assert.True(f.ContentPanel.Visible And f.LinkLabel03.Visible And f.LinkLabel02.Visible)
        Assert.False(f.Panel01.Visible Or f.Panel02.Visible Or f.Panel03.Visible Or f.Panel012.Visible Or f.LinkLabel012.Visible)
        ClickLink(f.LinkLabel03)
        Assert.True(f.Panel01.Visible And f.Panel02.Visible And f.LinkLabel02.Visible And f.LinkLabel012.Visible)
        Assert.False(f.Panel03.Visible Or f.Panel012.Visible Or f.ContentPanel.Visible Or f.LinkLabel03.Visible)
    End Sub

    <Fact>
    Public Sub PageLinksChooseWhatThePageCellsShow()
        Dim f = Validated()
        ClickLink(f.LinkLabel02)
        ' ShowChoiceOneMessage and ShowCurrentResult show nothing until a page is chosen.
        Assert.Empty(Messages(Sub() f.button175.PerformClick()))
        ' Choosing a page hides that page's link and shows the other one.
        ClickLink(f.PageTwoLink)
        Assert.False(f.PageTwoLink.Visible)
        Assert.True(f.PageOneLink.Visible)
        ' On page two, button175 builds its text from the paradigm p1, a marker and the stem laud,
        ' which is laudare less three letters.
        Assert.Equal({StringLookup.GetString(-351159795) & "p1" & "Φ" & "laud" & StringLookup.GetString(-351151015)}, Messages(Sub() f.button175.PerformClick()))
        Assert.Equal({"Οἴς" & "p1" & "Ζ" & "laud" & "-t"}, Messages(Sub() f.button185.PerformClick()))
        ClickLink(f.PageOneLink)
        Assert.True(f.PageTwoLink.Visible)
        Assert.False(f.PageOneLink.Visible)
        ' On page one, button175 ends with the whole infinitive laudare, while button185 still
        ' uses the stem laud.
        Assert.Equal({StringLookup.GetString(-351159388) & "p1" & "Φ" & StringLookup.GetString(-351159368) & "laudare"}, Messages(Sub() f.button175.PerformClick()))
        Assert.Equal({"Or to be" & "p1" & "Ζ" & "-eris" & "laud" & "-ō"}, Messages(Sub() f.button185.PerformClick()))
    End Sub

    <Fact>
    Public Sub FunctionKeys()
        Dim f = OpenForm6()
        ' F1, F6 and F7 show one text each. F5 on the empty form reports all five empty boxes in a
        ' single press, in the validate step's order.
        Assert.Equal({StringLookup.GetString(-351157958)}, Messages(Sub() Press(f, Keys.F1)))
        Assert.Equal({StringLookup.GetString(-351156661)}, Messages(Sub() Press(f, Keys.F6)))
        Assert.Equal({StringLookup.GetString(-351156239)}, Messages(Sub() Press(f, Keys.F7)))
        Assert.Equal({Nominative, Infinitive, Stem, Perfect, Paradigm}, Messages(Sub() Press(f, Keys.F5)))
        ' F8 to F12 each move focus to one box: paradigm, nominative, infinitive, stem, perfect.
        ' The CType gives all the tuples one element type.
        For Each pair In {Tuple.Create(Keys.F8, CType(f.TextBox01, Control)), Tuple.Create(Keys.F9, CType(f.TextBox05, Control)),
                          Tuple.Create(Keys.F10, CType(f.TextBox02, Control)), Tuple.Create(Keys.F11, CType(f.TextBox04, Control)),
                          Tuple.Create(Keys.F12, CType(f.TextBox03, Control))}
            Press(f, pair.Item1)
            Assert.Same(pair.Item2, f.ActiveControl)
        Next
        ' F3 disposes Form6 and leaves a Form1 open.
        Press(f, Keys.F3)
        Assert.True(f.IsDisposed)
        Assert.NotNull(OpenOf("Form1"))
    End Sub

    <Fact>
    Public Sub HelpAndAbout()
        Dim f = OpenForm6()
        Assert.Equal({"Here's the Manual! Scroll down to view the table of contents and the supported conjugations!"}, Messages(Sub() f.Button3.PerformClick()))
        Assert.Equal({"Do what you want! I'm an empty box..."}, Messages(Sub() f.button4.PerformClick()))
    End Sub

    <Fact>
    Public Sub MenuButtonGoesBackToTheMenu()
        Dim f = OpenForm6()
        ' The menu button disposes Form6 and brings back the Form5 menu.
        f.Button2.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.NotNull(OpenOf("Form5"))
    End Sub

    ' ---- rules ----

    <Fact>
    Public Sub EachStemIsCutFromItsBox()
        ' Worked values from Validated's entry: laudare has 7 letters, so less 3 it is laud.
        ' Scrips (6) less 1 is scrip, and monuisse (8) less 2 is monuis.
        Dim f = Validated()
        ' infinitive less 3 (_stem2 and _secondBase), stem less 1, perfect less 2, nominative whole, paradigm as typed
        Assert.Equal({"Present: p1Λlaud다현"}, Messages(Sub() f.Button117.PerformClick()))
        Assert.Equal({"Present: p1Λlaud다현"}, Messages(Sub() f.Button135.PerformClick()))
        Assert.Equal({"Present: p1Λscrip다윤"}, Messages(Sub() f.Button123.PerformClick()))
        Assert.Equal({"Present: p1参monuis다다현"}, Messages(Sub() f.Button63.PerformClick()))
        Assert.Equal({StringLookup.GetString(-351153436) & "p1参rego" & StringLookup.GetString(-351153412)}, Messages(Sub() f.button39.PerformClick()))
        Assert.Equal({"Present: p1Ηlaud다현"}, Messages(Sub() f.Button91.PerformClick()))
        ' ShowEnteredText ends with the perfect box as typed.
        ClickLink(f.LinkLabel02)
        ' button168 sits on the second view, hence the LinkLabel02 click first.
        Assert.Equal({StringLookup.GetString(-351160877) & "p1参monuisse"}, Messages(Sub() f.button168.PerformClick()))
    End Sub

    <Fact>
    Public Sub TooShortAnInfinitiveLeavesNoStem()
        Dim f = Validated()
        ' "am" is shorter than the three letters the infinitive loses. Validation still passes
        ' with one message, and the stem comes out empty rather than failing, so the Present cell
        ' shows nothing between the marker and the ending.
        f.TextBox02.Text = "am"
        Assert.Single(Messages(Sub() f.button1.PerformClick()))
        Assert.Equal({"Present: p1Λ다현"}, Messages(Sub() f.Button117.PerformClick()))
    End Sub

    ''' <summary>
    ''' Each row's entry ends validation with exactly one message, and Form6 is disposed. The target
    ''' form must then be open. The nominative esse routes even with the infinitive laudare, and an
    ''' infinitive in īre routes whatever the nominative is. The paradigm defaults to p1 unless a
    ''' row gives one.
    ''' </summary>
    <Theory>
    <InlineData("esse", "laudare", "Sum = IRR Verb! Soon...", "Form7")>
    <InlineData("edo", "edere", "Edo ~ IRR Verb! Soon...", "Form7")>
    <InlineData("fero", "ferre", "Fero ~ IRR Verb! Soon...", "Form7")>
    <InlineData("rego", "audīre", "All perfect īnfīnītīvus (Perf. Act. Inf.) in ""īre"" are irregular perfect actives (eg. fugiō, fugere, fūgī, perfectum)! Please use ""Imperator"" instead.", "Form11")>
    <InlineData("docēo", "docere", "Second Conjugation Verbs tend to have IRR perfect stems or just correspond with the 4th Conjugation (e.g. doceō to docui (doc-uisti) or audeō to ἀvsus sum)! Please check them out on ""Imperator"".", "Form3")>
    <InlineData("rego", "laudare", "Please use ""Imperator"" for fr*2 instead!", "", "frt*2")>
    Public Sub SpecialEntriesAreRouted(nominative As String, infinitive As String, message As String, target As String, Optional paradigm As String = "p1")
        Dim f = OpenForm6()
        Fill(f, nominative, infinitive, "scrips", "monuisse", paradigm)
        Dim shown = Messages(Sub() f.button1.PerformClick())
        Assert.Equal({message}, shown)
        Assert.True(f.IsDisposed)
        ' The fr*2 list routes to Form6 itself: the form only closes.
        If target <> "" Then Assert.NotNull(OpenOf(target))
    End Sub

    <Fact>
    Public Sub TheEoPairRoutesOnItsId()
        Dim f = OpenForm6()
        ' This infinitive comes from a StringLookup call, which an attribute argument cannot hold
        ' since it is not a constant. That is why this pair is a Fact of its own rather than
        ' another InlineData row.
        Fill(f, "eo", StringLookup.GetString(-351166282), "scrips", "monuisse", "p1")
        Assert.Equal("Eo ~ IRR Verb! Soon...", Messages(Sub() f.button1.PerformClick())(0))
        Assert.NotNull(OpenOf("Form7"))
    End Sub

    ''' <summary>
    ''' A perfect ending in a caret only adds a warning ahead of the usual hint: two messages, the
    ''' warning first, and the results still open.
    ''' </summary>
    <Theory>
    <InlineData("monuisse^", "Be careful with deponents + stem perfect!")>
    <InlineData("monuis^*", "Please use suppleted perfects")>
    Public Sub CaretEndingsOnlyWarn(perfect As String, warning As String)
        Dim f = OpenForm6()
        Fill(f, "rego", "laudare", "scrips", perfect, "p1")
        Dim shown = Messages(Sub() f.button1.PerformClick())
        Assert.Equal(2, shown.Count)
        Assert.StartsWith(warning, shown(0))
        Assert.True(f.Panel01.Visible)
    End Sub
End Class
