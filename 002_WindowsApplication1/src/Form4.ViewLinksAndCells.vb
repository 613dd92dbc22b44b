' Handles control events in two ways: message handlers show OK-only message boxes, and two link
' handlers switch between two sets of panels. Each message handler first loads one or two strings
' by integer key from StringLookup into CurrentValue and SecondaryValue. These are not locals, so
' they are shared with the rest of the class. It then joins a leading looked-up string with fixed
' members such as _stem1, Code, Title and the _stem fields, and sometimes text box contents, and
' passes the result to MsgBox. The Mode and AltMode handlers read CurrentPage and build a
' different message for each of two page keys. Both value members keep whatever the last handler
' assigned after the box closes.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler in this file takes the sender as e and the event data as [as] and reads
    ''' neither. Each message handler's text therefore depends only on shared members and, for some
    ''' handlers, on what the text boxes hold.
    ''' </summary>
    Private Sub ShowHeaderMessage(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' CurrentValue is assigned on each run before the MsgBox call because the concatenation
        ' reads the shared member, not a local. The value stays set after the handler returns.
        CurrentValue = StringLookup.GetString(-351181623)
        ' The message is joined left to right (leading lookup, _stem1, Code, _stem2, CurrentValue)
        ' with no separators added, so any spacing must already be inside those strings. MsgBox
        ' blocks until OK is pressed, and caption key -351156700 is the one every handler here
        ' uses.
        MsgBox(StringLookup.GetString(-351163139) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' This handler has the same shape as ShowHeaderMessage. The header handlers differ from one
    ''' another only in their two lookup keys, so the leading text and the CurrentValue tail are
    ''' what distinguish each message.
    ''' </summary>
    Private Sub ShowHeaderNotice(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351163360)
        MsgBox(StringLookup.GetString(-351163350) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowHeaderAlert(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351163302)
        MsgBox(StringLookup.GetString(-351163322) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowHeaderWarning(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351162887)
        MsgBox(StringLookup.GetString(-351162907) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowHeaderInfo(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351163134)
        MsgBox(StringLookup.GetString(-351163122) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowHeaderStatus(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351161666)
        MsgBox(StringLookup.GetString(-351161685) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowHeaderReport(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351161636)
        MsgBox(StringLookup.GetString(-351161655) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' The extended handlers add SecondaryValue, taken from one of two keys, -351152988 or
    ''' -351156204. Besides the leading and CurrentValue lookups, that choice is the only other
    ''' difference between two of them.
    ''' </summary>
    Private Sub ShowExtendedHeaderMessage(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351161733)
        SecondaryValue = StringLookup.GetString(-351152988)
        ' In this group, SecondaryValue sits between _stem3 and CurrentValue. Moving it changes
        ' the wording of the message.
        MsgBox(StringLookup.GetString(-351161754) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowExtendedNotice(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351161446)
        ' SecondaryValue is reassigned on every run even when its key matches the previous
        ' extended handler's. This keeps a value left by the ShowName, ShowPrefix or Mode
        ' handlers, which use other keys, out of the message.
        SecondaryValue = StringLookup.GetString(-351152988)
        MsgBox(StringLookup.GetString(-351161467) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowExtendedAlert(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351161541)
        SecondaryValue = StringLookup.GetString(-351152988)
        MsgBox(StringLookup.GetString(-351161562) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowExtendedWarning(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351161530)
        ' ShowExtendedWarning, ShowExtendedInfo and ShowExtendedStatus use the second key
        ' -351156204. ShowExtendedReport, ShowExtendedSummary and ShowExtendedDetails go back to
        ' -351152988.
        SecondaryValue = StringLookup.GetString(-351156204)
        MsgBox(StringLookup.GetString(-351162189) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowExtendedInfo(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351162138)
        SecondaryValue = StringLookup.GetString(-351156204)
        MsgBox(StringLookup.GetString(-351162157) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowExtendedStatus(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351162361)
        SecondaryValue = StringLookup.GetString(-351156204)
        MsgBox(StringLookup.GetString(-351162253) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowExtendedReport(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351161944)
        SecondaryValue = StringLookup.GetString(-351152988)
        MsgBox(StringLookup.GetString(-351161963) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowExtendedSummary(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351161909)
        SecondaryValue = StringLookup.GetString(-351152988)
        MsgBox(StringLookup.GetString(-351162056) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowExtendedDetails(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351162032)
        SecondaryValue = StringLookup.GetString(-351152988)
        MsgBox(StringLookup.GetString(-351162019) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' The three Alternate handlers share the extended layout and all load SecondaryValue from
    ''' -351156204, so they vary only in the leading and CurrentValue lookups.
    ''' </summary>
    Private Sub ShowAlternateExtended(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351160608)
        SecondaryValue = StringLookup.GetString(-351156204)
        MsgBox(StringLookup.GetString(-351160593) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowAlternateNotice(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351160828)
        SecondaryValue = StringLookup.GetString(-351156204)
        MsgBox(StringLookup.GetString(-351160717) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowAlternateInfo(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351160407)
        SecondaryValue = StringLookup.GetString(-351156204)
        MsgBox(StringLookup.GetString(-351160425) & _stem1 & Code & _stem3 & SecondaryValue & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' A link click shows Panel01 and Panel022 and hides the pair that OpenSecondPanel shows. The
    ''' two handlers are mirror images, so a change to one pairing needs the matching change in the
    ''' other to keep just one pair visible.
    ''' </summary>
    Private Sub OpenFirstPanel(ByVal e As System.Object, ByVal [as] As LinkLabelLinkClickedEventArgs)
        Panel01.Show()
        Panel022.Show()
        Panel04.Hide()
        Panel012.Hide()
        ' Panel03 is hidden by both links, and only the home link shows it again.
        Panel03.Hide()
        ' LinkLabel01 stays visible in either view, while LinkLabel02 and LinkLabel03 swap. This
        ' view shows LinkLabel02 and hides LinkLabel03, and OpenSecondPanel does the reverse.
        LinkLabel01.Show()
        LinkLabel03.Hide()
        LinkLabel02.Show()
    End Sub

    ''' <summary>
    ''' Shows Panel04 and Panel012 and hides Panel01 and Panel022, the opposite of OpenFirstPanel.
    ''' It also hides Panel03, so afterwards only the pair this link names is visible among those
    ''' five panels.
    ''' </summary>
    Private Sub OpenSecondPanel(ByVal e As System.Object, ByVal [as] As LinkLabelLinkClickedEventArgs)
        Panel04.Show()
        Panel012.Show()
        Panel01.Hide()
        Panel022.Hide()
        Panel03.Hide()
        LinkLabel01.Show()
        LinkLabel03.Show()
        LinkLabel02.Hide()
    End Sub

    ''' <summary>
    ''' Here the text typed in TextBox01 and the BaseValue member take the place of _stem1 and Code,
    ''' so the message changes with user input. With TextBox01 empty, BaseValue follows the leading
    ''' string directly.
    ''' </summary>
    Private Sub ShowNameMessage(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351160370)
        MsgBox(StringLookup.GetString(-351160521) & TextBox01.Text & BaseValue & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowNameExtendedMessage(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351160548)
        SecondaryValue = StringLookup.GetString(-351160568)
        ' SecondaryValue is appended after CurrentValue, the reverse of the extended group's
        ' order, so the two lookups close the message in that sequence.
        MsgBox(StringLookup.GetString(-351160460) & TextBox01.Text & BaseValue & _stem2 & CurrentValue & SecondaryValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' The prefix handlers put Title where the header handlers put Code. ShowPrefixInfo and
    ''' ShowPrefixNotice below are exceptions that still use Code.
    ''' </summary>
    Private Sub ShowPrefixMessage(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351160482)
        ' Unlike its siblings, this handler joins _stem5 where the others use _stem2.
        MsgBox(StringLookup.GetString(-351160503) & _stem1 & Title & _stem5 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowPrefixAlert(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351161197)
        MsgBox(StringLookup.GetString(-351161188) & _stem1 & Title & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowPrefixExtended(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351161115)
        SecondaryValue = StringLookup.GetString(-351161105)
        MsgBox(StringLookup.GetString(-351161126) & _stem1 & Title & _stem2 & CurrentValue & SecondaryValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowPrefixWarning(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351161304)
        ' ShowPrefixExtended and this handler end with CurrentValue then SecondaryValue, as
        ' ShowNameExtendedMessage does. This handler also reuses that method's SecondaryValue key,
        ' -351160568.
        SecondaryValue = StringLookup.GetString(-351160568)
        MsgBox(StringLookup.GetString(-351161326) & _stem1 & Title & _stem2 & CurrentValue & SecondaryValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' Although it sits in the prefix group, this handler, like ShowPrefixNotice, uses Code rather
    ''' than Title. Changing Title therefore affects only the other prefix handlers.
    ''' </summary>
    Private Sub ShowPrefixInfo(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351181379)
        MsgBox(StringLookup.GetString(-351161237) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowPrefixNotice(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' CurrentValue key -351160548 is the same one ShowNameExtendedMessage loads, so both
        ' messages share that tail text.
        CurrentValue = StringLookup.GetString(-351160548)
        MsgBox(StringLookup.GetString(-351161267) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowPrefixSummary(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351181709)
        MsgBox(StringLookup.GetString(-351160955) & _stem1 & Title & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowPrefixConcatenated(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' Neither value member is assigned and no _stem follows Title: TextBox03.Text is appended
        ' directly. With TextBox03 empty the message ends right after Title, and CurrentValue and
        ' SecondaryValue keep whatever an earlier handler left.
        MsgBox(StringLookup.GetString(-351160877) & _stem1 & Title & TextBox03.Text, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' The suffix handlers use the header layout (_stem1, Code, _stem2, CurrentValue) and differ
    ''' only in their keys.
    ''' </summary>
    Private Sub ShowSuffixMessage(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351181401)
        MsgBox(StringLookup.GetString(-351161044) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowSuffixAlert(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' ShowSuffixAlert and ShowSuffixInfo load the same CurrentValue key, -351181422, so their
        ' messages differ only in the leading lookup.
        CurrentValue = StringLookup.GetString(-351181422)
        MsgBox(StringLookup.GetString(-351160975) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowSuffixNotice(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351181411)
        MsgBox(StringLookup.GetString(-351160996) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowSuffixInfo(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351181422)
        MsgBox(StringLookup.GetString(-351159646) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowSuffixWarning(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' CurrentValue key -351161115 is shared with ShowPrefixExtended, which appends a
        ' SecondaryValue after it. This handler ends with CurrentValue alone.
        CurrentValue = StringLookup.GetString(-351161115)
        MsgBox(StringLookup.GetString(-351159668) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowSuffixStatus(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        CurrentValue = StringLookup.GetString(-351159615)
        MsgBox(StringLookup.GetString(-351159606) & _stem1 & Code & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' The handler compares CurrentPage with two looked-up page keys. The checks are separate If
    ''' blocks with no Else, so when CurrentPage matches neither key nothing is shown and both value
    ''' members stay unchanged.
    ''' </summary>
    Private Sub ShowModeMessage(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        If CurrentPage = StringLookup.GetString(-351159805) Then
            ' CurrentValue is cleared so the message ends at _stem2. Skipping this assignment
            ' would not carry over old text, because the field is not used anywhere else in this
            ' branch.
            CurrentValue = ""
            ' CurrentValue is a shared member that outlives each call, and the MsgBox line reads
            ' it. Assigning it here keeps a value set by an earlier handler out of this message,
            ' which is leading text, TextBox01.Text, _codeText and _stem2.
            MsgBox(StringLookup.GetString(-351159795) & TextBox01.Text & _codeText & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        If CurrentPage = StringLookup.GetString(-351159730) Then
            ' The second-page branch also clears CurrentValue, so this message ends with the raw
            ' TextBox02.Text. With both boxes empty it is just the leading text, _codeText and
            ' SecondaryValue.
            CurrentValue = ""
            SecondaryValue = StringLookup.GetString(-351159368)
            ' On the second page, the text from the second box replaces _stem2 and follows
            ' SecondaryValue. The message therefore depends on both boxes.
            MsgBox(StringLookup.GetString(-351159388) & TextBox01.Text & _codeText & SecondaryValue & TextBox02.Text & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
    End Sub

    Private Sub ShowModeNotice(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' ShowModeNotice repeats the two-branch pattern. Its first page shows a looked-up
        ' CurrentValue, while its second page clears CurrentValue as ShowModeMessage does and
        ' still ends with TextBox02.Text.
        If CurrentPage = StringLookup.GetString(-351159805) Then
            CurrentValue = StringLookup.GetString(-351159317)
            MsgBox(StringLookup.GetString(-351159340) & TextBox01.Text & _codeText & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        If CurrentPage = StringLookup.GetString(-351159730) Then
            CurrentValue = ""
            ' SecondaryValue key -351159529 is reused by the second-page branch of
            ' ShowAltModeInfo.
            SecondaryValue = StringLookup.GetString(-351159529)
            MsgBox(StringLookup.GetString(-351159547) & TextBox01.Text & _codeText & SecondaryValue & TextBox02.Text & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
    End Sub

    Private Sub ShowModeAlert(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        If CurrentPage = StringLookup.GetString(-351159805) Then
            CurrentValue = StringLookup.GetString(-351159474)
            MsgBox(StringLookup.GetString(-351160137) & TextBox01.Text & _codeText & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        If CurrentPage = StringLookup.GetString(-351159730) Then
            ' CurrentValue key -351160068 is the same in the second-page branches of
            ' ShowModeAlert, ShowModeWarning, ShowModeInfo and ShowModeStatus.
            CurrentValue = StringLookup.GetString(-351160068)
            SecondaryValue = StringLookup.GetString(-351160084)
            ' From this handler on, the second-page branch uses _stem3 rather than the second text
            ' box, so it no longer depends on what was typed there.
            MsgBox(StringLookup.GetString(-351160102) & TextBox01.Text & _codeText & SecondaryValue & _stem3 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
    End Sub

    Private Sub ShowModeWarning(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' Besides the leading lookups, ShowModeWarning differs from ShowModeAlert only in its
        ' first-page CurrentValue key and its second-page SecondaryValue key.
        If CurrentPage = StringLookup.GetString(-351159805) Then
            CurrentValue = StringLookup.GetString(-351160317)
            MsgBox(StringLookup.GetString(-351160306) & TextBox01.Text & _codeText & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        If CurrentPage = StringLookup.GetString(-351159730) Then
            CurrentValue = StringLookup.GetString(-351160068)
            SecondaryValue = StringLookup.GetString(-351159883)
            MsgBox(StringLookup.GetString(-351159899) & TextBox01.Text & _codeText & SecondaryValue & _stem3 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
    End Sub

    ''' <summary>
    ''' ShowModeInfo loads exactly the keys ShowModeAlert loads on both pages: -351159474 on the
    ''' first, and -351160068 with -351160084 on the second. The two messages therefore differ only
    ''' in their leading lookups.
    ''' </summary>
    Private Sub ShowModeInfo(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        If CurrentPage = StringLookup.GetString(-351159805) Then
            CurrentValue = StringLookup.GetString(-351159474)
            MsgBox(StringLookup.GetString(-351159856) & TextBox01.Text & _codeText & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        If CurrentPage = StringLookup.GetString(-351159730) Then
            CurrentValue = StringLookup.GetString(-351160068)
            SecondaryValue = StringLookup.GetString(-351160084)
            MsgBox(StringLookup.GetString(-351160064) & TextBox01.Text & _codeText & SecondaryValue & _stem3 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
    End Sub

    Private Sub ShowModeStatus(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        If CurrentPage = StringLookup.GetString(-351159805) Then
            CurrentValue = StringLookup.GetString(-351181763)
            MsgBox(StringLookup.GetString(-351158594) & TextBox01.Text & _codeText & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        If CurrentPage = StringLookup.GetString(-351159730) Then
            CurrentValue = StringLookup.GetString(-351160068)
            SecondaryValue = StringLookup.GetString(-351158558)
            MsgBox(StringLookup.GetString(-351158575) & TextBox01.Text & _codeText & SecondaryValue & _stem3 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
    End Sub

    Private Sub ShowAltModeMessage(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        If CurrentPage = StringLookup.GetString(-351159805) Then
            ' The AltMode handlers start from _stem1 and _suffixText instead of the first text
            ' box. Their messages do not depend on what the learner typed.
            CurrentValue = StringLookup.GetString(-351158759)
            MsgBox(StringLookup.GetString(-351158781) & _stem1 & _suffixText & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        ' ShowAltModeMessage and ShowAltModeNotice load the same keys on both pages: -351158759 on
        ' the first, and -351158708 with -351158343 on the second. Only their leading lookups tell
        ' them apart.
        If CurrentPage = StringLookup.GetString(-351159730) Then
            CurrentValue = StringLookup.GetString(-351158708)
            SecondaryValue = StringLookup.GetString(-351158343)
            MsgBox(StringLookup.GetString(-351158360) & _stem1 & _suffixText & SecondaryValue & _stem3 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
    End Sub

    Private Sub ShowAltModeNotice(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        If CurrentPage = StringLookup.GetString(-351159805) Then
            CurrentValue = StringLookup.GetString(-351158759)
            MsgBox(StringLookup.GetString(-351158315) & _stem1 & _suffixText & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        If CurrentPage = StringLookup.GetString(-351159730) Then
            CurrentValue = StringLookup.GetString(-351158708)
            SecondaryValue = StringLookup.GetString(-351158343)
            MsgBox(StringLookup.GetString(-351158519) & _stem1 & _suffixText & SecondaryValue & _stem3 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
    End Sub

    Private Sub ShowAltModeAlert(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        If CurrentPage = StringLookup.GetString(-351159805) Then
            ' ShowAltModeAlert keeps the shared second-page CurrentValue key, -351158708, but uses
            ' its own first-page key and its own SecondaryValue key.
            CurrentValue = StringLookup.GetString(-351181805)
            MsgBox(StringLookup.GetString(-351159124) & _stem1 & _suffixText & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        If CurrentPage = StringLookup.GetString(-351159730) Then
            CurrentValue = StringLookup.GetString(-351158708)
            SecondaryValue = StringLookup.GetString(-351159084)
            MsgBox(StringLookup.GetString(-351159100) & _stem1 & _suffixText & SecondaryValue & _stem3 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
    End Sub

    Private Sub ShowAltModeWarning(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        If CurrentPage = StringLookup.GetString(-351159805) Then
            ' First-page CurrentValue key -351160370 is the one ShowNameMessage uses. The
            ' second-page SecondaryValue key, -351159368, matches the one in ShowModeMessage's
            ' second-page branch.
            CurrentValue = StringLookup.GetString(-351160370)
            MsgBox(StringLookup.GetString(-351159184) & _stem1 & _suffixText & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        If CurrentPage = StringLookup.GetString(-351159730) Then
            ' Second-page CurrentValue key -351161197 is shared with ShowPrefixAlert and with the
            ' second page of ShowAltModeInfo.
            CurrentValue = StringLookup.GetString(-351161197)
            SecondaryValue = StringLookup.GetString(-351159368)
            ' This second-page branch joins _stem2 where the other AltMode handlers use _stem3.
            ' ShowAltModeInfo does the same.
            MsgBox(StringLookup.GetString(-351158852) & _stem1 & _suffixText & SecondaryValue & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
    End Sub

    Private Sub ShowAltModeInfo(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' On the first page every AltMode handler ends with _stem2 and CurrentValue after
        ' _suffixText, the same tail as the header handlers.
        If CurrentPage = StringLookup.GetString(-351159805) Then
            CurrentValue = StringLookup.GetString(-351153346)
            MsgBox(StringLookup.GetString(-351158804) & _stem1 & _suffixText & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
        If CurrentPage = StringLookup.GetString(-351159730) Then
            CurrentValue = StringLookup.GetString(-351161197)
            ' SecondaryValue key -351159529 is shared with the second-page branch of
            ' ShowModeNotice, so both messages carry that middle text.
            SecondaryValue = StringLookup.GetString(-351159529)
            MsgBox(StringLookup.GetString(-351159014) & _stem1 & _suffixText & SecondaryValue & _stem2 & CurrentValue, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
        End If
    End Sub

End Class
