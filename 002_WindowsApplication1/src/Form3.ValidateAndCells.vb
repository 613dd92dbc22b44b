Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private LeadText As String

    ''' <summary>
    ''' Each result handler sets Result, and ExtraSuffix where used, before building its message, so
    ''' a value left by another handler never enters this message.
    ''' </summary>
    Private Sub ShowResultMessage01(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351162557)
        ' Handlers 01 and 02 join Selection; handlers 03 to 20 join TextBox03Stem followed by one of
        ' two ExtraSuffix values.
        MsgBox(StringLookup.ac(-351152183) & Branch & DetailText & Selection & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage02(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351163151)
        MsgBox(StringLookup.ac(-351152265) & Branch & DetailText & Selection & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage03(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351152967)
        ' ExtraSuffix takes one of two lookup values across handlers 03 to 20; which one each
        ' handler uses is fixed per handler.
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351152979) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage04(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351152943)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351152933) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage05(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351153151)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351153140) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage06(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351152708)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351152727) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage07(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351152660)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351152679) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage08(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351152867)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351152887) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage09(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351152818)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351151430) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage10(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351151392)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351151380) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage11(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351151596)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351151616) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage12(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351151181)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151199) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage13(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351151130)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151148) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage14(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351151334)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151353) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage15(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351151282)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351151943) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage16(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351151895)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351151915) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage17(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351152121)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351152013) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage18(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351151728)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151714) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage19(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351151667)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151813) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowResultMessage20(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351151765)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351151784) & Branch & DetailText & TextBox03Stem & ExtraSuffix & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowCriticalNotice(ByVal e As Object, ByVal [as] As System.EventArgs)
        MsgBox(StringLookup.ac(-351150455), MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub OpenProductLink(ByVal e As Object, ByVal [as] As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' OpenProductLink and OpenHomepageLink start the same lookup address, so both links open
        ' the same page.
        System.Diagnostics.Process.Start(StringLookup.ac(-351150296))
    End Sub
    Private Sub ShowInfoNotice(ByVal e As Object, ByVal [as] As System.EventArgs)
        MsgBox(StringLookup.ac(-351150223), MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ReadInputFields(ByVal e As Object, ByVal [as] As System.EventArgs)
        ' This handler fills Branch and the shared fragments that the message handlers join. Until
        ' it runs those fields are Nothing, which & joins as empty text.
        LastChar = Strings.Right(TextBox01.Text, 1)
        InputLength = Len(TextBox01.Text)
        If LastChar = StringLookup.ac(-351151015) Then
            ' Only one trailing character is removed, and only when it matches the lookup value.
            ' For a 6-character entry ending in it, Branch is the first 5 characters; any other
            ' entry is used whole.
            Branch = Strings.Left(TextBox01.Text, InputLength - 1)
        Else : Branch = TextBox01.Text
        End If
        Stem = StringLookup.ac(-351151030)
        DetailText = StringLookup.ac(-351150667)
        PieceAfterTextBox01 = StringLookup.ac(-351150657)
        Kind = StringLookup.ac(-351150681)
        ModePieceAfterTextBox01 = StringLookup.ac(-351150704)
        CodeText = StringLookup.ac(-351150695)
    End Sub
    Private Sub ValidateAndProceed(ByVal e As Object, ByVal [as] As System.EventArgs)
        ' Any runtime error in this handler skips only the failing statement and carries on, so a
        ' field that statement would have set keeps its value from an earlier click.
        On Error Resume Next
        ' FirstInputText is only assigned when the box has text. An empty box leaves the previous
        ' value.
        If TextBox04.Text = String.Empty Then
            MsgBox(StringLookup.ac(-351150716), MsgBoxStyle.Critical, StringLookup.ac(-351156700))
        Else : FirstInputText = TextBox04.Text
        End If
        If TextBox02.Text = String.Empty Then
            MsgBox(StringLookup.ac(-351150639), MsgBoxStyle.Critical, StringLookup.ac(-351156700))
        Else
            TextBox02Length = Len(TextBox02.Text)
            TextBox02Stem = Strings.Left(TextBox02.Text, Math.Max(TextBox02Length - 3, 0))
            ' Selection drops the last three characters, so a 7-character entry gives its first 4.
            ' A shorter entry leaves nothing.
            Selection = Strings.Left(TextBox02.Text, Math.Max(TextBox02Length - 3, 0))
            Category = StringLookup.ac(-351181205)
            ' These seven values are exactly the ones compared in the If chain below. Keep both
            ' lists in step, or Category and the Selection override will disagree.
            Dim stemEndings() As String = New String() {StringLookup.ac(-351166256), StringLookup.ac(-351166244), StringLookup.ac(-351166261),
                                                        StringLookup.ac(-351166407), StringLookup.ac(-351166425), StringLookup.ac(-351166441),
                                                        StringLookup.ac(-351166459)}
            ' Contains needs an exact, case-sensitive match of the whole entry, not just its
            ' ending.
            If stemEndings.Contains(TextBox02.Text) Then
                Category = StringLookup.ac(-351151023)
            End If
            ' For the seven listed entries, the trimmed Selection is replaced, and TextBox02Stem always
            ' gets the same value as Selection.
            If TextBox02.Text = StringLookup.ac(-351166256) Then
                Selection = StringLookup.ac(-351180942)
                TextBox02Stem = StringLookup.ac(-351180942)
            ElseIf TextBox02.Text = StringLookup.ac(-351166244) Then
                Selection = StringLookup.ac(-351180932)
                TextBox02Stem = StringLookup.ac(-351180932)
            ElseIf TextBox02.Text = StringLookup.ac(-351166261) Then
                Selection = StringLookup.ac(-351180951)
                TextBox02Stem = StringLookup.ac(-351180951)
            ElseIf TextBox02.Text = StringLookup.ac(-351166425) Then
                Selection = StringLookup.ac(-351180971)
                TextBox02Stem = StringLookup.ac(-351180971)
            ElseIf TextBox02.Text = StringLookup.ac(-351166441) Then
                Selection = StringLookup.ac(-351180989)
                TextBox02Stem = StringLookup.ac(-351180989)
            ElseIf TextBox02.Text = StringLookup.ac(-351166407) Then
                Selection = StringLookup.ac(-351180977)
                TextBox02Stem = StringLookup.ac(-351180977)
            ElseIf TextBox02.Text = StringLookup.ac(-351166459) Then
                Selection = StringLookup.ac(-351181637)
                TextBox02Stem = StringLookup.ac(-351181637)
            End If
        End If
        If TextBox05.Text = String.Empty Then
            MsgBox(StringLookup.ac(-351150786), MsgBoxStyle.Critical, StringLookup.ac(-351156700))
        Else
            TextBox05Length = Len(TextBox05.Text)
            ' TextBox05Stem drops one trailing character, so a 5-character entry gives its first 4.
            TextBox05Stem = Strings.Left(TextBox05.Text, TextBox05Length - 1)
        End If
        If TextBox03.Text = String.Empty Then
            MsgBox(StringLookup.ac(-351150837), MsgBoxStyle.Critical, StringLookup.ac(-351156700))
        Else
            TextBox03Length = Len(TextBox03.Text)
            ' TextBox03Stem drops two trailing characters. A 1-character entry leaves nothing.
            TextBox03Stem = Strings.Left(TextBox03.Text, Math.Max(TextBox03Length - 2, 0))
        End If
        If TextBox01.Text = String.Empty Then
            MsgBox(StringLookup.ac(-351150760), MsgBoxStyle.Critical, StringLookup.ac(-351156700))
        End If
        Dim blockedEntries() As String = New String() {StringLookup.ac(-351165766), StringLookup.ac(-351165788), StringLookup.ac(-351165808),
                                                       StringLookup.ac(-351165796), StringLookup.ac(-351165816), StringLookup.ac(-351165708),
                                                       StringLookup.ac(-351165725), StringLookup.ac(-351165713), StringLookup.ac(-351165732),
                                                       StringLookup.ac(-351165750), StringLookup.ac(-351165897), StringLookup.ac(-351165916),
                                                       StringLookup.ac(-351165933), StringLookup.ac(-351165923), StringLookup.ac(-351165946),
                                                       StringLookup.ac(-351165839), StringLookup.ac(-351165828), StringLookup.ac(-351165848),
                                                       StringLookup.ac(-351165865), StringLookup.ac(-351165886), StringLookup.ac(-351165520),
                                                       StringLookup.ac(-351165509), StringLookup.ac(-351165530), StringLookup.ac(-351165548),
                                                       StringLookup.ac(-351165537), StringLookup.ac(-351165557), StringLookup.ac(-351165448),
                                                       StringLookup.ac(-351165467), StringLookup.ac(-351165487), StringLookup.ac(-351165475),
                                                       StringLookup.ac(-351165493)}
        ' An exact match here shows the message, opens another form and closes this one. Close
        ' does not leave the handler, so each route leaves it with Exit Sub.
        If blockedEntries.Contains(TextBox04.Text) Then
            MsgBox(StringLookup.ac(-351165641), MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            Me.Close()
            Exit Sub
        End If
        ' These three checks turn an entry away only as a pair: box 04 and box 02 must both match.
        If TextBox04.Text = StringLookup.ac(-351165571) And TextBox02.Text = StringLookup.ac(-351165592) Then
            MsgBox(StringLookup.ac(-351165641), MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            Me.Close()
            Exit Sub
        End If
        If TextBox04.Text = StringLookup.ac(-351165612) And TextBox02.Text = StringLookup.ac(-351165601) Then
            MsgBox(StringLookup.ac(-351165641), MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            Me.Close()
            Exit Sub
        End If
        If TextBox04.Text = StringLookup.ac(-351165621) And TextBox02.Text = StringLookup.ac(-351166282) Then
            MsgBox(StringLookup.ac(-351165641), MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            Me.Close()
            Exit Sub
        End If
        ' Only the last three characters of box 02 are tested. If the text is shorter,
        ' Strings.Right returns the whole text.
        If Strings.Right(TextBox02.Text, 3) = StringLookup.ac(-351166302) Then
            MsgBox(StringLookup.ac(-351166292), MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
            Form1.Show()
            Me.Close()
            Exit Sub
        End If
        If Strings.Right(TextBox02.Text, 3) = StringLookup.ac(-351182551) Then
            MsgBox(StringLookup.ac(-351182573), MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
            Form11.Show()
            Me.Close()
            Exit Sub
        End If
        ' The lookup value tested against the last two characters of box 04 is the same one that
        ' appears in blockedEntries.
        If Strings.Right(TextBox04.Text, 2) = StringLookup.ac(-351165923) Then
            MsgBox(StringLookup.ac(-351166044), MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
            My.Forms.Form3.Show()
            Me.Close()
            Exit Sub
        End If
        ' This check and the next only show a message; unlike the checks above, they neither
        ' switch forms nor close this one.
        If Strings.Right(TextBox03.Text, 1) = StringLookup.ac(-351165976) Then
            MsgBox(StringLookup.ac(-351166000), MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
        End If
        If Strings.Right(TextBox03.Text, 2) = StringLookup.ac(-351164740) Then
            MsgBox(StringLookup.ac(-351164763), MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
        End If
        ' Panels and links appear only when all five boxes hold text. This test checks only for
        ' emptiness.
        If TextBox04.Text <> String.Empty And TextBox02.Text <> String.Empty And TextBox05.Text <> String.Empty And TextBox03.Text <> String.Empty And TextBox01.Text <> String.Empty Then
            MsgBox(StringLookup.ac(-351164816), MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
            Panel01.Show()
            Panel02.Show()
            LinkLabel3.Show()
            LinkLabel2.Show()
            LinkLabel1.Show()
        End If
    End Sub
    Private Sub OpenNextFormAndClose(ByVal e As Object, ByVal [as] As System.EventArgs)
        ' Shows the next form before closing this one. Reversing the order would leave no form
        ' visible between the two steps.
        Form5.Show()
        Me.Close()
    End Sub
    Private Sub OpenHomepageLink(ByVal e As Object, ByVal [as] As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start(StringLookup.ac(-351150296))
    End Sub
    Private Sub OpenSupportLink(ByVal e As Object, ByVal [as] As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start(StringLookup.ac(-351156732))
    End Sub
    ''' <summary>
    ''' Runs on Load and hides the result panels and links. ValidateAndProceed shows only Panel01,
    ''' Panel02 and the three links again; Panel12, Panel2 and Panel1 stay hidden by this form's
    ''' shown code.
    ''' </summary>
    Private Sub ResetFormState(ByVal e As Object, ByVal [as] As System.EventArgs) Handles MyBase.Load
        TextBox04.Focus()
        Panel01.Hide()
        Panel02.Hide()
        Panel12.Hide()
        Panel2.Hide()
        Panel1.Hide()
        LinkLabel3.Hide()
        LinkLabel2.Hide()
        LinkLabel1.Hide()
    End Sub
    Private Sub ShowAltMessage01(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351180924)
        ' These handlers join the raw text of box 01, not Branch, so a trailing character that
        ' ReadInputFields strips stays in this message.
        MsgBox(StringLookup.ac(-351164506) & TextBox01.Text & PieceAfterTextBox01 & TextBox02Stem & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowAltMessage02(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351181654)
        MsgBox(StringLookup.ac(-351164435) & TextBox01.Text & PieceAfterTextBox01 & TextBox02Stem & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowAltMessage03(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351181677)
        MsgBox(StringLookup.ac(-351164650) & TextBox01.Text & PieceAfterTextBox01 & TextBox02Stem & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowAltMessage04(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351181668)
        MsgBox(StringLookup.ac(-351164596) & TextBox01.Text & PieceAfterTextBox01 & TextBox02Stem & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowAltMessage05(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351181689)
        MsgBox(StringLookup.ac(-351165196) & TextBox01.Text & PieceAfterTextBox01 & TextBox02Stem & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowAltMessage06(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351181582)
        MsgBox(StringLookup.ac(-351165380) & TextBox01.Text & PieceAfterTextBox01 & TextBox02Stem & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowNoteMessage01(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351165317)
        ' These handlers join Branch and Stem from ReadInputFields; 01 to 06 add Selection,
        ' while 07 and 08 add TextBox05Stem instead.
        MsgBox(StringLookup.ac(-351165339) & Branch & Stem & Selection & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowNoteMessage02(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351165012)
        MsgBox(StringLookup.ac(-351165034) & Branch & Stem & Selection & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowNoteMessage03(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351164961)
        MsgBox(StringLookup.ac(-351164983) & Branch & Stem & Selection & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowNoteMessage04(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351165059)
        MsgBox(StringLookup.ac(-351165079) & Branch & Stem & Selection & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowNoteMessage05(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351163729)
        MsgBox(StringLookup.ac(-351163749) & Branch & Stem & Selection & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowNoteMessage06(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351163710)
        MsgBox(StringLookup.ac(-351163699) & Branch & Stem & Selection & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowNoteMessage07(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351163787)
        ' TextBox05Stem is only set when box 05 held text at validation time; otherwise the earlier
        ' value, or Nothing, is joined.
        MsgBox(StringLookup.ac(-351163808) & Branch & Stem & TextBox05Stem & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowNoteMessage08(ByVal e As Object, ByVal [as] As System.EventArgs)
        Result = StringLookup.ac(-351155137)
        MsgBox(StringLookup.ac(-351163478) & Branch & Stem & TextBox05Stem & Result, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub
End Class
