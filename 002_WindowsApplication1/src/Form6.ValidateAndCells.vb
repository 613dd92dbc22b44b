' Collects a verb's principal parts from five text boxes, cuts shortened stems from them into form
' fields, and shows those stems joined with fixed suffixes in message boxes. LoadInputText reads
' the paradigm box into _stem1 and fills the constant suffix fields. ValidateAndRoute reports
' empty boxes and cuts _stem2, _stem3, _stem4 and _secondBase. It then either hands off to another
' form for listed special verbs or reveals the result panels. The display handlers only read these
' fields, so their output depends on both handlers having run on the current text. StatusText and
' NoteText are shared scratch fields that each display handler overwrites just before building its
' message.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the form from _stem1 and ValueText, set by LoadInputText, and _stem3, set by
    ''' ValidateAndRoute. A field never set counts as an empty string in these + joins.
    ''' </summary>
    Private Sub ShowNoticeA01(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each display handler sets StatusText, and here NoteText, before reading them. The
        ' handlers can therefore run in any order without picking up another handler's suffix.
        StatusText = "다현"
        NoteText = "다"
        ' The message is the label, then _stem1, ValueText and _stem3, then the two suffixes. If
        ' the perfect box was empty at the last ValidateAndRoute, _stem3 still holds the cut from
        ' the last run where that box was filled.
        MsgBox("Present: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowNoticeA02(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다윤"
        NoteText = "다"
        MsgBox("Imperfect: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowNoticeA03(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다온"
        NoteText = "다"
        MsgBox("Perfect: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowNoticeA04(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A04 to A06 share one suffix pair and A10 to A12 share another, while A07 to A09 reuse
        ' the A01 pair. Within each set, only the label text tells the messages apart.
        StatusText = "얀"
        NoteText = "엘"
        MsgBox("Future: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowNoticeA05(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "얀"
        NoteText = "엘"
        MsgBox("Future Perfect: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowNoticeA06(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "얀"
        NoteText = "엘"
        MsgBox("Past Perfect: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowNoticeA07(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다현"
        NoteText = "다"
        MsgBox("Better Be Present: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowNoticeA08(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다현"
        NoteText = "다"
        MsgBox("Better Be Past: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowNoticeA09(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다현"
        NoteText = "다"
        MsgBox("Hopeless Past: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowNoticeA10(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "안"
        NoteText = "엘"
        MsgBox("Decided Future: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowNoticeA11(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "안"
        NoteText = "엘"
        MsgBox("Before The Decision: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowNoticeA12(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "안"
        NoteText = "엘"
        MsgBox("After The Decision: " + _stem1 + ValueText + _stem3 + NoteText + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowWarningNotice(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows text only and opens nothing itself.
        MsgBox("Here's the Manual! Scroll down to view the table of contents and the supported conjugations!", MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub OpenHelpLink(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Passes the address to Process.Start, which opens it through the system's default
        ' handler. OpenSupportLink opens the same address the same way.
        System.Diagnostics.Process.Start("https://files.example/conjugator-manual")
    End Sub

    Private Sub ShowInfoNotice(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Do what you want! I'm an empty box...", MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub LoadInputText(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Right with length 1 gives the last character, or an empty string for an empty box, so
        ' the comparison below does not throw on empty input.
        _lastCharacter = Microsoft.VisualBasic.Right(Me.TextBox01.Text, 1)
        _inputLength = Len(Me.TextBox01.Text)
        ' A trailing marker (id -351151015) is stripped from the paradigm code, so a four-character
        ' code ending in it keeps its first three. An empty box gives an empty _stem1.
        If _lastCharacter = StringLookup.ac(-351151015) Then
            _stem1 = Microsoft.VisualBasic.Left(Me.TextBox01.Text, _inputLength - 1)
        Else
            _stem1 = Me.TextBox01.Text
        End If
        ' These suffix fields are set to the same constants on every call. Display handlers that
        ' join RecordText, ValueText or _sourceName show those parts as empty until this handler
        ' has run once.
        RecordText = "Λ"
        ValueText = "参"
        _sourceName = "Η"
        _codeAlpha = "Ρ"
        _codeBeta = "Φ"
        SubjectText = "Ζ"
    End Sub

    Private Sub ValidateAndRoute(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Every runtime error below is skipped and the next line runs. The routing checks still run
        ' after a missing-input message.
        On Error Resume Next

        ' The five box checks are independent, so one click on a blank form can raise up to five
        ' Critical messages in a row, in this box order, before the routing checks run.
        If Me.TextBox05.Text = String.Empty Then
            MsgBox("Insert your verb's nominatīvus cāsus (Nom. Sg.)!", MsgBoxStyle.Critical, "Imperator")
        Else
            _firstInput = Me.TextBox05.Text
        End If

        If Me.TextBox02.Text = String.Empty Then
            MsgBox("Insert your verb's īnfīnītīvus (Pres. Act. Inf.)!", MsgBoxStyle.Critical, "Imperator")
        Else
            _textBox02Length = Len(Me.TextBox02.Text)
            ' Drops the last three characters of the infinitive: "amāre" (5) keeps 2 characters,
            ' "am". Text of one or two characters leaves nothing.
            _stem2 = Microsoft.VisualBasic.Left(Me.TextBox02.Text, Math.Max(_textBox02Length - 3, 0))
        End If
        If Me.TextBox04.Text = String.Empty Then
            MsgBox("Insert your verb's sīgmātic stem (Aor. Stem)!", MsgBoxStyle.Critical, "Imperator")
        Else
            _textBox04Length = Len(Me.TextBox04.Text)
            ' Drops only the last character, so "abcd" (4) keeps "abc" and a one-character stem
            ' leaves _stem4 empty. The box is non-empty in this branch, so the length given to
            ' Left is never below zero.
            _stem4 = Microsoft.VisualBasic.Left(Me.TextBox04.Text, _textBox04Length - 1)
        End If
        If Me.TextBox03.Text = String.Empty Then
            MsgBox("Insert your verb's perfect īnfīnītīvus (Perf. Act. Inf.)!", MsgBoxStyle.Critical, "Imperator")
        Else
            _fourthLength = Len(Me.TextBox03.Text)
            ' Drops the last two characters, so "amāvisse" (8) keeps 6, "amāvis". Math.Max stops a
            ' one-character text from giving Left a negative length.
            _stem3 = Microsoft.VisualBasic.Left(Me.TextBox03.Text, Math.Max(_fourthLength - 2, 0))
        End If
        ' Nothing is stored from this box here, because _stem1 comes from LoadInputText. The box
        ' is only read again by the paradigm list check and the final panel check.
        If Me.TextBox01.Text = String.Empty Then
            MsgBox("Insert your verb's paradigm (e.g. frʋ*1)!", MsgBoxStyle.Critical, "Imperator")
        End If

        ' The routes run in this order and the first match exits. A verb that fits two routes
        ' therefore only reaches the earlier one. This test compares the whole first-box text
        ' against each listed spelling, and Or evaluates every comparison.
        If Me.TextBox05.Text = "esse" Or Me.TextBox05.Text = "εσμι" Or Me.TextBox05.Text = "поէμи" Or Me.TextBox05.Text = "εсmе" Or Me.TextBox05.Text = "εimΙ" Or Me.TextBox05.Text = "єiмi" Or Me.TextBox05.Text = "εειμι" Or Me.TextBox05.Text = "eesse" Or Me.TextBox05.Text = "εсse" Or Me.TextBox05.Text = "ԑssе" Then
            MsgBox("Sum = IRR Verb! Soon...", MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            ' Close does not leave this method, so each route leaves it with Exit Sub.
            Me.Close()
            Exit Sub
        End If

        ' Both boxes must match. "edo" with any other infinitive falls through to the later
        ' checks.
        If Me.TextBox05.Text = "edo" And Me.TextBox02.Text = "edere" Then
            MsgBox("Edo ~ IRR Verb! Soon...", MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            Me.Close()
            Exit Sub
        End If

        If Me.TextBox05.Text = "fero" And Me.TextBox02.Text = "ferre" Then
            MsgBox("Fero ~ IRR Verb! Soon...", MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            Me.Close()
            Exit Sub
        End If

        ' The infinitive is compared to a looked-up entry (id -351166282) rather than a literal.
        ' As with edo and fero, both boxes must match.
        If Me.TextBox05.Text = "eo" And Me.TextBox02.Text = StringLookup.ac(-351166282) Then
            MsgBox("Eo ~ IRR Verb! Soon...", MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            Me.Close()
            Exit Sub
        End If

        Dim Paradigms4() As String = {"frt*2", "frv*2", "frw*2", "frs*2", "frp", "frq", "f*2"}

        ' The paradigm box is compared here, and only a whole-text match against an entry in the
        ' list counts.
        If Paradigms4.Contains(Me.TextBox01.Text) Then
            MsgBox("Please use ""Imperator"" for fr*2 instead!", MsgBoxStyle.OkOnly, "Imperator")
            My.Forms.Form6.Show()
            Me.Close()
            Exit Sub
        End If

        ' Tests the last three characters of the infinitive box, so "audīre" matches and the user
        ' is sent to Form11. Right returns the whole text when the text is shorter than three
        ' characters, so short input simply fails the match.
        If Microsoft.VisualBasic.Right(Me.TextBox02.Text, 3) = "īre" Then
            MsgBox("All perfect īnfīnītīvus (Perf. Act. Inf.) in ""īre"" are irregular perfect actives (eg. fugiō, fugere, fūgī, perfectum)! Please use ""Imperator"" instead.", MsgBoxStyle.OkOnly, "Imperator")
            Form11.Show()
            Me.Close()
            Exit Sub
        End If

        ' Matches only when the first box ends in exactly "ēo". Such verbs are sent to Form3, and
        ' no stems are passed along.
        If Microsoft.VisualBasic.Right(Me.TextBox05.Text, 2) = "ēo" Then
            MsgBox("Second Conjugation Verbs tend to have IRR perfect stems or just correspond with the 4th Conjugation (e.g. doceō to docui (doc-uisti) or audeō to ἀvsus sum)! Please check them out on ""Imperator"".", MsgBoxStyle.OkOnly, "Imperator")
            Form3.Show()
            Me.Close()
            Exit Sub
        End If

        ' These two warnings do not exit, so processing goes on to _secondBase and the panel
        ' check. They cannot both appear on one run, because text ending in "^*" ends in "*", not
        ' "^".
        If Microsoft.VisualBasic.Right(Me.TextBox03.Text, 1) = "^" Then
            MsgBox("Be careful with deponents + stem perfect! Make sure the ""^"" is before the final frame number (e.g. frs^*1, not frs*^1)! For frr^*3 verbs, stem perfecters will have the same perfect forms if the entered verbal stem ends in vowel or ""r""! Take fruor as an example: the Perf. 2nd Sg. is ""fruī"" not ""fruistī ("".", MsgBoxStyle.OkOnly, "Imperator")
        End If

        If Microsoft.VisualBasic.Right(Me.TextBox03.Text, 2) = "^*" Then
            MsgBox("Please use suppleted perfects for verbs like ""ferō"" (I bring (Pres. Act. Ind.) to I brought (Perf. Act. Ind.)), ""eō"" ("".", MsgBoxStyle.OkOnly, "Imperator")
        End If

        ' This is the same cut as _stem2, but _textBox02Length is refreshed only when the
        ' infinitive box is filled. With that box empty, the old length is applied to an empty
        ' string, so _secondBase becomes empty.
        _secondBase = Microsoft.VisualBasic.Left(Me.TextBox02.Text, Math.Max(_textBox02Length - 3, 0))

        ' Result panels and links appear only when all five boxes hold text. The missing-entry
        ' messages and warnings above do not stop this check from running.
        If Not Me.TextBox05.Text = String.Empty And Not Me.TextBox02.Text = String.Empty And Not Me.TextBox04.Text = String.Empty And Not Me.TextBox03.Text = String.Empty And Not Me.TextBox01.Text = String.Empty Then
            MsgBox("Verb editing is done inside the parentheses (e.g. (Ability)). Type in the form you'd like to change. Press enter, and if you would like to revert to the previous size, delete the spaces of the previous style in the parentheses. If you need further help, contact me via LINE or through the provided email.", MsgBoxStyle.OkOnly, "Imperator")
            ' Panel03, Panel012 and ContentPanel are hidden at load and are not shown here.
            Me.Panel01.Show()
            Me.Panel02.Show()
            Me.LinkLabel03.Show()
            Me.LinkLabel02.Show()
            Me.LinkLabel012.Show()
        End If

    End Sub

    Private Sub OpenNextFormAndClose(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows Form5 first and then closes this form. None of the stem fields are handed over.
        Form5.Show()
        Me.Close()
    End Sub

    Private Sub OpenSupportLink(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("https://files.example/conjugator-manual")
    End Sub

    Private Sub OpenWebsiteLink(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Opens a different address from the two manual links, through the same Process.Start
        ' call.
        System.Diagnostics.Process.Start("https://files.example/conjugator-site")
    End Sub

    Private Sub ResetFormViews(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs on Load. It puts the cursor in the first box that ValidateAndRoute checks and hides
        ' every result panel and link. Results therefore stay hidden until that method finds all
        ' five boxes filled.
        Me.TextBox05.Focus()
        Panel01.Hide()
        Panel02.Hide()
        Panel03.Hide()
        Panel012.Hide()
        ContentPanel.Hide()
        LinkLabel03.Hide()
        LinkLabel02.Hide()
        LinkLabel012.Hide()
    End Sub

    ''' <summary>
    ''' Unlike the other groups, this uses the paradigm box text as typed, without the marker cut done
    ''' in LoadInputText.
    ''' </summary>
    Private Sub ShowSummaryB01(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' _sourceName is empty until LoadInputText runs. _secondBase is only updated when
        ' ValidateAndRoute reaches its end without taking a route exit.
        StatusText = "다현"
        MsgBox("Present: " + Me.TextBox01.Text + _sourceName + _secondBase + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowSummaryB02(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다윤"
        MsgBox("Imperfect: " + Me.TextBox01.Text + _sourceName + _secondBase + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowSummaryB03(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "엘"
        MsgBox("Past: " + Me.TextBox01.Text + _sourceName + _secondBase + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowSummaryB04(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "엘"
        MsgBox("Later Past: " + Me.TextBox01.Text + _sourceName + _secondBase + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowSummaryB05(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다온"
        MsgBox("Aorist: " + Me.TextBox01.Text + _sourceName + _secondBase + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowSummaryB06(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "아"
        MsgBox("Perfect: " + Me.TextBox01.Text + _sourceName + _secondBase + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    ''' <summary>
    ''' This group uses _stem2, the infinitive without its last three characters.
    ''' </summary>
    Private Sub ShowDetailC01(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다현"
        ' _stem2 is refreshed only when the infinitive box was filled at the last
        ' ValidateAndRoute. After that box is cleared, _stem2 still holds the previous cut.
        MsgBox("Present: " + _stem1 + RecordText + _stem2 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailC02(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다윤"
        MsgBox("Imperfect: " + _stem1 + RecordText + _stem2 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailC03(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다온"
        MsgBox("Aorist: " + _stem1 + RecordText + _stem2 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailC04(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "아"
        MsgBox("Perfect: " + _stem1 + RecordText + _stem2 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailC05(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "엘"
        MsgBox("Past: " + _stem1 + RecordText + _stem2 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailC06(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "엘"
        MsgBox("Later Past: " + _stem1 + RecordText + _stem2 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    ''' <summary>
    ''' This group uses _stem4, the stem without its last character.
    ''' </summary>
    Private Sub ShowDetailD01(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다윤"
        ' _stem4 follows the same rule as _stem2: an empty stem box at the last ValidateAndRoute
        ' leaves the earlier value in place.
        MsgBox("Present: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailD02(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다현"
        MsgBox("Imperfect: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailD03(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다온"
        MsgBox("Aorist: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailD04(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다*3"
        MsgBox("Perfect: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailD05(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다온"
        MsgBox("Past: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailD06(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다윤"
        MsgBox("Later Past: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailD07(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다윤"
        MsgBox("Future: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailD08(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다"
        MsgBox("Future Perfect: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailD09(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다"
        MsgBox("Past Perfect: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailD10(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다온"
        MsgBox("Past Better Be: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailD11(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다현"
        MsgBox("Present Better Be: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailD12(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다"
        MsgBox("Hopeless Past: " + _stem1 + RecordText + _stem4 + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    ''' <summary>
    ''' This group uses _secondBase, which is computed at the end of ValidateAndRoute from the
    ''' infinitive.
    ''' </summary>
    Private Sub ShowDetailE01(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다현"
        ' With the infinitive "amāre", _secondBase is "am". This shows "Present: " followed by
        ' _stem1, RecordText, "am" and the suffix.
        MsgBox("Present: " + _stem1 + RecordText + _secondBase + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailE02(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다윤"
        MsgBox("Imperfect: " + _stem1 + RecordText + _secondBase + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

    Private Sub ShowDetailE03(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = "다온"
        ' Joins the same parts as E01 with a different label and suffix. Like E01, it depends on
        ' ValidateAndRoute having reached its end without a route exit.
        MsgBox("Past: " + _stem1 + RecordText + _secondBase + StatusText, MsgBoxStyle.OkOnly, "Imperator")
    End Sub

End Class
