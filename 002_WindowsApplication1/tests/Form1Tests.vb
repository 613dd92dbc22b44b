''' <summary>
''' Tests the first entry form, which is opened by the menu's First button. Button1 validates the
''' five boxes. An empty box gives a message naming it. A full set reveals the result panels and
''' links. Certain entries in the first two boxes hand over to Form7 or Form6 and hide Form1. The 42
''' cell buttons build their messages from the main entry in TextBox5 and from stems cut from boxes
''' 2 to 4 at validate time, so every cell test validates first.
''' </summary>
Public Class Form1Tests

    ' Form1 as the program opens it: the menu's First button.
    Private Shared Function OpenForm1() As Form1
        Dim menu = CType(StartProgram(), Form5)
        menu.FirstButton.PerformClick()
        Return Program.Forms.Form1
    End Function

    ''' <summary>
    ''' Boxes are filled in TextBox1 to TextBox5 order; fewer than five strings make the indexing
    ''' throw.
    ''' </summary>
    Private Shared Sub Fill(ByVal f As Form1, ByVal ParamArray boxes() As String)
        f.TextBox1.Text = boxes(0)
        f.TextBox2.Text = boxes(1)
        f.TextBox3.Text = boxes(2)
        f.TextBox4.Text = boxes(3)
        f.TextBox5.Text = boxes(4)
    End Sub

    Private Shared Function Filled() As Form1
        Dim f = OpenForm1()
        Fill(f, "amo", "amare", "amavi", "amatum", "amas")
        Return f
    End Function

    ''' <summary>
    ''' The order matches the expected arrays: Panel2, ContentPanel01, then links 49, 50 and 51.
    ''' </summary>
    Private Shared Function ResultsShown(ByVal f As Form1) As Boolean()
        Return {f.Panel2.Visible, f.ContentPanel01.Visible, f.LinkLabel49.Visible, f.LinkLabel50.Visible, f.LinkLabel51.Visible}
    End Function

    <Fact>
    Public Sub OpensFromTheMenuWithResultsHidden()
        Dim f = OpenForm1()
        Assert.True(f.Visible)
        Assert.Equal({False, False, False, False, False}, ResultsShown(f))
        Assert.False(f.Panel1.Visible Or f.ContentPanel02.Visible Or f.ContentPanel2.Visible)
    End Sub

    <Fact>
    Public Sub ValidateNamesEachEmptyBox()
        Dim f = OpenForm1()
        ' With every box empty, validate shows five messages in this fixed order and reveals none
        ' of the results.
        Dim shown = Messages(Sub() f.Button1.PerformClick())
        Assert.Equal({Id(-351150716), Id(-351150639), Id(-351150786), Id(-351150837), Id(-351150760)}, shown)
        Assert.Equal({False, False, False, False, False}, ResultsShown(f))
    End Sub

    <Fact>
    Public Sub ValidateWithAllBoxesShowsTheResultPanelsAndLinks()
        Dim f = Filled()
        ' A full set gives one message, the same token that the tense form's option click shows.
        Assert.Equal({Id(-351164816)}, Messages(Sub() f.Button1.PerformClick()))
        Assert.Equal({True, True, True, True, True}, ResultsShown(f))
        Assert.False(f.Panel1.Visible Or f.ContentPanel02.Visible Or f.ContentPanel2.Visible)
        Assert.True(f.Visible)
    End Sub

    ' Special entries (hidden ids: with the stand-in, the entry must be the id's token).
    <Theory>
    <InlineData(-351165766, 0, "Form7", -351165641)>
    <InlineData(-351165571, -351165592, "Form7", -351165641)>
    <InlineData(-351165612, -351165601, "Form7", -351165641)>
    <InlineData(-351165621, -351166282, "Form7", -351165641)>
    <InlineData(0, -351166256, "Form6", -351166346)>
    Public Sub SpecialEntriesRouteToTheirForm(ByVal first As Integer, ByVal second As Integer, ByVal target As String, ByVal messageId As Integer)
        Dim f = Filled()
        ' A zero leaves the box's filled value, so the first row changes only TextBox1 and the
        ' last only TextBox2.
        If first <> 0 Then f.TextBox1.Text = Id(first)
        If second <> 0 Then f.TextBox2.Text = Id(second)
        Dim shown = Messages(Sub() f.Button1.PerformClick())
        Assert.Equal(Id(messageId), shown(0))
        ' The target is given as text, so a form matches by its Name or by its type name.
        Dim opened = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Name = target OrElse x.GetType().Name = target).ToList()
        Assert.True(opened.Any(Function(x) x.Visible))
        ' Routing hides Form1 as well as showing the target.
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub AHalfPairDoesNotRoute()
        Dim f = Filled()
        ' These two ids come from different rows, the second and third, so the mixed pair
        ' validates normally and no Form7 opens.
        f.TextBox1.Text = Id(-351165571)
        f.TextBox2.Text = Id(-351165601)
        Assert.Equal({Id(-351164816)}, Messages(Sub() f.Button1.PerformClick()))
        Assert.True(f.Visible)
        Assert.Null(Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) TypeOf x Is Form7))
    End Sub

    ' Each cell's message: its prefix (the button's caption), the main entry, the joining piece and
    ' the stem that validate cut: "amare" -> "ama" (less 2) and "am" (less 3), "amavi" -> "amav",
    ' "amatum" -> "amat".
    <Fact>
    Public Sub EveryCellShowsItsMessageBuiltFromTheEntries()
        Dim f = Filled()
        Messages(Sub() f.Button1.PerformClick())
        ' These are the three joining tokens that sit between the main entry and the stem in cell
        ' messages.
        Dim prefix = Id(-351150667), middle = Id(-351150657), label = Id(-351151030)
        Dim groups As New List(Of Tuple(Of String, Integer()))
        ' For example, a cell in this group shows its caption, then "amas", the prefix token, then
        ' "amat" cut from "amatum".
        groups.Add(Tuple.Create("amas" & prefix & "amat", {-351152013, -351151714, -351151813, -351151784}))
        groups.Add(Tuple.Create("amas" & middle & "am", {-351164506, -351164435, -351164650, -351164596, -351165196, -351165380}))
        groups.Add(Tuple.Create("amas" & label & "ama", {-351165339, -351165034, -351164983, -351165079, -351163749, -351163699,
                                                          -351163350, -351163322, -351162907, -351163122, -351161685, -351161655}))
        groups.Add(Tuple.Create("amas" & label & "amav", {-351163808, -351163478, -351163434, -351163636, -351164235, -351164161,
                                                           -351164394, -351164338, -351163928, -351164145, -351162712, -351162687}))
        groups.Add(Tuple.Create("amas" & label & "am", {-351162761, -351162439, -351162392, -351162622, -351162545, -351163139}))
        groups.Add(Tuple.Create("amas" & label & "amat", {-351161754, -351161467}))
        Dim cells = f.Panel2.Controls.Cast(Of Control).Concat(f.ContentPanel01.Controls.Cast(Of Control)).OfType(Of Button).ToList()
        ' The six groups cover 4 + 6 + 12 + 12 + 6 + 2 = 42 cells, so every cell button is checked
        ' exactly once.
        Assert.Equal(42, cells.Count)
        For Each g In groups
            For Each prefixId In g.Item2
                ' Single fails if no cell, or more than one, has that caption.
                Dim cell = cells.Single(Function(b) b.Text = Id(prefixId))
                Dim shown = Messages(Sub() cell.PerformClick())
                Assert.Single(shown)
                ' StartsWith checks only the front of the message; any text after the stem is not
                ' compared.
                Assert.StartsWith(Id(prefixId) & g.Item1, shown(0))
            Next
        Next
    End Sub

    <Fact>
    Public Sub TheMainEntryIsReadAsItChanges()
        Dim f = Filled()
        Messages(Sub() f.Button1.PerformClick())
        ' The main entry is changed without validating again.
        f.TextBox5.Text = "laudas"
        Dim shown = Messages(Sub() f.Button19.PerformClick())
        ' The cell shows the new "laudas" but keeps the stem "amat" from the earlier validate.
        Assert.StartsWith(Id(-351152013) & "laudas" & Id(-351150667) & "amat", shown(0))
    End Sub

    ' A second entry too short to cut leaves no stem, not the stem of the previous validate.
    <Fact>
    Public Sub AStemThatCannotBeCutLeavesNoStem()
        Dim f = Filled()
        Messages(Sub() f.Button1.PerformClick())
        ' "a" is too short to lose two letters, so no stem can be cut from it.
        f.TextBox2.Text = "a"
        Assert.Equal({Id(-351164816)}, Messages(Sub() f.Button1.PerformClick()))
        Dim cell = f.Panel2.Controls.OfType(Of Button).Single(Function(b) b.Text = Id(-351165339))
        ' After the joining token the message has Id(-351165317) and not the earlier "ama".
        Assert.StartsWith(Id(-351165339) & "amas" & Id(-351151030) & Id(-351165317), Messages(Sub() cell.PerformClick())(0))
    End Sub

    <Fact>
    Public Sub HelpAndAboutShowTheirMessages()
        Dim f = OpenForm1()
        ' Button3 and Button2 show the same tokens as F1 and F6 in the key test.
        Assert.Equal({Id(-351150223)}, Messages(Sub() f.Button3.PerformClick()))
        Assert.Equal({Id(-351150455)}, Messages(Sub() f.Button2.PerformClick()))
    End Sub

    <Fact>
    Public Sub NextFormButtonGoesBackToTheMenu()
        Dim f = OpenForm1()
        ' Button4 shows the menu again and hides Form1.
        f.Button4.PerformClick()
        Assert.True(Program.Forms.Form5.Visible)
        Assert.False(f.Visible)
    End Sub

    ' Form1's key handler: F1 help, F6 about, F5 validate, F8 to F12 focus the boxes, F3 the menu.
    <Fact>
    Public Sub FunctionKeysHelpValidateFocusAndLeave()
        Dim f = Filled()
        Assert.Equal({Id(-351150223)}, Messages(Sub() Press(f, Keys.F1)))
        Assert.Equal({Id(-351150455)}, Messages(Sub() Press(f, Keys.F6)))
        Assert.Equal({Id(-351164816)}, Messages(Sub() Press(f, Keys.F5)))
        Assert.Equal({True, True, True, True, True}, ResultsShown(f))
        ' The form is activated so that the focus changes made by the key handler appear in
        ' ActiveControl.
        f.Activate()
        ' F8 focuses the main entry box TextBox5 first, then F9 to F12 focus TextBox1 to TextBox4
        ' in turn.
        Dim order = {Tuple.Create(Keys.F8, f.TextBox5), Tuple.Create(Keys.F9, f.TextBox1), Tuple.Create(Keys.F10, f.TextBox2),
                     Tuple.Create(Keys.F11, f.TextBox3), Tuple.Create(Keys.F12, f.TextBox4)}
        For Each k In order
            Press(f, k.Item1)
            Assert.Same(k.Item2, f.ActiveControl)
        Next
        ' F3 acts like Button4 and returns to the menu.
        Press(f, Keys.F3)
        Assert.True(Program.Forms.Form5.Visible)
        Assert.False(f.Visible)
    End Sub
End Class
