' Gives a form its function-key shortcuts and a long run of click handlers, most of which show a
' message box built from texts fetched by StringLookup.GetText and joined with form fields and the
' contents of TextBox01. The KeyDown handler sends F1 to F12 to one of five kinds of action: a
' message, a started process, a switch to Form1, a call to ValidateAndRoute, or focus on a text
' box. Apart from the link messages, the detail messages and ShowTitleMessage, each message
' handler first stores a looked-up text in the shared StatusText field and then reads that field
' back into its message, and items 49 to 54 do the same with NoteText. Because of this, both
' fields keep whatever the last such handler set. The fields _stem1 to _stem4, _sourceName,
' _codeAlpha, _firstInput, RecordText and ValueText are only read here. Every message box takes
' its title from the same lookup ID, -351156700.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms raises this form-level KeyDown while a child control has focus only if the
    ''' form's KeyPreview is True. Each key is tested by its own If rather than ElseIf. Since an
    ''' event carries one KeyCode, at most one branch does anything, and adding a new key means
    ''' adding one more independent If.
    ''' </summary>
    Private Sub HandleFunctionKeys(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1, F6 and F7 differ only in the message ID. All three use the shared title ID and
            ' leave the button argument empty, so MsgBox shows its default OK button.
            MsgBox(StringLookup.GetText(-351157958), , StringLookup.GetText(-351156700))
        End If
        If e.KeyCode = Keys.F2 Then
            ' Process.Start hands the looked-up text to the shell to open. If it cannot be
            ' started, Process.Start throws, and that exception leaves this handler uncaught.
            System.Diagnostics.Process.Start(StringLookup.GetText(-351156732))
        End If
        If e.KeyCode = Keys.F3 Then
            ' Form1 is shown before this form closes so that a form is on screen throughout the
            ' switch. Closing a form that was shown modelessly also disposes it, so this instance
            ' must not be used after this key.
            Form1.Show()
            Me.Close()
        End If
        If e.KeyCode = Keys.F4 Then
            ' F4 goes through the same Process.Start route as F2 but with its own lookup ID, and
            ' it can fail in the same way.
            System.Diagnostics.Process.Start(StringLookup.GetText(-351156639))
        End If
        If e.KeyCode = Keys.F5 Then
            ' F5 runs the same routine as a direct call, passing on the KeyDown sender (the form)
            ' and a new empty EventArgs. ValidateAndRoute therefore must not count on any key
            ' information in its arguments.
            ValidateAndRoute(sender, New System.EventArgs)
        End If
        If e.KeyCode = Keys.F6 Then
            MsgBox(StringLookup.GetText(-351156661), , StringLookup.GetText(-351156700))
        End If
        If e.KeyCode = Keys.F7 Then
            MsgBox(StringLookup.GetText(-351156239), , StringLookup.GetText(-351156700))
        End If
        If e.KeyCode = Keys.F8 Then
            ' The focus keys do not follow the box numbers: F8 goes to 01, F9 to 05, F10 to 02,
            ' F11 to 04 and F12 to 03. Changing which box a key reaches means editing only that
            ' key's line.
            TextBox01.Focus()
        End If
        If e.KeyCode = Keys.F9 Then
            TextBox05.Focus()
        End If
        If e.KeyCode = Keys.F10 Then
            TextBox02.Focus()
        End If
        If e.KeyCode = Keys.F11 Then
            TextBox04.Focus()
        End If
        If e.KeyCode = Keys.F12 Then
            TextBox03.Focus()
        End If
    End Sub

    Private Sub HandleFormLoad(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub HandleBlankEventA(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub HandleBlankEventB(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub HandleBlankEventC(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub ShowTitleMessage(sender As System.Object, e As System.EventArgs)
        ' This is the only message handler here that does not set StatusText first, so it leaves
        ' that field as it was. Like item 31, it ends with _firstInput. The parts are joined with
        ' no separators, so any spacing has to be inside the looked-up texts or fields themselves.
        MsgBox(StringLookup.GetText(-351156425) + TextBox01.Text + _sourceName + _firstInput, , StringLookup.GetText(-351156700))

    End Sub

    Private Sub ShowDetailsLinkOne(sender As System.Object, e As System.EventArgs)
        ' StatusText is written before the message is built, because the MsgBox line below reads
        ' the field back as its last part. Reversing the two lines would show the status left by
        ' the previous handler.
        StatusText = StringLookup.GetText(-351173187)
        MsgBox(StringLookup.GetText(-351156360) + TextBox01.Text + _sourceName + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As System.Object, e As System.EventArgs) Handles LinkLabel6.LinkClicked
        ' The StatusText ID here is the same one that ShowReportItem15 uses, so changing that
        ' lookup entry changes both messages.
        StatusText = StringLookup.GetText(-351155835)
        ' This handler alone puts _codeAlpha in the place that the other TextBox01-based messages
        ' give to _sourceName.
        MsgBox(StringLookup.GetText(-351157061) + TextBox01.Text + _codeAlpha + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowForumLinkClick(sender As System.Object, e As System.EventArgs) Handles ForumLink.LinkClicked
        ' ShowReportItem16 uses this same StatusText ID, so that looked-up text appears both here
        ' and in item 16.
        StatusText = StringLookup.GetText(-351155912)
        MsgBox(StringLookup.GetText(-351157013) + TextBox01.Text + _sourceName + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowDetailsLinkTwo(sender As System.Object, e As System.EventArgs)
        ' This has the same layout as ShowDetailsLinkOne and ShowForumLinkClick. Only the status
        ' ID and the message ID change.
        StatusText = StringLookup.GetText(-351171841)
        MsgBox(StringLookup.GetText(-351157203) + TextBox01.Text + _sourceName + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowDetailsLinkThree(sender As System.Object, e As System.EventArgs)
        ' This has the same layout as the other TextBox01 messages. Whatever the user has typed is
        ' placed directly into the message with no trimming or checking, and an empty box simply
        ' adds nothing.
        StatusText = StringLookup.GetText(-351177739)
        MsgBox(StringLookup.GetText(-351157137) + TextBox01.Text + _sourceName + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    ''' <summary>
    ''' Items 01 to 06 share one layout: message text, _stem1, RecordText, _stem2, then the
    ''' StatusText just set. Only their two lookup IDs differ.
    ''' </summary>
    Private Sub ShowReportItem01(sender As System.Object, e As System.EventArgs)
        ' Example for item 01: the message is the text for -351156845, then _stem1, RecordText and
        ' _stem2, then the text for -351177760 that was just stored in StatusText. The title is
        ' the text for -351156700.
        StatusText = StringLookup.GetText(-351177760)
        MsgBox(StringLookup.GetText(-351156845) + _stem1 + RecordText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem02(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177748)
        MsgBox(StringLookup.GetText(-351156772) + _stem1 + RecordText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem03(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177768)
        MsgBox(StringLookup.GetText(-351156984) + _stem1 + RecordText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem04(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177788)
        MsgBox(StringLookup.GetText(-351155552) + _stem1 + RecordText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem05(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177934)
        MsgBox(StringLookup.GetText(-351155477) + _stem1 + RecordText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem06(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177952)
        MsgBox(StringLookup.GetText(-351155690) + _stem1 + RecordText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    ''' <summary>
    ''' Items 07 to 12 use the text typed in TextBox01 with _sourceName, as the link handlers do,
    ''' instead of _stem1 and RecordText.
    ''' </summary>
    Private Sub ShowReportItem07(sender As System.Object, e As System.EventArgs)
        ' Because TextBox01.Text is read when the message is built, clicking item 07 twice with
        ' different typed text gives two different messages, while the ID parts stay fixed.
        StatusText = StringLookup.GetText(-351177939)
        MsgBox(StringLookup.GetText(-351155648) + TextBox01.Text + _sourceName + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem08(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177961)
        MsgBox(StringLookup.GetText(-351155321) + TextBox01.Text + _sourceName + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem09(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177983)
        MsgBox(StringLookup.GetText(-351155408) + TextBox01.Text + _sourceName + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem10(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177973)
        MsgBox(StringLookup.GetText(-351155354) + TextBox01.Text + _sourceName + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem11(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177865)
        MsgBox(StringLookup.GetText(-351156050) + TextBox01.Text + _sourceName + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem12(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177885)
        MsgBox(StringLookup.GetText(-351156010) + TextBox01.Text + _sourceName + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    ''' <summary>
    ''' Items 13 to 30 end with _stem4 rather than _stem2. This item's StatusText ID,
    ''' -351156204, is reused as NoteText in items 52 to 54.
    ''' </summary>
    Private Sub ShowReportItem13(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351156204)
        ' From item 13 on, the third part is ValueText instead of RecordText. Items 01 to 06 and
        ' 13 to 54 therefore depend on two different fields.
        MsgBox(StringLookup.GetText(-351156196) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem14(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351156134)
        MsgBox(StringLookup.GetText(-351156155) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem15(sender As System.Object, e As System.EventArgs)
        ' This StatusText ID is shared with LinkLabel6_LinkClicked.
        StatusText = StringLookup.GetText(-351155835)
        MsgBox(StringLookup.GetText(-351155826) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem16(sender As System.Object, e As System.EventArgs)
        ' This StatusText ID is shared with ShowForumLinkClick.
        StatusText = StringLookup.GetText(-351155912)
        MsgBox(StringLookup.GetText(-351155933) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem17(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351155872)
        MsgBox(StringLookup.GetText(-351155860) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem18(sender As System.Object, e As System.EventArgs)
        ' From item 18 on, the lookup IDs drop into a lower range. Each item still pairs one
        ' status ID with one message ID.
        StatusText = StringLookup.GetText(-351154518)
        MsgBox(StringLookup.GetText(-351154538) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem19(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351154475)
        MsgBox(StringLookup.GetText(-351154496) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem20(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351154688)
        MsgBox(StringLookup.GetText(-351154677) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem21(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351154611)
        MsgBox(StringLookup.GetText(-351154248) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem22(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351154203)
        MsgBox(StringLookup.GetText(-351154222) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem23(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351154415)
        MsgBox(StringLookup.GetText(-351154402) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem24(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351154338)
        MsgBox(StringLookup.GetText(-351154358) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem25(sender As System.Object, e As System.EventArgs)
        ' Items 25 to 27 use status IDs that lie close together. Item 26's status ID is used again
        ' in item 32.
        StatusText = StringLookup.GetText(-351155061)
        MsgBox(StringLookup.GetText(-351154955) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem26(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351155137)
        MsgBox(StringLookup.GetText(-351155158) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem27(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351155114)
        MsgBox(StringLookup.GetText(-351155135) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem28(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351154696)
        MsgBox(StringLookup.GetText(-351154715) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem29(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351154898)
        MsgBox(StringLookup.GetText(-351154917) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem30(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351154875)
        MsgBox(StringLookup.GetText(-351153487) + _stem1 + ValueText + _stem4 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem31(sender As System.Object, e As System.EventArgs)
        ' The status is set before the message in the same way as its neighbours, so StatusText
        ' still ends up as item 31's own text even though the fourth part changes.
        StatusText = StringLookup.GetText(-351153412)
        ' Item 31 is the only one in this run that ends with _firstInput instead of _stem4.
        MsgBox(StringLookup.GetText(-351153436) + _stem1 + ValueText + _firstInput + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    ''' <summary>
    ''' Items 32 to 48 go back to _stem2 as the fourth part.
    ''' </summary>
    Private Sub ShowReportItem32(sender As System.Object, e As System.EventArgs)
        ' This is the same status ID as in ShowReportItem26, so items 26 and 32 show the same
        ' status text after different message bodies and different fourth parts.
        StatusText = StringLookup.GetText(-351155137)
        MsgBox(StringLookup.GetText(-351153647) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem33(sender As System.Object, e As System.EventArgs)
        ' Items 33 to 35 take their status texts from the highest IDs in this form. Nothing in the
        ' code depends on how the IDs are ordered, because each one is only passed to GetText.
        StatusText = StringLookup.GetText(-351180915)
        MsgBox(StringLookup.GetText(-351153599) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem34(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351180808)
        MsgBox(StringLookup.GetText(-351153157) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem35(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351180829)
        MsgBox(StringLookup.GetText(-351153367) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem36(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177874)
        MsgBox(StringLookup.GetText(-351153320) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem37(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177893)
        MsgBox(StringLookup.GetText(-351154041) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem38(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351177913)
        MsgBox(StringLookup.GetText(-351154119) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem39(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351178571)
        MsgBox(StringLookup.GetText(-351154066) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem40(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351178589)
        ' Items 36 to 48 repeat one fixed pattern. Adding a new item means copying a handler and
        ' changing only the two IDs.
        MsgBox(StringLookup.GetText(-351153779) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem41(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351178607)
        MsgBox(StringLookup.GetText(-351153888) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem42(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351178624)
        MsgBox(StringLookup.GetText(-351153836) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem43(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351178609)
        MsgBox(StringLookup.GetText(-351152506) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem44(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351178503)
        MsgBox(StringLookup.GetText(-351152589) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem45(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351178523)
        MsgBox(StringLookup.GetText(-351152542) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem46(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351178543)
        MsgBox(StringLookup.GetText(-351152228) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem47(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351178531)
        MsgBox(StringLookup.GetText(-351152183) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem48(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351178550)
        ' This is the last item in the _stem2 run. The item after it adds a fifth part.
        MsgBox(StringLookup.GetText(-351152265) + _stem1 + ValueText + _stem2 + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    ''' <summary>
    ''' Items 49 to 54 add _stem3 and a NoteText. Items 49 to 51 share one note ID and 52 to 54
    ''' share another, so editing either note changes three messages.
    ''' </summary>
    Private Sub ShowReportItem49(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351152967)
        ' NoteText is set again in each handler, even where the ID does not change. This way each
        ' item shows its own note whichever handler ran before, including item 13, which leaves
        ' nothing in NoteText.
        NoteText = StringLookup.GetText(-351152988)
        ' Parts in order: message text, _stem1, ValueText, _stem3, NoteText, StatusText. Here the
        ' status comes last and follows the note, so both fields must be set before this line.
        MsgBox(StringLookup.GetText(-351152979) + _stem1 + ValueText + _stem3 + NoteText + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem50(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351152943)
        NoteText = StringLookup.GetText(-351152988)
        ' Item 50 differs from item 49 only in its status and message IDs. The note is the same
        ' lookup as in item 49.
        MsgBox(StringLookup.GetText(-351152933) + _stem1 + ValueText + _stem3 + NoteText + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem51(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351153151)
        NoteText = StringLookup.GetText(-351152988)
        MsgBox(StringLookup.GetText(-351153140) + _stem1 + ValueText + _stem3 + NoteText + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem52(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351152708)
        ' From here on the note uses the ID that ShowReportItem13 uses as its status. The same
        ' looked-up text therefore appears in the fifth slot here and in the last slot there.
        NoteText = StringLookup.GetText(-351156204)
        MsgBox(StringLookup.GetText(-351152727) + _stem1 + ValueText + _stem3 + NoteText + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem53(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351152660)
        ' As in item 52, NoteText is assigned before the MsgBox line that reads it.
        NoteText = StringLookup.GetText(-351156204)
        MsgBox(StringLookup.GetText(-351152679) + _stem1 + ValueText + _stem3 + NoteText + StatusText, , StringLookup.GetText(-351156700))
    End Sub

    Private Sub ShowReportItem54(sender As System.Object, e As System.EventArgs)
        StatusText = StringLookup.GetText(-351152867)
        NoteText = StringLookup.GetText(-351156204)
        ' Item 54 is the last handler in this file. It follows the item 49 layout with the shared
        ' note used by items 52 to 54.
        MsgBox(StringLookup.GetText(-351152887) + _stem1 + ValueText + _stem3 + NoteText + StatusText, , StringLookup.GetText(-351156700))
    End Sub

End Class
