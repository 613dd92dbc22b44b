''' <summary>
''' Drives Form2 the way a user reaches it, through the menu's Eighth button, and checks what its
''' validate step and cells show. Most tests fill the five boxes with one verb's parts and validate
''' with F5 or LinkLabel1, which cuts the stems. They then click cell buttons and compare the one
''' message each shows with its prefix, box text, stem and ending joined in order. Other tests
''' follow the view links that swap the visible panels, the function keys for help, focus and
''' leaving, and the listed entries that close Form2 and open Form7 or Form6.
''' </summary>
Public Class Form2Tests

    ' The menu's "Challenge Mode ->" button opens Form2, as the program joins it.
    Private Function OpenForm2() As Form2
        ' CType throws InvalidCastException if the start form is not a Form5, so a changed start
        ' form fails here rather than inside a test.
        Dim menu = CType(StartProgram(), Form5)
        menu.EighthButton.PerformClick()
        Return Program.Forms.Form2
    End Function

    ' Boxes in the order F8 to F12 reach them: TextBox1, 5, 2, 4, 3.
    Private Sub Fill(ByVal f As Form2, ByVal b1 As String, ByVal b5 As String, ByVal b2 As String, ByVal b4 As String, ByVal b3 As String)
        f.TextBox1.Text = b1
        f.TextBox5.Text = b5
        f.TextBox2.Text = b2
        f.TextBox4.Text = b4
        f.TextBox3.Text = b3
    End Sub

    <Fact>
    Public Sub MenuOpensForm2WithItsResultsHidden()
        Dim f = OpenForm2()
        Assert.True(f.Visible)
        Assert.False(Program.Forms.Form5.Visible)
        ' Before any validation, no result panel or view link may show; c.Name labels whichever
        ' control fails.
        For Each c As Control In New Control() {f.Panel3, f.Panel2, f.ContentPanel, f.LinkLabel01, f.LinkLabel02, f.LinkLabel03}
            Assert.False(c.Visible, c.Name)
        Next
    End Sub

    <Fact>
    Public Sub ValidateLinkShowsPanelsAndLinksWhenAllFilled()
        Dim f = OpenForm2()
        Fill(f, "amo", "amare", "amavisse", "amatus", "amabam")
        ' LinkLabel1 validates as F5 does; with all five boxes filled, the single success id is
        ' the only message.
        Dim shown = Messages(Sub() ClickLink(f.LinkLabel1))
        Assert.Equal({Id(-351164816)}, shown)
        For Each c As Control In New Control() {f.Panel3, f.Panel2, f.LinkLabel01, f.LinkLabel02, f.LinkLabel03}
            Assert.True(c.Visible, c.Name)
        Next
        ' ContentPanel stays hidden: only LinkLabel01 brings it up, in place of Panel3 and Panel2.
        Assert.False(f.ContentPanel.Visible)
    End Sub

    <Fact>
    Public Sub F5NamesEachEmptyBoxAndKeepsPanelsHidden()
        Dim f = OpenForm2()
        ' With every box empty, F5 shows one message per box, five in a fixed order, the same five
        ' ids that Form3 and Form4 use for their empty boxes.
        Assert.Equal({Id(-351150716), Id(-351150639), Id(-351150786), Id(-351150837), Id(-351150760)}, Messages(Sub() Press(f, Keys.F5)))
        Assert.False(f.Panel3.Visible)
    End Sub

    ' Each cell's message is its prefix (the button's text), the stems the validate step cut and
    ' its ending: box 2 loses 3 characters, box 4 one, box 3 two; box 5 and box 1 stay whole.
    ' Every cell button is attached to the handler whose message starts with its text.
    <Fact>
    Public Sub EveryCellButtonShowsTheMessageItsTextStarts()
        Dim f = OpenForm2()
        Fill(f, "amo", "amare", "amavisse", "amatus", "amabam")
        ' Validation runs first because the cells read the stems it cut; its messages are thrown
        ' away.
        Messages(Sub() Press(f, Keys.F5))
        ' Single throws when a click shows no message or more than one, so each cell must show
        ' exactly one.
        Dim said = Function(b As Button) Messages(Sub() b.PerformClick()).Single()
        Dim afterBox1 = Id(-351150657), afterStem1Alt = Id(-351151030), afterStem1 = Id(-351150667)
        ' Button1 joins box 1 and box 5 as typed: "amo" and "amare".
        Assert.Equal(Id(-351156425) & "amo" & afterBox1 & "amare", said(f.Button1))
        ' Box 2 "amavisse" less three characters gives "amavi".
        Assert.Equal(Id(-351156360) & "amo" & afterBox1 & "amavi" & Id(-351156368), said(f.Button2))
        Assert.Equal(Id(-351157061) & "amo" & Id(-351150681) & "amavi" & Id(-351157069), said(f.Button3))
        Assert.Equal(Id(-351156845) & "amo" & afterStem1Alt & "amavi" & Id(-351156823), said(f.Button7))
        ' Box 4 "amatus" less one character gives "amatu".
        Assert.Equal(Id(-351156196) & "amo" & afterStem1 & "amatu" & Id(-351156204), said(f.Button19))
        Assert.Equal(Id(-351153436) & "amo" & afterStem1 & "amare" & Id(-351153412), said(f.Button37))
        Assert.Equal(Id(-351153647) & "amo" & afterStem1 & "amavi" & Id(-351153625), said(f.Button38))
        ' Box 3 "amabam" less two characters gives "amab"; two ending ids follow it.
        Assert.Equal(Id(-351152979) & "amo" & afterStem1 & "amab" & Id(-351152988) & Id(-351152967), said(f.Button55))
        Assert.Equal(Id(-351152727) & "amo" & afterStem1 & "amab" & Id(-351156204) & Id(-351152708), said(f.Button58))
        ' Buttons 61 to 64 sit in ContentPanel, which only LinkLabel01 shows; their messages start
        ' with the literal "puto" and end with plain-text endings.
        ClickLink(f.LinkLabel01)
        Assert.Equal("puto" & "amo" & afterStem1 & "amab" & "o" & "um", said(f.Button61))
        Assert.Equal("puto" & "amo" & afterStem1 & "amab" & "o" & "itur", said(f.Button62))
        Assert.Equal("puto" & "amo" & afterStem1Alt & "amab" & "um", said(f.Button63))
        Assert.Equal("puto" & "amo" & afterStem1 & "amavi" & "um", said(f.Button64))
        Dim cells = f.Panel3.Controls.OfType(Of Button)().Concat(f.Panel2.Controls.OfType(Of Button)()).Concat(f.ContentPanel.Controls.OfType(Of Button)()).ToList()
        ' Panel3, Panel2 and ContentPanel together hold 64 cell buttons, so adding or removing one
        ' changes this count.
        Assert.Equal(64, cells.Count)
        For Each b In cells
            ' PerformClick raises Click only when the button can be selected, which needs it and
            ' its parents visible, so each cell's panel is shown before it is clicked.
            b.Parent.Show()
            ' Only the start of the message is checked: the button's caption, then box 1.
            Assert.StartsWith(b.Text & "amo", said(b))
        Next
    End Sub

    <Fact>
    Public Sub PanelLinksSwitchViewsAndPages()
        Dim f = OpenForm2()
        Fill(f, "amo", "amare", "amavisse", "amatus", "amabam")
        Messages(Sub() Press(f, Keys.F5))
        ' LinkLabel01 swaps both cell panels for ContentPanel and hides itself.
        ClickLink(f.LinkLabel01)
        Assert.True(f.ContentPanel.Visible)
        Assert.False(f.Panel3.Visible)
        Assert.False(f.Panel2.Visible)
        Assert.False(f.LinkLabel01.Visible)
        Assert.True(f.LinkLabel02.Visible)
        Assert.True(f.LinkLabel03.Visible)
        Assert.True(f.LinkLabel6.Visible)
        Assert.False(f.StatusLink.Visible)
        ' LinkLabel6 and StatusLink work as a pair: clicking one hides it and shows the other.
        ClickLink(f.LinkLabel6)
        Assert.False(f.LinkLabel6.Visible)
        Assert.True(f.StatusLink.Visible)
        ClickLink(f.StatusLink)
        Assert.True(f.LinkLabel6.Visible)
        Assert.False(f.StatusLink.Visible)
    End Sub

    ' After the home link, LinkLabel03 brings back the first view's cells and LinkLabel02 the second view.
    <Fact>
    Public Sub ViewLinksBringBackEachView()
        Dim f = OpenForm2()
        Fill(f, "amo", "amare", "amavisse", "amatus", "amabam")
        Messages(Sub() Press(f, Keys.F5))
        ClickLink(f.LinkLabel01)
        ClickLink(f.LinkLabel03)
        ' LinkLabel03 restores both cell panels and LinkLabel01, and hides itself.
        Assert.True(f.Panel3.Visible AndAlso f.Panel2.Visible AndAlso f.LinkLabel01.Visible AndAlso f.LinkLabel02.Visible)
        Assert.False(f.ContentPanel.Visible OrElse f.MainPanel.Visible OrElse f.LinkLabel03.Visible)
        ' The cells still use the stems from the earlier validation; no new validate step runs.
        Assert.Equal(Id(-351156425) & "amo" & Id(-351150657) & "amare", Messages(Sub() f.Button1.PerformClick()).Single())
        ClickLink(f.LinkLabel02)
        ' LinkLabel02 shows MainPanel and Panel02 in place of the cell panels.
        Assert.True(f.MainPanel.Visible AndAlso f.Panel02.Visible AndAlso f.LinkLabel03.Visible)
        Assert.False(f.Panel3.Visible OrElse f.Panel2.Visible OrElse f.ContentPanel.Visible OrElse f.LinkLabel02.Visible)
    End Sub

    <Fact>
    Public Sub HelpAndAboutKeysShowTheirMessages()
        Dim f = OpenForm2()
        Assert.Equal({Id(-351157958)}, Messages(Sub() Press(f, Keys.F1)))
        Assert.Equal({Id(-351156661)}, Messages(Sub() Press(f, Keys.F6)))
        Assert.Equal({Id(-351156239)}, Messages(Sub() Press(f, Keys.F7)))
    End Sub

    <Fact>
    Public Sub FocusKeysReachTheBoxes()
        Dim f = OpenForm2()
        f.Activate()
        Dim pairs = {Keys.F8, Keys.F9, Keys.F10, Keys.F11, Keys.F12}
        Dim boxes = {f.TextBox1, f.TextBox5, f.TextBox2, f.TextBox4, f.TextBox3}
        ' Going from F12 down to F8 checks TextBox1 last, after other keys have moved focus away,
        ' so its pass comes from F8 and not from where focus started.
        For i = 4 To 0 Step -1
            Press(f, pairs(i))
            Assert.Same(boxes(i), f.ActiveControl)
        Next
    End Sub

    <Fact>
    Public Sub F3LeavesForForm3()
        Dim f = OpenForm2()
        Press(f, Keys.F3)
        Assert.True(f.IsDisposed)
        Assert.True(Program.Forms.Form3.Visible)
    End Sub

    ' Entries listed by the validate step send the verb to another form and close Form2. With the
    ' stand-in, such an entry is the id's token.
    <Fact>
    Public Sub ListedEntriesRouteToTheirForms()
        ' Each case holds the texts for box 5 and box 2, the message id the route must show, and
        ' the form type it must open.
        Dim cases = {
            ({Id(-351165766), "amavisse"}, -351165641, GetType(Form7)),
            ({Id(-351165493), "amavisse"}, -351165641, GetType(Form7)),
            ({Id(-351165571), Id(-351165592)}, -351165641, GetType(Form7)),
            ({Id(-351165612), Id(-351165601)}, -351165641, GetType(Form7)),
            ({Id(-351165621), Id(-351166282)}, -351165641, GetType(Form7)),
            ({"amare", Id(-351166256)}, -351166346, GetType(Form6)),
            ({"amare", Id(-351166459)}, -351166346, GetType(Form6))}
        For Each c In cases
            ' Each case opens a fresh menu and Form2, because a case that routes disposes the
            ' form.
            Dim f = OpenForm2()
            ' Only boxes 5 and 2 are filled; boxes 1, 4 and 3 stay empty.
            Fill(f, "", c.Item1(0), c.Item1(1), "", "")
            Dim shown = Messages(Sub() Press(f, Keys.F5))
            ' Contains is used rather than Equal because the three empty boxes may add their own
            ' messages.
            Assert.Contains(Id(c.Item2), shown)
            Assert.True(f.IsDisposed, c.Item1(0))
            Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(o) o.GetType() Is c.Item3 AndAlso o.Visible)
        Next
    End Sub

    ' A pair routes only as a pair; one half alone is an ordinary entry.
    <Fact>
    Public Sub HalfAPairDoesNotRoute()
        Dim f = OpenForm2()
        ' The first half of a pair goes in box 5 beside an ordinary box 2, so validation succeeds
        ' with its one message and Form2 stays open.
        Fill(f, "amo", Id(-351165571), "amavisse", "amatus", "amabam")
        Assert.Equal({Id(-351164816)}, Messages(Sub() Press(f, Keys.F5)))
        Assert.False(f.IsDisposed)
    End Sub

    ' A box too short for its cut leaves no stem, not the stem of the previous validate step.
    <Fact>
    Public Sub ShortEntryLeavesNoStem()
        Dim f = OpenForm2()
        Fill(f, "amo", "amare", "amavisse", "amatus", "amabam")
        Messages(Sub() Press(f, Keys.F5))
        ' Box 2 "am" is shorter than its three-character cut, and box 3 "a" is shorter than its
        ' two-character cut.
        f.TextBox2.Text = "am"
        f.TextBox3.Text = "a"
        Messages(Sub() Press(f, Keys.F5))
        ' Nothing stands between the connector and the ending where "amavi" stood after the first
        ' validation.
        Assert.Equal(Id(-351156360) & "amo" & Id(-351150657) & Id(-351156368), Messages(Sub() f.Button2.PerformClick()).Single())
        Assert.Equal(Id(-351152979) & "amo" & Id(-351150667) & Id(-351152988) & Id(-351152967), Messages(Sub() f.Button55.PerformClick()).Single())
    End Sub
End Class
