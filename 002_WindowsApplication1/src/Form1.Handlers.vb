Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form's F-keys, as on the other conjugation forms; KeyPreview brings them here while a
    ''' box has focus. Each key reaches one of this form's own handlers: F1 help, F2 the link of
    ''' OpenLinkLabelB, F3 the next form, F5 validate, F6 about, F8 to F12 the boxes.
    ''' </summary>
    Private Sub HandleFunctionKeys(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Each key has its own If rather than an ElseIf chain, but a KeyDown event carries a
        ' single KeyCode, so at most one branch runs per press. F4 and F7 match nothing and do
        ' nothing here. Handled is left False, so the focused box still receives the key after
        ' this handler returns.
        If e.KeyCode = Keys.F1 Then
            ' ShowHelpMessage reads neither argument, so the new EventArgs only fills the
            ' parameter list. That handler shows a fixed text and changes no field.
            ShowHelpMessage(sender, New System.EventArgs)
        End If
        If e.KeyCode = Keys.F2 Then
            ' OpenLinkLabelB never reads its event argument, so Nothing can stand where a click
            ' would pass a LinkLabelLinkClickedEventArgs.
            OpenLinkLabelB(sender, Nothing)
        End If
        If e.KeyCode = Keys.F3 Then
            ' F3 leaves this form: OpenGioForm shows Form5 and then closes this instance.
            OpenGioForm(sender, New System.EventArgs)
        End If
        If e.KeyCode = Keys.F5 Then
            ' F5 runs the whole validation, so the same message boxes appear. For a special case,
            ' this form closes and another one opens.
            ValidateAndOpenForm(sender, New System.EventArgs)
        End If
        If e.KeyCode = Keys.F6 Then
            ShowAboutMessage(sender, New System.EventArgs)
        End If
        If e.KeyCode = Keys.F8 Then
            ' F8 to F12 go to the boxes in the order 5, 1, 2, 3, 4, so the main entry box comes
            ' first and the other four follow in number order. Only focus moves; no text is read
            ' or changed.
            TextBox5.Focus()
        End If
        If e.KeyCode = Keys.F9 Then
            TextBox1.Focus()
        End If
        If e.KeyCode = Keys.F10 Then
            TextBox2.Focus()
        End If
        If e.KeyCode = Keys.F11 Then
            TextBox3.Focus()
        End If
        If e.KeyCode = Keys.F12 Then
            TextBox4.Focus()
        End If
    End Sub

    '' GLOBAL VARIABLES

    ''' <summary>
    ''' Needs ParseMainText (for BaseText and Prefix) and ValidateAndOpenForm (for FourthValueStem)
    ''' to have run first.
    ''' </summary>
    Private Sub ShowSummaryOne(ByVal sender As Object, ByVal e As EventArgs)
        ' MessageTail and MessageTag are assigned right before each use, so no value carries over
        ' between handlers.
        MessageTail = StringLookup.GetString(-351152121)
        MessageTag = StringLookup.GetString(-351152988)
        ' The pieces are joined in the order lead text, BaseText, Prefix, FourthValueStem,
        ' MessageTag, MessageTail. Until ParseMainText and ValidateAndOpenForm have run, their
        ' fields are Nothing, which & joins as an empty string, so only the fixed lookup pieces
        ' show.
        MsgBox(StringLookup.GetString(-351152013) & BaseText & Prefix & FourthValueStem & MessageTag & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowSummaryTwo(ByVal sender As Object, ByVal e As EventArgs)
        ' ShowSummaryTwo, Three and Four share one MessageTag key, which differs from the one
        ' ShowSummaryOne uses. Apart from that, they differ only in their lead and tail keys.
        MessageTail = StringLookup.GetString(-351151728)
        MessageTag = StringLookup.GetString(-351156204)
        ' The stems are read from fields, not from the boxes, so editing a box after validation
        ' changes nothing here until ValidateAndOpenForm and ParseMainText run again.
        MsgBox(StringLookup.GetString(-351151714) & BaseText & Prefix & FourthValueStem & MessageTag & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowSummaryThree(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351151667)
        MessageTag = StringLookup.GetString(-351156204)
        MsgBox(StringLookup.GetString(-351151813) & BaseText & Prefix & FourthValueStem & MessageTag & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowSummaryFour(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351151765)
        MessageTag = StringLookup.GetString(-351156204)
        MsgBox(StringLookup.GetString(-351151784) & BaseText & Prefix & FourthValueStem & MessageTag & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowAboutMessage(ByVal sender As Object, ByVal e As EventArgs)
        ' Every message box in this file except the Form7 routes passes this same title key, so
        ' those dialogs share one caption.
        MsgBox(StringLookup.GetString(-351150455), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub OpenLinkFromLabel(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        ' Opens the same target as OpenLinkLabelA.
        Process.Start(StringLookup.GetString(-351150296))
    End Sub

    Private Sub ShowHelpMessage(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox(StringLookup.GetString(-351150223), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' Derives BaseText from TextBox5 and loads the fixed pieces the report handlers join around
    ''' the stems.
    ''' </summary>
    Private Sub ParseMainText(ByVal sender As Object, ByVal e As EventArgs)
        ' Strings.Right returns the whole text when it is shorter than the count. So a
        ' one-character entry makes LastChar and LastTwo equal, and an empty entry makes both
        ' empty. LastChar is kept in a field, while LastTwo is only local.
        LastChar = Strings.Right(TextBox5.Text, 1)
        Dim LastTwo As String
        ' Replacement is used only by the two-character rule, where it takes the place of the two
        ' characters cut off.
        Dim Replacement As String = StringLookup.GetString(-351151023)
        LastTwo = Strings.Right(TextBox5.Text, 2)
        ' BaseLength is the length of the raw entry. The two trimming rules below subtract 1 or 2
        ' from it.
        BaseLength = Len(TextBox5.Text)
        ' The one-character ending is tested first, so the two-character rule only applies when
        ' the last character does not match it.
        If LastChar = StringLookup.GetString(-351151015) Then
            ' A 6-character entry ending in the one-character ending gives a 5-character BaseText.
            BaseText = Strings.Left(TextBox5.Text, BaseLength - 1)
        ElseIf LastTwo = StringLookup.GetString(-351151039) Then
            ' A 6-character entry keeps its first 4 characters, and Replacement is appended to
            ' them.
            BaseText = Strings.Left(TextBox5.Text, BaseLength - 2) & Replacement
        Else
            ' Any other ending leaves the entry as typed, spaces included, so BaseText then equals
            ' TextBox5.Text.
            BaseText = TextBox5.Text
        End If
        ' These pieces are reloaded on every call. Label is read by ShowReportPart07 to 38, Prefix
        ' by ShowSummaryOne to Four, and Middle by ShowReportPart01 to 06.
        Label = StringLookup.GetString(-351151030)
        Prefix = StringLookup.GetString(-351150667)
        Middle = StringLookup.GetString(-351150657)
        Separator = StringLookup.GetString(-351150681)
        Suffix = StringLookup.GetString(-351150704)
        Postfix = StringLookup.GetString(-351150695)
    End Sub

    ''' <summary>
    ''' Checks the five entries, derives the stems, and sends special cases to their own forms. The
    ''' panels are shown only when all five boxes have text.
    ''' </summary>
    Private Sub ValidateAndOpenForm(ByVal sender As Object, ByVal e As EventArgs)
        ' From here on, a failing statement is skipped and the method carries on.
        On Error Resume Next
        ' Each empty box shows its own message but does not stop the later checks.
        If TextBox1.Text = "" Then
            ' An empty box only produces a message. Its field is not cleared and keeps the value
            ' from an earlier run, if any, so the report handlers go on using that value.
            MsgBox(StringLookup.GetString(-351150716), MsgBoxStyle.Critical, StringLookup.GetString(-351156700))
        Else
            ' The route checks below test TextBox1.Text directly, not FirstValue.
            FirstValue = TextBox1.Text
        End If
        If TextBox2.Text = "" Then
            MsgBox(StringLookup.GetString(-351150639), MsgBoxStyle.Critical, StringLookup.GetString(-351156700))
        Else
            ' SecondLength is kept in a field because SecondValueShort, computed near the end of
            ' this method, reuses it.
            SecondLength = Len(TextBox2.Text)
            ' Drops the last two characters, so 7 characters give a 5-character stem. A
            ' one-character entry leaves nothing.
            SecondValueStem = Strings.Left(TextBox2.Text, Math.Max(SecondLength - 2, 0))
        End If
        If TextBox3.Text = "" Then
            MsgBox(StringLookup.GetString(-351150786), MsgBoxStyle.Critical, StringLookup.GetString(-351156700))
        Else
            ' This cut has no Math.Max, but the Else branch runs only on non-empty text, so
            ' ThirdLength - 1 is at least 0. A one-character entry gives an empty stem.
            ThirdLength = Len(TextBox3.Text)
            ' Drops the last character, so 6 characters give a 5-character stem.
            ThirdValueStem = Strings.Left(TextBox3.Text, ThirdLength - 1)
        End If
        If TextBox4.Text = "" Then
            MsgBox(StringLookup.GetString(-351150837), MsgBoxStyle.Critical, StringLookup.GetString(-351156700))
        Else
            ' FourthValueStem feeds ShowSummaryOne to Four and ShowReportPart37 and 38. A
            ' two-character entry, like a one-character one, leaves it empty.
            FourthLength = Len(TextBox4.Text)
            ' Drops the last two characters, so 6 characters give a 4-character stem.
            FourthValueStem = Strings.Left(TextBox4.Text, Math.Max(FourthLength - 2, 0))
        End If
        ' TextBox5 is only checked here. BaseText comes from ParseMainText.
        If TextBox5.Text = "" Then
            MsgBox(StringLookup.GetString(-351150760), MsgBoxStyle.Critical, StringLookup.GetString(-351156700))
        End If

        ' Contains needs an exact, case-sensitive match of the whole first entry. Extra spaces
        ' prevent a match.
        Dim SpecialVerbs() As String = {StringLookup.GetString(-351165766), StringLookup.GetString(-351165788), StringLookup.GetString(-351165808), StringLookup.GetString(-351165796), StringLookup.GetString(-351165816), StringLookup.GetString(-351165708), StringLookup.GetString(-351165725), StringLookup.GetString(-351165713), StringLookup.GetString(-351165732), StringLookup.GetString(-351165750), StringLookup.GetString(-351165897), StringLookup.GetString(-351165916), StringLookup.GetString(-351165933), StringLookup.GetString(-351165923), StringLookup.GetString(-351165946), StringLookup.GetString(-351165839), StringLookup.GetString(-351165828), StringLookup.GetString(-351165848), StringLookup.GetString(-351165865), StringLookup.GetString(-351165886), StringLookup.GetString(-351165520), StringLookup.GetString(-351165509), StringLookup.GetString(-351165530), StringLookup.GetString(-351165548), StringLookup.GetString(-351165537), StringLookup.GetString(-351165557), StringLookup.GetString(-351165448), StringLookup.GetString(-351165467), StringLookup.GetString(-351165487), StringLookup.GetString(-351165475), StringLookup.GetString(-351165493)}
        ' Routes are tried in a fixed order and the first match wins, since each one ends with
        ' Exit Sub. The empty-box messages above do not stop them, so the routes run even when
        ' some boxes are empty. A first entry on this list never reaches the checks below.
        If SpecialVerbs.Contains(TextBox1.Text) Then
            MsgBox(StringLookup.GetString(-351165641), MsgBoxStyle.OkOnly)
            Form7.Show()
            ' Close does not end this method, so each route leaves it with Exit Sub.
            Close()
            Exit Sub
        End If
        ' And evaluates both comparisons every time. These three pair checks lead to the same
        ' message and Form7 as the list above. They differ from it only in also needing a matching
        ' second entry.
        If TextBox1.Text = StringLookup.GetString(-351165571) And TextBox2.Text = StringLookup.GetString(-351165592) Then
            MsgBox(StringLookup.GetString(-351165641), MsgBoxStyle.OkOnly)
            Form7.Show()
            Close()
            Exit Sub
        End If
        If TextBox1.Text = StringLookup.GetString(-351165612) And TextBox2.Text = StringLookup.GetString(-351165601) Then
            MsgBox(StringLookup.GetString(-351165641), MsgBoxStyle.OkOnly)
            Form7.Show()
            Close()
            Exit Sub
        End If
        If TextBox1.Text = StringLookup.GetString(-351165621) And TextBox2.Text = StringLookup.GetString(-351166282) Then
            MsgBox(StringLookup.GetString(-351165641), MsgBoxStyle.OkOnly)
            Form7.Show()
            Close()
            Exit Sub
        End If
        ' Only the last three characters of the second part are compared.
        If Strings.Right(TextBox2.Text, 3) = StringLookup.GetString(-351166302) Then
            ' The Form7 routes above pass no title, so their message boxes get the default
            ' caption. This route and those below pass the shared title key.
            MsgBox(StringLookup.GetString(-351166292), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
            My.Forms.Form1.Show()
            Close()
            Exit Sub
        End If
        Dim SecondVerbs() As String = {StringLookup.GetString(-351166256), StringLookup.GetString(-351166244), StringLookup.GetString(-351166261), StringLookup.GetString(-351166407), StringLookup.GetString(-351166425), StringLookup.GetString(-351166441), StringLookup.GetString(-351166459)}
        ' Contains compares the whole second entry, while the check above looks only at its last
        ' three characters. Because that check runs first, a second entry on this list that ends
        ' in those three characters goes to Form1 instead of Form6.
        If SecondVerbs.Contains(TextBox2.Text) Then
            MsgBox(StringLookup.GetString(-351166346), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
            Form6.Show()
            Close()
            Exit Sub
        End If
        ' Uses the same lookup key as one of the SpecialVerbs entries, compared here against the
        ' last two characters of the first part.
        If Strings.Right(TextBox1.Text, 2) = StringLookup.GetString(-351165923) Then
            MsgBox(StringLookup.GetString(-351166044), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
            ' This route is tried after both TextBox2 checks, so Form3 opens only when the second
            ' entry matched neither.
            Form3.Show()
            Close()
            Exit Sub
        End If
        ' These two checks only warn. No form is opened and processing continues.
        If Strings.Right(TextBox4.Text, 1) = StringLookup.GetString(-351165976) Then
            ' Each test looks at a different length of the ending, so one entry can raise both
            ' warnings, one modal box after the other.
            MsgBox(StringLookup.GetString(-351166000), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        If Strings.Right(TextBox4.Text, 2) = StringLookup.GetString(-351164740) Then
            MsgBox(StringLookup.GetString(-351164763), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        ' Drops the last three characters, so 7 characters give 4; a shorter entry leaves
        ' nothing. If TextBox2 was empty, SecondLength keeps its earlier value, applied to an
        ' empty text.
        SecondValueShort = Strings.Left(TextBox2.Text, Math.Max(SecondLength - 3, 0))
        ' The panels and links appear only when all five boxes are non-empty and no special-case
        ' form was opened above.
        If Not TextBox1.Text = "" And Not TextBox2.Text = "" And Not TextBox3.Text = "" And Not TextBox4.Text = "" And Not TextBox5.Text = "" Then
            ' The boxes are read again here. If any box is empty, its message was shown earlier;
            ' this final message is then skipped and the panels keep whatever visibility they had.
            ' And reads all five Text values, which has no side effect.
            MsgBox(StringLookup.GetString(-351164816), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
            ' Panel1, ContentPanel02 and ContentPanel2, which are hidden on Load, are not among
            ' the controls revealed here.
            Panel2.Show()
            ContentPanel01.Show()
            LinkLabel49.Show()
            LinkLabel50.Show()
            LinkLabel51.Show()
        End If
    End Sub

    Private Sub OpenGioForm(ByVal sender As Object, ByVal e As EventArgs)
        ' Form5 is the default instance, so it appears with any state it held before. This form
        ' then closes.
        Form5.Show()
        Close()
    End Sub

    Private Sub OpenLinkLabelA(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Process.Start(StringLookup.GetString(-351150296))
    End Sub

    Private Sub OpenLinkLabelB(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        ' This handler uses a different key from OpenLinkLabelA and OpenLinkFromLabel. F2 also
        ' reaches it through HandleFunctionKeys.
        Process.Start(StringLookup.GetString(-351156732))
    End Sub

    ''' <summary>
    ''' Runs on Load. The panels and links stay hidden until ValidateAndOpenForm shows Panel2,
    ''' ContentPanel01 and LinkLabel49 to LinkLabel51.
    ''' </summary>
    Private Sub ResetFormVisibility(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        TextBox1.Focus()
        '' This is group - HIDERS
        Panel2.Hide()
        ' Load runs once per instance, so every new Form1 starts with these panels and links
        ' hidden, whatever an earlier instance showed.
        ContentPanel01.Hide()
        Panel1.Hide()
        ContentPanel02.Hide()
        ContentPanel2.Hide()
        LinkLabel49.Hide()
        LinkLabel50.Hide()
        LinkLabel51.Hide()
    End Sub

    ''' <summary>
    ''' Parts 01 to 06 use the raw TextBox5 text with Middle, not BaseText.
    ''' </summary>
    Private Sub ShowReportPart01(ByVal sender As Object, ByVal e As EventArgs)
        ' TextBox5.Text is read live at click time, while SecondValueShort keeps the value from
        ' the last validation. For TextBox2 "abcdefg" (7 characters), SecondValueShort is "abcd",
        ' so the message carries the current main entry, Middle and "abcd".
        MessageTail = StringLookup.GetString(-351164483)
        MsgBox(StringLookup.GetString(-351164506) & TextBox5.Text & Middle & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart02(ByVal sender As Object, ByVal e As EventArgs)
        ' Parts 01 to 06 differ only in their lead and tail keys.
        MessageTail = StringLookup.GetString(-351164444)
        MsgBox(StringLookup.GetString(-351164435) & TextBox5.Text & Middle & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart03(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351164627)
        MsgBox(StringLookup.GetString(-351164650) & TextBox5.Text & Middle & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart04(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351164607)
        MsgBox(StringLookup.GetString(-351164596) & TextBox5.Text & Middle & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart05(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351165303)
        MsgBox(StringLookup.GetString(-351165196) & TextBox5.Text & Middle & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart06(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351165390)
        MsgBox(StringLookup.GetString(-351165380) & TextBox5.Text & Middle & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' Parts 07 to 12 join BaseText and Label with the second-part stem.
    ''' </summary>
    Private Sub ShowReportPart07(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351165317)
        ' For TextBox2 "abcdefg", SecondValueStem is "abcde", which is one character longer than
        ' the SecondValueShort used by parts 25 to 30. BaseText is the trimmed main entry from
        ' ParseMainText, not the raw text used by parts 01 to 06.
        MsgBox(StringLookup.GetString(-351165339) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart08(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351165012)
        MsgBox(StringLookup.GetString(-351165034) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart09(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351164961)
        MsgBox(StringLookup.GetString(-351164983) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart10(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351165059)
        MsgBox(StringLookup.GetString(-351165079) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart11(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351163729)
        MsgBox(StringLookup.GetString(-351163749) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart12(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351163710)
        MsgBox(StringLookup.GetString(-351163699) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' Parts 13 to 24 use the third-part stem instead.
    ''' </summary>
    Private Sub ShowReportPart13(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351163787)
        ' ThirdValueStem drops one character, so TextBox3 "abcdef" adds "abcde" after BaseText and
        ' Label.
        MsgBox(StringLookup.GetString(-351163808) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart14(ByVal sender As Object, ByVal e As EventArgs)
        ' Same tail key as ShowReportPart26.
        MessageTail = StringLookup.GetString(-351155137)
        MsgBox(StringLookup.GetString(-351163478) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart15(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351155114)
        MsgBox(StringLookup.GetString(-351163434) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart16(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351154696)
        MsgBox(StringLookup.GetString(-351163636) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart17(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351154898)
        MsgBox(StringLookup.GetString(-351164235) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart18(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351154875)
        MsgBox(StringLookup.GetString(-351164161) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart19(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351164374)
        MsgBox(StringLookup.GetString(-351164394) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart20(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351164350)
        MsgBox(StringLookup.GetString(-351164338) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart21(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351163908)
        MsgBox(StringLookup.GetString(-351163928) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart22(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351164159)
        MsgBox(StringLookup.GetString(-351164145) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart23(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351162694)
        MsgBox(StringLookup.GetString(-351162712) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart24(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351162668)
        MsgBox(StringLookup.GetString(-351162687) & BaseText & Label & ThirdValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' Parts 25 to 30 use SecondValueShort, the second part minus three characters.
    ''' </summary>
    Private Sub ShowReportPart25(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351162866)
        ' SecondValueShort is computed on every validation that passes the route checks, even with
        ' empty boxes, and it is not cleared in between.
        MsgBox(StringLookup.GetString(-351162761) & BaseText & Label & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart26(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351155137)
        ' Same tail key as ShowReportPart14.
        MsgBox(StringLookup.GetString(-351162439) & BaseText & Label & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart27(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351162371)
        MsgBox(StringLookup.GetString(-351162392) & BaseText & Label & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart28(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351162601)
        MsgBox(StringLookup.GetString(-351162622) & BaseText & Label & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart29(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351162557)
        MsgBox(StringLookup.GetString(-351162545) & BaseText & Label & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart30(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351163151)
        MsgBox(StringLookup.GetString(-351163139) & BaseText & Label & SecondValueShort & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' Parts 31 to 36 use the second-part stem again.
    ''' </summary>
    Private Sub ShowReportPart31(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351163360)
        ' These six join the same pieces as parts 07 to 12 and differ from them only in their lead
        ' and tail keys.
        MsgBox(StringLookup.GetString(-351163350) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart32(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351163302)
        MsgBox(StringLookup.GetString(-351163322) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart33(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351162887)
        MsgBox(StringLookup.GetString(-351162907) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart34(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351163134)
        MsgBox(StringLookup.GetString(-351163122) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart35(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351161666)
        MsgBox(StringLookup.GetString(-351161685) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart36(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351161636)
        MsgBox(StringLookup.GetString(-351161655) & BaseText & Label & SecondValueStem & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' Parts 37 and 38 join FourthValueStem with Label, whereas the summaries use Prefix.
    ''' </summary>
    Private Sub ShowReportPart37(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351161733)
        ' MessageTag uses the ShowSummaryOne key here. With TextBox4 "abcdef", the stem joined
        ' before it is "abcd".
        MessageTag = StringLookup.GetString(-351152988)
        MsgBox(StringLookup.GetString(-351161754) & BaseText & Label & FourthValueStem & MessageTag & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportPart38(ByVal sender As Object, ByVal e As EventArgs)
        MessageTail = StringLookup.GetString(-351161446)
        MessageTag = StringLookup.GetString(-351152988)
        MsgBox(StringLookup.GetString(-351161467) & BaseText & Label & FourthValueStem & MessageTag & MessageTail, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

End Class
