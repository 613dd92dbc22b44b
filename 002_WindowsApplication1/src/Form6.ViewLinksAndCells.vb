' Shows modal message boxes for a set of button and link clicks, and switches which panels and
' link labels on the form are visible. Each message handler first stores one or two lookup results
' in the form-level StatusText and NoteText fields. It then joins a leading lookup with shared
' form fields such as _stem1, RecordText, ValueText or SubjectText, plus those stored pieces,
' reading every field at the moment of the click. The ShowChoice handlers branch on the form's
' ActivePage field, so what they show depends on state set elsewhere on the form. The two panel
' switches touch only control visibility.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler from here to button158_Click follows the same pattern. It sets the trailing piece, then
    ''' shows one modal box whose parts appear in the order they are joined. All boxes share one
    ''' caption lookup.
    ''' </summary>
    Private Sub Button138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' StatusText is a form field, not a local, so this assignment has to come before the
        ' MsgBox call for the new value to appear in the message. The value also stays on the form
        ' after the box closes, for any other code that reads it.
        StatusText = StringLookup.ac(-351176707)
        ' MsgBox gets no style argument, so the box has only an OK button and its result is
        ' discarded; the call blocks until the user closes it. The & operator treats a field that
        ' is Nothing as contributing no text. For example, an unset RecordText makes _stem1 run
        ' straight into _secondBase instead of raising an error.
        MsgBox(StringLookup.ac(-351162622) & _stem1 & RecordText & _secondBase & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351176727)
        MsgBox(StringLookup.ac(-351162545) & _stem1 & RecordText & _secondBase & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Every piece after the prefix is the same field in this group, so the three boxes differ
        ' only in their prefix and StatusText lookups.
        StatusText = StringLookup.ac(-351176746)
        MsgBox(StringLookup.ac(-351163139) & _stem1 & RecordText & _secondBase & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351163360)
        ' From here to Button146_Click the message ends with _stem2 where the earlier
        ' summaries use _secondBase.
        MsgBox(StringLookup.ac(-351163350) & _stem1 & RecordText & _stem2 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351163302)
        MsgBox(StringLookup.ac(-351163322) & _stem1 & RecordText & _stem2 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351162887)
        MsgBox(StringLookup.ac(-351162907) & _stem1 & RecordText & _stem2 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351163134)
        MsgBox(StringLookup.ac(-351163122) & _stem1 & RecordText & _stem2 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351161666)
        MsgBox(StringLookup.ac(-351161685) & _stem1 & RecordText & _stem2 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351161636)
        MsgBox(StringLookup.ac(-351161655) & _stem1 & RecordText & _stem2 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Button147_Click to button158_Click also set NoteText, which sits between _stem3 and StatusText in the
    ''' message.
    ''' </summary>
    Private Sub Button147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351161733)
        ' NoteText alternates between two lookups across this group. Button147_Click to
        ' Button149_Click and button153_Click to button155_Click use this one, while
        ' Button150_Click to Button152_Click and button156_Click to button158_Click use the other.
        NoteText = StringLookup.ac(-351152988)
        ' The join order fixes the text: prefix, _stem1, RecordText, _stem3, NoteText, StatusText.
        ' Nothing is inserted between the pieces, so any spacing or punctuation has to come from
        ' the pieces themselves.
        MsgBox(StringLookup.ac(-351161754) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351161446)
        NoteText = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351161467) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351161541)
        NoteText = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351161562) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351161530)
        ' NoteText switches here to the group's second lookup, while the prefix and StatusText
        ' lookups still differ for each button.
        NoteText = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351162189) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351162138)
        NoteText = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351162157) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub Button152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351162361)
        NoteText = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351162253) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351161944)
        NoteText = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351161963) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351161909)
        NoteText = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351162056) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351162032)
        NoteText = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351162019) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351160608)
        NoteText = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351160593) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351160828)
        NoteText = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351160717) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351160407)
        NoteText = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351160425) & _stem1 & RecordText & _stem3 & NoteText & StatusText, , StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Switches to the main set, with Panel01 and Panel02 visible and their alternate
    ''' counterparts hidden. ContentPanel is hidden by both switches, and LinkLabel012 stays visible
    ''' in both.
    ''' </summary>
    Private Sub ShowMainPanel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Every call runs unconditionally, so clicking the link while the main set is already
        ' showing leaves the same visibility and has no other effect.
        Panel01.Show()
        Panel02.Show()
        Panel03.Hide()
        Panel012.Hide()
        ContentPanel.Hide()
        LinkLabel012.Show()
        LinkLabel03.Hide()
        LinkLabel02.Show()
    End Sub

    ''' <summary>
    ''' Mirror of ShowMainPanel. LinkLabel02 and LinkLabel03 swap visibility between the two
    ''' switches, so after either one exactly one of those two labels is visible.
    ''' </summary>
    Private Sub ShowAlternatePanel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Panel03.Show()
        Panel012.Show()
        Panel01.Hide()
        Panel02.Hide()
        ContentPanel.Hide()
        LinkLabel012.Show()
        LinkLabel03.Show()
        LinkLabel02.Hide()
    End Sub

    Private Sub button159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351160370)
        ' Unlike the Button138_Click group, this message uses the current TextBox01.Text and
        ' _sourceName in place of _stem1 and RecordText. It therefore shows whatever the user has
        ' typed at the moment of the click.
        MsgBox(StringLookup.ac(-351160521) & TextBox01.Text & _sourceName & _stem2 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351160548)
        ' button164_Click reuses this NoteText lookup, so changing that entry alters both
        ' messages.
        NoteText = StringLookup.ac(-351160568)
        ' NoteText comes after StatusText here, unlike in Button147_Click to button158_Click. The same two
        ' pieces therefore appear in a different order between messages.
        MsgBox(StringLookup.ac(-351160460) & TextBox01.Text & _sourceName & _secondBase & StatusText & NoteText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351160482)
        ' This is the only message in the file built with _stem4; it pairs ValueText rather than
        ' RecordText with _stem1.
        MsgBox(StringLookup.ac(-351160503) & _stem1 & ValueText & _stem4 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351161197)
        MsgBox(StringLookup.ac(-351161188) & _stem1 & ValueText & _stem2 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' button173_Click sets StatusText from the same lookup, but there no NoteText follows it.
        StatusText = StringLookup.ac(-351164740)
        NoteText = StringLookup.ac(-351161105)
        ' Uses the same order as button160_Click, with StatusText before NoteText.
        MsgBox(StringLookup.ac(-351161126) & _stem1 & ValueText & _stem3 & StatusText & NoteText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' StatusText takes the lookup that several of Button147_Click to button158_Click use as NoteText. Only its
        ' position in the message differs.
        StatusText = StringLookup.ac(-351152988)
        NoteText = StringLookup.ac(-351160568)
        MsgBox(StringLookup.ac(-351161326) & _stem1 & ValueText & _stem3 & StatusText & NoteText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Built like the Button138_Click group, with RecordText and _secondBase and no NoteText
        ' piece.
        StatusText = StringLookup.ac(-351167063)
        MsgBox(StringLookup.ac(-351161237) & _stem1 & RecordText & _secondBase & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button166_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351158964)
        ' Uses _stem3 without a NoteText piece, as button173_Click and button174_Click also do, so
        ' the status follows _stem3 directly.
        MsgBox(StringLookup.ac(-351161267) & _stem1 & RecordText & _stem3 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351181431)
        ' Joins ValueText with _secondBase, a pairing no other handler in the file uses.
        MsgBox(StringLookup.ac(-351160955) & _stem1 & ValueText & _secondBase & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub ShowEnteredText(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This is the only message handler here that sets neither StatusText nor NoteText. The
        ' current contents of TextBox03 follow ValueText directly, with no stem between them, and
        ' end the message.
        MsgBox(StringLookup.ac(-351160877) & _stem1 & ValueText & TextBox03.Text, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351176765)
        MsgBox(StringLookup.ac(-351161044) & _stem1 & RecordText & _secondBase & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351176753)
        MsgBox(StringLookup.ac(-351160975) & _stem1 & RecordText & _secondBase & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button171_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351176901)
        MsgBox(StringLookup.ac(-351160996) & _stem1 & RecordText & _secondBase & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button172_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same StatusText lookup as button170_Click, so the two boxes differ only in their leading
        ' lookup.
        StatusText = StringLookup.ac(-351176753)
        MsgBox(StringLookup.ac(-351159646) & _stem1 & RecordText & _secondBase & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button173_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351164740)
        MsgBox(StringLookup.ac(-351159668) & _stem1 & RecordText & _stem3 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub button174_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StatusText = StringLookup.ac(-351181771)
        MsgBox(StringLookup.ac(-351159606) & _stem1 & RecordText & _stem3 & StatusText, , StringLookup.ac(-351156700))
    End Sub

    Private Sub ShowChoiceOneMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The two page checks are separate If blocks rather than ElseIf, so the second comparison
        ' still runs after the first box has been dismissed. When ActivePage matches neither
        ' lookup, the click shows nothing and changes no field.
        If ActivePage = StringLookup.ac(-351159805) Then
            StatusText = StringLookup.ac(-351151015)
            ' The first-page branch ends like the Button138_Click group, with _secondBase and a
            ' status, but it starts from the current TextBox01.Text and _codeBeta.
            MsgBox(StringLookup.ac(-351159795) & TextBox01.Text & _codeBeta & _secondBase & StatusText, , StringLookup.ac(-351156700))
        End If
        If ActivePage = StringLookup.ac(-351159730) Then
            ' Clearing StatusText keeps a value left by an earlier click off the end of this
            ' message. The field then stays cleared for any later reader until another handler
            ' sets it.
            StatusText = String.Empty
            NoteText = StringLookup.ac(-351159368)
            ' This branch puts NoteText and then the current TextBox02.Text between _codeBeta and
            ' the cleared status, so the message carries input from two text boxes.
            MsgBox(StringLookup.ac(-351159388) & TextBox01.Text & _codeBeta & NoteText & TextBox02.Text & StatusText, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowChoiceTwoMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same two-branch shape as ShowChoiceOneMessage; only the prefix, status and note lookups
        ' change.
        If ActivePage = StringLookup.ac(-351159805) Then
            StatusText = StringLookup.ac(-351182201)
            MsgBox(StringLookup.ac(-351159340) & TextBox01.Text & _codeBeta & _secondBase & StatusText, , StringLookup.ac(-351156700))
        End If
        If ActivePage = StringLookup.ac(-351159730) Then
            StatusText = String.Empty
            NoteText = StringLookup.ac(-351159529)
            MsgBox(StringLookup.ac(-351159547) & TextBox01.Text & _codeBeta & NoteText & TextBox02.Text & StatusText, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowChoiceThreeMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ActivePage = StringLookup.ac(-351159805) Then
            ' ShowChoiceFiveMessage uses this StatusText lookup in its first branch too.
            StatusText = StringLookup.ac(-351182316)
            MsgBox(StringLookup.ac(-351160137) & TextBox01.Text & _codeBeta & _secondBase & StatusText, , StringLookup.ac(-351156700))
        End If
        If ActivePage = StringLookup.ac(-351159730) Then
            ' From ShowChoiceThreeMessage onward, the second branch uses _stem3 instead of
            ' TextBox02.Text and sets a status piece instead of clearing it.
            StatusText = StringLookup.ac(-351160068)
            ' ShowChoiceFiveMessage sets the same StatusText and NoteText lookups in its second
            ' branch. In both branches, choices three and five therefore differ only in their
            ' leading lookup.
            NoteText = StringLookup.ac(-351160084)
            MsgBox(StringLookup.ac(-351160102) & TextBox01.Text & _codeBeta & NoteText & _stem3 & StatusText, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowChoiceFourMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ActivePage = StringLookup.ac(-351159805) Then
            StatusText = StringLookup.ac(-351181913)
            ' Choices one to nine all end their first-page message with _secondBase and StatusText
            ' and never use NoteText there.
            MsgBox(StringLookup.ac(-351160306) & TextBox01.Text & _codeBeta & _secondBase & StatusText, , StringLookup.ac(-351156700))
        End If
        If ActivePage = StringLookup.ac(-351159730) Then
            ' Choices three to six share this second-page StatusText lookup, so on that page only
            ' NoteText and the prefix vary among them.
            StatusText = StringLookup.ac(-351160068)
            NoteText = StringLookup.ac(-351159883)
            MsgBox(StringLookup.ac(-351159899) & TextBox01.Text & _codeBeta & NoteText & _stem3 & StatusText, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowChoiceFiveMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ActivePage = StringLookup.ac(-351159805) Then
            StatusText = StringLookup.ac(-351182316)
            MsgBox(StringLookup.ac(-351159856) & TextBox01.Text & _codeBeta & _secondBase & StatusText, , StringLookup.ac(-351156700))
        End If
        If ActivePage = StringLookup.ac(-351159730) Then
            StatusText = StringLookup.ac(-351160068)
            NoteText = StringLookup.ac(-351160084)
            MsgBox(StringLookup.ac(-351160064) & TextBox01.Text & _codeBeta & NoteText & _stem3 & StatusText, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowChoiceSixMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ActivePage = StringLookup.ac(-351159805) Then
            StatusText = StringLookup.ac(-351176920)
            MsgBox(StringLookup.ac(-351158594) & TextBox01.Text & _codeBeta & _secondBase & StatusText, , StringLookup.ac(-351156700))
        End If
        If ActivePage = StringLookup.ac(-351159730) Then
            StatusText = StringLookup.ac(-351160068)
            NoteText = StringLookup.ac(-351158558)
            MsgBox(StringLookup.ac(-351158575) & TextBox01.Text & _codeBeta & NoteText & _stem3 & StatusText, , StringLookup.ac(-351156700))
        End If
    End Sub

    ''' <summary>
    ''' Choices seven to ten build from _stem1 and SubjectText rather than from TextBox01 and
    ''' _codeBeta, so these messages do not depend on typed input.
    ''' </summary>
    Private Sub ShowChoiceSevenMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ActivePage = StringLookup.ac(-351159805) Then
            ' Choices seven and eight use the same status and note lookups in both branches, so on
            ' either page they differ only in the leading lookup.
            StatusText = StringLookup.ac(-351181784)
            MsgBox(StringLookup.ac(-351158781) & _stem1 & SubjectText & _secondBase & StatusText, , StringLookup.ac(-351156700))
        End If
        If ActivePage = StringLookup.ac(-351159730) Then
            StatusText = StringLookup.ac(-351158708)
            NoteText = StringLookup.ac(-351158343)
            MsgBox(StringLookup.ac(-351158360) & _stem1 & SubjectText & NoteText & _stem3 & StatusText, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowChoiceEightMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ActivePage = StringLookup.ac(-351159805) Then
            StatusText = StringLookup.ac(-351181784)
            MsgBox(StringLookup.ac(-351158315) & _stem1 & SubjectText & _secondBase & StatusText, , StringLookup.ac(-351156700))
        End If
        If ActivePage = StringLookup.ac(-351159730) Then
            StatusText = StringLookup.ac(-351158708)
            NoteText = StringLookup.ac(-351158343)
            MsgBox(StringLookup.ac(-351158519) & _stem1 & SubjectText & NoteText & _stem3 & StatusText, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowChoiceNineMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ActivePage = StringLookup.ac(-351159805) Then
            StatusText = StringLookup.ac(-351176940)
            MsgBox(StringLookup.ac(-351159124) & _stem1 & SubjectText & _secondBase & StatusText, , StringLookup.ac(-351156700))
        End If
        If ActivePage = StringLookup.ac(-351159730) Then
            ' Choices seven to nine share this second-page StatusText lookup; of the three, only
            ' choice nine uses a different NoteText.
            StatusText = StringLookup.ac(-351158708)
            NoteText = StringLookup.ac(-351159084)
            MsgBox(StringLookup.ac(-351159100) & _stem1 & SubjectText & NoteText & _stem3 & StatusText, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowChoiceTenMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ActivePage = StringLookup.ac(-351159805) Then
            StatusText = StringLookup.ac(-351181793)
            ' Choice ten ends with _stem2 in both branches, where the other choices use
            ' _secondBase or _stem3.
            MsgBox(StringLookup.ac(-351159184) & _stem1 & SubjectText & _stem2 & StatusText, , StringLookup.ac(-351156700))
        End If
        If ActivePage = StringLookup.ac(-351159730) Then
            ' Unlike choices seven to nine, choice ten gets its own second-page StatusText lookup.
            StatusText = StringLookup.ac(-351176959)
            ' ShowChoiceOneMessage uses the same second-page NoteText. There it is followed by
            ' TextBox02.Text instead of _stem2, and StatusText is cleared rather than set.
            NoteText = StringLookup.ac(-351159368)
            MsgBox(StringLookup.ac(-351158852) & _stem1 & SubjectText & NoteText & _stem2 & StatusText, , StringLookup.ac(-351156700))
        End If
    End Sub
End Class
