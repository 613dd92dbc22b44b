Partial Public Class Form4
    Inherits Form

    ''' <summary>
    ''' Each summary handler joins a prefix, the stem in _stem1, Title, _stem3 and two endings.
    ''' _stem1 and Title are set by RefreshInputState and _stem3 by ValidateAndProceed. Until
    ''' those run, the fields are Nothing, which VB's &amp; operator treats as an empty string.
    ''' </summary>
    Private Sub ShowFirstSummary(ByVal sender As Object, ByVal e As EventArgs)
        ' CurrentValue and SecondaryValue are shared fields that every handler overwrites before
        ' use, so no value carries over between clicks.
        CurrentValue = StringLookup.ac(-351151596)
        SecondaryValue = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351151616) & _stem1 & Title & _stem3 & SecondaryValue & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowSecondSummary(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351151181)
        SecondaryValue = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151199) & _stem1 & Title & _stem3 & SecondaryValue & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowThirdSummary(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351151130)
        SecondaryValue = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151148) & _stem1 & Title & _stem3 & SecondaryValue & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowFourthSummary(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351151334)
        SecondaryValue = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151353) & _stem1 & Title & _stem3 & SecondaryValue & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowFifthSummary(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351151282)
        SecondaryValue = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351151943) & _stem1 & Title & _stem3 & SecondaryValue & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowSixthSummary(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351151895)
        SecondaryValue = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351151915) & _stem1 & Title & _stem3 & SecondaryValue & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowSeventhSummary(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351152121)
        SecondaryValue = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351152013) & _stem1 & Title & _stem3 & SecondaryValue & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowEighthSummary(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351151728)
        SecondaryValue = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151714) & _stem1 & Title & _stem3 & SecondaryValue & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowNinthSummary(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351151667)
        SecondaryValue = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151813) & _stem1 & Title & _stem3 & SecondaryValue & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowTenthSummary(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351151765)
        SecondaryValue = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151784) & _stem1 & Title & _stem3 & SecondaryValue & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowInfoMessage(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox(StringLookup.ac(-351150455), , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Opens the same target as OpenWebsiteLink. Process.Start hands the string to the shell, which
    ''' picks the program that opens it.
    ''' </summary>
    Private Sub OpenHelpLink(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Process.Start(StringLookup.ac(-351150296))
    End Sub
    Private Sub ShowHelpMessage(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox(StringLookup.ac(-351150223), , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Runs on each call. It recomputes _stem1 from the first entry and resets the fixed pieces
    ''' the summary and report handlers append.
    ''' </summary>
    Private Sub RefreshInputState(ByVal sender As Object, ByVal e As EventArgs)
        ' An empty entry gives an empty _lastChar and a length of 0, so the trimming branch is
        ' skipped and Left is never called with -1.
        _lastChar = Strings.Right(TextBox01.Text, 1)
        _firstLength = Len(TextBox01.Text)
        ' Only one matching trailing character is removed: a 5-character entry ending in it yields
        ' a 4-character _stem1.
        If _lastChar = StringLookup.ac(-351151015) Then
            _stem1 = Strings.Left(TextBox01.Text, _firstLength - 1)
        Else
            _stem1 = TextBox01.Text
        End If
        Code = StringLookup.ac(-351151030)
        Title = StringLookup.ac(-351150667)
        BaseValue = StringLookup.ac(-351150657)
        AltBaseValue = StringLookup.ac(-351150681)
        _codeText = StringLookup.ac(-351150704)
        _suffixText = StringLookup.ac(-351150695)
    End Sub
    ''' <summary>
    ''' Checks the five entries, sends listed verbs to other screens and reveals the result panels
    ''' once every entry is filled.
    ''' </summary>
    Private Sub ValidateAndProceed(ByVal sender As Object, ByVal e As EventArgs)
        ' With On Error Resume Next, a failing statement is skipped and the next one runs. A field
        ' whose assignment fails keeps its earlier value.
        On Error Resume Next
        ' Each empty entry gets its own error box and the checks do not stop at the first one, so
        ' a fully empty form shows five boxes in a row.
        If TextBox04.Text = "" Then
            MsgBox(StringLookup.ac(-351150716), MsgBoxStyle.Critical, StringLookup.ac(-351156700))
        Else
            _firstInput = TextBox04.Text
        End If
        If TextBox02.Text = "" Then
            MsgBox(StringLookup.ac(-351150639), MsgBoxStyle.Critical, StringLookup.ac(-351156700))
        Else
            ' _stem2 drops the last two characters: a 6-character entry keeps its first 4. A
            ' 1-character entry leaves nothing.
            _textBox02Length = Len(TextBox02.Text)
            _stem2 = Strings.Left(TextBox02.Text, Math.Max(_textBox02Length - 2, 0))
        End If
        If TextBox05.Text = "" Then
            MsgBox(StringLookup.ac(-351150786), MsgBoxStyle.Critical, StringLookup.ac(-351156700))
        Else
            _textBox05Length = Len(TextBox05.Text)
            ' _stem5 drops only the last character: 5 characters keep 4.
            _stem5 = Strings.Left(TextBox05.Text, _textBox05Length - 1)
        End If
        If TextBox03.Text = "" Then
            MsgBox(StringLookup.ac(-351150837), MsgBoxStyle.Critical, StringLookup.ac(-351156700))
        Else
            _fourthLength = Len(TextBox03.Text)
            ' _stem3 drops the last two characters, the same way _stem2 does.
            _stem3 = Strings.Left(TextBox03.Text, Math.Max(_fourthLength - 2, 0))
        End If
        If TextBox01.Text = "" Then
            MsgBox(StringLookup.ac(-351150760), MsgBoxStyle.Critical, StringLookup.ac(-351156700))
        End If
        ' The list is rebuilt on every click. Contains matches the whole entry exactly and is
        ' case-sensitive.
        Dim FirstList() As String = {StringLookup.ac(-351165766), StringLookup.ac(-351165788), StringLookup.ac(-351165808), StringLookup.ac(-351165796), StringLookup.ac(-351165816), StringLookup.ac(-351165708), StringLookup.ac(-351165725), StringLookup.ac(-351165713), StringLookup.ac(-351165732), StringLookup.ac(-351165750), StringLookup.ac(-351165897), StringLookup.ac(-351165916), StringLookup.ac(-351165933), StringLookup.ac(-351165923), StringLookup.ac(-351165946), StringLookup.ac(-351165839), StringLookup.ac(-351165828), StringLookup.ac(-351165848), StringLookup.ac(-351165865), StringLookup.ac(-351165886), StringLookup.ac(-351165520), StringLookup.ac(-351165509), StringLookup.ac(-351165530), StringLookup.ac(-351165548), StringLookup.ac(-351165537), StringLookup.ac(-351165557), StringLookup.ac(-351165448), StringLookup.ac(-351165467), StringLookup.ac(-351165487), StringLookup.ac(-351165475), StringLookup.ac(-351165493)}
        ' Close does not return from this method, so each route leaves it with Exit Sub.
        If FirstList.Contains(TextBox04.Text) Then
            MsgBox(StringLookup.ac(-351165641))
            Form7.Show()
            Close()
            Exit Sub
        End If
        ' These three checks route only when the fourth and second entries match as a pair;
        ' neither entry alone triggers them.
        If TextBox04.Text = StringLookup.ac(-351165571) And TextBox02.Text = StringLookup.ac(-351165592) Then
            MsgBox(StringLookup.ac(-351165641))
            Form7.Show()
            Close()
            Exit Sub
        End If
        If TextBox04.Text = StringLookup.ac(-351165612) And TextBox02.Text = StringLookup.ac(-351165601) Then
            MsgBox(StringLookup.ac(-351165641))
            Form7.Show()
            Close()
            Exit Sub
        End If
        If TextBox04.Text = StringLookup.ac(-351165621) And TextBox02.Text = StringLookup.ac(-351166282) Then
            MsgBox(StringLookup.ac(-351165641))
            Form7.Show()
            Close()
            Exit Sub
        End If
        Dim SecondList() As String = {StringLookup.ac(-351166256), StringLookup.ac(-351166244), StringLookup.ac(-351166261), StringLookup.ac(-351166407), StringLookup.ac(-351166425), StringLookup.ac(-351166441), StringLookup.ac(-351166459)}
        ' Compares the whole second entry, not a suffix of it.
        If SecondList.Contains(TextBox02.Text) Then
            MsgBox(StringLookup.ac(-351166346), , StringLookup.ac(-351156700))
            Form6.Show()
            Close()
            Exit Sub
        End If
        ' Only the last three characters of the second entry are compared. An entry shorter than
        ' three characters is compared whole.
        If Strings.Right(TextBox02.Text, 3) = StringLookup.ac(-351182551) Then
            MsgBox(StringLookup.ac(-351182573), , StringLookup.ac(-351156700))
            Form11.Show()
            Close()
            Exit Sub
        End If
        ' The two-character suffix compared here is also one of the values in FirstList.
        If Strings.Right(TextBox04.Text, 2) = StringLookup.ac(-351165923) Then
            MsgBox(StringLookup.ac(-351166044), , StringLookup.ac(-351156700))
            Form3.Show()
            Close()
            Exit Sub
        End If
        ' These two checks only show a message. They neither route nor close, so the panels can
        ' still be revealed below.
        If Strings.Right(TextBox03.Text, 1) = StringLookup.ac(-351165976) Then
            MsgBox(StringLookup.ac(-351166000), , StringLookup.ac(-351156700))
        End If
        If Strings.Right(TextBox03.Text, 2) = StringLookup.ac(-351164740) Then
            MsgBox(StringLookup.ac(-351164763), , StringLookup.ac(-351156700))
        End If
        ' _textBox02Length is the second entry's length from this call, or from an earlier call if that
        ' entry is now empty. A length under 3 leaves nothing.
        _secondBase = Strings.Left(TextBox02.Text, Math.Max(_textBox02Length - 3, 0))
        ' Whitespace counts as filled; only an exactly empty entry blocks the reveal.
        If Not (TextBox04.Text = "") And Not (TextBox02.Text = "") And Not (TextBox05.Text = "") And Not (TextBox03.Text = "") And Not (TextBox01.Text = "") Then
            MsgBox(StringLookup.ac(-351164816), , StringLookup.ac(-351156700))
            Panel01.Show()
            Panel022.Show()
            LinkLabel03.Show()
            LinkLabel02.Show()
            LinkLabel01.Show()
        End If
    End Sub
    Private Sub OpenMainMenu(ByVal sender As Object, ByVal e As EventArgs)
        Form5.Show()
        Close()
    End Sub
    Private Sub OpenWebsiteLink(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Process.Start(StringLookup.ac(-351150296))
    End Sub
    Private Sub OpenContactLink(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Process.Start(StringLookup.ac(-351156732))
    End Sub
    ''' <summary>
    ''' Load handler. It focuses the fourth entry and hides every panel and link, so results stay
    ''' hidden until ValidateAndProceed finds all five entries filled. Panel04, Panel012 and Panel03
    ''' are shown only by the view links.
    ''' </summary>
    Private Sub ResetFormView(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        TextBox04.Focus()
        Panel01.Hide()
        Panel022.Hide()
        Panel04.Hide()
        Panel012.Hide()
        Panel03.Hide()
        LinkLabel03.Hide()
        LinkLabel02.Hide()
        LinkLabel01.Hide()
    End Sub
    ''' <summary>
    ''' These handlers use the first entry exactly as typed, not the trimmed _stem1, followed by
    ''' BaseValue and _stem2. BaseValue is empty until RefreshInputState has run.
    ''' </summary>
    Private Sub Button113_Click(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351180924)
        MsgBox(StringLookup.ac(-351164506) & TextBox01.Text & BaseValue & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub Button114_Click(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351181654)
        MsgBox(StringLookup.ac(-351164435) & TextBox01.Text & BaseValue & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub Button115_Click(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351181677)
        MsgBox(StringLookup.ac(-351164650) & TextBox01.Text & BaseValue & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub Button116_Click(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351181668)
        MsgBox(StringLookup.ac(-351164596) & TextBox01.Text & BaseValue & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub Button117_Click(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351181689)
        MsgBox(StringLookup.ac(-351165196) & TextBox01.Text & BaseValue & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub Button118_Click(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351181582)
        MsgBox(StringLookup.ac(-351165380) & TextBox01.Text & BaseValue & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Reports 01–06 and 19–23 end with _stem2; 07–18 end with _stem5. Both are set in
    ''' ValidateAndProceed, so they stay empty until it runs with those entries filled.
    ''' </summary>
    Private Sub ShowCodeReport01(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351165317)
        MsgBox(StringLookup.ac(-351165339) & _stem1 & Code & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport02(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351165012)
        MsgBox(StringLookup.ac(-351165034) & _stem1 & Code & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport03(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351164961)
        MsgBox(StringLookup.ac(-351164983) & _stem1 & Code & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport04(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351165059)
        MsgBox(StringLookup.ac(-351165079) & _stem1 & Code & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport05(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351163729)
        MsgBox(StringLookup.ac(-351163749) & _stem1 & Code & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport06(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351163710)
        MsgBox(StringLookup.ac(-351163699) & _stem1 & Code & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport07(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351163787)
        MsgBox(StringLookup.ac(-351163808) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport08(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351155137)
        MsgBox(StringLookup.ac(-351163478) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport09(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351155114)
        MsgBox(StringLookup.ac(-351163434) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport10(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351154696)
        MsgBox(StringLookup.ac(-351163636) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport11(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351154898)
        MsgBox(StringLookup.ac(-351164235) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport12(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351154875)
        MsgBox(StringLookup.ac(-351164161) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport13(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351164374)
        MsgBox(StringLookup.ac(-351164394) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport14(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351164350)
        MsgBox(StringLookup.ac(-351164338) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport15(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351163908)
        MsgBox(StringLookup.ac(-351163928) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport16(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351164159)
        MsgBox(StringLookup.ac(-351164145) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport17(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351162694)
        MsgBox(StringLookup.ac(-351162712) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport18(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351162668)
        MsgBox(StringLookup.ac(-351162687) & _stem1 & Code & _stem5 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport19(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351181047)
        MsgBox(StringLookup.ac(-351162761) & _stem1 & Code & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport20(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351181572)
        MsgBox(StringLookup.ac(-351162439) & _stem1 & Code & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport21(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351181593)
        MsgBox(StringLookup.ac(-351162392) & _stem1 & Code & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport22(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351181614)
        MsgBox(StringLookup.ac(-351162622) & _stem1 & Code & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCodeReport23(ByVal sender As Object, ByVal e As EventArgs)
        CurrentValue = StringLookup.ac(-351181603)
        MsgBox(StringLookup.ac(-351162545) & _stem1 & Code & _stem2 & CurrentValue, , StringLookup.ac(-351156700))
    End Sub
End Class
