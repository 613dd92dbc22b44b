' Form3, the conjugation form that the menu's Second button opens, driven as the program joins it.
Public Class Form3Tests

    Private Shared Function OpenForm3() As Form3
        Dim menu = CType(StartProgram(), Form5)
        ' SecondButton shows Form3 and closes the menu, as MenuOpensItWithTheResultsHidden checks.
        menu.SecondButton.PerformClick()
        Return Program.Forms.Form3
    End Function

    ' The five entries in the order the validate step checks them.
    Private Shared Sub Fill(ByVal f As Form3, ByVal box04 As String, ByVal box02 As String, ByVal box05 As String, ByVal box03 As String, ByVal box01 As String)
        f.TextBox04.Text = box04
        f.TextBox02.Text = box02
        f.TextBox05.Text = box05
        f.TextBox03.Text = box03
        f.TextBox01.Text = box01
    End Sub

    Private Shared Function OpenFilledAndValidated() As Form3
        Dim f = OpenForm3()
        ' These are the same five entries most tests use; validation cuts stems from them so cells
        ' can be clicked at once.
        Fill(f, "amo", "amare", "amavi", "amatum", "ama")
        ' Button1 is the validate step; its success message is thrown away here.
        Messages(Sub() f.Button1.PerformClick())
        Return f
    End Function

    Private Shared Function Click(ByVal b As Button) As List(Of String)
        Return Messages(Sub() b.PerformClick())
    End Function

    Private Shared Function IsOpen(ByVal f As Form) As Boolean
        ' Contains compares by reference, and a closed form drops out of OpenForms, so a closed
        ' form gives False even while a variable still holds it.
        Return Application.OpenForms.Cast(Of Form).Contains(f)
    End Function

    Private Shared Sub AssertFirstViewShown(ByVal f As Form3)
        ' The first view is Panel01 with Panel02, and the other three result panels must be
        ' hidden.
        Assert.True(f.Panel01.Visible And f.Panel02.Visible)
        Assert.False(f.Panel12.Visible Or f.Panel2.Visible Or f.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub MenuOpensItWithTheResultsHidden()
        Dim f = OpenForm3()
        Assert.True(f.Visible)
        ' The menu must be closed, not merely hidden.
        Assert.False(IsOpen(Program.Forms.Form5))
        For Each c As Control In New Control() {f.Panel01, f.Panel02, f.Panel12, f.Panel2, f.Panel1, f.LinkLabel1, f.LinkLabel2, f.LinkLabel3}
            Assert.False(c.Visible, c.Name)
        Next
    End Sub

    <Fact>
    Public Sub ValidateWithAllEntriesShowsTheFirstViewAndTheViewLinks()
        Dim f = OpenForm3()
        Fill(f, "amo", "amare", "amavi", "amatum", "ama")
        Assert.Equal({Id(-351164816)}, Click(f.Button1))
        AssertFirstViewShown(f)
        Assert.True(f.LinkLabel1.Visible And f.LinkLabel2.Visible And f.LinkLabel3.Visible)
    End Sub

    <Theory>
    <InlineData(0, -351150716)>
    <InlineData(1, -351150639)>
    <InlineData(2, -351150786)>
    <InlineData(3, -351150837)>
    <InlineData(4, -351150760)>
    Public Sub AnEmptyEntryIsNamedAndNoResultsShow(ByVal empty As Integer, ByVal message As Integer)
        Dim f = OpenForm3()
        Dim entries = New String() {"amo", "amare", "amavi", "amatum", "ama"}
        ' Only the entry at index empty is cleared. Indexes follow Fill's order, so 2 clears
        ' "amavi" from TextBox05 and the test expects the third id.
        entries(empty) = ""
        Fill(f, entries(0), entries(1), entries(2), entries(3), entries(4))
        ' With four boxes filled there is exactly one message, the missing box's id, and no
        ' success.
        Assert.Equal({Id(message)}, Click(f.Button1))
        Assert.False(f.Panel01.Visible Or f.LinkLabel1.Visible)
    End Sub

    ' Special first parts, alone or paired with a second part, are hidden ids: the stand-in's token
    ' is what the user would type. A pair's first half alone is no route.
    <Theory>
    <InlineData(-351165766, 0, True)>
    <InlineData(-351165571, -351165592, True)>
    <InlineData(-351165612, -351165601, True)>
    <InlineData(-351165621, -351166282, True)>
    <InlineData(-351165571, 0, False)>
    Public Sub SpecialEntriesRouteToTheSpecialVerbsForm(ByVal first As Integer, ByVal second As Integer, ByVal routes As Boolean)
        Dim f = OpenForm3()
        ' A second of zero keeps the ordinary "amare" in TextBox02, so the last row puts a pair's
        ' first half beside a plain entry.
        Fill(f, Id(first), If(second = 0, "amare", Id(second)), "amavi", "amatum", "ama")
        Dim shown = Click(f.Button1)
        ' Whether it routes or not, validation shows exactly one message.
        Assert.Single(shown)
        ' A route shows its id, opens Form7 and closes Form3; otherwise Form3 stays open and Form7
        ' is not open.
        Assert.Equal(routes, shown.Contains(Id(-351165641)))
        Assert.Equal(routes, IsOpen(Program.Forms.Form7))
        Assert.Equal(Not routes, IsOpen(f))
    End Sub

    ' Cells in each of the four handler files join their prefix, box 1 as the validate step leaves
    ' it, the stem piece and their ending. Box 2 loses three letters, box 5 one, box 3 two; box 4
    ' is kept whole. TextBox02Stem is right on the first validation.
    <Fact>
    Public Sub CellsJoinPrefixEntryStemPieceAndEnding()
        Dim f = OpenFilledAndValidated()
        Dim piece = Id(-351151030), detail = Id(-351150667)
        ' TextBox02 "amare" less three letters gives "am".
        Assert.Equal({Id(-351165339) & "ama" & piece & "am" & Id(-351165317)}, Click(f.Button31))
        ' TextBox03 "amatum" less two letters gives "amat".
        Assert.Equal({Id(-351152979) & "ama" & detail & "amat" & Id(-351152988) & Id(-351152967)}, Click(f.Button7))
        ' TextBox05 "amavi" less one letter gives "amav".
        Assert.Equal({Id(-351163808) & "ama" & piece & "amav" & Id(-351163787)}, Click(f.Button37))
        ' TextBox04 "amo" appears whole.
        Assert.Equal({Id(-351153436) & "ama" & detail & "amo" & Id(-351153412)}, Click(f.Button57))
        ' Buttons 118, 148 and 72 are on the second view, which has to be shown before
        ' PerformClick can reach them.
        ClickLink(f.LinkLabel2)
        Assert.Equal({Id(-351162761) & "ama" & piece & "am" & Id(-351181047)}, Click(f.Button118))
        Assert.Equal({Id(-351156845) & "ama" & piece & "am" & Id(-351181219)}, Click(f.Button148))
        Assert.Equal({Id(-351163434) & "ama" & piece & "amav" & Id(-351155114)}, Click(f.Button72))
        ClickLink(f.LinkLabel1)
        ' button189 sits in Panel1 and builds its text from literal words rather than ids.
        Assert.Equal({"Conjugation: ama" & piece & "amat" & "ending"}, Click(f.button189))
        ' Box 2 shorter than its cut, box 3 of one letter: no stem is left, none kept from before.
        f.TextBox02.Text = "ab" : f.TextBox03.Text = "a"
        ' Validating again recomputes every stem from the new entries; the messages are not
        ' checked.
        Click(f.Button1)
        ' The "am" piece is gone rather than kept from the first validation.
        Assert.Equal({Id(-351165339) & "ama" & piece & Id(-351165317)}, Click(f.Button31))
        Assert.Equal({Id(-351152979) & "ama" & detail & Id(-351152988) & Id(-351152967)}, Click(f.Button7))
    End Sub

    <Fact>
    Public Sub ModeCellsFollowTheModeLinks()
        Dim f = OpenFilledAndValidated()
        Dim modePiece = Id(-351150704)
        ClickLink(f.LinkLabel1)
        ' Until a mode link is clicked, the mode cells show nothing.
        Assert.Empty(Click(f.button176))
        ' ModeALink picks the first mode and hides itself.
        ClickLink(f.ModeALink)
        Assert.False(f.ModeALink.Visible)
        Assert.Equal({Id(-351159795) & "ama" & modePiece & "am" & Id(-351151015)}, Click(f.button176))
        Assert.Equal({"Conjugation: ama" & modePiece & "am" & "root"}, Click(f.button181))
        ' ModeBLink gives the same cells a second text, and the two links trade visibility.
        ClickLink(f.ModeBLink)
        Assert.True(f.ModeALink.Visible And Not f.ModeBLink.Visible)
        ' In this mode the message ends with TextBox02 whole.
        Assert.Equal({Id(-351159388) & "ama" & modePiece & Id(-351159368) & "amare"}, Click(f.button176))
        Assert.Equal({"Conjugation: ama" & modePiece & "person" & "amat" & "tense"}, Click(f.button181))
    End Sub

    ' A second part in the seven-entry list gives the passive category and its own stem.
    <Theory>
    <InlineData("amare", "am", -351173187)>
    <InlineData("-351166256", "-351180942", -351156368)>
    Public Sub CategoryCellsFollowTheSecondEntry(ByVal second As String, ByVal stem As String, ByVal ending As Integer)
        Dim f = OpenForm3()
        Fill(f, "amo", second, "amavi", "amatum", "ama")
        Click(f.Button1)
        ClickLink(f.LinkLabel2)
        ' Button143 is on the second view; for "amare" its stem is "am", the three-letter cut.
        Assert.Equal({Id(-351156360) & "ama" & Id(-351150657) & stem & Id(ending)}, Click(f.Button143))
    End Sub

    <Fact>
    Public Sub ViewLinksSwitchTheResultPanels()
        Dim f = OpenFilledAndValidated()
        ClickLink(f.LinkLabel1)
        ' LinkLabel1 leaves only Panel1 visible and hides itself.
        Assert.True(f.Panel1.Visible)
        Assert.False(f.Panel01.Visible Or f.Panel02.Visible Or f.Panel12.Visible Or f.Panel2.Visible Or f.LinkLabel1.Visible)
        ClickLink(f.LinkLabel2)
        ' LinkLabel2 shows Panel12 and Panel2 and brings back LinkLabel1 and LinkLabel3.
        Assert.True(f.Panel12.Visible And f.Panel2.Visible And f.LinkLabel1.Visible And f.LinkLabel3.Visible)
        Assert.False(f.Panel01.Visible Or f.Panel02.Visible Or f.Panel1.Visible Or f.LinkLabel2.Visible)
        ClickLink(f.LinkLabel3)
        ' LinkLabel3 returns to the first view and hides itself.
        AssertFirstViewShown(f)
        Assert.False(f.LinkLabel3.Visible)
    End Sub

    <Fact>
    Public Sub HelpAndAboutButtonsShowTheirMessages()
        Dim f = OpenForm3()
        ' Button2 and Button3 each show one message and need no filled boxes.
        Assert.Equal({Id(-351150455)}, Click(f.Button2))
        Assert.Equal({Id(-351150223)}, Click(f.Button3))
    End Sub

    <Fact>
    Public Sub MenuButtonGoesBackToTheMenu()
        Dim f = OpenForm3()
        f.Button4.PerformClick()
        ' Button4 shows the menu again and closes Form3.
        Assert.True(Program.Forms.Form5.Visible)
        Assert.False(IsOpen(f))
    End Sub

    <Fact>
    Public Sub InformationKeysShowTheirMessages()
        Dim f = OpenForm3()
        ' Assert.Single returns the lone message, and only its start is compared.
        Assert.StartsWith("This is a conjugator", Assert.Single(Messages(Sub() Press(f, Keys.F1))))
        Assert.StartsWith("made by", Assert.Single(Messages(Sub() Press(f, Keys.F6))))
        Assert.StartsWith("This program", Assert.Single(Messages(Sub() Press(f, Keys.F7))))
    End Sub

    <Fact>
    Public Sub F5Validates()
        Dim f = OpenForm3()
        Fill(f, "amo", "amare", "amavi", "amatum", "ama")
        ' F5 gives the same result as clicking Button1.
        Assert.Equal({Id(-351164816)}, Messages(Sub() Press(f, Keys.F5)))
        AssertFirstViewShown(f)
    End Sub

    <Fact>
    Public Sub F8ToF12FocusTheEntries()
        Dim f = OpenForm3()
        Dim fkeys = New Keys() {Keys.F8, Keys.F9, Keys.F10, Keys.F11, Keys.F12}
        ' The focus order is 01, 04, 02, 05, 03, which differs from Fill's order.
        Dim boxes = New TextBox() {f.TextBox01, f.TextBox04, f.TextBox02, f.TextBox05, f.TextBox03}
        For i = 0 To 4
            Press(f, fkeys(i))
            Assert.Same(boxes(i), f.ActiveControl)
        Next
    End Sub

    <Fact>
    Public Sub F3OpensForm4()
        Dim f = OpenForm3()
        Press(f, Keys.F3)
        ' F3 moves on to Form4 and closes Form3.
        Assert.True(IsOpen(Program.Forms.Form4))
        Assert.False(IsOpen(f))
    End Sub
End Class
