''' <summary>
''' Tests the tense form the program opens from the menu's fourth button. Each test starts the
''' program again through StartProgram, which closes every open form, so no test sees another test's
''' state. Tests pick a verb radio before an option radio, because the option radio is what reveals
''' Panel1 and the cells. Controls are driven with PerformClick, or by reflection for links and the
''' picture, and each message box's text is collected by Messages and compared with the tokens
''' joined by Id.
''' </summary>
Public Class Form11Tests

    ' The tense form as the program reaches it: the menu's "Other Tenses ->" button.
    Private Shared Function OpenTenses() As Form11
        ' The cast throws if the program's main form is not a Form5, so a changed start form fails
        ' every test here.
        Dim menu = CType(StartProgram(), Form5)
        menu.FourthButton.PerformClick()
        ' The form is read from Program.Forms, so the test works on the same instance that the
        ' menu button showed.
        Return Program.Forms.Form11
    End Function

    Private Shared Sub ClickRadio(ByVal form As Form11, ByVal name As String)
        ' Find searches nested panels too; a name that matches nothing makes the (0) index throw
        ' instead of returning Nothing.
        CType(form.Controls.Find(name, True)(0), RadioButton).PerformClick()
    End Sub

    <Fact>
    Public Sub OpensFromTheMenuWithOnlyTheVerbChoicesShown()
        Dim tenses = OpenTenses()
        Assert.True(tenses.Visible)
        ' Showing the tense form must leave no Form5 among the open forms.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is Form5)
        Assert.True(tenses.NoEverRadio.Visible)
        Assert.False(tenses.OptionRadio10.Visible)
        Assert.False(tenses.Panel1.Visible)
    End Sub

    ' The first tense shows radio 14 and hides 15 to 22; the fourth does the reverse; the
    ' others show only radio 23.
    <Theory>
    <InlineData("NoEverRadio", "OptionRadio14", "OptionRadio15")>
    <InlineData("EverRadio", "OptionRadio15", "OptionRadio14")>
    <InlineData("AnyRadio", "OptionRadio23", "OptionRadio10")>
    Public Sub EachTenseShowsItsOwnOptions(ByVal verb As String, ByVal shownRadio As String, ByVal hiddenRadio As String)
        Dim tenses = OpenTenses()
        ' Only the verb is picked, so no message box appears and Messages is not needed.
        ClickRadio(tenses, verb)
        Assert.True(tenses.Controls.Find(shownRadio, True)(0).Visible)
        Assert.False(tenses.Controls.Find(hiddenRadio, True)(0).Visible)
    End Sub

    ' Picking a verb and a tense shows the cells; a cell reads the stem and description that the
    ' option set for the tense: the first tense's subcategory swaps in its own stem, and the fourth
    ' tense has its own options.
    <Theory>
    <InlineData("NoEverRadio", "OptionRadio10", -351172500, -351168827, -351168804, -351169525)>
    <InlineData("OptionRadio24", "OptionRadio23", -351172500, -351168972, -351159805, -351169525)>
    <InlineData("EverRadio", "OptionRadio15", -351172166, -351169362, -351169372, -351169419)>
    Public Sub PickingVerbAndTenseThenACellShowsTheFormBuiltFromTheChoice(ByVal verb As String, ByVal opt As String, ByVal heading As Integer, ByVal description As Integer, ByVal stem As Integer, ByVal ending As Integer)
        Dim tenses = OpenTenses()
        ClickRadio(tenses, verb)
        ' Assert.Equal compares sequences, so the option click must raise exactly one message box
        ' with that single token.
        Assert.Equal({Id(-351164816)}, Messages(Sub() ClickRadio(tenses, opt)))
        Assert.True(tenses.Panel1.Visible)
        ' Button20's message is five tokens in a fixed order: its own id, then the heading,
        ' description, stem and ending from the data row.
        Dim shown = Messages(Sub() tenses.Button20.PerformClick())
        Assert.Equal({Id(-351164506, heading, description, stem, ending)}, shown)
    End Sub

    ' Each verb row sets the tense that the result button tests, in the same order.
    <Theory>
    <InlineData("NoEverRadio", "you were ", -351150657, "bam")>
    <InlineData("OptionRadio24", "you were ", -351168972, "ero")>
    <InlineData("AnyRadio", "you will have been ", -351150657, "fu")>
    <InlineData("EverRadio", "you had been ", -351150657, "fueram")>
    <InlineData("NotAnyMoreRadio2", "you will have been ", -351150657, "fu")>
    <InlineData("OptionRadio26", "[translation] ", -351150657, "[form]")>
    <InlineData("YetAlreadyRadio", "you will have been ", -351150657, "fu")>
    Public Sub TheResultButtonFollowsEachVerbRow(ByVal verb As String, ByVal heading As String, ByVal description As Integer, ByVal detail As String)
        Dim tenses = OpenTenses()
        ClickRadio(tenses, verb)
        ' Messages is used here only to dismiss the option's message box; its text is not checked.
        Messages(Sub() tenses.OptionRadio23.PerformClick())
        ' LinkLabel4 switches to ContentPanel01 before the result button is pressed, as
        ' TheThreeViewLinksSwitchPanels shows.
        ClickLink(tenses.LinkLabel4)
        Dim shown = Messages(Sub() tenses.ActionButton01.PerformClick())
        ' The expected text mixes literal and token parts; for the NoEverRadio row it is "you were
        ' " & Id(-351150657) & "bam".
        Assert.Equal({heading & Id(description) & detail}, shown)
    End Sub

    <Fact>
    Public Sub TheThreeViewLinksSwitchPanels()
        Dim tenses = OpenTenses()
        tenses.NoEverRadio.PerformClick()
        Messages(Sub() tenses.OptionRadio10.PerformClick())
        ' Lists the names of the visible panels among the three, joined by commas, so a single
        ' name in the result means exactly one panel is visible.
        Dim panels = Function() String.Join(",", {tenses.Panel1, tenses.ContentPanel01, tenses.ContentPanel02}.Where(Function(p) p.Visible).Select(Function(p) p.Name))
        ClickLink(tenses.LinkLabel3)
        Assert.Equal("ContentPanel02", panels())
        ClickLink(tenses.LinkLabel4)
        Assert.Equal("ContentPanel01", panels())
        ' LinkLabel01 leads back to Panel1, the view that the option click first showed.
        ClickLink(tenses.LinkLabel01)
        Assert.Equal("Panel1", panels())
    End Sub

    <Theory>
    <InlineData("Button21", -351150455)>
    <InlineData("Button22", -351172799)>
    Public Sub AboutAndNoticeShowTheirMessages(ByVal button As String, ByVal message As Integer)
        Dim tenses = OpenTenses()
        ' The theory passes the button's name, so the button is looked up by Find and cast before
        ' it is clicked.
        Dim shown = Messages(Sub() CType(tenses.Controls.Find(button, True)(0), Button).PerformClick())
        Assert.Equal({Id(message)}, shown)
    End Sub

    <Fact>
    Public Sub ThePictureLeavesForTheChallengeForm()
        Dim tenses = OpenTenses()
        ' A PictureBox has no PerformClick, so its protected OnClick is invoked to raise Click.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tenses.PictureBox1, {EventArgs.Empty})
        ' The picture closes the tense form, disposing it, and opens a Form2.
        Assert.True(tenses.IsDisposed)
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is Form2)
    End Sub
End Class
