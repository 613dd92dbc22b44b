''' <summary>
''' Drives Form4 from the menu's Tenth button: fill the five boxes, validate with Button1, then
''' check which panels and links show and what each cell's single message holds. Shown turns the
''' visible members of a fixed list of eight controls into one space-joined name string, so each
''' view change is checked in one comparison. Cell finds a button anywhere in the control tree by
''' the caption that starts its message. The first tests cover views, pages, keys, buttons and
''' leaving; the later ones trace how each stem is cut from its box, what happens when a box is too
''' short, and how special entries route to Form7 or Form6.
''' </summary>
Public Class Form4Tests

    ' Form4 as the program reaches it: the menu's Tenth button.
    Private Function OpenForm4() As Form4
        Dim menu = CType(StartProgram(), Form5)
        menu.TenthButton.PerformClick()
        Return Program.Forms.Form4
    End Function

    ' Boxes in the order the validate step checks them: 04, 02, 05, 03, 01.
    Private Shared Sub Fill(ByVal f As Form4, ByVal b4 As String, ByVal b2 As String, ByVal b5 As String, ByVal b3 As String, ByVal b1 As String)
        f.TextBox04.Text = b4
        f.TextBox02.Text = b2
        f.TextBox05.Text = b5
        f.TextBox03.Text = b3
        f.TextBox01.Text = b1
    End Sub

    Private Shared Function Validate(ByVal f As Form4) As List(Of String)
        ' Button1 is the validate step; the messages it shows are returned for checking.
        Return Messages(Sub() f.Button1.PerformClick())
    End Function

    ' A cell is the button whose caption is its message's prefix id.
    Private Shared Function Cell(ByVal parent As Control, ByVal prefixId As Integer) As Button
        ' The search is depth-first: each control is tested before its children, in collection
        ' order, and the first match anywhere wins. Nothing means no button in the tree has that
        ' caption.
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text = Id(prefixId) Then Return CType(c, Button)
            Dim inner = Cell(c, prefixId)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Private Shared Function ClickCell(ByVal f As Form4, ByVal prefixId As Integer) As List(Of String)
        Dim b = Cell(f, prefixId)
        ' A missing cell fails here with a clear assertion, rather than with a
        ' NullReferenceException inside the lambda.
        Assert.NotNull(b)
        Return Messages(Sub() b.PerformClick())
    End Function

    Private Shared Function Shown(ByVal f As Form4) As String
        Dim names As New List(Of String)
        ' Names come out in this array's order whatever the layout, and an empty string means none
        ' of the eight is visible.
        For Each c As Control In New Control() {f.Panel01, f.Panel022, f.Panel04, f.Panel012, f.Panel03, f.LinkLabel01, f.LinkLabel02, f.LinkLabel03}
            If c.Visible Then names.Add(c.Name)
        Next
        Return String.Join(" ", names)
    End Function

    Private Function Filled() As Form4
        Dim f = OpenForm4()
        Fill(f, "amo", "amare", "amavi", "amatum", "ama")
        ' The validation messages are thrown away; the cells need only the stems it cut.
        Validate(f)
        Return f
    End Function

    ' --- the jobs ---

    <Fact>
    Public Sub MenuOpensForm4WithResultsHidden()
        Dim f = OpenForm4()
        Assert.True(f.Visible)
        Assert.Equal("", Shown(f))
    End Sub

    <Fact>
    Public Sub ValidateNamesEveryEmptyBox()
        Dim f = OpenForm4()
        ' Each empty box adds its own message, five in all, and nothing is revealed.
        Assert.Equal({Id(-351150716), Id(-351150639), Id(-351150786), Id(-351150837), Id(-351150760)}, Validate(f))
        Assert.Equal("", Shown(f))
    End Sub

    <Fact>
    Public Sub FiveFilledBoxesRevealTheFirstViewAndTheViewLinks()
        Dim f = OpenForm4()
        Fill(f, "amo", "amare", "amavi", "amatum", "ama")
        Assert.Equal({Id(-351164816)}, Validate(f))
        ' Success shows the first view (Panel01 and Panel022) and all three view links, and Form4
        ' stays open.
        Assert.Equal("Panel01 Panel022 LinkLabel01 LinkLabel02 LinkLabel03", Shown(f))
        Assert.False(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub ViewLinksSwitchPanels()
        Dim f = Filled()
        ClickLink(f.LinkLabel02)
        ' Each view link hides itself and shows the other two; LinkLabel02 gives Panel04 and
        ' Panel012.
        Assert.Equal("Panel04 Panel012 LinkLabel01 LinkLabel03", Shown(f))
        ClickLink(f.LinkLabel01)
        ' LinkLabel01 leaves Panel03 as the only panel.
        Assert.Equal("Panel03 LinkLabel02 LinkLabel03", Shown(f))
        ClickLink(f.LinkLabel03)
        Assert.Equal("Panel01 Panel022 LinkLabel01 LinkLabel02", Shown(f))
    End Sub

    <Fact>
    Public Sub PageLinksSwitchWhatTheHomeCellsShow()
        Dim f = Filled()
        ClickLink(f.LinkLabel01)
        ' No page chosen yet: ShowModeMessage shows nothing.
        Assert.Empty(ClickCell(f, -351159795))
        ' AltPageLink chooses a page and hides itself; the same cell then ends its message with
        ' box 01.
        ClickLink(f.AltPageLink)
        Assert.False(f.AltPageLink.Visible)
        Assert.Equal({Id(-351159795) & "ama" & Id(-351150704) & "ama"}, ClickCell(f, -351159795))
        ' FirstPageLink gives the cell a second message that ends with box 02 whole, and the two
        ' links trade visibility.
        ClickLink(f.FirstPageLink)
        Assert.True(f.AltPageLink.Visible)
        Assert.False(f.FirstPageLink.Visible)
        Assert.Equal({Id(-351159388) & "ama" & Id(-351150704) & Id(-351159368) & "amare"}, ClickCell(f, -351159795))
    End Sub

    <Fact>
    Public Sub FunctionKeysShowHelpMoveFocusAndValidate()
        Dim f = OpenForm4()
        Assert.Equal({Id(-351157958)}, Messages(Sub() Press(f, Keys.F1)))
        Assert.Equal({Id(-351156661)}, Messages(Sub() Press(f, Keys.F6)))
        Assert.Equal({Id(-351156239)}, Messages(Sub() Press(f, Keys.F7)))
        ' Activate is called so that the focus keys set ActiveControl.
        f.Activate()
        Dim order = {f.TextBox01, f.TextBox04, f.TextBox02, f.TextBox05, f.TextBox03}
        Dim fkeys = {Keys.F8, Keys.F9, Keys.F10, Keys.F11, Keys.F12}
        For i = 0 To 4
            Press(f, fkeys(i))
            Assert.Same(order(i), f.ActiveControl)
        Next
        ' The boxes are still empty, so F5 validates and names all five.
        Assert.Equal(5, Messages(Sub() Press(f, Keys.F5)).Count)
    End Sub

    <Fact>
    Public Sub InfoAndHelpButtonsShowTheirMessages()
        Dim f = OpenForm4()
        Assert.Equal({Id(-351150455)}, Messages(Sub() f.Button3.PerformClick()))
        Assert.Equal({Id(-351150223)}, Messages(Sub() f.Button4.PerformClick()))
    End Sub

    <Fact>
    Public Sub MenuButtonAndF3GoBackToTheMenu()
        Dim f = OpenForm4()
        f.Button2.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(Program.Forms.Form5.Visible)
        ' A second StartProgram gives a fresh menu and Form4 for the F3 path.
        f = OpenForm4()
        Press(f, Keys.F3)
        Assert.True(f.IsDisposed)
        Assert.True(Program.Forms.Form5.Visible)
    End Sub

    ' --- the rules they rest on ---

    <Fact>
    Public Sub EachStemIsCutFromItsEntry()
        Dim f = OpenForm4()
        ' Worked cuts: "monere" less 2 is "mone", "monui" less 1 is "monu" and "monitum" less 2 is
        ' "monit"; box 04 "moneo" stays whole.
        Fill(f, "moneo", "monere", "monui", "monitum", "mone")
        Validate(f)
        ' _firstInput: box 04 whole (ShowReport36).
        Assert.Equal({Id(-351153436) & "mone" & Id(-351150667) & "moneo" & Id(-351153412)}, ClickCell(f, -351153436))
        ' _stem5: box 05 less 1 (ShowReport18).
        Assert.Equal({Id(-351156196) & "mone" & Id(-351150667) & "monu" & Id(-351156204)}, ClickCell(f, -351156196))
        ' A cell joins its prefix, box 01 as typed, BaseValue, _stem2 (box 02 less 2) and its ending (ShowReport01).
        Assert.Equal({Id(-351156360) & "mone" & Id(-351150657) & "mone" & Id(-351156368)}, ClickCell(f, -351156360))
        ClickLink(f.LinkLabel02)
        ' _stem2: box 02 less 2; Code and _stem1 from box 01 (ShowCodeReport01).
        Assert.Equal({Id(-351165339) & "mone" & Id(-351151030) & "mone" & Id(-351165317)}, ClickCell(f, -351165339))
        ' _stem3: box 03 less 2 (ShowFirstSummary).
        Assert.Equal({Id(-351151616) & "mone" & Id(-351150667) & "monit" & Id(-351152988) & Id(-351151596)}, ClickCell(f, -351151616))
        ' _stem1 follows box 01 as it is typed, without validating again (ShowPrefixConcatenated).
        f.TextBox01.Text = "mon"
        ' No Validate runs in between: the cell reads "mon" from TextBox01 as it stands now, while
        ' box 03 "monitum" appears whole.
        Assert.Equal({Id(-351160877) & "mon" & Id(-351150667) & "monitum"}, ClickCell(f, -351160877))
    End Sub

    <Fact>
    Public Sub TooShortEntriesSkipTheirCutAndStillReveal()
        Dim f = OpenForm4()
        ' Every entry is a single letter, too short for the cuts, yet validation still succeeds
        ' and reveals the first view.
        Fill(f, "x", "a", "b", "c", "y")
        Assert.Equal({Id(-351164816)}, Validate(f))
        Assert.True(f.Panel01.Visible)
        ' Box 01 "y" appears as typed, and nothing stands between the connector and the ending.
        Assert.Equal({Id(-351156360) & "y" & Id(-351150657) & Id(-351156368)}, ClickCell(f, -351156360))
    End Sub

    ' Special entries are hidden ids: a route fires only when the box holds the stand-in's token.
    <Theory>
    <InlineData(-351165766, 0, -351165641, "Form7")>
    <InlineData(-351165571, -351165592, -351165641, "Form7")>
    <InlineData(-351165612, -351165601, -351165641, "Form7")>
    <InlineData(-351165621, -351166282, -351165641, "Form7")>
    <InlineData(0, -351166256, -351166346, "Form6")>
    Public Sub SpecialEntriesRouteToTheirForm(ByVal box4 As Integer, ByVal box2 As Integer, ByVal messageId As Integer, ByVal target As String)
        Dim f = OpenForm4()
        ' Zero keeps the ordinary "amo" or "amare" in that box.
        Fill(f, If(box4 = 0, "amo", Id(box4)), If(box2 = 0, "amare", Id(box2)), "amavi", "amatum", "ama")
        Dim shown = Validate(f)
        ' All other boxes are filled, so the route message is the only one shown.
        Assert.Equal({Id(messageId)}, shown)
        Assert.True(f.IsDisposed)
        ' The target is matched by either the form's Name or its class name.
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(x) x.Name = target OrElse x.GetType().Name = target)
    End Sub
End Class
